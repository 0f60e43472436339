Imports EvdaRen.My
Imports System.Drawing
Imports System.Linq

''' <summary>
''' The intro screen (issue 5): the edition, rules and country choices and the licence controls,
''' which keep the licence type in force.
''' </summary>
Public Class ProjectIntroTests

    <Fact>
    Public Sub EditionChoiceSetsItsRulesLanguageCountryAndTitle()
        NewProject()
        Dim f = Forms.FormIntro
        Try
            ' S, M and CG: each edition's rules, language, country and title.
            Dim propisi() As Integer = {0, 1, 2}, jezik() As Integer = {1, 5, 1}, drzava() As Integer = {0, 3, 1}
            Dim naslov() As String = {"EvdaRenS v.27.29", "EvdaRenM v.3.8", "EvdaRenCG v.2.6"}
            For i As Integer = 0 To 2
                f.ComboBoxVerzija.SelectedIndex = i
                Assert.Equal(CStr(f.ComboBoxVerzija.Items(i)), f.Verzija)
                Assert.Equal(propisi(i), f.PropisiSelected)
                Assert.Equal(propisi(i), f.ComboBoxPropisi.SelectedIndex)
                Assert.Equal(jezik(i), f.Jezik)
                Assert.Equal(drzava(i), f.DrzavaSelectedCase)
                Assert.Equal(naslov(i), f.Text)
                Assert.Equal(f.Text, f.Futer)
                Assert.Equal(4, f.LicencaType)
            Next
        Finally
            ' Back to the edition the run started with, as the handler does it.
            f.ComboBoxVerzija.SelectedIndex = -1
            f.Verzija = "AL"
            f.SubVerzija()
            f.ComboBoxPropisi.SelectedIndex = -1
            f.ComboBoxDrzava.SelectedIndex = f.DrzavaSelectedCase
            f.SubVisible(f.LicencaType)
            f.SubJezik(f.Jezik)
            f.SubFooter(f.LicencaType)
            f.SubJezikOtvorenihFormi()
        End Try
        Assert.Equal(5, f.PropisiSelected)
        Assert.Equal(4, f.DrzavaSelectedCase)
        Assert.Equal(7, f.Jezik)
    End Sub

    <Fact>
    Public Sub RulesCountryAndSolarDataChoicesAreKept()
        NewProject()
        Dim f = Forms.FormIntro
        Dim drzava As Integer = f.DrzavaSelectedCase
        Dim propisi As Integer = f.PropisiSelected
        Try
            ' The AL list holds the rules of Serbia, Macedonia, Montenegro and Albania (0, 1, 2, 5).
            f.ComboBoxALpropisi.SelectedIndex = 1
            Assert.Equal(1, f.PropisiSelected)
            f.ComboBoxALpropisi.SelectedIndex = 3
            Assert.Equal(5, f.PropisiSelected)
            Assert.Equal("5", f.LabelPropisiSelected.Text)
            f.ComboBoxPropisi.SelectedIndex = 2
            Assert.Equal(2, f.PropisiSelected)

            f.ComboBoxDrzava.SelectedIndex = 5
            Assert.Equal(5, f.DrzavaSelectedCase)
            Assert.Equal("5", f.LabelDrzavaSelected.Text)

            f.ComboBoxAlbaniaSolarData.SelectedIndex = 1
            Assert.Equal(1, f.AlbaniaSolarData)
        Finally
            f.ComboBoxPropisi.SelectedIndex = -1
            f.ComboBoxAlbaniaSolarData.SelectedIndex = 0
            f.ComboBoxALpropisi.SelectedIndex = 3
            f.PropisiSelected = propisi
            f.ComboBoxDrzava.SelectedIndex = drzava
        End Try
    End Sub

    <Fact>
    Public Sub LicenceControlsKeepTheLicenceTypeInForce()
        NewProject()
        Dim f = Forms.FormIntro
        Try
            f.ComboBoxLicenceType.SelectedIndex = 0
            Assert.Equal(4, f.ComboBoxLicenceType.SelectedIndex)
            f.TextBoxKey.Text = "1234-5678-9ABC"
            Assert.Equal(4, f.LicencaType)
            Assert.False(Forms.MDIParent1.ButtonHalfWidth.Visible)

            ' The footer names the owner for every type but the free one.
            f.Vlasnik = "Biro X"
            f.SubFooter(4)
            Assert.Equal(f.Text, f.Futer)
            f.SubFooter(1)
            Assert.Equal(f.Text & " - Biro X", f.Futer)
        Finally
            f.TextBoxKey.Text = ""
            f.Vlasnik = ""
            f.SubFooter(f.LicencaType)
        End Try
        Assert.Equal(4, f.LicencaType)
    End Sub
End Class

