Partial Module ModuleTemperature

    ''' <summary>
    ''' Every heating field is set here, so nothing from a previously selected town is left behind.
    ''' FiE and its source strings are not touched.
    ''' </summary>
    Sub SubTemperatureAleksinac()
        ' None of the assignments below reads another field, so their order can change freely as
        ' long as SubBeogradTMatrix stays after them.
        Mesto = "Aleksinac"
        ' 176 is the sum of the monthly counts below: 31 + 28 + 31 + 11 = 101 for January to
        ' April, plus 14 + 30 + 31 = 75 for October to December.
        BrojDanaGrejanja = 176
        ' StartGrejanje is larger than EndGrejanje because the season runs across 31 December. In
        ' a non-leap year day 291 is 18 October and day 101 is 11 April.
        StartGrejanje = 291
        ' 101 equals the January-to-April counts, and 365 − 291 + 1 = 75 equals the
        ' October-to-December counts. The two day numbers and the monthly array therefore have to
        ' be edited together.
        EndGrejanje = 101
        ProsecnaSpoljnaTempGrejneSezone = 5.7D
        ' Nothing here derives this count, yet it agrees with the two values above: 176 × (20 −
        ' 5.7) = 2516.8, which rounds to 2517. Changing the days or the average temperature alone
        ' leaves this number stale.
        BrojStepenDana = 2517
        ' February is counted as 28 days, which matches the non-leap day numbers. October gets 31
        ' − 18 + 1 = 14 days from day 291. April gets 11 days, up to day 101.
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 11
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 14
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        ' The Integer 100 widens to Decimal, so Tkor becomes exactly 0.076633. It is positive
        ' here, where BrojStepenDana is 2517, while Beograd, with 2520, stores a negative value.
        Tkor = 7.6633D / 100
        ' This is called last, after every field above is set. Both towns load the Beograd matrix.
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' Writes the same fields in the same order as SubTemperatureAleksinac, so switching between
    ''' the two towns in either direction replaces every heating value.
    ''' </summary>
    Sub SubTemperatureBeograd()
        Mesto = "Beograd"
        BrojDanaGrejanja = 175
        ' Day 289 is 16 October, giving 16 October days. Day 98 is 8 April, giving 8 April days.
        ' Together with November to March that totals 175.
        StartGrejanje = 289
        ' 98 is 31 + 28 + 31 + 8, the January-to-April counts, and 365 − 289 + 1 = 77 is 16 + 30 +
        ' 31, the October-to-December counts, so these day numbers and the monthly array stay in
        ' step.
        EndGrejanje = 98
        ProsecnaSpoljnaTempGrejneSezone = 5.6D
        ' As for Aleksinac, this agrees with the days and average above: 175 × (20 − 5.6) gives
        ' exactly 2520.
        BrojStepenDana = 2520
        DanaGrajanjaPoMesecima(1) = 31
        DanaGrajanjaPoMesecima(2) = 28
        DanaGrajanjaPoMesecima(3) = 31
        DanaGrajanjaPoMesecima(4) = 8
        DanaGrajanjaPoMesecima(5) = 0
        DanaGrajanjaPoMesecima(6) = 0
        DanaGrajanjaPoMesecima(7) = 0
        DanaGrajanjaPoMesecima(8) = 0
        DanaGrajanjaPoMesecima(9) = 0
        DanaGrajanjaPoMesecima(10) = 16
        DanaGrajanjaPoMesecima(11) = 30
        DanaGrajanjaPoMesecima(12) = 31
        ' Decimal division gives −0.000384, which is far smaller in size than Aleksinac's
        ' 0.076633, even though both towns load the same matrix afterwards.
        Tkor = -0.0384D / 100 'pozitivna vrednost za gradove sa manjm stepenom dana od Beograda, negativna od Aleksinca, izmereno
        SubBeogradTMatrix()
    End Sub

    ''' <summary>
    ''' This fills all twelve monthly values of outdoor relative humidity in percent (0 to 100),
    ''' unlike Tkor, which is a fraction. Every SubFiE_ routine overwrites the whole array and all
    ''' three FiE_ strings, so calling several in a row leaves only the last station.
    ''' </summary>
    Sub SubFiE_Beograd()
        ' Indexes 1 to 12 are January to December, matching DanaGrajanjaPoMesecima. Index 0 is not
        ' written by any routine here.
        FiE(1) = 77.9D
        FiE(2) = 71.2D
        FiE(3) = 63.3D
        FiE(4) = 60.8D
        FiE(5) = 60.9D
        FiE(6) = 63.3D
        ' Whole-number literals such as 61 widen to Decimal, so they need no D suffix.
        FiE(7) = 61
        FiE(8) = 61.4D
        FiE(9) = 67.3D
        FiE(10) = 71.2D
        FiE(11) = 75.4D
        FiE(12) = 79
        ' Mesto is not changed, so the humidity station can differ from the heating town.
        ' FiE_RefMesto is the only record of which station filled FiE.
        FiE_RefMesto = "Beograd"
        ' The same source text is repeated in every SubFiE_ routine. A change of source has to be
        ' made in each one.
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        ' The address is only stored as text, and nothing in this module opens it.
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    ''' <summary>
    ''' Same shape as SubFiE_Beograd: twelve values in calendar order, then the station name and the
    ''' two shared source strings.
    ''' </summary>
    Sub SubFiE_Zlatibor()
        FiE(1) = 83
        FiE(2) = 79.5D
        FiE(3) = 74.3D
        FiE(4) = 69.9D
        ' 70D and 70 yield the same Decimal value, because the suffix makes no difference for
        ' whole numbers.
        FiE(5) = 70D
        FiE(6) = 72.7D
        FiE(7) = 70.4D
        FiE(8) = 70.2D
        FiE(9) = 75.2D
        FiE(10) = 77.6D
        FiE(11) = 80.4D
        FiE(12) = 84.7D
        FiE_RefMesto = "Zlatibor"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Sombor()
        FiE(1) = 83.7D
        FiE(2) = 77.6D
        FiE(3) = 70.5D
        FiE(4) = 66.4D
        FiE(5) = 63.8D
        FiE(6) = 64.9D
        FiE(7) = 63.9D
        FiE(8) = 65.7D
        FiE(9) = 71.2D
        FiE(10) = 74.7D
        FiE(11) = 81.8D
        FiE(12) = 85.5D
        FiE_RefMesto = "Sombor"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Kikinda()
        FiE(1) = 86.2D
        FiE(2) = 79.8D
        FiE(3) = 70.9D
        FiE(4) = 65.7D
        FiE(5) = 64.2D
        FiE(6) = 66.5D
        FiE(7) = 64
        FiE(8) = 65.3D
        FiE(9) = 70.5D
        FiE(10) = 74.7D
        FiE(11) = 82.2D
        FiE(12) = 87.2D
        FiE_RefMesto = "Kikinda"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Becej()
        FiE(1) = 85.6D
        FiE(2) = 78.6D
        FiE(3) = 69.5D
        FiE(4) = 65.3D
        FiE(5) = 62.1D
        FiE(6) = 64.7D
        FiE(7) = 62.6D
        FiE(8) = 64.2D
        FiE(9) = 68.9D
        FiE(10) = 72.8D
        FiE(11) = 81
        FiE(12) = 85.9D
        FiE_RefMesto = "Becej"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Zrenjanin()
        FiE(1) = 84.7D
        FiE(2) = 78.4D
        FiE(3) = 70.1D
        FiE(4) = 66.2D
        FiE(5) = 64.7D
        FiE(6) = 67.6D
        FiE(7) = 65.9D
        FiE(8) = 65.6D
        FiE(9) = 70.7D
        FiE(10) = 74.3D
        FiE(11) = 81.1D
        FiE(12) = 85.9D
        FiE_RefMesto = "Zrenjanin"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_NoviSad()
        FiE(1) = 85.1D
        FiE(2) = 79.2D
        FiE(3) = 70.9D
        FiE(4) = 67
        FiE(5) = 66.4D
        FiE(6) = 69.2D
        FiE(7) = 67.5D
        FiE(8) = 67.6D
        FiE(9) = 72.3D
        FiE(10) = 75.6D
        FiE(11) = 82.1D
        FiE(12) = 85.7D
        ' The stored name has a space, unlike the routine name, so the routine name cannot be
        ' rebuilt from FiE_RefMesto by plain text matching.
        FiE_RefMesto = "Novi Sad"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_SremskaMitrovica()
        FiE(1) = 87.4D
        FiE(2) = 80.6D
        FiE(3) = 72.8D
        FiE(4) = 69.4D
        FiE(5) = 68.1D
        FiE(6) = 71.6D
        FiE(7) = 71
        FiE(8) = 70.7D
        FiE(9) = 75.1D
        FiE(10) = 77.9D
        FiE(11) = 84.5D
        ' 88.3 is the highest value set by any SubFiE_ routine in this module.
        FiE(12) = 88.3D
        FiE_RefMesto = "Sremska Mitrovica"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Valjevo()
        FiE(1) = 81.6D
        FiE(2) = 76.4D
        FiE(3) = 70.1D
        FiE(4) = 68.2D
        FiE(5) = 68.1D
        FiE(6) = 69.6D
        FiE(7) = 67.2D
        FiE(8) = 68.5D
        FiE(9) = 74.1D
        FiE(10) = 78.1D
        FiE(11) = 80.5D
        FiE(12) = 82.4D
        FiE_RefMesto = "Valjevo"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Kragujevac()
        FiE(1) = 79.3D
        FiE(2) = 74.7D
        FiE(3) = 68.6D
        FiE(4) = 66.8D
        FiE(5) = 68.2D
        FiE(6) = 68.5D
        FiE(7) = 65.4D
        FiE(8) = 66.5D
        FiE(9) = 71.6D
        FiE(10) = 74.8D
        FiE(11) = 77.1D
        FiE(12) = 80.4D
        FiE_RefMesto = "Kragujevac"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Kraljevo()
        FiE(1) = 81.4D
        FiE(2) = 75
        FiE(3) = 69
        FiE(4) = 66.4D
        FiE(5) = 68.8D
        FiE(6) = 70
        FiE(7) = 67.5D
        FiE(8) = 67.8D
        FiE(9) = 73.4D
        FiE(10) = 77.2D
        FiE(11) = 79.3D
        FiE(12) = 82.4D
        FiE_RefMesto = "Kraljevo"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Krusevac()
        FiE(1) = 84.7D
        FiE(2) = 79.1D
        FiE(3) = 72.9D
        FiE(4) = 70.8D
        FiE(5) = 72.3D
        FiE(6) = 72.2D
        FiE(7) = 69.9D
        FiE(8) = 69.4D
        FiE(9) = 74.2D
        FiE(10) = 78.5D
        FiE(11) = 81.4D
        FiE(12) = 85.3D
        ' The name keeps Serbian letters such as š, while the routine name uses plain letters. Any
        ' comparison against FiE_RefMesto has to use the exact Unicode text.
        FiE_RefMesto = "Kruševac"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Kopaonik()
        ' Kopaonik is the only station here whose February value, 82.7, exceeds January's 81.1, so
        ' the stored values do not always fall from January to February.
        FiE(1) = 81.1D
        FiE(2) = 82.7D
        FiE(3) = 81.7D
        FiE(4) = 80.2D
        FiE(5) = 78.7D
        FiE(6) = 78.6D
        FiE(7) = 75.1D
        FiE(8) = 74.2D
        FiE(9) = 80.1D
        FiE(10) = 79.7D
        FiE(11) = 81.6D
        FiE(12) = 83.5D
        FiE_RefMesto = "Kopaonik"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Cuprija()
        FiE(1) = 81.8D
        FiE(2) = 76.6D
        FiE(3) = 70.6D
        FiE(4) = 68.3D
        FiE(5) = 68.8D
        FiE(6) = 70.1D
        FiE(7) = 67.5D
        FiE(8) = 67.2D
        FiE(9) = 73
        FiE(10) = 76.8D
        FiE(11) = 79.3D
        FiE(12) = 82.7D
        FiE_RefMesto = "Ćuprija"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Zajecar()
        FiE(1) = 79
        FiE(2) = 75
        FiE(3) = 70.6D
        FiE(4) = 68.7D
        FiE(5) = 69
        FiE(6) = 67.8D
        FiE(7) = 64.3D
        FiE(8) = 65.9D
        FiE(9) = 71.4D
        FiE(10) = 77.8D
        FiE(11) = 80.6D
        FiE(12) = 81.9D
        FiE_RefMesto = "Zaječar"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Sjenica()
        FiE(1) = 82.5D
        FiE(2) = 80.1D
        FiE(3) = 76.7D
        FiE(4) = 72.4D
        FiE(5) = 72.1D
        FiE(6) = 73.2D
        FiE(7) = 72.2D
        FiE(8) = 73.1D
        FiE(9) = 77.5D
        FiE(10) = 78.8D
        FiE(11) = 81.1D
        FiE(12) = 83.7D
        FiE_RefMesto = "Sjenica"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Nis()
        FiE(1) = 79.9D
        FiE(2) = 73.9D
        FiE(3) = 66.1D
        FiE(4) = 63.5D
        FiE(5) = 64.8D
        FiE(6) = 65
        FiE(7) = 61.2D
        FiE(8) = 61.3D
        FiE(9) = 68.5D
        FiE(10) = 73.2D
        FiE(11) = 77.4D
        FiE(12) = 80.6D
        FiE_RefMesto = "Niš"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Sub SubFiE_Vranje()
        FiE(1) = 81.5D
        FiE(2) = 74.8D
        FiE(3) = 67.2D
        FiE(4) = 63.9D
        FiE(5) = 65.2D
        FiE(6) = 64.4D
        FiE(7) = 60.5D
        ' 60.4 is the lowest value set by any SubFiE_ routine in this module, so every stored
        ' humidity lies between 60.4 and 88.3.
        FiE(8) = 60.4D
        FiE(9) = 66.9D
        FiE(10) = 73.3D
        FiE(11) = 79.5D
        FiE(12) = 83.2D
        FiE_RefMesto = "Vranje"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    ''' <summary>
    ''' Like every SubFiE_ routine, this leaves Mesto, Tkor, the heating day fields and
    ''' DanaGrajanjaPoMesecima unchanged, so choosing a station never resets the heating town.
    ''' </summary>
    Sub SubFiE_Vrsac()
        FiE(1) = 80.9D
        FiE(2) = 75.6D
        FiE(3) = 68.2D
        FiE(4) = 65
        FiE(5) = 65.2D
        FiE(6) = 68
        FiE(7) = 65.4D
        FiE(8) = 64.1D
        FiE(9) = 68.2D
        FiE(10) = 70.4D
        FiE(11) = 75.2D
        FiE(12) = 81.1D
        FiE_RefMesto = "Vršac"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
End Module
