' Prints one zone's distribution-and-regulation table onto a print page. It can draw a gray grid,
' then a title, column headings, and five system blocks (Grijanje, Ventilacija, Hladjenje,
' Ventilacija, STV), each with a Tip and an Efikasnost sub-row. It then fills in the cell values
' from FormInputCG.DataGridViewRazvodRegulacijaCG and adds a wrapped comment. Every vertical
' position is Ystart plus f times a row counter, RedniBroj, which is advanced and rewound so that
' labels and grid values land on the same rows. Horizontal positions come from the X1 column
' table, and the font name and size come from SubFontCG and the module's CurrentFont and
' CurrentFontSize1.
Partial Module ModulePrint

    Public Sub SubDrawCGRazvodRegulacijaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        On Error GoTo L0

        Dim i, j, x, Y As Integer
        ' X1 holds the pixel x of each table column: index 1 is the system-name column, 2 the
        ' Tip/Efikasnost label column, 3 and up the value columns, and X1(7) also marks the grid's
        ' right edge.
        Dim X1(0 To 10) As Integer
        Dim g As Graphics
        Dim FontRegular, FontBold As Font
        X1(0) = 10 'total Xstart
        X1(1) = 100
        X1(2) = 170
        X1(3) = 250
        X1(4) = 430
        X1(5) = 610
        X1(6) = 700
        X1(7) = 790

        Dim Len10 As Integer 'za broj znamenaka
        Dim Red1 As Integer 'nakon vildele linija unesi za label komentara

        Dim xCount As Integer
        Dim DataGridViewCGgradjevinskiL As Object
        Dim RazvodRegulacijaCGopisS As String
        Dim RedniBroj As Decimal
        Dim FontSize = 8
        Dim FontSizePlus = 8
        g = e.Graphics
        Dim LineSpacing As Decimal
        LineSpacing = 0.45

        Dim X2(0 To 6) As String
        Dim X2b(0 To 6) As String
        DataGridViewCGgradjevinskiL = FormInputCG.DataGridViewRazvodRegulacijaCG
        RazvodRegulacijaCGopisS = ""
        RedniBroj = 0
        ' The grid spans 28 rows of height f, and each line is drawn FontSizePlus pixels above its
        ' row so it sits above the text on that row.
        If FormPrint.DrawGridCGboolean = True Then
            xCount = 7


            Red1 = 1
            x = 28
            Y = Red1 * 1


            Len10 = 4
            ' Full-width rules at rows 0, 4, 8 … 24 split the table into seven four-row blocks:
            ' the header (0–4), five system blocks (4–24) and the comment block (24–28).
            For i = 0 To x - Len10 Step Len10
                g.DrawLine(Pens.Gray, X1(Y) - FontSize, Ystart + f * i - FontSizePlus, X1(xCount) + FontSize, Ystart + f * i - FontSizePlus)
            Next i
            g.DrawLine(Pens.Gray, X1(Y) - FontSize, Ystart + f * (Red1 + 1) - FontSizePlus, X1(xCount) + FontSize, Ystart + f * (Red1 + 1) - FontSizePlus)
            ' Rules at rows 6, 10 … 22 start at X1(2), not X1(1), so each system block is halved
            ' into its Tip and Efikasnost sub-rows without crossing the system-name column.
            For i = 2 To x - Len10 Step Len10
                g.DrawLine(Pens.Gray, X1(Y + 1) - FontSize, Ystart + f * i - FontSizePlus, X1(xCount) + FontSize, Ystart + f * i - FontSizePlus)
            Next i

            g.DrawLine(Pens.Gray, X1(Y) - FontSize, Ystart + f * (x) - FontSizePlus, X1(xCount) + FontSize, Ystart + f * (x) - FontSizePlus)

            g.DrawLine(Pens.Gray, X1(Y) - FontSize, Ystart + f * 0 - FontSizePlus, X1(Y) - FontSize, Ystart + f * (x) - FontSizePlus)
            g.DrawLine(Pens.Gray, X1(xCount) + FontSize, Ystart + f * 0 - FontSizePlus, X1(xCount) + FontSize, Ystart + f * x - FontSizePlus)
            ' X1(2) is ruled from row 4 to the bottom so it also separates the comment label,
            ' while X1(3) to X1(5) run only from row 2 to row 24, leaving the title band and
            ' comment band open.
            For Y = 2 To 5
                If Y = 2 Then
                    g.DrawLine(Pens.Gray, X1(Y) - FontSize, Ystart + f * 4 - FontSizePlus, X1(Y) - FontSize, Ystart + f * (x) - FontSizePlus)
                Else
                    g.DrawLine(Pens.Gray, X1(Y) - FontSize, Ystart + f * (Red1 + 1) - FontSizePlus, X1(Y) - FontSize, Ystart + f * (x - 4) - FontSizePlus)
                End If
            Next Y
        End If

        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        FontRegular = New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
        FontBold = New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Razvod(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.Regulacija(FormIntro.Jezik) & ", TUZ/TM "
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, Xstart, Ystart + f * RedniBroj)
        ' 1.9 puts the headings just under the row-2 rule; the next +2 gives 3.9, the first system
        ' label just under the row-4 rule.
        RedniBroj = RedniBroj + 1.9
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Razvod(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(3), Ystart + f * RedniBroj)
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Regulacija(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(4), Ystart + f * RedniBroj)
        RazvodRegulacijaCGopisS = "TUZ/TM"
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(5), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 2

        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Grijanje(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(1), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 4
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(1), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 4
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(1), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 4
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(1), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 4
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.STV(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(1), Ystart + f * RedniBroj)

        ' After STV the counter is 19.9, and 19.9 − 18 = 1.9, so each pass's first +2 gives 3.9,
        ' 7.9 … matching the system labels, with Efikasnost two rows lower; the loop ends at 21.9.
        RedniBroj = RedniBroj - 18
        For j = 1 To 5
            RedniBroj = RedniBroj + 2
            RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Tip(FormIntro.Jezik)
            e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(2), Ystart + f * RedniBroj)
            RedniBroj = RedniBroj + 2
            RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Efikasnost(FormIntro.Jezik)
            e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(2), Ystart + f * RedniBroj)
        Next j

        Dim N1 As Integer = 28 'Maximum slova za X2
        Dim N2 As Integer = 100
        ' 21.9 − 18.5 = 3.4, so a one-line value drawn at +0.5 sits at 3.9 beside the Tip label,
        ' while a two-line value uses 3.4 and 4.4 around it.
        RedniBroj = RedniBroj - 18.5
        ' Each grid row advances two rows, so grid row 0 is Grijanje Tip, row 1 Grijanje
        ' Efikasnost, and so on; y is the same variable as Y because VB names ignore case. Column
        ' j is drawn at X1(j + 1), so column 2 lands at X1(3).
        For y = 0 To DataGridViewCGgradjevinskiL.rowcount - 1
            For j = 2 To DataGridViewCGgradjevinskiL.ColumnCount - 1
                X2(j) = DataGridViewCGgradjevinskiL.Item(j, y).Value
                ' A value of up to 28 characters fits one line, and 29 to 56 characters are split
                ' at character 28 (a 40-character value prints characters 1–28, then 29–40 on the
                ' next row). Longer values match neither branch and are not drawn.
                If Len(X2(j)) <= N1 Then
                    e.Graphics.DrawString(X2(j), FontBold, Brushes.Black, X1(j + 1), Ystart + f * (RedniBroj + 0.5))
                End If
                If Len(X2(j)) > N1 And Len(X2(j)) <= N1 * 2 Then
                    X2b(1) = Mid(X2(j), 1, N1)
                    X2b(2) = Mid(X2(j), N1 + 1, N1)
                    e.Graphics.DrawString(X2b(1), FontBold, Brushes.Black, X1(j + 1), Ystart + f * (RedniBroj))
                    RedniBroj = RedniBroj + 1
                    e.Graphics.DrawString(X2b(2), FontBold, Brushes.Black, X1(j + 1), Ystart + f * (RedniBroj))
                    ' The counter is stepped back so the second line does not shift the fixed +2
                    ' step per grid row.
                    RedniBroj = RedniBroj - 1
                End If
            Next j
            RedniBroj = RedniBroj + 2
        Next y

        ' After ten grid rows the counter is 3.4 + 20 = 23.4, and +0.5 makes 23.9, inside the
        ' comment block below the row-24 rule.
        RedniBroj = RedniBroj + 0.5
        RazvodRegulacijaCGopisS = JezikNamespace.ModuleJezik.Komentar(FormIntro.Jezik)
        e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontRegular, Brushes.Black, X1(1), Ystart + f * RedniBroj)

        RazvodRegulacijaCGopisS = FormInputCG.RazvodRegulacijaCGopis
        ' The comment is printed beside its label at X1(2) in 100-character lines, one row apart,
        ' for up to four lines; each length range below picks one branch.
        If Len(RazvodRegulacijaCGopisS) <= N2 Then
            e.Graphics.DrawString(RazvodRegulacijaCGopisS, FontBold, Brushes.Black, X1(2), Ystart + f * RedniBroj)
        End If

        If Len(RazvodRegulacijaCGopisS) > N2 And Len(RazvodRegulacijaCGopisS) <= N2 * 2 Then
            X2(1) = Mid(RazvodRegulacijaCGopisS, 1, N2)
            X2(2) = Mid(RazvodRegulacijaCGopisS, N2 + 1, Len(RazvodRegulacijaCGopisS) - N2)
            For j = 1 To 2
                e.Graphics.DrawString(X2(j), FontBold, Brushes.Black, X1(2), Ystart + f * (RedniBroj))
                RedniBroj = RedniBroj + 1
            Next j
        End If

        If Len(RazvodRegulacijaCGopisS) > N2 * 2 And Len(RazvodRegulacijaCGopisS) <= N2 * 3 Then
            X2(1) = Mid(RazvodRegulacijaCGopisS, 1, N2)
            X2(2) = Mid(RazvodRegulacijaCGopisS, N2 + 1, N2)
            ' Mid returns only the characters that remain, so a 250-character comment prints
            ' characters 1–100, 101–200 and 201–250.
            X2(3) = Mid(RazvodRegulacijaCGopisS, N2 * 2 + 1, Len(RazvodRegulacijaCGopisS) - N2)
            For j = 1 To 3
                e.Graphics.DrawString(X2(j), FontBold, Brushes.Black, X1(2), Ystart + f * (RedniBroj))
                RedniBroj = RedniBroj + 1
            Next j
        End If

        If Len(RazvodRegulacijaCGopisS) > N2 * 3 And Len(RazvodRegulacijaCGopisS) <= N2 * 4 Then
            X2(1) = Mid(RazvodRegulacijaCGopisS, 1, N2)
            X2(2) = Mid(RazvodRegulacijaCGopisS, N2 + 1, N2)
            X2(3) = Mid(RazvodRegulacijaCGopisS, N2 * 2 + 1, N2)
            X2(4) = Mid(RazvodRegulacijaCGopisS, N2 * 3 + 1, Len(RazvodRegulacijaCGopisS) - N2)
            For j = 1 To 4
                e.Graphics.DrawString(X2(j), FontBold, Brushes.Black, X1(2), Ystart + f * (RedniBroj))
                RedniBroj = RedniBroj + 1
            Next j
        End If


        ' Both fonts are created for this call alone and are released here on the normal path.
        FontRegular.Dispose()
        FontBold.Dispose()
        Exit Sub
' Any runtime error after On Error jumps here, skipping the rest of the page. Whichever fonts were
' already created are disposed, and the error number is shown.
L0:
        If Not FontRegular Is Nothing Then FontRegular.Dispose()
        If Not FontBold Is Nothing Then FontBold.Dispose()
        MsgBox("ErrorSubDrawCGRazvodRegulacijaZaZonu  " & Err.Number)
    End Sub

End Module
