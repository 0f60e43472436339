' Sets up the windows form on load and translates its visible text into the language held in
' FormIntro.Jezik. Every translated string is a ModuleJezik lookup indexed by FormIntro.Jezik, and
' grid columns are found by their Name. The Load handler attaches the form to MDIParent1, builds
' and numbers the main grid, fills the type combo, puts stored code text in a text box, then calls
' SubReadCode, SubPsiLoad and SubJezik in that order. SubJezik calls SubWriteTipOkviraProzora to
' rebuild the material list, so calling SubJezik again after a language change refreshes that list
' too.
Imports EvdaRen.JezikNamespace

Partial Public Class FormProzori
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Procedure to translate all texts on current window based on chosen language
    ''' </summary>
    Sub SubJezik()

        Me.Text = ModuleJezik.Prozori(FormIntro.Jezik)

        Label1.Text = Tip(FormIntro.Jezik)
        Label2.Text = Materijal(FormIntro.Jezik)

        ' The material combo holds translated text, so it is rebuilt on every translation pass
        ' rather than only once at load.
        SubWriteTipOkviraProzora()

        ' Columns are looked up by Name, so a header can only be set if a column with exactly that
        ' name exists in the grid. Units are appended outside the lookup and stay the same in
        ' every language.
        DataGridView1.Columns("ColumnSirinaProzora").HeaderText = ModuleJezik.Sirina(FormIntro.Jezik) & " [cm]"
        DataGridView1.Columns("ColumnVisinaProzora").HeaderText = ModuleJezik.Visina(FormIntro.Jezik) & " [cm]"
        DataGridView1.Columns("ColumnObimProzora").HeaderText = ModuleJezik.Obim(FormIntro.Jezik) & " [m]"
        DataGridView1.Columns("ColumnPovrsinaProzora").HeaderText = ModuleJezik.Povrsina(FormIntro.Jezik) & " [m²]"
        DataGridView1.Columns("ColumnSirinaRama").HeaderText = ModuleJezik.SirinaRama(FormIntro.Jezik) & " [cm]"
        DataGridView1.Columns("ColumnPovrsinaRama").HeaderText = ModuleJezik.PovrsinaRama(FormIntro.Jezik) & " [m²]"
        DataGridView1.Columns("ColumnFrameFactor").HeaderText = ModuleJezik.FaktorRama(FormIntro.Jezik) & " [-]"
        DataGridView1.Columns("ColumnDuzinaFuga").HeaderText = ModuleJezik.DuzinaSpojeva(FormIntro.Jezik) & " [m]"
        DataGridView1.Columns("ColumnPovrsinaStakla").HeaderText = ModuleJezik.PovrsinaStakla(FormIntro.Jezik) & " [m²]"
        ' The glass perimeter column reuses the same Obim text as the window perimeter and is told
        ' apart only by its column position.
        DataGridView1.Columns("ColumnObimStakla").HeaderText = ModuleJezik.Obim(FormIntro.Jezik) & " [m]"
        ' The ID header is fixed and is not translated.
        DataGridView1.Columns("ColumnIDrama").HeaderText = "ID"
        DataGridView1.Columns("ColumnOznakaSpecifikacije").HeaderText = ModuleJezik.OznakaSpecifikacije(FormIntro.Jezik)
        DataGridView1.Columns("ColumnOznakaTermo").HeaderText = ModuleJezik.OznakaTermicka(FormIntro.Jezik)
        DataGridView1.Columns("ColumnBrojKomada").HeaderText = ModuleJezik.BrojKomada(FormIntro.Jezik)
        DataGridView1.Columns("ColumnKlasaSpojeva").HeaderText = ModuleJezik.KlasaSpojeva(FormIntro.Jezik)
        DataGridView1.Columns("ColumnKoefPropustljivosti").HeaderText = ModuleJezik.KoeficijenatPropustljivosti(FormIntro.Jezik)

        LabelNaslovPsi.Text = ModuleJezik.KoeficijentiKorekcijeZaToplotneMostoveIzmedjuOkviraIstakla(FormIntro.Jezik)

        TabPage2.Text = "Uf - " & ModuleJezik.Drveni(FormIntro.Jezik)
        TabPage3.Text = "Uf - " & ModuleJezik.PVC(FormIntro.Jezik)
        TabPage4.Text = "Uf - " & ModuleJezik.Metalni(FormIntro.Jezik)
        TabPage5.Text = "Ug - " & ModuleJezik.Staklo(FormIntro.Jezik)

        DataGridViewPsi.Columns("ColumnPsiOkvir").HeaderText = ModuleJezik.Okvir(FormIntro.Jezik)
        DataGridViewPsi.Columns("ColumnPsi1").HeaderText = "ψ [W/mK], " & ModuleJezik.DvostrukoIvisestrukoStakloBezSlojaZaPoboljsanje(FormIntro.Jezik)
        DataGridViewPsi.Columns("ColumnPsi2").HeaderText = "ψ [W/mK], " & ModuleJezik.DvostrukoIvisestrukoStakloSaSlojemZaPoboljsanje(FormIntro.Jezik)

        ' These cells are the row labels of the psi table, so rows 0 to 2 must already exist. Each
        ' label sits in the same row as the psi values it describes.
        DataGridViewPsi.Item("ColumnPsiOkvir", 0).Value = ModuleJezik.DrveniIpvcOkviri(FormIntro.Jezik)
        DataGridViewPsi.Item("ColumnPsiOkvir", 1).Value = ModuleJezik.MetalniOkviriSaTermoPrekidom(FormIntro.Jezik)
        DataGridViewPsi.Item("ColumnPsiOkvir", 2).Value = ModuleJezik.MetalniOkviriBezTermoPrekida(FormIntro.Jezik)

        LabelNaslovDrveniOkvir.Text = ModuleJezik.KoeficijentiProlazaToploteZaDrveneOkvire(FormIntro.Jezik)
        DataGridViewUfDrvo.Columns("DataGridViewUfDrvoColumnDebljina").HeaderText = ModuleJezik.Debljina(FormIntro.Jezik) & " [mm]"
        ' Density and λ values in these headers are fixed text; only the wood type name is
        ' translated.
        DataGridViewUfDrvo.Columns("ColumnDrvoUfMin").HeaderText = "Uf [W/m²K]," & ModuleJezik.MekoDrvo(FormIntro.Jezik) & " (500 kg/m³), λ=0.13 W/(mK)"
        DataGridViewUfDrvo.Columns("ColumnDrvoUf2Min").HeaderText = "Uf [W/m²K]," & ModuleJezik.TvrdoDrvo(FormIntro.Jezik) & " (700 kg/m³), λ=0.17 W/(mK))"

        LabelNaslovPVCokvir.Text = ModuleJezik.KoeficijentiProlazaToploteZaPVCokvire(FormIntro.Jezik)
        DataGridViewUfPVC.Columns("ColumnPVCProfil").HeaderText = ModuleJezik.Profil(FormIntro.Jezik)

        LabelNaslovMetalniOkvir.Text = ModuleJezik.KoeficijentiProlazaToploteZaMetalneOkvire(FormIntro.Jezik)
        DataGridViewUfMetalni.Columns("ColumnMetalniVrsta").HeaderText = ModuleJezik.Vrsta(FormIntro.Jezik)

        LabelNaslovUg.Text = ModuleJezik.KoeficijentiProlazaToploteZaStaklo(FormIntro.Jezik)
        DataGridViewUg.Columns("ColumnTipStaklaIzabrano").HeaderText = ModuleJezik.TipStakla(FormIntro.Jezik)
    End Sub

    ''' <summary>
    ''' Procedure on FormProzori_Load event 
    ''' </summary>
    Private Sub FormProzori_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1

        ' The loop below writes the numbers 1 to 49 into rows 0 to 48. For example, row index 0
        ' shows 1 and row index 48 shows 49.
        DataGridView1.RowCount = 50
        Me.Top = 0
        Me.Left = 0

        Dim IRow As Integer
        For IRow = 1 To 49
            DataGridView1.Item("ColumnNum", IRow - 1).Value = IRow
        Next IRow

        DataGridView1.RowHeadersWidth = 20

        Dim I As Integer
        ' Adds the integers 0, 1, 2 and 3 as four combo entries.
        For I = 0 To 3
            ComboBoxTipProzora.Items.Add(I)
        Next I

        LabelSelectedRow.Text = SelectedRow

        ' Stored text from cell (6, 1) of Rezerva1StringMatrix is placed in the text box before
        ' SubReadCode is called.
        TextBoxProzoriCode.Text = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(6, 1)

        SubReadCode()

        SubPsiLoad()

        ' Translation runs after SubPsiLoad, so the labels SubJezik writes into rows 0 to 2 of
        ' DataGridViewPsi are the values left in those cells.
        SubJezik()

    End Sub

    ''' <summary>
    ''' Procedure to fill the list of frame materials in the chosen language
    ''' </summary>
    Sub SubWriteTipOkviraProzora()
        ' The list is cleared first, so repeated calls leave exactly four entries in the same
        ' order each time.
        ComboBoxMaterijalOkvira.Items.Clear()
        ComboBoxMaterijalOkvira.Items.Add(ModuleJezik.Drveni(FormIntro.Jezik))
        ComboBoxMaterijalOkvira.Items.Add(ModuleJezik.PVC(FormIntro.Jezik))
        ComboBoxMaterijalOkvira.Items.Add(ModuleJezik.Metalni(FormIntro.Jezik))
        ComboBoxMaterijalOkvira.Items.Add(ModuleJezik.Kombinovana(FormIntro.Jezik))
    End Sub

End Class
