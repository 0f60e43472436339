' Computes the reduction factor aH,red for intermittent heating and uses it to scale the annual
' heating need; the remaining handlers record user choices, open help and helper forms, and resize
' the form. SubPrekidGrejanja reads losses, gains and loss coefficients from FormE5 and the heated
' area from PodaciE3. It clamps the factor only in the τH,0/τ mode, multiplies it into
' FormE5.DDenergijaPotrebnaZaGrejanje, and writes a step-by-step report in the chosen language.
' The combo-box handlers write their index into PodaciE3.Rezerva1DecimalMatrix and then call
' SubCalcEnergijaAll. The shared module-level values (hours, days, formula mode, building type)
' therefore persist and drive the recalculation.
Option Strict Off
Option Explicit On

Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves early in two more places: when total losses or gains are not positive, and, in mode
    ''' 1, when τ is not positive. In those cases only the fH,hr label is refreshed. The report
    ''' text, results and stored values all keep their previous contents.
    ''' </summary>
    Sub SubPrekidGrejanja()
        If OnLoadBoolean = True Then Exit Sub

        ' FormIntro.Jezik picks the column of TextJezika used for the report. Columns 1–5, 7 and 8
        ' are filled below; any other column holds Nothing, which concatenates as empty text.
        Dim jj As Integer = FormIntro.Jezik
        Dim TextJezika(20, 10) As String
        Dim NizTekst(20) As String
        ' Fixed reference time constant τH,0 in hours, used only when FormulaTauH0krozTau is 1.
        Dim TauH0 As Decimal = 15
        Dim StringTau As String

        Dim Htr As Decimal
        Dim Hve As Decimal
        Dim Qi As Decimal
        Dim bH0red As Decimal
        Dim Qh As Decimal
        Dim QhGr As Decimal
        Dim Tau As Decimal
        Dim Tau0 As Decimal
        Dim CmAf As Decimal

        Dim Tekst1 As String
        Dim i As Integer

        ' NizTekst holds the formula fragments, which are the same in every language; only
        ' TextJezika varies by language.
        NizTekst(1) = "aH,red = 1 − bH,red * (τH,0/τ) * γH * (1 − fH,hr)"
        NizTekst(2) = "fH,hr = "
        NizTekst(3) = "bH,red = 3"
        NizTekst(4) = "(τH,0 / τ) ="
        NizTekst(5) = "γH = QH,gn/ QH,ht"
        NizTekst(6) = "γH = "
        NizTekst(7) = "QH,gn = Qint + Qsol = "
        NizTekst(8) = "QH,gn ="
        NizTekst(9) = "QH,ht = Qtr + Qve = "
        NizTekst(10) = "QH,ht ="
        NizTekst(11) = "τH,0 = "
        NizTekst(12) = "τ = "
        NizTekst(13) = "τ = (Cm / 3600) / (Htr,adj + Hve,adj)"
        NizTekst(14) = "Cm = "
        NizTekst(15) = "Htr,adj = "
        NizTekst(16) = "Hve,adj = "
        NizTekst(17) = "aH,red ="

        i = 1
        TextJezika(0, i) = "Bezdimenzionalni redukcioni faktor za prekid grejanja: aH,red"
        TextJezika(1, i) = "Broj sati grejanja dnevno "
        TextJezika(2, i) = "Broj dana grejanja nedeljno "
        TextJezika(3, i) = "Empirijski korelacioni faktor "
        TextJezika(4, i) = "Vremenska konstanta zone zgrade - interna termicka inercija [h] "
        TextJezika(5, i) = "Referentna vremenska konstanta načina grejanja "
        TextJezika(6, i) = "Bezdimenzionalni odnos toplotnog balansa za grejanje "
        TextJezika(7, i) = "Ukupni toplotni dobici za grejanje "
        TextJezika(8, i) = "Ukupni toplotni gubici za grejanje "
        TextJezika(9, i) = "Interni toplotni kapacitet zgrade ili zone [J/K] "
        TextJezika(10, i) = "Koeficijent transmisionog gubitka [W/K] "
        TextJezika(11, i) = "Koeficijent ventilacionog gubitka [W/K] "
        i = 2
        TextJezika(0, i) = "Бездимензионални редукциони фактор за прекид грејања: aH,red"
        TextJezika(1, i) = "Број сати грејања дневно "
        TextJezika(2, i) = "Број дана грејања недељно "
        TextJezika(3, i) = "Емпиријски корелациони фактор "
        TextJezika(4, i) = "Временска константа зоне зграде - интерна термичка инерција [h] "
        TextJezika(5, i) = "Референтна временска константа начина грејања "
        TextJezika(6, i) = "Бездимензионални однос топлотног баланса за грејање "
        TextJezika(7, i) = "Укупни топлотни добици за грејање "
        TextJezika(8, i) = "Укупни топлотни губици за грејање "
        TextJezika(9, i) = "Интерни топлотни капацитет зграде или зоне [J/K] "
        TextJezika(10, i) = "Коефицијенат трансмисионог губитка [W/K] "
        TextJezika(11, i) = "Коефицијенат вентилационог губитка [W/K] "
        i = 3
        TextJezika(0, i) = "The dimensionless reduction factor for intermittent heating: aH,red"
        TextJezika(1, i) = "Hours of heating per day "
        TextJezika(2, i) = "Days of heating per week "
        TextJezika(3, i) = "Empirical correlation factor "
        TextJezika(4, i) = "Time constant of the building zone + internal thermal inertia [h] "
        TextJezika(5, i) = "Reference time constant for the heating mode "
        TextJezika(6, i) = "Dimensionless heat-balance ratio for the heating mode "
        TextJezika(7, i) = "Total heat gains for the heating mode "
        TextJezika(8, i) = "Total heat transfer for the heating mode "
        TextJezika(9, i) = "Internal heat capacity of the building or building zone  [J/K] "
        TextJezika(10, i) = "Representative value of the overall heat transfer coefficient by transmission [W/K] "
        TextJezika(11, i) = "representative value of the overall heat transfer coefficient by ventilation [W/K] "
        i = 4
        TextJezika(0, i) = "Bezdimenzionalni redukcioni faktor za prekid grejanja: aH,red"
        TextJezika(1, i) = "Broj sati grejanja dnevno "
        TextJezika(2, i) = "Broj dana grejanja nedeljno "
        TextJezika(3, i) = "Empirijski korelacioni faktor "
        TextJezika(4, i) = "Vremenska konstanta zone zgrade - interna termicka inercija [h] "
        TextJezika(5, i) = "Referentna vremenska konstanta načina grejanja "
        TextJezika(6, i) = "Bezdimenzionalni odnos toplotnog balansa za grejanje "
        TextJezika(7, i) = "Ukupni toplotni dobici za grejanje "
        TextJezika(8, i) = "Ukupni toplotni gubici za grejanje "
        TextJezika(9, i) = "Interni toplotni kapacitet zgrade ili zone [J/K] "
        TextJezika(10, i) = "Koeficijent transmisionog gubitka [W/K] "
        TextJezika(11, i) = "Koeficijent ventilacionog gubitka [W/K] "
        i = 5
        TextJezika(0, i) = "Бездимензионални редукциони фактор за прекид грејања: aH,red"
        TextJezika(1, i) = "Број сати грејања дневно "
        TextJezika(2, i) = "Број дана грејања недељно "
        TextJezika(3, i) = "Емпиријски корелациони фактор "
        TextJezika(4, i) = "Временска константа зоне зграде - интерна термичка инерција [h] "
        TextJezika(5, i) = "Референтна временска константа начина грејања "
        TextJezika(6, i) = "Бездимензионални однос топлотног баланса за грејање "
        TextJezika(7, i) = "Укупни топлотни добици за грејање "
        TextJezika(8, i) = "Укупни топлотни губици за грејање "
        TextJezika(9, i) = "Интерни топлотни капацитет зграде или зоне [J/K] "
        TextJezika(10, i) = "Коефицијенат трансмисионог губитка [W/K] "
        TextJezika(11, i) = "Коефицијенат вентилационог губитка [W/K] "
        i = 7
        TextJezika(0, i) = "Faktori i padimensionuar reduktues për ndërprerjen e ngrohjes: aH,red"
        TextJezika(1, i) = "Orë të ngrohjes në ditë "
        TextJezika(2, i) = "Ditë të ngrohjes në javë "
        TextJezika(3, i) = "Faktori empirik i korrelacionit "
        TextJezika(4, i) = "Time constant of the building zone + internal thermal inertia [h] "
        TextJezika(5, i) = "Reference time constant for the heating mode "
        TextJezika(6, i) = "Raporti i padimensionuar i balancit termik për ngrohje"
        TextJezika(7, i) = "Përfitimet e përgjithshme termike për ngrohje "
        TextJezika(8, i) = "Total heat transfer for the heating mode "
        TextJezika(9, i) = "Internal heat capacity of the building or building zone  [J/K] "
        TextJezika(10, i) = "Representative value of the overall heat transfer coefficient by transmission [W/K] "
        TextJezika(11, i) = "representative value of the overall heat transfer coefficient by ventilation [W/K] "
        i = 8
        TextJezika(0, i) = "The dimensionless reduction factor for intermittent heating: aH,red"
        TextJezika(1, i) = "Hours of heating per day "
        TextJezika(2, i) = "Days of heating per week "
        TextJezika(3, i) = "Empirical correlation factor "
        TextJezika(4, i) = "Time constant of the building zone + internal thermal inertia [h] "
        TextJezika(5, i) = "Reference time constant for the heating mode "
        TextJezika(6, i) = "Dimensionless heat-balance ratio for the heating mode "
        TextJezika(7, i) = "Total heat gains for the heating mode "
        TextJezika(8, i) = "Total heat transfer for the heating mode "
        TextJezika(9, i) = "Internal heat capacity of the building or building zone  [J/K] "
        TextJezika(10, i) = "Representative value of the overall heat transfer coefficient by transmission [W/K] "
        TextJezika(11, i) = "representative value of the overall heat transfer coefficient by ventilation [W/K] "

        ' fH,hr is the share of the week that is heated. For example, 10 hours a day on 5 days
        ' gives 50 / 168 = 0.298. It is computed and shown before the early exits, so its label
        ' stays current even when the rest cannot be calculated.
        OdnosBrojaSatiGrejanja = (BrojSatiGrejanjaDnevno * BrojDanaGrejanjaNedeljno) / (24 * 7)

        LabelOdnosBrojaSatiGrejanja.Text = NizTekst(2) & Format(OdnosBrojaSatiGrejanja, "0.000")

        bH0red = 3

        ' Htr and Hve are in W/K. Qi is the total loss QH,ht (transmission plus ventilation
        ' energy) and Qh is the total gain QH,gn (solar, people and appliances).
        Htr = FormE5.KoeficijenatTransmisionogGubitkaUkupni
        Hve = FormE5.KoeficijenatVentilacionogGubitka
        Qi = FormE5.EnergijaTransmisije + FormE5.Qv
        Qh = FormE5.EnergijaOdSolarnihDobitaka + FormE5.EnergijaOdLjudskihDobitaka + FormE5.EnergijaOdElektricnihUredjaja
        ' Guards the division Qh / Qi below and keeps γH positive.
        If Qi <= 0 Or Qh <= 0 Then Exit Sub

        ' γH is the ratio of gains to losses. For example, gains of 2000 against losses of 20000
        ' give γH = 0.1.
        QhGr = Qh / Qi
        ' Tau0 is fixed at 1, so CmAf is simply the Cm parameter times the useful heated area Af.
        Tau0 = 1
        CmAf = CmDinamickiParametar * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno * Tau0
        ' Dividing Cm in J/K by 3600 gives Wh/K, and dividing that by the W/K total gives τ in
        ' hours. For example, CmAf = 3,600,000 with Htr + Hve = 200 gives 1000 / 200 = 5 h.
        Tau = (CmAf / 3600) / (Htr + Hve)
        StringTau = ""

        ' Mode 0 takes VremenskaKonstanta directly as the whole ratio τH,0/τ and applies no
        ' clamping. Mode 1 derives the ratio from TauH0 and the computed τ. With any other mode,
        ' RedukcioniFaktorGrejanja keeps the value it already had.
        Select Case FormulaTauH0krozTau
            Case 0
                RedukcioniFaktorGrejanja = 1 - bH0red _
                 * VremenskaKonstanta * QhGr * (1 - OdnosBrojaSatiGrejanja)

                ' StringTau carries the ratio's text into the final formula line, so that line
                ' reads the same whichever mode produced it.
                StringTau = Format(VremenskaKonstanta, "0.000")
                LabelRedukcioniFaktorGrejanja.Text = "a H.red = " _
                 & Format(RedukcioniFaktorGrejanja, "0.000")

            Case 1
                ' Mode 1 needs τ in the denominator of TauH0 / Tau, so a non-positive τ stops the
                ' calculation here.
                If Tau <= 0 Then Exit Sub
                ' Worked example: with τ = 5 the ratio is 15 / 5 = 3. With γH = 0.1 and fH,hr =
                ' 0.298 this gives 1 − 3·3·0.1·0.702 = 0.368.
                RedukcioniFaktorGrejanja = 1 - bH0red * (TauH0 / Tau) _
                 * QhGr * (1 - OdnosBrojaSatiGrejanja)

                ' Keeps the ratio as an unevaluated fraction such as "( 15 / 5.000 )", so the
                ' report shows how it was formed.
                StringTau = "( " & TauH0 & " / " & Format(Tau, "0.000") & " )"

        End Select

        ' The report is built as one string with Chr(13) line breaks and is assigned to
        ' RTBprekidGrejanja only at the end.
        Tekst1 = ""
        Tekst1 = Tekst1 & TextJezika(0, jj) & Chr(13)
        Tekst1 = Tekst1 & NizTekst(1) & Chr(13)
        Tekst1 = Tekst1 & Chr(13)
        Tekst1 = Tekst1 & TextJezika(1, jj) & _
        BrojSatiGrejanjaDnevno & " ; " & _
        TextJezika(2, jj) & BrojDanaGrejanjaNedeljno & Chr(13)
        Tekst1 = Tekst1 & NizTekst(2) & "(" & _
        BrojSatiGrejanjaDnevno & " * " & BrojDanaGrejanjaNedeljno & ") / (24 * 7) =  " _
         & Format(OdnosBrojaSatiGrejanja, "0.000") & Chr(13)
        Tekst1 = Tekst1 & Chr(13)
        Tekst1 = Tekst1 & TextJezika(3, jj) & " : " & NizTekst(3) & Chr(13)
        Tekst1 = Tekst1 & Chr(13)
        Tekst1 = Tekst1 & TextJezika(6, jj) & " : " & NizTekst(5) & Chr(13)
        Tekst1 = Tekst1 & TextJezika(7, jj) & " : " & NizTekst(7) & Chr(13)
        ' Lists people, appliances and solar in a different order from the sum in Qh; the total is
        ' the same.
        Tekst1 = Tekst1 & NizTekst(8) & Format(FormE5.EnergijaOdLjudskihDobitaka, "0.000") _
        & " + " & Format(FormE5.EnergijaOdElektricnihUredjaja, "0.000") _
        & " + " & Format(FormE5.EnergijaOdSolarnihDobitaka, "0.000") _
        & " = " & Format(Qh, "0.000") & Chr(13)
        Tekst1 = Tekst1 & TextJezika(8, jj) & " : " & NizTekst(9) & Chr(13)
        Tekst1 = Tekst1 & NizTekst(10) & Format(FormE5.EnergijaTransmisije, "0.000") _
        & " + " & Format(FormE5.Qv, "0.000") _
        & " = " & Format(Qi, "0.000") & Chr(13)
        Tekst1 = Tekst1 & NizTekst(6) & Format(Qh, "0.000") & " / " & Format(Qi, "0.000") _
        & " = " & Format(Qh / Qi, "0.000") & Chr(13)

        Tekst1 = Tekst1 & Chr(13)
        ' The τ section of the report follows the same mode split as the calculation. Mode 0
        ' prints only the given ratio; mode 1 prints every step from Cm and Af to τ and τH,0/τ.
        Select Case FormulaTauH0krozTau
            Case 0
                Tekst1 = Tekst1 & NizTekst(4) & StringTau & Chr(13)
            Case 1
                Tekst1 = Tekst1 & TextJezika(5, jj) & " : " & NizTekst(11) & TauH0 _
                 & Chr(13)

                Tekst1 = Tekst1 & TextJezika(4, jj) & " : " & NizTekst(13) & Chr(13)
                Tekst1 = Tekst1 & TextJezika(9, jj) & " : " & NizTekst(14) _
                 & CmDinamickiParametar & " * Af =" & Chr(13)
                Tekst1 = Tekst1 & NizTekst(14) & CmDinamickiParametar _
                 & " * " & MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno _
                 & " = " & Format(CmAf, "0.000") & Chr(13)
                Tekst1 = Tekst1 & TextJezika(10, jj) & " : " & NizTekst(15) _
                 & Format(Htr, "0.000") & Chr(13)
                Tekst1 = Tekst1 & TextJezika(11, jj) & " : " & NizTekst(16) _
                 & Format(Hve, "0.000") & Chr(13)

                Tekst1 = Tekst1 & NizTekst(12) _
                 & "(" & Format(CmAf, "0.000") & " / 3600 ) / (" _
                 & Format(Htr, "0.000") & " + " & Format(Hve, "0.000") & " ) = " _
                 & Format(Tau, "0.000") & Chr(13)

                Tekst1 = Tekst1 & NizTekst(4) & Format(TauH0, "0.000") & " / " _
                 & Format(Tau, "0.000") & " = " _
                 & Format(TauH0 / Tau, "0.000") & Chr(13)
        End Select
        Tekst1 = Tekst1 & Chr(13)
        Tekst1 = Tekst1 & NizTekst(1) & Chr(13)
        ' Prints the unclamped result; any clamping that follows is reported on the lines after
        ' it.
        Tekst1 = Tekst1 & NizTekst(17) & "1 - " & bH0red & " * " & StringTau _
            & " * " & Format(QhGr, "0.000") _
            & " * ( 1 - " & Format(OdnosBrojaSatiGrejanja, "0.000") & " ) = " _
            & Format(RedukcioniFaktorGrejanja, "0.000") & Chr(13)

        ' Only mode 1 bounds the factor, to the range fH,hr..1. In the example with γH = 0.5, 1 −
        ' 3·3·0.5·0.702 = −2.159 is raised to fH,hr = 0.298.
        Select Case FormulaTauH0krozTau
            Case 1
                If RedukcioniFaktorGrejanja < OdnosBrojaSatiGrejanja Then
                    Tekst1 = Tekst1 & "(if  aH,red < fH,hr  then  aH,red = fH,hr)" & Chr(13)
                    Tekst1 = Tekst1 & "aH,red = " & Format(OdnosBrojaSatiGrejanja, "0.000") & Chr(13)
                    RedukcioniFaktorGrejanja = OdnosBrojaSatiGrejanja
                End If
                If RedukcioniFaktorGrejanja > 1 Then

                    Tekst1 = Tekst1 & "(if  aH,red > 1  then  aH,red = 1)" & Chr(13)
                    Tekst1 = Tekst1 & "aH,red = " & 1 & Chr(13)
                    RedukcioniFaktorGrejanja = 1
                End If

        End Select

        ' The intermittent heating need is the continuous need from FormE5 scaled by the final
        ' factor. Dividing by Af gives the specific value in kWh per square metre per year.
        QhNdInterm = RedukcioniFaktorGrejanja * FormE5.DDenergijaPotrebnaZaGrejanje
        QhNdIntermSpec = QhNdInterm / MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno


        Tekst1 = Tekst1 & Chr(13)
        Tekst1 = Tekst1 & "Qh.nd.interm = aH.red * Qh.nd" & Chr(13)
        Tekst1 = Tekst1 & "Qh.nd.interm = " & Format(RedukcioniFaktorGrejanja, "0.000") _
            & " * " & Format(FormE5.DDenergijaPotrebnaZaGrejanje, "0.00") _
            & " = " & Format(QhNdInterm, "0.00") & " kWh" & Chr(13)
        Tekst1 = Tekst1 & "Qh.interm,an = Qh.nd.interm / Af " & Chr(13)
        Tekst1 = Tekst1 & "Qh.interm,an = " & Format(QhNdInterm, "0.00") & " / " _
                & Format(MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno, "0.00") _
                & " = " & Format(QhNdIntermSpec, "0.00") & " kWh/m2a" & Chr(13)


        RTBprekidGrejanja.Text = Tekst1
        LabelQhInterm.Text = "Qh.nd,interm = " & Format(QhNdInterm, "0.00") & " kWh"
        LabelQhIntermSpec.Text = "Qh.interm,an = " & Format(QhNdIntermSpec, "0.00") & " kWh/m²a"

        LabelRedukcioniFaktorGrejanja.Text = "a H.red = " _
         & Format(RedukcioniFaktorGrejanja, "0.000")

        ' Copies the finished label texts so FormE5 shows the same results as this form.
        FormE5.LabelQhInterm.Text = LabelQhInterm.Text
        FormE5.LabelQhIntermSpec.Text = LabelQhIntermSpec.Text

        ' Persists both results in the project data so they are kept with the rest of PodaciE3.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 3) = QhNdInterm
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 4) = QhNdIntermSpec

    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one has no OnLoadBoolean guard, so it also runs when the
    ''' selection is set during loading.
    ''' </summary>
    Private Sub ComboBoxBrojSatiGrejanjaDnevno_SelectedIndexChanged(ByVal sender As Object _
 , ByVal e As System.EventArgs) Handles ComboBoxBrojSatiGrejanjaDnevno.SelectedIndexChanged

        ' Takes the displayed text as the number of hours, relying on the implicit conversion that
        ' Option Strict Off allows. The stored index lets the same entry be selected again later.
        BrojSatiGrejanjaDnevno = ComboBoxBrojSatiGrejanjaDnevno.Text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 8) = ComboBoxBrojSatiGrejanjaDnevno.SelectedIndex

        SubCalcEnergijaAll()

    End Sub

    Private Sub ComboBoxTipGradnje_SelectedIndexChanged_1(ByVal sender As Object _
         , ByVal e As System.EventArgs) Handles ComboBoxTipGradnje.SelectedIndexChanged

        ' Refilling the list (SubWriteTipGradnje) clears the selection and then shows the stored
        ' type again; neither changes TipGradnje. While the form loads nothing is recalculated.
        If OnLoadBoolean Or sender.SelectedIndex < 0 Then Exit Sub
        ' With Option Strict Off, sender is accessed late-bound as the combo box that raised the
        ' event.
        TipGradnje = sender.SelectedIndex
        sender.backcolor = boja0
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 4) = TipGradnje
        ' Runs before SubCalcEnergijaAll, so whatever it sets for the new building type is in
        ' place when the recalculation runs.
        SubFaktorIskoriscenjaDobitakaToplote(TipGradnje)
        SubCalcEnergijaAll()

    End Sub
    Private Sub ComboBoxFormulaTauH0krozTau_SelectedIndexChanged _
        (ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ComboBoxFormulaTauH0krozTau.SelectedIndexChanged
        If OnLoadBoolean = True Then Exit Sub

        ' The index chosen here becomes the mode read by the Select Case blocks in
        ' SubPrekidGrejanja. It is stored as well, so the mode survives with the project data.
        FormulaTauH0krozTau = ComboBoxFormulaTauH0krozTau.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 6) = FormulaTauH0krozTau
        SubCalcEnergijaAll()


    End Sub

    Private Sub TreeView2_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterSelect
        ' Sets DrzavaSelectedCase to 3 before handing over the node. Val reads the leading number
        ' from the node's tag text as the construction type.
        FormIntro.DrzavaSelectedCase = 3
        SubSelectTipKonstrukcije(Val(e.Node.Tag), e.Node.Text)
    End Sub

    Private Sub CheckBoxManualSolar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxManualSolar.CheckedChanged
        ManualSolarData = CheckBoxManualSolar.Checked
        ' Persists the manual-solar flag alongside the other project data.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, 17) = ManualSolarData
    End Sub

    Private Sub ButtonTi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTi.Click
        FormTi.Show()
        FormTi.BringToFront()
    End Sub

    Private Sub ButtonOpstiPodaciCG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpstiPodaciCG.Click
        FormOpstiPodaciCG.Top = 0
        FormOpstiPodaciCG.Left = 300
        FormOpstiPodaciCG.Show()
        FormOpstiPodaciCG.BringToFront()
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Dim hh As Integer
        ' The help page depends on the selected tab, and each path is built from the application
        ' folder. Tabs 3, 5 and 6 have no page, so the button does nothing on them.
        hh = TabControl1.SelectedIndex
        Select Case hh
            Case 0
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Projekat.htm")
                sfHelp.Show()
            Case 1
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Lokacija.htm")
                sfHelp.Show()
            Case 2
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Vetar.htm")
                sfHelp.Show()
            Case 3

            Case 4
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/VrsteKonstrukcija.htm")
                sfHelp.Show()
            Case 5


            Case 6

        End Select


    End Sub

    Sub SubExpand()
        ' Stretches the form from its current top down to the parent's usable height, which is the
        ' height less dY. For example, parent height 1000, dY 100 and Top 50 give 850. On tab 4
        ' the tree for the selected regulation set is expanded as well.
        Me.Height = MDIParent1.Height - MDIParent1.dY - Me.Top
        Select Case TabControl1.SelectedIndex
            Case 4
                If FormIntro.PropisiSelected = 1 Then
                    TreeView2.ExpandAll()
                Else
                    TreeView1.ExpandAll()
                End If
        End Select
        Me.BringToFront()
    End Sub
    Sub SubColapse()
        ' Half of the parent's usable height, regardless of Top. With the figures above this gives
        ' (1000 − 100) / 2 = 450. On tab 4 the matching tree is collapsed.
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
        Select Case TabControl1.SelectedIndex
            Case 4
                If FormIntro.PropisiSelected = 1 Then
                    TreeView2.CollapseAll()
                Else
                    TreeView1.CollapseAll()
                End If
        End Select
        Me.BringToFront()
    End Sub

    Private Sub ButtonNormalHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormalHeight.Click
        SubColapse()

    End Sub
    Private Sub ButtonMaxHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaxHeight.Click
        SubExpand()
    End Sub

    Private Sub ButtonMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMax.Click

        Dim LL As Integer

        ' LL stays 0 unless the navigator is visible. When it is, the form starts right of the
        ' navigator and is narrowed by its width. For example, parent width 1200, dX 20 and a
        ' 250-wide navigator give Left 250 and Width 930.
        Me.Top = 0
        If FormNavigatorNew.Visible = True Then
            LL = FormNavigatorNew.Width
        End If
        Me.Left = LL
        Me.Width = MDIParent1.Width - MDIParent1.dX - LL
        Me.Height = MDIParent1.Height - MDIParent1.dY
        Me.BringToFront()

    End Sub
    Private Sub ButtonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormal.Click

        ' Hands placement back to SubPosition with argument 1, then raises the form.
        SubPosition(1)
        Me.BringToFront()

    End Sub

End Class
