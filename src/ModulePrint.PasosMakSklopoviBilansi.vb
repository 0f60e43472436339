' Draws printed report content from the grids and labels on FormMakPasos onto the Graphics of a
' PrintPageEventArgs supplied by the caller. SubDrawPasosMakStr2 draws the assemblies grid as one
' ruled table. SubDrawPasosMakStr3 stacks three balance tables, and each table's top depends on
' how many rows the one above it had. SubPrintPrelogMera wraps a free text into a framed box and
' tracks its position with a module-level character offset. All three read form state at the
' moment of printing, and each creates its own fonts and disposes them before returning.
Imports System.Drawing.Printing
Imports System.Math
Partial Module ModulePrint

#Region "Prints"

    ''' <summary>
    ''' Rows sit at Ystart + 22 * row. The header is row 2, the unit line is row 3, and 1-based data
    ''' row k lands on row k + 3. Column text starts at a fixed x of 100 whatever Xstart is, while
    ''' the shaded band and grid use Xstart.
    ''' </summary>
    Sub SubDrawPasosMakStr2(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)

        Dim p As Graphics
        Dim pf As Font
        Dim pf1 As Font
        Dim pf9 As Font
        Dim pf10 As Font
        Dim pf11 As Font
        Dim i As Integer
        Dim ii As Integer
        Dim iii As Integer
        Dim TempText As String
        Dim Sa As String
        Dim Za As String
        Dim Ua As String
        Dim Ba As Object
        Dim Nz As Object
        Dim NS As Object
        Dim Pm As Object
        Dim p10 As String = vbCr
        Dim medjured As Integer
        Dim pff As Object
        Dim PageBr As Integer
        Dim sirina As Integer
        Dim TabInd(5) As Integer
        Dim pocetna As Integer
        Dim broj As Integer
        Dim m1 As Integer
        Dim m2 As Integer
        Dim k1 As Integer

        ' The passed f is overwritten, so the row height is always 22 whatever the caller
        ' supplies.
        f = 22


        pf = New Font("Arial narrow", 9, FontStyle.Regular)
        pf9 = New Font("Arial narrow", 9, FontStyle.Bold)
        pf1 = New Font("Arial narrow", 7, FontStyle.Regular)
        pf10 = New Font("Arial narrow", 8, FontStyle.Regular)
        pf11 = New Font("Arial narrow", 9, FontStyle.Regular)



        ' TabInd(1) is the only entry read later. It gives the x of the first column for both
        ' headers and data.
        TabInd(0) = 100
        TabInd(1) = 100
        TabInd(2) = 500
        TabInd(3) = 670


        m2 = 2
        sirina = 640

        p = e.Graphics
        ' The grey band fills row 2 (Ystart+44 to Ystart+66) behind the column titles.
        p.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * 2, sirina, f * 1)


        ' With ii = 1 the first outline starts at Ystart+44, on the grey row, and with ii = 45 the
        ' last starts at Ystart+1012. The ruled area therefore spans rows 2 through 46.
        For ii = 1 To 45
            p.DrawRectangle(Pens.Black, Xstart, Ystart + f + (f * ii), sirina, f)
        Next
        k1 = 0

        m2 = 2


        ' The original 9pt font is released and pf then aliases pf11. Disposing pf11 at either
        ' exit also releases pf, so pf must not be disposed separately.
        pf.Dispose()
        pf = pf11


        ' Header x positions come out as 100, 130, 280, 340, 380, 420, 470, 510, 560, 610, 660 and
        ' 710. The data loop repeats the same increments so that values land under their titles.
        k1 = TabInd(1)

        e.Graphics.DrawString("Бр.", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 30

        e.Graphics.DrawString("Опис", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 150

        e.Graphics.DrawString("Ознака", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 60

        ' Units go one row lower (m2 + 1) in the 8pt font, which is why data cannot start before
        ' row 4.
        e.Graphics.DrawString("U", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[W/m²K]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 40

        e.Graphics.DrawString("Umax", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[W/m²K]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 40

        e.Graphics.DrawString("Испуњено", pf10, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[да/не]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 50

        e.Graphics.DrawString("A", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 40

        e.Graphics.DrawString("A(East)", pf10, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 50

        e.Graphics.DrawString("A(South)", pf10, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 50

        e.Graphics.DrawString("A(West)", pf10, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 50

        e.Graphics.DrawString("A(North)", pf10, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("[m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))
        k1 = k1 + 50

        e.Graphics.DrawString("g", pf, Brushes.Black, k1, Ystart + (f * m2))

        Sa = ""
        Za = ""
        Ua = ""

        ' m2 is incremented before each row is drawn, so the first data row lands on row 4
        ' (Ystart+88).
        m2 = 3
        pf = pf11

        ' i runs 1-based over RowCount, and every cell access uses i - 1 as the grid index.
        For i = 1 To FormMakPasos.DataGridViewSklopovi.RowCount

            ' The first row whose ColID equals an empty string ends the whole table. Fonts are
            ' disposed and the sub returns, so no later rows are drawn even if they hold data. The
            ' comparison is late-bound on the cell's Object value.
            If FormMakPasos.DataGridViewSklopovi.Item("ColID", i - 1).Value <> ("") Then

                k1 = TabInd(1)
                m2 = m2 + 1
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColNum", i - 1).Value, pf, Brushes.Black, TabInd(1), Ystart + (f * m2))

                k1 = k1 + 20
                Sa = FormMakPasos.DataGridViewSklopovi.Item("ColTipOpis", i - 1).Value
                ' A description of 29 or more characters is split. The first 29 characters go at
                ' y-1 and the rest, from character 30, at y+8, both in 8pt, so two lines fit in
                ' one 22-high row. For example, 45 characters print as 29 and 16, and exactly 29
                ' leaves an empty second part.
                If Len(Sa) >= 29 Then
                    Za = Strings.Mid(Sa, 1, 29)
                    Ua = Strings.Mid(Sa, 30, Len(Sa) - 29)
                    e.Graphics.DrawString(Za, pf10, Brushes.Black, k1, Ystart + (f * m2) - 1)
                    e.Graphics.DrawString(Ua, pf10, Brushes.Black, k1, Ystart + (f * m2) + 8)
                Else
                    ' Text shorter than 29 characters is drawn once at y+4. Mid to 30 characters
                    ' never shortens it here.
                    Sa = Strings.Mid(Sa, 1, 30)
                    e.Graphics.DrawString(Sa, pf10, Brushes.Black, k1, Ystart + (f * m2) + 4)
                End If

                ' 120 + 160 = 280, which puts the ID under the "Ознака" title.
                k1 = k1 + 160

                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColID", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 60
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColU", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 40
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColUmax", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 40
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColZadovoljava", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 50
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColA", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 40
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColAeast", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 50
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColAsouth", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 50
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColAwest", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 50
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColAnorth", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
                k1 = k1 + 50
                e.Graphics.DrawString(FormMakPasos.DataGridViewSklopovi.Item("ColG", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            Else
                ' This early exit releases the same fonts as the normal end. pf is covered because
                ' it aliases pf11.
                pf9.Dispose()
                pf1.Dispose()
                pf10.Dispose()
                pf11.Dispose()
                Exit Sub
            End If

        Next i

        ' This is reached only when every row had a non-empty ColID.
        pf9.Dispose()
        pf1.Dispose()
        pf10.Dispose()
        pf11.Dispose()
    End Sub

    ''' <summary>
    ''' Draws three stacked tables, each headed by the text of its form label. A flag of 0 picks the
    ''' automatic grid column and any other value picks the manual one. printValue2 and printValue3
    ''' steer both the second and the third table. Ystart is ByVal, so moving it down between tables
    ''' does not affect the caller.
    ''' </summary>
    Sub SubDrawPasosMakStr3(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer, ByVal printValue1 As Integer, ByVal PrintEnergenti1 As Integer, ByVal printValue2 As Integer, ByVal printValue3 As Integer)
        Dim p As Graphics
        Dim ptb As Font
        Dim pt As Font
        Dim pf1 As Font
        Dim pf10 As Font
        Dim pf11 As Font
        Dim i As Integer
        Dim ii As Integer
        Dim iii As Integer
        Dim TempText As String
        Dim Sa As String
        Dim Za As String
        Dim Ua As String
        Dim Ba As Object
        Dim Nz As Object
        Dim NS As Object
        Dim Pm As Object
        Dim p10 As String = vbCr
        Dim medjured As Integer
        Dim pf As Font
        Dim PageBr As Integer
        Dim sirina As Integer
        Dim TabInd(5) As Integer
        Dim pocetna As Integer
        Dim broj As Integer
        Dim m1 As Integer
        Dim m2 As Integer
        Dim k1 As Integer

        ' The row height is forced to 22 whatever f arrives as, and all the stacking arithmetic
        ' below assumes it.
        f = 22


        ' This 10pt font is used only for the first title and is disposed right after. pf then
        ' aliases ptb, so the final ptb disposal covers later uses.
        pf = New Font("Arial narrow", 10, FontStyle.Regular)

        pt = New Font("Arial narrow", 10, FontStyle.Bold)

        pf1 = New Font("Arial narrow", 7, FontStyle.Regular)
        pf10 = New Font("Arial narrow", 8, FontStyle.Regular)
        pf11 = New Font("Arial narrow", 9, FontStyle.Regular)
        ptb = New Font("Arial narrow", 10, FontStyle.Regular)


        ' Only TabInd(1) is read, and every table adds 5 to it, so column text starts at x = 105.
        TabInd(0) = 100
        TabInd(1) = 100
        TabInd(2) = 550
        TabInd(3) = 720


        m2 = 2
        sirina = 640

        p = e.Graphics


        k1 = 0
        ' Everything shifts down two rows. The first title sits at the caller's Ystart+44 and its
        ' header band a further 44 below.
        Ystart = Ystart + (f * 2)

        e.Graphics.DrawString(FormMakPasos.LabelBilans1.Text, pf, Brushes.Black, Xstart, Ystart)
        pf.Dispose()

        p.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * 2, sirina, f * 1)

        ' Ten outlines span rows 2 to 11 relative to the shifted Ystart. With the header on row 2
        ' and units on row 3, rows 4 to 11 take eight data rows.
        For ii = 1 To 10
            p.DrawRectangle(Pens.Black, Xstart, Ystart + f + (f * ii), sirina, f)
        Next

        m2 = 2
        pf = ptb
        ' Header x positions are 105, 165, 385 and 465, and the data loop reuses exactly these
        ' offsets.
        k1 = TabInd(1)
        k1 = k1 + 5
        e.Graphics.DrawString("Ознака", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 60

        e.Graphics.DrawString("Опис", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 220

        e.Graphics.DrawString("E.fin", pf, Brushes.Black, k1, Ystart + (f * m2))
        ' The subtitle sits 10 units into the header row, and the unit label goes on the next row.
        e.Graphics.DrawString("(финална E)", pf10, Brushes.Black, k1, Ystart + (f * m2) + 10)
        e.Graphics.DrawString("[kWh]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))

        k1 = k1 + 80
        e.Graphics.DrawString("Енергенти", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("(структура)", pf1, Brushes.Black, k1, Ystart + (f * m2) + 10)

        Sa = ""
        Za = ""
        Ua = ""



        m2 = 3
        pf = pf11

        ' Unlike the assemblies table, no row is skipped or stops the loop, so every grid row is
        ' printed.
        For i = 1 To FormMakPasos.DataGridViewBilans1.RowCount

            k1 = TabInd(1)
            k1 = k1 + 5
            m2 = m2 + 1
            pf = ptb
            e.Graphics.DrawString(FormMakPasos.DataGridViewBilans1.Item("ColumnBilans1Oznaka", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            k1 = k1 + 60
            Sa = FormMakPasos.DataGridViewBilans1.Item("ColumnBilans1Opis", i - 1).Value
            pf = pf10

            ' Descriptions split at 35 characters. For example, a 50-character text prints as 35
            ' characters at y-2 and 15 at y+8.
            If Len(Sa) >= 35 Then

                Za = Strings.Mid(Sa, 1, 35)
                Ua = Strings.Mid(Sa, 36, Len(Sa) - 35)
                e.Graphics.DrawString(Za, pf, Brushes.Black, k1, Ystart + (f * m2) - 2)
                e.Graphics.DrawString(Ua, pf, Brushes.Black, k1, Ystart + (f * m2) + 8)
            Else
                Sa = Strings.Mid(Sa, 1, 36)
                e.Graphics.DrawString(Sa, pf10, Brushes.Black, k1, Ystart + (f * m2) + 4)
            End If

            k1 = k1 + 220
            pf = ptb


            ' printValue1 = 0 prints the automatically computed final energy, and any other value
            ' prints the manual one.
            If printValue1 = 0 Then
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans1.Item("ColumnBilans1AutoEfin", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            Else
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans1.Item("ColumnBilans1ManualEfin", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
            End If

            k1 = k1 + 80

            ' PrintEnergenti1 chooses the source for the energy-carrier text in the same way as
            ' printValue1 does for final energy.
            If PrintEnergenti1 = 0 Then
                Sa = FormMakPasos.DataGridViewBilans1.Item("ColumnBilans1AutoEnergenti", i - 1).Value
            Else
                Sa = FormMakPasos.DataGridViewBilans1.Item("ColumnBilans1ManualEnergenti", i - 1).Value
            End If
            pf = pf10

            ' Energy-carrier text splits at 40 characters, using the same two-line placement as
            ' the description.
            If Len(Sa) >= 40 Then

                Za = Strings.Mid(Sa, 1, 40)
                Ua = Strings.Mid(Sa, 41, Len(Sa) - 40)
                e.Graphics.DrawString(Za, pf, Brushes.Black, k1, Ystart + (f * m2) - 2)
                e.Graphics.DrawString(Ua, pf, Brushes.Black, k1, Ystart + (f * m2) + 8)
            Else
                Sa = Strings.Mid(Sa, 1, 41)
                e.Graphics.DrawString(Sa, pf10, Brushes.Black, k1, Ystart + (f * m2) + 4)
            End If

        Next

        'Bilans 2

        m2 = Max(m2, 11) + 2

        ' The next table starts below the later of the grid's last row (m2 = 11) and the last data
        ' row, plus two spare rows. With 5 rows in the first table, m2 = 11 + 2 = 13, so Ystart
        ' moves down 286.
        Ystart = Ystart + (f * m2)
        ' The second title uses ptb, the 10pt regular font.
        pf = ptb

        e.Graphics.DrawString(FormMakPasos.LabelBilans2.Text, pf, Brushes.Black, Xstart, Ystart)

        ' The grid has the same shape as the first table, measured from the new Ystart.
        p.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * 2, sirina, f * 1)

        For ii = 1 To 10
            p.DrawRectangle(Pens.Black, Xstart, Ystart + f + (f * ii), sirina, f)
        Next

        m2 = 2
        pf = ptb
        k1 = TabInd(1)
        k1 = k1 + 5
        e.Graphics.DrawString("Ознака", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 60

        e.Graphics.DrawString("Опис", pf, Brushes.Black, k1, Ystart + (f * m2))
        ' This table has no energy-carrier column, so the description gets 380 units. E.prim goes
        ' at x = 545 and CO₂ at x = 645.
        k1 = k1 + 380

        e.Graphics.DrawString("E.prim", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("(примарна E)", pf10, Brushes.Black, k1, Ystart + (f * m2) + 10)
        e.Graphics.DrawString("[kWh]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))

        k1 = k1 + 100
        e.Graphics.DrawString("CO₂", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("(емисија)", pf10, Brushes.Black, k1, Ystart + (f * m2) + 10)
        e.Graphics.DrawString("[kg]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))

        ' Setting m2 to 3 here makes the first data row land on row 4, as in the first table.
        m2 = m2 + 1

        For i = 1 To FormMakPasos.DataGridViewBilans2.RowCount

            k1 = TabInd(1)
            k1 = k1 + 5
            m2 = m2 + 1
            pf = ptb
            e.Graphics.DrawString(FormMakPasos.DataGridViewBilans2.Item("ColumnBilans2Oznaka", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            k1 = k1 + 60
            Sa = FormMakPasos.DataGridViewBilans2.Item("ColumnBilans2Opis", i - 1).Value
            ' Descriptions in this table are not split. They are drawn whole in 9pt within the
            ' wider column.
            pf = pf11

            e.Graphics.DrawString(Sa, pf, Brushes.Black, k1, Ystart + (f * m2) + 4)

            k1 = k1 + 380
            pf = ptb

            ' printValue2 and printValue3 pick automatic (0) or manual (other) primary energy and
            ' CO₂ columns independently.
            If printValue2 = 0 Then
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans2.Item("ColumnBilans2AutoEPrim", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            Else
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans2.Item("ColumnBilans2ManualEprim", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
            End If
            k1 = k1 + 100

            If printValue3 = 0 Then
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans2.Item("ColumnBilans2AutoCO2", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            Else
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans2.Item("ColumnBilans2ManualCO2", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
            End If
        Next

        'Bilans3

        m2 = Max(m2, 11) + 2

        ' The same advance applies: the later of the grid's last row and the last data row, plus 2 rows.
        Ystart = Ystart + (f * m2)

        ' pf is ptb at this point, set in the last loop iteration, or before the loop when the
        ' grid has no rows.
        e.Graphics.DrawString(FormMakPasos.LabelBilans3.Text, pf, Brushes.Black, Xstart, Ystart)

        p.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * 2, sirina, f * 1)

        For ii = 1 To 10
            p.DrawRectangle(Pens.Black, Xstart, Ystart + f + (f * ii), sirina, f)
        Next

        m2 = 2
        pf = ptb
        k1 = TabInd(1)
        k1 = k1 + 5
        e.Graphics.DrawString("Ознака", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 60

        e.Graphics.DrawString("Опис", pf, Brushes.Black, k1, Ystart + (f * m2))
        k1 = k1 + 380

        e.Graphics.DrawString("E.prim", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("(специфична)", pf10, Brushes.Black, k1, Ystart + (f * m2) + 10)
        e.Graphics.DrawString("[kWh/m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))

        k1 = k1 + 100
        e.Graphics.DrawString("CO₂", pf, Brushes.Black, k1, Ystart + (f * m2))
        e.Graphics.DrawString("(специфична)", pf10, Brushes.Black, k1, Ystart + (f * m2) + 10)
        e.Graphics.DrawString("[kg/m²]", pf10, Brushes.Black, k1, Ystart + (f * (m2 + 1)))

        m2 = m2 + 1

        For i = 1 To FormMakPasos.DataGridViewBilans3.RowCount

            k1 = TabInd(1)
            k1 = k1 + 5
            m2 = m2 + 1

            ' pf is always ptb here, set before the loop and again at the end of each previous
            ' iteration.
            e.Graphics.DrawString(FormMakPasos.DataGridViewBilans3.Item("ColumnBilans3Oznaka", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            k1 = k1 + 60
            Sa = FormMakPasos.DataGridViewBilans3.Item("ColumnBilans3Opis", i - 1).Value
            pf = pf11
            e.Graphics.DrawString(Sa, pf, Brushes.Black, k1, Ystart + (f * m2) + 4)

            k1 = k1 + 380
            pf = ptb

            ' The same flags as the second table are used, so one auto/manual choice governs both
            ' the totals and the specific values.
            If printValue2 = 0 Then
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans3.Item("ColumnBilans3AutoSpecEprim", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            Else
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans3.Item("ColumnBilans3ManualSpecEprim", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
            End If

            k1 = k1 + 100
            pf = ptb

            If printValue3 = 0 Then
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans3.Item("ColumnBilans3AutoSpecCO2", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))

            Else
                e.Graphics.DrawString(FormMakPasos.DataGridViewBilans3.Item("ColumnBilans3ManualSpecCO2", i - 1).Value, pf, Brushes.Black, k1, Ystart + (f * m2))
            End If

        Next
        ' pf is not disposed separately because it aliases ptb at this point.
        pt.Dispose()
        pf1.Dispose()
        pf10.Dispose()
        pf11.Dispose()
        ptb.Dispose()
    End Sub

    ''' <summary>
    ''' Frames a 630 by 970 box at (100, 100) and draws Sadrzaj inside an area inset 8 on each side,
    ''' which is 614 by 954 at (108, 108). The module-level l is the 0-based character offset where
    ''' drawing starts.
    ''' </summary>
    Sub SubPrintPrelogMera(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Sadrzaj As String)
        Dim stradr As String
        Dim pf As New Font("Arial narrow", 10, FontStyle.Regular)
        Dim int1 As Integer
        Dim int2 As Integer

        Dim intStartValue1 As Integer = 100
        Dim intStartvalue2 As Integer = 100
        Dim RectangleWidthValue As Integer = 630
        Dim RectangleHeightValue As Integer = 970
        Dim Offset As Integer = 8

        e.Graphics.DrawRectangle(Pens.Black, intStartValue1, intStartvalue2, RectangleWidthValue, RectangleHeightValue)
        Dim LineForPage As Integer = RectangleHeightValue / pf.Height
        Dim TextArea As RectangleF = New RectangleF(intStartValue1 + Offset, intStartvalue2 + Offset, RectangleWidthValue - (Offset * 2), RectangleHeightValue - (Offset * 2))

        ' LineLimit lays out only whole lines, so a line that would be cut by the bottom edge is
        ' left out instead of being clipped.
        Dim FormatText As StringFormat = New StringFormat(StringFormatFlags.LineLimit)
        ' The text is measured with the same size and format used for drawing, so int1 returns the
        ' number of characters actually drawn and int2 the number of lines. Mid is 1-based, hence
        ' l + 1, and with l = 0 drawing starts at the first character.
        e.Graphics.MeasureString(Mid(Sadrzaj, (l + 1)), pf, New SizeF(RectangleWidthValue - (Offset * 2), RectangleHeightValue - (Offset * 2)), FormatText, int1, int2)

        e.Graphics.DrawString(Mid(Sadrzaj, (l + 1)), pf, Brushes.Black, TextArea, FormatText)


        ' l advances by the number of characters that fit in the box.
        l = l + int1

        ' The print job ends after this page and l returns to 0, so the next call starts at the
        ' beginning of its text. Characters beyond int1 are not printed.
        e.HasMorePages = False
        l = 0

        FormatText.Dispose()
        pf.Dispose()

    End Sub

#End Region


End Module
