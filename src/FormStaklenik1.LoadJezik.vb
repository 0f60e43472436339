' Sets up and localizes a form for solar gains through an unheated greenhouse, registered as a
' child of MDIParent1. On load it raises its own flag and the parent's, then normalizes the
' decimal separator in the stored code string and sizes and numbers the grids. It then copies
' monthly solar data from FormGodisnjeTemperature, reads the code into DataGridView1, computes
' totals and applies captions, and only then clears OnLoadBoolean. On close it clears the parent's
' flag and has the shared data recompute gains and then overall energy.
Imports EvdaRen.JezikNamespace.ModuleJezik
Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these columns' events.
    ''' </summary>
    Friend WithEvents ColumnAi_N As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnGe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAlfaSi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnGw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAlfaSp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFfR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFce As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFcw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobici12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDobiciSuma As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The parent's status label always shows the caption of the child form that was activated
    ''' last.
    ''' </summary>
    Private Sub FormStaklenik1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
    End Sub
    ''' <summary>
    ''' Clearing the parent's flag marks this form as closed; the gain recalculation runs before
    ''' SubCalcEnergijaAll, so the overall calculation comes after the gains have been redone.
    ''' </summary>
    Private Sub FormStaklenik1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIParent1.FormStaklenik1LoadBoolean = False
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        SubCalcEnergijaAll()
    End Sub
    Private Sub FormStaklenik1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The flag stays True for the whole load and is cleared only on the last line, so other
        ' code can tell load-time grid changes from user edits.
        OnLoadBoolean = True
        MDIParent1.FormStaklenik1LoadBoolean = True
        Me.MdiParent = MDIParent1
        ' Set again: under Mono, setting MdiParent runs this Load once more inside, and that run
        ' ends by clearing the flag.
        OnLoadBoolean = True
        PropertyGridStaklenik1.SelectedObject = MDIParent1.PodaciNew.PodaciStaklenik1
        ' Cell (13, 1) of the shared matrix holds this form's code string; with DecSeparator "."
        ' the text "1,5" becomes "1.5", and any separator other than "." or "," leaves it
        ' unchanged.
        Staklenik1Code = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 1)
        If DecSeparator = "." Then
            Staklenik1Code = Replace(Staklenik1Code, ",", DecSeparator)
        End If
        If DecSeparator = "," Then
            Staklenik1Code = Replace(Staklenik1Code, ".", DecSeparator)
        End If
        ' Writing the string back keeps the stored copy in the same separator form as the text box
        ' and grid.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 1) = Staklenik1Code
        TextBoxStaklenik1Code.Text = Staklenik1Code
        Me.Top = 0
        Me.Left = 0
        DataGridView1.RowCount = 20
        DataGridView1.Refresh()
        ' Grid rows are zero-based, so row i - 1 receives the visible number i, giving rows 0..19
        ' the numbers 1..20.
        For i As Integer = 1 To 20
            With DataGridView1
                .Item("ColumnNum", i - 1).Value = i
            End With
        Next
        ' SubImportSolarData fills only rows 0..12 of the 15 rows set here.
        DataGridView2.RowCount = 15
        DataGridView2.Refresh()
        DataGridViewSolarDataForYear.RowCount = 15
        DataGridViewSolarDataForYear.Refresh()
        ' Only the first 12 of the 13 rows get month numbers 1..12 in column 0; row 12 is left
        ' without a number.
        DataGridViewFi.RowCount = 13
        DataGridViewFi.Refresh()
        For i As Integer = 1 To 12
            With DataGridViewFi
                .Item(0, i - 1).Value = i
            End With
        Next
        DataGridViewSolarniDobiciNew.RowCount = 1
        ' The order matters: solar data must be in the grids before the month orientation is
        ' selected and the code is parsed, and captions are applied last, while the load flag is
        ' still set.
        SubImportSolarData()
        SubImportSolarDataForYear()
        SubSelectOrijentacijaMesec(Mesec)
        SubReadGridCode(1, Staklenik1Code, DataGridView1, True, 0)
        SubUkupniDobiciUgrejnojSezoni()
        SubJezik()
        OnLoadBoolean = False
    End Sub
    Public Sub SubJezik()
        ' Every caption is taken from a lookup indexed by FormIntro.Jezik, so calling this again
        ' after the language changes relabels the form in place.
        Me.Text = ProracunSolarnihDobitakaPrekoNegrejanogStaklenika(FormIntro.Jezik)
        TabPageSelektovaniStaklenikInput.Text = SelektovaniStaklenik(FormIntro.Jezik) + " INPUT"
        DataGridView1.Columns("ColumnOznaka").HeaderText = JezikNamespace.ModuleJezik.Oznaka(FormIntro.Jezik)
        DataGridView1.Columns("ColumnBrojKomada").HeaderText = Komada(FormIntro.Jezik)
        DataGridView1.Columns("ColumnNacinProracuna").HeaderText = NacinRacuna(FormIntro.Jezik)
        DataGridView1.Columns("ColumnOrijentacija").HeaderText = JezikNamespace.ModuleJezik.Orijentacija(FormIntro.Jezik)
        DataGridView1.Columns("ColumnSlika").HeaderText = JezikNamespace.ModuleJezik.Slika(FormIntro.Jezik)
        TabPageGrejniPeriod.Text = GrejniPeriod(FormIntro.Jezik)
        TabPageCelaGodina.Text = CelaGodina(FormIntro.Jezik)
        DataGridView2.Columns("ColMesec").HeaderText = JezikNamespace.ModuleJezik.Mesec(FormIntro.Jezik)
        DataGridViewSolarDataForYear.Columns("ColumnSolarDataForYearMesec").HeaderText = JezikNamespace.ModuleJezik.Mesec(FormIntro.Jezik)
        TabPageDobiciZaSelektovaniStaklenik.Text = DobiciZaSelektovaniStaklenik(FormIntro.Jezik)
        TabPageSelektovaniStaklenikPoMesecima.Text = SelektovaniStaklenikPoMesecima(FormIntro.Jezik)
        TabPageUkupniSolarniDobici.Text = UkupniSolarniDobici(FormIntro.Jezik)
        Label2.Text = UGrejnomPeriodu(FormIntro.Jezik)
        Label4.Text = UGrejnomPeriodu(FormIntro.Jezik)
        GroupBoxFi.Text = DobiciZaMesec(FormIntro.Jezik)
        DataGridViewFi.Columns("DataGridViewFiMesec").HeaderText = JezikNamespace.ModuleJezik.Mesec(FormIntro.Jezik)
        DataGridViewFi.Columns("DataGridViewFiDobici").HeaderText = DobiciUGrejnomPeriodu(FormIntro.Jezik) + " [kWh]"
        DataGridViewFi.Columns("DataGridViewFiDobiciForYear").HeaderText = DobiciUTokuGodine(FormIntro.Jezik) + " [kWh]"
        ' With ToolTipOnEnglish set, tooltips always use index 3 whatever the form language is;
        ' otherwise they follow FormIntro.Jezik like the captions.
        Dim JezikToolTip As Integer
        If FormIntro.ToolTipOnEnglish Then
            JezikToolTip = 3
        Else
            JezikToolTip = FormIntro.Jezik
        End If
        Dim Tool As String = ""
        ' Only the α.si tooltip carries the 0.8 fallback value, shown in parentheses after its
        ' description.
        Tool = "α.si= " + SrednjiSolarniKoeficijentApsorpcijeZracenjaNaPrihvatnuPovrsinuStaklenogZida(JezikToolTip)
        Tool = Tool + " ( 0.8 " + AkoNePostojiTacanPodatak(JezikToolTip) + ")"
        ToolTip1.SetToolTip(ButtonAlfaSi, Tool)
        Tool = ""
        Tool = "α.sp= " + SrednjiSolarniKoeficijentApsorpcijeZracenjaNaPrihvatnuPovrsinuPregradnogZida(JezikToolTip)
        ToolTip1.SetToolTip(ButtonAlfaSp, Tool)
        Tool = ""
        Tool = "Fu= " + TemperaturskiKorekcioniFaktorPremaNegrejanojProstoriji(JezikToolTip)
        ToolTip1.SetToolTip(ButtonFu, Tool)
        Tool = ""
        Tool = "Fs= " + FaktorUmanjenjaUsledZasencenja(JezikToolTip)
        ToolTip1.SetToolTip(ButtonFs, Tool)
    End Sub
    ''' <summary>
    ''' Copies a 10-column by 13-row block cell by cell from FormGodisnjeTemperature's grid, so both
    ''' grids must keep their columns in the same order for values to land under the right headers.
    ''' </summary>
    Sub SubImportSolarData()
        For i As Integer = 0 To 9
            For j As Integer = 0 To 12
                DataGridView2.Item(i, j).Value = FormGodisnjeTemperature.DataGridMonthTemperatures(i, j).Value
            Next
        Next
        ' Month i is read from row i - 1 into index i, so the arrays use indices 1..12 and row 12
        ' is copied to the grid but never read into them.
        For i As Integer = 1 To 12
            Im_H(i) = DataGridView2.Item("ColSolHhdd", i - 1).Value
            Im_E(i) = DataGridView2.Item("ColSolEhdd", i - 1).Value
            Im_S(i) = DataGridView2.Item("ColSolShdd", i - 1).Value
            Im_W(i) = DataGridView2.Item("ColSolWhdd", i - 1).Value
            Im_N(i) = DataGridView2.Item("ColSolNhdd", i - 1).Value
        Next
    End Sub
End Class
