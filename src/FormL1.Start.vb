Imports EvdaRen.JezikNamespace

Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels the form in FormIntro.Jezik. The lists are refilled in that language and keep the
    ''' entry stored in PodaciL1; refilling them starts no recalculation.
    ''' </summary>
    Public Sub SubJezik()
        Dim J As Integer = FormIntro.Jezik
        Dim L1 As ClassL1 = MDIParent1.PodaciAll.PodaciL1
        Dim Ucitavanje As Boolean = OnLoadBoolean
        OnLoadBoolean = True

        Me.Text = ModuleJezik.OpstiPodaci(J)
        TabPageProjekat.Text = "  " & ModuleJezik.Projekat(J) & "  "
        TabPageLokacijaTemperature.Text = "  " & ModuleJezik.Lokacija(J) & "  "
        TabPageIzlozenostVetru.Text = "     " & ModuleJezik.Vetar(J) & "     "
        TabPageKonstrukcija.Text = " " & ModuleJezik.Konstrukcija(J) & " "
        TabPageTehnickiOpis.Text = "  " & ModuleJezik.TehnickiOpis(J) & "  "
        TabPagePrekidiGrejanja.Text = ModuleJezik.PrekidiGrejanja(J)
        TabPagePrekidiGrejanjaPodesavanja.Text = ModuleJezik.Podesavanja(J)
        TabPagePrekidiGrejanjaRacunica.Text = ModuleJezik.Racunica(J)
        NaslovTabProjekat = ModuleJezik.Projekat(J)
        NaslovTabLokacija = ModuleJezik.Lokacija(J)
        NaslovTabKonstrukcija = ModuleJezik.Konstrukcija(J)

        LabTipZgrade.Text = ModuleJezik.TipZgrade(J)
        LabNamenaZgrade.Text = ModuleJezik.NamenaZgrade(J)
        LabVrstaZgrade.Text = ModuleJezik.VrstaZgrade(J)
        LabIzlozenostVetru.Text = ModuleJezik.IzlozenostVetru(J)
        LabelBrojFasadaIzlozenihVetru.Text = ModuleJezik.BrojFasadaIzlozenVetru(J)
        LabelOdgovara.Text = ModuleJezik.Odgovara(J) & ":"
        LabelTipGradnje.Text = ModuleJezik.TipGradnje(J)
        ButtonSlika1.Text = ModuleJezik.VidiSliku1(J)
        ButtonSlika2.Text = ModuleJezik.VidiSliku2(J)
        ButtonSituacija.Text = ModuleJezik.VidiSituaciju(J)
        ButtonTemperature.Text = ModuleJezik.KlimatskiPodaci(J)
        ButtonMapa.Text = ModuleJezik.Mapa(J)

        ComboBoxZgradaPostojecaNova.Items.Clear()
        ComboBoxZgradaPostojecaNova.Items.Add(ModuleJezik.PostojecaZgrada(J))
        ComboBoxZgradaPostojecaNova.Items.Add(ModuleJezik.NovaZgrada(J))
        If L1.TipObjekta >= 0 And L1.TipObjekta <= 1 Then ComboBoxZgradaPostojecaNova.SelectedIndex = L1.TipObjekta

        ' Residential (0) and the two non-residential kinds, split by the share of glazing.
        ComboBoxNamenaZgrade.Items.Clear()
        ComboBoxNamenaZgrade.Items.Add(ModuleJezik.StambenaZgrada(J))
        ComboBoxNamenaZgrade.Items.Add(ModuleJezik.NestambenaZgrada(J) & " (" & ModuleJezik.TransparentnePozicije(J) & " <=30%)")
        ComboBoxNamenaZgrade.Items.Add(ModuleJezik.NestambenaZgrada(J) & " (" & ModuleJezik.TransparentnePozicije(J) & " >30%)")
        If L1.NamenaZgrade >= 0 And L1.NamenaZgrade <= 2 Then ComboBoxNamenaZgrade.SelectedIndex = L1.NamenaZgrade

        SubWriteNameneZgradeZaEnergetskiRazred(L1.NamenaZgrade, L1.NamenaZgradeZaEnergetskiRazred)

        SubWriteLokacije()
        If ComboBoxLokacija.Text <> "" Then L1.Lokacija = ComboBoxLokacija.Text
        SubWriteTipZgrade()
        SubWriteIzlozenostVetru()
        SubWriteTipGradnje()
        SubJezikToolTip()

        OnLoadBoolean = Ucitavanje
    End Sub

    ''' <summary>
    ''' Lists the purposes the energy class tables know for residential (namena = 0) or
    ''' non-residential buildings and selects entry sel (the first one when sel is not in the list).
    ''' </summary>
    Public Sub SubWriteNameneZgradeZaEnergetskiRazred(ByVal namena As Integer, ByVal sel As Integer)
        Dim J As Integer = FormIntro.Jezik
        ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Clear()
        If namena = 0 Then
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeSaJednimStanom(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeSaViseStanova(J))
        Else
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.UpravneIposlovneZgrade(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeZaObrazovanjeIkulturu(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeZaZdravstvoIsocijalnuZastitu(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeZaTurizamIugostiteljstvo(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeZaSportIrekreaciju(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeZaTrgovinuIusluge(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeMesoviteNamene(J))
            ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Add(ModuleJezik.ZgradeZaDrugeNameneKojeKoristeEnergiju(J))
        End If
        If sel < 0 Or sel >= ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Count Then sel = 0
        ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex = sel
    End Sub

    ''' <summary>
    ''' Picks the energy class table (FormE5.QhNoveMatrix / QhPostojeceMatrix) for the building
    ''' purpose: 1 and 2 for buildings with one or more flats, 3 to 8 for the non-residential
    ''' purposes in the order of SubWriteNameneZgradeZaEnergetskiRazred, and sets FormE5's internal
    ''' gain defaults for that purpose. Mixed use (9) and other
    ''' purposes (10) have no table, and FormE5 then shows no class. Under the Macedonian rules with
    ''' one limit for every non-residential building (FormE5.MakUsePublicBuildingsQxMatrix = 2)
    ''' that limit stands in table 3.
    ''' </summary>
    Public Sub SubSelectEnergetskiRazred()
        Dim namena As Integer = MDIParent1.PodaciAll.PodaciL1.NamenaZgrade
        Dim sel As Integer = MDIParent1.PodaciAll.PodaciL1.NamenaZgradeZaEnergetskiRazred
        If sel < 0 Then sel = 0
        If namena = 0 Then
            EnergetskiRazredTabela = sel + 1
        Else
            EnergetskiRazredTabela = sel + 3
            If FormIntro.PropisiSelected = 1 And FormE5.MakUsePublicBuildingsQxMatrix = 2 Then EnergetskiRazredTabela = 3
        End If
        ' The internal gains and hot water per m² of the purpose (FormE5 types 1 to 10 in the same
        ' order); once FormE5 is loaded the gains follow at once, as after an edit of its grid.
        FormE5.SubDobiciLjudiOprema(If(namena = 0, sel + 1, sel + 3))
        If FormE5.OnLoadBoolean Then Exit Sub
        FormE5.SubGridDobiciInput()
        FormE5.SubCalcDobiciLjudiOprema()
        FormE5.SubGodisnjaPotrebnaToplotaZaPripremuSTV()
    End Sub

    ''' <summary>
    ''' Stores the limits SubUmaxDrzava found for the construction type on the selected assembly and
    ''' checks its U against Umax (PodaciE3.SubProveraU). Rsi and Rse are what the layer calculation
    ''' takes; Fx is only filled in where the assembly has none, so a factor set by hand (FormFx,
    ''' the property grid, the library) stays.
    ''' </summary>
    Public Sub SubOK()
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim red As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, red) = Umax
        MDIParent1.PodaciAll.PodaciE3.RsiMatrix(tip, red) = Rsi
        MDIParent1.PodaciAll.PodaciE3.RseMatrix(tip, red) = Rse
        If MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip, red) = 0 Then MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip, red) = Fx
        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije = Rsi
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije = Rse
        MDIParent1.PodaciAll.PodaciE3.SubProveraU()
    End Sub

    ''' <summary>
    ''' Sets the gain utilisation factor ηH,gn, the ratio τH,0/τ of the TP12 formula and the internal
    ''' heat capacity per m² Cm (J/K·m²) of the EN 13790 formula for the construction type: 0 heavy,
    ''' 1 medium, 2 light. Cm is the EN ISO 13790 value of the class (260000, 165000, 110000). With
    ''' H/Af = 1.5 W/m²K these give τ of about 48, 30 and 20 h, so τH,0/τ = 15 h / τ is 0.3, 0.5 and
    ''' 0.75, and ηH,gn = (1 − γ^a) / (1 − γ^(a+1)) with a = 1 + τ/15 and γ = 0.5 is 0.97, 0.93 and
    ''' 0.89. Any other type keeps the values in force.
    ''' </summary>
    Public Sub SubFaktorIskoriscenjaDobitakaToplote(ByVal tip As Integer)
        Select Case tip
            Case 0
                FaktorIskoriscenjaDobitakaToplote = 0.97D
                VremenskaKonstanta = 0.3D
                CmDinamickiParametar = 260000
            Case 1
                FaktorIskoriscenjaDobitakaToplote = 0.93D
                VremenskaKonstanta = 0.5D
                CmDinamickiParametar = 165000
            Case 2
                FaktorIskoriscenjaDobitakaToplote = 0.89D
                VremenskaKonstanta = 0.75D
                CmDinamickiParametar = 110000
        End Select
        LabelFaktorIskoriscenjaDobitakaToplote.Text = "η H.gn = " & Format(FaktorIskoriscenjaDobitakaToplote, "0.00")
        LabelVremenskaKonstanta.Text = "τH,0 / τ = " & Format(VremenskaKonstanta, "0.00")
    End Sub

    ''' <summary>
    ''' Carries a new indoor design temperature (already in PodaciL1) to the copies that other
    ''' routines read: the location globals and the degree-day calculation of FormE5 (DD_Ti).
    ''' </summary>
    Public Sub SubPromenaTprojektneUnutrasnje2()
        ModulePodaci.TProjektnaUnutrasnja = MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja
        ModulePodaci.BrojStepenDanaGrejanja = MDIParent1.PodaciAll.PodaciL1.BrojStepenDanaGrejanja
        FormE5.SubFillDDparametars()
    End Sub

    ''' <summary>
    ''' Diffusion is calculated for construction types up to 19, as the assembly pages print it.
    ''' For those types it is run again here and the result copied to FormS1.DataGridView2.
    ''' </summary>
    Public Sub SubRadiDifuziju(ByVal tip As Integer)
        DifuzijaBoolean = (tip <= 19)
        If DifuzijaBoolean Then
            FormS2.SubButtonCalc(True)
            FormS1.SubCopyTable()
        End If
    End Sub

#Region "Projekat"

    Private Sub ComboBoxZgradaPostojecaNova_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxZgradaPostojecaNova.SelectedIndexChanged
        If OnLoadBoolean Or ComboBoxZgradaPostojecaNova.SelectedIndex < 0 Then Exit Sub
        ' 0 existing, 1 new building: the limits of the assemblies and the class column follow.
        MDIParent1.PodaciAll.PodaciL1.TipObjekta = ComboBoxZgradaPostojecaNova.SelectedIndex
        sender.backcolor = boja0
        SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, TipKonstrukcije, TipVentilisanosti, PanelnoGrejanje, WindowFrameType, MalePovrsine, Lagan, IzmedjuStanova)
        SubOK()
        FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)
        SubCalcEnergijaAll()
    End Sub

    Private Sub ComboBoxNamenaZgrade_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNamenaZgrade.SelectedIndexChanged
        If OnLoadBoolean Or ComboBoxNamenaZgrade.SelectedIndex < 0 Then Exit Sub
        Dim staro As Integer = MDIParent1.PodaciAll.PodaciL1.NamenaZgrade
        Dim novo As Integer = ComboBoxNamenaZgrade.SelectedIndex
        MDIParent1.PodaciAll.PodaciL1.NamenaZgrade = novo
        LabelNamenaZgrade.Text = novo
        sender.backcolor = boja0
        FormE5.SubFaktorOblika(novo)
        ' The purposes for the energy class change only between residential and non-residential.
        If (staro = 0) <> (novo = 0) Then
            SubWriteNameneZgradeZaEnergetskiRazred(novo, 0)
        Else
            MDIParent1.PodaciAll.PodaciL1.SubProjektneTemperature(FormIntro.PropisiSelected)
            SubSelectEnergetskiRazred()
            SubCalcEnergijaAll()
        End If
    End Sub

    Private Sub ComboBoxNamenaZgradeZaEnergetskiRazred_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndexChanged
        If OnLoadBoolean Or ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex < 0 Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.NamenaZgradeZaEnergetskiRazred = ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex
        LabelNamenaZgradeZaEnergetskiRazred.Text = MDIParent1.PodaciAll.PodaciL1.NamenaZgradeZaEnergetskiRazred
        sender.backcolor = boja0
        MDIParent1.PodaciAll.PodaciL1.SubProjektneTemperature(FormIntro.PropisiSelected)
        SubSelectEnergetskiRazred()
        SubCalcEnergijaAll()
    End Sub

    Private Sub CheckBoxHladnjaca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHladnjaca.CheckedChanged
        ' Read by ClassE3.SubEta: a cold store needs a higher damping of the summer temperature.
        MDIParent1.PodaciAll.PodaciL1.HlanjacaBoolean = CheckBoxHladnjaca.Checked
    End Sub

    Private Sub CheckBoxUsePutanja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUsePutanja.CheckedChanged
        MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = CheckBoxUsePutanja.Checked
    End Sub

    Private Sub CheckBoxUseFileFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseFileFolder.CheckedChanged
        MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean = CheckBoxUseFileFolder.Checked
    End Sub

    Private Sub TextBoxPutanja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPutanja.TextChanged
        If OnLoadBoolean Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.Putanja = TextBoxPutanja.Text
    End Sub

    Private Sub TextBoxSlika1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSlika1.TextChanged
        If OnLoadBoolean Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.Slika1 = TextBoxSlika1.Text
    End Sub

    Private Sub TextBoxSlika2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSlika2.TextChanged
        If OnLoadBoolean Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.Slika2 = TextBoxSlika2.Text
    End Sub

    Private Sub TextBoxSituacija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSituacija.TextChanged
        If OnLoadBoolean Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.Situacija = TextBoxSituacija.Text
    End Sub

    ''' <summary>
    ''' Picks an image for the text box t. As in FormEnPasos.SubBrowse: with the picture folder in
    ''' use (UsePutanjaBoolean) only the file name is kept; otherwise the full name is kept and its
    ''' folder goes to TextBoxPutanja.
    ''' </summary>
    Private Sub SubBrowse(ByVal t As TextBox)
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All|*.*"
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        If MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = True Then
            t.Text = IO.Path.GetFileName(dlg.FileName)
        Else
            TextBoxPutanja.Text = IO.Path.GetDirectoryName(dlg.FileName) & IO.Path.DirectorySeparatorChar
            t.Text = dlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Shows the image named in t in FormSlika. A bare name is looked up in the project file's
    ''' folder (UseFileFolderBoolean) or in TextBoxPutanja.
    ''' </summary>
    Private Sub SubPrikaziSliku(ByVal t As TextBox)
        Dim f As String = t.Text
        If MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = True Then
            If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean = True Then
                f = MDIParent1.FilePath & t.Text
            Else
                f = TextBoxPutanja.Text & t.Text
            End If
        End If
        FormSlika.Show()
        FormSlika.SubSlikaLoad(f)
        FormSlika.BringToFront()
    End Sub

    Private Sub ButtonBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse1.Click
        SubBrowse(TextBoxSlika1)
    End Sub

    Private Sub ButtonBrowse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse2.Click
        SubBrowse(TextBoxSlika2)
    End Sub

    Private Sub ButtonBrowseSituacija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowseSituacija.Click
        SubBrowse(TextBoxSituacija)
    End Sub

    Private Sub ButtonSlika1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSlika1.Click
        SubPrikaziSliku(TextBoxSlika1)
    End Sub

    Private Sub ButtonSlika2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSlika2.Click
        SubPrikaziSliku(TextBoxSlika2)
    End Sub

    Private Sub ButtonSituacija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSituacija.Click
        SubPrikaziSliku(TextBoxSituacija)
    End Sub

#End Region

#Region "Tehnicki opis"

    Private Sub RichTextBoxTehnickiOpis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBoxTehnickiOpis.TextChanged
        If OnLoadBoolean Then Exit Sub
        MDIParent1.PodaciAll.PodaciL1.TehnickiOpis = RichTextBoxTehnickiOpis.Text
    End Sub

    Private Sub ButtonCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCut.Click
        RichTextBoxTehnickiOpis.Cut()
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        RichTextBoxTehnickiOpis.Copy()
    End Sub

    Private Sub ButtonPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPaste.Click
        RichTextBoxTehnickiOpis.Paste()
    End Sub

    Private Sub ButtonUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUndo.Click
        RichTextBoxTehnickiOpis.Undo()
    End Sub

#End Region

    ''' <summary>
    ''' Stores the construction type's limits on the selected assembly and recalculates, as the
    ''' assembly property setters do.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        SubOK()
        MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
        SubCalcEnergijaAll()
    End Sub

    Private Sub ButtonTemperature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTemperature.Click
        FormGodisnjeTemperature.Show()
        FormGodisnjeTemperature.WindowState = FormWindowState.Normal ' its Load minimizes it
        FormGodisnjeTemperature.BringToFront()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        MDIParent1.ToolStripStatusLabel2.Text = Trim(TabControl1.SelectedTab.Text)
    End Sub

    Private Sub LabelTipKonstrukcije_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelTipKonstrukcije.Paint
        ' The label shows the construction type in force.
        If LabelTipKonstrukcije.Text <> CStr(TipKonstrukcije) Then LabelTipKonstrukcije.Text = CStr(TipKonstrukcije)
    End Sub

#Region "Pomoc"

    ''' <summary>
    ''' F1 opens the help page of the control.
    ''' </summary>
    Private Sub Projekat_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxLokacija.KeyUp, ComboBoxNamenaZgrade.KeyUp, ComboBoxNamenaZgradeZaEnergetskiRazred.KeyUp, ComboBoxZgradaPostojecaNova.KeyUp, TextBoxPutanja.KeyUp, TextBoxSituacija.KeyUp, TextBoxSlika1.KeyUp, TextBoxSlika2.KeyUp
        If e.KeyCode <> Keys.F1 Then Exit Sub
        Dim strana As String = "Link1"
        If sender Is ComboBoxLokacija Then strana = "Lokacija"
        If sender Is ComboBoxNamenaZgrade Then strana = "NamenaZgrade"
        If sender Is ComboBoxNamenaZgradeZaEnergetskiRazred Then strana = "NamenaZgradeZaEnRazred"
        If sender Is ComboBoxZgradaPostojecaNova Then strana = "TipZgrade"
        sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/" & strana & ".htm")
        sfHelp.Show()
    End Sub

    Private Sub Projekat_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxLokacija.MouseHover, ComboBoxNamenaZgrade.MouseHover, ComboBoxNamenaZgradeZaEnergetskiRazred.MouseHover, ComboBoxZgradaPostojecaNova.MouseHover, TextBoxPutanja.MouseHover, TextBoxSituacija.MouseHover, TextBoxSlika1.MouseHover, TextBoxSlika2.MouseHover
        sender.backcolor = boja2
    End Sub

    Private Sub Projekat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxLokacija.MouseLeave, ComboBoxNamenaZgrade.MouseLeave, ComboBoxNamenaZgradeZaEnergetskiRazred.MouseLeave, ComboBoxZgradaPostojecaNova.MouseLeave, TextBoxPutanja.MouseLeave, TextBoxSituacija.MouseLeave, TextBoxSlika1.MouseLeave, TextBoxSlika2.MouseLeave
        sender.backcolor = boja0
    End Sub

#End Region

End Class
