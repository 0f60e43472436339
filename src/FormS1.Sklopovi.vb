Imports EvdaRen.JezikNamespace

Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    '================================================================================================
    '                                   TOOLTIPS, SLICICE, PANELI
    '================================================================================================

    ''' <summary>
    ''' Tooltips of the layer commands and the tabs, in English when FormIntro.ToolTipOnEnglish is set
    ''' (language 3), otherwise in the program language.
    ''' </summary>
    Public Sub SubJezikToolTip()
        Dim X As Integer
        If FormIntro.ToolTipOnEnglish Then
            X = 3
        Else
            X = FormIntro.Jezik
        End If

        ToolTip1.SetToolTip(CheckBoxHet, MarkerZaHeterogenostSloja(X))
        ToolTip1.SetToolTip(ButtonCopy, KopirajSloj(X))
        ToolTip1.SetToolTip(ButtonPaste, ZalepiSloj(X))
        ToolTip1.SetToolTip(ButtonDelete, ObrisiSloj(X))
        ToolTip1.SetToolTip(ButtonUp, PomeriSlojNaGore(X))
        ToolTip1.SetToolTip(ButtonDown, PomeriSlojNaDole(X))
        ToolTip1.SetToolTip(ButtonDecimalaPlus, PovecajDebljinu(X))
        ToolTip1.SetToolTip(ButtonDecimalaMinus, SmanjiDebljinu(X))
        ToolTip1.SetToolTip(TrackBarDeb, DebljinaSlojaOtklizatiNaZeljenuVrednost(X))
        ToolTip1.SetToolTip(TextBoxMat1Sir, SirinaMaterijalaAuHeterogenomSloju(X))
        ToolTip1.SetToolTip(TextBoxMat2Sir, SirinaMaterijalaBuHeterogenomSloju(X))
        ToolTip1.SetToolTip(ButtonMat1Opis, NadjiOvajMaterijal(X))
        ToolTip1.SetToolTip(ButtonMat2Opis, NadjiOvajMaterijal(X))
        ToolTip1.SetToolTip(ButtonDebljina, KlikniteZaUnosVirtualnomTastaturom(X))
        ToolTip1.SetToolTip(ButtonSirinaMaterijalaA, KlikniteZaUnosVirtualnomTastaturom(X))
        ToolTip1.SetToolTip(ButtonSirinaMaterijalaB, KlikniteZaUnosVirtualnomTastaturom(X))
        ToolTip1.SetToolTip(BNew, MozeteDodatiNoviSklop(X))
        ToolTip1.SetToolTip(GroupBoxTemp, MozeteOdabratiParametreIscrtavanjaGrafikona(X))
        ToolTip1.SetToolTip(GroupBoxDif, MozeteOdabratiParametreIscrtavanjaGrafikona(X))

        TabPageSklopovi.ToolTipText = MozeteDefinisatiParametreSklopova(X)
        TabPageSlojevi.ToolTipText = MozeteDefinisatiParametreSlojevaKonstrukcije(X)
        TabPageTemperature.ToolTipText = PrikazTemperaturaUsklopu(X)
        TabPageDifuzija.ToolTipText = PrikazDifuzijeUsklopu(X)
        TabPageLetnjiRezim.ToolTipText = PrikazLetnjegRezimaSklopa(X)
    End Sub

    ''' <summary>
    ''' Shows the small picture of construction type tip (resources Tip1 to Tip10 and Tip17 to
    ''' Tip22). A type without a picture hides the box.
    ''' </summary>
    Public Sub SubSlicice(ByVal tip As Integer)
        Dim Slika As Image = Nothing
        Select Case tip
            Case 1 : Slika = My.Resources.Resources.Tip1
            Case 2 : Slika = My.Resources.Resources.Tip2
            Case 3 : Slika = My.Resources.Resources.Tip3
            Case 4 : Slika = My.Resources.Resources.Tip4
            Case 5 : Slika = My.Resources.Resources.Tip5
            Case 6 : Slika = My.Resources.Resources.Tip6
            Case 7 : Slika = My.Resources.Resources.Tip7
            Case 8 : Slika = My.Resources.Resources.Tip8
            Case 9 : Slika = My.Resources.Resources.Tip9
            Case 10 : Slika = My.Resources.Resources.Tip10
            Case 17 : Slika = My.Resources.Resources.Tip17
            Case 18 : Slika = My.Resources.Resources.Tip18
            Case 19 : Slika = My.Resources.Resources.Tip19
            Case 20 : Slika = My.Resources.Resources.Tip20
            Case 21 : Slika = My.Resources.Resources.Tip21
            Case 22 : Slika = My.Resources.Resources.Tip22
        End Select
        PictureBoxTipK.Image = Slika
        PictureBoxTipK.Visible = Slika IsNot Nothing
    End Sub

    ''' <summary>
    ''' Shows or hides the global and the four orientation pictures of the assembly. SubMaleSlike
    ''' shows again those that have a picture.
    ''' </summary>
    Public Sub SubPicturesShowHide(ByVal b As Boolean)
        PictureBoxSlika.Visible = b
        PictureBoxSlika_E.Visible = b
        PictureBoxSlika_S.Visible = b
        PictureBoxSlika_W.Visible = b
        PictureBoxSlika_N.Visible = b
    End Sub

    ''' <summary>
    ''' Folder of the project pictures, as FormGridPic reads it: the project file folder or the
    ''' path typed in FormL1 (both end with the separator).
    ''' </summary>
    Function FunPutanjaSlika() As String
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean Then
            Return MDIParent1.FilePath
        Else
            Return MDIParent1.PodaciAll.PodaciL1.Putanja
        End If
    End Function

    ''' <summary>
    ''' Loads the pictures of the selected assembly (SlikaMatrix, _E, _S, _W, _N) into the small boxes.
    ''' A box without a picture file is hidden. With AutoSlika the global picture also opens large.
    ''' </summary>
    Public Sub SubMaleSlike()
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim row As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim Putanja As String = FunPutanjaSlika()

        SubMalaSlika(PictureBoxSlika, Putanja, MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip, row))
        SubMalaSlika(PictureBoxSlika_E, Putanja, MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip, row))
        SubMalaSlika(PictureBoxSlika_S, Putanja, MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip, row))
        SubMalaSlika(PictureBoxSlika_W, Putanja, MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip, row))
        SubMalaSlika(PictureBoxSlika_N, Putanja, MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip, row))

        If AutoSlika And PictureBoxSlika.Image IsNot Nothing Then SubVelikaSlika(MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip, row))
    End Sub

    Sub SubMalaSlika(ByVal pb As PictureBox, ByVal Putanja As String, ByVal ImeSlike As String)
        If pb.Image IsNot Nothing Then pb.Image.Dispose()
        pb.Image = Nothing
        If ImeSlike <> "" AndAlso IO.File.Exists(Putanja & ImeSlike) Then
            pb.Image = Image.FromFile(Putanja & ImeSlike)
        End If
        pb.Visible = pb.Image IsNot Nothing
    End Sub

    ''' <summary>
    ''' Opens the picture file with the program the system associates with it.
    ''' </summary>
    Sub SubVelikaSlika(ByVal ImeSlike As String)
        Dim Fajl As String = FunPutanjaSlika() & ImeSlike
        If ImeSlike <> "" AndAlso IO.File.Exists(Fajl) Then Process.Start(Fajl)
    End Sub

    ''' <summary>
    ''' The commands show once a construction type is chosen, the pictures and the delete command
    ''' once the selected row holds an assembly.
    ''' </summary>
    Public Sub SubVidljivostPanela()
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim row As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim Odabran As Boolean = tip > 0
        Dim Postoji As Boolean = Odabran AndAlso row > 0 AndAlso MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, row) <> ""

        PanelCommands.Visible = Odabran
        PanelImages.Visible = Postoji
        ButtonDeleteSklop.Visible = Postoji
    End Sub

    ''' <summary>
    ''' Applies the U method of row (tip, row), Rezerva2DecimalMatrix (ClassE3.NacinProracunaU):
    ''' 0 = from the layers (EN ISO 6946), so U and the code are taken again from the layers;
    ''' 1 = window, U as entered or taken from the library; 2 = via ground (EN ISO 13370), U written
    ''' by FormTlo. The panels follow the selection.
    ''' </summary>
    Public Sub SubNacinProracunaU(ByVal tip As Integer, ByVal row As Integer)
        Select Case Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(tip, row))
            Case 0
                SubSumaR()
                SubOK()
            Case 1
            Case 2
        End Select
        SubVidljivostPanela()
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub

    '================================================================================================
    '                                   LISTA SKLOPOVA
    '================================================================================================

    ''' <summary>
    ''' Makes row num of construction type tip the selected assembly and loads it into the form.
    ''' </summary>
    Public Sub SubSelectedSklop(ByVal tip As Integer, ByVal num As Integer)
        MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije = tip
        MDIParent1.PodaciAll.PodaciE3.SelRow = num
        LabelSelRow.Text = CStr(num)
        SelectedSklopID = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num)
        LabelSelectedSklopID.Text = SelectedSklopID

        ' Grid rows count from 0, matrix rows from 1.
        If num > 0 And num <= DataGridViewSklopovi.RowCount Then DataGridViewSklopovi.Item(1, num - 1).Selected = True
        MDIParent1.PodaciAll.PodaciE3.SubGridSelect()

        SubJezik()
        SubVidljivostPanela()
    End Sub

    ''' <summary>
    ''' Selects the next row of the current construction type (rows 1 to 49).
    ''' </summary>
    Public Sub SubNext()
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        If num >= 49 Then Exit Sub
        SubSelectedSklop(tip, num + 1)
    End Sub

    ''' <summary>
    ''' Selects the previous row; row 1 is the first.
    ''' </summary>
    Public Sub SubPrevious()
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        If num <= 1 Then Exit Sub
        SubSelectedSklop(tip, num - 1)
    End Sub

    ''' <summary>
    ''' New assembly: FormDialog asks the construction type and the ID (its OK opens the FormM2
    ''' library, which then fills the new row). The assembly takes the first empty row of the type,
    ''' with the Umax, Fx, Rsi and Rse of the regulations, and becomes the selected one.
    ''' </summary>
    Public Sub SubNewSklop()
        If FormDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        Dim ID As String = FormDialog.TextBoxInput.Text
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim red As Integer = 0
        Dim i As Integer
        For i = 1 To 49
            If MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, i) = ID Then
                MsgBox(OvaOznakaVecPostoji(FormIntro.Jezik))
                Exit Sub
            End If
        Next
        For i = 1 To 49
            If MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, i) = "" Then
                red = i
                Exit For
            End If
        Next
        ' Every row of the type is taken.
        If red = 0 Then Exit Sub

        MDIParent1.PodaciAll.PodaciE3.SelRow = red
        MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, red) = ID
        FormL1.TipKonstrukcije = tip
        ' As in SubCalcPovrsinskaMasa: FormL1.SubOK stores the Umax, Fx, Rsi and Rse that
        ' SubUmaxDrzava found on the selected (new) row.
        FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, tip, FormL1.TipVentilisanosti, FormL1.PanelnoGrejanje, 0, 0, 0, FormL1.IzmedjuStanova)
        FormL1.SubOK()
        MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip, red) = True

        DataGridViewSklopovi.RowCount = 50
        MDIParent1.PodaciAll.PodaciE3.SubReadMatrix2(tip)
        SubSelectedSklop(tip, red)
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub

    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNew.Click
        SubNewSklop()
    End Sub

    ''' <summary>
    ''' Imports an assembly or a window from the library into the selected row.
    ''' </summary>
    Private Sub ButtonBiblioteka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBiblioteka.Click
        FormM2.Show()
        FormM2.BringToFront()
    End Sub

    ''' <summary>
    ''' The same steps as Commands > Sklopovi > Delete.
    ''' </summary>
    Private Sub ButtonDeleteSklop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteSklop.Click
        MDIParent1.PodaciAll.PodaciE3.SubDeleteSklop(MDIParent1.PodaciAll.PodaciE3.SelRow)
        MDIParent1.PodaciAll.PodaciE3.SubReadMatrix2(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije)
        FormStructureProperties.PropertyGrid1.Refresh()
        SubVidljivostPanela()
        MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
        MDIParent1.PodaciAll.PodaciE3.SubAUF2(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije)
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
        MDIParent1.PodaciAll.PodaciE3.SubGridSelect()
    End Sub

    Private Sub DataGridViewSklopovi_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSklopovi.CellMouseClick
        ' A header click has row index -1.
        If e.RowIndex < 0 Then Exit Sub
        MDIParent1.PodaciAll.PodaciE3.SelCol = e.ColumnIndex + 1
        LabelSelCol.Text = CStr(e.ColumnIndex + 1)
        SubSelectedSklop(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, e.RowIndex + 1)
    End Sub

    Public Sub SubExpand()
        Me.Height = MDIParent1.Height - MDIParent1.dY - Me.Top
        Me.BringToFront()
    End Sub

    Public Sub SubColapse()
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Brings the selected tab up to date: layer resistances (regulations 4), table, diagrams and
    ''' summer stability.
    ''' </summary>
    Public Sub SubTabControl2Click()
        Select Case TabControl2.SelectedIndex
            Case 1
                If FormIntro.PropisiSelected = 4 Then
                    SubCalcRsvihSlojeva()
                    SumaRrumunija()
                End If
                PictureBoxSklop.Refresh()
            Case 2
                SubCopyTable()
            Case 3
                PictureBoxTemp.Refresh()
            Case 4
                PictureBoxDif.Refresh()
            Case 5
                SubCalcLetnjiRezim()
        End Select
    End Sub

    Private Sub TabControl2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl2.MouseClick
        SubTabControl2Click()
    End Sub

    '================================================================================================
    '                                   SLOJEVI
    '================================================================================================

    ''' <summary>
    ''' Selects layer n as a click on its grid row does.
    ''' </summary>
    Sub SubSelectSlojButton(ByVal n As Integer)
        SslojSelected = n
        LabelSlojSelected.Text = n
        FormM1.ComboBoxSloj.SelectedIndex = SslojSelected - 1
        For i As Integer = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Selected = False
        Next
        DataGridView1.Rows(n - 1).Selected = True
        If SMatID(SslojSelected) <> "" Then
            SubFindSloj(SslojSelected)
            PictureBoxSklop.Refresh()
        End If
    End Sub

    Private Sub ButtonSloj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSloj1.Click, ButtonSloj2.Click, ButtonSloj3.Click, ButtonSloj4.Click, ButtonSloj5.Click, ButtonSloj6.Click, ButtonSloj7.Click, ButtonSloj8.Click, ButtonSloj9.Click
        ' The button text is the layer number.
        SubSelectSlojButton(CInt(Val(sender.text)))
    End Sub

    Private Sub ButtonSloj_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSloj1.MouseHover, ButtonSloj2.MouseHover, ButtonSloj3.MouseHover, ButtonSloj4.MouseHover, ButtonSloj5.MouseHover, ButtonSloj6.MouseHover, ButtonSloj7.MouseHover, ButtonSloj8.MouseHover, ButtonSloj9.MouseHover
        Dim n As Integer = CInt(Val(sender.text))
        ToolStripStatusLabel1.Text = n & ": " & SMatOpis(n)
    End Sub

    Private Sub ButtonSloj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSloj1.MouseLeave, ButtonSloj2.MouseLeave, ButtonSloj3.MouseLeave, ButtonSloj4.MouseLeave, ButtonSloj5.MouseLeave, ButtonSloj6.MouseLeave, ButtonSloj7.MouseLeave, ButtonSloj8.MouseLeave, ButtonSloj9.MouseLeave
        ToolStripStatusLabel1.Text = ""
    End Sub

    Private Sub CheckBoxAutoOK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoOK.CheckedChanged
        AutoOK = CheckBoxAutoOK.Checked
    End Sub

    Private Sub CheckBoxAutoSlika_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoSlika.CheckedChanged
        AutoSlika = CheckBoxAutoSlika.Checked
    End Sub

    Private Sub CheckBoxOpisSlojevi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOpisSlojevi.CheckedChanged
        OpisSlojeviBoolaen = CheckBoxOpisSlojevi.Checked
        PictureBoxSklop.Refresh()
        PictureBox1.Refresh()
    End Sub

    Private Sub CheckBoxKonstRazmera_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKonstRazmera.CheckedChanged
        KonstRazmeraBoolean = CheckBoxKonstRazmera.Checked
        PictureBoxSklop.Refresh()
        PictureBoxTemp.Refresh()
        PictureBoxDif.Refresh()
    End Sub

    '================================================================================================
    '                                   DIJAGRAMI
    '================================================================================================

    Private Sub CheckBoxT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxT.CheckedChanged
        TBoolean = CheckBoxT.Checked
        PictureBoxTemp.Refresh()
    End Sub

    Private Sub CheckBoxDif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDif.CheckedChanged
        DifBoolean = CheckBoxDif.Checked
        PictureBoxDif.Refresh()
    End Sub

    Private Sub CheckBoxColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxColor.CheckedChanged
        BojaBooleanTemp = CheckBoxColor.Checked
        PictureBoxTemp.Refresh()
    End Sub

    Private Sub CheckBoxColorDif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxColorDif.CheckedChanged
        BojaBooleanDif = CheckBoxColorDif.Checked
        PictureBoxDif.Refresh()
    End Sub

    Private Sub CheckBoxOpis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOpis.CheckedChanged
        OpisBooleanTemp = CheckBoxOpis.Checked
        PictureBoxTemp.Refresh()
    End Sub

    Private Sub CheckBoxOpisDif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOpisDif.CheckedChanged
        OpisBooleanDif = CheckBoxOpisDif.Checked
        PictureBoxDif.Refresh()
    End Sub

    Private Sub ComboBoxScaleTemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxScaleTemp.SelectedIndexChanged
        SkalaTemp = Val(ComboBoxScaleTemp.Text)
        PictureBoxTemp.Refresh()
    End Sub

    Private Sub ComboBoxScaleDif_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxScaleDif.SelectedIndexChanged
        SkalaDif = Val(ComboBoxScaleDif.Text)
        PictureBoxDif.Refresh()
    End Sub

    Private Sub ComboBoxOrijentacijaTemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOrijentacijaTemp.SelectedIndexChanged
        OrijentacijaTemp = Val(ComboBoxOrijentacijaTemp.Text)
        PictureBoxTemp.Refresh()
    End Sub

    Private Sub ComboBoxOrijentacijaDif_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOrijentacijaDif.SelectedIndexChanged
        OrijentacijaDif = Val(ComboBoxOrijentacijaDif.Text)
        PictureBoxDif.Refresh()
    End Sub

    Private Sub ComboBoxXstartTemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxXstartTemp.SelectedIndexChanged
        XstartTemp = Val(ComboBoxXstartTemp.Text)
        PictureBoxTemp.Refresh()
    End Sub

    Private Sub ComboBoxXendTemp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxXendTemp.SelectedIndexChanged
        XendTemp = Val(ComboBoxXendTemp.Text)
        PictureBoxTemp.Refresh()
    End Sub

    ''' <summary>
    ''' Temperature diagram. Without layers or a temperature difference there is nothing to draw
    ''' (SubDraw scales by both).
    ''' </summary>
    Private Sub PictureBoxTemp_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTemp.Paint
        SubDebljinaSklopa()
        ' The curve is scaled by the temperature difference Ti - Te (FormS2.SumaT).
        If debljinaSklopa <= 0 Or FormS2.SumaT <= 0 Then Exit Sub
        ModuleS1.SubDraw(sender, e, TBoolean, SkalaTemp, KonstRazmeraBoolean, BojaBooleanTemp, sender.height / 3, True, XstartTemp, XendTemp, False, OrijentacijaTemp, OpisBooleanTemp, 0, 1)
    End Sub

    ''' <summary>
    ''' Diffusion (Glaser) diagram, drawn over the layers' diffusion resistances.
    ''' </summary>
    Private Sub PictureBoxDif_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif.Paint
        SubDebljinaSklopa()
        ' The curves are scaled by the vapour pressures FormS2 computes (PinternoPrim + PexternoPrim).
        ' Without Ti - Te, as in a new assembly, SubDrawDijagram's calculation would refresh this box
        ' from its own paint without end: there is nothing to draw, as in the temperature diagram.
        With MDIParent1.PodaciAll.PodaciE3
            If debljinaSklopaDif <= 0 Or FormS2.PinternoPrim + FormS2.PexternoPrim <= 0 Or .TiMatrix(.TipKonstrukcije, .SelRow) <= .TeMatrix(.TipKonstrukcije, .SelRow) Then Exit Sub
        End With
        ModuleS1.SubDraw(sender, e, DifBoolean, SkalaDif, KonstRazmeraBoolean, BojaBooleanDif, sender.height / 3, False, XstartDif, XendDif, True, OrijentacijaDif, OpisBooleanDif, 0, 1)
    End Sub

    ''' <summary>
    ''' The assembly sketch on the Sklopovi tab, drawn like PictureBoxSklop.
    ''' </summary>
    Private Sub PictureBox1_Paint_1(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        SubDebljinaSklopa()
        If debljinaSklopa <= 0 Then Exit Sub
        ModuleS1.SubDraw(sender, e, True, sc, KonstRazmeraBoolean, True, sender.height / 3, False, 100, 100, False, Orijentacija, OpisSlojeviBoolaen, 0, 1)
    End Sub

    ''' <summary>
    ''' Full size image of the assembly.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        FormPicSklop.Show()
        FormPicSklop.BringToFront()
        FormPicSklop.PictureBox1.Refresh()
    End Sub

    Private Sub PictureBoxSlika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSlika.Click
        SubVelikaSlika(MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow))
    End Sub

    ''' <summary>
    ''' The four orientation pictures open together, large, in FormGridPic.
    ''' </summary>
    Private Sub PictureBoxSlikaStrana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSlika_E.Click, PictureBoxSlika_N.Click, PictureBoxSlika_S.Click, PictureBoxSlika_W.Click
        FormGridPic.Show()
        FormGridPic.SubSlikeInGrid()
        FormGridPic.BringToFront()
    End Sub

    ''' <summary>
    ''' The construction type is chosen on FormL1's Konstrukcija tab.
    ''' </summary>
    Private Sub LabelTipKonstrukcije_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTipKonstrukcije.Click
        FormL1.TabControl1.SelectedIndex = 4
        FormL1.Show()
        FormL1.BringToFront()
    End Sub

    '================================================================================================
    '                                   LETNJI REZIM
    '================================================================================================

    ''' <summary>
    ''' Summer stability of the selected assembly. For each layer from inside (layer 1) out:
    ''' R = d/λ, s = √(2πλρc/T) with T = 24 h, D = R·s, and the heat absorption of its outer face
    ''' Y = s when D ≥ 1, else Y = (R·s² + Y₀)/(1 + R·Y₀), starting from Y₀ = αi = 1/Rsi.
    ''' Damping ν = 0.9·e^(ΣD/√2)·Π(sᵢ + Yᵢ₋₁)/(sᵢ + Yᵢ)·(αe + Yn)/αe and delay
    ''' η = [40.5·ΣD − arctg(αi/(αi + Yi·√2)) + arctg(Ye/(Ye + αe·√2))]/15 h (angles in degrees),
    ''' Yi being the absorption of the inner face counted from outside (Y₀ = αe = 1/Rse) and Ye = Yn.
    ''' ν and η go to NiMatrix/EtaMatrix and are checked against NiMinMatrix/EtaMinMatrix of SubNi
    ''' and SubEta (orientation from KompasMatrix).
    ''' </summary>
    Public Sub SubCalcLetnjiRezim()
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim row As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim T As Double = 24 * 3600
        Dim Rsi As Double = MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije
        Dim Rse As Double = MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije
        Dim n As Integer = 0
        Dim R(15), S(15), D(15), Y(15), Yu(15) As Double
        Dim i As Integer

        ' Layers with thickness and conductivity, from inside out; the first empty one ends them.
        For i = 1 To 14
            If SMatDeb(i) <= 0 Or SMatLa(i) <= 0 Then Exit For
            n = i
            R(i) = SMatDeb(i) * 0.01 / SMatLa(i)
            S(i) = Math.Sqrt(2 * Math.PI * SMatLa(i) * SMatRo(i) * SMatCe(i) / T)
            D(i) = R(i) * S(i)
        Next

        Dim Ni As Double = 0
        Dim Eta As Double = 0
        Dim SumaD As Double = 0
        Dim Tekst As String = ProveraLetnjeStabilnosti(FormIntro.Jezik) & vbCrLf & vbCrLf

        If n > 0 And Rsi > 0 And Rse > 0 Then
            Dim ai As Double = 1 / Rsi
            Dim ae As Double = 1 / Rse
            Dim Proizvod As Double = 1
            Dim Yprethodni As Double = ai

            For i = 1 To n
                SumaD += D(i)
                If D(i) >= 1 Then
                    Y(i) = S(i)
                Else
                    Y(i) = (R(i) * S(i) ^ 2 + Yprethodni) / (1 + R(i) * Yprethodni)
                End If
                Proizvod = Proizvod * (S(i) + Yprethodni) / (S(i) + Y(i))
                Yprethodni = Y(i)
            Next
            Ni = 0.9 * Math.Exp(SumaD / Math.Sqrt(2)) * Proizvod * (ae + Y(n)) / ae

            ' Inner face absorption, counted from the outside surface in.
            Yprethodni = ae
            For i = n To 1 Step -1
                If D(i) >= 1 Then
                    Yu(i) = S(i)
                Else
                    Yu(i) = (R(i) * S(i) ^ 2 + Yprethodni) / (1 + R(i) * Yprethodni)
                End If
                Yprethodni = Yu(i)
            Next
            Dim Stepen As Double = 180 / Math.PI
            Eta = (40.5 * SumaD - Math.Atan(ai / (ai + Yu(1) * Math.Sqrt(2))) * Stepen + Math.Atan(Y(n) / (Y(n) + ae * Math.Sqrt(2))) * Stepen) / 15

            Tekst = Tekst & "αi = " & Format(ai, "0.00") & " W/m²K,  αe = " & Format(ae, "0.00") & " W/m²K" & vbCrLf
            Tekst = Tekst & "T = 24 h" & vbCrLf & vbCrLf
            Tekst = Tekst & "n" & vbTab & "d [cm]" & vbTab & "λ" & vbTab & "ρ" & vbTab & "c" & vbTab & "R" & vbTab & "s" & vbTab & "D" & vbTab & "Y" & vbCrLf
            For i = 1 To n
                Tekst = Tekst & i & vbTab & SMatDeb(i) & vbTab & Format(SMatLa(i), "0.000") & vbTab & Format(SMatRo(i), "0") & vbTab & Format(SMatCe(i), "0") & vbTab & Format(R(i), "0.000") & vbTab & Format(S(i), "0.00") & vbTab & Format(D(i), "0.00") & vbTab & Format(Y(i), "0.00") & vbCrLf
            Next
            Tekst = Tekst & vbCrLf & "ΣD = " & Format(SumaD, "0.00") & vbCrLf
            Tekst = Tekst & "ν = 0.9 · e^(ΣD/√2) · Π(s + Y₋₁)/(s + Y) · (αe + Yn)/αe" & vbCrLf
            Tekst = Tekst & "η = [40.5·ΣD − arctg(αi/(αi + Yi·√2)) + arctg(Ye/(Ye + αe·√2))] / 15" & vbCrLf
        End If

        MDIParent1.PodaciAll.PodaciE3.NiMatrix(tip, row) = CDec(Format(Ni, "0.00"))
        MDIParent1.PodaciAll.PodaciE3.EtaMatrix(tip, row) = CDec(Format(Eta, "0.00"))

        MDIParent1.PodaciAll.PodaciE3.SubNi(tip, row, MDIParent1.PodaciAll.PodaciE3.KompasMatrix(tip, row))
        MDIParent1.PodaciAll.PodaciE3.SubEta(tip, row, MDIParent1.PodaciAll.PodaciE3.KompasMatrix(tip, row), MDIParent1.PodaciAll.PodaciL1.HlanjacaBoolean)
        Dim NiMin As Decimal = MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(tip, row)
        Dim EtaMin As Decimal = MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(tip, row)

        Dim c1 As Color = Color.Black
        Dim c2 As Color = Color.Black
        Dim Ocena1 As String = SklopZadovoljava(FormIntro.Jezik)
        Dim Ocena2 As String = SklopZadovoljava(FormIntro.Jezik)
        If Ni < NiMin Then
            c1 = Color.Red
            Ocena1 = SklopNeZadovoljava(FormIntro.Jezik)
        End If
        If Eta < EtaMin Then
            c2 = Color.Red
            Ocena2 = SklopNeZadovoljava(FormIntro.Jezik)
        End If

        ' The caption comes first: the print splits the label text after the caption.
        LabelNi.Text = FaktorPrigusenjaAmplitudeOscilacijeTemperature(FormIntro.Jezik) & "  ν = " & Format(Ni, "0.00") & "  (νmin = " & NiMin & ")  " & Ocena1
        LabelEta.Text = FaktorKasnjenjaAmplitudeOscilacijeTemperature(FormIntro.Jezik) & "  η = " & Format(Eta, "0.00") & " h  (ηmin = " & EtaMin & " h)  " & Ocena2
        LabelNi.ForeColor = c1
        LabelEta.ForeColor = c2

        Tekst = Tekst & vbCrLf & LabelNi.Text & vbCrLf & LabelEta.Text & vbCrLf
        RTBleto.Text = Tekst
        RTFletnjaStabilnost = RTBleto.Rtf

        SubUpozorenjeLetnjiRezim(True, c1, c2)
    End Sub

End Class
