Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer
    Public OnLoadBoolean As Boolean = True
    Public RepositionBoolean As Boolean = True
    Public Staklenik1Code As String = ""
    Public Num As Integer = 1
    Public NumPrevious As Integer = 1
    Public Oznaka As String = ""
    Public BrojKomada As Integer = 1
    ''' <summary>
    ''' The bound 12 gives 13 elements, indexes 0 to 12, so months 1 to 12 can be used directly as
    ''' indexes. The same holds for every array declared with 12.
    ''' </summary>
    Public FIs(12) As Decimal 'net sensible heat to conditioned zone
    Public FIsYear(12) As Decimal
    Public FIsd(12) As Decimal 'net total heat to conditioned zone
    Public FIsdYear(12) As Decimal
    Public FIsi(12) As Decimal 'net latent heat to conditioned zone
    Public FIsiYear(12) As Decimal
    Public Ipm(12) As Decimal
    Public IpmYear(12) As Decimal
    Public Fu As Decimal = 0.5D
    Public AlfaSi As Decimal = 0.8D 'Fractions of solar radiation energy absorbed by internal surfaces exposed to the sun
    Public Fs As Decimal = 0.9D 'Clear glass 
    Public Fce As Decimal = 0.9D 'Clear glass 
    Public Fcw As Decimal = 0.9D 'Clear glass 
    Public Ffe As Decimal = 0.9D 'Clear glass 
    Public Ffw As Decimal = 0.9D 'Clear glass 
    Public NacinProracunaF As Integer = 0
    Public Mesec As Integer = 1
    ' Selected orientation: index 0 N, 1 E, 2 S, 3 W, and its column (6 to 9) in DataGridView2; the
    ' year grid keeps the same orientation four columns to the left.
    Public OrijentacijaIndex As Integer = 0
    Public OrijentacijaColumn As Integer = 9
    ' Solar radiation on the selected orientation in the selected month (heating period and year).
    Public InsolacijaOrijentacijaMesec As Decimal
    Public InsolacijaOrijentacijaMesecYear As Decimal
    Public Slika As String = ""
    Public Im_H(12) As Decimal
    Public Im_E(12) As Decimal
    Public Im_S(12) As Decimal
    Public Im_W(12) As Decimal
    Public Im_N(12) As Decimal
    Public ImYear_H(12) As Decimal
    Public ImYear_E(12) As Decimal
    Public ImYear_S(12) As Decimal
    Public ImYear_W(12) As Decimal
    Public ImYear_N(12) As Decimal
    ''' <summary>
    ''' The bound 13 gives 14 elements, one more than the monthly arrays.
    ''' </summary>
    Public UkupniDobici(13) As Decimal
    Public CopyType(100) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base disposal run even if components.Dispose throws.
        Try
            ' Managed components are released only on an explicit Dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
