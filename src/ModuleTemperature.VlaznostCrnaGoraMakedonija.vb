Partial Module ModuleTemperature

    ''' <summary>
    ''' Each loader writes all twelve months and the three strings without reading any existing
    ''' state. When loaders run in any sequence, only the last one's data is kept. A new loader has
    ''' to set every index from 1 to 12, or the skipped month keeps the previous location's value.
    ''' </summary>
    Public Sub SubFiE_Leskovac()
        ' No loader here writes index 0, so the twelve monthly figures sit in indices 1 to 12.
        ' Code that reads from index 0 gets whatever that slot already held.
        FiE(1) = 82
        FiE(2) = 76.7
        FiE(3) = 70.2
        FiE(4) = 68.2
        FiE(5) = 69.1
        FiE(6) = 68.2
        FiE(7) = 65
        FiE(8) = 66.1
        FiE(9) = 73.3
        FiE(10) = 77.4
        FiE(11) = 80.4
        ' Leskovac's figures fall from 82 at index 1 to 65 at index 7, then rise to 82.9 at index
        ' 12. The year therefore starts and ends near its highest values. Averaging indices 1 to
        ' 12 gives 879.5 / 12 ≈ 73.3.
        FiE(12) = 82.9
        ' The stored name is plain text, separate from the procedure name. Here the two match, but
        ' several loaders below spell the place differently from their procedure.
        FiE_RefMesto = "Leskovac"
        ' This source text and link repeat word for word in all eight Serbian loaders, so a change
        ' to the citation has to be made in each one.
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_Pozega()
        FiE(1) = 85.7
        FiE(2) = 79.7
        ' Unlike Leskovac, Požega's lowest figure is at index 4 (71.1), while index 7 holds 73.9.
        ' Code must not assume the minimum always falls in the same month.
        FiE(3) = 73.7
        FiE(4) = 71.1
        FiE(5) = 73.1
        FiE(6) = 74.6
        FiE(7) = 73.9
        FiE(8) = 75.1
        FiE(9) = 78.9
        FiE(10) = 81.9
        FiE(11) = 84.5
        FiE(12) = 86.8
        ' The name contains a non-ASCII letter, while the procedure is spelled SubFiE_Pozega. The
        ' file's encoding must keep the letter intact, and an exact text match between the two
        ' names fails.
        FiE_RefMesto = "Požega"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_CrniVrh()
        FiE(1) = 85
        FiE(2) = 83.4
        FiE(3) = 79.1
        FiE(4) = 74.5
        FiE(5) = 73.5
        FiE(6) = 75.1
        FiE(7) = 71.4
        ' Crni vrh reaches its lowest value at index 8 (70.2), one month later than Leskovac's
        ' minimum at index 7.
        FiE(8) = 70.2
        FiE(9) = 76.2
        FiE(10) = 81.9
        FiE(11) = 84.9
        FiE(12) = 86.3
        ' The stored name writes "vrh" in lower case, while the procedure uses CrniVrh. A default
        ' binary string comparison in Visual Basic is case-sensitive, so the two do not match.
        FiE_RefMesto = "Crni vrh"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_Kursumlija()
        FiE(1) = 83.1
        FiE(2) = 79.5
        FiE(3) = 73.9
        FiE(4) = 71.8
        FiE(5) = 74.3
        FiE(6) = 75.2
        FiE(7) = 72.3
        FiE(8) = 72.6
        FiE(9) = 77.6
        FiE(10) = 80.9
        FiE(11) = 82.4
        FiE(12) = 84
        ' The š is a non-ASCII letter, so the same encoding and matching caution as for Požega
        ' applies.
        FiE_RefMesto = "Kuršumlija"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_Loznica()
        FiE(1) = 83.1
        FiE(2) = 77.8
        FiE(3) = 71.5
        FiE(4) = 68.8
        ' Loznica's minimum is at index 4 (68.8), with index 5 only 0.2 higher at 69. A small
        ' correction to either value could move the minimum month.
        FiE(5) = 69
        FiE(6) = 70.7
        FiE(7) = 69.3
        FiE(8) = 70.6
        FiE(9) = 75.9
        FiE(10) = 80
        FiE(11) = 82
        FiE(12) = 83.9
        FiE_RefMesto = "Loznica"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_SmedPalanka()
        FiE(1) = 81
        FiE(2) = 75.2
        FiE(3) = 68.1
        FiE(4) = 66.1
        FiE(5) = 66.7
        FiE(6) = 68.5
        FiE(7) = 65.7
        FiE(8) = 66.4
        FiE(9) = 71.5
        FiE(10) = 75.3
        FiE(11) = 78.4
        FiE(12) = 82.1
        ' The procedure name shortens the place to SmedPalanka, while the stored name is written
        ' in full with a space. A lookup keyed on one form will not find the other.
        FiE_RefMesto = "Smederevska Palanka"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_Negotin()
        FiE(1) = 79.7
        FiE(2) = 75
        FiE(3) = 69.5
        FiE(4) = 66.4
        FiE(5) = 65.6
        FiE(6) = 63.3
        ' Negotin's 59.9 at index 7 is the lowest index-7 value among the eight Serbian loaders.
        ' The highest is Požega's 73.9.
        FiE(7) = 59.9
        FiE(8) = 61.8
        FiE(9) = 68.6
        FiE(10) = 76.5
        FiE(11) = 80.5
        FiE(12) = 82.5
        FiE_RefMesto = "Negotin"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_Dimitrovgrad()
        FiE(1) = 81.4
        FiE(2) = 77
        FiE(3) = 69.9
        FiE(4) = 67.1
        FiE(5) = 69.2
        FiE(6) = 70.1
        FiE(7) = 66.4
        FiE(8) = 66.3
        FiE(9) = 71.2
        FiE(10) = 75.1
        FiE(11) = 78.9
        FiE(12) = 82.4
        FiE_RefMesto = "Dimitrovgrad"
        FiE_Source = "Climate characteristics of Serbia, Republic Hydrometeorological Service of Serbia, 2013"
        FiE_web = "http://www.hidmet.gov.rs/podaci/meteorologija/eng/Klimatske_karakteristike_Srbije_prosirena_verzija.pdf"
    End Sub
    Public Sub SubFiE_Podgorica()
        ' The Montenegrin loaders use whole percentages, while the Serbian and NASA-based loaders
        ' use tenths.
        FiE(1) = 72
        FiE(2) = 68
        FiE(3) = 65
        FiE(4) = 66
        FiE(5) = 63
        FiE(6) = 60
        FiE(7) = 52
        FiE(8) = 52
        FiE(9) = 62
        FiE(10) = 68
        ' Podgorica's highest value is at index 11 (75), not index 12 (74). The yearly maximum is
        ' not always in the last month.
        FiE(11) = 75
        FiE(12) = 74
        FiE_RefMesto = "Podgorica"
        ' This citation is copied into the Podgorica, Nikšić and Pljevlja loaders, so an edit here
        ' must be repeated in the other two.
        FiE_Source = "PRAVILNIK O MINIMALNIM ZAHTJEVIMA ENERGETSKE EFIKASNOSTI ZGRADA, Tbl.18"
        FiE_web = "http://www.energetska-efikasnost.me/uploads/file/Dokumenta/Regulativa/01.%20Pravilnik%20o%20minimalnim%20zahtjevima%20EE%20zgrada.pdf"
    End Sub
    Public Sub SubFiE_Niksic()
        FiE(1) = 72
        FiE(2) = 70
        FiE(3) = 67
        ' Indices 4, 5 and 6 all hold 67. Nikšić's index 1 value of 72 is the same as Podgorica's.
        FiE(4) = 67
        FiE(5) = 67
        FiE(6) = 67
        FiE(7) = 57
        FiE(8) = 59
        FiE(9) = 66
        FiE(10) = 61
        FiE(11) = 75
        FiE(12) = 73
        ' Nikšić contains two non-ASCII letters. Like Požega, it depends on the file's encoding
        ' and does not match its ASCII procedure name.
        FiE_RefMesto = "Nikšić"
        FiE_Source = "PRAVILNIK O MINIMALNIM ZAHTJEVIMA ENERGETSKE EFIKASNOSTI ZGRADA, Tbl.18"
        FiE_web = "http://www.energetska-efikasnost.me/uploads/file/Dokumenta/Regulativa/01.%20Pravilnik%20o%20minimalnim%20zahtjevima%20EE%20zgrada.pdf"
    End Sub
    Public Sub SubFiE_Pljevlja()
        FiE(1) = 83
        FiE(2) = 78
        FiE(3) = 73
        ' Pljevlja keeps much higher values through the year than the other two Montenegrin
        ' loaders. Its lowest is 70 at index 4 and its highest 85 at index 12, a range of 15.
        ' Podgorica's range is 75 − 52 = 23.
        FiE(4) = 70
        FiE(5) = 71
        FiE(6) = 74
        FiE(7) = 72
        FiE(8) = 72
        FiE(9) = 76
        FiE(10) = 78
        FiE(11) = 81
        FiE(12) = 85
        FiE_RefMesto = "Pljevlja"
        FiE_Source = "PRAVILNIK O MINIMALNIM ZAHTJEVIMA ENERGETSKE EFIKASNOSTI ZGRADA, Tbl.18"
        FiE_web = "http://www.energetska-efikasnost.me/uploads/file/Dokumenta/Regulativa/01.%20Pravilnik%20o%20minimalnim%20zahtjevima%20EE%20zgrada.pdf"
    End Sub
    Public Sub SubFiE_Skopje()
        FiE(1) = 86.1
        FiE(2) = 80
        FiE(3) = 71.2
        FiE(4) = 64.3
        FiE(5) = 58.9
        ' Skopje's range is 86.2 − 49.5 = 36.7, about twice Leskovac's 82.9 − 65 = 17.9. The
        ' NASA-based sets swing much more across the year than the Serbian ones.
        FiE(6) = 54.7
        FiE(7) = 50.2
        FiE(8) = 49.5
        FiE(9) = 56.1
        FiE(10) = 69.4
        FiE(11) = 82.2
        FiE(12) = 86.2
        FiE_RefMesto = "Skopje"
        ' Every NASA-based loader builds its link from that town's own latitude and longitude.
        ' When a loader is copied for another town, the coordinates in the query must be changed
        ' along with the name.
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        ' Skopje's query gives the latitude as a whole number and the longitude to four decimals,
        ' while most other loaders use four decimals for both. The difference affects only the
        ' query text.
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=42&lon=21.4333&submit=Submit"
    End Sub
    Public Sub SubFiE_Bitola()
        ' Bitola and Veles hold identical monthly values, each in its own copy. Editing one leaves
        ' the other unchanged.
        FiE(1) = 84.4
        FiE(2) = 78.1
        FiE(3) = 69.9
        FiE(4) = 62
        FiE(5) = 55.5
        FiE(6) = 50
        ' Bitola's lowest value is 45.3 at index 7 and its highest is 85 at index 12, a range of
        ' 39.7.
        FiE(7) = 45.3
        FiE(8) = 45.7
        FiE(9) = 52.5
        FiE(10) = 66
        FiE(11) = 80.3
        FiE(12) = 85
        FiE_RefMesto = "Bitola"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.0319&lon=21.3347&submit=Submit"
    End Sub
    Public Sub SubFiE_Berovo()
        ' Berovo, Gevgelija, Demir Kapija and Kočani hold identical monthly values, each in its
        ' own copy. A correction has to be made in all four.
        FiE(1) = 83.1
        FiE(2) = 76.1
        FiE(3) = 66.9
        FiE(4) = 57.8
        FiE(5) = 52.2
        FiE(6) = 47.5
        FiE(7) = 43.7
        FiE(8) = 44.2
        FiE(9) = 49.8
        FiE(10) = 63.4
        FiE(11) = 78
        FiE(12) = 83.6
        FiE_RefMesto = "Berovo"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.7100&lon=22.8500&submit=Submit"
    End Sub
    Public Sub SubFiE_Veles()
        ' Veles repeats Bitola's figures, but its link carries different coordinates (41.72, 21.79
        ' against 41.03, 21.33). The link cannot be used to tell which copy a set of values
        ' belongs to.
        FiE(1) = 84.4
        FiE(2) = 78.1
        FiE(3) = 69.9
        FiE(4) = 62
        FiE(5) = 55.5
        FiE(6) = 50
        FiE(7) = 45.3
        FiE(8) = 45.7
        FiE(9) = 52.5
        FiE(10) = 66
        FiE(11) = 80.3
        FiE(12) = 85
        FiE_RefMesto = "Veles"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.7200&lon=21.7933&submit=Submit"
    End Sub
    Public Sub SubFiE_Gevgelija()
        FiE(1) = 83.1
        FiE(2) = 76.1
        FiE(3) = 66.9
        FiE(4) = 57.8
        FiE(5) = 52.2
        FiE(6) = 47.5
        FiE(7) = 43.7
        FiE(8) = 44.2
        FiE(9) = 49.8
        FiE(10) = 63.4
        FiE(11) = 78
        FiE(12) = 83.6
        ' Gevgelija is one of the four loaders with the Berovo figures. Only the name and the
        ' coordinates in the link differ from those copies.
        FiE_RefMesto = "Gevgelija"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.1403&lon=22.5028&submit=Submit"
    End Sub
    Public Sub SubFiE_Gostivar()
        ' Gostivar and Kičevo hold identical monthly values, each in its own copy, so a change to
        ' one does not reach the other.
        FiE(1) = 81.9
        FiE(2) = 76.4
        FiE(3) = 69.5
        FiE(4) = 63
        FiE(5) = 56.4
        FiE(6) = 51.3
        ' Gostivar's minimum of 45.4 at index 7 is only 0.1 above Bitola's 45.3. The two groups
        ' are close but remain separate sets.
        FiE(7) = 45.4
        FiE(8) = 46.3
        FiE(9) = 54
        FiE(10) = 65.7
        FiE(11) = 79.1
        FiE(12) = 82.9
        FiE_RefMesto = "Gostivar"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.8000&lon=20.9167&submit=Submit"
    End Sub
    Public Sub SubFiE_DemirKapija()
        FiE(1) = 83.1
        FiE(2) = 76.1
        FiE(3) = 66.9
        FiE(4) = 57.8
        FiE(5) = 52.2
        FiE(6) = 47.5
        FiE(7) = 43.7
        FiE(8) = 44.2
        FiE(9) = 49.8
        FiE(10) = 63.4
        FiE(11) = 78
        FiE(12) = 83.6
        ' Demir Kapija's stored name contains a space that the procedure name lacks, as with
        ' Smederevska Palanka.
        FiE_RefMesto = "Demir Kapija"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.4114&lon=22.2422&submit=Submit"
    End Sub
    Public Sub SubFiE_Kicevo()
        FiE(1) = 81.9
        FiE(2) = 76.4
        FiE(3) = 69.5
        FiE(4) = 63
        FiE(5) = 56.4
        FiE(6) = 51.3
        FiE(7) = 45.4
        FiE(8) = 46.3
        FiE(9) = 54
        FiE(10) = 65.7
        FiE(11) = 79.1
        FiE(12) = 82.9
        ' Kičevo contains a non-ASCII letter, so the encoding and name-matching caution given for
        ' Požega applies here as well.
        FiE_RefMesto = "Kičevo"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.5178&lon=20.9656&submit=Submit"
    End Sub
    Public Sub SubFiE_Kocani()
        FiE(1) = 83.1
        FiE(2) = 76.1
        FiE(3) = 66.9
        FiE(4) = 57.8
        FiE(5) = 52.2
        FiE(6) = 47.5
        FiE(7) = 43.7
        FiE(8) = 44.2
        FiE(9) = 49.8
        FiE(10) = 63.4
        FiE(11) = 78
        FiE(12) = 83.6
        FiE_RefMesto = "Kočani"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        ' The longitude in this query has three decimals while the latitude has four. The
        ' coordinates appear only in the link text, so their precision changes nothing else here.
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=41.9250&lon=22.405&submit=Submit"
    End Sub
    Public Sub SubFiE_KrivaPalanka()
        ' Kriva Palanka's figures are close to Skopje's but not identical. Index 1 is 85.5 against
        ' 86.1, and index 8 is 49.6 against 49.5. This is a distinct set, not another copy group.
        FiE(1) = 85.5
        FiE(2) = 79.3
        FiE(3) = 70.1
        FiE(4) = 62.4
        FiE(5) = 57.9
        FiE(6) = 54.2
        FiE(7) = 50
        FiE(8) = 49.6
        FiE(9) = 55.4
        FiE(10) = 68.4
        FiE(11) = 81.2
        FiE(12) = 85.7
        ' The stored name has a space that SubFiE_KrivaPalanka lacks. Code that maps names to
        ' loaders has to account for this difference.
        FiE_RefMesto = "Kriva Palanka"
        FiE_Source = "NASA Surface meteorology and Solar Energy: RETScreen Data "
        FiE_web = "https://eosweb.larc.nasa.gov/cgi-bin/sse/retscreen.cgi?email=rets@nrcan.gc.ca&step=1&lat=42.1167&lon=22.1833&submit=Submit"
    End Sub
End Module
