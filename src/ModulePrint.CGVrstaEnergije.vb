' Draws the energy-type table section of a printed page and then the page header and page number.
' The table has energy sources as rows and the uses heating, ventilation, cooling and hot water as
' columns, and its cells come from the rows of FormInputCG.DataGridViewEnergijaCG. A free-text
' comment from FormInputCG.EnergijaCGopis follows the table. Vertical placement is a Decimal row
' counter br: each line is drawn at Ystart + f * br, so f is the height of one row unit. A gray
' grid is drawn first when FormPrint.DrawGridCGboolean is set.
Imports System.Drawing.Printing
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

#Region "ENERGY TOKEN"

    'CG   
    Public Sub SubDrawCGVrstaEnergijeZaZonu(sender As Object, e As PrintPageEventArgs, ByVal Xstart As Integer, _
                                                      ByVal Ystart As Integer, _
                                                      ByVal f As Integer)
        SubFont()

        Dim i As Integer
        Dim j As Integer
        Dim n As Integer
        Dim ff As System.Drawing.Graphics
        Dim ttt, nazivT As String
        Dim tak As String = vbCr
        Dim br As Decimal
        ' These are horizontal text positions. Index 1 holds the row labels, and indices 2 to 6
        ' hold the value columns, because grid column h is printed at Columns(h + 1). Index 7 is
        ' the right edge of the box.
        Dim Columns(10) As Integer : Columns(0) = 10 : Columns(1) = 100 : Columns(2) = 220 : Columns(3) = 330 : Columns(4) = 440 : Columns(5) = 550 : Columns(6) = 660 : Columns(7) = 750
        Dim TekstSub(20) As String
        Dim TekstSub1(20) As String
        Dim BB As Integer
        Dim B As Integer
        Dim a As Object
        ' The grid is held as Object, so RowCount, ColumnCount and Item below are resolved late,
        ' at run time.
        a = FormInputCG.DataGridViewEnergijaCG
        ttt = ""
        br = 0
        BB = 8
        B = 8

        ff = e.Graphics

        '================================================================================
        If FormPrint.DrawGridCGboolean Then
            ' Horizontal rules are drawn every 2 row units from 0 to 22. BB widens the box by 8
            ' units on each side, and B lifts each rule 8 units above the text baseline.
            For h As Integer = 0 To 22 Step 2
                ff.DrawLine(Pens.Gray, Columns(1) - BB, Ystart + f * h - B, Columns(7) + BB, Ystart + f * h - B)
            Next

            ' The bottom edge sits at row 26, which leaves a taller band from 22 to 26 for the
            ' comment text.
            Dim h2 As Integer = 2 * 13

            ff.DrawLine(Pens.Gray, Columns(1) - BB, Ystart + f * h2 - B, Columns(7) + BB, Ystart + f * h2 - B)
            ff.DrawLine(Pens.Gray, Columns(1) - BB, Ystart + f * 0 - B, Columns(1) - BB, Ystart + f * h2 - B)
            ff.DrawLine(Pens.Gray, Columns(7) + BB, Ystart + f * 0 - B, Columns(7) + BB, Ystart + f * h2 - B)

            For h As Integer = 2 To 6
                ' Only the separator at Columns(2) runs down to row 26. The comment is written
                ' from Columns(2), so this line divides it from its label. The other separators
                ' stop at row 22.
                If h = 2 Then
                    ff.DrawLine(Pens.Gray, Columns(h) - BB, Ystart + f * 2 - B, Columns(h) - BB, Ystart + f * 26 - B)
                Else
                    ff.DrawLine(Pens.Gray, Columns(h) - BB, Ystart + f * 2 - B, Columns(h) - BB, Ystart + f * 22 - B)
                End If
            Next
        End If
        '================================================================================

        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        Dim fontRegular As New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
        Dim fontBold As New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)

        ttt = VrsteEnergijeEnergentaZaGrijanjeHladjenjeVentilacijuSTV(FormIntro.Jezik)
        e.Graphics.DrawString("1.2  " & ttt, fontBold, Brushes.Black, Xstart, (Ystart + f * br))
        br = br + 2

        ttt = Grijanje(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(2), (Ystart + f * br))
        ' The headers are staggered. Heating is at br 2 and the first ventilation is at 1.45, then
        ' cooling at 2 and the second ventilation at 1.45. Hot water is at 2, and finally br
        ' becomes 2.4 for the second header line.
        br = br - 0.55

        ttt = Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(3), (Ystart + f * br))
        br = br + 0.55

        ttt = Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(4), (Ystart + f * br))
        br = br - 0.55

        ttt = Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(5), (Ystart + f * br))
        br = br + 0.55

        ttt = STV(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(6), (Ystart + f * br))
        br = br + 0.4
        ttt = Grijanje(FormIntro.Jezik)
        ' These second-line words sit under the two ventilation headers, so each of those columns
        ' gets a two-line heading.
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(3), (Ystart + f * br))

        ttt = Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(5), (Ystart + f * br))
        ' The first row label lands at 2.4 + 1.7 = 4.1. Later labels fall at 6.1, 8.1, 10.1, 12.1
        ' and 14.1. The two-line labels sit at 15.5/16.5, 17.5/18.5 and 19.5/20.5.
        br = br + 1.7

        ttt = LozUlje(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 2

        ttt = Mazut(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 2
        ttt = TNG(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 2

        ttt = Ugalj(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 2

        ttt = Drvo(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 2

        ttt = ToplotnaPumpa(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 1.4

        ttt = ElektricnaEnergija(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 1
        ttt = DirektnaUpotreba(FormIntro.Jezik)
        e.Graphics.DrawString("(" & ttt & ")", fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 1

        ttt = DaljinskoGrijanje(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 1
        ttt = Kogeneracija(FormIntro.Jezik)
        e.Graphics.DrawString("(" & ttt & ")", fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 1
        ttt = DaljinskoGrijanje(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))
        br = br + 1
        ttt = Toplana(FormIntro.Jezik)
        e.Graphics.DrawString("(" & ttt & ")", fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))

        n = 18
        j = 100
        ' n is the cell wrap width and j the comment wrap width, both in characters. Subtracting
        ' 17 moves br from 20.5 back to 3.5, so the first data row prints at 3.5 + 0.5 = 4.0,
        ' level with the first label.
        br = br - 17
        For i = 0 To a.rowcount - 1
            For h As Integer = 1 To a.ColumnCount - 1
                ' Grid column 0 is skipped, so only columns 1 and onward are printed.
                TekstSub(h) = a.Item(h, i).Value

                ' A cell of up to 18 characters prints on one line, pushed half a row down. A cell
                ' of 19 to 36 characters is cut into two 18-character lines at br and br + 1.
                ' Longer values match neither branch and are not drawn.
                If Len(TekstSub(h)) <= n Then
                    e.Graphics.DrawString(TekstSub(h), fontBold, Brushes.Black, Columns((h) + 1), (Ystart + f * (br + 0.5)))

                ElseIf Len(TekstSub(h)) > n And Len(TekstSub(h)) <= n * 2 Then
                    TekstSub1(1) = Mid(TekstSub(h), 1, n)
                    TekstSub1(2) = Mid(TekstSub(h), n + 1, n)
                    e.Graphics.DrawString(TekstSub1(1), fontBold, Brushes.Black, Columns((h) + 1), (Ystart + f * br))
                    br = br + 1
                    e.Graphics.DrawString(TekstSub1(2), fontBold, Brushes.Black, Columns((h) + 1), (Ystart + f * br))
                    ' This step restores br, so the next column in the same grid row starts from
                    ' the same base line.
                    br = br - 1
                End If

            Next h
            ' Each grid row takes 2 units, which matches the label spacing.
            br = br + 2
        Next i

        ' For 9 grid rows, br = 3.5 + 18 + 0.5 = 22.0. That puts the comment label at the top of
        ' the 22 to 26 band.
        br = br + 1 / 2
        ttt = ModuleJezik.KratakKomentar(FormIntro.Jezik)
        e.Graphics.DrawString(ttt, fontRegular, Brushes.Black, Columns(1), (Ystart + f * br))


        nazivT = FormInputCG.EnergijaCGopis

        ' A comment of up to 100 characters prints on one line beside the label. A comment of 101
        ' to 200 characters is split into two 100-character lines.
        If Len(nazivT) <= j Then
            e.Graphics.DrawString(nazivT, fontBold, Brushes.Black, Columns(2), (Ystart + f * br))

        ElseIf Len(nazivT) > j And Len(nazivT) <= j * 2 Then

            TekstSub(1) = Mid(nazivT, 1, j)
            ' Mid stops at the end of the string, so the length argument only has to reach at
            ' least the last character.
            TekstSub(2) = Mid(nazivT, j + 1, Len(nazivT) - j)
            For h As Integer = 1 To 2
                e.Graphics.DrawString(TekstSub(h), fontBold, Brushes.Black, Columns(2), (Ystart + f * br))
                br = br + 1
            Next h
        End If

        ' Three-line and four-line comments are handled by a second If, so each length range still
        ' takes exactly one branch.
        If Len(nazivT) > j * 2 And Len(nazivT) <= j * 3 Then
            TekstSub(1) = Mid(nazivT, 1, j)
            TekstSub(2) = Mid(nazivT, j + 1, j)
            TekstSub(3) = Mid(nazivT, j * 2 + 1, Len(nazivT) - j)
            For h As Integer = 1 To 3
                e.Graphics.DrawString(TekstSub(h), fontBold, Brushes.Black, Columns(2), (Ystart + f * br))
                br = br + 1
            Next h
        ElseIf Len(nazivT) > j * 3 And Len(nazivT) <= j * 4 Then
            TekstSub(1) = Mid(nazivT, 1, j)
            TekstSub(2) = Mid(nazivT, j + 1, j)
            TekstSub(3) = Mid(nazivT, j * 2 + 1, j)
            TekstSub(4) = Mid(nazivT, j * 3 + 1, Len(nazivT) - j)
            For h As Integer = 1 To 4
                e.Graphics.DrawString(TekstSub(h), fontBold, Brushes.Black, Columns(2), (Ystart + f * br))
                br = br + 1
            Next h
        End If
        ' The fonts are released only after every string has been drawn with them.
        fontRegular.Dispose()
        fontBold.Dispose()

        ' The header and page number are drawn last, on the same Graphics as the table.
        Call SubDrawObvivelHeader(sender, e)

        Call SubDrawPageNumber(sender, e)
    End Sub

#End Region 'ENERGY TOKEN

End Module
