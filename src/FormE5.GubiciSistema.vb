' Works out the overall heating efficiency of a building's heating system on one FormE5 tab and
' turns it into yearly system heat losses. The efficiency is the product of three factors: boiler,
' pipe network and regulation system. Each factor can come from a combo list or be typed into its
' text box. Each text box's TextChanged handler starts the recalculation, and two of them also
' save the value in MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix row 6 so a later pass can
' reselect it. The same region also fills the energy passport form, draws the energy-class marker,
' and writes the window's texts and tooltips in the selected language.
Imports EvdaRen.JezikNamespace

Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

#Region "Calc methods and functions"

    ''' <summary>
    ''' The three boiler combos (solid, liquid, gaseous fuel) share this pattern and differ only in
    ''' the matrix column they save to: 2, 3 and 4.
    ''' </summary>
    Private Sub ComboBoxKotloviNaCvrstoGorivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxKotloviNaCvrstoGorivo.SelectedIndexChanged
        ' Late-bound read of the sender's SelectedIndex. Index 0 is kept as well, and
        ' SubVrstaKotla has no case for it.
        VrstaKotla = sender.selectedindex
        LabelVrstaKotla.Text = VrstaKotla
        Call SubVrstaKotla()
        ' The index is saved only after SubVrstaKotla has run, so the saved choice matches the
        ' efficiency that was just shown.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 2) = VrstaKotla
    End Sub

    Private Sub ComboBoxKotloviNaTecnoGorivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxKotloviNaTecnoGorivo.SelectedIndexChanged
        VrstaKotla = sender.selectedindex
        LabelVrstaKotla.Text = VrstaKotla
        Call SubVrstaKotla()
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 3) = VrstaKotla
    End Sub

    Private Sub ComboBoxKotloviNaGasovitoGorivo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxKotloviNaGasovitoGorivo.SelectedIndexChanged
        VrstaKotla = sender.selectedindex
        LabelVrstaKotla.Text = VrstaKotla
        Call SubVrstaKotla()
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 4) = VrstaKotla
    End Sub

    ''' <summary>
    ''' Looks up the boiler efficiency from the fuel group (GorivoKotla) and the boiler type
    ''' (VrstaKotla). For some combinations it also offers a list of allowed values and reselects
    ''' the one saved earlier.
    ''' </summary>
    Public Sub SubVrstaKotla()
        ' The two indexes are joined as text, so fuel 2 with type 1 gives the key "21". A key with
        ' no matching case keeps eta = 1 and hides the options combo.
        Dim s As String = GorivoKotla.ToString & VrstaKotla.ToString
        Dim eta As Decimal = 1
        Dim eta1 As Decimal
        Dim eta2 As Decimal
        Dim ComboIndex As Boolean = False
        Dim SelectItemFromCombo As Integer
        Select Case s
            Case "11"
                eta = 0.65
                ComboIndex = False
            Case "12"
                eta = 0.68
                ComboIndex = False
            Case "13"
                eta = 0.72
                ComboIndex = False
            Case "14"
                eta = 0.75
                ComboIndex = False
            Case "15"
                eta = 0.83
                ComboIndex = False
            Case "21"
                eta = 0.81
                ComboIndex = True
                eta1 = 0.81
                eta2 = 0.83
            Case "22"
                eta = 0.83
                ComboIndex = True
                eta1 = 0.83
                eta2 = 0.87
            Case "31"
                eta = 0.8
                ComboIndex = True
                eta1 = 0.8
                eta2 = 0.88
            Case "32"
                eta = 0.88
                ComboIndex = True
                eta1 = 0.88
                eta2 = 0.94
        End Select
        ' Writing the text box raises TextBoxEtaKotla_TextChanged. That handler parses the value
        ' back, saves it to column 5 and recalculates the losses. During form load this step is
        ' skipped, so the loaded text is not overwritten.
        EtaKotla = eta
        If OnLoadBoolean = False Then TextBoxEtaKotla.Text = EtaKotla
        ComboBoxKotloviOptions.Visible = ComboIndex
        ' Example for key "21": the list becomes "-", 0.81, 0.82, 0.83. The loop uses a Decimal
        ' counter, so the 0.01 steps land exactly on eta2.
        If ComboIndex = True Then
            ComboBoxKotloviOptions.Items.Clear()
            ComboBoxKotloviOptions.Items.Add("-")
            Dim d As Decimal
            For d = eta1 To eta2 Step 0.01
                ComboBoxKotloviOptions.Items.Add(d)
            Next d

            ' Column 5 holds the last boiler efficiency written by TextBoxEtaKotla_TextChanged. If
            ' that value is in the list, it is selected again.
            Dim LastEta As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 5)
            Dim LastIndex As Integer = ComboBoxKotloviOptions.Items.IndexOf(LastEta)
            ' Index 0 is the "-" placeholder, so it is never selected here. A value that is not in
            ' the list (IndexOf gives -1) falls back to index 1, the first number, which equals
            ' eta.
            If LastIndex > 0 Then
                SelectItemFromCombo = LastIndex
            Else
                SelectItemFromCombo = 1
            End If
            ' Setting SelectedIndex raises ComboBoxKotloviOptions_SelectedIndexChanged. Unless the
            ' form is loading, that handler copies the chosen number into TextBoxEtaKotla, so the
            ' remembered value replaces the default eta.
            ComboBoxKotloviOptions.SelectedIndex = SelectItemFromCombo
        End If

    End Sub


    Private Sub ComboBoxCevnaMreza_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCevnaMreza.SelectedIndexChanged
        ' While the form loads, the stored pipe-network choice is not recomputed or saved back.
        If OnLoadBoolean = True Then Exit Sub
        CevnaMreza = sender.selectedindex
        LabelCevnaMreza.Text = CevnaMreza
        Call SubCevnaMreza(CevnaMreza)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 6) = CevnaMreza
    End Sub

    ''' <summary>
    ''' Sets the pipe-network efficiency. Choice 1 gives 0.95 and choice 2 gives 0.98. Choice 3
    ''' reuses the value saved in column 9 and shows the options combo for a manual pick. Any other
    ''' index gives 1 and hides the combo. A runtime error shows its error number in a message box.
    ''' </summary>
    Public Sub SubCevnaMreza(ByVal i As Integer)
        On Error GoTo ErrorSubCevnaMreza
        If OnLoadBoolean = True Then Exit Sub
        Dim eta As Decimal = 1
        Dim ComboIndex As Boolean = False
        Select Case i
            Case 1
                eta = 0.95
                ComboIndex = False
            Case 2
                eta = 0.98
                ComboIndex = False
            Case 3
                eta = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 9)
                ComboIndex = True
        End Select
        EtaCevneMreze = eta
        ' This raises TextBoxEtaCevneMreze_TextChanged, which saves the value to column 9 and
        ' recalculates. That is how choice 3 gets its value back on the next pass.
        TextBoxEtaCevneMreze.Text = EtaCevneMreze
        ComboBoxCevnaMrezaOptions.Visible = ComboIndex
        Exit Sub
