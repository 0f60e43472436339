' Holds the working state of one form instance as public fields that other code reads and writes
' directly, each starting from the default its initializer sets when the instance is built. Scalar
' inputs and results are kept as Decimal, selection codes and switches as Integer and Boolean, and
' lists as fixed-size arrays whose declared bound is the highest index, so a bound of 12 gives 13
' slots, 0 through 12. The constructor only calls InitializeComponent. Dispose releases the
' designer's component container and then always hands off to the base form.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' New Decimal(0) equals Decimal's default value, so these zero initializers only make the
    ''' starting state explicit; a field that must start elsewhere, as EtaGrejanja does at 1, needs
    ''' its own initializer.
    ''' </summary>
    Public PovrsinaOmotaca As Decimal = New Decimal(0)
    Public Zapremina As Decimal = New Decimal(0)
    Public KorisnaPovrsinaZgradeAn As Decimal = New Decimal(0)
    Public FaktorOblika As Decimal = New Decimal(0)
    Public FaktorZastakljenja As Decimal = New Decimal(0)
    Public HtPrim As Decimal = New Decimal(0)
    Public HtPrimMax As Decimal = New Decimal(0)
    Public SelEnergent As Integer = 3
    Public SelEnergentSTV As Integer = 3
    ''' <summary>
    ''' New Decimal(1.3) passes a Double, and the Decimal(Double) constructor rounds to 15
    ''' significant digits, so the stored value is exactly 1.3 rather than the nearest binary
    ''' fraction; the same holds for 1.2, 0.7 and 0.6 below.
    ''' </summary>
    Public SelKoef As Decimal = New Decimal(1.3)
    Public SelKoefSTV As Decimal = New Decimal(1.3)
    ''' <summary>
    ''' A bound of 8 gives nine entries, indexes 0 to 8, and every element of these String arrays is
    ''' Nothing until assigned.
    ''' </summary>
    Public EnergetskiRazrediOznakaMatrix(8) As String
    Public EnergetskiRazrediProcenatMatrix(8) As String
    ''' <summary>
    ''' With bounds 15 and 8 each matrix has 16 rows by 9 columns, 144 Decimal cells, all zero until
    ''' filled.
    ''' </summary>
    Public QhNoveMatrix(15, 8) As Decimal
    Public QhPostojeceMatrix(15, 8) As Decimal
    Public OperQhMatrix(8) As String
    Public OnLoadBoolean As Boolean = True
    Public OnUpitBoolean As Boolean = False

    ''' <summary>
    ''' A bound of 12 gives 13 Decimal slots, indexes 0 through 12, all starting at zero.
    ''' </summary>
    Public DobiciOdStaklenika(12) As Decimal
    Public DobiciUnutrasnjaProjektnaTemperaturaZaZimskiPeriod As Integer = 20
    Public DobiciUnutrasnjaProjektnaTemperaturaZaLetnjiPeriod As Integer = 26
    Public DobiciPovrsinaPoOsobi As Integer = 60
    Public DobiciOdavanjeToplotePoOsobi As Integer = 70
    Public DobiciOdavanjeToploteLjudiPoJediniciPovrsine As Decimal = New Decimal(1.2)
    Public DobiciPrisutnostTokomDana As Decimal = New Decimal(12)
    Public DobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine As Integer = 20
    Public DobiciProtokSvezegVazduhaPoJediniciPovrsine As Decimal = New Decimal(0.7)
    Public DobiciProtokSvezegVazduhaPoOsobi As Integer = 42
    Public ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine As Decimal = New Decimal(10)
    Public InputDobiciPrisutnostTokomDana As Decimal = New Decimal(12)
    Public BooleanInputDobiciPrisutnostTokomDana As Boolean = False
    Public BooleanDobiciOdavanjeToploteLjudiPoJediniciPovrsineUse As Boolean = False
    Public BooleanInputDobiciElEnergijaUse As Boolean = False
    Public BooleanInputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsineUse As Boolean = False

    ''' <summary>
    ''' Thirteen String slots, 0 through 12, each Nothing until set.
    ''' </summary>
    Public MesecRimski(12) As String
    Public VidljivostSuncevoZracenjeOpstaTabela As Boolean = False
    Public SolarTabela As Integer = 1
    Public GodisnjaPotrosnjaVode As Decimal = New Decimal(100)
    Public TemperauraVodeURezervoaru As Decimal = New Decimal(40)
    Public TemperaturaVodeIzVodovoda As Decimal = New Decimal(12)
    Public UseStv As Integer = 0

    Public GorivoKotla As Integer = 0
    Public VrstaKotla As Integer = 0
    Public EtaKotla As Decimal = New Decimal(0)
    Public CevnaMreza As Integer = 0
    Public EtaCevneMreze As Decimal = New Decimal(0)
    Public NacinRegulacije As Integer = 0
    Public PodelaNaZone As Integer = 0
    Public PodelaNaZoneBoolean As Boolean = False
    Public EtaSistemaRegulacije As Decimal = New Decimal(0)
    ''' <summary>
    ''' This starts at 1 while EtaKotla, EtaCevneMreze and EtaSistemaRegulacije start at 0, so the
    ''' defaults differ within this group.
    ''' </summary>
    Public EtaGrejanja As Decimal = New Decimal(1)

    Public SumaAUFplusNetransparentnihPozicija As Decimal = New Decimal(0)
    Public SumaAUFplusTransparentnihPozicija As Decimal = New Decimal(0)
    Public FaktorOblikaNacinObracuna As Decimal = New Decimal(0)
    Public TextFaktorOblika As String = ""
    Public TextHtPrim As String = ""
    Public TextEnergijaZaNadoknadjivanjeTransmisionihGubitaka As String = ""

    Public DD_Ti As Decimal = New Decimal(20) 'temperatura grejanja u grejnoj sezoni / metod 1
    Public DD_Te As Decimal = New Decimal(-12) 'spoljna projektna temperatura
    Public DD_Tkor As Decimal = New Decimal(0) 'korekcija temperature
    Public DD_y As Decimal = New Decimal(0.6) 'stepen iskorisceno unutrasnjeg toplotnog dobitka
    Public DD_et As Decimal = New Decimal(0.9) 'stepen iskoriscenja grejnog sistema
    Public DD_eb As Decimal = New Decimal(1)  'stepen iskoriscenja kotla
    ''' <summary>
    ''' Every DD_ monthly array has bound 12, so slot 0 exists beside slots 1 through 12 and starts
    ''' at zero like the rest.
    ''' </summary>
    Public DD_Qt(12) As Decimal 'gubici kroz transmisiju
    Public DD_Qv(12) As Decimal 'gubici kroz ventilaciju
    Public DD_Qg(12) As Decimal 'toplota koju sadrzi grejni sistem
    Public DD_Qsol(12) As Decimal 'solarni toplotni dobici
    Public DD_Qlj(12) As Decimal 'unutrasnji dobici od ljudi
    Public DD_Qel(12) As Decimal 'unutrasnji dobici od elektricnih uredjaja i rasvete
    Public DD_Qdobici(12) As Decimal 'unutrasnji dobici
    Public DD_Qnd(12) As Decimal 'potrebna toplota za grejanje
    Public DD_useTBoolean As Boolean = False
    Public DD_useKorekcijuBoolean As Boolean = False
    Public DD_useRucniUnosQBoolean As Boolean = False
    ''' <summary>
    ''' Integer slots 0 through 12, all zero until assigned.
    ''' </summary>
    Public DD_danaGrejanja(12) As Integer
    Public DD_IskljuciNegativneVrednostiBoolean As Boolean = False
    'redni brojevi reda u tabeli
    Public DDredGubiciTransmisioni As Integer = 4
    ''' <summary>
    ''' With the field above, these row numbers run 4 through 10, then 12 and 14, so no name here
    ''' holds row 11 or 13. They are ordinary mutable fields, not constants.
    ''' </summary>
    Public DDredGubiciVentilacioni As Integer = 5
    Public DDredGubiciUkupni As Integer = 6
    Public DDredDobiciSolarni As Integer = 7
    Public DDredDobiciOdLjudi As Integer = 8
    Public DDredDobiciOdElektricnih As Integer = 9
    Public DDredDobiciUkupni As Integer = 10
    Public DDredPotrebnaEnergija As Integer = 12
    Public DDredCDD As Integer = 14

    Public SumaSol(12) As Decimal

    ''' <summary>
    ''' These are plain public fields, so other code can replace any of these colors at runtime.
    ''' </summary>
    Public boja0 As Color = System.Drawing.Color.White
    Public boja1 As Color = System.Drawing.Color.Orange
    Public boja2 As Color = System.Drawing.Color.LightBlue

    Public HvFormula As Integer = 1
    Public VentBrojZona As Integer = 10

    Public SelectedSklopID As String = ""
    Public SelectedSklopA As Decimal = New Decimal(0)
    Public SelectedSklopU As Decimal = New Decimal(0)
    Public SelectedSklopUkor As Decimal = New Decimal(0)
    Public SelectedSklopUprirastProcenata As Decimal = New Decimal(0)
    Public SelLVid As String = ""

    Public Hts As Decimal = New Decimal(0)
    Public Htb As Decimal = New Decimal(0)
    Public OmotacZaHtb As Decimal = New Decimal(0)

    Public TretmanQhZaEnergetskiRazred As Decimal = New Decimal(0)

    ''' <summary>
    ''' ZadovoljavaDa and ZadovoljavaNe are parallel arrays of ten strings each, with an empty
    ''' string at index 0 in both, so one index selects the matching pair. Adding or removing an
    ''' entry in one without the other breaks that alignment.
    ''' </summary>
    Public ZadovoljavaDa() As String = New String() {"", "Da", "Да", "Yes", "Da", "Да", "Yes", "Po", "Da", "-Yes"}
    Public ZadovoljavaNe() As String = New String() {"", "Ne", "Не", "No", "Ne", "Не", "No", "Jo", "Nu", "-No"}
    Public FormulaHtPrimMax As String = ""
    Public ReferentnaEnergijaZaGrejanjePoM2 As Decimal = New Decimal(0)
    Public HvSingleZone As Decimal = New Decimal(0)
    Public HvMultiZone As Decimal = New Decimal(0)
    Public SpecificnaGodisnjaPotrebnaReferentnaEnergija As Decimal = New Decimal(0)
    Public SpecificnaGodisnjaPotrebnaKorisnaEnergija As Decimal = New Decimal(0)
    Public SpecificnaGodisnjaPotrebnaFinalnaEnergija As Decimal = New Decimal(0)
    Public UkupnaGodisnjaPotrebnaReferentnaEnergija As Decimal = New Decimal(0)
    Public UkupnaGodisnjaPotrebnaKorisnaEnergija As Decimal = New Decimal(0)
    Public UkupnaGodisnjaPotrebnaFinalnaEnergija As Decimal = New Decimal(0)
    Public SpecificnaGodisnjaPrimarnaEnergija As Decimal = New Decimal(0)
    Public UkupnaGodisnjaPrimarnaEnergija As Decimal = New Decimal(0)
    Public EnergijaOdObnovljivihIzvora As Decimal = New Decimal(0)
    Public UdeoEnergijeOdObnovljivihIzvora As Decimal = New Decimal(0)
    Public EmisijaCO2 As Decimal = New Decimal(0)

    Public MakPasosBoolean As Boolean = False
    Public MakUsePublicBuildingsQxMatrix As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before code touches the form's controls, and this constructor
    ''' does nothing else.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees MyBase.Dispose runs even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), and the
            ' Nothing check skips the call when components was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its own resources here, and it receives the same disposing
            ' flag.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
