' Rebuilds the form's drop-down lists in the language chosen in FormIntro.Jezik, and reacts to
' edits that feed the E3 data held in MDIParent1.PodaciAll.PodaciE3. Each SubWrite routine saves
' the list's SelectedIndex, clears and refills the items, then restores that index, so a language
' switch keeps the user's choices. The event handlers copy user input into form fields and into
' the Rezerva1 matrices, then rerun the dependent calculations. Most handlers skip the
' recalculation while OnLoadBoolean is set. The solar table handler recalculates even then.
Imports EvdaRen.JezikNamespace
Imports System.Convert
Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class FormE5
   Inherits System.Windows.Forms.Form

#Region "Input iz statickog racuna SUBs"

#Region "Write Objekat"

    ''' <summary>
    ''' The index is read before Items.Clear because clearing resets the selection to -1. Restoring
    ''' it afterwards needs the same item count, or an index past the new end throws. The combo box
    ''' is held As Object, so its members are resolved at run time. "-" is added last and sits at
    ''' index 7, after the seven energy sources.
    ''' </summary>
    Sub SubWriteEnergentSTV()
        Dim ComboBox1 As Object = ComboBoxEnergentSTV
        Dim Index1 As Integer = ComboBox1.SelectedIndex
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(UljeZaLozenje(FormIntro.Jezik))
        ComboBox1.Items.Add(Gas(FormIntro.Jezik))
        ComboBox1.Items.Add(Ugalj(FormIntro.Jezik))
        ComboBox1.Items.Add(DrvenaBiomasa(FormIntro.Jezik))
        ComboBox1.Items.Add(ElektricnaEnergija(FormIntro.Jezik))
        ComboBox1.Items.Add(DaljinskoGrejanjeNaFosilnaGoriva(FormIntro.Jezik))
        ComboBox1.Items.Add(DaljinskoGrejanjeKogeneracijom(FormIntro.Jezik))
        ComboBox1.Items.Add("-")
        ComboBox1.SelectedIndex = Index1
    End Sub


    ''' <summary>
    ''' Refills the heating energy source list like SubWriteEnergentSTV, with the same 7 sources and
    ''' "-" last, because SubSelectEnergent takes SelectedIndex + 1 as the source code 1 to 7.
    ''' </summary>
    Sub SubWriteEnergent()
        ' Uses the same late-bound Object reference and save, clear and restore order as
        ' SubWriteEnergentSTV, so an index saved from the old list still points to the same energy
        ' source.
        Dim ComboBox1 As Object = ComboBoxEnergent
        Dim Index1 As Integer = ComboBox1.SelectedIndex
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(UljeZaLozenje(FormIntro.Jezik))
        ComboBox1.Items.Add(Gas(FormIntro.Jezik))
        ComboBox1.Items.Add(Ugalj(FormIntro.Jezik))
        ComboBox1.Items.Add(DrvenaBiomasa(FormIntro.Jezik))
        ComboBox1.Items.Add(ElektricnaEnergija(FormIntro.Jezik))
        ComboBox1.Items.Add(DaljinskoGrejanjeNaFosilnaGoriva(FormIntro.Jezik))
        ComboBox1.Items.Add(DaljinskoGrejanjeKogeneracijom(FormIntro.Jezik))
        ComboBox1.Items.Add("-")
        ComboBox1.SelectedIndex = Index1
    End Sub

    ''' <summary>
    ''' Unlike the energy lists, "-" comes first here. Index 0 means nothing chosen, and the three
    ''' fuel-type boiler groups are at 1 to 3.
    ''' </summary>
    Sub SubWriteKotloviGorivo()
        Dim Index1 As Integer = ComboBoxKotloviGorivo.SelectedIndex
        ComboBoxKotloviGorivo.Items.Clear()
        ComboBoxKotloviGorivo.Items.Add("-")
        ComboBoxKotloviGorivo.Items.Add(KotloviNaCvrstoGorivo(FormIntro.Jezik))
        ComboBoxKotloviGorivo.Items.Add(KotloviNaTecnoGorivo(FormIntro.Jezik))
        ComboBoxKotloviGorivo.Items.Add(KotloviNaGasovitoGorivo(FormIntro.Jezik))
        ComboBoxKotloviGorivo.SelectedIndex = Index1
    End Sub
    ''' <summary>
    ''' Keeps the "-" at index 0 pattern, with two gas boiler classes at 1 and 2. The restored index
    ''' must be -1, 0, 1 or 2.
    ''' </summary>
    Sub SubWriteKotloviNaGasovitoGorivo()
        Dim Index1 As Integer = ComboBoxKotloviNaGasovitoGorivo.SelectedIndex
        ComboBoxKotloviNaGasovitoGorivo.Items.Clear()
        ComboBoxKotloviNaGasovitoGorivo.Items.Add("-")
        ComboBoxKotloviNaGasovitoGorivo.Items.Add(KotloviDo100kWSaPrirodnomPromajom(FormIntro.Jezik))
        ComboBoxKotloviNaGasovitoGorivo.Items.Add(KotloviPreko100kWSaPrinudnomPromajom(FormIntro.Jezik))
        ComboBoxKotloviNaGasovitoGorivo.SelectedIndex = Index1
    End Sub

    ''' <summary>
    ''' The liquid-fuel list has the same layout as the gas list: "-" at 0, then two boiler classes.
    ''' A saved index above 2 would throw when restored.
    ''' </summary>
    Sub SubWriteKotloviNaTecnoGorivo()
        Dim Index1 As Integer = ComboBoxKotloviNaTecnoGorivo.SelectedIndex
        ComboBoxKotloviNaTecnoGorivo.Items.Clear()
        ComboBoxKotloviNaTecnoGorivo.Items.Add("-")
        ComboBoxKotloviNaTecnoGorivo.Items.Add(KotloviDo50kWSaRucnomRegulacijom(FormIntro.Jezik))
        ComboBoxKotloviNaTecnoGorivo.Items.Add(KotloviPreko50kWSaAutomatskomRegulacijom(FormIntro.Jezik))
        ComboBoxKotloviNaTecnoGorivo.SelectedIndex = Index1
    End Sub

    ''' <summary>
    ''' The solid-fuel list has "-" at 0 and five boiler classes at 1 to 5, so a valid saved index
    ''' runs from -1 to 5.
    ''' </summary>
    Sub SubWriteKotloviNaCvrstoGorivo()
        Dim Index1 As Integer = ComboBoxKotloviNaCvrstoGorivo.SelectedIndex
        ComboBoxKotloviNaCvrstoGorivo.Items.Clear()
        ComboBoxKotloviNaCvrstoGorivo.Items.Add("-")
        ComboBoxKotloviNaCvrstoGorivo.Items.Add(KotloviBezRegulacije(FormIntro.Jezik))
        ComboBoxKotloviNaCvrstoGorivo.Items.Add(KotloviDo50kWSaDobromRucnomRegulacijom(FormIntro.Jezik))
        ComboBoxKotloviNaCvrstoGorivo.Items.Add(KotloviPreko50kWSaDobromRucnomRegulacijom(FormIntro.Jezik))
        ComboBoxKotloviNaCvrstoGorivo.Items.Add(KotloviDo175kWSaMehanickomRegulacijom(FormIntro.Jezik))
        ComboBoxKotloviNaCvrstoGorivo.Items.Add(KotloviPreko175kWSaDobromMehanickomRegulacijom(FormIntro.Jezik))
        ComboBoxKotloviNaCvrstoGorivo.SelectedIndex = Index1
    End Sub

    ''' <summary>
    ''' The pipe network options are "-" at 0 and three network kinds at 1 to 3. The selection
    ''' survives the refill through Index1.
    ''' </summary>
    Sub SubWriteCevnaMreza()
        Dim Index1 As Integer = ComboBoxCevnaMreza.SelectedIndex
        ComboBoxCevnaMreza.Items.Clear()
        ComboBoxCevnaMreza.Items.Add("-")
        ComboBoxCevnaMreza.Items.Add(NeizolovanaCevnaMrezaUnutarTermickogOmotacaZgrade(FormIntro.Jezik))
        ComboBoxCevnaMreza.Items.Add(IzolovanaCevnaMrezaUdeluNegrejanogProstoraZgrade(FormIntro.Jezik))
        ComboBoxCevnaMreza.Items.Add(PredizolovaneCeviToplovodneMrezeDaljinskogGrejanja(FormIntro.Jezik))
        ComboBoxCevnaMreza.SelectedIndex = Index1
    End Sub

    ''' <summary>
    ''' Rebuilds two lists in one call: the regulation method (with "-" at 0) and the zoning list
    ''' further down. Restoring the zoning index after the clear can raise
    ''' ComboBoxPodelaNaZone_SelectedIndexChanged, which reruns SubSistemRegulacije.
    ''' </summary>
    Sub SubWriteNacinRegulacije()
        Dim Index1 As Integer = ComboBoxNacinRegulacije.SelectedIndex
        ComboBoxNacinRegulacije.Items.Clear()
        ComboBoxNacinRegulacije.Items.Add("-")
        ComboBoxNacinRegulacije.Items.Add(AutomatskaCentralnaIlokalnaRegulacija(FormIntro.Jezik))
        ComboBoxNacinRegulacije.Items.Add(AutomatskaCentralnaRegulacija(FormIntro.Jezik))
        ComboBoxNacinRegulacije.Items.Add(RucnaCentralnaRegulacija(FormIntro.Jezik))
        ComboBoxNacinRegulacije.SelectedIndex = Index1

        ' The zoning list is refilled here and keeps its selected index. Index 0 is no zoning and 1 is
        ' zoning, which is the value kept in PodelaNaZone.
        Dim Index2 As Integer = ComboBoxPodelaNaZone.SelectedIndex
        ComboBoxPodelaNaZone.Items.Clear()
        ComboBoxPodelaNaZone.Items.Add(BezPodeleNaZone(FormIntro.Jezik))
        ComboBoxPodelaNaZone.Items.Add(SaPodelomNaZone(FormIntro.Jezik))
        ComboBoxPodelaNaZone.SelectedIndex = Index2
    End Sub

    ''' <summary>
    ''' The selection is not restored from Index1. It is taken from the stored
    ''' NacinObracunaLinijskihGubitaka, so that value must lie between 0 and 3, the four items added
    ''' here.
    ''' </summary>
    Sub SubWriteLin()
        Dim Index1 As Integer = ComboBoxLin.SelectedIndex
        Dim linija As String = ""
        ComboBoxLin.Items.Clear()

        ' When PropisiSelected is 2, the first two items are ΔUtm choices of 0.05 and 0.10 W/(m²K)
        ' with their descriptions. Otherwise item 0 reads as not calculated and item 1 is a plain
        ' ΔUtb of 0.10. The list still has four items in both cases, so stored indexes keep their
        ' meaning.
        If FormIntro.PropisiSelected = 2 Then
            linija = "ΔUtm=0.05 [W/(m²K)] - " & ToplotniMostoviUskladuSaDobrimResenjima(FormIntro.Jezik)
        Else : linija = NeObracunavaSe(FormIntro.Jezik)
        End If
        ComboBoxLin.Items.Add(String.Concat("", linija))

        If FormIntro.PropisiSelected = 2 Then
            linija = "ΔUtm=0.10 [W/(m²K)] - " & ToplotniMostoviNijesuUskladuSaDobrimResenjima(FormIntro.Jezik)

        Else : linija = "ΔUtb=0.10 [W/(m²K)]"
        End If
        ComboBoxLin.Items.Add(String.Concat("", linija))

        ' Items 2 and 3 are the same under every PropisiSelected value: a chosen percentage
        ' surcharge and the EN 14683 method.
        ComboBoxLin.Items.Add(String.Concat("", ZaOdabraniProcenatPrirasta(FormIntro.Jezik)))
        ComboBoxLin.Items.Add(String.Concat("", PremaEN14683(FormIntro.Jezik)))
        ComboBoxLin.SelectedIndex = (MDIParent1.PodaciAll.PodaciE3.NacinObracunaLinijskihGubitaka)
    End Sub
    ''' <summary>
    ''' Builds a two-item list: index 0 is the 15% correction and index 1 is the 35% one. A saved
    ''' index above 1 cannot be restored.
    ''' </summary>
    Sub SubWriteLinMK()
        Dim Index1 As Integer = ComboBoxKorekcijaLinijskihGubitakaMK.SelectedIndex
        Dim linija As String = ""
        ComboBoxKorekcijaLinijskihGubitakaMK.Items.Clear()

        ComboBoxKorekcijaLinijskihGubitakaMK.Items.Add("15%  - " & SpoljnaToplotnaIzolacijaJeKontinuiranaIbezPrekida(FormIntro.Jezik))

        ' The 35% label joins two phrases with "; ", for example "<interrupted insulation>;
        ' <middle or inside insulation>", then prefixes "35%  - ".
        linija = SpoljnaToplotnaIzolacijaJePrekinuta(FormIntro.Jezik)
        linija += "; " & IzolacijaJeUsrediniIliSaUnutrasnjeStrane(FormIntro.Jezik)
        ComboBoxKorekcijaLinijskihGubitakaMK.Items.Add("35%  - " & linija)

        ComboBoxKorekcijaLinijskihGubitakaMK.SelectedIndex = Index1

    End Sub

    ''' <summary>
    ''' Four scopes for which positions a thermal bridge term applies to. The index is restored
    ''' unchanged, so a changed item order would silently change a saved choice.
    ''' </summary>
    Sub SubWriteHtb()
        Dim Index1 As Integer = ComboBoxHtb.SelectedIndex
        ComboBoxHtb.Items.Clear()
        ComboBoxHtb.Items.Add(ZaSvePozicije(FormIntro.Jezik))
        ComboBoxHtb.Items.Add(ZaSvePozicijeIzuzevTransparentnih(FormIntro.Jezik))
        ComboBoxHtb.Items.Add(ZaSvePozicijeIzuzevTransparentnihIpodovaNaTlu(FormIntro.Jezik))
        ComboBoxHtb.Items.Add(ZaSvePozicijeIzuzevTransparentnihIkonstrukcijaUkontaktuSaTlom(FormIntro.Jezik))
        ComboBoxHtb.SelectedIndex = Index1
    End Sub
    ''' <summary>
    ''' Three consumption periods (daily, monthly, heating season), refilled with the selection
    ''' kept.
    ''' </summary>
    Sub SubWritePotrosnja()
        Dim Index1 As Integer = ComboBoxPotrosnja.SelectedIndex
        ComboBoxPotrosnja.Items.Clear()
        ComboBoxPotrosnja.Items.Add(DnevnoProsecno(FormIntro.Jezik))
        ComboBoxPotrosnja.Items.Add(MesecnoProsecno(FormIntro.Jezik))
        ComboBoxPotrosnja.Items.Add(ZaGrejnuSezonu(FormIntro.Jezik))
        ComboBoxPotrosnja.SelectedIndex = Index1
    End Sub
