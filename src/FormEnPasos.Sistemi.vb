' Builds the Latin or Cyrillic texts of the energy passport form and fills its grids from project
' data. Checkbox and combo handlers turn the user's picks into label texts in text boxes, using
' the shared LatinicaBoolean flag and the ...MatrixBoolean and ...MatrixString arrays. Load must
' allocate those arrays and Mera before anything reads them. It then reads the script flag,
' restores saved entries, pulls the project figures and writes the legend. Changing the script
' reruns the same builders, but only for pickers the user has touched, so saved texts for
' untouched pickers stay as loaded.
Option Explicit On

Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the heating heat-source text from its six checkboxes, with the slots, labels and 0 to 9
    ''' join of SubIzvorEnergijeZaHladjenje. The text box stores it in Rezerva1StringMatrix(1, 22).
    ''' </summary>
    Public Sub SubToplotniIzvor()
        Dim j As Integer
        Dim PomStr As String = ""
        ' Each call first copies all six ticks into slots 1 to 6, so the text always follows the
        ' current checkbox state rather than an earlier one.
        ToplotniIzvorMatrixBoolean(1) = CheckBoxToplotniIzvorFosilnaGoriva.Checked
        ToplotniIzvorMatrixBoolean(2) = CheckBoxToplotniIzvorElektricnaEnergija.Checked
        ToplotniIzvorMatrixBoolean(3) = CheckBoxToplotniIzvorSolarnaEnergija.Checked
        ToplotniIzvorMatrixBoolean(4) = CheckBoxToplotniIzvorGeotermalnaEnergija.Checked
        ToplotniIzvorMatrixBoolean(5) = CheckBoxToplotniIzvorHidroEnergija.Checked
        ToplotniIzvorMatrixBoolean(6) = CheckBoxToplotniIzvorEnergijaVetra.Checked
        ' Each slot gets its label with a trailing space, or an empty string when unticked, so an
        ' unticked source adds nothing to the join below.
        If ToplotniIzvorMatrixBoolean(1) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorMatrixString(1) = "Fosilna goriva "
        ElseIf ToplotniIzvorMatrixBoolean(1) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorMatrixString(1) = "Фосилна горива "
        Else
            ToplotniIzvorMatrixString(1) = ""
        End If
        If ToplotniIzvorMatrixBoolean(2) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorMatrixString(2) = "električna energija "
        ElseIf ToplotniIzvorMatrixBoolean(2) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorMatrixString(2) = "електрична енергија "
        Else
            ToplotniIzvorMatrixString(2) = ""
        End If
        If ToplotniIzvorMatrixBoolean(3) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorMatrixString(3) = "solarna energija "
        ElseIf ToplotniIzvorMatrixBoolean(3) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorMatrixString(3) = "соларна енергија "
        Else
            ToplotniIzvorMatrixString(3) = ""
        End If
        If ToplotniIzvorMatrixBoolean(4) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorMatrixString(4) = "geotermalna energija "
        ElseIf ToplotniIzvorMatrixBoolean(4) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorMatrixString(4) = "геотермална енергија "
        Else
            ToplotniIzvorMatrixString(4) = ""
        End If
        If ToplotniIzvorMatrixBoolean(5) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorMatrixString(5) = "hidro energija "
        ElseIf ToplotniIzvorMatrixBoolean(5) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorMatrixString(5) = "хидро енергија "
        Else
            ToplotniIzvorMatrixString(5) = ""
        End If
        If ToplotniIzvorMatrixBoolean(6) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorMatrixString(6) = " energija vetra "
        ElseIf ToplotniIzvorMatrixBoolean(6) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorMatrixString(6) = " енергија ветра "
        Else
            ToplotniIzvorMatrixString(6) = ""
        End If
        ' Slots 0 and 7 to 9 are not assigned here and, after Load's ReDim, hold Nothing, which
        ' adds no characters. Example with Latin script and ticks 1 and 3: "Fosilna goriva " then
        ' "solarna energija " gives "Fosilna goriva solarna energija ", trailing space included.
        For j = 0 To 9
            PomStr = PomStr + ToplotniIzvorMatrixString(j)
        Next j
        ' This overwrites the text SubCitajSnimljenePodatke restored from column 22, so any
        ' rebuild replaces the saved text.
        TextBoxValToplotniIzvorSistemZaGrejanje.Text = PomStr
    End Sub

    ''' <summary>
    ''' The same for the hot-water heat source. The text box stores it in Rezerva1StringMatrix(1, 24).
    ''' </summary>
    Public Sub SubToplotniIzvorSTV()
        Dim j As Integer
        Dim PomStr As String = ""
        ' As for heating, the six STV ticks are reread into slots 1 to 6 on every call.
        ToplotniIzvorSTVMatrixBoolean(1) = CheckBoxToplotniIzvorSTVFosilnaGoriva.Checked
        ToplotniIzvorSTVMatrixBoolean(2) = CheckBoxToplotniIzvorSTVelektricnaEnergija.Checked
        ToplotniIzvorSTVMatrixBoolean(3) = CheckBoxToplotniIzvorSTVsolarnaEnergija.Checked
        ToplotniIzvorSTVMatrixBoolean(4) = CheckBoxToplotniIzvorSTVgeotermalnaEnergija.Checked
        ToplotniIzvorSTVMatrixBoolean(5) = CheckBoxToplotniIzvorSTVhidroEnergija.Checked
        ToplotniIzvorSTVMatrixBoolean(6) = CheckBoxToplotniIzvorSTVenergijaVetra.Checked
        ' An unticked source gives an empty slot, so only ticked labels reach the join.
        If ToplotniIzvorSTVMatrixBoolean(1) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorSTVMatrixString(1) = "Fosilna goriva "
        ElseIf ToplotniIzvorSTVMatrixBoolean(1) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorSTVMatrixString(1) = "Фосилна горива "
        Else
            ToplotniIzvorSTVMatrixString(1) = ""
        End If
        If ToplotniIzvorSTVMatrixBoolean(2) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorSTVMatrixString(2) = "električna energija "
        ElseIf ToplotniIzvorSTVMatrixBoolean(2) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorSTVMatrixString(2) = "електрична енергија "
        Else
            ToplotniIzvorSTVMatrixString(2) = ""
        End If
        If ToplotniIzvorSTVMatrixBoolean(3) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorSTVMatrixString(3) = "solarna energija "
        ElseIf ToplotniIzvorSTVMatrixBoolean(3) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorSTVMatrixString(3) = "соларна енергија "
        Else
            ToplotniIzvorSTVMatrixString(3) = ""
        End If
        If ToplotniIzvorSTVMatrixBoolean(4) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorSTVMatrixString(4) = "geotermalna energija "
        ElseIf ToplotniIzvorSTVMatrixBoolean(4) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorSTVMatrixString(4) = "геотермална енергија "
        Else
            ToplotniIzvorSTVMatrixString(4) = ""
        End If
        If ToplotniIzvorSTVMatrixBoolean(5) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorSTVMatrixString(5) = "hidro energija "
        ElseIf ToplotniIzvorSTVMatrixBoolean(5) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorSTVMatrixString(5) = "хидро енергија "
        Else
            ToplotniIzvorSTVMatrixString(5) = ""
        End If
        If ToplotniIzvorSTVMatrixBoolean(6) = True AndAlso LatinicaBoolean = True Then
            ToplotniIzvorSTVMatrixString(6) = " energija vetra "
        ElseIf ToplotniIzvorSTVMatrixBoolean(6) = True AndAlso LatinicaBoolean = False Then
            ToplotniIzvorSTVMatrixString(6) = " енергија ветра "
        Else
            ToplotniIzvorSTVMatrixString(6) = ""
        End If
        ' The join runs over all ten slots; slots this method never assigns add nothing while they
        ' hold Nothing.
        For j = 0 To 9
            PomStr = PomStr + ToplotniIzvorSTVMatrixString(j)
        Next j
        ' This replaces the text restored from column 24.
        TextBoxValToplotniIzvorSTV.Text = PomStr
    End Sub

    ''' <summary>
    ''' Maps the heating system combo index to a label in the current script, like
    ''' SubUredjajKojiSeKoristiKaoIzvor. The text box stores it in Rezerva1StringMatrix(1, 21).
    ''' </summary>
    Sub SubSistemZaGrejanje()
        Dim Pom As String = ""
        ' A SelectedIndex of -1 (no selection) or above 4 matches no Case, so Pom stays empty and
        ' the box is cleared. Index 0 gives a dash in either script.
        Select Case ComboBoxSistemZaGrejanje.SelectedIndex
            Case (0)
                Pom = "-"
            Case (1)
                If LatinicaBoolean = True Then
                    Pom = "Lokalni"
                Else
                    Pom = "Локални"
                End If
            Case (2)
                If LatinicaBoolean = True Then
                    Pom = "Etažni"
                Else
                    Pom = "Етажни"
                End If
            Case (3)
                If LatinicaBoolean = True Then
                    Pom = "Centralni"
                Else
                    Pom = "Централни"
                End If
            Case (4)
                If LatinicaBoolean = True Then
                    Pom = "Daljinski"
                Else
                    Pom = "Даљински"
                End If
        End Select
        TextBoxValSistemZaGrejanje.Text = Pom
    End Sub

    ''' <summary>
    ''' Hot-water system combo to label; stored in Rezerva1StringMatrix(1, 23).
    ''' </summary>
    Sub SubSistemSTV()
        Dim Pom As String = ""
        ' This combo has only four entries: index 2 is Centralni and 3 is Daljinski, one lower
        ' than in the heating combo, which has Etažni at 2. An index of -1 or above 3 leaves the
        ' box empty.
        Select Case ComboBoxSistemSTV.SelectedIndex
            Case (0)
                Pom = "-"
            Case (1)
                If LatinicaBoolean = True Then
                    Pom = "Lokalni"
                Else
                    Pom = "Локални"
                End If
            Case (2)
                If LatinicaBoolean = True Then
                    Pom = "Centralni"
                Else
                    Pom = "Централни"
                End If
            Case (3)
                If LatinicaBoolean = True Then
                    Pom = "Daljinski"
                Else
                    Pom = "Даљински"
                End If
        End Select
        TextBoxValSistemSTV.Text = Pom
    End Sub

    ''' <summary>
    ''' Cooling system combo to label; stored in Rezerva1StringMatrix(1, 25).
    ''' </summary>
    Sub SubSistemZaHladjenje()
        Dim Pom As String = ""
        ' Uses the same index-to-label order as the heating combo: 0 is a dash, then 1 to 4 are
        ' Lokalni, Etažni, Centralni and Daljinski. No match clears the box.
        Select Case ComboBoxSistemZaHladjenje.SelectedIndex
            Case (0)
                Pom = "-"
            Case (1)
                If LatinicaBoolean = True Then
                    Pom = "Lokalni"
                Else
                    Pom = "Локални"
                End If
            Case (2)
                If LatinicaBoolean = True Then
                    Pom = "Etažni"
                Else
                    Pom = "Етажни"
                End If
            Case (3)
                If LatinicaBoolean = True Then
                    Pom = "Centralni"
                Else
                    Pom = "Централни"
                End If
            Case (4)
                If LatinicaBoolean = True Then
                    Pom = "Daljinski"
                Else
                    Pom = "Даљински"
                End If
        End Select
        TextBoxValSistemZaHladjenje.Text = Pom
    End Sub

    ''' <summary>
    ''' Ventilation combo to label; stored in Rezerva1StringMatrix(1, 27).
    ''' </summary>
    Sub SubVentilacija()
        Dim Pom As String = ""
        ' Index 3 gives the two-word label with recovery. An index of -1 or above 3 clears the
        ' box.
        Select Case ComboBoxVentilacija.SelectedIndex
            Case (0)
                Pom = "-"
            Case (1)
                If LatinicaBoolean = True Then
                    Pom = "Prirodna"
                Else
                    Pom = "Природна"
                End If
            Case (2)
                If LatinicaBoolean = True Then
                    Pom = "Mehanička"
                Else
                    Pom = "Механичка"
                End If
            Case (3)
                If LatinicaBoolean = True Then
                    Pom = "Mehanička sa rekuperacijom"
                Else
                    Pom = "Механичка са рекуперацијом"
                End If
        End Select
        TextBoxValVentilacija.Text = Pom
    End Sub

    ''' <summary>
    ''' Writes legend entries 1 to 18 of ModuleLegenda, in the current script, into rows 0 to 17 of
    ''' DataGridView1, which the last passport page prints.
    ''' </summary>
    Public Sub SubWriteLegenda()
        Dim s As Integer
        ' The argument picks the script, 0 for Latin and 1 for Cyrillic. The call runs before the
        ' loop so that leg1 to leg3 are read in that script.
        If LatinicaBoolean = True Then
            ModuleLegenda.SubLegenda(0)
        Else
            ModuleLegenda.SubLegenda(1)
        End If
        ' RowCount is fixed at 18 on every call, so repeated calls overwrite the same rows instead
        ' of adding more.
        DataGridView1.RowCount = 18
        For s = 1 To 18
            ' Entry s goes to row s - 1 because the leg arrays are read from 1 while grid rows
            ' start at 0.
            DataGridView1.Item("ColumnPojam", s - 1).Value = ModuleLegenda.leg1(s)
            DataGridView1.Item("ColumnOznaka", s - 1).Value = ModuleLegenda.leg2(s)
            DataGridView1.Item("ColumnTumacenje", s - 1).Value = ModuleLegenda.leg3(s)
        Next
    End Sub

    Private Sub CheckBoxToplotniIzvorFosilnaGoriva_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxToplotniIzvorFosilnaGoriva.CheckedChanged
        ' The whole heating source text is rebuilt on every tick or untick of this box.
        SubToplotniIzvor()
    End Sub

    Private Sub ComboBoxSistemZaGrejanje_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSistemZaGrejanje.SelectedIndexChanged
        ' Any change of selection, including one made in code, rebuilds the heating system label.
        SubSistemZaGrejanje()
    End Sub

    ''' <summary>
    ''' Sets the script of the passport texts. While the designer builds the form (no window handle
    ''' yet) only the flag is set; afterwards the texts built from project data, the legend, the
    ''' yes/no words and the texts of pickers the user has chosen in are rebuilt in the new script.
    ''' </summary>
    Private Sub RadioButtonLatinica_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonLatinica.CheckedChanged
        ' The flag is set before the handle check, so it is right even for a change made while the
        ' form is still being built.
        LatinicaBoolean = RadioButtonLatinica.Checked
        ' Before the handle exists the form is still being set up. Load later reads the button
        ' itself and does the full fill, so only the flag is kept here.
        If Not Me.IsHandleCreated Then Exit Sub
        ' Project texts, the legend and the three regulation yes/no texts are rebuilt
        ' unconditionally, because they come from project data or ticks rather than from a pick
        ' that may be missing.
        SubGetFromL1()
        SubPodaciIzProjekta()
        SubWriteLegenda()
        SubAutomatskaRegulacijaRadaKotlaIliIzvora()
        SubCentralnaRegulacijaToplotnogUcinka()
        SubLokalnaRegulacijaToplotnogUcinka()
        ' A combo with SelectedIndex -1 has not been used since load. Skipping it keeps the label
        ' restored by SubCitajSnimljenePodatke, which its Sub would otherwise blank.
        If ComboBoxSistemZaGrejanje.SelectedIndex >= 0 Then SubSistemZaGrejanje()
        If ComboBoxSistemSTV.SelectedIndex >= 0 Then SubSistemSTV()
        If ComboBoxSistemZaHladjenje.SelectedIndex >= 0 Then SubSistemZaHladjenje()
        If ComboBoxVentilacija.SelectedIndex >= 0 Then SubVentilacija()
        If ComboBoxUredjajKojiSeKoristiKaoIzvor.SelectedIndex >= 0 Then SubUredjajKojiSeKoristiKaoIzvor()
        ' Array.IndexOf(..., True) >= 0 means at least one source is ticked. With none ticked the
        ' restored text stays, where a rebuild would empty it.
        If Array.IndexOf(ToplotniIzvorMatrixBoolean, True) >= 0 Then SubToplotniIzvor()
        If Array.IndexOf(ToplotniIzvorSTVMatrixBoolean, True) >= 0 Then SubToplotniIzvorSTV()
        If Array.IndexOf(IzvorEnergijeZaHladjenjeMatrixBoolean, True) >= 0 Then SubIzvorEnergijeZaHladjenje()
        If Array.IndexOf(IzvorEnergijeZaVentilacijuMatrixBoolean, True) >= 0 Then SubIzvorEnergijeZaVentilaciju()
    End Sub

    ''' <summary>
    ''' Allocates the picker arrays and the measures, then shows the passport: the saved entries,
    ''' the texts from the project (SubGetFromL1), the figures of FormE5 and the legend.
    ''' </summary>
    Private Sub FormEnPasos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReDim(9) gives indices 0 to 9, matching the For j = 0 To 9 joins. Each load starts the
        ' arrays fresh, so ticks from an earlier opening do not leak into the texts.
        ReDim ToplotniIzvorMatrixBoolean(9)
        ReDim ToplotniIzvorMatrixString(9)
        ReDim ToplotniIzvorSTVMatrixBoolean(9)
        ReDim ToplotniIzvorSTVMatrixString(9)
        ReDim IzvorEnergijeZaHladjenjeMatrixBoolean(9)
        ReDim IzvorEnergijeZaHladjenjeMatrixString(9)
        ReDim IzvorEnergijeZaVentilacijuMatrixBoolean(9)
        ReDim IzvorEnergijeZaVentilacijuMatrixString(9)
        ' Mera(20) gives indices 0 to 20. SubCitajSnimljenePodatke fills 1 to 20, so this must run
        ' before it.
        ReDim Mera(20)

        ' The flag is read here because the script handler skips its work before the form has a
        ' handle. Every builder below picks its script from this flag.
        LatinicaBoolean = RadioButtonLatinica.Checked

        ' Saved entries are restored before the project figures and the legend are pulled in.
        SubCitajSnimljenePodatke()
        SubGetFromL1()
        SubPodaciIzProjekta()
        SubWriteLegenda()
    End Sub

    ''' <summary>
    ''' Puts back what the passport's handlers saved in the project: row 1 of Rezerva1StringMatrix
    ''' (texts, columns 4 to 43), row 2 (yearly figures 1 to 5 and 9 to 12), row 4 (measures 1 to
    ''' 20), and the ticks of Rezerva1BooleanMatrix row 1 (columns 38 to 40) and row 5 (auto flags
    ''' 1 to 12). The ticks go first, so the yes/no texts saved with them are the ones shown.
    ''' </summary>
    Public Sub SubCitajSnimljenePodatke()
        Dim S = MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix
        Dim B = MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix
        Dim i As Integer

        ' These three ticks are assigned whatever was saved, True or False, unlike the row 5 ticks
        ' below, which are only ever set to True.
        CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Checked = B(1, 38)
        CheckBoxCentralnaRegulacijaToplotnogUcinka.Checked = B(1, 39)
        CheckBoxLokalnaRegulacijaToplotnogUcinka.Checked = B(1, 40)

        ' A tick that is set runs its handler, which recomputes the per-m² figure.
        If B(5, 1) Then CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.Checked = True
        If B(5, 2) Then CheckBoxGodisnjaPotrebnaToplotaZaSTV.Checked = True
        If B(5, 3) Then CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Checked = True
        If B(5, 4) Then CheckBoxGodisnjiToplotniGubiciSistemaSTV.Checked = True
        If B(5, 5) Then CheckBoxGodisnjaPotrebnaToplotnaEnergija.Checked = True
        If B(5, 6) Then CheckBoxGodisnjaIsporucenaEnergija.Checked = True
        If B(5, 7) Then CheckBoxGodisnjaPrimarnaEnergija.Checked = True
        If B(5, 8) Then CheckBoxGodisnjaEmisijaCO2.Checked = True
        ' Flags 9 to 12 have no checkbox; they are copied straight into the form's fields without
        ' running any handler.
        AutoIzmerenaGodisnjaToplotaZaGrejanjePoM2Boolean = B(5, 9)
        AutoIzmerenaGodisnjaToplotaZaSTVPoM2Boolean = B(5, 10)
        AutoIzmerenaGodisnjaToplotnaEnergijaPoM2Boolean = B(5, 11)
        AutoIzmerenaGodisnjaElektricnaEnergijaPoM2Boolean = B(5, 12)

        ' Unlike row 2 below, these are assigned unconditionally, so an empty saved column clears
        ' its box.
        TextBoxSlika1.Text = S(1, 4)
        TextBoxValKatastarskaParcela.Text = S(1, 5)
        TextBoxValIzvodjac.Text = S(1, 7)
        TextBoxValGodinaIzgradnje.Text = S(1, 8)
        TextBoxValGodinaRekonstrukcije.Text = S(1, 9)
        TextBoxValNetoPovrsina.Text = S(1, 10)
        TextBoxValOvlascenaOrganizacija.Text = S(1, 11)
        TextBoxValOdgovorniInzenjer.Text = S(1, 12)
        TextBoxValBrojPasoša.Text = S(1, 13)
        TextBoxValDatumIzdavanja.Text = S(1, 14)
        TextBoxValRokVazenja.Text = S(1, 15)
        ' Columns 21 to 28 hold the picker labels. RadioButtonLatinica_CheckedChanged keeps them
        ' for untouched pickers, so the saved script shows until the user changes that picker or
        ' the script.
        TextBoxValSistemZaGrejanje.Text = S(1, 21)
        TextBoxValToplotniIzvorSistemZaGrejanje.Text = S(1, 22)
        TextBoxValSistemSTV.Text = S(1, 23)
        TextBoxValToplotniIzvorSTV.Text = S(1, 24)
        TextBoxValSistemZaHladjenje.Text = S(1, 25)
        TextBoxValIzvorEnergijeZaHladjenje.Text = S(1, 26)
        TextBoxValVentilacija.Text = S(1, 27)
        TextBoxValIzvorEnergijeZaVentilaciju.Text = S(1, 28)
        TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.Text = S(1, 29)
        TextBoxValUdeoOIE.Text = S(1, 30)
        TextBoxValUredjajKojiSeKoristiKaoIzvor.Text = S(1, 31)
        TextBoxValInstalisaniKapacitet.Text = S(1, 32)
        TextBoxValEfikasnost.Text = S(1, 33)
        TextBoxValGodinaUgradnje.Text = S(1, 34)
        TextBoxValEnergent.Text = S(1, 35)
        TextBoxValDonjaToplotnaMoc.Text = S(1, 36)
        TextBoxValEmisijaCO2.Text = S(1, 37)
        TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Text = S(1, 38)
        TextBoxValCentralnaRegulacijaToplotnogUcinka.Text = S(1, 39)
        TextBoxValLokalnaRegulacijaToplotnogUcinka.Text = S(1, 40)
        TextBoxValDnevniPrekidUraduSistema.Text = S(1, 41)
        TextBoxValNedeljniPrekidUraduSistema.Text = S(1, 42)
        TextBoxValSezonskiPrekidUraduSistema.Text = S(1, 43)

        ' Only figures that were saved are put back, so a new project does not run the per-m²
        ' recalculation for empty boxes.
        If S(2, 1) <> "" Then TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Text = S(2, 1)
        If S(2, 2) <> "" Then TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Text = S(2, 2)
        If S(2, 3) <> "" Then TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Text = S(2, 3)
        If S(2, 4) <> "" Then TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Text = S(2, 4)
        If S(2, 5) <> "" Then TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Text = S(2, 5)
        If S(2, 9) <> "" Then TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.Text = S(2, 9)
        If S(2, 10) <> "" Then TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.Text = S(2, 10)
        If S(2, 11) <> "" Then TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.Text = S(2, 11)
        If S(2, 12) <> "" Then TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.Text = S(2, 12)

        ' There are twenty fixed rows, and row i - 1 is numbered i in ColumnBr. Mera gets the same
        ' texts, so the array and the grid start equal.
        DataGridPredlogMera.RowCount = 20
        For i = 1 To 20
            Mera(i) = S(4, i)
            DataGridPredlogMera.Item("ColumnBr", i - 1).Value = i
            DataGridPredlogMera.Item("ColumnOpisMere", i - 1).Value = Mera(i)
        Next
    End Sub

    ''' <summary>
    ''' Shows the figures the program holds for the building: owner, address and category from
    ''' FormL1, geometry and losses from FormE5, the climate data of the location, the energy
    ''' class table (FormE5.DataGridViewEnergetskiRazred) and the envelope positions
    ''' (FormE5.DataGridView2). Losses are design losses in kW at θi - θe.
    ''' </summary>
    Public Sub SubPodaciIzProjekta()
        Dim L1 = MDIParent1.PodaciAll.PodaciL1
        ' dT is the design inside temperature minus the design outside temperature; for example,
        ' 20 and -18 give 38.
        Dim dT As Decimal = L1.TProjektnaUnutrasnja - L1.Tprojektna
        Dim Vg, Hv As Decimal
        Dim Qnetr, Qtr, Qv As Decimal
        Dim i, k As Integer
        Dim c As DataGridViewColumn
        ' Izvor and Cilj are paired by index, so the k-th FormE5 column goes to the k-th column
        ' here, for example ColID to ColumnPos. Both arrays must keep the same length and order.
        Dim Izvor() As String = {"ColNum", "ColTipOpis", "ColID", "ColA", "ColFx", "ColU", "ColUmax", "ColZadovoljava"}
        Dim Cilj() As String = {"ColumnNum", "ColumnOpis", "ColumnPos", "ColumnA", "ColumnFx", "ColumnU", "ColumnUmax", "ColumnZadovoljava"}

        ' Column 1 of LokacijeMatrix is used for Latin and column 2 for Cyrillic, in the row of
        ' the selected location.
        If LatinicaBoolean = True Then
            NaslovPodaciOtermickomOmotacu = "Podaci o termičkom omotaču"
            TextBoxValLokacija.Text = LokacijeMatrix(L1.SelectedLokacija, 1)
        Else
            NaslovPodaciOtermickomOmotacu = "Подаци о термичком омотачу"
            TextBoxValLokacija.Text = LokacijeMatrix(L1.SelectedLokacija, 2)
        End If
        ' An empty location cell falls back to the text shown in FormL1's location combo.
        If TextBoxValLokacija.Text = "" Then TextBoxValLokacija.Text = FormL1.ComboBoxLokacija.Text

        TextBoxValVlasnikInvestitor.Text = L1.Investitor
        TextBoxValMestoAdresa.Text = L1.Adresa
        TextBoxValKategorijaZgrade.Text = FormL1.ComboBoxNamenaZgradeZaEnergetskiRazred.Text

        ' Area, volume and shape factor show two decimals and HtPrim shows three. Qh is copied as
        ' the label text FormE5 already formatted.
        TextBoxValPovrsinaZgrade.Text = Format(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno, "0.00")
        TextBoxValZapreminaGrejanogDelaZgrade.Text = Format(FormE5.ZapreminaOmotaca, "0.00")
        TextBoxValFaktorOblika.Text = Format(FormE5.FaktorOblika, "0.00")
        TextBoxValHprimT.Text = Format(FormE5.HtPrim, "0.000")
        TextBoxValQh.Text = FormE5.LabelQHnd.Text

        TextBoxValBrojStepenDanaGrejanja.Text = L1.BrojStepenDanaGrejanja
        TextBoxValBrojDanaGrejneSezone.Text = L1.BrojDanaGrejanja
        TextBoxValSrednjaTemperaturaGrejnogPerioda.Text = L1.TprosecnaGrejnogPerioda
        TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.Text = L1.TProjektnaUnutrasnja

        ' Index 1 takes the volume and Hv from FormE5's zone sums. Every other index, including
        ' -1, takes the single values stored in PodaciE3.
        Select Case FormE5.ComboBoxNacinProracunaZapremina.SelectedIndex
            Case 1
                Vg = FormE5.SumaZapreminaZona
                Hv = FormE5.HvMultiZone
            Case Else
                Vg = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
                Hv = MDIParent1.PodaciAll.PodaciE3.KoeficijenatVentilacionogGubitka
        End Select
        ' Each loss is a W/K sum times dT divided by 1000, which gives kW. For example, 150 × 38 /
        ' 1000 = 5.70 for the opaque part; a glazed sum of 50 gives 1.90 and Hv of 60 gives 2.28.
        Qnetr = FormE5.SumaAUFplusNetransparentnihPozicija * dT / 1000
        Qtr = FormE5.SumaAUFplusTransparentnihPozicija * dT / 1000
        Qv = Hv * dT / 1000
        TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.Text = Format(Qnetr, "0.00")
        TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.Text = Format(Qtr, "0.00")
        TextBoxValVentilacioniGubici.Text = Format(Qv, "0.00")
        ' The total is summed from the unrounded Decimals, so it can differ by 0.01 from the sum
        ' of the three shown values. With the example above it shows 9.88.
        TextBoxValUkupniGubiciToplote.Text = Format(Qnetr + Qtr + Qv, "0.00")

        ' Energy class table: the same six columns as FormE5's.
        DataGridViewEnergetskiRazred.RowCount = FormE5.DataGridViewEnergetskiRazred.RowCount
        ' Cells are matched by column name, so every column of this grid needs a column of the
        ' same name in FormE5's grid, or the Item lookup throws.
        For i = 0 To FormE5.DataGridViewEnergetskiRazred.RowCount - 1
            For Each c In DataGridViewEnergetskiRazred.Columns
                DataGridViewEnergetskiRazred.Item(c.Name, i).Value = FormE5.DataGridViewEnergetskiRazred.Item(c.Name, i).Value
            Next
        Next

        ' Envelope positions; page 3 reads up to 26 rows and stops at the first without a position.
        DataGridPozicije.RowCount = Math.Max(26, FormE5.DataGridView2.RowCount)
        ' Rows beyond FormE5's count are set to Nothing, so after a rebuild with fewer positions
        ' no old row remains and page 3 meets an empty position where the list ends. For example,
        ' 10 source rows give 26 rows here, with 0 to 9 copied and 10 to 25 cleared; 30 source
        ' rows give 30 rows.
        For i = 0 To DataGridPozicije.RowCount - 1
            For k = 0 To Izvor.Length - 1
                If i < FormE5.DataGridView2.RowCount Then
                    DataGridPozicije.Item(Cilj(k), i).Value = FormE5.DataGridView2.Item(Izvor(k), i).Value
                Else
                    DataGridPozicije.Item(Cilj(k), i).Value = Nothing
                End If
            Next
        Next
    End Sub

End Class
