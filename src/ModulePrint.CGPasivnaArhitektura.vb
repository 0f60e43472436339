' Draws section 1.4, the passive architecture table for a zone, onto a print page. It adds an
' optional gray grid, localized labels, the first-row values of FormInputCG.DataGridViewPasivnaCG
' and a wrapped description from FormInputCG.PasivnaCgOpis. Vertical position is kept in MergeLine
' as a row count, so each item sits at Ystart + f * MergeLine, with f as the row height.
' Horizontal positions come from the fixed tabulator array. Labels come from language functions
' called with FormIntro.Jezik. Any runtime error stops drawing and shows a message box with the
' error number.
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

    ''' <summary>
    ''' Rows used are: title on 0, Fc label on 2, shading-type labels on 4, the sun protection label
    ''' and grid values on 6 (7 for a wrapped value), and the comment from 8 downward; Xstart
    ''' positions only the title.
    ''' </summary>
    Public Sub SubDrawCGpasivnaArhitekturaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Taj dio ispisuje tabelu GC pasivna arhitektura za zonu
        On Error GoTo err_

        Dim i As Integer, j As Integer, k As Integer, ii As Integer
        Dim leftgridborder As Integer, rightgridborder As Integer
        Dim BrojRedovaTabeleMax As Integer

        Dim MaxVelicinaFonta As Integer


        ' Fixed x positions in page units: index 1 is the left table edge, 2 to 7 are the column
        ' starts and 8 is the right edge, so value column i is drawn at tabulator(i + 1).
        Dim tabulator(10) As Integer
        tabulator(00) = 10
        tabulator(01) = 100
        tabulator(02) = 200
        tabulator(03) = 300
        tabulator(04) = 400
        tabulator(05) = 500
        tabulator(06) = 600
        tabulator(07) = 700
        tabulator(08) = 790


        Dim Izgled(6) As String
        Dim IzgledNiz(6) As String

        Dim MatricaInputCG As Object = FormInputCG.DataGridViewPasivnaCG
        Dim ddd As String
        ddd = ""

        Dim MergeLine As Decimal
        MergeLine = 0

        ' Grid lines are shifted 8 units left, right and up from the text anchors so the text sits
        ' inside its cell.
        leftgridborder = 8                                           ' koliki razmak od tacke font mjerenja
        rightgridborder = 8                                          ' koliki razmak od tacke font mjerenja

        Dim g As Graphics
        g = e.Graphics

        Dim LineDistanceFactor As Decimal                           'Razmak izmedju linija
        LineDistanceFactor = 4.5 / 10

        ' With i stepping 0, 2, 4, 6, 8 and f = 20, the horizontal lines fall at Ystart - 8, +32,
        ' +72, +112 and +152.
        If FormPrint.DrawGridCGboolean Then
            'Display the grid lines.
            For i = 0 To 8 Step 2
                g.DrawLine(Pens.Gray, tabulator(1) - leftgridborder, Ystart + (f * i) - rightgridborder, tabulator(8) + rightgridborder, Ystart + (f * i) - rightgridborder)
            Next i

            BrojRedovaTabeleMax = 12

            ' The bottom border at row 12 leaves room for the comment's wrapped lines below row 8.
            g.DrawLine(Pens.Gray, tabulator(1) - leftgridborder, Ystart + (f * BrojRedovaTabeleMax) - rightgridborder, tabulator(8) + rightgridborder, Ystart + (f * BrojRedovaTabeleMax) - rightgridborder)                        'Donja linija

            g.DrawLine(Pens.Gray, tabulator(1) - leftgridborder, Ystart + (f * 0) - rightgridborder, tabulator(1) - leftgridborder, Ystart + (f * BrojRedovaTabeleMax) - rightgridborder)
            g.DrawLine(Pens.Gray, tabulator(8) + leftgridborder, Ystart + (f * 0) - rightgridborder, tabulator(8) + leftgridborder, Ystart + (f * BrojRedovaTabeleMax) - rightgridborder)

            ' Column 2's divider runs from row 2 to row 12, but dividers 3 to 7 run only from row
            ' 4 to row 8, so the Fc header spans the shading columns and the comment area has a
            ' single divider.
            For i = 2 To 7 Step 1
                If i = 2 Then
                    g.DrawLine(Pens.Gray, tabulator(i) - leftgridborder, Ystart + (f * 2) - rightgridborder, tabulator(i) - leftgridborder, Ystart + (f * BrojRedovaTabeleMax) - rightgridborder)
                Else
                    g.DrawLine(Pens.Gray, tabulator(i) - leftgridborder, Ystart + (f * 4) - rightgridborder, tabulator(i) - leftgridborder, Ystart + (f * (BrojRedovaTabeleMax - 4)) - rightgridborder)        'Uspravne linije
                End If
            Next i
        End If

        ' Called before any text, because every string below uses CurrentFont and
        ' CurrentFontSize1.
        SubFontCG(FormPrint.PrintStyle, CurrentFont)

        ddd = PasivnaArhitektura(FormIntro.Jezik)
        ' Only the title uses Xstart; the other texts are placed by tabulator.
        e.Graphics.DrawString("1.4  " & ddd, New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, (Ystart + f * MergeLine))
        MergeLine += 2

        ddd = FaktorUmanjenjaSolarnihDobitaka(FormIntro.Jezik) & " Fc"
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(3), (Ystart + f * MergeLine))


        MergeLine += 2
        ddd = Nema(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(2), (Ystart + f * MergeLine))

        ' The five shading labels are all drawn on row 4, one per column from tabulator(3) to
        ' tabulator(7).
        ddd = Roletne(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(3), (Ystart + f * MergeLine))

        ddd = Venecijaneri(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(4), (Ystart + f * MergeLine))

        ddd = Zaluzine(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(5), (Ystart + f * MergeLine))

        ddd = Zavjese(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(6), (Ystart + f * MergeLine))

        ddd = Drugo(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(7), (Ystart + f * MergeLine))

        MergeLine += 2
        ddd = ZastitaOdSunca(FormIntro.Jezik)
        e.Graphics.DrawString(ddd, New Font(currentfont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(1), (Ystart + f * MergeLine))


        MaxVelicinaFonta = 18   'koliko ima slova

        '  Slova tabele
        'Display text for columns that are visible.
        i = 1 'to exclude column 0
        j = 0 'koj kolona
        ' k is the character limit for one line of a value cell, and ii is the per-line limit for
        ' the description.
        k = MaxVelicinaFonta 'koliko ima slova
        ii = 100                'max broj slova

        'Display only column headings.
        For i = 1 To MatricaInputCG.ColumnCount - 1
            IzgledNiz(i) = MatricaInputCG.Item(i, j).Value

            ' A carriage return at position 3 is replaced by a comma, so "12" & Chr(13) & "34"
            ' becomes "12,34".
            If instr(IzgledNiz(i), Chr(13)) = 3 Then    'Chr(13) je carrige return 
                IzgledNiz(i) = Mid(IzgledNiz(i), 1, 2) & "," & Mid(IzgledNiz(i), 4, Len(IzgledNiz(i)) - 3)
            End If

            If Len(IzgledNiz(i)) <= k Then
                e.Graphics.DrawString(IzgledNiz(i), New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(i + 1), (Ystart + f * MergeLine))
            End If
            ' A 25-character value is drawn as 18 characters on row 6 and 7 on row 7; a value
            ' longer than 36 characters is not drawn.
            If (Len(IzgledNiz(i)) > k) And (Len(IzgledNiz(i)) <= k * 2) Then
                Izgled(1) = Mid(IzgledNiz(i), 1, k)
                Izgled(2) = Mid(IzgledNiz(i), k + 1, k)

                e.Graphics.DrawString(Izgled(1), New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(i + 1), (Ystart + f * MergeLine))

                MergeLine = MergeLine + 1

                e.Graphics.DrawString(Izgled(2), New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(i + 1), (Ystart + f * MergeLine))

                ' Restoring MergeLine keeps every column's first line on the same row.
                MergeLine = MergeLine - 1
            End If
        Next

        ' The comment starts on row 8, whatever wrapping happened above.
        MergeLine += 2

        ddd = ModuleJezik.KratakKomentar((FormIntro.Jezik))
        e.Graphics.DrawString(ddd, New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Regular), Brushes.Black, tabulator(1), (Ystart + f * MergeLine))

        ddd = FormInputCG.PasivnaCgOpis

        ' The description wraps in 100-character lines, one row each, up to 400 characters; longer
        ' text is not drawn. An empty string is drawn as an empty line.
        If Len(ddd) <= ii Then
            e.Graphics.DrawString(ddd, New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(2), (Ystart + f * MergeLine))
        End If
        If (Len(ddd) > ii) And (Len(ddd) <= ii * 2) Then
            IzgledNiz(1) = Mid(ddd, 1, ii)
            IzgledNiz(2) = Mid(ddd, ii + 1, Len(ddd) - ii)
            For i = 1 To 2
                e.Graphics.DrawString(IzgledNiz(i), New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(2), (Ystart + f * MergeLine))
                MergeLine = MergeLine + 1
            Next
        End If
        ' For 250 characters the lines hold 100, 100 and 50 characters on rows 8, 9 and 10. Mid
        ' stops at the end of the string, so the third length may exceed what is left.
        If (Len(ddd) > ii * 2) And (Len(ddd) <= ii * 3) Then
            IzgledNiz(1) = Mid(ddd, 1, ii)
            IzgledNiz(2) = Mid(ddd, ii + 1, ii)
            IzgledNiz(3) = Mid(ddd, ii * 2 + 1, Len(ddd) - ii)
            For i = 1 To 3
                e.Graphics.DrawString(IzgledNiz(i), New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(2), (Ystart + f * MergeLine))
                MergeLine = MergeLine + 1
            Next
        End If
        If (Len(ddd) > ii * 3) And (Len(ddd) <= ii * 4) Then
            IzgledNiz(1) = Mid(ddd, 1, ii)
            IzgledNiz(2) = Mid(ddd, ii + 1, ii)
            IzgledNiz(3) = Mid(ddd, ii * 2 + 1, ii)
            IzgledNiz(4) = Mid(ddd, ii * 3 + 1, Len(ddd) - ii)

            For i = 1 To 4
                e.Graphics.DrawString(IzgledNiz(i), New Font(CurrentFont, ModulePrint.CurrentFontSize1, FontStyle.Bold), Brushes.Black, tabulator(2), (Ystart + f * MergeLine))
                MergeLine = MergeLine + 1
            Next
        End If
        Exit Sub
' Error handler reached through On Error; the sub ends after the message, so later items on this
' page are not drawn.
err_:
        MsgBox("ErrorSubDrawCGpasivnaArhitekturaZaZonu  " & Err.Number)
    End Sub


End Module
