''' <summary>
''' MDI child window whose picture box hands all painting to FormSolMatrix.SubDrawSol2, passing its
''' own sender and paint arguments.
''' </summary>
Public Class FormPicSol

    Private Sub PictureBoxDayTemperatures_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDayTemperatures.Paint
        FormSolMatrix.SubDrawSol2(sender, e)
    End Sub

    Private Sub FormPicSol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
    End Sub
End Class
