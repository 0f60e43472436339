' Part of a Windows Forms form, wiring its Activated event to a handler that performs no action.
Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form

    Private Sub FormInputCG_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

End Class
