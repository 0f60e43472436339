Imports System.Math
Partial Module ModulePodaci

#Region "FUNKCIJE"
#Region "Lokacije"

    ''' <summary>
    ''' Loads the climate data for one city into the shared globals and into
    ''' FormL1.GrejanjePoMesecimaMatrix, then recomputes the degree-days and refreshes the display.
    ''' ID values 1 to 35 each select one city. Any other ID matches no Case: the matrix stays all
    ''' zero and Lokacija, Tprojektna, BrojDanaGrejanja, TprosecnaGrejnogPerioda, Xcoord and Ycoord
    ''' keep the previous city's values, while the degree-days are recomputed from those old values.
    ''' </summary>
    Public Sub SubLokacijeSrbijeData(ByVal ID As Integer)

        ' Clears months 1 to 12 before any city is applied, because each Case writes only its own
        ' heating months. Without the reset, a city with a short season would keep the previous
        ' city's shares. For example, choosing Beograd after Kopaonik would leave May, June,
        ' August and September non-zero. Index 0 is never touched.
        For i = 1 To 12
            ' GrejanjePoMesecimaMatrix is indexed by month number, with 1 for January and 12 for
            ' December, as the month shares in the Cases below show.
            FormL1.GrejanjePoMesecimaMatrix(i) = 0
        Next
        ' Only the first matching Case runs and nothing falls through, so each block must set
        ' every scalar and every heating month it needs by itself.
        Select Case ID

            ' Each Case sets the same six scalars and then the heating share of each heating
            ' month. A share of 1 means the whole month is heated, and a fraction means part of
            ' it. For Aleksinac, shares times month length add up to the heating days: 31+28+31 +
            ' 0.3*30=9 + 0.516*31=16 + 30+31 = 176.
            Case 1 'Aleksinac
                Lokacija = "Aleksinac"
                ' Tprojektna does not enter the degree-day recomputation at the end of this
                ' method, which reads only TprosecnaGrejnogPerioda and BrojDanaGrejanja, so a
                ' change here reaches only other readers of this global.
                Tprojektna = -14
                ' This tabulated value is always overwritten by the recomputation after the
                ' Select, so changing it here has no effect. Change TprosecnaGrejnogPerioda or
                ' BrojDanaGrejanja instead.
                BrojStepenDanaGrejanja = 2517
                ' In every Case, BrojDanaGrejanja equals the sum of each month's share times its
                ' length, with each month's days rounded to whole days. It is also the multiplier
                ' in the degree-day recomputation.
                BrojDanaGrejanja = 176
                ' The recomputation uses this value through CDbl, so each 0.1 degree here moves
                ' Aleksinac's degree-days by 0.1 * 176 = 17.6.
                TprosecnaGrejnogPerioda = 5.7
                ' Xcoord and Ycoord are only stored here, and nothing in this method reads them.
                Xcoord = 272
                Ycoord = 343
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.3
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.516
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 2 'Beograd
                Lokacija = "Beograd"
                Tprojektna = -12.1
                BrojStepenDanaGrejanja = 2520
                BrojDanaGrejanja = 175
                TprosecnaGrejnogPerioda = 5.6
                Xcoord = 152
                Ycoord = 180
                ' Check against BrojDanaGrejanja: April 0.267*30 = 8 days and October 0.516*31 =
                ' 16 days. With the full months this gives 31+28+31+8+16+30+31 = 175.
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' Beograd's April share of 0.267 gives 8 days, against 9 for Aleksinac's 0.3.
                ' Their October shares are equal, so this accounts for the whole one-day gap
                ' between 175 and 176.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.267
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.516
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 3 'Bečej
                ' Check: 151 full days (January to March, November, December) + 0.5*30 = 15 +
                ' 0.581*31 = 18 gives 184. With an indoor temperature of 20, (20 - 4.8) * 184 =
                ' 2796.8, which rounds to the tabulated 2797.
                Lokacija = "Bečej"
                Tprojektna = -15.8
                BrojStepenDanaGrejanja = 2797
                BrojDanaGrejanja = 184
                TprosecnaGrejnogPerioda = 4.8
                Xcoord = 109
                Ycoord = 73
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.581
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 4 'Valjevo
                ' Check: 151 + 0.6*30 = 18 + 0.742*31 = 23 gives 192. At 20 indoors, (20 - 5.5) *
                ' 192 = 2784, the same as the tabulated figure.
                Lokacija = "Valjevo"
                Tprojektna = -14.4
                BrojStepenDanaGrejanja = 2784
                BrojDanaGrejanja = 192
                TprosecnaGrejnogPerioda = 5.5
                Xcoord = 97
                Ycoord = 248
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.6
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.742
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 5 'Vranje
                ' Check: 151 + 0.5*30 = 15 + 0.516*31 = 16 gives 182. At 20 indoors, (20 - 5.3) *
                ' 182 = 2675.4, which rounds to 2675.
                Lokacija = "Vranje"
                Tprojektna = -15.3
                BrojStepenDanaGrejanja = 2675
                BrojDanaGrejanja = 182
                TprosecnaGrejnogPerioda = 5.3
                Xcoord = 293
                Ycoord = 473
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.516
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 6 'Vršac
                ' Check: 151 + 15 + 0.452*31 = 14 gives 180. At 20 indoors, (20 - 5.8) * 180 =
                ' 2556.
                Lokacija = "Vršac"
                Tprojektna = -15.4
                BrojStepenDanaGrejanja = 2556
                BrojDanaGrejanja = 180
                TprosecnaGrejnogPerioda = 5.8
                Xcoord = 228
                Ycoord = 137
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.452
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 7 'Zaječar
                ' Zaječar uses the same month shares as Valjevo, so it also has 192 days. Its
                ' lower mean temperature alone raises the degree-days: (20 - 5) * 192 = 2880.
                Lokacija = "Zaječar"
                Tprojektna = -17.5
                BrojStepenDanaGrejanja = 2880
                BrojDanaGrejanja = 192
                TprosecnaGrejnogPerioda = 5
                Xcoord = 325
                Ycoord = 294
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.6
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.742
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            ' Mountain locations also heat in May and September. This is why the reset above has
            ' to cover every month and not only the usual heating season.
            Case 8 'Zlatibor
                ' Check: January to April give 120 days, May 0.387*31 = 12, September 0.5*30 = 15
                ' and October to December 92, for 239. At 20 indoors, (20 - 4.4) * 239 = 3728.4,
                ' which rounds to 3728.
                Lokacija = "Zlatibor"
                Tprojektna = -16
                BrojStepenDanaGrejanja = 3728
                BrojDanaGrejanja = 239
                TprosecnaGrejnogPerioda = 4.4
                Xcoord = 80
                Ycoord = 318
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.387
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 9 'Zrenjanin
                ' Zrenjanin uses the same shares as Vranje, so it also has 182 days. At 20
                ' indoors, (20 - 4.9) * 182 = 2748.2, which rounds to 2748.
                Lokacija = "Zrenjanin"
                Tprojektna = -14.8
                BrojStepenDanaGrejanja = 2748
                BrojDanaGrejanja = 182
                TprosecnaGrejnogPerioda = 4.9
                Xcoord = 144
                Ycoord = 105
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.516
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 10 'Kikinda
                ' Check: 151 + 15 + 0.548*31 = 17 gives 183. At 20 indoors, (20 - 4.9) * 183 =
                ' 2763.3, which rounds to 2763.
                Lokacija = "Kikinda"
                Tprojektna = -15.3
                BrojStepenDanaGrejanja = 2763
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 4.9
                Xcoord = 150
                Ycoord = 46
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            ' Kopaonik is the only case that sets June and August. It leaves July at 0, so its
            ' season covers every month except July. Check: 151 days for January to May, plus
            ' 0.633*30=19, 0.613*31=19, and 30+31+30+31 = 311.
            Case 11 'Kopaonik
                ' At 20 indoors, (20 - 2.8) * 311 = 5349.2, which rounds to the tabulated 5349.
                ' This is by far the largest result here, because the long season multiplies the
                ' widest temperature gap.
                Lokacija = "Kopaonik"
                Tprojektna = -20.1
                BrojStepenDanaGrejanja = 5349
                BrojDanaGrejanja = 311
                TprosecnaGrejnogPerioda = 2.8
                Xcoord = 190
                Ycoord = 381
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 1
                FormL1.GrejanjePoMesecimaMatrix(6) = 0.633
                FormL1.GrejanjePoMesecimaMatrix(8) = 0.613
                FormL1.GrejanjePoMesecimaMatrix(9) = 1
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 12 'Kragujevac
                ' Check: 151 + 15 + 0.452*31 = 14 gives 180. At 20 indoors, (20 - 5.5) * 180 =
                ' 2610.
                Lokacija = "Kragujevac"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2610
                BrojDanaGrejanja = 180
                TprosecnaGrejnogPerioda = 5.5
                Xcoord = 196
                Ycoord = 284
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.452
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 13 'Kraljevo
                ' Kraljevo uses the same month shares as Kragujevac and has the same 180 days.
                ' Only the mean differs, giving (20 - 5.4) * 180 = 2628 at 20 indoors.
                Lokacija = "Kraljevo"
                Tprojektna = -14.7
                BrojStepenDanaGrejanja = 2628
                BrojDanaGrejanja = 180
                TprosecnaGrejnogPerioda = 5.4
                Xcoord = 172
                Ycoord = 321
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.452
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 14 'Kruševac
                ' Check: 151 + 15 + 17 gives 183. At 20 indoors, (20 - 5.5) * 183 = 2653.5
                ' exactly, and CInt rounds this half to the even 2654, which matches the tabulated
                ' value.
                Lokacija = "Kruševac"
                Tprojektna = -16.2
                BrojStepenDanaGrejanja = 2654
                BrojDanaGrejanja = 183
                TprosecnaGrejnogPerioda = 5.5
                Xcoord = 234
                Ycoord = 338
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 15 'Leskovac
                ' Check: 151 + 15 + 0.484*31 = 15 gives 181. At 20 indoors, (20 - 5.5) * 181 =
                ' 2624.5, which CInt rounds to the even 2624, so the stored 2625 is replaced by
                ' 2624.
                Lokacija = "Leskovac"
                Tprojektna = -17.4
                BrojStepenDanaGrejanja = 2625
                BrojDanaGrejanja = 181
                TprosecnaGrejnogPerioda = 5.5
                Xcoord = 295
                Ycoord = 412
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.484
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 16 'Niš
                ' Check: 151 + 15 + 0.419*31 = 13 gives 179. At 20 indoors, (20 - 5.4) * 179 =
                ' 2613.4, which rounds to 2613.
                Lokacija = "Niš"
                Tprojektna = -14.5
                BrojStepenDanaGrejanja = 2613
                BrojDanaGrejanja = 179
                TprosecnaGrejnogPerioda = 5.4
                Xcoord = 290
                Ycoord = 372
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.419
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 17 'Novi Sad
                ' Novi Sad uses the same shares as Leskovac and also has 181 days. At 20 indoors,
                ' (20 - 5.2) * 181 = 2678.8, which rounds to 2679.
                Lokacija = "Novi Sad"
                Tprojektna = -14.8
                BrojStepenDanaGrejanja = 2679
                BrojDanaGrejanja = 181
                TprosecnaGrejnogPerioda = 5.2
                Xcoord = 92
                Ycoord = 122
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.484
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 18 'Sombor
                ' Check: 151 + 0.6*30 = 18 + 0.677*31 = 21 gives 190. At 20 indoors, (20 - 5) *
                ' 190 = 2850.
                Lokacija = "Sombor"
                Tprojektna = -15.1
                BrojStepenDanaGrejanja = 2850
                BrojDanaGrejanja = 190
                TprosecnaGrejnogPerioda = 5
                Xcoord = 24
                Ycoord = 55
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.6
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.677
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 19 'Sremska Mitrovica
                ' Check: 151 + 15 + 0.613*31 = 19 gives 185. At 20 indoors, (20 - 5.2) * 185 =
                ' 2738.
                Lokacija = "Sremska Mitrovica"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2738
                BrojDanaGrejanja = 185
                TprosecnaGrejnogPerioda = 5.2
                Xcoord = 70
                Ycoord = 158
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.613
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 20 'Ćuprija
                ' At 20 indoors, (20 - 5.4) * 163 = 2379.8, which rounds to the tabulated 2380.
                ' This is the shortest season here, because April contributes nothing.
                Lokacija = "Ćuprija"
                Tprojektna = -15.2
                BrojStepenDanaGrejanja = 2380
                BrojDanaGrejanja = 163
                TprosecnaGrejnogPerioda = 5.4
                Xcoord = 240
                Ycoord = 293
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' Sets April explicitly to 0, which is the same as the value left by the reset.
                ' Only October contributes a partial month here: 0.387*31 = 12, and
                ' 31+28+31+12+30+31 = 163.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.387
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 21 'Užice
                ' Check: 151 + 0.8666*30 = 26 + 0.775*31 = 24 gives 201. At 20 indoors, (20 - 5) *
                ' 201 = 3015.
                Lokacija = "Užice"
                Tprojektna = -15.2
                BrojStepenDanaGrejanja = 3015
                BrojDanaGrejanja = 201
                TprosecnaGrejnogPerioda = 5
                Xcoord = 80
                Ycoord = 300
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.8666
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.775
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 22 'Čačak
                ' Check: 151 + 0.533*30 = 16 + 0.742*31 = 23 gives 190. At 20 indoors, (20 - 5.5)
                ' * 190 = 2755.
                Lokacija = "Čačak"
                Tprojektna = -14.8
                BrojStepenDanaGrejanja = 2755
                BrojDanaGrejanja = 190
                TprosecnaGrejnogPerioda = 5.5
                Xcoord = 142
                Ycoord = 299
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.533
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.742
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 23 'Gornji Milanovac
                ' At 20 indoors, (20 - 5.2) * 208 = 3078.4, which rounds to 3078. Unlike the other
                ' lowland cases, October is heated in full here.
                Lokacija = "Gornji Milanovac"
                Tprojektna = -15.4
                BrojStepenDanaGrejanja = 3078
                BrojDanaGrejanja = 208
                TprosecnaGrejnogPerioda = 5.2
                Xcoord = 150
                Ycoord = 282
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' The D suffix makes this a Decimal literal, unlike the plain Double literals in
                ' the other cases. 0.8667*30 = 26 days, and with October at a full 31 the season
                ' totals 208 days.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.866666666666667D
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 24 'Vrnjačka Banja
                ' Check: 151 + 0.6*30 = 18 + 0.806*31 = 25 gives 194.
                Lokacija = "Vrnjačka Banja"
                Tprojektna = -14.8
                BrojStepenDanaGrejanja = 2784
                BrojDanaGrejanja = 194
                TprosecnaGrejnogPerioda = 5.7
                Xcoord = 192
                Ycoord = 334
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.6
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.806
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 25 'Divčibare
                ' Check: January to April give 120, May 0.4516*31 = 14, September 0.5666*30 = 17
                ' and October to December 92, for 243. At 20 indoors, (20 - 4.2) * 243 = 3839.4,
                ' which rounds to 3839.
                Lokacija = "Divčibare"
                Tprojektna = -16.2
                BrojStepenDanaGrejanja = 3839
                BrojDanaGrejanja = 243
                TprosecnaGrejnogPerioda = 4.2
                Xcoord = 97
                Ycoord = 248
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.4516
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.5666
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 26 'Požarevac
                ' Check: 151 + 0.4333*30 = 13 + 0.5484*31 = 17 gives 181. At 20 indoors, (20 -
                ' 5.7) * 181 = 2588.3, which rounds to 2588.
                Lokacija = "Požarevac"
                Tprojektna = -14
                BrojStepenDanaGrejanja = 2588
                BrojDanaGrejanja = 181
                TprosecnaGrejnogPerioda = 5.7
                Xcoord = 219
                Ycoord = 206
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.4333
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.5484
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 27 'Šabac
                ' Apart from Xcoord and Ycoord, every value matches Požarevac, so both give the
                ' same 181 days and the same recomputed degree-days.
                Lokacija = "Šabac"
                Tprojektna = -14
                BrojStepenDanaGrejanja = 2588
                BrojDanaGrejanja = 181
                TprosecnaGrejnogPerioda = 5.7
                Xcoord = 79
                Ycoord = 189
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.4333
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.5484
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 28 'Šid
                ' Check: 151 + 0.5333*30 = 16 + 0.5484*31 = 17 gives 184. At 20 indoors, (20 -
                ' 5.4) * 184 = 2686.4, which rounds to 2686.
                Lokacija = "Šid"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2686
                BrojDanaGrejanja = 184
                TprosecnaGrejnogPerioda = 5.4
                Xcoord = 38
                Ycoord = 138
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5333
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.5484
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 29 'Bor
                ' Check: 151 + 0.8333*30 = 25 + 0.7742*31 = 24 gives 200. At 20 indoors, (20 -
                ' 4.5) * 200 = 3100.
                Lokacija = "Bor"
                Tprojektna = -18
                BrojStepenDanaGrejanja = 3100
                BrojDanaGrejanja = 200
                TprosecnaGrejnogPerioda = 4.5
                Xcoord = 310
                Ycoord = 271
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.8333
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.7742
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 30 'Kuršumlija
                ' Check: 151 + 0.8*30 = 24 + 0.7419*31 = 23 gives 198.
                Lokacija = "Kuršumlija"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2892
                BrojDanaGrejanja = 198
                TprosecnaGrejnogPerioda = 5.4
                Xcoord = 231
                Ycoord = 397
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.8
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.7419
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 31 'Novi Pazar
                ' Check: 151 + 0.8667*30 = 26 + 0.8387*31 = 26 gives 203.
                Lokacija = "Novi Pazar"
                Tprojektna = -18
                BrojStepenDanaGrejanja = 3100
                BrojDanaGrejanja = 203
                TprosecnaGrejnogPerioda = 4.7
                Xcoord = 159
                Ycoord = 398
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.8667
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.8387
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 32 'Sjenica
                ' Check: January to April give 120, May 0.58064*31 = 18, September 0.7*30 = 21 and
                ' October to December 92, for 251.
                Lokacija = "Sjenica"
                Tprojektna = -23.7
                BrojStepenDanaGrejanja = 4133
                BrojDanaGrejanja = 251
                TprosecnaGrejnogPerioda = 3.5
                Xcoord = 110
                Ycoord = 384
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.58064
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.7
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 33 'Vlasina
                ' Check: January to April give 120, May 0.6774*31 = 21, September 0.8*30 = 24 and
                ' October to December 92, for 257.
                Lokacija = "Vlasina"
                Tprojektna = -18
                BrojStepenDanaGrejanja = 4044
                BrojDanaGrejanja = 257
                TprosecnaGrejnogPerioda = 4.3
                Xcoord = 334
                Ycoord = 453
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 1
                FormL1.GrejanjePoMesecimaMatrix(5) = 0.6774
                FormL1.GrejanjePoMesecimaMatrix(9) = 0.8
                FormL1.GrejanjePoMesecimaMatrix(10) = 1
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 34 'Pančevo
                ' Check: 151 + 15 + 16 gives 182. At 20 indoors, (20 - 5.1) * 182 = 2711.8, which
                ' rounds to 2712.
                Lokacija = "Pančevo"
                Tprojektna = -13
                BrojStepenDanaGrejanja = 2712
                BrojDanaGrejanja = 182
                TprosecnaGrejnogPerioda = 5.1
                Xcoord = 152
                Ycoord = 180
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                ' This is the same share as the 0.516 used for other cities, written with more
                ' digits. 0.5161*31 = 16 days.
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.516129032258064D
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

            Case 35 'Senta
                ' At 20 indoors, (20 - 4.9) * 187 = 2823.7, which rounds to the tabulated 2824.
                Lokacija = "Senta"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2824
                BrojDanaGrejanja = 187
                TprosecnaGrejnogPerioda = 4.9
                Xcoord = 152
                Ycoord = 180
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5
                ' 0.677419*31 = 21 days. With the 151 full days and April's 15, this gives the 187
                ' set in BrojDanaGrejanja.
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.67741935483871D
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

        End Select
        ' Recomputes the heating degree-days from the indoor design temperature instead of using
        ' the tabulated figure. It runs after the Select so it uses the chosen city's mean
        ' temperature and day count. Example with an indoor temperature of 20 and Beograd: (20 -
        ' 5.6) * 175 = 2520. With Aleksinac: (20 - 5.7) * 176 = 2516.8, which CInt rounds to 2517.
        ' CInt rounds halves to the nearest even integer. The result is negative when the indoor
        ' temperature is below the seasonal mean, and zero when BrojDanaGrejanja is 0.
        BrojStepenDanaGrejanja = CInt((MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja - CDbl(TprosecnaGrejnogPerioda)) * BrojDanaGrejanja)
        ' Called only after every global, and the degree-days, have been set, so it runs on the
        ' new city's values and not on a mix of old and new.
        SubL1Refresh()
        ' A PropertyGrid does not notice when its object's values are changed from code. Refresh
        ' makes it re-read and redraw them, so the grid shows the new location data.
        FormL1.PropertyGrid1.Refresh()
    End Sub

#End Region

#End Region

End Module
