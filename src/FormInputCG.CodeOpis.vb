' Partial Windows Forms class whose shown part holds public fields for other code to read and
' write directly, together with the constructor and the disposal override. Apart from
' OnLoadBoolean, which starts True, every field starts as an empty string or zero.
Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public OnLoadBoolean As Boolean = True

    Public OpstiPodaciZoneCGcode As String = ""
    Public InputEnergijaCGcode As String = ""
    Public EnergijaCGcode As String = ""
    Public EnergijaCGopis As String = ""
    Public OIEcgCode As String = ""
    Public OIEcgOpis As String = ""
    Public PasivnaCgCode As String = ""
    Public PasivnaCgOpis As String = ""
    Public GeneratorEnergijeCGcode As String = ""
    Public GeneratorEnergijeCGopis As String = ""
    Public RazvodRegulacijaCGcode As String = ""
    Public RazvodRegulacijaCGopis As String = ""
    Public VentilacijaInfiltracijaCGcode As String = ""
    Public VentilacijaInfiltracijaCGopis As String = ""
    Public RezimRadaCGcode As String = ""
    Public RezimRadaCGopis As String = ""
    Public SistemRasvjeteCGcode As String = ""
    Public SistemRasvjeteCGopis As String = ""
    Public OpremaUredjajiCGcode As String = ""
    Public OpremaUredjajiCGopis As String = ""
    Public OmotacCGopis As String = ""
    Public InfiltracijaCGcode As String = ""
    Public InfiltracijaCGopis As String = ""
    Public BrojIzmjenaVazduhaCGcode As String = ""
    Public BrojIzmjenaVazduhaCGopis As String = ""
    Public BrojIzmjenaVazduhaCGprostorija As String = ""
    Public BrojIzmjenaVazduhaCGSumaLputaK As Decimal = 0
    Public KoefTransmisionihGubitakaCgOpis As String = ""
    Public ZahtjeviZaZastituOdSuncaCgOpis As String = ""

    ''' <summary>
    ''' Each array is declared with upper bound 50, so it has 51 elements (indices 0 through 50),
    ''' all starting at zero.
    ''' </summary>
    Public GtotCGvalue(50) As Decimal
    Public FcCGvalue(50) As Decimal
    Public FwCGvalue(50) As Decimal
    Public GupravnoCGvalue(50) As Decimal

    Public GtotZahtjevCG As String = ""
    Public GtotZakljucakCG As String = ""

    Public FcCGopis As String = ""
    Public GtotCGcode As String = ""

    ''' <summary>
    ''' InitializeComponent runs first, so the designer-built controls exist before any other code
    ''' uses the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Form disposal run even if disposing the component container
        ' throws.
        Try
            ' Components are released only on explicit disposal (disposing True) and only when the
            ' container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
