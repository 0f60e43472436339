' Handles the photovoltaic, STV, heating, ventilation and daylight panels of the form, mostly by
' moving values between grid rows and combo boxes. The Find methods copy a selected row's stored
' case numbers into the combo boxes, and the Transfer methods write the combo choices back into
' that row as a case number and display text, then recalculate. The selected-row fields
' (GridFotonaponskiSelRow, GridSTVselRow and others) must be set before these methods run; the
' photovoltaic click handler sets its own. SubCalculateDataGridViewFotonaponski turns each
' photovoltaic row into monthly energy, losses, final and primary energy and CO2, fills the totals
' row, copies the totals into the balance grid and recalculates it.
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class FormSistemi
    Inherits Form

    ''' <summary>
    ''' Maps the trackbar's integer position to one decimal place, so position 25 shows and stores
    ''' 2.5. The grid row and derived results change only while OsvetljenjeAutoSlide is True.
    ''' </summary>
    Private Sub TrackBarOsvetljenjeFd_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarOsvetljenjeFd.Scroll

        ' Integer / Integer gives a Double in VB, and it is converted to text implicitly when
        ' assigned to Text.
        LabelOsvetljenjeFd.Text = TrackBarOsvetljenjeFd.Value / 10
        OsvetljenjeFdVal = TrackBarOsvetljenjeFd.Value / 10
        ' With auto-slide off, only the label and OsvetljenjeFdVal change, and the row at
        ' GridOsvetljenjeSelectedRow keeps its old factor.
        If OsvetljenjeAutoSlide = False Then Exit Sub
        DataGridViewOsvetljenje.Item("ColFaktorDnevnogSvetla", GridOsvetljenjeSelectedRow).Value = OsvetljenjeFdVal
        ' Recalculate first so the generated code reflects the new factor.
        SubCalculateDataGridViewOsvetljenje()
        SubWriteCodeOsvetljenje()

    End Sub

    Private Sub ComboBoxFotonaponskiTipCelije_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFotonaponskiTipCelije.SelectedIndexChanged

        ' Stores the case number as SelectedIndex + 1 (first item = case 1).
        ' SubFotonaponskiFindSelected subtracts 1 again, so both must keep the same offset. With
        ' no selection, -1 becomes case 0.
        FotonaponskiTipCelijeSelectedCase = sender.SelectedIndex + 1

    End Sub

    ''' <summary>
    ''' Writes the four current photovoltaic selections into the row at GridFotonaponskiSelRow. Each
    ''' choice is stored twice: the numeric case, which the calculation reads, and its text, looked
    ''' up in the language column FormIntro.Jezik. The tilt text lookup has no language index.
    ''' </summary>
    Public Sub SubFotonaponskiTransferSelected()
        Dim IndexRed As Integer = GridFotonaponskiSelRow

        DataGridViewFotonaponski.Item("FotonaponskiColCaseTipCelije", IndexRed).Value = FotonaponskiTipCelijeSelectedCase
        DataGridViewFotonaponski.Item("FotonaponskiColTipCelije", IndexRed).Value = FotonaponskiTipCelije(FotonaponskiTipCelijeSelectedCase, FormIntro.Jezik)

        DataGridViewFotonaponski.Item("FotonaponskiColCaseNacinUgradnje", IndexRed).Value = FotonaponskiNacinUgradnjeSelectedCase
        DataGridViewFotonaponski.Item("FotonaponskiColNacinUgradnje", IndexRed).Value = FotonaponskiNacinUgradnje(FotonaponskiNacinUgradnjeSelectedCase, FormIntro.Jezik)

        DataGridViewFotonaponski.Item("FotonaponskiColCaseOrijentacija", IndexRed).Value = FotonaponskiOrijentacijaSelectedCase
        DataGridViewFotonaponski.Item("FotonaponskiColOrijentacija", IndexRed).Value = FotonaponskiOrijentacija(FotonaponskiOrijentacijaSelectedCase, FormIntro.Jezik)

        DataGridViewFotonaponski.Item("FotonaponskiColCaseNagib", IndexRed).Value = FotonaponskiNagibSelectedCase
        DataGridViewFotonaponski.Item("FotonaponskiColNagib", IndexRed).Value = FotonaponskiNagib(FotonaponskiNagibSelectedCase)

        ' Runs only after all four case columns are written, so the recalculation reads the row's
        ' new mounting, orientation and tilt cases.
        SubCalculateDataGridViewFotonaponski()
        PictureBoxFotonaponski.Refresh()
    End Sub

    ''' <summary>
    ''' Stores each STV choice as its numeric case from the STV fields and as the combo's current
    ''' Text. Afterwards the code is regenerated, the grid recalculated and SubSTVupdate called, in
    ''' that order.
    ''' </summary>
    Public Sub SubSTVtransferSelected()
        Dim IndexRed As Integer = GridSTVselRow

        DataGridViewSTV.Item("ColumnSTVnacinProracunaCase", IndexRed).Value = STVnacinProracuna
        DataGridViewSTV.Item("ColumnSTVNacinProracuna", IndexRed).Value = ComboBoxSTVnacinProracuna.Text

        DataGridViewSTV.Item("ColumnSTVtipSistemaCase", IndexRed).Value = STVtipSistema
        DataGridViewSTV.Item("ColumnSTVsistem", IndexRed).Value = ComboBoxSTVtipSistema.Text

        DataGridViewSTV.Item("ColumnSTVtipEnergentaCase", IndexRed).Value = STVenergent
        DataGridViewSTV.Item("ColumnSTVenergent", IndexRed).Value = ComboBoxSTVenergent.Text

        ' The conversion factor and the specific CO2 emission below are copied from fields and are
        ' not taken from a combo box.
        DataGridViewSTV.Item("ColumnSTVfaktorKonverzije", IndexRed).Value = STVfaktorKonverzije

        DataGridViewSTV.Item("ColumnSTVnamenaProstoraCase", IndexRed).Value = STVnamenaProstora
        DataGridViewSTV.Item("ColumnSTVnamenaProstora", IndexRed).Value = ComboBoxSTVnamenaProstora.Text
        DataGridViewSTV.Item("ColumnSTVinputPotrosnjaPom2", IndexRed).Value = STVpotrosnjaPremaNameniProstora

        DataGridViewSTV.Item("ColumnSTVSpecificnaEmisijaCO2", IndexRed).Value = STVspecificnaEmisijaCO2

        SubWriteCodeSTV()
        SubCalculateDataGridViewSTV()
        SubSTVupdate()
    End Sub

    ''' <summary>
    ''' Loads the heating row's stored energy-source ID into GrejanjeEnergent and uses it directly
    ''' as the combo index, with no offset. A negative selected row returns before the combo is
    ''' shown. Val turns an empty cell into 0, which selects the first item.
    ''' </summary>
    Public Sub SubGrejanjeFindSelected()
        Dim IndexRedSelected As Integer

        ' findEnergent combo
        IndexRedSelected = GridGrejanjeSelRow
        If GridGrejanjeSelRow < 0 Then Exit Sub

        ComboBoxEnergent.Visible = True
        GrejanjeEnergent = Val(DataGridViewGrejanje.Item("ColumnEnergentID", IndexRedSelected).Value)
        ComboBoxEnergent.SelectedIndex = GrejanjeEnergent

    End Sub

    ''' <summary>
    ''' Loads the selected ventilation row into the combo box and the VentilacijaProtok, TetaVe,
    ''' TetaE, Vreme and Eta fields. Val turns empty or non-numeric cells into 0. The energy-source
    ''' ID is used directly as a 0-based combo index.
    ''' </summary>
    Public Sub SubVentFindSelected()
        Dim IndexRedSelected As Integer

        ' findEnergent combo
        IndexRedSelected = GridVentilacijaSelRow

        VentilacijaEnergent = Val(DataGridViewVentilacija.Item("ColumnVentEnergentID", IndexRedSelected).Value)
        ComboBoxVentEnergent.SelectedIndex = VentilacijaEnergent

        VentilacijaProtok = Val(DataGridViewVentilacija.Item("ColumnVentProtok", IndexRedSelected).Value)
        VentilacijaTetaVe = Val(DataGridViewVentilacija.Item("ColumnVentTetaVe", IndexRedSelected).Value)
        VentilacijaTetaE = Val(DataGridViewVentilacija.Item("ColumnVentTetaE", IndexRedSelected).Value)
        VentilacijaVreme = Val(DataGridViewVentilacija.Item("ColumnVentVreme", IndexRedSelected).Value)
        VentilacijaEta = Val(DataGridViewVentilacija.Item("ColumnVentEta", IndexRedSelected).Value)
    End Sub

    ''' <summary>
    ''' Loads the STV row's four stored cases into their combo boxes without any offset. It exits
    ''' when no row is selected (index below 0).
    ''' </summary>
    Public Sub SubSTVfindSelected()
        Dim IndexRedSelected As Integer = GridSTVselRow

        If IndexRedSelected < 0 Then Exit Sub

        STVnacinProracuna = Val(DataGridViewSTV.Item("ColumnSTVnacinProracunaCase", IndexRedSelected).Value)
        ComboBoxSTVnacinProracuna.SelectedIndex = STVnacinProracuna

        STVtipSistema = Val(DataGridViewSTV.Item("ColumnSTVtipSistemaCase", IndexRedSelected).Value)
        ComboBoxSTVtipSistema.SelectedIndex = STVtipSistema
        STVenergent = Val(DataGridViewSTV.Item("ColumnSTVtipEnergentaCase", IndexRedSelected).Value)
        ComboBoxSTVenergent.SelectedIndex = STVenergent

        STVnamenaProstora = Val(DataGridViewSTV.Item("ColumnSTVnamenaProstoraCase", IndexRedSelected).Value)
        ComboBoxSTVnamenaProstora.SelectedIndex = STVnamenaProstora
        ' Called after the combo is set, with the space-use case just read, so the consumption
        ' that depends on space use matches the row.
        SubFindSTVpremaNameniProstora(STVnamenaProstora)
    End Sub

    ''' <summary>
    ''' Reverses SubFotonaponskiTransferSelected: each stored 1-based case becomes a combo index by
    ''' subtracting 1, so a cell holding 3 selects the third item. An empty cell gives Val 0 and
    ''' index -1, which leaves that combo with no selection.
    ''' </summary>
    Public Sub SubFotonaponskiFindSelected()
        Dim RedSelected As Integer = GridFotonaponskiSelRow

        FotonaponskiTipCelijeSelectedCase = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseTipCelije", RedSelected).Value)
        ComboBoxFotonaponskiTipCelije.SelectedIndex = FotonaponskiTipCelijeSelectedCase - 1

        FotonaponskiNacinUgradnjeSelectedCase = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseNacinUgradnje", RedSelected).Value)
        ComboBoxFotonaponskiNacinUgradnje.SelectedIndex = FotonaponskiNacinUgradnjeSelectedCase - 1

        FotonaponskiOrijentacijaSelectedCase = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseOrijentacija", RedSelected).Value)
        ComboBoxFotonaponskiOrijentacija.SelectedIndex = FotonaponskiOrijentacijaSelectedCase - 1

        FotonaponskiNagibSelectedCase = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseNagib", RedSelected).Value)
        ComboBoxFotonaponskiNagib.SelectedIndex = FotonaponskiNagibSelectedCase - 1

    End Sub

    ''' <summary>
    ''' Commits the combo selections to the row last clicked in the photovoltaic grid.
    ''' </summary>
    Private Sub ButtonFotonaponskiOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFotonaponskiOK.Click

        SubFotonaponskiTransferSelected()

    End Sub

    ''' <summary>
    ''' Chooses one set of twelve monthly values by the exact PVtag string. Each literal is divided
    ''' by 100, so 418 / 100 stores 4.18 in month 1. Months use indexes 1 to 12 and index 0 stays 0.
    ''' A tag that matches no Case leaves every month at 0.
    ''' </summary>
    Public Sub SubFotonaponskiDataNew()
        Dim FotonaponskiEnergijaNEW(12) As Decimal
        Select Case PVtag
            Case "SL_MS_2_SE_0"
                FotonaponskiEnergijaNEW(1) = 418 / 100
                FotonaponskiEnergijaNEW(2) = 669 / 100
                FotonaponskiEnergijaNEW(3) = 1096 / 100
                FotonaponskiEnergijaNEW(4) = 1453 / 100
                FotonaponskiEnergijaNEW(5) = 1911 / 100
                FotonaponskiEnergijaNEW(6) = 2019 / 100
                FotonaponskiEnergijaNEW(7) = 2283 / 100
                FotonaponskiEnergijaNEW(8) = 1863 / 100
                FotonaponskiEnergijaNEW(9) = 1281 / 100
                FotonaponskiEnergijaNEW(10) = 809 / 100
                FotonaponskiEnergijaNEW(11) = 453 / 100
                FotonaponskiEnergijaNEW(12) = 329 / 100
            Case "SL_MS_2_SE_15"
                FotonaponskiEnergijaNEW(1) = 476 / 100
                FotonaponskiEnergijaNEW(2) = 734 / 100
                FotonaponskiEnergijaNEW(3) = 1155 / 100
                FotonaponskiEnergijaNEW(4) = 1462 / 100
                FotonaponskiEnergijaNEW(5) = 1895 / 100
                FotonaponskiEnergijaNEW(6) = 1957 / 100
                FotonaponskiEnergijaNEW(7) = 2236 / 100
                FotonaponskiEnergijaNEW(8) = 1878 / 100
                FotonaponskiEnergijaNEW(9) = 1322 / 100
                FotonaponskiEnergijaNEW(10) = 854 / 100
                FotonaponskiEnergijaNEW(11) = 492 / 100
                FotonaponskiEnergijaNEW(12) = 371 / 100
            Case "SL_MS_2_SE_30"
                FotonaponskiEnergijaNEW(1) = 517 / 100
                FotonaponskiEnergijaNEW(2) = 775 / 100
                FotonaponskiEnergijaNEW(3) = 1173 / 100
                FotonaponskiEnergijaNEW(4) = 1427 / 100
                FotonaponskiEnergijaNEW(5) = 1814 / 100
                FotonaponskiEnergijaNEW(6) = 1833 / 100
                FotonaponskiEnergijaNEW(7) = 2108 / 100
                FotonaponskiEnergijaNEW(8) = 1819 / 100
                FotonaponskiEnergijaNEW(9) = 1314 / 100
                FotonaponskiEnergijaNEW(10) = 871 / 100
                FotonaponskiEnergijaNEW(11) = 516 / 100
                FotonaponskiEnergijaNEW(12) = 402 / 100
            Case "SL_MS_2_SE_45"
                FotonaponskiEnergijaNEW(1) = 536 / 100
                FotonaponskiEnergijaNEW(2) = 781 / 100
                FotonaponskiEnergijaNEW(3) = 1150 / 100
                FotonaponskiEnergijaNEW(4) = 1344 / 100
                FotonaponskiEnergijaNEW(5) = 1670 / 100
                FotonaponskiEnergijaNEW(6) = 1655 / 100
                FotonaponskiEnergijaNEW(7) = 1910 / 100
                FotonaponskiEnergijaNEW(8) = 1693 / 100
                FotonaponskiEnergijaNEW(9) = 1257 / 100
                FotonaponskiEnergijaNEW(10) = 856 / 100
                FotonaponskiEnergijaNEW(11) = 523 / 100
                FotonaponskiEnergijaNEW(12) = 417 / 100
            Case "SL_MS_2_SE_60"
                FotonaponskiEnergijaNEW(1) = 531 / 100
                FotonaponskiEnergijaNEW(2) = 750 / 100
                FotonaponskiEnergijaNEW(3) = 1073 / 100
                FotonaponskiEnergijaNEW(4) = 1212 / 100
                FotonaponskiEnergijaNEW(5) = 1470 / 100
                FotonaponskiEnergijaNEW(6) = 1430 / 100
                FotonaponskiEnergijaNEW(7) = 1651 / 100
                FotonaponskiEnergijaNEW(8) = 1502 / 100
                FotonaponskiEnergijaNEW(9) = 1149 / 100
                FotonaponskiEnergijaNEW(10) = 806 / 100
                FotonaponskiEnergijaNEW(11) = 509 / 100
                FotonaponskiEnergijaNEW(12) = 415 / 100
            Case "SL_MS_2_SE_75"
                FotonaponskiEnergijaNEW(1) = 501 / 100
                FotonaponskiEnergijaNEW(2) = 690 / 100
                FotonaponskiEnergijaNEW(3) = 960 / 100
                FotonaponskiEnergijaNEW(4) = 1047 / 100
                FotonaponskiEnergijaNEW(5) = 1227 / 100
                FotonaponskiEnergijaNEW(6) = 1173 / 100
                FotonaponskiEnergijaNEW(7) = 1346 / 100
                FotonaponskiEnergijaNEW(8) = 1266 / 100
                FotonaponskiEnergijaNEW(9) = 1001 / 100
                FotonaponskiEnergijaNEW(10) = 727 / 100
                FotonaponskiEnergijaNEW(11) = 475 / 100
                FotonaponskiEnergijaNEW(12) = 394 / 100
            Case "SL_MS_2_SE_90"
                FotonaponskiEnergijaNEW(1) = 449 / 100
                FotonaponskiEnergijaNEW(2) = 596 / 100
                FotonaponskiEnergijaNEW(3) = 803 / 100
                FotonaponskiEnergijaNEW(4) = 851 / 100
                FotonaponskiEnergijaNEW(5) = 957 / 100
                FotonaponskiEnergijaNEW(6) = 901 / 100
                FotonaponskiEnergijaNEW(7) = 1021 / 100
                FotonaponskiEnergijaNEW(8) = 995 / 100
                FotonaponskiEnergijaNEW(9) = 817 / 100
                FotonaponskiEnergijaNEW(10) = 617 / 100
                FotonaponskiEnergijaNEW(11) = 421 / 100
                FotonaponskiEnergijaNEW(12) = 357 / 100
        End Select

    End Sub

    ''' <summary>
    ''' Does nothing while OnLoadBoolean is set. Rows 0 to 8 hold input, and row RowsMaxNum - 1 (9)
    ''' receives the totals. The arrays are declared with upper bound RowsMaxNum, so indexes 0 to 10
    ''' exist.
    ''' </summary>
    Public Sub SubCalculateDataGridViewFotonaponski()

        If OnLoadBoolean Then Exit Sub

        Dim RowsMaxNum As Integer = 10
        Dim j As Integer = 1
        Dim np1(12) As Decimal
        Dim eta(RowsMaxNum) As Decimal
        Dim Ndfp(RowsMaxNum) As Decimal
        Dim Qep(RowsMaxNum) As Decimal
        Dim fc(RowsMaxNum) As Decimal
        Dim Qfgp(RowsMaxNum) As Decimal
        Dim CO2dp(RowsMaxNum) As Decimal
        Dim kodIzvora(RowsMaxNum) As Decimal
        Dim CO2i(RowsMaxNum) As Decimal
        Dim ColumnName As String
        Dim CellName As String

        Dim Nd As Decimal = 0
        Dim Qe As Decimal = 0
        Dim Qfg As Decimal = 0
        Dim Prim As Decimal = 0
        Dim CO2d As Decimal = 0

        Dim ColE(12) As Decimal

        For j = 1 To 12
            ColE(j) = 0
        Next

        ' Stops at RowsMaxNum - 2 so that the totals row is never read as input.
        For i = 0 To RowsMaxNum - 2

            Dim NpiTemp As Decimal = 0
            ' Val turns an empty area or case cell into 0, so an empty row gives zero energy. Its
            ' efficiency, factor and CO2 cells are still filled with the defaults below.
            Dim AiTemp As Decimal = Val(DataGridViewFotonaponski.Item("FotonaponskiColA", i).Value)
            Dim ktagTemp As Integer = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseNacinUgradnje", i).Value)
            Dim otagTemp As Integer = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseOrijentacija", i).Value)
            Dim nagibTemp As Integer = Val(DataGridViewFotonaponski.Item("FotonaponskiColCaseNagib", i).Value)

            ' For each month the row's energy is area × FotonaponskiEnergija(mounting,
            ' orientation, tilt, month). With A = 10 and a table value of 4.18 the month gets
            ' 41.8. NpiTemp adds up the twelve months into the row's yearly total.
            For j = 1 To 12
                'Ei(i,j)=Ai*Ei0(i,j) ' za svaki mesec u godini redom
                np1(j) = AiTemp * FotonaponskiEnergija(ktagTemp, otagTemp, nagibTemp, j)
                NpiTemp = NpiTemp + np1(j)
            Next j

            Ndfp(i) = NpiTemp
            ' The monthly cells receive raw Decimal values, while the total columns below receive
            ' strings produced by Format.
            DataGridViewFotonaponski.Item("FotonaponskiColE1", i).Value = np1(1)
            DataGridViewFotonaponski.Item("FotonaponskiColE2", i).Value = np1(2)
            DataGridViewFotonaponski.Item("FotonaponskiColE3", i).Value = np1(3)
            DataGridViewFotonaponski.Item("FotonaponskiColE4", i).Value = np1(4)
            DataGridViewFotonaponski.Item("FotonaponskiColE5", i).Value = np1(5)
            DataGridViewFotonaponski.Item("FotonaponskiColE6", i).Value = np1(6)
            DataGridViewFotonaponski.Item("FotonaponskiColE7", i).Value = np1(7)
            DataGridViewFotonaponski.Item("FotonaponskiColE8", i).Value = np1(8)
            DataGridViewFotonaponski.Item("FotonaponskiColE9", i).Value = np1(9)
            DataGridViewFotonaponski.Item("FotonaponskiColE10", i).Value = np1(10)
            DataGridViewFotonaponski.Item("FotonaponskiColE11", i).Value = np1(11)
            DataGridViewFotonaponski.Item("FotonaponskiColE12", i).Value = np1(12)
            ' loop for np1 vectors summing
            For j = 1 To 12
                ' Keeps column-wise monthly sums over all data rows for the totals row.
                ColE(j) = ColE(j) + np1(j)
            Next

            DataGridViewFotonaponski.Item("ColumnFotonaponskiNd", i).Value = Format(Ndfp(i), "0.00")

            eta(i) = Val(DataGridViewFotonaponski.Item("ColumnFotonaponskiEta", i).Value)
            ' An efficiency of zero or below is replaced by 1 and written back, which avoids
            ' dividing by zero and gives zero losses. For example, Nd = 100 with eta = 0.8 gives
            ' Qep = 100 × 0.2 / 0.8 = 25 and Qfg = 125.
            If eta(i) <= 0 Then eta(i) = 1 : DataGridViewFotonaponski.Item("ColumnFotonaponskiEta", i).Value = eta(i)
            Qep(i) = Ndfp(i) * (1 - eta(i)) / eta(i)
            DataGridViewFotonaponski.Item("ColumnFotonaponskiSys", i).Value = Format(Qep(i), "0.00")
            Qfgp(i) = Ndfp(i) + Qep(i)
            DataGridViewFotonaponski.Item("ColumnFotonaponskiFin", i).Value = Format(Qfgp(i), "0.00")
            fc(i) = Val(DataGridViewFotonaponski.Item("ColumnFotonaponskiFc", i).Value)
            ' A missing or non-positive factor defaults to 2.4 when FormIntro.PropisiSelected is 2
            ' and to 2.5 otherwise, and it is saved into the cell so the user sees it.
            If fc(i) <= 0 Then
                If FormIntro.PropisiSelected = 2 Then
                    fc(i) = 2.4
                Else
                    fc(i) = 2.5
                End If
                DataGridViewFotonaponski.Item("ColumnFotonaponskiFc", i).Value = fc(i)
            End If
            ' CO2dp goes to the Prim column and is final energy times the factor, so Qfg = 125
            ' with fc = 2.4 gives 300.
            CO2dp(i) = Qfgp(i) * fc(i)
            DataGridViewFotonaponski.Item("ColumnFotonaponskiPrim", i).Value = Format(CO2dp(i), "0.00")
            kodIzvora(i) = Val(DataGridViewFotonaponski.Item("ColumnFotonaponskiSpecCO2", i).Value)
            ' A missing specific CO2 value defaults to 0.53 and is written back. Continuing the
            ' example, 300 × 0.53 gives 159.00 in the CO2 column.
            If kodIzvora(i) <= 0 Then
                kodIzvora(i) = 0.53D
                DataGridViewFotonaponski.Item("ColumnFotonaponskiSpecCO2", i).Value = 0.53
            End If
            CO2i(i) = CO2dp(i) * kodIzvora(i)
            DataGridViewFotonaponski.Item("ColumnFotonaponskiCO2", i).Value = Format(CO2i(i), "0.00")

            ' Running yearly totals over rows 0 to 8 feed both the totals row and the balance
            ' grid.
            Nd = Nd + Ndfp(i)
            Qe = Qe + Qep(i)
            Qfg = Qfg + Qfgp(i)
            Prim = Prim + CO2dp(i)
            CO2d = CO2d + CO2i(i)
        Next i

        ' SUMA vektora mesecne raspodele
        ColumnName = "FotonaponskiColE"
        CellName = ""
        ' calculateSum all Ei() in row RowsMaxnum-1
        For rowjj = 1 To 12
            CellName = ColumnName + CStr(rowjj)
            DataGridViewFotonaponski.Item(CellName, RowsMaxNum - 1).Value = ColE(rowjj)
        Next

        DataGridViewFotonaponski.Item("ColumnFotonaponskiNd", RowsMaxNum - 1).Value = Format(Nd, "0.00")
        DataGridViewFotonaponski.Item("ColumnFotonaponskiSys", RowsMaxNum - 1).Value = Format(Qe, "0.00")
        DataGridViewFotonaponski.Item("ColumnFotonaponskiFin", RowsMaxNum - 1).Value = Format(Qfg, "0.00")
        DataGridViewFotonaponski.Item("ColumnFotonaponskiPrim", RowsMaxNum - 1).Value = Format(Prim, "0.00")
        DataGridViewFotonaponski.Item("ColumnFotonaponskiCO2", RowsMaxNum - 1).Value = Format(CO2d, "0.00")

        ' add to bilans dgw
        DataGridViewBilans.Item("ColumnAutoSum", BilansRowPovratna).Value = Format(Qfg, "0.00")
        DataGridViewBilans.Item("ColumnAutoNd", BilansRowPovratna).Value = Format(Nd, "0.00")
        DataGridViewBilans.Item("ColumnAutoSys", BilansRowPovratna).Value = Format(Qe, "0.00")
        DataGridViewBilans.Item("ColumnAutoPrim", BilansRowPovratna).Value = Format(Prim, "0.00")
        DataGridViewBilans.Item("ColumnBilansAutoCO2", BilansRowPovratna).Value = Format(CO2d, "0.00")

        ' Keeps the total final energy in a field so code outside this method can read it without
        ' parsing the grid's formatted text.
        FotonaponskiUkupnaEnergija = Qfg

        SubCalculateDataGridViewBilans()

    End Sub

    ''' <summary>
    ''' A click on a header (row index below 0) hides the properties box and shows the prompt to
    ''' click the table. Any other click records the row and column, loads that row's cases into the
    ''' combos and regenerates the code.
    ''' </summary>
    Private Sub DataGridViewFotonaponski_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewFotonaponski.CellMouseClick

        If e.RowIndex < 0 Then
            GroupBoxFotonaponskiOsobine.Visible = False
            LabelClickOnTableFotonaponski.Visible = True
            Exit Sub
        End If

        GroupBoxFotonaponskiOsobine.Visible = True
        LabelClickOnTableFotonaponski.Visible = False
        ' This field is the row that SubFotonaponskiFindSelected reads and that
        ' SubFotonaponskiTransferSelected later writes.
        GridFotonaponskiSelRow = e.RowIndex
        GridFotonaponskiSelCol = e.ColumnIndex
        LabelFotonaponskiSelectedRow.Text = GridFotonaponskiSelRow

        SubFotonaponskiFindSelected()

        SubWriteCodeFotonaponski()

        GroupBoxFotonaponskiOsobine.Visible = True

    End Sub

    ''' <summary>
    ''' Only the Enter key triggers a recalculation, the code rewrite and a redraw of the picture.
    ''' Other keys leave the results as they were.
    ''' </summary>
    Private Sub DataGridViewFotonaponski_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewFotonaponski.KeyUp

        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        SubCalculateDataGridViewFotonaponski()
        SubWriteCodeFotonaponski()
        PictureBoxFotonaponski.Refresh()

    End Sub

End Class
