' Loads fixed twelve-entry monthly tables into the shared array T, and turns a grid with one
' column per month into interpolated row values and monthly averages. SubCalc caches one
' mid-column value per month from DataGridView1 and the climate row from DataGridViewClimateData.
' It then ramps linearly from each month's value toward the next month's, filling the lower rows
' of that column and the upper rows of the following one, with December wrapping to January. The
' click and key handlers keep the selection fields and cached values in step with the grids, and
' Button2 chains the calculation passes.
Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SelRow is one-based (RowIndex + 1) while SelCol keeps the grid's own column index; both are
    ''' set by a click and then moved by counting key presses, not by reading the current cell.
    ''' </summary>
    Public SelRow As Integer
    Public SelCol As Integer

    ''' <summary>
    ''' Column of DataGridViewClimateData whose row-0 value was last read into ClimateDataValue; the
    ''' arrow keys hold it between 0 and 12.
    ''' </summary>
    Public ClimateDataSelCol As Integer

    ''' <summary>
    ''' Set to "Input" by Button2 just before SubTransferUp; nothing else in this file reads it.
    ''' </summary>
    Public SolString As String

    ''' <summary>
    ''' Each table loader copies its zero-based list into T(1) to T(12), hence the i - 1 shift. Each
    ''' call overwrites every slot, so only the last loader called survives in T.
    ''' </summary>
    Public Sub SubCrnaGoraZona2SolH()

        Dim ListByte() As Decimal = {74, 106, 148, 194, 228, 246, 259, 241, 172, 122, 76, 62}

        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona2SolE()

        Dim ListByte() As Decimal = {56, 81, 92, 127, 137, 148, 162, 148, 108, 77, 54, 43}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona2SolS()

        Dim ListByte() As Decimal = {143, 159, 148, 129, 113, 103, 115, 139, 142, 144, 128, 121}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona2SolW()

        Dim ListByte() As Decimal = {60, 81, 95, 107, 132, 142, 148, 144, 106, 82, 57, 52}

        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona2SolN()

        Dim ListByte() As Decimal = {28, 37, 44, 59, 74, 82, 81, 68, 48, 36, 23, 23}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    ''' <summary>
    ''' Same twelve values as SubTemperatureCG2, written by a loop instead of single assignments.
    ''' </summary>
    Public Sub SubCrnaGoraZona2Ta()
        Dim ListByte() As Decimal = {1.8, 2.2, 6.1, 10.3, 15.8, 19.5, 21.1, 20.9, 15.9, 12.1, 7.4, 2.7}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    Public Sub SubCrnaGoraZona3SolH()

        Dim ListByte() As Decimal = {68, 104, 141, 182, 215, 228, 240, 222, 161, 112, 70, 59}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona3SolE()

        Dim ListByte() As Decimal = {57, 83, 98, 109, 127, 138, 148, 137, 101, 69, 53, 44}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona3SolS()

        Dim ListByte() As Decimal = {131, 160, 141, 117, 105, 99, 111, 129, 132, 128, 116, 126}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona3SolW()

        Dim ListByte() As Decimal = {58, 90, 100, 114, 128, 130, 137, 129, 99, 77, 53, 55}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubCrnaGoraZona3SolN()

        Dim ListByte() As Decimal = {31, 44, 55, 57, 68, 78, 78, 60, 47, 34, 24, 25}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    ''' <summary>
    ''' Same twelve values as SubTemperatureCG3.
    ''' </summary>
    Public Sub SubCrnaGoraZona3Ta()

        Dim ListByte() As Decimal = {-2.1, -1.6, 2.5, 7.4, 13, 16.4, 17.9, 17.7, 12.6, 8.8, 4, -1.5}
        Dim i As Integer


        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next

    End Sub

    Public Sub SubSrbijaSolH()
        Dim ListByte() As Decimal = {42.75, 60.35, 103.86, 133.65, 170.43, 181.23, 192.83, 170.43, 127.58, 88.94, 45.5, 33.87}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    Public Sub SubSrbijaSolE()
        Dim ListByte() As Decimal = {32.57, 55.35, 79.8, 96.05, 112.9, 116.78, 125.22, 114.37, 91.32, 67.21, 34.67, 25.53}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    Public Sub SubSrbijaSolS()
        Dim ListByte() As Decimal = {64.25, 76.98, 96.43, 86.73, 86.28, 81.43, 90.31, 99.43, 107.38, 109.22, 66.52, 52.8}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    ''' <summary>
    ''' Same table as SubSrbijaSolE.
    ''' </summary>
    Public Sub SubSrbijaSolW()
        Dim ListByte() As Decimal = {32.57, 55.35, 79.8, 96.05, 112.9, 116.78, 125.22, 114.37, 91.32, 67.21, 34.67, 25.53}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    Public Sub SubSrbijaSolN()
        Dim ListByte() As Decimal = {17.42, 22.38, 36.04, 44.64, 55.69, 56.88, 58.27, 52.83, 38.78, 29.16, 17.93, 14.31}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    Public Sub SubSrbijaBeogradTa()
        Dim ListByte() As Decimal = {0.9, 3, 7.3, 12.5, 17.6, 20.6, 22.3, 22, 17.7, 12.7, 7.2, 2.6}
        Dim i As Integer

        For i = 1 To 12
            T(i) = ListByte(i - 1)


        Next
    End Sub

    ''' <summary>
    ''' The SubTemperature loaders assign T(1) to T(12) one by one, with the same result as the
    ''' table loaders; index 1 is the entry marked Jan in SubTemperatureCG3.
    ''' </summary>
    Public Sub SubTemperatureRS1()
        T(1) = 1.3
        T(2) = 3.4
        T(3) = 7.7
        T(4) = 13
        T(5) = 18
        T(6) = 21.1
        T(7) = 22.7
        T(8) = 22.2
        T(9) = 18.1
        T(10) = 13.1
        T(11) = 7.6
        T(12) = 3

    End Sub

    Public Sub SubTemperatureCG1()
        T(1) = 5.5
        T(2) = 6.5
        T(3) = 10
        T(4) = 13.8
        T(5) = 19.8
        T(6) = 24.5
        T(7) = 26.7
        T(8) = 26.5
        T(9) = 20.7
        T(10) = 16
        T(11) = 10.8
        T(12) = 6.5
    End Sub

    Public Sub SubTemperatureCG2() ' Montenegro

        T(1) = 1.8
        T(2) = 2.2
        T(3) = 6.1
        T(4) = 10.3
        T(5) = 15.8
        T(6) = 19.5
        T(7) = 21.1
        T(8) = 20.9
        T(9) = 15.9
        T(10) = 12.1
        T(11) = 7.4
        T(12) = 2.7
    End Sub

    Public Sub SubTemperatureCG3()
        T(1) = -2.1 'Jan
        T(2) = -1.6
        T(3) = 2.5
        T(4) = 7.4
        T(5) = 13
        T(6) = 16.4
        T(7) = 17.9
        T(8) = 17.7
        T(9) = 12.6
        T(10) = 8.8
        T(11) = 4
        T(12) = -1.5
    End Sub

    ''' <summary>
    ''' Runs one pass only, without the SubTransferUp and SubCalc2 steps that Button2 adds.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SubCalc()
    End Sub

    Public Sub SubCalc()
        ' Set on every call and not reset in this method.
        OnCalcBoolean = True
        Dim i As Integer
        Dim Rate As Integer = 1
        Dim MonthValue As Decimal
        Dim Count As Integer
        Dim ColString As String = "Column"
        Dim Colj As Integer
        ' Zero-based row holding each month's mid value: 14, or 13 for column 2. KeyUp reads the
        ' same rows.
        Dim TempRowKonst As Integer = 14

        Dim MidleMonthDiferent As Decimal
        Dim Summa() As Decimal
        Dim ColCount As Integer
        Dim RowCount As Integer

        ' All mid values are cached before any cell is rewritten, so the interpolation below reads
        ' the array, and later writes into the grid can't change the inputs of this pass.
        For i = 1 To 12
            If i = 2 Then
                TempRowKonst = 13
            Else
                TempRowKonst = 14
            End If

            ' CDec fails on text that is not a number, so a non-numeric mid cell stops the
            ' calculation. The climate row below uses Val, which yields 0 instead.
            MidleMonthValue(i) = CDec(DataGridView1(ColString & CStr(i), TempRowKonst).Value)
            ClimateDataValue(i) = CDec(Val(DataGridViewClimateData(i, 0).Value))

        Next
        ' Rate counts steps away from the month's mid value and is not reset between a month's two
        ' loops, so the ramp runs on unbroken into the next column.
        For Colj = 1 To 12

            ' December ramps toward January's value, and its second loop fills column 1, stopping
            ' at MesecHalf(1) - 1 and dividing by MesecDelilac(1).
            If Colj = 12 Then
                MidleMonthDiferent = MidleMonthValue(1) - MidleMonthValue(Colj)
                Rate = 1
                For Count = 16 To MesecEnd(Colj)
                    ' Example: MidleMonthValue(12) = 2.7 and MidleMonthValue(1) = 1.8 give a
                    ' difference of -0.9; if MesecDelilac(12) were 31, Rate 1 gives 2.7 - 0.9 / 31
                    ' = 2.67097.
                    MonthValue = (MidleMonthValue(Colj) + (MidleMonthDiferent * Rate) / MesecDelilac(Colj))
                    DataGridView1(ColString & CStr(Colj), Count - 1).Value = Format((MonthValue), "0.00000")
                    Rate += 1
                Next

                For Count = 1 To MesecHalf(1) - 1
                    MonthValue = (MidleMonthValue(Colj) + (MidleMonthDiferent * Rate) / MesecDelilac(1))
                    DataGridView1(ColString & CStr(1), Count - 1).Value = Format((MonthValue), "0.00000")
                    Rate += 1
                Next

            Else
                ' Ramps toward the following column's cached value.
                MidleMonthDiferent = MidleMonthValue(Colj + 1) - MidleMonthValue(Colj)
                Rate = 1
                For Count = 16 To MesecEnd(Colj)

                    ' Example: mid values 1.8 and 2.2 give 0.4; if MesecDelilac(1) were 30, Rate 1
                    ' writes 1.8 + 0.4 / 30 = 1.81333 into zero-based row 15.
                    MonthValue = (MidleMonthValue(Colj) + (MidleMonthDiferent * Rate) / MesecDelilac(Colj))
                    DataGridView1(ColString & CStr(Colj), Count - 1).Value = Format((MonthValue), "0.00000")
                    Rate += 1


                Next

                ' Writes rows 0 to MesecHalf(Colj) - 1 of the next column, still dividing by this
                ' month's MesecDelilac.
                For Count = 1 To MesecHalf(Colj)
                    MonthValue = (MidleMonthValue(Colj) + (MidleMonthDiferent * Rate) / MesecDelilac(Colj))
                    DataGridView1(ColString & CStr(Colj + 1), Count - 1).Value = Format((MonthValue), "0.00000")
                    Rate += 1
                Next

            End If

        Next

        ' Index 0 is unused, matching the one-based month columns.
        ReDim Summa(0 To 12)


        For ColCount = 1 To 12
            Summa(ColCount) = 0
            Rezultat(ColCount) = 0
            ' All 31 rows are summed whatever the month's length, so rows beyond MesecEnd add
            ' whatever they hold.
            For RowCount = 1 To 31
                Summa(ColCount) += Val(DataGridView1("Column" & CStr(ColCount), RowCount - 1).Value)

            Next
            ' The average is rounded to five places through Format and then CDec. Example: a sum
            ' of 62.5 with MesecEnd 31 gives 2.01613.
            Rezultat(ColCount) = CDec(Format(Summa(ColCount) / MesecEnd(ColCount), "0.00000"))
            DataGridViewRezultat(ColCount, 0).Value = Rezultat(ColCount)

        Next

    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Row-header clicks are ignored here; a column-header click arrives with RowIndex -1,
        ' which leaves SelRow at 0.
        If e.ColumnIndex < 0 Then Exit Sub
        SelCol = e.ColumnIndex

        SelRow = e.RowIndex + 1
        LabelCol.Text = CStr(SelCol)
        LabelRow.Text = CStr(SelRow)
        ' Shows the cached value from the last SubCalc or KeyUp, not the cell's current text.
        LabelMidleMonthValue.Text = CStr(MidleMonthValue(SelCol))

    End Sub

    ''' <summary>
    ''' The selection is tracked by counting key presses. Right and Left keep SelCol within 0 to 12
    ''' (the grid's columns), which the array read below needs.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        If e.KeyCode = Keys.Right Then
            If SelCol < 12 Then SelCol += 1
            LabelCol.Text = CStr(SelCol)
        End If

        If e.KeyCode = Keys.Left Then
            If SelCol > 0 Then SelCol -= 1
            LabelCol.Text = CStr(SelCol)
        End If
        If e.KeyCode = Keys.Up Then
            SelRow -= 1
            LabelRow.Text = CStr(SelRow)
        End If
        If e.KeyCode = Keys.Down Then
            SelRow += 1
            LabelRow.Text = CStr(SelRow)
        End If
        If e.KeyCode = Keys.Enter Then
            SelRow += 1
            LabelRow.Text = CStr(SelRow)
        End If

        Dim RowKonst As Integer

        ' Column 2 uses zero-based row 13, the same row SubCalc reads for that column.
        If SelCol = 2 Then
            RowKonst = 14
        Else
            RowKonst = 15
        End If


        ' Runs after every key release, not only arrow keys, so editing a mid cell and pressing
        ' any key refreshes its cached value. Val turns non-numeric text into 0.
        MidleMonthValue(SelCol) = CDec(Val(DataGridView1(SelCol, RowKonst - 1).Value))
        LabelMidleMonthValue.Text = CStr(MidleMonthValue(SelCol))
    End Sub

    Private Sub DataGridViewClimateData_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewClimateData.CellMouseClick
        ' A click on the row-header column gives ColumnIndex -1 and is ignored.
        If e.ColumnIndex < 0 Then Exit Sub
        ClimateDataSelCol = e.ColumnIndex
        LabelClimateDataCol.Text = CStr(ClimateDataSelCol)
        ' Re-reads row 0 of the clicked column so the cache matches what is shown.
        ClimateDataValue(ClimateDataSelCol) = CDec(Val(DataGridViewClimateData(ClimateDataSelCol, 0).Value))
        LabelClimateDataValue.Text = CStr(ClimateDataValue(ClimateDataSelCol))
    End Sub

    Private Sub DataGridViewClimateData_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewClimateData.KeyUp
        If e.KeyCode = Keys.Right Then
            If ClimateDataSelCol < 12 Then ClimateDataSelCol += 1
            LabelClimateDataCol.Text = CStr(ClimateDataSelCol)
        End If

        If e.KeyCode = Keys.Left Then
            If ClimateDataSelCol > 0 Then ClimateDataSelCol -= 1
            LabelClimateDataCol.Text = CStr(ClimateDataSelCol)
        End If


        ' Runs after any key release, refreshing the cached climate value of the selected column.
        ClimateDataValue(ClimateDataSelCol) = CDec(Val(DataGridViewClimateData(ClimateDataSelCol, 0).Value))
        LabelClimateDataValue.Text = CStr(ClimateDataValue(ClimateDataSelCol))
    End Sub

    Private Sub DataGridViewClimateData_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewClimateData.CellContentClick

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Set before SubTransferUp runs.
        SolString = "Input"
        SubTransferUp()

        ' A fixed ten rounds with no convergence test. Each SubCalc re-reads the mid rows from the
        ' grid, so whatever SubCalc2 leaves there feeds that pass.
        For i As Integer = 1 To 10
            SubCalc2()
            SubCalc()
        Next

        ' Runs once, after the last SubCalc has written Rezultat.
        SubConvertForDayGrid()
    End Sub
End Class
