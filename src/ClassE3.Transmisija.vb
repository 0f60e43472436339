' Computes the transmission heat loss of the building envelope, in steps that must run in order.
' SubAUF2 sums A·U·Fx for each envelope element in the element matrices into per-type totals and
' fills the FormE5 element table. SubTransmisija then adds those totals into Ht, reads the table
' rows back to get the thermal-bridge term Htb, and derives H, the seasonal loss Qt, the energy
' per m² and Ht'. Both share the matrices indexed by type (1 to 25) and slot (1 to 50), and the
' table, where the first row with an empty ColBr marks the end of the data. SubDeleteSklop empties
' one slot of the current construction type after the user confirms, and SubReadMatrix2 copies the
' slot IDs of a type into the FormS1 list.
Partial Public Class ClassE3
    ''' <summary>
    ''' Rebuilds the table of the elements that form the thermal envelope (FormE5.DataGridView2: one
    ''' row per element with an ID that belongs to the envelope, in type and row order) and the
    ''' per-type sums SumaAUFmatrix (Σ A·U·Fx) and SumaAUplusFmatrix (Σ A·(U + ΔUtb)·Fx), which
    ''' SubTransmisija and the FormE2 charts read. tip names the type whose element changed; every
    ''' type is summed again, because Ht and the row numbers depend on all of them.
    ''' U is Uc where the element uses Uc. ΔUtb follows NacinObracunaLinijskihGubitaka as
    ''' SubTransmisija does: 0 none (0.05 under PropisiSelected 2), 1 0.10, 2 the chosen percentage
    ''' of U, 3 Uc(ψ) - U from Rezerva6DecimalMatrix; for 1 (outside PropisiSelected 2) and 2 the
    ''' types left out by FormE5.OmotacZaHtb get none. The labels above the table show the totals.
    ''' </summary>
    Public Sub SubAUF2(ByVal tip As Integer)
        ' An error anywhere jumps to L0 and skips the rest, so FormE5.Hts, the split sums and the
        ' labels keep their earlier values while the grid and SumaAUFmatrix may be only partly
        ' rebuilt.
        On Error GoTo L0
        Dim grid As DataGridView = FormE5.DataGridView2
        ' J picks the language column for the type descriptions and for the satisfies /
        ' does-not-satisfy texts.
        Dim J As Integer = FormIntro.Jezik
        Dim t, n, r, c As Integer
        Dim A, U, Fx, Umax, AUF, dU, AUFplus, SumaAUFsve, SumaNetransparentne, SumaTransparentne, SumaAUFtransparentne As Decimal
        Dim UkljucenUHtb As Boolean
        ' KorekcijaLinijskihGubitaka is a percentage, so 15 becomes 0.15; only mode 2 of the ΔUtb
        ' choice uses it.
        Dim Procenat As Decimal = CDec(KorekcijaLinijskihGubitaka / 100)

        ' The printouts hold at most 251 rows, so the table keeps its 200 rows (199 elements and
        ' an empty row that ends it); the sums still take every element.
        grid.Rows.Clear()
        grid.RowCount = 200
        ' The per-type sums are reset first, so that repeated calls rebuild them instead of adding
        ' to the previous result.
        For t = 1 To 25
            SumaAUFmatrix(t) = 0
            SumaAUplusFmatrix(t) = 0
        Next
        SumaAUFsve = 0
        SumaNetransparentne = 0
        SumaTransparentne = 0
        ' r is the next free grid row and, after the loops, the number of rows filled.
        r = 0

        For t = 1 To 25
            ' The same types FormE5.OmotacZaHtb leaves out of Htb in SubTransmisija.
            Select Case FormE5.OmotacZaHtb
                Case 0 : UkljucenUHtb = True
                Case 1 : UkljucenUHtb = Not (t >= 10 And t <= 15)
                Case 2 : UkljucenUHtb = Not ((t >= 10 And t <= 15) Or t = 21)
                Case 3 : UkljucenUHtb = Not ((t >= 10 And t <= 15) Or (t >= 20 And t <= 22))
                ' Any OmotacZaHtb value outside 0 to 3 leaves every type out, so modes 1 (outside
                ' PropisiSelected 2) and 2 then add no ΔUtb at all.
                Case Else : UkljucenUHtb = False
            End Select

            For n = 1 To 50
                ' Slots with an empty ID, or not flagged as part of the envelope, add nothing to
                ' the sums and get no row.
                If IDMatrix(t, n) <> "" And OmotacBooleanMatrix(t, n) Then
                    A = AMatrix(t, n)
                    Fx = FxMatrix(t, n)
                    Umax = UmaxMatrix(t, n)
                    ' The Uc in Rezerva4DecimalMatrix replaces U only when its flag is set and it
                    ' is positive; a flagged Uc of 0 falls back to UMatrix.
                    If Rezerva4BooleanMatrix(t, n) And Rezerva4DecimalMatrix(t, n) > 0 Then
                        U = Rezerva4DecimalMatrix(t, n)
                    Else
                        U = UMatrix(t, n)
                    End If

                    dU = 0
                    Select Case NacinObracunaLinijskihGubitaka
                        Case 0
                            If FormIntro.PropisiSelected = 2 Then dU = 0.05D
                        Case 1
                            ' Under PropisiSelected 2 the flat 0.10 applies to every type,
                            ' whatever OmotacZaHtb leaves out.
                            If FormIntro.PropisiSelected = 2 Or UkljucenUHtb Then dU = 0.1D
                        Case 2
                            ' Example: U 0.40 with a 15 % correction gives ΔUtb 0.06, so U + ΔUtb
                            ' is 0.46.
                            If UkljucenUHtb Then dU = U * Procenat
                        Case 3
                            ' Example: Uc(ψ) 0.46 against U 0.40 gives 0.06. A Uc(ψ) at or below U
                            ' gives 0, so ΔUtb is never negative here.
                            If Rezerva6DecimalMatrix(t, n) > U Then dU = Rezerva6DecimalMatrix(t, n) - U
                    End Select

                    ' Example: 20 m² with U 0.40 and Fx 1 gives 8 W/K, and with ΔUtb 0.10, 10 W/K.
                    AUF = A * U * Fx
                    AUFplus = A * (U + dU) * Fx
                    SumaAUFmatrix(t) = SumaAUFmatrix(t) + AUF
                    SumaAUplusFmatrix(t) = SumaAUplusFmatrix(t) + AUFplus
                    SumaAUFsve = SumaAUFsve + AUF
                    ' Types 10 to 15 and 23 count as transparent. The two split sums use U + ΔUtb,
                    ' while SumaAUFtransparentne uses plain U.
                    If (t >= 10 And t <= 15) Or t = 23 Then
                        SumaTransparentne = SumaTransparentne + AUFplus
                        SumaAUFtransparentne = SumaAUFtransparentne + AUF
                    Else
                        SumaNetransparentne = SumaNetransparentne + AUFplus
                    End If

                    ' Filling stops at RowCount - 1 = 199 rows, so the last row stays empty.
                    ' Elements beyond that still reach every sum, but they get no row, no
                    ' percentage and do not appear to anything that reads the table.
                    If r < grid.RowCount - 1 Then
                        grid.Item("ColBr", r).Value = r + 1
                        grid.Item("ColID", r).Value = IDMatrix(t, n)
                        grid.Item("ColTip", r).Value = t
                        grid.Item("ColNum", r).Value = n
                        grid.Item("ColTipOpis", r).Value = ModuleFunkcije.TipSklopaMatrix(t, J)
                        grid.Item("ColA", r).Value = A
                        grid.Item("ColFx", r).Value = Fx
                        grid.Item("ColUmax", r).Value = Umax
                        ' Only the displayed values are rounded to 3 decimals; the sums above keep
                        ' full precision.
                        grid.Item("ColU", r).Value = Math.Round(U, 3)
                        grid.Item("ColAUF", r).Value = Math.Round(AUF, 3)
                        grid.Item("ColAUFplus", r).Value = Math.Round(AUFplus, 3)
                        grid.Item("ColUtb", r).Value = Math.Round(U + dU, 3)
                        ' An equal U passes, as in SubProveraU.
                        If U <= Umax Then
                            grid.Item("ColZadovoljava", r).Value = FormE5.ZadovoljavaDa(J)
                        Else
                            grid.Item("ColZadovoljava", r).Value = FormE5.ZadovoljavaNe(J)
                        End If
                        grid.Item("ColAeast", r).Value = AMatrix_E(t, n)
                        grid.Item("ColAsouth", r).Value = AMatrix_S(t, n)
                        grid.Item("ColAwest", r).Value = AMatrix_W(t, n)
                        grid.Item("ColAnorth", r).Value = AMatrix_N(t, n)
                        ' A factor the element has no use for (0) stays empty and prints as "-".
                        grid.Item("ColG", r).Value = IIf(FaktorGMatrix(t, n) = 0, "", FaktorGMatrix(t, n))
                        grid.Item("ColFactorFrame", r).Value = IIf(FaktorFrameMatrix(t, n) = 0, "", FaktorFrameMatrix(t, n))
                        grid.Item("ColFactorAlfa", r).Value = IIf(FaktorAlfaMatrix(t, n) = 0, "", FaktorAlfaMatrix(t, n))
                        ' Condensation and summer stability status: 0 not checked, 1 satisfies, 2 does not.
                        grid.Item("ColumnDifuzija", r).Value = CInt(Rezerva8DecimalMatrix(t, n))
                        grid.Item("ColumnDifuzijaKomentar", r).Value = StatusProvereTekst(CInt(Rezerva8DecimalMatrix(t, n)), J)
                        grid.Item("ColumnLetnjaStabilnost", r).Value = CInt(Rezerva9DecimalMatrix(t, n))
                        grid.Item("ColumnLetnjaStabilnostKomentar", r).Value = StatusProvereTekst(CInt(Rezerva9DecimalMatrix(t, n)), J)
                        r = r + 1
                    End If
                End If
            Next
        Next

        ' The share of each element in Σ A·U·Fx, in percent.
        For c = 0 To r - 1
            ' A zero total (for example, every A is 0) writes 0 instead of dividing by zero.
            If SumaAUFsve > 0 Then
                ' The share uses the rounded ColAUF over the unrounded total; for example, 8 of 40
                ' W/K gives 20.00.
                grid.Item("ColProcenat", c).Value = Math.Round(100 * CDec(grid.Item("ColAUF", c).Value) / SumaAUFsve, 2)
            Else
                grid.Item("ColProcenat", c).Value = 0
            End If
        Next
        ' Rows after the last element hold empty text, so every reader sees "" rather than Nothing.
        For n = r To grid.RowCount - 1
            For c = 0 To grid.ColumnCount - 1
                grid.Item(c, n).Value = ""
            Next
        Next

        ' Hts is Σ A·U·Fx without any ΔUtb, the same total SubTransmisija later rebuilds from
        ' SumaAUFmatrix.
        FormE5.Hts = SumaAUFsve
        FormE5.SumaAUFplusNetransparentnihPozicija = SumaNetransparentne
        FormE5.SumaAUFplusTransparentnihPozicija = SumaTransparentne
        ' The sums above the table (the printed balance reads LabelAUF back as a number).
        FormE5.LabelAUF.Text = Format(SumaAUFsve, "0.00")
        FormE5.LabelAUFtransparentnih.Text = Format(SumaAUFtransparentne, "0.00")
        ' The two split sums together give Σ A·(U + ΔUtb)·Fx over all envelope elements,
        ' transparent and opaque.
        FormE5.LabelAUFplus.Text = Format(SumaNetransparentne + SumaTransparentne, "0.00")
        FormE5.LabelAUFplusTransparentnih.Text = Format(SumaTransparentne, "0.00")
        ' Leaves before L0, so the error message appears only after a real error.
        Exit Sub
L0:
        MsgBox("ErrorSubAUF2  " & Err.Number)
    End Sub

    ''' <summary>
    ''' Text for a check status of the element table: 1 satisfies, 2 does not, anything else none.
    ''' </summary>
    Private Function StatusProvereTekst(ByVal status As Integer, ByVal J As Integer) As String
        ' status comes from CInt of a stored decimal, so values other than 1 and 2, including 0,
        ' give an empty text.
        Select Case status
            Case 1 : Return FormE5.ZadovoljavaDa(J)
            Case 2 : Return FormE5.ZadovoljavaNe(J)
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Turns the per-type sums and the element table filled by SubAUF2 into H = Ht + Htb, the
    ''' seasonal transmission energy Qt = H·ΔT·v, the energy per m² of heated area and Ht', and
    ''' writes the explanatory texts to FormE5. SubAUF2 must run first so that the table and sums
    ''' are current.
    ''' </summary>
    Sub SubTransmisija()
        '4. Transmisija
        ' VB6 source file Transmisija.frm
        ' KORIGOVANO 060730
        On Error GoTo ErrorSubTransmisija
        'naredne vrednosti su hardkodirane
        'moze i da se izbaci odavde i postavi u obliku nekog pravila
        Dim KoeficijenatDvozidnogZida As Double = 1
        Dim SumaAUFXHtr As Double = 0
        Dim Code As String
        Dim i As Integer
        Dim Htb As Decimal
        Dim Qt As Decimal
        Dim tipID, Num1 As Integer
        Dim U, A, Fx As Decimal
        Dim UkupniHtr As Decimal = 0
        Dim NacinObracuna As Integer

        Dim VremeGrejanja2 As Decimal
        VremeGrejanja2 = 0
        ' The mode chooses how Htb is found: 0 and 1 from the element areas, 2 as a percentage of
        ' A·U·Fx, 3 taken from FormLV.
        NacinObracuna = MDIParent1.PodaciAll.PodaciE3.NacinObracunaLinijskihGubitaka
        Dim Htb_NoviDeo As Decimal

        ' Must run before DeltaT is read, so that VremeGrejanja is current.
        MDIParent1.PodaciAll.PodaciL1.SubVremeGrejanja()
        Dim DeltaT As Decimal
        Dim NapomenaZaIzracunavanjeTransmisije As String
        ' This DeltaT is the temperature difference times the heating hours, in K·h; for example,
        ' 20 K over 180 days (4,320 h) gives 86,400 K·h.
        DeltaT = CDec(MDIParent1.PodaciAll.PodaciL1.DeltaT * MDIParent1.PodaciAll.PodaciL1.VremeGrejanja)

        ' Ht is the sum of the 25 per-type A·U·Fx totals from SubAUF2, without thermal bridges.
        For i = 1 To 25
            SumaAUFXHtr = SumaAUFXHtr + MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(i)
        Next
        MDIParent1.PodaciAll.PodaciE3.SumaAUF = SumaAUFXHtr

        Htb_NoviDeo = 0
        tipID = 0
        Num1 = 0

        ' Makes sure rows 0 to 199 exist before the loops below read them by index.
        FormE5.DataGridView2.RowCount = 200
        Code = ""
        Select Case NacinObracuna
            Case 0    'preko A omotaca
                ' Under PropisiSelected 2, Htb is 0.05 per m² of listed element area; 300 m² gives
                ' 15 W/K. ComboBoxHtb is disabled under this rule and enabled otherwise.
                If FormIntro.PropisiSelected = 2 Then
                    For i = 1 To 100
                        Code = CStr(FormE5.DataGridView2.Item("ColBr", i - 1).Value)
                        ' CStr(Nothing) also gives "", so a row never written ends the scan just
                        ' as a blanked row does.
                        If Code <> "" Then
                            tipID = Val(FormE5.DataGridView2.Item("ColTip", i - 1).Value)
                            Num1 = CInt(Val(FormE5.DataGridView2.Item("ColNum", i - 1).Value))

                            Htb_NoviDeo = CDec(Htb_NoviDeo + 0.05 * Val(FormE5.DataGridView2.Item("ColA", i - 1).Value))
                        Else
                            Exit For
                        End If
                        ' Htb is reassigned on each pass, so if the first row is already empty it
                        ' keeps its initial 0.
                        Htb = Htb_NoviDeo
                    Next

                    FormE5.ComboBoxHtb.Enabled = False

                Else
                    ' Outside PropisiSelected 2, mode 0 adds no thermal-bridge term.
                    Htb = 0
                    FormE5.ComboBoxHtb.Enabled = True
                End If
                FormE5.Htb = Htb

            Case 1   'preko Ai omotaca
                If FormIntro.PropisiSelected = 2 Then
                    ' Reads at most the first 100 rows and stops at the first empty ColBr.
                    For i = 1 To 100

                        Code = CStr(FormE5.DataGridView2.Item("ColBr", i - 1).Value)
                        If Code <> "" Then
                            tipID = Val(FormE5.DataGridView2.Item("ColTip", i - 1).Value)
                            Num1 = CInt(Val(FormE5.DataGridView2.Item("ColNum", i - 1).Value))

                            ' 0.10 per m² of area, for every type; 300 m² gives 30 W/K.
                            Htb_NoviDeo = CDec(Htb_NoviDeo + 0.1 * Val(FormE5.DataGridView2.Item("ColA", i - 1).Value))
                        Else
                            Exit For
                        End If
                        Htb = Htb_NoviDeo
                    Next

                    FormE5.ComboBoxHtb.Enabled = False

                Else
                    For i = 1 To 100
                        Code = CStr(FormE5.DataGridView2.Item("ColBr", i - 1).Value)
                        If Code <> "" Then
                            tipID = Val(FormE5.DataGridView2.Item("ColTip", i - 1).Value)
                            Num1 = CInt(Val(FormE5.DataGridView2.Item("ColNum", i - 1).Value))

                            ' These are the same exclusions as UkljucenUHtb in SubAUF2; an
                            ' OmotacZaHtb outside 0 to 3 adds nothing.
                            Select Case FormE5.OmotacZaHtb
                                Case 0
                                    Htb_NoviDeo = CDec(Htb_NoviDeo + 0.1 * Val(FormE5.DataGridView2.Item("ColA", i - 1).Value))
                                Case 1
                                    'iskljucuje  se stepenicno pros. odnosno susedna pros, i polupod. pros
                                    If tipID >= 10 And tipID <= 15 Then
                                    Else
                                        Htb_NoviDeo = CDec(Htb_NoviDeo + 0.1 * Val(FormE5.DataGridView2.Item("ColA", i - 1).Value))
                                    End If
                                Case 2
                                    'iskljucuje  se: 8. polupod. pros, stepenicno pros, susedna, superponirana, dodatni gub. (odrziva gradj.)
                                    If tipID >= 10 And tipID <= 15 Then
                                    Else
                                        If tipID = 21 Then
                                        Else
                                            Htb_NoviDeo = CDec(Htb_NoviDeo + 0.1 * Val(FormE5.DataGridView2.Item("ColA", i - 1).Value))
                                        End If
                                    End If
                                Case 3
                                    'iskljucuje  se:8. polupod. pros, stepenicno pros, superponirana
                                    If tipID >= 10 And tipID <= 15 Then
                                    Else
                                        If tipID = 20 Or tipID = 21 Or tipID = 22 Then
                                        Else
                                            Htb_NoviDeo = CDec(Htb_NoviDeo + 0.1 * Val(FormE5.DataGridView2.Item("ColA", i - 1).Value))
                                        End If
                                    End If
                            End Select
                        Else
                            Exit For
                        End If

                    Next
                    FormE5.ComboBoxHtb.Enabled = True

                End If
                ' Outside PropisiSelected 2, this holds only the areas of the types that were not
                ' excluded.
                Htb = Htb_NoviDeo
                FormE5.Htb = Htb

            Case 2    'preko formule
                Dim ProcetakOmotaca As Decimal

                A = 0
                U = 0
                Fx = 0
                ' A percentage stored as a fraction, for example 15 becomes 0.15.
                ProcetakOmotaca = CDec(MDIParent1.PodaciAll.PodaciE3.KorekcijaLinijskihGubitaka / 100)
                For i = 1 To 100
                    If CStr(FormE5.DataGridView2.Item("ColBr", i - 1).Value) <> "" Then
                        tipID = CInt(Val(FormE5.DataGridView2.Item("ColTip", i - 1).Value))
                        Num1 = CInt(Val(FormE5.DataGridView2.Item("ColNum", i - 1).Value))

                        A = Val(FormE5.DataGridView2.Item("ColA", i - 1).Value)
                        ' This U is the displayed value, Uc or U, already rounded to 3 decimals by
                        ' SubAUF2.
                        U = Val(FormE5.DataGridView2.Item("ColU", i - 1).Value)
                        Fx = CDec(Val(FormE5.DataGridView2.Item("ColFx", i - 1).Value))
                        Select Case FormE5.OmotacZaHtb
                            Case 0
                                ' Example: 20 m², U 0.40, 15 % and Fx 1 give 1.2 W/K.
                                Htb_NoviDeo = Htb_NoviDeo + A * U * ProcetakOmotaca * Fx        'OmotacBelo
                            Case 1   'iskljucuje  se stepenicno pros. odnosno susedna pros, i polupod. pros
                                If tipID >= 10 And tipID <= 15 Then
                                Else
                                    Htb_NoviDeo = Htb_NoviDeo + A * U * ProcetakOmotaca * Fx
                                End If
                            Case 2   'iskljucuje  se: 8. polupod. pros, stepenicno pros, susedna, superponirana, dodatni gub. (odrziva gradj.)
                                If tipID >= 10 And tipID <= 15 Then
                                Else
                                    If tipID = 21 Then
                                    Else
                                        Htb_NoviDeo = Htb_NoviDeo + A * U * ProcetakOmotaca * Fx
                                    End If
                                End If
                            Case 3  'iskljucuje  se:8. polupod. pros, stepenicno pros, superponirana
                                If tipID >= 10 And tipID <= 15 Then
                                Else
                                    If (tipID = 20 Or tipID = 21 Or tipID = 22) Then
                                    Else
                                        Htb_NoviDeo = Htb_NoviDeo + A * U * ProcetakOmotaca * Fx
                                    End If
                                End If
                        End Select
                    Else
                        Exit For
                    End If
                Next
                Htb = Htb_NoviDeo
                FormE5.Htb = Htb

            Case 3   'preko LPsiUsv
                ' Mode 3 takes its value straight from FormLV.SumaLPsiUsv without reading the
                ' table.
                Htb = FormLV.SumaLPsiUsv
                FormE5.Htb = Htb

        End Select

        ' Example: Ht 120 W/K plus Htb 12 W/K gives H 132 W/K.
        UkupniHtr = CDec(MDIParent1.PodaciAll.PodaciE3.SumaAUF + Htb)      'sabira se Ht i Htb
        FormE5.KoeficijenatTransmisionogGubitkaUkupni = UkupniHtr

        ' Runs only after the new total is stored on FormE5.
        FormE5.SubPrenosQhQv()

        'Potrebno je postaviti linju koja izafla vrednost Htr bez obzira da li je iskljucena vidljivost Ht i Htb
        FormSistemi.TextBoxHladjenjeHtr.Text = Format(UkupniHtr, "0.00")

        ' Qt is in Wh: 132 W/K · 86,400 K·h gives 11,404,800 Wh.
        Qt = UkupniHtr * DeltaT

        If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno > 0 Then
            ' The division by 1000 gives kWh per m²; for example, 11,404,800 / (1000 · 150) gives
            ' 76.03. A heated area of zero or less writes 0 instead of dividing.
            MDIParent1.PodaciAll.PodaciE3.EnergijePoM2 = Qt / (1000 * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno)
        Else
            MDIParent1.PodaciAll.PodaciE3.EnergijePoM2 = 0
        End If

        NapomenaZaIzracunavanjeTransmisije = ""
        ' The note is built as lines joined by vbCr; the temperatures and hours are appended with
        ' the default number-to-text conversion, not Format.
        NapomenaZaIzracunavanjeTransmisije = "Ti = " &
                MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja & "K" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                "Te = " & MDIParent1.PodaciAll.PodaciL1.Tprojektna & "K" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije & "dT= Ti - Te = " &
                MDIParent1.PodaciAll.PodaciL1.DeltaT & "K" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije =
            NapomenaZaIzracunavanjeTransmisije &
                    "Broj dana grejanja HD = " & MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije =
            NapomenaZaIzracunavanjeTransmisije & "vreme grejanja v = HD * 24" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
            "vreme grejanja v = " & MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja & " * 24 h" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
            "vreme grejanja v = " & MDIParent1.PodaciAll.PodaciL1.VremeGrejanja & "h" & CStr(vbCr) & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
            "Koeficijenat transmisionog gubitka Ht (površinski)" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije =
            NapomenaZaIzracunavanjeTransmisije & "Ht = Suma AUF = " & Format(SumaAUFXHtr, "0.00") & " W/K" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                           "Koeficijenat transmisionog gubitka termičkih mostova Htb " & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                            "Htb = " & Format(Htb, "0.0") & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                            "Koeficijenat transmisionog gubitka H (ukupni)" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                           "H = Ht + Htb = " & Format(UkupniHtr, "0.00") & " W/K" & CStr(vbCr) & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                           "Energija za nadoknadu transmisionih gubitaka " & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                           "Qt = H * dT * v = " & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                           "Qt = " & Format(UkupniHtr, "0.00") & " W/K " & " * " & MDIParent1.PodaciAll.PodaciL1.DeltaT & "K" &
                           " * " & MDIParent1.PodaciAll.PodaciL1.VremeGrejanja & "h" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                                                                   "Qt = " & Format(Qt, "0.00") & " Wh" & CStr(vbCr)
        NapomenaZaIzracunavanjeTransmisije = NapomenaZaIzracunavanjeTransmisije &
                                                                    "Qt = " & Format(Qt / 1000, "0.00") & " kWh" & CStr(vbCr)
        FormE5.TextEnergijaZaNadoknadjivanjeTransmisionihGubitaka = NapomenaZaIzracunavanjeTransmisije

        'Koeficijenat transmisije Ht'
        Dim NapomenaZaHtPrim As String
        Dim HtPrim As Decimal
        Dim PovrsinaZaHtPrim As Decimal

        Dim title(20) As String
        NapomenaZaHtPrim = ""
        ' Jezik 1 to 5 selects the titles; any other value leaves them Nothing, which concatenates
        ' as empty text.
        Select Case FormIntro.Jezik - 1
            Case 0     'SER
                title(1) = "Specifični transmisioni gubitak Ht'"
                title(2) = "Ht' = H / A.omotača "
                title(3) = "Potrošnja od "
            Case 1      'CIR
                title(1) = "Специфични трансмисиони губитак Ht'"
                title(2) = "Ht' = H / A.омотача "
                title(3) = "Потрошња од "
            Case 2      'ENG
                title(1) = "Specific transmission loss Ht'"
                title(2) = "Ht' = H / A.anvelope "
                title(3) = "Consumption of "
            Case 3     'MAK
                title(1) = "Specifični transmisioni gubitak Ht'"
                title(2) = "Ht' = H / A.omotača "
                title(3) = "Potrošnja od "
            Case 4      'RUS
                title(1) = "Специфични трансмисиони губитак Ht'"
                title(2) = "Ht' = H / A.омотача "
                title(3) = "Потрошња од "
        End Select

        PovrsinaZaHtPrim = 0
        ' This value selects the reference area: 0 and 1 use PovrsinaOmotaca, 2 uses
        ' Rezerva1DecimalMatrix(1, 9), and any other value leaves the area at 0, so Ht' becomes 0.
        Select Case MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 10)
            Case 0
                PovrsinaZaHtPrim = MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca
            Case 1   'metod zagrevanja prostorije na vise temp.
                PovrsinaZaHtPrim = MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca
            Case 2
                PovrsinaZaHtPrim = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9)
        End Select
        If PovrsinaZaHtPrim > 0 Then
            ' Example: 132 W/K over 400 m² gives 0.330 W/m²K.
            HtPrim = UkupniHtr / PovrsinaZaHtPrim
        Else
            HtPrim = 0
        End If

        NapomenaZaHtPrim = title(1) & CStr(vbCr & vbCr)
        NapomenaZaHtPrim = NapomenaZaHtPrim & title(2) & CStr(vbCr)
        ' H and the area are appended unformatted, so they show all their decimals.
        NapomenaZaHtPrim = NapomenaZaHtPrim & "Ht' = " & UkupniHtr & " W/K / " & PovrsinaZaHtPrim & " m² " & CStr(vbCr)
        NapomenaZaHtPrim = NapomenaZaHtPrim & "Ht' = " & Format(HtPrim, "0.000") & " W/m²K"

        FormE5.TextHtPrim = NapomenaZaHtPrim
        FormE5.HtPrim = HtPrim

        ' Qt is stored in kWh; 11,404,800 Wh becomes 11,404.8.
        FormE5.EnergijaTransmisije = CDec(Qt / 1000)   'EnergijaTransmisije u [kWh]

        FormE5.SubFaktorOblika(MDIParent1.PodaciAll.PodaciL1.NamenaZgrade)

        FormE5.PropertyGridTransmisioni.Refresh()
        FormE5.PictureBoxTransmisioni.Refresh()
        ' FormE5 is shown only after all its values and texts are set.
        FormE5.Show()

        Exit Sub
