''' <summary>
''' Keeps a grid of rows holding a case, ψ, length l and ψ*l, with one trailing blank row that is
''' never treated as data. Clicking a row copies its values into the shared project data object and
''' refreshes the property form so that row can be edited there. Adding rows, deleting rows and
''' reading a code string all reshape the grid and recompute Σ(ψ*l). Saving serializes the data rows
''' into the project matrix slot chosen by construction type and selected row, then pushes the total
''' into FormRumunijaSlojevi, which recalculates U'.
''' </summary>
Public Class FormRumunijaLin
    Public NumSelected As Integer
    Public LinCase As String
    Public Psi As Decimal
    Public Duzina As Decimal
    Public PsiL As Decimal


    Public SumaPsiL As Decimal


    Private Sub FormRumunijaLin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The property form and FormSpone are closed with this one, so neither is left open
        ' without the grid it serves.
        FormRumunijaLinProp.Close()
        FormSpone.Close()
    End Sub

    Sub SubSaveAndClose()
        ' Writes first, so the project data holds this grid's code and total before
        ' FormRumunijaSlojevi recomputes U' with the new Σ(ψ*l) and repopulates.
        SubWriteCode()
        FormRumunijaSlojevi.SumaPsiL = SumaPsiL
        FormRumunijaSlojevi.SubCalcUprim()
        FormRumunijaSlojevi.SubPopulateRTB()
        FormRumunijaLinProp.Close()
    End Sub

    Private Sub FormRumunijaLin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MdiParent = MDIParent1

        SubSize()
        Dim Red1, Red, Kol As Integer

        ' Two rows means one data row plus the trailing blank row, so the loop numbers only row 0,
        ' as 1.
        Red1 = 2

        DataGridView1.RowCount = Red1


        For Red = 1 To Red1 - 1

            DataGridView1("ColumnNum", Red - 1).Value = Red

        Next

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        NumSelected = e.RowIndex + 1
        ' A click on the trailing blank row falls back to the last data row. With 3 rows, clicking
        ' index 2 gives 3, which becomes 2.
        If NumSelected = DataGridView1.RowCount Then NumSelected = NumSelected - 1
        LabelNumSelected.Text = "Selected num. " & NumSelected

        LinCase = DataGridView1("ColumnCase", NumSelected - 1).Value
        ' Val turns an empty or non-numeric cell into 0, so a blank row yields ψ*l = 0.
        Psi = Val(DataGridView1("ColumnPsi", NumSelected - 1).Value)
        Duzina = Val(DataGridView1("ColumnL", NumSelected - 1).Value)
        PsiL = Psi * Duzina

        ' The red argument is ignored; the values come from the fields set just above.
        SubReadNumProp(NumSelected)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Sub SubReadNumProp(ByVal red As Integer)

        MDIParent1.PodaciNew.PodaciRumunijaLin.Num = NumSelected
        MDIParent1.PodaciNew.PodaciRumunijaLin.LinCase = LinCase
        MDIParent1.PodaciNew.PodaciRumunijaLin.Psi = Psi
        MDIParent1.PodaciNew.PodaciRumunijaLin.Duzina = Duzina


        ' The refresh makes the property grid show the values just written to the shared object.
        FormRumunijaLinProp.PropertyGrid1.Refresh()

    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        SubAddNew()


    End Sub
    Sub SubAddNew()

        Dim Red1, Red, Kol As Integer
        Red = DataGridView1.RowCount
        ' After growing, numbering runs to RowCount-1, so the new last row stays blank and the old
        ' blank row becomes a numbered data row. For example, 3 rows become 4, and rows 0 to 2 are
        ' numbered 1 to 3.
        DataGridView1.RowCount = Red + 1

        For Red1 = 1 To DataGridView1.RowCount - 1

            DataGridView1("ColumnNum", Red1 - 1).Value = Red1

        Next

    End Sub

    Private Sub ButtonDeteteSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeteteSelected.Click
        SubDeleteSelected()

    End Sub
    Sub SubDeleteSelected()
        Dim Kol As Integer

        Dim RowNum As Integer = DataGridView1.RowCount

        ' With two rows or fewer only one data row exists, and it is never removed.
        If RowNum <= 2 Then Exit Sub
        If NumSelected > RowNum Then Exit Sub
        If NumSelected = 0 Then Exit Sub

        If NumSelected = RowNum Then
            DataGridView1("ColumnNum", NumSelected).Value = ""
            Exit Sub
        End If


        Dim Red, MaxRed, MinRed As Integer

        ' Every row below the selected one moves up by one; the trailing blank row moves into the
        ' last data row, and the grid then loses its last row.
        For Red = NumSelected - 1 To RowNum - 2
            ' For example, with RowNum 4 and NumSelected 2, rows 1 and 2 take the values of rows 2
            ' and 3, and the grid then shrinks to 3 rows.
            For Kol = 0 To DataGridView1.Columns.Count - 1
                DataGridView1(Kol, Red).Value = DataGridView1(Kol, Red + 1).Value
            Next Kol
        Next Red

        DataGridView1.RowCount = RowNum - 1

        ' Otherwise the selection moves to the row above; deleting row 1 while other rows remain
        ' leaves NumSelected at 0 with no row selected.
        If NumSelected = 1 And DataGridView1.RowCount <= 2 Then
        Else
            NumSelected = NumSelected - 1
            DataGridView1.Rows(NumSelected).Selected = False
            If NumSelected >= 1 Then DataGridView1.Rows((NumSelected) - 1).Selected = True


            LabelNumSelected.Text = "Selected num. " & NumSelected
        End If

