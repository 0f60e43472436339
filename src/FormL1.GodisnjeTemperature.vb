' Loads a year of climate data for a chosen location and pushes the results onto the temperature
' and energy forms. SubGodisnjeTemperature picks the data source from FormIntro.DrzavaSelectedCase
' and a 1-based location index. It fills the shared temperature and solar arrays through
' per-location routines, then reloads the solar matrix and refreshes FormGodisnjeTemperature.
' Last, it calls SubHDD, which copies the monthly temperatures, degree-day values and heating days
' into FormE5.DataGridDD with totals. A LabelIndex repaint drives this path with the combo box's
' location, a tree selection passes its node's Tag on and syncs the combo box, and the other
' handlers cover a hover highlight and the weekly heating-days choice.
Partial Public Class FormL1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Location numbers are 1-based, and their meaning depends on DrzavaSelectedCase, so the same
    ''' index picks a different place in each branch. Exactly one branch runs for values 0 to 5. Any
    ''' other value loads nothing and only refreshes the display from whatever data is already held.
    ''' </summary>
    Public Sub SubGodisnjeTemperature(ByVal index As Integer)
        ' Zi starts at 0 on every call, and the DrzavaSelectedCase 2 branch relies on that to tell
        ' whether any case matched.
        Dim Xi, Yi, Zi, v As Integer
        Dim Mesec As Integer
        SubDanaUmesecu()

        ' Each case pairs a temperature routine with a SubFiE_ set, but the pairing is not
        ' one-to-one: several locations share a set, for example 22, 23 and 24 all use
        ' SubFiE_Kraljevo. An index outside 1 to 35 loads nothing here, yet the solar matrix below
        ' is still cleared and reloaded.
        If FormIntro.DrzavaSelectedCase = 0 Then
            Select Case index
                Case 1
                    SubTemperatureAleksinac()
                    SubFiE_Nis()
                Case 2
                    SubTemperatureBeograd()
                    SubFiE_Beograd()
                Case 3
                    SubTemperatureBecej()
                    SubFiE_Becej()
                Case 4
                    SubTemperatureValjevo()
                    SubFiE_Valjevo()
                Case 5
                    SubTemperatureVranje()
                    SubFiE_Vranje()
                Case 6
                    SubTemperatureVrsac()
                    SubFiE_Vrsac()
                Case 7
                    SubTemperatureZajecar()
                    SubFiE_Zajecar()
                Case 8
                    SubTemperatureZlatibor()
                    SubFiE_Zlatibor()
                Case 9
                    SubTemperatureZrenjanin()
                    SubFiE_Zrenjanin()
                Case 10
                    SubTemperatureKikinda()
                    SubFiE_Kikinda()
                Case 11
                    SubTemperatureKopaonik()
                    SubFiE_Kopaonik()
                Case 12
                    SubTemperatureKragujevac()
                    SubFiE_Kragujevac()
                Case 13
                    SubTemperatureKraljevo()
                    SubFiE_Kraljevo()
                Case 14
                    SubTemperatureKrusevac()
                    SubFiE_Krusevac()
                Case 15
                    SubTemperatureLeskovac()
                    SubFiE_Leskovac()
                Case 16
                    SubTemperatureNis()
                    SubFiE_Nis()
                Case 17
                    SubTemperatureNoviSad()
                    SubFiE_NoviSad()
                Case 18
                    SubTemperatureSombor()
                    SubFiE_Sombor()
                Case 19
                    SubTemperatureSremskaMitrovica()
                    SubFiE_SremskaMitrovica()
                Case 20
                    SubTemperatureCuprija()
                    SubFiE_Cuprija()
                Case 21
                    SubTemperatureUzice()
                    SubFiE_Pozega()
                Case 22
                    SubTemperatureCacak()
                    SubFiE_Kraljevo()
                Case 23
                    SubTemperatureGornjiMilanovac()
                    SubFiE_Kraljevo()
                Case 24
                    SubTemperatureVrnjackaBanja()
                    SubFiE_Kraljevo()
                Case 25
                    SubTemperatureDivcibare()
                    SubFiE_Valjevo()
                Case 26
                    SubTemperaturePozarevac()
                    SubFiE_SmedPalanka()
                Case 27
                    SubTemperatureSabac()
                    SubFiE_Loznica()
                Case 28
                    SubTemperatureSid()
                    SubFiE_SremskaMitrovica()
                Case 29
                    SubTemperatureBor()
                    SubFiE_Zajecar()
                Case 30
                    SubTemperatureKursumlija()
                    SubFiE_Kursumlija()
                Case 31
                    SubTemperatureNoviPazar()
                    SubFiE_Sjenica()
                Case 32
                    SubTemperatureSjenica()
                    SubFiE_Sjenica()
                Case 33
                    SubTemperatureVlasina()
                    SubFiE_CrniVrh()
                Case 34
                    SubTemperaturePancevo()
                    SubFiE_Beograd()
                Case 35
                    SubTemperatureSenta()
                    SubFiE_Sombor()
            End Select
            ' The matrix reload does not depend on index, so every location in this branch ends
            ' with the same SubLoadSrbijaSolMatrix data after the clear empties the previous set.
            SubClearAllmatrix()
            SubLoadSrbijaSolMatrix()
        End If

        ' Only three routine pairs exist here: 1 and 4 to 10 load Podgorica, 2 and 11 load Niksic,
        ' and 3 and 12 to 21 load Pljevlja.
        If FormIntro.DrzavaSelectedCase = 1 Then
            Select Case index
                Case 1
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 2
                    SubTemperatureNiksic()
                    SubFiE_Niksic()
                Case 3
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 4
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 5
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 6
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 7
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 8
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 9
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 10
                    SubTemperaturePodgorica()
                    SubFiE_Podgorica()
                Case 11
                    SubTemperatureNiksic()
                    SubFiE_Niksic()
                Case 12
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 13
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 14
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 15
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 16
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 17
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 18
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 19
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 20
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
                Case 21
                    SubTemperaturePljevlja()
                    SubFiE_Pljevlja()
            End Select
            SubClearAllmatrix()
            ' The solar matrix follows CGzona, which is set outside this method, rather than
            ' index, so it can name a different place than the temperatures just loaded. A CGzona
            ' outside 1 to 3 leaves the matrix cleared.
            Select Case CGzona
                Case 1
                    SubLoadCrnaGoraPodgoricaSolMatrix()
                Case 2
                    SubLoadCrnaGoraNiksicSolMatrix()
                Case 3
                    SubLoadCrnaGoraPljevljaSolMatrix()
            End Select
        End If
        If FormIntro.DrzavaSelectedCase = 2 Then
            SubClearAllmatrix()
            Select Case index
                Case 1
                    Zi = 1
                    SubTemperatureBugarskaZona1()
                    ' ComboBoxSolarTabela items are offset by three from zone numbers, so zone 1
                    ' selects item 4 and zone 9 selects item 12.
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 2
                    Zi = 2
                    SubTemperatureBugarskaZona2()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 3
                    Zi = 3
                    SubTemperatureBugarskaZona3()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 4
                    Zi = 4
                    SubTemperatureBugarskaZona4()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 5
                    Zi = 5
                    SubTemperatureBugarskaZona5()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 6
                    Zi = 6
                    SubTemperatureBugarskaZona6()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 7
                    Zi = 7
                    SubTemperatureBugarskaZona7()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 8
                    Zi = 8
                    SubTemperatureBugarskaZona8()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                Case 9
                    Zi = 9
                    SubTemperatureBugarskaZona9()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                ' Indices 10 to 12 are single places mapped onto a zone: 10 uses zone 2, 11 zone 5
                ' and 12 zone 7. Index 12 therefore ends with BGzona 7, solar table item 10 and
                ' SubLoadBugarskaZona7Matrix.
                Case 10
                    Zi = 2
                    SubTemperatureBurgas()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                    BGzona = Zi
                Case 11
                    Zi = 5
                    SubTemperatureVidin()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                    BGzona = Zi
                Case 12
                    Zi = 7
                    SubTemperatureSofia()
                    FormE5.ComboBoxSolarTabela.SelectedIndex = Zi + 3
                    BGzona = Zi
            End Select
            If Zi <> 0 Then BGzona = Zi
            ' Every case above sets Zi, which becomes BGzona here. When index matches no case the
            ' matrix follows whatever BGzona already holds. Any value outside 1 to 9 leaves the matrix
            ' cleared.
            Select Case BGzona
                Case 1
                    SubLoadBugarskaZona1Matrix()
                Case 2
                    SubLoadBugarskaZona2Matrix()
                Case 3
                    SubLoadBugarskaZona3Matrix()
                Case 4
                    SubLoadBugarskaZona4Matrix()
                Case 5
                    SubLoadBugarskaZona5Matrix()
                Case 6
                    SubLoadBugarskaZona6Matrix()
                Case 7
                    SubLoadBugarskaZona7Matrix()
                Case 8
                    SubLoadBugarskaZona8Matrix()
                Case 9
                    SubLoadBugarskaZona9Matrix()
            End Select
        End If
        ' Only some cases call a second per-location routine besides the temperature and SubFiE_
        ' ones. Cases 10, 11 and 12 have none, and 15 reuses SubBitola.
        If FormIntro.DrzavaSelectedCase = 3 Then
            Select Case index
                Case 1
                    SubTemperatureBerovo()
                    SubBerovo()
                    SubFiE_Berovo()
                Case 2
                    SubTemperatureBitola()
                    SubBitola()
                    SubFiE_Bitola()
                Case 3
                    SubTemperatureVeles()
                    SubVeles()
                    SubFiE_Veles()
                Case 4
                    SubTemperatureGevgelija()
                    SubGevgelija()
                    SubFiE_Gevgelija()
                Case 5
                    SubTemperatureGostivar()
                    SubGostivar()
                    SubFiE_Gostivar()
                Case 6
                    SubTemperatureDemirKapija()
                    SubDemirKapija()
                    SubFiE_DemirKapija()
                Case 7
                    SubTemperatureKicevo()
                    SubKicevo()
                    SubFiE_Kicevo()
                Case 8
                    SubTemperatureKocani()
                    SubKocani()
                    SubFiE_Kocani()
                Case 9
                    SubTemperatureKrivaPalanka()
                    SubKrivaPalanka()
                    SubFiE_KrivaPalanka()
                Case 10
                    SubTemperatureKrusevo()
                    SubFiE_Krusevo()
                Case 11
                    SubTemperatureKumanovo()
                    SubFiE_Kumanovo()
                Case 12
                    SubTemperatureOhrid()
                    SubFiE_Ohrid()
                Case 13
                    SubTemperaturePrilep()
                    SubPrilep()
                    SubFiE_Prilep()
                Case 14
                    SubTemperatureSkopje()
                    SubSkopje()
                    SubFiE_Skopje()
                Case 15
                    SubTemperatureStruga()
                    SubBitola()
                    SubFiE_Struga()
                Case 16
                    SubTemperatureStrumica()
                    SubStrumica()
                    SubFiE_Strumica()
                Case 17
                    SubTemperatureTetovo()
                    SubTetovo()
                    SubFiE_Tetovo()
                Case 18
                    SubTemperatureStip()
                    SubStip()
                    SubFiE_Stip()
            End Select
            ' Every location in this branch ends with SubLoadBugarskaZona8Matrix, whatever the
            ' index.
            SubClearAllmatrix()
            SubLoadBugarskaZona8Matrix()
        End If
        ' This branch ignores index. It fixes ComboBoxAlbaniaLocation to item 3, lets
        ' FormSolMatrix run SubCalcAll, and then copies that form's results instead of calling
        ' per-location routines.
        If FormIntro.DrzavaSelectedCase = 4 Then

            FormSolMatrix.Show()
            FormSolMatrix.BringToFront()
            FormSolMatrix.ComboBoxAlbaniaLocation.SelectedIndex = 3
            FormSolMatrix.SubCalcAll()

            ' Days 1 to 365 are copied one at a time into this form's arrays, with T taking
            ' FormSolMatrix.Ta.
            For v = 1 To 365
                SolH(v) = FormSolMatrix.SolH(v)
                SolE(v) = FormSolMatrix.SolE(v)
                SolS(v) = FormSolMatrix.SolS(v)
                SolW(v) = FormSolMatrix.SolW(v)
                SolN(v) = FormSolMatrix.SolN(v)
                T(v) = FormSolMatrix.Ta(v)

            Next

            PropertyGrid1.Refresh()

            ' The season totals come from PodaciL1, while the monthly heating days and the season
            ' start and end below come from FormSolMatrix.
            ModuleTemperature.BrojDanaGrejanja = MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja
            ProsecnaSpoljnaTempGrejneSezone = MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
            BrojStepenDana = MDIParent1.PodaciAll.PodaciL1.BrojStepenDanaGrejanja
            For Mesec = 1 To 12
                DanaGrajanjaPoMesecima(Mesec) = FormSolMatrix.HDmesecno(Mesec)
            Next
            ' DayHeatingEnd is shifted down by one, so a DayHeatingEnd of 120 gives EndGrejanje
            ' 119, while the start is taken unchanged.
            EndGrejanje = FormSolMatrix.DayHeatingEnd - 1
            StartGrejanje = FormSolMatrix.DayHeatingStart
        ElseIf FormIntro.DrzavaSelectedCase = 5 Then

            ' Only indices 13 and 72 load anything, and 72 loads temperatures without a solar
            ' matrix. Any other index keeps the previous data.
            Select Case index
                Case 13
                    SubTemperatureBucurest()
                    SubLoadRumunijaBukursetSolarMatrix()
                Case 72
                    SubTemperatureTimisoara()
            End Select

        End If

        ' This display tail runs for every DrzavaSelectedCase value, including values that loaded
        ' nothing, so it shows whatever the shared fields currently hold.
        FormGodisnjeTemperature.LabelMesto.Text = MDIParent1.PodaciAll.PodaciL1.Lokacija
        FormGodisnjeTemperature.LabelBrojDanaGrejanja.Text = CStr(ModuleTemperature.BrojDanaGrejanja)
        FormGodisnjeTemperature.LabelProsecnaTemperaturaGrejnogPerioda.Text = CStr(ProsecnaSpoljnaTempGrejneSezone)
        FormGodisnjeTemperature.LabelBrojStepenDana.Text = CStr(BrojStepenDana)
        FormGodisnjeTemperature.TextBoxKrajGrejanja.Text = CStr(EndGrejanje)
        FormGodisnjeTemperature.TextBoxPocetakGrejanja.Text = CStr(StartGrejanje)
        FormGodisnjeTemperature.LabelTkor.Text = CStr(Tkor)
        FormGodisnjeTemperature.DataGridDayTemperatures.RowCount = 366


        ' SubHDD at the end reads DataGridMonthTemperatures, so it runs only after these
        ' FormGodisnjeTemperature calculations.
        FormGodisnjeTemperature.SubCalc()
        SubMesecStartEnd()
        FormGodisnjeTemperature.SubMesecneTemperature()
        FormGodisnjeTemperature.PictureBoxMonthTemperatures.Refresh()
        FormGodisnjeTemperature.PictureBoxDayTemperatures.Refresh()


        SubHDD()
    End Sub

    ''' <summary>
    ''' Copies month rows 0 to 11 of DataGridMonthTemperatures into columns 1 to 12 of
    ''' FormE5.DataGridDD: row 0 gets the temperature, row 1 the HDD value and row 2 the heating
    ''' days. Column 0 gets the labelled totals. Example: if only January, February and December
    ''' have 31, 28 and 31 heating days, DDukupno is 90 and column 0 of row 2 reads "HD=  90".
    ''' </summary>
    Public Sub SubHDD()
        Dim d, HDD, HDDukupno, TprojektnaUnutrasnja As Decimal
        Dim DD, DDukupno, i As Integer
        DDukupno = 0
        TprojektnaUnutrasnja = MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja
        For i = 1 To 12
            d = CDec(FormGodisnjeTemperature.DataGridMonthTemperatures.Item("ColTe", i - 1).Value)
            FormE5.DataGridDD.Item(i, 0).Value = d
            ' CInt rounds a fractional cell value to the nearest integer, with halves going to
            ' even, so 2.5 days counts as 2. A non-numeric cell makes CInt or CDec throw.
            DD = (CInt(FormGodisnjeTemperature.DataGridMonthTemperatures.Item("ColDanaGrejanja", i - 1).Value))
            FormE5.DataGridDD.Item(i, 2).Value = DD
            DDukupno = DDukupno + DD
            HDD = (CDec(FormGodisnjeTemperature.DataGridMonthTemperatures.Item("ColHDD", i - 1).Value))
            FormE5.DataGridDD.Item(i, 1).Value = HDD
            HDDukupno = HDDukupno + HDD
        Next
        FormE5.DataGridDD.Item(0, 1).Value = "HDD=  " & CStr(HDDukupno)
        FormE5.DataGridDD.Item(0, 2).Value = "HD=  " & CStr(DDukupno)
        ' The total goes into row 12 of ColDanaGrejanja, the row after the twelve months, so that
        ' grid needs at least 13 rows.
        FormGodisnjeTemperature.DataGridMonthTemperatures.Item("ColDanaGrejanja", 12).Value = DDukupno
    End Sub

    ''' <summary>
    ''' Runs on every repaint of LabelIndex, not only on a location change, and reloads the full
    ''' data set each time. SelectedIndex is 0-based, so item 0 becomes location 1. With no
    ''' selection (-1) the index is 0, which matches no case in the index-driven branches.
    ''' </summary>
    Private Sub LabelIndex_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelIndex.Paint
        SubGodisnjeTemperature(ComboBoxLokacija.SelectedIndex + 1)
        FormE5.SubCalcDD()
    End Sub

    ''' <summary>
    ''' The node's Tag carries the 1-based location number. It goes to SubPromenaLokacijeList and
    ''' then, minus one, to the combo box, so both controls show the same place.
    ''' </summary>
    Private Sub TreeViewLokacija_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewLokacija.AfterSelect
        SubPromenaLokacijeList(sender, e, e.Node.Tag)
        ComboBoxLokacija.SelectedIndex = e.Node.Tag - 1
    End Sub

    Private Sub TextBoxFileName_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFileName.MouseHover
        ' sender is late-bound, so any control wired to these handlers gets boja2 on hover and
        ' boja0 when the pointer leaves.
        sender.BackColor = boja2

    End Sub

    Private Sub TextBoxFileName_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFileName.MouseLeave
        sender.BackColor = boja0

    End Sub

    Private Sub ComboBoxBrojaDanaGrejanjaNedeljno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxBrojaDanaGrejanjaNedeljno.SelectedIndexChanged

        ' BrojDanaGrejanjaNedeljno takes the displayed text, while the stored entry is the 0-based
        ' position, so the third item is saved as 2 in Rezerva1DecimalMatrix(1, 7).
        ' SubCalcEnergijaAll then recomputes with the new value.
        BrojDanaGrejanjaNedeljno = ComboBoxBrojaDanaGrejanjaNedeljno.Text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 7) = CDec(ComboBoxBrojaDanaGrejanjaNedeljno.SelectedIndex)
        SubCalcEnergijaAll()
    End Sub

End Class
