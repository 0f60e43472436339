' Computes the building's shape factor (envelope area divided by envelope volume), derives the
' allowed transmission loss limit HtPrimMax for the selected regulation, and flags the design when
' HtPrim exceeds it. It also computes the ventilation loss coefficient and heating-season
' ventilation loss, and passes the combined loss coefficient to the heat-demand text box. Event
' handlers for line-loss method, window tightness and energy source write the user's choice into
' the shared data under MDIParent1.PodaciAll. They then rerun the dependent calculations in a
' fixed order: transmission or ventilation first, then primary and total energy, then the energy
' class. Form-level fields such as FaktorOblika, HtPrimMax, Qv and the loss coefficients carry
' results between these methods.
Imports EvdaRen.JezikNamespace

Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ventilation heat loss over the heating period, set at the end of
    ''' SubKoeficijenatVentilacionogGubitka from the value stored in PodaciE3.
    ''' </summary>
    Public Qv As Decimal
    ''' <summary>
    ''' Heating energy per square metre handed to SubCalcEnergetskiRazred when the line-loss method
    ''' changes; it is not assigned in this file.
    ''' </summary>
    Public DDenergijaPotrebnaZaGrejanjePoM2 As Decimal

#Region " Public Subs Etricni gubici DD metod"

    ''' <summary>
    ''' S picks one of three fixed limit tables and is used only when the selected regulation is not
    ''' 1 or 2. Example: area 500 m² and volume 1000 m³ give Fo 0.5, so HtPrimMax is 0.6 for S 0 or
    ''' 1 and 0.83 for S 2.
    ''' </summary>
    Public Sub SubFaktorOblika(ByVal S As Integer)
        Dim SS As String = ""
        ' The calculation mode picks where area and volume come from; any other mode leaves both
        ' fields holding their previous values.
        Select Case FaktorOblikaNacinObracuna
            Case 0 'iz tabele
                PovrsinaOmotaca = CDec(MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca)
                ZapreminaOmotaca = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1)
            Case 1 'iz tabele
                PovrsinaOmotaca = CDec(MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca)
                ZapreminaOmotaca = MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
            Case 2
                PovrsinaOmotaca = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9)
                ZapreminaOmotaca = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 1)
        End Select
        ' Both values must be positive before dividing; otherwise Fo is forced to 0 and the
        ' explanation shows dashes instead of numbers.
        If PovrsinaOmotaca > 0 And ZapreminaOmotaca > 0 Then
            FaktorOblika = PovrsinaOmotaca / ZapreminaOmotaca
            SS = "Faktor oblika Fo" & vbCr & vbCr
            SS = SS & "Fo = Aomotaca/Vomotaca " & vbCr
            SS = SS & "Fo = " & CStr(PovrsinaOmotaca) & "[m²] / " & CStr(ZapreminaOmotaca) & "[m³]" & vbCr
        Else
            FaktorOblika = 0
            SS = "Faktor oblika Fo" & vbCr & vbCr
            SS = SS & "Fo = Aomotaca/Vomotaca " & vbCr
            SS = SS & "Fo =  - [m²] /  - [m³]" & vbCr
        End If


        FormE2.LabelFaktorOblika.Text = "A/V=" & Format(FaktorOblika, "0.00") & " [m-1]"
        TextFaktorOblika = SS & "Fo = " & Format(FaktorOblika, "0.00") & " [m-1]"

        ' Regulation 0 clears the formula text and falls through to the S tables. Regulations 1
        ' and 2 compute their own limit and jump to kraj, skipping the tables. Any other value
        ' also falls through with the formula text unchanged.
        Select Case FormIntro.PropisiSelected
            Case 0 'ps.O.
                FormulaHtPrimMax = ""


            Case 1 'MAK
                Call SubHtPrimMaxMak(MDIParent1.PodaciAll.PodaciL1.TipObjekta, MDIParent1.PodaciAll.PodaciL1.NamenaZgrade, FaktorOblika)
                GoTo kraj


            Case 2 'cg
                Call SubHtPrimMaxCG(CDec(MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja), MDIParent1.PodaciAll.PodaciL1.NamenaZgrade, FaktorZastakljenja)
                GoTo kraj


        End Select
        ' The bands run in ascending order with each upper bound inclusive, so exactly one
        ' assignment fires for any Fo. Fo 0, the fallback value, lands in the first band and gives
        ' 1.05 for S 0 or 1. An S outside 0 to 2 keeps the previous HtPrimMax.
        Select Case S
            Case 0
                If FaktorOblika <= 0.2 Then HtPrimMax = 1.05
                If FaktorOblika > 0.2 And FaktorOblika <= 0.3 Then HtPrimMax = 0.8
                If FaktorOblika > 0.3 And FaktorOblika <= 0.4 Then HtPrimMax = 0.68
                If FaktorOblika > 0.4 And FaktorOblika <= 0.5 Then HtPrimMax = 0.6
                If FaktorOblika > 0.5 And FaktorOblika <= 0.6 Then HtPrimMax = 0.55
                If FaktorOblika > 0.6 And FaktorOblika <= 0.7 Then HtPrimMax = 0.51
                If FaktorOblika > 0.7 And FaktorOblika <= 0.8 Then HtPrimMax = 0.49
                If FaktorOblika > 0.8 And FaktorOblika <= 0.9 Then HtPrimMax = 0.47
                If FaktorOblika > 0.9 And FaktorOblika <= 1 Then HtPrimMax = 0.45
                If FaktorOblika > 1 Then HtPrimMax = 0.44
            Case 1
                If FaktorOblika <= 0.2 Then HtPrimMax = 1.05
                If FaktorOblika > 0.2 And FaktorOblika <= 0.3 Then HtPrimMax = 0.8
                If FaktorOblika > 0.3 And FaktorOblika <= 0.4 Then HtPrimMax = 0.68
                If FaktorOblika > 0.4 And FaktorOblika <= 0.5 Then HtPrimMax = 0.6
                If FaktorOblika > 0.5 And FaktorOblika <= 0.6 Then HtPrimMax = 0.55
                If FaktorOblika > 0.6 And FaktorOblika <= 0.7 Then HtPrimMax = 0.51
                If FaktorOblika > 0.7 And FaktorOblika <= 0.8 Then HtPrimMax = 0.49
                If FaktorOblika > 0.8 And FaktorOblika <= 0.9 Then HtPrimMax = 0.47
                If FaktorOblika > 0.9 And FaktorOblika <= 1 Then HtPrimMax = 0.45
                If FaktorOblika > 1 Then HtPrimMax = 0.44
            Case 2
                If FaktorOblika <= 0.2 Then HtPrimMax = 1.55
                If FaktorOblika > 0.2 And FaktorOblika <= 0.3 Then HtPrimMax = 1.15
                If FaktorOblika > 0.3 And FaktorOblika <= 0.4 Then HtPrimMax = 0.95
                If FaktorOblika > 0.4 And FaktorOblika <= 0.5 Then HtPrimMax = 0.83
                If FaktorOblika > 0.5 And FaktorOblika <= 0.6 Then HtPrimMax = 0.75
                If FaktorOblika > 0.6 And FaktorOblika <= 0.7 Then HtPrimMax = 0.69
                If FaktorOblika > 0.7 And FaktorOblika <= 0.8 Then HtPrimMax = 0.65
                If FaktorOblika > 0.8 And FaktorOblika <= 0.9 Then HtPrimMax = 0.62
                If FaktorOblika > 0.9 And FaktorOblika <= 1 Then HtPrimMax = 0.59
                If FaktorOblika > 1 Then HtPrimMax = 0.58
        End Select
kraj:
        LabelFormulaHtPrimMax.Text = FormulaHtPrimMax

        ' The warning compares the stored HtPrim with the limit just chosen; version "AL" always
        ' hides it afterwards, whatever the comparison gave.
        If HtPrim > HtPrimMax Then
            LabelTransmisioniUpozorenje.Visible = True
        Else
            LabelTransmisioniUpozorenje.Visible = False
        End If

        If FormIntro.Verzija = "AL" Then
            LabelTransmisioniUpozorenje.Visible = False
        End If
        PropertyGridTransmisioni.Refresh()
        PictureBoxTransmisioni.Refresh()
    End Sub

#Region " PropisiTabela 1 Mesecne metode"
    ''' <summary>
    ''' Picks one of four formulas of the form a + b/Fo by existing or new building and by
    ''' residential or non-residential use. Example: Fo 0.5 gives 0.39 + 0.38 = 0.77 for an existing
    ''' residential building, and 0.3 + 0.3 = 0.6 for a new one.
    ''' </summary>
    Public Sub SubHtPrimMaxMak(ByVal PostojecaNova As Integer, ByVal StambenaNestambena As Integer, ByVal fo As Decimal)
        ' Returning here avoids dividing by zero, but it leaves HtPrimMax and FormulaHtPrimMax at
        ' whatever values they held before.
        If FaktorOblika = 0 Then Exit Sub
        Dim tekst As String = ""
        ' A building type other than 0 or 1 matches no case, so the limit and formula stay
        ' unchanged.
        Select Case PostojecaNova
            Case 0
                If StambenaNestambena = 0 Then
                    tekst = PostojecaZgrada(FormIntro.Jezik)
                    tekst = tekst & ", " & StambenaZgrada(FormIntro.Jezik)

                    FormulaHtPrimMax = tekst & "   Ht'max = 0.39 + 0.19/fo"
                    ' The formula divides by the form field FaktorOblika, which SubFaktorOblika
                    ' set just before calling; the fo argument itself is not read.
                    HtPrimMax = 0.39 + 0.19 / FaktorOblika
                Else
                    tekst = PostojecaZgrada(FormIntro.Jezik)
                    tekst = tekst & ", " & NestambenaZgrada(FormIntro.Jezik)

                    FormulaHtPrimMax = tekst & "    Ht'max = 0.46 + 0.31/fo"
                    HtPrimMax = 0.46 + 0.31 / FaktorOblika
                End If
            Case 1
                If StambenaNestambena = 0 Then
                    tekst = NovaZgrada(FormIntro.Jezik)
                    tekst = tekst & ", " & StambenaZgrada(FormIntro.Jezik)

                    FormulaHtPrimMax = tekst & "   Ht'max = 0.3 + 0.15/fo"
                    HtPrimMax = 0.3 + 0.15 / FaktorOblika
                Else
                    tekst = NovaZgrada(FormIntro.Jezik)
                    tekst = tekst & ", " & NestambenaZgrada(FormIntro.Jezik)

                    FormulaHtPrimMax = tekst & "Nova-Nestambena  Ht'max = 0.35 + 0.24/fo"
                    HtPrimMax = 0.35 + 0.24 / FaktorOblika
                End If
        End Select


    End Sub
