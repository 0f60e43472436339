' Loads fixed climate and map data for one of twenty-one named locations, chosen by an integer ID,
' into state shared with the rest of the program. The procedure first zeroes the twelve slots of
' FormL1.GrejanjePoMesecimaMatrix. A Select Case then writes the location name, Tprojektna,
' BrojDanaGrejanja, TprosecnaGrejnogPerioda, Xcoord/Ycoord, the nonzero matrix slots and
' FormL1.CGzona. It then derives BrojStepenDanaGrejanja from those values and the interior
' temperature held in MDIParent1.PodaciAll.PodaciL1. Only after that does it call SubL1Refresh and
' refresh FormL1.PropertyGrid1, so both work from the new data. The cases fall into three repeated
' groups that share every value except the name and coordinates.
Partial Module ModulePodaci

    ''' <summary>
    ''' ID selects the location, and the cases cover 1 through 21. There is no Case Else, so any
    ''' other ID leaves Lokacija, Tprojektna, BrojDanaGrejanja, TprosecnaGrejnogPerioda, Xcoord,
    ''' Ycoord and CGzona holding whatever an earlier call set. The matrix still ends up all zeros,
    ''' and BrojStepenDanaGrejanja is recomputed from those earlier values.
    ''' </summary>
    Public Sub SubLokacijeCrneGoreData(ByVal ID As Integer)
        Dim i As Integer

        ' Clearing all twelve slots first is what lets each case assign only its nonzero slots.
        ' Without it, switching from Nikšić (which sets slots 5 and 9) to Podgorica (which sets
        ' neither) would leave Nikšić's values in those two slots. No case assigns slots 6, 7 or
        ' 8, so they stay 0 for every ID.
        For i = 1 To 12
            FormL1.GrejanjePoMesecimaMatrix(i) = 0
        Next

        Select Case ID
            ' Cases 1 and 4 through 10 form the first group: Tprojektna -6, BrojDanaGrejanja 183,
            ' average 8.904 and CGzona 1. In this group, slots 1-3, 11 and 12 are set to 1 and
            ' slots 4 and 10 get partial values. Inside the group only the name and Xcoord/Ycoord
            ' differ, so a change to a shared value has to be repeated in all eight cases.
            Case 1
                Lokacija = "Podgorica"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                ' TprosecnaGrejnogPerioda and BrojDanaGrejanja feed the degree-day formula after
                ' the Select. Tprojektna is assigned here but is not read again in this procedure.
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 170
                Ycoord = 290
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' A slot gets a fraction between 0 and 1 where a case sets it only partly. Every
                ' case of the first group puts 0.5 in slot 4 and 0.548387096774194 in slot 10.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                ' CGzona records which of the three groups a case belongs to: 1 for this group, 2
                ' for Nikšić and Cetinje, and 3 for case 3 and cases 12 through 21.
                FormL1.CGzona = 1
            ' Cases 2 and 11 form the second group: Tprojektna -12, BrojDanaGrejanja 216, average
            ' 6.2543 and CGzona 2, with slots 1-4 and 10-12 set to 1.
            Case 2
                Lokacija = "Nikšić"
                Tprojektna = -12
                BrojDanaGrejanja = 216
                TprosecnaGrejnogPerioda = 6.2543
                Xcoord = 110
                Ycoord = 215
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                ' Slot 5 gets the same 0.0645161290322581 in this group and in the third group.
                ' The two groups differ only in the value they put in slot 9.
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                ' Cases 2 and 11 set slot 9 to 0.0666666666666667, while the third group sets it
                ' to 0.666666666666667. Both groups assign the same set of slots.
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.0666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 2
            ' Case 3 and cases 12 through 21 form the third group: Tprojektna -15,
            ' BrojDanaGrejanja 235, average 3.428 and CGzona 3. This gives it the lowest average
            ' and the most days of the three groups, and therefore the largest degree-day result.
            Case 3
                Lokacija = "Pljevlja"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 190
                Ycoord = 60
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            ' Bar repeats case 1's values exactly; only Lokacija and the coordinates change.
            Case 4
                Lokacija = "Bar"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 140
                Ycoord = 375
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            Case 5
                Lokacija = "Budva"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 95
                Ycoord = 325
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            Case 6
                Lokacija = "Danilovgrad"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 135
                Ycoord = 260
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            Case 7
                Lokacija = "Herceg Novi"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 45
                Ycoord = 290
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            Case 8
                Lokacija = "Kotor"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 80
                Ycoord = 295
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            Case 9
                Lokacija = "Tivat"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 70
                Ycoord = 300
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            Case 10
                Lokacija = "Ulcinj"
                Tprojektna = -6
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 8.904
                Xcoord = 155
                Ycoord = 410
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 1
            ' Cetinje copies every value of case 2 apart from the name and coordinates, including
            ' CGzona 2 and the 0.0666666666666667 in slot 9.
            Case 11
                Lokacija = "Cetinje"
                Tprojektna = -12
                BrojDanaGrejanja = 216
                TprosecnaGrejnogPerioda = 6.2543
                Xcoord = 105
                Ycoord = 290
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.0666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 2
            ' Andrijevica starts the run of cases 12 through 21, which all copy case 3's values
            ' and differ only in name and coordinates.
            Case 12
                Lokacija = "Andrijevica"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 275
                Ycoord = 220
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 13
                Lokacija = "Berane"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 280
                Ycoord = 200
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 14
                Lokacija = "Bijelo Polje"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 250
                Ycoord = 160
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            ' Names include letters such as Ž, Š and č. Lokacija is assigned a .NET String, so
            ' these are kept as Unicode text, and any code comparing names must match them
            ' exactly.
            Case 15
                Lokacija = "Žabljak"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 150
                Ycoord = 115
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 16
                Lokacija = "Kolašin"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 220
                Ycoord = 200
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 17
                Lokacija = "Mojkovac"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 230
                Ycoord = 165
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 18
                Lokacija = "Plav"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 290
                Ycoord = 260
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 19
                Lokacija = "Plužine"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 100
                Ycoord = 115
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            Case 20
                Lokacija = "Rožaje"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 340
                Ycoord = 200
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
            ' Case 21 is the highest ID handled here. A larger ID matches no case and falls
            ' through with the earlier values still in place.
            Case 21
                Lokacija = "Šavnik"
                Tprojektna = -15
                BrojDanaGrejanja = 235
                TprosecnaGrejnogPerioda = 3.428
                Xcoord = 145
                Ycoord = 165
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.0645161290322581
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.666666666666667
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
                FormL1.CGzona = 3
        End Select

        ' This line must stay below the Select because it reads the TprosecnaGrejnogPerioda and
        ' BrojDanaGrejanja just assigned. The result is (interior temperature minus average) times
        ' days. For example, if TProjektnaUnutrasnja were 20, Podgorica gives (20 - 8.904) * 183 =
        ' 2030.568, Nikšić gives (20 - 6.2543) * 216 = 2969.0712, and any third-group case gives
        ' (20 - 3.428) * 235 = 3894.42.
        BrojStepenDanaGrejanja = (MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja - TprosecnaGrejnogPerioda) * BrojDanaGrejanja

        ' This is called only after every shared value, including BrojStepenDanaGrejanja, has been
        ' set. Whatever it reads therefore reflects the newly selected location rather than a mix
        ' of old and new values.
        SubL1Refresh()
        ' The property grid is redrawn last, so it shows values as they stand after SubL1Refresh
        ' has run.
        FormL1.PropertyGrid1.Refresh()

    End Sub

End Module