ErrorSubTransmisija:
        MsgBox("ErrorSubTransmisija " & CStr(Err.Number))
    End Sub

    ''' <summary>
    ''' After OK, empties slot i of the type in TipKonstrukcije across the element matrices and
    ''' clears the FormS1 and FormS2 editing controls; Cancel changes nothing.
    ''' </summary>
    Sub SubDeleteSklop(ByVal i As Integer)
        Dim Jezik As Integer
        Dim TipKonstrukcije As Integer
        ' Jezik must be between 1 and 10. Slots 6, 9 and 10 have no text and give an empty prompt.
        Dim Title(2, 10) As String
        ' The type comes from the shared TipKonstrukcije, not from an argument, so it must already
        ' point at the type being edited.
        TipKonstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Title(1, 1) = "Da li želite da obrišete ovaj zapis?"
        Title(2, 1) = "Brisanje sklopa"
        Title(1, 2) = "Да ли желите да обришете овај запис?"
        Title(2, 2) = "Брисање склопа"
        Title(1, 3) = "Do you want to delete this record?"
        Title(2, 3) = "Deleting"
        Title(1, 4) = "Dali sakate da go izbrišete zapisot?"
        Title(2, 4) = "Brisanje"
        Title(1, 5) = "Дали сакате да го избришете записот?"
        Title(2, 5) = "Брисање"
        Title(1, 7) = "Dëshironi ta fshini këtë regjistrim?"
        Title(2, 7) = "Fshirja"
        Title(1, 8) = "Do you want to delete this record?"
        Title(2, 8) = "Deleting"
        Jezik = FormIntro.Jezik
        If MsgBox(Title(1, Jezik), MsgBoxStyle.OkCancel, Title(2, Jezik)) = vbOK Then
            ' An empty ID is enough for SubAUF2 to skip the slot, so the element leaves every sum
            ' and the table on the next rebuild.
            MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.AMatrix_E(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.AMatrix_S(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.AMatrix_W(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.AMatrix_N(TipKonstrukcije, i) = 0

            ' Clearing the envelope flag as well keeps a slot that is later reused from counting
            ' by accident.
            MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(TipKonstrukcije, i) = False
            MDIParent1.PodaciAll.PodaciE3.VentMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(TipKonstrukcije, i) = False
            MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.RseMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.FxMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.NiMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.EtaMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.PovrsinskaMasaMatrix(TipKonstrukcije, i) = 0

            MDIParent1.PodaciAll.PodaciE3.TiMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.TeMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipKonstrukcije, i) = 0

            MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(TipKonstrukcije, i) = ""
            ' FormS1.Uc is reset with the slot, so the editor does not carry the deleted value
            ' over.
            FormS1.Uc = 0

            MDIParent1.PodaciAll.PodaciE3.Rezerva2StringMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.Rezerva4StringMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(TipKonstrukcije, i) = ""

            MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix(TipKonstrukcije, i) = 0

            MDIParent1.PodaciAll.PodaciE3.Rezerva2BooleanMatrix(TipKonstrukcije, i) = False
            MDIParent1.PodaciAll.PodaciE3.Rezerva3BooleanMatrix(TipKonstrukcije, i) = False
            MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(TipKonstrukcije, i) = False
            MDIParent1.PodaciAll.PodaciE3.Rezerva5BooleanMatrix(TipKonstrukcije, i) = False

            MDIParent1.PodaciAll.PodaciE3.RumunijaCodeLinMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.RumunijaCodeSponeMatrix(TipKonstrukcije, i) = ""
            MDIParent1.PodaciAll.PodaciE3.RumunijaDeltaUfMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.RumunijaSumaPsiLMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.RumunijaUcorMatrix(TipKonstrukcije, i) = 0
            MDIParent1.PodaciAll.PodaciE3.RumunijaUprimMatrix(TipKonstrukcije, i) = 0

            FormS1.TextBoxCode.Text = ""

            ' The editor grids of FormS1 and FormS2 are passed to SubGridClear after the data is
            ' gone.
            SubGridClear(FormS1.DataGridView1)
            SubGridClear(FormS1.DataGridView2)
            SubGridClear(FormS2.DataGridView1)
        End If
    End Sub

    Sub SubReadMatrix2(ByVal tip As Integer)
        ' VB6 source file Podaci_E3.frm
        ' VB6 Sub Form_Activate
        ' u Podaci_E3.frm postoji Form_Activate
        ' VB6 source file PodaciE3.frm
        ' VB6 Sub GridInit
        On Error GoTo ErrorSubReadMatrix2
        Dim i As Integer
        ' Copies the IDs of slots 1 to 49 of type tip into rows 0 to 48, so the grid needs at
        ' least 49 rows; with fewer, the handler shows the error number and the remaining rows are
        ' not written.
        For i = 1 To 49
            FormS1.DataGridViewSklopovi.Item("ColID", i - 1).Value = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, i)
        Next

        Exit Sub
ErrorSubReadMatrix2:
        MsgBox("ErrorSubReadMatrix2, Err.Num= " & CStr(Err.Number))
    End Sub
'----------------------------sub SubReadMatrix2(ByVal tip As Integer)
End Class