Renumber:
        'povecaj sljedecim uzastopnim
        For Red = 0 To DataGridView1.RowCount - 2
            DataGridView1("ColumnNum", Red).Value = Red + 1
        Next Red

        ' The total is recomputed because the deleted row's ψ*l has left the grid.
        SubSumaPsiL()

    End Sub

    Private Sub ButtonProp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonProp.Click
        FormRumunijaLinProp.Show()
        FormRumunijaLinProp.SubPosition()
        FormRumunijaLinProp.BringToFront()

    End Sub

    Sub SubSumaPsiL()
        Dim tmp As Decimal

        ' The loop includes the trailing blank row, which adds 0 through Val.
        For Red1 = 0 To DataGridView1.RowCount - 1

            tmp = tmp + Val(DataGridView1("ColumnPsiL", Red1).Value)

        Next Red1

        SumaPsiL = tmp
        LabelSumaPsiL.Text = "Σ(ψ*l)=" & SumaPsiL & " W/K"
    End Sub

    Private Sub ButtonWriteCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWriteCode.Click
        SubSaveAndClose()
    End Sub

    Sub SubWriteCode()
        ' Only rows 0 to RowCount-2 are serialized, so the blank row is excluded; the result comes
        ' back through the shared MyGridCode.
        SubWriteGridCodeNew2(DataGridView1, 0, DataGridView1.RowCount - 2)
        TextBoxCode.Text = MyGridCode
        Dim k, Red As Integer
        ' Construction type and selected row index both matrices, so each combination keeps its
        ' own code and Σ(ψ*l).
        k = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Red = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.RumunijaCodeLinMatrix(k, Red) = MyGridCode
        FormRumunijaSlojevi.LabelSumaPsiL.Text = "Σ(ψ*l)=" & SumaPsiL & " W/K"
        MDIParent1.PodaciAll.PodaciE3.RumunijaSumaPsiLMatrix(k, Red) = SumaPsiL
    End Sub

    Private Sub ButtonReadCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReadCode.Click
        SubReadCode()
    End Sub

    Sub SubReadCode()
        ' The grid is rebuilt from the text box, so the total is recomputed afterwards.
        SubReadGridCode6(Me.Name, 2, TextBoxCode.Text, DataGridView1, True, 2, 0)
        SubSumaPsiL()
    End Sub

    Sub SubSize()
        Dim ScrollWidth As Integer
        If FormNavigatorNew.Visible = True Then ScrollWidth = FormNavigatorNew.Width

        Me.Top = 0
        Me.Left = FormS1.Left
        ' The form takes half the parent height, less a 110 margin, and leaves width for the
        ' navigator (when visible), FormL1 and FormProp, plus 22.
        Me.Height = (MDIParent1.Height - 110) / 2
        Me.Width = MDIParent1.Width - ScrollWidth - FormL1.Width - FormProp.Width - 22
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
    End Sub
End Class
