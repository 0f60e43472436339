' Prints a table of layer rows, copied from FormS1.DataGridView2, onto the page graphics of a
' PrintPage event, in which heating, diffusion and summer columns can be chosen. The three Boolean
' flags pick a contiguous range of grid columns (StartColl..EndColl) and a shift ColNum that maps
' each grid column to a horizontal step. The whole grid is copied into local arrays. Then a header
' row and a units row are drawn, and then one printed line per grid row until the first blank
' description. Font, row spacing and column width come from SubFont and FormPrint.PrintStyle.
Imports EvdaRen.JezikNamespace.ModuleJezik

Partial Module ModulePrint

    ''' <summary>
    ''' Draws the table at Xstart/Ystart, except that style 1 replaces Xstart with 100. Every data
    ''' and heading column sits at Xstart + Xposition + XOffsetForRSI * step. The step is Xdamy -
    ''' ColNum for data cells, and the heading blocks use matching fixed offsets so that headings
    ''' line up over their data.
    ''' </summary>
    Sub SubDrawTabela2(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal DrawTabelaTemperaturePoljeZaGrejanje As Boolean, ByVal DrawTabelaZaDifuziju As Boolean, ByVal DrawTabelaZaLetnjiRezim As Boolean)
        Dim MaxLenghtOfString As Integer
        Dim XOffsetForRSI As Integer
        Dim XOffsetOfStart As Integer
        Dim YOffsetOfStart As Integer
        Dim RowNum As Integer
        Dim ColNum As Integer
        Dim ColNum2 As Integer
        Dim YDistance As Integer
        Dim Xposition As Integer
        Dim Yposition As Integer
        Dim Yvected As Integer
        ' Each drawn string gets a trailing carriage return. Together with the LineLimit format
        ' below, text is laid out as whole lines only.
        Dim NewLine As String = Chr(13)
        Dim g As System.Drawing.Graphics
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim Xdamy As Integer
        Dim Ydamy As Integer
        Dim RowRightex As String
        Dim StartColl As Integer
        Dim EndColl As Integer
        Dim HoleTable(20, 20) As String
        Dim HoleTableRowsDesc(20) As String
        Dim TableString As String
        Dim TableDesc As String = ""
        Dim Format As StringFormat

        ' LineLimit makes GDI+ lay out only complete lines of text. A partially fitting line is
        ' dropped rather than clipped.
        Format = New StringFormat(StringFormatFlags.LineLimit)
        Yvected = 0
        StartColl = 1
        EndColl = 1
        ColNum = 3
        XOffsetForRSI = 40
        YDistance = 16
        k = 20

        TableString = ""

        g = e.Graphics

        ' SubFont must run first, because CurrentFont, CurrentFontSize1 and CurrentYdistance are
        ' read from it for every row and heading below.
        SubFont()
        YDistance = CurrentYdistance

        ' PrintStyle sets the column width, the truncation length of descriptions and the x of the
        ' description column. No Case Else exists, so any other style leaves XOffsetForRSI at 40
        ' and XOffsetOfStart and MaxLenghtOfString at 0, which prints empty descriptions at x 0.
        Select Case FormPrint.PrintStyle
            Case 0
                MaxLenghtOfString = 45
                ColNum2 = 0
                RowNum = 0
                XOffsetForRSI = 37
                XOffsetOfStart = 150
            Case 1
                MaxLenghtOfString = 45
                ' Style 1 overrides the caller's Xstart, so the table always starts at x 100 in
                ' that style.
                Xstart = 100
                ColNum2 = 0
                RowNum = 0
                XOffsetForRSI = 50
                XOffsetOfStart = 190
            Case 2
                MaxLenghtOfString = 45
                ColNum2 = 0
                RowNum = 0
                XOffsetForRSI = 50
                XOffsetOfStart = 190
        End Select

        ' This call comes before the grid is copied, so whatever it changes in the grid is what
        ' gets printed.
        FormL1.SubRadiDifuziju(FormL1.TipKonstrukcije)

        ' Heating alone: grid columns 8..10 with ColNum -1 give steps 9..11. With style 0 (width
        ' 37), column 8 lands 333 px right of Xstart.
        If DrawTabelaTemperaturePoljeZaGrejanje = True And DrawTabelaZaDifuziju = False And DrawTabelaZaLetnjiRezim = False Then
            StartColl = 8
            EndColl = 10
            ColNum = -1
        End If

        ' Diffusion alone: grid columns 11..16 with ColNum 3 give steps 8..13, the same steps as
        ' the ColNum + 1 + 4 .. ColNum + 6 + 4 headings.
        If DrawTabelaTemperaturePoljeZaGrejanje = False And DrawTabelaZaDifuziju = True And DrawTabelaZaLetnjiRezim = False Then
            StartColl = 11
            EndColl = 16
            ColNum = 3
        End If

        ' Summer alone: grid columns 17..19 with ColNum 8 give steps 9..11, matching the ColNum -
        ' 3 + 4 .. ColNum - 1 + 4 headings.
        If DrawTabelaTemperaturePoljeZaGrejanje = False And DrawTabelaZaDifuziju = False And DrawTabelaZaLetnjiRezim = True Then
            StartColl = 17
            EndColl = 19
            ColNum = 8
        End If

        ' All three flags: columns 8..19 with ColNum 1 give steps 7..18. Any flag combination not
        ' listed here keeps the initial StartColl = EndColl = 1 and ColNum = 3, so only grid
        ' column 1 is drawn, at step -2, with no heading.
        If DrawTabelaTemperaturePoljeZaGrejanje = True And DrawTabelaZaDifuziju = True And DrawTabelaZaLetnjiRezim = True Then
            StartColl = 8
            EndColl = 19
            ColNum = 1
        End If

        If DrawTabelaTemperaturePoljeZaGrejanje = True And DrawTabelaZaDifuziju = True And DrawTabelaZaLetnjiRezim = False Then
            StartColl = 8
            EndColl = 16
            ColNum = 1
        End If

        ' Copies grid columns 1..19 of rows 0..19, so the grid must have at least 20 columns and
        ' 20 rows or the indexer throws. Column 3 goes to HoleTableRowsDesc instead, leaving
        ' HoleTable(3, j) unset. Column 2 is used below as the thickness.
        For i = 1 To 19
            For j = 0 To 19

                If i = 3 Then
                    HoleTableRowsDesc(j) = FormS1.DataGridView2(i, j).Value
                Else
                    TableDesc = FormS1.DataGridView2(i, j).Value
                    HoleTable(i, j) = TableDesc.ToString
                End If
            Next
        Next

        ' Light gray rule one pixel above the header, spanning x 100 to 800. The same span is used
        ' for every row separator.
        g.DrawLine(Pens.LightGray, 100, Ystart + Yvected - 1, 800, Ystart + Yvected - 1)

        ' Row number heading at step 0 and thickness heading at step 0.5, with its unit 16 px
        ' lower in a font one point smaller.
        e.Graphics.DrawString("n." + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * 0, Ystart + Yvected, Format)
        e.Graphics.DrawString("d" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * 0.5, Ystart + Yvected, Format)

        k = 16
        e.Graphics.DrawString("[cm]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * 0.5, Ystart + Yvected + k, Format)

        ' The description column heading is looked up with the current FormIntro.Jezik value and
        ' drawn at the style's fixed XOffsetOfStart, not relative to Xstart.
        TableDesc = Opis(FormIntro.Jezik)
        e.Graphics.DrawString(TableDesc + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XOffsetOfStart, Ystart + Yvected, Format)

        ' Heating headings for style 0 use ColNum + 4 + 6 .. ColNum + 6 + 6, which with ColNum -1
        ' is steps 9..11. Their units sit 14 px below in a font one point smaller.
        If StartColl = 8 And EndColl = 10 And FormPrint.PrintStyle = 0 Then

            e.Graphics.DrawString("R" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 4 + 6), Ystart + Yvected, Format)
            e.Graphics.DrawString("ΔΘ" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 5 + 6), Ystart + Yvected, Format)
            e.Graphics.DrawString("Θ" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 6 + 6), Ystart + Yvected, Format)
            k = 14
            e.Graphics.DrawString("[m²K/W]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 4 + 6), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 5 + 6), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 6 + 6), Ystart + k, Format)
        End If

        ' For styles 1 and 2, the heating units use a fixed 9-point font at Ystart + 20. This
        ' block runs only when heating is printed alone.
        If StartColl = 8 And EndColl = 10 And FormPrint.PrintStyle > 0 Then

            e.Graphics.DrawString("R" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 4 + 6), Ystart + Yvected, Format)
            e.Graphics.DrawString("ΔΘ" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 5 + 6), Ystart + Yvected, Format)
            e.Graphics.DrawString("Θ" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 6 + 6), Ystart + Yvected, Format)
            k = 20
            e.Graphics.DrawString("[m²K/W]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 4 + 6), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 5 + 6), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 6 + 6), Ystart + k, Format)
        End If

        ' Diffusion-only headings. Their units always use a fixed 9-point font at Ystart + 20,
        ' regardless of PrintStyle.
        If StartColl = 11 And EndColl = 16 Then
            e.Graphics.DrawString("ΔΘ.dif" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 1 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("Θ.dif" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 2 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("Δp" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 3 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("p'" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 4 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("p i/e" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 5 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("r" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 6 + 4), Ystart + Yvected, Format)

            k = 20
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 1 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 2 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[kPa]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 3 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[kPa]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 4 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[kPa]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 5 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[m]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum + 6 + 4), Ystart + k, Format)
        End If

        ' Summer-only headings at steps 9..11 for ColNum 8, with the same fixed 9-point units at
        ' Ystart + 20.
        If StartColl = 17 And EndColl = 19 Then
            e.Graphics.DrawString("S24" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum - 3 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("D" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum - 2 + 4), Ystart + Yvected, Format)
            e.Graphics.DrawString("u24" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum - 1 + 4), Ystart + Yvected, Format)
            k = 20
            e.Graphics.DrawString("[W/m²K]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum - 3 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[-]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum - 2 + 4), Ystart + k, Format)
            e.Graphics.DrawString("[W/m²K]" + NewLine, New System.Drawing.Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (ColNum - 1 + 4), Ystart + k, Format)
        End If

        ' When heating and diffusion are shown, with or without summer, the headings use fixed
        ' steps 7..18, the summer ones only with summer. These equal Xdamy - ColNum with ColNum = 1.
        If StartColl = 8 And EndColl >= 16 Then
            e.Graphics.DrawString("R" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (7), Ystart + Yvected, Format)
            e.Graphics.DrawString("ΔΘ" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (8), Ystart + Yvected, Format)
            e.Graphics.DrawString("Θ" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (9), Ystart + Yvected, Format)

            e.Graphics.DrawString("ΔΘ.dif" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (10), Ystart + Yvected, Format)
            e.Graphics.DrawString("Θ.dif" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (11), Ystart + Yvected, Format)
            e.Graphics.DrawString("Δp" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (12), Ystart + Yvected, Format)
            e.Graphics.DrawString("p'" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (13), Ystart + Yvected, Format)
            e.Graphics.DrawString("p i/e" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (14), Ystart + Yvected, Format)
            e.Graphics.DrawString("r" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (15), Ystart + Yvected, Format)
            If EndColl = 19 Then
                e.Graphics.DrawString("S24" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (16), Ystart + Yvected, Format)
                e.Graphics.DrawString("D" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (17), Ystart + Yvected, Format)
                e.Graphics.DrawString("u24" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (18), Ystart + Yvected, Format)
            End If
            ' In the combined layout, units use CurrentFontSize1 - 1 at Ystart + 14 for every
            ' style, unlike the single-group blocks above.
            k = 14
            e.Graphics.DrawString("[m²K/W]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (7), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (8), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (9), Ystart + k, Format)

            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (10), Ystart + k, Format)
            e.Graphics.DrawString("[ºC]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (11), Ystart + k, Format)
            e.Graphics.DrawString("[kPa]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (12), Ystart + k, Format)
            e.Graphics.DrawString("[kPa]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (13), Ystart + k, Format)
            e.Graphics.DrawString("[kPa]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (14), Ystart + k, Format)
            e.Graphics.DrawString("[m]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (15), Ystart + k, Format)
            If EndColl = 19 Then
                e.Graphics.DrawString("[W/m²K]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (16), Ystart + k, Format)
                e.Graphics.DrawString("[-]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (17), Ystart + k, Format)
                e.Graphics.DrawString("[W/m²K]" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (18), Ystart + k, Format)
            End If
        End If

        ' The first data row is pushed below the header and units rows: 30 px for style 0, where
        ' units sit at +14, and 40 px for styles 1 and 2, where units sit at +20.
        Select Case FormPrint.PrintStyle
            Case 0
                YOffsetOfStart = 30
            Case 1
                YOffsetOfStart = 40
            Case 2
                YOffsetOfStart = 40
        End Select


        ' Row j is drawn at Ystart + YOffsetOfStart + YDistance * j. For example, style 0 with
        ' YDistance 16 puts row 2 at Ystart + 62.
        For j = 0 To 19

            ' The first row with an empty description ends the table. Rows after it are not
            ' printed, even if they hold values.
            If HoleTableRowsDesc(j) = "" Then
                Exit For
            End If

            ' Val parses column 2 leniently, so a blank or non-numeric thickness counts as 0. For
            ' such rows a "/" is printed for both the number and the thickness. A numbered row
            ' shows j - 1, so grid row 1 prints as 0.
            If Val(HoleTable(2, j)) > 0 Then
                e.Graphics.DrawString(CStr(j - 1) + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition, Ystart + YOffsetOfStart + YDistance * j, Format)
                e.Graphics.DrawString(HoleTable(2, j) + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (0.6), Ystart + YOffsetOfStart + YDistance * j, Format)
            Else
                e.Graphics.DrawString("/" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition, Ystart + YOffsetOfStart + YDistance * j, Format)
                e.Graphics.DrawString("/" + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (0.6), Ystart + YOffsetOfStart + YDistance * j, Format)
            End If

            ' Mid keeps at most MaxLenghtOfString characters (45 in every listed style), so longer
            ' descriptions are cut off rather than wrapped.
            e.Graphics.DrawString(Mid(HoleTableRowsDesc(j), 1, MaxLenghtOfString) + NewLine, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XOffsetOfStart, Ystart + YOffsetOfStart + YDistance * j, Format)

            ' Draws only the selected column range for this row. An empty cell prints "/" so that
            ' the column stays visibly filled.
            For Xdamy = StartColl To EndColl

                If Not HoleTable(Xdamy, j) = "" Then
                    RowRightex = HoleTable(Xdamy, j)
                Else
                    RowRightex = "/"
                End If

                ' Cell x is XOffsetForRSI * (Xdamy - ColNum). For example, diffusion only in style
                ' 1 (width 50, Xstart 100) puts grid column 11 at 100 + Xposition + 400.
                e.Graphics.DrawString(RowRightex, New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + Xposition + XOffsetForRSI * (Xdamy - ColNum), Ystart + YOffsetOfStart + YDistance * j, Format)

                ' A separator is drawn one pixel above the row across x 100 to 800, matching the
                ' rule above the header.
                g.DrawLine(Pens.LightGray, 100, Ystart + YOffsetOfStart + YDistance * j - 1, 800, Ystart + YOffsetOfStart + YDistance * j - 1)
            Next
        Next


    End Sub


End Module
