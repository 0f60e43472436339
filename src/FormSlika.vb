Partial Public Class FormSlika
    Private Sub FormSlika_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
    End Sub
    Sub SubSlikaLoad(ByVal s As String)
        Dim sName As String
        sName = s
        On Error GoTo L0
        ' Any failure, such as a missing or unreadable file, jumps to L0.
        Dim staraSlika As Image = PictureBox1.Image
        PictureBox1.Image = Image.FromFile(sName)
        If staraSlika IsNot Nothing Then staraSlika.Dispose()
        Me.Text = sName
        Exit Sub
L0:
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Nothing
        Me.Text = "Ne postoji fajl   " & sName
    End Sub
End Class
