Option Strict Off
Option Explicit On

Partial Module ModulePodaci


    ''' <summary>
    ''' Rebuilds the location tables for Romania from scratch. Because every row is cleared before
    ''' any town is written, running this routine again gives the same result, and it replaces
    ''' whatever the tables held before it was called.
    ''' </summary>
    Public Sub SubLokacijeRumunija()


        ' ia serves first as the row counter of the clearing loop and then as the current town
        ' row. ib only walks the columns while clearing.
        Dim ia, ib As Integer

        ' Every row from 0 to 99 and every column from 0 to 9 is reset first, so nothing left in
        ' these tables from an earlier fill survives. Row 0, rows 81 to 99, and columns 0, 4, 5
        ' and 6 are never written below, so they stay empty. The arrays must allow at least these
        ' bounds, or this loop throws IndexOutOfRangeException before any town is written.
        For ia = 0 To 99
            ' The column loop is nested inside the row loop, so each row has all ten of its cells
            ' reset before the next row starts. With 100 rows and 10 columns, that is 1000 cleared
            ' cells in LokacijeMatrix, plus one cell per row in each of the two one-dimensional
            ' arrays.
            For ib = 0 To 9
                ' Assigning "" stores an empty string, not Nothing. Code that calls Length or Trim
                ' on any cleared cell therefore gets 0 or "" back instead of a
                ' NullReferenceException.
                LokacijeMatrix(ia, ib) = ""
            Next ib
            ' WikipediaMatrix is only cleared in this routine and never filled, so after it runs
            ' every row of WikipediaMatrix holds an empty string.
            WikipediaMatrix(ia) = ""
            ' Only rows 60 to 80 get a link below. Clearing here is what keeps rows 1 to 59, and
            ' every row above 80, as empty strings rather than links left from an earlier fill.
            GMapsMatrix(ia) = ""
        Next ia

        ' ia ends the clearing loop at 100, so it must be set back before the first town. Towns
        ' occupy rows 1 to 80, and each row number is assigned by hand. The numbers follow these
        ' assignments, not the alphabetical order of the names: Braşov at 11 comes before Brăila
        ' at 12, and Gura Honţ at 33 comes before Griviţa at 34. Inserting a town in the middle
        ' means renumbering every later row by hand.
        ia = 1
        ' Each town writes the same name into columns 1, 2, 3, 7, 8 and 9. A new town needs all
        ' six assignments, or the columns it skips keep the empty string from the clearing loop.
        LokacijeMatrix(ia, 1) = "Adamclisi"
        ' Columns 2 and 3 repeat column 1, and columns 7 to 9 repeat it again, so reading any of
        ' the six gives the same text for a row. Renaming a town means editing all six literals.
        ' Editing only some leaves the columns of one row disagreeing with each other.
        LokacijeMatrix(ia, 2) = "Adamclisi"
        LokacijeMatrix(ia, 3) = "Adamclisi"
        LokacijeMatrix(ia, 7) = "Adamclisi"
        LokacijeMatrix(ia, 8) = "Adamclisi"
        LokacijeMatrix(ia, 9) = "Adamclisi"
        ' Each row number is a literal rather than ia + 1. A repeated number would make the later
        ' town overwrite all six cells of the earlier one without any error, and the earlier town
        ' would vanish from the table.
        ia = 2
        LokacijeMatrix(ia, 1) = "Alba Iulia"
        LokacijeMatrix(ia, 2) = "Alba Iulia"
        LokacijeMatrix(ia, 3) = "Alba Iulia"
        LokacijeMatrix(ia, 7) = "Alba Iulia"
        LokacijeMatrix(ia, 8) = "Alba Iulia"
        LokacijeMatrix(ia, 9) = "Alba Iulia"
        ' The rows run 1, 2, 3 and so on up to 80 with no number skipped. A loop over rows 1 to 80
        ' meets a town in every row, and a scan that stops at the first row whose column 1 is
        ' empty stops at row 81, after 80 towns.
        ia = 3
        LokacijeMatrix(ia, 1) = "Alexandria"
        LokacijeMatrix(ia, 2) = "Alexandria"
        LokacijeMatrix(ia, 3) = "Alexandria"
        LokacijeMatrix(ia, 7) = "Alexandria"
        LokacijeMatrix(ia, 8) = "Alexandria"
        LokacijeMatrix(ia, 9) = "Alexandria"
        ia = 4
        ' Row 4 holds "Arad" and row 33 holds "Gura Honţ (Arad)". An exact comparison with "Arad"
        ' matches only row 4, but a search for names that contain "Arad" matches both row 4 and
        ' row 33.
        LokacijeMatrix(ia, 1) = "Arad"
        LokacijeMatrix(ia, 2) = "Arad"
        LokacijeMatrix(ia, 3) = "Arad"
        LokacijeMatrix(ia, 7) = "Arad"
        LokacijeMatrix(ia, 8) = "Arad"
        LokacijeMatrix(ia, 9) = "Arad"
        ia = 5
        ' The source file has to be kept in an encoding that holds ă, â, ş and ţ. Otherwise these
        ' string literals change when the file is saved or compiled, and the stored names change
        ' with them.
        LokacijeMatrix(ia, 1) = "Bacău"
        LokacijeMatrix(ia, 2) = "Bacău"
        LokacijeMatrix(ia, 3) = "Bacău"
        LokacijeMatrix(ia, 7) = "Bacău"
        LokacijeMatrix(ia, 8) = "Bacău"
        LokacijeMatrix(ia, 9) = "Bacău"
        ia = 6
        ' The space between the two words is part of the stored text. A name built by joining the
        ' words without it, such as "BaiaMare", does not equal this cell.
        LokacijeMatrix(ia, 1) = "Baia Mare"
        LokacijeMatrix(ia, 2) = "Baia Mare"
        LokacijeMatrix(ia, 3) = "Baia Mare"
        LokacijeMatrix(ia, 7) = "Baia Mare"
        LokacijeMatrix(ia, 8) = "Baia Mare"
        LokacijeMatrix(ia, 9) = "Baia Mare"
        ia = 7
        LokacijeMatrix(ia, 1) = "Bârlad"
        LokacijeMatrix(ia, 2) = "Bârlad"
        LokacijeMatrix(ia, 3) = "Bârlad"
        LokacijeMatrix(ia, 7) = "Bârlad"
        LokacijeMatrix(ia, 8) = "Bârlad"
        LokacijeMatrix(ia, 9) = "Bârlad"
        ia = 8
        ' The names use the cedilla letters ş and ţ, not the comma-below ș and ț. A plain string
        ' comparison between the two forms does not match, so a name entered with the other form
        ' will not equal the one stored here.
        LokacijeMatrix(ia, 1) = "Bistriţa"
        LokacijeMatrix(ia, 2) = "Bistriţa"
        LokacijeMatrix(ia, 3) = "Bistriţa"
        LokacijeMatrix(ia, 7) = "Bistriţa"
        LokacijeMatrix(ia, 8) = "Bistriţa"
        LokacijeMatrix(ia, 9) = "Bistriţa"
        ia = 9
        LokacijeMatrix(ia, 1) = "Blaj"
        LokacijeMatrix(ia, 2) = "Blaj"
        LokacijeMatrix(ia, 3) = "Blaj"
        LokacijeMatrix(ia, 7) = "Blaj"
        LokacijeMatrix(ia, 8) = "Blaj"
        LokacijeMatrix(ia, 9) = "Blaj"
        ia = 10
        LokacijeMatrix(ia, 1) = "Botoşani"
        LokacijeMatrix(ia, 2) = "Botoşani"
        LokacijeMatrix(ia, 3) = "Botoşani"
        LokacijeMatrix(ia, 7) = "Botoşani"
        LokacijeMatrix(ia, 8) = "Botoşani"
        LokacijeMatrix(ia, 9) = "Botoşani"
        ia = 11
        LokacijeMatrix(ia, 1) = "Braşov"
        LokacijeMatrix(ia, 2) = "Braşov"
        LokacijeMatrix(ia, 3) = "Braşov"
        LokacijeMatrix(ia, 7) = "Braşov"
        LokacijeMatrix(ia, 8) = "Braşov"
        LokacijeMatrix(ia, 9) = "Braşov"
        ia = 12
        LokacijeMatrix(ia, 1) = "Brăila"
        LokacijeMatrix(ia, 2) = "Brăila"
        LokacijeMatrix(ia, 3) = "Brăila"
        LokacijeMatrix(ia, 7) = "Brăila"
        LokacijeMatrix(ia, 8) = "Brăila"
        LokacijeMatrix(ia, 9) = "Brăila"
        ia = 13
        ' The town rows hold only names, and no column records a code or key. After this routine
        ' runs, the row number is the only handle other code can use to refer to one town.
        LokacijeMatrix(ia, 1) = "Bucureşti"
        LokacijeMatrix(ia, 2) = "Bucureşti"
        LokacijeMatrix(ia, 3) = "Bucureşti"
        LokacijeMatrix(ia, 7) = "Bucureşti"
        LokacijeMatrix(ia, 8) = "Bucureşti"
        LokacijeMatrix(ia, 9) = "Bucureşti"
        ia = 14
        LokacijeMatrix(ia, 1) = "Buzău"
        LokacijeMatrix(ia, 2) = "Buzău"
        LokacijeMatrix(ia, 3) = "Buzău"
        LokacijeMatrix(ia, 7) = "Buzău"
        LokacijeMatrix(ia, 8) = "Buzău"
        LokacijeMatrix(ia, 9) = "Buzău"
        ia = 15
        LokacijeMatrix(ia, 1) = "Calafat"
        LokacijeMatrix(ia, 2) = "Calafat"
        LokacijeMatrix(ia, 3) = "Calafat"
        LokacijeMatrix(ia, 7) = "Calafat"
        LokacijeMatrix(ia, 8) = "Calafat"
        LokacijeMatrix(ia, 9) = "Calafat"
        ia = 16
        ' Row order here is not code-point order. An ordinal sort compares ă (U+0103) and â
        ' (U+00E2) as higher than every ASCII letter. Rows 15 to 21 would therefore sort as
        ' Calafat, Caracal, Caransebeş, Câmpina, Câmpulung Moldovenesc, Câmpulung Muscel,
        ' Călăraşi, so a sorted list needs a culture-aware comparer.
        LokacijeMatrix(ia, 1) = "Călăraşi"
        LokacijeMatrix(ia, 2) = "Călăraşi"
        LokacijeMatrix(ia, 3) = "Călăraşi"
        LokacijeMatrix(ia, 7) = "Călăraşi"
        LokacijeMatrix(ia, 8) = "Călăraşi"
        LokacijeMatrix(ia, 9) = "Călăraşi"
        ia = 17
        LokacijeMatrix(ia, 1) = "Câmpina"
        LokacijeMatrix(ia, 2) = "Câmpina"
        LokacijeMatrix(ia, 3) = "Câmpina"
        LokacijeMatrix(ia, 7) = "Câmpina"
        LokacijeMatrix(ia, 8) = "Câmpina"
        LokacijeMatrix(ia, 9) = "Câmpina"
        ia = 18
        ' Rows 18 and 19 share the prefix "Câmpulung ", so code that matches on a prefix or on the
        ' first word cannot tell them apart. Only the full text or the row number separates them.
        LokacijeMatrix(ia, 1) = "Câmpulung Moldovenesc"
        LokacijeMatrix(ia, 2) = "Câmpulung Moldovenesc"
        LokacijeMatrix(ia, 3) = "Câmpulung Moldovenesc"
        LokacijeMatrix(ia, 7) = "Câmpulung Moldovenesc"
        LokacijeMatrix(ia, 8) = "Câmpulung Moldovenesc"
        LokacijeMatrix(ia, 9) = "Câmpulung Moldovenesc"
        ia = 19
        LokacijeMatrix(ia, 1) = "Câmpulung Muscel"
        LokacijeMatrix(ia, 2) = "Câmpulung Muscel"
        LokacijeMatrix(ia, 3) = "Câmpulung Muscel"
        LokacijeMatrix(ia, 7) = "Câmpulung Muscel"
        LokacijeMatrix(ia, 8) = "Câmpulung Muscel"
        LokacijeMatrix(ia, 9) = "Câmpulung Muscel"
        ia = 20
        LokacijeMatrix(ia, 1) = "Caracal"
        LokacijeMatrix(ia, 2) = "Caracal"
        LokacijeMatrix(ia, 3) = "Caracal"
        LokacijeMatrix(ia, 7) = "Caracal"
        LokacijeMatrix(ia, 8) = "Caracal"
        LokacijeMatrix(ia, 9) = "Caracal"
        ia = 21
        LokacijeMatrix(ia, 1) = "Caransebeş"
        LokacijeMatrix(ia, 2) = "Caransebeş"
        LokacijeMatrix(ia, 3) = "Caransebeş"
        LokacijeMatrix(ia, 7) = "Caransebeş"
        LokacijeMatrix(ia, 8) = "Caransebeş"
        LokacijeMatrix(ia, 9) = "Caransebeş"
        ia = 22
        LokacijeMatrix(ia, 1) = "Cluj"
        LokacijeMatrix(ia, 2) = "Cluj"
        LokacijeMatrix(ia, 3) = "Cluj"
        LokacijeMatrix(ia, 7) = "Cluj"
        LokacijeMatrix(ia, 8) = "Cluj"
        LokacijeMatrix(ia, 9) = "Cluj"
        ia = 23
        LokacijeMatrix(ia, 1) = "Constanţa"
        LokacijeMatrix(ia, 2) = "Constanţa"
        LokacijeMatrix(ia, 3) = "Constanţa"
        LokacijeMatrix(ia, 7) = "Constanţa"
        LokacijeMatrix(ia, 8) = "Constanţa"
        LokacijeMatrix(ia, 9) = "Constanţa"
        ia = 24
        LokacijeMatrix(ia, 1) = "Craiova"
        LokacijeMatrix(ia, 2) = "Craiova"
        LokacijeMatrix(ia, 3) = "Craiova"
        LokacijeMatrix(ia, 7) = "Craiova"
        LokacijeMatrix(ia, 8) = "Craiova"
        LokacijeMatrix(ia, 9) = "Craiova"
        ia = 25
        LokacijeMatrix(ia, 1) = "Curtea de Argeş"
        LokacijeMatrix(ia, 2) = "Curtea de Argeş"
        LokacijeMatrix(ia, 3) = "Curtea de Argeş"
        LokacijeMatrix(ia, 7) = "Curtea de Argeş"
        LokacijeMatrix(ia, 8) = "Curtea de Argeş"
        LokacijeMatrix(ia, 9) = "Curtea de Argeş"
        ia = 26
        LokacijeMatrix(ia, 1) = "Deva"
        LokacijeMatrix(ia, 2) = "Deva"
        LokacijeMatrix(ia, 3) = "Deva"
        LokacijeMatrix(ia, 7) = "Deva"
        LokacijeMatrix(ia, 8) = "Deva"
        LokacijeMatrix(ia, 9) = "Deva"
        ia = 27
        LokacijeMatrix(ia, 1) = "Dorohoi"
        LokacijeMatrix(ia, 2) = "Dorohoi"
        LokacijeMatrix(ia, 3) = "Dorohoi"
        LokacijeMatrix(ia, 7) = "Dorohoi"
        LokacijeMatrix(ia, 8) = "Dorohoi"
        LokacijeMatrix(ia, 9) = "Dorohoi"
        ia = 28
        LokacijeMatrix(ia, 1) = "Drăgăşani"
        LokacijeMatrix(ia, 2) = "Drăgăşani"
        LokacijeMatrix(ia, 3) = "Drăgăşani"
        LokacijeMatrix(ia, 7) = "Drăgăşani"
        LokacijeMatrix(ia, 8) = "Drăgăşani"
        LokacijeMatrix(ia, 9) = "Drăgăşani"
        ia = 29
        LokacijeMatrix(ia, 1) = "Făgăraş"
        LokacijeMatrix(ia, 2) = "Făgăraş"
        LokacijeMatrix(ia, 3) = "Făgăraş"
        LokacijeMatrix(ia, 7) = "Făgăraş"
        LokacijeMatrix(ia, 8) = "Făgăraş"
        LokacijeMatrix(ia, 9) = "Făgăraş"
        ia = 30
        LokacijeMatrix(ia, 1) = "Focşani"
        LokacijeMatrix(ia, 2) = "Focşani"
        LokacijeMatrix(ia, 3) = "Focşani"
        LokacijeMatrix(ia, 7) = "Focşani"
        LokacijeMatrix(ia, 8) = "Focşani"
        LokacijeMatrix(ia, 9) = "Focşani"
        ia = 31
        LokacijeMatrix(ia, 1) = "Galaţi"
        LokacijeMatrix(ia, 2) = "Galaţi"
        LokacijeMatrix(ia, 3) = "Galaţi"
        LokacijeMatrix(ia, 7) = "Galaţi"
        LokacijeMatrix(ia, 8) = "Galaţi"
        LokacijeMatrix(ia, 9) = "Galaţi"
        ia = 32
        LokacijeMatrix(ia, 1) = "Giurgiu"
        LokacijeMatrix(ia, 2) = "Giurgiu"
        LokacijeMatrix(ia, 3) = "Giurgiu"
        LokacijeMatrix(ia, 7) = "Giurgiu"
        LokacijeMatrix(ia, 8) = "Giurgiu"
        LokacijeMatrix(ia, 9) = "Giurgiu"
        ia = 33
        ' The text in parentheses is part of the stored name and is written to all six columns.
        ' Whatever displays a column shows the parentheses too, and a lookup by the bare "Gura
        ' Honţ" finds nothing.
        LokacijeMatrix(ia, 1) = "Gura Honţ (Arad)"
        LokacijeMatrix(ia, 2) = "Gura Honţ (Arad)"
        LokacijeMatrix(ia, 3) = "Gura Honţ (Arad)"
        LokacijeMatrix(ia, 7) = "Gura Honţ (Arad)"
        LokacijeMatrix(ia, 8) = "Gura Honţ (Arad)"
        LokacijeMatrix(ia, 9) = "Gura Honţ (Arad)"
        ia = 34
        ' This name holds the cedilla ţ twice, once before the parentheses and once inside them.
        ' Converting the stored names to the comma-below form has to replace every occurrence, not
        ' just the first.
        LokacijeMatrix(ia, 1) = "Griviţa (Ialomiţa)"
        LokacijeMatrix(ia, 2) = "Griviţa (Ialomiţa)"
        LokacijeMatrix(ia, 3) = "Griviţa (Ialomiţa)"
        LokacijeMatrix(ia, 7) = "Griviţa (Ialomiţa)"
        LokacijeMatrix(ia, 8) = "Griviţa (Ialomiţa)"
        LokacijeMatrix(ia, 9) = "Griviţa (Ialomiţa)"
        ia = 35
        LokacijeMatrix(ia, 1) = "Huşi"
        LokacijeMatrix(ia, 2) = "Huşi"
        LokacijeMatrix(ia, 3) = "Huşi"
        LokacijeMatrix(ia, 7) = "Huşi"
        LokacijeMatrix(ia, 8) = "Huşi"
        LokacijeMatrix(ia, 9) = "Huşi"
        ia = 36
        LokacijeMatrix(ia, 1) = "Iaşi"
        LokacijeMatrix(ia, 2) = "Iaşi"
        LokacijeMatrix(ia, 3) = "Iaşi"
        LokacijeMatrix(ia, 7) = "Iaşi"
        LokacijeMatrix(ia, 8) = "Iaşi"
        LokacijeMatrix(ia, 9) = "Iaşi"
        ia = 37
        LokacijeMatrix(ia, 1) = "Joseni"
        LokacijeMatrix(ia, 2) = "Joseni"
        LokacijeMatrix(ia, 3) = "Joseni"
        LokacijeMatrix(ia, 7) = "Joseni"
        LokacijeMatrix(ia, 8) = "Joseni"
        LokacijeMatrix(ia, 9) = "Joseni"
        ia = 38
        LokacijeMatrix(ia, 1) = "Lugoj"
        LokacijeMatrix(ia, 2) = "Lugoj"
        LokacijeMatrix(ia, 3) = "Lugoj"
        LokacijeMatrix(ia, 7) = "Lugoj"
        LokacijeMatrix(ia, 8) = "Lugoj"
        LokacijeMatrix(ia, 9) = "Lugoj"
        ia = 39
        LokacijeMatrix(ia, 1) = "Mangalia"
        LokacijeMatrix(ia, 2) = "Mangalia"
        LokacijeMatrix(ia, 3) = "Mangalia"
        LokacijeMatrix(ia, 7) = "Mangalia"
        LokacijeMatrix(ia, 8) = "Mangalia"
        LokacijeMatrix(ia, 9) = "Mangalia"
        ia = 40
        LokacijeMatrix(ia, 1) = "Medgidia"
        LokacijeMatrix(ia, 2) = "Medgidia"
        LokacijeMatrix(ia, 3) = "Medgidia"
        LokacijeMatrix(ia, 7) = "Medgidia"
        LokacijeMatrix(ia, 8) = "Medgidia"
        LokacijeMatrix(ia, 9) = "Medgidia"
        ia = 41
        LokacijeMatrix(ia, 1) = "Miercurea Ciuc"
        LokacijeMatrix(ia, 2) = "Miercurea Ciuc"
        LokacijeMatrix(ia, 3) = "Miercurea Ciuc"
        LokacijeMatrix(ia, 7) = "Miercurea Ciuc"
        LokacijeMatrix(ia, 8) = "Miercurea Ciuc"
        LokacijeMatrix(ia, 9) = "Miercurea Ciuc"
        ia = 42
        ' The word "Secuiesc" appears here at row 42 and again in "Târgu Secuiesc" at row 70. A
        ' contains search for it returns both rows, with row 42 first in a scan from row 1.
        LokacijeMatrix(ia, 1) = "Odorheiul Secuiesc"
        LokacijeMatrix(ia, 2) = "Odorheiul Secuiesc"
        LokacijeMatrix(ia, 3) = "Odorheiul Secuiesc"
        LokacijeMatrix(ia, 7) = "Odorheiul Secuiesc"
        LokacijeMatrix(ia, 8) = "Odorheiul Secuiesc"
        LokacijeMatrix(ia, 9) = "Odorheiul Secuiesc"
        ia = 43
        LokacijeMatrix(ia, 1) = "Oradea"
        LokacijeMatrix(ia, 2) = "Oradea"
        LokacijeMatrix(ia, 3) = "Oradea"
        LokacijeMatrix(ia, 7) = "Oradea"
        LokacijeMatrix(ia, 8) = "Oradea"
        LokacijeMatrix(ia, 9) = "Oradea"
        ia = 44
        LokacijeMatrix(ia, 1) = "Oraviţa"
        LokacijeMatrix(ia, 2) = "Oraviţa"
        LokacijeMatrix(ia, 3) = "Oraviţa"
        LokacijeMatrix(ia, 7) = "Oraviţa"
        LokacijeMatrix(ia, 8) = "Oraviţa"
        LokacijeMatrix(ia, 9) = "Oraviţa"
        ia = 45
        ' Rows 45 and 59 both contain "Sibiu": here after " - ", and at row 59 as the whole name.
        ' Exact equality with "Sibiu" finds only row 59, while a contains test finds both, with
        ' row 45 reached first.
        LokacijeMatrix(ia, 1) = "Păltiniş - Sibiu"
        LokacijeMatrix(ia, 2) = "Păltiniş - Sibiu"
        LokacijeMatrix(ia, 3) = "Păltiniş - Sibiu"
        LokacijeMatrix(ia, 7) = "Păltiniş - Sibiu"
        LokacijeMatrix(ia, 8) = "Păltiniş - Sibiu"
        LokacijeMatrix(ia, 9) = "Păltiniş - Sibiu"
        ia = 46
        LokacijeMatrix(ia, 1) = "Petroşani"
        LokacijeMatrix(ia, 2) = "Petroşani"
        LokacijeMatrix(ia, 3) = "Petroşani"
        LokacijeMatrix(ia, 7) = "Petroşani"
        LokacijeMatrix(ia, 8) = "Petroşani"
        LokacijeMatrix(ia, 9) = "Petroşani"
        ia = 47
        LokacijeMatrix(ia, 1) = "Piatra Neamţ"
        LokacijeMatrix(ia, 2) = "Piatra Neamţ"
        LokacijeMatrix(ia, 3) = "Piatra Neamţ"
        LokacijeMatrix(ia, 7) = "Piatra Neamţ"
        LokacijeMatrix(ia, 8) = "Piatra Neamţ"
        LokacijeMatrix(ia, 9) = "Piatra Neamţ"
        ia = 48
        LokacijeMatrix(ia, 1) = "Piteşti"
        LokacijeMatrix(ia, 2) = "Piteşti"
        LokacijeMatrix(ia, 3) = "Piteşti"
        LokacijeMatrix(ia, 7) = "Piteşti"
        LokacijeMatrix(ia, 8) = "Piteşti"
        LokacijeMatrix(ia, 9) = "Piteşti"
        ia = 49
        LokacijeMatrix(ia, 1) = "Ploieşti"
        LokacijeMatrix(ia, 2) = "Ploieşti"
        LokacijeMatrix(ia, 3) = "Ploieşti"
        LokacijeMatrix(ia, 7) = "Ploieşti"
        LokacijeMatrix(ia, 8) = "Ploieşti"
        LokacijeMatrix(ia, 9) = "Ploieşti"
        ia = 50
        ' "Suceava" appears here inside the parentheses and alone at row 64. A contains search for
        ' it scanning upward from row 1 stops at row 50 before it reaches the town stored under
        ' that exact name.
        LokacijeMatrix(ia, 1) = "Poiana Stampei (Suceava)"
        LokacijeMatrix(ia, 2) = "Poiana Stampei (Suceava)"
        LokacijeMatrix(ia, 3) = "Poiana Stampei (Suceava)"
        LokacijeMatrix(ia, 7) = "Poiana Stampei (Suceava)"
        LokacijeMatrix(ia, 8) = "Poiana Stampei (Suceava)"
        LokacijeMatrix(ia, 9) = "Poiana Stampei (Suceava)"
        ia = 51
        LokacijeMatrix(ia, 1) = "Predeal"
        LokacijeMatrix(ia, 2) = "Predeal"
        LokacijeMatrix(ia, 3) = "Predeal"
        LokacijeMatrix(ia, 7) = "Predeal"
        LokacijeMatrix(ia, 8) = "Predeal"
        LokacijeMatrix(ia, 9) = "Predeal"
        ia = 52
        LokacijeMatrix(ia, 1) = "Râmnicu Sărat"
        LokacijeMatrix(ia, 2) = "Râmnicu Sărat"
        LokacijeMatrix(ia, 3) = "Râmnicu Sărat"
        LokacijeMatrix(ia, 7) = "Râmnicu Sărat"
        LokacijeMatrix(ia, 8) = "Râmnicu Sărat"
        LokacijeMatrix(ia, 9) = "Râmnicu Sărat"
        ia = 53
        LokacijeMatrix(ia, 1) = "Râmnicu Vâlcea"
        LokacijeMatrix(ia, 2) = "Râmnicu Vâlcea"
        LokacijeMatrix(ia, 3) = "Râmnicu Vâlcea"
        LokacijeMatrix(ia, 7) = "Râmnicu Vâlcea"
        LokacijeMatrix(ia, 8) = "Râmnicu Vâlcea"
        LokacijeMatrix(ia, 9) = "Râmnicu Vâlcea"
        ia = 54
        LokacijeMatrix(ia, 1) = "Reşiţa"
        LokacijeMatrix(ia, 2) = "Reşiţa"
        LokacijeMatrix(ia, 3) = "Reşiţa"
        LokacijeMatrix(ia, 7) = "Reşiţa"
        LokacijeMatrix(ia, 8) = "Reşiţa"
        LokacijeMatrix(ia, 9) = "Reşiţa"
        ia = 55
        ' "Roman" is also a substring of "Romania", which every link from row 60 to row 80
        ' contains. A contains test for "Roman" over GMapsMatrix matches all 21 links, even though
        ' only this row's name is "Roman", and this row has no link.
        LokacijeMatrix(ia, 1) = "Roman"
        LokacijeMatrix(ia, 2) = "Roman"
        LokacijeMatrix(ia, 3) = "Roman"
        LokacijeMatrix(ia, 7) = "Roman"
        LokacijeMatrix(ia, 8) = "Roman"
        LokacijeMatrix(ia, 9) = "Roman"
        ia = 56
        LokacijeMatrix(ia, 1) = "Satu Mare"
        LokacijeMatrix(ia, 2) = "Satu Mare"
        LokacijeMatrix(ia, 3) = "Satu Mare"
        LokacijeMatrix(ia, 7) = "Satu Mare"
        LokacijeMatrix(ia, 8) = "Satu Mare"
        LokacijeMatrix(ia, 9) = "Satu Mare"
        ia = 57
        LokacijeMatrix(ia, 1) = "Sebeş"
        LokacijeMatrix(ia, 2) = "Sebeş"
        LokacijeMatrix(ia, 3) = "Sebeş"
        LokacijeMatrix(ia, 7) = "Sebeş"
        LokacijeMatrix(ia, 8) = "Sebeş"
        LokacijeMatrix(ia, 9) = "Sebeş"
        ia = 58
        LokacijeMatrix(ia, 1) = "Sfântu Gheorghe (Covasna)"
        LokacijeMatrix(ia, 2) = "Sfântu Gheorghe (Covasna)"
        LokacijeMatrix(ia, 3) = "Sfântu Gheorghe (Covasna)"
        LokacijeMatrix(ia, 7) = "Sfântu Gheorghe (Covasna)"
        LokacijeMatrix(ia, 8) = "Sfântu Gheorghe (Covasna)"
        LokacijeMatrix(ia, 9) = "Sfântu Gheorghe (Covasna)"
        ia = 59
        ' Sibiu at row 59 is the last town without a map link. The 59 towns in rows 1 to 59 keep
        ' an empty GMapsMatrix entry and the 21 towns in rows 60 to 80 get one, so code that opens
        ' a link has to expect an empty string for most towns.
        LokacijeMatrix(ia, 1) = "Sibiu"
        LokacijeMatrix(ia, 2) = "Sibiu"
        LokacijeMatrix(ia, 3) = "Sibiu"
        LokacijeMatrix(ia, 7) = "Sibiu"
        LokacijeMatrix(ia, 8) = "Sibiu"
        LokacijeMatrix(ia, 9) = "Sibiu"
        ia = 60
        ' Within each of rows 60 to 80, the six name cells are written first and the link last,
        ' all before the next ia assignment. A link placed after the following "ia =" line would
        ' be stored against the next town's row.
        LokacijeMatrix(ia, 1) = "Sighişoara"
        LokacijeMatrix(ia, 2) = "Sighişoara"
        LokacijeMatrix(ia, 3) = "Sighişoara"
        LokacijeMatrix(ia, 7) = "Sighişoara"
        LokacijeMatrix(ia, 8) = "Sighişoara"
        LokacijeMatrix(ia, 9) = "Sighişoara"
        ' From this row on, each town also gets a map link. Letters outside ASCII appear in the
        ' link as percent-encoded UTF-8 bytes, for example %C3%A2 for â and %C4%83 for ă, and
        ' spaces appear as +. A new link has to be encoded the same way. The link uses the
        ' comma-below letter (%C8%99), while the name in the columns above uses the cedilla ş, so
        ' the two do not spell the town with the same character.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Sighi%C8%99oara,+Romania/@46.2230599,24.7586877,13z/data=!3m1!4b1!4m5!3m4!1s0x474b74f2e6637e5b:0x7b12e0094163247f!8m2!3d46.2197025!4d24.7963878?hl=en"
        ia = 61
        LokacijeMatrix(ia, 1) = "Sinaia"
        LokacijeMatrix(ia, 2) = "Sinaia"
        LokacijeMatrix(ia, 3) = "Sinaia"
        LokacijeMatrix(ia, 7) = "Sinaia"
        LokacijeMatrix(ia, 8) = "Sinaia"
        LokacijeMatrix(ia, 9) = "Sinaia"
        ' The place text in this link, "Sinaia+106100", carries digits after the name that column
        ' 1 lacks. The link therefore cannot be produced by encoding the stored name, and each
        ' link stays a fixed literal.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Sinaia+106100,+Romania/@45.3411481,25.5164493,13z/data=!3m1!4b1!4m5!3m4!1s0x40b3172c95bc1f5f:0x40666047c55abf82!8m2!3d45.3310429!4d25.5623504?hl=en"
        ia = 62
        LokacijeMatrix(ia, 1) = "Slatna"
        LokacijeMatrix(ia, 2) = "Slatna"
        LokacijeMatrix(ia, 3) = "Slatna"
        LokacijeMatrix(ia, 7) = "Slatna"
        LokacijeMatrix(ia, 8) = "Slatna"
        LokacijeMatrix(ia, 9) = "Slatna"
        ' Column 1 of this row holds "Slatna", while the link's place text reads "Slatina".
        ' Nothing in the routine compares the two, so each keeps its own spelling.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Slatina,+Romania/@44.4277313,24.337334,13z/data=!3m1!4b1!4m5!3m4!1s0x40ad38307c82022d:0xc78ff75e3542c846!8m2!3d44.4301677!4d24.3716904?hl=en"
        ia = 63
        LokacijeMatrix(ia, 1) = "Slobozia"
        LokacijeMatrix(ia, 2) = "Slobozia"
        LokacijeMatrix(ia, 3) = "Slobozia"
        LokacijeMatrix(ia, 7) = "Slobozia"
        LokacijeMatrix(ia, 8) = "Slobozia"
        LokacijeMatrix(ia, 9) = "Slobozia"
        ' When a name has only ASCII letters, as "Slobozia" does, the place text in the link is
        ' the name itself followed by ",+Romania". The comma stays literal, and the space before
        ' Romania becomes +.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Slobozia,+Romania/@44.5660351,27.3344559,13z/data=!3m1!4b1!4m5!3m4!1s0x40b0510db326e779:0xa16d2d9e58a82671!8m2!3d44.5628889!4d27.3613656?hl=en"
        ia = 64
        LokacijeMatrix(ia, 1) = "Suceava"
        LokacijeMatrix(ia, 2) = "Suceava"
        LokacijeMatrix(ia, 3) = "Suceava"
        LokacijeMatrix(ia, 7) = "Suceava"
        LokacijeMatrix(ia, 8) = "Suceava"
        LokacijeMatrix(ia, 9) = "Suceava"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Suceava,+Romania/@47.6639458,26.1915651,12z/data=!3m1!4b1!4m5!3m4!1s0x4734fc1fc6ebe593:0x1ec62d12b9588ddd!8m2!3d47.6634521!4d26.2732302?hl=en"
        ia = 65
        LokacijeMatrix(ia, 1) = "Sulina"
        LokacijeMatrix(ia, 2) = "Sulina"
        LokacijeMatrix(ia, 3) = "Sulina"
        LokacijeMatrix(ia, 7) = "Sulina"
        LokacijeMatrix(ia, 8) = "Sulina"
        LokacijeMatrix(ia, 9) = "Sulina"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Sulina+825400,+Romania/@45.153771,29.6134753,13z/data=!3m1!4b1!4m5!3m4!1s0x40b9bb20b859d4a9:0x6dcb5bd08817aa8d!8m2!3d45.1567446!4d29.6595489?hl=en"
        ia = 66
        LokacijeMatrix(ia, 1) = "Târgovişte"
        LokacijeMatrix(ia, 2) = "Târgovişte"
        LokacijeMatrix(ia, 3) = "Târgovişte"
        LokacijeMatrix(ia, 7) = "Târgovişte"
        LokacijeMatrix(ia, 8) = "Târgovişte"
        LokacijeMatrix(ia, 9) = "Târgovişte"
        ' Tracing the encoding: â (U+00E2) becomes the UTF-8 bytes C3 A2, written %C3%A2, and the
        ' comma-below ș (U+0219) becomes C8 99, written %C8%99. Encoding the stored cedilla ş
        ' (U+015F) would instead give %C5%9F, so this link text cannot be rebuilt from column 1.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/T%C3%A2rgovi%C8%99te,+Romania/@44.9220063,25.375991,12z/data=!3m1!4b1!4m5!3m4!1s0x40b2f6bf2770f35b:0xcaaa1bbf5896e8a0!8m2!3d44.9118218!4d25.4558274?hl=en"
        ia = 67
        LokacijeMatrix(ia, 1) = "Târgu Jiu"
        LokacijeMatrix(ia, 2) = "Târgu Jiu"
        LokacijeMatrix(ia, 3) = "Târgu Jiu"
        LokacijeMatrix(ia, 7) = "Târgu Jiu"
        LokacijeMatrix(ia, 8) = "Târgu Jiu"
        LokacijeMatrix(ia, 9) = "Târgu Jiu"
        ' "Târgu Jiu" turns into "T%C3%A2rgu+Jiu": one percent triplet for each UTF-8 byte of â,
        ' and + for the space, which is the form-style encoding of a space rather than %20.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/T%C3%A2rgu+Jiu,+Romania/@45.0382694,23.2125562,12z/data=!3m1!4b1!4m5!3m4!1s0x474d8bba3a5c85db:0xf77e94c16fd42b1e!8m2!3d45.0314279!4d23.2689393?hl=en"
        ia = 68
        LokacijeMatrix(ia, 1) = "Târgu Mureş"
        LokacijeMatrix(ia, 2) = "Târgu Mureş"
        LokacijeMatrix(ia, 3) = "Târgu Mureş"
        LokacijeMatrix(ia, 7) = "Târgu Mureş"
        LokacijeMatrix(ia, 8) = "Târgu Mureş"
        LokacijeMatrix(ia, 9) = "Târgu Mureş"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/T%C3%A2rgu+Mure%C8%99,+Romania/@46.5431567,24.5175785,13z/data=!3m1!4b1!4m5!3m4!1s0x474bb64a553e9177:0xb1573a839869d90d!8m2!3d46.5385862!4d24.5514392?hl=en"
        ia = 69
        ' Rows 67 to 70 all start with "Târgu ", so a prefix match on that word returns four rows.
        ' Only the second word, or the row number, tells them apart.
        LokacijeMatrix(ia, 1) = "Târgu Ocna"
        LokacijeMatrix(ia, 2) = "Târgu Ocna"
        LokacijeMatrix(ia, 3) = "Târgu Ocna"
        LokacijeMatrix(ia, 7) = "Târgu Ocna"
        LokacijeMatrix(ia, 8) = "Târgu Ocna"
        LokacijeMatrix(ia, 9) = "Târgu Ocna"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/T%C3%A2rgu+Ocna+605600,+Romania/@46.2742486,26.5764421,13z/data=!3m1!4b1!4m5!3m4!1s0x40b504cc64c54f57:0xd67b211f598c9dfc!8m2!3d46.2777066!4d26.6181847?hl=en"
        ia = 70
        LokacijeMatrix(ia, 1) = "Târgu Secuiesc"
        LokacijeMatrix(ia, 2) = "Târgu Secuiesc"
        LokacijeMatrix(ia, 3) = "Târgu Secuiesc"
        LokacijeMatrix(ia, 7) = "Târgu Secuiesc"
        LokacijeMatrix(ia, 8) = "Târgu Secuiesc"
        LokacijeMatrix(ia, 9) = "Târgu Secuiesc"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/T%C3%A2rgu+Secuiesc+525400,+Romania/@46.0001924,26.1244796,14z/data=!3m1!4b1!4m5!3m4!1s0x40b4eb0228130187:0x5bd0e97d7faf3c24!8m2!3d46.0006001!4d26.1345785?hl=en"
        ia = 71
        LokacijeMatrix(ia, 1) = "Tecuci"
        LokacijeMatrix(ia, 2) = "Tecuci"
        LokacijeMatrix(ia, 3) = "Tecuci"
        LokacijeMatrix(ia, 7) = "Tecuci"
        LokacijeMatrix(ia, 8) = "Tecuci"
        LokacijeMatrix(ia, 9) = "Tecuci"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Tecuci+805300,+Romania/@45.8508481,27.3873277,13z/data=!3m1!4b1!4m5!3m4!1s0x40b4283938df3013:0xe228bfc253c4022f!8m2!3d45.8490923!4d27.4241268?hl=en"
        ia = 72
        LokacijeMatrix(ia, 1) = "Timişoara"
        LokacijeMatrix(ia, 2) = "Timişoara"
        LokacijeMatrix(ia, 3) = "Timişoara"
        LokacijeMatrix(ia, 7) = "Timişoara"
        LokacijeMatrix(ia, 8) = "Timişoara"
        LokacijeMatrix(ia, 9) = "Timişoara"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Timi%C8%99oara,+Romania/@45.741163,21.1465498,12z/data=!3m1!4b1!4m5!3m4!1s0x4745677dcb0fb5a7:0x537faf6473936749!8m2!3d45.7488716!4d21.2086793?hl=en"
        ia = 73
        LokacijeMatrix(ia, 1) = "Tulcea"
        LokacijeMatrix(ia, 2) = "Tulcea"
        LokacijeMatrix(ia, 3) = "Tulcea"
        LokacijeMatrix(ia, 7) = "Tulcea"
        LokacijeMatrix(ia, 8) = "Tulcea"
        LokacijeMatrix(ia, 9) = "Tulcea"
        ' This link's data segment is shorter than its neighbours'. Links are stored exactly as
        ' written and nothing here rebuilds or checks them, so differences in their shape pass
        ' straight through to whatever reads GMapsMatrix.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Tulcea,+Romania/@45.7605678,26.4406203,7z/data=!4m5!3m4!1s0x40b75948b811aab5:0xa16c50a0d8a6e42a!8m2!3d45.1716165!4d28.7914439?hl=en"
        ia = 74
        LokacijeMatrix(ia, 1) = "Turda"
        LokacijeMatrix(ia, 2) = "Turda"
        LokacijeMatrix(ia, 3) = "Turda"
        LokacijeMatrix(ia, 7) = "Turda"
        LokacijeMatrix(ia, 8) = "Turda"
        LokacijeMatrix(ia, 9) = "Turda"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Turda,+Romania/@46.5601977,23.7422575,12z/data=!3m1!4b1!4m5!3m4!1s0x47496620aa78a95b:0xc7f433dbd893f8a3!8m2!3d46.564676!4d23.7971063?hl=en"
        ia = 75
        LokacijeMatrix(ia, 1) = "Turnu Măgurele"
        LokacijeMatrix(ia, 2) = "Turnu Măgurele"
        LokacijeMatrix(ia, 3) = "Turnu Măgurele"
        LokacijeMatrix(ia, 7) = "Turnu Măgurele"
        LokacijeMatrix(ia, 8) = "Turnu Măgurele"
        LokacijeMatrix(ia, 9) = "Turnu Măgurele"
        ' ă is U+0103, whose UTF-8 bytes C4 83 give %C4%83, the same triplet the Zalău link uses.
        ' ă has no second form, so for this letter the link and column 1 spell the town alike.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Turnu+M%C4%83gurele,+Romania/@45.6492751,25.2645952,7z/data=!4m5!3m4!1s0x40ac417b22dc5641:0x626855255de100a9!8m2!3d43.7517061!4d24.8773935?hl=en"
        ia = 76
        LokacijeMatrix(ia, 1) = "Turnu Severin"
        LokacijeMatrix(ia, 2) = "Turnu Severin"
        LokacijeMatrix(ia, 3) = "Turnu Severin"
        LokacijeMatrix(ia, 7) = "Turnu Severin"
        LokacijeMatrix(ia, 8) = "Turnu Severin"
        LokacijeMatrix(ia, 9) = "Turnu Severin"
        ' The place named in a link need not match the stored name. Each link is tied to its town
        ' only by sharing the row number ia, so moving a town to another row means moving its link
        ' with it.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Drobeta-Turnu+Severin,+Romania/@44.6376488,22.6185317,13z/data=!3m1!4b1!4m5!3m4!1s0x475231c5a8871173:0x3370a1b752cbe6b!8m2!3d44.6369227!4d22.6597342?hl=en"
        ia = 77
        LokacijeMatrix(ia, 1) = "Urziceni"
        LokacijeMatrix(ia, 2) = "Urziceni"
        LokacijeMatrix(ia, 3) = "Urziceni"
        LokacijeMatrix(ia, 7) = "Urziceni"
        LokacijeMatrix(ia, 8) = "Urziceni"
        LokacijeMatrix(ia, 9) = "Urziceni"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Urziceni+925300,+Romania/@44.7180704,26.6365232,15z/data=!3m1!4b1!4m5!3m4!1s0x40b19a9a4cea1243:0x7dd50e0720b5a699!8m2!3d44.718056!4d26.645278?hl=en"
        ia = 78
        LokacijeMatrix(ia, 1) = "Vaslui"
        LokacijeMatrix(ia, 2) = "Vaslui"
        LokacijeMatrix(ia, 3) = "Vaslui"
        LokacijeMatrix(ia, 7) = "Vaslui"
        LokacijeMatrix(ia, 8) = "Vaslui"
        LokacijeMatrix(ia, 9) = "Vaslui"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Vaslui,+Romania/@46.6424419,27.6935286,13z/data=!3m1!4b1!4m5!3m4!1s0x40ca7370f3bf8b01:0x53cdb7409616b286!8m2!3d46.6406915!4d27.7276468?hl=en"
        ia = 79
        LokacijeMatrix(ia, 1) = "Vatra Dornei"
        LokacijeMatrix(ia, 2) = "Vatra Dornei"
        LokacijeMatrix(ia, 3) = "Vatra Dornei"
        LokacijeMatrix(ia, 7) = "Vatra Dornei"
        LokacijeMatrix(ia, 8) = "Vatra Dornei"
        LokacijeMatrix(ia, 9) = "Vatra Dornei"
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Vatra+Dornei,+Romania/@47.3490649,25.3222198,13z/data=!3m1!4b1!4m5!3m4!1s0x473593b2313399d9:0xe49405b751778c57!8m2!3d47.3447576!4d25.352104?hl=en"
        ia = 80
        ' Zalău at row 80 is the highest row written, so rows 81 to 99 are still inside the
        ' cleared range and free for further towns. A row above 99 would lie outside what the
        ' clearing loop resets.
        LokacijeMatrix(ia, 1) = "Zalău"
        LokacijeMatrix(ia, 2) = "Zalău"
        LokacijeMatrix(ia, 3) = "Zalău"
        LokacijeMatrix(ia, 7) = "Zalău"
        LokacijeMatrix(ia, 8) = "Zalău"
        LokacijeMatrix(ia, 9) = "Zalău"
        ' Tracing the last link, "Zalău" encodes to "Zal%C4%83u", matching the stored name letter
        ' for letter. This assignment ends the routine. ia is local and is dropped on return, so
        ' the filled arrays are its only result, and they are complete only once the call has
        ' returned.
        GMapsMatrix(ia) = "https://www.google.rs/maps/place/Zal%C4%83u,+Romania/@45.8799428,26.1204864,7z/data=!4m5!3m4!1s0x474842a15ce95f31:0x56c280de3735b817!8m2!3d47.1854562!4d23.0573324?hl=en"

    End Sub

End Module
