' Computes a layer-by-layer temperature and water-vapour profile for a building construction and
' builds a localized condensation and drying report. On load the form minimizes itself and runs
' SubButtonCalc. SubButtonCalc reads totals and per-layer arrays from this form's public fields,
' and humidity and day settings from MDIParent1.PodaciAll. It fills DataGridView1, calls
' SubCalcDifuzija, then writes drying comments, a warning flag and the report text into FormS1.
' Each layer index i is written to grid row i+1; row 0 and row nSlojeva+3 hold the inside and
' outside saturation pressures.
Imports EvdaRen.JezikNamespace

Public Class FormS2

    ''' <summary>
    ''' SubButtonCalc splits SumaT and SumaTdif across the layers in proportion to SlojR(i) / SumaR.
    ''' SumaRdif is reset and rebuilt on every run as the sum of SlojDifR.
    ''' </summary>
    Public SumaR, SumaT, SumaTdif, SumaRdif As Decimal
    ''' <summary>
    ''' Ti and TiDif are the starting temperatures the layer temperatures cascade down from. TeDif
    ''' sets the outside saturation pressure, while Te is used only in the Rmin check.
    ''' </summary>
    Public Ti, Te As Decimal
    Public TiDif, TeDif As Decimal
    Public DanaVlazenja As Integer
    Public DanaIsusenja As Integer
    ''' <summary>
    ''' These defaults are overwritten from the PodaciE3 matrices on every run that gets past the
    ''' SumaR check.
    ''' </summary>
    Public RelativnaVlaznostInterna As Decimal = 55
    Public RelativnaVlaznostExterna As Decimal = 90
    Public TemperaturaTackeRose As Decimal

    ''' <summary>
    ''' Every per-layer array has 16 entries (indices 0 to 15). The calculation writes index
    ''' nSlojeva + 1, so nSlojeva must not exceed 14.
    ''' </summary>
    Public SlojR(15) As Decimal
    Public SlojdT(15), SlojT(15) As Decimal
    Public SlojdTdif(15), SlojTdif(15) As Decimal
    Public Pinterno, PinternoPrim As Decimal
    Public SlojPprim(15), SlojdPprim(15) As Decimal
    Public Pexterno, PexternoPrim As Decimal
    Public SlojPie(15), SlojDifR(15) As Decimal
    Public SlojKoefS(15), SlojKoefD(15), SlojKoefU(15) As Decimal
    Public SlojDeb(15) As Decimal
    Public nSlojeva As Integer
    ''' <summary>
    ''' Multiplies each pressure difference in qm1, qm2 and the drying flux, and is printed as-is in
    ''' the report formulas.
    ''' </summary>
    Public NulaSedeset As Decimal = 0.67

    ''' <summary>
    ''' The form is sized like FormS1 and minimized, but it still runs the full calculation at load,
    ''' so FormS1 gets its results without this form being shown.
    ''' </summary>
    Private Sub FormS2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.Width = FormS1.Width
        Me.Height = FormS1.Height
        Me.WindowState = FormWindowState.Minimized
        ButtonCalc_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Blanks every cell with an empty string. The rows and columns themselves are kept, so later
    ''' writes by name and index still find their cells.
    ''' </summary>
    Public Sub SubGridClear()
        For ii As Integer = 0 To DataGridView1.ColumnCount - 1
            For jj As Integer = 0 To DataGridView1.RowCount - 1
                DataGridView1.Item(ii, jj).Value = ""
            Next
        Next
    End Sub

    Public Sub ButtonCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalc.Click
        SubButtonCalc(True)
    End Sub


    ''' <summary>
    ''' When prikazDif is False, the drying day count and its comment are shown as "-" and FormS1's
    ''' drying warning is cleared. The flag is also passed on to SubCalcDifuzija.
    ''' </summary>
    Public Sub SubButtonCalc(ByVal prikazDif As Boolean)
        Dim TipKonstrukcije, SelRow As Integer

        TipKonstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        If TipKonstrukcije = 20 Or TipKonstrukcije = 21 Or TipKonstrukcije = 22 Then
        End If

        Dim Izlaz As String

        ' Slots 2 to 28 hold labels looked up for FormIntro.Jezik, and slots 1 and 7 receive the
        ' computed drying text later. The report picks slots by number, so these indices must stay
        ' in step with their uses below.
        Dim DanaZaIsusenje(50) As String

        DanaZaIsusenje(2) = ModuleJezik.DanaZaIsusenje(FormIntro.Jezik)
        DanaZaIsusenje(3) = ModuleJezik.IsusenjeUrokuOd(FormIntro.Jezik)
        DanaZaIsusenje(4) = ModuleJezik.Dana(FormIntro.Jezik)
        DanaZaIsusenje(5) = ModuleJezik.IsusenjeIzvanRokaOd(FormIntro.Jezik)
        DanaZaIsusenje(6) = ModuleJezik.DozvoljenBrojDanaZaIsusenje(FormIntro.Jezik)
        DanaZaIsusenje(8) = ModuleJezik.Izracunato(FormIntro.Jezik)
        DanaZaIsusenje(9) = ModuleJezik.BrojDanaVlazenja(FormIntro.Jezik)
        DanaZaIsusenje(10) = ModuleJezik.ProracunIsusenjaKonstrukcijeVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(11) = ModuleJezik.IzracunavanjeKolicineKondezataVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(12) = ModuleJezik.ProracunPotrebnogVremeneZaIsusenjeKonstrukcijeVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(13) = ModuleJezik.GustinaDifuzijskogTokaVodenePareKojiUlaziUkonstrukcijuVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(14) = ModuleJezik.GustinaDifuzijskogTokaVodenePareKojiIzlaziIzKonstrukcijeVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(15) = ModuleJezik.RelativnaVlaznostUnutrasnjegVazduhaZimi(FormIntro.Jezik)
        DanaZaIsusenje(16) = ModuleJezik.RelativnaVlaznostSpoljasnjegVazduhaZimi(FormIntro.Jezik)
        DanaZaIsusenje(17) = ModuleJezik.ParcijalniPritisciVodenePareVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(18) = ModuleJezik.ZaUnutrasnjiVazduh(FormIntro.Jezik)
        DanaZaIsusenje(19) = ModuleJezik.TemperaturaUnutrasnjegVazduhaZimiZaDifuziju(FormIntro.Jezik)
        DanaZaIsusenje(20) = ModuleJezik.TemperaturaSpoljasnjegVazduhaZimiZaDifuziju(FormIntro.Jezik)
        DanaZaIsusenje(21) = ModuleJezik.TemperatureVazduhaVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(22) = ModuleJezik.RelativnaVlaznostVazduhaVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(23) = ModuleJezik.MinimalnaToplotnaOtpornostZaSprecavanjeOrosavanjaVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(24) = ModuleJezik.TemperaturaTackeRoseVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(25) = ModuleJezik.KonstrukcijaZadovoljavaVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(26) = ModuleJezik.KonstrukcijaNeZadovoljavaVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(27) = ModuleJezik.DozvoljeneVrednostiZasicenjaVlagomVELIKA(FormIntro.Jezik)
        DanaZaIsusenje(28) = ModuleJezik.SlojeviSaKondezacijom(FormIntro.Jezik)

        ' SumaR is the divisor for every layer's temperature share. At zero or below the run stops
        ' before touching the grid or FormS1, which keep their previous values.
        If SumaR <= 0 Then : Exit Sub : End If

        SumaRdif = 0

        '***********************************************************************************
        RelativnaVlaznostInterna = MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(TipKonstrukcije, SelRow)
        RelativnaVlaznostExterna = MDIParent1.PodaciAll.PodaciE3.Rezerva5DecimalMatrix_W(TipKonstrukcije, SelRow)
        ' Each layer's drop is its resistance share of the total. For example, SumaT = 20,
        ' SlojR(i) = 0.5 and SumaR = 2.5 give SlojdT(i) = 4. Rows i+1 up to nSlojeva+2 are
        ' written, so the grid needs at least nSlojeva+4 rows.
        For i As Integer = 0 To nSlojeva + 1
            SlojdT(i) = SumaT * SlojR(i) / SumaR
            SlojdTdif(i) = SumaTdif * SlojR(i) / SumaR

            SumaRdif += SlojDifR(i)
            DataGridView1.Item("ColumndT", i + 1).Value = Format(SlojdT(i), "0.000")
            DataGridView1.Item("ColumndTdif", i + 1).Value = Format(SlojdTdif(i), "0.000")

        Next i

        ' Interface temperatures cascade from the inside air: each one is the previous value minus
        ' that layer's drop.
        SlojT(0) = Ti - SlojdT(0)
        SlojTdif(0) = TiDif - SlojdTdif(0)
        ' Saturation vapour pressure in kPa uses one exponent form below 0 °C and another at or
        ' above it. For TiDif = 20: 0.6107 * (1 + 20/109.8)^8.02 ≈ 0.6107 * 3.827 ≈ 2.337 kPa.
        If TiDif < 0 Then
            PinternoPrim = 0.6107 * (1 + TiDif / 149) ^ 12.3
        Else
            PinternoPrim = 0.6107 * (1 + TiDif / 109.8) ^ 8.02
        End If
        Dim TiDifZaRse As Decimal
        ' The inner surface temperature is the air temperature minus the Rsi share of the whole
        ' difference. For example, 20 - (20 - (-10)) / 2.5 * 0.13 = 18.44.
        TiDifZaRse = TiDif - (TiDif - TeDif) / SumaR * MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije
        If TiDifZaRse < 0 Then
            SlojPprim(0) = 0.6107 * (1 + TiDifZaRse / 149) ^ 12.3
        Else
            SlojPprim(0) = 0.6107 * (1 + TiDifZaRse / 109.8) ^ 8.02
        End If


        ' SlojPprim(nSlojeva + 1) and PexternoPrim come from the same TeDif and the same formula,
        ' so they always hold equal values.
        Dim xTedif As Decimal
        xTedif = TeDif
        If xTedif < 0 Then
            SlojPprim(nSlojeva + 1) = 0.6107 * (1 + xTedif / 149) ^ 12.3
        Else
            SlojPprim(nSlojeva + 1) = 0.6107 * (1 + xTedif / 109.8) ^ 8.02
        End If
        If TeDif < 0 Then
            PexternoPrim = 0.6107 * (1 + TeDif / 149) ^ 12.3
        Else
            PexternoPrim = 0.6107 * (1 + TeDif / 109.8) ^ 8.02
        End If

        ' Only interfaces 1 to nSlojeva are filled here. Index 0 was set above, and SlojT(nSlojeva
        ' + 1) is never assigned in this method.
        For i As Integer = 1 To nSlojeva
            SlojT(i) = SlojT(i - 1) - SlojdT(i)
            SlojTdif(i) = SlojTdif(i - 1) - SlojdTdif(i)

            If SlojTdif(i) < 0 Then
                SlojPprim(i) = 0.6107 * (1 + SlojTdif(i) / 149) ^ 12.3
            Else
                SlojPprim(i) = 0.6107 * (1 + SlojTdif(i) / 109.8) ^ 8.02
            End If
        Next

        ' The drops telescope: their sum over 0 to nSlojeva+1 equals PinternoPrim minus
        ' SlojPprim(nSlojeva + 1).
        SlojdPprim(0) = PinternoPrim - SlojPprim(0)
        DataGridView1.Item("ColumndPprim", 1).Value = Format(SlojdPprim(0), "0.000")
        For i As Integer = 1 To nSlojeva + 1
            SlojdPprim(i) = SlojPprim(i - 1) - SlojPprim(i)
            DataGridView1.Item("ColumndPprim", i + 1).Value = Format(SlojdPprim(i), "0.000")
        Next

        For i As Integer = 0 To nSlojeva
            DataGridView1.Item("ColumnT", i + 1).Value = Format(SlojT(i), "0.000")
            DataGridView1.Item("ColumnTdif", i + 1).Value = Format(SlojTdif(i), "0.000")
            DataGridView1.Item("ColumnPprim", i + 1).Value = Format(SlojPprim(i), "0.000")
        Next

        ' Row 0 and row nSlojeva+3 sit outside the layer rows and carry the inside and outside air
        ' saturation pressures.
        DataGridView1.Item("ColumnPprim", 0).Value = Format(PinternoPrim, "0.000")
        DataGridView1.Item("ColumnPprim", nSlojeva + 3).Value = Format(PexternoPrim, "0.000")


        '*************************************************************************************
        'P
        Dim xlsPlus(15), SumaDifR As Decimal
        ' The actual vapour pressure is the saturation pressure times relative humidity. For
        ' example, 2.337 * 55 / 100 ≈ 1.285 kPa.
        Pinterno = PinternoPrim * RelativnaVlaznostInterna / 100
        Pexterno = PexternoPrim * RelativnaVlaznostExterna / 100

        SumaDifR = 0
        ' Actual pressure falls linearly with cumulative diffusion resistance from Pinterno to
        ' Pexterno. With SumaRdif = 10, cumulative 4, Pi = 1.285 and Pe = 0.25: 0.25 + 6 * 1.035 /
        ' 10 ≈ 0.871. When SumaRdif is 0 the loop is skipped, and SlojPie keeps its values from
        ' the previous run because it is a field.
        If SumaRdif > 0 Then
            For i As Integer = 0 To nSlojeva
                SumaDifR += SlojDifR(i)
                xlsPlus(i) = SumaRdif - SumaDifR
                SlojPie(i) = Pexterno + xlsPlus(i) * (Pinterno - Pexterno) / SumaRdif
                DataGridView1.Item("ColumnPie", i + 1).Value = Format(SlojPie(i), "0.000")
            Next
        End If

        ' Scans from the inside and stops at the first interface where actual pressure exceeds
        ' saturation, keeping its p' and the diffusion resistance summed from layer 1. With no
        ' such interface it ends at layer nSlojeva with the full sum.
        Dim SumaDifR1, SlojPprim1, SumaDifR2, SlojPprim2 As Decimal
        SumaDifR1 = 0 : SlojPprim1 = 0
        For i As Integer = 1 To nSlojeva
            SumaDifR1 += SlojDifR(i) : SlojPprim1 = SlojPprim(i)
            If SlojPie(i) > SlojPprim(i) Then
                Exit For
            End If
        Next

        SumaDifR2 = 0 : SlojPprim2 = 0
        ' Scans from the outside the same way, adding SlojDifR(i+1) for each step. With nSlojeva =
        ' 3 and the crossing at i = 2, SumaDifR2 = SlojDifR(3) and SlojPprim2 = SlojPprim(2). With
        ' nSlojeva = 0 the loop never runs, so SumaDifR2 stays 0.
        For i As Integer = nSlojeva - 1 To 0 Step -1
            SumaDifR2 += SlojDifR(i + 1) : SlojPprim2 = SlojPprim(i)
            If SlojPie(i) > SlojPprim(i) Then
                Exit For
            End If
        Next

        For i As Integer = 0 To nSlojeva
            'Pomocno AB
        Next
        '****************************************************************

        '******************************************************************
        'Izracunavanje difuzije
        Call SubCalcDifuzija(True, prikazDif)


        Dim pInt, qm1, qm2 As Decimal
        Dim Tau As Decimal
        pInt = 0 : qm1 = 0 : qm2 = 0
        If KondezacijaStatus = 0 Then
            pInt = (NulaSedeset * (Pinterno - Pexterno) / SumaR)
        End If

        ' The flux calculations depend on KondezacijaStatus, which is read only after
        ' SubCalcDifuzija has run. Each flux is computed only when its resistance sum is positive;
        ' otherwise it stays 0, which avoids dividing by zero.
        If KondezacijaStatus = 1 Then
            If SumaDifR1 > 0 Then
                ' For example, 0.67 * (1.285 - 0.8) / 4 ≈ 0.0812.
                qm1 = (NulaSedeset * (Pinterno - SlojPprim1) / SumaDifR1)
            End If

            If SumaDifR2 > 0 Then
                qm2 = (NulaSedeset * (SlojPprim2 - Pexterno) / SumaDifR2)
            End If
        End If

        Dim SumaDifRDif As Decimal
        SumaDifRDif = 0
        Tau = 0

        ' Tau is the net flux over the wetting period, using PodaciL1.DanaVlazenja rather than
        ' this form's DanaVlazenja field. For example, 0.05 * 24 * 60 = 72 g/m².
        SumaDifRDif = qm1 - qm2
        Tau = SumaDifRDif * 24 * MDIParent1.PodaciAll.PodaciL1.DanaVlazenja

        'Dry
        Dim qm01, PrimerDry As Decimal
        qm01 = 0 : PrimerDry = 0
        If SumaDifR1 > 0 AndAlso SumaDifR2 > 0 Then
            ' qm01 stays 0 unless SumaDifR1 and SumaDifR2 are both > 0, and PrimerDry stays 0 unless qm01 > 0, which
            ' makes the report line show "-" instead of a day count.
            qm01 = NulaSedeset * (2.063 - 1.341) / SumaDifR1 + NulaSedeset * (2.063 - 1.341) / SumaDifR2
        End If
        ' The two divisions by 1000 cancel, so this equals 1.3 * Tau / (qm01 * 24). For example,
        ' Tau = 72 and qm01 = 0.3 give 13.0 days. A zero or negative Tau leaves PrimerDry at 0 or
        ' below, which is later shown as "-".
        If qm01 > 0 Then
            PrimerDry = 1.3 * (Tau / 1000) / (qm01 / 1000 * 24)
        End If

        '**********************************************************************
        If RelativnaVlaznostInterna = 0 Then
            ' With zero humidity B1 would be zero, and Math.Log(0) gives no finite value to store
            ' in a Decimal. This exit also leaves FormS1's report text unchanged.
            Exit Sub
        End If
        Dim B1, Psi1 As Decimal


        '*******************************************************************************
        '*** 2. Temperatura tačke rose "Tzv" - temperatura neposredno uz zid
        '*******************************************************************************
        Psi1 = 6.11 * 10 ^ (7.5 * TiDif / (237.7 + TiDif))
        B1 = RelativnaVlaznostInterna * Psi1 / 100
        ' For TiDif = 20, Psi1 ≈ 6.11 * 10^0.582 ≈ 23.35 and B1 ≈ 12.84 at 55 %. ln(B1) ≈ 2.553
        ' gives (−430.22 + 606.8) / 16.53 ≈ 10.68 °C.
        TemperaturaTackeRose = (-430.22 + 237.7 * Math.Log(B1)) / (-Math.Log(B1) + 19.08)

        Dim RminA, RminB, RminC As Decimal
        RminA = 0.25
        RminB = 0.04
        ' The report labels RminA as Rsi and RminB as Rse. With TiDif = 20, Te = -10 and Θs =
        ' 10.68: 0.25 * 30 / 9.32 − 0.21 ≈ 0.595 m²K/W.
        RminC = RminA * (TiDif - Te) / (TiDif - TemperaturaTackeRose) - (RminA - RminB)

        Dim SumaRk As Decimal
        SumaRk = 0
        ' Sums SlojR from 1 to nSlojeva, leaving out index 0 and index nSlojeva+1, both of which
        ' the temperature split included.
        For i As Integer = 1 To nSlojeva
            SumaRk += SlojR(i)
        Next
        Dim SumaPom, SumaPomO As String
        SumaPom = "" : SumaPomO = ""
        ' The comparison only chooses the symbol and the verdict label (slots 25 and 26) printed
        ' on the report's final line.
        If SumaRk >= RminC Then
            SumaPom = "≥"
            SumaPomO = DanaZaIsusenje(25)
        Else
            SumaPom = "<"
            SumaPomO = DanaZaIsusenje(26)
        End If

        Dim Kondezacija As String
        Kondezacija = ""
        For i As Integer = 0 To nSlojeva
            If KondezacijaBoolean(i) = True Then
                Kondezacija = Kondezacija & CStr(i) & ","
            End If
        Next


        'Ovaj deo exel nije prikazao.
        'Procenat zasicenosti je Exel bez napomene prikazivao sav vreme
        'bez obzira da li se vrši difuzijski proračun prikazivao se pomenuti procenat
        'Ovaj deo prikazuje procenat zasicenja samo ukoliko se vrši difuzijski proračun
        Dim InfoKolor As Drawing.Color = Drawing.Color.Black
        ' Without the diffusion display, both drying texts become "-" and the drying warning is
        ' cleared whatever PrimerDry holds.
        If prikazDif = False Then
            DanaZaIsusenje(1) = "-"
            DanaZaIsusenje(7) = "-"
            InfoKolor = Drawing.Color.Black
            FormS1.UpozorenjeZaIsusenje = False
        Else
            If PrimerDry > 0 Then
                DanaZaIsusenje(1) = Format(PrimerDry, "0.0") & DanaZaIsusenje(2)
            Else
                DanaZaIsusenje(1) = "-"
                DanaZaIsusenje(7) = "-"
                FormS1.UpozorenjeZaIsusenje = False
                ' The jump skips the limit comparison, so InfoKolor stays black and no warning is
                ' raised when no positive drying time exists.
                GoTo Sklanjanje11
            End If
            ' Compares against PodaciL1.DanaIsusenja. For example, 13.0 days against a 90-day
            ' limit stays black with the warning off, while 120 days turns red and sets
            ' FormS1.UpozorenjeZaIsusenje.
            If PrimerDry <= MDIParent1.PodaciAll.PodaciL1.DanaIsusenja Then
                InfoKolor = Drawing.Color.Black
                DanaZaIsusenje(7) = DanaZaIsusenje(3) & MDIParent1.PodaciAll.PodaciL1.DanaIsusenja & DanaZaIsusenje(4)
                FormS1.UpozorenjeZaIsusenje = False
            Else
                InfoKolor = Drawing.Color.Red
                DanaZaIsusenje(7) = DanaZaIsusenje(5) & MDIParent1.PodaciAll.PodaciL1.DanaIsusenja & DanaZaIsusenje(4) & "!"
                FormS1.UpozorenjeZaIsusenje = True
            End If
        End If

