' Code-behind for FormSistemi's photovoltaic chart, energy balance grid and three-source heating
' grid. Three track bars split the heating demand into percentage shares. An accepted move gives
' the remainder to another heater so the shares add up to 100. The shares are copied into
' DataGridViewGrejanje, and SubCalculateDataGridViewGrejanje turns them into per-heater delivered,
' loss, primary-energy and CO2 figures using the factor tables of SubSelectEnergent. Those totals
' feed one row of DataGridViewBilans, whose signed column sums yield SumaEprim and the IP label.
' Results travel through form-level fields such as SelKoef, SelCO2, MesecRimski and the Suma
' totals, and OnLoadBoolean suspends grid updates while set.
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

#Region "Subs and Functions for Fotonaponski form "
    Private Sub ComboBoxFotonaponskiNacinUgradnje_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFotonaponskiNacinUgradnje.SelectedIndexChanged
        ' SelectedIndex is zero-based, so the stored case is 1-based: the first item gives 1, and
        ' no selection (-1) gives 0.
        FotonaponskiNacinUgradnjeSelectedCase = sender.SelectedIndex + 1
    End Sub
    Private Sub ComboBoxFotonaponskiOrijentacija_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFotonaponskiOrijentacija.SelectedIndexChanged
        FotonaponskiOrijentacijaSelectedCase = sender.SelectedIndex + 1
    End Sub
    Private Sub ComboBoxFotonaponskiNagib_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFotonaponskiNagib.SelectedIndexChanged
        FotonaponskiNagibSelectedCase = sender.SelectedIndex + 1
    End Sub
    ''' <summary>
    ''' Runs from the picture box Paint handler, so the bars are redrawn every time the box
    ''' repaints.
    ''' </summary>
    Sub SubFotonaponskiDrawChart(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The scale below divides by this total, so a zero or negative total draws nothing at all.
        If FotonaponskiUkupnaEnergija <= 0 Then
            Exit Sub

        End If
        Dim graphicsobj As System.Drawing.Graphics = e.Graphics


        Dim mesecINTi As Integer

        Dim KonZnakH1 As Decimal
        Dim KonZnakH2 As Decimal
        Dim KonZnakH3 As Integer

        mesecINTi = 1

        Dim PropzaGraf As Decimal
        PropzaGraf = PictureBoxFotonaponski.Height - 50
        ' Pixels per unit, chosen so that a month equal to one fifth of the annual total spans
        ' Height-50 pixels; e.g. Height 250 and total 1000 give 200/200 = 1 pixel per unit.
        PropzaGraf = PropzaGraf / (FotonaponskiUkupnaEnergija / 5)
        KonZnakH1 = 1
        KonZnakH2 = 0.2
        KonZnakH3 = 3


        'deo algoritma za prikaz grafika
        Dim count As Integer
        Dim SirinaStuba As Integer
        ' Each month owns a 54-pixel slot, and the vertical grid lines drawn later use the same
        ' spacing.
        SirinaStuba = 3 * 18  'Sirina stuba u grafikonu
        Dim Pocetak As Integer = -44
        Dim PocetakY As Integer = PictureBoxFotonaponski.Height - 30
        Dim PrintKoef As Integer
        ' Index 0 stays unused so that indexes 1 to 12 match the month and the column-name
        ' suffixes.
        Dim recta(12) As Rectangle
        Dim coef As New System.Drawing.StringFormat()

        Dim Font As New Font("Arial narrow", 6, FontStyle.Regular)

        Dim KOeficijenti(12) As Decimal
        Dim itm As Integer = 0

        Dim GridColString As String = "FotonaponskiColE"
        Dim ItemStr As String = ""
        Dim Sizer As Decimal

        'Citanje pojedinacnih vrednosti iz DG
        For i As Integer = 1 To 12
            ItemStr = GridColString & CStr(i)
            ' Reads row index 9 of columns FotonaponskiColE1 to FotonaponskiColE12, converting
            ' each cell value to Decimal.
            KOeficijenti(i) = DataGridViewFotonaponski(ItemStr, 9).Value
        Next i

        For count = 1 To 12
            ' Bar left edge, e.g. month 1 at -44 + 54 + 12 = 22 and month 2 at 76, each 12 pixels
            ' wide.
            recta(count).X = Pocetak + count * SirinaStuba + KonZnakH3 * 4
            recta(count).Width = KonZnakH3 * 4
            'labels string
            Dim Gstring As String = KOeficijenti(count)

            Sizer = (Gstring * PropzaGraf)

            ' Negative values hang below the baseline with their top at PocetakY, positive ones
            ' rise above it; the height is |Sizer| either way. With the scale of 1 from the
            ' example and Height 250, a value of 150 gives Y = 220 - 150 = 70.
            If Sizer < 0 Then
                recta(count).Y = PocetakY
            Else
                recta(count).Y = PocetakY - Sizer
            End If

            recta(count).Height = Math.Abs(Sizer)

            graphicsobj.FillRectangle(Brushes.Cyan, recta(count))

            coef.FormatFlags = StringFormatFlags.DirectionVertical
            ' A bar under 20 pixels tall cannot hold the vertical label, so the label is lifted 30
            ' pixels above the bar top.
            If Math.Abs(Sizer) < 20 Then
                PrintKoef = 30
            Else
                PrintKoef = 0
            End If


            Dim shiftkoefx As Single = recta(count).X
            Dim shiftkoefy As Single = recta(count).Y + 1 - PrintKoef


            ' A zero month still gets a zero-height rectangle but no label.
            If Val(Gstring) <> 0 Then
                graphicsobj.DrawString(Gstring, Font, Brushes.Black, shiftkoefx, shiftkoefy, coef)
            End If


        Next count
        ' Disposed only after the loop because all twelve labels share them; the month labels
        ' below use Me.Font instead.
        coef.Dispose()
        Font.Dispose()
        'counter za iscrtavanje osa grafa
        mesecINTi = mesecINTi + 1

        'iscrtavanje osa grafa
        For i = 1 To 12
            ' Separators at x = 54, 108 … 648 run the full height of the sender control.
            graphicsobj.DrawLine(Pens.Gainsboro, SirinaStuba * i, 0, SirinaStuba * i, sender.Height)

        Next i
        Dim Mesecx, Mesecy As Single
        Dim mesecic As String
        For MDEX As Integer = 1 To 12
            ' Month 1's label lands at x = 20, month 2's at 74, near the left of each bar slot.
            Mesecx = Pocetak + MDEX * SirinaStuba + 10
            Mesecy = 10
            ' The numeral comes back through the field MesecRimski, so reading it must follow this
            ' call.
            SubMesecRimski(MDEX)
            mesecic = MesecRimski
            graphicsobj.DrawString(mesecic, Me.Font, Brushes.Black, Mesecx, Mesecy)

        Next MDEX
    End Sub
    ''' <summary>
    ''' Writes the Roman numeral for 1 to 12 into MesecRimski; any other value leaves the previous
    ''' text in place.
    ''' </summary>
    Sub SubMesecRimski(ByVal i As Integer)
        Select Case i
            Case 1
                MesecRimski = "I"
            Case 2
                MesecRimski = "II"
            Case 3
                MesecRimski = "III"
            Case 4
                MesecRimski = "IV"
            Case 5
                MesecRimski = "V"
            Case 6
                MesecRimski = "VI"
            Case 7
                MesecRimski = "VII"
            Case 8
                MesecRimski = "VIII"
            Case 9
                MesecRimski = "IX"
            Case 10
                MesecRimski = "X"
            Case 11
                MesecRimski = "XI"
            Case 12
                MesecRimski = "XII"

        End Select

    End Sub
    Private Sub PictureBoxFotonaponski_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFotonaponski.Paint
        Call SubFotonaponskiDrawChart(sender, e)
    End Sub

#End Region

#Region "Subs and Functions for E3.2 bilanse forfm "
    Private Sub DataGridViewBilans_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBilans.CellContentClick

    End Sub
    ''' <summary>
    ''' Any edited cell triggers a re-total of every column of the balance grid.
    ''' </summary>
    Private Sub DataGridViewBilans_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBilans.CellEndEdit
        Call SubCalculateDataGridViewBilans()
    End Sub

#End Region

#Region "Subs and Functions for E3.3 formu "

    ''' <summary>
    ''' Fills grid o from a text code in which "!" separates rows and "_" separates cells. E.g.
    ''' "!_a_b_!_c_d_!" with 2 rows and 3 columns puts "a","b" in row 0 and "c","d" in row 1,
    ''' columns 1 and 2; column 0 is never written.
    ''' </summary>
    Sub SubReadGridCode(ByVal s As String, ByVal o As Object)
        'kod za citanje i upisivanje u grid na osnovu koda
        'kod je isti kao da je iz baze, i isto cita i upisuje
        Dim stringlen As Integer
        Dim StringSingleChar As String
        Dim charcounter As Integer
        Dim rowcount As Integer
        Dim coloumncount As Integer
        Dim ColCounter As Integer
        Dim tempstringlen As Integer
        Dim podaci3(30) As String
        Dim precisedata3(30) As String
        Dim a(30) As Integer
        rowcount = 0
        coloumncount = 0
        stringlen = 0

        tempstringlen = 1

        ' Stores the 1-based position of each "!" in a(1), a(2) …; rowcount here is just the
        ' character position.
        For CharCounter = 1 To Len(s)
            StringSingleChar = Mid(s, CharCounter, 1)
            rowcount = rowcount + 1
            If StringSingleChar = "!" Then
                coloumncount = coloumncount + 1
                a(coloumncount) = rowcount
            End If
        Next CharCounter

        ' Row k's text lies strictly between marker k and marker k+1, so s needs at least
        ' RowCount+1 "!" markers; the arrays only go up to index 30.
        For ColCounter = 1 To o.RowCount
            tempstringlen = a(ColCounter + 1) - a(ColCounter)
            podaci3(ColCounter) = Mid(s, a(ColCounter) + 1, tempstringlen - 1)
        Next ColCounter

        ColCounter = 1

        With o
            While ColCounter <> .RowCount + 1
                rowcount = 0
                stringlen = 0

                ' Array a is reused for the "_" positions inside the current row segment,
                ' overwritten from index 1 up.
                For CharCounter = 1 To Len(podaci3(ColCounter))
                    StringSingleChar = Mid(podaci3(ColCounter), CharCounter, 1)
                    rowcount = rowcount + 1
                    If StringSingleChar = "_" Then
                        stringlen = stringlen + 1
                        a(stringlen) = rowcount
                    End If
                Next CharCounter

                ' Starts at column 1; each segment needs ColumnCount "_" markers to bound its
                ' ColumnCount-1 cells.
                For ColcounterInside As Integer = 1 To .ColumnCount - 1

                    tempstringlen = a(ColcounterInside + 1) - a(ColcounterInside)
                    precisedata3(ColcounterInside) = Mid(podaci3(ColCounter), a(ColcounterInside) + 1, tempstringlen - 1)

                    ' Grid rows are zero-based while ColCounter starts at 1, hence ColCounter - 1.
                    .Item(ColcounterInside, ColCounter - 1).Value = precisedata3(ColcounterInside)
                Next ColcounterInside


                ColCounter = ColCounter + 1
            End While
        End With
    End Sub


    ''' <summary>
    ''' Copies column 1 of rows 0 to 2 of o into the three track bars and their labels. A TrackBar
    ''' throws ArgumentOutOfRangeException for a value outside its Minimum–Maximum range.
    ''' </summary>
    Sub SubSetTrackBarsFromCode(ByVal o As Object)


        Dim ypaamet(3) As Decimal
        For i = 1 To 3

            ypaamet(i) = o.Item(1, i - 1).Value
        Next i

        TrackBarGrejanje1.Value = ypaamet(1)
        LabelGrejanje1Procenat.Text = ypaamet(1)


        TrackBarGrejanje2.Value = ypaamet(2)
        LabelGrejanje2Procenat.Text = ypaamet(2)

        TrackBarGrejanje3.Value = ypaamet(3)
        LabelGrejanje3Procenat.Text = ypaamet(3)
    End Sub

    Private Sub TrackBarGrejanje1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarGrejanje1.Scroll
        Call SubEnergent1()
    End Sub
    ''' <summary>
    ''' Track bar 1 moved: heater 2 takes the remainder, e.g. 60 and 30 leave 10. If bars 1 and 3
    ''' exceed 100, nothing is adjusted, but SubUdeo still copies the labels, where label 1 still
    ''' holds its old value.
    ''' </summary>
    Sub SubEnergent1()
        Dim Remaining As Decimal
        Remaining = 100 - TrackBarGrejanje1.Value - TrackBarGrejanje3.Value
        If Remaining < 0 Then
            Call SubUdeo()
            Exit Sub
        End If

        LabelGrejanje2Procenat.Text = Remaining
        ' The bar is set from the label text, so the string is converted back to an integer.
        TrackBarGrejanje2.Value = LabelGrejanje2Procenat.Text
        LabelGrejanje1Procenat.Text = TrackBarGrejanje1.Value


        ' The order matters: labels go into the grid first, because the calculation reads the
        ' shares from ColumnProc, and the code string is written last.
        Call SubUdeo()
        Call SubCalculateDataGridViewGrejanje()
        Call SubWriteCodeGrejanje()
    End Sub

    Private Sub TrackBarGrejanje2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarGrejanje2.Scroll
        Call SubEnergent2()
    End Sub
    ''' <summary>
    ''' Track bar 2 moved: heater 1 takes 100 - bar 2 - bar 3. When that is negative it returns at
    ''' once, leaving the grid untouched.
    ''' </summary>
    Sub SubEnergent2()
        Dim Remaining As Decimal
        Remaining = 100 - TrackBarGrejanje2.Value - TrackBarGrejanje3.Value
        If Remaining < 0 Then
            Exit Sub
        End If
        LabelGrejanje1Procenat.Text = Remaining
        TrackBarGrejanje1.Value = LabelGrejanje1Procenat.Text
        LabelGrejanje2Procenat.Text = TrackBarGrejanje2.Value

        Call SubUdeo()
        Call SubCalculateDataGridViewGrejanje()
        Call SubWriteCodeGrejanje()
    End Sub

    Private Sub TrackBarGrejanje3_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarGrejanje3.Scroll
        Call SubEnergent3()
    End Sub
    ''' <summary>
    ''' Track bar 3 moved: heater 2 again absorbs the remainder, so heater 1 keeps its share.
    ''' </summary>
    Sub SubEnergent3()
        Dim Remaining As Decimal
        Remaining = 100 - TrackBarGrejanje1.Value - TrackBarGrejanje3.Value

        If Remaining < 0 Then
            Call SubUdeo()
            Exit Sub
        End If

        LabelGrejanje2Procenat.Text = Remaining
        LabelGrejanje3Procenat.Text = TrackBarGrejanje3.Value

        TrackBarGrejanje2.Value = Remaining
        TrackBarGrejanje3.Value = LabelGrejanje3Procenat.Text

        Call SubUdeo()
        Call SubCalculateDataGridViewGrejanje()
        Call SubWriteCodeGrejanje()
    End Sub
    ''' <summary>
    ''' Copies the three percentage labels into ColumnProc of rows 0 to 2. Row 3 is the totals row
    ''' filled by the calculation. While OnLoadBoolean is set, the grid is left as loaded.
    ''' </summary>
    Sub SubUdeo()
        Dim kopija(3) As Integer

        If OnLoadBoolean = True Then
            Exit Sub
        End If
        'Prenos podataka iz menu-a sa trackbarovima u DG
        DataGridViewGrejanje.RowCount = 4
        ' Val of an empty label yields 0, and the assignment to Integer rounds any fraction.
        kopija(1) = Val(LabelGrejanje1Procenat.Text)
        kopija(2) = Val(LabelGrejanje2Procenat.Text)
        kopija(3) = Val(LabelGrejanje3Procenat.Text)

        For i = 1 To 3
            DataGridViewGrejanje("ColumnProc", i - 1).Value = kopija(i)

        Next i
    End Sub
    ''' <summary>
    ''' Picks the primary-energy factor (KonZnakH1) and CO2 factor (KonZnakH2) for energy-source id
    ''' i, from a separate table when FormIntro.PropisiSelected is 2. Id 0 or any id outside 0 to 7
    ''' leaves both at 0. The heating flag writes SelKoef/SelCO2 and the ventilation flag writes the
    ''' ventilation pair, so callers read those fields right after the call.
    ''' </summary>
    Sub SubSelectEnergent(ByVal i As Integer, ByVal grejanje As Boolean, ByVal hladjenje As Boolean, ByVal ventilacija As Boolean, ByVal stv As Boolean, ByVal osvetljenje As Boolean, ByVal fotonaponski As Boolean)
        'ne treba numeric jer ovo nikad nece biti editabilno
        'ukucavamo u kod manuelno
        'KonZnakH1 = koef prim energije
        'KonZnakH2= koef CO2 

        'novi Propisi E1
        Dim KonZnakH1 As Decimal
        Dim KonZnakH2 As Decimal

        ' E.g. id 3 yields 1.2 and 0.35 in this table, but 1.3 and 0.33 in the other.
        If FormIntro.PropisiSelected = 2 Then
            'novi propisi
            Select Case i
                Case 0
                    KonZnakH1 = 0
                    KonZnakH2 = 0
                Case 1
                    KonZnakH1 = 1.15 'kwh
                    KonZnakH2 = 0.27 'KG
                Case 2
                    KonZnakH1 = 1.15
                    KonZnakH2 = 0.2
                Case 3
                    KonZnakH1 = 1.2
                    KonZnakH2 = 0.35
                Case 4
                    KonZnakH1 = 0.2
                    KonZnakH2 = 0.028
                Case 5
                    KonZnakH1 = 2.4
                    KonZnakH2 = 0.49
                Case 6
                    KonZnakH1 = 1.3
                    KonZnakH2 = 0.45
                Case 7
                    KonZnakH1 = 0.7
                    KonZnakH2 = 0.245
            End Select
        Else
            'stari propisi
            Select Case i
                Case 0
                    KonZnakH1 = 0
                    KonZnakH2 = 0
                Case 1
                    KonZnakH1 = 1.2 'kwh
                    KonZnakH2 = 0.28 'KG
                Case 2
                    KonZnakH1 = 1.1
                    KonZnakH2 = 0.2
                Case 3
                    KonZnakH1 = 1.3
                    KonZnakH2 = 0.33
                Case 4
                    KonZnakH1 = 0.1
                    KonZnakH2 = 0.3
                Case 5
                    KonZnakH1 = 2.5
                    KonZnakH2 = 0.53
                Case 6
                    KonZnakH1 = 1.8
                    KonZnakH2 = 0.33
                Case 7
                    KonZnakH1 = 1
                    KonZnakH2 = 0.33
            End Select
        End If


        'su fizt
        If grejanje = True Then
            SelKoef = KonZnakH1
            SelCO2 = KonZnakH2
        End If
        'su vent
        If ventilacija = True Then
            SelVentilacijaKoef = KonZnakH1
            SelVentilacijaCO2 = KonZnakH2
        End If

    End Sub

    ''' <summary>
    ''' Records the clicked cell in form fields before SubGrejanjeFindSelected runs.
    ''' </summary>
    Private Sub DataGridViewGrejanje_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewGrejanje.CellMouseClick
        Dim eta_button As Boolean
        GridGrejanjeSelRow = e.RowIndex
        GridGrejanjeSelCol = e.ColumnIndex
        LabelGrejanjeSelectedRow.Text = GridGrejanjeSelRow
        Call SubGrejanjeFindSelected()
        ' A click in column 6 switches FormE5 to its heating-system tab and shows the import
        ' button; any other column hides it.
        If e.ColumnIndex = 6 Then
            FormE5.TabControl1.SelectedTab = FormE5.TabPageGubiciSistemaZaGrejanje
            FormE5.TabControlGrejanje.SelectedTab = FormE5.TabPageSistemGrejanja
            eta_button = True
        Else
            eta_button = False
        End If
        ButtonImportEta.Visible = eta_button

        ' Row 3 is the totals row, so the energy-source combo box is hidden there.
        If GridGrejanjeSelRow = 3 Then
            eta_button = False
        Else
            eta_button = True
        End If
        ComboBoxEnergent.Visible = eta_button

    End Sub

    ''' <summary>
    ''' Enter reruns the same chain as the track bars, so typed shares, source ids and efficiencies
    ''' take effect.
    ''' </summary>
    Private Sub DataGridViewGrejanje_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewGrejanje.KeyUp
        If e.KeyCode = Keys.Enter Then
            Call SubUdeo()
            Call SubCalculateDataGridViewGrejanje()
            Call SubWriteCodeGrejanje()
        End If
    End Sub

    Private Sub DataGridViewGrejanje_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridViewGrejanje.Paint

    End Sub
    ''' <summary>
    ''' For each column from index 3 on, sums the rows above BilansRowSuma, subtracting rows whose
    ''' ColumnZnak is "-". E.g. 100 (+), 20 (-), 5 (+) writes 85.00 into row BilansRowSuma.
    ''' </summary>
    Sub SubCalculateDataGridViewBilans()
        Dim sumvar As Decimal
        sumvar = 0
        Dim i, j As Integer
        Dim itmC As String
        Dim sgn As Integer
        sgn = 1

        For j = 3 To DataGridViewBilans.ColumnCount - 1
            sumvar = 0

            For i = 0 To BilansRowSuma - 1

                itmC = DataGridViewBilans("ColumnZnak", i).Value
                If itmC = "-" Then
                    sgn = -1
                Else
                    sgn = 1
                End If

                ' Val turns an empty or non-numeric cell into 0.
                sumvar = sumvar + sgn * Val(DataGridViewBilans(j, i).Value)
            Next i

            DataGridViewBilans(j, BilansRowSuma).Value = Format(sumvar, "0.00")

            ' Column 6 holds primary energy; with fewer columns SumaEprim keeps its previous
            ' value.
            If j = 6 Then
                'suma primarne
                SumaEprim = sumvar
            End If

        Next j
        Dim Ac As Decimal = MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        Dim IP As Decimal
        ' E.g. SumaEprim 12000 and Ac 100 give 120.000 kWh/m²a; when Ac is 0 or less, the label
        ' keeps its old text.
        If Ac > 0 Then
            IP = SumaEprim / Ac
            Dim IPstring As String = "IP = ΣEprim. / Ac = "

            LabelIP.Text = IPstring & SumaEprim & " / " & Ac & " = " & Format(IP, "0.000") & " [kWh/m²a]"
        End If

    End Sub

    ''' <summary>
    ''' Splits SumaQhNd across three heaters by their percentage shares and adds system losses from
    ''' each heater's efficiency. It then derives primary energy and CO2 per heater, writes the
    ''' totals row and the heating row of the balance grid, and re-totals the balance.
    ''' </summary>
    Sub SubCalculateDataGridViewGrejanje()


        Dim CountedString As String
        'in order to be able to recalculate existing code
        If OnLoadBoolean = True Then
            Exit Sub
        End If

        CountedString = ""

        Dim UkupnoQhProc As Decimal
        Dim UkupnoQhCO2 As Decimal
        Dim UkupnoQhSys As Decimal
        Dim UkupnoQhPrim As Decimal
        Dim UkupnoQh As Decimal

        Dim SelectedEnergent As Integer

        Dim QhProc(3) As Decimal
        Dim Qh(3) As Decimal
        Dim QhSys(3) As Decimal
        Dim QhPrim(3) As Decimal
        Dim CO2Em(3) As Decimal

        Dim KonZnakPrim(3) As Decimal
        Dim EtaKoef(3) As Decimal
        Dim KonZnakCO2(3) As Decimal


        Dim EtaString As String = ""
        Dim IntEta As Decimal

        'OVO JE ZA TRI GREJACA!!!

        IntEta = 0
        For ii = 1 To 3

            QhProc(ii) = Val(DataGridViewGrejanje("ColumnProc", ii - 1).Value)
            ' E.g. SumaQhNd 20000 with a 60 % share gives 12000.00.
            Qh(ii) = QhProc(ii) * SumaQhNd / 100

            DataGridViewGrejanje("ColumnQhNd", ii - 1).Value = Format(Qh(ii), "0.00")

            'ovde selektovani parametri enrgenta
            CountedString = DataGridViewGrejanje("ColumnEnergentID", ii - 1).Value

            SelectedEnergent = Val(CountedString)

            'sub call u forloop subu
            Call SubSelectEnergent(SelectedEnergent, True, False, False, False, False, False)

            ' SubSelectEnergent has just filled SelKoef/SelCO2, which are read here; the call must
            ' stay inside the loop before this read.
            If SelectedEnergent = 0 Then
                KonZnakPrim(ii) = 0
                KonZnakCO2(ii) = 0
            Else
                KonZnakPrim(ii) = SelKoef
                KonZnakCO2(ii) = SelCO2
            End If

            DataGridViewGrejanje("ColumnFaktorKonverzije", ii - 1).Value = KonZnakPrim(ii)
            DataGridViewGrejanje("ColumnSpecificnaEmisijaCO2", ii - 1).Value = KonZnakCO2(ii)

            If DataGridViewGrejanje("ColumnEta", ii - 1).Value <> Nothing Then
                EtaString = DataGridViewGrejanje("ColumnEta", ii - 1).Value.ToString
                ' FormNumeric parses the text and returns the result through its NumberFromString
                ' field.
                Call FormNumeric.SubConvertStringToNumber(EtaString)
                IntEta = FormNumeric.NumberFromString
            Else
                IntEta = 0
            End If

            EtaKoef(ii) = IntEta

            If EtaKoef(ii) > 0 Then
                ' Losses make delivered energy Qh/eta: Qh 12000 with eta 0.8 gives QhSys 3000 and
                ' Qh 15000. An eta of 0 or an empty cell means no losses.
                QhSys(ii) = Qh(ii) * (1 - EtaKoef(ii)) / EtaKoef(ii)
            Else
                QhSys(ii) = 0
            End If

            DataGridViewGrejanje("ColumnQhSys", ii - 1).Value = Format(QhSys(ii), "0.00")
            Qh(ii) = Qh(ii) + QhSys(ii)

            DataGridViewGrejanje("ColumnQh", ii - 1).Value = Format(Qh(ii), "0.00")
            QhPrim(ii) = Qh(ii) * KonZnakPrim(ii)
            DataGridViewGrejanje("ColumnQhPrim", ii - 1).Value = Format(QhPrim(ii), "0.00")
            ' CO2 multiplies primary energy by the CO2 factor: 15000 × 1.2 = 18000 primary, × 0.35
            ' = 6300.
            CO2Em(ii) = QhPrim(ii) * KonZnakCO2(ii)
            DataGridViewGrejanje("ColumnEmisijaCO2", ii - 1).Value = Format(CO2Em(ii), "0.00")


            UkupnoQhProc = UkupnoQhProc + QhProc(ii)
            UkupnoQhSys = UkupnoQhSys + QhSys(ii)
            UkupnoQh = UkupnoQh + Qh(ii)
            UkupnoQhPrim = UkupnoQhPrim + QhPrim(ii)
            UkupnoQhCO2 = UkupnoQhCO2 + CO2Em(ii)

        Next ii


        ' Totals are stored in form-level fields so other code can use them after this call.
        SumaQhProc = UkupnoQhProc
        SumaQhSys = UkupnoQhSys
        SumaQh = UkupnoQh
        SumaQhPrim = UkupnoQhPrim
        SumaQhCO2 = UkupnoQhCO2

        'Clear unnecessary cells
        For iField = 1 To DataGridViewGrejanje.ColumnCount - 1
            ' The last row (index 3 after SubUdeo) is blanked from column 1 and then refilled with
            ' the sums; column 0 keeps its text.
            DataGridViewGrejanje(iField, DataGridViewGrejanje.RowCount - 1).Value = ""

        Next iField
        'postavljanje suma u polja
        DataGridViewGrejanje("ColumnProc", DataGridViewGrejanje.RowCount - 1).Value = Format(SumaQhProc, "0.00")
        DataGridViewGrejanje("ColumnQhNd", DataGridViewGrejanje.RowCount - 1).Value = Format(SumaQhNd, "0.00")
        DataGridViewGrejanje("ColumnQhSys", DataGridViewGrejanje.RowCount - 1).Value = Format(SumaQhSys, "0.00")
        DataGridViewGrejanje("ColumnQh", DataGridViewGrejanje.RowCount - 1).Value = Format(SumaQh, "0.00")
        DataGridViewGrejanje("ColumnQhPrim", DataGridViewGrejanje.RowCount - 1).Value = Format(SumaQhPrim, "0.00")
        DataGridViewGrejanje("ColumnEmisijaCO2", DataGridViewGrejanje.RowCount - 1).Value = Format(SumaQhCO2, "0.00")


        'prenos sume Q h u bilans
        DataGridViewBilans("ColumnAutoSum", BilansRowGrejanje).Value = Format(SumaQh, "0.00")
        DataGridViewBilans("ColumnAutoNd", BilansRowGrejanje).Value = Format(SumaQhNd, "0.00")
        DataGridViewBilans("ColumnAutoSys", BilansRowGrejanje).Value = Format(SumaQhSys, "0.00")
        DataGridViewBilans("ColumnAutoPrim", BilansRowGrejanje).Value = Format(SumaQhPrim, "0.00")
        DataGridViewBilans("ColumnBilansAutoCO2", BilansRowGrejanje).Value = Format(SumaQhCO2, "0.00")

        'namestanjem podioka u Tab za grejanje, refresh kartice sa bilansima
        'Pozivamo auto kalkulaciju u bilansima
        Call SubCalculateDataGridViewBilans()
        'auto call pre save opcije
        FormE2.PictureBoxSistemi.Refresh()

    End Sub

#End Region


End Class
