' Prepares the form when it opens and refreshes its status-bar notes each time it is activated.
' SubFormE5Load binds the property grids to the shared data objects under MDIParent1.PodaciNew,
' sizes the grids and combo lists, and writes the tables. It also restores the inputs kept in the
' PodaciE3 matrices and sets the language texts, keeping OnLoadBoolean True from start to end. On
' activation, SubKomentarTransmsioniGubici reads PodaciE3 and shows the matching texts on
' MDIParent1's status labels and on this form's own red label.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    Friend WithEvents PropertyGridEnergijaZaGrejanje As System.Windows.Forms.PropertyGrid
    Friend WithEvents PictureBoxEnergijaZaGrejanje As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSelectedSklopUekv As System.Windows.Forms.Label
    Friend WithEvents ButtonSTV As System.Windows.Forms.Button
    Friend WithEvents ButtonPrimarnaEnergija As System.Windows.Forms.Button
    Friend WithEvents ColNumZone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColZona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPovrsina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColZapremina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColBrojIzmena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColHv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDeltaT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColQv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTriTacke As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ColImageFile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RichTextBoxEnRazred As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents TextBoxCodeTabela As System.Windows.Forms.TextBox
    Friend WithEvents ColBr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTipOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColUmax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAUF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAUFplus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColUtb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColProcenat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColZadovoljava As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAeast As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAsouth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAwest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAnorth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFactorFrame As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColFactorAlfa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCode2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCode3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCodeOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOrijentacija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDifuzija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDifuzijaKomentar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLetnjaStabilnost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLetnjaStabilnostKomentar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEnergetskiRazred As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnColor As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnQh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnQhNove As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnQhPostojece As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMarker As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ButtonAlbaniaGv As System.Windows.Forms.Button

    ''' <summary>
    ''' Runs on every activation, not only the first, so the status texts follow any change to
    ''' PodaciE3 made while another form was in front.
    ''' </summary>
    Private Sub FormE5_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        SubLicencaType(FormIntro.LicencaType)
        SubKomentarTransmsioniGubici()
    End Sub
    ''' <summary>
    ''' StringZastita(0) is the empty text that means no note is needed. Each of the two checks
    ''' picks either it or a bracketed note in FormIntro.Jezik's language.
    ''' </summary>
    Sub SubKomentarTransmsioniGubici()

        Dim ToplotniGubiciIdobiciTxt As String = ""
        Dim ToplotniGubiciIdobiciP As String = ""
        Dim ToplotniGubiciIdobiciA As String = ""

        Dim StringZastita(5) As String

        ToplotniGubiciIdobiciTxt = JezikNamespace.ModuleJezik.ToplotniGubiciIdobici(FormIntro.Jezik)


        StringZastita(0) = ""
        StringZastita(1) = "(" + JezikNamespace.ModuleJezik.UnetiPovrsinuPodaGrejanogProstora(FormIntro.Jezik) + ")"
        StringZastita(2) = "(" + JezikNamespace.ModuleJezik.UnetiZapreminuOmotacaGrejanogProstora(FormIntro.Jezik) + ")"

        StringZastita(3) = JezikNamespace.ModuleJezik.ToplotniGubiciIdobici(FormIntro.Jezik)

        ' With AgrejanoKorisno at 5 the check passes and the floor-area note is chosen. At 40 it
        ' fails and the empty text is used.
        If (MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno <= 6) Then
            ToplotniGubiciIdobiciP = StringZastita(1)
        Else
            ToplotniGubiciIdobiciP = StringZastita(0)
        End If

        ' The same rule applies to Rezerva1DecimalMatrix(1, 1). A value of 15 still gets the note,
        ' because the test is <=, while 15.1 does not.
        If MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) <= 15 Then
            ToplotniGubiciIdobiciA = StringZastita(2)
        Else
            ToplotniGubiciIdobiciA = StringZastita(0)
        End If

        MDIParent1.ToolStripStatusLabel1.Text = ToplotniGubiciIdobiciTxt
        ' When neither note applies, this label still reads the text followed by " ;  ; ", because
        ' the separators are joined unconditionally.
        MDIParent1.ToolStripStatusLabel2.Text = StringZastita(3) + " ; " + ToplotniGubiciIdobiciP + " ; " + ToplotniGubiciIdobiciA

        ToolStripStatusKomentarTransmisioni.ForeColor = Color.Red
        ' The two notes are joined with six spaces. When both are empty, the red label shows only
        ' those spaces.
        ToolStripStatusKomentarTransmisioni.Text = ToplotniGubiciIdobiciP + "      " + ToplotniGubiciIdobiciA
    End Sub
    ''' <summary>
    ''' The steps run in a fixed order: grids and lists are created and filled before values are
    ''' selected in them, and the language and text steps come after the data writes.
    ''' </summary>
    Sub SubFormE5Load()

        ' Stays True until the very end of this method, so every control change made during
        ' loading happens while the flag is set.
        OnLoadBoolean = True

        ' Makes the form open as a child inside the MDIParent1 window.
        Me.MdiParent = MDIParent1

        ' A PropertyGrid edits the object given as SelectedObject in place, so changes made in
        ' these grids land directly in MDIParent1.PodaciNew.
        PropertyGridTransmisioni.SelectedObject = MDIParent1.PodaciNew.PodaciTransmisioni
        PropertyGridSTV1.SelectedObject = MDIParent1.PodaciNew.PodaciSTV1

        PropertyGridPrimarnaEnergijaGrejanje.SelectedObject = MDIParent1.PodaciNew.PodaciPrimarnaEnergijaGrejanje
        PropertyGridPrimarnaEnergijaSTV.SelectedObject = MDIParent1.PodaciNew.PodaciPrimarnaEnergijaSTV
        PropertyGridPrimarnaEnergijaSuma.SelectedObject = MDIParent1.PodaciNew.PodaciPrimarnaEnergijaSuma

        PropertyGridVentilacioniGubiciSingleZone.SelectedObject = MDIParent1.PodaciNew.PodaciVentilacioniGubiciSingleZone

        PropertyGridEnergijaZaGrejanje.SelectedObject = MDIParent1.PodaciNew.PodaciEnergijaZaGrejanje

        SubSize(1)

        ' Show creates the form and raises its Load event. Hiding it right away keeps it loaded
        ' but off screen.
        FormSuncevoZracenjeOpste.Show()
        FormSuncevoZracenjeOpste.Visible = False

        Dim i As Integer
        i = 100

        ' Do…Loop While runs the body before testing, so i takes the values 100, 95, … 10. Both
        ' combo lists therefore get 19 entries, from 1 down to 0.1. Because / on Integers yields
        ' Double, 5 becomes 0.05, not 0.
        Do
            ComboBoxFactorNeupravno.Items.Add(i / 100)
            ComboBoxFactorZastite.Items.Add(i / 100)
            i -= 5
        Loop While i >= 10

        ' Row counts are set before anything writes to the grids, so the later writes find rows
        ' that already exist.
        DataGridViewVentilacioniGubici.RowCount = 11
        DataGridViewLV.RowCount = 100
        DataGridViewEnergetskiRazred.RowCount = 8
        DataGridViewInterniDobici.RowCount = 10
        FormL1.SubSelectEnergetskiRazred()
        DataGridViewInterniDobici.Refresh()

        DataGridView2.RowCount = 200
        DataGridViewSolarniDobiciNew.RowCount = 20

        SubMesecRimskiBroj()

        ' DataGridDD gets its 15 × 13 shape before SubInGridDDwrite fills it.
        DataGridDD.RowCount = 15
        DataGridDD.ColumnCount = 13


        SubInGridDDwrite()

        ' Runs on the project data before this form's SubWriteZaptivenostProzora is called.
        MDIParent1.PodaciAll.PodaciE3.SubZaptivenostProzora()

        SubWriteZaptivenostProzora()
        ' These two calls come before the SelectedIndex assignments that follow. Setting an index
        ' beyond a ComboBox's items throws ArgumentOutOfRangeException. For example, a SelEnergent
        ' of 1 selects index 0, which must already exist.
        SubWriteEnergent()
        SubWriteEnergentSTV()
        ' The lists start on the sources SelEnergent and SelEnergentSTV name (1-based), so the
        ' primary-energy and CO2 factors are set from the start; an opened project then selects
        ' its own (MDIParent1.SubAfterOpen).
        ComboBoxEnergent.SelectedIndex = SelEnergent - 1
        ComboBoxEnergentSTV.SelectedIndex = SelEnergentSTV - 1

        ' Read after both combo boxes have been set, so the labels show SelEnergent and SelKoef as
        ' they stand at that point.
        LabelEnergent.Text = SelEnergent
        LabelKoef.Text = SelKoef

        SubFillSolarParametars()

        SubLoadEnergetskiRazredData()

        SubPotrosnjaUkupneEnergije()
        ModuleLegenda.SubLegenda(0)

        ' Comes after the tables have been written.
        SubJezik()

        ' The ventilation zone mode kept with the project (Rezerva1StringMatrix(5, 3), written by
        ' SubNacinProracunaZapremina): 1 all zones, otherwise, as in a new project, one zone.
        If MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(5, 3) = "1" Then
            ComboBoxNacinProracunaZapremina.SelectedIndex = 1
        Else
            ComboBoxNacinProracunaZapremina.SelectedIndex = 0
        End If
        ' The hot-water inputs kept with the project (ClassSTV1): tank and mains temperatures,
        ' yearly consumption, the way of calculation and the loss share.
        With MDIParent1.PodaciAll.PodaciE3
            TemperauraVodeURezervoaru = .Rezerva1DecimalMatrix(5, 1)
            TemperaturaVodeIzVodovoda = .Rezerva1DecimalMatrix(5, 2)
            GodisnjaPotrosnjaVode = .Rezerva1DecimalMatrix(5, 3)
            UseStv = .Rezerva1DecimalMatrix(5, 5)
            GubiciSistemaZaSTVprocenata = .Rezerva1DecimalMatrix(5, 6)
            ' The stored loss percentage is turned into a fraction. At 10 %, EtaW = (100 − 10) /
            ' 100 = 0.9. At 0 %, EtaW is 1.
            EtaW = (100 - GubiciSistemaZaSTVprocenata) / 100
        End With

        ' Runs after the hot-water values above have been loaded.
        SubFillDDparametars()

        SubVerzija()

        SubRTF()

        ' Cleared only after every step above has finished.
        OnLoadBoolean = False

    End Sub
    ''' <summary>
    ''' Load does nothing but call SubFormE5Load, which holds all the loading steps.
    ''' </summary>
    Private Sub FormE5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SubFormE5Load()

    End Sub

End Class
