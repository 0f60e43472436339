''' <summary>
''' Lists 36 locations from ModulePodaci in a grid, as an MDI child placed at the top with FormS1's
''' left edge and size. Clicking a row stores that row's number and shows its location on the OK
''' button. OK then selects the matching entry in FormL1's location combo box.
''' </summary>
Public Class FormGridT
    ''' <summary>
    ''' Holds the 1-based number from column 0 of the clicked row, or 0 after a header click.
    ''' </summary>
    Public SelectedLocationIndex As Integer

    Private Sub FormGridT_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        SubPosition()
    End Sub
    Public Sub SubPosition()
        Me.Top = 0
        Me.Left = FormS1.Left
        Me.Width = FormS1.Width
        Me.Height = FormS1.Height
    End Sub
    Public Sub SubLoadDataAlbaniaT()
        ' 37 rows are allocated but the loop fills only rows 0 to 35, so row 36 stays empty.
        Me.DataGridView1.RowCount = 37
        For i = 1 To 36
            Me.DataGridView1.Item("ColumnNum", i - 1).Value = i
            Me.DataGridView1.Item("ColumnLocation", i - 1).Value = ModulePodaci.Location(i)
            Me.DataGridView1.Item("ColumnZona", i - 1).Value = ModulePodaci.Zona(i)
            Me.DataGridView1.Item("ColumnTe", i - 1).Value = ModulePodaci.Te(i)
            Me.DataGridView1.Item("ColumnTa", i - 1).Value = ModulePodaci.Ta(i)
            Me.DataGridView1.Item("ColumnHD", i - 1).Value = ModulePodaci.HD(i)
            Me.DataGridView1.Item("ColumnHDD", i - 1).Value = ModulePodaci.HDD(i)
        Next
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim n As Integer
        Dim s As String = ""
        If Not e.RowIndex < 0 Then
            ' Clicking the empty last row converts Nothing to 0.
            n = CInt(Me.DataGridView1.Item(0, e.RowIndex).Value)
            s = CStr(Me.DataGridView1.Item("ColumnLocation", e.RowIndex).Value)
            SelectedLocationIndex = n
            ButtonOK.Text = "OK  " + s
        Else
            SelectedLocationIndex = 0
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Me.Cursor = Cursors.WaitCursor
        ' The combo box is 0-based, so location number 5 selects index 4, while 0 gives -1 and
        ' clears the selection.
        FormL1.ComboBoxLokacija.SelectedIndex = SelectedLocationIndex - 1
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