ErrorSubCevnaMreza:
        MsgBox("ErrorSubCevnaMreza   " & Err.Number)
    End Sub

    Private Sub ComboBoxNacinRegulacije_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNacinRegulacije.SelectedIndexChanged
        NacinRegulacije = sender.selectedindex
        LabelNacinRegulacije.Text = NacinRegulacije
        Call SubSistemRegulacije(NacinRegulacije, PodelaNaZone)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 7) = NacinRegulacije
    End Sub

    ''' <summary>
    ''' The key joins the regulation method with the zoning flag. For example, method 2 with zona 1
    ''' gives "21" and 0.95, while zona 0 gives "20" and 0.92, so zona 1 always gives the higher
    ''' efficiency for the same method. An unmatched key gives 1.
    ''' </summary>
    Public Sub SubSistemRegulacije(ByVal i As Integer, ByVal zona As Integer)
        Dim eta As Decimal = 1
        Dim s As String
        s = i.ToString & zona.ToString
        Select Case s

            Case "11"
                eta = 1
            Case "21"
                eta = 0.95
            Case "31"
                eta = 0.92
            Case "10"
                eta = 0.95
            Case "20"
                eta = 0.92
            Case "30"
                eta = 0.9
        End Select
        EtaSistemaRegulacije = eta
        ' This raises TextBoxEtaSistemaRegulacije_TextChanged, which recalculates from the
        ' EtaSistemaRegulacije value already set here, not from the parsed text.
        TextBoxEtaSistemaRegulacije.Text = EtaSistemaRegulacije
    End Sub

    Private Sub ComboBoxCevnaMrezaOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCevnaMrezaOptions.SelectedIndexChanged
        If OnLoadBoolean = True Then Exit Sub
        ' FormNumeric parses the option text, and its NumberFromString result goes into the text
        ' box, whose TextChanged handler saves it and recalculates.
        FormNumeric.SubConvertStringToNumber(sender.text)
        TextBoxEtaCevneMreze.Text = FormNumeric.NumberFromString
    End Sub

    ''' <summary>
    ''' Maps an option index to a fixed pipe-network efficiency from 0.88 to 0.92. Index 0 gives 0,
    ''' which makes the product zero, so SubGubiciSistemZaGrejanje shows the red message asking for
    ''' the pipe-network parameters.
    ''' </summary>
    Public Sub SubCevnaMrezaOptions(ByVal i As Integer)
        Dim a As Decimal
        If OnLoadBoolean = True Then Exit Sub
        Select Case i
            Case 0
                a = 0
            Case 1
                a = 0.88
            Case 2
                a = 0.89
            Case 3
                a = 0.9
            Case 4
                a = 0.91
            Case 5
                a = 0.92
        End Select
        EtaCevneMreze = a
        TextBoxEtaCevneMreze.Text = EtaCevneMreze
    End Sub


    Private Sub ComboBoxKotloviOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxKotloviOptions.SelectedIndexChanged
        If OnLoadBoolean = True Then Exit Sub
        ' Same path as the pipe-network options. The boiler text box handler then saves the number
        ' to column 5, which SubVrstaKotla reads to reselect it.
        FormNumeric.SubConvertStringToNumber(sender.text)
        TextBoxEtaKotla.Text = FormNumeric.NumberFromString
    End Sub

    ''' <summary>
    ''' Main calculation, run after any of the three efficiencies changes and before the passport is
    ''' shown. It updates EtaGrejanja, GubiciSistemaZaGrejanje, EtaH, QhSys and QhFin, then passes
    ''' the result on to the totals and the primary energy.
    ''' </summary>
    Public Sub SubGubiciSistemZaGrejanje()
        Dim strMes As String = ""
        Dim strKotao As String = ""
        Dim strCevovod As String = ""
        Dim strRegulacija As String = ""
        Dim strNekupomenut As String = ""
        Dim EtaGr As Decimal
        ' Example: 0.81 * 0.95 * 0.92 = 0.70794, shown as 0.71. If any factor is 0, the product is
        ' 0.
        EtaGr = EtaKotla * EtaCevneMreze * EtaSistemaRegulacije
        EtaGrejanja = EtaGr
        ' Only factors that are zero add a request text. The others stay empty, so the red message
        ' can contain empty parts between the " ; " separators.
        If EtaKotla = 0 Then strKotao = ModuleJezik.OdreditiParametreKotla(FormIntro.Jezik) Else strKotao = ""
        If EtaCevneMreze = 0 Then strCevovod = ModuleJezik.OdreditiParametreCevneMreze(FormIntro.Jezik) Else strCevovod = ""
        If EtaSistemaRegulacije = 0 Then strRegulacija = ModuleJezik.OdreditiParametreSistemaRegulacije(FormIntro.Jezik) Else strRegulacija = ""
        Dim BojaFont As Color
        If EtaGr = 0 Then
            strMes = strKotao & " ; " & strCevovod & " ; " & strRegulacija
            BojaFont = Color.Red
        Else
            strMes = ModuleJezik.UkupniStepenKorisnostiPostrojenjaZaGrejanjeObuhvata(FormIntro.Jezik)
            strMes &= "  η = η.k * η.c * η.r  = " & EtaKotla & " * " & EtaCevneMreze & " * " & EtaSistemaRegulacije & " = " & Format(EtaGr, "0.00")
            BojaFont = Color.Blue
        End If
        LabelGubiciSistema.Text = strMes
        LabelGubiciSistema.ForeColor = BojaFont
        ' An efficiency of 1 means no losses, and 0 would divide by zero, so both give zero
        ' losses.
        If EtaGrejanja = 1 Or EtaGrejanja = 0 Then
            GubiciSistemaZaGrejanje = 0
        Else
            ' Losses = Q * (1 - η) / η. Example: Q = 10000 and η = 0.8 give 10000 * 0.2 / 0.8 =
            ' 2500.
            GubiciSistemaZaGrejanje = (EnergijaPotrebnaZaGrejanje * (1 - EtaGrejanja)) / EtaGrejanja
        End If
        EtaH = EtaGrejanja
        QhSys = GubiciSistemaZaGrejanje
        ' The final heating energy is the need QhNd plus the system losses just found.
        Dim QhAll As Decimal = QhNd + QhSys
        QhFin = QhAll

        ' Hands QhFin on to FormSistemi under the TretmanQhZaEnergetskiRazred setting. The energy
        ' totals and the primary energy are then recalculated in that order.
        Call FormSistemi.SubAutoTransfer(TretmanQhZaEnergetskiRazred)

        Call SubZbirEnergija()
        Call SubPotrosnjaPrimarneEnergije()
    End Sub


    Private Sub TextBoxEtaKotla_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEtaKotla.TextChanged
        FormNumeric.SubConvertStringToNumber(sender.text)
        ' The parsed number is what the calculation uses, so the box can show text that differs
        ' from the stored value.
        EtaKotla = FormNumeric.NumberFromString
        ' Column 5 is the boiler value that SubVrstaKotla looks up in its options list.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 5) = EtaKotla
        Call SubGubiciSistemZaGrejanje()
    End Sub

    Private Sub TextBoxEtaCevneMreze_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEtaCevneMreze.TextChanged
        FormNumeric.SubConvertStringToNumber(sender.text)
        EtaCevneMreze = FormNumeric.NumberFromString
        ' Column 9 is read back by SubCevnaMreza when choice 3 is active.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 9) = EtaCevneMreze
        Call SubGubiciSistemZaGrejanje()
    End Sub

    ''' <summary>
    ''' The text is not parsed here. EtaSistemaRegulacije keeps the value set by
    ''' SubSistemRegulacije.
    ''' </summary>
    Private Sub TextBoxEtaSistemaRegulacije_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEtaSistemaRegulacije.TextChanged
        Call SubGubiciSistemZaGrejanje()
    End Sub


#End Region

#Region "Print methods and functions"

    Private Sub ButtonEnPasos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnPasos.Click
        ' Setting 0 builds the passport on this form. Setting 1 opens FormMakPasos instead. Any
        ' other value does nothing.
        Select Case FormIntro.PropisiSelected
            Case 0
                Call SubPrikaziPasos()
            Case 1
                FormMakPasos.Show()
        End Select
    End Sub

    Public Sub SubPrikaziPasos()
        Dim strError As String = ""
        Select Case FormL1.PasosType
            Case 3
        End Select
        ' Recomputes total energy, domestic hot water heat, system losses, totals and primary
        ' energy before anything is shown, so the passport reflects the current inputs.
        Call SubPotrosnjaUkupneEnergije()
        Call SubGodisnjaPotrebnaToplotaZaPripremuSTV()
        Call SubGubiciSistemZaGrejanje()
        Call SubZbirEnergija()
        Call SubPotrosnjaPrimarneEnergije()

        ' The form is shown first, then its text boxes are filled with the values above, each
        ' rounded to two decimals.
        FormEnPasos.Show()
        FormEnPasos.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Text = Format(EnergijaPotrebnaZaGrejanje, "0.00")
        FormEnPasos.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Text = Format(GodisnjaPotrebnaToplotaZaPripremuSTV, "0.00")
        FormEnPasos.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Text = Format(GubiciSistemaZaGrejanje, "0.00")
        FormEnPasos.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Text = Format(GubiciSistemaZaSTV, "0.00")
        FormEnPasos.TextBoxVal1GodisnjaIsporucenaEnergija.Text = 0
        FormEnPasos.TextBoxVal1GodisnjaPrimarnaEnergija.Text = Format(EnergyPrimar, "0.00")
        FormEnPasos.TextBoxVal1GodisnjaEmisijaCO2.Text = Format(EnergyCO2, "0.00")

    End Sub
#End Region

#Region "Grafika"
    ''' <summary>
    ''' Marks one row of the energy-class grid. Every row from 0 to 7 first gets the plain marker,
    ''' and then the selected row gets the lettered marker for its class.
    ''' </summary>
    Public Sub SubMarker(ByVal SelektovaniRed As Integer)

        For i As Integer = 0 To 7
            Dim en1 As Image = My.Resources.Marker
            DataGridViewEnergetskiRazred.Item("ColumnMarker", i).Value = en1
        Next i
        ' With setting 0 and a class table above 8, all rows keep the plain marker and none is
        ' highlighted.
        If FormIntro.PropisiSelected = 0 And FormL1.EnergetskiRazredTabela > 8 Then Exit Sub
        Dim en2 As Image = My.Resources.MarkerA_
        ' Row 0 gets MarkerA_, and rows 1 to 7 get MarkerA to MarkerG in order. Any other row
        ' keeps the MarkerA_ default set above.
        Select Case SelektovaniRed
            Case 0
                en2 = My.Resources.MarkerA_
            Case 1
                en2 = My.Resources.MarkerA
            Case 2
                en2 = My.Resources.MarkerB
            Case 3
                en2 = My.Resources.MarkerC
            Case 4
                en2 = My.Resources.MarkerD
            Case 5
                en2 = My.Resources.MarkerE
            Case 6
                en2 = My.Resources.MarkerF
            Case 7
                en2 = My.Resources.MarkerG
        End Select
        DataGridViewEnergetskiRazred.Item("ColumnMarker", SelektovaniRed).Value = en2
    End Sub
#End Region

#Region "Tool Tip"

    ''' <summary>
    ''' Writes the window in the language chosen in FormIntro: the combo lists (each keeps its
    ''' selected index), the tab captions and the tooltips. Any error shows one message and skips
    ''' the steps after it.
    ''' </summary>
    Public Sub SubJezik()
        On Error GoTo L0
        ' One language index feeds every text lookup below. Tooltips get their own index in
        ' SubJezikToolTip.
        Dim J As Integer = FormIntro.Jezik

        SubWriteEnergent()
        SubWriteEnergentSTV()
        SubWriteKotloviGorivo()
        SubWriteKotloviNaCvrstoGorivo()
        SubWriteKotloviNaTecnoGorivo()
        SubWriteKotloviNaGasovitoGorivo()
        SubWriteCevnaMreza()
        SubWriteNacinRegulacije()
        SubWriteLin()
        SubWriteLinMK()
        SubWriteHtb()
        SubWritePotrosnja()
        SubWriteZaptivenostProzora()

        Me.Text = ModuleJezik.ToplotniGubiciIdobici(J)
        TabPageTransmisioniGubici.Text = ModuleJezik.Transmisioni(J)
        TabPageVentilacioniGubici.Text = ModuleJezik.Ventilacioni(J)
        TabPageSuncevoZracenje.Text = ModuleJezik.SolarniDobici(J)
        TabPageDobiciOdLjudiIopreme.Text = ModuleJezik.InterniDobici(J)
        TabPageSTV.Text = ModuleJezik.SanitarnaToplaVoda(J)
        TabPageGubiciSistemaZaGrejanje.Text = ModuleJezik.Grejanje(J)
        TabPageEnergent.Text = ModuleJezik.Energent(J)
        TabPageEnergetskiRazred.Text = ModuleJezik.EnergetskiRazred(J)
        TabPagePrimarnaEnergija.Text = ModuleJezik.PrimarnaEnergija(J)
        TabPagePrimarnaEnergijaGrejanje.Text = ModuleJezik.Grejanje(J)
        TabPagePrimarnaEnergijaSTV.Text = ModuleJezik.STV(J)
        TabPagePrimarnaEnergijaSuma.Text = ModuleJezik.Suma(J)
        TabPageTabelaTransmisionihGubitaka.Text = ModuleJezik.Tabela(J)
        TabPageSolarniTabela.Text = ModuleJezik.Tabela(J)
        ' The names of the internal gains rows 0 to 9, in the order SubDobiciLjudiOprema fills them.
        Dim naziv() As String = {ModuleJezik.TiZimskiPeriod(J), ModuleJezik.TiLetnjiPeriod(J), ModuleJezik.PovrsinaPoOsobi(J), ModuleJezik.OdavanjeToplotePoOsobi(J), ModuleJezik.OdavanjeToploteLjudiPoJediniciPovrsine(J), ModuleJezik.PrisutnostTokomDana(J), ModuleJezik.GodisnjaPotrosnjaElektrEnergijePoJediniciPovrsine(J), ModuleJezik.ProtokSvezegVazduhaPoJediniciPovrsine(J), ModuleJezik.ProtokSvezegVazduhaPoOsobi(J), ModuleJezik.ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine(J)}
        ' The loop writes rows 0 to 9, so the internal gains grid must already have at least ten
        ' rows.
        For r As Integer = 0 To 9
            DataGridViewInterniDobici.Item("ColumnNaziv", r).Value = naziv(r)
        Next

        SubJezikToolTip()
        Exit Sub
