' Fills the FormSistemi window with text in the language chosen in FormIntro and moves the heating
' demand into FormE5. SubJezik sets the window and tab captions, rebuilds the combo lists through
' the SubWrite* routines, and then sets the tooltips through SubJezikToolTip. SubWriteGridBilans
' writes the fixed columns of the eight-row balance grid, and SubVerzija shows or hides the help
' button according to FormIntro.Verzija. SubAutoTransfer copies the demand from FormE5 or FormL1
' into FormE5, rounded, and sets the form's sums SumaQhNd and SumaQh.
Imports System.Math
Imports EvdaRen.ModuleIzvestaj
Imports EvdaRen.JezikNamespace


Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Codes S, M, CG and E show the help button, and AL, BG, K and RO hide it. There is no Case
    ''' Else, so any other code leaves the button as it was.
    ''' </summary>
    Public Sub SubVerzija()
        Dim Verzija = FormIntro.Verzija
        Select Case Verzija
            Case "S"
                ButtonHelp.Visible = True
            Case "M"
                ButtonHelp.Visible = True
            Case "CG"
                ButtonHelp.Visible = True
            Case "AL"
                ButtonHelp.Visible = False
            Case "BG"
                ButtonHelp.Visible = False
            Case "K"
                ButtonHelp.Visible = False
            Case "E"
                ButtonHelp.Visible = True
            Case "RO"
                ButtonHelp.Visible = False
        End Select
    End Sub


    ''' <summary>
    ''' Only tretman 0 or 1 is handled. Any other value leaves demand and losses at 0, so QhNd
    ''' (which is FormE5.EnergijaPotrebnaZaGrejanje), SumaQhNd and SumaQh become 0.
    ''' </summary>
    Public Sub SubAutoTransfer(ByVal tretman As Decimal)
        ' Eight rows, the same count SubWriteGridBilans uses, so the Bilans* row indexes stay
        ' valid whichever of the two methods runs first.
        DataGridViewBilans.RowCount = 8
        Dim SobaQhNd As Decimal
        Dim sistemGubiciGrejanje As Decimal
        ' tretman is a Decimal, so it is compared by value: 1.0 matches Case 1, while 0.5 matches
        ' neither case.
        Select Case tretman
            Case 0
                FormE5.EnergijaPotrebnaZaGrejanje = FormE5.DDenergijaPotrebnaZaGrejanje
                ' Formatting to "0.00" and converting back to Decimal rounds to two places, e.g.
                ' 1234.567 becomes 1234.57; FormE5.QhNd, set from it below, is the same value as
                ' EnergijaPotrebnaZaGrejanje, so that ends rounded too.
                SobaQhNd = Format(FormE5.DDenergijaPotrebnaZaGrejanje, "0.00")
                ' The losses get the same two-place rounding as the demand, for example 150.254
                ' becomes 150.25.
                sistemGubiciGrejanje = Format(FormE5.GubiciSistemaZaGrejanje, "0.00")
            Case 1
                ' The unrounded intermediate value goes to EnergijaPotrebnaZaGrejanje, and only
                ' SobaQhNd below is rounded.
                FormE5.EnergijaPotrebnaZaGrejanje = FormL1.QhNdInterm
                SobaQhNd = Format(FormL1.QhNdInterm, "0.00")
                sistemGubiciGrejanje = Format(FormE5.GubiciSistemaZaGrejanje, "0.00")
        End Select

        FormE5.QhNd = SobaQhNd
        ' QhFin adds FormE5's own QhSys, not the sistemGubiciGrejanje rounded above, so the two
        ' totals can differ.
        FormE5.QhFin = FormE5.QhNd + FormE5.QhSys
        ' The property grid is refreshed so it shows the new QhNd and QhFin.
        FormE5.PropertyGridPrimarnaEnergijaGrejanje.Refresh()

        SumaQhNd = SobaQhNd
        ' For example, demand 1000.00 plus losses 150.25 gives SumaQh = 1150.25.
        SumaQh = SobaQhNd + sistemGubiciGrejanje
    End Sub
    ''' <summary>
    ''' Writes only the symbol, description and sign columns. Each row is placed by its Bilans*
    ''' index, which must lie in 0..7 because RowCount is 8.
    ''' </summary>
    Public Sub SubWriteGridBilans()
        Dim Row As Integer = 0
        DataGridViewBilans.RowCount = 8

        Row = BilansRowGrejanje
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Qh.an"
        ' Each description is looked up with the current FormIntro.Jezik, so it reflects the
        ' language at the time of the call.
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPotrebnaEnergijaZaGrejanje(FormIntro.Jezik)
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "+"

        Row = BilansRowHladjenje
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Qc.an"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPotrebnaEnergijaZaHladjenje(FormIntro.Jezik)
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "+"

        Row = BilansRowVentilacija
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Qv.an"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPotrebnaEnergijaZaVentilaciju(FormIntro.Jezik)
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "+"

        Row = BilansRowSTV
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Qw.an"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPotrebnaEnergijaZaSanitarnuTopluVodu(FormIntro.Jezik)
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "+"

        Row = BilansRowPomocna
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Wa.nd"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPotrebnaEnergijaZaPomocnuEnergiju(FormIntro.Jezik)
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "+"

        Row = BilansRowOsvetljenje
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Wl.nd"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPotrebnaEnergijaZaOsvetljenje(FormIntro.Jezik)
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "+"

        Row = BilansRowPovratna
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Qrvd,nd"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.GodisnjaPovratnaEnergija(FormIntro.Jezik)
        ' Recovered energy is the only entry marked "-", so it is subtracted from the demands
        ' marked "+".
        DataGridViewBilans.Item("ColumnZnak", Row).Value = "-"

        Row = BilansRowSuma
        DataGridViewBilans.Item("ColumnOznaka", Row).Value = "Q"
        DataGridViewBilans.Item("ColumnOpis", Row).Value = ModuleJezik.UkupniEnergetskiZahtev(FormIntro.Jezik)
        ' The total row has no sign because it is the result, not a term.
        DataGridViewBilans.Item("ColumnZnak", Row).Value = ""

    End Sub
    ''' <summary>
    ''' The lists are cleared first, so a second call (Mono runs FormSistemi_Load again when it sets
    ''' MdiParent) does not duplicate them; the selections start empty. Each array must be filled
    ''' (SubTabele) up to the counts used below for the current language before this runs, and no
    ''' entry may be Nothing, since Items.Add rejects it.
    ''' </summary>
    Sub SubWriteCombo()
        ' JJ selects the language column of each two-dimensional text array. Index II starts at 1,
        ' so element 0 is never listed.
        Dim JJ, II As Integer
        JJ = FormIntro.Jezik
        ComboBoxOsvetljenjeNamena.Items.Clear()
        ComboBoxOsvetljenjeFd.Items.Clear()
        ComboBoxFotonaponskiTipCelije.Items.Clear()
        ComboBoxFotonaponskiNacinUgradnje.Items.Clear()
        ComboBoxFotonaponskiOrijentacija.Items.Clear()
        ComboBoxFotonaponskiNagib.Items.Clear()
        For II = 1 To 31
            ComboBoxOsvetljenjeNamena.Items.Add(OsvetljenjeNamena(II, JJ))
        Next II
        For II = 1 To 3
            ComboBoxOsvetljenjeFd.Items.Add(OsvetljenjeFd(II, JJ))
        Next II
        For II = 1 To 6
            ComboBoxFotonaponskiTipCelije.Items.Add(FotonaponskiTipCelije(II, JJ))
        Next II
        For II = 1 To 3
            ComboBoxFotonaponskiNacinUgradnje.Items.Add(FotonaponskiNacinUgradnje(II, JJ))
        Next II
        For II = 1 To 8
            ComboBoxFotonaponskiOrijentacija.Items.Add(FotonaponskiOrijentacija(II, JJ))
        Next II
        For II = 1 To 7
            ' FotonaponskiNagib has a single dimension, so its seven entries are the same in every
            ' language.
            ComboBoxFotonaponskiNagib.Items.Add(FotonaponskiNagib(II))
        Next II
    End Sub
    ''' <summary>
    ''' Clear leaves SelectedIndex at -1, so setting it to 0 always raises SelectedIndexChanged, and
    ''' the heating table is recalculated through the handler below.
    ''' </summary>
    Sub SubWriteZoneGrejanja()
        ComboBoxNacinProracunaZapremina.Items.Clear()
        ComboBoxNacinProracunaZapremina.Items.Add(ModuleJezik.JedinstvenaZona(FormIntro.Jezik))
        ComboBoxNacinProracunaZapremina.Items.Add(ModuleJezik.ViseZona(FormIntro.Jezik))
        ComboBoxNacinProracunaZapremina.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' The calculation mode of the heating table changed: it is recalculated (not while the form
    ''' loads, see SubCalculateDataGridViewGrejanje).
    ''' </summary>
    Private Sub ComboBoxNacinProracunaZapremina_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNacinProracunaZapremina.SelectedIndexChanged
        SubCalculateDataGridViewGrejanje()
    End Sub
    ''' <summary>
    ''' Writes the window in the language chosen in FormIntro: the tab captions, the combo lists
    ''' (each keeps its selected index; the zone list starts again at its first entry) and the
    ''' tooltips. Any error shows one message and skips the steps after it.
    ''' </summary>
    Public Sub SubJezik()
        On Error GoTo L0
        ' J indexes every ModuleJezik text array in this method.
        Dim J As Integer = FormIntro.Jezik

        Me.Text = ModuleJezik.Sistemi(J)
        TabPageBilans.Text = ModuleJezik.Bilans(J)
        TabPageGrejanje.Text = ModuleJezik.Grejanje(J)
        TabPageHladjenje.Text = ModuleJezik.Hladjenje(J)
        TabPageVetrenje.Text = ModuleJezik.Ventilacija(J)
        TabPageToplaVoda.Text = ModuleJezik.SanitarnaToplaVoda(J)
        TabPagePomocna.Text = ModuleJezik.PomocnaEnergija(J)
        TabPageFotonaponski.Text = ModuleJezik.Fotonaponski(J)

        SubWriteEnergent()
        SubWriteVentEnergent()
        SubWriteSTVnacinProracuna()
        SubWriteSTVnamenaProstora()
        SubWriteSTVtipSistema()
        SubWriteSTVenergent()
        ' This call runs after the other combo rewrites and, through the index change, starts the
        ' heating recalculation.
        SubWriteZoneGrejanja()

        ' Tooltips come last. An error in any combo rewrite jumps to L0, so the tooltips are then
        ' left in the old language.
        SubJezikToolTip()
        ' Exit Sub keeps the normal path from falling into the error message at L0.
        Exit Sub
L0:
        MsgBox("ErrorSubJezik  ", MsgBoxStyle.Critical)
    End Sub
    Sub SubJezikToolTip()
        Dim jj As Integer
        ' When ToolTipOnEnglish is set, every tooltip uses the fixed index 3 instead of the chosen
        ' language, so the tooltips can differ in language from the captions set by SubJezik.
        If FormIntro.ToolTipOnEnglish Then jj = 3 Else jj = FormIntro.Jezik
        Dim txt As String = ""
        txt = ModuleJezik.IndikatorEnergetskeEfikasnosti(jj)
        ToolTip1.SetToolTip(LabelIP, txt)
        ' The prompt text and the subject text are two separate lookups joined by a space, so each
        ' language supplies both parts.
        txt = ModuleJezik.Izaberite(jj) + " " + ModuleJezik.NacinProracuna(jj)
        ToolTip1.SetToolTip(ComboBoxNacinProracunaZapremina, txt)
        txt = ModuleJezik.Izaberite(jj) + " " + ModuleJezik.Energent(jj)
        ToolTip1.SetToolTip(ComboBoxEnergent, txt)

        ' "Import" is a literal and stays the same in every language. Only the part after it is
        ' looked up.
        txt = "Import" + "  " + ModuleJezik.EfikasnostSistema(jj)
        ToolTip1.SetToolTip(ButtonImportEta, txt)

        ' The three track bars share one text and differ only in the system number 1, 2 or 3, with
        ' the unit [%].
        txt = ModuleJezik.Energent(jj) + " - " + ModuleJezik.Sistem(jj) + " 1" + "   [%]"
        ToolTip1.SetToolTip(TrackBarGrejanje1, txt)
        txt = ModuleJezik.Energent(jj) + " - " + ModuleJezik.Sistem(jj) + " 2" + "   [%]"
        ToolTip1.SetToolTip(TrackBarGrejanje2, txt)
        txt = ModuleJezik.Energent(jj) + " - " + ModuleJezik.Sistem(jj) + " 3" + "   [%]"
        ToolTip1.SetToolTip(TrackBarGrejanje3, txt)

        txt = ModuleJezik.UkupniDobiciToplote(jj)
        ToolTip1.SetToolTip(GroupBoxHladjenjeQgn, txt)
        ' The tooltip shows the formula Qgn = Qsol + Qtr + Qint, followed by the looked-up
        ' description.
        txt = "Qgn" + "  " + "=" + "  " + "Qsol" + " " + "+" + "Qtr" + " " + "+" + "Qint" + "  " + ModuleJezik.UkupniDobiciToplote(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeQgn, txt)
        txt = ModuleJezik.ToplotniDobiciOdZracenja(jj)
        ToolTip1.SetToolTip(GroupBoxHladjenjeQsol, txt)
        txt = ModuleJezik.ToplotniDobiciOdZracenja(jj)
        ToolTip1.SetToolTip(GroupBoxHladjenjeQsol, txt)
        txt = "Qsol" + "  " + "[kWh]" + "  " + ModuleJezik.ToplotniDobiciOdZracenja(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeQsol, txt)


        txt = ModuleJezik.ToplotniDobiciOdPrenosaToplote(jj)
        ToolTip1.SetToolTip(GroupBoxHladjenjeQtr, txt)
        txt = ModuleJezik.ToplotniDobiciOdPrenosaToplote(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeQtr, txt)

        ' Text boxes for quantities use the pattern symbol, unit in brackets, colon, description.
        ' For example, "Htr  [W/K]  : " is followed by the text.
        txt = "Htr" + "  " + "[W/K]" + "  " + ": " + ModuleJezik.SpecificniKoeficijenatPrenosaToplote(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeHtr, txt)

        txt = "Θc" + " " + "[C]" + "  " + ": " + ModuleJezik.ProsecnaUnutrasnjaTemperatura(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeTetaC, txt)
        txt = "Θe" + " " + "[C]" + "  " + ": " + ModuleJezik.SpoljnaTemperaturaUracunskomPeriodu(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeTetaE, txt)
        txt = "t" + " " + "[h]" + "  " + ": " + ModuleJezik.VremeTrajanjaRacunskogPerioda(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjet, txt)

        ' The two radio buttons for Qtr are labeled only by option number, 1 and 2.
        txt = ModuleJezik.Opcija(jj) + " 1"
        ToolTip1.SetToolTip(RadioButtonHladjenjeQtr, txt)
        txt = ModuleJezik.Opcija(jj) + " 2"
        ToolTip1.SetToolTip(RadioButtonHladjenjeQtr1, txt)

        txt = ModuleJezik.UnutrasnjiDobiciToplote(jj)
        ToolTip1.SetToolTip(GroupBoxHladjenjeQint, txt)
        txt = ModuleJezik.UnutrasnjiDobiciToplote(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeQint, txt)

        ' Each power field (Φ) is paired with a time field (t) in hours, and each field gets its
        ' own tooltip.
        txt = "Φl" + " " + "[W]" + "  " + ": " + ModuleJezik.ProsecnaSnagaOsvetljenja(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeFl, txt)
        txt = "tl" + " " + "[h]" + "  " + ": " + ModuleJezik.PeriodRadaOsvetljenja(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeTl, txt)
        txt = "Φv" + " " + "[W]" + "  " + ": " + ModuleJezik.ProsecnaSnagaOsvetljenja(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeFv, txt)
        txt = "tv" + " " + "[h]" + "  " + ": " + ModuleJezik.PeriodRadaRazliciteOpreme(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeTv, txt)
        txt = "Φm" + " " + "[W]" + "  " + ": " + ModuleJezik.MetabolickaToplotaOdLjudiUzgradi(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeFm, txt)
        txt = "tm" + " " + "[h]" + "  " + ": " + ModuleJezik.PeriodPrisustvaLjudiUzgradi(jj)
        ToolTip1.SetToolTip(TextBoxHladjenjeTm, txt)

        txt = ModuleJezik.Izaberite(jj)
        ToolTip1.SetToolTip(ComboBoxVentEnergent, txt)

        txt = ModuleJezik.SanitarnaToplaVoda(jj)
        ' The four hot-water combos use two spaces between the prompt and the subject, while the
        ' combos above use one.
        txt = ModuleJezik.Izaberite(jj) + "  " + ModuleJezik.NacinProracuna(jj)
        ToolTip1.SetToolTip(ComboBoxSTVnacinProracuna, txt)
        txt = ModuleJezik.Izaberite(jj) + "  " + ModuleJezik.NamenaProstora(jj)
        ToolTip1.SetToolTip(ComboBoxSTVnamenaProstora, txt)
        txt = ModuleJezik.Izaberite(jj) + "  " + ModuleJezik.TipSistema(jj)
        ToolTip1.SetToolTip(ComboBoxSTVtipSistema, txt)
        txt = ModuleJezik.Izaberite(jj) + "  " + ModuleJezik.Energent(jj)
        ToolTip1.SetToolTip(ComboBoxSTVenergent, txt)

        ' The label and its text box get the same text, so either one shows the tooltip.
        txt = ModuleJezik.EnergijaPotrebnaZaOsvetljenjeZgrade(jj)
        ToolTip1.SetToolTip(LabelEnergijaZaOsvetljenje, txt)
        txt = ModuleJezik.EnergijaPotrebnaZaOsvetljenjeZgrade(jj)
        ToolTip1.SetToolTip(TextBoxEnergijaZaOsvetljenje, txt)

        ' The emergency-lighting label and text box are paired the same way as the lighting ones
        ' above.
        txt = ModuleJezik.EnergijaPotrebnaZaPanicnoOsvetljenjeZgrade(jj)
        ToolTip1.SetToolTip(LabelEnergijaZaPanicnoOsvetljenje, txt)
        txt = ModuleJezik.EnergijaPotrebnaZaPanicnoOsvetljenjeZgrade(jj)
        ToolTip1.SetToolTip(TextBoxEnergijaZaPanicnoOsvetljenje, txt)

    End Sub

End Class
