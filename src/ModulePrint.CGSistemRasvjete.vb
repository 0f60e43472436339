' Draws section 1.7 (lighting system) of a printed page onto the print event's Graphics: an
' optional gray grid, column headers in the language picked by FormIntro.Jezik, the cell values of
' FormInputCG's lighting grid, and a wrapped description text. Every text line is placed at Ystart
' + f * BrojacRedova, so f is the height of one row and BrojacRedova is a fractional row counter.
' The counter is moved forward and sometimes back between blocks, so values land on the rows of
' their labels. Columns use the fixed X positions in XX. Any runtime error stops drawing and
' reports the error number.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports EvdaRen.JezikNamespace
Partial Module ModulePrint
    Public Sub SubDrawCGsistemRasvjeteZaZonu(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs, Xstart As Integer, Ystart As Integer, ByVal f As Integer)
        ' A runtime error anywhere below jumps to the handler at the end, so the rest of the
        ' section is not drawn on this page.
        On Error GoTo ErrorSubDrawCGsistemRasvjeteZaZonu
        Dim k As Integer
        ' Eleven slots, of which only 0 to 8 are filled; grid column k is drawn at XX(k+1).
        Dim XX(10) As Integer
        XX(0) = 10 'reset x cordinates
        XX(1) = 100
        XX(2) = 180
        XX(3) = 380
        XX(4) = 460
        XX(5) = 550
        XX(6) = 620
        XX(7) = 700
        XX(8) = 790
        Dim XXpom As Integer

        Dim BrojacStupaca, BrojacRedovaTabele As Integer
        Dim NizString(6), NizStringPom(6) As String
        ' Declared as Object, so RowCount, ColumnCount and Item are resolved at run time.
        Dim Tabela As Object = FormInputCG.DataGridViewSistemRasvjeteCG
        Dim Tekst As String = ""
        Dim BrojacRedova As Decimal = 0
        Dim j1 As Integer
        Dim ColumnCount As Integer
        'coef za prvi deo deskriptora zone
        Dim VV As Decimal
        ' Grid lines sit j1 units outside the column X positions and XXpom units above the row Y,
        ' so they frame the text instead of crossing it.
        j1 = 8 'nepozna razmak u X pri prelasku stranice
        XXpom = 8
        Dim g As Graphics
        g = e.Graphics
        ' Interior vertical lines, apart from the one at column 2, stop at row NumbColumns -
        ' ColumnCount = 10, so rows 10 to 14 stay open for the description.
        ColumnCount = 4
        VV = 0.45
        'ispis tabele
        If FormPrint.DrawGridCGboolean Then
            Dim NumbColumns As Integer = 14
            Dim MM As Integer
            Dim ZadnjiStupac As Integer
            BrojacStupaca = 1
            MM = 1
            ZadnjiStupac = 8


            ' With the lines at 50 and 55, this draws horizontal lines at rows 0, 2, 6, 8, 10 and
            ' 14, skipping row 4 so that the three header rows form one block.
            For k = 0 To 2 Step 2
                g.DrawLine(Pens.Gray, XX(MM) - j1, (Ystart + f * k) - XXpom, _
              XX(ZadnjiStupac) + j1, (Ystart + f * k) - XXpom)
            Next
            For k = 6 To NumbColumns - ColumnCount Step 2
                g.DrawLine(Pens.Gray, XX(MM) - j1, (Ystart + f * k) - XXpom, _
                XX(ZadnjiStupac) + j1, (Ystart + f * k) - XXpom)
            Next

            g.DrawLine(Pens.Gray, XX(MM) - j1, (Ystart + f * NumbColumns) - XXpom, _
            XX(ZadnjiStupac) + j1, (Ystart + f * NumbColumns) - XXpom)
            'linije izmedju stupaca prvog reda
            g.DrawLine(Pens.Gray, XX(MM) - j1, (Ystart + f * 0) - XXpom, _
            XX(MM) - j1, (Ystart + f * NumbColumns) - XXpom)
            g.DrawLine(Pens.Gray, XX(ZadnjiStupac) + j1, (Ystart + f * 0) - XXpom, _
                XX(ZadnjiStupac) + j1, (Ystart + f * NumbColumns) - XXpom)

            For k = MM + 1 To ZadnjiStupac - 1

                If k = 2 Then
                    g.DrawLine(Pens.Gray, XX(k) - j1, (Ystart + f * 2) - XXpom, _
                    XX(k) - j1, (Ystart + f * (NumbColumns)) - XXpom)
                Else
                    g.DrawLine(Pens.Gray, XX(k) - j1, (Ystart + f * 2) - XXpom, _
                   XX(k) - j1, (Ystart + f * (NumbColumns - ColumnCount)) - XXpom)
                End If

            Next
        End If   'drawgrid=true


        SubFontCG(FormPrint.PrintStyle, CurrentFont)

        'ispis obzirom da je promenjen ispis portrait
        Dim Cell, I1 As Integer

        Tekst = SistemRasvjete(FormIntro.Jezik)
        'print tekst To X.Y
        e.Graphics.DrawString("1.7  " & Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * BrojacRedova)
        ' Row trace: title at 0, headers at 1.4, then 2.4 and 3.4, units at 4.4, inner label at
        ' 5.9 and outer label at 7.9.
        BrojacRedova = BrojacRedova + 1.4
        Tekst = TipoviSvjetiljki(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(2), Ystart + f * BrojacRedova)
        Tekst = Srednja(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(3), Ystart + f * BrojacRedova)
        Tekst = Srednja(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(4), Ystart + f * BrojacRedova)
        Tekst = Rezim(FormIntro.Jezik) & " ON"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(5), Ystart + f * BrojacRedova)
        Tekst = Efikasnost(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(6), Ystart + f * BrojacRedova)
        Tekst = Regulacija(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(7), Ystart + f * BrojacRedova)
        BrojacRedova = BrojacRedova + 1
        'First row
        Tekst = instalisana(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(3), Ystart + f * BrojacRedova)
        Tekst = jednovremena(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(4), Ystart + f * BrojacRedova)
        Tekst = "(LPW)"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(6), Ystart + f * BrojacRedova)
        BrojacRedova = BrojacRedova + 1
        'Second row
        Tekst = snaga(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(3), Ystart + f * BrojacRedova)
        Tekst = snaga(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(4), Ystart + f * BrojacRedova)
        BrojacRedova = BrojacRedova + 1
        'Third row
        Tekst = "[W/m2]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(3), Ystart + f * BrojacRedova)
        Tekst = "[W/m2]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(4), Ystart + f * BrojacRedova)
        Tekst = "[h/sed]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(5), Ystart + f * BrojacRedova)


        'drugi deo cg uslova cg

        'linija u tabeli
        BrojacRedova = BrojacRedova + 1.5


        Tekst = Unutrasnja(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(1), Ystart + f * BrojacRedova)
        BrojacRedova = BrojacRedova + 2
        Tekst = Spoljna(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(1), Ystart + f * BrojacRedova)
        'prvi deo ispisa vrednosti
        Cell = 30
        I1 = 90
        'izgled ispisa tabele
        BrojacRedova = BrojacRedova - 2.5
        For BrojacRedovaTabele = 0 To Tabela.rowcount - 1

            ' This uses the grid's own column count, not the local ColumnCount. Column 0 is never
            ' printed.
            For k = 1 To Tabela.ColumnCount - 1
                NizString(k) = Tabela.Item(k, BrojacRedovaTabele).Value ' red je visina -kolone su 14

                ' Values of up to Cell (30) characters take one line, half a row down, centred in
                ' the two-row band.
                If Len(NizString(k)) <= Cell Then

                    e.Graphics.DrawString(NizString(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(k + 1), Ystart + f * (BrojacRedova + 0.5))
                End If
                ' Values of 31 to 60 characters are split into two 30-character pieces on
                ' consecutive rows. For example, 45 characters become characters 1-30 and 31-45.
                ' The counter is then restored. Longer values are not drawn.
                If Len(NizString(k)) > Cell And Len(NizString(k)) <= Cell * 2 Then
                    NizStringPom(1) = Mid(NizString(k), 1, Cell)
                    NizStringPom(2) = Mid(NizString(k), Cell + 1, Cell)
                    e.Graphics.DrawString(NizStringPom(1), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(k + 1), Ystart + f * (BrojacRedova))
                    BrojacRedova = BrojacRedova + 1

                    e.Graphics.DrawString(NizStringPom(2), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(k + 1), Ystart + f * (BrojacRedova))
                    BrojacRedova = BrojacRedova - 1
                End If
            Next k
            ' Each grid row takes two row units, so two rows move the counter from 5.4 to 9.4.
            BrojacRedova = BrojacRedova + 2
        Next BrojacRedovaTabele


        ' 9.4 + 0.5 = 9.9 puts the description label just inside the open area below the row-10
        ' line.
        BrojacRedova = BrojacRedova + 0.5
        Tekst = Komentar(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XX(1), Ystart + f * BrojacRedova)
        Tekst = FormInputCG.SistemRasvjeteCGopis
        ' Text of up to I1 (90) characters is drawn on one line and does not advance the counter.
        If Len(Tekst) <= I1 Then
            e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(2), Ystart + f * BrojacRedova)
        End If

        ' From here on, the text is cut into 90-character lines at XX(2), and the counter advances
        ' one row per line. Text over 360 characters matches no branch and is not drawn.
        If Len(Tekst) > I1 And Len(Tekst) <= I1 * 2 Then
            NizString(1) = Mid(Tekst, 1, I1)
            ' The length Len - I1 is exactly the remainder. For 150 characters, it takes
            ' characters 91-150.
            NizString(2) = Mid(Tekst, I1 + 1, Len(Tekst) - I1)
            For k = 1 To 2
                e.Graphics.DrawString(NizString(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(2), Ystart + f * BrojacRedova)
                BrojacRedova = BrojacRedova + 1
            Next k
        End If
        If Len(Tekst) > I1 * 2 And Len(Tekst) <= I1 * 3 Then
            NizString(1) = Mid(Tekst, 1, I1)
            NizString(2) = Mid(Tekst, I1 + 1, I1)
            ' The length Len - I1 can exceed what remains, but Mid stops at the end of the string.
            ' For 200 characters, Mid(Tekst, 181, 110) returns the last 20 characters.
            NizString(3) = Mid(Tekst, I1 * 2 + 1, Len(Tekst) - I1)
            For k = 1 To 3
                e.Graphics.DrawString(NizString(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(2), Ystart + f * BrojacRedova)
                BrojacRedova = BrojacRedova + 1
            Next k
        End If
        If Len(Tekst) > I1 * 3 And Len(Tekst) <= I1 * 4 Then
            NizString(1) = Mid(Tekst, 1, I1)
            NizString(2) = Mid(Tekst, I1 + 1, I1)
            NizString(3) = Mid(Tekst, I1 * 2 + 1, I1)
            NizString(4) = Mid(Tekst, I1 * 3 + 1, Len(Tekst) - I1)
            For k = 1 To 4
                e.Graphics.DrawString(NizString(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XX(2), Ystart + f * BrojacRedova)
                BrojacRedova = BrojacRedova + 1
            Next k
        End If
        ' Keeps normal completion from falling through into the error handler.
        Exit Sub
ErrorSubDrawCGsistemRasvjeteZaZonu:
        ' Only the error number is shown; the sub then returns, and the caller goes on with the
        ' page.
        MsgBox("ErrorSubDrawCGsistemRasvjeteZaZonu  " & Err.Number)
    End Sub


End Module
