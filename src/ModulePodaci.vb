' Holds the lookup tables for Serbian locations and fills them. SubLokacijeSrbije first resets
' rows 0 to 49 of LokacijeMatrix, WikipediaMatrix and GMapsMatrix to empty strings, then writes 35
' locations into rows 1 to 35. The row index ties the three arrays together, so a row number
' chosen from LokacijeMatrix also selects that place's encyclopedia and map links. The tables are
' Public module fields that any code in the program can read without qualification. Their elements
' are Nothing rather than "" until the Sub has run. Because the module is Partial, its members are
' split across several files and all of them share the arrays declared here.
Partial Module ModulePodaci

    ''' <summary>
    ''' The array is declared with upper bounds, so it has 101 rows (0 to 100) and 11 columns (0 to
    ''' 10). The Sub below touches only rows 0 to 49 and columns 0 to 9. Columns 0 and 6 are cleared
    ''' but never filled here, so after the Sub they hold "" in every row it covers.
    ''' </summary>
    Public LokacijeMatrix(100, 10) As String
    ''' <summary>
    ''' The index is the same row number as in LokacijeMatrix, so entry i is the encyclopedia link
    ''' for LokacijeMatrix row i. Of its 101 entries, the Sub fills only 1 to 35.
    ''' </summary>
    Public WikipediaMatrix(100) As String
    ''' <summary>
    ''' The index is the same row number as in LokacijeMatrix. Each link is stored exactly as
    ''' copied, with percent-encoding where a name has diacritics. Nothing in this file reads
    ''' coordinates or other parts back out of these strings.
    ''' </summary>
    Public GMapsMatrix(100) As String
    ''' <summary>
    ''' Shared module-wide state for the chosen location. This file assigns none of these;
    ''' Ycoord, Xcoord and the design values stand in ModulePodaci.Bugarska.vb and ModulePodaci.Albanija.vb.
    ''' </summary>
    Public Lokacija As String, TprosecnaGodisnja As Decimal
    ''' <summary>
    ''' Six arrays of 51 entries each (indices 0 to 50). The numeric ones are Decimal, so stored
    ''' values keep their exact decimal digits instead of being rounded in binary. This file never
    ''' writes to them and gives no mapping between their index and the rows of LokacijeMatrix.
    ''' </summary>
    Public Location(50) As String, Zona(50) As String, Te(50) As Decimal, Ta(50) As Decimal, HD(50) As Decimal, HDD(50) As Decimal

    ''' <summary>
    ''' Rebuilds the Serbian tables from scratch: one reset pass, then one fixed block of
    ''' assignments per location. Calling it again gives the same contents, because every row it
    ''' writes is blanked first. Any earlier values in rows 0 to 49 are lost, while rows 50 to 100
    ''' and column 10 keep whatever they held before the call.
    ''' </summary>
    Public Sub SubLokacijeSrbije()
        ' i is reused. After the reset loop it ends at 50, but each data line below sets it
        ' explicitly, so no entry depends on the loop's final value.
        Dim i As Integer, j As Integer
        '   znači prva kolona 0 je podatak o opštini, kolona1 je naziv opštine latiničkim pismom, kolona2 je naziv opštine ćiriličnim pismom, kolona3 naziv opštine za podatke iz pdf-a, kolona 4 naziv za APP-proračun, kolona 5 alternativni naziv za ćirilciću, kolona 6 zona u kojoj se opština nalazi, kolona 7 naziv lokacije sa KNAUFOVE sajte
        For i = 0 To 49
            ' The bound 9 stops one short of the array's last column, 10, so this loop never
            ' clears that column.
            For j = 0 To 9
                LokacijeMatrix(i, j) = ""
            Next
            WikipediaMatrix(i) = ""
            GMapsMatrix(i) = ""
        Next
        ' Each location takes three lines with the same i: the LokacijeMatrix columns, then its
        ' encyclopedia link, then its map link. A new row must set all three, or the parallel
        ' arrays fall out of step. In every row here, column 4 repeats column 1 and column 5
        ' repeats column 2.
        i = 1 : LokacijeMatrix(i, 1) = "Aleksinac" : LokacijeMatrix(i, 2) = "Алексинац" : LokacijeMatrix(i, 3) = "Aleksinac" : LokacijeMatrix(i, 4) = "Aleksinac" : LokacijeMatrix(i, 5) = "Алексинац" : LokacijeMatrix(i, 7) = "Aleksinac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Aleksinac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Aleksinac/@43.5525844,21.7135334,10196m/data=!3m2!1e3!4b1!4m2!3m1!1s0x47542d9634f80db1:0x73930c5060f43810"
        ' Column 3 need not match column 1. Here it holds the English name "Belgrade", while other
        ' rows hold the Latin name with diacritics removed, for example "Becej" for "Bečej".
        i = 2 : LokacijeMatrix(i, 1) = "Beograd" : LokacijeMatrix(i, 2) = "Београд" : LokacijeMatrix(i, 3) = "Belgrade" : LokacijeMatrix(i, 4) = "Beograd" : LokacijeMatrix(i, 5) = "Београд" : LokacijeMatrix(i, 7) = "Beograd"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Belgrade"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Belgrade/@44.8152453,20.4203223,39918m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475a7aa3d7b53fbd:0x1db8645cf2177ee4"
        ' Column 7 is not plain ASCII in every row. This row and the Vršac row keep their
        ' diacritics, whereas Zaječar, Niš and most later rows store them stripped. Any lookup
        ' against column 7 must therefore match its exact spelling.
        i = 3 : LokacijeMatrix(i, 1) = "Bečej" : LokacijeMatrix(i, 2) = "Бечеј" : LokacijeMatrix(i, 3) = "Becej" : LokacijeMatrix(i, 4) = "Bečej" : LokacijeMatrix(i, 5) = "Бечеј" : LokacijeMatrix(i, 7) = "Bečej"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Becej"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Be%C4%8Dej/@45.6399312,19.994452,19671m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475b33759a949779:0x8ac5dc98ca038fc5"
        i = 4 : LokacijeMatrix(i, 1) = "Valjevo" : LokacijeMatrix(i, 2) = "Ваљево" : LokacijeMatrix(i, 3) = "Valjevo" : LokacijeMatrix(i, 4) = "Valjevo" : LokacijeMatrix(i, 5) = "Ваљево" : LokacijeMatrix(i, 7) = "Valjevo"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Valjevo"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Valjevo/@44.2706356,19.9003219,10073m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4759ed943bda4431:0x9ad0d594314374f"
        i = 5 : LokacijeMatrix(i, 1) = "Vranje" : LokacijeMatrix(i, 2) = "Врање" : LokacijeMatrix(i, 3) = "Vranje" : LokacijeMatrix(i, 4) = "Vranje" : LokacijeMatrix(i, 5) = "Врање" : LokacijeMatrix(i, 7) = "Vranje"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Vranje"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Vranje/@42.556767,21.8971467,10362m/data=!3m2!1e3!4b1!4m2!3m1!1s0x13551f9de98c11b7:0x5adfedd6444f368b"
        i = 6 : LokacijeMatrix(i, 1) = "Vršac" : LokacijeMatrix(i, 2) = "Вршац" : LokacijeMatrix(i, 3) = "Vrsac" : LokacijeMatrix(i, 4) = "Vršac" : LokacijeMatrix(i, 5) = "Вршац" : LokacijeMatrix(i, 7) = "Vršac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Vrsac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Vr%C5%A1ac/@45.1092402,21.3175106,39714m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475014c5c5a2f53d:0x1a10369c2cb8e43a"
        i = 7 : LokacijeMatrix(i, 1) = "Zaječar" : LokacijeMatrix(i, 2) = "Зајечар" : LokacijeMatrix(i, 3) = "Zajecar" : LokacijeMatrix(i, 4) = "Zaječar" : LokacijeMatrix(i, 5) = "Зајечар" : LokacijeMatrix(i, 7) = "Zajecar"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Zajecar"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Zaje%C4%8Dar/@43.9177795,22.2473573,20267m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475474850e3afebf:0x8443a917506c39d"
        ' All six filled columns are identical in content for names without diacritics, as here,
        ' so such a row cannot show which column a caller reads; check rows like Zaječar or
        ' Beograd when changing column use.
        i = 8 : LokacijeMatrix(i, 1) = "Zlatibor" : LokacijeMatrix(i, 2) = "Златибор" : LokacijeMatrix(i, 3) = "Zlatibor" : LokacijeMatrix(i, 4) = "Zlatibor" : LokacijeMatrix(i, 5) = "Златибор" : LokacijeMatrix(i, 7) = "Zlatibor"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Zlatibor"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Zlatibor/@43.7034834,19.7094726,10170m/data=!3m2!1e3!4b1!4m2!3m1!1s0x47582f8f84661877:0x43364460a56d557c"
        i = 9 : LokacijeMatrix(i, 1) = "Zrenjanin" : LokacijeMatrix(i, 2) = "Зрењанин" : LokacijeMatrix(i, 3) = "Zrenjanin" : LokacijeMatrix(i, 4) = "Zrenjanin" : LokacijeMatrix(i, 5) = "Зрењанин" : LokacijeMatrix(i, 7) = "Zrenjanin"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Zrenjanin"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Zrenjanin/@45.3604105,20.376066,39539m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475adb5391b79ab3:0x440b7b8af2a0a08c"
        i = 10 : LokacijeMatrix(i, 1) = "Kikinda" : LokacijeMatrix(i, 2) = "Кикинда" : LokacijeMatrix(i, 3) = "Kikinda" : LokacijeMatrix(i, 4) = "Kikinda" : LokacijeMatrix(i, 5) = "Кикинда" : LokacijeMatrix(i, 7) = "Kikinda"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Kikinda"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Kikinda/@45.8196034,20.4657911,19608m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4744ded8526e270b:0xe9da9f1be8b47026"
        i = 11 : LokacijeMatrix(i, 1) = "Kopaonik" : LokacijeMatrix(i, 2) = "Копаоник" : LokacijeMatrix(i, 3) = "Kopaonik" : LokacijeMatrix(i, 4) = "Kopaonik" : LokacijeMatrix(i, 5) = "Копаоник" : LokacijeMatrix(i, 7) = "Kopaonik"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Kopaonik"
        ' This map link points to a national-park place rather than a town. Links are stored as
        ' written and never built from column 1, so each one must be edited by hand when a
        ' location's name changes.
        GMapsMatrix(i) = "https://www.google.rs/maps/place/National+Park+%E2%80%9EKopaonik%22/@43.3130415,20.8016332,5118m/data=!3m1!1e3!4m2!3m1!1s0x47563e92e525d3d5:0x1dcd8a40394529e3"
        i = 12 : LokacijeMatrix(i, 1) = "Kragujevac" : LokacijeMatrix(i, 2) = "Крагујевац" : LokacijeMatrix(i, 3) = "Kragujevac" : LokacijeMatrix(i, 4) = "Kragujevac" : LokacijeMatrix(i, 5) = "Крагујевац" : LokacijeMatrix(i, 7) = "Kragujevac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Kragujevac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Kragujevac/@44.0174937,20.9068323,20233m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475720dbdee00fd9:0xdfa77784524b968"
        i = 13 : LokacijeMatrix(i, 1) = "Kraljevo" : LokacijeMatrix(i, 2) = "Краљево" : LokacijeMatrix(i, 3) = "Kraljevo" : LokacijeMatrix(i, 4) = "Kraljevo" : LokacijeMatrix(i, 5) = "Краљево" : LokacijeMatrix(i, 7) = "Kraljevo"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Kraljevo"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Kraljevo/@43.722976,20.6940794,10167m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475700c799ce8c71:0x9e935f21a083e94a"
        i = 14 : LokacijeMatrix(i, 1) = "Kruševac" : LokacijeMatrix(i, 2) = "Крушевац" : LokacijeMatrix(i, 3) = "Krusevac" : LokacijeMatrix(i, 4) = "Kruševac" : LokacijeMatrix(i, 5) = "Крушевац" : LokacijeMatrix(i, 7) = "Krusevac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Krusevac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Kru%C5%A1evac/@43.5717869,21.3248651,10192m/data=!3m1!1e3!4m2!3m1!1s0x475687f1634a407f:0xeebd2ea42b43899c"
        i = 15 : LokacijeMatrix(i, 1) = "Leskovac" : LokacijeMatrix(i, 2) = "Лесковац" : LokacijeMatrix(i, 3) = "Leskovac" : LokacijeMatrix(i, 4) = "Leskovac" : LokacijeMatrix(i, 5) = "Лесковац" : LokacijeMatrix(i, 7) = "Leskovac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Leskovac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Leskovac/@42.9976064,21.9483018,10289m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475582b263712f39:0xd1b3351095c80638"
        i = 16 : LokacijeMatrix(i, 1) = "Niš" : LokacijeMatrix(i, 2) = "Ниш" : LokacijeMatrix(i, 3) = "Nis" : LokacijeMatrix(i, 4) = "Niš" : LokacijeMatrix(i, 5) = "Ниш" : LokacijeMatrix(i, 7) = "Nis"
        ' This encyclopedia path keeps the name's diacritic in percent-encoded form, while most
        ' other rows use an ASCII spelling such as Becej. The path therefore cannot be derived
        ' reliably from column 1 or column 3.
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Ni%C5%A1"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Ni%C5%A1/@43.3161809,21.8933594,10235m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4755b0c240c81f65:0x56319fe3122ac3cd"
        i = 17 : LokacijeMatrix(i, 1) = "Novi Sad" : LokacijeMatrix(i, 2) = "Нови Сад" : LokacijeMatrix(i, 3) = "Novi Sad" : LokacijeMatrix(i, 4) = "Novi Sad" : LokacijeMatrix(i, 5) = "Нови Сад" : LokacijeMatrix(i, 7) = "Novi Sad"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Novi_Sad"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Novi+Sad/@45.2714514,19.849441,19800m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475b10613de93455:0xb6f7d683724fe28"
        i = 18 : LokacijeMatrix(i, 1) = "Sombor" : LokacijeMatrix(i, 2) = "Сомбор" : LokacijeMatrix(i, 3) = "Sombor" : LokacijeMatrix(i, 4) = "Sombor" : LokacijeMatrix(i, 5) = "Сомбор" : LokacijeMatrix(i, 7) = "Sombor"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Sombor"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Sombor/@45.7910102,19.1571092,39237m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475cb590d0545f03:0xe7cfa5c7aea6c69b"
        i = 19 : LokacijeMatrix(i, 1) = "Sremska Mitrovica" : LokacijeMatrix(i, 2) = "Сремска Митровица" : LokacijeMatrix(i, 3) = "Sremska Mitrovica" : LokacijeMatrix(i, 4) = "Sremska Mitrovica" : LokacijeMatrix(i, 5) = "Сремска Митровица" : LokacijeMatrix(i, 7) = "Sremska Mitrovica"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Sremska_Mitrovica"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Sremska+Mitrovica/@44.9772393,19.6301571,19903m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475ba51fe18361a5:0x2fda395139d908f"
        i = 20 : LokacijeMatrix(i, 1) = "Ćuprija" : LokacijeMatrix(i, 2) = "Ћуприја" : LokacijeMatrix(i, 3) = "Cuprija" : LokacijeMatrix(i, 4) = "Ćuprija" : LokacijeMatrix(i, 5) = "Ћуприја" : LokacijeMatrix(i, 7) = "Cuprija"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Cuprija"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/%C4%86uprija/@43.9321189,21.3959157,20262m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4756bf451d4d0011:0x22d95992c68c3da7"
        i = 21 : LokacijeMatrix(i, 1) = "Užice" : LokacijeMatrix(i, 2) = "Ужице" : LokacijeMatrix(i, 3) = "Uzice" : LokacijeMatrix(i, 4) = "Užice" : LokacijeMatrix(i, 5) = "Ужице" : LokacijeMatrix(i, 7) = "Uzice"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Uzice"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/U%C5%BEice/@43.8487604,19.8439693,10145m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4759d34266ef8b59:0x58e8ff863b5b6aab"
        i = 22 : LokacijeMatrix(i, 1) = "Čačak" : LokacijeMatrix(i, 2) = "Чачак" : LokacijeMatrix(i, 3) = "Cacak" : LokacijeMatrix(i, 4) = "Čačak" : LokacijeMatrix(i, 5) = "Чачак" : LokacijeMatrix(i, 7) = "Cacak"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Cacak"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/%C4%8Ca%C4%8Dak/@43.8892238,20.3614427,10138m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4757723fdaf79e2d:0x46460a390c51b8ce"
        ' Rows 1 to 22 follow Cyrillic alphabetical order. From this row on, entries are appended
        ' without sorting, so code that lists rows in index order will not show them
        ' alphabetically.
        i = 23 : LokacijeMatrix(i, 1) = "Gornji Milanovac" : LokacijeMatrix(i, 2) = "Горњи Милановац" : LokacijeMatrix(i, 3) = "Gornji Milanovac" : LokacijeMatrix(i, 4) = "Gornji Milanovac" : LokacijeMatrix(i, 5) = "Горњи Милановац" : LokacijeMatrix(i, 7) = "Gornji Milanovac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Gornji_Milanovac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Gornji+Milanovac/@44.0225484,20.4659843,10116m/data=!3m2!1e3!4b1!4m2!3m1!1s0x47576a659e384a67:0xdf422be0c46c9836"
        i = 24 : LokacijeMatrix(i, 1) = "Vrnjačka Banja" : LokacijeMatrix(i, 2) = "Врњачка Бања" : LokacijeMatrix(i, 3) = "Vrnjacka Banja" : LokacijeMatrix(i, 4) = "Vrnjačka Banja" : LokacijeMatrix(i, 5) = "Врњачка Бања" : LokacijeMatrix(i, 7) = "Vrnjacka Banja"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Vrnjacka_Banja"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Vrnja%C4%8Dka+Banja/@43.5943191,20.8852671,10188m/data=!3m2!1e3!4b1!4m2!3m1!1s0x47565788a91041e7:0x4220d2188040c675"
        i = 25 : LokacijeMatrix(i, 1) = "Divčibare" : LokacijeMatrix(i, 2) = "Дивчибаре" : LokacijeMatrix(i, 3) = "Divcibare" : LokacijeMatrix(i, 4) = "Divčibare" : LokacijeMatrix(i, 5) = "Дивчибаре" : LokacijeMatrix(i, 7) = "Divcibare"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Divcibare"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Div%C4%8Dibare/@44.1184589,19.970827,10099m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4759dda190b0d26b:0xe531773b6c217d4d"
        i = 26 : LokacijeMatrix(i, 1) = "Požarevac" : LokacijeMatrix(i, 2) = "Пожаревац" : LokacijeMatrix(i, 3) = "Pozarevac" : LokacijeMatrix(i, 4) = "Požarevac" : LokacijeMatrix(i, 5) = "Пожаревац" : LokacijeMatrix(i, 7) = "Pozarevac"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Pozarevac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Po%C5%BEarevac/@44.6172798,21.1617279,10014m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4750e05a86e74479:0xd131857e6e5d98ca"
        i = 27 : LokacijeMatrix(i, 1) = "Šabac" : LokacijeMatrix(i, 2) = "Шабац" : LokacijeMatrix(i, 3) = "Sabac" : LokacijeMatrix(i, 4) = "Šabac" : LokacijeMatrix(i, 5) = "Шабац" : LokacijeMatrix(i, 7) = "Sabac"
        ' Like Niš, this path and the map link below keep the leading diacritic in percent-encoded
        ' form. Column 3 and column 7 still hold the stripped spelling "Sabac".
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/%C5%A0abac"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/%C5%A0abac/@44.7686074,19.6799899,9988m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475bcae3dfdcb3cd:0x73a997a93228cdf2"
        i = 28 : LokacijeMatrix(i, 1) = "Šid" : LokacijeMatrix(i, 2) = "Шид" : LokacijeMatrix(i, 3) = "Sid" : LokacijeMatrix(i, 4) = "Šid" : LokacijeMatrix(i, 5) = "Шид" : LokacijeMatrix(i, 7) = "Sid"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/%C5%A0id"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Sid/@45.1497218,19.21085,19843m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475b83dcfb2bb425:0xeab992929d9f092e"
        i = 29 : LokacijeMatrix(i, 1) = "Bor" : LokacijeMatrix(i, 2) = "Бор" : LokacijeMatrix(i, 3) = "Bor" : LokacijeMatrix(i, 4) = "Bor" : LokacijeMatrix(i, 5) = "Бор" : LokacijeMatrix(i, 7) = "Bor"
        ' The encyclopedia path carries a disambiguation suffix, so a link could not be built from
        ' the name "Bor" in column 1 alone.
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Bor,_Serbia"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Bor/@44.074675,22.1011019,10107m/data=!3m1!1e3!4m2!3m1!1s0x4753f811b3354175:0x5db07b9e81f1b324"
        i = 30 : LokacijeMatrix(i, 1) = "Kuršumlija" : LokacijeMatrix(i, 2) = "Куршумлија" : LokacijeMatrix(i, 3) = "Kursumlija" : LokacijeMatrix(i, 4) = "Kuršumlija" : LokacijeMatrix(i, 5) = "Куршумлија" : LokacijeMatrix(i, 7) = "Kursumlija"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Kursumlija"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Kur%C5%A1umlija/@43.1378501,21.2842915,5133m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4755e337f49ea401:0xebb3cdab448974bf"
        i = 31 : LokacijeMatrix(i, 1) = "Novi Pazar" : LokacijeMatrix(i, 2) = "Нови Пазар" : LokacijeMatrix(i, 3) = "Novi Pazar" : LokacijeMatrix(i, 4) = "Novi Pazar" : LokacijeMatrix(i, 5) = "Нови Пазар" : LokacijeMatrix(i, 7) = "Novi Pazar"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Novi_Pazar"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Novi+Pazar/@43.1422333,20.5154229,10265m/data=!3m1!1e3!4m2!3m1!1s0x4756283de66eab45:0x2ea7623f36196cd8"
        i = 32 : LokacijeMatrix(i, 1) = "Sjenica" : LokacijeMatrix(i, 2) = "Сјеница" : LokacijeMatrix(i, 3) = "Sjenica" : LokacijeMatrix(i, 4) = "Sjenica" : LokacijeMatrix(i, 5) = "Сјеница" : LokacijeMatrix(i, 7) = "Sjenica"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Sjenica"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Sjenica/@43.2668263,20.0096654,10244m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4757de16791c62d9:0xfd17808eb8a8110b"
        i = 33 : LokacijeMatrix(i, 1) = "Vlasina" : LokacijeMatrix(i, 2) = "Власина" : LokacijeMatrix(i, 3) = "Vlasina" : LokacijeMatrix(i, 4) = "Vlasina" : LokacijeMatrix(i, 5) = "Власина" : LokacijeMatrix(i, 7) = "Vlasina"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Vlasina"
        ' The map link names the lake rather than a settlement, while columns 1 to 7 use the plain
        ' name Vlasina.
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Vlasina+Lake/@42.7112466,22.3443173,20673m/data=!3m1!1e3!4m2!3m1!1s0x13554c88859a2c9d:0x4bcb67a38f6c698b"
        i = 34 : LokacijeMatrix(i, 1) = "Pančevo" : LokacijeMatrix(i, 2) = "Панчево" : LokacijeMatrix(i, 3) = "Pancevo" : LokacijeMatrix(i, 4) = "Pančevo" : LokacijeMatrix(i, 5) = "Панчево" : LokacijeMatrix(i, 7) = "Pancevo"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Pancevo"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Pancevo/@44.8699012,20.6990791,19940m/data=!3m2!1e3!4b1!4m2!3m1!1s0x475a7edfdb24b6b1:0xff240110aa17676a"

        ' Row 35 is the last one filled, and rows 36 to 49 stay "" from the reset. Code that scans
        ' for the end of the list can stop at the first blank column 1. It must start at row 1,
        ' because row 0 is also blank and would end the scan at once.
        i = 35 : LokacijeMatrix(i, 1) = "Senta" : LokacijeMatrix(i, 2) = "Сента" : LokacijeMatrix(i, 3) = "Senta" : LokacijeMatrix(i, 4) = "Senta" : LokacijeMatrix(i, 5) = "Сента" : LokacijeMatrix(i, 7) = "Senta"
        WikipediaMatrix(i) = "https://en.wikipedia.org/wiki/Senta"
        GMapsMatrix(i) = "https://www.google.rs/maps/place/Senta/@45.9152933,20.0766617,19575m/data=!3m2!1e3!4b1!4m2!3m1!1s0x4744bfa8dc5544a7:0xa583407d12e20f55"
    End Sub
End Module