#End Region

#Region " PropizviTabela 2 mesecne metode"

    ''' <summary>
    ''' The limit depends on the indoor design temperature Ti and, for non-residential buildings at
    ''' 18 °C or more, on the glazing factor fw. Example: Ti 20, non-residential, fw 0.42 falls in
    ''' the 0.4 to 0.45 band and gives 1.1 W/m²K.
    ''' </summary>
    Public Sub SubHtPrimMaxCG(ByVal Ti As Decimal, ByVal StambenaNestambena As Integer, ByVal fw As Decimal)
        Dim StambenaString As String
        StambenaString = StambenaZgrada(FormIntro.Jezik)
        Dim NestambenaString As String
        NestambenaString = NestambenaZgrada(FormIntro.Jezik)


        ' Both bounds are strict, and the next test starts at 18. A Ti of 12 or less therefore
        ' matches no branch, and the previous HtPrimMax and formula stay in place.
        If Ti > 12 And Ti < 18 Then

            FormulaHtPrimMax = "Ti>12ºC; Ti<18ºC; H'tr.doz = 1.2 [W/m²K]"
            HtPrimMax = 1.2
        End If

        If Ti >= 18 Then
            If StambenaNestambena = 0 Then
                FormulaHtPrimMax = StambenaString & "; Ti>=18ºC; H'tr.doz = 0.8 [W/m²K]"
                HtPrimMax = 0.8
            Else
                ' The fw bands are contiguous, with each upper bound inclusive, so exactly one of
                ' the following blocks runs for any fw.
                If fw <= 0.3 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw<=0.3; H'tr.doz = 0.8 [W/m²K]"
                    HtPrimMax = 0.8
                End If

                If fw > 0.3 And fw <= 0.35 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18º; fw>0.3; fw<=0.35; H'tr.doz = 0.9 [W/m²K]"
                    HtPrimMax = 0.9
                End If

                If fw > 0.35 And fw <= 0.4 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw>0.35; fw<=0.4; H'tr.doz = 1.0 [W/m²K]"
                    HtPrimMax = 1
                End If

                If fw > 0.4 And fw <= 0.45 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw>0.4; fw<=0.45; H'tr.doz = 1.1 [W/m²K]"
                    HtPrimMax = 1.1
                End If


                If fw > 0.45 And fw <= 0.5 Then

                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw>0.45; fw<=0.5; H'tr.doz = 1.2 [W/m²K]"
                    HtPrimMax = 1.2
                End If

                If fw > 0.5 And fw <= 0.55 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw>0.5; fw<=0.55; H'tr.doz = 1.3 [W/m²K]"
                    HtPrimMax = 1.3
                End If

                If fw > 0.55 And fw <= 0.6 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw>0.55; fw<=0.6; H'tr.doz = 1.4 [W/m²K]"
                    HtPrimMax = 1.4
                End If

                If fw > 0.6 Then
                    FormulaHtPrimMax = NestambenaString & "; Ti>=18ºC; fw>0.6; H'tr.doz = 1.5 [W/m²K]"
                    HtPrimMax = 1.5
                End If
            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Switches which line-loss controls are visible and how wide the grid is, then recalculates
    ''' transmission and energy results for the new method.
    ''' </summary>
    Private Sub ComboBoxLin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxLin.SelectedIndexChanged
        ' Only a change made by the user is stored; while the form loads, the stored method is
        ' left as it is.
        If OnLoadBoolean = False Then 'Znaci stvarno je promenjeno od strane korisnika
            MDIParent1.PodaciAll.PodaciE3.NacinObracunaLinijskihGubitaka = ComboBoxLin.SelectedIndex
        End If
        ' Every flag starts False. A flag that a case does not set stays hidden, for example the
        ' MK combo in cases 0, 1 and 3. If no case matches, the width stays 0.
        Dim VisibleComboBoxKorekcijaLinijskihGubitaka As Boolean = False
        Dim VisibleComboBoxKorekcijaLinijskihGubitakaMK As Boolean = False
        Dim VisibleComboBoxHtb As Boolean = False
        Dim VisibleGroupBoxLin As Boolean = False
        Dim VisibleLabelKomentar As Boolean = False
        Dim DataGridView_Width As Integer
        ' The index is read late-bound through sender, which is the ComboBoxLin raising the event.
        Select Case sender.selectedindex
            Case 0
                Select Case FormIntro.PropisiSelected
                    Case 2
                        VisibleComboBoxKorekcijaLinijskihGubitaka = False
                        VisibleComboBoxHtb = True
                        VisibleGroupBoxLin = False
                        DataGridView_Width = Me.Width - 50
                    Case Else
                        VisibleComboBoxKorekcijaLinijskihGubitaka = False
                        VisibleComboBoxHtb = False
                        VisibleGroupBoxLin = False
                        VisibleLabelKomentar = True
                        DataGridView_Width = Me.Width - 50
                End Select
            Case 1
                VisibleComboBoxKorekcijaLinijskihGubitaka = False
                VisibleComboBoxHtb = True
                VisibleGroupBoxLin = False
                DataGridView_Width = Me.Width - 50
                ' With regulation 2 neither inner case matches, so the comment label stays hidden
                ' for method 1.
                Select Case FormIntro.PropisiSelected
                    Case 0
                        VisibleLabelKomentar = False
                    Case 1
                        VisibleLabelKomentar = True
                End Select

            Case 2
                Select Case FormIntro.PropisiSelected
                    Case 1 ' MAK
                        VisibleComboBoxKorekcijaLinijskihGubitaka = False
                        VisibleComboBoxKorekcijaLinijskihGubitakaMK = True
                        VisibleComboBoxHtb = True
                        VisibleGroupBoxLin = False
                        VisibleLabelKomentar = False
                        DataGridView_Width = Me.Width - 50
                    Case 2 'CG
                        VisibleComboBoxKorekcijaLinijskihGubitaka = True
                        VisibleComboBoxKorekcijaLinijskihGubitakaMK = False
                        VisibleComboBoxHtb = True
                        VisibleGroupBoxLin = False
                        VisibleLabelKomentar = True
                        DataGridView_Width = Me.Width - 50
                    Case Else
                        VisibleComboBoxKorekcijaLinijskihGubitaka = True
                        VisibleComboBoxKorekcijaLinijskihGubitakaMK = False
                        VisibleComboBoxHtb = True
                        VisibleGroupBoxLin = False
                        VisibleLabelKomentar = False
                        DataGridView_Width = Me.Width - 50
                End Select

            Case 3
                VisibleComboBoxKorekcijaLinijskihGubitaka = False
                VisibleComboBoxHtb = False
                VisibleGroupBoxLin = True
                VisibleLabelKomentar = False
                ' The grid shares the width with the visible group box. The Double result is
                ' rounded to Integer, so a form width of 1000 gives 445.
                DataGridView_Width = ((Me.Width - 110) / 2)
        End Select

        LabelKomentar.Visible = VisibleLabelKomentar
        ComboBoxKorekcijaLinijskihGubitaka.Visible = VisibleComboBoxKorekcijaLinijskihGubitaka
        ComboBoxKorekcijaLinijskihGubitakaMK.Visible = VisibleComboBoxKorekcijaLinijskihGubitakaMK
        ComboBoxHtb.Visible = VisibleComboBoxHtb
        GroupBoxLin.Visible = VisibleGroupBoxLin
        DataGridView2.Width = DataGridView_Width
        ' Transmission data must be recomputed before the energy totals below, because those
        ' totals read the updated transmission results.
        MDIParent1.PodaciAll.PodaciE3.SubAUF2(1)
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()


        SubPotrosnjaPrimarneEnergije()
        SubPotrosnjaUkupneEnergije()

        ' The energy class and the full energy recalculation are skipped during loading and run
        ' only after a user change.
        If OnLoadBoolean = False Then
            SubCalcEnergetskiRazred(FormL1.EnergetskiRazredTabela, MDIParent1.PodaciAll.PodaciL1.TipObjekta, DDenergijaPotrebnaZaGrejanjePoM2, 0)
            SubCalcEnergijaAll()
        End If

        If FormE2.Visible = True Then FormE2.PictureBox1.Refresh()
        Me.BringToFront()

    End Sub

    Public ZapreminaOmotaca As Decimal

#End Region

#Region " public Subs Public Variables"
    Public KoeficijenatTransmisionogGubitkaUkupni As Decimal
    Public KoeficijenatVentilacionogGubitka As Decimal
    Public SumaKoeficijenataVentilacionihGubitaka As Decimal
#End Region

#Region " Event Subs"
#Region " System.Windows.Forms.Control.MouseHover"

    Private Sub ComboBoxZaptivenostProzora_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxZaptivenostProzora.MouseHover
        ' backcolor is set late-bound on the combo box; the same colour is reset on leave and
        ' after a selection.
        sender.backcolor = boja2
    End Sub
#End Region
#Region " System.Windows.Forms.Control.MouseLeave"

    Private Sub ComboBoxZaptivenostProzora_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxZaptivenostProzora.MouseLeave
        sender.backcolor = boja0
    End Sub
#End Region
#Region " System.Windows.Forms.ComboBox.SelectedIndexChanged"

    Private Sub ComboBoxZaptivenostProzora_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxZaptivenostProzora.SelectedIndexChanged
        sender.backcolor = boja0
        ' The stored tightness is one-based, so it is the combo index plus 1.
        MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora = sender.SelectedIndex + 1

        ' Regulation 2 uses its own air-change routine, which needs only wind exposure and
        ' tightness. The other regulations also pass building type and the number of exposed
        ' facades.
        Select Case FormIntro.PropisiSelected
            Case 2
                Call SubBrojIzmenaVazduhaCG(MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
            Case Else
                Call SubBrojIzmenaVazduha(True, MDIParent1.PodaciAll.PodaciL1.SelectedTipZgrade, MDIParent1.PodaciAll.PodaciL1.SelectedIzlozenostVetru, MDIParent1.PodaciAll.PodaciL1.BrojFasadaIzlozenihVetru, MDIParent1.PodaciAll.PodaciE3.SelectedZaptivenostProzora)
        End Select

        ' The ventilation coefficient must follow the new air-change rate, and the energy totals
        ' must follow the coefficient.
        SubKoeficijenatVentilacionogGubitka()
        SubPotrosnjaPrimarneEnergije()

        SubPotrosnjaUkupneEnergije()

        If OnLoadBoolean = False Then SubCalcEnergijaAll()
        If FormE2.Visible = True Then FormE2.PictureBox1.Refresh()
    End Sub
#End Region
#End Region

#Region " FormE5 Watch"
#End Region

#Region " Ventilacioni i infiltracioni gubici, prirodna ventilacija"

#Region " Public Variables"
#End Region

    ''' <summary>
    ''' Hv = factor × heated volume × air changes. Example: factor 0.33, 1000 m³ and 0.5 changes per
    ''' hour give 165 W/K. This one result is written to PodaciE3, HvSingleZone and the form field
    ''' before the heat-demand text box is updated.
    ''' </summary>
    Public Sub SubKoeficijenatVentilacionogGubitka()
        Dim Hv As Decimal
        Dim HvPutaVn As Double
        Dim SS As String = ""
        ' A HvFormula outside 0 to 2 leaves Hv at 0, which makes every result below 0.
        Select Case HvFormula
            Case 0
                Hv = 0.324
            Case 1
                Hv = 0.33
            Case 2
                Hv = 0.333333333333333D
        End Select

        HvPutaVn = Hv * MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora * MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha

        MDIParent1.PodaciAll.PodaciE3.KoeficijenatVentilacionogGubitka = CDec(HvPutaVn)
        HvSingleZone = CDec(HvPutaVn)

        KoeficijenatVentilacionogGubitka = CDec(HvPutaVn)
        Call SubPrenosQhQv()

        ' Heating time has to be refreshed before it is multiplied into the ventilation loss on
        ' the next line.
        MDIParent1.PodaciAll.PodaciL1.SubVremeGrejanja()

