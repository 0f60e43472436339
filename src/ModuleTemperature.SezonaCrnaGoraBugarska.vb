' Loads the heating-season climate figures for one location into shared module variables, then
' hands off to a temperature-matrix routine. Each routine assigns the fields in the same order:
' place name, heating-day count, season start and end, mean outdoor temperature of the season,
' degree-day total, heating days for each month 1 to 12, and Tkor. The matrix call always comes
' last. Every routine writes all twelve months and every other field, so the routine called most
' recently fully determines the shared state. Most places share SubBeogradTMatrix. Podgorica,
' Nikšić, Pljevlja and the four Bulgarian zones call their own matrix routines.
Partial Module ModuleTemperature


    ''' <summary>
    ''' Sets the Sremska Mitrovica figures. The values are kept in step with each other: the twelve
    ''' monthly counts add up to BrojDanaGrejanja, 31 + 28 + 31 + 15 + 19 + 30 + 31 = 185, so
    ''' changing one month means changing the total too.
    ''' </summary>
    Sub SubTemperatureSremskaMitrovica()
        Mesto = "Sremska Mitrovica"
        BrojDanaGrejanja = 185
        ' Read as day numbers in a 365-day year, 286 is 13 October and 105 is 15 April. That
        ' matches the 19 October days and 15 April days set below, and 365 − 286 + 1 + 105 = 185
        ' heating days.
        StartGrejanje = 286
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = 5.2
        ' Equals (20 − 5.2) × 185 = 14.8 × 185 = 2738, the same relation the Podgorica, Nikšić and
        ' Pljevlja routines compute in code instead of storing.
        BrojStepenDana = 2738
        ' February gets 28 days here and in every routine, so the monthly tables and the start and
        ' end day numbers assume a non-leap year.
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        ' Summer months are written as zero rather than skipped, so counts left in the shared
        ' array by a previously selected place are always overwritten.
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 19
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.784157
        ' Called only after every field above, Tkor included, is assigned, so whatever the matrix
        ' routine reads from them already belongs to this place.
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Ćuprija has the shortest season in this file, 163 days: 67 days from 26 October (day 299) to
    ''' year end, plus 96 days up to 6 April. The 2380 degree days are (20 − 5.4) × 163 = 2379.8,
    ''' rounded.
    ''' </summary>
    Sub SubTemperatureCuprija()
        Mesto = "Ćuprija"
        BrojDanaGrejanja = 163
        StartGrejanje = 299
        EndGrejanje = 96
        ProsecnaSpoljnaTempGrejneSezone = 5.4
        BrojStepenDana = 2380
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 6
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 6
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        ' Among the places routed to SubBeogradTMatrix, only Ćuprija and Burgas have a positive
        ' Tkor. All the others are negative.
        Tkor = 0.289595
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Užice: day 281 leaves 24 October days and day 116 gives 26 April days, so 85 + 116 = 201.
    ''' The degree days are exactly 15 × 201 = 3015.
    ''' </summary>
    Sub SubTemperatureUzice()
        Mesto = "Užice"
        BrojDanaGrejanja = 201
        StartGrejanje = 281
        EndGrejanje = 116
        ProsecnaSpoljnaTempGrejneSezone = 5
        BrojStepenDana = 3015
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 26
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 24
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -1.62345109
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Čačak: start 282 gives 23 October days and end 106 gives 16 April days, for 84 + 106 = 190.
    ''' The degree days are 14.5 × 190 = 2755.
    ''' </summary>
    Sub SubTemperatureCacak()
        Mesto = "Čačak"
        BrojDanaGrejanja = 190
        StartGrejanje = 282
        EndGrejanje = 106
        ProsecnaSpoljnaTempGrejneSezone = 5.5
        BrojStepenDana = 2755
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 16
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 23
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.692967
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Vrnjačka Banja: start 280 leaves 25 October days and end 108 gives 18 April days. Together
    ''' with the four full months from November through March, they total 194.
    ''' </summary>
    Sub SubTemperatureVrnjackaBanja()
        Mesto = "Vrnjačka Banja"
        BrojDanaGrejanja = 194
        StartGrejanje = 280
        EndGrejanje = 108
        ProsecnaSpoljnaTempGrejneSezone = 5.7
        BrojStepenDana = 2784
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 18
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 25
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.653045
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Gornji Milanovac: StartGrejanje 274 is the first day of October in a 365-day year, so all 31
    ''' October days count. That gives 92 days to year end, plus 116, for 208. (20 − 5.2) × 208 =
    ''' 3078.4 gives the stored 3078.
    ''' </summary>
    Sub SubTemperatureGornjiMilanovac()
        Mesto = "Gornji Milanovac"
        BrojDanaGrejanja = 208
        StartGrejanje = 274
        EndGrejanje = 116
        ProsecnaSpoljnaTempGrejneSezone = 5.2
        BrojStepenDana = 3078
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 26
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -1.7116
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Divčibare's season starts in September and ends in May, so months 9 and 5 are nonzero. Day
    ''' 257 leaves 17 September days and day 134 gives 14 May days: 17 + 31 + 30 + 31 + 90 + 30 + 14
    ''' = 243.
    ''' </summary>
    Sub SubTemperatureDivcibare()
        Mesto = "Divčibare"
        BrojDanaGrejanja = 243
        StartGrejanje = 257
        EndGrejanje = 134
        ProsecnaSpoljnaTempGrejneSezone = 4.2
        BrojStepenDana = 3839
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 14
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 17
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -4.137843
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Požarevac: day 288 leaves 17 October days and day 103 gives 13 April days, for 78 + 103 =
    ''' 181. (20 − 5.7) × 181 = 2588.3 gives the stored 2588.
    ''' </summary>
    Sub SubTemperaturePozarevac()
        Mesto = "Požarevac"
        BrojDanaGrejanja = 181
        StartGrejanje = 288
        EndGrejanje = 103
        ProsecnaSpoljnaTempGrejneSezone = 5.7
        BrojStepenDana = 2588
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 13
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 17
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.124516
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Pančevo: day 289 gives 16 October days and day 105 gives 15 April days, so 77 + 105 = 182.
    ''' (20 − 5.1) × 182 = 2711.8 rounds to 2712.
    ''' </summary>
    Sub SubTemperaturePancevo()
        Mesto = "Pančevo"
        BrojDanaGrejanja = 182
        StartGrejanje = 289
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = 5.1
        BrojStepenDana = 2712
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 16
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.7589
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Senta: day 284 leaves 21 October days and day 105 gives 15 April days, for 82 + 105 = 187.
    ''' (20 − 4.9) × 187 = 2823.7 rounds to 2824.
    ''' </summary>
    Sub SubTemperatureSenta()
        Mesto = "Senta"
        BrojDanaGrejanja = 187
        StartGrejanje = 284
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = 4.9
        BrojStepenDana = 2824
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 21
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -1.1697
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Šabac: every value, Tkor included, is identical to Požarevac, so the two selections leave
    ''' the same shared state apart from Mesto.
    ''' </summary>
    Sub SubTemperatureSabac()
        Mesto = "Šabac"
        BrojDanaGrejanja = 181
        StartGrejanje = 288
        EndGrejanje = 103
        ProsecnaSpoljnaTempGrejneSezone = 5.7
        BrojStepenDana = 2588
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 13
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 17
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.124516
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Šid: day 288 gives 17 October days and day 106 gives 16 April days, for 78 + 106 = 184. (20
    ''' − 5.4) × 184 = 2686.4 gives 2686.
    ''' </summary>
    Sub SubTemperatureSid()
        Mesto = "Šid"
        BrojDanaGrejanja = 184
        StartGrejanje = 288
        EndGrejanje = 106
        ProsecnaSpoljnaTempGrejneSezone = 5.4
        BrojStepenDana = 2686
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 16
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 17
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -0.538915
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Bor: day 281 leaves 24 October days and day 115 gives 25 April days, for 85 + 115 = 200. The
    ''' degree days are exactly (20 − 4.5) × 200 = 3100.
    ''' </summary>
    Sub SubTemperatureBor()
        Mesto = "Bor"
        BrojDanaGrejanja = 200
        StartGrejanje = 281
        EndGrejanje = 115
        ProsecnaSpoljnaTempGrejneSezone = 4.5
        BrojStepenDana = 3100
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 25
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 24
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -2.082456
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Kuršumlija: day 282 leaves 23 October days and day 114 gives 24 April days, so 84 + 114 =
    ''' 198 heating days.
    ''' </summary>
    Sub SubTemperatureKursumlija()
        Mesto = "Kuršumlija"
        BrojDanaGrejanja = 198
        StartGrejanje = 282
        EndGrejanje = 114
        ProsecnaSpoljnaTempGrejneSezone = 5.4
        BrojStepenDana = 2892
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 24
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 23
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -1.10154
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Novi Pazar: day 279 leaves 26 October days and day 116 gives 26 April days, so 87 + 116 =
    ''' 203.
    ''' </summary>
    Sub SubTemperatureNoviPazar()
        Mesto = "Novi Pazar"
        BrojDanaGrejanja = 203
        StartGrejanje = 279
        EndGrejanje = 116
        ProsecnaSpoljnaTempGrejneSezone = 4.7
        BrojStepenDana = 3100
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 26
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 26
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -2.00386
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Sjenica has the largest stored degree-day total (4133) and the most negative Tkor in this
    ''' file. Day 253 leaves 21 September days and day 138 gives 18 May days, for 113 + 138 = 251.
    ''' </summary>
    Sub SubTemperatureSjenica()
        Mesto = "Sjenica"
        BrojDanaGrejanja = 251
        StartGrejanje = 253
        EndGrejanje = 138
        ProsecnaSpoljnaTempGrejneSezone = 3.5
        BrojStepenDana = 4133
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 18
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 21
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -5.163983
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Vlasina has the longest season here, 257 days. Day 250 leaves 24 September days and day 141
    ''' gives 21 May days: 116 + 141 = 257.
    ''' </summary>
    Sub SubTemperatureVlasina()
        Mesto = "Vlasina"
        BrojDanaGrejanja = 257
        StartGrejanje = 250
        EndGrejanje = 141
        ProsecnaSpoljnaTempGrejneSezone = 4.3
        BrojStepenDana = 4044
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 21
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 24
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -4.60517
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Podgorica derives its degree days in code rather than storing a rounded figure: (20 − 8.904)
    ''' × 183 = 11.096 × 183 = 2030.568.
    ''' </summary>
    Sub SubTemperaturePodgorica()
        Mesto = "Podgorica"
        BrojDanaGrejanja = 183
        StartGrejanje = 288
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = 8.904
        ' Depends on the mean temperature and day count assigned just above. Moving this line
        ' before them would use whatever the previously selected place left in those fields.
        BrojStepenDana = (20 - ProsecnaSpoljnaTempGrejneSezone) * BrojDanaGrejanja
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 17
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        ' Tkor is 0 for Podgorica, Nikšić and Pljevlja, each of which uses its own matrix routine.
        ' The Bulgarian zones also use their own routines but keep a nonzero Tkor.
        Tkor = 0
        SubPodgoricaTMatrix()

    End Sub

    ''' <summary>
    ''' Nikšić's season reaches 2 days into both September and May: day 272 is 29 September and day
    ''' 122 is 2 May. That gives 94 + 122 = 216 days, and (20 − 6.2543) × 216 = 2969.0712 degree
    ''' days.
    ''' </summary>
    Sub SubTemperatureNiksic()
        Mesto = "Nikšić"
        BrojDanaGrejanja = 216
        StartGrejanje = 272
        EndGrejanje = 122
        ProsecnaSpoljnaTempGrejneSezone = 6.2543
        BrojStepenDana = (20 - ProsecnaSpoljnaTempGrejneSezone) * BrojDanaGrejanja
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 2
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 2
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0
        SubNiksicTMatrix()
    End Sub

    ''' <summary>
    ''' Pljevlja: day 253 leaves 21 September days and day 122 gives 2 May days, for 113 + 122 =
    ''' 235. The computed degree days are (20 − 3.428) × 235 = 16.572 × 235 = 3894.42.
    ''' </summary>
    Sub SubTemperaturePljevlja()
        Mesto = "Pljevlja"
        BrojDanaGrejanja = 235
        StartGrejanje = 253
        EndGrejanje = 122
        ProsecnaSpoljnaTempGrejneSezone = 3.428
        BrojStepenDana = (20 - ProsecnaSpoljnaTempGrejneSezone) * BrojDanaGrejanja
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 30
        DanaGrajanjaPoMesecima(5) = 2
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 21
        DanaGrajanjaPoMesecima(10) = 31
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0
        SubPljevljaTMatrix()
    End Sub

    ''' <summary>
    ''' In the Bulgarian entries, the stored degree days and mean temperature fit a base of 19
    ''' rather than 20: 19 − 2300 / 170 = 5.4706. Burgas still goes through SubBeogradTMatrix, with
    ''' day 296 leaving 9 October days and day 100 giving 10 April days.
    ''' </summary>
    Sub SubTemperatureBurgas()
        Mesto = "Burgas"
        BrojDanaGrejanja = 170
        StartGrejanje = 296
        EndGrejanje = 100
        ProsecnaSpoljnaTempGrejneSezone = 5.4706
        BrojStepenDana = 2300
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 10
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 9
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.0876
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Vidin: 19 − 2800 / 185 = 19 − 15.1351 = 3.8649. Day 288 and day 107 give 17 October and 17
    ''' April days, for 78 + 107 = 185.
    ''' </summary>
    Sub SubTemperatureVidin()
        Mesto = "Vidin"
        BrojDanaGrejanja = 185
        StartGrejanje = 288
        EndGrejanje = 107
        ProsecnaSpoljnaTempGrejneSezone = 3.8649
        BrojStepenDana = 2800
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 17
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 17
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = -2.1133
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Sofia: 19 − 2900 / 190 = 3.7368. Day 286 leaves 19 October days and day 110 gives 20 April
    ''' days, for 80 + 110 = 190.
    ''' </summary>
    Sub SubTemperatureSofia()
        Mesto = "Sofia"
        BrojDanaGrejanja = 190
        StartGrejanje = 286
        EndGrejanje = 110
        ProsecnaSpoljnaTempGrejneSezone = 3.7368
        BrojStepenDana = 2900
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
        Tkor = -2.442
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Zone 1 uses its own matrix routine. Day 294 leaves 11 October days and day 110 gives 20
    ''' April days, for 72 + 110 = 182. Its mean is 19 − 2400 / 182 = 5.8132.
    ''' </summary>
    Sub SubTemperatureBugarskaZona1()
        Mesto = "Zone 1"
        BrojDanaGrejanja = 182
        StartGrejanje = 294
        EndGrejanje = 110
        ProsecnaSpoljnaTempGrejneSezone = 5.8132
        BrojStepenDana = 2400
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 20
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 11
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.2324
        SubBugarskaZona1TMatrix()
    End Sub

    ''' <summary>
    ''' Zone 2: the same start as Zone 1 but ending on day 115, giving 25 April days and 72 + 115 =
    ''' 187. The mean is 19 − 2800 / 187 = 4.0267.
    ''' </summary>
    Sub SubTemperatureBugarskaZona2()
        Mesto = "Zone 2"
        BrojDanaGrejanja = 187
        StartGrejanje = 294
        EndGrejanje = 115
        ProsecnaSpoljnaTempGrejneSezone = 4.0267
        BrojStepenDana = 2800
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 25
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 11
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.1927
        SubBugarskaZona2TMatrix()
    End Sub

    ''' <summary>
    ''' Zone 3: day 296 leaves 9 October days and day 105 gives 15 April days, for 70 + 105 = 175.
    ''' The mean is 19 − 2600 / 175 = 4.1429.
    ''' </summary>
    Sub SubTemperatureBugarskaZona3()
        Mesto = "Zone 3"
        BrojDanaGrejanja = 175
        StartGrejanje = 296
        EndGrejanje = 105
        ProsecnaSpoljnaTempGrejneSezone = 4.1429
        BrojStepenDana = 2600
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 15
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 9
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.2748
        SubBugarskaZona3TMatrix()
    End Sub

    ''' <summary>
    ''' Zone 4: day 289 leaves 16 October days and day 113 gives 23 April days, for 77 + 113 = 190.
    ''' The mean is 19 − 2700 / 190 = 4.7895.
    ''' </summary>
    Sub SubTemperatureBugarskaZona4()
        Mesto = "Zone 4"
        BrojDanaGrejanja = 190
        StartGrejanje = 289
        EndGrejanje = 113
        ProsecnaSpoljnaTempGrejneSezone = 4.7895
        BrojStepenDana = 2700
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 23
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 16
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        Tkor = 0.2401
        SubBugarskaZona4TMatrix()
    End Sub


End Module
