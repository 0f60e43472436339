' Prints one block of a table onto a print page, in one of three layouts picked by varijanta: U
' with Umax and a yes/no column; U, A, Fx and U*A*Fx; or the four orientation areas plus Ahor, g,
' Ff and α. SubDrawTabelaU copies a block of rows from FormE5.DataGridView2 into a local array. It
' draws a title only when the block starts at grid row 0, then a two-line column header, then one
' line per row. Finally it writes the next free Y position to the module-level CurrentY. Every
' column X is a running multiplier Velicina times a 45-unit column width, so the header steps and
' the data steps must stay matched. A row with an empty ID ends the table, and in layout 2 that
' early end also prints a totals line.
Imports System.Drawing.Printing

Partial Module ModulePrint

    ''' <summary>
    ''' Draws grid rows OdBroja through OdBroja + BrSklopova inclusive, measured from (Xstart,
    ''' Ystart). varijanta should be 1, 2 or 3. With any other value no header or value columns are
    ''' drawn: only ID prints, plus the number and description columns when the value is below 3.
    ''' </summary>
    Public Sub SubDrawTabelaU(ByVal sender As Object, ByVal e As PrintPageEventArgs, _
                              ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer, _
                              ByVal OdBroja As Integer, ByVal BrSklopova As Integer)

        ' Runs before any drawing, ahead of every use of CurrentFont and CurrentFontSize1 below.
        SubFont()

        Dim BrElemenata As Integer
        Dim Velicina As Decimal
        Dim Naslov1 As String
        Dim Korak As Integer
        Dim BrTabela As Integer
        Dim BrojacElementa As Integer
        Dim G As System.Drawing.Graphics
        Dim szOpis As String
        Dim oneElementOpis As String
        Dim text2_of_text3 As String
        Dim text1_of_text3 As String
        Dim G_value As String
        Dim Fshf As String
        Dim ALFA As String
        Dim colLeft As Integer, colLeft1 As Integer, colWidth As Integer
        Dim i As Integer
        Dim j As Integer

        ' Carriage return appended after the U unit label in the layout-1 header.
        Dim Text1 As String = Chr(13)
        Dim SFormat As New StringFormat(StringFormatFlags.LineLimit)
        ' Local copy of the grid. The first index is the grid column (1 to 20 are filled) and the
        ' second is the grid row, so OdBroja + BrSklopova must not exceed 250.
        Dim str1(25, 250) As String
        Dim Filter(25) As String

        BrElemenata = 0

        'puni polje values iz ove forme - datagridview iz forme FormE5
        For j = 1 To 20
            BrElemenata = 0
            ' The range is inclusive, so BrSklopova + 1 rows are copied. The grid must have rows
            ' up to OdBroja + BrSklopova, or the Item lookup throws an out-of-range exception.
            For i = OdBroja To OdBroja + BrSklopova
                str1(j, i) = FormE5.DataGridView2.Item(j, i).Value
            Next
        Next

        colLeft = 0  'pocetna pozicija u X-smeru
        ' Each column X is Xstart + colWidth × Velicina, so one Velicina step is 45 units.
        ' colLeft1 is the header row's Y offset below Ystart; it later becomes the Y offset of the
        ' first data row.
        colWidth = 45
        colLeft1 = 32  'pocetna pozicija u Y-smeru

        ' Velicina is the running column position in multiples of colWidth. Each drawing step
        ' advances it so the next column lands further right; fractional steps give narrower
        ' columns.
        Velicina = 0

        G = e.Graphics

        szOpis = ""
        Naslov1 = ""

        ' The title is drawn only for the block that starts at grid row 0, so later blocks of the
        ' same table get only the header and rows.
        If OdBroja = 0 Then
            Select Case varijanta
                Case 1
                    szOpis = JezikNamespace.ModuleJezik.PregledKoeficijenataProlazaToploteKrozTermickiOmotacZgrade(FormIntro.Jezik)
                Case 2
                    szOpis = JezikNamespace.ModuleJezik.PovrsinskiTransmisioniGubici(FormIntro.Jezik) + " Hts [W/K]"
                Case 3
                    szOpis = JezikNamespace.ModuleJezik.OrijentacijaIpovrsinaPozicija(FormIntro.Jezik)
            End Select
            ' When chapter numbering is on, Chapter is put directly in front of the title text,
            ' with no separator added here.
            If FormPrint.PrintChapterNumberBoolean Then
                Naslov1 = Chapter
            Else
                Naslov1 = ""
            End If

            e.Graphics.DrawString(Naslov1 & szOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, CInt(Xstart), CInt(Ystart))
        End If

        Select Case varijanta
            Case 1

                ' Layout 1 trace: Velicina goes 1, 4, 9, 11, 13. This puts num at 0, ID at 33.75,
                ' the description at 180, U at 405, Umax at 495 and the yes/no column at 585.
                e.Graphics.DrawString("num", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CInt(Xstart + colLeft + colWidth * 0), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 1

                e.Graphics.DrawString("ID", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina) * 0.75)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 3
                szOpis = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
                e.Graphics.DrawString(szOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 5
                e.Graphics.DrawString("U", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[W/m²K]" & Text1, New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 2
                e.Graphics.DrawString("Umax", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[W/m²K]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 2
                szOpis = JezikNamespace.ModuleJezik.Ispunjeno(FormIntro.Jezik)
                e.Graphics.DrawString(szOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                szOpis = JezikNamespace.ModuleJezik.DaNe(FormIntro.Jezik)
                e.Graphics.DrawString("[" & szOpis & "]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat)

            Case 2

                ' Layout 2 trace: Velicina goes 1, 4, 9, 10.5, 12.3, 13.5. This puts U at 405, A
                ' at 472.5, Fx at 553.5 and U*A*Fx at 607.5. Velicina is left at 13.5, which the
                ' totals line after the loop reuses.
                e.Graphics.DrawString("num", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CInt(Xstart + colLeft + colWidth * 0), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 1

                e.Graphics.DrawString("ID", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina) * 0.75)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 3
                szOpis = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
                e.Graphics.DrawString(szOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 5
                e.Graphics.DrawString("U", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[W/m²K]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.5

                e.Graphics.DrawString("A", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[m²]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.8
                e.Graphics.DrawString("Fx", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[-]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.2
                e.Graphics.DrawString("U*A*Fx", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[W/K]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat)

            Case 3
                ' Layout 3 has no num or description column. Velicina steps 2.5, 4, 5.5, 7, 8.5,
                ' 10, 11.5, 13, so Aeast sits at 112.5 and each later column is 67.5 further
                ' right, up to α at 585.
                e.Graphics.DrawString("ID", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina) * 0.75)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 2.5

                e.Graphics.DrawString("Aeast", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[m²]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.5

                e.Graphics.DrawString("Asouth", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[m²]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.5

                e.Graphics.DrawString("Awest", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[m²]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.5

                e.Graphics.DrawString("Anorth", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[m²]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.5

                e.Graphics.DrawString("Ahor", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
                e.Graphics.DrawString("[m²]", New Font(CurrentFont, 9, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + 15), SFormat) : Velicina = Velicina + 1.5

                e.Graphics.DrawString("g", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 1.5
                e.Graphics.DrawString("Ff", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat) : Velicina = Velicina + 1.5
                e.Graphics.DrawString("α", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1), SFormat)
        End Select

        ' Data rows start 40 below the header (offset 72) and are 22 apart. A row's Y is Ystart +
        ' 72 + 22 × (i − OdBroja − BrojacElementa), so skipped rows leave no gap.
        colLeft1 = colLeft1 + 40
        Korak = 22

        oneElementOpis = ""
        text2_of_text3 = ""
        text1_of_text3 = ""

        ' Description cut length in characters, used only for layouts 1 and 2.
        BrTabela = 50

        ' Counts rows skipped by the layout-3 filter. Subtracting it from the row offset pulls
        ' every later row up one slot per skip.
        BrojacElementa = 0

        G_value = ""
        Fshf = ""
        ALFA = ""

        ' Grid column numbers for each field, used as the first index into str1. All of them fall
        ' within the copied columns 1 to 20.
        Dim ID As Integer = 1
        Dim Redoslijed2 As Integer = 2
        Dim Opis123 As Integer = 4
        Dim A_value As Integer = 5
        Dim Fx_value As Integer = 6
        Dim Umax_value As Integer = 7
        Dim U_value As Integer = 8
        Dim UAFx_value As Integer = 9
        Dim Grijan As Integer = 12
        Dim Ispunjeno_value As Integer = 13
        Dim Aeast_value As Integer = 14
        Dim Asouth_value As Integer = 15
        Dim Awest_value As Integer = 16
        Dim Anorth_value As Integer = 17
        Dim g_index As Integer = 18
        Dim Ff_value As Integer = 19
        Dim ALfa_value As Integer = 20

        For i = OdBroja To OdBroja + BrSklopova
            ' An empty ID ends the table early. i keeps that row's index, which the code after the
            ' loop uses for CurrentY and for deciding whether layout 2 prints its totals.
            If str1(ID, i) = "" Then Exit For

            ' Layout 3 row filter. The comparisons with numbers convert the cell text implicitly,
            ' so the area and code cells must hold numeric text by the time they are tested.
            If varijanta = 3 Then
                ' A row whose A and all four orientation areas are zero is skipped, whatever its
                ' code.
                If str1(A_value, i) = 0 And str1(Aeast_value, i) = 0 And str1(Asouth_value, i) = 0 And str1(Awest_value, i) = 0 And str1(Anorth_value, i) = 0 Then
                    'ne stampaj 
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 1 Then
                    ' Example: a code-1 row with A = 12.5 and all orientation areas zero passes
                    ' the first test but is skipped here.
                    If str1(Aeast_value, i) = 0 And str1(Asouth_value, i) = 0 And str1(Awest_value, i) = 0 And str1(Anorth_value, i) = 0 Then
                        'ne stampaj
                        BrojacElementa = BrojacElementa + 1
                        GoTo Prelazak
                    End If
                ElseIf str1(Redoslijed2, i) = 2 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 3 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 4 Then
                    BrojacElementa = BrojacElementa + 1

                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 9 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 10 Then
                    If str1(Aeast_value, i) = 0 And str1(Asouth_value, i) = 0 And str1(Awest_value, i) = 0 And str1(Anorth_value, i) = 0 Then
                        BrojacElementa = BrojacElementa + 1
                        GoTo Prelazak
                    End If
                ElseIf str1(Redoslijed2, i) = 13 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 16 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 17 Then
                    BrojacElementa = BrojacElementa + 1

                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 18 Then
                    BrojacElementa = BrojacElementa + 1

                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 19 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 20 Then
                    BrojacElementa = BrojacElementa + 1

                    GoTo Prelazak
                ElseIf str1(Redoslijed2, i) = 21 Then
                    BrojacElementa = BrojacElementa + 1

                    GoTo Prelazak

                ElseIf str1(Redoslijed2, i) = 22 Then
                    BrojacElementa = BrojacElementa + 1
                    GoTo Prelazak
                End If
            End If

            ' Each printed row restarts its column position at the left edge.
            Velicina = 0

            If varijanta < 3 Then
                ' The number is the grid row index plus one, not a count of printed rows, so
                ' numbering carries on across blocks that start at a later OdBroja.
                e.Graphics.DrawString((i + 1), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + colWidth * Velicina), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1
            End If

            Using rowFont As New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
                ' ID is drawn at 0.75 of the current position, matching the header: X 33.75 in
                ' layouts 1 and 2, 0 in layout 3. Velicina then becomes 3 or 2.
                e.Graphics.DrawString(str1(ID, i), rowFont, Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina) * 0.75)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 2
            End Using

            oneElementOpis = str1(Opis123, i)

            text2_of_text3 = ""
            text1_of_text3 = ""

            If varijanta < 3 Then
                ' A description of 50 or more characters prints on two lines at X 135: the first
                ' 50 characters raised 3 units and the rest lowered 8 units inside the 22-unit
                ' row. A 70-character text splits 50 + 20. Shorter text prints on the row's line.
                If Len(oneElementOpis) >= BrTabela Then
                    text2_of_text3 = Mid(oneElementOpis, 1, BrTabela)
                    text1_of_text3 = Mid(oneElementOpis, BrTabela + 1, Len(oneElementOpis) - BrTabela)
                    e.Graphics.DrawString(text2_of_text3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina)) * 1.0), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa) - 3), SFormat)
                    e.Graphics.DrawString(text1_of_text3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina)) * 1.0), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa) + 8), SFormat)
                Else
                    oneElementOpis = Mid(oneElementOpis, 1, BrTabela)
                    e.Graphics.DrawString(oneElementOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + ((colWidth * Velicina)) * 1.0), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)
                End If
            End If

            Select Case varijanta
                Case 1
                    ' Layout 1 values: 3 + 6 = 9 puts U at 405 under its header, then Umax goes at
                    ' 495 and the yes/no value at 585. U is parsed with CDec and shown bold with
                    ' three decimals; Umax is drawn exactly as stored.
                    Velicina = Velicina + 6
                    e.Graphics.DrawString(Format(CDec(str1(U_value, i)), "0.000"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 2
                    e.Graphics.DrawString(str1(Umax_value, i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 2
                    e.Graphics.DrawString(Format(str1(Ispunjeno_value, i), ""), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)
                Case 2
                    ' Layout 2 values follow the header steps 9, 10.5, 12.3, 13.5. U, A and the
                    ' product are parsed with CDec and rounded for display; Fx is drawn as stored.
                    ' Velicina ends at 13.5 here too.
                    Velicina = Velicina + 6

                    e.Graphics.DrawString(Format(CDec(str1(U_value, i)), "0.000"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5
                    e.Graphics.DrawString(Format(CDec(str1(A_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.8
                    e.Graphics.DrawString(str1(Fx_value, i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.2
                    e.Graphics.DrawString(Format(CDec(str1(UAFx_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)

                Case 3 'gornji zaglavlje iznad tabele, sada podaci

                    ' 2 + 0.5 = 2.5 lines the first area up with the Aeast header at 112.5.
                    Velicina = Velicina + 0.5

                    e.Graphics.DrawString(Format(CDec(str1(Aeast_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5
                    e.Graphics.DrawString(Format(CDec(str1(Asouth_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5
                    e.Graphics.DrawString(Format(CDec(str1(Awest_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5
                    e.Graphics.DrawString(Format(CDec(str1(Anorth_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5

                    ' The Ahor slot shows A only for rows with code 5. Other rows leave it blank
                    ' but still advance, so g, Ff and α stay aligned under their headers.
                    If str1(Redoslijed2, i) = 5 Then
                        e.Graphics.DrawString(Format(CDec(str1(A_value, i)), "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)
                        Velicina = Velicina + 1.5
                    Else
                        Velicina = Velicina + 1.5
                    End If

                    ' Empty g, Ff and α cells print as a dash, so each of those columns always
                    ' shows something.
                    If str1(g_index, i) = "" Then
                        G_value = "-"
                    Else
                        G_value = str1(g_index, i)
                    End If
                    e.Graphics.DrawString(G_value, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5

                    If str1(Ff_value, i) = "" Then
                        Fshf = "-"
                    Else
                        Fshf = str1(Ff_value, i)
                    End If

                    e.Graphics.DrawString(Fshf, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat) : Velicina = Velicina + 1.5

                    If str1(ALfa_value, i) = "" Then
                        ALFA = "-"
                    Else
                        ALFA = str1(ALfa_value, i)
                    End If

                    e.Graphics.DrawString(ALFA, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)

            End Select

' Skipped rows jump here, so only the loop counter moves and nothing is drawn for them.
Prelazak:

        Next

        ' Stores the Y of the first free row slot in the module-level CurrentY. After a full loop
        ' i is OdBroja + BrSklopova + 1; after an early exit it is the empty row's index, so the
        ' slot is the one that row would have used.
        Select Case varijanta

            Case 1
                CurrentY = CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa))

            Case 2
                ' The total is printed only when the loop left early on an empty ID at or below
                ' OdBroja + BrSklopova. A page that runs through all its rows gets none, so
                ' the total appears on the page where the data ends.
                If i <= OdBroja + BrSklopova Then

                    szOpis = JezikNamespace.ModuleJezik.Ukupno(FormIntro.Jezik)
                    e.Graphics.DrawString(szOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CInt(Xstart + colLeft + colWidth * 0), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)
                    ' The total line reuses the table's geometry. The label goes at X 0,
                    ' PovrsinaOmotaca from PodaciE3 under the A column at 10.5 × 45 = 472.5, and
                    ' Hts under the U*A*Fx column, because Velicina is still 13.5 from the header
                    ' or the last row.
                    e.Graphics.DrawString(MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, CSng(Xstart + colLeft + colWidth * 10.5), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)
                    e.Graphics.DrawString(Format(FormE5.Hts, "0.00"), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, (Xstart + colLeft + (colWidth * Velicina)), CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)

                    ' Moving i two slots down puts the bold Hts summary, at fixed X 650, two rows
                    ' below the total. CurrentY then takes that summary row's Y.
                    i = i + 2

                    szOpis = "Hts= " & Format(FormE5.Hts, "0.00") & " W/K"
                    e.Graphics.DrawString(szOpis, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, 650, CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa)), SFormat)
                End If
                ' In layout 2 this runs whether or not the total was printed, so CurrentY follows
                ' the summary line only when the data ended on this block.
                CurrentY = CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa))

            Case 3
                CurrentY = CInt(Ystart + colLeft1 + Korak * (i - OdBroja - BrojacElementa))

        End Select
    End Sub

End Module
