''' <summary>
''' Shows an About window as an MDI child of MDIParent1, filled on load from FormIntro's version
''' strings and the assembly info. A double-click on the logo reveals a text box that holds the
''' application's directory path.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Me.MdiParent = MDIParent1
        Dim applicationTitle As String = "EvdaRen" & FormIntro.Verzija
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = applicationTitle
        Me.LabelVersion.Text = FormIntro.PodVerzija
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
        Dim tttt As String = My.Application.Info.DirectoryPath
        TextBox1.Text = tttt
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LogoPictureBox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LogoPictureBox.MouseDoubleClick
        ' TextBox1 is filled during load but only shown here, so the path stays hidden until a
        ' double-click.
        TextBox1.Visible = True
    End Sub

End Class
