' Holds climate data for 36 Albanian towns and loads the values of one chosen town into shared
' module variables. SubLokacijeAlbanije must run first. It resets the parallel arrays and fills
' indices 1 to 36, then copies each town name into the language columns of LokacijeMatrix.
' SubLokacijeAlbanijaData then takes a town index and copies that town's zone and climate figures
' into the shared variables. It derives the day heating starts, the day it ends and each month's
' heating share, recomputes degree-days from the indoor design temperature, and refreshes FormL1.
Partial Module ModulePodaci
    ' PODACI PO MESTIMA U ALBANIJI
    Public KlimatskaZona As String

    'LOKACIJE ALBANIJA


   Sub SubLokacijeAlbanije()
        ' Clears all 50 rows so that names, links and map entries from an earlier load do not
        ' remain. After the copy at the end, columns 0 and 9 of LokacijeMatrix are still empty.
        Dim i, j As Integer
        For i = 0 To 49
            For j = 0 To 9
                LokacijeMatrix(i, j) = ""
            Next
            WikipediaMatrix(i) = ""
            GMapsMatrix(i) = ""
        Next

        ' Index 0 is reset but never filled, and rows 37 to 49 stay empty, so only IDs 1 to 36
        ' give a town.
        For i = 0 To 49
            Location(i) = ""
            Zona(i) = ""
            Te(i) = 0
            HDD(i) = 0
            Ta(i) = 0
            HD(i) = 0
        Next


        ' Each town uses one index across the parallel arrays. Te feeds Tprojektna, HDD feeds
        ' BrojStepenDanaGrejanja, Ta feeds TprosecnaGrejnogPerioda and HD feeds BrojDanaGrejanja
        ' when the town is loaded. Zona holds the zone letter, which is A, B or C here.
        i = 1
        Location(i) = "Ballsh"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2115
        Ta(i) = 10.884
        HD(i) = 232

        i = 2
        Location(i) = "B.Curri"
        Zona(i) = "C"
        Te(i) = -9
        HDD(i) = 3235
        Ta(i) = 7.383
        HD(i) = 256.4

        i = 3
        Location(i) = "Berat"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2110
        Ta(i) = 10.811
        HD(i) = 229.6



        i = 4
        Location(i) = "Bilisht"
        Zona(i) = "C"
        Te(i) = -11
        HDD(i) = 3570
        Ta(i) = 7.103
        HD(i) = 276.8

        i = 5
        Location(i) = "Burrel"
        Zona(i) = "C"
        Te(i) = -6
        HDD(i) = 2628
        Ta(i) = 9.334
        HD(i) = 246.4


        i = 6
        Location(i) = "Cërrik"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2169
        Ta(i) = 10.351
        HD(i) = 224.8

        i = 7
        Location(i) = "Çorovode"
        Zona(i) = "B"
        Te(i) = -2
        HDD(i) = 2344
        Ta(i) = 10.168
        HD(i) = 238.4

        i = 8
        Location(i) = "Durrës"
        Zona(i) = "B"
        Te(i) = 1
        HDD(i) = 1797
        Ta(i) = 11.876
        HD(i) = 221.2


        i = 9
        Location(i) = "Elbasan"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2113
        Ta(i) = 10.829
        HD(i) = 230.4

        i = 10
        Location(i) = "Erseke"
        Zona(i) = "C"
        Te(i) = -9
        HDD(i) = 3599
        Ta(i) = 7.183
        HD(i) = 280.8

        i = 11
        Location(i) = "Fier"
        Zona(i) = "B"
        Te(i) = 0
        HDD(i) = 2055
        Ta(i) = 11.173
        HD(i) = 232.8


        i = 12
        Location(i) = "Gjirokastër"
        Zona(i) = "B"
        Te(i) = -3
        HDD(i) = 2361
        Ta(i) = 9.962
        HD(i) = 235.2

        i = 13
        Location(i) = "Gramsh"
        Zona(i) = "B"
        Te(i) = -2
        HDD(i) = 2245
        Ta(i) = 10.39
        HD(i) = 233.6

        i = 14
        Location(i) = "Himarë"
        Zona(i) = "B"
        Te(i) = 1
        HDD(i) = 1532
        Ta(i) = 12.841
        HD(i) = 214


        i = 15
        Location(i) = "Kavajë"
        Zona(i) = "B"
        Te(i) = 0
        HDD(i) = 2134
        Ta(i) = 11.003
        HD(i) = 237.2

        i = 16
        Location(i) = "Konispol"
        Zona(i) = "B"
        Te(i) = 1
        HDD(i) = 2089
        Ta(i) = 11.027
        HD(i) = 232.8

        i = 17
        Location(i) = "Koplik"
        Zona(i) = "B"
        Te(i) = -3
        HDD(i) = 2287
        Ta(i) = 9.898
        HD(i) = 226.4


        i = 18
        Location(i) = "Korçe"
        Zona(i) = "C"
        Te(i) = -10
        HDD(i) = 3453
        Ta(i) = 7.286
        HD(i) = 271.6

        i = 19
        Location(i) = "Kruje"
        Zona(i) = "B"
        Te(i) = -3
        HDD(i) = 2458
        Ta(i) = 10.024
        HD(i) = 246.4

        i = 20
        Location(i) = "Krume"
        Zona(i) = "C"
        Te(i) = -12
        HDD(i) = 3255
        Ta(i) = 7.481
        HD(i) = 260

        i = 21
        Location(i) = "Kuçeve"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 1984
        Ta(i) = 11.127
        HD(i) = 223.6


        i = 22
        Location(i) = "Kukës"
        Zona(i) = "C"
        Te(i) = -12
        HDD(i) = 3093
        Ta(i) = 7.746
        HD(i) = 252.4


        i = 23
        Location(i) = "Lezhe"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2019
        Ta(i) = 11.114
        HD(i) = 227.2

        i = 24
        Location(i) = "Librazhd"
        Zona(i) = "C"
        Te(i) = -4
        HDD(i) = 2503
        Ta(i) = 7.802
        HD(i) = 205.2

        i = 25
        Location(i) = "Lushnjë"
        Zona(i) = "B"
        Te(i) = 0
        HDD(i) = 1833
        Ta(i) = 11.607
        HD(i) = 218.4

        i = 26
        Location(i) = "Laç"
        Zona(i) = "B"
        Te(i) = 0
        HDD(i) = 2113
        Ta(i) = 10.813
        HD(i) = 230

        i = 27
        Location(i) = "Përmet"
        Zona(i) = "B"
        Te(i) = -2
        HDD(i) = 2331
        Ta(i) = 9.935
        HD(i) = 231.6


        i = 28
        Location(i) = "Peshkopi"
        Zona(i) = "C"
        Te(i) = -11
        HDD(i) = 3354
        Ta(i) = 7.218
        HD(i) = 262.4

        i = 29
        Location(i) = "Pogradec"
        Zona(i) = "C"
        Te(i) = -6
        HDD(i) = 3114
        Ta(i) = 8.276
        HD(i) = 265.6

        i = 30
        Location(i) = "Puke"
        Zona(i) = "C"
        Te(i) = -11
        HDD(i) = 3576
        Ta(i) = 6.853
        HD(i) = 272

        i = 31
        Location(i) = "Reshen"
        Zona(i) = "C"
        Te(i) = -4
        HDD(i) = 2591
        Ta(i) = 9.258
        HD(i) = 241.2

        i = 32
        Location(i) = "Sarande"
        Zona(i) = "A"
        Te(i) = 3
        HDD(i) = 1432
        Ta(i) = 12.869
        HD(i) = 200.8

        i = 33
        Location(i) = "Shkodër"
        Zona(i) = "B"
        Te(i) = -3
        HDD(i) = 2264
        Ta(i) = 10.105
        HD(i) = 228.8


        i = 34
        Location(i) = "Tepelene"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2150
        Ta(i) = 10.57
        HD(i) = 228

        i = 35
        Location(i) = "Tirane"
        Zona(i) = "B"
        Te(i) = -1
        HDD(i) = 2110
        Ta(i) = 10.842
        HD(i) = 230.4


        i = 36
        Location(i) = "Vlore"
        Zona(i) = "B"
        Te(i) = 1
        HDD(i) = 1713
        Ta(i) = 12.128
        HD(i) = 217.6

        ' MIN 1-36
        For i = 1 To 36
            LokacijeMatrix(i, 1) = Location(i)
        Next
        ' COPY 
        For i = 1 To 36
            ' Columns 1 to 8 get the same local spelling (j = 1 only rewrites itself), so any
            ' FormIntro.Jezik value in that range finds the name. A language index of 0 or 9 gives
            ' an empty name.
            For j = 1 To 8
                LokacijeMatrix(i, j) = LokacijeMatrix(i, 1)
            Next
        Next

      
    End Sub
    ''' <summary>
    ''' Needs SubLokacijeAlbanije to have run and an ID from 1 to 36. An ID of 0 or 37 to 49 loads
    ''' an empty name, an empty zone and zero figures.
    ''' </summary>
    Sub SubLokacijeAlbanijaData(ByVal ID As Integer)
        Dim i As Integer

        ' The monthly fractions are zeroed before the location values are copied, and they are
        ' rebuilt near the end.
        For i = 1 To 12
            FormL1.GrejanjePoMesecimaMatrix(i) = 0
        Next

        'Obavestanje grana Lokacije sa Albanskim 
        Lokacija = LokacijeMatrix(ID, FormIntro.Jezik)
        ' Klimatska zona u Albaniji
        KlimatskaZona = Zona(ID)

        Tprojektna = Te(ID)
        BrojStepenDanaGrejanja = HDD(ID)
        TprosecnaGrejnogPerioda = Ta(ID)
        BrojDanaGrejanja = HD(ID)


        Dim SumaDana As Integer
        Dim End_Grejanje As Boolean

        SumaDana = 0


        'UTVRDJVANJE KRAJA OD KOJEG JE POTREBNO GREJANJE U ODNOSU NA Ta < 12 
        'Jer je to temperatura ispred prozora
        For i = 1 To 12
            ' Forward scan adds heating days month by month and stops at the first month with
            ' none. The zero month adds nothing, so EndGrejanje is the heating-day count from 1
            ' January up to that gap. For example, 31, 28, 31, 15, 0 gives 105. If no month is
            ' zero, EndGrejanje keeps its earlier value.
            SumaDana = SumaDana + DanaGrajanjaPoMesecima(i)
            End_Grejanje = (DanaGrajanjaPoMesecima(i) = 0)
            If End_Grejanje = True Then
                EndGrejanje = SumaDana
                Exit For
            End If
        Next

        'UTVRDJVANJE POCETKA OD KOJEG JE POTREBNO GREJANJE U ODNOSU NA Ta < 12 
        'Jer je to temperatura ispred prozora
        SumaDana = 0
        ' Backward scan runs from December to the last month without heating, and StartGrejanje
        ' becomes the day of the year heating resumes. For example, December 31, November 30,
        ' October 10, September 0 sum to 71, so 365 - 71 + 1 = 295. If no month is zero,
        ' StartGrejanje is left unchanged.
        For i = 12 To 1 Step -1
            SumaDana = SumaDana + DanaGrajanjaPoMesecima(i)
            End_Grejanje = (DanaGrajanjaPoMesecima(i) = 0)
            If End_Grejanje = True Then
                StartGrejanje = 365 - SumaDana + 1
                Exit For
            End If
        Next

        ' Called before the loop below, which divides by DanaUmesecu.
        SubDanaUmesecu()

        For i = 1 To 12
            ' Stores each month's heating days as a fraction of DanaUmesecu. For example, 15
            ' heating days over 30 gives 0.5, and a fully heated month gives 1.
            FormL1.GrejanjePoMesecimaMatrix(i) = CDec(DanaGrajanjaPoMesecima(i) / DanaUmesecu(i))
        Next
   
        Dim S As String
        S = ""
        S = "HDD 1    " & CStr(BrojStepenDanaGrejanja)

        ' Overwrites the tabulated degree-days with (indoor design temperature - Ta) × heating
        ' days. For Tirane with an indoor value of 20, (20 - 10.842) × 230.4 ≈ 2110, which matches
        ' its table entry. Any other indoor value changes the result.
        BrojStepenDanaGrejanja = (MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja - CDec(TprosecnaGrejnogPerioda)) * BrojDanaGrejanja


        S = ""
        S = "MMDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja= " & _
            CStr(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja) & vbCr
        S = S & "ModulePodaci.TprosecnaGrejnogPerioda= " & _
            CStr(TprosecnaGrejnogPerioda) & vbCr
        S = S & "ModulePodaci.BrojDanaGrejanja= " & _
            CStr(BrojDanaGrejanja) & vbCr
        S = S & "HDD 2 =   " & CStr(BrojStepenDanaGrejanja)

        ' Runs only after every shared value has been set, so the refreshed form and its property
        ' grid show the newly loaded location.
        SubL1Refresh()
        FormL1.PropertyGrid1.Refresh()

    End Sub


End Module
