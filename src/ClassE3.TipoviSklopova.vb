' Serves a form for building-envelope constructions, where each edit is addressed by a
' construction type (TipKonstrukcije) and a selected row (SelRow) held in
' MDIParent1.PodaciAll.PodaciE3. Some methods fill lookup tables: names in six label columns for
' 25 construction types, surface resistances per type, and preset values for 20 window kinds.
' Others copy grid IDs into IDMatrix, reject a duplicate label before loading the selected row's
' Rsi/Rse and calling SubProveraU, and show or hide FormS1 controls depending on whether the
' selected row has a code or a positive Umax. The matrices are shared state, so TipKonstrukcije
' and SelRow must be set before any row-level method runs.
Partial Public Class ClassE3

    ''' <summary>
    ''' Copies the ColID cell of grid rows 0 to 47 into IDMatrix slots 1 to 48 of the current
    ''' construction type; the grid is zero-based and the matrix one-based, so grid row a-1 goes to
    ''' slot a.
    ''' </summary>
    Sub SubWriteMatrix2()

        ' Any failure, for example a grid with fewer than 48 rows, jumps to err_, which reports
        ' only the error number; slots written before the failure keep their new values.
        On Error GoTo err_

        Dim a As Integer

        a = 1
        ' Loop Until is tested after the body, so a runs 1 through 48 and the loop ends when it
        ' reaches 49.
        Do
            MDIParent1.PodaciAll.PodaciE3.IDMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, a) = FormS1.DataGridViewSklopovi.Item("ColID", a - 1).Value
            a = a + 1
        Loop Until a = 49

        Exit Sub
err_:
        MsgBox("ErrorSubWriteMatrix2 " & Err.Number)

    End Sub

    Sub SubFileObvivelRock(ByVal tip As String)

        On Error GoTo err_

        ' Cuts ProductName length plus 4 characters from the end of the executable path to leave
        ' its folder; for a product named App and a path ending in \App.exe, 3 + 4 = 7 characters
        ' ("App.exe") are removed, leaving the folder with its trailing backslash. This works only
        ' when the executable's file name is the product name plus a four-character extension such
        ' as ".exe".
        Dim a As Integer = Application.ProductName.Length + 4
        Dim tt As String = Application.ExecutablePath.Remove(Application.ExecutablePath.Length - a, a)
        Dim b As String = tt & "Resources\" & tip

        ' If the file is missing or cannot be started, Process.Start raises an error that lands in
        ' err_, which shows the error number.
        Process.Start(b)

        Exit Sub
err_:
        MsgBox("ErrorSubFileObvivelRock  " & Err.Number)

    End Sub

    ''' <summary>
    ''' Maps an insulation code to a display name and a PDF file name; some codes share one PDF
    ''' (Qa/Qb, Qc/Qd, Qi/Qj).
    ''' </summary>
    Public Sub SubFindNazivIzolacije(ByVal code As String, ByVal red As Integer)
        Dim naziv As String = ""
        Dim ddd As String = ""
        ' Codes are matched exactly as given; any other value, including an empty string, falls
        ' through with naziv and ddd still empty.
        Select Case code
            Case Is = "Qa"
                naziv = "Obvivel Rock S"
                ddd = "Rock S i SK.pdf"
            Case Is = "Qb"
                naziv = "Obvivel Rock SK"
                ddd = "Rock S i SK.pdf"
            Case Is = "Qc"
                naziv = "Obvivel Rock L"
                ddd = "Rock L i Rock M.pdf"
            Case Is = "Qd"
                naziv = "Obvivel Rock M"
                ddd = "Rock L i Rock M.pdf"
            Case Is = "Qe"
                naziv = "Obvivel Rock P"
                ddd = "Rock P.pdf"
            Case Is = "Qf"
                naziv = "Obvivel Rock TF"
                ddd = "Rock TF.pdf"
            Case Is = "Qg"
                naziv = "Obvivel Rock T"
                ddd = "Rock T.pdf"
            Case Is = "Qh"
                naziv = "Obvivel Rock Z"
                ddd = "Rock Z.pdf"
            Case Is = "Qi"
                naziv = "Obvivel Rock H"
                ddd = "Rock H i Rock D.pdf"
            Case Is = "Qj"
                naziv = "Obvivel Rock D"
                ddd = "Rock H i Rock D.pdf"
        End Select
    End Sub

    ''' <summary>
    ''' Stores the preset pair for window kind TipP (1 to 20), a fixed frame factor and the
    ''' description in the selected row of the current construction type.
    ''' </summary>
    Public Sub SubTipProzora2(ByVal TipP As Integer, ByVal opis As String)

        Dim Tepl_otp_P_Dec As Decimal
        Dim Faktor_G_Dec As Decimal
        Dim TipK As Integer
        Dim SelR As Integer

        ' Decimal Nothing is 0, so a TipP outside 1 to 20 writes 0 into UMatrix and FaktorGMatrix,
        ' while the frame factor and description are still written.
        Tepl_otp_P_Dec = Nothing
        Faktor_G_Dec = Nothing

        Select Case TipP

            ' Each case sets the UMatrix value and the FaktorGMatrix value together; for example,
            ' TipP 3 stores 4.6 and 0.87, and TipP 14 stores 1 and 0.35.
            Case Is = 1 : Tepl_otp_P_Dec = 3.5D : Faktor_G_Dec = 0.8D
            Case Is = 2 : Tepl_otp_P_Dec = 3.3D : Faktor_G_Dec = 0.8D
            Case Is = 3 : Tepl_otp_P_Dec = 4.6D : Faktor_G_Dec = 0.87D
            Case Is = 4 : Tepl_otp_P_Dec = 3.1D : Faktor_G_Dec = 0.75D
            Case Is = 5 : Tepl_otp_P_Dec = 3D : Faktor_G_Dec = 0.75D
            Case Is = 6 : Tepl_otp_P_Dec = 2.8D : Faktor_G_Dec = 0.7D
            Case Is = 7 : Tepl_otp_P_Dec = 2D : Faktor_G_Dec = 0.6D
            Case Is = 8 : Tepl_otp_P_Dec = 1.8D : Faktor_G_Dec = 0.55D
            Case Is = 9 : Tepl_otp_P_Dec = 1.5D : Faktor_G_Dec = 0.5D
            Case Is = 10 : Tepl_otp_P_Dec = 2.8D : Faktor_G_Dec = 0.6D
            Case Is = 11 : Tepl_otp_P_Dec = 2.7D : Faktor_G_Dec = 0.6D
            Case Is = 12 : Tepl_otp_P_Dec = 1.7D : Faktor_G_Dec = 0.4D
            Case Is = 13 : Tepl_otp_P_Dec = 1.3D : Faktor_G_Dec = 0.35D
            Case Is = 14 : Tepl_otp_P_Dec = 1D : Faktor_G_Dec = 0.35D
            Case Is = 15 : Tepl_otp_P_Dec = 3.3D : Faktor_G_Dec = 0.75D
            Case Is = 16 : Tepl_otp_P_Dec = 3.1D : Faktor_G_Dec = 0.75D
            Case Is = 17 : Tepl_otp_P_Dec = 2.5D : Faktor_G_Dec = 0.5D
            Case Is = 18 : Tepl_otp_P_Dec = 2.2D : Faktor_G_Dec = 0.45D
            Case Is = 19 : Tepl_otp_P_Dec = 1.4D : Faktor_G_Dec = 0.4D
            Case Is = 20 : Tepl_otp_P_Dec = 1.1D : Faktor_G_Dec = 0.35D

        End Select

        ' Type and row are read from shared state at call time, so SelRow must already point at
        ' the row being edited.
        TipK = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelR = MDIParent1.PodaciAll.PodaciE3.SelRow

        MDIParent1.PodaciAll.PodaciE3.UMatrix(TipK, SelR) = Tepl_otp_P_Dec
        MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipK, SelR) = Faktor_G_Dec
        ' The frame factor is 0.25 for every window kind, including an unmatched TipP.
        MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipK, SelR) = 0.25D
        MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipK, SelR) = opis

        ' The property grid is refreshed only after all four writes, so it shows the complete new
        ' set.
        FormStructureProperties.PropertyGrid1.Refresh()

    End Sub
    ''' <summary>
    ''' Fills the Rsi and Rse arrays per construction index. Only indexes 1 and 4 to 10 are set
    ''' here, so any other index keeps whatever it already held.
    ''' </summary>
    Public Sub SubDefinisanjeR()
        'Rsi
        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(1) = 0.13 'zid prema spoljašnjoj s.
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(1) = 0.04 'zid prema spoljašnjoj s.

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(4) = 0.17 'medjuspratna k. ispod std.sp. grejana zgr.
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(4) = 0 'medjuspratna k. ispod std.sp. grejana zgr.

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(5) = 0.1 'medjuspratna k. izmedju grejanih prostora razl.
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(5) = 0.04 'medjuspratna k. izmedju grejanih prostora razl.

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(6) = 0.1 'medjuspratna k. iznad gr. prostora
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(6) = 0.04 'medjuspratna k. iznad gr. prostora

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(7) = 0.17 'kos krov
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(7) = 0.04 'kos krov

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(8) = 0.17 'kos krov
        ' Index 8 uses 0.17 on both sides, while index 7 uses 0.04 on the outside.
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(8) = 0.17 'kos krov

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(9) = 0.1 'medjuspratna k. iznad spoljašnjega prostora
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(9) = 0.1 'medjuspratna k. iznad spoljašnjega prostora

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcijeMatrix(10) = 0.13 'transparentne površine
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcijeMatrix(10) = 0 'transparentne površine

    End Sub
    ''' <summary>
    ''' Fills TipSklopaMatrix(type, column) for 25 construction types. Columns 1 to 6 hold Serbian
    ''' Latin, Serbian Cyrillic, English, Macedonian Latin, Macedonian Cyrillic and English again,
    ''' so a language index picks the column.
    ''' </summary>
    Public Sub SubTipoviSklopova()
        ' a is set to the type number before each block of six assignments; a new type needs a new
        ' block with the next number.
        Dim a As Integer = 1

        TipSklopaMatrix(a, 1) = "Spoljni zid"
        TipSklopaMatrix(a, 2) = "Спољни зид"
        TipSklopaMatrix(a, 3) = "Facade wall"
        TipSklopaMatrix(a, 4) = "Nadvorešni zidovi"
        TipSklopaMatrix(a, 5) = "Надворешни ѕидови"
        TipSklopaMatrix(a, 6) = "Facade walls"

        a = 2
        TipSklopaMatrix(a, 1) = "Dilatacioni zid"
        TipSklopaMatrix(a, 2) = "Дилатациони зид"
        TipSklopaMatrix(a, 3) = "Dilataion wall"
        TipSklopaMatrix(a, 4) = "Nadvorešni zidovi kon dilatacijska fuga so susedna zgrada"
        TipSklopaMatrix(a, 5) = "Надворешни ѕидови кон дилатацијска фуга со суседна зграда"
        TipSklopaMatrix(a, 6) = "Dilataion walls"

        a = 3
        TipSklopaMatrix(a, 1) = "Zid izmedju grejanih prostora različitih korisnika"
        TipSklopaMatrix(a, 2) = "Зид између грејаних простора различитих корисника"
        TipSklopaMatrix(a, 3) = "Wall between heated spaces differnet users"
        TipSklopaMatrix(a, 4) = "Zidovi što graničat so greani prostori so različiti grejni sistemi ili korisnici"
        TipSklopaMatrix(a, 5) = "Ѕидови што граничат со греани простори со различити грејни системи или корисници"
        TipSklopaMatrix(a, 6) = "Walls between heated spaces differnet heating systems or users"

        a = 4
        TipSklopaMatrix(a, 1) = "Medjuspratna  k. izmedju grejanih prostora različitih korisnika"
        TipSklopaMatrix(a, 2) = "Међуспратна  к. између грејаних простора различитих корисника"
        TipSklopaMatrix(a, 3) = "Floor/ceiling between heated spaces differnet users"
        TipSklopaMatrix(a, 4) = "Medjukatni konstrukcii pomedju prostori za domuvanje i delovni prostori"
        TipSklopaMatrix(a, 5) = "Меѓукатни конструкции помеѓу простори за домување и деловни простори"
        TipSklopaMatrix(a, 6) = "Floors/ceilings between flats and working spaces"

        a = 5
        TipSklopaMatrix(a, 1) = "Ravan krov iznad grejanog prostora"
        TipSklopaMatrix(a, 2) = "Раван кров изнад грејаног простора"
        TipSklopaMatrix(a, 3) = "Flat roof above heated space"
        TipSklopaMatrix(a, 4) = "Ramni pokrivi nad greani prostori"
        TipSklopaMatrix(a, 5) = "Рамни покриви над греани простори"
        TipSklopaMatrix(a, 6) = "Flat roofs above heated space"

        a = 6
        TipSklopaMatrix(a, 1) = "Ravan krov iznad negrejanog prostora"
        TipSklopaMatrix(a, 2) = "Раван кров изнад негрејаног простора"
        TipSklopaMatrix(a, 3) = "Flat roof above unheated space"
        TipSklopaMatrix(a, 4) = "Ramni pokrivi nad negreani prostori"
        TipSklopaMatrix(a, 5) = "Рамни покриви над негреани простори"
        TipSklopaMatrix(a, 6) = "Flat roofs above unheated space"

        a = 7
        TipSklopaMatrix(a, 1) = "Kos krov iznad grejanog prostora"
        TipSklopaMatrix(a, 2) = "Кос кров изнад грејаног простора"
        TipSklopaMatrix(a, 3) = "Piched roof above heated space"
        TipSklopaMatrix(a, 4) = "Kosi pokrivi nad greani prostori"
        TipSklopaMatrix(a, 5) = "Коси покриви над греани простори"
        TipSklopaMatrix(a, 6) = "Piched roofs above heated space"

        a = 8
        TipSklopaMatrix(a, 1) = "Kos krov iznad negrejanog prostora"
        TipSklopaMatrix(a, 2) = "Кос кров изнад негрејаног простора"
        TipSklopaMatrix(a, 3) = "Piched roof above unheated space"
        TipSklopaMatrix(a, 4) = "Kosi pokrivi nad negreani prostori"
        TipSklopaMatrix(a, 5) = "Коси покриви над негреани простори"
        TipSklopaMatrix(a, 6) = "Piched roofs above unheated space"

        a = 9
        TipSklopaMatrix(a, 1) = "Medjuspratna  k. iznad spoljnog prostora"
        TipSklopaMatrix(a, 2) = "Међуспратна к. изнад спољашњег простора"
        TipSklopaMatrix(a, 3) = "Floor above external space"
        TipSklopaMatrix(a, 4) = "Medjukatni konstrukcii nad otvoren prostor"
        TipSklopaMatrix(a, 5) = "Меѓукатни конструкции над отворен простор"
        TipSklopaMatrix(a, 6) = "Floors/Ceilings above external space"

        ' Rows 10 to 15 (windows, winter gardens, glass roofs, external doors, shop windows, glass
        ' blocks) use the same numbers 10 to 15 that SubVidljivostButtona checks against
        ' TipKonstrukcije.
        a = 10
        TipSklopaMatrix(a, 1) = "Prozori i balkonska vrata"
        TipSklopaMatrix(a, 2) = "Прозори и балконска врата"
        TipSklopaMatrix(a, 3) = "Windows and balcony doors"
        TipSklopaMatrix(a, 4) = "Prozorci i prozorec-vrati"
        TipSklopaMatrix(a, 5) = "Прозорци и прозорец-врати"
        TipSklopaMatrix(a, 6) = "Windows and balcony doors"

        a = 11
        TipSklopaMatrix(a, 1) = "Grejane zimske bašte"
        TipSklopaMatrix(a, 2) = "Грејане зимске баште"
        TipSklopaMatrix(a, 3) = "Heated winter gardens"
        TipSklopaMatrix(a, 4) = "Vertikalni zastakleni površini vo greani zimski gradini"
        TipSklopaMatrix(a, 5) = "Вертикални застаклени површини во греани зимски градини"
        TipSklopaMatrix(a, 6) = "Vertical glazed surfaces in heated winter gardens"

        a = 12
        TipSklopaMatrix(a, 1) = "Stakleni krovovi"
        TipSklopaMatrix(a, 2) = "Стаклени кровови"
        TipSklopaMatrix(a, 3) = "Glass roofs"
        TipSklopaMatrix(a, 4) = "Drugi transparentni komponenti, horizontalni ili po agol"
        TipSklopaMatrix(a, 5) = "Други транспарентни компоненти, хоризонтални или под агол"
        TipSklopaMatrix(a, 6) = "Other tranparent components, horizontal or piched"

        a = 13
        TipSklopaMatrix(a, 1) = "Spoljašnja vrata"
        TipSklopaMatrix(a, 2) = "Спољашња врата"
        TipSklopaMatrix(a, 3) = "Extrenal doors"
        TipSklopaMatrix(a, 4) = "Nadvorešna vrata"
        TipSklopaMatrix(a, 5) = "Надворешна врата"
        TipSklopaMatrix(a, 6) = "Extrenal doors"

        a = 14
        TipSklopaMatrix(a, 1) = "Izlozi"
        TipSklopaMatrix(a, 2) = "Излози"
        TipSklopaMatrix(a, 3) = "Shop windows"
        TipSklopaMatrix(a, 4) = "Izlozi"
        TipSklopaMatrix(a, 5) = "Излози"
        TipSklopaMatrix(a, 6) = "Shop windows"

        a = 15
        TipSklopaMatrix(a, 1) = "Staklene prizme"
        TipSklopaMatrix(a, 2) = "Стаклене призме"
        TipSklopaMatrix(a, 3) = "Glass blocks"
        TipSklopaMatrix(a, 4) = "Staklene prizme"
        TipSklopaMatrix(a, 5) = "Стаклене призме"
        TipSklopaMatrix(a, 6) = "Glass blocks"

        a = 16
        TipSklopaMatrix(a, 1) = "Zid prema grejanom stepeništu"
        TipSklopaMatrix(a, 2) = "Зид према грејаном степеништу"
        TipSklopaMatrix(a, 3) = "Wall to heated staircase"
        TipSklopaMatrix(a, 4) = "Zidovi pomegju grean i pomalko grean prostor (skališta, hodnici)"
        TipSklopaMatrix(a, 5) = "Ѕидови помеѓу греан и помалко греан простор (скалишта, ходници)"
        TipSklopaMatrix(a, 6) = "Walls between heated and semi heated spaces (staircases, corridors)"

        a = 17
        TipSklopaMatrix(a, 1) = "Zid prema negrejanom prostoru"
        TipSklopaMatrix(a, 2) = "Зид према негрејаном простору"
        TipSklopaMatrix(a, 3) = "Wall to unheated space"
        TipSklopaMatrix(a, 4) = "Zidovi kon negreani prostori"
        TipSklopaMatrix(a, 5) = "Ѕидови кон негреани простори"
        TipSklopaMatrix(a, 6) = "Walls to unheated space"

        a = 18
        TipSklopaMatrix(a, 1) = "Medjuspratna  k. ispod negrejanog prostora"
        TipSklopaMatrix(a, 2) = "Међуспратна  к. испод негрејаног простора"
        TipSklopaMatrix(a, 3) = "Ceiling under the unheated space"
        TipSklopaMatrix(a, 4) = "Medjukatni konstrukcii pod negrean tavanski prostor"
        TipSklopaMatrix(a, 5) = "Меѓукатни конструкции под негреан тавански простор"
        TipSklopaMatrix(a, 6) = "Ceiling under the unheated atic space"

        a = 19
        TipSklopaMatrix(a, 1) = "Medjuspratna  k. iznad negrejanog prostora"
        TipSklopaMatrix(a, 2) = "Међуспратна  к. изнад негрејаног простора"
        TipSklopaMatrix(a, 3) = "Ceiling above the unheated space"
        TipSklopaMatrix(a, 4) = "Medjukatna konstrukcia nad negreani prostori vo zgrada (podrum, garaža)"
        TipSklopaMatrix(a, 5) = "Меѓукатнa конструкциa над негреани простори во зграда (подрум, гаража)"
        TipSklopaMatrix(a, 6) = "Ceiling above the unheated spaces (basement, garage)"

        a = 20
        TipSklopaMatrix(a, 1) = "Zid u tlu (grejani podrum)"
        TipSklopaMatrix(a, 2) = "Зид у тлу (грејани подрум)"
        TipSklopaMatrix(a, 3) = "Basemant wall (heated basemant)"
        TipSklopaMatrix(a, 4) = "Nadvorešni zidovi vkopani vo zemja"
        TipSklopaMatrix(a, 5) = "Надворешни ѕидови вкопани во земја"
        TipSklopaMatrix(a, 6) = "External walls in the ground"

        a = 21
        TipSklopaMatrix(a, 1) = "Pod na tlu"
        TipSklopaMatrix(a, 2) = "Под на тлу"
        TipSklopaMatrix(a, 3) = "Floor on the ground"
        TipSklopaMatrix(a, 4) = "Podovi na teren (zemja)"
        TipSklopaMatrix(a, 5) = "Подови на терен (земја)"
        TipSklopaMatrix(a, 6) = "Floors on the ground"

        a = 22
        TipSklopaMatrix(a, 1) = "Medjuspratna k. (krov) u tlu"
        TipSklopaMatrix(a, 2) = "Међуспратна к.(кров)у тлу тлу"
        TipSklopaMatrix(a, 3) = "Roof in the ground"
        TipSklopaMatrix(a, 4) = "Medjuspratna k. (krov) u tlu"
        TipSklopaMatrix(a, 5) = "Међуспратна к.(кров)у тлу тлу"
        TipSklopaMatrix(a, 6) = "Roof in the ground"

        a = 23
        TipSklopaMatrix(a, 1) = "Zid zavesa - transparentni deo"
        TipSklopaMatrix(a, 2) = "Зид завеса - прозирни део"
        TipSklopaMatrix(a, 3) = "Curtain wall - transparent part"
        TipSklopaMatrix(a, 4) = "Visečki fasadni zavesi - transparentni deo"
        TipSklopaMatrix(a, 5) = "Висечки фасадни завеси - прозирни део"
        TipSklopaMatrix(a, 6) = "Curtain wall - transparent part"

        a = 24
        TipSklopaMatrix(a, 1) = "Zid zavesa - netransparentni deo"
        TipSklopaMatrix(a, 2) = "Зид завеса - непрозирни део"
        TipSklopaMatrix(a, 3) = "Curtain wall - opaque part"
        TipSklopaMatrix(a, 4) = "Visečki fasadni zavesi - netransparentni deo"
        TipSklopaMatrix(a, 5) = "Висечки фасадни завеси - непрозирни део"
        TipSklopaMatrix(a, 6) = "Curtain wall - opaque part"

        ' Row 25 is the last type; SubGridClick's label scan also stops at 25.
        a = 25
        TipSklopaMatrix(a, 1) = "Zid zavesa"
        TipSklopaMatrix(a, 2) = "Зид завеса"
        TipSklopaMatrix(a, 3) = "Curtain wall"
        TipSklopaMatrix(a, 4) = "Visečki fasadni zavesi"
        TipSklopaMatrix(a, 5) = "Висечки фасадни завеси"
        TipSklopaMatrix(a, 6) = "Curtain wall"

    End Sub

    ''' <summary>
    ''' Runs for the selected grid cell. It refreshes the property grid, rejects a duplicate label
    ''' when column 2 was edited, and otherwise loads the selected row's surface resistances and
    ''' calls SubProveraU.
    ''' </summary>
    Public Sub SubGridClick()
        FormStructureProperties.PropertyGrid1.Refresh()

        Dim TipK As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim SelR As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim a As Integer
        Dim ID_Dec As String = ""
        Dim pDec As String = ""
        ' poruka(1, 5) allows indexes 0 to 5; only columns 1 to 5 of row 1 are filled. A Jezik of
        ' 1 to 5 therefore shows a message, 0 shows an empty one, and 6 or more throws.
        Dim poruka(1, 5) As String
        poruka(1, 1) = "Ova oznaka već postoji"
        poruka(1, 2) = "Ова ознака већ постоји"
        poruka(1, 3) = "This label already exists"
        poruka(1, 4) = "Ova oznaka već postoji"
        poruka(1, 5) = "Ова ознака већ постоји"
        Dim Lang As Integer = FormIntro.Jezik

        ' Only column 2 triggers the label check; edits in other columns go straight to the
        ' resistance update.
        If MDIParent1.PodaciAll.PodaciE3.SelCol = 2 Then 'AKO JE PROMENILO NAZIV
            a = 1
            Do Until a > 25
                ' The selected row's own slot is skipped, so a row is never matched against
                ' itself.
                If a = MDIParent1.PodaciAll.PodaciE3.SelRow Then
                Else
                    ' The label comes from grid row SelR - 1, the zero-based position of the
                    ' selected row, and is tested against IDMatrix entries 1 to 25 of the current
                    ' type.
                    ID_Dec = FormS1.DataGridViewSklopovi.Item("ColID", SelR - 1).Value
                    If ID_Dec = MDIParent1.PodaciAll.PodaciE3.IDMatrix(TipK, a) Then
                        MsgBox(poruka(1, Lang))
                        ' Leaving here on a match means RsiKonstrukcije, RseKonstrukcije and
                        ' SubProveraU are not touched for this click.
                        Exit Sub
                    End If
                End If
                a = a + 1
            Loop
        End If

        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipK, SelR))
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.RseMatrix(TipK, SelR))


        MDIParent1.PodaciAll.PodaciE3.SubProveraU()
    End Sub

    ''' <summary>
    ''' Sets visibility of FormS1 controls for the selected row. The row counts as filled when its
    ''' UmaxMatrix value is above 0 or its CodeMatrix entry is non-empty.
    ''' </summary>
    Public Sub SubVidljivostButtona(ByVal b As Boolean)

        Dim Visibility As Boolean
        Dim TipK As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim SelR As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim Umax As Decimal = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(TipK, SelR)
        Dim code As String = MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipK, SelR)

        ' For a filled row, the duplicate, library and auto-picture controls follow b. For an
        ' empty row, they and the five picture boxes are hidden regardless of b.
        If Umax > 0 Or code <> "" Then
            FormS1.ButtonDuplicate.Visible = b
            FormS1.ButtonBiblioteka.Visible = b
            FormS1.CheckBoxAutoSlika.Visible = b
            Visibility = True
        Else
            Visibility = False
            FormS1.ButtonDuplicate.Visible = Visibility
            FormS1.ButtonBiblioteka.Visible = Visibility
            FormS1.CheckBoxAutoSlika.Visible = Visibility
            FormS1.PictureBoxSlika.Visible = Visibility
            FormS1.PictureBoxSlika_E.Visible = Visibility
            FormS1.PictureBoxSlika_S.Visible = Visibility
            FormS1.PictureBoxSlika_W.Visible = Visibility
            FormS1.PictureBoxSlika_N.Visible = Visibility
        End If

        ' The navigation and move buttons follow only whether the row is filled, never b.
        FormS1.ButtonPrevious.Visible = Visibility
        FormS1.ButtonNext.Visible = Visibility
        FormS1.ButtonMoveUp.Visible = Visibility
        FormS1.ButtonMoveDown.Visible = Visibility

        ' From here on b is reused: it becomes True only when the row has a code.
        If MDIParent1.PodaciAll.PodaciE3.CodeMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow) <> "" Then
            b = True
        Else
            b = False
        End If

        ' Types outside 10 to 15 always show the panels. For example, type 12 with an empty code
        ' hides them, while type 3 with an empty code shows them.
        If MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije < 10 Or MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije > 15 Then b = True

        FormS1.PanelSlojevi.Visible = b
        FormS1.PanelTemperature.Visible = b
        FormS1.PanelDifuzija.Visible = b
        FormS1.PanelLetnjiRezim.Visible = b

        FormS1.DataGridView2.Visible = b

        ' PictureBox1 is reached through an Object variable, so CreateGraphics is late-bound. The
        ' surface is painted with the form's background colour and the Graphics object is disposed
        ' straight away.
        Dim aaa As Graphics
        Dim GGG As Object = FormS1.PictureBox1
        aaa = GGG.CreateGraphics
        aaa.Clear(FormS1.BackColor)
        aaa.Dispose()


    End Sub
End Class
