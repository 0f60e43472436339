' Partial form class that recalculates and displays internal heat gains, and relays shading, solar
' and boiler choices into the shared data held under MDIParent1.PodaciAll.PodaciE3 and PodaciL1.
' SubCalcDobiciLjudiOprema derives three gain figures (people, electrical equipment, and a
' per-area comparison estimate) from the heated area and heating-day count, and writes each as a
' sentence into a label. Most input handlers follow the same order: store the new value in
' PodaciE3, recompute solar gain where it is affected, then call
' ModuleFunkcije.SubCalcEnergijaAll. The flag OnLoadBoolean suppresses those recalculations while
' the form is loading, although the stored flags are still updated.
' SubGodisnjaPotrebnaToplotaZaPripremuSTV computes domestic hot water heat and then refreshes the
' displays that depend on it.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any runtime error jumps to err_, which shows the error number; labels not yet written by
    ''' that point keep their old text.
    ''' </summary>
    Sub SubCalcDobiciLjudiOprema()
        On Error GoTo err_

        Dim DoorsNumberPlus As Integer

        Dim Predhodno As Decimal

        Dim PripremaVodeZaPranje As Decimal

        Dim TextInterniDobiciDnevnaEnergija As String = ""

        ' A user-entered override replaces the default presence time, and the same pattern selects
        ' the per-area people gain on the next branch; the chosen values are also copied to the
        ' DD_ fields further down.
        If BooleanInputDobiciPrisutnostTokomDana = True Then
            PrisutnostReferentno = InputDobiciPrisutnostTokomDana
        Else
            PrisutnostReferentno = DobiciPrisutnostTokomDana
        End If

        If BooleanDobiciOdavanjeToploteLjudiPoJediniciPovrsineUse = True Then
            DobiciOdLjudiReferentno = InputDobiciOdavanjeToploteLjudiPoJediniciPovrsine
        Else
            DobiciOdLjudiReferentno = DobiciOdavanjeToploteLjudiPoJediniciPovrsine
        End If

        'Deo E2A
        OdavanjeToploteLjudiZaZadatuPovrsinu = DobiciOdLjudiReferentno * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno / 1000
        EnergijaOdLjudskihDobitaka = OdavanjeToploteLjudiZaZadatuPovrsinu * PrisutnostReferentno * MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja

        ' Builds a single readable sentence from localized fragments plus the raw numbers, so the
        ' label shows the inputs next to the result Qp.
        TextInterniDobiciDnevnaEnergija = JezikNamespace.ModuleJezik.OdavanjeToploteLjudiOd(FormIntro.Jezik) + CStr(DobiciOdLjudiReferentno) + " W/m², " + JezikNamespace.ModuleJezik.NaPovrsiniOd(FormIntro.Jezik) + CStr(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno) + "m² "
        TextInterniDobiciDnevnaEnergija = TextInterniDobiciDnevnaEnergija + JezikNamespace.ModuleJezik.UzPrisutnostTokomDanaOd(FormIntro.Jezik) + CStr(PrisutnostReferentno) + JezikNamespace.ModuleJezik.Sati(FormIntro.Jezik) + JezikNamespace.ModuleJezik.ZaBrojDanaGrejanja(FormIntro.Jezik) + " HD = " + CStr(MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja)
        TextInterniDobiciDnevnaEnergija = TextInterniDobiciDnevnaEnergija + JezikNamespace.ModuleJezik.RezultujeEnergijom(FormIntro.Jezik) + "Qp = " + Format(CDec(EnergijaOdLjudskihDobitaka), "0.00") + " kWh"

        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Text = TextInterniDobiciDnevnaEnergija

        DD_DobiciOdLjudi = DobiciOdLjudiReferentno
        DD_PrisutnostTokomDana = PrisutnostReferentno


        'Deo E2B
        Dim DobiciElEnergija As String = ""
        ' The chosen per-area yearly consumption is held as text because it is inserted directly
        ' into the label sentence; it is converted back to a number for the calculation below.
        If BooleanInputDobiciElEnergijaUse = True Then
            DobiciElEnergija = CStr(InputDobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine)
        Else
            DobiciElEnergija = CStr(DobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine)
        End If

        DobiciOdElEnegrijePoJediniciPovrsineReferentno = CDec(DobiciElEnergija)

        OdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu = CDec(DobiciElEnergija * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno)
        ' The yearly figure is scaled to the heating season by BrojDanaGrejanja / 365. For
        ' example, 30 per m² on 100 m² gives 3000, and over 200 days that is 3000 * 200 / 365 ≈
        ' 1643.8 kWh.
        EnergijaOdElektricnihUredjaja = OdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu * MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja / 365

        TextInterniDobiciDnevnaEnergija = JezikNamespace.ModuleJezik.OdavanjeToploteElektrUredjajaOd(FormIntro.Jezik) + DobiciElEnergija + " kW/m², " + JezikNamespace.ModuleJezik.NaGodisnjemNivou(FormIntro.Jezik) + ", " + JezikNamespace.ModuleJezik.NaPovrsiniOd(FormIntro.Jezik) + CStr(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno) + "m² "
        TextInterniDobiciDnevnaEnergija = TextInterniDobiciDnevnaEnergija + JezikNamespace.ModuleJezik.ZaBrojDanaGrejanja(FormIntro.Jezik) + " HD = " + CStr(MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja) + JezikNamespace.ModuleJezik.RezultujeEnergijom(FormIntro.Jezik) + "Qel = " + Format(CDec(EnergijaOdElektricnihUredjaja), "0.0") + " kWh"

        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Text = TextInterniDobiciDnevnaEnergija

        'Deo E2C
        Dim DobiciEnEVstring As String = ""

        ' Building purpose 0 uses factor 5, and every other purpose uses 6; the factor enters the
        ' 0.024 * HD * factor * area estimate.
        If MDIParent1.PodaciAll.PodaciL1.NamenaZgrade = 0 Then
            DoorsNumberPlus = 5
        Else
            DoorsNumberPlus = 6
        End If


        ' With 200 heating days, factor 5 and 100 m², this gives 0.024 * 200 * 5 * 100 = 2400 kWh.
        Predhodno = 0.024 * MDIParent1.PodaciAll.PodaciL1.BrojDanaGrejanja * DoorsNumberPlus * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        ' This simplified figure depends on area only: 22 * 100 m² = 2200 kWh.
        PripremaVodeZaPranje = 22 * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno

        ' DobiciEnEVstring is still empty when it is concatenated here, so it adds nothing to the
        ' sentence.
        DobiciEnEVstring = JezikNamespace.ModuleJezik.InterniDobiciIzracunatiPremaEnEV(FormIntro.Jezik) + ", (Qi = 0.024 * HD * " + CStr(DoorsNumberPlus) + " * Agrej.) = " + DobiciEnEVstring + CStr(Predhodno) + " kWh"
        DobiciEnEVstring = DobiciEnEVstring + JezikNamespace.ModuleJezik.AIzracunatiPojednostavljenimPostupkom(FormIntro.Jezik) + " (Qi = 22 * Agrej.) = " + CStr(PripremaVodeZaPranje) + " kWh"
        ' A localized remark in parentheses is appended, so both estimates are shown for
        ' information alongside the rest of the label text.
        DobiciEnEVstring = DobiciEnEVstring + " (" & JezikNamespace.ModuleJezik.NijePredvidjenoPravilnikom(FormIntro.Jezik) & ") "

        LabelInterniDobiciEnEV.Text = DobiciEnEVstring
        Exit Sub
