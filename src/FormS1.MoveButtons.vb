' Routes clicks on the move-up and move-down buttons to one shared routine, SubMoveSklop, passing
' True for up and False for down.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic
Partial Public Class FormS1
	Inherits System.Windows.Forms.Form

    Private Sub ButtonMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveUp.Click
		SubMoveSklop(True)
	End Sub

    Private Sub ButtonMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveDown.Click
		SubMoveSklop(False)
	End Sub


End Class
