' Shows one legend entry in a movable MDI child window. The caller sets the form's size and
' position and picks a case index, and the three legend parts for that case are joined with
' commas. The copy button puts text on the clipboard.
Imports EvdaRen.ModuleLegenda


Public Class FormText

    Private Sub FormText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
    End Sub


    Public Sub SubWriteLegenda(ByVal sirina As Integer, ByVal visina As Integer, ByVal gore As Integer, ByVal levo As Integer, ByVal slucaj As Integer)

        Me.Width = sirina
        Me.Height = visina
        Me.Top = gore
        Me.Left = levo

        RichTextBox1.Text = leg1(slucaj) & ", " & leg2(slucaj) & ", " & leg3(slucaj)

    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        ' Copies only the selection if there is one; otherwise copies the whole text. Nothing is
        ' copied when the box is empty.
        If RichTextBox1.SelectedText.Length > 0 Then
            Clipboard.SetText(RichTextBox1.SelectedText)
        ElseIf RichTextBox1.Text <> "" Then
            Clipboard.SetText(RichTextBox1.Text)
        End If
    End Sub
End Class
