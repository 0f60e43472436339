' Spreads a year of daily values, read month by month from DataGridView1, into the grid pair
' chosen by SolString, and copies them into the form's per-day arrays. For each of twelve month
' blocks it labels each day and may divide the value by MesecEnd for that month. It writes the
' value to the chosen daily grid, adds it to a monthly sum, and counts days below 12 into
' HDmesecno; the month's total or mean then goes to row 0 of the chosen result grid. The day index
' runs 1 to 365 with fixed month lengths of 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30 and 31, so
' there is no leap day. SolString must be set before the call, and SolDayBoolean decides whether
' the Sol targets are divided per day.
Partial Public Class FormSolMatrix
    Inherits Form

    ''' <summary>
    ''' Daily values are divided only when both SolDayBoolean and the local flag are True, which
    ''' needs one of the five Sol targets; for Input and Ta every path stores raw daily values and a
    ''' monthly mean instead.
    ''' </summary>
    Sub SubConvertForDayGrid()
        ' The flag is raised on entry and is not cleared anywhere in this method.
        OnCalcBoolean = True
        Dim dayV As Integer
        Dim LocalSolDayBoolean As Boolean
        Dim LocalGridSolHColumnName, LocalGridRezultatSolHColumnName As String
        Dim i, n As Integer
        ' These are typed As Object so one code path can address whichever DataGridView the Select
        ' Case picks; their Item and Value calls are resolved at run time, which is also why the
        ' lowercase item and value spellings below compile.
        Dim LocalGridSolHName, LocalGridRezultatSolHName As Object
        ' This is the row within the current month's column and restarts at 0 for every month, so
        ' row r holds day r + 1 of that month.
        Dim FeFront1 As Integer = 0
        ' These defaults stay in place when SolString matches none of the cases; the column
        ' prefixes then remain empty and the local flag stays False.
        LocalGridSolHName = DataGridViewSolH
        LocalGridRezultatSolHName = DataGridViewRezultatSolH
        LocalGridSolHColumnName = ""
        LocalGridRezultatSolHColumnName = ""
        ' This is the per-month accumulator; a Decimal starts at 0, so only the later months reset
        ' it explicitly.
        Dim SumaSolar As Decimal
        Select Case SolString
            Case "Input"
                ' For Input the target daily grid is DataGridView1 itself with the same Column
                ' prefix, so each value is written back into the cell it was read from, undivided
                ' because the local flag is False.
                LocalGridSolHName = DataGridView1
                LocalGridSolHColumnName = "Column"
                LocalGridRezultatSolHName = DataGridViewRezultat
                LocalGridRezultatSolHColumnName = "RezultatColumn"
                LocalSolDayBoolean = False
            Case "SolH"
                LocalGridSolHName = DataGridViewSolH
                LocalGridSolHColumnName = "GridSolHColumn"
                LocalGridRezultatSolHName = DataGridViewRezultatSolH
                LocalGridRezultatSolHColumnName = "GridRezultatSolHColumn"
                ' Sol targets set the local flag, so with SolDayBoolean True each daily value is
                ' divided and the month cell receives a plain sum.
                LocalSolDayBoolean = True
            Case "SolE"
                LocalGridSolHName = DataGridViewSolE
                LocalGridSolHColumnName = "GridSolEColumn"
                LocalGridRezultatSolHName = DataGridViewRezultatSolE
                LocalGridRezultatSolHColumnName = "GridRezultatSolEColumn"
                LocalSolDayBoolean = True
            Case "SolS"
                LocalGridSolHName = DataGridViewSolS
                LocalGridSolHColumnName = "GridSolSColumn"
                LocalGridRezultatSolHName = DataGridViewRezultatSolS
                LocalGridRezultatSolHColumnName = "GridRezultatSolSColumn"
                LocalSolDayBoolean = True
            Case "SolW"
                LocalGridSolHName = DataGridViewSolW
                LocalGridSolHColumnName = "GridSolWColumn"
                LocalGridRezultatSolHName = DataGridViewRezultatSolW
                LocalGridRezultatSolHColumnName = "GridRezultatSolWColumn"
                LocalSolDayBoolean = True
            Case "SolN"
                LocalGridSolHName = DataGridViewSolN
                LocalGridSolHColumnName = "GridSolNColumn"
                LocalGridRezultatSolHName = DataGridViewRezultatSolN
                LocalGridRezultatSolHColumnName = "GridRezultatSolNColumn"
                LocalSolDayBoolean = True
            Case "Ta"
                ' Ta never divides per day, so its month cell always gets the mean form, and its
                ' day values also drive the heating-day counts below.
                LocalGridSolHName = DataGridViewTa
                LocalGridSolHColumnName = "GridTaColumn"
                LocalGridRezultatSolHName = DataGridViewRezultatTa
                LocalGridRezultatSolHColumnName = "GridRezultatTaColumn"
                LocalSolDayBoolean = False
        End Select

        ' The month blocks only add to these counters, so they must be zeroed first or a repeated
        ' call would double the counts.
        For i = 1 To 12
            HDmesecno(i) = 0
        Next

        dayV = 0
        n = 1
        ' January fills day indexes 1 to 31; each later block continues the same running index, so
        ' day i of the year always maps to one fixed month and row.
        For i = 1 To 31
            dayV = dayV + 1
            ' Labels pair the day of the month with a Roman month numeral; for example i = 1 gives
            ' "1. I" and i = 32 gives "1. II".
            DayLabel(i) = dayV & ". " & "I"
            ' The source is always DataGridView1 whatever SolString is; a cell whose value is
            ' Nothing converts to 0, while text that is not numeric makes CDec throw.
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                ' Format rounds the quotient to five decimal places as text; for example 3.6
                ' divided by a MesecEnd(n) of 1.2 gives "3.00000".
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            ' The value goes to the same row of the chosen grid's column for this month, for
            ' example GridSolEColumn3 for March when SolString is "SolE".
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            ' Ta is updated only by the final loop. When SolString is "Ta", the heating days
            ' counted in every month block come from the day values being read now.
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                ' The test is strictly below 12, so a value of 11.99 adds one to this month's
                ' count and 12.00 adds nothing.
                HDmesecno(n) += 1
            End If
        Next
        ' When daily values were divided the month cell gets their plain total; otherwise the
        ' total is divided by MesecEnd(n) and rounded to five decimals, so a sum of 10 with
        ' MesecEnd(n) = 4 gives "2.50000".
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            ' Each month's result goes to row 0 of the result grid's column numbered by the month.
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        ' Each month block resets the row, the sum and the day counter before its loop, since all
        ' three are shared with the previous block.
        n = 2
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' February has a fixed 28 rows, indexes 32 to 59, so a 29th row in Column2 is never read
        ' and the March index starts at 60.
        For i = 32 To 59
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "II"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 3
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' March covers indexes 60 to 90.
        For i = 60 To 90
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "III"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 4
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' April covers indexes 91 to 120.
        For i = 91 To 120
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "IV"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 5
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' May covers indexes 121 to 151.
        For i = 121 To 151
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "V"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 6
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' June covers indexes 152 to 181.
        For i = 152 To 181
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "VI"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 7
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' July covers indexes 182 to 212.
        For i = 182 To 212
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "VII"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 8
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' August covers indexes 213 to 243.
        For i = 213 To 243
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "VIII"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 9
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' September covers indexes 244 to 273.
        For i = 244 To 273
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "IX"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 10
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' October covers indexes 274 to 304.
        For i = 274 To 304
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "X"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 11
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' November covers indexes 305 to 334.
        For i = 305 To 334
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "XI"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        n = 12
        FeFront1 = 0
        SumaSolar = 0
        dayV = 0
        ' December covers indexes 335 to 365, closing the 365-day year with the last row at 30.
        For i = 335 To 365
            dayV = dayV + 1
            DayLabel(i) = dayV & ". " & "XII"
            DayValue(i) = CDec(DataGridView1.Item("Column" & n, FeFront1).Value)
            If SolDayBoolean = True And LocalSolDayBoolean = True Then
                DayValue(i) = Format(DayValue(i) / MesecEnd(n), "0.00000")
            End If
            LocalGridSolHName.Item(LocalGridSolHColumnName & n, FeFront1).Value = DayValue(i)
            FeFront1 += 1
            SumaSolar += DayValue(i)
            If If(SolString = "Ta", DayValue(i), Ta(i)) < 12 Then
                HDmesecno(n) += 1
            End If
        Next
        If SolDayBoolean = True And LocalSolDayBoolean = True Then
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = SumaSolar
        Else
            ' Because every month writes only its own column, a call updates all twelve result
            ' cells in row 0 of the chosen result grid at once.
            LocalGridRezultatSolHName.item(LocalGridRezultatSolHColumnName & n, 0).value = Format(SumaSolar / MesecEnd(n), "0.00000")
        End If

        ' The copy runs after all twelve blocks, so it stores the divided values for Sol targets
        ' and the raw values for Ta; Input matches no case here and leaves every array unchanged.
        For i = 1 To 365
            Select Case SolString
                Case "SolH"
                    SolH(i) = DayValue(i)
                Case "SolE"
                    SolE(i) = DayValue(i)
                Case "SolS"
                    SolS(i) = DayValue(i)
                Case "SolW"
                    SolW(i) = DayValue(i)
                Case "SolN"
                    SolN(i) = DayValue(i)
                Case "Ta"
                    ' Overwriting Ta only here means calls for the other targets count heating
                    ' days against the Ta values stored by an earlier "Ta" call.
                    Ta(i) = DayValue(i)
            End Select
        Next
    End Sub

End Class
