' Loads Bulgarian location data into shared state in two steps. SubLokacijeBugarska fills a name
' table in which rows 1–12 hold nine zones and three cities. A row number from that table is then
' passed as the ID to SubLokacijeBugarskaData, and Case N there matches row N (row 10 "Burgas" is
' Case 10). That routine sets the module's public climate fields and FormL1's monthly heating
' fractions, recomputes the degree-day count, and refreshes the L1 view. Since this is a partial
' module, its public fields are shared with the rest of ModulePodaci.
Option Strict Off
Option Explicit On
Partial Module ModulePodaci

    'LOKACIJA

    Public Tprojektna As Decimal
    ''' <summary>
    ''' Each case assigns a value here, but the formula at the end of SubLokacijeBugarskaData always
    ''' overwrites it, so only the computed value survives.
    ''' </summary>
    Public BrojStepenDanaGrejanja As Integer
    ''' <summary>
    ''' In every case this equals the days covered by the monthly fractions: 151 days from the five
    ''' full months, plus the April and October parts.
    ''' </summary>
    Public BrojDanaGrejanja As Integer
    ''' <summary>
    ''' Used as the outdoor side of the degree-day formula at the end of SubLokacijeBugarskaData.
    ''' </summary>
    Public TprosecnaGrejnogPerioda As Decimal
    ''' <summary>
    ''' Neither assigned nor read here. The degree-day formula reads the same-named member of
    ''' MDIParent1.PodaciAll.PodaciL1 instead.
    ''' </summary>
    Public TProjektnaUnutrasnja As Decimal

    'GRADOVI
    Public Xcoord As Integer
    ''' <summary>
    ''' Has no As clause, so under Option Strict Off it is an Object. Every case sets it to 0.
    ''' </summary>
    Public Ycoord 'Sve u jednom Latinica, Cyrillica

    ''' <summary>
    ''' Rebuilds the location name table. Row index is the ID that SubLokacijeBugarskaData expects,
    ''' and row 0 is left blank.
    ''' </summary>
    Sub SubLokacijeBugarska()
        Dim red, kolona As Integer
        ' Blanks the whole 50×10 range first, so rows 13–49 and columns 0, 6, 8 and 9 hold ""
        ' rather than earlier content. LokacijeMatrix must be at least this size, or the loop
        ' throws.
        For red = 0 To 49
            For kolona = 0 To 9
                LokacijeMatrix(red, kolona) = ""
            Next kolona
        Next red

        red = 1
        ' Columns 1 and 4 hold the same Latin text and columns 2 and 5 the Cyrillic text. Column 3
        ' uses the "Zone"/"Sofia" spelling that Lokacija is given for that ID, and column 7
        ' repeats the Latin text.
        LokacijeMatrix(red, 1) = "Zona 1"
        LokacijeMatrix(red, 2) = "Зона 1"
        LokacijeMatrix(red, 3) = "Zone 1"
        LokacijeMatrix(red, 4) = "Zona 1"
        LokacijeMatrix(red, 5) = "Зона 1"
        LokacijeMatrix(red, 7) = "Zona 1"

        red = 2
        LokacijeMatrix(red, 1) = "Zona 2"
        LokacijeMatrix(red, 2) = "Зона 2"
        LokacijeMatrix(red, 3) = "Zone 2"
        LokacijeMatrix(red, 4) = "Zona 2"
        LokacijeMatrix(red, 5) = "Зона 2"
        LokacijeMatrix(red, 7) = "Zona 2"

        red = 3
        LokacijeMatrix(red, 1) = "Zona 3"
        LokacijeMatrix(red, 2) = "Зона 3"
        LokacijeMatrix(red, 3) = "Zone 3"
        LokacijeMatrix(red, 4) = "Zona 3"
        LokacijeMatrix(red, 5) = "Зона 3"
        LokacijeMatrix(red, 7) = "Zona 3"

        red = 4
        LokacijeMatrix(red, 1) = "Zona 4"
        LokacijeMatrix(red, 2) = "Зона 4"
        LokacijeMatrix(red, 3) = "Zone 4"
        LokacijeMatrix(red, 4) = "Zona 4"
        LokacijeMatrix(red, 5) = "Зона 4"
        LokacijeMatrix(red, 7) = "Zona 4"

        red = 5
        LokacijeMatrix(red, 1) = "Zona 5"
        LokacijeMatrix(red, 2) = "Зона 5"
        LokacijeMatrix(red, 3) = "Zone 5"
        LokacijeMatrix(red, 4) = "Zona 5"
        LokacijeMatrix(red, 5) = "Зона 5"
        LokacijeMatrix(red, 7) = "Zona 5"

        red = 6
        LokacijeMatrix(red, 1) = "Zona 6"
        LokacijeMatrix(red, 2) = "Зона 6"
        LokacijeMatrix(red, 3) = "Zone 6"
        LokacijeMatrix(red, 4) = "Zona 6"
        LokacijeMatrix(red, 5) = "Зона 6"
        LokacijeMatrix(red, 7) = "Zona 6"

        red = 7
        LokacijeMatrix(red, 1) = "Zona 7"
        LokacijeMatrix(red, 2) = "Зона 7"
        LokacijeMatrix(red, 3) = "Zone 7"
        LokacijeMatrix(red, 4) = "Zona 7"
        LokacijeMatrix(red, 5) = "Зона 7"
        LokacijeMatrix(red, 7) = "Zona 7"

        red = 8
        LokacijeMatrix(red, 1) = "Zona 8"
        LokacijeMatrix(red, 2) = "Зона 8"
        LokacijeMatrix(red, 3) = "Zone 8"
        LokacijeMatrix(red, 4) = "Zona 8"
        LokacijeMatrix(red, 5) = "Зона 8"
        LokacijeMatrix(red, 7) = "Zona 8"

        red = 9
        LokacijeMatrix(red, 1) = "Zona 9"
        LokacijeMatrix(red, 2) = "Зона 9"
        LokacijeMatrix(red, 3) = "Zone 9"
        LokacijeMatrix(red, 4) = "Zona 9"
        LokacijeMatrix(red, 5) = "Зона 9"
        LokacijeMatrix(red, 7) = "Zona 9"

        red = 10
        LokacijeMatrix(red, 1) = "Burgas"
        LokacijeMatrix(red, 2) = "Бургас"
        LokacijeMatrix(red, 3) = "Burgas"
        LokacijeMatrix(red, 4) = "Burgas"
        LokacijeMatrix(red, 5) = "Бургас"
        LokacijeMatrix(red, 7) = "Burgas"

        red = 11
        LokacijeMatrix(red, 1) = "Vidin"
        LokacijeMatrix(red, 2) = "Видин"
        LokacijeMatrix(red, 3) = "Vidin"
        LokacijeMatrix(red, 4) = "Vidin"
        LokacijeMatrix(red, 5) = "Видин"
        LokacijeMatrix(red, 7) = "Vidin"

        red = 12
        LokacijeMatrix(red, 1) = "Sofija"
        LokacijeMatrix(red, 2) = "Софија"
        ' Only this row's column 3 differs from columns 1, 4 and 7. It matches the "Sofia" value
        ' that Case 12 stores in Lokacija.
        LokacijeMatrix(red, 3) = "Sofia"
        LokacijeMatrix(red, 4) = "Sofija"
        LokacijeMatrix(red, 5) = "Софија"
        LokacijeMatrix(red, 7) = "Sofija"

    End Sub

    ''' <summary>
    ''' Applies one location's climate data by ID (1–12, matching the rows of SubLokacijeBugarska).
    ''' An ID outside that range matches no case. The location fields then keep their previous
    ''' values, all monthly fractions stay 0, and the degree-day count is recomputed from the old
    ''' mean temperature and day count.
    ''' </summary>
    Sub SubLokacijeBugarskaData(ByVal ID As Integer) 'Grad u Bugarskoj
        'Gradovi u Bugarskoj

        Dim mesec As Integer
        'Ukljuceno grejanje meseci
        For mesec = 1 To 12
            ' Clearing all twelve months first keeps May–September at 0, because no case writes
            ' those months.
            FormL1.GrejanjePoMesecimaMatrix(mesec) = 0
        Next mesec

        Select Case ID
            Case 1
                Lokacija = "Zone 1"
                Tprojektna = -11
                BrojStepenDanaGrejanja = 2400
                BrojDanaGrejanja = 182
                TprosecnaGrejnogPerioda = 5.8132@
                Xcoord = 0
                Ycoord = 0
                ' Months 1–3, 11 and 12 are fully heated. April and October get the fraction of
                ' their days inside the heating period.
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' 0.6667 × 30 = 20 April days and 0.3548 × 31 = 11 October days. Added to the 151
                ' full-month days this gives 182, the value set as BrojDanaGrejanja.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.666666666666667@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.354838709677419@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 2
                Lokacija = "Zone 2"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2800
                BrojDanaGrejanja = 187
                TprosecnaGrejnogPerioda = 4.0267@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' 0.8333 × 30 = 25 April days, so 151 + 25 + 11 = 187, matching this case's day
                ' count.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.833333333333334@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.354838709677419@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 3
                Lokacija = "Zone 3"
                Tprojektna = -17
                BrojStepenDanaGrejanja = 2600
                BrojDanaGrejanja = 175
                TprosecnaGrejnogPerioda = 4.1429@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' 0.5 × 30 = 15 and 0.2903 × 31 = 9, so 151 + 15 + 9 = 175 days.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.5@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.290322580645161@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 4
                Lokacija = "Zone 4"
                Tprojektna = -17
                BrojStepenDanaGrejanja = 2700
                BrojDanaGrejanja = 190
                TprosecnaGrejnogPerioda = 4.7895@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.766666666666667@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.516129032258064@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 5
                Lokacija = "Zone 5"
                Tprojektna = -10
                BrojStepenDanaGrejanja = 2300
                BrojDanaGrejanja = 177
                TprosecnaGrejnogPerioda = 6.0056@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.633333333333333@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.225806451612903@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 6
                Lokacija = "Zone 6"
                Tprojektna = -15
                BrojStepenDanaGrejanja = 2400
                BrojDanaGrejanja = 165
                TprosecnaGrejnogPerioda = 4.4545@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                ' 0.2 × 30 = 6 and 0.2581 × 31 = 8, so 151 + 6 + 8 = 165 days.
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.2@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.258064516129032@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 7
                Lokacija = "Zone 7"
                Tprojektna = -16
                BrojStepenDanaGrejanja = 2900
                BrojDanaGrejanja = 191
                TprosecnaGrejnogPerioda = 3.8168@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.766666666666667@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 8
                Lokacija = "Zone 8"
                Tprojektna = -14
                BrojStepenDanaGrejanja = 2300
                BrojDanaGrejanja = 161
                TprosecnaGrejnogPerioda = 4.7143@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.2@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.129032258064516@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 9
                Lokacija = "Zone 9"
                Tprojektna = -10
                BrojStepenDanaGrejanja = 2100
                BrojDanaGrejanja = 160
                TprosecnaGrejnogPerioda = 5.875@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.166666666666667@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.129032258064516@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 10
                Lokacija = "Burgas"
                Tprojektna = -6
                BrojStepenDanaGrejanja = 2300
                BrojDanaGrejanja = 170
                TprosecnaGrejnogPerioda = 5.4706@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.333333333333333@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.290322580645161@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 11
                Lokacija = "Vidin"
                Tprojektna = -12
                BrojStepenDanaGrejanja = 2800
                BrojDanaGrejanja = 185
                TprosecnaGrejnogPerioda = 3.8649@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.566666666666667@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.548387096774194@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1
            Case 12
                Lokacija = "Sofia"
                Tprojektna = -16
                BrojStepenDanaGrejanja = 2900
                BrojDanaGrejanja = 190
                TprosecnaGrejnogPerioda = 3.7368@
                Xcoord = 0
                Ycoord = 0
                FormL1.GrejanjePoMesecimaMatrix(1) = 1
                FormL1.GrejanjePoMesecimaMatrix(2) = 1
                FormL1.GrejanjePoMesecimaMatrix(3) = 1
                FormL1.GrejanjePoMesecimaMatrix(4) = 0.666666666666667@
                FormL1.GrejanjePoMesecimaMatrix(10) = 0.612903225806452@
                FormL1.GrejanjePoMesecimaMatrix(11) = 1
                FormL1.GrejanjePoMesecimaMatrix(12) = 1

                ' Only Case 12 makes this extra ModuleSol call. All other IDs leave whatever that
                ' routine loads untouched.
                ModuleSol.SubLoadBugarskaZona7Matrix()
        End Select

        ' Degree-days = (indoor design temperature − mean heating-period temperature) × heating
        ' days, rounded by CInt to the nearest integer, with ties going to even. For Zone 1 with
        ' an indoor value of 20: (20 − 5.8132) × 182 = 2581.9976, which becomes 2582. This
        ' replaces the per-case constant, so the result follows the indoor temperature set
        ' elsewhere.
        BrojStepenDanaGrejanja = CInt((CDec(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja) - TprosecnaGrejnogPerioda) * CDec(BrojDanaGrejanja))

        ' Runs only after every location field and monthly fraction has been written, so the
        ' refresh sees the complete new data set.
        SubL1Refresh()
        ' Redraws the property grid last, so it shows the values left by SubL1Refresh.
        FormL1.PropertyGrid1.Refresh()

    End Sub


End Module
