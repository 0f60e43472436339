' Prints one page section for an energy generator table: an optional grey grid, translated
' headings and row labels, then the values from the generator grid on FormInputCG, and finally a
' free-text description. Every vertical position is Ystart + f * LinijaBr, so LinijaBr counts rows
' in units of f and is moved forward and back as each block is drawn. Column x positions come from
' the Xpos table, with the first data column starting at Xpos(2). The routine finishes by drawing
' the shared page header and the page number. Any runtime error ends drawing and shows a message
' with the error number.
Partial Module ModulePrint

    Public Sub SubDrawCGGeneratorEnergijeZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' If an error is raised anywhere below, control jumps to L0, so the rest of the page is
        ' not drawn.
        On Error GoTo L0
        Dim m As Integer
        Dim j As Integer
        Dim LeftMargin As Integer
        Dim TopMargin As Integer
        Dim g As System.Drawing.Graphics
        Dim Xpos(10) As Integer
        Dim k As Integer
        Dim l As Integer
        Dim n As Integer
        Dim TextIspisa As String
        ' Xpos(0) through Xpos(8) hold the fixed x positions of the table columns in page units;
        ' indexes 9 and 10 stay at zero.
        Xpos(0) = 10
        Xpos(1) = 100
        Xpos(2) = 200
        Xpos(3) = 360
        Xpos(4) = 440
        Xpos(5) = 520
        Xpos(6) = 600
        Xpos(7) = 700
        Xpos(8) = 790
        Dim PozicijaLista As Object
        Dim Tekst(6) As String
        Dim TekstNaziv(6) As String
        PozicijaLista = FormInputCG.DataGridViewGeneratorEnergijeCG
        TextIspisa = ""
        Dim LinijaBr As Decimal
        LinijaBr = 0.0
        LeftMargin = 8
        TopMargin = 8
        Dim Linija_1 As Integer
        g = e.Graphics
        Dim VisinaKratkeLinije As Integer
        VisinaKratkeLinije = 4
        Dim M_Dnevno_domacinstvo As Decimal = 0.45D
        ' The grid is drawn only when the print form's grid flag is set; its geometry is fixed and
        ' does not depend on how many data rows there are.
        If FormPrint.DrawGridCGboolean = True Then
            Linija_1 = 20
            k = 1
            l = 1
            n = 8
            ' m = 0, 2, …, 16 gives nine horizontal rules two rows apart. They span from Xpos(1) -
            ' 8 = 92 to Xpos(8) + 8 = 798.
            For m = 0 To 16 Step 2
                g.DrawLine(Pens.Gray, Xpos(l) - LeftMargin, Ystart + f * m - TopMargin, Xpos(n) + LeftMargin, Ystart + f * m - TopMargin)
            Next
            ' The bottom rule and the two outer borders run down to row 20, past the last regular
            ' rule at row 16, which leaves room for the description block.
            g.DrawLine(Pens.Gray, Xpos(l) - LeftMargin, Ystart + f * Linija_1 - TopMargin, Xpos(n) + LeftMargin, Ystart + f * Linija_1 - TopMargin)
            g.DrawLine(Pens.Gray, Xpos(l) - LeftMargin, Ystart + f * 0 - TopMargin, Xpos(l) - LeftMargin, Ystart + f * Linija_1 - TopMargin)
            g.DrawLine(Pens.Gray, Xpos(n) + LeftMargin, Ystart + f * 0 - TopMargin, Xpos(n) + LeftMargin, Ystart + f * Linija_1 - TopMargin)
            ' The interior dividers all start at row 4, below the title area. The divider left of
            ' Xpos(2) runs to row 20, beside the description. The others stop at row 16, at the
            ' end of the data rows.
            For m = l + 1 To n - 1
                If m = 2 Then
                    g.DrawLine(Pens.Gray, Xpos(m) - LeftMargin, Ystart + f * VisinaKratkeLinije - TopMargin, Xpos(m) - LeftMargin, Ystart + f * Linija_1 - TopMargin)
                Else
                    g.DrawLine(Pens.Gray, Xpos(m) - LeftMargin, Ystart + f * VisinaKratkeLinije - TopMargin, Xpos(m) - LeftMargin, Ystart + f * (Linija_1 - VisinaKratkeLinije) - TopMargin)
                End If
            Next
        End If
        ' This sets CurrentFont for the selected print style before any text is drawn.
        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        TextIspisa = JezikNamespace.ModuleJezik.TermotehnickiSistemi(FormIntro.Jezik)
        e.Graphics.DrawString("1.5  " & TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * LinijaBr)
        LinijaBr = LinijaBr + 2
        TextIspisa = JezikNamespace.ModuleJezik.GeneratorEnergije(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + f * LinijaBr)
        ' The column headings are drawn at row 3.4 (0 + 2 + 1.4), and the [kW] unit line below
        ' them at row 4.4.
        LinijaBr = LinijaBr + 1.4
        TextIspisa = JezikNamespace.ModuleJezik.Tip(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(2), Ystart + f * LinijaBr)
        TextIspisa = JezikNamespace.ModuleJezik.Efikasnost(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(3), Ystart + f * LinijaBr)
        TextIspisa = JezikNamespace.ModuleJezik.Klasa(FormIntro.Jezik) & " (A,B,C)"
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(4), Ystart + f * LinijaBr)
        TextIspisa = JezikNamespace.ModuleJezik.GrejnaSnaga(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(5), Ystart + f * LinijaBr)
        TextIspisa = JezikNamespace.ModuleJezik.RashladnaSnaga(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(6), Ystart + f * LinijaBr)
        TextIspisa = JezikNamespace.ModuleJezik.ElektricnaSnaga(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(7), Ystart + f * LinijaBr)
        LinijaBr = LinijaBr + 1
        TextIspisa = "[kW]"
        For m = 5 To 7
            e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(m), Ystart + f * LinijaBr)
        Next m
        ' The five row labels start at row 5.8 and are spaced 2 apart: 5.8, 7.8, 9.8, 11.8 and
        ' 13.8.
        LinijaBr = LinijaBr + 1.4

        TextIspisa = JezikNamespace.ModuleJezik.Grijanje(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(1), Ystart + f * LinijaBr)

        LinijaBr = LinijaBr + 2
        TextIspisa = JezikNamespace.ModuleJezik.Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(1), Ystart + f * LinijaBr)

        LinijaBr = LinijaBr + 2
        TextIspisa = JezikNamespace.ModuleJezik.Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(1), Ystart + f * LinijaBr)

        LinijaBr = LinijaBr + 2
        TextIspisa = JezikNamespace.ModuleJezik.Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(1), Ystart + f * LinijaBr)

        LinijaBr = LinijaBr + 2
        TextIspisa = JezikNamespace.ModuleJezik.STV(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(1), Ystart + f * LinijaBr)

        ' n is the line width for grid cells, and j is the line width for the description, both
        ' counted in characters.
        n = 24
        j = 100
        ' After the last label, LinijaBr is 13.8, so subtracting 8.5 gives 5.3. The first data row
        ' is drawn at 5.3 + 0.5 = 5.8, the same row as the first label. Each following row adds 2,
        ' matching the label spacing.
        LinijaBr = LinijaBr - 8.5
        For l = 0 To PozicijaLista.rowcount - 1
            ' Grid column 0 is not printed. Column k is drawn at Xpos(k + 1), so column 1 lands at
            ' 200, under the type heading.
            For k = 1 To (PozicijaLista.ColumnCount - 1)
                Tekst(k) = PozicijaLista.Item(k, l).Value

                If Len(Tekst(k)) <= n Then
                    e.Graphics.DrawString(Tekst(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(k + 1), Ystart + f * (LinijaBr + 0.5))
                End If
                ' Values of 25 to 48 characters are split at 24 characters. A 30-character value
                ' prints its first 24 characters and then the remaining 6 one row lower. LinijaBr
                ' is then put back, so the rest of the row stays aligned.
                If Len(Tekst(k)) > n And Len(Tekst(k)) <= n * 2 Then
                    TekstNaziv(1) = Mid(Tekst(k), 1, n)
                    TekstNaziv(2) = Mid(Tekst(k), n + 1, n)

                    e.Graphics.DrawString(TekstNaziv(1), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(k + 1), Ystart + f * LinijaBr)
                    LinijaBr = LinijaBr + 1
                    e.Graphics.DrawString(TekstNaziv(2), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(k + 1), Ystart + f * LinijaBr)
                    LinijaBr = LinijaBr - 1
                End If
            Next k
            ' The row advance of 2 happens once per grid row, after all of its cells are drawn.
            LinijaBr = LinijaBr + 2
        Next l

        ' By this point LinijaBr sits just below the last data row. The description label and its
        ' first line share that row.
        TextIspisa = JezikNamespace.ModuleJezik.KratakKomentar(FormIntro.Jezik)
        e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos(1), Ystart + f * LinijaBr)

        TextIspisa = FormInputCG.GeneratorEnergijeCGopis
        If Len(TextIspisa) <= j Then
            e.Graphics.DrawString(TextIspisa, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(2), Ystart + f * LinijaBr)
        End If
        ' Descriptions are wrapped into fixed 100-character pieces, cut by position and not at
        ' word boundaries. A 150-character text prints 100 characters and then 50, moving one row
        ' down after each piece.
        If Len(TextIspisa) > j And Len(TextIspisa) <= j * 2 Then
            Tekst(1) = Mid(TextIspisa, 1, j)
            Tekst(2) = Mid(TextIspisa, j + 1, Len(TextIspisa) - j)
            For k = 1 To 2
                e.Graphics.DrawString(Tekst(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(2), Ystart + f * LinijaBr)
                LinijaBr = LinijaBr + 1
            Next k
        End If
        ' For texts up to 300 characters, the last Mid reads from position 201. Its length
        ' argument is larger than what remains, and Mid returns only what remains.
        If Len(TextIspisa) > j * 2 And Len(TextIspisa) <= j * 3 Then
            Tekst(1) = Mid(TextIspisa, 1, j)
            Tekst(2) = Mid(TextIspisa, j + 1, j)
            Tekst(3) = Mid(TextIspisa, j * 2 + 1, Len(TextIspisa) - j)
            For k = 1 To 3
                e.Graphics.DrawString(Tekst(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(2), Ystart + f * LinijaBr)
                LinijaBr = LinijaBr + 1
            Next k
        End If
        If Len(TextIspisa) > j * 3 And Len(TextIspisa) <= j * 4 Then
            Tekst(1) = Mid(TextIspisa, 1, j)
            Tekst(2) = Mid(TextIspisa, j + 1, j)
            Tekst(3) = Mid(TextIspisa, j * 2 + 1, j)
            Tekst(4) = Mid(TextIspisa, j * 3 + 1, Len(TextIspisa) - j)
            For k = 1 To 4
                e.Graphics.DrawString(Tekst(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos(2), Ystart + f * LinijaBr)
                LinijaBr = LinijaBr + 1
            Next k
        End If
        ' The header and page number are drawn after the body on the same Graphics, once per call
        ' of this routine.
        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)
        ' Exit Sub keeps the normal path from falling through into the error handler.
        Exit Sub
L0:
        ' The message names this routine and shows Err().Number, which identifies the error that
        ' interrupted drawing.
        MsgBox("ErrorSubDrawCGGeneratorEnergijeZaZonu " & " " & Err().Number)
    End Sub
End Module
