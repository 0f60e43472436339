''' <summary>
''' Opens as an MDI child of MDIParent1, fits a 250-pixel-wide panel to the parent's right edge, and
''' shows MDIParent1.PodaciAll.PodaciE3 for editing in PropertyGrid1.
''' </summary>
Public Class FormStructureProperties
    Public SourceForm As String

    Private Sub FormStructureProperties_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        SubPosition()
        PropertyGrid1.SelectedObject = MDIParent1.PodaciAll.PodaciE3
    End Sub

    Public Sub SubPosition()
        Me.Top = 0
        Me.Width = 250
        Me.Left = MDIParent1.Width - 22 - Me.Width
        Me.Height = MDIParent1.Height - 110
    End Sub
End Class