#Region " odredjivanje vremena Grejanja DBnivo 2"

        ' The loss is the coefficient × DeltaT × heating time / 1000. Example: 165 × 20 × 5000 /
        ' 1000 = 16500.
        MDIParent1.PodaciAll.PodaciE3.VentilacioniGubitak_Hv_puta_DeltaT = CDec(MDIParent1.PodaciAll.PodaciE3.KoeficijenatVentilacionogGubitka * MDIParent1.PodaciAll.PodaciL1.DeltaT * MDIParent1.PodaciAll.PodaciL1.VremeGrejanja / 1000)
        Qv = MDIParent1.PodaciAll.PodaciE3.VentilacioniGubitak_Hv_puta_DeltaT
#End Region

        ' With no air changes the text stays empty, so the rich text box is cleared instead of
        ' showing a formula.
        If MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha > 0 Then

            SS = "Hv = " & Format(Hv, "0.000") & " * V * n" & vbCr
            SS = SS & "Hv = " & Format(Hv, "0.000") & " * " & Format(MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora, "0.00") & " * " & CStr(MDIParent1.PodaciAll.PodaciE3.BrojIzmenaVazduha) & vbCr
            SS = SS & "Hv = " & Format(HvSingleZone, "0.00") & " W/K" & vbCr
            SS = SS & vbCr
            SS = SS & "Qv = Hv * HDD * 24/1000" & vbCr
            SS = SS & "Qv = " & Format(HvSingleZone, "0.00") & " * " & MDIParent1.PodaciAll.PodaciL1.BrojStepenDanaGrejanja & " *  24/1000" & vbCr
            SS = SS & "Qv = " & Format(Qv, "0.00") & " kWh" & vbCr

        End If
        RTBventilacioniGubiciSingleZone.Text = SS
        PropertyGridVentilacioniGubiciSingleZone.Refresh()
    End Sub


    ''' <summary>
    ''' Adds transmission and ventilation coefficients in W/K and shows the sum divided by 1000.
    ''' Example: 400 + 165 = 565 is shown as 0.565.
    ''' </summary>
    Public Sub SubPrenosQhQv()
        Dim Qgub As Decimal = 0

        ' With no selection or an unknown index, Qgub stays 0 and the text box shows 0.
        Select Case ComboBoxNacinProracunaZapremina.SelectedIndex
            Case 0 '(Projektna spoljna temperatura blok metoda)
                Qgub = KoeficijenatTransmisionogGubitkaUkupni + KoeficijenatVentilacionogGubitka
            Case 1 '(Prosecna klimatska spoljašnja temperatura)
                ' This mode takes the summed ventilation coefficients, which are not set in this
                ' file, instead of the single-zone value.
                Qgub = KoeficijenatTransmisionogGubitkaUkupni + SumaKoeficijenataVentilacionihGubitaka
        End Select

        Qgub = Qgub / 1000
        ' When manual input is on, the user's value in the text box is kept and only the
        ' calculation runs.
        If DD_useRucniUnosQBoolean = True Then Exit Sub
        TextBoxDD_Qgub.Text = CStr(Qgub)
    End Sub

#Region " Select Energent"
    Public SelCO2 As Decimal
    Public FcH As Decimal
    Public Fco2h As Decimal


    ''' <summary>
    ''' Sets the primary-energy factor and the CO2 factor for energy source i (1 to 7), copies them
    ''' into FcH and Fco2h, and recalculates primary energy. Any other i keeps the previous factors.
    ''' </summary>
    Public Sub SubSelectEnergent(ByVal i As Integer)
        Select Case i
            Case 1
                SelKoef = 1.2
                SelCO2 = 0.28
            Case 2
                SelKoef = 1.1
                SelCO2 = 0.2
            Case 3
                SelKoef = 1.3
                SelCO2 = 0.33
            Case 4
                SelKoef = 0.1
                SelCO2 = 0.3
            Case 5
                SelKoef = 2.5
                SelCO2 = 0.53
            Case 6
                SelKoef = 1.8
                SelCO2 = 0.33
            Case 7
                SelKoef = 1
                SelCO2 = 0.33
        End Select

        LabelKoef.Text = CStr(SelKoef)
        FcH = SelKoef
        Fco2h = SelCO2
        Call SubPotrosnjaPrimarneEnergije()
    End Sub
#End Region

#End Region

End Class
