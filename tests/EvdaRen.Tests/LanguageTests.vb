Imports EvdaRen.My
Imports System.Linq

''' <summary>
''' The language job (issue 3): the intro screen's language controls set FormIntro.Jezik (the
''' numbers of ClassIntro.IntroJezik) and relabel the open forms from the text tables. The program
''' starts in the AL edition in Shqip (7); each test puts that back when it ends.
''' </summary>
Public Class LanguageTests

    Private Shared Sub RestoreShqip()
        Dim intro = Forms.FormIntro
        intro.Verzija = "AL"
        intro.CheckBoxEnglish.Checked = False
        intro.CheckBoxToolTipOnEnglish.Checked = False
        Choose(intro.ComboBoxALJezikPismo, 0)
    End Sub

    ''' <summary>Chooses entry i of a language list, so that its handler runs.</summary>
    Private Shared Sub Choose(ByVal lista As ComboBox, ByVal i As Integer)
        If lista.SelectedIndex = i Then lista.SelectedIndex = -1
        lista.SelectedIndex = i
    End Sub

    ''' <summary>
    ''' Each language chosen in the intro screen's property grid (ClassIntro.PropJezik) relabels
    ''' the intro screen, the main window's menu and FormE5's tabs, and is stored in slot (1, 12).
    ''' </summary>
    <Fact>
    Public Sub EachLanguageRelabelsTheIntroMainWindowAndAnInputForm()
        Dim noviProjekat() As String = {"&Novi projekat", "&Нови пројекат", "&New project", "&Nov proekt", "&Нов проект",
                                        "&New project", "&Projekt i ri", "Proiect &nou"}
        Dim sistemi() As String = {"Sistemi", "Системи", "Systems", "Sistemi", "Системи", "Systems", "Sistemet", "Sisteme"}
        Dim stv() As String = {"Sanitarna topla voda", "Санитарна топла вода", "Domestic hot water", "Sanitarna topla voda",
                               "Санитарна топла вода", "Domestic hot water", "Uji i ngrohtë sanitar", "Apă caldă menajeră"}
        NewProject()
        Try
            For j As Integer = 1 To 8
                Forms.MDIParent1.PodaciNew.PodaciIntro.PropJezik = CType(j, ClassIntro.IntroJezik)
                Assert.Equal(j, Forms.FormIntro.Jezik)
                Assert.Equal(CDec(j), Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 12))
                Assert.Equal(noviProjekat(j - 1), Forms.FormIntro.ButtonNoviProjekat.Text)
                Assert.Equal(sistemi(j - 1), Forms.MDIParent1.SistemiToolStripMenuItem.Text)
                Assert.Equal(stv(j - 1), Forms.FormE5.TabPageSTV.Text)
            Next
        Finally
            RestoreShqip()
        End Try
    End Sub

    ''' <summary>
    ''' The intro screen's lists and boxes: the AL list gives Shqip or English; "English" forces 3
    ''' and, unticked, gives the list's language back; "ToolTip on English" changes the tooltips
    ''' only. The list that counts is the edition's (Verzija, which ComboBoxVerzija sets): the
    ''' Serbian list's ћирилица is 2, the shared list's македонска кирилица 5, the Romanian list's
    ''' first entry 8.
    ''' </summary>
    <Fact>
    Public Sub TheIntroLanguageControlsSetTheLanguage()
        NewProject()
        Dim intro = Forms.FormIntro
        Try
            Choose(intro.ComboBoxALJezikPismo, 1)
            Assert.Equal(3, intro.Jezik)
            Assert.Equal("&New project", intro.ButtonNoviProjekat.Text)
            Choose(intro.ComboBoxALJezikPismo, 0)
            Assert.Equal(7, intro.Jezik)

            intro.CheckBoxEnglish.Checked = True
            Assert.Equal(3, intro.Jezik)
            Assert.Equal("Systems", Forms.MDIParent1.SistemiToolStripMenuItem.Text)
            intro.CheckBoxEnglish.Checked = False
            Assert.Equal(7, intro.Jezik)
            Assert.Equal("&Projekt i ri", intro.ButtonNoviProjekat.Text)

            intro.CheckBoxToolTipOnEnglish.Checked = True
            Assert.Equal(7, intro.Jezik)
            Assert.Equal("Select", Forms.FormL1.ToolTip1.GetToolTip(Forms.FormL1.ComboBoxLokacija))
            Assert.Equal("Sistemet", Forms.MDIParent1.SistemiToolStripMenuItem.Text)
            intro.CheckBoxToolTipOnEnglish.Checked = False
            Assert.Equal("Zgjidhni", Forms.FormL1.ToolTip1.GetToolTip(Forms.FormL1.ComboBoxLokacija))

            intro.Verzija = "S"
            Choose(intro.ComboBoxSrbijaJezikPismo, 1)
            Assert.Equal(2, intro.Jezik)
            Assert.Equal("&Нови пројекат", intro.ButtonNoviProjekat.Text)
            intro.Verzija = "M"
            Choose(intro.ComboBoxJezikPismo, 4)
            Assert.Equal(5, intro.Jezik)
            Assert.Equal("Системи", Forms.MDIParent1.SistemiToolStripMenuItem.Text)
            intro.Verzija = "R"
            Choose(intro.ComboBoxRoJezikPismo, 0)
            Assert.Equal(8, intro.Jezik)
            Assert.Equal("Proiect &nou", intro.ButtonNoviProjekat.Text)
        Finally
            RestoreShqip()
        End Try
    End Sub

    ''' <summary>
    ''' Losa, Srednja and Dobra are read as lists: ClassE3.SubZaptivenostProzora copies every
    ''' language 1 to 8 into ZaptivenostProzoraMatrix, and FormE5 lists the three of the language
    ''' chosen.
    ''' </summary>
    <Fact>
    Public Sub AListTableGivesEveryItemItsCallerReads()
        Dim losa() As String = {"Loša", "Лоша", "Poor", "Loša", "Лоша", "Poor", "E dobët", "Slabă"}
        Dim srednja() As String = {"Srednja", "Средња", "Medium", "Sredna", "Средна", "Medium", "Mesatare", "Medie"}
        Dim dobra() As String = {"Dobra", "Добра", "Good", "Dobra", "Добра", "Good", "E mirë", "Bună"}
        NewProject()
        Try
            Dim E3 = Forms.MDIParent1.PodaciAll.PodaciE3
            E3.SubZaptivenostProzora()
            For r As Integer = 1 To 8
                Assert.Equal(losa(r - 1), E3.ZaptivenostProzoraMatrix(1, r))
                Assert.Equal(srednja(r - 1), E3.ZaptivenostProzoraMatrix(2, r))
                Assert.Equal(dobra(r - 1), E3.ZaptivenostProzoraMatrix(3, r))
            Next

            Forms.MDIParent1.PodaciNew.PodaciIntro.PropJezik = ClassIntro.IntroJezik.english
            Assert.Equal(New Object() {"Poor", "Medium", "Good"}, Forms.FormE5.ComboBoxZaptivenostProzora.Items.Cast(Of Object)().ToArray())
        Finally
            RestoreShqip()
        End Try
    End Sub

    ''' <summary>
    ''' Commands > Sklopovi > Delete asks in Shqip before it deletes (the box is answered Cancel as it opens, so
    ''' nothing is deleted).
    ''' </summary>
    <Fact>
    Public Sub TheAssemblyDeleteConfirmationAsksInShqip()
        NewProject()
        Assert.Equal("Fshirja", AnswerBox(Sub() Forms.MDIParent1.DeleteToolStripMenuItem.PerformClick(), DialogResult.Cancel))
    End Sub
End Class
