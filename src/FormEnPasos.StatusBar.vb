' Keeps the step form's inputs in step with the shared PodaciE3 store and drives the status-bar
' hints. Text and check-box handlers copy each new value into a form field and into
' Rezerva1StringMatrix or Rezerva1BooleanMatrix. Row 1 holds general settings, row 2 holds entered
' annual values and row 5 holds auto flags; rows 2 and 5 use the same 1–12 quantity number that
' SubAutoValPoM2 takes. After storing a value, the annual-value handlers call SubAutoValPoM2,
' which divides the amount by the useful heated area and writes the per-square-metre figure into
' the paired read-only box. Mouse-enter handlers pass a legend index to SubOpis for a shortened
' description, and tab clicks pass the tab index to SubPasosStatusBar to highlight that step's
' button.
Imports System.Math
Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The raw text is stored without numeric parsing, both in the form field and in column 38 of
    ''' row 1. sender is typed Object, so the .text access is late-bound and needs a sender that has
    ''' a Text property.
    ''' </summary>
    Private Sub TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.TextChanged
        ValAutomatskaRegulacijaRadaKotlaIliIzvora = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 38) = ValAutomatskaRegulacijaRadaKotlaIliIzvora
    End Sub
    ''' <summary>
    ''' The form field and Boolean cell (1, 40) are both updated before
    ''' SubLokalnaRegulacijaToplotnogUcinka runs, so anything it reads from them already holds the
    ''' new check state.
    ''' </summary>
    Private Sub CheckBoxLokalnaRegulacijaToplotnogUcinka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLokalnaRegulacijaToplotnogUcinka.CheckedChanged
        LokalnaRegulacijaToplotnogUcinkaBoolean = sender.Checked
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(1, 40) = LokalnaRegulacijaToplotnogUcinkaBoolean

        SubLokalnaRegulacijaToplotnogUcinka()

    End Sub
    ''' <summary>
    ''' The daily, weekly and seasonal interruption boxes follow the same pattern: raw text goes
    ''' into columns 41, 42 and 43 of row 1.
    ''' </summary>
    Private Sub TextBoxValDnevniPrekidUraduSistema_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValDnevniPrekidUraduSistema.TextChanged
        ValDnevniPrekidUraduSistema = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 41) = ValDnevniPrekidUraduSistema

    End Sub

    Private Sub TextBoxValNedeljniPrekidUraduSistema_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValNedeljniPrekidUraduSistema.TextChanged
        ValNedeljniPrekidUraduSistema = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 42) = ValNedeljniPrekidUraduSistema

    End Sub

    Private Sub TextBoxValSezonskiPrekidUraduSistema_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValSezonskiPrekidUraduSistema.TextChanged
        ValSezonskiPrekidUraduSistema = sender.text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(1, 43) = ValSezonskiPrekidUraduSistema

    End Sub

    ''' <summary>
    ''' The value is kept only in the form field; this handler writes nothing to PodaciE3.
    ''' </summary>
    Private Sub TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.TextChanged
        ValTransmisioniGubiciKrozNetransparentniDeoOmotaca = sender.text
    End Sub

    ''' <summary>
    ''' Computes the per-square-metre value for quantity i (1–12): it picks the amount box X and
    ''' result box R, divides X by AgrejanoKorisno into R, and sets which box is editable from that
    ''' quantity's auto flag. Every Val1 text handler and every auto check-box handler below funnels
    ''' into this routine.
    ''' </summary>
    Sub SubAutoValPoM2(ByVal i As Integer)


        'Automatska vrednost: Za zadatu godisnju potrebnu enegiju kvadratni metar korisne povrsine stana u vise zona 

        If MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno <= 0 Then
            ' A zero or negative area stops the routine here with a message and leaves both boxes
            ' as they were; zero would also make the Decimal division below throw.
            MsgBox("Nije definisana korisna povrsina")
            Exit Sub
        End If

        Dim Otkang As Boolean = True
        Dim ValX As Decimal = 0
        Dim ValR As Decimal = 0
        ' These defaults are the electric-energy pair with OtkangLogical True, so an i outside
        ' 1–12 acts on the case-12 boxes and locks their X box.
        Dim PromenljivaX = TextBoxVal1GodisnjaIzmerenaElektricnaEnergija
        Dim PromenljivaR = TextBoxVal2GodisnjaIzmerenaElektricnaEnergija
        Dim OtkangLogical As Boolean = True
        ' Each case swaps in the X and R boxes and the auto flag for one quantity; the case number
        ' matches the column used in rows 2 and 5 of PodaciE3.
        Select Case i
            Case 1
                PromenljivaX = TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje
                PromenljivaR = TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje
                OtkangLogical = AutoGodisnjaPotrebnaToplotaZaGrejanjeBoolean

            Case 2
                PromenljivaX = TextBoxVal1GodisnjaPotrebnaToplotaZaSTV
                PromenljivaR = TextBoxVal2GodisnjaPotrebnaToplotaZaSTV
                OtkangLogical = AutoGodisnjaPotrebnaToplotaZaSTVBoolean

            Case 3
                PromenljivaX = TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje
                PromenljivaR = TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje
                OtkangLogical = AutoGodisnjiToplotniGubiciSistemaZaGrejanjeBoolean

            Case 4
                PromenljivaX = TextBoxVal1GodisnjiToplotniGubiciSistemaSTV
                PromenljivaR = TextBoxVal2GodisnjiToplotniGubiciSistemaSTV
                OtkangLogical = AutoGodisnjiToplotniGubiciSistemaSTVBoolean


            Case 5
                PromenljivaX = TextBoxVal1GodisnjaPotrebnaToplotnaEnergija
                PromenljivaR = TextBoxVal2GodisnjaPotrebnaToplotnaEnergija
                OtkangLogical = AutoGodisnjaPotrebnaToplotnaEnergijaBoolean


            Case 6
                PromenljivaX = TextBoxVal1GodisnjaIsporucenaEnergija
                PromenljivaR = TextBoxVal2GodisnjaIsporucenaEnergija
                OtkangLogical = AutoGodisnjaIsporucenaEnergijaBoolean

            Case 7
                PromenljivaX = TextBoxVal1GodisnjaPrimarnaEnergija
                PromenljivaR = TextBoxVal2GodisnjaPrimarnaEnergija
                OtkangLogical = AutoGodisnjaPrimarnaEnergijaBoolean

            Case 8
                PromenljivaX = TextBoxVal1GodisnjaEmisijaCO2
                PromenljivaR = TextBoxVal2GodisnjaEmisijaCO2
                OtkangLogical = AutoGodisnjaEmisijaCO2PoM2Boolean

            Case 9
                PromenljivaX = TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje
                PromenljivaR = TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje
                OtkangLogical = AutoIzmerenaGodisnjaToplotaZaGrejanjePoM2Boolean

            Case 10
                PromenljivaX = TextBoxVal1GodisnjaIzmerenaToplotaZaSTV
                PromenljivaR = TextBoxVal2GodisnjaIzmerenaToplotaZaSTV
                OtkangLogical = AutoIzmerenaGodisnjaToplotaZaSTVPoM2Boolean

            Case 11
                PromenljivaX = TextBoxVal1GodisnjaIzmerenaToplotnaEnergija
                PromenljivaR = TextBoxVal2GodisnjaIzmerenaToplotnaEnergija
                OtkangLogical = AutoIzmerenaGodisnjaToplotnaEnergijaPoM2Boolean

            Case 12
                PromenljivaX = TextBoxVal1GodisnjaIzmerenaElektricnaEnergija
                PromenljivaR = TextBoxVal2GodisnjaIzmerenaElektricnaEnergija
                OtkangLogical = AutoIzmerenaGodisnjaElektricnaEnergijaPoM2Boolean


        End Select

        ' SubConvertStringToNumber leaves its result in FormNumeric.NumberFromString, so the read
        ' must come right after the call, before any other conversion can overwrite it.
        Call FormNumeric.SubConvertStringToNumber(PromenljivaX.text)
        ValX = FormNumeric.NumberFromString

        ' Otkang becomes the negation of the auto flag. When the flag is on, X is locked; when it
        ' is off, X can be typed into.
        Otkang = OtkangLogical

        If Otkang = True Then
            Otkang = False
        Else
            Otkang = True
        End If


        ' For example, X = 12000 with AgrejanoKorisno = 150 gives 80, shown as "80.00" with the
        ' current culture's decimal separator. Any X of zero or below, whatever the text was,
        ' shows 0.
        If ValX > 0 Then
            ValR = ValX / MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
            PromenljivaR.Text = Format(ValR, "0.00")
        Else
            ValR = 0
            PromenljivaR.Text = 0
        End If


        PromenljivaX.Enabled = Otkang  ' Kada se x unosi, R nije enebled
        ' R is disabled in every case, whatever the flag says, because its content is always
        ' computed here.
        PromenljivaR.Enabled = False  ' Kada se x unosi, R nije enebled

    End Sub


    ''' <summary>
    ''' The flag is set before SubAutoValPoM2 runs because that routine reads it to decide whether X
    ''' stays editable. Afterwards, the check state is recorded in Boolean cell (5, 9).
    ''' </summary>
    Private Sub CheckBoxGodisnjaIzmerenaToplotaZaGrejanje_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        AutoIzmerenaGodisnjaToplotaZaGrejanjePoM2Boolean = sender.Checked
        Dim i As Integer = 9
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub

    ''' <summary>
    ''' Index 0 is the generic legend entry that many of the fields below share.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.MouseEnter
        SubOpis(0)
    End Sub

    ''' <summary>
    ''' This handler parses the amount, keeps it in the field, recomputes the per-m² box for index
    ''' 9, then writes the Decimal into string cell (2, 9), where it is converted to text
    ''' implicitly. Empty text is passed straight to the converter, unlike the CO2 and
    ''' heating-demand handlers, which map it to 0 first.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.TextChanged
        Dim i As Integer
        Dim Ptr As Decimal

        i = 9
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        Ptr = FormNumeric.NumberFromString
        Val1GodisnjaIzmerenaToplotaZaGrejanje = Ptr
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, i) = Ptr
    End Sub

    ''' <summary>
    ''' This handler follows the same order as the one for index 9, here for index 10: set the flag,
    ''' recompute, then record it in (5, 10).
    ''' </summary>
    Private Sub CheckBoxGodisnjaIzmerenaToplotaZaSTV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        AutoIzmerenaGodisnjaToplotaZaSTVPoM2Boolean = sender.Checked
        Dim i As Integer = 10
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked

    End Sub

    Private Sub TextBoxVal1GodisnjaIzmerenaToplotaZaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.MouseEnter
        SubOpis(0)
    End Sub

  
    ''' <summary>
    ''' This handler follows the index 9 sequence for index 10: parse, store field, recompute,
    ''' persist to (2, 10).
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaIzmerenaToplotaZaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.TextChanged
        Dim i As Integer
        Dim Ptr As Decimal

        i = 10
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        Ptr = FormNumeric.NumberFromString
        Val1GodisnjaIzmerenaToplotaZaSTV = Ptr
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, i) = Ptr
    End Sub

    ''' <summary>
    ''' Same flag, recompute and persist order, for index 11.
    ''' </summary>
    Private Sub CheckBoxGodisnjaIzmerenaToplotnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        AutoIzmerenaGodisnjaToplotnaEnergijaPoM2Boolean = sender.Checked
        Dim i As Integer = 11
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked

    End Sub

    Private Sub TextBoxVal1GodisnjaIzmerenaToplotnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.MouseEnter
        SubOpis(0)
    End Sub

   
    ''' <summary>
    ''' Same sequence as the other measured amounts, for index 11, persisting to (2, 11).
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaIzmerenaToplotnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.TextChanged
        Dim i As Integer
        Dim Ptr As Decimal

        i = 11
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        Ptr = FormNumeric.NumberFromString
        Val1GodisnjaIzmerenaToplotnaEnergija = Ptr
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, i) = Ptr
    End Sub

    ''' <summary>
    ''' Same flag, recompute and persist order, for index 12, the same pair SubAutoValPoM2 uses as
    ''' its default.
    ''' </summary>
    Private Sub CheckBoxGodisnjaIzmerenaElektricnaEnergija_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        AutoIzmerenaGodisnjaElektricnaEnergijaPoM2Boolean = sender.Checked
        Dim i As Integer = 12
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub
    Private Sub TextBoxVal1GodisnjaIzmerenaElektricnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.MouseEnter
        SubOpis(0)
    End Sub
    ''' <summary>
    ''' Same sequence for index 12, persisting to (2, 12).
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaIzmerenaElektricnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.TextChanged
        Dim i As Integer
        Dim Ptr As Decimal

        i = 12
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        Ptr = FormNumeric.NumberFromString
        Val1GodisnjaIzmerenaElektricnaEnergija = Ptr
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, i) = Ptr
    End Sub

    ''' <summary>
    ''' Same order for the CO2 flag, index 8: the flag is set before recomputing, then stored in (5,
    ''' 8).
    ''' </summary>
    Private Sub CheckBoxGodisnjaEmisijaCO2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGodisnjaEmisijaCO2.CheckedChanged
        AutoGodisnjaEmisijaCO2PoM2Boolean = sender.Checked
        Dim i As Integer = 8
        Call SubAutoValPoM2(i)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(5, i) = sender.checked
    End Sub

    ''' <summary>
    ''' Legend index 18 is shared with TextBoxGodisnjaEmisijaCO2.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaEmisijaCO2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaEmisijaCO2.MouseEnter
        SubOpis(18)
    End Sub

    ''' <summary>
    ''' Empty text becomes 0 without calling the converter. The amount then drives the per-m² box
    ''' for index 8. This handler writes the value only to the form field, not to PodaciE3.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaEmisijaCO2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaEmisijaCO2.TextChanged
        Dim Ptr As Decimal


        If sender.text = "" Then
            Ptr = 0
        Else
            Call FormNumeric.SubConvertStringToNumber(sender.text)
            Ptr = FormNumeric.NumberFromString
        End If

        Val1GodisnjaEmisijaCO2 = Ptr
        Call SubAutoValPoM2(8)
    End Sub

    ''' <summary>
    ''' This handler redraws the legend through the same SubWriteLegenda call that SubPasosStatusBar
    ''' makes for tab 7.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call SubWriteLegenda()


    End Sub

    ''' <summary>
    ''' The selected tab index goes straight to SubPasosStatusBar, so tab i highlights button
    ''' ButtonStr_(i+1).
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        Call SubPasosStatusBar(TabControl1.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Resets all step buttons to black, paints the button of step i red and puts that step's hint
    ''' in the status label.
    ''' </summary>
    Sub SubPasosStatusBar(ByVal i As Integer)

        ' The reset has to come first, so that only the current step's button stays red after a
        ' tab change.
        SubButtonsForeColorBlack()

        Dim Opis As String = ""
        ' This default text survives only when i is outside 0–7; in that case no button is painted
        ' red.
        Opis = "Predlog intervencije je KRATKA DIREKTIVA (opsirnije se o njoj pise u tehnickom opisu u Elaboratu)"

        Dim x As Color = Color.Red
        Dim Button As Button
        Select Case i
        ' Tabs 0, 1, 2, 4 and 5 clear the hint, so the label ends up blank for them.
        Case 0
            Opis = ""
            Button = ButtonStr_1
            Button.ForeColor = x
        Case 1
            Opis = ""
            Button = ButtonStr_2
            Button.ForeColor = x
        Case 2
            Opis = ""
            Button = ButtonStr_3
            Button.ForeColor = x

        Case 3
            ' Tab 3 gets a read-only note instead of the default hint.
            Opis = "Pregled pozicija koje čine TERMIČKI OMOTAČ (nije dostupno za izmene)"
            Button = ButtonStr_4
            Button.ForeColor = x

        Case 4
            Opis = ""
            Button = ButtonStr_5
            Button.ForeColor = x
        Case 5
            Opis = ""
            Button = ButtonStr_6
            Button.ForeColor = x
        Case 6
            Opis = "Predlog intervencije je KRATKA DIREKTIVA (opširnije se o njoj piše u tehničkom opisu u Elaboratu)"
            Button = ButtonStr_7
            Button.ForeColor = x
        ' Tab 7 also rebuilds the legend, so the explanation page is refreshed each time it is
        ' opened.
        Case 7
            Opis = "Objašnjenje pojmova (nije dostupno za izmene)"
            Button = ButtonStr_8
            Button.ForeColor = x
            Call SubWriteLegenda()
        End Select

        ' The label is written after the Select, so every path sets it, including the blank cases.
        ToolStripStatusLabel1.Text = Opis

    End Sub

    ''' <summary>
    ''' Joins the three legend parts at the given index with ", " and shows the result in the status
    ''' label. Longer texts are cut so the label stays short.
    ''' </summary>
    Sub SubOpis(ByVal slucaj As Integer)
        Dim Ptr As String = ""

        Ptr = leg1(slucaj) + ", " + leg2(slucaj) + ", " + leg3(slucaj)
        ' Mid is 1-based, so a 200-character join becomes its first 160 characters plus "...", 163
        ' in all; a join of exactly 160 characters is shown unchanged.
        If Len(Ptr) > 160 Then Ptr = Mid(Ptr, 1, 160) + "..."

        ToolStripStatusLabel1.Text = Ptr


    End Sub

    ''' <summary>
    ''' Legend indices 1, 2 and 3 belong to the area, heated volume and shape-factor boxes below.
    ''' </summary>
    Private Sub TextBoxPovrsinaZgrade_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPovrsinaZgrade.MouseEnter
        SubOpis(1)
    End Sub

    Private Sub TextBoxZapreminaGrejanogDelaZgrade_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxZapreminaGrejanogDelaZgrade.MouseEnter
        SubOpis(2)
    End Sub

    Private Sub TextBoxFaktorOblika_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFaktorOblika.MouseEnter
        SubOpis(3)

    End Sub

    ''' <summary>
    ''' The winter inside-temperature box uses index 6.
    ''' </summary>
    Private Sub TextBoxUnutrasnjaTemperaturaZaZimskiPeriod_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.MouseEnter
        SubOpis(6)

    End Sub

    ''' <summary>
    ''' The HPrimT box falls back to the generic index 0.
    ''' </summary>
    Private Sub TextBoxHPrimT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHPrimT.MouseEnter
        SubOpis(0)
    End Sub

    ''' <summary>
    ''' Qh shares index 8 with the heating-demand boxes further down.
    ''' </summary>
    Private Sub TextBoxQh_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxQh.MouseEnter
        SubOpis(8)
    End Sub

    ''' <summary>
    ''' The degree-day and heating-season day boxes both show index 5.
    ''' </summary>
    Private Sub TextBoxBrojStepenDanaGrejanja_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBrojStepenDanaGrejanja.MouseEnter
        SubOpis(5)

    End Sub

    ''' <summary>
    ''' The TextChanged handlers with empty bodies here and below do nothing, so editing these boxes
    ''' changes no stored value.
    ''' </summary>
    Private Sub TextBoxUnutrasnjaTemperaturaZaZimskiPeriod_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.TextChanged

    End Sub

    Private Sub TextBoxHPrimT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHPrimT.TextChanged

    End Sub

    ''' <summary>
    ''' The location box uses the generic entry 0.
    ''' </summary>
    Private Sub TextBoxLokacija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxLokacija.MouseEnter
        SubOpis(0)

    End Sub

    Private Sub TextBoxLokacija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxLokacija.TextChanged

    End Sub

    Private Sub TextBoxBrojStepenDanaGrejanja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBrojStepenDanaGrejanja.TextChanged

    End Sub

    ''' <summary>
    ''' Index 5 is shared with TextBoxBrojStepenDanaGrejanja.
    ''' </summary>
    Private Sub TextBoxBrojDanaGrejneSezone_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBrojDanaGrejneSezone.MouseEnter
        SubOpis(5)
    End Sub

    Private Sub TextBoxBrojDanaGrejneSezone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBrojDanaGrejneSezone.TextChanged

    End Sub

    ''' <summary>
    ''' The mean heating-period temperature uses index 7.
    ''' </summary>
    Private Sub TextBoxSrednjaTemperaturaGrejnogPerioda_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSrednjaTemperaturaGrejnogPerioda.MouseEnter
        SubOpis(7)
    End Sub

    Private Sub TextBoxSrednjaTemperaturaGrejnogPerioda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSrednjaTemperaturaGrejnogPerioda.TextChanged

    End Sub

    ''' <summary>
    ''' The renewable-source and building-system boxes from here to TextBoxSistemZaGrejanje all show
    ''' index 0.
    ''' </summary>
    Private Sub TextBoxUdeoOIE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxUdeoOIE.MouseEnter
        SubOpis(0)

    End Sub


    Private Sub TextBoxUdeoOIE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUdeoOIE.TextChanged

    End Sub

    Private Sub TextBoxVrstaInacinKoriscenjaSistemaSaOIE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVrstaInacinKoriscenjaSistemaSaOIE.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxVrstaInacinKoriscenjaSistemaSaOIE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVrstaInacinKoriscenjaSistemaSaOIE.TextChanged

    End Sub

    Private Sub TextBoxVentilacija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVentilacija.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxVentilacija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVentilacija.TextChanged

    End Sub

    Private Sub TextBoxSistemZaHladjenje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSistemZaHladjenje.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxSistemZaHladjenje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSistemZaHladjenje.TextChanged

    End Sub

    Private Sub TextBoxSistemSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSistemSTV.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxSistemSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSistemSTV.TextChanged

    End Sub

    Private Sub TextBoxSistemZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSistemZaGrejanje.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxSistemZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSistemZaGrejanje.TextChanged

    End Sub

    ''' <summary>
    ''' The summary boxes from here to TextBoxGodisnjaPotrebnaToplotnaEnergija use indices 18 down
    ''' to 13, one each.
    ''' </summary>
    Private Sub TextBoxGodisnjaEmisijaCO2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaEmisijaCO2.MouseEnter
        SubOpis(18)

    End Sub

    Private Sub TextBoxGodisnjaEmisijaCO2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaEmisijaCO2.TextChanged

    End Sub

    ''' <summary>
    ''' The primary energy box uses index 17.
    ''' </summary>
    Private Sub TextBoxGodisnjaPrimarnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPrimarnaEnergija.MouseEnter
        SubOpis(17)
    End Sub

    Private Sub TextBoxGodisnjaPrimarnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPrimarnaEnergija.TextChanged

    End Sub

    ''' <summary>
    ''' The delivered energy box uses index 16.
    ''' </summary>
    Private Sub TextBoxGodisnjaIsporucenaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIsporucenaEnergija.MouseEnter
        SubOpis(16)
    End Sub

    Private Sub TextBoxGodisnjaIsporucenaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIsporucenaEnergija.TextChanged

    End Sub

    ''' <summary>
    ''' The STV system losses box uses index 15.
    ''' </summary>
    Private Sub TextBoxGodisnjiToplotniGubiciSistemaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjiToplotniGubiciSistemaSTV.MouseEnter
        SubOpis(15)
    End Sub

    Private Sub TextBoxGodisnjiToplotniGubiciSistemaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjiToplotniGubiciSistemaSTV.TextChanged

    End Sub

    ''' <summary>
    ''' The heating system losses box uses index 14.
    ''' </summary>
    Private Sub TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.MouseEnter
        SubOpis(14)
    End Sub

    Private Sub TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.TextChanged

    End Sub

    ''' <summary>
    ''' The total heat demand box uses index 13.
    ''' </summary>
    Private Sub TextBoxGodisnjaPotrebnaToplotnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPotrebnaToplotnaEnergija.MouseEnter
        SubOpis(13)
    End Sub

    Private Sub TextBoxGodisnjaPotrebnaToplotnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPotrebnaToplotnaEnergija.TextChanged

    End Sub

    ''' <summary>
    ''' The heating demand box uses index 8, the same index as Qh and both Val boxes for this
    ''' quantity.
    ''' </summary>
    Private Sub TextBoxGodisnjaPotrebnaToplotaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPotrebnaToplotaZaGrejanje.MouseEnter
        SubOpis(8)
    End Sub

    Private Sub TextBoxGodisnjaPotrebnaToplotaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPotrebnaToplotaZaGrejanje.TextChanged

    End Sub

    ''' <summary>
    ''' The STV demand box uses index 9, shared with TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.
    ''' </summary>
    Private Sub TextBoxGodisnjaPotrebnaToplotaZaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPotrebnaToplotaZaSTV.MouseEnter
        SubOpis(9)
    End Sub

    Private Sub TextBoxGodisnjaPotrebnaToplotaZaSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaPotrebnaToplotaZaSTV.TextChanged

    End Sub

    ''' <summary>
    ''' All measured-value summary boxes from here to the electric one show the generic index 0.
    ''' </summary>
    Private Sub TextBoxGodisnjaIzmerenaToplotaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaToplotaZaGrejanje.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxGodisnjaIzmerenaToplotaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaToplotaZaGrejanje.TextChanged

    End Sub

    Private Sub TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.TextChanged

    End Sub

    Private Sub TextBoxGodisnjaIzmerenaToplotnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaToplotnaEnergija.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxGodisnjaIzmerenaToplotnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaToplotnaEnergija.TextChanged

    End Sub

    Private Sub TextBoxGodisnjaIzmerenaElektricnaEnergija_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaElektricnaEnergija.MouseEnter
        SubOpis(0)
    End Sub

    Private Sub TextBoxGodisnjaIzmerenaElektricnaEnergija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGodisnjaIzmerenaElektricnaEnergija.TextChanged

    End Sub

    ''' <summary>
    ''' Index 8 matches the other heating-demand boxes.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.MouseEnter
        SubOpis(8)
    End Sub

    ''' <summary>
    ''' Empty text counts as 0. The amount then updates the per-m² box for index 1 and is stored in
    ''' string cell (2, 1).
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.TextChanged

        Dim Ptr As Decimal

        If sender.text = "" Then
            Ptr = 0
        Else
            Call FormNumeric.SubConvertStringToNumber(sender.text)
            Ptr = FormNumeric.NumberFromString
        End If


        Val1GodisnjaPotrebnaToplotaZaGrejanje = Ptr
        Call SubAutoValPoM2(1)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(2, 1) = Ptr

        ' SubGodisnjaPotrebnaToplotnaEnergija runs only after the field and matrix hold the new
        ' amount, so anything it reads from them is already current.
        Call SubGodisnjaPotrebnaToplotnaEnergija()


    End Sub

    ''' <summary>
    ''' The result box shares legend 8 with its amount box.
    ''' </summary>
    Private Sub TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.MouseEnter
        SubOpis(8)
    End Sub

    ''' <summary>
    ''' This handler has an empty body, so text written here by SubAutoValPoM2 starts no further
    ''' work.
    ''' </summary>
    Private Sub TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.TextChanged

    End Sub

    ''' <summary>
    ''' The STV amount box uses legend 9, like its summary box.
    ''' </summary>
    Private Sub TextBoxVal1GodisnjaPotrebnaToplotaZaSTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.MouseEnter
        SubOpis(9)
    End Sub

End Class
