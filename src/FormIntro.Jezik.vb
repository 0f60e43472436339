Imports EvdaRen.JezikNamespace

Partial Public Class FormIntro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True until FormIntro_Load ends. While it is set, the setting controls only show what
    ''' SubVerzija chose; they change the language of nothing.
    ''' </summary>
    Public OnLoadBoolean As Boolean = True

    ''' <summary>
    ''' Labels the intro screen in language j (the numbers of ClassIntro.IntroJezik).
    ''' </summary>
    Public Sub SubJezik(ByVal j As Integer)
        ButtonNoviProjekat.Text = ModuleJezik.NoviProjekat(j)
        ButtonOtvoriProjekat.Text = ModuleJezik.OtvoriProjekat(j)
        ButtonCancel.Text = ModuleJezik.Kraj(j)
        LabelProgram.Text = ModuleJezik.ProgramZaProracunEnergetskeEfikasnostiZgrada(j)
        LabelRegulativa.Text = ModuleJezik.Regulativa(j)
        LabelJezik.Text = ModuleJezik.Jezik(j)
        LabelDrzava.Text = ModuleJezik.Drzava(j)
        GroupBoxAiE.Text = ModuleJezik.Kreirala(j) & ":"
        GroupBoxObvivelInsulation.Text = ModuleJezik.KreiranoZa(j) & ":"
        GroupBoxEvdefen.Text = ModuleJezik.Autor(j) & ":"
        LabelArhitektonskeInzenjerskeKonstultacije.Text = ModuleJezik.ArhitektonskeIinzenjerskeKonsultacije(j)
        TabPage2.Text = ModuleJezik.Licenca(j)

        ' Refilling a list clears its selection, so the chosen entry is selected again.
        Dim sel As Integer = ComboBoxDrzava.SelectedIndex
        ComboBoxDrzava.Items.Clear()
        ComboBoxDrzava.Items.Add(ModuleJezik.Srbija(j))
        ComboBoxDrzava.Items.Add(ModuleJezik.CrnaGora(j))
        ComboBoxDrzava.Items.Add(ModuleJezik.Bugarska(j))
        ComboBoxDrzava.Items.Add(ModuleJezik.Makedonija(j))
        ComboBoxDrzava.Items.Add(ModuleJezik.Albanija(j))
        ComboBoxDrzava.Items.Add(ModuleJezik.Rumunija(j))
        ComboBoxDrzava.SelectedIndex = sel

        sel = ComboBoxALpropisi.SelectedIndex
        SubWritePropisiAL()
        If sel < ComboBoxALpropisi.Items.Count Then ComboBoxALpropisi.SelectedIndex = sel
    End Sub

    ''' <summary>
    ''' The footer text of the licence type: the title SubVisible built, followed by the owner for
    ''' every type except the free version (4).
    ''' </summary>
    Public Sub SubFooter(ByVal tip As Integer)
        Futer = Me.Text
        If tip <> 4 And Vlasnik <> "" Then
            Futer = Futer & " - " & Vlasnik
            LabelVlasnik.Text = Vlasnik
        End If
    End Sub

    ''' <summary>
    ''' The language the edition's visible language list shows. For example, in edition M the
    ''' shared list's entry 4 (македонска кирилица) gives 5. With no entry chosen, Jezik stays.
    ''' </summary>
    Function FunJezikIzListe() As Integer
        Dim i As Integer
        Select Case Verzija
            Case "S", "CG", "K"
                i = ComboBoxSrbijaJezikPismo.SelectedIndex
                If i >= 0 Then Return New Integer() {1, 2, 3}(i)
            Case "AL"
                i = ComboBoxALJezikPismo.SelectedIndex
                If i >= 0 Then Return New Integer() {7, 3}(i)
            Case "R"
                i = ComboBoxRoJezikPismo.SelectedIndex
                If i >= 0 Then Return New Integer() {8, 3}(i)
            Case Else
                i = ComboBoxJezikPismo.SelectedIndex
                If i >= 0 Then Return New Integer() {1, 2, 3, 4, 5, 6, 7, 7, 8}(i)
        End Select
        Return Jezik
    End Function

    ''' <summary>
    ''' Sets Jezik from the language list (English when CheckBoxEnglish is ticked) and relabels the
    ''' intro screen and every open form.
    ''' </summary>
    Sub SubPromenaJezika()
        If OnLoadBoolean Then Exit Sub
        If EnglishBoolean Then
            Jezik = 3
        Else
            Jezik = FunJezikIzListe()
        End If
        ' The language is saved as its enum number in slot (1, 12), as ClassIntro.PropJezik does.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 12) = Jezik
        LabelJezikSelected.Text = Jezik
        PropertyGrid1.Refresh()
        SubJezik(Jezik)
        SubJezikOtvorenihFormi()
    End Sub

    ''' <summary>
    ''' Runs SubJezik of each form that is open, so captions, lists and tooltips follow Jezik and
    ''' ToolTipOnEnglish. Forms not yet opened take the language when they load.
    ''' </summary>
    Public Sub SubJezikOtvorenihFormi()
        Dim forme As New List(Of Form)
        For Each f As Form In Application.OpenForms
            forme.Add(f)
        Next
        For Each f As Form In forme
            If TypeOf f Is MDIParent1 Then DirectCast(f, MDIParent1).SubJezik()
            If TypeOf f Is FormNavigatorNew Then DirectCast(f, FormNavigatorNew).SubJezik()
            If TypeOf f Is FormL1 Then DirectCast(f, FormL1).SubJezik()
            If TypeOf f Is FormS1 Then DirectCast(f, FormS1).SubJezik()
            If TypeOf f Is FormM1 Then DirectCast(f, FormM1).SubJezik()
            If TypeOf f Is FormE2 Then DirectCast(f, FormE2).SubJezik()
            If TypeOf f Is FormE5 Then DirectCast(f, FormE5).SubJezik()
            If TypeOf f Is FormSistemi Then DirectCast(f, FormSistemi).SubJezik()
            If TypeOf f Is FormStaklenik1 Then DirectCast(f, FormStaklenik1).SubJezik()
            If TypeOf f Is FormProzori Then DirectCast(f, FormProzori).SubJezik()
            If TypeOf f Is FormTlo Then DirectCast(f, FormTlo).SubJezik(Jezik)
            If TypeOf f Is FormPrint Then DirectCast(f, FormPrint).SubJezik()
            If TypeOf f Is FormGodisnjeTemperature Then DirectCast(f, FormGodisnjeTemperature).SubJezik()
        Next
    End Sub

    Private Sub ComboBoxJezikPismo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxJezikPismo.SelectedIndexChanged
        If ComboBoxJezikPismo.SelectedIndex >= 0 Then JezikPismoSelectedCase = ComboBoxJezikPismo.SelectedIndex
        SubPromenaJezika()
    End Sub

    Private Sub ComboBoxSrbijaJezikPismo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSrbijaJezikPismo.SelectedIndexChanged
        If ComboBoxSrbijaJezikPismo.SelectedIndex >= 0 Then JezikPismoSelectedCase = ComboBoxSrbijaJezikPismo.SelectedIndex
        SubPromenaJezika()
    End Sub

    Private Sub ComboBoxALJezikPismo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxALJezikPismo.SelectedIndexChanged
        ' The AL list starts where the shared list's index 6 is (see FormIntro_Load).
        If ComboBoxALJezikPismo.SelectedIndex >= 0 Then JezikPismoSelectedCase = ComboBoxALJezikPismo.SelectedIndex + 6
        SubPromenaJezika()
    End Sub

    Private Sub ComboBoxRoJezikPismo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRoJezikPismo.SelectedIndexChanged
        SubPromenaJezika()
    End Sub

    Private Sub CheckBoxEnglish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEnglish.CheckedChanged
        EnglishBoolean = CheckBoxEnglish.Checked
        SubPromenaJezika()
    End Sub

    Private Sub CheckBoxToolTipOnEnglish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToolTipOnEnglish.CheckedChanged
        ToolTipOnEnglish = CheckBoxToolTipOnEnglish.Checked
        If OnLoadBoolean Then Exit Sub
        SubJezikOtvorenihFormi()
    End Sub

    Private Sub ComboBoxPropisi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxPropisi.SelectedIndexChanged
        If ComboBoxPropisi.SelectedIndex < 0 Then Exit Sub
        PropisiSelected = ComboBoxPropisi.SelectedIndex
        LabelPropisiSelected.Text = PropisiSelected
    End Sub

    Private Sub ComboBoxALpropisi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxALpropisi.SelectedIndexChanged
        ' The entries are the rules of Serbia (0), Macedonia (1), Montenegro (2) and Albania (5).
        If ComboBoxALpropisi.SelectedIndex < 0 Then Exit Sub
        PropisiSelected = New Integer() {0, 1, 2, 5}(ComboBoxALpropisi.SelectedIndex)
        LabelPropisiSelected.Text = PropisiSelected
    End Sub

    Private Sub ComboBoxDrzava_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDrzava.SelectedIndexChanged
        If ComboBoxDrzava.SelectedIndex < 0 Then Exit Sub
        DrzavaSelectedCase = ComboBoxDrzava.SelectedIndex
        LabelDrzavaSelected.Text = DrzavaSelectedCase
    End Sub

    Private Sub ComboBoxVerzija_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVerzija.SelectedIndexChanged
        If ComboBoxVerzija.SelectedIndex < 0 Then Exit Sub
        Verzija = ComboBoxVerzija.Text
        ' The edition's defaults (rules, language, country) and the title follow the new edition.
        ' The rules and country lists show them as FormIntro_Load sets them; SubJezik selects their
        ' entries again, so a list left on the former edition's entry would bring its value back.
        ' The language list SubVerzija selects only shows its choice, as in FormIntro_Load.
        OnLoadBoolean = True
        SubVerzija()
        OnLoadBoolean = False
        ComboBoxALpropisi.SelectedIndex = -1
        ComboBoxPropisi.SelectedIndex = PropisiSelected
        ComboBoxDrzava.SelectedIndex = DrzavaSelectedCase
        SubVisible(LicencaType)
        SubJezik(Jezik)
        SubFooter(LicencaType)
        If Not OnLoadBoolean Then SubJezikOtvorenihFormi()
    End Sub

    Private Sub ComboBoxAlbaniaSolarData_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAlbaniaSolarData.SelectedIndexChanged
        ' 0 = Meteonorm, 1 = NASA.
        If ComboBoxAlbaniaSolarData.SelectedIndex < 0 Then Exit Sub
        AlbaniaSolarData = ComboBoxAlbaniaSolarData.SelectedIndex
    End Sub

    Private Sub LabelDecSeparator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelDecSeparator.Click
        SubDecSeparator()
    End Sub

    ''' <summary>
    ''' The address is handed to the desktop; under Mono to xdg-open, since Mono's own start of an
    ''' address finds no opener. Without a program that opens it the call fails, and the message
    ''' says so instead of stopping the program.
    ''' </summary>
    Public Sub SubOtvoriAdresu(ByVal adresa As String)
        Try
            If Type.GetType("Mono.Runtime") IsNot Nothing Then System.Diagnostics.Process.Start("xdg-open", adresa) Else System.Diagnostics.Process.Start(adresa)
        Catch ex As Exception
            MsgBox(adresa & Chr(13) & ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        SubOtvoriAdresu("mailto:" & LinkLabel5.Text)
    End Sub

    ''' <summary>
    ''' The studio's button and logo lead to the author's address, the only one the program holds
    ''' for them.
    ''' </summary>
    Private Sub ButtonAE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAE.Click, PictureBoxAE.Click
        SubOtvoriAdresu("mailto:" & LinkLabel5.Text)
    End Sub

    ''' <summary>
    ''' The insulation maker's button and logo open its site for the chosen rules (LinkLabel2_LinkClicked).
    ''' </summary>
    Private Sub ButtonKI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKI.Click, PictureBoxKI.Click
        Try
            LinkLabel2_LinkClicked(sender, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The licence texts are shown as they were put in; they cannot be edited.
    ''' </summary>
    Private Sub RichTextBoxLicenca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBoxFree.TextChanged, RichTextBoxPro.TextChanged
        CType(sender, RichTextBox).ReadOnly = True
    End Sub

    ''' <summary>
    ''' The list only shows the licence type in force; choosing another entry selects it again.
    ''' </summary>
    Private Sub ComboBoxLicenceType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLicenceType.SelectedIndexChanged
        If ComboBoxLicenceType.SelectedIndex <> LicencaType And LicencaType < ComboBoxLicenceType.Items.Count Then
            ComboBoxLicenceType.SelectedIndex = LicencaType
        End If
    End Sub

    ''' <summary>
    ''' No key is accepted: ENTER clears the box and tells the user so. The licence type stays.
    ''' </summary>
    Private Sub TextBoxKey_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxKey.KeyUp
        If e.KeyCode = Keys.Enter Then
            TextBoxKey.Text = ""
            MsgBox(ModuleJezik.NijeDostupnoUovojVerzijiPrograma(Jezik))
        End If
    End Sub

    Private Sub TextBoxKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKey.TextChanged
        ' The typed text is not read as a key.
    End Sub

End Class
