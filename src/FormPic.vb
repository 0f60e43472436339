Option Strict Off
Option Explicit On

''' <summary>
''' Pictures of the EN ISO 14683 thermal bridge cases. The case picked in the list is shown in
''' PictureBox1; ButtonTransfer writes it as the EN case of the bridge selected in FormLV
''' (FormLV.SelRow), whose number the button shows ("Transfer to num.N").
''' </summary>
Partial Public Class FormPic
    Inherits System.Windows.Forms.Form

    Private Sub FormPic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim grupa As String
        Dim i As Integer
        Me.MdiParent = MDIParent1
        ' Group letters and the number of cases in each group of EN ISO 14683.
        Dim grupe() As String = {"B", "C", "F", "GF", "IW", "P", "R", "W"}
        Dim broj() As Integer = {4, 8, 8, 16, 6, 4, 12, 18}
        ListBoxENcase.Items.Clear()
        For g As Integer = 0 To UBound(grupe)
            grupa = grupe(g)
            For i = 1 To broj(g)
                ListBoxENcase.Items.Add(grupa & CStr(i))
            Next
        Next
        ButtonTransfer.Text = "Transfer to num." & CStr(FormLV.SelRow)
    End Sub

    Private Sub ListBoxENcase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxENcase.SelectedIndexChanged
        If ListBoxENcase.SelectedIndex < 0 Then Exit Sub
        PictureBox1.Image = FormLV.FunLoadENslike(CStr(ListBoxENcase.SelectedItem))
    End Sub

    Private Sub ButtonTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTransfer.Click
        If ListBoxENcase.SelectedIndex < 0 Then Exit Sub
        Dim ENcase As String = CStr(ListBoxENcase.SelectedItem)
        MDIParent1.PodaciNew.PodaciLinijskeVeze.ENcase(FormLV.SelRow) = ENcase
        FormLV.DataGridView1("ColumnENcase", FormLV.SelRow - 1).Value = ENcase
        FormLV.PropertyGridLV.Refresh()
        FormLV.SubWriteCodeLV()
    End Sub

End Class
