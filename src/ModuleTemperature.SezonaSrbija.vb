' Loads fixed per-place climate tables into shared module-level variables that the rest of the
' module reads. Two kinds of routine are here. The SubFiE_ routines fill the twelve-entry FiE
' table and its label, source text and web address. The SubTemperature routines fill the
' heating-season figures and per-month heating-day counts, then call SubBeogradTMatrix last. Each
' call overwrites what the previous call of the same kind wrote, so the values in use belong to
' whichever place's routine ran most recently.
Partial Module ModuleTemperature

    ''' <summary>
    ''' Each SubFiE_ routine fills FiE from index 1 to 12 and leaves index 0 untouched. CDec turns
    ''' each Double literal into Decimal before storing it. In every routine the table is highest at
    ''' indices 1 and 12 and lowest around 7 and 8. These routines do not touch Mesto or the
    ''' heating-day table and do not call SubBeogradTMatrix, so FiE can be chosen for one place
    ''' while the temperature data comes from another.
    ''' </summary>
    Public Sub SubFiE_Krusevo()
        FiE(1) = CDec(84.4)
        FiE(2) = CDec(78.1)
        FiE(3) = CDec(69.9)
        FiE(4) = CDec(62)
        FiE(5) = CDec(55.5)
        FiE(6) = CDec(50)
        FiE(7) = CDec(45.3)
        FiE(8) = CDec(45.7)
        FiE(9) = CDec(52.5)
        FiE(10) = CDec(66)
        FiE(11) = CDec(80.3)
        FiE(12) = CDec(85)
        ' The label is stored separately from Mesto, so the FiE place is reported on its own even
        ' when it differs from the place chosen for temperatures.
        FiE_RefMesto = "Kruševo"
        ' The same source text, with a trailing space, is repeated in every SubFiE_ routine;
        ' anything that joins it to other text gets that space.
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        ' The web address differs between places only in its lat and lon query values, so it
        ' records which coordinates the table belongs to.
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.3667&lon=21.2333&submit=Submit"
    End Sub

    ''' <summary>
    ''' Kumanovo's values differ from every other table here, so this place has its own table rather
    ''' than sharing one.
    ''' </summary>
    Public Sub SubFiE_Kumanovo()
        FiE(1) = CDec(86.1)
        FiE(2) = CDec(80)
        FiE(3) = CDec(71.2)
        FiE(4) = CDec(64.3)
        FiE(5) = CDec(58.9)
        FiE(6) = CDec(54.7)
        FiE(7) = CDec(50.2)
        FiE(8) = CDec(49.5)
        FiE(9) = CDec(56.1)
        FiE(10) = CDec(69.4)
        FiE(11) = CDec(82.2)
        FiE(12) = CDec(86.2)
        FiE_RefMesto = "Kumanovo"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=42.1358&lon=21.7181&submit=Submit"
    End Sub

    ''' <summary>
    ''' Ohrid's twelve values are exactly the same as Struga's; changing one table without the other
    ''' makes the two places give different results.
    ''' </summary>
    Public Sub SubFiE_Ohrid()
        FiE(1) = CDec(81.9)
        FiE(2) = CDec(76.4)
        FiE(3) = CDec(69.5)
        FiE(4) = CDec(63)
        FiE(5) = CDec(56.4)
        FiE(6) = CDec(51.3)
        FiE(7) = CDec(45.4)
        FiE(8) = CDec(46.3)
        FiE(9) = CDec(54)
        FiE(10) = CDec(65.7)
        FiE(11) = CDec(79.1)
        FiE(12) = CDec(82.9)
        FiE_RefMesto = "Ohrid"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.1169&lon=20.8017&submit=Submit"
    End Sub

    ''' <summary>
    ''' Prilep's twelve values are exactly the same as Kruševo's, and only the label and web
    ''' coordinates differ between the two routines.
    ''' </summary>
    Public Sub SubFiE_Prilep()
        FiE(1) = CDec(84.4)
        FiE(2) = CDec(78.1)
        FiE(3) = CDec(69.9)
        FiE(4) = CDec(62)
        FiE(5) = CDec(55.5)
        FiE(6) = CDec(50)
        FiE(7) = CDec(45.3)
        FiE(8) = CDec(45.7)
        FiE(9) = CDec(52.5)
        FiE(10) = CDec(66)
        FiE(11) = CDec(80.3)
        FiE(12) = CDec(85)
        FiE_RefMesto = "Prilep"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.3444&lon=21.5528&submit=Submit"
    End Sub

    ''' <summary>
    ''' Same table as Ohrid; only FiE_RefMesto and the coordinates in FiE_web tell the two places
    ''' apart after the call.
    ''' </summary>
    Public Sub SubFiE_Struga()
        FiE(1) = CDec(81.9)
        FiE(2) = CDec(76.4)
        FiE(3) = CDec(69.5)
        FiE(4) = CDec(63)
        FiE(5) = CDec(56.4)
        FiE(6) = CDec(51.3)
        FiE(7) = CDec(45.4)
        FiE(8) = CDec(46.3)
        FiE(9) = CDec(54)
        FiE(10) = CDec(65.7)
        FiE(11) = CDec(79.1)
        FiE(12) = CDec(82.9)
        FiE_RefMesto = "Struga"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.1775&lon=20.6789&submit=Submit"
    End Sub

    ''' <summary>
    ''' Strumica shares its twelve values with Štip, so an edit to one should be weighed against the
    ''' other.
    ''' </summary>
    Public Sub SubFiE_Strumica()
        FiE(1) = CDec(83.1)
        FiE(2) = CDec(76.1)
        FiE(3) = CDec(66.9)
        FiE(4) = CDec(57.8)
        FiE(5) = CDec(52.2)
        FiE(6) = CDec(47.5)
        FiE(7) = CDec(43.7)
        FiE(8) = CDec(44.2)
        FiE(9) = CDec(49.8)
        FiE(10) = CDec(63.4)
        FiE(11) = CDec(78)
        FiE(12) = CDec(83.6)
        FiE_RefMesto = "Strumica"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.4333&lon=22.6333&submit=Submit"
    End Sub

    ''' <summary>
    ''' Tetovo has the highest minimum of all the tables here, 50.5 at index 8.
    ''' </summary>
    Public Sub SubFiE_Tetovo()
        FiE(1) = CDec(85.6)
        FiE(2) = CDec(80.2)
        FiE(3) = CDec(72.7)
        FiE(4) = CDec(67)
        FiE(5) = CDec(61.1)
        FiE(6) = CDec(56.4)
        FiE(7) = CDec(50.9)
        FiE(8) = CDec(50.5)
        FiE(9) = CDec(58.5)
        FiE(10) = CDec(71.2)
        FiE(11) = CDec(83.1)
        FiE(12) = CDec(86.1)
        FiE_RefMesto = "Tetovo"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=42&lon=20.9667&submit=Submit"
    End Sub

    ''' <summary>
    ''' Identical to the Strumica table; the Š in the label is a non-ASCII character, so the label
    ''' relies on the string being kept as Unicode.
    ''' </summary>
    Public Sub SubFiE_Stip()
        FiE(1) = CDec(83.1)
        FiE(2) = CDec(76.1)
        FiE(3) = CDec(66.9)
        FiE(4) = CDec(57.8)
        FiE(5) = CDec(52.2)
        FiE(6) = CDec(47.5)
        FiE(7) = CDec(43.7)
        FiE(8) = CDec(44.2)
        FiE(9) = CDec(49.8)
        FiE(10) = CDec(63.4)
        FiE(11) = CDec(78)
        FiE(12) = CDec(83.6)
        FiE_RefMesto = "Štip"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.7375&lon=22.1936&submit=Submit"
    End Sub

    ''' <summary>
    ''' Every SubTemperature routine follows the same order: the place name, then the season
    ''' figures, then the twelve month counts, then Tkor, and finally SubBeogradTMatrix. All
    ''' assignments come before the call, so whatever that routine reads from these variables
    ''' already belongs to the current place. Calling it before the assignments would mix in values
    ''' from the place loaded earlier.
    ''' </summary>
    Public Sub SubTemperatureValjevo()
        Mesto = "Valjevo"
        ' The three season figures agree as day numbers in a 365-day year. Days 282 to 365 give 84
        ' days, and days 1 to 108 give 108 more, so the total is 192. The season wraps past the
        ' year end, so StartGrejanje is larger than EndGrejanje.
        BrojDanaGrejanja = 192
        StartGrejanje = 282
        EndGrejanje = 108
        ' Worked number: 192 days × (20 − 5.5) = 2784, the BrojStepenDana value on the next line.
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.5)
        BrojStepenDana = CDec(2784)

        ' Month counts are stored from index 1 (January) to 12 (December), with February fixed at
        ' 28. Here they sum to 192, which matches BrojDanaGrejanja. April's 18 equals day 108
        ' minus the 90 days of January to March. October's 23 covers day 282 (October 9) through
        ' October 31. The counts must stay consistent with the start and end days when either is
        ' changed.
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 18
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 23
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        ' Tkor is a per-place value with no fixed sign across these routines; it is set just
        ' before SubBeogradTMatrix runs, so it is in place for that call.
        Tkor = CDec(-0.766883)
        ' Runs last, after every shared variable for Valjevo has been assigned.
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 291 to 365 give 75, and with days 1 to 107 the total is 182. The month counts agree:
    ''' April 17 (107 − 90) and October 14 (from day 291, October 18).
    ''' </summary>
    Public Sub SubTemperatureVranje()

        Mesto = "Vranje"
        BrojDanaGrejanja = 182
        StartGrejanje = 291
        EndGrejanje = 107
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.3)
        BrojStepenDana = CDec(2675)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 17
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 14
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-0.558515)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 292 to 365 give 74, plus 105 more, which makes 179. The month counts are April 15 and
    ''' October 13, with all other heating months full.
    ''' </summary>
    Public Sub SubTemperatureKragujevac()

        Mesto = "Kragujevac"
        BrojDanaGrejanja = 179
        StartGrejanje = 292
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.5)
        BrojStepenDana = CDec(2610)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 13
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-0.319382)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 286 to 365 give 80, plus 112 more, which makes 192. The months agree with April 22 (112
    ''' − 90) and October 19 (from October 13).
    ''' </summary>
    Public Sub SubTemperatureZajecar()

        Mesto = "Zaječar"
        BrojDanaGrejanja = 192
        StartGrejanje = 286
        EndGrejanje = 112
        ProsecnaSpoljnaTempGrejneSezone = CDec(5)
        BrojStepenDana = CDec(2880)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 22
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 19
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-1.2603399)
        SubBeogradTMatrix()
    End Sub


    ''' <summary>
    ''' Zlatibor's season starts in September rather than October. Days 259 to 365 give 107, plus
    ''' 132 more, which makes 239. This is why month 9 holds 15 days (September 16 to 30) and month
    ''' 5 holds 12 (132 − 120).
    ''' </summary>
    Public Sub SubTemperatureZlatibor()

        Mesto = "Zlatibor"
        BrojDanaGrejanja = 239
        StartGrejanje = 259
        EndGrejanje = 132
        ProsecnaSpoljnaTempGrejneSezone = CDec(4.4)
        BrojStepenDana = CDec(3728)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 12
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 15
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-3.773756)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 301 to 365 give 65, plus 94 more, which makes 159. April and October each get only 4
    ''' days, the shortest season among these routines.
    ''' </summary>
    Public Sub SubTemperatureKocani()

        ' This name is written in Cyrillic script, unlike the Latin names in the other routines,
        ' so any comparison against Mesto has to use this exact text.
        Mesto = "Кочани"
        BrojDanaGrejanja = 159
        StartGrejanje = 301
        EndGrejanje = 94
        ' Worked number: 159 × (20 − 5.717) ≈ 2271, the degree-day value set next.
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.717)
        BrojStepenDana = CDec(2271)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 4
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 4
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(0.7608)
        SubBeogradTMatrix()
    End Sub


    ''' <summary>
    ''' Kopaonik's season spans almost the whole year, starting on day 225 and ending on day 170.
    ''' Days 225 to 365 give 141, plus 170 more, which makes 311. Only days 171 to 224 (54 days, 365
    ''' − 311) fall outside it. That is why June and August both hold 19 days while July is 0.
    ''' </summary>
    Public Sub SubTemperatureKopaonik()

        Mesto = "Kopaonik"
        BrojDanaGrejanja = 311
        StartGrejanje = 225
        EndGrejanje = 170
        ProsecnaSpoljnaTempGrejneSezone = CDec(2.8)
        BrojStepenDana = CDec(5349)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 31
        DanaGrajanjaPoMesecima(6) = 19
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 19
        DanaGrajanjaPoMesecima(9) = 30
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-8.1524482)
        SubBeogradTMatrix()
    End Sub


    ''' <summary>
    ''' Days 287 to 365 give 79, plus 105 more, which makes 184. The months agree with April 15 and
    ''' October 18 (from October 14).
    ''' </summary>
    Public Sub SubTemperatureBecej()

        Mesto = "Bečej"
        BrojDanaGrejanja = 184
        StartGrejanje = 287
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = CDec(4.8)
        BrojStepenDana = CDec(2797)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 18
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-1.141983)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 287 to 365 give 79, plus 101 more, which makes 180; April therefore holds 11 days.
    ''' </summary>
    Public Sub SubTemperatureVrsac()

        Mesto = "Vršac"
        BrojDanaGrejanja = 180
        StartGrejanje = 287
        EndGrejanje = 101
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.8)
        BrojStepenDana = CDec(2556)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12 : 180 dana
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 11
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 18
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(0.00551926)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 287 to 365 give 79, plus 103 more, which makes 182. The month counts are April 13 and
    ''' October 18.
    ''' </summary>
    Public Sub SubTemperatureZrenjanin()

        Mesto = "Zrenjanin"
        BrojDanaGrejanja = 182
        StartGrejanje = 287
        EndGrejanje = 103
        ProsecnaSpoljnaTempGrejneSezone = CDec(4.9)
        BrojStepenDana = CDec(2478)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 13
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 18
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-0.967151)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 287 to 365 give 79, plus 104 more, which makes 183. The month counts are April 14 and
    ''' October 18.
    ''' </summary>
    Public Sub SubTemperatureKikinda()

        Mesto = "Kikinda"
        BrojDanaGrejanja = 183
        StartGrejanje = 287
        EndGrejanje = 104
        ProsecnaSpoljnaTempGrejneSezone = CDec(4.9)
        BrojStepenDana = CDec(2763)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 14
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 18
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-1.004303)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Kraljevo has the same start, end, day count and month table as Vršac; only the name, average
    ''' temperature, degree-days and Tkor differ.
    ''' </summary>
    Public Sub SubTemperatureKraljevo()

        Mesto = "Kraljevo"
        BrojDanaGrejanja = 180
        StartGrejanje = 287
        EndGrejanje = 101
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.4)
        BrojStepenDana = CDec(2628)


        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12 : 180 dana
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 11
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 18
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31


        Tkor = CDec(-0.3944802)

        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 287 to 365 give 79, plus 104 more, which makes 183. The month table is the same as
    ''' Kikinda's.
    ''' </summary>
    Public Sub SubTemperatureKrusevac()

        Mesto = "Kruševac"
        BrojDanaGrejanja = 183
        StartGrejanje = 287
        EndGrejanje = 104
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.5)
        BrojStepenDana = CDec(2654)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 14
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 18
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-0.404303)
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Days 291 to 365 give 75, plus 106 more, which makes 181. The month counts are April 16 and
    ''' October 14.
    ''' </summary>
    Public Sub SubTemperatureLeskovac()

        Mesto = "Leskovac"
        BrojDanaGrejanja = 181
        StartGrejanje = 291
        EndGrejanje = 106
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.5)
        BrojStepenDana = CDec(2625)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 16
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 14
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-0.31796)
        SubBeogradTMatrix()

    End Sub

    ''' <summary>
    ''' Days 291 to 365 give 75, plus 104 more, which makes 179. April and October each hold 14
    ''' days.
    ''' </summary>
    Public Sub SubTemperatureNis()

        Mesto = "Niš"
        BrojDanaGrejanja = 179
        StartGrejanje = 291
        EndGrejanje = 104
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.4)
        BrojStepenDana = CDec(2613)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 14
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 14
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-0.338516)
        SubBeogradTMatrix()

    End Sub

    ''' <summary>
    ''' Days 290 to 365 give 76, plus 105 more, which makes 181. The counts are April 15 and October
    ''' 15 (from October 17).
    ''' </summary>
    Public Sub SubTemperatureNoviSad()

        Mesto = "Novi Sad"
        BrojDanaGrejanja = 181
        StartGrejanje = 290
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = CDec(5.2)
        BrojStepenDana = CDec(2679)


        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 15
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31


        Tkor = CDec(-0.6181402)

        SubBeogradTMatrix()

    End Sub

    ''' <summary>
    ''' Days 286 to 365 give 80, plus 110 more, which makes 190. The month counts are April 20 (110
    ''' − 90) and October 19.
    ''' </summary>
    Public Sub SubTemperatureSombor()

        Mesto = "Sombor"
        BrojDanaGrejanja = 190
        StartGrejanje = 286
        EndGrejanje = 110

        ' Worked number: 190 × (20 − 5) = 2850, the degree-day value set next.
        ProsecnaSpoljnaTempGrejneSezone = CDec(5)
        BrojStepenDana = CDec(2850)

        '***mesec       1  2  3  4  5  6  7  8  9  10  11  12
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 20
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 19
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31

        Tkor = CDec(-1.17876)

        ' As in every routine above, this call comes only after Tkor and the month table are set
        ' for Sombor.
        SubBeogradTMatrix()
    End Sub

End Module
