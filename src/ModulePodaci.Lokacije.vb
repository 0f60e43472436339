Partial Module ModulePodaci

    ''' <summary>
    ''' Copies the module's location values, as the SubLokacije*Data routines leave them, into
    ''' MDIParent1.PodaciAll.PodaciL1, which FormL1.PropertyGrid1 and the energy calculation read.
    ''' The indoor design temperature is not copied: it is entered in PodaciL1 and read from there.
    ''' Nor is the name: PodaciL1.Lokacija holds the list text in the chosen language and is set by
    ''' FormL1.SubPromenaLokacije, so FormL1_Load finds it empty in a new project.
    ''' </summary>
    Public Sub SubL1Refresh()
        With MDIParent1.PodaciAll.PodaciL1
            .Tprojektna = Tprojektna
            .BrojStepenDanaGrejanja = BrojStepenDanaGrejanja
            .BrojDanaGrejanja = BrojDanaGrejanja
            .TprosecnaGrejnogPerioda = TprosecnaGrejnogPerioda
            .Xcoord = Xcoord
            .Ycoord = Ycoord
            .KlimatskaZona = KlimatskaZona
        End With
    End Sub

    ''' <summary>
    ''' Fills the Montenegrin town list; the row number is the ID given to SubLokacijeCrneGoreData
    ''' (ModulePodaci.CrnaGora.vb), so the order follows its Cases 1 to 21. Columns as in
    ''' SubLokacijeBugarska: 1 Latin, 2 Cyrillic, 3 without diacritics, 4 Latin, 5 Cyrillic, 7 Latin.
    ''' </summary>
    Public Sub SubLokacijeCrneGore()
        Dim i, j As Integer
        For i = 0 To 49
            For j = 0 To 9
                LokacijeMatrix(i, j) = ""
            Next
            WikipediaMatrix(i) = ""
            GMapsMatrix(i) = ""
        Next

        Dim Latinica() As String = {"Podgorica", "Nikšić", "Pljevlja", "Bar", "Budva", "Danilovgrad", "Herceg Novi", "Kotor", "Tivat", "Ulcinj", "Cetinje",
                                    "Andrijevica", "Berane", "Bijelo Polje", "Žabljak", "Kolašin", "Mojkovac", "Plav", "Plužine", "Rožaje", "Šavnik"}
        Dim Cirilica() As String = {"Подгорица", "Никшић", "Пљевља", "Бар", "Будва", "Даниловград", "Херцег Нови", "Котор", "Тиват", "Улцињ", "Цетиње",
                                    "Андријевица", "Беране", "Бијело Поље", "Жабљак", "Колашин", "Мојковац", "Плав", "Плужине", "Рожаје", "Шавник"}
        Dim Ascii() As String = {"Podgorica", "Niksic", "Pljevlja", "Bar", "Budva", "Danilovgrad", "Herceg Novi", "Kotor", "Tivat", "Ulcinj", "Cetinje",
                                 "Andrijevica", "Berane", "Bijelo Polje", "Zabljak", "Kolasin", "Mojkovac", "Plav", "Pluzine", "Rozaje", "Savnik"}
        For i = 1 To 21
            LokacijeMatrix(i, 1) = Latinica(i - 1)
            LokacijeMatrix(i, 2) = Cirilica(i - 1)
            LokacijeMatrix(i, 3) = Ascii(i - 1)
            LokacijeMatrix(i, 4) = Latinica(i - 1)
            LokacijeMatrix(i, 5) = Cirilica(i - 1)
            LokacijeMatrix(i, 7) = Latinica(i - 1)
        Next
    End Sub

    ''' <summary>
    ''' Fills the Macedonian town list in the order of the Macedonian Cases of
    ''' FormL1.SubGodisnjeTemperature and ModuleCDD.SubSelectLokacijeMakedonija (1 Berovo to
    ''' 18 Štip). The Macedonian edition reads column 5 (FormIntro.Jezik = 5), which holds the same
    ''' Cyrillic names as ModuleTemperature's Mesto.
    ''' </summary>
    Public Sub SubLokacijeMakedonija()
        Dim i, j As Integer
        For i = 0 To 49
            For j = 0 To 9
                LokacijeMatrix(i, j) = ""
            Next
            WikipediaMatrix(i) = ""
            GMapsMatrix(i) = ""
        Next

        Dim Latinica() As String = {"Berovo", "Bitola", "Veles", "Gevgelija", "Gostivar", "Demir Kapija", "Kičevo", "Kočani", "Kriva Palanka",
                                    "Kruševo", "Kumanovo", "Ohrid", "Prilep", "Skopje", "Struga", "Strumica", "Tetovo", "Štip"}
        Dim Cirilica() As String = {"Берово", "Битола", "Велес", "Гевгелија", "Гостивар", "Демир Капија", "Кичево", "Кочани", "Крива Паланка",
                                    "Крушево", "Куманово", "Охрид", "Прилеп", "Скопје", "Струга", "Струмица", "Тетово", "Штип"}
        Dim Ascii() As String = {"Berovo", "Bitola", "Veles", "Gevgelija", "Gostivar", "Demir Kapija", "Kicevo", "Kocani", "Kriva Palanka",
                                 "Krusevo", "Kumanovo", "Ohrid", "Prilep", "Skopje", "Struga", "Strumica", "Tetovo", "Stip"}
        For i = 1 To 18
            LokacijeMatrix(i, 1) = Latinica(i - 1)
            LokacijeMatrix(i, 2) = Cirilica(i - 1)
            LokacijeMatrix(i, 3) = Ascii(i - 1)
            LokacijeMatrix(i, 4) = Latinica(i - 1)
            LokacijeMatrix(i, 5) = Cirilica(i - 1)
            LokacijeMatrix(i, 7) = Latinica(i - 1)
        Next
    End Sub

    ''' <summary>
    ''' Loads one Macedonian town (ID 1 to 18, the rows of SubLokacijeMakedonija). The season data
    ''' stand in the town's ModuleTemperature routine (heating days, mean season temperature and
    ''' heating days per month); they are copied from there. The project holds no design
    ''' temperature and no map position for Macedonia, so Tprojektna, Xcoord and Ycoord are left as
    ''' they are. An ID outside 1 to 18 keeps the previous values, as in the other countries.
    ''' </summary>
    Public Sub SubLokacijeMakedonijaData(ByVal ID As Integer)
        Dim i As Integer

        For i = 1 To 12
            FormL1.GrejanjePoMesecimaMatrix(i) = 0
        Next

        Dim Nadjen As Boolean = True
        Select Case ID
            Case 1 : SubTemperatureBerovo()
            Case 2 : SubTemperatureBitola()
            Case 3 : SubTemperatureVeles()
            Case 4 : SubTemperatureGevgelija()
            Case 5 : SubTemperatureGostivar()
            Case 6 : SubTemperatureDemirKapija()
            Case 7 : SubTemperatureKicevo()
            Case 8 : SubTemperatureKocani()
            Case 9 : SubTemperatureKrivaPalanka()
            Case 10 : SubTemperatureKrusevo()
            Case 11 : SubTemperatureKumanovo()
            Case 12 : SubTemperatureOhrid()
            Case 13 : SubTemperaturePrilep()
            Case 14 : SubTemperatureSkopje()
            Case 15 : SubTemperatureStruga()
            Case 16 : SubTemperatureStrumica()
            Case 17 : SubTemperatureTetovo()
            Case 18 : SubTemperatureStip()
            Case Else : Nadjen = False
        End Select

        If Nadjen = True Then
            Lokacija = LokacijeMatrix(ID, FormIntro.Jezik)
            BrojDanaGrejanja = ModuleTemperature.BrojDanaGrejanja
            TprosecnaGrejnogPerioda = ProsecnaSpoljnaTempGrejneSezone
            ' Share of each month inside the season, e.g. Skopje October 9/31 and April 9/30.
            SubDanaUmesecu()
            For i = 1 To 12
                FormL1.GrejanjePoMesecimaMatrix(i) = CDec(DanaGrajanjaPoMesecima(i) / DanaUmesecu(i))
            Next
        End If

        ' As for the other countries, degree-days follow the indoor design temperature: Skopje
        ' with 20 gives (20 - 4.9941) * 169 = 2536.
        BrojStepenDanaGrejanja = CInt((CDec(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja) - TprosecnaGrejnogPerioda) * CDec(BrojDanaGrejanja))

        SubL1Refresh()
        FormL1.PropertyGrid1.Refresh()
    End Sub

    ''' <summary>
    ''' Loads one Romanian town (ID 1 to 80, the rows of SubLokacijeRumunija, which follow the rows
    ''' of FormRomania.SubClimateRomaniaData). C107 gives the heating days D12 and the degree-days
    ''' N12 for 20 °C indoors, so the mean season temperature is 20 - N12 / D12 (Bucureşti: 20 -
    ''' 3170 / 190 = 3.316) and FormRomania's Te is the mean annual temperature. The project holds no
    ''' design temperature and no map position for Romania, so Tprojektna, Xcoord and Ycoord are
    ''' left as they are. Only Bucureşti and Timişoara have a monthly heating split
    ''' (ModuleTemperature); the other towns keep all twelve shares at 0.
    ''' </summary>
    Public Sub SubLokacijeRumunijaData(ByVal ID As Integer)
        Dim i As Integer

        For i = 1 To 12
            FormL1.GrejanjePoMesecimaMatrix(i) = 0
        Next

        Select Case ID
            Case 1 To 80
                FormRomania.SubClimateRomaniaData()
                Lokacija = LokacijeMatrix(ID, FormIntro.Jezik)
                TprosecnaGodisnja = FormRomania.Te(ID)
                BrojDanaGrejanja = CInt(FormRomania.D12(ID))
                TprosecnaGrejnogPerioda = Math.Round(20 - FormRomania.N12(ID) / FormRomania.D12(ID), 3)

                Select Case ID
                    Case 13, 72
                        If ID = 13 Then
                            SubTemperatureBucurest()
                        Else
                            SubTemperatureTimisoara()
                        End If
                        SubDanaUmesecu()
                        For i = 1 To 12
                            FormL1.GrejanjePoMesecimaMatrix(i) = CDec(DanaGrajanjaPoMesecima(i) / DanaUmesecu(i))
                        Next
                End Select
        End Select

        ' N12 for the indoor design temperature, N12 - (20 - θi) * D12, written as in the other
        ' countries: (θi - Tm) * D12.
        BrojStepenDanaGrejanja = CInt((CDec(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja) - TprosecnaGrejnogPerioda) * CDec(BrojDanaGrejanja))

        SubL1Refresh()
        FormL1.PropertyGrid1.Refresh()
    End Sub

End Module
