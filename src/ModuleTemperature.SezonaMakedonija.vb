' Each public Sub loads one selectable location's values into module-level fields shared with the
' rest of the program: Mesto, the day numbers StartGrejanje and EndGrejanje, BrojDanaGrejanja,
' ProsecnaSpoljnaTempGrejneSezone, BrojStepenDana, the twelve DanaGrajanjaPoMesecima entries and
' Tkor. The Subs take no arguments and return nothing. A caller picks a location by calling one of
' them and then reads the fields, which keep those values until another Sub here runs. Every Sub
' assigns the same fields and all twelve month entries, so each call fully replaces the previous
' location. Each Sub then calls a routine that fills a T matrix: five zones have their own
' routine, Berovo uses SubNiksicTMatrix, and the other eighteen share SubBeogradTMatrix.
Partial Module ModuleTemperature

    Public Sub SubTemperatureBugarskaZona5()
        ' StartGrejanje and EndGrejanje act as day-of-year numbers in a 365-day year. Days 298
        ' through 365 give 68 days, and days 1 through 109 add 109, for a total of 177, which
        ' equals BrojDanaGrejanja. If any one of these three changes, the other two and the month
        ' counts must change with it.
        Mesto = "Zone 5" : BrojDanaGrejanja = 177 : StartGrejanje = 298 : EndGrejanje = 109 : ProsecnaSpoljnaTempGrejneSezone = 6.0056 : BrojStepenDana = 2300
        ' Index 0 is never assigned, so months run 1 to 12. February is always 28, so leap years
        ' are not represented. April's 19 is EndGrejanje 109 minus the 90 days of January through
        ' March.
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 19 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        ' October's 7 is 304 (31 October as a day number) minus StartGrejanje 298, plus 1. The
        ' twelve entries sum to 177, matching BrojDanaGrejanja. Months 5 to 9 are written as
        ' explicit zeros, so no count from a previously selected location survives.
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 7 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        ' Tkor is a fixed per-location value. Across this file it runs from -3.9904 to 1.8291, so
        ' it can be negative.
        Tkor = 0.2068
        ' The matrix routine runs last, so every shared field already holds this zone's values
        ' when it starts.
        Call SubBugarskaZona5TMatrix()
    End Sub
    Public Sub SubTemperatureBugarskaZona6()
        ' Start 297 gives October 304 − 297 + 1 = 8 days, and End 96 gives April 96 − 90 = 6.
        ' Adding 90 for January to March and 61 for November and December gives 90 + 6 + 8 + 61 =
        ' 165.
        Mesto = "Zone 6" : BrojDanaGrejanja = 165 : StartGrejanje = 297 : EndGrejanje = 96 : ProsecnaSpoljnaTempGrejneSezone = 4.4545 : BrojStepenDana = 2400
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 6 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 8 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.2167
        Call SubBugarskaZona6TMatrix()
    End Sub
    Public Sub SubTemperatureBugarskaZona7()
        ' This is the longest zone entry: 365 − 288 + 1 = 78 days at the year's end plus 113 at
        ' its start make 191.
        Mesto = "Zone 7" : BrojDanaGrejanja = 191 : StartGrejanje = 288 : EndGrejanje = 113 : ProsecnaSpoljnaTempGrejneSezone = 3.8168 : BrojStepenDana = 2900
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 23 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 17 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.183
        Call SubBugarskaZona7TMatrix()
    End Sub
    Public Sub SubTemperatureBugarskaZona8()
        ' Start 301 leaves 4 October days, and End 96 leaves 6 April days, so the total is 90 + 6
        ' + 4 + 61 = 161.
        Mesto = "Zone 8" : BrojDanaGrejanja = 161 : StartGrejanje = 301 : EndGrejanje = 96 : ProsecnaSpoljnaTempGrejneSezone = 4.7143 : BrojStepenDana = 2300
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 6 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 4 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.1827
        Call SubBugarskaZona8TMatrix()
    End Sub
    Public Sub SubTemperatureBugarskaZona9()
        ' Apart from its own temperature, BrojStepenDana and Tkor values, this entry differs from
        ' Zone 8 only by EndGrejanje 95. That removes one day from April (6 to 5) and from
        ' BrojDanaGrejanja (161 to 160).
        Mesto = "Zone 9" : BrojDanaGrejanja = 160 : StartGrejanje = 301 : EndGrejanje = 95 : ProsecnaSpoljnaTempGrejneSezone = 5.875 : BrojStepenDana = 2100
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 5 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 4 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.1542
        Call SubBugarskaZona9TMatrix()
    End Sub
    Public Sub SubTemperatureBerovo()
        ' StartGrejanje 271 falls in September (days 244 to 273), so September gets 273 − 271 + 1
        ' = 3 days and October all 31. EndGrejanje 124 is past April's end (day 120), so May gets
        ' 4. The town entries fit BrojStepenDana ≈ BrojDanaGrejanja × (20 −
        ' ProsecnaSpoljnaTempGrejneSezone), here 219 × 13.3882 ≈ 2932. The zone entries above do
        ' not fit it: for Zone 5, 177 × 13.9944 ≈ 2477, not 2300.
        Mesto = "Берово" : BrojDanaGrejanja = 219 : StartGrejanje = 271 : EndGrejanje = 124 : ProsecnaSpoljnaTempGrejneSezone = 6.6118 : BrojStepenDana = 2932
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 30 : DanaGrajanjaPoMesecima(5) = 4 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 3 : DanaGrajanjaPoMesecima(10) = 31 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.2536
        ' No other entry in this file calls SubNiksicTMatrix, while eighteen call
        ' SubBeogradTMatrix. Any change to a shared matrix routine reaches every location that
        ' calls it.
        Call SubNiksicTMatrix()
    End Sub
    Public Sub SubTemperatureBitola()
        Mesto = "Битола" : BrojDanaGrejanja = 182 : StartGrejanje = 291 : EndGrejanje = 107 : ProsecnaSpoljnaTempGrejneSezone = 5.522 : BrojStepenDana = 2635
        ' April's 17 is 107 − 90, and October's 14 is 304 − 291 + 1. Together with 90 and 61 these
        ' give 182.
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 17 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 14 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.3365
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureVeles()
        ' The 2 April days and 5 October days make this one of the shortest seasons here: 90 + 2 +
        ' 5 + 61 = 158.
        Mesto = "Велес" : BrojDanaGrejanja = 158 : StartGrejanje = 300 : EndGrejanje = 92 : ProsecnaSpoljnaTempGrejneSezone = 5.424 : BrojStepenDana = 2303
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 2 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 5 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.5031
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureGevgelija()
        ' StartGrejanje 305 is 1 November, so October gets 0 and the season's end-of-year part is
        ' exactly November plus December: 61 + 95 = 156. The product rule gives 156 × 13.323 ≈
        ' 2078.4 against the stored 2080, so the stored values are not recomputed from one another
        ' anywhere in this file.
        Mesto = "Гевгелија" : BrojDanaGrejanja = 156 : StartGrejanje = 305 : EndGrejanje = 95 : ProsecnaSpoljnaTempGrejneSezone = 6.677 : BrojStepenDana = 2080
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 5 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 0 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        ' This is the largest Tkor in the file; most other towns have values near zero or below
        ' it.
        Tkor = 1.8291
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureGostivar()
        Mesto = "Гостивар" : BrojDanaGrejanja = 178 : StartGrejanje = 290 : EndGrejanje = 102 : ProsecnaSpoljnaTempGrejneSezone = 4.674 : BrojStepenDana = 2728
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 12 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 15 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        ' Tkor is negative here while the matrix routine is the same one Veles and Gevgelija use
        ' with positive values. The routine choice and Tkor vary independently.
        Tkor = -1.0287
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureDemirKapija()
        ' Start 297 and End 98 give 8 days in both October and April, so the season is symmetric
        ' around the year boundary: 90 + 8 + 8 + 61 = 167.
        Mesto = "Демир Капија" : BrojDanaGrejanja = 167 : StartGrejanje = 297 : EndGrejanje = 98 : ProsecnaSpoljnaTempGrejneSezone = 6.5808 : BrojStepenDana = 2241
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 8 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 8 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 1.315
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureKicevo()
        ' Kicevo and Prilep share every day field (179, 292, 105 and the same months) but differ
        ' in ProsecnaSpoljnaTempGrejneSezone, BrojStepenDana and Tkor. The day counts alone
        ' therefore do not identify a location.
        Mesto = "Кичево" : BrojDanaGrejanja = 179 : StartGrejanje = 292 : EndGrejanje = 105 : ProsecnaSpoljnaTempGrejneSezone = 5.3 : BrojStepenDana = 2632
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 15 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 13 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.445
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureKrivaPalanka()
        ' Start 288 gives 17 October days and End 105 gives 15 April days: 90 + 15 + 17 + 61 =
        ' 183.
        Mesto = "Крива Паланка" : BrojDanaGrejanja = 183 : StartGrejanje = 288 : EndGrejanje = 105 : ProsecnaSpoljnaTempGrejneSezone = 4.9344 : BrojStepenDana = 2757
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 15 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 17 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.9658
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureKrusevo()
        ' This is the longest season in the file. It starts in September (273 − 261 + 1 = 13 days)
        ' and ends in May (127 − 120 = 7), so nine months are non-zero. It also has the largest
        ' BrojStepenDana (232 × 16.099 ≈ 3735) and the smallest Tkor.
        Mesto = "Крушево" : BrojDanaGrejanja = 232 : StartGrejanje = 261 : EndGrejanje = 127 : ProsecnaSpoljnaTempGrejneSezone = 3.901 : BrojStepenDana = 3735
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 30 : DanaGrajanjaPoMesecima(5) = 7 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 13 : DanaGrajanjaPoMesecima(10) = 31 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -3.9904
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureKumanovo()
        ' Start 295 gives 10 October days and End 97 gives 7 April days: 90 + 7 + 10 + 61 = 168.
        Mesto = "Куманово" : BrojDanaGrejanja = 168 : StartGrejanje = 295 : EndGrejanje = 97 : ProsecnaSpoljnaTempGrejneSezone = 4.8095 : BrojStepenDana = 2552
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 7 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 10 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.499
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureOhrid()
        ' End 100 gives 10 April days and Start 291 gives 14 October days, so the total is 175.
        Mesto = "Охрид" : BrojDanaGrejanja = 175 : StartGrejanje = 291 : EndGrejanje = 100 : ProsecnaSpoljnaTempGrejneSezone = 5.7086 : BrojStepenDana = 2501
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 10 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 14 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.1225
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperaturePrilep()
        Mesto = "Прилеп" : BrojDanaGrejanja = 179 : StartGrejanje = 292 : EndGrejanje = 105 : ProsecnaSpoljnaTempGrejneSezone = 5.3128 : BrojStepenDana = 2629
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 15 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 13 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.4256
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureSkopje()
        ' Start 296 and End 99 give 9 days each in October and April: 90 + 9 + 9 + 61 = 169.
        Mesto = "Скопје" : BrojDanaGrejanja = 169 : StartGrejanje = 296 : EndGrejanje = 99 : ProsecnaSpoljnaTempGrejneSezone = 4.9941 : BrojStepenDana = 2536
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 9 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 9 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.35
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureStruga()
        ' End 104 gives April 14 and Start 291 gives October 14, matching Bitola's October count
        ' with a shorter April.
        Mesto = "Струга" : BrojDanaGrejanja = 179 : StartGrejanje = 291 : EndGrejanje = 104 : ProsecnaSpoljnaTempGrejneSezone = 5.274 : BrojStepenDana = 2636
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 14 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 14 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.4642
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureStrumica()
        ' Start 298 and End 97 give 7 days each in October and April, for 165 in total, the same
        ' total as Zone 6 with a different split.
        Mesto = "Струмица" : BrojDanaGrejanja = 165 : StartGrejanje = 298 : EndGrejanje = 97 : ProsecnaSpoljnaTempGrejneSezone = 5.6727 : BrojStepenDana = 2364
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 7 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 7 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.4847
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureStip()
        ' This entry has the same Start 300 as Veles but one more day at each end of the season
        ' (End 95): 90 + 5 + 5 + 61 = 161.
        Mesto = "Штип" : BrojDanaGrejanja = 161 : StartGrejanje = 300 : EndGrejanje = 95 : ProsecnaSpoljnaTempGrejneSezone = 5.1677 : BrojStepenDana = 2388
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 5 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 5 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.1346
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureTetovo()
        ' October gets 14 and April 8, so the season is not symmetric: 90 + 8 + 14 + 61 = 173.
        Mesto = "Тетово" : BrojDanaGrejanja = 173 : StartGrejanje = 291 : EndGrejanje = 98 : ProsecnaSpoljnaTempGrejneSezone = 4.6127 : BrojStepenDana = 2662
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 8 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 14 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.9
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureTimisoara()
        ' The non-ASCII characters in this name, like the Cyrillic names above, must survive the
        ' source file's encoding. This entry shares every day field with the next one; only the
        ' temperature, BrojStepenDana (190 × 16.737 ≈ 3180) and Tkor differ.
        Mesto = "Timişoara" : BrojDanaGrejanja = 190 : StartGrejanje = 286 : EndGrejanje = 110 : ProsecnaSpoljnaTempGrejneSezone = 3.263 : BrojStepenDana = 3180
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 20 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 19 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -2.915
        Call SubBeogradTMatrix()
    End Sub
    Public Sub SubTemperatureBucurest()
        ' For this entry the product rule gives 190 × 16.684 ≈ 3170, matching the stored value.
        Mesto = "Bucureşti" : BrojDanaGrejanja = 190 : StartGrejanje = 286 : EndGrejanje = 110 : ProsecnaSpoljnaTempGrejneSezone = 3.316 : BrojStepenDana = 3170
        DanaGrajanjaPoMesecima(1) = 31 : DanaGrajanjaPoMesecima(2) = 28 : DanaGrajanjaPoMesecima(3) = 31 : DanaGrajanjaPoMesecima(4) = 20 : DanaGrajanjaPoMesecima(5) = 0 : DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0 : DanaGrajanjaPoMesecima(8) = 0 : DanaGrajanjaPoMesecima(9) = 0 : DanaGrajanjaPoMesecima(10) = 19 : DanaGrajanjaPoMesecima(11) = 30 : DanaGrajanjaPoMesecima(12) = 31
        Tkor = -2.863
        ' This is the last entry. Like the other town entries, it sets all fields before reaching
        ' the shared SubBeogradTMatrix call.
        Call SubBeogradTMatrix()
    End Sub

End Module
