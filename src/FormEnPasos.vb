' Declares the controls and public state fields of a Windows Forms form whose class is split
' across partial class files and marked with the designer attribute. The controls are declared
' WithEvents, so any handler in the class can attach to one with a Handles clause. The public
' members are plain fields, not properties. Any code holding a reference to the form can read or
' overwrite them without any notification, and each keeps its Visual Basic default (False, 0 or
' Nothing) until assigned. Option Strict Off allows implicit narrowing conversions and late
' binding throughout the file.
Option Strict Off

Imports System.Windows.Forms.DataGridView
Imports System.Drawing.Printing
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field is a property behind the scenes. Assigning a new control to it detaches
    ''' the Handles-clause handlers from the old control and attaches them to the new one, so
    ''' replacing a control at run time keeps its event wiring.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1a As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2a As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Most text boxes come in pairs that share a suffix, one plain and one with a Val prefix, such
    ''' as TextBoxPovrsinaZgrade and TextBoxValPovrsinaZgrade. These are separate controls with no
    ''' link between them in their declarations.
    ''' </summary>
    Friend WithEvents TextBoxPovrsinaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPodaciOzgradi As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3a As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3b As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4a As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxZapreminaGrejanogDelaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValPovrsinaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValZapreminaGrejanogDelaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFaktorOblika As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings inside the same container control. The
    ''' parent that holds these two decides whether checking one clears the other.
    ''' </summary>
    Friend WithEvents RadioButtonCirilica As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLatinica As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxValFaktorOblika As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the differing capitals in TextBoxHPrimT
    ''' and TextBoxValHprimT do not matter. A reference spelled TextBoxHprimT still resolves to the
    ''' first field.
    ''' </summary>
    Friend WithEvents TextBoxHPrimT As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValHprimT As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxQh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValQh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKlimatskiPodaci As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLokacija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValLokacija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBrojStepenDanaGrejanja As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValBrojStepenDanaGrejanja As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBrojDanaGrejneSezone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValBrojDanaGrejneSezone As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSrednjaTemperaturaGrejnogPerioda As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValSrednjaTemperaturaGrejnogPerioda As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUnutrasnjaTemperaturaZaZimskiPeriod As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPodaciOtermotehnickimSistemima As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSistemZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValSistemZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxSistemZaGrejanje As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxValToplotniIzvorSistemZaGrejanje As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each of the five ToplotniIzvor check boxes is an independent CheckBox, so any number of them
    ''' can be checked at the same time, from none to all five.
    ''' </summary>
    Friend WithEvents CheckBoxToplotniIzvorGeotermalnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorFosilnaGoriva As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorSolarnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorHidroEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorEnergijaVetra As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxSlika1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSlika1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGodisnjiToplotniGubiciSistemaSTV As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGodisnjaPotrebnaToplotnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxQhNdRel As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holding grid columns as typed fields lets code reach a column directly rather than by index.
    ''' References made through these fields survive a reordering of the columns.
    ''' </summary>
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUmax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZadovoljava As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The page buttons are declared out of numeric order. Field order has no effect on layout, on
    ''' tab order (set by TabIndex) or on event wiring.
    ''' </summary>
    Friend WithEvents ButtonStr_2 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_1 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_4 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_3 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_6 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_5 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_8 As System.Windows.Forms.Button
    Friend WithEvents ButtonStr_7 As System.Windows.Forms.Button
    Friend WithEvents LabelStrane As System.Windows.Forms.Label
    Friend WithEvents ColumnPojam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTumacenje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpisMere As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxQhNd As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4_1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3_2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3_1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Both Boolean flags start as False, and Pic1 starts as Nothing, until code assigns them.
    ''' </summary>
    Public OnLoadBoolean As Boolean
    Public LatinicaBoolean As Boolean
    Public Pic1 As String
    'Strana 1-2
    Public KatastarskaParcela As String
    Public Izvodjac As String
    Public GodinaIzgradnje As String
    Public GodinaRekonstrukcije As String
    Public NetoPovrsina As String
    Public OvlascenaOrganizacija As String
    Public OdgovorniInzenjer As String
    Public BrojPasosa As String
    Public DatumIzdavanja As String
    Public RokVazenja As String
    Public SistemZaGrejanje As String
    ''' <summary>
    ''' An array declared with empty parentheses has no bounds and is Nothing until it is created by
    ''' ReDim or an assignment, so indexing it first throws NullReferenceException. The Boolean and
    ''' String arrays come in pairs, but nothing in their declarations forces a pair to have the
    ''' same length.
    ''' </summary>
    Public ToplotniIzvorMatrixBoolean() As Boolean
    Public ToplotniIzvorMatrixString() As String
    Public ToplotniIzvorSTVMatrixBoolean() As Boolean
    Public ToplotniIzvorSTVMatrixString() As String
    Public IzvorEnergijeZaHladjenjeMatrixBoolean() As Boolean
    Public IzvorEnergijeZaHladjenjeMatrixString() As String
    Public IzvorEnergijeZaVentilacijuMatrixBoolean() As Boolean
    Public IzvorEnergijeZaVentilacijuMatrixString() As String
    'Strana 3-4
    Public ValSistemZaGrejanje As String
    ''' <summary>
    ''' These String fields are Nothing until assigned. The &amp; operator treats Nothing as an
    ''' empty string, but calling a member such as Trim or Length on one throws
    ''' NullReferenceException.
    ''' </summary>
    Public ValToplotniIzvorSistemZaGrejanje As String
    Public ValSistemSTV As String
    Public ValToplotniIzvorSTV As String
    Public ValSistemZaHladjenje As String
    Public ValIzvorEnergijeZaHladjenje As String
    Public ValVentilacija As String
    Public ValIzvorEnergijeZaVentilaciju As String
    Public ValVrstaInacinKoriscenjaSistemaSaOIE As String
    Public ValUdeoOIEuPotrebnojToplotiZaGrejanjeiSTV As String
    Public NaslovPodaciOtermickomOmotacu As String
    'Strana 5-6
    Public BooleanPrintPos As Boolean
    ''' <summary>
    ''' The four print flags all start as False, so anything that depends on them is off until code
    ''' sets them to True.
    ''' </summary>
    Public BooleanPrintA As Boolean
    Public BooleanPrintFx As Boolean
    Public BooleanPrintNum As Boolean
    Public ValUredjajKojiSeKoristiKaoIzvor As String
    Public ValInstalisaniKapacitet As String
    Public ValEfikasnost As String
    Public ValGodinaUgradnje As String
    Public ValEnergent As String
    Public ValDonjaToplotnaMoc As String
    Public ValEmisijaCO2 As String
    Public ValAutomatskaRegulacijaRadaKotlaIliIzvora As String
    Public ValCentralnaRegulacijaToplotnogUcinka As String
    Public ValLokalnaRegulacijaToplotnogUcinka As String
    Public ValDnevniPrekidUraduSistema As String
    Public ValNedeljniPrekidUraduSistema As String
    Public ValSezonskiPrekidUraduSistema As String
    Public ValTransmisioniGubiciKrozNetransparentniDeoOmotaca As String
    ''' <summary>
    ''' These three Boolean flags sit among the String fields of the same topic but are separate
    ''' members. Setting a flag does not change the matching Val string, and setting the string does
    ''' not change the flag.
    ''' </summary>
    Public AutomatskaRegulacijaRadaKotlaIliIzvoraBoolean As Boolean
    Public CentralnaRegulacijaToplotnogUcinkaBoolean As Boolean
    Public LokalnaRegulacijaToplotnogUcinkaBoolean As Boolean
    Public ValTransmisioniGubiciKrozTransparentniDeoOmotaca As String
    Public ValVentilacioniGubici As String
    Public ValUkupniGubiciToplote As String
    Public AutoGodisnjaPotrebnaToplotaZaGrejanjeBoolean As Boolean
    ''' <summary>
    ''' Each Decimal starts at 0 and is declared directly after an Auto Boolean flag with a related
    ''' name. Under Option Strict Off, assigning text converts it implicitly using the current
    ''' culture. For example, "12.5" becomes 12.5 where the decimal separator is a period, while
    ''' text that is not a number throws InvalidCastException.
    ''' </summary>
    Public Val1GodisnjaPotrebnaToplotaZaGrejanje As Decimal
    Public AutoGodisnjaPotrebnaToplotaZaSTVBoolean As Boolean
    Public Val1GodisnjaPotrebnaToplotaZaSTV As Decimal
    Public AutoGodisnjiToplotniGubiciSistemaZaGrejanjeBoolean As Boolean
    Public Val1GodisnjiToplotniGubiciSistemaZaGrejanje As Decimal
    Public AutoGodisnjiToplotniGubiciSistemaSTVBoolean As Boolean
    Public Val1GodisnjiToplotniGubiciSistemaSTV As Decimal
    Public AutoGodisnjaPotrebnaToplotnaEnergijaBoolean As Boolean
    Public Val1GodisnjaPotrebnaToplotnaEnergija As Decimal
    Public AutoGodisnjaIsporucenaEnergijaBoolean As Boolean
    Public Val1GodisnjaIsporucenaEnergija As Decimal
    Public AutoGodisnjaPrimarnaEnergijaBoolean As Boolean
    Public Val1GodisnjaPrimarnaEnergija As Decimal
    Public AutoGodisnjaEmisijaCO2PoM2Boolean As Boolean
    ''' <summary>
    ''' The flag just above is named for emission per square metre, but this value's name has no
    ''' PoM2 part. Any per-area relation between the two is not set by these declarations.
    ''' </summary>
    Public Val1GodisnjaEmisijaCO2 As Decimal
    Public AutoIzmerenaGodisnjaToplotaZaGrejanjePoM2Boolean As Boolean
    Public Val1GodisnjaIzmerenaToplotaZaGrejanje As Decimal
    Public AutoIzmerenaGodisnjaToplotaZaSTVPoM2Boolean As Boolean
    Public Val1GodisnjaIzmerenaToplotaZaSTV As Decimal
    Public AutoIzmerenaGodisnjaToplotnaEnergijaPoM2Boolean As Boolean
    Public Val1GodisnjaIzmerenaToplotnaEnergija As Decimal
    Public AutoIzmerenaGodisnjaElektricnaEnergijaPoM2Boolean As Boolean
    Public Val1GodisnjaIzmerenaElektricnaEnergija As Decimal
    'Strana 7-8
    Public Strana1 As Boolean
    ''' <summary>
    ''' The six page flags all start as False and are independent fields, so any combination of them
    ''' can be True at once.
    ''' </summary>
    Public Strana2 As Boolean
    Public Strana3 As Boolean
    Public Strana4 As Boolean
    Public Strana5 As Boolean
    Public Strana6 As Boolean
    ''' <summary>
    ''' Mera is Nothing until it is created. PredlogMeraRed is an Integer that starts at 0. ReDim
    ''' Preserve can later grow Mera while keeping its existing entries, whereas a plain ReDim
    ''' discards them.
    ''' </summary>
    Public Mera() As String
    Public PredlogMeraRed As Integer

End Class