#End Region
#End Region

#Region "EDITS"


#Region "Grid Dobici od ljudi i opreme"
    ''' <summary>
    ''' Gains from people and equipment are always reread and recalculated. The domestic hot water
    ''' heat and the full energy recalculation run only after loading, so filling the grid at
    ''' start-up does not trigger them.
    ''' </summary>
    Private Sub DataGridViewInterniDobici_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewInterniDobici.CellEndEdit
        SubGridDobiciInput()
        SubCalcDobiciLjudiOprema()

        If OnLoadBoolean Then Exit Sub
        SubGodisnjaPotrebnaToplotaZaPripremuSTV()
        SubCalcEnergijaAll()
    End Sub
#End Region
#Region "Grid Potrebna toplota za pripremu STV"
    ''' <summary>
    ''' Reads fixed grid rows by position: 4, 5, 6 and 9 hold the gain and hot water inputs.
    ''' Reordering the grid rows changes which field each value lands in.
    ''' </summary>
    Sub SubGridDobiciInput()
        Dim Row1 As Integer = 4
        InputDobiciOdavanjeToploteLjudiPoJediniciPovrsine = DataGridViewInterniDobici("ColumnInput", Row1).Value
        BooleanDobiciOdavanjeToploteLjudiPoJediniciPovrsineUse = DataGridViewInterniDobici("ColumnUseInput", Row1).Value

        Row1 = 5
        InputDobiciPrisutnostTokomDana = DataGridViewInterniDobici("ColumnInput", Row1).Value
        BooleanInputDobiciPrisutnostTokomDana = DataGridViewInterniDobici("ColumnUseInput", Row1).Value

        Row1 = 6
        InputDobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine = DataGridViewInterniDobici("ColumnInput", Row1).Value
        BooleanInputDobiciElEnergijaUse = DataGridViewInterniDobici("ColumnUseInput", Row1).Value


        Row1 = 9
        InputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine = DataGridViewInterniDobici("ColumnInput", Row1).Value
        BooleanInputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsineUse = DataGridViewInterniDobici("ColumnUseInput", Row1).Value
        ' With the use flag set, the typed hot water heat per area is used and also saved to
        ' Rezerva1DecimalMatrix(5, 4). Otherwise the computed value from ColumnVrednost row 9 is
        ' used, and the matrix keeps its old entry.
        If BooleanInputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsineUse Then
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(5, 4) = InputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine
            ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine = InputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine
        Else : ToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine = DataGridViewInterniDobici("ColumnVrednost", 9).Value
        End If

        ' Copies grid rows 0 to 9 into matrix slots 1 to 10 of row 4. When Row1 is 1, grid row 0
        ' goes to (4, 1), and when Row1 is 10, grid row 9 goes to (4, 10). The grid therefore
        ' needs at least ten rows.
        Row1 = 1 : Do
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(4, Row1) = DataGridViewInterniDobici("ColumnInput", Row1 - 1).Value
            MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, Row1) = DataGridViewInterniDobici("ColumnUseInput", Row1 - 1).Value

            Row1 = Row1 + 1
        Loop Until Row1 > 10
    End Sub

#End Region

    Private Sub CheckBoxUseSolarniDobiciStakleniKrov_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxUseSolarniDobiciStakleniKrov.CheckedChanged
        ' The flag is stored even during loading, so the saved state matches the checkbox. The
        ' solar gain and energy totals are recomputed only afterwards, in that order, because
        ' SubCalcEnergijaAll uses the new solar gain.
        MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStakleniKrov = CheckBoxUseSolarniDobiciStakleniKrov.Checked
        If OnLoadBoolean Then Exit Sub
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        SubCalcEnergijaAll()
    End Sub

    Private Sub ComboBoxPodelaNaZone_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPodelaNaZone.SelectedIndexChanged
        ' The selected index (0 for no zoning, 1 for zoning) goes to PodelaNaZone. Regulation is
        ' then set up from it and the current NacinRegulacije, and the index is saved in
        ' Rezerva1DecimalMatrix(6, 8).
        PodelaNaZone = sender.selectedindex
        SubSistemRegulacije(NacinRegulacije, PodelaNaZone)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 8) = PodelaNaZone
    End Sub

    Private Sub ComboBoxSolarTabela_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSolarTabela.SelectedIndexChanged


        ' The table index is saved in Rezerva1DecimalMatrix(1, 3) before any data is read. Each
        ' case loads one radiation table into FormSuncevoZracenjeOpste and writes it to that
        ' form's grid.
        SolarTabela = ComboBoxSolarTabela.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 3) = SolarTabela

        ' Index 0 is the general table, 1 to 3 are the CG tables, and 4 to 12 map to Bulgarian
        ' zones 1 to 9. For example, index 5 reads zone 2. Index 13 is Albania and 14 is
        ' Bucharest. An index outside 0 to 14, such as -1, loads nothing, but the steps below
        ' still run.
        Select Case SolarTabela
            Case 0
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeRead()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 1
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadCG1()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 2
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadCG2()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 3
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadCG3()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 4
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona1()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 5
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona2()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 6
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona3()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 7
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona4()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 8
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona5()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 9
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona6()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 10
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona7()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 11
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona8()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()
            Case 12
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadBugarskaZona9()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()

            Case 13
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadAlbaniaMeteonorm()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()

            Case 14
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeReadRomaniaBucurest()
                FormSuncevoZracenjeOpste.SubSuncevoZracenjeInGridWrite()

        End Select

        ' After the radiation table changes, its picture is redrawn, the solar gain is recomputed,
        ' and then all energy totals. This handler has no OnLoadBoolean check, so it recalculates
        ' during loading too.
        FormSuncevoZracenjeOpste.PictureBox1.Refresh()
        MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
        SubCalcEnergijaAll()

    End Sub

#End Region

End Class
