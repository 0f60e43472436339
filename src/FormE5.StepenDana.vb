' Keeps the building's heating energy balance and computes it month by month from degree-days. The
' text boxes and check boxes store each DD_ input or flag, then call SubCalcDD. SubCalcDD fills
' DataGridDD columns 1–12 with losses, gains and net need, and writes the yearly totals into
' column 0. It also saves the yearly and per-m² need in PodaciE3.Rezerva1DecimalMatrix row 7 and
' updates the labels, the energy class and FormE2. The other handlers resize the form together
' with FormE2, copy the grid to the clipboard, open the chart form, or store an option and re-run
' the dependent calculations.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Yearly ventilation energy of the zones; when all zones are used, SubCalcDD spreads it over
    ''' the months by each month's share of the yearly degree-days.
    ''' </summary>
    Public EnergijaVentilacijaZona As Decimal
    ''' <summary>
    ''' Yearly net heating need (kWh) from SubCalcDD. It is separate from
    ''' EnergijaPotrebnaZaGrejanje, which QhNd reads and writes, so setting one does not change the
    ''' other.
    ''' </summary>
    Public DDenergijaPotrebnaZaGrejanje As Decimal
    Public EnergijaPotrebnaZaGrejanje As Decimal
    ''' <summary>
    ''' Set by SubCalcDD to the same per-m² value it stores in Rezerva1DecimalMatrix(7, 2).
    ''' </summary>
    Public EnergijaUkupnaPoM2 As Decimal
    Public GubiciSistemaZaGrejanje As Decimal
    Public GubiciSistemaZaSTV As Decimal
    ''' <summary>
    ''' Filled only by SubZbirEnergija; it is stale until that routine runs again.
    ''' </summary>
    Public ZbirEnergija As Decimal
    ''' <summary>
    ''' Yearly heat from electrical appliances; SubCalcDD gives each month days/365 of it.
    ''' </summary>
    Public OdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu As Decimal
    Public GodisnjaPotrebnaToplotaZaPripremuSTV As Decimal

    ''' <summary>
    ''' Set from TextBoxDD_Qgub; SubCalcDD does not read it.
    ''' </summary>
    Public DD_Qgub As Decimal
    ''' <summary>
    ''' Used with DD_PrisutnostTokomDana, the useful heated area and the month's heating days to
    ''' form the gains from people.
    ''' </summary>
    Public DD_DobiciOdLjudi As Decimal
    Public DD_PrisutnostTokomDana As Decimal

    ' Energies (kWh) of the balance, read by the property grids, charts and printouts.
    Public EnergijaTransmisije As Decimal
    Public EnergijaOdSolarnihDobitaka As Decimal
    Public EnergijaOdLjudskihDobitaka As Decimal
    Public EnergijaOdElektricnihUredjaja As Decimal
    Public QhV As Decimal
    Public QhL As Decimal
    Public QhFin As Decimal
    Public QhPrimarna As Decimal
    Public CO2h As Decimal
    Public Qw1 As Decimal
    Public QwPrim1 As Decimal
    Public QwTbl As Decimal
    Public QwTblPrim As Decimal
    Public QwFin As Decimal
    Public QwPrimarna As Decimal
    Public CO2w As Decimal
    Public EnergyNd As Decimal
    Public EnergySys As Decimal
    Public EnergyFin As Decimal
    Public EnergyPrimar As Decimal
    Public EnergyCO2 As Decimal
    ' Hot water: η.w follows the loss percentage (0 % gives 1), and the factors of its energy source.
    Public EtaW As Decimal = New Decimal(1)
    Public GubiciSistemaZaSTVprocenata As Decimal
    Public GubiciSistemaSTVAutoTransferBoolean As Boolean = False
    Public FcW As Decimal
    Public Fco2w As Decimal
    Public SelCO2STV As Decimal
    ' Internal gains: the values used (user input or building-type default) and the user inputs.
    Public PrisutnostReferentno As Decimal
    Public DobiciOdLjudiReferentno As Decimal
    Public DobiciOdElEnegrijePoJediniciPovrsineReferentno As Decimal
    Public OdavanjeToploteLjudiZaZadatuPovrsinu As Decimal
    Public InputDobiciOdavanjeToploteLjudiPoJediniciPovrsine As Decimal
    Public InputDobiciGodisnjaPotrosnjaElEnegrijePoJediniciPovrsine As Decimal
    Public InputToplotaPotrebnaZaPripremuSTVpoJediniciPovrsine As Decimal
    ' Geometry and ventilation zones.
    Public ZapreminaGrejanogProstoraMultyZone As Decimal
    Public SumaZapreminaZona As Decimal
    Public VentCode As String = ""
    Public VentSelRow As Integer
    Public VentSelCol As Integer
    ' Selected rows (1-based) of DataGridViewLV and of the element table DataGridView2.
    Public SelLV As Integer
    Public SelectedSklopTip As Integer
    Public SelectedSklopNum As Integer

    ''' <summary>
    ''' The names of the balance that stand for a value already kept under another name read and
    ''' write that value, so each is set where the code computes it and read where the code reads it.
    ''' </summary>
    Public Property QhNd() As Decimal
        Get
            Return EnergijaPotrebnaZaGrejanje
        End Get
        Set(ByVal value As Decimal)
            EnergijaPotrebnaZaGrejanje = value
        End Set
    End Property
    Public Property QhSys() As Decimal
        Get
            Return GubiciSistemaZaGrejanje
        End Get
        Set(ByVal value As Decimal)
            GubiciSistemaZaGrejanje = value
        End Set
    End Property
    Public Property EtaH() As Decimal
        Get
            Return EtaGrejanja
        End Get
        Set(ByVal value As Decimal)
            EtaGrejanja = value
        End Set
    End Property
    Public Property QwNd() As Decimal
        Get
            Return GodisnjaPotrebnaToplotaZaPripremuSTV
        End Get
        Set(ByVal value As Decimal)
            GodisnjaPotrebnaToplotaZaPripremuSTV = value
        End Set
    End Property
    Public Property QwSys() As Decimal
        Get
            Return GubiciSistemaZaSTV
        End Get
        Set(ByVal value As Decimal)
            GubiciSistemaZaSTV = value
        End Set
    End Property
    ''' <summary>The heated volume of the single zone is the one the geometry grid keeps.</summary>
    Public ReadOnly Property ZapreminaGrejanogProstoraSingleZone() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciE3.ZapreminaGrejanogProstora
        End Get
    End Property
    ''' <summary>The manually entered envelope area is kept in Rezerva1DecimalMatrix(1, 9).</summary>
    Public Property PovrsinaOmotacaManualInput() As Decimal
        Get
            Return MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9)
        End Get
        Set(ByVal value As Decimal)
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 9) = value
        End Set
    End Property

    Private Sub TextBoxDD_Ti_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDD_Ti.TextChanged
        ' SubConvertStringToNumber leaves its result in the shared FormNumeric.NumberFromString,
        ' so that value must be read right after the call. Each DD_ text box handler parses its
        ' text in this way, stores the number and recalculates the whole balance.
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        DD_Ti = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub
    Private Sub TextBoxDD_Te_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDD_Te.TextChanged
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        DD_Te = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub
    Private Sub TextBoxDD_Qgub_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDD_Qgub.TextChanged
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        DD_Qgub = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub
    Private Sub TextBoxDD_y_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDD_y.TextChanged
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        DD_y = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub
    Private Sub TextBoxDD_et_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDD_et.TextChanged
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        DD_et = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub
    Private Sub TextBoxDD_eb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDD_eb.TextChanged
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        DD_eb = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub
    ''' <summary>
    ''' Recomputes all twelve months from scratch on every call, so any handler can call it after
    ''' changing one input. Any run-time error jumps to Err_, which shows only the error number;
    ''' grid cells filled before the error keep their new values.
    ''' </summary>
    Sub SubCalcDD()
        On Error GoTo Err_
        Dim OblikParametra As Integer
        Dim Ti_Te As Decimal = 1
        Dim kor As Decimal
        If DD_useTBoolean = True Then
            If Ti_Te = 0 Then Exit Sub
            Ti_Te = DD_Ti - DD_Te
        Else
            Ti_Te = 1
        End If

        Dim Qt As Decimal
        Dim Qv As Decimal
        Dim Hvz As Decimal
        Dim DDHm As Decimal
        Dim KoeficijenatVentilacionog As Decimal
        Dim HDD As Decimal
        Dim br As Integer
        Dim SumaQt As Decimal
        Dim SumaQv As Decimal
        Dim SumaQg As Decimal
        Dim SumaQsol As Decimal
        Dim SumaQlj As Decimal
        Dim SumaQel As Decimal
        Dim SumaQdobici As Decimal
        Dim SumaQnd As Decimal

        ' With the correction on, every monthly loss is multiplied by the product of the three
        ' factors. For example, 0.9 × 1.1 × 1.0 gives kor = 0.99; with the correction off, kor =
        ' 1.
        If DD_useKorekcijuBoolean = True Then
            kor = 1 * DD_y * DD_et * DD_eb
        Else
            kor = 1
        End If

        Qt = 0
        KoeficijenatVentilacionog = 0

        ' Index 0 uses the coefficient of the heating zone and index 1 the sum over all zones.
        ' With any other index, including no selection, the coefficient stays 0.
        OblikParametra = ComboBoxNacinProracunaZapremina.SelectedIndex
        Select Case OblikParametra
            Case 0 ' PRIMENI ZONU GREJANJA
                KoeficijenatVentilacionog = KoeficijenatVentilacionogGubitka
            Case 1 ' PRIMENI  SVE ZONE
                KoeficijenatVentilacionog = SumaKoeficijenataVentilacionihGubitaka
        End Select
        Qt = KoeficijenatTransmisionogGubitkaUkupni + KoeficijenatVentilacionog
        Qt = Qt / 1000

        ' Must run before the monthly loop, because every solar, people and appliance gain below
        ' is multiplied by the FaktorIskoriscenjaDobitakaToplote it sets.
        Call FormL1.SubFaktorIskoriscenjaDobitakaToplote(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 4))

        DDHm = 20.0
        HDD = 0
        ' Column 0 holds the row captions and totals, and columns 1–12 hold the months. Row 1 must
        ' already hold each month's degree-days, because the loops read them from there.
        DataGridDD.ColumnCount = 13
        DataGridDD.RowCount = 20
        DataGridViewSolarniDobiciNew.RowCount = 20

        ' First pass: totals the degree-days into HDD before any month uses it, since the
        ' all-zones ventilation share needs the full year. Greenhouse gains come from row 12 of
        ' the solar grid and become 0 when that option is off.
        For br = 1 To 12
            HDD = HDD + DataGridDD.Item(br, 1).Value
            If (MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitakaStaklenik = True) Then
                DobiciOdStaklenika(br) = Val(DataGridViewSolarniDobiciNew.Item(br, 12).Value)
            Else
                DobiciOdStaklenika(br) = 0
            End If
        Next br
        HDD = HDD * 1
        For br = 1 To 12
            ' 24 hours times the coefficient times the month's degree-days, over 1000, times the
            ' correction kor (1 unless it is in use). For example, 24 × 250 × 400 / 1000 = 2400.
            DD_Qt(br) = 24 * KoeficijenatTransmisionogGubitkaUkupni * DataGridDD.Item(br, 1).Value / 1000 * kor
            DataGridDD.Rows.Item(DDredGubiciTransmisioni).DefaultCellStyle.ForeColor = Color.Magenta
            DataGridDD.Item(br, DDredGubiciTransmisioni).Value = Format(DD_Qt(br), "0.00")
            SumaQt = SumaQt + DD_Qt(br)
            Dim Hvz_DDHm_HDD As Decimal
            OblikParametra = ComboBoxNacinProracunaZapremina.SelectedIndex
            Select Case OblikParametra
                Case 0
                    ' Heating zone only: ventilation uses the same 24 × coefficient × degree-days
                    ' / 1000 form as transmission. For example, 24 × 80 × 400 / 1000 = 768.
                    Hvz = DataGridDD.Item(br, 1).Value
                    DD_Qv(br) = 24 * KoeficijenatVentilacionog * Hvz / 1000 * kor
                Case 1
                    Dim Hvz_celiObjekat As Decimal
                    Hvz_celiObjekat = DataGridDD.Item(br, 3).Value
                    DDHm = DataGridDD.Item(br, 1).Value
                    ' A month with zero degree-days gets no ventilation loss, which also avoids
                    ' dividing by zero.
                    If Not DDHm = 0 Then
                        Hvz_DDHm_HDD = HDD / DDHm
                        ' Equal to EnergijaVentilacijaZona × month DD / HDD. For example, 3000 kWh
                        ' with HDD = 3000 and a 600-degree-day month gives 3000 / (3000 / 600) =
                        ' 600 kWh.
                        Hvz = EnergijaVentilacijaZona / Hvz_DDHm_HDD
                    Else
                        Hvz = 0
                    End If

                    DD_Qv(br) = Hvz * kor
            End Select
            DataGridDD.Rows.Item(DDredGubiciVentilacioni).DefaultCellStyle.ForeColor = Color.Green
            DataGridDD.Item(br, DDredGubiciVentilacioni).Value = Format(DD_Qv(br), "0.00")
            SumaQv = SumaQv + DD_Qv(br)

            DD_Qg(br) = DD_Qt(br) + DD_Qv(br)
            DataGridDD.Rows.Item(DDredGubiciUkupni).DefaultCellStyle.ForeColor = Color.Blue
            DataGridDD.Item(br, DDredGubiciUkupni).Value = Format(DD_Qg(br), "0.00")
            SumaQg = SumaQg + DD_Qg(br)

            DataGridDD.Rows.Item(DDredDobiciSolarni).DefaultCellStyle.ForeColor = Color.Black
            Dim b2 As Color
            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaOdSolarnihDobitaka = True Then
                ' Monthly solar gains plus greenhouse gains, reduced by the utilization factor. A
                ' disabled gain source is shown as 0 in light gray rather than hidden.
                DD_Qsol(br) = (SumaSol(br) + DobiciOdStaklenika(br)) * FormL1.FaktorIskoriscenjaDobitakaToplote
                b2 = Color.Black
            Else
                DD_Qsol(br) = 0
                b2 = Color.LightGray
            End If
            DataGridDD.Rows.Item(DDredDobiciSolarni).DefaultCellStyle.ForeColor = b2
            DataGridDD.Item(br, DDredDobiciSolarni).Value = Format(DD_Qsol(br), "0.00")
            SumaQsol = SumaQsol + DD_Qsol(br)

            ' Setting the row count makes sure rows 0–11 exist before month br is read from row br
            ' - 1.
            FormGodisnjeTemperature.DataGridMonthTemperatures.RowCount = 13
            Dim dana As Integer
            dana = FormGodisnjeTemperature.DataGridMonthTemperatures.Item("ColDanaGrejanja", br - 1).Value

            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaDobitakaOdLjudi = True Then
                ' For example, inputs 3, 24 and 100 m² over 30 heating days give 3 × 24 × 100 × 30
                ' / 1000 = 216 before the utilization factor.
                DD_Qlj(br) = (DD_DobiciOdLjudi * DD_PrisutnostTokomDana * MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno * dana / 1000) * FormL1.FaktorIskoriscenjaDobitakaToplote
                b2 = Color.Black
            Else
                DD_Qlj(br) = 0
                b2 = Color.LightGray
            End If
            DataGridDD.Rows.Item(DDredDobiciOdLjudi).DefaultCellStyle.ForeColor = b2
            DataGridDD.Item(br, DDredDobiciOdLjudi).Value = Format(DD_Qlj(br), "0.00")
            SumaQlj = SumaQlj + DD_Qlj(br)

            If MDIParent1.PodaciAll.PodaciE3.UseEnergijaDobitakaOdElektricnihUredjaja = True Then
                ' For example, 3650 kWh a year over 30 heating days gives 3650 × 30 / 365 = 300
                ' before the utilization factor.
                DD_Qel(br) = OdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu * dana / 365 * FormL1.FaktorIskoriscenjaDobitakaToplote

                b2 = Color.Black
            Else
                DD_Qel(br) = 0
                b2 = Color.LightGray
            End If
            DataGridDD.Rows.Item(DDredDobiciOdElektricnih).DefaultCellStyle.ForeColor = b2

            DataGridDD.Item(br, DDredDobiciOdElektricnih).Value = Format(DD_Qel(br), "0.00")
            SumaQel = SumaQel + DD_Qel(br)

            ' Row 7 and SumaQdobici get the gains before the cap below. When gains are capped, the
            ' shown total gains can be higher than the gains actually subtracted.
            DD_Qdobici(br) = (DD_Qsol(br) + DD_Qlj(br) + DD_Qel(br))
            DataGridDD.Item(br, DDredDobiciUkupni).Value = Format(DD_Qdobici(br), "0.00")
            SumaQdobici = SumaQdobici + DD_Qdobici(br)

            ' These colors are overwritten after the loop with a white background and red text.
            DataGridDD.Rows.Item(DDredPotrebnaEnergija).DefaultCellStyle.BackColor = Color.Blue
            DataGridDD.Rows.Item(DDredPotrebnaEnergija).DefaultCellStyle.ForeColor = Color.White
            ' With the option on, gains cannot exceed losses, so the month's need is never
            ' negative. For example, losses 500 and gains 700 give a need of 0 instead of -200.
            If DD_IskljuciNegativneVrednostiBoolean = True Then
                If DD_Qdobici(br) > DD_Qg(br) Then DD_Qdobici(br) = DD_Qg(br)
            End If
            ' QH,nd:
            DD_Qnd(br) = DD_Qg(br) - DD_Qdobici(br)
            DataGridDD.Item(br, DDredPotrebnaEnergija).Value = Format(DD_Qnd(br), "0.00")
            SumaQnd = SumaQnd + DD_Qnd(br)

            ' Holds the running total during the loop; the final total is assigned again after the
            ' loop.
            DDenergijaPotrebnaZaGrejanje = SumaQnd
        Next br
        ' Row 1, column 0 shows the yearly degree-day total next to the monthly values.
        DataGridDD.Item(0, 1).Value = "HDD =" & Format(HDD, "0.00")

        DataGridDD.Rows.Item(DDredGubiciTransmisioni).DefaultCellStyle.ForeColor = Color.Magenta
        DataGridDD.Item(0, DDredGubiciTransmisioni).Value = "1. Qt=" & Format(SumaQt, "0.00")
        DataGridDD.Rows.Item(DDredGubiciVentilacioni).DefaultCellStyle.ForeColor = Color.Green
        DataGridDD.Item(0, DDredGubiciVentilacioni).Value = "2. Qv=" & Format(SumaQv, "0.00")

        DataGridDD.Rows.Item(DDredGubiciUkupni).DefaultCellStyle.ForeColor = Color.Blue
        DataGridDD.Item(0, DDredGubiciUkupni).Value = "3. Qt+Qv=" & Format(SumaQg, "0.00")
        DataGridDD.Item(0, DDredDobiciSolarni).Value = "4. Qsol=" & Format(SumaQsol, "0.00")
        DataGridDD.Item(0, DDredDobiciOdLjudi).Value = "5. Qp=" & Format(SumaQlj, "0.00")
        DataGridDD.Item(0, DDredDobiciOdElektricnih).Value = "6. Qel=" & Format(SumaQel, "0.00")
        ' red 7. 4+5+6
        DataGridDD.Rows.Item(DDredDobiciUkupni).DefaultCellStyle.ForeColor = Color.Orange
        DataGridDD.Item(0, DDredDobiciUkupni).Value = "7(4+5+6): Qgn=" & Format(SumaQdobici, "0.00")
        DataGridDD.Rows.Item(DDredPotrebnaEnergija).DefaultCellStyle.BackColor = Color.White
        DataGridDD.Rows.Item(DDredPotrebnaEnergija).DefaultCellStyle.ForeColor = Color.Red
        DataGridDD.Item(0, DDredPotrebnaEnergija).Value = "8(3-7): Qnd=" & Format(SumaQnd, "0.00")
        DDenergijaPotrebnaZaGrejanje = SumaQnd

        ' With no useful heated area, the per-m² value is set to 0 instead of dividing by zero.
        If (MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno > 0) Then
            DDenergijaPotrebnaZaGrejanjePoM2 = DDenergijaPotrebnaZaGrejanje / MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno
        Else
            DDenergijaPotrebnaZaGrejanjePoM2 = 0
        End If

        ' These two cells keep the yearly need and the per-m² need in the shared project data, so
        ' they persist after this form is closed.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 1) = DDenergijaPotrebnaZaGrejanje
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(7, 2) = DDenergijaPotrebnaZaGrejanjePoM2

        LabelDDenergijaPoM2.Text = Format(DDenergijaPotrebnaZaGrejanjePoM2, "0.00") & "kWh/m2"


        LabelEnergijaUkupna.Text = "Qh,nd = " & Format(DDenergijaPotrebnaZaGrejanje, "0.00") & " kWh"

        EnergijaUkupnaPoM2 = DDenergijaPotrebnaZaGrejanjePoM2
        LabelEnergijaUkupnaPoM2.Text = "Qh,an = " & Format(EnergijaUkupnaPoM2, "0.00") & " kWh/m²a"
        LabelQHnd.Text = Format(DDenergijaPotrebnaZaGrejanjePoM2, "0.00")
        ' The menu item repeats the per-m² label text, so the result is visible in the main
        ' window.
        MDIParent1.QhndToolStripMenuItem.Text = LabelEnergijaUkupnaPoM2.Text

        ' The energy class comes from the per-m² need and the building type in FormL1's class
        ' table.
        Call SubCalcEnergetskiRazred(FormL1.EnergetskiRazredTabela, MDIParent1.PodaciAll.PodaciL1.TipObjekta, DDenergijaPotrebnaZaGrejanjePoM2, 0)

        ' FormE2 is reloaded and repainted last, after every value above it uses has been updated.
        Call FormE2.SubLoadEnergyData()
        FormE2.PictureBox3.Refresh()
        Exit Sub
