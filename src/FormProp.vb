''' <summary>
''' Property grid of the selected layer (MDIParent1.PodaciNew.PodaciSloj, ClassSloj). The callers fill
''' the layer values and refresh PropertyGrid1.
''' </summary>
Public Class FormProp
    ''' <summary>
    ''' Name of the form that last placed this one.
    ''' </summary>
    Public SourceForm As String = ""

    Private Sub FormProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        PropertyGrid1.SelectedObject = MDIParent1.PodaciNew.PodaciSloj
        Me.Text = JezikNamespace.OsobineSloja(FormIntro.Jezik)
        SubPosition(SourceForm)
    End Sub

    ''' <summary>
    ''' Right edge of the parent, 250 wide like FormStructureProperties, in the lower half so that
    ''' the structure properties above it stay visible. callerName is the form that opens it.
    ''' </summary>
    Public Sub SubPosition(ByVal callerName As String)
        SourceForm = callerName
        Me.Width = 250
        Me.Left = MDIParent1.Width - 22 - Me.Width
        Me.Top = (MDIParent1.Height - 110) / 2
        Me.Height = (MDIParent1.Height - 110) / 2
    End Sub
End Class
