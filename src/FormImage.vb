''' <summary>
''' Makes the image form an MDI child of MDIParent1 when it loads.
''' </summary>
Public Class FormImage
    Private Sub FormImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
    End Sub
End Class
