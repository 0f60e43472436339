' Draws one printed page of building, climate, heating/cooling system and thermal-envelope data
' onto the page's Graphics, taking every text from controls and the DataGridPozicije grid of
' FormEnPasos. A column of 49 bordered rows, 20 units high, is drawn first, and four of them are
' shaded behind section headings. Text is then placed row by row with the counter m: label/value
' pairs sit in two fixed columns, followed by a table of envelope positions. Boolean flags on the
' form decide which optional table columns appear. The two fonts are created and disposed within
' each call.
Imports System.Drawing.Printing

Partial Module ModulePrint

    ''' <summary>
    ''' The caller's f is ignored because it is overwritten with 20. Xstart only offsets the row
    ''' boxes, while all text x positions are absolute (from 100), so moving Xstart shifts the grid
    ''' but not the text.
    ''' </summary>
    Public Sub SubDrawPasosStr2(sender As Object, e As PrintPageEventArgs, Xstart As Integer, Ystart As Integer, f As Integer)

        Dim FontMain As Font
        Dim FontMainBold As Font

        Dim kString As String = Chr(13)

        FontMain = New Font("Arial narrow", 11, FontStyle.Regular)
        FontMainBold = New Font("Arial narrow", 11, FontStyle.Bold)

        ' Row height. Row m is drawn at y = Ystart + 20*m.
        f = 20

        Dim k As Integer
        Dim m As Integer

        ' Column x positions for text. Only Gx(1) = 100 (labels and table columns) and Gx(2) = 500
        ' (values) are read below.
        Dim Gx(5) As Integer

        Gx(0) = 100
        Gx(1) = 100
        Gx(2) = 500
        Gx(3) = 670
        m = 2
        ' Width of every row box and shaded band.
        Dim Wx As Integer = 640

        Dim g1 As Graphics
        g1 = e.Graphics

        ' Shades rows 2, 8, 14 and 25, which are the rows where the bold headings land as m
        ' advances: 2 building data, 8 climate data, 14 systems, 25 envelope. Adding or removing a
        ' text row above a heading shifts it off its band unless these indices change too.
        For k = 2 To 30
            If k = 2 Or k = 2 + 6 Or k = 2 + 12 Or k = 2 + 23 Then
                g1.FillRectangle(Brushes.LightGray, Xstart, Ystart + f * k, Wx, f * 1)
            End If
        Next

        ' Box k is drawn at y = Ystart + 20 + 20k, so box k frames text row m = k+1. For example,
        ' k = 1 gives Ystart+40, the same y as row m = 2. The 49 boxes therefore frame rows 2
        ' through 50.
        For k = 1 To 49
            g1.DrawRectangle(Pens.Black, Xstart, Ystart + f + f * k, Wx, f)
        Next

        ' Text starts at row 2, the first shaded band. Every m = m + 1 below moves down one box.
        m = 2
        'Podaci o zgradi
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOzgradi.Text, FontMainBold, Brushes.Black, Gx(1), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxPovrsinaZgrade.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValPovrsinaZgrade.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxZapreminaGrejanogDelaZgrade.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValZapreminaGrejanogDelaZgrade.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxFaktorOblika.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValFaktorOblika.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxHPrimT.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValHprimT.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1

        e.Graphics.DrawString(FormEnPasos.TextBoxQh.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValQh.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1

        'Klimatski podaci:

        e.Graphics.DrawString(FormEnPasos.TextBoxKlimatskiPodaci.Text, FontMainBold, Brushes.Black, Gx(1), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxLokacija.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValLokacija.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxBrojStepenDanaGrejanja.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValBrojStepenDanaGrejanja.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxBrojDanaGrejneSezone.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValBrojDanaGrejneSezone.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxSrednjaTemperaturaGrejnogPerioda.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValSrednjaTemperaturaGrejnogPerioda.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxPodaciOtermotehnickimSistemima.Text, FontMainBold, Brushes.Black, Gx(1), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxSistemZaGrejanje.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValSistemZaGrejanje.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        ' This label comes from a button's caption, not a text box. The same holds for the other
        ' heat/energy source rows.
        e.Graphics.DrawString(FormEnPasos.ButtonToplotniIzvor.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValToplotniIzvorSistemZaGrejanje.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1

        e.Graphics.DrawString(FormEnPasos.TextBoxSistemSTV.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValSistemSTV.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.ButtonToplotniIzvorSTV.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValToplotniIzvorSTV.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1

        e.Graphics.DrawString(FormEnPasos.TextBoxSistemZaHladjenje.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValSistemZaHladjenje.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.ButtonIzvorEnergijeZaHladjenje.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValIzvorEnergijeZaHladjenje.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxVentilacija.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValVentilacija.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.ButtonIzvorEnergijeZaVentilaciju.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValIzvorEnergijeZaVentilaciju.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1
        e.Graphics.DrawString(FormEnPasos.TextBoxUdeoOIE.Text, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
        e.Graphics.DrawString(FormEnPasos.TextBoxValUdeoOIE.Text, FontMain, Brushes.Black, Gx(2), Ystart + f * m)
        m = m + 1


        ' Row 25 holds the envelope heading and, on the same line, the table's column headers.
        e.Graphics.DrawString(FormEnPasos.NaslovPodaciOtermickomOmotacu, FontMainBold, Brushes.Black, Gx(1), Ystart + f * m)


        ' Table columns sit at fixed offsets from x = 100: Pos 380, A 470, Fx 540, U 570, Umax
        ' 620, Ispunjeno 670. Disabling Pos, A or Fx leaves a blank gap rather than shifting the
        ' later columns.
        If FormEnPasos.BooleanPrintPos = True Then e.Graphics.DrawString("Pos", FontMain, Brushes.Black, Gx(1) + 280, Ystart + f * m)

        If FormEnPasos.BooleanPrintA = True Then e.Graphics.DrawString("A", FontMain, Brushes.Black, Gx(1) + 280 + 90, Ystart + f * m)
        If FormEnPasos.BooleanPrintFx = True Then e.Graphics.DrawString("Fx", FontMain, Brushes.Black, Gx(1) + 280 + 160, Ystart + f * m)

        ' U, Umax and Ispunjeno headers are always printed, whatever the flags.
        e.Graphics.DrawString("U", FontMain, Brushes.Black, Gx(1) + 280 + 190, Ystart + f * m)
        e.Graphics.DrawString("Umax", FontMain, Brushes.Black, Gx(1) + 280 + 240, Ystart + f * m)
        e.Graphics.DrawString("Ispunjeno", FontMain, Brushes.Black, Gx(1) + 280 + 290, Ystart + f * m)

        ' Row 26 carries the unit line under the headers, so the first grid row prints at m = 27.
        m = m + 1
        e.Graphics.DrawString("", FontMain, Brushes.Black, Gx(1) + 280, Ystart + f * m)
        If FormEnPasos.BooleanPrintA = True Then e.Graphics.DrawString("[m²]", FontMain, Brushes.Black, Gx(1) + 280 + 90, Ystart + f * m)
        If FormEnPasos.BooleanPrintFx = True Then e.Graphics.DrawString("[-]", FontMain, Brushes.Black, Gx(1) + 280 + 160, Ystart + f * m)

        e.Graphics.DrawString("[W/m²K]", FontMain, Brushes.Black, Gx(1) + 280 + 190, Ystart + f * m)
        e.Graphics.DrawString("[W/m²K]", FontMain, Brushes.Black, Gx(1) + 280 + 240, Ystart + f * m)
        e.Graphics.DrawString("[da/ne]", FontMain, Brushes.Black, Gx(1) + 280 + 290, Ystart + f * m)

        ' Copies up to 26 grid rows and stops at the first row whose Pos cell is empty. Under VB
        ' comparison rules a Nothing cell also equals "", so it ends the loop too. If the grid
        ' holds fewer rows than the loop reaches before meeting a blank Pos, Item fails on the
        ' missing row index.
        For k = 1 To 26
            If FormEnPasos.DataGridPozicije.Item("ColumnPos", k - 1).Value <> "" Then
                ' m advances only for printed rows, so rows stay contiguous beneath the unit line.
                m = m + 1

                ' The number column sits at x = 100 and the description at 130. The description is
                ' always printed, and the number only when BooleanPrintNum is set.
                If FormEnPasos.BooleanPrintNum = True Then e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnNum", k - 1).Value, FontMain, Brushes.Black, Gx(1), Ystart + f * m)
                e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnOpis", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 30, Ystart + f * m)


                If FormEnPasos.BooleanPrintPos = True Then e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnPos", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 280, Ystart + f * m)

                If FormEnPasos.BooleanPrintA = True Then e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnA", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 280 + 90, Ystart + f * m)
                If FormEnPasos.BooleanPrintFx = True Then e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnFx", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 280 + 160, Ystart + f * m)

                ' U, Umax and Zadovoljava values print unconditionally, matching their
                ' unconditional headers.
                e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnU", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 280 + 190, Ystart + f * m)
                e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnUmax", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 280 + 240, Ystart + f * m)
                e.Graphics.DrawString(FormEnPasos.DataGridPozicije.Item("ColumnZadovoljava", k - 1).Value, FontMain, Brushes.Black, Gx(1) + 280 + 290, Ystart + f * m)
            Else
                Exit For
            End If
        Next

        ' Only the two fonts created here are disposed. The Brushes and Pens used are shared
        ' system objects and are left alone.
        FontMain.Dispose()
        FontMainBold.Dispose()

    End Sub

End Module
