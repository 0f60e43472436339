' Declares the state of a partial Windows Forms window: control fields for labels, buttons, a
' group box, a panel with a PropertyGrid and many DataGridView text columns, plus a long list of
' public fields. No methods are declared here, so the fields are shared state that other code
' reads and writes directly, with no checks or change notices. They hold calculation inputs,
' per-table running totals, grid selection indexes and lookup arrays. The balance-row indexes and
' the zone counts fix the table layout that the rest of the window indexes into.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler with a Handles clause on one of these controls attach
    ''' automatically, and reassigning the field moves that handler to the new control.
    ''' </summary>
    Friend WithEvents LabelIP As System.Windows.Forms.Label
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    ''' <summary>
    ''' These column objects appear in a grid in the order they are added to its Columns collection,
    ''' not in the order they are declared here.
    ''' </summary>
    Friend WithEvents ColumnOznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZnak As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAutoNd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAutoSys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAutoSum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAutoPrim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilansAutoCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A PropertyGrid shows and edits the public properties of whatever object is assigned to its
    ''' SelectedObject, so edits made in it change that object directly.
    ''' </summary>
    Friend WithEvents PropertyGridPomocnaEnergija As System.Windows.Forms.PropertyGrid
    Friend WithEvents PanelPomocnaEnergija As System.Windows.Forms.Panel
    Friend WithEvents ColNumZone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColZona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPovrsina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNamena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDozvoljenaSnaga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColInstalisanaSnaga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCasovaDanjuGodisnje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCasovaNocuGodisnje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFdCase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFaktorDnevnogSvetla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFaktorOpterecenjaProstora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjePotrebnaEnergija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjeEta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjeGubiciSistema As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjeFinalaEnergija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjeFaktorKonverzije As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjePrimarnaEnergija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjeSpecificnaEmisijaCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOsvetljenjeEmisijaCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentZona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentPovrsinaZone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentProtok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentTetaVe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentTetaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentVreme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentHve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentQveNd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentEta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentQveSys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentQve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentEnergentID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentEnergent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentFc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentSpecificnaEmisijaCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentQvePrim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVentEmisijaCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVent5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonMin As System.Windows.Forms.Button
    Friend WithEvents ButtonMinimized As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' The public fields below hold the window's state. Any code in the program can change them
    ''' without notification, and each starts at its type default (0, False or Nothing) until
    ''' assigned, except where an initial value is given.
    ''' </summary>
    ''' <remarks>OnLoadBoolean stays True until FormSistemi_Load has sized and filled the tables, so
    ''' the recalculations called before that (SubCalcEnergijaAll) leave the empty tables alone.</remarks>
    Public OnLoadBoolean As Boolean = True

    ''' <summary>
    ''' Rows of the balance grid (8 rows), in the order SubWriteGridBilans writes them; the sum row
    ''' is the last.
    ''' </summary>
    Public BilansRowGrejanje As Integer = 0
    ''' <summary>
    ''' These indexes are plain fields rather than constants, so any code can reassign them, and two
    ''' rows given the same value would write into one grid row.
    ''' </summary>
    Public BilansRowHladjenje As Integer = 1
    Public BilansRowVentilacija As Integer = 2
    Public BilansRowSTV As Integer = 3
    Public BilansRowPomocna As Integer = 4
    Public BilansRowOsvetljenje As Integer = 5
    Public BilansRowPovratna As Integer = 6
    ''' <summary>
    ''' Seven is the last index of the eight rows numbered 0 to 7, so adding a row before the sum
    ''' row means raising this value along with the grid's row count.
    ''' </summary>
    Public BilansRowSuma As Integer = 7

    ''' <summary>
    ''' Decimal keeps sums of energy values free of binary rounding: adding 0.1 ten times gives
    ''' exactly 1.0.
    ''' </summary>
    Public SumaEprim As Decimal

    ''' <summary>
    ''' Two-dimensional arrays declared without bounds stay Nothing until something allocates them,
    ''' and indexing one before then throws a NullReferenceException.
    ''' </summary>
    Public OsvetljenjeNamena(,) As String
    Public OsvetljenjeSelectedCase As Integer
    Public OsvetljenjeFd(,) As String
    Public OsvetljenjeFdSelectedCase As Integer
    Public OsvetljenjeFdVal As Decimal
    Public OsvetljenjeFoVal As Decimal
    ''' <summary>
    ''' Assigning a fractional value to these Integer fields rounds half to even under implicit
    ''' conversion, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public OsvetljenjeCasovaDanju As Integer
    Public OsvetljenjeCasovaNocu As Integer
    ''' <summary>
    ''' Typed As Object, these hold any value and start as Nothing, so arithmetic on them relies on
    ''' late-bound conversion of whatever was stored.
    ''' </summary>
    Public OsvetljenjeDozvoljenaSnaga As Object
    Public OsvetljenjeInstalisanaSnaga As Object

    Public GridOsvetljenjeSelectedRow As Integer
    ' Zones of the lighting table, the same count as ZonesMaxDef.
    Public OsvetljenjeBrojZona As Integer = 9

    Public OsvetljenjePanicnoValue As Decimal
    Public OsvetljenjeValue As Decimal

    Public SumaAreaOsvetljenje As Decimal
    Public SumaWnd As Decimal
    Public SumaWsys As Decimal
    Public SumaWfin As Decimal
    Public SumaWprim As Decimal
    Public SumaWCO2 As Decimal
    Public SumaWl As Decimal

    Public OsvetljenjeAutoSlide As Boolean

    Public CodeFotonaponski As String
    Public GridFotonaponskiSelRow As Integer
    Public GridFotonaponskiSelCol As Integer
    Public FotonaponskiTipCelije(,) As String
    Public FotonaponskiTipCelijeSelectedCase As Integer
    Public FotonaponskiSelectedRow As Integer
    Public FotonaponskiNacinUgradnje(,) As String
    Public FotonaponskiNacinUgradnjeSelectedCase As Integer
    Public FotonaponskiOrijentacija(,) As String
    Public FotonaponskiOrijentacijaSelectedCase As Integer
    ''' <summary>
    ''' This one-dimensional array is likewise Nothing until it is sized.
    ''' </summary>
    Public FotonaponskiNagib() As Integer
    Public FotonaponskiNagibSelectedCase As Integer
    ''' <summary>
    ''' Four dimensions (mounting 1-3, orientation 1-8, tilt 1-7, month 1-12), read with
    ''' UBound(FotonaponskiEnergija, n) for n from 1 to 4. SubFotonaponskiData fills mounting 1 for
    ''' orientations 1 and 2; every other entry stays 0.
    ''' </summary>
    Public FotonaponskiEnergija(3, 8, 7, 12) As Decimal
    Public MesecRimski As String
    Public FotonaponskiUkupnaEnergija As Decimal
    ''' <summary>
    ''' PVdata is Nothing until allocated, so UBound(PVdata) throws until then.
    ''' </summary>
    Public PVdata() As Decimal
    Public PVtag As String

    Public CodeBilans As String
    Public CodeOsvetljenje As String
    Public CodeGrejanje As String
    ''' <summary>
    ''' The running totals for the tables start at 0; code that adds into them must reset them
    ''' first, or a second pass adds onto the previous result.
    ''' </summary>
    Public SumaQhProc As Decimal
    Public SumaQhNd As Decimal
    Public SumaQhSys As Decimal
    Public SumaQh As Decimal
    Public SumaQhPrim As Decimal
    Public SumaQhCO2 As Decimal
    Public SelKoef As Decimal
    Public SelCO2 As Decimal
    Public CodeEta As String
    ''' <summary>
    ''' The selected row and column indexes default to 0, which is also a valid first cell, so a
    ''' value of 0 does not show whether anything was selected.
    ''' </summary>
    Public GridGrejanjeSelRow As Integer
    Public GridGrejanjeSelCol As Integer
    Public GrejanjeEnergent As Integer

    Public CodeVentilacija As String
    Public SumaAreaVent As Decimal
    Public SumaQveNd As Decimal
    Public SumaQveSys As Decimal
    Public SumaQve As Decimal
    Public SumaQvePrim As Decimal
    Public SumaQveCO2 As Decimal
    Public GridVentilacijaSelRow As Integer
    Public GridVentilacijaSelCol As Integer
    ''' <summary>
    ''' The ventilation coefficients start at 0 like every Decimal here, and any product computed
    ''' with them stays 0 until they are assigned.
    ''' </summary>
    Public SelVentilacijaKoef As Decimal
    Public SelVentilacijaCO2 As Decimal
    Public VentilacijaProtok As Decimal
    Public VentilacijaEnergent As Integer
    Public VentilacijaTetaVe As Decimal
    Public VentilacijaTetaE As Decimal
    Public VentilacijaVreme As Decimal
    Public VentilacijaEta As Decimal

    Public GridSTVselRow As Integer
    Public GridSTVselCol As Integer
    Public CodeSTV As String
    Public STVnacinProracuna As Integer
    Public STVnamenaProstora As Integer
    Public STVpotrosnjaPremaNameniProstora As Integer
    Public STVtipSistema As Integer
    Public STVenergent As Integer
    ''' <summary>
    ''' The conversion factor and specific emission for hot water are stored apart from the
    ''' ventilation and heating ones, so each table keeps its own pair.
    ''' </summary>
    Public STVfaktorKonverzije As Decimal
    Public STVspecificnaEmisijaCO2 As Decimal

    Public SumaAreaSTV As Decimal
    Public SumaQwNd As Decimal
    Public SumaQw As Decimal
    Public SumaSysW As Decimal
    Public SumaQwPrim As Decimal
    Public SumaQwCO2 As Decimal


    ''' <summary>
    ''' Nothing in this class ties PomocnaEnergija or the group totals to the breakdown fields below
    ''' them; any total matches its parts only if code sums them.
    ''' </summary>
    Public PomocnaEnergija As Decimal
    Public PomocnaEnergijaZaGrejanje As Decimal
    Public PomocnaEnergijaZaGrejanjeZaKotlove As Decimal
    Public PomocnaEnergijaZaGrejanjeZaSolarniSistem As Decimal
    Public PomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe As Decimal
    Public PomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja As Decimal
    Public PomocnaEnergijaZaGrejanjeZaPumpe As Decimal
    Public PomocnaEnergijaZaGrejanjeZaVentilatore As Decimal
    Public PomocnaEnergijaZaGrejanjeZaVlazenje As Decimal
    Public PomocnaEnergijaZaHladjenje As Decimal
    Public PomocnaEnergijaZaHladjenjeZaMotore As Decimal
    Public PomocnaEnergijaZaHladjenjeZaPumpe As Decimal
    Public PomocnaEnergijaZaHladjenjeZaVentilatore As Decimal
    Public PomocnaEnergijaZaVentilaciju As Decimal
    Public PomocnaEnergijaZaSTV As Decimal
    Public PomocnaEnergijaZaGeneratorSTV As Decimal
    Public PomocnaEnergijaZaCirkulatorSTV As Decimal

    Public HladjenjeQgn As Decimal
    Public HladjenjeQsol As Decimal
    Public HladjenjeQtr As Decimal
    Public HladjenjeHtr As Decimal
    Public HladjenjeTetaC As Decimal
    Public HladjenjeTetaE As Decimal
    Public Hladjenjet As Decimal
    ''' <summary>
    ''' HladjenjeCDD is the one Integer among the cooling fields, so a fractional value stored in it
    ''' is rounded half to even.
    ''' </summary>
    Public HladjenjeCDD As Integer
    Public HladjenjeQtrNacinProracuna As Integer
    Public HladjenjeQint As Decimal
    Public HladjenjeFl As Decimal
    Public HladjenjeFv As Decimal
    Public HladjenjeFm As Decimal
    Public HladjenjeTl As Decimal
    Public HladjenjeTv As Decimal
    Public HladjenjeTm As Decimal

    ''' <summary>
    ''' MyGridCode is a String and stays Nothing until assigned.
    ''' </summary>
    Public MyGridCode As String

    ''' <summary>
    ''' Zones of the ventilation, hot-water, lighting and PV tables: rows 0 to 8 hold zones 1 to 9,
    ''' row 9 the totals (SubCalculateDataGridViewFotonaponski uses 10 rows).
    ''' </summary>
    Public ZonesMaxDef As Integer = 9
End Class
