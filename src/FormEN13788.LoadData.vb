' Runs monthly surface-temperature checks on three grids (B1, B2, B3) for the construction picked
' by TipKonstrukcije and SelRow in MDIParent1.PodaciAll.PodaciE3. The Load handler sizes the form
' and prepares its rows and month list. SubLoadData then copies monthly climate rows from
' FormGodisnjeTemperature into the grids, fills internal conditions and runs SubCalcB1, its own B2
' loop, SubCalcB3 and SubCalcT for every month. The helpers SubPi, SubPe, SubTsiMin, SubfRsi and
' SubfRsiEq1 return nothing; they set shared fields (Pi, Pe, Tsi, fRsi, fRsiEq1), so each result
' is copied out before the next helper call overwrites it.
Partial Public Class FormEN13788
    Inherits System.Windows.Forms.Form

    Private Sub FormEN13788_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing statement is skipped and the rest of the setup
        ' still runs.
        On Error Resume Next

        ' SubLoadData sets this back to False just before its per-month SubCalcT loop.
        OnLoadBoolean = True

        Me.MdiParent = MDIParent1

        SubSize()

        ' Each grid has exactly one row per month, so row index iRow stands for month iRow + 1
        ' everywhere below.
        DataGridB1.RowCount = 12
        DataGridB2.RowCount = 12
        DataGridB3.RowCount = 12

        SubDays()

        ' Shows the OnlyForHD default; set here rather than in InitializeComponent, so building the
        ' form runs no calculation.
        CheckBoxOnlyForHD.Checked = OnlyForHD

        For i = 1 To 12
            ComboBoxMesec.Items.Add(i)
        Next

        ComboBoxMesec.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Width and Left leave room for the navigator only while it is visible: with a parent 1200
    ''' wide and a navigator 250 wide, the form gets Left 250 and Width 928.
    ''' </summary>
    Sub SubSize()
        Dim NW As Integer
        If FormNavigatorNew.Visible Then
            NW = FormNavigatorNew.Width

        Else
            NW = 0

        End If

        Me.Width = (MDIParent1.Width - NW - 22)
        Me.Top = 0
        Me.Left = NW
        Me.Height = MDIParent1.Height - 110
    End Sub

    ''' <summary>
    ''' Days is indexed by month number 1 to 12, leaving index 0 unused, and February is fixed at 28
    ''' days.
    ''' </summary>
    Sub SubDays()
        Days(1) = 31
        Days(2) = 28
        Days(3) = 31
        Days(4) = 30
        Days(5) = 31
        Days(6) = 30
        Days(7) = 31
        Days(8) = 31
        Days(9) = 30
        Days(10) = 31
        Days(11) = 30
        Days(12) = 31
        Days(1) = 31
    End Sub

    ''' <summary>
    ''' Fills and computes every grid from the shared construction data. When LayersFocus is True,
    ''' it ends on tab index 4. Errors are skipped, so a missing cell value leaves later steps
    ''' running on defaults.
    ''' </summary>
    Sub SubLoadData(ByVal LayersFocus As Boolean)
        On Error Resume Next

        Dim TeMonthAvgC(12) As Decimal


        Dim iColumn As Integer
        Dim iRow As Integer
        Dim TiC() As Decimal
        Dim FiEC() As Decimal
        Dim TsiMinC() As Decimal
        Dim fRsiC() As Decimal
        Dim TsiC() As Decimal
        Dim OKKC() As String
        Dim iRowMAIN As Integer
        Dim i As Integer
        Dim VRedQ() As Decimal
        Dim PiC() As Decimal
        Dim PieC() As Decimal

        DataGridViewSymbolsAndUnits.RowCount = 50
        SubSymbolsAndUnits()

        ' Copies columns 0 to 4 of the monthly temperature grid into all three grids, then column
        ' 0 is replaced with month numbers 1 to 12.
        For iColumn = 0 To 4
            For iRow = 0 To 11
                ' 1. tabela
                DataGridB1.Item(iColumn, iRow).Value = FormGodisnjeTemperature.DataGridMonthTemperatures.Item(iColumn, iRow).Value

                ' 2. tabela
                DataGridB2.Item(iColumn, iRow).Value = FormGodisnjeTemperature.DataGridMonthTemperatures.Item(iColumn, iRow).Value

                '3. tabela
                DataGridB3.Item(iColumn, iRow).Value = FormGodisnjeTemperature.DataGridMonthTemperatures.Item(iColumn, iRow).Value
            Next
        Next
        For iRow = 0 To 11
            DataGridB1.Item(0, iRow).Value = iRow + 1

            DataGridB2.Item(0, iRow).Value = iRow + 1
            DataGridB3.Item(0, iRow).Value = iRow + 1

        Next

        ' The pair (i1, iRowMAIN) selects one cell in every ...Matrix array; SubCalcB1 and
        ' SubCalcB2 read the same pair.
        Dim i1 As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        iRowMAIN = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim TiMonth As Decimal = MDIParent1.PodaciAll.PodaciE3.TiDifMatrix(i1, iRowMAIN)
        Dim TeMonth As Decimal = MDIParent1.PodaciAll.PodaciE3.TeDifMatrix(i1, iRowMAIN)


        Dim fiI As Decimal = MDIParent1.PodaciAll.PodaciE3.VlaznostVazduhaInternaMatrix(i1, iRowMAIN)

        Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(i1, iRowMAIN)
        Dim RsiC As Decimal = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(i1, iRowMAIN)
        ' Arrays run 0 to 12 so month m sits at index m, with slot 0 unused.
        ReDim TiC(12)
        ReDim PieC(12)
        ReDim PiC(12)
        ReDim TsiMinC(12)
        ReDim TsiC(12)
        ReDim FiEC(12)
        ReDim VRedQ(12)
        ReDim fRsiC(12)
        ReDim OKKC(12)

        For i = 1 To 12
            FiEC(i) = ModuleTemperature.FiE(i)
        Next


        ' B1 and B3 get the same internal temperature for every month and the monthly external
        ' humidity from ModuleTemperature.FiE.
        For iRow = 0 To 11
            TeMonthAvgC(iRow + 1) = DataGridB1.Item("ColB1Te", iRow).Value
            DataGridB1.Item("ColB1Ti", iRow).Value = TiMonth
            DataGridB1.Item("ColB1FiE", iRow).Value = FiEC(iRow + 1)
            DataGridB3.Item("ColB3Ti", iRow).Value = TiMonth
            DataGridB3.Item("ColB3FiE", iRow).Value = FiEC(iRow + 1)
        Next
200:    ComboBoxBuildingClass.SelectedIndex = (BuildingClass - 1)
        ' Must follow the loop above, because SubCalcB1 reads ColB1Ti and ColB1FiE that the loop
        ' has just written.
        SubCalcB1()
        For iRow = 0 To 11
            TeMonthAvgC(iRow + 1) = DataGridB2.Item("ColTe", iRow).Value
            ' SubPi leaves its result in the shared Pi, which is copied on the next line before
            ' any other helper runs.
            SubPi(TeMonthAvgC(iRow + 1), TiMonth, fiI)
            PieC(iRow + 1) = Pi
            ' Scaled by 1/0.8 into the value shown as ColPsat, so 1.200 becomes 1.500.
            PiC(iRow + 1) = PieC(iRow + 1) / 0.8
            ' SubTsiMin turns that pressure into the shared Tsi, which is taken as this month's
            ' minimum allowed surface temperature.
            SubTsiMin(PiC(iRow + 1))
            TsiMinC(iRow + 1) = Tsi
            SubfRsi(TeMonthAvgC(iRow + 1), TiMonth, fiI)
            fRsiC(iRow + 1) = fRsi
            ' Heat flow through the element is (Ti - Te) * U, and the inner surface drops by that
            ' flow times Rsi. With Ti 20, Te 0, U 0.5 and Rsi 0.25, the flow is 10 and Tsi is
            ' 17.5.
            VRedQ(iRow + 1) = (TiMonth - TeMonthAvgC(iRow + 1)) * U
            TsiC(iRow + 1) = TiMonth - VRedQ(iRow + 1) * RsiC
            ' A month fails only when Tsi is strictly below the minimum, so an equal value reads
            ' "Yes".
            If TsiC(iRow + 1) < TsiMinC(iRow + 1) Then
                OKKC(iRow + 1) = "No"
            Else
                OKKC(iRow + 1) = "Yes"
            End If

            DataGridB2.Item("ColTi", iRow).Value = TiMonth
            DataGridB2.Item("ColFiI", iRow).Value = fiI
            DataGridB2.Item("ColPi", iRow).Value = Format(PieC(iRow + 1), "0.000")

            DataGridB2.Item("ColPsat", iRow).Value = Format(PiC(iRow + 1), "0.000")
            DataGridB2.Item("ColfRsi", iRow).Value = Format(fRsiC(iRow + 1), "0.000")

            DataGridB2.Item("ColTsiMin", iRow).Value = Format(TsiMinC(iRow + 1), "0.000")
            DataGridB2.Item("ColTsi", iRow).Value = Format(TsiC(iRow + 1), "0.000")

            DataGridB2.Item("ColOK", iRow).Value = OKKC(iRow + 1)

        Next
        ' Every month's n in B3 is reset to 0.5 before SubCalcB3 runs.
        For iRow = 0 To 11
            DataGridB3.Item("ColB3n", iRow).Value = 0.5
        Next

        ' Val gives 0 for empty or non-numeric text, so blank boxes feed SubCalcB3 with 0.
        V = Val(TextBoxB3V.Text)
        G = Val(TextBoxB3G.Text)
        SubCalcB3()

        SubLoadSlojeviData()
        If LayersFocus = True Then
            TabControl1.SelectedIndex = 4
        End If
        OnLoadBoolean = False

        ' Sets Mesec before each SubCalcT call. It then repeats month 1 so the shared month state
        ' ends on January.
        For i = 1 To 12
            Mesec = i
            SubCalcT(i, "")
        Next
        Mesec = 1
        SubCalcT(1, "")
    End Sub

    ''' <summary>
    ''' Recomputes B2 from whatever Te, Ti and ColFiI the grid holds now, so edited rows count,
    ''' unlike SubLoadData, which uses one Ti and humidity for all months. PeC holds the ColFiI
    ''' values here.
    ''' </summary>
    Sub SubCalcB2()
        Dim TeC() As Decimal
        Dim TiC() As Decimal
        Dim PeC() As Decimal
        Dim VRQ() As Decimal
        Dim PiC() As Decimal
        Dim TsiMinC() As Decimal
        Dim fRsiC() As Decimal
        Dim TsiC() As Decimal
        Dim PieC() As Decimal

        Dim iRow As Integer
        Dim RsiC As Decimal
        Dim OKKC() As String
        ReDim TeC(12)
        ReDim TiC(12)
        ReDim PeC(12)
        ReDim VRQ(12)
        ReDim PiC(12)
        ReDim TsiMinC(12)
        ReDim fRsiC(12)
        ReDim TsiC(12)
        ReDim PieC(12)
        Dim iii As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim iRowMAIN As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(iii, iRowMAIN)
        RsiC = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(iii, iRowMAIN)


        ReDim OKKC(12)

        For iRow = 0 To 11
            TeC(iRow + 1) = DataGridB2.Item("ColTe", iRow).Value
            TiC(iRow + 1) = DataGridB2.Item("ColTi", iRow).Value
            PeC(iRow + 1) = DataGridB2.Item("ColFiI", iRow).Value

            SubPi(TeC(iRow + 1), TiC(iRow + 1), PeC(iRow + 1))

            PieC(iRow + 1) = Pi
            PiC(iRow + 1) = PieC(iRow + 1) / 0.8
            SubTsiMin(PiC(iRow + 1))
            TsiMinC(iRow + 1) = Tsi
            SubfRsi(TeC(iRow + 1), TiC(iRow + 1), PeC(iRow + 1))
            fRsiC(iRow + 1) = fRsi
            VRQ(iRow + 1) = (TiC(iRow + 1) - TeC(iRow + 1)) * U
            TsiC(iRow + 1) = TiC(iRow + 1) - VRQ(iRow + 1) * RsiC

            If TsiC(iRow + 1) < TsiMinC(iRow + 1) Then
                OKKC(iRow + 1) = "No"

            Else
                OKKC(iRow + 1) = "Yes"

            End If

            DataGridB2.Item("ColPi", iRow).Value = Format(PieC(iRow + 1), "0.000")
            DataGridB2.Item("ColPsat", iRow).Value = Format(PiC(iRow + 1), "0.000")
            DataGridB2.Item("ColfRsi", iRow).Value = Format(fRsiC(iRow + 1), "0.000")
            DataGridB2.Item("ColTsiMin", iRow).Value = Format(TsiMinC(iRow + 1), "0.000")
            DataGridB2.Item("ColTsi", iRow).Value = Format(TsiC(iRow + 1), "0.000")

            DataGridB2.Item("ColOK", iRow).Value = OKKC(iRow + 1)

        Next

    End Sub

    ''' <summary>
    ''' Computes B1 from its grid using a building-class moisture excess added to the external
    ''' vapour pressure, then checks each month's surface temperature against the resulting minimum.
    ''' </summary>
    Sub SubCalcB1()
        Dim UslovnoC As Decimal
        Dim TiC() As Decimal
        Dim TeC() As Decimal
        Dim PeC() As Decimal
        Dim VRQR() As Decimal
        Dim PeValC() As Decimal
        Dim PsatC() As Decimal
        Dim PiC() As Decimal
        Dim TsiMinC() As Decimal
        Dim fRsiC() As Decimal
        Dim TsiC() As Decimal
        Dim dpC() As Decimal

        Dim i As Integer
        Dim OKKC() As String
        Dim iRowMAIN As Integer

        ReDim VRQR(12)
        ReDim PeC(12)
        ReDim PeValC(12)
        ReDim PsatC(12)
        ReDim PiC(12)
        ReDim TsiMinC(12)
        ReDim fRsiC(12)
        ReDim TeC(12)
        ReDim TiC(12)
        ReDim dpC(12)
        ReDim TsiC(12)

        ReDim OKKC(12)
        Dim iii As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        iRowMAIN = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim RsiC As Decimal = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(iii, iRowMAIN)
        Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(iii, iRowMAIN)

        ' Classes 1 to 5 step the value by 0.27; any other BuildingClass leaves UslovnoC at 0.
        Select Case BuildingClass
            Case 1
                UslovnoC = 0
            Case 2
                UslovnoC = 0.27
            Case 3
                UslovnoC = 0.54
            Case 4
                UslovnoC = 0.81
            Case 5
                UslovnoC = 1.08
        End Select
        For i = 0 To 11
            TiC(i + 1) = DataGridB1.Item("ColB1Ti", i).Value
            TeC(i + 1) = DataGridB1.Item("ColB1Te", i).Value
            PeC(i + 1) = DataGridB1.Item("ColB1FiE", i).Value
            SubPe(TeC(i + 1), TiC(i + 1), PeC(i + 1))
            PeValC(i + 1) = Pe
            ' The excess falls linearly to zero at Te = 20. For class 3 (0.54), Te 0 gives 0.54,
            ' Te -10 gives 0.81 and Te 20 gives 0.
            dpC(i + 1) = UslovnoC - UslovnoC / 20 * TeC(i + 1)
            ' Internal pressure is the external pressure plus 1.1 times the excess. With Pe 0.6
            ' and dp 0.54, this gives 1.194, and ColB1Psat then shows 1.4925 as 1.493.
            PiC(i + 1) = PeValC(i + 1) + 1.1 * dpC(i + 1)
            PsatC(i + 1) = PiC(i + 1) / 0.8
            SubTsiMin(PsatC(i + 1))
            TsiMinC(i + 1) = Tsi
            ' Unlike the B2 path, fRsi here comes from the minimum surface temperature rather than
            ' from humidity.
            SubfRsiEq1(TeC(i + 1), TiC(i + 1), TsiMinC(i + 1))
            fRsiC(i + 1) = fRsiEq1
            VRQR(i + 1) = (TiC(i + 1) - TeC(i + 1)) * U
            TsiC(i + 1) = TiC(i + 1) - VRQR(i + 1) * RsiC

            If TsiC(i + 1) < TsiMinC(i + 1) Then
                OKKC(i + 1) = "No"
            Else
                OKKC(i + 1) = "Yes"
            End If


            DataGridB1.Item("ColB1Ti", i).Value = TiC(i + 1)
            ' The humidity read at the top of the loop is written back rounded to three decimals
            ' for display.
            DataGridB1.Item("ColB1FiE", i).Value = Format(PeC(i + 1), "0.000")
            DataGridB1.Item("ColB1Pe", i).Value = Format(PeValC(i + 1), "0.000")

            DataGridB1.Item("ColB1Pi", i).Value = Format(PiC(i + 1), "0.000")
            DataGridB1.Item("ColB1dp", i).Value = Format(dpC(i + 1), "0.000")

            DataGridB1.Item("ColB1Psat", i).Value = Format(PsatC(i + 1), "0.000")
            DataGridB1.Item("ColB1fRsi", i).Value = Format(fRsiC(i + 1), "0.000")


            DataGridB1.Item("ColB1TsiMin", i).Value = Format(TsiMinC(i + 1), "0.000")
            DataGridB1.Item("ColB1Tsi", i).Value = Format(TsiC(i + 1), "0.000")
            DataGridB1.Item("ColB1OK", i).Value = OKKC(i + 1)
        Next

    End Sub
End Class
