' Sets up the first data form of the MDI application. On load it binds the two property grids to
' the shared project data and fills the location, building-type, wind-exposure, construction-type
' and heating-schedule lists in the current language. It then preselects a default town for the
' chosen country. Location, building type and wind exposure are kept in PodaciL1 as 1-based
' numbers while the combo boxes use 0-based indexes, so each write subtracts one and each read
' adds one. The other public subs size and place the form and show or hide controls by version and
' regulation setting.
Imports EvdaRen.JezikNamespace

Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On each activation the MDI status bar shows this form's title and the language-dependent
    ''' text returned by MozeteOdabrati.
    ''' </summary>
    Private Sub FormL1_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        MDIParent1.ToolStripStatusLabel2.Text = MozeteOdabrati(FormIntro.Jezik)
    End Sub
    Private Sub FormL1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = MDIParent1.PodaciAll.PodaciL1
        PropertyGridBuildingData.SelectedObject = MDIParent1.PodaciNew.PodaciBuildingData

        ' Raised here and cleared as the last step of the load, so code that reads OnLoadBoolean
        ' can tell that the combo changes below come from loading, not from the user.
        OnLoadBoolean = True
        Me.MdiParent = MDIParent1
        Me.WindowState = FormWindowState.Minimized
        SubSize(2)
        SubJezik()
        ' n is the 1-based number of each country's default town and the combo index is n - 1, so
        ' Macedonia's n = 14 selects index 13.
        Dim n As Integer = 2 'SUBSniLokacije(n) - parametar za podatke
        Dim i As Boolean = True
        Select Case FormIntro.DrzavaSelectedCase
            Case 0 'Srbija

                SubLokacijeSrbije()
                SubWriteLokacije()
                SubLokacijeSrbijeData(n)

                i = True
            Case 1 'CG
                SubLokacijeCrneGore()
                SubWriteLokacije()
                n = 1
                ComboBoxLokacija.SelectedIndex = n - 1
                SubLokacijeCrneGoreData(n)
                i = True
            Case 2 'BG
                SubLokacijeBugarska()
                SubWriteLokacije()
                n = 6
                ComboBoxLokacija.SelectedIndex = n
                ' Bulgaria loads its town data through SubPromenaLokacije, passing the combo as
                ' sender, instead of through a country data sub.
                SubPromenaLokacije(ComboBoxLokacija, e)

                i = False
            Case 3 'Mak
                SubLokacijeMakedonija()
                SubWriteLokacije()
                n = 14
                ComboBoxLokacija.SelectedIndex = n - 1
                SubLokacijeMakedonijaData(n)
                FormMakPasos.DataGridViewOpstiPodaci.RowCount = 30
                i = True
            Case 4 'AL
                SubLokacijeAlbanije()
                SubWriteLokacije()
                n = 35
                ComboBoxLokacija.SelectedIndex = n - 1
                ' The monthly heating days first: SubLokacijeAlbanijaData derives the shares from them.
                SubGodisnjeTemperature(n)
                SubLokacijeAlbanijaData(n)
                i = True
            Case 5 'RL
                SubLokacijeRumunija()
                SubWriteLokacije()
                n = 13
                ComboBoxLokacija.SelectedIndex = n - 1
                SubLokacijeRumunijaData(n)
                SubGodisnjeTemperature(n)
                i = True
        End Select

        'UPDATE IZLOZENOST VETRU (za Albaniju false, za ostale true?)
        ButtonNePrimenjujeSeNa.Visible = i

        ' SubVerzija sets this same button's visibility for each version code it lists, so the
        ' value of i stands only for a code it does not list.
        SubVerzija()
        SubEnabled()

        ' The data object's SubTipZgradeSrbija runs before the write, which reads TipZgradeMatrix
        ' and skips the refill if that matrix's first row is still empty.
        MDIParent1.PodaciAll.PodaciL1.SubTipZgradeSrbija()
        SubWriteTipZgrade()

        SubWriteNameneZgradeZaEnergetskiRazred(0, ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex)
        LabelNamenaZgradeZaEnergetskiRazred.Text = MDIParent1.PodaciAll.PodaciL1.NamenaZgradeZaEnergetskiRazred

        MDIParent1.PodaciAll.PodaciL1.SubIzlozenostVetruSrbija()
        SubWriteIzlozenostVetru()

        SubTipGradnje()
        SubWriteTipGradnje()

        Dim d As Integer = 7
        ' The lists are built in descending order, which puts 7 days and 24 hours at index 0, the
        ' item SubNew selects.
        For j = d To 1 Step -1
            ComboBoxBrojaDanaGrejanjaNedeljno.Items.Add(j)
        Next j
        d = 24
        For j = d To 1 Step -1
            ComboBoxBrojSatiGrejanjaDnevno.Items.Add(j)
        Next j

        ComboBoxBrojFasadaIzlozenihVetru.Text = MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru

        ' An empty stored location (a new project) takes the number and name of the town shown,
        ' whose data the country block above loaded.
        If MDIParent1.PodaciAll.PodaciL1.Lokacija <> "" Then
            ComboBoxLokacija.Text = MDIParent1.PodaciAll.PodaciL1.Lokacija
        Else
            MDIParent1.PodaciAll.PodaciL1.Lokacija = ComboBoxLokacija.Text
            ' The number is stored 1-based, so combo index 0 is saved as location 1.
            MDIParent1.PodaciAll.PodaciL1.SelectedLokacija = ComboBoxLokacija.SelectedIndex + 1
        End If

        ' Reloads temperatures for the town finally shown, whether it came from the saved project
        ' or from the country default.
        SubGodisnjeTemperature(ComboBoxLokacija.SelectedIndex + 1)

        Me.WindowState = FormWindowState.Normal
        OnLoadBoolean = False
    End Sub
    Public Sub SubVerzija()

        ' Codes not listed leave the controls as they are, and only "AL" also disables the
        ' temperature, map and Ti buttons and hides both links.
        Select Case FormIntro.Verzija

            Case "S"
                ButtonHelp.Visible = True
                ButtonNePrimenjujeSeNa.Visible = True

            Case "M"
                ButtonHelp.Visible = True
                ButtonNePrimenjujeSeNa.Visible = False

            Case "CG"
                ButtonHelp.Visible = True
                ButtonNePrimenjujeSeNa.Visible = False

            Case "AL"
                ButtonHelp.Visible = False
                ButtonNePrimenjujeSeNa.Visible = False
                ButtonTemperature.Enabled = False
                ButtonMapa.Enabled = False
                ButtonTi.Enabled = False
                LinkLabelWikipedia.Visible = False
                LinkLabelGMaps.Visible = False

            Case "BG"
                ButtonHelp.Visible = False
                ButtonNePrimenjujeSeNa.Visible = False

            Case "K"
                ButtonHelp.Visible = False
                ButtonNePrimenjujeSeNa.Visible = False

            Case "E"
                ButtonHelp.Visible = True
                ButtonNePrimenjujeSeNa.Visible = False

            Case "R"
                ButtonHelp.Visible = False
                ButtonNePrimenjujeSeNa.Visible = False

        End Select
    End Sub
    ''' <summary>
    ''' Clears the path and picture fields and puts the combos back on their first item. The load
    ''' must have filled the heating combos first, because setting index 0 on an empty ComboBox
    ''' throws.
    ''' </summary>
    Public Sub SubNew()
        '*********** Putanja u blogu ***************
        TextBoxFileName.Text = ""
        TextBoxPutanja.Text = ""
        TextBoxSituacija.Text = ""
        TextBoxSlika1.Text = ""
        TextBoxSlika2.Text = ""
        '*********************************************
        ComboBoxTipGradnje.SelectedIndex = 0
        ComboBoxBrojaDanaGrejanjaNedeljno.SelectedIndex = 0
        ComboBoxBrojSatiGrejanjaDnevno.SelectedIndex = 0
        ComboBoxFormulaTauH0krozTau.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' For example, a parent height of 1000 with dY 100 and i = 2 gives a 450-pixel-high form at
    ''' the top, beside the navigator when it is visible. The Double from / is rounded on
    ''' assignment.
    ''' </summary>
    Public Sub SubSize(ByVal i As Integer)
        Me.Top = 0
        Dim j As Integer
        If FormNavigatorNew.Visible Then
            j = FormNavigatorNew.Width
        End If
        Me.Left = j
        Me.Width = 450
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / i
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Only i = 1 is handled. With FormRumunijaListaSklopova visible, the form starts 170 pixels
    ''' down and takes the rest of the height, e.g. (1000 - 100 - 170) / 1 = 730. Otherwise it
    ''' starts at the top with half the height.
    ''' </summary>
    Public Sub SubPosition(ByVal i As Integer)
        Dim jFNN As Integer
        Dim j As Integer
        Dim k As Integer
        Select Case i
            Case 1
                If FormRumunijaListaSklopova.Visible Then
                    k = 170
                    j = 1
                Else
                    k = 0
                    j = 2
                End If
        End Select
        If FormNavigatorNew.Visible = True Then
            jFNN = FormNavigatorNew.Width
        End If
        Me.Top = k
        Me.Left = jFNN
        Me.Width = 450
        Me.Height = (MDIParent1.Height - MDIParent1.dY - k) / j
        Me.WindowState = FormWindowState.Normal
    End Sub
    Public Sub SubEnabled()

        ' Setting 4 hides TabControlPrekidiGrejanja, and every other setting shows it.
        Select Case FormIntro.PropisiSelected

            Case 4 'Bez propisa

                TabControlPrekidiGrejanja.Visible = False
            Case Else

                TabControlPrekidiGrejanja.Visible = True

        End Select

    End Sub
    Public Sub SubWriteLokacije()
        ComboBoxLokacija.Items.Clear()
        ' Row 0 is skipped and the first empty name ends the list, so the towns must sit in
        ' consecutive rows from 1.
        For i As Integer = 1 To 99
            If LokacijeMatrix(i, FormIntro.Jezik) = "" Then
                Exit For
            Else
                ComboBoxLokacija.Items.Add(LokacijeMatrix(i, FormIntro.Jezik))
            End If
        Next i
        ' SelectedLokacija is used as a row number, which makes it the combo index plus one.
        ComboBoxLokacija.Text = LokacijeMatrix(MDIParent1.PodaciAll.PodaciL1.SelectedLokacija, FormIntro.Jezik)
    End Sub
    Public Sub SubWriteTipZgrade()
        ' When the first row is empty, the sub returns before Clear and the old items stay in
        ' place.
        If MDIParent1.PodaciAll.PodaciL1.TipZgradeMatrix(1, FormIntro.Jezik) = "" Then Exit Sub
        ComboBoxTipZgradeVetar.Items.Clear()
        For i As Integer = 1 To 2
            ComboBoxTipZgradeVetar.Items.Add(MDIParent1.PodaciAll.PodaciL1.TipZgradeMatrix(i, FormIntro.Jezik))
        Next i
        ' SelectedTipZgrade 2 selects index 1, and 0 gives -1, which leaves nothing selected.
        Dim selectedIndex As Integer = MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade - 1
        ComboBoxTipZgradeVetar.SelectedIndex = selectedIndex
    End Sub
    Public Sub SubWriteIzlozenostVetru()
        ' The same rules hold for the three entries here: an empty first row keeps the old items,
        ' and SelectedIzlozenostVetru 3 selects index 2.
        If MDIParent1.PodaciAll.PodaciL1.IzlozenostVetruMatrix(1, FormIntro.Jezik) = "" Then Exit Sub
        ComboBoxIzlozenostVetru.Items.Clear()
        For i As Integer = 1 To 3
            ComboBoxIzlozenostVetru.Items.Add(MDIParent1.PodaciAll.PodaciL1.IzlozenostVetruMatrix(i, FormIntro.Jezik))
        Next i
        Dim selectedIndex As Integer = MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru - 1
        ComboBoxIzlozenostVetru.SelectedIndex = selectedIndex
    End Sub
End Class
