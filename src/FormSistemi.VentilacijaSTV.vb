' Computes ventilation and domestic hot water energy figures for each zone, plus the totals, and
' copies efficiency and energy-source choices from FormE5 into the selected heating row. Both
' calculation methods follow the same path: read each zone row, write defaults back into the grid,
' derive need, system loss, delivered, primary energy and CO2, and accumulate the form-level Suma
' fields. They then fill a totals row at index ZonesMaxDef, copy the totals into
' DataGridViewBilans, call SubCalculateDataGridViewBilans and refresh FormE2.PictureBoxSistemi.
' The Suma fields are shared form state, and each run resets its own group, so they hold only the
' latest pass.
Option Explicit On

Imports System.Math

Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates DataGridViewVentilacija. Each cell is parsed through FormNumeric, and an empty
    ''' cell counts as 0.
    ''' </summary>
    Public Sub SubCalculateDataGridViewVentilacija()
        ' While OnLoadBoolean is True, nothing is read from or written to any grid.
        If OnLoadBoolean = True Then Exit Sub
        ' The arrays are declared with upper bound ZonesMax, so index 0 is unused. Zone j lives in
        ' grid row j - 1, and the totals row is row ZonesMaxDef, so the grid needs at least
        ' ZonesMaxDef + 1 rows.
        Dim ZonesMax As Integer = ZonesMaxDef
        Dim InputPovrsinaZone(ZonesMax) As Decimal 'površina zone, št. 1
        Dim InputTetaVe(ZonesMax) As Decimal 'teta v zone, št. 2
        Dim InputTetaE(ZonesMax) As Decimal 'teta prot. zraka, št. 3
        Dim InputVreme(ZonesMax) As Decimal 'vreme, št. 4
        Dim InputProtok(ZonesMax) As Decimal 'protok, št. 5
        Dim InputEta(ZonesMax) As Decimal 'faktor rekup, št. 6
        Dim InputEmisijaCO2(ZonesMax) As Decimal
        Dim OutputHve(ZonesMax) As Decimal 'satna poteba topline
        Dim OutputQveNd(ZonesMax) As Decimal 'potrebna
        Dim OutputQveSys(ZonesMax) As Decimal 'sistema
        Dim OutputQve(ZonesMax) As Decimal
        Dim OutputFc(ZonesMax) As Decimal
        Dim OutputQvePrim(ZonesMax) As Decimal
        Dim OutputEmisijaCO2(ZonesMax) As Decimal
        ' Holds 0.33 and is used only as the factor that turns InputProtok into OutputHve. For
        ' example, a flow of 300 gives an Hve of 99.
        Dim ColumnWidthAll As Decimal = 33 / 100 'global ColumnWIdthAll

        'ALL variables reset
        SumaAreaVent = 0
        ' The loop only ever adds to these totals. Without this reset, each recalculation would
        ' pile onto the previous totals.
        SumaQveNd = 0
        SumaQveSys = 0
        SumaQve = 0
        SumaQvePrim = 0
        SumaQveCO2 = 0

        ' These scratch variables are reused for every column read in the loop, so each read must
        ' set all three before using them.
        Dim TempString As String = "", TempValue As Decimal = 0, TempColumn As String = ""

        For j As Integer = 1 To ZonesMax
            ' Input: ZONE POVRSINE STEPENI DANI-------------------------------------------------
            TempColumn = "ColumnVentPovrsinaZone"
            ' An empty cell skips conversion and yields 0, which then triggers the defaults for
            ' eta and Fc further down.
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                ' SubConvertStringToNumber leaves its result in FormNumeric.NumberFromString. The
                ' call must therefore come before the read on the next line.
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputPovrsinaZone(j) = TempValue
            '-------------------------
            TempColumn = "ColumnVentTetaVe"
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputTetaVe(j) = TempValue
            '-------------------------
            TempColumn = "ColumnVentTetaE"
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputTetaE(j) = TempValue
            '-------------------------
            TempColumn = "ColumnVentVreme"
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputVreme(j) = TempValue
            '-------------------------
            TempColumn = "ColumnVentProtok"
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputProtok(j) = TempValue
            '-------------------------
            TempColumn = "ColumnVentEta"
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputEta(j) = TempValue
            '-------------------------
            TempColumn = "ColumnVentSpecificnaEmisijaCO2"
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            InputEmisijaCO2(j) = TempValue
            'predefinisan faktor rekuperacije
            If InputEta(j) = 0 Then
                ' An eta of 0 becomes 1 and is written back to the grid so the default is visible.
                ' This also keeps the division in OutputQveSys away from zero, and an eta of 1
                ' gives a system loss of exactly 0. Any other value, negative ones included, is
                ' used as entered.
                InputEta(j) = 1
                DataGridViewVentilacija.Item("ColumnVentEta", j - 1).Value = InputEta(j)
            End If

            'predefinisana vrednost Fc----------------------------------------------------------------------------------------------------
            TempColumn = "ColumnVentFc"
            ' Fc is read here, after the CO2 factor, because a missing Fc also replaces the CO2
            ' factor.
            If DataGridViewVentilacija.Item(TempColumn, j - 1).Value <> Nothing Then
                TempString = DataGridViewVentilacija.Item(TempColumn, j - 1).Value.ToString
                Call FormNumeric.SubConvertStringToNumber(TempString)
                TempValue = FormNumeric.NumberFromString 'true value
            Else : TempValue = 0
            End If
            OutputFc(j) = TempValue
            ' An Fc of 0 triggers defaults chosen by FormIntro.PropisiSelected: 2 gives Fc 2.4 and
            ' CO2 0.49, and any other value gives 2.5 and 0.53. Any CO2 factor the user typed in
            ' that row is overwritten.
            If OutputFc(j) = 0 Then
                If FormIntro.PropisiSelected = 2 Then
                    OutputFc(j) = 2.4
                    InputEmisijaCO2(j) = 0.49
                Else
                    OutputFc(j) = 2.5
                    InputEmisijaCO2(j) = 0.53
                End If
                ' Writing both defaults back makes the next pass read a non-zero Fc. From then on,
                ' a CO2 value the user edits in that row is kept.
                DataGridViewVentilacija.Item("ColumnVentFc", j - 1).Value = OutputFc(j)
                DataGridViewVentilacija.Item("ColumnVentSpecificnaEmisijaCO2", j - 1).Value = InputEmisijaCO2(j)
            End If
            ' Output: ------------------------------------------------------------
            OutputHve(j) = InputProtok(j) * ColumnWidthAll '0,33
            ' W/K · K · h = Wh, divided by 1000 for kWh. Example: Hve 99, TetaVe 20, TetaE 0, Vreme
            ' 4000 gives QveNd = 99 * 20 * 4000 / 1000 = 7920 kWh.
            OutputQveNd(j) = OutputHve(j) * (InputTetaVe(j) - InputTetaE(j)) * InputVreme(j) / 1000
            ' Loss = Nd * (1 - eta) / eta, so Qve works out to Nd / eta. With eta 0.8: 7920 * 0.2
            ' / 0.8 = 1980, and Qve = 9900.
            OutputQveSys(j) = (OutputQveNd(j) * (1 - InputEta(j))) / InputEta(j)
            OutputQve(j) = OutputQveNd(j) + OutputQveSys(j)
            ' Example: 9900 * 2.5 = 24750 primary energy, and then 24750 * 0.53 = 13117.5 CO2.
            OutputQvePrim(j) = OutputQve(j) * OutputFc(j)
            OutputEmisijaCO2(j) = OutputQvePrim(j) * InputEmisijaCO2(j)
            ' ----------------------------------------------------------------------------
            DataGridViewVentilacija.Item("ColumnVentHve", j - 1).Value = Format(OutputHve(j), "0.00")
            DataGridViewVentilacija.Item("ColumnVentQveNd", j - 1).Value = Format(OutputQveNd(j), "0.00")
            DataGridViewVentilacija.Item("ColumnVentQveSys", j - 1).Value = Format(OutputQveSys(j), "0.00")
            DataGridViewVentilacija.Item("ColumnVentQve", j - 1).Value = Format(OutputQve(j), "0.00")
            ' Fc is rewritten as a two-decimal string, and the next pass parses that string. An Fc
            ' typed with more decimals is therefore rounded for good.
            DataGridViewVentilacija.Item("ColumnVentFc", j - 1).Value = Format(OutputFc(j), "0.00")
            DataGridViewVentilacija.Item("ColumnVentQvePrim", j - 1).Value = Format(OutputQvePrim(j), "0.00")
            DataGridViewVentilacija.Item("ColumnVentEmisijaCO2", j - 1).Value = Format(OutputEmisijaCO2(j), "0.00")
            'total
            SumaAreaVent = SumaAreaVent + InputPovrsinaZone(j)
            ' The totals add the unrounded values, so the totals row can differ by a cent or so
            ' from the sum of the displayed row figures.
            SumaQveNd = SumaQveNd + OutputQveNd(j)
            SumaQveSys = SumaQveSys + OutputQveSys(j)
            SumaQve = SumaQve + OutputQve(j)
            SumaQvePrim = SumaQvePrim + OutputQvePrim(j)
            SumaQveCO2 = SumaQveCO2 + OutputEmisijaCO2(j)
        Next
        ' Total
        DataGridViewVentilacija.Item("ColumnVentPovrsinaZone", ZonesMaxDef).Value = Format(SumaAreaVent, "0.00")
        ' The totals row sits right after the last zone row (ZonesMaxDef - 1). Only the area and
        ' result columns are totalled; the other input columns of that row are left untouched.
        DataGridViewVentilacija.Item("ColumnVentQveNd", ZonesMaxDef).Value = Format(SumaQveNd, "0.00")
        DataGridViewVentilacija.Item("ColumnVentQveSys", ZonesMaxDef).Value = Format(SumaQveSys, "0.00")
        DataGridViewVentilacija.Item("ColumnVentQve", ZonesMaxDef).Value = Format(SumaQve, "0.00")
        DataGridViewVentilacija.Item("ColumnVentQvePrim", ZonesMaxDef).Value = Format(SumaQvePrim, "0.00")
        DataGridViewVentilacija.Item("ColumnVentEmisijaCO2", ZonesMaxDef).Value = Format(SumaQveCO2, "0.00")
        'Bilans
        DataGridViewBilans.Item("ColumnAutoSum", BilansRowVentilacija).Value = Format(SumaQve, "0.00")
        ' The balance row BilansRowVentilacija receives delivered, need, system, primary and CO2
        ' totals in the same five columns the hot water method uses.
        DataGridViewBilans.Item("ColumnAutoNd", BilansRowVentilacija).Value = Format(SumaQveNd, "0.00")
        DataGridViewBilans.Item("ColumnAutoSys", BilansRowVentilacija).Value = Format(SumaQveSys, "0.00")
        DataGridViewBilans.Item("ColumnAutoPrim", BilansRowVentilacija).Value = Format(SumaQvePrim, "0.00")
        DataGridViewBilans.Item("ColumnBilansAutoCO2", BilansRowVentilacija).Value = Format(SumaQveCO2, "0.00")
        ' This call must come after the balance cells are written so it sees the new totals. The
        ' picture is refreshed last so it reflects the updated balance.
        Call SubCalculateDataGridViewBilans() ' Call form gridWiew subroutine  
        FormE2.PictureBoxSistemi.Refresh()
    End Sub '----------------------------------------------------

    ''' <summary>
    ''' Recalculates DataGridViewSTV. Unlike the ventilation method, cells are read with Val, which
    ''' accepts only a period as the decimal separator and stops at the first other character, so
    ''' "12,5" reads as 12.
    ''' </summary>
    Public Sub SubCalculateDataGridViewSTV()
        If OnLoadBoolean = True Then Exit Sub
        Dim ZonesMax As Integer = ZonesMaxDef
        Dim InputPovrsinaZone(ZonesMax) As Decimal
        Dim CaseNacinProracuna(ZonesMax) As Integer
        Dim InputPotrosnjaPom2(ZonesMax) As Decimal
        Dim InputPovrsina(ZonesMax) As Decimal
        Dim InputKolicina(ZonesMax) As Decimal
        Dim InputTetaOut(ZonesMax) As Decimal
        Dim InputTetaIn(ZonesMax) As Decimal
        Dim InputEtaW(ZonesMax) As Decimal
        Dim InputFaktorKonverzije(ZonesMax) As Decimal
        Dim InputEmisijaCO2(ZonesMax) As Decimal

        ' OutputUnitConsumption is used only in case 0 below. Example: quantity 1000, outlet 55,
        ' inlet 10 gives 4.182 * 1000 * 45 * 0.278 = 52316.82.
        Dim OutputUnitConsumption As Decimal = 0.278
        Dim MasterConsumptionP0 As Decimal = 4.182 ' kj/kg*K, Specifični toplotni kapacitet vode (kJ/kgK)
        Dim OutputQwNd(ZonesMax) As Decimal
        Dim OutputSysW(ZonesMax) As Decimal
        Dim OutputQw(ZonesMax) As Decimal
        Dim OutputQwPrim(ZonesMax) As Decimal
        Dim OutputEmisijaCO2(ZonesMax) As Decimal

        'ALL variables reset
        SumaAreaSTV = 0
        SumaQwNd = 0
        SumaQw = 0
        SumaSysW = 0
        SumaQwPrim = 0
        SumaQwCO2 = 0

        For j As Integer = 1 To ZonesMax
            '-----------------------------------------------
            InputPovrsinaZone(j) = Val(DataGridViewSTV.Item("ColumnSTVpovrsina", j - 1).Value)
            ' Case 0 uses quantity and temperatures, and case 1 uses consumption per m² times
            ' area. Any other value leaves OutputQwNd(j) at 0, because the local arrays start at 0
            ' on every call, so that row yields all zeros.
            CaseNacinProracuna(j) = CInt(Val(DataGridViewSTV.Item("ColumnSTVnacinProracunaCase", j - 1).Value))
            InputPotrosnjaPom2(j) = Val(DataGridViewSTV.Item("ColumnSTVinputPotrosnjaPom2", j - 1).Value)
            InputPovrsina(j) = Val(DataGridViewSTV.Item("ColumnSTVpovrsina", j - 1).Value)
            InputKolicina(j) = Val(DataGridViewSTV.Item("ColumnSTVpotrebnaKolicina", j - 1).Value)
            InputTetaOut(j) = Val(DataGridViewSTV.Item("ColumnSTVtetaOut", j - 1).Value)
            InputTetaIn(j) = Val(DataGridViewSTV.Item("ColumnSTVtetaIn", j - 1).Value)
            InputEtaW(j) = Val(DataGridViewSTV.Item("ColumnSTVetaW", j - 1).Value)
            'predefinisana vrednost eta---------------------------
            If InputEtaW(j) = 0 Then
                ' The default mirrors the ventilation eta: 0 becomes 1, is written back, and
                ' avoids dividing by zero in OutputSysW.
                InputEtaW(j) = 1
                DataGridViewSTV.Item("ColumnSTVetaW", j - 1).Value = InputEtaW(j)
            End If
            ' The conversion and CO2 factors get no defaults here. A blank cell gives 0, which
            ' zeroes the primary energy and CO2 for that row.
            InputFaktorKonverzije(j) = Val(DataGridViewSTV.Item("ColumnSTVfaktorKonverzije", j - 1).Value)
            InputEmisijaCO2(j) = Val(DataGridViewSTV.Item("ColumnSTVSpecificnaEmisijaCO2", j - 1).Value)
            If CaseNacinProracuna(j) = 0 Then
                OutputQwNd(j) = MasterConsumptionP0 * InputKolicina(j) * (InputTetaOut(j) - InputTetaIn(j)) * OutputUnitConsumption
            End If
            'local unit consumption
            If CaseNacinProracuna(j) = 1 Then
                OutputQwNd(j) = InputPotrosnjaPom2(j) * InputPovrsina(j)
            End If
            ' Example for case 1: 20 × 100 m² = 2000 need. With eta 0.8, the loss is 2000 * 0.2 /
            ' 0.8 = 500 and Qw is 2500. A factor of 2.5 then gives 6250 primary energy.
            OutputSysW(j) = (OutputQwNd(j) * (1 - InputEtaW(j))) / InputEtaW(j)
            OutputQw(j) = OutputQwNd(j) + OutputSysW(j)
            OutputQwPrim(j) = OutputQw(j) * InputFaktorKonverzije(j)
            OutputEmisijaCO2(j) = InputEmisijaCO2(j) * OutputQwPrim(j)

            DataGridViewSTV.Item("ColumnSTVQwNd", j - 1).Value = Format(OutputQwNd(j), "0.00")
            DataGridViewSTV.Item("ColumnSTVsysW", j - 1).Value = Format(OutputSysW(j), "0.00")
            DataGridViewSTV.Item("ColumnSTVQw", j - 1).Value = Format(OutputQw(j), "0.00")
            DataGridViewSTV.Item("ColumnSTVprimarnaEnergija", j - 1).Value = Format(OutputQwPrim(j), "0.00")
            DataGridViewSTV.Item("ColumnSTVEmisijaCO2", j - 1).Value = Format(OutputEmisijaCO2(j), "0.00")
            'total
            SumaAreaSTV = SumaAreaSTV + InputPovrsinaZone(j)
            SumaQwNd = SumaQwNd + OutputQwNd(j)
            SumaSysW = SumaSysW + OutputSysW(j)
            SumaQw = SumaQw + OutputQw(j)
            SumaQwPrim = SumaQwPrim + OutputQwPrim(j)
            SumaQwCO2 = SumaQwCO2 + OutputEmisijaCO2(j)
        Next
        ' The totals row is filled in the same way as in ventilation: it sits at index ZonesMaxDef
        ' and contains only the area and result columns.
        DataGridViewSTV.Item("ColumnSTVpovrsina", ZonesMaxDef).Value = Format(SumaAreaSTV, "0.00")
        DataGridViewSTV.Item("ColumnSTVQwNd", ZonesMaxDef).Value = Format(SumaQwNd, "0.00")
        DataGridViewSTV.Item("ColumnSTVsysW", ZonesMaxDef).Value = Format(SumaSysW, "0.00")
        DataGridViewSTV.Item("ColumnSTVQw", ZonesMaxDef).Value = Format(SumaQw, "0.00")
        DataGridViewSTV.Item("ColumnSTVprimarnaEnergija", ZonesMaxDef).Value = Format(SumaQwPrim, "0.00")
        DataGridViewSTV.Item("ColumnSTVEmisijaCO2", ZonesMaxDef).Value = Format(SumaQwCO2, "0.00")
        'Bilans
        DataGridViewBilans.Item("ColumnAutoSum", BilansRowSTV).Value = Format(SumaQw, "0.00")
        ' The BilansRowSTV row gets the same five columns as the ventilation row, so
        ' SubCalculateDataGridViewBilans combines both sections in one layout.
        DataGridViewBilans.Item("ColumnAutoSys", BilansRowSTV).Value = Format(SumaSysW, "0.00")
        DataGridViewBilans.Item("ColumnAutoNd", BilansRowSTV).Value = Format(SumaQwNd, "0.00")
        DataGridViewBilans.Item("ColumnAutoPrim", BilansRowSTV).Value = Format(SumaQwPrim, "0.00")
        DataGridViewBilans.Item("ColumnBilansAutoCO2", BilansRowSTV).Value = Format(SumaQwCO2, "0.00")

        ' As in ventilation, the balance is recalculated only after both balance rows hold current
        ' values, and the picture is refreshed afterwards.
        Call SubCalculateDataGridViewBilans() ' Call form gridWiew subroutine  
        FormE2.PictureBoxSistemi.Refresh()
    End Sub '----------------------------------------------------

    ''' <summary>
    ''' Fills the heating row at GridGrejanjeSelRow with efficiencies taken from FormE5 and from row
    ''' 6 of Rezerva1DecimalMatrix. GridGrejanjeSelRow must already point at the intended row.
    ''' </summary>
    Public Sub SubImportEta()
        DataGridViewGrejanje.Item("ColumnEta", GridGrejanjeSelRow).Value = FormE5.EtaGrejanja
        ' CodeEta is a form-level field, cleared here and rebuilt below, so it holds only the
        ' latest code.
        CodeEta = ""
        'generatetion efficiency
        Dim ConstructionCodeEG As Integer = Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 1)) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje
        ' Columns 1, 4, 6, 7 and 8 are converted to Int32 codes. Convert.ToInt32 rounds a Decimal
        ' to the nearest integer, with halves going to the even neighbour.
        Dim GenerationCodeEG As Integer = Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 4)) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje
        Dim ZoneTemperatureEG, UnitControlEG As Integer
        ZoneTemperatureEG = Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 6)) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje  
        UnitControlEG = Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 7)) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje  
        Dim AdjustmentCodeEG As Integer = Convert.ToInt32(MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 8)) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje  
        ' Columns 5 and 9 are copied as Decimal efficiencies without conversion.
        Dim GenerationEtaEG As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 5) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje  
        Dim DistributionEtaCG As Decimal = MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(6, 9) '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje  
        'generate control eta
        Dim EtaController As Decimal = FormE5.EtaSistemaRegulacije '- E Građevinski, T Tehnološki, V - ventilacija, C - Hlađenje, H -Grejanje  
        ' The five integers are joined as text with no separator. For example, codes 1, 2, 3, 1
        ' and 2 give "12312".
        CodeEta = ConstructionCodeEG & GenerationCodeEG & ZoneTemperatureEG & UnitControlEG & AdjustmentCodeEG
        DataGridViewGrejanje.Item("ColumnCodeEta", GridGrejanjeSelRow).Value = CodeEta
        DataGridViewGrejanje.Item("ColumnEtaK", GridGrejanjeSelRow).Value = GenerationEtaEG
        DataGridViewGrejanje.Item("ColumnEtaC", GridGrejanjeSelRow).Value = DistributionEtaCG
        DataGridViewGrejanje.Item("ColumnEtaR", GridGrejanjeSelRow).Value = EtaController
    End Sub

    ''' <summary>
    ''' Stores both the energy source id and its displayed name from FormE5 in the selected heating
    ''' row, so the row keeps the value and the label together.
    ''' </summary>
    Public Sub SubImportEnergent()
        DataGridViewGrejanje.Item("ColumnEnergentID", GridGrejanjeSelRow).Value = FormE5.SelEnergent
        DataGridViewGrejanje.Item("ColumnEnergent", GridGrejanjeSelRow).Value = FormE5.ComboBoxEnergent.Text
    End Sub

End Class
