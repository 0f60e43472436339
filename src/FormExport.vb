''' <summary>
''' File > Export. The menu item that opens it is never enabled, and no caller says what is
''' exported, so the window holds nothing yet.
''' </summary>
Partial Public Class FormExport

    Private Sub FormExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
    End Sub

End Class