''' <summary>Project files (.kt2): File > Save, and File > Open through its dialog.</summary>
Public Class ProjectFileTests

    <Fact>
    Public Sub ASavedProjectOpensAgainWithTheSameData()
        NewProject()
        Dim m = Forms.MDIParent1
        Dim L1 = Forms.FormL1
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ProjectTests_" & Guid.NewGuid().ToString("N") & ".kt2")
        Dim oldFile As String = m.FileName
        Dim oldPath As String = m.FilePath
        Try
            L1.ComboBoxNamenaZgrade.SelectedIndex = 1
            L1.ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex = 2
            L1.RichTextBoxTehnickiOpis.Text = "Zidovi od opeke"
            L1.CheckBoxHladnjaca.Checked = True
            L1.TextBoxSlika1.Text = "fasada.png"
            ' An entry of FormE5's internal gains grid: 9 h of presence, as its CellEndEdit keeps it.
            Dim g = Forms.FormE5.DataGridViewInterniDobici
            g("ColumnInput", 5).Value = 9D
            g("ColumnUseInput", 5).Value = True
            Forms.FormE5.SubGridDobiciInput()

            m.FileName = file
            m.SaveToolStripMenuItem.PerformClick()
            Assert.True(IO.File.Exists(file))
            Assert.Equal(file, L1.TextBoxFileName.Text)
            Assert.Equal(file, m.LabelHead.Text)

            L1.ComboBoxNamenaZgrade.SelectedIndex = 0
            L1.RichTextBoxTehnickiOpis.Text = "drugo"
            L1.CheckBoxHladnjaca.Checked = False
            L1.TextBoxSlika1.Text = ""
            g("ColumnUseInput", 5).Value = False

            Assert.Null(ChooseFile(file, Sub() Forms.MDIParent1.SubOpen()))
            Assert.True(m.FileOpened)

            Dim p = m.PodaciAll.PodaciL1
            Assert.Equal(1, p.NamenaZgrade)
            Assert.Equal(2, p.NamenaZgradeZaEnergetskiRazred)
            Assert.Equal("Zidovi od opeke", p.TehnickiOpis)
            Assert.True(p.HlanjacaBoolean)
            Assert.Equal("fasada.png", p.Slika1)
            ' The form shows the opened project, and its grid the opened data.
            Assert.Same(p, L1.PropertyGrid1.SelectedObject)
            Assert.Equal(1, L1.ComboBoxNamenaZgrade.SelectedIndex)
            Assert.Equal(8, L1.ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Count)
            Assert.Equal(2, L1.ComboBoxNamenaZgradeZaEnergetskiRazred.SelectedIndex)
            Assert.Equal(5, L1.EnergetskiRazredTabela)
            Assert.Equal("Zidovi od opeke", L1.RichTextBoxTehnickiOpis.Text)
            Assert.True(L1.CheckBoxHladnjaca.Checked)
            Assert.Equal("fasada.png", L1.TextBoxSlika1.Text)
            Assert.Equal(IO.Path.GetDirectoryName(file) & "/", m.FilePath)
            Assert.Equal(file, m.LabelHead.Text)
            Assert.Equal(9D, g("ColumnInput", 5).Value)
            Assert.Equal(9D, Forms.FormE5.PrisutnostReferentno)
        Finally
            Forms.FormE5.DataGridViewInterniDobici("ColumnUseInput", 5).Value = False
            Forms.FormE5.SubGridDobiciInput()
            m.FileName = oldFile
            m.FilePath = oldPath
            L1.ComboBoxNamenaZgrade.SelectedIndex = 0
            L1.RichTextBoxTehnickiOpis.Text = ""
            L1.CheckBoxHladnjaca.Checked = False
            L1.TextBoxSlika1.Text = ""
            If IO.File.Exists(file) Then IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' The new project's 1 m² and 1 m³ at 1.5 1/h ventilate (Hv 0.495 W/K) before Save as after Open, so
    ''' a purpose set on FormL1 gives the same, positive Qh,an both times (not −14.67 then 19.38).
    ''' The user makes it with View > Intro > "Projekt i ri" from an opened project of 300 m³ (opened, so
    ''' that its degree-days, air changes, Ht and solar gains are the ones Open computes from its data,
    ''' not the ones other tests write into the forms and the data).
    ''' </summary>
    <Fact>
    Public Sub ANewProjectHasTheHeatingNeedItHasAfterSaveAndOpen()
        NewProject()
        Dim e5 = Forms.FormE5
        Try
            Forms.MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora = 300
            SystemsTests.SaveChangeOpen(Sub() Return)
            Forms.MDIParent1.IntroToolStripMenuItem.PerformClick()
            Forms.FormIntro.ButtonNoviProjekat.PerformClick()
            Forms.FormL1.ComboBoxNamenaZgrade.SelectedIndex = 1
            Dim qh As String = e5.LabelEnergijaUkupnaPoM2.Text
            SystemsTests.SaveChangeOpen(Sub() Forms.FormL1.ComboBoxNamenaZgrade.SelectedIndex = 0)
            Assert.Equal(qh, e5.LabelEnergijaUkupnaPoM2.Text)
            Assert.True(e5.DDenergijaPotrebnaZaGrejanje > 0)
        Finally
            Forms.FormL1.ComboBoxNamenaZgrade.SelectedIndex = 0
        End Try
    End Sub

    ''' <summary>
    ''' A .kt2 that holds another framework object (a Hashtable) is refused before the object is made, as an
    ''' unreadable file: its message names the type, and the project stays the one that was open.
    ''' </summary>
    <Fact>
    Public Sub AFileHoldingAnotherTypeIsRefused()
        NewProject()
        Dim m = Forms.MDIParent1
        Dim podaci = m.PodaciAll
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "ProjectTests_" & Guid.NewGuid().ToString("N") & ".kt2")
        Try
            Using fs As New IO.FileStream(file, IO.FileMode.Create)
                Call New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Serialize(fs, New Hashtable From {{"a", 1}})
            End Using
            Assert.Equal("Unable to load type System.Collections.Hashtable required for deserialization.", ChooseFile(file, Sub() Forms.MDIParent1.SubOpen()))
            Assert.False(m.FileOpened)
            Assert.Same(podaci, m.PodaciAll)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub TheFolderOfAProjectFileIsFoundWithEitherSeparator()
        NewProject()
        Dim m = Forms.MDIParent1
        Dim oldPath As String = m.FilePath
        Try
            m.SubDetectFilePath("/home/ana/projekti/kuca.kt2")
            Assert.Equal("/home/ana/projekti/", m.FilePath)
            m.SubDetectFilePath("C:\Projekti\Kuca\kuca.kt2")
            Assert.Equal("C:\Projekti\Kuca\", m.FilePath)
        Finally
            m.FilePath = oldPath
        End Try
    End Sub
End Class

''' <summary>The main window: View > Navigator, the navigator's buttons and the window buttons.</summary>
Public Class ProjectWindowTests

    Private Shared Function ZOrder(f As Form) As Integer
        Return Forms.MDIParent1.Controls.OfType(Of MdiClient)().First().Controls.GetChildIndex(f)
    End Function

    <Fact>
    Public Sub NavigatorMenuAndButtonShowTheNavigatorAndLayTheFormsBesideIt()
        NewProject()
        Dim m = Forms.MDIParent1
        Try
            m.NavigatorToolStripMenuItem.Checked = False
            m.NavigatorToolStripMenuItem.PerformClick()
            Assert.True(m.NavigatorToolStripMenuItem.Checked)
            Assert.True(Forms.FormNavigatorNew.Visible)
            Assert.Same(m, Forms.FormNavigatorNew.MdiParent)
            Assert.Equal(DockStyle.Left, Forms.FormNavigatorNew.Dock)
            Assert.Equal(Forms.FormNavigatorNew.Width + Forms.FormL1.Width, Forms.FormE5.Left)

            m.NavigatorToolStripMenuItem.PerformClick()
            Assert.False(m.NavigatorToolStripMenuItem.Checked)
            Assert.False(Forms.FormNavigatorNew.Visible)
            Assert.Equal(Forms.FormL1.Width, Forms.FormE5.Left)

            m.ButtonNavigator.PerformClick()
            Assert.True(m.NavigatorToolStripMenuItem.Checked)
            Assert.True(Forms.FormNavigatorNew.Visible)
            Assert.Equal(Forms.FormNavigatorNew.Width + Forms.FormL1.Width, Forms.FormE5.Left)
        Finally
            If Not Forms.FormNavigatorNew.Visible Then m.ButtonNavigator.PerformClick()
        End Try
    End Sub

    <Fact>
    Public Sub NavigatorButtonsBringEachInputFormToTheFront()
        NewProject()
        Forms.MDIParent1.ButtonNavigator.PerformClick()
        Dim n = Forms.FormNavigatorNew
        Try
            Forms.FormE5.WindowState = FormWindowState.Minimized
            n.ButtonGubiciDobici.PerformClick()
            Assert.Equal(FormWindowState.Normal, Forms.FormE5.WindowState)
            Assert.Equal(0, ZOrder(Forms.FormE5))

            n.ButtonOmotac.PerformClick()
            Assert.Equal(0, ZOrder(Forms.FormE2))
            n.ButtonSklopovi.PerformClick()
            Assert.Equal(0, ZOrder(Forms.FormS1))
            n.ButtonProjekat.PerformClick()
            Assert.Equal(0, ZOrder(Forms.FormL1))
            Assert.True(Forms.FormL1.Visible)
        Finally
            Forms.FormE5.WindowState = FormWindowState.Normal
        End Try
    End Sub

    <Fact>
    Public Sub WindowButtonsLayTheFormsOut()
        NewProject()
        Dim m = Forms.MDIParent1
        Dim bounds As Rectangle = m.Bounds
        Try
            Dim x As Integer = If(Forms.FormNavigatorNew.Visible, Forms.FormNavigatorNew.Width, 0)

            m.ButtonMax.PerformClick()
            Assert.Equal(FormWindowState.Maximized, m.WindowState)
            Assert.Equal(x + Forms.FormL1.Width, Forms.FormE5.Left)
            Assert.Equal(Forms.FormS1.Width + Forms.FormStructureProperties.Width, Forms.FormE5.Width)
            Assert.Equal(CInt((m.Width - m.dX) * m.w1), Forms.FormSistemi.Left)

            m.ButtonNormal.PerformClick()
            Assert.Equal(FormWindowState.Normal, m.WindowState)
            Assert.Equal(x + Forms.FormL1.Width, Forms.FormE5.Left)
            Assert.Equal(CInt((m.Width - m.dX) * m.w1), Forms.FormSistemi.Left)

            ' Half width: the main window takes the right half; FormS1 and FormE5 share its width.
            m.HalfSreenWidthToolStripMenuItem.PerformClick()
            Assert.Equal(FormWindowState.Normal, m.WindowState)
            Assert.Equal(m.Width, m.Left)
            Assert.Equal(0, Forms.FormS1.Left)
            Assert.Equal(x, Forms.FormE5.Left)
            Assert.Equal(Forms.FormS1.Width, Forms.FormE5.Width)
        Finally
            m.WindowState = FormWindowState.Normal
            m.Bounds = bounds
            m.SubSizeAllForms(Forms.FormNavigatorNew.Visible)
        End Try
    End Sub

    ''' <summary>
    ''' Regulativa's items hand their address to the desktop's opener, under Mono xdg-open (here one put first
    ''' on PATH that writes down the address it gets), and do not throw.
    ''' </summary>
    <Fact>
    Public Sub RegulativaItemsHandTheirAddressToTheOpener()
        NewProject()
        Dim m = Forms.MDIParent1
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "evdaren-xdg-" & Guid.NewGuid().ToString("N"))
        Dim opener As String = IO.Path.Combine(dir, "xdg-open"), log As String = IO.Path.Combine(dir, "log")
        IO.Directory.CreateDirectory(dir)
        IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & log & """" & vbLf)
        Process.Start("chmod", "+x """ & opener & """").WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir & ":" & path)
        Try
            m.PravilnikToolStripMenuItem.PerformClick()
            m.PasosToolStripMenuItem.PerformClick()
            m.PasosprilogToolStripMenuItem.PerformClick()
            m.CrnaGoraToolStripMenuItem.PerformClick()
            Dim kraj As Date = Date.Now.AddSeconds(10)
            While (Not IO.File.Exists(log) OrElse IO.File.ReadAllLines(log).Length < 4) AndAlso Date.Now < kraj
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal({"http://www.docs.example/files/PRAVILNIK_O_EEZ_19.08.2011.pdf",
                          "http://www.docs.example/files/Pravilnik-o-uslovima-sadrzini-i-nacinu-izadavanja-sertifikata-o-energetskim-svojstvima-zgrada_20.07.2012..pdf",
                          "http://www.docs.example/files/Prilog-Pravilniku-o-uslovima-sadrzini-i-nacinu-izdavanja.pdf",
                          "http://www.energetska-efikasnost.me/dokumenti.php?l=mn"}, IO.File.ReadAllLines(log).OrderBy(Function(a) a, StringComparer.Ordinal))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>The error check ("!") shows its report one item a line.</summary>
    <Fact>
    Public Sub ErrorCheckShowsOneItemALine()
        NewProject()
        Try
            Forms.FormErrorCheck.Show()
            Dim redovi As String() = Forms.FormErrorCheck.RichTextBox1.Lines
            Assert.StartsWith("1. ", redovi(0))
            Assert.Contains(redovi, Function(r) r.StartsWith("2. "))
            Assert.Contains(redovi, Function(r) r.StartsWith("5. "))
        Finally
            Forms.FormErrorCheck.Close()
        End Try
    End Sub
End Class

''' <summary>FormL1: project and building data, construction type limits, wind, heating, description, pictures.</summary>
Public Class ProjectFormL1Tests

    ''' <summary>Selects entry i as the user does, so the handler runs even when i is already selected.</summary>
    Private Shared Sub Pick(c As ComboBox, i As Integer)
        c.SelectedIndex = -1
        c.SelectedIndex = i
    End Sub

    Private Shared Function NodeWithTag(nodes As TreeNodeCollection, tag As String) As TreeNode
        For Each n As TreeNode In nodes
            If CStr(n.Tag) = tag Then Return n
            Dim d As TreeNode = NodeWithTag(n.Nodes, tag)
            If d IsNot Nothing Then Return d
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub BuildingPurposePicksTheEnergyClassTable()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim intro = Forms.FormIntro
        Dim propisi As Integer = intro.PropisiSelected
        Dim mak As Integer = Forms.FormE5.MakUsePublicBuildingsQxMatrix
        Try
            Pick(L1.ComboBoxNamenaZgrade, 0)
            Pick(L1.ComboBoxNamenaZgradeZaEnergetskiRazred, 1)
            Dim p = Forms.MDIParent1.PodaciAll.PodaciL1
            Assert.Equal(0, p.NamenaZgrade)
            Assert.Equal(1, p.NamenaZgradeZaEnergetskiRazred)
            Assert.Equal(2, L1.EnergetskiRazredTabela)           ' buildings with more flats

            ' Non-residential: the list of purposes changes and its first entry is taken.
            Pick(L1.ComboBoxNamenaZgrade, 2)
            Assert.Equal(2, p.NamenaZgrade)
            Assert.Equal("2", L1.LabelNamenaZgrade.Text)
            Assert.Equal(8, L1.ComboBoxNamenaZgradeZaEnergetskiRazred.Items.Count)
            Assert.Equal(0, p.NamenaZgradeZaEnergetskiRazred)
            Assert.Equal(3, L1.EnergetskiRazredTabela)
            Pick(L1.ComboBoxNamenaZgradeZaEnergetskiRazred, 5)
            Assert.Equal(8, L1.EnergetskiRazredTabela)           ' trade and services

            ' Macedonian rules with one limit for every non-residential building: table 3.
            intro.PropisiSelected = 1
            Forms.FormE5.MakUsePublicBuildingsQxMatrix = 2
            L1.SubSelectEnergetskiRazred()
            Assert.Equal(3, L1.EnergetskiRazredTabela)
        Finally
            intro.PropisiSelected = propisi
            Forms.FormE5.MakUsePublicBuildingsQxMatrix = mak
            Pick(L1.ComboBoxNamenaZgrade, 0)
            Pick(L1.ComboBoxNamenaZgradeZaEnergetskiRazred, 0)
        End Try
    End Sub

    <Fact>
    Public Sub ConstructionTypeAndBuildingAgeGiveUmaxRsiRseFxPerCountry()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim intro = Forms.FormIntro
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim propisi As Integer = intro.PropisiSelected
        Dim tipObjekta As Integer = L1.ComboBoxZgradaPostojecaNova.SelectedIndex
        Try
            L1.TabControl1.SelectedTab = L1.TabPageKonstrukcija
            intro.PropisiSelected = 0                       ' Serbia
            L1.TipVentilisanosti = 0
            L1.MalePovrsine = 0
            L1.TreeView1.SelectedNode = NodeWithTag(L1.TreeView1.Nodes, "2")
            Assert.Equal(2, e3.TipKonstrukcije)
            Assert.Equal(0.13D, L1.Rsi)
            Assert.Equal(0.08D, L1.Rse)
            Assert.Equal(0.8D, L1.Fx)

            L1.TreeView1.SelectedNode = NodeWithTag(L1.TreeView1.Nodes, "1")
            Assert.Equal(1, e3.TipKonstrukcije)
            Pick(L1.ComboBoxZgradaPostojecaNova, 1)          ' new building
            Assert.Equal(1, Forms.MDIParent1.PodaciAll.PodaciL1.TipObjekta)
            Assert.Equal(0.3D, e3.UmaxMatrix(1, e3.SelRow))
            Assert.Equal(0.13D, e3.RsiMatrix(1, e3.SelRow))
            Assert.Equal(0.04D, e3.RseMatrix(1, e3.SelRow))
            Pick(L1.ComboBoxZgradaPostojecaNova, 0)          ' existing building
            Assert.Equal(0.4D, e3.UmaxMatrix(1, e3.SelRow))

            ' Macedonia: an outer wall may have 0.35.
            intro.PropisiSelected = 1
            L1.TreeView1.SelectedNode = NodeWithTag(L1.TreeView1.Nodes, "2")
            L1.TreeView1.SelectedNode = NodeWithTag(L1.TreeView1.Nodes, "1")
            Assert.Equal(0.35D, L1.Umax)
        Finally
            intro.PropisiSelected = propisi
            If tipObjekta >= 0 Then Pick(L1.ComboBoxZgradaPostojecaNova, tipObjekta)
            L1.SubSelectTipKonstrukcije(1, "Spoljni zid")
        End Try
    End Sub

    <Fact>
    Public Sub UmaxCheckPassesUpToUmaxAndFailsAboveIt()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim status = Forms.FormS1.ToolStripStatusLabelSklopovi
        Dim tip As Integer = e3.TipKonstrukcije
        Dim red As Integer = e3.SelRow
        Dim u As Decimal = e3.UMatrix(tip, red)
        Dim fx As Decimal = e3.FxMatrix(tip, red)
        Dim kon As Boolean = e3.Rezerva4BooleanMatrix(tip, red)
        Dim umax As Decimal = L1.Umax
        Try
            e3.Rezerva4BooleanMatrix(tip, red) = False
            L1.Umax = 0.4D
            L1.Fx = 1D

            e3.UMatrix(tip, red) = 0.41D
            L1.SubOK()
            Assert.Equal(0.4D, e3.UmaxMatrix(tip, red))
            Assert.Equal(Color.Red, status.ForeColor)
            Assert.Equal("Stop.ico", Forms.FormS1.TabPageSlojevi.ImageKey)

            e3.UMatrix(tip, red) = 0.4D
            L1.SubOK()
            Assert.Equal(Color.Black, status.ForeColor)
            Assert.True(String.IsNullOrEmpty(Forms.FormS1.TabPageSlojevi.ImageKey))

            ' Fx is filled in only where the assembly has none.
            e3.FxMatrix(tip, red) = 0.7D
            L1.SubOK()
            Assert.Equal(0.7D, e3.FxMatrix(tip, red))
            e3.FxMatrix(tip, red) = 0
            L1.SubOK()
            Assert.Equal(1D, e3.FxMatrix(tip, red))
        Finally
            e3.UMatrix(tip, red) = u
            e3.FxMatrix(tip, red) = fx
            e3.Rezerva4BooleanMatrix(tip, red) = kon
            L1.Umax = umax
            L1.SubOK()
        End Try
    End Sub

    <Fact>
    Public Sub WindExposureSetsTheAirChangesOfTheRules()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim intro = Forms.FormIntro
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim propisi As Integer = intro.PropisiSelected
        Dim zaptivenost As Integer = e3.SelectedZaptivenostProzora
        Dim vetar As Integer = L1.ComboBoxIzlozenostVetru.SelectedIndex
        Dim tipZgrade As Integer = L1.ComboBoxTipZgradeVetar.SelectedIndex
        Dim fasade As Integer = L1.ComboBoxBrojFasadaIzlozenihVetru.SelectedIndex
        Dim zapremina As Decimal = e3.ZapreminaGrejanogProstora, hvFormula As Integer = Forms.FormE5.HvFormula
        Try
            e3.ZapreminaGrejanogProstora = 100D : Forms.FormE5.HvFormula = 1
            intro.PropisiSelected = 0
            e3.SelectedZaptivenostProzora = 1
            Pick(L1.ComboBoxTipZgradeVetar, 0)
            Pick(L1.ComboBoxBrojFasadaIzlozenihVetru, 1)     ' more than one facade
            Pick(L1.ComboBoxIzlozenostVetru, 1)
            Assert.Equal(2, Forms.MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru)
            Assert.Equal(0.9D, e3.BrojIzmenaVazduha)
            Pick(L1.ComboBoxIzlozenostVetru, 0)
            Assert.Equal(1.2D, e3.BrojIzmenaVazduha)
            Pick(L1.ComboBoxBrojFasadaIzlozenihVetru, 0)     ' one facade
            Assert.Equal(1D, e3.BrojIzmenaVazduha)
            ' The ventilation loss follows: 0.33 · V · n with V = 100 m³ and n = 1.
            Assert.Equal(33D, Forms.FormE5.KoeficijenatVentilacionogGubitka)

            ' Montenegro has its own table of exposure and window tightness.
            intro.PropisiSelected = 2
            Pick(L1.ComboBoxIzlozenostVetru, 2)
            Assert.Equal(0.55D, e3.BrojIzmenaVazduha)
        Finally
            e3.ZapreminaGrejanogProstora = zapremina : Forms.FormE5.HvFormula = hvFormula
            intro.PropisiSelected = propisi
            e3.SelectedZaptivenostProzora = zaptivenost
            If tipZgrade >= 0 Then Pick(L1.ComboBoxTipZgradeVetar, tipZgrade)
            If fasade >= 0 Then Pick(L1.ComboBoxBrojFasadaIzlozenihVetru, fasade)
            If vetar >= 0 Then Pick(L1.ComboBoxIzlozenostVetru, vetar)
        End Try
    End Sub

    <Fact>
    Public Sub ConstructionWeightSetsTheGainUtilisationFactor()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim tip As Integer = L1.ComboBoxTipGradnje.SelectedIndex
        Try
            ' eta = (1 - 0.5^a) / (1 - 0.5^(a+1)), a = 1 + tau/15, tau = Cm / (3600 * 1.5) h.
            Pick(L1.ComboBoxTipGradnje, 2)                   ' light: tau 20 h
            Assert.Equal(2, L1.TipGradnje)
            Assert.Equal(2D, e3.Rezerva1DecimalMatrix(1, 4))
            Assert.Equal(0.89D, L1.FaktorIskoriscenjaDobitakaToplote)
            Assert.Equal(0.75D, L1.VremenskaKonstanta)
            Assert.Equal(110000D, L1.CmDinamickiParametar)
            Pick(L1.ComboBoxTipGradnje, 0)                   ' heavy: tau 48 h
            Assert.Equal(0.97D, L1.FaktorIskoriscenjaDobitakaToplote)
            Assert.Equal(0.3D, L1.VremenskaKonstanta)
            Assert.Equal(260000D, L1.CmDinamickiParametar)
            Pick(L1.ComboBoxTipGradnje, 1)                   ' medium: tau 30 h
            Assert.Equal(0.93D, L1.FaktorIskoriscenjaDobitakaToplote)
            Assert.Equal(0.5D, L1.VremenskaKonstanta)
        Finally
            If tip >= 0 Then Pick(L1.ComboBoxTipGradnje, tip)
        End Try
    End Sub

    <Fact>
    Public Sub IndoorDesignTemperatureRecomputesTheDegreeDays()
        NewProject()
        Dim p = Forms.MDIParent1.PodaciAll.PodaciL1
        Dim dd As DataGridView = Forms.FormE5.DataGridDD
        Dim ti As Decimal = p.PropTProjektnaUnutrasnja
        Try
            p.PropTProjektnaUnutrasnja = 20
            Dim hdd20 As Decimal = CDec(dd(1, 1).Value)
            p.PropTProjektnaUnutrasnja = 22
            Assert.Equal(CInt((22 - CDbl(p.TprosecnaGrejnogPerioda)) * p.BrojDanaGrejanja), p.BrojStepenDanaGrejanja)
            Assert.Equal(p.BrojStepenDanaGrejanja, ModulePodaci.BrojStepenDanaGrejanja)
            Assert.Equal(22D, ModulePodaci.TProjektnaUnutrasnja)
            Assert.Equal(22D, Forms.FormE5.DD_Ti)
            ' January's HDD rises by 2 K for each of its heating days.
            Assert.Equal(hdd20 + 2D * CDec(dd(1, 2).Value), CDec(dd(1, 1).Value))
        Finally
            p.PropTProjektnaUnutrasnja = ti
        End Try
    End Sub

    <Fact>
    Public Sub TechnicalDescriptionIsKeptAndEdited()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim t As RichTextBox = L1.RichTextBoxTehnickiOpis
        Dim p = Forms.MDIParent1.PodaciAll.PodaciL1
        Try
            L1.TabControl1.SelectedTab = L1.TabPageTehnickiOpis
            t.Text = "Zgrada od opeke"
            Assert.Equal("Zgrada od opeke", p.TehnickiOpis)

            t.Select(0, 6)
            L1.ButtonCopy.PerformClick()
            Assert.Equal("Zgrada", Clipboard.GetText())
            t.SelectAll()
            L1.ButtonCut.PerformClick()
            Assert.Equal("", p.TehnickiOpis)
            L1.ButtonPaste.PerformClick()
            Assert.Equal("Zgrada od opeke", p.TehnickiOpis.TrimEnd())   ' Mono's RichTextBox adds the line end
        Finally
            t.Text = ""
        End Try
    End Sub

    <Fact>
    Public Sub ProjectPictureIsLookedUpInTheChosenFolder()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim m = Forms.MDIParent1
        Dim p = m.PodaciAll.PodaciL1
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ProjectTests_" & Guid.NewGuid().ToString("N")) & "/"
        Dim oldPath As String = m.FilePath
        IO.Directory.CreateDirectory(dir)
        Using b As New Bitmap(2, 2)
            b.Save(dir & "fasada.png", Imaging.ImageFormat.Png)
        End Using
        Try
            L1.TabControl1.SelectedTab = L1.TabPageProjekat
            L1.TabControlProjekat.SelectedTab = L1.TabPageSetup

            ' A bare name in the project file's folder.
            L1.CheckBoxUsePutanja.Checked = True
            L1.CheckBoxUseFileFolder.Checked = True
            m.FilePath = dir
            L1.TextBoxSlika1.Text = "fasada.png"
            Assert.Equal("fasada.png", p.Slika1)
            Assert.True(p.UsePutanjaBoolean)
            L1.ButtonSlika1.PerformClick()
            Assert.Equal(dir & "fasada.png", Forms.FormSlika.Text)
            Assert.NotNull(Forms.FormSlika.PictureBox1.Image)

            ' A bare name in the pictures folder of the project.
            L1.CheckBoxUseFileFolder.Checked = False
            m.FilePath = ""
            L1.TextBoxPutanja.Text = dir
            Assert.Equal(dir, p.Putanja)
            L1.TextBoxSituacija.Text = "nema.png"
            L1.ButtonSituacija.PerformClick()
            Assert.Equal("Ne postoji fajl   " & dir & "nema.png", Forms.FormSlika.Text)
            Assert.Null(Forms.FormSlika.PictureBox1.Image)

            ' A full name.
            L1.CheckBoxUsePutanja.Checked = False
            L1.TextBoxSlika2.Text = dir & "fasada.png"
            Assert.Equal(dir & "fasada.png", p.Slika2)
            L1.ButtonSlika2.PerformClick()
            Assert.Equal(dir & "fasada.png", Forms.FormSlika.Text)
        Finally
            m.FilePath = oldPath
            L1.CheckBoxUsePutanja.Checked = False
            L1.CheckBoxUseFileFolder.Checked = False
            L1.TextBoxSlika1.Text = ""
            L1.TextBoxSlika2.Text = ""
            L1.TextBoxSituacija.Text = ""
            L1.TextBoxPutanja.Text = ""
            Forms.FormSlika.Close()
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>"Ne primenjuje se na" lists the buildings the rules leave out one a line (Macedonian rules, in Shqip).</summary>
    <Fact>
    Public Sub BuildingsTheRulesLeaveOutAreListedOneALine()
        NewProject()
        Try
            Forms.FormL1.SubZgradeNaKojeSeNeOdnosiPravilnik(1)
            Dim redovi As String() = Forms.FormText.RichTextBox1.Lines
            Assert.Equal("RREGULLORJA (MK)", redovi(0))
            Assert.Equal("Neni 4", redovi(2))
            Assert.StartsWith("1) ", redovi(5))
        Finally
            Forms.FormText.Close()
        End Try
    End Sub
End Class

''' <summary>Help pages (issue 14).</summary>
Public Class ProjectHelpTests

    <Fact>
    Public Sub EveryHelpPageTheCodeNamesIsInTheBuildOutput()
        ' The build output is where the program was built to.
        Dim exe As String = New Uri(GetType(EvdaRen.FormL1).Assembly.CodeBase).LocalPath
        Dim help As String = IO.Path.Combine(IO.Path.GetDirectoryName(exe), "Help")
        Dim stranice As String() = {"Oprogramu", "Projekat", "NoviProjekat", "SnimanjeProjekta", "OtvaranjeProjekta",
            "TipZgrade", "NamenaZgrade", "NamenaZgradeZaEnRazred", "Link1", "Lokacija", "Vetar", "Vetar1", "Vetar2",
            "Vetar3", "VrsteKonstrukcija", "NoviSklop1", "NoviSklop2", "NoviSklop3", "NoviSklop5", "NoviSklop6",
            "NoviSklop7", "NoviSklop8", "NoviSklop9", "NoviSklop10", "Sklopovi1", "Slojevi", "EditSloja", "Materijali",
            "HomogenSloj", "HeterogenSloj", "DijagramTemperatura", "Difuzija", "LetnjiRezim", "Omotac1", "Omotac2",
            "ToplotniGubici", "TransmisioniGubici", "VentilacioniGubici", "ToplotniDobici", "SolarniDobici",
            "InterniDobici", "EnergetskiRazred", "PrimarnaEnergija", "Sistemi-Bilans", "Sistemi-Grejanje"}
        Dim nema = stranice.Where(Function(s) Not IO.File.Exists(IO.Path.Combine(help, s & ".htm"))).ToList()
        Assert.Empty(nema)
        ' Each page has its title.
        For Each s In stranice
            Assert.Contains("<title>", IO.File.ReadAllText(IO.Path.Combine(help, s & ".htm")).ToLowerInvariant())
        Next
    End Sub

    ''' <summary>
    ''' FormL1's help button (shown in the S, M, CG and E editions) opens the help window on the page of its tab,
    ''' which shows the page's title and text; Help > About shows the program's description and copyright.
    ''' </summary>
    <Fact>
    Public Sub AHelpButtonShowsItsPageAndAboutShowsDescriptionAndCopyright()
        NewProject()
        Dim L1 = Forms.FormL1
        Dim vidljivo As Boolean = L1.ButtonHelp.Visible
        Try
            L1.ButtonHelp.Visible = True
            L1.TabControl1.SelectedIndex = 0
            L1.ButtonHelp.PerformClick()
            Assert.True(Forms.sfHelp.Visible)
            Dim stranica As String = Forms.sfHelp.WebBrowser1.Controls.OfType(Of TextBox)().Single().Text
            Assert.StartsWith("Projekat" & vbCrLf, stranica)
            Assert.Contains("sadrži podatke o projektu i zgradi, lokaciju", stranica)

            Forms.MDIParent1.AboutToolStripMenuItem.PerformClick()
            Assert.Equal("© dr Petar Primer d.i.a.", Forms.AboutBox1.LabelCopyright.Text)
            Assert.Equal("EvdaRen - proračun energetske efikasnosti zgrada.", Forms.AboutBox1.TextBoxDescription.Text)
        Finally
            L1.ButtonHelp.Visible = vidljivo
            Forms.sfHelp.Close()
            Forms.AboutBox1.Close()
        End Try
    End Sub
End Class
