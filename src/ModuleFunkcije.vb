' Shared helpers that leave their results in module-level fields, so callers read Drzava,
' MyGridCode, MyGridSizeCode, DecSeparator, ReturnDecimal or BrojZapisa after the matching Sub
' runs. The grid helpers take a late-bound object with RowCount, ColumnCount and Item(column,
' row).Value. They turn its cells into one delimited string and parse such strings back into
' cells, and a separate pair stores and restores column widths and row heights. SubDecSeparator
' must set the culture's decimal mark before SubConvertStringToDecimal relies on it. The remaining
' Subs fill component-type names and air change rates.
Imports EvdaRen.JezikNamespace.ModuleJezik

Module ModuleFunkcije

    ''' <summary>
    ''' Component-type names by type (rows 1 to 25) and language (columns 1 to 8), filled by
    ''' SubTipoviSklopova; index 0 of both dimensions stays empty.
    ''' </summary>
    Public TipSklopaMatrix(50, 20) As String
    ''' <summary>
    ''' Country name in the current language, set by SubGetDrzava.
    ''' </summary>
    Public Drzava As String
    ''' <summary>
    ''' Last string produced by one of the SubWriteGridCode variants; each call overwrites it.
    ''' </summary>
    Public MyGridCode As String
    ''' <summary>
    ''' Width and height string from SubWriteGridSizeCode, in the form SubReadGridSizeCode reads.
    ''' </summary>
    Public MyGridSizeCode As String
    ''' <summary>
    ''' One-character decimal mark of the current culture, set by SubDecSeparator.
    ''' </summary>
    Public DecSeparator As String
    ''' <summary>
    ''' Result of SubConvertStringToDecimal; 0 for blank or unparsable input.
    ''' </summary>
    Public ReturnDecimal As Decimal
    ''' <summary>
    ''' Row count written by both SubProveraKolikoZapisaIma and SubReadGridCode6, so a caller must
    ''' read it before either runs again; SubGridCopy depends on it.
    ''' </summary>
    Public BrojZapisa As Integer


    '___Biramo drzavu na Intro formi__________________________

    Public Sub SubGetDrzava(ByVal ID As Integer)

        ' Maps country index 0 to 5 to that country's name in language FormIntro.Jezik; any other
        ' ID leaves Drzava at its previous value.
        Select Case ID

            Case 0
                Drzava = Srbija(FormIntro.Jezik)
            Case 1
                Drzava = CrnaGora(FormIntro.Jezik)
            Case 2
                Drzava = Bugarska(FormIntro.Jezik)
            Case 3
                Drzava = Makedonija(FormIntro.Jezik)
            Case 4
                Drzava = Albanija(FormIntro.Jezik)
            Case 5
                Drzava = Rumunija(FormIntro.Jezik)

        End Select

    End Sub

    ''' <summary>
    ''' Runs the recalculation steps of FormE5, FormL1, FormPicDD and FormSistemi in one fixed
    ''' sequence; SubPotrosnjaUkupneEnergije is called twice, once before and once after
    ''' SubPrekidGrejanja and SubEnRazredFlash.
    ''' </summary>
    Public Sub SubCalcEnergijaAll()

        FormE5.SubCalcDD()
        FormE5.SubPotrosnjaUkupneEnergije()
        FormE5.SubEnergetskiRazred(FormL1.EnergetskiRazredTabela)
        FormL1.SubPrekidGrejanja()
        ' CInt rounds the stored value to the nearest integer, ties to even, so 2.5 gives 2 and
        ' 3.5 gives 4.
        FormE5.SubEnRazredFlash(CInt(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 22)))
        FormE5.SubPotrosnjaUkupneEnergije()
        ' The chart data is reloaded first so that the Refresh below repaints the picture box with
        ' it.
        FormPicDD.SubLoadData()
        FormPicDD.PictureBoxDD.Refresh()

        FormSistemi.SubUdeo()
        FormSistemi.SubCalculateDataGridViewGrejanje()

    End Sub

    ''' <summary>
    ''' Serializes every cell row by row: each value is followed by "/", each row by "\", and the
    ''' string also starts with "\". A 2 x 2 grid holding a, b / c, d gives "\a/b/\c/d/\", the
    ''' Verzija 1 format SubReadGridCode parses. Empty cells still add their "/", so column
    ''' positions are kept.
    ''' </summary>
    Public Sub SubWriteGridCode(ByVal o As Object)

        Dim i, j As Integer
        ' One slot per row; the extra slot at index RowCount stays unused.
        Dim Red(o.RowCount) As String
        Dim Kod As String = ""

        For i = 0 To o.RowCount - 1
            For j = 0 To o.ColumnCount - 1
                ' A cell whose value is Nothing adds only its separator.
                Red(i) = Red(i) & o.Item(j, i).Value & "/"
            Next
        Next

        For j = 0 To o.RowCount - 1
            Kod = Kod & Red(j) & "\"
        Next

        ' The leading separator puts every row between two row separators, which the readers rely
        ' on when they slice rows.
        Kod = "\" & Kod
        MyGridCode = Kod

    End Sub

    ''' <summary>
    ''' Same layout as SubWriteGridCode with "}" after each cell and "{" around rows, the Verzija 2
    ''' format; the grid above gives "{a}b}{c}d}{", and cell text may then contain "/" or "\"
    ''' without splitting.
    ''' </summary>
    Public Sub SubWriteGridCodeNew(ByVal o As Object)

        Dim i, j As Integer
        Dim Red(o.RowCount) As String
        Dim Kod As String = ""

        For i = 0 To o.RowCount - 1
            For j = 0 To o.ColumnCount - 1
                Red(i) = Red(i) & o.Item(j, i).Value & "}"
            Next
        Next

        For j = 0 To o.RowCount - 1
            Kod = Kod & Red(j) & "{"
        Next

        Kod = "{" & Kod
        MyGridCode = Kod

    End Sub

    ''' <summary>
    ''' Serializes only rows StartRow to EndRow, both inclusive, in Verzija 2 format, so rows 2 to 3
    ''' give two encoded rows; both bounds must be existing row indexes of the grid.
    ''' </summary>
    Public Sub SubWriteGridCodeNew2(ByVal o As Object, ByVal StartRow As Integer, ByVal EndRow As Integer)

        Dim i, j As Integer
        Dim Red(o.RowCount) As String
        Dim Kod As String = ""

        For i = StartRow To EndRow
            For j = 0 To o.ColumnCount - 1
                Red(i) = Red(i) & o.Item(j, i).Value & "}"
            Next
        Next

        For j = StartRow To EndRow
            Kod = Kod & Red(j) & "{"
        Next

        Kod = "{" & Kod
        MyGridCode = Kod

    End Sub

    ''' <summary>
    ''' Verzija 1 format for rows 0 to NumberOfRows inclusive, so NumberOfRows = 2 writes three
    ''' rows; NumberOfRows must be below RowCount.
    ''' </summary>
    Public Sub SubWriteGridCodeRowsLimited(ByVal o As Object, ByVal NumberOfRows As Integer)

        Dim i, j As Integer
        Dim Red(o.RowCount) As String
        Dim Kod As String = ""

        For i = 0 To NumberOfRows
            For j = 0 To o.ColumnCount - 1
                Red(i) = Red(i) & o.Item(j, i).Value & "/"
            Next
        Next

        For j = 0 To NumberOfRows
            Kod = Kod & Red(j) & "\"
        Next

        Kod = "\" & Kod
        MyGridCode = Kod

    End Sub

    ''' <summary>
    ''' Builds "widths\heights", each part a "/"-terminated list. Each size is multiplied by scale
    ''' and divided by zoom, so a 100-wide column with scale 2 and zoom 4 is stored as 50;
    ''' SubReadGridSizeCode later divides by its own Scale only.
    ''' </summary>
    Public Sub SubWriteGridSizeCode(ByVal o As Object, ByVal scale As Integer, ByVal zoom As Integer)

        Dim Sirine As String = ""
        Dim i, j As Integer
        Dim Visine As String = ""
        Dim Kod As String = ""

        For i = 0 To o.ColumnCount - 1
            Sirine = Sirine & o.columns(i).width * scale / zoom & "/"
        Next

        For j = 0 To o.RowCount - 1
            Visine = Visine & o.rows(j).height * scale / zoom & "/"
        Next

        Kod = Sirine & "\" & Visine
        MyGridSizeCode = Kod

    End Sub

    ''' <summary>
    ''' Parses a string from SubWriteGridCode (Verzija 1) or SubWriteGridCodeNew (Verzija 2) into
    ''' grid rows from 0 on. Any other Verzija leaves both separators empty, no character ever
    ''' matches, and no cell is written.
    ''' </summary>
    Public Sub SubReadGridCode(ByVal Verzija As Integer, ByVal s As String, ByVal o As Object, ByVal AllColumnsBoolean As Boolean, ByVal JustColumnNum As Integer)

        Dim BrojacKolona, Pozicija, BrojacRedova, Duzina, i, r As Integer
        Dim Znak, SeparatorReda, SeparatorKolone As String
        Dim Pozicije() As Integer
        Dim Red As Integer
        Dim Celije(), Redovi() As String

        If s = "" Then Exit Sub

        SeparatorReda = ""
        SeparatorKolone = ""

        Select Case Verzija
            Case 1
                SeparatorReda = "\"
                SeparatorKolone = "/"
            Case 2
                SeparatorReda = "{"
                SeparatorKolone = "}"
        End Select

        ' Rows and cells are 1-based here; Pozicije holds separator positions up to index 200, so
        ' neither the string's row separators nor a row's columns may go past that.
        ReDim Redovi(o.RowCount + 1)
        ReDim Celije(o.ColumnCount + 1)
        ReDim Pozicije(200)

        Pozicija = 0
        BrojacRedova = 0
        BrojacKolona = 0
        Duzina = 1

        ' Records the 1-based position of each row separator from Pozicije(1) on while Pozicije(0)
        ' stays 0; "\a/b/\c/d/\" gives 1, 6 and 11.
        For i = 1 To Len(s)
            Znak = Mid(s, i, 1)
            Pozicija = Pozicija + 1
            If Znak = SeparatorReda Then
                BrojacRedova = BrojacRedova + 1
                Pozicije(BrojacRedova) = Pozicija
            End If
        Next

        ' Row r is the text between separators r and r+1 without them: Mid(s, 2, 4) = "a/b/" and
        ' Mid(s, 7, 4) = "c/d/". Where the string has fewer rows than the grid the difference is
        ' not positive and that row stays Nothing.
        For r = 1 To o.RowCount
            Duzina = Pozicije(r + 1) - Pozicije(r)
            If Duzina > 0 Then Redovi(r) = Mid(s, Pozicije(r) + 1, Duzina - 1)
        Next

        Red = 1
        Do While Red <> o.RowCount + 1

            Pozicija = 0
            BrojacKolona = 0

            ' Reuses Pozicije for this row's column separators counting from 1; Pozicije(0) is
            ' still 0, so column 0 starts at the row's first character. "a/b/" stores 2 and 4.
            For i = 1 To Len(Redovi(Red))
                Znak = Mid(Redovi(Red), i, 1)
                Pozicija = Pozicija + 1
                If Znak = SeparatorKolone Then
                    BrojacKolona = BrojacKolona + 1
                    Pozicije(BrojacKolona) = Pozicija
                End If
            Next

            ' Column i spans Pozicije(i) + 1 to Pozicije(i+1) - 1: "a" between 0 and 2, "b"
            ' between 2 and 4. A span of 1 is an empty cell and is skipped, leaving that grid cell
            ' unchanged.
            If AllColumnsBoolean Then
                For i = 0 To o.ColumnCount - 1
                    Duzina = Pozicije(i + 1) - Pozicije(i)
                    If Duzina > 1 Then
                        Celije(i) = Mid(Redovi(Red), Pozicije(i) + 1, Duzina - 1)
                        ' Red is 1-based, so string row 1 goes into grid row 0.
                        o.Item(i, Red - 1).Value = Celije(i)
                    End If
                Next
            Else
                ' Only column JustColumnNum is updated; other columns keep their values.
                i = JustColumnNum
                Duzina = Pozicije(i + 1) - Pozicije(i)
                If Duzina > 1 Then
                    Celije(i) = Mid(Redovi(Red), Pozicije(i) + 1, Duzina - 1)
                    o.Item(i, Red - 1).Value = Celije(i)
                End If
            End If

            Red = Red + 1
        Loop

    End Sub

    ''' <summary>
    ''' Resizes the grid to the number of encoded rows and writes them from grid row TargetsFirstRow
    ''' on. In all-columns mode it starts at column 1, so column 0 of every encoded row is parsed
    ''' but never written.
    ''' </summary>
    Public Sub SubReadGridCode5(ByVal Verzija As Integer, ByVal s As String, ByVal o As Object, ByVal AllColumnsBoolean As Boolean, ByVal JustColumnNum As Integer, ByVal TargetsFirstRow As Integer)

        Dim BrojacKolona, Pozicija, BrojacRedova, Duzina, i, r As Integer
        Dim Znak, SeparatorReda, SeparatorKolone As String
        Dim Pozicije() As Integer
        Dim Red As Integer
        Dim Celije(), Redovi() As String

        If s = "" Then Exit Sub

        SeparatorReda = ""
        SeparatorKolone = ""

        Select Case Verzija
            Case 1
                SeparatorReda = "\"
                SeparatorKolone = "/"
            Case 2
                SeparatorReda = "{"
                SeparatorKolone = "}"
        End Select

        ReDim Redovi(o.RowCount + 1)
        ReDim Celije(o.ColumnCount + 1)
        ReDim Pozicije(200)

        Pozicija = 0
        ' Starting at -1 stores the first separator in Pozicije(0), making rows 0-based;
        ' "\a/b/\c/d/\" ends with BrojacRedova = 2, one less than its three separators, which is
        ' the row count.
        BrojacRedova = -1
        BrojacKolona = 0
        Duzina = 1

        For i = 1 To Len(s)
            Znak = Mid(s, i, 1)
            Pozicija = Pozicija + 1
            If Znak = SeparatorReda Then
                BrojacRedova = BrojacRedova + 1
                Pozicije(BrojacRedova) = Pozicija
            End If
        Next

        ' The grid gets exactly that many rows, and Redovi is resized to match the new count.
        o.rowcount = BrojacRedova
        ReDim Redovi(o.RowCount + 1)

        For r = 0 To BrojacRedova - 1
            Duzina = Pozicije(r + 1) - Pozicije(r)
            If Duzina > 0 Then Redovi(r) = Mid(s, Pozicije(r) + 1, Duzina - 1)
        Next

        ' Pozicije(0) held the first row separator, so it is reset to 0 before it marks the start
        ' of column 0.
        Pozicije(0) = 0
        Red = 0
        ' Handles RowCount - TargetsFirstRow rows, writing row Red into grid row TargetsFirstRow +
        ' Red; two rows with TargetsFirstRow = 0 fill rows 0 and 1. The loop ends only on
        ' equality, so TargetsFirstRow must lie between 0 and the new row count.
        Do While Red <> o.RowCount - TargetsFirstRow

            Pozicija = 0
            BrojacKolona = 0

            For i = 1 To Len(Redovi(Red))
                Znak = Mid(Redovi(Red), i, 1)
                Pozicija = Pozicija + 1
                If Znak = SeparatorKolone Then
                    BrojacKolona = BrojacKolona + 1
                    Pozicije(BrojacKolona) = Pozicija
                End If
            Next

            If AllColumnsBoolean Then
                ' Same span rule as SubReadGridCode but from i = 1, so for "a/b/" only "b" reaches
                ' column 1.
                For i = 1 To o.ColumnCount - 1
                    Duzina = Pozicije(i + 1) - Pozicije(i)
                    If Duzina > 1 Then
                        Celije(i) = Mid(Redovi(Red), Pozicije(i) + 1, Duzina - 1)
                        o.Item(i, TargetsFirstRow + Red).Value = Celije(i)
                    End If
                Next
            Else
                i = JustColumnNum
                Duzina = Pozicije(i + 1) - Pozicije(i)
                If Duzina > 1 Then
                    Celije(i) = Mid(Redovi(Red), Pozicije(i) + 1, Duzina - 1)
                    o.Item(i, TargetsFirstRow + Red).Value = Celije(i)
                End If
            End If

            Red = Red + 1
        Loop

    End Sub

    ''' <summary>
    ''' Verzija 1 or 2 parser that also stores the number of row separators in BrojZapisa and, for
    ''' the two named MySource values, sizes FormRumunijaLin.DataGridView1 to it before parsing into
    ''' o.
    ''' </summary>
    Public Sub SubReadGridCode6(ByVal MySource As String, ByVal Verzija As Integer, ByVal s As String, ByVal o As Object, ByVal AllColumnsBoolean As Boolean, ByVal JustColumnNum As Integer, ByVal TargetsFirstRow As Integer)

        Dim BrojacKolona, Pozicija, BrojacRedova, Duzina, i, r As Integer
        Dim Znak, SeparatorReda, SeparatorKolone As String
        Dim Pozicije() As Integer
        Dim Red As Integer
        Dim Celije(), Redovi() As String

        If s = "" Then Exit Sub

        SeparatorReda = ""
        SeparatorKolone = ""

        Select Case Verzija
            Case 1
                SeparatorReda = "\"
                SeparatorKolone = "/"
            Case 2
                SeparatorReda = "{"
                SeparatorKolone = "}"
        End Select

        ReDim Redovi(o.RowCount + 1)
        ReDim Celije(o.ColumnCount + 1)
        ReDim Pozicije(200)

        Pozicija = 0
        BrojacRedova = 0
        BrojacKolona = 0
        Duzina = 1

        For i = 1 To Len(s)
            Znak = Mid(s, i, 1)
            Pozicija = Pozicija + 1
            If Znak = SeparatorReda Then
                BrojacRedova = BrojacRedova + 1
                Pozicije(BrojacRedova) = Pozicija
            End If
        Next

        ' A well-formed code has one more separator than rows, so "\a/b/\c/d/\" gives BrojZapisa =
        ' 3.
        BrojZapisa = BrojacRedova

        ' Both cases resize the same grid, FormRumunijaLin.DataGridView1; any other MySource
        ' leaves every grid size unchanged.
        Select Case MySource
            Case "FormRumunijaLin"
                FormRumunijaLin.DataGridView1.RowCount = BrojZapisa
            Case "FormRumunijaSlojevi"
                FormRumunijaLin.DataGridView1.RowCount = BrojZapisa
        End Select
        ReDim Redovi(o.RowCount + 1)

        ' Same 1-based row slicing as SubReadGridCode, bounded by o.RowCount.
        For r = 1 To o.RowCount
            Duzina = Pozicije(r + 1) - Pozicije(r)
            If Duzina > 0 Then Redovi(r) = Mid(s, Pozicije(r) + 1, Duzina - 1)
        Next

        Red = 1
        ' Red runs from 1 to o.RowCount - 1, so when o is the resized grid its one extra row makes
        ' this cover every encoded row; string row Red lands in grid row TargetsFirstRow + Red -
        ' 1.
        Do While Red <> o.RowCount

            Pozicija = 0
            BrojacKolona = 0

            For i = 1 To Len(Redovi(Red))
                Znak = Mid(Redovi(Red), i, 1)
                Pozicija = Pozicija + 1
                If Znak = SeparatorKolone Then
                    BrojacKolona = BrojacKolona + 1
                    Pozicije(BrojacKolona) = Pozicija
                End If
            Next

            If AllColumnsBoolean Then
                For i = 0 To o.ColumnCount - 1
                    Duzina = Pozicije(i + 1) - Pozicije(i)
                    If Duzina > 1 Then
                        Celije(i) = Mid(Redovi(Red), Pozicije(i) + 1, Duzina - 1)
                        o.Item(i, TargetsFirstRow + Red - 1).Value = Celije(i)
                    End If
                Next
            Else
                i = JustColumnNum
                Duzina = Pozicije(i + 1) - Pozicije(i)
                If Duzina > 1 Then
                    Celije(i) = Mid(Redovi(Red), Pozicije(i) + 1, Duzina - 1)
                    o.Item(i, TargetsFirstRow + Red - 1).Value = Celije(i)
                End If
            End If

            Red = Red + 1
        Loop

    End Sub

    ''' <summary>
    ''' Reads a "widths\heights" code and sets each column width and row height to its number
    ''' divided by Scale; "50/25/\20/" with Scale 1 gives widths 50 and 25 and height 20 for row 0.
    ''' </summary>
    Public Sub SubReadGridSizeCode(ByVal s As String, ByVal o As Object, ByVal AllColumnsBoolean As Boolean, ByVal JustColumnNum As Integer, ByVal Scale As Integer)

        Dim BrojacZnakova, Kolona, Red, BrojSeparatora As Integer
        Dim DeoSirine As String
        Dim i, j As Integer
        Dim Znak, DeoVisine As String
        Dim Sirina, Visina As Integer

        If s = "" Then Exit Sub

        BrojSeparatora = 0

        ' After the loop i is the position of the first "\"; with none, i is Len(s) + 1, so the
        ' whole string counts as widths and the heights part is empty.
        For i = 1 To Len(s)
            Znak = Mid(s, i, 1)
            If Znak = "\" Then
                BrojSeparatora = BrojSeparatora + 1
                Exit For
            End If
        Next

        DeoSirine = ""
        DeoVisine = ""
        DeoSirine = Left(s, i - 1)
        DeoVisine = Mid(s, i + 1)

        Kolona = 0
        Red = 0
        BrojacZnakova = 0
        Sirina = 0
        Visina = 0

        ' BrojacZnakova counts characters since the previous "/", including the current one, so
        ' Mid takes exactly the number before it: at i = 3 in "50/25/" it reads Mid(DeoSirine, 1,
        ' 2) = "50".
        For i = 1 To Len(DeoSirine)
            BrojacZnakova = BrojacZnakova + 1
            If Mid(DeoSirine, i, 1) = "/" Then
                Kolona = Kolona + 1
                ' Val reads the leading number and ignores any trailing text; CInt then rounds it.
                Sirina = CInt(Val(Mid(DeoSirine, i - BrojacZnakova + 1, BrojacZnakova - 1)))
                BrojacZnakova = 0
                ' The nth "/" sets column n - 1, so values map to columns from 0 in order.
                o.columns(Kolona - 1).width = Sirina / Scale
            End If
        Next

        BrojacZnakova = 0

        For j = 1 To Len(DeoVisine)
            BrojacZnakova = BrojacZnakova + 1
            If Mid(DeoVisine, j, 1) = "/" Then
                Red = Red + 1
                Visina = CInt(Val(Mid(DeoVisine, j - BrojacZnakova + 1, BrojacZnakova - 1)))
                BrojacZnakova = 0
                ' Same scan for heights: the nth "/" sets row n - 1.
                o.rows(Red - 1).height = Visina / Scale
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sets every cell to Nothing; the row count is unchanged.
    ''' </summary>
    Public Sub SubGridClear(ByVal o As Object)

        Dim i, j As Integer

        For i = 0 To o.columncount - 1
            For j = 0 To o.rowcount - 1
                o.item(i, j).value = Nothing
            Next
        Next

    End Sub

    ''' <summary>
    ''' Blanks columns 1 and up of the row with empty strings; column 0 keeps its value and the row
    ''' stays in the grid.
    ''' </summary>
    Public Sub SubDeleteGridSelectedRow(ByVal o As Object, ByVal SelektovaniRed As Integer)

        Dim i As Integer

        For i = 1 To o.ColumnCount - 1
            o.Item(i, SelektovaniRed).Value = ""
        Next

    End Sub

    ''' <summary>
    ''' Swaps columns 1 and up between the selected row and its neighbour, above when only NaGore is
    ''' set and below when only NaDole is set; column 0 is not moved.
    ''' </summary>
    Public Sub SubMoveGridSelectedRow(ByVal o As Object, ByVal SelektovaniRed As Integer, ByVal NaDole As Boolean, ByVal NaGore As Boolean)

        Dim Granica, Pomak1, Pomak2 As Integer
        Dim BrojKolona, i As Integer

        ' Moving up swaps rows SelektovaniRed and SelektovaniRed - 1 and is refused at row 0.
        If Not NaDole And NaGore Then
            Pomak1 = 0
            Pomak2 = -1
            Granica = 0
        End If

        ' Moving down swaps rows SelektovaniRed + 1 and SelektovaniRed and is refused on the last
        ' row; moving row 2 down puts the old row 3 values in row 2 and the old row 2 values in
        ' row 3.
        If NaDole And Not NaGore Then
            Pomak1 = 1
            Pomak2 = 0
            Granica = o.Rowcount - 1
        End If

        ' With both flags equal, the offsets and the bound stay 0, so row 0 exits here and any
        ' other row is swapped with itself, leaving the grid as it was.
        If SelektovaniRed = Granica Then Exit Sub

        BrojKolona = o.ColumnCount
        Dim Red1(BrojKolona) As Object
        Dim Red2(BrojKolona) As Object

        ' Both rows are copied out before either is written, so neither overwrites the other
        ' mid-swap.
        For i = 1 To o.ColumnCount - 1
            Red1(i) = o.Item(i, SelektovaniRed + Pomak1).Value
            Red2(i) = o.Item(i, SelektovaniRed + Pomak2).Value
        Next

        For i = 1 To o.ColumnCount - 1
            o.Item(i, SelektovaniRed + Pomak1).Value = Red2(i)
            o.Item(i, SelektovaniRed + Pomak2).Value = Red1(i)
        Next

    End Sub

    ''' <summary>
    ''' Clears the selection cell by cell over every row and column.
    ''' </summary>
    Public Sub SubClearGridSelection(ByVal MyGrid As Object)

        Dim i, j As Integer

        For i = 0 To MyGrid.RowCount - 1
            For j = 0 To MyGrid.ColumnCount - 1
                MyGrid.Item(j, i).Selected = False
            Next
        Next

    End Sub

    ''' <summary>
    ''' Formats 0.5 with the current culture, giving "0.5" or "0,5", and takes the character after
    ''' the 0 as the decimal mark; SubConvertStringToDecimal needs this set first.
    ''' </summary>
    Public Sub SubDecSeparator()

        Dim Broj As Decimal = 0.5D
        Dim Tekst As String = Broj.ToString

        DecSeparator = Mid(Tekst, 2, 1)
        FormIntro.LabelDecSeparator.Text = "Decimal separator = " & DecSeparator

    End Sub

    ''' <summary>
    ''' Accepts either "." or "," as the decimal mark by rewriting the other one to DecSeparator
    ''' before CDec, so "1.25" and "1,25" both give 1.25.
    ''' </summary>
    Public Sub SubConvertStringToDecimal(ByVal InputString As String)

        ' If CDec fails, the error is skipped and ReturnDecimal stays 0.
        On Error Resume Next

        ' Empty text and a single space give 0; other whitespace reaches CDec.
        If InputString = "" Or InputString = " " Then
            ReturnDecimal = 0
            Exit Sub
        End If

        ' Thousands marks are rewritten too, so "1,234.5" under a "." culture becomes "1.234.5",
        ' which CDec rejects, giving 0.
        If DecSeparator = "," Then
            InputString = Replace(InputString, ".", DecSeparator)
        End If

        If DecSeparator = "." Then
            InputString = Replace(InputString, ",", DecSeparator)
        End If

        ' Resetting first keeps a failed conversion from leaving the previous call's value in
        ' ReturnDecimal.
        ReturnDecimal = 0
        ReturnDecimal = CDec(InputString)

    End Sub

    ''' <summary>
    ''' Fills rows 1 to 25 of TipSklopaMatrix for each of the 8 language columns, taking entry j of
    ''' each name array from ModuleJezik for column j.
    ''' </summary>
    Public Sub SubTipoviSklopova()

        Dim i, j As Integer
        Dim BrojJezika As Integer = 8

        i = 1
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = SpoljniZid(j)
        Next

        i = 2
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidNaDilataciji(j)
        Next

        i = 3
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidIzmedjuGrejanihProstoraRazlicitihKorisnika(j)
        Next

        i = 4
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = MedjuspratnaIzmedjuGrejanihProstoraRazlicitihKorisnika(j)
        Next

        i = 5
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = RavanKrovIznadGrejanogProstora(j)
        Next

        i = 6
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = RavanKrovIznadNegrejanogProstora(j)
        Next

        i = 7
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = KosKrovIznadGrejanogProstora(j)
        Next

        i = 8
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = KosKrovIznadNegrejanogProstora(j)
        Next

        i = 9
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = MedjuspratnaIznadSpoljnogProstora(j)
        Next

        i = 10
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ProzoriIbalkonskaVrata(j)
        Next

        i = 11
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = GrejaneZimskeBaste(j)
        Next

        i = 12
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = StakKrov(j)
        Next

        i = 13
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = SpoljnaVrata(j)
        Next

        i = 14
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = Izlozi(j)
        Next

        i = 15
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = StaklenePrizme(j)
        Next

        i = 16
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidPremaGrejanomStepenistu(j)
        Next

        i = 17
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidPremaNegrejanomProstoru(j)
        Next

        i = 18
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = MedjuspratnaIspodNegrejanogProstora(j)
        Next

        i = 19
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = MedjuspratnaIznadNegrejanogProstora(j)
        Next

        i = 20
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidUtlu(j)
        Next

        i = 21
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = PodNaTlu(j)
        Next

        i = 22
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = UkopanaKrovnaKonstrukcija(j)
        Next

        ' Rows 23 and 24 join the ZidZavese name and a qualifier with " - "; row 25 holds the
        ' ZidZavese name alone.
        i = 23
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidZavese(j) & " - " & TransparentnePozicije(j)
        Next

        i = 24
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidZavese(j) & " - " & NetransparentnePozicije(j)
        Next

        i = 25
        For j = 1 To BrojJezika
            TipSklopaMatrix(i, j) = ZidZavese(j)
        Next

    End Sub

    ''' <summary>
    ''' Looks up the air change rate from the building, wind, facade and window codes, stores it as
    ''' a Decimal in PodaciE3.BrojIzmenaVazduha, then refreshes the property grid so it shows the
    ''' new value.
    ''' </summary>
    Public Sub SubBrojIzmenaVazduha(ByVal postojece As Boolean, ByVal tipZgrade As Integer, ByVal izlozenostVetru As Integer, ByVal brojFasadaIzlozenihVetru As Integer, ByVal zaptivenostProzora As Integer)

        Dim Tip As Integer = tipZgrade
        Dim Vetar As Integer = izlozenostVetru
        Dim Fasade As Integer = brojFasadaIzlozenihVetru
        Dim Zaptivenost As Integer = zaptivenostProzora
        Dim BrojIzmena As Double

        ' Zaptivenost 3 gives 0.5 whatever the other codes are.
        If Zaptivenost = 3 Then
            BrojIzmena = 0.5
        Else
            ' Tip 1 depends on Vetar, Fasade and Zaptivenost, e.g. Tip 1, Vetar 2, Fasade 2,
            ' Zaptivenost 1 gives 0.9; the Tip 2 lines ignore Fasade. Any combination not listed,
            ' such as Tip 3, leaves BrojIzmena at 0.
            If Tip = 1 And Vetar = 1 And Fasade = 1 And Zaptivenost = 1 Then BrojIzmena = 1
            If Tip = 1 And Vetar = 2 And Fasade = 1 And Zaptivenost = 1 Then BrojIzmena = 0.7
            If Tip = 1 And Vetar = 3 And Fasade = 1 And Zaptivenost = 1 Then BrojIzmena = 0.5
            If Tip = 1 And Vetar = 1 And Fasade = 1 And Zaptivenost = 2 Then BrojIzmena = 0.6
            If Tip = 1 And Vetar = 2 And Fasade = 1 And Zaptivenost = 2 Then BrojIzmena = 0.5
            If Tip = 1 And Vetar = 3 And Fasade = 1 And Zaptivenost = 2 Then BrojIzmena = 0.5
            If Tip = 1 And Vetar = 1 And Fasade = 2 And Zaptivenost = 1 Then BrojIzmena = 1.2
            If Tip = 1 And Vetar = 2 And Fasade = 2 And Zaptivenost = 1 Then BrojIzmena = 0.9
            If Tip = 1 And Vetar = 3 And Fasade = 2 And Zaptivenost = 1 Then BrojIzmena = 0.6
            If Tip = 1 And Vetar = 1 And Fasade = 2 And Zaptivenost = 2 Then BrojIzmena = 0.7
            If Tip = 1 And Vetar = 2 And Fasade = 2 And Zaptivenost = 2 Then BrojIzmena = 0.6
            If Tip = 1 And Vetar = 3 And Fasade = 2 And Zaptivenost = 2 Then BrojIzmena = 0.5
            If Tip = 2 And Vetar = 1 And Zaptivenost = 1 Then BrojIzmena = 1.5
            If Tip = 2 And Vetar = 2 And Zaptivenost = 1 Then BrojIzmena = 1
            If Tip = 2 And Vetar = 3 And Zaptivenost = 1 Then BrojIzmena = 0.76
            If Tip = 2 And Vetar = 1 And Zaptivenost = 2 Then BrojIzmena = 0.8
            If Tip = 2 And Vetar = 2 And Zaptivenost = 2 Then BrojIzmena = 0.6
            If Tip = 2 And Vetar = 3 And Zaptivenost = 2 Then BrojIzmena = 0.5
        End If

        MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha = CDec(BrojIzmena)
        FormE5.PropertyGridVentilacioniGubiciSingleZone.Refresh()

    End Sub

    ''' <summary>
    ''' Same output from a 3 x 3 table of Vetar and Zaptivenost, e.g. Vetar 2 and Zaptivenost 3 give
    ''' 0.4; codes outside 1 to 3 give 0.
    ''' </summary>
    Public Sub SubBrojIzmenaVazduhaCG(ByVal izlozenostVetru As Integer, ByVal zaptivenostProzora As Integer)

        Dim Vetar As Integer = izlozenostVetru
        Dim Zaptivenost As Integer = zaptivenostProzora
        Dim BrojIzmena As Double

        If Vetar = 1 Then
            If Zaptivenost = 1 Then BrojIzmena = 1.4
            If Zaptivenost = 2 Then BrojIzmena = 0.9
            If Zaptivenost = 3 Then BrojIzmena = 0.6
        End If

        If Vetar = 2 Then
            If Zaptivenost = 1 Then BrojIzmena = 0.9
            If Zaptivenost = 2 Then BrojIzmena = 0.6
            If Zaptivenost = 3 Then BrojIzmena = 0.4
        End If

        If Vetar = 3 Then
            If Zaptivenost = 1 Then BrojIzmena = 0.55
            If Zaptivenost = 2 Then BrojIzmena = 0.5
            If Zaptivenost = 3 Then BrojIzmena = 0.3
        End If

        MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha = CDec(BrojIzmena)
        FormE5.PropertyGridVentilacioniGubiciSingleZone.Refresh()

    End Sub

    ''' <summary>
    ''' Counts leading rows whose column 1 is filled by stopping at the first empty value and
    ''' storing its index, which equals the rows before it; with no empty row the loop ends with i =
    ''' rowcount, so every row counts.
    ''' </summary>
    Public Sub SubProveraKolikoZapisaIma(ByVal o As Object)

        Dim i As Integer
        Dim Vrednost As String

        For i = 0 To o.rowcount - 1
            Vrednost = o.Item(1, i).Value
            ' A null cell compares equal to "" in Visual Basic, so it also ends the count.
            If Vrednost = "" Then Exit For
        Next

        BrojZapisa = i

    End Sub

    ''' <summary>
    ''' Copies all columns of o1 into o2 for the counted rows plus the first empty one; o2 needs at
    ''' least as many columns as o1.
    ''' </summary>
    Public Sub SubGridCopy(ByVal o1 As Object, ByVal o2 As Object)

        SubProveraKolikoZapisaIma(o1)

        Dim i, j, Kraj As Integer

        ' Example: o1 has 5 rows with column 1 filled in rows 0 to 2, so BrojZapisa = 3, o2 gets 4
        ' rows and rows 0 to 3 are copied; with all 5 filled, Kraj is capped at 4 while o2 gets 6
        ' rows.
        If BrojZapisa > 0 Then
            o2.rowcount = BrojZapisa + 1
            Kraj = BrojZapisa
            If Kraj > o1.rowcount - 1 Then Kraj = o1.rowcount - 1
        Else
            ' With no filled row, o2 keeps its size and its whole row range is copied, so o1 needs
            ' at least as many rows as o2.
            Kraj = o2.rowcount - 1
        End If

        For i = 0 To o1.ColumnCount - 1
            For j = 0 To Kraj
                o2.Item(i, j).Value = o1.Item(i, j).Value
            Next
        Next

    End Sub

End Module