err_:
        MsgBox("ErrorSubCalcDobiciLjudiOprema    " + CStr(Err.Number))

    End Sub

    Private Sub ButtonUdeoProzora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUdeoProzora.Click
        ' The window-share calculation is carried out entirely by the PodaciE3 object.
        MDIParent1.PodaciAll.PodaciE3.SubUdeoProzora()
    End Sub

    ''' <summary>
    ''' The same handler body is shared by the three factor text boxes: text that is not numeric,
    ''' such as a half-typed entry, is ignored so that nothing is stored or recalculated until the
    ''' text parses.
    ''' </summary>
    Private Sub TextBoxFactorShade_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFactorShade.TextChanged

        If Not IsNumeric(sender.text) Then Exit Sub

        ' The conversion from String to Decimal follows the current culture, which matches the
        ' culture used by IsNumeric above.
        Dim FactorShade As Decimal = sender.text

        If Val(sender.text) <= 0 Then
        End If

        MDIParent1.PodaciAll.PodaciE3.FactorShade = FactorShade

        ' Solar gain is recomputed from the updated factor first, and then the whole energy
        ' calculation runs.
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()

    End Sub

    Private Sub TextBoxFactorNeupravno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFactorNeupravno.TextChanged

        ' Non-numeric text exits early, leaving the stored factor unchanged.
        If Not IsNumeric(sender.text) Then Exit Sub

        Dim FactorNeupravno As Decimal = sender.text

        If Val(sender.text) <= 0 Then
        End If

        MDIParent1.PodaciAll.PodaciE3.FactorNeupravno = FactorNeupravno

        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()

    End Sub

    Private Sub TextBoxFactorZastite_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFactorZastite.TextChanged

        ' Non-numeric text exits early, leaving the stored factor unchanged.
        If Not IsNumeric(sender.text) Then Exit Sub

        Dim FactorZastite As Decimal = sender.text

        If Val(sender.text) <= 0 Then
        End If

        MDIParent1.PodaciAll.PodaciE3.FactorZastite = FactorZastite

        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()

    End Sub

    ''' <summary>
    ''' Fills indices 1 to 12 so that a month number can be used directly as the index; index 0 is
    ''' left untouched, so MesecRimski needs an upper bound of at least 12.
    ''' </summary>
    Sub SubMesecRimskiBroj()
        MesecRimski(1) = "I"
        MesecRimski(2) = "II"
        MesecRimski(3) = "III"
        MesecRimski(4) = "IV"
        MesecRimski(5) = "V"
        MesecRimski(6) = "VI"
        MesecRimski(7) = "VII"
        MesecRimski(8) = "VIII"
        MesecRimski(9) = "IX"
        MesecRimski(10) = "X"
        MesecRimski(11) = "XI"
        MesecRimski(12) = "XII"
    End Sub

    Private Sub ComboBoxFactorShade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFactorShade.SelectedIndexChanged

        ' Each preset writes its value into TextBoxFactorShade, and the resulting TextChanged
        ' event stores the value and recalculates. Indices outside 0 to 2, including -1 when
        ' nothing is selected, leave the text unchanged.
        Select Case ComboBoxFactorShade.SelectedIndex
            Case 0 : TextBoxFactorShade.Text = CStr(0.9) : Exit Select
            Case 1 : TextBoxFactorShade.Text = CStr(0.75) : Exit Select
            Case 2 : TextBoxFactorShade.Text = CStr(0.6) : Exit Select
        End Select

    End Sub

    Private Sub CheckBoxSuncevoZracenjeOpste_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSuncevoZracenjeOpste.CheckedChanged

        ' The checkbox state is kept in a shared flag and also controls the visibility of the
        ' general solar radiation table form.
        VidljivostSuncevoZracenjeOpstaTabela = CheckBoxSuncevoZracenjeOpste.Checked
        FormSuncevoZracenjeOpste.Visible = VidljivostSuncevoZracenjeOpstaTabela

        If VidljivostSuncevoZracenjeOpstaTabela Then
            FormSuncevoZracenjeOpste.BringToFront()
            FormSuncevoZracenjeOpste.Refresh()
        End If

    End Sub


    ''' <summary>
    ''' The use-flag is stored even during loading, so the loaded state stays consistent; only the
    ''' recalculation and the mirroring to FormPicDD are skipped while OnLoadBoolean is set.
    ''' </summary>
    Private Sub CheckBoxUseSolarniDobici_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseSolarniDobici.CheckedChanged

        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitaka = CheckBoxUseSolarniDobici.Checked

        If OnLoadBoolean = True Then Exit Sub
        ModuleFunkcije.SubCalcEnergijaAll()
        ' FormPicDD reloads its data before its matching checkbox is set, which keeps the two
        ' forms showing the same choice.
        FormPicDD.SubLoadData()
        FormPicDD.CheckBoxQsol.Checked = sender.checked

    End Sub

    Private Sub CheckBoxUseDobiciOdLjudi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseDobiciOdLjudi.CheckedChanged

        ' Same pattern as the solar checkbox: the flag is stored first, then, outside loading, the
        ' totals are recalculated and FormPicDD is synchronized.
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaDobitakaOdLjudi = CheckBoxUseDobiciOdLjudi.Checked

        If OnLoadBoolean = True Then Exit Sub
        ModuleFunkcije.SubCalcEnergijaAll()
        FormPicDD.SubLoadData()
        FormPicDD.CheckBoxQlj.Checked = sender.checked

    End Sub

    Private Sub CheckBoxUseDobiciOdElektricnihUredjaja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseDobiciOdElektricnihUredjaja.CheckedChanged

        ' Same pattern: the flag is stored first, then, outside loading, the totals are
        ' recalculated and FormPicDD's matching checkbox is synchronized.
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaDobitakaOdElektricnihUredjaja = CheckBoxUseDobiciOdElektricnihUredjaja.Checked

        If OnLoadBoolean = True Then Exit Sub
        ModuleFunkcije.SubCalcEnergijaAll()
        FormPicDD.SubLoadData()
        FormPicDD.CheckBoxQel.Checked = sender.checked

    End Sub

    Private Sub CheckBoxUseSolarniDobiciStaklo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseSolarniDobiciStaklo.CheckedChanged

        ' Each per-surface solar switch (glass, facade, flat roof, sloped roof) requires solar
        ' gain to be recomputed before the overall energy totals.
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklo = CheckBoxUseSolarniDobiciStaklo.Checked

        If OnLoadBoolean = True Then Exit Sub
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()

    End Sub

    Private Sub CheckBoxUseSolarniDobiciFasada_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseSolarniDobiciFasada.CheckedChanged

        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaFasada = CheckBoxUseSolarniDobiciFasada.Checked

        If OnLoadBoolean = True Then Exit Sub
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()
        Exit Sub

    End Sub

    Private Sub CheckBoxUseSolarniDobiciRavanKrov_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseSolarniDobiciRavanKrov.CheckedChanged

        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaRavanKrov = CheckBoxUseSolarniDobiciRavanKrov.Checked

        If OnLoadBoolean = True Then Exit Sub
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()
        Exit Sub

    End Sub

    Private Sub CheckBoxUseSolarniDobiciKosKrov_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseSolarniDobiciKosKrov.CheckedChanged

        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaKosKrov = CheckBoxUseSolarniDobiciKosKrov.Checked

        If OnLoadBoolean = True Then Exit Sub
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        ModuleFunkcije.SubCalcEnergijaAll()
        Exit Sub

    End Sub

    Private Sub ComboBoxFactorNeupravno_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxFactorNeupravno.SelectedIndexChanged
        ' Copying the combo text into the text box triggers that box's TextChanged handler, so a
        ' list selection goes through the same numeric check and recalculation as typed input.
        TextBoxFactorNeupravno.Text = sender.text
    End Sub
    Private Sub ComboBoxFactorZastite_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxFactorZastite.SelectedIndexChanged
        TextBoxFactorZastite.Text = sender.text
    End Sub

    ''' <summary>
    ''' Runs on a click on the tab strip and uses whichever tab is selected at that moment to set
    ''' the window title and a three-part status bar text separated by semicolons. An index above 9
    ''' leaves all three parts empty.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        Dim NaslovTab As String = ""
        Dim TipTab As String = ""
        Dim ComentarTab As String = ""

        Select Case TabControl1.SelectedIndex

            Case 0
                NaslovTab = JezikNamespace.ModuleJezik.TransmisioniGubici(FormIntro.Jezik)
                ' The hint asking for a heated area appears only while that area is zero or
                ' negative.
                If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno <= 0 Then TipTab = "(" + JezikNamespace.ModuleJezik.DefinisatiPovrsinuGrejanogProstora(FormIntro.Jezik) + ")" Else TipTab = ""
                ComentarTab = ""

            Case 1
                NaslovTab = JezikNamespace.ModuleJezik.VentilacioniGubici(FormIntro.Jezik)
                If ZapreminaGrejanogProstoraSingleZone <= 0 Then TipTab = "(" + JezikNamespace.ModuleJezik.DefinisatiZapreminuGrejanogProstora(FormIntro.Jezik) + ")" Else TipTab = ""
                ComentarTab = "(" + JezikNamespace.ModuleJezik.MozeteOdabratiTipZaptivenostiProzora(FormIntro.Jezik) + ")"

            Case 2
                NaslovTab = JezikNamespace.ModuleJezik.SolarniDobici(FormIntro.Jezik)
                TipTab = "(" + JezikNamespace.ModuleJezik.MozeteDefinisatiFaktoreZasencenosti(FormIntro.Jezik) + ")"
                ComentarTab = "(" + JezikNamespace.ModuleJezik.MozeteOdabratiPozicijeKojeSeUkljucujuUobracunSolarnihDobitaka(FormIntro.Jezik) + ")"

            Case 3
                NaslovTab = JezikNamespace.ModuleJezik.InterniDobici(FormIntro.Jezik)
                TipTab = "(" + JezikNamespace.ModuleJezik.DobiciOdLjudiIelektricnihUredjaja(FormIntro.Jezik) + ")"
                ComentarTab = ""

            Case 4
                NaslovTab = JezikNamespace.ModuleJezik.SanitarnaToplaVoda(FormIntro.Jezik)
                TipTab = "(" + JezikNamespace.ModuleJezik.OdaberiteTemperaturuVodeUvodovoduRezervoaruPotrosnju(FormIntro.Jezik) + ")"
                ComentarTab = ""

                ' Opening the hot water tab also switches FormSistemi to its hot water page, so
                ' the related inputs are shown together.
                FormSistemi.TabControl1.SelectedTab = FormSistemi.TabPageToplaVoda

            Case 5
                NaslovTab = JezikNamespace.ModuleJezik.GubiciSistema(FormIntro.Jezik)
                TipTab = "(" + JezikNamespace.ModuleJezik.OdaberiteParametreKotlovaCevneMrezeSistemaRegulacije(FormIntro.Jezik) + ")"
                ComentarTab = ""

            Case 6
                NaslovTab = JezikNamespace.ModuleJezik.EnergetskiRazred(FormIntro.Jezik)
                TipTab = "(" & JezikNamespace.ModuleJezik.MozeteOdabratiStaSeUkljucujeUbilans(FormIntro.Jezik) & ")"
                ComentarTab = ""

            Case 7
                NaslovTab = JezikNamespace.ModuleJezik.PrimarnaEnergija(FormIntro.Jezik) + " i " + JezikNamespace.ModuleJezik.EmisijaCO2(FormIntro.Jezik)
                TipTab = "(" & JezikNamespace.ModuleJezik.MozeteOdabratiEnergent(FormIntro.Jezik) & ")"
                ComentarTab = ""

            Case 8
                NaslovTab = JezikNamespace.ModuleJezik.TabelarniPregled(FormIntro.Jezik)

                TipTab = "(" & JezikNamespace.ModuleJezik.PregledVrednosti(FormIntro.Jezik) & ")"
                ComentarTab = ""

            Case 9
                NaslovTab = JezikNamespace.ModuleJezik.ProracunGodisnjePotrebneToploteZaGrejanjeMetodomStepenDana(FormIntro.Jezik)

                TipTab = "(" & JezikNamespace.ModuleJezik.PregledVrednosti(FormIntro.Jezik) & ")"
                ComentarTab = ""

                ' Opening this tab also moves FormE2 to its third page and refreshes that form's
                ' title.
                FormE2.TabControl1.SelectedTab = FormE2.TabPage3
                FormE2.SubNaslov()

        End Select

        Me.Text = NaslovTab
        MDIParent1.ToolStripStatusLabel2.Text = NaslovTab + ";" + TipTab + ";" + ComentarTab
    End Sub

    Private Sub ComboBoxNacinProracunaZasencenja_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNacinProracunaZasencenja.SelectedIndexChanged

        ' The stored method is one more than the list index. For indices 1 and 2, the message is
        ' shown and the selection is reset to 0; resetting raises this event again, which then
        ' stores 1.
        MDIParent1.PodaciAll.PodaciE3.NacinProracunaZasencenja = ComboBoxNacinProracunaZasencenja.SelectedIndex + 1

        Dim Uslov = JezikNamespace.ModuleJezik.NijeDostupnoUovojVerzijiPrograma(FormIntro.Jezik)
        Dim TestBoolean As Boolean

        TestBoolean = True
        Select Case ComboBoxNacinProracunaZasencenja.SelectedIndex
            Case 0 : TestBoolean = True
            Case 1 : MsgBox(Uslov) : ComboBoxNacinProracunaZasencenja.SelectedIndex = 0 : TestBoolean = True
            Case 2 : MsgBox(Uslov) : ComboBoxNacinProracunaZasencenja.SelectedIndex = 0 : TestBoolean = True
        End Select

        GroupBox1.Visible = TestBoolean

    End Sub

    Sub SubGodisnjaPotrebnaToplotaZaPripremuSTV()

        Dim ima As Boolean = OnLoadBoolean
        If ima Then
        End If

        ' For example, a consumption of 1000 and temperatures of 55 and 10 give 1.16 * 1000 * 45 =
        ' 52200.
        Qw1 = 1.16 * GodisnjaPotrosnjaVode * (TemperauraVodeURezervoaru - TemperaturaVodeIzVodovoda)
        ' The per-area value is updated only for a positive heated area; otherwise QwPrim1 keeps
        ' its previous value.
        If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno > 0 Then QwPrim1 = Qw1 / MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno

        QwTblPrim = ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine
        QwTbl = QwTblPrim * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno

        ' UseStv 0 takes the computed demand and 1 takes the table value per area times area; any
        ' other value leaves QwNd and the total as they were.
        Select Case UseStv
            Case 0 : QwNd = Qw1 : GodisnjaPotrebnaToplotaZaPripremuSTV = Qw1
            Case 1 : QwNd = QwTbl : GodisnjaPotrebnaToplotaZaPripremuSTV = QwTbl
        End Select

        ' The system losses are a percentage of the net demand. For example, 10 percent of 52200
        ' is 5220, giving QwFin = 57420.
        QwSys = GubiciSistemaZaSTVprocenata * QwNd / 100
        QwFin = QwNd + QwSys

        ima = GubiciSistemaSTVAutoTransferBoolean
        If ima = True Then
        End If

        ' The grids and pictures are redrawn so they show the new hot water values.
        PropertyGridSTV1.Refresh()
        PropertyGridPrimarnaEnergijaGrejanje.Refresh()
        PropertyGridPrimarnaEnergijaSTV.Refresh()
        PropertyGridPrimarnaEnergijaSuma.Refresh()

        PictureBoxPrimarnaEnergijaGrejanje.Refresh()
        PictureBoxPrimarnaEnergijaSTV.Refresh()
        PictureBoxPrimarnaEnergijaSuma.Refresh()

        ' The energy sum and the primary energy are recomputed last, after QwNd and QwFin have
        ' been set.
        SubZbirEnergija()
        SubPotrosnjaPrimarneEnergije()

    End Sub

    Private Sub ComboBoxKotloviGorivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxKotloviGorivo.SelectedIndexChanged

        ' The fuel index is shown in a label and also written to slot (6, 1) of the PodaciE3 spare
        ' matrix.
        GorivoKotla = ComboBoxKotloviGorivo.SelectedIndex
        LabelGorivoKotla.Text() = GorivoKotla
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 1) = GorivoKotla

        ' Indices 1 to 3 show exactly one of the solid, liquid or gas boiler lists; any other
        ' index leaves their visibility as it was.
        Select Case GorivoKotla
            Case 1 : ComboBoxKotloviNaCvrstoGorivo.Visible = True : ComboBoxKotloviNaTecnoGorivo.Visible = False : ComboBoxKotloviNaGasovitoGorivo.Visible = False : Exit Select
            Case 2 : ComboBoxKotloviNaCvrstoGorivo.Visible = False : ComboBoxKotloviNaTecnoGorivo.Visible = True : ComboBoxKotloviNaGasovitoGorivo.Visible = False : Exit Select
            Case 3 : ComboBoxKotloviNaCvrstoGorivo.Visible = False : ComboBoxKotloviNaTecnoGorivo.Visible = False : ComboBoxKotloviNaGasovitoGorivo.Visible = True : Exit Select
        End Select

        ' Changing the fuel resets the boiler type to 0 before SubVrstaKotla runs, so a type
        ' chosen for a different fuel is not carried over.
        VrstaKotla = 0
        LabelVrstaKotla.Text() = VrstaKotla

        SubVrstaKotla()

    End Sub

End Class
