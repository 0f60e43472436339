''' <summary>
''' Country map with the chosen location. RadioButton1 sits on the map picture, its top-left corner
''' 4 pixels up and left of the location's map point (Xcoord, Ycoord), labelled with Lokacija.
''' FormL1.ButtonMapa and the Romanian location change place it the same way.
''' </summary>
Public Class FormMapa

    Private Sub FormMapa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        SubMapa()
    End Sub

    Private Sub FormMapa_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SubMapa()
    End Sub

    ''' <summary>
    ''' Picks the map of the edition's country (FormIntro.DrzavaSelectedCase) and moves the marker to
    ''' the current location. Bulgaria shows its zone map; its locations and Macedonia's carry no
    ''' map position, so there the marker stays at Xcoord, Ycoord as the loader left them.
    ''' </summary>
    Public Sub SubMapa()
        Select Case FormIntro.DrzavaSelectedCase
            Case 0 : PictureBox1.Image = My.Resources.RS1
            Case 1 : PictureBox1.Image = My.Resources.CG1
            Case 2 : PictureBox1.Image = My.Resources.Bulgaria_zone
            Case 3 : PictureBox1.Image = My.Resources.MK1
            Case 4 : PictureBox1.Image = My.Resources.Al1
            Case 5 : PictureBox1.Image = My.Resources.Romania5
        End Select

        RadioButton1.Left = Xcoord - 4
        RadioButton1.Top = Ycoord - 4
        RadioButton1.Text = Lokacija
        RadioButton1.Checked = True
    End Sub

End Class
