' Keeps this window's texts in the chosen language and links its chart buttons to the windows that
' hold the detailed data. SubJezik is the entry point: it fills the tooltips, renames the tabs,
' sets the window title from the selected tab, and then rebuilds the A/V method list. Rebuilding
' that list raises ComboBoxFaktorOblika_SelectedIndexChanged, which stores the method and reruns
' the A/V and transmission calculations. Bar buttons open a row of FormE5.DataGridDD or a tab of
' FormSistemi placed beside this window. Resize and Paint handlers redraw the charts whenever
' their boxes change.
Imports EvdaRen.JezikNamespace

Partial Public Class FormE2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no Handles clause, so it runs only through ButtonHelp_Click when the transmission chart
    ''' tab (index 2) is selected. The page path is the application folder followed by
    ''' /Help/Omotac2.htm.
    ''' </summary>
    Private Sub ButtonHelp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/" & "Omotac2.htm")
        sfHelp.Show()
    End Sub

    Private Sub ButtonExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExpand.Click
        ' The height is the MDI parent's height less 100; a parent 900 high gives 800.
        ' BringToFront keeps the taller window from staying under other child windows.
        Me.Height = MDIParent1.Height - 100
        Me.BringToFront()
    End Sub

    Private Sub ButtonColapse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColapse.Click
        ' The Double result goes into the Integer Height; a parent 900 high gives 900 / 2 - 50 =
        ' 400. Unlike expanding, this does not change the z-order.
        Me.Height = (MDIParent1.Height / 2 - 50)
    End Sub

    ''' <summary>
    ''' Gives the same height as ButtonExpand_Click, but for the second expand button.
    ''' </summary>
    Private Sub ButtonExpand2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExpand2.Click
        Me.Height = MDIParent1.Height - 100
        Me.BringToFront()
    End Sub

    Private Sub ButtonColapse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColapse2.Click
        Me.Height = (MDIParent1.Height / 2 - 50)
    End Sub

    ''' <summary>
    ''' Builds each tooltip as a symbol followed by its name in parentheses. The monthly bar buttons
    ''' of five series also get a month: their tooltip is the series text, " , ", and the month
    ''' name. The tooltip language can differ from the form's language.
    ''' </summary>
    Sub SubJezikToolTip()

        Dim i As Integer

        Dim Jezik As Integer

        ' A local Jezik is used, so index 3 is taken for tooltips when FormIntro.ToolTipOnEnglish
        ' is set, while the rest of SubJezik keeps FormIntro.Jezik.
        If FormIntro.ToolTipOnEnglish Then
            Jezik = 3
        Else
            Jezik = FormIntro.Jezik
        End If

        ' The arrays are used from index 1 up, so Mesec(i) and PoljeObjekat(i) match month i;
        ' index 0 and the top slots stay unused.
        Dim Mesec(13) As String
        Dim PoljeObjekat(13) As Object
        Dim Izraz As String

        Dim MasterString As String

        MasterString = ""

        Izraz = "Qh.fin  (" & ModuleJezik.FinalnaEnergijaZaGrejanje(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQh, Izraz)
        Izraz = "Qh.prim  (" & ModuleJezik.PrimarnaEnergijaZaGrejanje(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQhPrim, Izraz)
        Izraz = "Qc.fin  (" & ModuleJezik.FinalnaEnergijaZaHladjenje(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQc, Izraz)
        Izraz = "Qve.fin  (" & ModuleJezik.FinalnaEnergijaZaMehanickuVentilaciju(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQve, Izraz)
        Izraz = "Qve.prim  (" & ModuleJezik.PrimarnaEnergijaZaMehanickuVentilaciju(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQvePrim, Izraz)
        Izraz = "Qw.fin  (" & ModuleJezik.FinalnaEnergijaZaSTV(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQw, Izraz)
        Izraz = "Qw.prim  (" & ModuleJezik.PrimarnaEnergijaZaSTV(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiQwPrim, Izraz)
        Izraz = "Wl.fin  (" & ModuleJezik.FinalnaEnergijaZaOsvetljenje(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiOsvetljenje, Izraz)
        Izraz = "Wl.prim  (" & ModuleJezik.PrimarnaEnergijaZaOsvetljenje(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiOsvetljenjePrim, Izraz)
        Izraz = "Q.rvd  (" & ModuleJezik.PovratnaEnergija(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonSistemiPovratnaEnergija, Izraz)

        ' Pojam keeps the series texts so the monthly loops below can reuse them; Pojam(6) is only
        ' used for ButtonQgn.
        Dim Pojam(10) As String

        Pojam(1) = "Qt + Qv  (" & ModuleJezik.TransmisioniGubici(Jezik) & " + " & ModuleJezik.VentilacioniGubici(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonQtv, Pojam(1))
        Pojam(2) = "Qsol  (" & ModuleJezik.SolarniDobici(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonQsol, Pojam(2))
        Pojam(3) = "Qp  (" & ModuleJezik.DobiciOdLjudi(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonQLj, Pojam(3))
        Pojam(4) = "Qel  (" & ModuleJezik.DobiciOdElektricnihUredjaja(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonQel, Pojam(4))
        Pojam(5) = "Qh.nd  (" & ModuleJezik.PotrebnaEnergijaBezGubitakaSistema(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonQh, Pojam(5))
        Pojam(6) = "Qgn  (" & ModuleJezik.ToplotniDobici(Jezik) & ")"
        ToolTip1.SetToolTip(ButtonQgn, Pojam(6))

        Mesec(1) = ModuleJezik.Januar(Jezik)
        Mesec(2) = ModuleJezik.Februar(Jezik)
        Mesec(3) = ModuleJezik.Mart(Jezik)
        Mesec(4) = ModuleJezik.April(Jezik)
        Mesec(5) = ModuleJezik.Maj(Jezik)
        Mesec(6) = ModuleJezik.Jun(Jezik)
        Mesec(7) = ModuleJezik.Jul(Jezik)
        Mesec(8) = ModuleJezik.Avgust(Jezik)
        Mesec(9) = ModuleJezik.Septembar(Jezik)
        Mesec(10) = ModuleJezik.Oktobar(Jezik)
        Mesec(11) = ModuleJezik.Novembar(Jezik)
        Mesec(12) = ModuleJezik.Decembar(Jezik)

        ToolTip1.SetToolTip(BtMesec1, Mesec(1))
        ToolTip1.SetToolTip(BtMesec2, Mesec(2))
        ToolTip1.SetToolTip(BtMesec3, Mesec(3))
        ToolTip1.SetToolTip(BtMesec4, Mesec(4))
        ToolTip1.SetToolTip(BtMesec5, Mesec(5))
        ToolTip1.SetToolTip(BtMesec6, Mesec(6))
        ToolTip1.SetToolTip(BtMesec7, Mesec(7))
        ToolTip1.SetToolTip(BtMesec8, Mesec(8))
        ToolTip1.SetToolTip(BtMesec9, Mesec(9))
        ToolTip1.SetToolTip(BtMesec10, Mesec(10))
        ToolTip1.SetToolTip(BtMesec11, Mesec(11))
        ToolTip1.SetToolTip(BtMesec12, Mesec(12))

        ' PoljeObjekat is refilled with the twelve buttons of one series before each loop, so the
        ' same loop body can serve every series.
        PoljeObjekat(1) = BtQtv1
        PoljeObjekat(2) = BtQtv2
        PoljeObjekat(3) = BtQtv3
        PoljeObjekat(4) = BtQtv4
        PoljeObjekat(5) = BtQtv5
        PoljeObjekat(6) = BtQtv6
        PoljeObjekat(7) = BtQtv7
        PoljeObjekat(8) = BtQtv8
        PoljeObjekat(9) = BtQtv9
        PoljeObjekat(10) = BtQtv10
        PoljeObjekat(11) = BtQtv11
        PoljeObjekat(12) = BtQtv12


        For i = 1 To 12

            ' For i = 3, the tooltip is Pojam(1), then " , ", then the text from ModuleJezik.Mart.
            MasterString = Pojam(1) & " , " & Mesec(i)
            ToolTip1.SetToolTip(PoljeObjekat(i), MasterString)
        Next

        PoljeObjekat(1) = BtQsol1
        PoljeObjekat(2) = BtQsol2
        PoljeObjekat(3) = BtQsol3
        PoljeObjekat(4) = BtQsol4
        PoljeObjekat(5) = BtQsol5
        PoljeObjekat(6) = BtQsol6
        PoljeObjekat(7) = BtQsol7
        PoljeObjekat(8) = BtQsol8
        PoljeObjekat(9) = BtQsol9
        PoljeObjekat(10) = BtQsol10
        PoljeObjekat(11) = BtQsol11
        PoljeObjekat(12) = BtQsol12

        For i = 1 To 12

            MasterString = Pojam(2) & " , " & Mesec(i)
            ToolTip1.SetToolTip(PoljeObjekat(i), MasterString)
        Next

        PoljeObjekat(1) = BtQlj1
        PoljeObjekat(2) = BtQlj2
        PoljeObjekat(3) = BtQlj3
        PoljeObjekat(4) = BtQlj4
        PoljeObjekat(5) = BtQlj5
        PoljeObjekat(6) = BtQlj6
        PoljeObjekat(7) = BtQlj7
        PoljeObjekat(8) = BtQlj8
        PoljeObjekat(9) = BtQlj9
        PoljeObjekat(10) = BtQlj10
        PoljeObjekat(11) = BtQlj11
        PoljeObjekat(12) = BtQlj12


        For i = 1 To 12

            MasterString = Pojam(3) & " , " & Mesec(i)
            ToolTip1.SetToolTip(PoljeObjekat(i), MasterString)
        Next

        PoljeObjekat(1) = BtQel1
        PoljeObjekat(2) = BtQel2
        PoljeObjekat(3) = BtQel3
        PoljeObjekat(4) = BtQel4
        PoljeObjekat(5) = BtQel5
        PoljeObjekat(6) = BtQel6
        PoljeObjekat(7) = BtQel7
        PoljeObjekat(8) = BtQel8
        PoljeObjekat(9) = BtQel9
        PoljeObjekat(10) = BtQel10
        PoljeObjekat(11) = BtQel11
        PoljeObjekat(12) = BtQel12

        For i = 1 To 12

            MasterString = Pojam(4) & " , " & Mesec(i)
            ToolTip1.SetToolTip(PoljeObjekat(i), MasterString)
        Next

        PoljeObjekat(1) = BtQh1
        PoljeObjekat(2) = BtQh2
        PoljeObjekat(3) = BtQh3
        PoljeObjekat(4) = BtQh4
        PoljeObjekat(5) = BtQh5
        PoljeObjekat(6) = BtQh6
        PoljeObjekat(7) = BtQh7
        PoljeObjekat(8) = BtQh8
        PoljeObjekat(9) = BtQh9
        PoljeObjekat(10) = BtQh10
        PoljeObjekat(11) = BtQh11
        PoljeObjekat(12) = BtQh12

        For i = 1 To 12

            MasterString = Pojam(5) & " , " & Mesec(i)
            ToolTip1.SetToolTip(PoljeObjekat(i), MasterString)
        Next

    End Sub

    ''' <summary>
    ''' Any run-time error in the steps below goes to L0. The steps after the failing one are
    ''' skipped and one critical message box is shown.
    ''' </summary>
    Public Sub SubJezik()

        On Error GoTo L0:

        ' Tooltips come first and do not depend on the tab texts set next.
        SubJezikToolTip()

        TabPage1.Text = JezikNamespace.ModuleJezik.StrukturaOmotaca(FormIntro.Jezik)
        TabPage2.Text = JezikNamespace.ModuleJezik.TransmisioniGubici(FormIntro.Jezik)
        TabPage3.Text = JezikNamespace.ModuleJezik.EnergetskePotrebe(FormIntro.Jezik)
        TabPage5.Text = JezikNamespace.ModuleJezik.Sistemi(FormIntro.Jezik)
        TabPageGeometrija.Text = JezikNamespace.ModuleJezik.Geometrija(FormIntro.Jezik)

        ' Must come after the tab renames, so the title shows the selected tab's caption in the
        ' new language.
        Me.Text = TabControl1.SelectedTab.Text

        SubButtonRename()

        SubWriteFaktorOblika()

        Exit Sub
L0:
        MsgBox("ErrorSubJezik  ", MsgBoxStyle.Critical)

    End Sub


    ''' <summary>
    ''' Refills the A/V method list in the current language and keeps the same method selected.
    ''' </summary>
    Sub SubWriteFaktorOblika()

        Dim SelectedFO As Integer

        ' Items.Clear resets the selection to -1, so the index is saved first and put back after
        ' the three items are added.
        SelectedFO = ComboBoxFaktorOblika.SelectedIndex

        ComboBoxFaktorOblika.Items.Clear()
        ComboBoxFaktorOblika.Items.Add(JezikNamespace.ModuleJezik.FaktorOblika1(FormIntro.Jezik))
        ComboBoxFaktorOblika.Items.Add(JezikNamespace.ModuleJezik.FaktorOblika2(FormIntro.Jezik))
        ComboBoxFaktorOblika.Items.Add(JezikNamespace.ModuleJezik.FaktorOblika3(FormIntro.Jezik))

        ' Setting the index raises SelectedIndexChanged, which recalculates with the restored
        ' method. If nothing was selected before, -1 is restored, and the handler exits at its
        ' guard.
        ComboBoxFaktorOblika.SelectedIndex = SelectedFO

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub PictureBox3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox3.Paint
        ' The energy chart is drawn on every paint of its box, for example after the Refresh calls
        ' in FormE2_Resize.
        SubDrawEnergija(sender, e)
    End Sub

    Private Sub ButtonQtv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQtv.Click
        ' The detail window is switched to the tab that holds this grid first: the grid's first
        ' showing (Mono) selects its first cell alone, which would undo a selection made before.
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        SubClearSelectedDD()
        ' The DDred fields of FormE5 are row indices into DataGridDD. This row is selected only
        ' after the tab switch and the clearing call.
        FormE5.DataGridDD.Rows(FormE5.DDredGubiciUkupni).Selected = True
    End Sub

    ''' <summary>
    ''' The remaining row buttons repeat ButtonQtv's three steps in the same order. The tab switch
    ''' must stay first for the reason given there.
    ''' </summary>
    Private Sub ButtonQsol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQsol.Click
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        SubClearSelectedDD()
        FormE5.DataGridDD.Rows(FormE5.DDredDobiciSolarni).Selected = True
    End Sub

    Private Sub ButtonQLj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQLj.Click
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        SubClearSelectedDD()
        FormE5.DataGridDD.Rows(FormE5.DDredDobiciOdLjudi).Selected = True
    End Sub

    Private Sub ButtonQel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQel.Click
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        SubClearSelectedDD()
        FormE5.DataGridDD.Rows(FormE5.DDredDobiciOdElektricnih).Selected = True
    End Sub

    Private Sub ButtonQh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQh.Click
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        SubClearSelectedDD()
        FormE5.DataGridDD.Rows(FormE5.DDredPotrebnaEnergija).Selected = True
    End Sub

    ''' <summary>
    ''' Like ButtonQh, for the row of the total heat gains Qgn.
    ''' </summary>
    Private Sub ButtonQgn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQgn.Click
        FormE5.TabControl1.SelectedTab = FormE5.TabPageHD
        SubClearSelectedDD()
        FormE5.DataGridDD.Rows(FormE5.DDredDobiciUkupni).Selected = True
    End Sub

    ''' <summary>
    ''' Opens FormSistemi on the given tab, placed to the right of this window as the systems tab
    ''' of this window does (TabControl1_Click).
    ''' </summary>
    Sub SubPrikaziSistemi(ByVal tab As TabPage)
        ' nl stays 0 when the navigator is hidden, so only this window and a 25 pixel margin are
        ' taken from the width. A parent 1600 wide, this window 450 wide and a visible navigator
        ' 200 wide give 1600 - 450 - 200 - 25 = 925.
        Dim nl As Integer
        If FormNavigatorNew.Visible = True Then nl = FormNavigatorNew.Width
        FormSistemi.Show()
        ' The window is set to Normal before the bounds, so the position and size below apply to a
        ' restored window rather than a minimized or maximized one.
        FormSistemi.WindowState = FormWindowState.Normal
        MDIParent1.SistemiToolStripMenuItem.Checked = True
        FormSistemi.Top = 0
        ' FormSistemi starts at this window's right edge, so the two windows sit side by side from
        ' the top.
        FormSistemi.Left = Me.Left + Me.Width
        FormSistemi.Height = MDIParent1.Height - MDIParent1.dY
        FormSistemi.Width = MDIParent1.Width - Me.Width - nl - 25
        FormSistemi.TabControl1.SelectedTab = tab
        FormSistemi.BringToFront()
    End Sub

    ' Each bar of the systems chart opens the FormSistemi tab its energy comes from.
    Private Sub ButtonSistemiQh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiQh.Click, ButtonSistemiQhPrim.Click
        ' A single handler serves both the final and the primary heating buttons, because both
        ' open the heating tab.
        SubPrikaziSistemi(FormSistemi.TabPageGrejanje)
    End Sub

    Private Sub ButtonSistemiQc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiQc.Click
        SubPrikaziSistemi(FormSistemi.TabPageHladjenje)
    End Sub

    Private Sub ButtonSistemiQve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiQve.Click, ButtonSistemiQvePrim.Click
        SubPrikaziSistemi(FormSistemi.TabPageVetrenje)
    End Sub

    Private Sub ButtonSistemiQw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiQw.Click, ButtonSistemiQwPrim.Click
        SubPrikaziSistemi(FormSistemi.TabPageToplaVoda)
    End Sub

    Private Sub ButtonSistemiOsvetljenje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiOsvetljenje.Click, ButtonSistemiOsvetljenjePrim.Click
        SubPrikaziSistemi(FormSistemi.TabPageOsvetljenje)
    End Sub

    Private Sub ButtonSistemiPomocnaEnergija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiPomocnaEnergija.Click
        SubPrikaziSistemi(FormSistemi.TabPagePomocna)
    End Sub

    ' Q.rvd is the energy the photovoltaic system gives back.
    Private Sub ButtonSistemiPovratnaEnergija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSistemiPovratnaEnergija.Click
        SubPrikaziSistemi(FormSistemi.TabPageFotonaponski)
    End Sub

    Private Sub PictureBoxSistemi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSistemi.Click
        ' A click on the chart area outside the bar buttons opens the balance tab.
        SubPrikaziSistemi(FormSistemi.TabPageBilans)
    End Sub

    Private Sub PictureBoxSistemi_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSistemi.Paint
        SubDrawSistemi(sender, e)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Refresh redraws PictureBox1 at once instead of waiting for the next paint.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' The A/V method: 0 A(auto)/V(envelope), 1 A(auto)/V(heated), 2 A(manual)/V(envelope). The
    ''' same index picks the area of Ht' (Rezerva1DecimalMatrix(1, 10), kept with the project).
    ''' </summary>
    Private Sub ComboBoxFaktorOblika_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFaktorOblika.SelectedIndexChanged
        ' Items.Clear in SubWriteFaktorOblika raises this event with -1. The exit keeps that index
        ' out of FormE5 and the project data.
        If ComboBoxFaktorOblika.SelectedIndex < 0 Then Exit Sub
        ' The method is stored on FormE5 and in the project data first. FormE5.SubFaktorOblika
        ' then runs with the building purpose, and PodaciE3.SubTransmisija follows. The property
        ' grid is refreshed last, so it shows the values after both calls.
        FormE5.FaktorOblikaNacinObracuna = ComboBoxFaktorOblika.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 10) = ComboBoxFaktorOblika.SelectedIndex
        FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()
        PropertyGridGeometrija.Refresh()
    End Sub

    Private Sub LabelFaktorOblika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFaktorOblika.Click
        FormText.Show()
        ' Shows the FormText window, then fills its text box with FormE5.TextFaktorOblika.
        FormText.RichTextBox1.Text = FormE5.TextFaktorOblika
    End Sub

    ' Window buttons, as on FormE5: full width or the width of the left column, full height or
    ' the lower half.
    Private Sub ButtonMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMax.Click
        Dim nl As Integer
        If FormNavigatorNew.Visible = True Then nl = FormNavigatorNew.Width
        ' The window starts at the navigator's right edge, or at 0 when the navigator is hidden,
        ' and fills the rest of the parent's width less dX.
        Me.Width = MDIParent1.Width - MDIParent1.dX - nl
        Me.Left = nl
        Me.BringToFront()
    End Sub

    Private Sub ButtonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormal.Click
        Dim nl As Integer
        If FormNavigatorNew.Visible = True Then nl = FormNavigatorNew.Width
        ' The normal width is a fixed 450 pixels, with the left edge placed the same way as in
        ' ButtonMax_Click.
        Me.Width = 450
        Me.Left = nl
    End Sub

    Private Sub ButtonMaxHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaxHeight.Click
        Me.Top = 0
        Me.Height = MDIParent1.Height - MDIParent1.dY
        Me.BringToFront()
    End Sub

    Private Sub ButtonNormalHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormalHeight.Click
        ' Top and Height both get half of the parent height less dY, so the bottom edge meets the
        ' bottom of the usable area. With 1000 and 60, both are 470. The Double goes into an
        ' Integer, so an odd total such as 941 gives 470.5, which rounds to the even value 470.
        Me.Top = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
    End Sub

    ''' <summary>
    ''' Help for the tab in view: the envelope structure and the transmission charts have pages.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        ' The tab indices follow SubNaslov: 1 is the envelope-structure chart and 2 is the
        ' transmission chart. Any other tab gives no help.
        Select Case TabControl1.SelectedIndex
            Case 1
                ButtonHelp1_Click(sender, e)
            Case 2
                ButtonHelp2_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' ButtonInfo covers the energy chart when PropisiSelected is 4, where that chart is not part
    ''' of the program.
    ''' </summary>
    Private Sub ButtonInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInfo.Click
        ' The message text comes from the language table in the form's current language.
        MsgBox(ModuleJezik.NijeDostupnoUovojVerzijiPrograma(FormIntro.Jezik))
    End Sub

    ''' <summary>
    ''' The charts are drawn to the size of their boxes, so a new size draws them again; the info
    ''' cover keeps the window's width.
    ''' </summary>
    Private Sub FormE2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Also raised while the designer code sizes the window, before there is anything to draw.
        If LoadFormE2 OrElse Not Me.IsHandleCreated Then Exit Sub
        If ButtonInfo.Visible Then ButtonInfo.Width = Me.Width - 18
        ' All four chart boxes are redrawn at once, because each one draws to its own current
        ' size.
        PictureBox1.Refresh()
        PictureBox2.Refresh()
        PictureBox3.Refresh()
        PictureBoxSistemi.Refresh()
    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' The title is set before the version check, so it changes on every tab click even when
        ' version "S" skips the rest.
        SubNaslov()
        If FormIntro.Verzija = "S" Then Exit Sub
        ' Index 4 is the systems tab. It opens the balance tab of FormSistemi, except when
        ' PropisiSelected is 4. Any other tab brings FormS1 to the front.
        If TabControl1.SelectedIndex = 4 Then
            If FormIntro.PropisiSelected <> 4 Then
                FormSistemi.Show()
                FormSistemi.WindowState = FormWindowState.Normal
                MDIParent1.SistemiToolStripMenuItem.Checked = True
                FormSistemi.Top = 0
                FormSistemi.Left = Me.Left + Me.Width
                FormSistemi.Height = MDIParent1.Height - MDIParent1.dY
                ' Here the navigator's width is always subtracted, whether the navigator is
                ' visible or not.
                FormSistemi.Width = MDIParent1.Width - Me.Width - FormNavigatorNew.Width - 25
                FormSistemi.TabControl1.SelectedTab = FormSistemi.TabPageBilans
                FormSistemi.BringToFront()
            End If
        Else
            FormS1.BringToFront()
        End If
    End Sub


    ''' <summary>
    ''' Sets the window title from the selected tab's index, using the language table.
    ''' </summary>
    Sub SubNaslov()
        Dim Naslov As String

        ' Naslov starts empty, so an index outside 0 to 5, such as -1 when no tab is selected,
        ' leaves the title blank.
        Naslov = ""

        Select Case TabControl1.SelectedIndex
            Case 0
                Naslov = JezikNamespace.ModuleJezik.UnosGeometrijskihPodataka(FormIntro.Jezik)
            Case 1
                Naslov = JezikNamespace.ModuleJezik.GrafikonStrukturePovrsineTermickogOmotaca(FormIntro.Jezik)
            Case 2
                Naslov = JezikNamespace.ModuleJezik.GrafikonStruktureTransmisionihGubitaka(FormIntro.Jezik)
            Case 3
                Naslov = JezikNamespace.ModuleJezik.GrafikonEnergetskihGubitakaDobitakaPotreba(FormIntro.Jezik)
            Case 4
                Naslov = JezikNamespace.ModuleJezik.Sistemi(FormIntro.Jezik)
            Case 5
                Naslov = "-"
        End Select

        Me.Text = Naslov

    End Sub
    Private Sub BtQsol1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol1.Click
        ' sender is typed as Object, so its name is read by late binding at run time. SubBtClick
        ' gets the button's name, such as "BtQsol3", not the control itself.
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol2.Click
        ' Same as BtQsol1; this handler and the ones that follow differ only in the button whose
        ' Click they handle.
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol3.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol4.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol5.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol6.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol7.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol8.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol9.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol10.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol11.Click
        SubBtClick(sender.name, e)
    End Sub

    Private Sub BtQsol12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQsol12.Click
        SubBtClick(sender.name, e)
    End Sub
End Class