Err_:
        ' Err.Number is all that is shown; the labels and stored results keep their earlier
        ' values.
        MsgBox("ErrorSubCalcDD  " & Err.Number)
    End Sub

    ''' <summary>
    ''' Ti and Te are editable only while temperatures are in use. The Qgub unit label follows this
    ''' setting: kW with temperatures, kW/K without.
    ''' </summary>
    Private Sub CheckBoxUseT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseT.CheckedChanged
        DD_useTBoolean = CheckBoxUseT.Checked
        TextBoxDD_Te.Enabled = DD_useTBoolean
        TextBoxDD_Ti.Enabled = DD_useTBoolean
        If TextBoxDD_Ti.Enabled = True Then
            LabelDD_Qgub.Text = ("Qgub [kW]")
        Else
            LabelDD_Qgub.Text = ("Qgub [kW/K]")
        End If
        Call SubCalcDD()
    End Sub

    Private Sub CheckBoxUseKorekciju_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseKorekciju.CheckedChanged
        ' The three correction factors can be edited only while the correction is on, and
        ' SubCalcDD then multiplies them into kor.
        DD_useKorekcijuBoolean = CheckBoxUseKorekciju.Checked
        TextBoxDD_y.Enabled = DD_useKorekcijuBoolean
        TextBoxDD_et.Enabled = DD_useKorekcijuBoolean
        TextBoxDD_eb.Enabled = DD_useKorekcijuBoolean
        Call SubCalcDD()
    End Sub

    Private Sub CheckBoxUseRucniUnosQ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUseRucniUnosQ.CheckedChanged
        DD_useRucniUnosQBoolean = CheckBoxUseRucniUnosQ.Checked
        TextBoxDD_Qgub.Enabled = DD_useRucniUnosQBoolean
        ' Turning manual input off calls SubPrenosQhQv. Turning it on only enables the text box
        ' and does not recalculate.
        If DD_useRucniUnosQBoolean = False Then Call SubPrenosQhQv()
    End Sub

    Sub SubExpand()
        ' Fills the parent's height minus dY from the top. FormE2 is given the same height and top
        ' so the two forms stay aligned, and Me is brought forward last so it ends up in front.
        Me.Height = MDIParent1.Height - MDIParent1.dY
        Me.Top = 0
        FormE2.Height = Me.Height
        FormE2.Top = Me.Top
        FormE2.BringToFront()
        Me.BringToFront()
        Me.BringToFront()
    End Sub
    Sub SubColapse()
        ' Uses the lower half of the same area. For example, a parent height of 900 with dY = 100
        ' gives height 400 and top 400; odd values are rounded when assigned.
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.Top = (MDIParent1.Height - MDIParent1.dY) / 2
        FormE2.Height = Me.Height
        FormE2.Top = Me.Top
    End Sub

    Private Sub ButtonCalcHDD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcHDD.Click
        Call SubCalcDD()
    End Sub

    Private Sub TextBoxTkor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDD_Tkor.TextChanged
        Call FormNumeric.SubConvertStringToNumber(sender.text)
        ' Stores DD_Tkor and recalculates, like the other DD_ text boxes.
        DD_Tkor = FormNumeric.NumberFromString
        Call SubCalcDD()
    End Sub

    Sub SubZbirEnergija()
        ' The heating need, heating system losses, hot-water need and hot-water losses; through
        ' the properties above this equals QhNd + QhSys + QwNd + QwSys.
        ZbirEnergija = EnergijaPotrebnaZaGrejanje + GubiciSistemaZaGrejanje + GodisnjaPotrebnaToplotaZaPripremuSTV + GubiciSistemaZaSTV
    End Sub
    Private Sub LabelEnergijaUkupna_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelEnergijaUkupna.Paint
        ' Runs on every repaint of the label, so heating system losses are recomputed whenever the
        ' label is redrawn. This includes the repaint that follows when SubCalcDD changes the
        ' label's text.
        Call SubGubiciSistemZaGrejanje()
    End Sub

    Private Sub ButtonCopyToClipboard1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipboard1.Click
        ' GetClipboardContent gives Nothing when no cells are selected, and the clipboard is then
        ' left unchanged.
        Dim sadrzaj As DataObject = DataGridDD.GetClipboardContent()
        If sadrzaj IsNot Nothing Then Clipboard.SetDataObject(sadrzaj)
    End Sub

    Private Sub DataGridViewEnergetskiRazred_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEnergetskiRazred.CellContentClick
        ' Clicking a class cell or hovering over the class tab brings this form in front of
        ' FormE2.
        Me.BringToFront()
    End Sub
    Private Sub TabPageEnergetskiRazred_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageEnergetskiRazred.MouseHover
        Me.BringToFront()
    End Sub

    Public Sub ButtonDDgraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDDgraph.Click
        ' The chart form is shown first, then loaded with data, then refreshed so the new data is
        ' drawn.
        FormPicDD.Show()
        FormPicDD.BringToFront()
        Call FormPicDD.SubLoadData()
        FormPicDD.PictureBoxDD.Refresh()
    End Sub

    Private Sub DataGridDD_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridDD.CellContentClick

    End Sub

    Private Sub CheckBoxUkljuciNegativneVrednosti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxIskljuciNegativneVrednosti.CheckedChanged
        DD_IskljuciNegativneVrednostiBoolean = sender.checked
        ' Saved in the project data so the setting persists; the full energy calculation is then
        ' re-run.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1BooleanMatrix(4, 13) = DD_IskljuciNegativneVrednostiBoolean
        Call SubCalcEnergijaAll()
    End Sub
    Private Sub ComboBoxHvFormula_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHvFormula.SelectedIndexChanged

        HvFormula = ComboBoxHvFormula.SelectedIndex
        ' The index is stored as text in the string matrix.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(5, 1) = HvFormula
        ' The ventilation coefficient must be recomputed before the zone values and the primary
        ' and total energies that depend on it.
        Call SubKoeficijenatVentilacionogGubitka()
        Call SubHvZona()
        Call SubPotrosnjaPrimarneEnergije()
        Call SubPotrosnjaUkupneEnergije()
        ' During form loading the full recalculation is skipped; only the steps above run.
        If OnLoadBoolean = False Then Call SubCalcEnergijaAll()
    End Sub
End Class
