' Moves twelve monthly climate values from row 0 of the climate grid into the shared
' ClimateDataValue and MidleMonthValue arrays and onto DataGridView1. Button3 runs ten rounds of
' SubCalc2 then SubCalc, and afterwards SubConvertForDayGrid.
Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    Public Sub SubTransferUp()
        'Transfer Climate data from the climate data grid to the grid
        Dim I1 As Integer = 15
        For I As Integer = 1 To 12
            ClimateDataValue(I) = Val(Me.DataGridViewClimateData(I, 0).Value)
            MidleMonthValue(I) = ClimateDataValue(I)
            ' February goes to row 13 of DataGridView1, and every other month goes to row 14.
            If I = 2 Then
                I1 = 13
            Else
                I1 = 14
            End If
            DataGridView1.Item("Column" & CStr(I), I1).Value = MidleMonthValue(I)
        Next I

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As _
      System.EventArgs) Handles Button3.Click

        For I = 1 To 10
            Call SubCalc2()
            Call SubCalc()
        Next

        Call SubConvertForDayGrid()
    End Sub

    Sub SubCalc2()
        OnCalcBoolean = True
        Dim I1 As Integer = 15

        For I = 1 To 12
            ' The gap is rounded to five decimals, so 10.2 minus 9.876543 gives 0.32346.
            Razlika(I) = CDec(Format(MidleMonthValue(I) - Rezultat(I), "0.00000"))
        Next

        For I = 1 To 12
            ' Adding the gap moves this month's value toward closing it, and the result is shown
            ' in the grid.
            ClimateDataValue(I) = ClimateDataValue(I) + Razlika(I)
            MidleMonthValue(I) = ClimateDataValue(I)
            If I = 2 Then
                I1 = 13
            Else
                I1 = 14
            End If
            DataGridView1.Item("Column" & CStr(I), I1).Value = MidleMonthValue(I)
        Next I


    End Sub

End Class
