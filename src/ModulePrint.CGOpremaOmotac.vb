' Prints two zone sections of a report onto the page of a PrintPageEventArgs.
' SubDrawCGopremaUredjajiZaZonu draws section "1.8" from FormInputCG.DataGridViewOpremaUredjajiCG,
' and SubDrawCGOmotacZaZonu draws sections "2." and "2.1" from FormInputCG.DataGridViewOmotacCG.
' Each places text on rows of height f below Ystart, keeping the current row in a local RBR
' counter and the x positions of its columns in a local Xline array. Both call SubFontCG before
' drawing text, build their fonts from CurrentFont and CurrentFontSize1, break long cell values
' into two lines and cut the zone description from FormInputCG into fixed-width pieces, then
' finish with SubDrawObvivelHeader.
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint


    ''' <summary>
    ''' Draws an optional frame, headings, one line of values per grid row and the description. Row
    ''' r lands at y = Ystart + f*r. Any runtime error jumps to the handler at the end, which shows
    ''' the error number in a message box and leaves the page unfinished.
    ''' </summary>
    Public Sub SubDrawCGopremaUredjajiZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo ErrorSubDrawCGopremaUredjajiZaZonu
        ' Declared As Object, so the Item, RowCount and ColumnCount calls on it are late-bound.
        Dim DataGridView As Object
        Dim g As System.Drawing.Graphics
        Dim PrintLine As Integer
        Dim PrintLine2 As Integer
        Dim CenterLine As Integer
        Dim CenterLine1 As Integer
        Dim ColumnCount As Integer
        Dim i As Integer
        Dim j As Integer
        Dim Xmax As Integer
        Dim UkupnoVrednosti As Integer
        ' Only indexes 0 to 4 are set; the other entries stay 0.
        Dim Xline As Integer() = New Integer(10) {}
        Xline(0) = 10
        Xline(1) = 100
        Xline(2) = 250
        Xline(3) = 520
        Xline(4) = 790
        Dim Vrednost As String()
        Dim Vrednost1 As String()
        Vrednost = New String(6) {}
        Vrednost1 = New String(6) {}
        DataGridView = FormInputCG.DataGridViewOpremaUredjajiCG
        Dim Tekst As String = ""
        'redna tacka
        Dim RBR As Decimal = 0
        ' Rules are offset 8 units beside a column x and 8 units above a row y, so they frame the
        ' text drawn at that point.
        PrintLine = 8
        PrintLine2 = 8
        g = e.Graphics


        ' The frame is optional. Its horizontal rules fall on rows 0, 2, 4, 6, 8 and 12, from x =
        ' 92 (Xline(1) - 8) to x = 798 (Xline(4) + 8). The rule on row 2 is drawn twice: once by
        ' the loop and once through pozicija + 1.
        If FormPrint.DrawGridCGboolean = True Then
            CenterLine = 4
            CenterLine1 = 1
            ColumnCount = 12
            Dim pozicija As Integer = 1
            Dim Umanjenje As Integer = 4
            ' ColumnCount - Umanjenje is 8, so i takes the values 0, 2, 4, 6 and 8.
            For i = 0 To ColumnCount - Umanjenje Step 2
                g.DrawLine(Pens.Gray, Xline(CenterLine1) - PrintLine, Ystart + f * i - PrintLine2, Xline(CenterLine) + PrintLine, Ystart + f * i - PrintLine2)

            Next
            g.DrawLine(Pens.Gray, Xline(CenterLine1) - PrintLine, Ystart + f * (pozicija + 1) - PrintLine2, Xline(CenterLine) + PrintLine, Ystart + f * (pozicija + 1) - PrintLine2)

            g.DrawLine(Pens.Gray, Xline(CenterLine1) - PrintLine, Ystart + f * ColumnCount - PrintLine2, Xline(CenterLine) + PrintLine, Ystart + f * ColumnCount - PrintLine2)



            ' The left and right borders run the full height, from row 0 to row 12.
            g.DrawLine(Pens.Gray, Xline(CenterLine1) - PrintLine, Ystart + f * 0 - PrintLine2, Xline(CenterLine1) - PrintLine, Ystart + f * ColumnCount - PrintLine2)
            g.DrawLine(Pens.Gray, Xline(CenterLine) + PrintLine, Ystart + f * 0 - PrintLine2, Xline(CenterLine) + PrintLine, Ystart + f * ColumnCount - PrintLine2)
            ' Only i = 2 and i = 3 run here. The rule at x = 242 goes from row 2 down to row 12
            ' and so reaches the description area. The rule at x = 512 stops at row 8 (ColumnCount
            ' - 4), the bottom of the values block.
            For i = CenterLine1 + 1 To CenterLine - 1
                If i = 2 Then
                    g.DrawLine(Pens.Gray, Xline(i) - PrintLine, Ystart + f * 2 - PrintLine2, Xline(i) - PrintLine, Ystart + f * ColumnCount - PrintLine2)

                Else
                    g.DrawLine(Pens.Gray, Xline(i) - PrintLine, Ystart + f * (pozicija + 1) - PrintLine2, Xline(i) - PrintLine, Ystart + f * (ColumnCount - 4) - PrintLine2)
                End If
            Next
        End If

        ' Called before any text is drawn; every font below is built from CurrentFont and
        ' CurrentFontSize1.
        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        Tekst = OpremaUredjaji(FormIntro.Jezik)
        e.Graphics.DrawString("1.8  " + Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * RBR)

        ' RBR is Decimal, so these fractional steps place the column heads at row 1.4, the units
        ' at 2.4 and the two row labels at 3.9 and 5.9.
        RBR = RBR + 1.4
        Tekst = InstalisanaSnaga(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(2), Ystart + f * RBR)
        Tekst = JednovremenaSnaga(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(3), Ystart + f * RBR)

        RBR += 1
        Tekst = "[W/m2]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(2), Ystart + f * RBR)
        Tekst = "[W/m2]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(3), Ystart + f * RBR)
        RBR = RBR + 1.5
        Tekst = OpremaUredjaji(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(1), Ystart + f * RBR)
        RBR += 2
        Tekst = PumpeVentilatoriOstalo(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(1), Ystart + f * RBR)
        ' A cell value of up to 30 characters prints on one line, and one of 31 to 60 characters
        ' on two; longer values are not drawn. The description is cut every 90 characters.
        UkupnoVrednosti = 30
        Xmax = 90
        ' Stepping back from 5.9 to 3.4 puts value row j at 3.4 + 2j + 0.5. That gives rows 3.9
        ' and 5.9, level with the two labels.
        RBR = RBR - 2.5
        Dim FontVrednost As New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)
        For j = 0 To DataGridView.rowcount - 1
            ' Grid column i prints at Xline(i + 1), so column 1 goes to x = 250 and column 2 to x
            ' = 520. Column 0 is never printed.
            For i = 1 To DataGridView.ColumnCount - 1
                Vrednost(i) = DataGridView.Item(i, j).Value
                If Len(Vrednost(i)) <= UkupnoVrednosti Then
                    e.Graphics.DrawString(Vrednost(i), FontVrednost, Brushes.Black, Xline(i + 1), Ystart + f * (RBR + 0.5))
                End If
                ' The first 30 characters go on row RBR and the rest one row lower, so a split
                ' value starts half a row above a single-line one. RBR is restored afterwards so
                ' the next column lines up.
                If Len(Vrednost(i)) > UkupnoVrednosti And Len(Vrednost(i)) <= UkupnoVrednosti * 2 Then
                    Vrednost1(1) = Mid(Vrednost(i), 1, UkupnoVrednosti)
                    Vrednost1(2) = Mid(Vrednost(i), UkupnoVrednosti + 1, UkupnoVrednosti)
                    e.Graphics.DrawString(Vrednost1(1), FontVrednost, Brushes.Black, Xline(i + 1), Ystart + f * RBR)
                    RBR += 1
                    e.Graphics.DrawString(Vrednost1(2), FontVrednost, Brushes.Black, Xline(i + 1), Ystart + f * RBR)
                    RBR -= 1
                End If
            Next
            ' Each grid row takes two rows of the page.
            RBR = RBR + 2

        Next
        FontVrednost.Dispose()
        ' After two data rows RBR is 7.4, so the comment label and the first description piece
        ' share that row.
        Tekst = Komentar(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(1), Ystart + f * RBR)
        Tekst = FormInputCG.OpremaUredjajiCGopis
        ' At most one of the four ranges below matches. Text of up to 90 characters prints whole;
        ' 91 to 360 characters are cut with Mid into 90-character pieces, one per row; anything
        ' longer prints nothing. For example, 200 characters give pieces of 90, 90 and 20
        ' characters on three rows.
        If Len(Tekst) <= Xmax Then '  textima duzine manje od 
            e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
        End If


        If Len(Tekst) > Xmax And Len(Tekst) <= Xmax * 2 Then


            Vrednost(1) = Mid(Tekst, 1, Xmax)
            ' Mid stops at the end of the string, so the last piece holds whatever remains even
            ' when the length passed is larger.
            Vrednost(2) = Mid(Tekst, Xmax + 1, Len(Tekst) - Xmax)

            For i = 1 To 2

                e.Graphics.DrawString(Vrednost(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
                RBR = RBR + 1


            Next
        End If
        If Len(Tekst) > Xmax * 2 And Len(Tekst) <= Xmax * 3 Then
            Vrednost(1) = Mid(Tekst, 1, Xmax)
            Vrednost(2) = Mid(Tekst, Xmax + 1, Xmax)
            Vrednost(3) = Mid(Tekst, Xmax * 2 + 1, Len(Tekst) - Xmax)

            For i = 1 To 3

                e.Graphics.DrawString(Vrednost(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
                RBR = RBR + 1


            Next
        End If
        If Len(Tekst) > Xmax * 3 And Len(Tekst) <= Xmax * 4 Then
            Vrednost(1) = Mid(Tekst, 1, Xmax)
            Vrednost(2) = Mid(Tekst, Xmax + 1, Xmax)
            Vrednost(3) = Mid(Tekst, Xmax * 2 + 1, Xmax)
            Vrednost(4) = Mid(Tekst, Xmax * 3 + 1, Len(Tekst) - Xmax)

            For i = 1 To 4

                e.Graphics.DrawString(Vrednost(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
                RBR = RBR + 1


            Next
        End If

        ' The page header and page number are drawn after the body.
        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)
        ' Keeps the normal path out of the error handler.
        Exit Sub
ErrorSubDrawCGopremaUredjajiZaZonu:
        MsgBox("ErrorSubDrawCGopremaUredjajiZaZonu  " & Err.Number)
    End Sub
    ''' <summary>
    ''' Draws section 2: a title, the 2.1 heading row with ID, U, Umax and Utb heads, one ruled band
    ''' per grid record, vertical column rules and the description. Unlike the sub above, it has no
    ''' error handler and draws no page number.
    ''' </summary>
    Public Sub SubDrawCGOmotacZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        Dim pll2 As Integer
        Dim g As System.Drawing.Graphics
        Dim PrintLine As Integer
        Dim PrintLine2 As Integer
        Dim i As Integer
        ' Xline(8) and Xline(9) are both 790; Xline(9) only supplies the right end of the
        ' horizontal rules, at x = 798.
        Dim Xline As Integer() = New Integer(10) {}
        Xline(0) = 10
        Xline(1) = 100
        Xline(2) = 120
        Xline(3) = 340
        Xline(4) = 460
        Xline(5) = 550
        Xline(6) = 630
        Xline(7) = 710
        Xline(8) = 790
        Xline(9) = 790
        Dim Vrednost As String()
        Dim Vrednost1 As String()
        Dim DataGridView As Object
        Vrednost = New String(6) {}
        Vrednost1 = New String(6) {}
        DataGridView = FormInputCG.DataGridViewOmotacCG
        g = e.Graphics
        PrintLine = 8
        PrintLine2 = 8
        Dim Tekst As String = ""
        ' RBR is Integer here, so every step is a whole row.
        Dim RBR As Integer = 0
        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        Tekst = EnergetskeKarakteristikeZone(FormIntro.Jezik)

        e.Graphics.DrawString("2.  " + Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * RBR)
        RBR = RBR + 2

        g.DrawLine(Pens.Gray, Xline(1) - PrintLine, Ystart + f * RBR - PrintLine2, Xline(9) + PrintLine, Ystart + f * RBR - PrintLine2)
        Tekst = KarakteristikeElemenataOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString("2.1  " + Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + f * RBR)
        e.Graphics.DrawString("ID", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(3), Ystart + f * RBR)
        e.Graphics.DrawString("U [W/m²K]", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(4) - 5, Ystart + f * RBR)
        e.Graphics.DrawString("Umax [W/m²K]", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(5) - 5, Ystart + f * RBR)
        e.Graphics.DrawString("Utb [W/m²K]", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(6) - 5, Ystart + f * RBR)

        RBR = RBR + 2
        g.DrawLine(Pens.Gray, Xline(1) - PrintLine, Ystart + f * RBR - PrintLine2, Xline(9) + PrintLine, Ystart + f * RBR - PrintLine2)
        Dim Redni As Integer
        Dim UkupnoVrednosti As Integer
        Dim Xmax As Integer
        UkupnoVrednosti = 32
        Xmax = 100
        Dim Vrednost_prethodna As String = ""
        Dim Vrednost_sledeca As String = ""
        Dim FontVrednost As New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)
        ' Reading stops at the first record whose column 1 gives 0 under Val, so an empty, zero or
        ' non-numeric entry ends the table.
        For Redni = 0 To DataGridView.rowcount - 1
            If Val(DataGridView.item(1, Redni).value) = 0 Then
                Exit For
            End If
            For i = 1 To 6
                ' Column 2 is left blank when this record's column 0 equals the previous record's
                ' column 0. Consecutive records sharing that key therefore show the column 2 text
                ' only once.
                If Redni > 0 And i = 2 Then
                    Vrednost_prethodna = DataGridView.item(0, Redni).value
                    Vrednost_sledeca = DataGridView.item(0, Redni - 1).value
                    If Vrednost_prethodna = Vrednost_sledeca Then
                        Continue For
                    End If
                End If
                ' Column 1 always prints as a dash; columns 2 to 6 come from the grid and print at
                ' Xline(2) to Xline(6).
                If i = 1 Then
                    Vrednost(i) = "-"
                Else
                    Vrednost(i) = DataGridView.Item(i, Redni).Value
                End If
                If Len(Vrednost(i)) <= UkupnoVrednosti Then
                    e.Graphics.DrawString(Vrednost(i), FontVrednost, Brushes.Black, Xline(i), Ystart + f * RBR)
                End If
                ' Values of 33 to 64 characters are split into two lines, both raised 10 units so
                ' the pair sits within the record's two-row band. Longer values are skipped.
                If Len(Vrednost(i)) > UkupnoVrednosti And Len(Vrednost(i)) <= UkupnoVrednosti * 2 Then
                    Vrednost1(1) = Mid(Vrednost(i), 1, UkupnoVrednosti)
                    Vrednost1(2) = Mid(Vrednost(i), UkupnoVrednosti + 1, UkupnoVrednosti)
                    e.Graphics.DrawString(Vrednost1(1), FontVrednost, Brushes.Black, Xline(i), Ystart + f * RBR - 10)

                    RBR += 1
                    e.Graphics.DrawString(Vrednost1(2), FontVrednost, Brushes.Black, Xline(i), Ystart + f * RBR - 10)
                    RBR -= 1
                End If
            Next
            ' Each record takes two rows and gets a rule beneath it. With three records, they
            ' print at rows 4, 6 and 8, rules fall at 6, 8 and 10, and RBR ends at 10.
            RBR = RBR + 2
            g.DrawLine(Pens.Gray, Xline(1) - PrintLine, Ystart + f * RBR - PrintLine2, Xline(9) + PrintLine, Ystart + f * RBR - PrintLine2)

        Next
        FontVrednost.Dispose()
        ' Vertical rules run from the last rule up to row 2. Columns 1 and 3 to 7 get a rule at
        ' Xline(i) - 8, and column 2 gets none. For i = 8, pll2 flips to -1, putting that rule at
        ' 790 + 8 = 798, flush with the right end of the horizontal rules.
        For i = 1 To 8
            If i = 2 Then
            Else
                If i = 8 Then
                    pll2 = -1
                Else
                    pll2 = 1
                End If
                g.DrawLine(Pens.Gray, Xline(i) - PrintLine * pll2, Ystart + f * RBR - PrintLine2, Xline(i) - PrintLine * pll2, Ystart + f * 2 - PrintLine2)
            End If
        Next
        ' After two rows of space, the comment label prints, and the description starts one row
        ' below it.
        RBR = RBR + 2

        Tekst = Komentar(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xline(1), Ystart + f * RBR)
        RBR += 1
        Tekst = FormInputCG.OmotacCGopis
        ' Clears entries left over from the table loop before the array is reused for description
        ' pieces.
        For i = 0 To 6
            Vrednost(i) = ""
        Next
        ' Same cutting as above, but with Xmax = 100. Up to 100 characters print whole; 101 to 400
        ' characters are split into 100-character rows; longer text prints nothing.
        If Len(Tekst) <= Xmax Then '  textima duzine manje od 
            e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
        End If


        If Len(Tekst) > Xmax And Len(Tekst) <= Xmax * 2 Then


            Vrednost(1) = Mid(Tekst, 1, Xmax)
            Vrednost(2) = Mid(Tekst, Xmax + 1, Len(Tekst) - Xmax)

            For i = 1 To 2

                e.Graphics.DrawString(Vrednost(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
                RBR += 1

            Next
        End If
        If Len(Tekst) > Xmax * 2 And Len(Tekst) <= Xmax * 3 Then
            Vrednost(1) = Mid(Tekst, 1, Xmax)
            Vrednost(2) = Mid(Tekst, Xmax + 1, Xmax)
            Vrednost(3) = Mid(Tekst, Xmax * 2 + 1, Len(Tekst) - Xmax)

            For i = 1 To 3

                e.Graphics.DrawString(Vrednost(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
                RBR += 1

            Next
        End If
        If Len(Tekst) > Xmax * 3 And Len(Tekst) <= Xmax * 4 Then
            Vrednost(1) = Mid(Tekst, 1, Xmax)
            Vrednost(2) = Mid(Tekst, Xmax + 1, Xmax)
            Vrednost(3) = Mid(Tekst, Xmax * 2 + 1, Xmax)
            Vrednost(4) = Mid(Tekst, Xmax * 3 + 1, Len(Tekst) - Xmax)

            For i = 1 To 4

                e.Graphics.DrawString(Vrednost(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xline(2), Ystart + f * RBR)
                RBR += 1

            Next
        End If

        ' Only the page header is drawn after the body.
        SubDrawObvivelHeader(sender, e)
    End Sub
End Module
