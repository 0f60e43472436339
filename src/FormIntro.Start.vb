' Runs the start screen, which sets up the whole program and then opens a new or saved project. On
' load, SubVerzija turns the Verzija code into sub-version text and starting regulation, language,
' script and country indices, and it shows or hides the matching combo boxes. The form then
' selects those indices and calls SubVisible, which sets the window title and which features the
' LicencaType allows. SubNewProjekat opens the main window and the calculation forms in a fixed
' order and recalculates the energy balance. The Open button reuses that path when no file is
' opened, and the regulation index shared through PropisiSelected decides which extra forms and
' menus appear.
Partial Public Class FormIntro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End stops the whole application at once, so the other open forms are not closed one by one.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        End
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' The mailto URI is passed to the shell, so the user's default mail client opens a new
        ' message.
        System.Diagnostics.Process.Start("mailto:knaufterm@knaufinsulation.com")
    End Sub

    ''' <summary>
    ''' Picks the web address from the regulation index: PropisiSelected 4 gives the only different
    ''' domain, and every other value, including one no case matches, keeps the starting address.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim Addres As String = "http://www.knaufinsulation.rs"

        Select Case PropisiSelected
            Case 0
                Addres = "http://www.knaufinsulation.rs"
            Case 1
                Addres = "http://www.knaufinsulation.rs"
            Case 2
                Addres = "http://www.knaufinsulation.rs"
            Case 3
                Addres = "http://www.knaufinsulation.rs"
            Case 4
                Addres = "http://www.knaufinsulation.ro"
            Case 5
                Addres = "http://www.knaufinsulation.rs"
        End Select

        SubOtvoriAdresu(Addres)
    End Sub

    Private Sub FormIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Raises the intro above the MDI forms that other code may already have loaded.
        Me.BringToFront()

        ' The property grid edits the intro data object of the main window's current data, so
        ' changes go straight into that object.
        PropertyGrid1.SelectedObject = MDIParent1.PodaciNew.PodaciIntro

        ' Must come before the combo selections below, because SubVerzija is what sets
        ' PropisiSelected, JezikPismoSelectedCase and DrzavaSelectedCase for the current Verzija.
        Call SubVerzija()

        SubDecSeparator()
        ' The "AL" build shows its own regulation list, where index 3 is the fourth entry written
        ' by SubWritePropisiAL.
        If Verzija = "AL" Then
            ComboBoxALpropisi.SelectedIndex = 3
        Else
            ComboBoxPropisi.SelectedIndex = PropisiSelected
        End If

        ComboBoxJezikPismo.SelectedIndex = JezikPismoSelectedCase
        If Verzija = "AL" Then
            ' The "AL" language list starts at overall language index 6, so SubVerzija's 6 becomes
            ' item 0 here.
            ComboBoxALJezikPismo.SelectedIndex = JezikPismoSelectedCase - 6
        End If

        ComboBoxDrzava.SelectedIndex = DrzavaSelectedCase

        ' Runs after SubVerzija, because the free and case 5 titles use PodVerzija. For
        ' LicencaType 2 this call can end the program.
        SubVisible(LicencaType)

        LabelDate.Text = Date.Today
        LabelPath.Text = Application.ExecutablePath
        SubJezik(Jezik)

        SubFooter(LicencaType)

        ' Cleared as the last step, after every selection change made during loading has already
        ' run.
        OnLoadBoolean = False
    End Sub

    ''' <summary>
    ''' Assigns the defaults of each build code and sets which controls show. After2013 and
    ''' ObasteLimit are local and start False, so an unmatched Verzija leaves both the language and
    ''' country combos disabled.
    ''' </summary>
    Sub SubVerzija()

        Dim After2013 As Boolean
        Dim ObasteLimit As Boolean

        Select Case Verzija
            ' "S", "CG" and "K" use the Serbia language combo and move both language labels up to
            ' its row.
            Case Is = "S"
                PodVerzija = "v.27.29"
                PropisiSelected = 0
                JezikPismoSelectedCase = 0
                Jezik = 1
                DrzavaSelectedCase = 0

                ComboBoxSrbijaJezikPismo.SelectedIndex = JezikPismoSelectedCase
                ComboBoxSrbijaJezikPismo.Visible = True

                ComboBoxJezikPismo.Visible = False
                LabelJezik.Top = ComboBoxSrbijaJezikPismo.Top
                LabelJezikSelected.Top = LabelJezik.Top

                ComboBoxPropisi.Enabled = False
                ComboBoxALpropisi.Visible = False
                ComboBoxALJezikPismo.Visible = False
                ComboBoxRoJezikPismo.Visible = False

                ButtonHelpProjekat.Visible = True
                PanelSetup.Visible = True

                After2013 = False
                ObasteLimit = True

            Case Is = "M"
                PodVerzija = "v.3.8"
                PropisiSelected = 1
                JezikPismoSelectedCase = 4
                Jezik = 5
                DrzavaSelectedCase = 3

                ComboBoxJezikPismo.Visible = True

                ComboBoxSrbijaJezikPismo.Visible = False
                LabelJezik.Top = ComboBoxJezikPismo.Top
                LabelJezikSelected.Top = LabelJezik.Top

                ComboBoxPropisi.Enabled = False
                ComboBoxALpropisi.Visible = False
                ComboBoxALJezikPismo.Visible = False
                ComboBoxRoJezikPismo.Visible = False

                ButtonHelpProjekat.Visible = True
                PanelSetup.Visible = True

                After2013 = False
                ObasteLimit = False

            Case Is = "CG"
                PodVerzija = "v.2.6"
                PropisiSelected = 2
                JezikPismoSelectedCase = 0
                Jezik = 1
                DrzavaSelectedCase = 1

                ComboBoxSrbijaJezikPismo.SelectedIndex = JezikPismoSelectedCase
                ComboBoxSrbijaJezikPismo.Visible = True

                ComboBoxJezikPismo.Visible = False
                LabelJezik.Top = ComboBoxSrbijaJezikPismo.Top
                LabelJezikSelected.Top = LabelJezik.Top

                ButtonHelpProjekat.Visible = True
                ComboBoxPropisi.Enabled = False
                ComboBoxALpropisi.Visible = False
                ComboBoxRoJezikPismo.Visible = False
                ComboBoxALJezikPismo.Visible = False

                PanelSetup.Visible = True

                After2013 = False
                ObasteLimit = True

            Case Is = "B"
                ' This text goes into the window title in SubVisible for LicencaType 4 and 5.
                PodVerzija = "v.1.4 - Ivana Primerova"
                JezikPismoSelectedCase = 2
                Jezik = 3
                DrzavaSelectedCase = 2

                ComboBoxJezikPismo.Visible = True

                ComboBoxSrbijaJezikPismo.Visible = False

                FormL1.BGzona = 7

                PropisiSelected = 3
                ' "B" is the only build that fixes the regulation combo here and not in
                ' FormIntro_Load. PropisiSelected 3 also keeps the navigator closed in
                ' SubNewProjekat.
                ComboBoxPropisi.SelectedIndex = 3
                ComboBoxPropisi.Enabled = False
                ComboBoxDrzava.Enabled = True

                ComboBoxALpropisi.Visible = False
                ComboBoxALJezikPismo.Visible = False
                ComboBoxRoJezikPismo.Visible = False

                ButtonHelpProjekat.Visible = False
                PanelSetup.Visible = True

                After2013 = False
                ObasteLimit = False

            Case Is = "K"

                PodVerzija = "v.1.5"
                PropisiSelected = 0
                JezikPismoSelectedCase = 0
                Jezik = 1
                DrzavaSelectedCase = 0

                ComboBoxSrbijaJezikPismo.SelectedIndex = JezikPismoSelectedCase
                ComboBoxSrbijaJezikPismo.Visible = True

                ComboBoxJezikPismo.Visible = False
                LabelJezik.Top = ComboBoxSrbijaJezikPismo.Top
                LabelJezikSelected.Top = LabelJezik.Top

                ComboBoxPropisi.Visible = False
                ComboBoxALpropisi.Visible = True
                ComboBoxALJezikPismo.Visible = False
                ComboBoxRoJezikPismo.Visible = False

                ButtonHelpProjekat.Visible = True
                PanelSetup.Visible = False

                After2013 = False
                ObasteLimit = False

            Case Is = "AL"
                PodVerzija = "v.3.1"
                PropisiSelected = 5
                JezikPismoSelectedCase = 6
                Jezik = 7
                DrzavaSelectedCase = 4

                ComboBoxSrbijaJezikPismo.Visible = False
                ComboBoxJezikPismo.Visible = False
                ComboBoxALJezikPismo.Visible = True
                ' The width is set to match the country combo so the stacked lists line up.
                ComboBoxALJezikPismo.Width = ComboBoxDrzava.Width
                LabelJezik.Top = ComboBoxSrbijaJezikPismo.Top
                LabelJezikSelected.Top = LabelJezik.Top

                ComboBoxPropisi.Visible = False
                ComboBoxALpropisi.Visible = True
                ComboBoxALpropisi.Width = ComboBoxDrzava.Width
                ComboBoxALpropisi.SelectedIndex = 3
                ComboBoxRoJezikPismo.Visible = False

                ButtonHelpProjekat.Visible = False
                PanelSetup.Visible = True

                After2013 = False
                ObasteLimit = True

            Case Is = "E"
                PodVerzija = "v.1"
                PropisiSelected = 0
                JezikPismoSelectedCase = 0
                Jezik = 1
                DrzavaSelectedCase = 0

                ComboBoxJezikPismo.Visible = True
                ComboBoxSrbijaJezikPismo.Visible = False

                ' Only "E" leaves the regulation combo enabled. With After2013 True, its country
                ' combo stays enabled after the Select too.
                ComboBoxPropisi.Enabled = True
                ComboBoxDrzava.Enabled = True
                ComboBoxALJezikPismo.Visible = False
                ComboBoxRoJezikPismo.Visible = False
                PanelSetup.Visible = True
                ComboBoxPropisi.Enabled = True

                After2013 = True
                ObasteLimit = True
            Case Is = "R"
                PodVerzija = "v.2.2"
                PropisiSelected = 4
                JezikPismoSelectedCase = 7
                Jezik = 8
                DrzavaSelectedCase = 5

                ' "R" has its own language combo, always starting on its first item.
                ComboBoxRoJezikPismo.SelectedIndex = 0
                ComboBoxRoJezikPismo.Visible = True
                ComboBoxSrbijaJezikPismo.Visible = False
                ComboBoxJezikPismo.Visible = False
                ComboBoxALJezikPismo.Visible = False
                LabelJezik.Top = ComboBoxSrbijaJezikPismo.Top
                LabelJezikSelected.Top = LabelJezik.Top

                ButtonHelpProjekat.Visible = False

                ComboBoxPropisi.Enabled = False
                ComboBoxALpropisi.Visible = False
                ComboBoxALJezikPismo.Visible = False
                ComboBoxRoJezikPismo.Visible = True
                ComboBoxDrzava.Enabled = False
                ComboBoxJezikPismo.Enabled = True
                PanelSetup.Visible = True
                After2013 = True
                ObasteLimit = True
                ' Exit Sub skips the two lines after the Select, so for "R" the Enabled values set
                ' inside this case stay as they are.
                Exit Sub

        End Select

        ' Runs for every case except "R" and overrides any Enabled value set on these two combos
        ' inside a case.
        ComboBoxJezikPismo.Enabled = ObasteLimit
        ComboBoxDrzava.Enabled = After2013

    End Sub

    Private Sub ButtonNoviProjekat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNoviProjekat.Click
        Call SubNewProjekat()
    End Sub

    ''' <summary>
    ''' Shared by the New button and by the Open button when no file was opened. The forms are shown
    ''' in a fixed order, because some forms' loads fill controls on forms that were loaded before
    ''' them.
    ''' </summary>
    Sub SubNewProjekat()

        Me.Cursor = Cursors.WaitCursor

        ' The main window is shown first so the forms below open inside it.
        MDIParent1.Show()
        MDIParent1.BringToFront()

        Select Case PropisiSelected
            ' Only regulation 3 (the "B" build) leaves the navigator closed.
            Case 0, 1, 2, 4, 5
                FormNavigatorNew.Show()
        End Select

        FormRumunijaListaSklopova.Show()

        ' FormE5 is loaded before FormL1: FormL1's load writes the location's monthly degree-days
        ' into FormE5.DataGridDD, whose rows FormE5's load makes.
        FormE5.Show()

        FormL1.Show()
        ' SubNew runs after Show, so the form's load has run before the new-project setup.
        FormL1.SubNew()

        ' Show forces the form to load, and setting Visible to False keeps it hidden afterwards.
        FormM1.Show()

        FormM1.Visible = False

        FormS1.Show()

        FormE5.Show()
        ' SubFormE5Load runs after FormL1 and FormS1 exist, so it can set up FormE5 again against
        ' them.
        FormE5.SubFormE5Load()

        Dim tip As Integer = 0

        ' Maps the country index to a solar table row. For example, DrzavaSelectedCase 2 gives
        ' table 8 and line-loss item 3. A value with no case, such as 5, keeps table 0 and leaves
        ' ComboBoxLin as it was.
        Select Case DrzavaSelectedCase
            Case 0
                tip = 0
                FormE5.ComboBoxLin.SelectedIndex = 1
            Case 1
                tip = 1
                FormE5.ComboBoxLin.SelectedIndex = 3
            Case 2
                tip = 8
                FormE5.ComboBoxLin.SelectedIndex = 3
            Case 3
                tip = 12
                FormE5.ComboBoxLin.SelectedIndex = 3
            Case 4
                tip = 13
                FormE5.ComboBoxLin.SelectedIndex = 1
        End Select

        FormE5.ComboBoxSolarTabela.SelectedIndex = tip

        FormE2.Show()

        ' The heated area, heated volume and the matching matrix cells are set to 1 before the
        ' recalculation below, which reads them.
        MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno = 1

        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1) = 1

        MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora = 1
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9) = 1
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 16) = 1
        ' The ventilation (Hv of this volume), the internal gains of this area and the balance
        ' follow these values, as after Open (MDIParent1.SubAfterOpen).
        FormE5.SubKoeficijenatVentilacionogGubitka()
        ' The energy class is chosen before ModuleFunkcije recalculates all energies, the same
        ' order as after opening a file.
        FormL1.SubSelectEnergetskiRazred()
        ModuleFunkcije.SubCalcEnergijaAll()

        ' The geometry grid is refreshed after the recalculation, so it shows the new values.
        FormE2.PropertyGridGeometrija.Refresh()
        FormE2.SubButtonRename()
        FormE2.SubSize()

        MDIParent1.WindowState = FormWindowState.Normal

        ' The main window is restored to Normal before the child forms are placed, so their sizes
        ' are taken from its restored frame.
        FormL1.SubPosition(1)
        FormS1.SubSize(1)
        FormLV.WindowState = FormWindowState.Minimized
        FormE2.BringToFront()
        FormStructureProperties.Show()

        Me.Cursor = Cursors.Arrow

        ' The intro is hidden, not closed, so its fields and combo selections stay in place for
        ' the rest of the program.
        Me.Hide()

        ' Whichever form is brought to front last stays on top, so FormL1 is the form the user
        ' sees first.
        FormS1.BringToFront()
        FormL1.BringToFront()

    End Sub

    Private Sub ButtonOtvoriProjekat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOtvoriProjekat.Click

        Me.Cursor = Cursors.WaitCursor

        ' The forms are minimized first so that the file dialog opened by SubOpen stands alone.
        MDIParent1.WindowState = FormWindowState.Minimized
        FormE5.Visible = False

        FormL1.WindowState = FormWindowState.Minimized

        FormE2.WindowState = FormWindowState.Minimized
        FormS1.WindowState = FormWindowState.Minimized
        FormM1.WindowState = FormWindowState.Minimized

        ' The main window is shown first: the opened project's forms join it (as in SubNewProjekat).
        MDIParent1.Show()
        MDIParent1.SubOpen()

        ' If no file was opened, for example when the dialog is cancelled, the New path runs, and
        ' it also hides the intro.
        If MDIParent1.FileOpened = False Then
            SubNewProjekat()
            FormE5.Visible = True
        Else
            FormRumunijaListaSklopova.Visible = True

            FormL1.SubPosition(1)

            FormS1.SubSize(1)

            FormS1.SubStructureProperties(1)

            FormE2.SubSize()

            FormE5.Visible = True

            FormE5.SubSize(1)


            ' Regulation 4 turns off four menus and opens its own navigator, list and GN forms.
            If PropisiSelected = 4 Then
                MDIParent1.PasošToolStripMenuItem.Enabled = False
                MDIParent1.ProzoriToolStripMenuItem.Enabled = False
                MDIParent1.StaklenikToolStripMenuItem.Enabled = False
                MDIParent1.EnergijaCGToolStripMenuItem.Enabled = False

                MDIParent1.NavigatorToolStripMenuItem.Checked = True
                FormNavigatorNew.Show()
                FormRumunijaListaSklopova.Show()
                FormRumunijaGN.Show()
            End If
            If PropisiSelected = 5 Then
                ' For regulation 5 the systems form starts minimized.
                FormSistemi.WindowState = FormWindowState.Minimized
            End If

            MDIParent1.WindowState = FormWindowState.Normal
            ' Restores the main window and resizes every form, and only then hides the intro, so
            ' the user is never left without a visible window.
            MDIParent1.SubSizeAllForms(True)
            Me.Cursor = Cursors.Arrow
            Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Sets the title, labels and feature switches for each licence type. ObasteLimit is True only
    ''' for type 0, and so only that type enables the four map, zone, position and grid menus at the
    ''' end.
    ''' </summary>
    Sub SubVisible(ByVal LicencaType As Integer)

        Dim After2013 As Boolean
        Dim ObasteLimit As Boolean

        Select Case LicencaType

            Case 0
                Me.Text = "EvdaRen"
                LabelPro.Visible = True
                LabelVlasnik.Visible = True
                LabelAutor.Visible = False

                GroupBoxAiE.Visible = True
                ComboBoxLicenceType.Visible = True

                FormPrint.RadioButtonLinijskeVeze.Enabled = True

                MDIParent1.ButtonListOfID.Visible = True
                MDIParent1.ButtonHalfWidth.Visible = True

                FormS1.GroupBoxData.Visible = True

                ' For "E", After2013 is never assigned, so it keeps its False start value and the
                ' two FormE5 controls stay hidden.
                Select Case Verzija
                    Case "S"
                        After2013 = True
                        ComboBoxALpropisi.Enabled = False
                    Case "E"
                        ComboBoxALpropisi.Enabled = True
                    Case Else
                        After2013 = False
                        ComboBoxALpropisi.Enabled = False
                End Select

                FormE5.PropertyGridSTV1.Visible = After2013
                FormE5.GroupBoxPrimarnaSrbija.Visible = After2013


                ObasteLimit = True

            Case 1

                ' The title includes the licence holder's name from VIPuser.
                Me.Text = "EvdaRenPro (" + VIPuser + ")"
                LabelPro.Visible = True
                LabelVlasnik.Visible = True
                LabelAutor.Visible = True

                GroupBoxAiE.Visible = True
                ComboBoxLicenceType.Visible = False

                RichTextBoxFree.Visible = False
                RichTextBoxPro.Visible = True

                FormPrint.RadioButtonLinijskeVeze.Enabled = True

                MDIParent1.ButtonListOfID.Visible = False
                MDIParent1.ButtonHalfWidth.Visible = False

                FormS1.GroupBoxData.Visible = False

                If Verzija = "S" Then
                    After2013 = True
                Else
                    After2013 = False
                End If

                FormE5.PropertyGridSTV1.Visible = After2013
                FormE5.GroupBoxPrimarnaSrbija.Visible = After2013

                ObasteLimit = False

            Case 2

                Me.Text = "EvdaRenPro-alnofen"
                LabelPro.Visible = True
                ' Only one calendar year passes this check. Any other year shows the renewal
                ' message and ends the program inside the intro's load.
                Select Case Date.Today.Year
                    Case 2012
                    Case Else
                        MsgBox("obnoviti ALNOFEN licencu")
                        End
                End Select

                LabelVlasnik.Visible = True
                LabelAutor.Visible = False

                GroupBoxAiE.Visible = False
                ComboBoxLicenceType.Visible = False

                RichTextBoxFree.Visible = False
                RichTextBoxPro.Visible = True

                FormPrint.RadioButtonLinijskeVeze.Enabled = False


                MDIParent1.ButtonListOfID.Visible = False
                MDIParent1.ButtonHalfWidth.Visible = False

                FormS1.GroupBoxData.Visible = False

                Select Case Verzija
                    Case "S"
                        After2013 = True
                    Case Else
                        After2013 = False
                End Select

                FormE5.PropertyGridSTV1.Visible = After2013
                FormE5.GroupBoxPrimarnaSrbija.Visible = After2013

                ObasteLimit = False

            Case 3

                Me.Text = "EvdaRenPro-commercial"
                LabelPro.Visible = True
                LabelVlasnik.Visible = True
                LabelAutor.Visible = True

                GroupBoxAiE.Visible = True
                ComboBoxLicenceType.Visible = False

                RichTextBoxFree.Visible = False
                RichTextBoxPro.Visible = True

                FormPrint.RadioButtonLinijskeVeze.Enabled = True


                MDIParent1.ButtonListOfID.Visible = False
                MDIParent1.ButtonHalfWidth.Visible = False

                FormS1.GroupBoxData.Visible = False

                Select Case Verzija
                    Case "S"
                        After2013 = True
                    Case Else
                        After2013 = False
                End Select

                FormE5.PropertyGridSTV1.Visible = After2013
                FormE5.GroupBoxPrimarnaSrbija.Visible = After2013

                ObasteLimit = False

            Case 4 'Current free version

                ' Uses PodVerzija, which SubVerzija must set first, as FormIntro_Load does.
                Me.Text = "EvdaRen" + Verzija + " " + PodVerzija
                LabelPro.Visible = False
                LabelVlasnik.Visible = False
                LabelAutor.Visible = False

                GroupBoxAiE.Visible = True
                ComboBoxLicenceType.Visible = False

                RichTextBoxFree.Visible = True
                RichTextBoxPro.Visible = False

                FormPrint.RadioButtonLinijskeVeze.Enabled = False

                MDIParent1.ButtonListOfID.Visible = False
                MDIParent1.ButtonHalfWidth.Visible = False

                FormS1.GroupBoxData.Visible = False

                Select Case Verzija
                    Case "S"
                        After2013 = True
                    Case Else
                        After2013 = False
                End Select

                FormE5.PropertyGridSTV1.Visible = After2013
                FormE5.GroupBoxPrimarnaSrbija.Visible = After2013

                ObasteLimit = False
            Case 5

                Me.Text = "EvdaRen" + Verzija + " " + PodVerzija
                LabelPro.Visible = True
                LabelVlasnik.Visible = True
                LabelAutor.Visible = False

                GroupBoxAiE.Visible = True
                ComboBoxLicenceType.Visible = False


                FormPrint.RadioButtonLinijskeVeze.Enabled = True

                MDIParent1.ButtonListOfID.Visible = False
                MDIParent1.ButtonHalfWidth.Visible = False

                FormS1.GroupBoxData.Visible = False

                ' Only licence type 5 shows FormE5's line-loss correction combo.
                FormE5.ComboBoxKorekcijaLinijskihGubitakaMK.Visible = True

                Select Case Verzija
                    Case "S"
                        After2013 = True
                    Case Else
                        After2013 = False
                End Select

                FormE5.PropertyGridSTV1.Visible = After2013
                FormE5.GroupBoxPrimarnaSrbija.Visible = After2013

                ObasteLimit = False
        End Select

        MDIParent1.GmapToolStripMenuItem.Enabled = ObasteLimit
        MDIParent1.ZoneToolStripMenuItem.Enabled = ObasteLimit
        MDIParent1.PosToolStripMenuItem.Enabled = ObasteLimit
        MDIParent1.GridToolStripMenuItem.Enabled = ObasteLimit

    End Sub

    Private Sub ButtonHelpProjekat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelpProjekat.Click
        ' The help page path is built from the program folder, so the Help folder must sit next to
        ' the executable.
        sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Oprogramu.htm")

        sfHelp.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the four regulation names in the current Jezik, which makes the fourth entry index
    ''' 3, the one the "AL" build selects. Clearing the items also drops the current selection, so
    ''' callers must select an item again. The "R" build keeps its list unchanged.
    ''' </summary>
    Sub SubWritePropisiAL()
        If Verzija = "R" Then Exit Sub
        ComboBoxALpropisi.Items.Clear()
        ComboBoxALpropisi.Items.Add(JezikNamespace.ModuleJezik.Srbije(Jezik))
        ComboBoxALpropisi.Items.Add(JezikNamespace.ModuleJezik.Makedonije(Jezik))
        ComboBoxALpropisi.Items.Add(JezikNamespace.ModuleJezik.CrneGore(Jezik))
        ComboBoxALpropisi.Items.Add(JezikNamespace.ModuleJezik.Albanija(Jezik))
    End Sub

End Class
