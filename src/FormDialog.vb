''' <summary>
''' Lets the user pick one of 25 construction types and enter text before confirming. Choosing a
''' type stores its 1-based number in the shared data and refreshes FormL1's tree and label. OK
''' stays hidden until the text box has text; it then opens FormM2 and closes this dialog.
''' </summary>
Public Class FormDialog
    Public SelectedTip As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Blocks confirming an empty input, since OK stays visible once shown.
        If TextBoxInput.Text = "" Then Exit Sub
        DialogResult = Windows.Forms.DialogResult.OK
        FormM2.Show()
        FormM2.BringToFront()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormDialog_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        Call SubProvera()
        TextBoxInput.Focus()
    End Sub

    Private Sub FormDialog_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        OK_Button.Visible = False


        Dim J As Integer
        Dim pi As String = ""
        Dim expSelTipKonstrukcije As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije

        ComboBox1.Items.Clear()

        For J = 1 To 25
            pi = TipSklopaMatrix(J, FormIntro.Jezik)
            ComboBox1.Items.Add(pi)
        Next

        ' The stored type is 1-based and the combo index 0-based, so type 3 selects index 2; a
        ' stored 0 gives index -1, leaving nothing selected and the input hidden.
        ComboBox1.SelectedIndex = expSelTipKonstrukcije - 1

        SubJezik()

        If ComboBox1.Text = "" Then
            TextBoxInput.Visible = False
        ElseIf ComboBox1.Text <> "" Then
            TextBoxInput.Visible = True
            TextBoxInput.Focus()
        End If

    End Sub

    Sub SubJezik()
        LabelConstructionType.Text = JezikNamespace.ModuleJezik.TipKonstrukcije(FormIntro.Jezik)
    End Sub

    Private Sub TextBoxInput_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxInput.TextChanged
        Call SubProvera()
    End Sub

    Sub SubProvera()
        ' OK is never hidden again here, so clearing the text afterwards leaves it visible.
        If TextBoxInput.Text <> "" Then
            OK_Button.Visible = True
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Converts back to 1-based, so index 2 gives type 3.
        SelectedTip = ComboBox1.SelectedIndex + 1

        MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije = SelectedTip
        FormL1.TreeView1.CollapseAll()
        FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
        FormL1.LabelSelectedKonstrukcija.Text = sender.text
        FormL1.LabelSelectedKonstrukcija.Visible = True

        TextBoxInput.Visible = True

    End Sub

End Class
