''' <summary>
''' MDI child window drawing an illustration in PictureBox1 via ModuleS1.SubDraw with
''' OrijentacijaSklopa. Load sets and FormClosed clears MDIParent1.PicSklopShow, which tracks
''' whether the window is open.
''' </summary>
Public Class FormPicSklop
    Private Sub FormPicSklop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIParent1.PicSklopShow = False
    End Sub

    Private Sub FormPicSklop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        MDIParent1.PicSklopShow = True
        Me.Text = "Ilustration"
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' One argument is a third of the box height (270 pixels gives 90), and Resize calls
        ' Refresh so it is recomputed at each new size.
        ModuleS1.SubDraw(sender, e, True, 4, True, True, sender.height / 3, False, 100, 100, False, OrijentacijaSklopa, True, 0, 1)
    End Sub

    Private Sub PictureBox1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Resize
        PictureBox1.Refresh()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
