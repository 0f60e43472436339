Imports EvdaRen.My

''' <summary>
''' Climate data and locations (issue 4). The program starts in the AL edition at Tirane; a test
''' that chooses another place puts that start back when it ends.
''' </summary>
Public Class ClimateTests

    ''' <summary>
    ''' Fills the list of country drzava (FormIntro.DrzavaSelectedCase) as FormL1_Load does and
    ''' chooses entry id (1-based) in ComboBoxLokacija, whose handler runs SubPromenaLokacije.
    ''' </summary>
    Friend Shared Sub ChooseLocation(ByVal drzava As Integer, ByVal id As Integer)
        NewProject()
        Forms.MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja = 20
        Forms.FormIntro.DrzavaSelectedCase = drzava
        Select Case drzava
            Case 0 : SubLokacijeSrbije()
            Case 1 : SubLokacijeCrneGore()
            Case 2 : SubLokacijeBugarska()
            Case 3 : SubLokacijeMakedonija()
            Case 4 : SubLokacijeAlbanije()
            Case 5 : SubLokacijeRumunija()
        End Select
        Dim combo As ComboBox = Forms.FormL1.ComboBoxLokacija
        Forms.FormL1.SubWriteLokacije()
        If combo.SelectedIndex = id - 1 Then combo.SelectedIndex = -1
        combo.SelectedIndex = id - 1
    End Sub

    ''' <summary>The start: AL edition, Tirane (ID 35).</summary>
    Friend Shared Sub RestoreStart()
        ChooseLocation(4, 35)
    End Sub

    ''' <summary>
    ''' One place of each edition's list: the FormL1 fields, FormGodisnjeTemperature's labels and
    ''' grids and FormE5.DataGridDD show its figures. Degree-days are (20 - mean) * days, e.g.
    ''' Beograd (20 - 5.6) * 175 = 2520, Nikšić 13.7457 * 216 = 2969.07, Bucureşti with the mean
    ''' 20 - 3170 / 190 = 3.316 gives 3170. January is the place's monthly table plus its Tkor:
    ''' Beograd 1.3 (RS1), Nikšić 1.8 (CG2, Tkor 0), Bulgarian zone 3 0.1 + 0.2748, Skopje
    ''' 1.3 - 0.35, Bucureşti 1.3 - 2.863. April's heating days: Beograd 8 (to day 98), Nikšić
    ''' 30, zone 3 15, Skopje 9, Bucureşti 20. NaN / -1: a figure the project has not for that
    ''' place (Macedonian and Romanian design temperatures; Albania's daily series, which
    ''' FormSolMatrix gives for one fixed town).
    ''' </summary>
    <Theory>
    <InlineData(0, 2, "Beograd", -12.1, 175, 5.6, 2520, 1.3, 8)>
    <InlineData(1, 2, "Nikšić", -12.0, 216, 6.2543, 2969, 1.8, 30)>
    <InlineData(2, 3, "Zona 3", -17.0, 175, 4.1429, 2775, 0.3748, 15)>
    <InlineData(3, 14, "Skopje", Double.NaN, 169, 4.9941, 2536, 0.95, 9)>
    <InlineData(4, 1, "Ballsh", -1.0, 232, 10.884, 2115, Double.NaN, -1)>
    <InlineData(5, 13, "Bucureşti", Double.NaN, 190, 3.316, 3170, -1.563, 20)>
    Public Sub ChoosingALocationShowsItsFigures(ByVal drzava As Integer, ByVal id As Integer, ByVal lokacija As String,
                                                ByVal tprojektna As Double, ByVal dana As Integer, ByVal tprosecna As Double,
                                                ByVal stepenDana As Integer, ByVal januar As Double, ByVal april As Integer)
        Try
            ChooseLocation(drzava, id)
            Dim L1 = Forms.MDIParent1.PodaciAll.PodaciL1
            Assert.Equal(lokacija, L1.Lokacija)
            If Not Double.IsNaN(tprojektna) Then Assert.Equal(tprojektna, L1.Tprojektna, 6)
            Assert.Equal(dana, L1.BrojDanaGrejanja)
            Assert.Equal(CDec(tprosecna), L1.TprosecnaGrejnogPerioda)
            Assert.Equal(stepenDana, L1.BrojStepenDanaGrejanja)

            Dim GT = Forms.FormGodisnjeTemperature
            Assert.Equal(lokacija, GT.LabelMesto.Text)
            Assert.Equal(CStr(dana), GT.LabelBrojDanaGrejanja.Text)
            If Double.IsNaN(januar) Then Exit Sub

            ' The daily grid's January rows average the monthly value; the monthly grid shows it
            ' with one decimal, and DataGridDD takes it from there.
            Dim zbir As Decimal = 0
            For dan As Integer = 0 To 30
                zbir += CDec(GT.DataGridDayTemperatures.Item("ColumnTe", dan).Value)
            Next
            Assert.InRange(CDbl(zbir / 31), januar - 0.0005, januar + 0.0005)
            Assert.InRange(CDbl(GT.DataGridMonthTemperatures.Item("ColTe", 0).Value), januar - 0.051, januar + 0.051)
            Assert.Equal(april, CInt(GT.DataGridMonthTemperatures.Item("ColDanaGrejanja", 3).Value))

            Dim DD = Forms.FormE5.DataGridDD
            Assert.InRange(CDbl(DD.Item(1, 0).Value), januar - 0.051, januar + 0.051)
            Assert.Equal(april, CInt(DD.Item(4, 2).Value))
            Assert.Equal("HD=  " & dana, DD.Item(0, 2).Value)
        Finally
            RestoreStart()
        End Try
    End Sub

    ''' <summary>
    ''' A new project's start: FormL1_Load, run for country drzava as the program runs it at its start
    ''' (no town list and no heating days loaded yet, PodaciL1's location fields as a new project has
    ''' them), shows in the list the town whose figures it loads and stores its number and name (the
    ''' certificate, FormEnPasos, names LokacijeMatrix(SelectedLokacija)); its figures, monthly table
    ''' and monthly heating shares (which weight the solar gains) are those that choosing the town
    ''' again gives: Podgorica 183 days, Skopje 169, Tirane 230, none with a January share of 0.
    ''' </summary>
    <Theory>
    <InlineData(1, 1, "Podgorica", 183)>
    <InlineData(3, 14, "Skopje", 169)>
    <InlineData(4, 35, "Tirane", 230)>
    Public Sub ANewProjectStartsOnTheTownItShows(ByVal drzava As Integer, ByVal id As Integer, ByVal lokacija As String, ByVal dana As Integer)
        NewProject()
        Dim L1 = Forms.MDIParent1.PodaciAll.PodaciL1
        Try
            L1.TProjektnaUnutrasnja = 20
            Forms.FormIntro.DrzavaSelectedCase = drzava
            L1.Lokacija = ""
            L1.SelectedLokacija = 2
            Array.Clear(LokacijeMatrix, 0, LokacijeMatrix.Length)
            Array.Clear(ModuleTemperature.DanaGrajanjaPoMesecima, 0, 13)
            GetType(FormL1).GetMethod("FormL1_Load", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.FormL1, {Forms.FormL1, EventArgs.Empty})
            Dim udeo() As Decimal = CType(Forms.FormL1.GrejanjePoMesecimaMatrix.Clone(), Decimal())
            Assert.NotEqual(0D, udeo(1))
            Assert.Equal({lokacija, lokacija}, {Forms.FormL1.ComboBoxLokacija.Text, L1.Lokacija})
            Assert.Equal(id, L1.SelectedLokacija)
            Assert.Equal(dana, L1.BrojDanaGrejanja)
            Dim hd As Object = Forms.FormE5.DataGridDD.Item(0, 2).Value

            ChooseLocation(drzava, id)
            Assert.Equal(dana, L1.BrojDanaGrejanja)
            Assert.Equal(hd, Forms.FormE5.DataGridDD.Item(0, 2).Value)
            Assert.Equal(Forms.FormL1.GrejanjePoMesecimaMatrix, udeo)
        Finally
            ' The load adds the lists of heating days (7 to 1) and hours (24 to 1) again.
            For Each c As ComboBox In {Forms.FormL1.ComboBoxBrojaDanaGrejanjaNedeljno, Forms.FormL1.ComboBoxBrojSatiGrejanjaDnevno}
                While c.Items.Count > CInt(c.Items(0)) : c.Items.RemoveAt(c.Items.Count - 1) : End While
            Next
            RestoreStart()
        End Try
    End Sub

    ''' <summary>
    ''' FormL1's climate button and map button, FormE5's degree-day chart, and Albania's climate
    ''' grid and solar chart. The AL edition, which the program starts in, disables the first two
    ''' (FormL1.SubVerzija); the other editions leave them on, as here. Aleksinac's map point is
    ''' (272, 343), so the marker stands at (268, 339).
    ''' </summary>
    <Fact>
    Public Sub TheClimateViewsAndTheMapOpen()
        NewProject()
        Dim L1 = Forms.FormL1
        Try
            ChooseLocation(0, 1)
            L1.TabControl1.SelectedTab = L1.TabPageLokacijaTemperature
            L1.ButtonTemperature.Enabled = True
            L1.ButtonMapa.Enabled = True

            L1.ButtonTemperature.PerformClick()
            Assert.True(Forms.FormGodisnjeTemperature.Visible)
            Assert.Equal(FormWindowState.Normal, Forms.FormGodisnjeTemperature.WindowState)
            Assert.Equal("Aleksinac", Forms.FormGodisnjeTemperature.LabelMesto.Text)

            L1.ButtonMapa.PerformClick()
            Dim mapa = Forms.FormMapa
            Assert.True(mapa.Visible)
            Assert.NotNull(mapa.PictureBox1.Image)
            Assert.Equal(268, mapa.RadioButton1.Left)
            Assert.Equal(339, mapa.RadioButton1.Top)
            Assert.Equal("Aleksinac", mapa.RadioButton1.Text)

            ' Aleksinac's January: 1.3 + Tkor 0.076633, shown as 1.4.
            Forms.FormE5.TabControl1.SelectedTab = Forms.FormE5.TabPageHD
            Forms.FormE5.ButtonDDgraph.PerformClick()
            Assert.True(Forms.FormPicDD.Visible)
            Assert.Equal(1.4D, Forms.FormPicDD.Te(1))
            ' The HDD bars take the degree days (row 1 of FormE5.DataGridDD), not the heating days (row 2).
            Assert.Equal(CDec(Forms.FormE5.DataGridDD.Item(1, 1).Value), Forms.FormPicDD.HDD(1))
            Assert.Equal(577.324D, Forms.FormPicDD.HDD(1))

            ' Albania: choosing Tirane shows FormSolMatrix; the grid lists the towns with Tirane's
            ' row (ID 35) selected.
            RestoreStart()
            Assert.True(Forms.FormSolMatrix.Visible)
            L1.TabControl1.SelectedTab = L1.TabPageLokacijaTemperature
            L1.ButtonGrid.PerformClick()
            Assert.True(Forms.FormGridT.Visible)
            Assert.True(Forms.FormGridT.DataGridView1.Rows(34).Selected)
            Assert.Equal("Tirane", Forms.FormGridT.DataGridView1.Item("ColumnLocation", 34).Value)
            Forms.FormSolMatrix.ButtonGraf.PerformClick()
            Assert.True(Forms.FormPicSol.Visible)
        Finally
            L1.ButtonTemperature.Enabled = False
            L1.ButtonMapa.Enabled = False
            RestoreStart()
        End Try
    End Sub

    ''' <summary>
    ''' A generated daily series keeps the monthly values of its table: SubBeogradTMatrix (with Tkor
    ''' 0) the Beograd table RS1, SubSrbijaSolHmatrix the horizontal radiation of Table 6.9.
    ''' </summary>
    <Fact>
    Public Sub GeneratedDailySeriesKeepTheirMonthlyTables()
        Dim dani() As Integer = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Dim beograd() As Double = {1.3, 3.4, 7.7, 13, 18, 21.1, 22.7, 22.2, 18.1, 13.1, 7.6, 3}
        Dim solH() As Double = {42.75, 60.35, 103.86, 133.65, 170.43, 181.23, 192.83, 170.43, 127.58, 88.94, 45.5, 33.87}
        Try
            NewProject()
            ModuleTemperature.Tkor = 0
            SubBeogradTMatrix()
            SubSrbijaSolHmatrix()
            Dim dan As Integer = 1
            For mesec As Integer = 0 To 11
                Dim t As Decimal = 0, h As Decimal = 0
                For d As Integer = 1 To dani(mesec)
                    t += ModuleTemperature.T(dan)
                    h += ModuleSol.SolH(dan)
                    dan += 1
                Next
                Assert.InRange(CDbl(t / dani(mesec)), beograd(mesec) - 0.0001, beograd(mesec) + 0.0001)
                Assert.InRange(CDbl(h / dani(mesec)), solH(mesec) - 0.0001, solH(mesec) + 0.0001)
            Next
        Finally
            RestoreStart()
        End Try
    End Sub

    ''' <summary>
    ''' Skopje borrows Beograd's series and corrects it by Tkor = -0.35 on every day; over its
    ''' heating season (day 296 to 99, 169 days) the series then averages the season mean it
    ''' states, 4.9941, within the half tenth the one-decimal monthly table leaves open.
    ''' </summary>
    <Fact>
    Public Sub ATownWithATkorCorrection()
        Try
            NewProject()
            ModuleTemperature.Tkor = 0
            SubBeogradTMatrix()
            Dim beograd(365) As Decimal
            Array.Copy(ModuleTemperature.T, beograd, 366)

            SubTemperatureSkopje()
            Assert.Equal(-0.35D, ModuleTemperature.Tkor)
            Dim zbir As Decimal = 0
            Dim dana As Integer = 0
            For dan As Integer = 1 To 365
                Assert.Equal(beograd(dan) - 0.35D, ModuleTemperature.T(dan))
                If dan >= ModuleTemperature.StartGrejanje Or dan <= ModuleTemperature.EndGrejanje Then
                    zbir += ModuleTemperature.T(dan)
                    dana += 1
                End If
            Next
            Assert.Equal(169, dana)
            Assert.Equal(ModuleTemperature.BrojDanaGrejanja, dana)
            Assert.InRange(CDbl(zbir / dana), 4.9941 - 0.05, 4.9941 + 0.05)
        Finally
            RestoreStart()
        End Try
    End Sub

    ''' <summary>
    ''' The new loaders: Skopje's season shares (April 9/30, October 9/31) and Veles's come from
    ''' their temperature routines; an ID outside the list keeps the town before and clears the shares;
    ''' a Romanian town without a monthly split (Alba Iulia, D12 = 210, N12 = 3460) takes its
    ''' mean from C107, 20 - 3460 / 210 = 3.524, and keeps all shares at 0.
    ''' </summary>
    <Fact>
    Public Sub LocationLoadersFollowTheirTables()
        Try
            NewProject()
            Dim udeo = Forms.FormL1.GrejanjePoMesecimaMatrix
            Dim L1 = Forms.MDIParent1.PodaciAll.PodaciL1
            L1.TProjektnaUnutrasnja = 20
            SubLokacijeMakedonija()
            ' Veles: day 300 to 92 gives October 5/31 and April 2/30.
            SubLokacijeMakedonijaData(3)
            Assert.Equal({CDec(2 / 30), CDec(5 / 31)}, {udeo(4), udeo(10)})

            SubLokacijeMakedonijaData(14)
            Assert.Equal(169, L1.BrojDanaGrejanja)
            Assert.Equal(1D, udeo(1))
            Assert.Equal(CDec(9 / 30), udeo(4))
            Assert.Equal(0D, udeo(5))
            Assert.Equal(CDec(9 / 31), udeo(10))

            SubLokacijeMakedonijaData(0)
            Assert.Equal(169, L1.BrojDanaGrejanja)
            Assert.Equal(4.9941D, L1.TprosecnaGrejnogPerioda)
            Assert.Equal(0D, udeo(1))

            SubLokacijeRumunija()
            SubLokacijeRumunijaData(2)
            Assert.Equal(210, L1.BrojDanaGrejanja)
            Assert.Equal(3.524D, L1.TprosecnaGrejnogPerioda)
            Assert.Equal(3460, L1.BrojStepenDanaGrejanja)
            Assert.Equal(8.9D, TprosecnaGodisnja)
            For mesec As Integer = 1 To 12
                Assert.Equal(0D, udeo(mesec))
            Next
        Finally
            RestoreStart()
        End Try
    End Sub
End Class
