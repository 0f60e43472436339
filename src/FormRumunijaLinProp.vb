''' <summary>
''' Child form of MDIParent1 that shows the shared PodaciRumunijaLin object in a property grid and
''' hands add and delete requests to FormRumunijaLin. Clearing empties the selected grid row,
''' reloads FormRumunijaLin's fields from those cells and resets the shared object.
''' </summary>
Public Class FormRumunijaLinProp

    Private Sub FormRumunijaLinProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        PropertyGrid1.SelectedObject = MDIParent1.PodaciNew.PodaciRumunijaLin
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        FormRumunijaLin.SubAddNew()
    End Sub

    Private Sub ButtonDeteteSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDeteteSelected.Click
        FormRumunijaLin.SubDeleteSelected()
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        SubClear()
    End Sub



    Public Sub SubClear()
        With FormRumunijaLin
            ' NumSelected is treated as 1-based, so NumSelected 3 clears row index 2.
            .DataGridView1.Item("ColumnCase", .NumSelected - 1).Value = ""
            .DataGridView1.Item("ColumnL", .NumSelected - 1).Value = 0
            .DataGridView1.Item("ColumnPsi", .NumSelected - 1).Value = 0
            .DataGridView1.Item("ColumnPsiL", .NumSelected - 1).Value = 0
            ' Fields are read back from the just-cleared cells, giving PsiL = 0 * 0 = 0.
            .LinCase = .DataGridView1.Item("ColumnCase", .NumSelected - 1).Value
            .Psi = Val(.DataGridView1.Item("ColumnPsi", .NumSelected - 1).Value)
            .Duzina = Val(.DataGridView1.Item("ColumnL", .NumSelected - 1).Value)
            .PsiL = .Psi * .Duzina
            .SubReadNumProp(.NumSelected - 1)
            MDIParent1.PodaciNew.PodaciRumunijaLin.LinCase = ""
            MDIParent1.PodaciNew.PodaciRumunijaLin.Duzina = 0
            MDIParent1.PodaciNew.PodaciRumunijaLin.Psi = 0
            ' Redraws the grid so it shows the values just reset in code.
            PropertyGrid1.Refresh()
        End With
    End Sub
    Public Sub SubPosition()
        With Me
            .Top = 0
            .Width = 250
            ' Keeps the right edge 22 pixels inside the parent's width.
            .Left = MDIParent1.Width - 22 - .Width
            ' Half of the parent's height less 110, e.g. 810 gives 350.
            .Height = (MDIParent1.Height - 110) / 2
        End With
    End Sub
End Class