L0:
        MsgBox("ErrorSubJezik  ", MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Sets the hover help for tabs, combos, labels, check boxes and the passport button. Several
    ''' tooltips are built from shared pieces instead of having their own texts.
    ''' </summary>
    Public Sub SubJezikToolTip()
        Dim J As Integer
        ' When FormIntro.ToolTipOnEnglish is set, index 3 is used instead of FormIntro.Jezik, so
        ' tooltips can be in a different language from the window texts.
        If FormIntro.ToolTipOnEnglish = True Then J = 3 Else J = FormIntro.Jezik
        ToolTip1.SetToolTip(TabPageTransmisioniGubici, ModuleJezik.TransmisioniGubici(J))
        ToolTip1.SetToolTip(TabPageVentilacioniGubici, ModuleJezik.VentilacioniGubici(J))
        ToolTip1.SetToolTip(TabPageSuncevoZracenje, ModuleJezik.SolarniDobici(J))
        ToolTip1.SetToolTip(TabPageDobiciOdLjudiIopreme, ModuleJezik.DobiciOdLjudiIelektricnihUredjaja(J))
        ToolTip1.SetToolTip(TabPageSTV, ModuleJezik.SanitarnaToplaVoda(J))
        ToolTip1.SetToolTip(TabPageGubiciSistemaZaGrejanje, ModuleJezik.Grejanje(J))
        ToolTip1.SetToolTip(TabPageEnergetskiRazred, ModuleJezik.EnergetskiRazred(J))
        ToolTip1.SetToolTip(TabPagePrimarnaEnergija, ModuleJezik.PrimarnaEnergija(J))
        ToolTip1.SetToolTip(TabPageTabelaTransmisionihGubitaka, ModuleJezik.Tabela(J))
        ToolTip1.SetToolTip(TabPageHD, ModuleJezik.ProracunGodisnjePotrebneToploteZaGrejanjeMetodomStepenDana(J))
        ToolTip1.SetToolTip(ComboBoxHtb, ModuleJezik.Izaberite(J))
        ToolTip1.SetToolTip(ComboBoxLin, ModuleJezik.Izaberite(J))
        ToolTip1.SetToolTip(ComboBoxNacinProracunaZapremina, ModuleJezik.Izaberite(J))
        ToolTip1.SetToolTip(ComboBoxZaptivenostProzora, ModuleJezik.Izaberite(J))
        ToolTip1.SetToolTip(ComboBoxHvFormula, ModuleJezik.Izaberite(J))
        ToolTip1.SetToolTip(LabelEnergijaTransmisije, ModuleJezik.EnergijaZaNadoknaduTransmisionihGubitaka(J))
        ToolTip1.SetToolTip(LabelEnergijaVentilacije, ModuleJezik.EnergijaZaNadoknaduVentilacionihGubitaka(J))
        ToolTip1.SetToolTip(LabelQtQv, ModuleJezik.EnergijaZaNadoknaduTransmisionihIventilacionihGubitaka(J))
        ToolTip1.SetToolTip(CheckBoxUseSolarniDobici, ModuleJezik.KoristiSolarneDobitke(J))
        ToolTip1.SetToolTip(CheckBoxUseDobiciOdLjudi, ModuleJezik.KoristiDobitkeOdLjudi(J))
        ToolTip1.SetToolTip(CheckBoxUseDobiciOdElektricnihUredjaja, ModuleJezik.KoristiDobitkeOdElektricneOpreme(J))
        ToolTip1.SetToolTip(LabelEtaK, ModuleJezik.StepenKorisnostiKotla(J))
        ToolTip1.SetToolTip(LabelEtaR, ModuleJezik.StepenKorisnostiSistemaRegulacije(J))
        ToolTip1.SetToolTip(LabelEtaC, ModuleJezik.StepenKorisnostiCevneMreze(J))
        Dim strToolTip As String = ModuleJezik.GodisnjaPotrebnaEnergijaZaGrejanje(J)
        ToolTip1.SetToolTip(LabelEnergijaUkupna, strToolTip)
        ' The per-square-metre version puts the SPECIFICNA text in front of the same annual
        ' heating text.
        strToolTip = ModuleJezik.SPECIFICNA(J) & strToolTip
        ToolTip1.SetToolTip(LabelEnergijaUkupnaPoM2, strToolTip)
        strToolTip = ModuleJezik.GodisnjaPotrebnaEnergijaZaGrejanje(J)
        ' The intermittent-operation tooltips add the ZaSistemeKojiRadeSaPrekidom text to the end
        ' of the matching base text.
        strToolTip &= ModuleJezik.ZaSistemeKojiRadeSaPrekidom(J)
        ToolTip1.SetToolTip(LabelQhInterm, strToolTip)
        strToolTip = ModuleJezik.GodisnjaPotrebnaEnergijaZaGrejanje(J)
        strToolTip = ModuleJezik.SPECIFICNA(J) & strToolTip
        strToolTip &= ModuleJezik.ZaSistemeKojiRadeSaPrekidom(J)
        ToolTip1.SetToolTip(LabelQhIntermSpec, strToolTip)
        strToolTip = ModuleJezik.EnergetskiRazred(J)
        ToolTip1.SetToolTip(LabelEnergetskiRazred, strToolTip)
        strToolTip = ModuleJezik.EnergetskiRazred(J)
        strToolTip &= ModuleJezik.ZaSistemeKojiRadeSaPrekidom(J)
        ToolTip1.SetToolTip(LabelEnergetskiRazredInterm, strToolTip)
        strToolTip = ModuleJezik.EnergetskiPasosVELIKAslova(J)
        ToolTip1.SetToolTip(ButtonEnPasos, strToolTip)
        strToolTip = ModuleJezik.GodisnjaPotrebnaEnergijaZaGrejanje(J)
        strToolTip &= ModuleJezik.PoM2GrejanePovrsine(J)
        ToolTip1.SetToolTip(LabelQHnd, strToolTip)
        ' The relative label reuses the per-square-metre text from the line above with "% " put in
        ' front.
        strToolTip = "% " & strToolTip
        ToolTip1.SetToolTip(LabelQh_nd_rel, strToolTip)
        strToolTip = ModuleJezik.EnergijaPotrebnaZaGrejanje(J)
        ToolTip1.SetToolTip(LabelDDenergijaPoM2, strToolTip)

    End Sub

#End Region

End Class