Sklanjanje11:
        ' FormS1 receives slots 1 and 7 on every path that reaches this label, including the
        ' prikazDif = False path.
        FormS1.KomentarDanaIsusenja = DanaZaIsusenje(1)
        FormS1.KomentarIsusenja = DanaZaIsusenje(7)


        ' Passes the color chosen above, so a drying time over the limit reaches
        ' SubUpozorenjeKondez as red.
        Call SubUpozorenjeKondez(True, InfoKolor)

        '**************************************************************************
        Izlaz = ""
        ' Report lines are joined with vbCr, and each heading comes from a numbered slot of
        ' DanaZaIsusenje filled at the top of the method.
        Izlaz = Izlaz & DanaZaIsusenje(21) & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(19) & "Θi.dif = " & TiDif & " ºC" & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(20) & "Θe.dif = " & TeDif & " ºC" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(22) & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(15) & "φ.i = " & RelativnaVlaznostInterna & " %" & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(16) & "φ.e = " & RelativnaVlaznostExterna & " %" & vbCr
        Izlaz = Izlaz & vbCr


        Izlaz = Izlaz & DanaZaIsusenje(24) & "Θs = " & Format(TemperaturaTackeRose, "0.00") & " ºC" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(17) & vbCr
        Izlaz = Izlaz & "p.i = φ.i * p'i" & vbCr
        Izlaz = Izlaz & "p.i = " & RelativnaVlaznostInterna / 100 & " * " & Format(PinternoPrim, "0.000") & " = " & Format(Pinterno, "0.000") & " kPa " & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & "p.e = φ.e * p'e" & vbCr
        Izlaz = Izlaz & "p.e = " & RelativnaVlaznostExterna / 100 & " * " & Format(PexternoPrim, "0.000") & " = " & Format(Pexterno, "0.000") & " kPa " & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(13) & vbCr
        Izlaz = Izlaz & "qm1 = " & NulaSedeset & " * " & "(Pi - p'k1) / r' " & vbCr
        Izlaz = Izlaz & "qm1 = " & NulaSedeset & " * " & "(" & Format(Pinterno, "0.00000") & " - " & Format(SlojPprim1, "0.00000") & ") / " & Format(SumaDifR1, "0.00000") & vbCr
        Izlaz = Izlaz & "qm1 = " & Format(qm1, "0.00000") & " g/m²" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(14) & vbCr
        Izlaz = Izlaz & "qm2 = " & NulaSedeset & " * " & "(p'k2 - Pe) / r'' " & vbCr
        Izlaz = Izlaz & "qm2 = " & NulaSedeset & " * " & "(" & Format(SlojPprim2, "0.00000") & " - " & Format(Pexterno, "0.00000") & ") / " & Format(SumaDifR2, "0.00000") & vbCr
        Izlaz = Izlaz & "qm2 = " & Format(qm2, "0.00000") & " g/m²" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(11) & vbCr
        Izlaz = Izlaz & "q'm = qm1 - qm2 " & vbCr
        Izlaz = Izlaz & "q'm = " & Format(qm1, "0.00000") & " - " & Format(qm2, "0.00000") & vbCr
        Izlaz = Izlaz & "q'm = " & Format(SumaDifRDif, "0.00000") & " g/m²h" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & "q'mz = qm' * 24 * " & DanaZaIsusenje(9) & vbCr
        Izlaz = Izlaz & "q'mz = " & Format(SumaDifRDif, "0.00000") & " * 24 * " & MDIParent1.PodaciAll.PodaciL1.DanaVlazenja & vbCr
        Izlaz = Izlaz & "q'mz = " & Format(Tau, "0.00000") & " g/m²" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(10) & vbCr
        Izlaz = Izlaz & "qm.dry = (" & NulaSedeset & " * " & "(2.063 - 1.341) / r') + (" & NulaSedeset & " * " & "(2.063 - 1.341) / r'')" & vbCr
        ' Prints the raw Decimal product 0.67 * 0.722 = 0.48374 and the unformatted resistance
        ' sums, unlike the formatted lines around it.
        Izlaz = Izlaz & "qm.dry = (" & NulaSedeset * (2.063 - 1.341) & " / " & SumaDifR1 & ") + (" & NulaSedeset * (2.063 - 1.341) & " / " & SumaDifR2 & ")" & vbCr
        Izlaz = Izlaz & "qm.dry = " & Format(qm01, "0.000") & " g/m²" & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(12) & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(2) & " = (1.3 * (q'mz / 1000)) / ((qm.dry / 1000) * 24)" & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(2) & " = (1.3 * (" & Format(Tau, "0.00000") & " / 1000)) / (( " & Format(qm01, "0.00000") & " / 1000) * 24)" & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(2) & " = " & Format(PrimerDry, "0.00") & vbCr
        Izlaz = Izlaz & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(6) & MDIParent1.PodaciAll.PodaciL1.DanaIsusenja & vbCr
        Izlaz = Izlaz & DanaZaIsusenje(8) & DanaZaIsusenje(1) & vbCr
        Izlaz = Izlaz & vbCr

        Izlaz = Izlaz & DanaZaIsusenje(23) & vbCr
        Izlaz = Izlaz & "Rmin ≥ (Rsi *(Θi - Θe) / (Θi - Θs)) - (Rsi - Rse)" & vbCr
        Izlaz = Izlaz & "Rmin ≥ (" & RminA & " * (" & TiDif & " - " & Te & ") / " & "(" & TiDif & " - " & Format(TemperaturaTackeRose, "0.00") & ")" & ")" & " - " & "(" & RminA & " - " & RminB & ")" & vbCr
        Izlaz = Izlaz & "Rmin ≥ " & Format(RminC, "0.000") & " m²K/W" & vbCr
        Izlaz = Izlaz & "Rk = " & Format(SumaRk, "0.000") & " m²K/W" & vbCr
        Izlaz = Izlaz & "Rk " & SumaPom & " Rmin  , " & SumaPomO & vbCr
        Izlaz = Izlaz & vbCr

        ' With KondezacijaStatus 0 the whole report is discarded, so FormS1.RTBdif is emptied
        ' rather than left with old text.
        If KondezacijaStatus = 0 Then
            Izlaz = ""
        End If
        FormS1.RTBdif.Text = Izlaz


    End Sub


    Public Sub ButtonT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonT.Click
        SubButtonT()
    End Sub
    Public Sub SubButtonT()

    End Sub
    Public Sub ButtonDif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDif.Click
        SubButtonDif()


    End Sub
    Public Sub SubButtonDif()

    End Sub


End Class
