' Reacts to edits of the Rse text box and to clicks on grid rows, and both paths end by
' recomputing through SubCalculateFiSd, SubCalculateFiSi and
' SubCalculateSolarniDobiciZaGrejnuSezonu for the current Mesec. They share Num, the 1-based
' selected row, and OnLoadBoolean, which gates reading from and writing to the grid.
Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxRse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxRse.TextChanged
        If sender.text = "" Or sender.text = " " Then
            Rse = Nothing
        Else
            Dim parsedRse As Decimal
            ' Unparsable text leaves Rse unchanged and skips both the recalculation and the grid
            ' write.
            If Not Decimal.TryParse(sender.text, parsedRse) Then
                Exit Sub
            End If
            Rse = parsedRse
        End If
        ' A negative value becomes 0.04 and is written back, which raises TextChanged and runs
        ' this handler again.
        If Rse < 0 Then
            MsgBox("Rse > 0")
            Rse = 0.04
            sender.text = Rse
        End If
        SubCalculateFiSd(Mesec, True)
        SubCalculateFiSi(Mesec, True)
        SubCalculateSolarniDobiciZaGrejnuSezonu()
        If OnLoadBoolean = False Then
            ' Num is 1-based, so it maps to grid row Num - 1.
            DataGridView1.Item("ColumnRse", Num - 1).Value = Rse
        End If
    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        GroupBoxInput.Visible = True
        GroupBoxOutput.Visible = True
        PanelCommand.Visible = True
        NumPrevious = Num
        ' For example, RowIndex 2 gives Num 3.
        Num = e.RowIndex + 1
        LabelInstrukcija.Text = "Selected num. " & Num
        If Not Num = NumPrevious Then
            RepositionBoolean = True
        Else
            RepositionBoolean = False
        End If
        SubChangeComboBoxNum(False)
        If OnLoadBoolean = False Then
            ' Row values are reloaded before the factors and totals are recomputed from them.
            SubreadFromGrid1()
        End If
        PropertyGridStaklenik1.Refresh()
        SubFaktor1()
        SubFaktor2()
        SubCalculateFiSd(Mesec, True)
        SubCalculateFiSi(Mesec, True)
        SubCalculateSolarniDobiciZaGrejnuSezonu()
    End Sub

End Class
