Imports EvdaRen.JezikNamespace

Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the lookup tables of the lighting and PV tabs that SubWriteCombo lists and the
    ''' transfers write into the tables: (case, language) with cases from 1 and the languages 0 to 8
    ''' of FormIntro.Jezik; index 0 of a case stays empty ("nothing chosen").
    ''' - OsvetljenjeNamena 1-31: the uses of SubDozvoljenaInstalisanaSnaga, each shown with its
    '''   allowed lighting power.
    ''' - OsvetljenjeFd 1-3: the three Fd values of SubOsvetljenjeFdVal.
    ''' - FotonaponskiTipCelije 1-6, FotonaponskiNacinUgradnje 1-3 (mounting index of
    '''   FotonaponskiEnergija), FotonaponskiOrijentacija 1-8 (azimuth from north in steps of 45°)
    '''   and FotonaponskiNagib 1-7 (0° to 90° in steps of 15°, as the PVtag names count them).
    ''' </summary>
    Sub SubTabele()
        Dim J As Integer
        Dim i As Integer

        ReDim OsvetljenjeNamena(31, 8)
        ReDim OsvetljenjeFd(3, 8)
        ReDim FotonaponskiTipCelije(6, 8)
        ReDim FotonaponskiNacinUgradnje(3, 8)
        ReDim FotonaponskiOrijentacija(8, 8)
        FotonaponskiNagib = New Integer() {0, 0, 15, 30, 45, 60, 75, 90}

        ' The allowed power of each use is read from SubDozvoljenaInstalisanaSnaga, which also sets
        ' the hour fields; those are put back to their start values afterwards.
        For i = 1 To 31
            SubDozvoljenaInstalisanaSnaga(i)
            For J = 0 To 8
                OsvetljenjeNamena(i, J) = ModuleJezik.Namena(J) & " " & i & " (" & OsvetljenjeDozvoljenaSnaga & " W/m²)"
            Next
        Next
        OsvetljenjeDozvoljenaSnaga = Nothing
        OsvetljenjeCasovaDanju = 0
        OsvetljenjeCasovaNocu = 0

        For J = 0 To 8
            OsvetljenjeFd(1, J) = "Fd = 1"
            OsvetljenjeFd(2, J) = "Fd = 0.9"
            OsvetljenjeFd(3, J) = "Fd = 0.8"

            FotonaponskiOrijentacija(1, J) = ModuleJezik.Sever(J) & " (0°)"
            FotonaponskiOrijentacija(2, J) = ModuleJezik.Sever(J) & "-" & ModuleJezik.Istok(J) & " (45°)"
            FotonaponskiOrijentacija(3, J) = ModuleJezik.Istok(J) & " (90°)"
            FotonaponskiOrijentacija(4, J) = ModuleJezik.Jug(J) & "-" & ModuleJezik.Istok(J) & " (135°)"
            FotonaponskiOrijentacija(5, J) = ModuleJezik.Jug(J) & " (180°)"
            FotonaponskiOrijentacija(6, J) = ModuleJezik.Jug(J) & "-" & ModuleJezik.Zapad(J) & " (225°)"
            FotonaponskiOrijentacija(7, J) = ModuleJezik.Zapad(J) & " (270°)"
            FotonaponskiOrijentacija(8, J) = ModuleJezik.Sever(J) & "-" & ModuleJezik.Zapad(J) & " (315°)"
        Next

        SubT(FotonaponskiTipCelije, 1, "Monokristalni silicijum", "Монокристални силицијум", "Mono-crystalline silicon", "Monokristalen silicium", "Монокристален силициум", "Silic monokristalor", "Siliciu monocristalin")
        SubT(FotonaponskiTipCelije, 2, "Polikristalni silicijum", "Поликристални силицијум", "Multi-crystalline silicon", "Polikristalen silicium", "Поликристален силициум", "Silic polikristalor", "Siliciu policristalin")
        SubT(FotonaponskiTipCelije, 3, "Tankoslojni amorfni silicijum", "Танкослојни аморфни силицијум", "Thin-film amorphous silicon", "Tenkosloen amorfen silicium", "Тенкослоен аморфен силициум", "Silic amorf me shtresë të hollë", "Siliciu amorf în strat subțire")
        SubT(FotonaponskiTipCelije, 4, "Ostali tankoslojni", "Остали танкослојни", "Other thin-film", "Drugi tenkoslojni", "Други тенкослојни", "Të tjera me shtresë të hollë", "Alte straturi subțiri")
        SubT(FotonaponskiTipCelije, 5, "Tankoslojni CIS", "Танкослојни CIS", "Thin-film CIS", "Tenkosloen CIS", "Тенкослоен CIS", "CIS me shtresë të hollë", "CIS în strat subțire")
        SubT(FotonaponskiTipCelije, 6, "Tankoslojni CdTe", "Танкослојни CdTe", "Thin-film CdTe", "Tenkosloen CdTe", "Тенкослоен CdTe", "CdTe me shtresë të hollë", "CdTe în strat subțire")

        SubT(FotonaponskiNacinUgradnje, 1, "Neventilisani moduli", "Невентилисани модули", "Unventilated modules", "Neventilirani moduli", "Невентилирани модули", "Module të paventiluara", "Module neventilate")
        SubT(FotonaponskiNacinUgradnje, 2, "Umereno ventilisani moduli", "Умерено вентилисани модули", "Moderately ventilated modules", "Umereno ventilirani moduli", "Умерено вентилирани модули", "Module mesatarisht të ventiluara", "Module ventilate moderat")
        SubT(FotonaponskiNacinUgradnje, 3, "Jako ili prinudno ventilisani moduli", "Јако или принудно вентилисани модули", "Strongly or forced ventilated modules", "Silno ili prisilno ventilirani moduli", "Силно или присилно вентилирани модули", "Module të ventiluara fort ose me detyrim", "Module puternic sau forțat ventilate")
    End Sub

    ''' <summary>
    ''' Writes one case of a (case, language) table: Serbian for 0 and 1, English for 3 and 6.
    ''' </summary>
    Private Sub SubT(ByVal a(,) As String, ByVal i As Integer, ByVal sr As String, ByVal srCyr As String, ByVal en As String, ByVal mk As String, ByVal mkCyr As String, ByVal sq As String, ByVal ro As String)
        Dim t() As String = {sr, sr, srCyr, en, mk, mkCyr, en, sq, ro}
        For J As Integer = 0 To 8
            a(i, J) = t(J)
        Next
    End Sub

End Class
