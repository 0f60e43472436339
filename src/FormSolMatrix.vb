Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' VB bounds are inclusive, so (12) gives indices 0 to 12, room for months numbered 1 to 12.
    ''' </summary>
    Public MidleMonthValue(12) As Decimal
    Public ClimateDataValue(12) As Decimal
    Public MesecEnd(12) As Integer
    Public MesecHalf(12) As Integer
    Public MesecDelilac(12) As Integer
    Public MesecRimski(12) As String
    Public Rezultat(12) As Decimal
    Public Razlika(12) As Decimal
    ''' <summary>
    ''' Bound 366 gives 367 slots, enough for day 366 of a leap year.
    ''' </summary>
    Public DayValue(366) As Decimal
    Public DayLabel(366) As String
    Public T(12) As Decimal
    ''' <summary>
    ''' Bound 365 gives indices 0 to 365, one fewer than DayValue.
    ''' </summary>
    Public SolH(365) As Decimal
    Public SolE(365) As Decimal
    Public SolS(365) As Decimal
    Public SolW(365) As Decimal
    Public SolN(365) As Decimal
    Public Ta(365) As Decimal
    Public SolDayBoolean As Boolean = False
    Public SrbijaLocationID As Integer = 1              'id from table Srbija (npr Beograd=1)
    Public SrbijaLocation As String = "Beograd"
    Public SrbijaTeType As Integer = 0     'sifra tipa projektne Te izabrana u formi
    Public AlbaniaLocationID As Integer = 0
    Public AlbaniaLocation As String = "Tirana"
    Public OnCalcBoolean As Boolean = True
    Public Tint As Decimal = 20
    Public HD As Integer = 0
    Public HDmesecno(13) As Integer
    Public InputVisibleBoolean As Boolean = False
    Public StateID As Integer = 4
    Public State As String = "ALBANIA"

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so base cleanup runs even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
