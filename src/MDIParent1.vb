' Partial Windows Forms MDI parent form that also carries public fields shared across the program,
' such as the ClassAll and ClassNew data objects, language choice, open-file status, print
' settings and integer offsets. The constructor builds the designer controls, and Dispose releases
' the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Both objects are created with the form, so they are not Nothing unless other code replaces
    ''' them.
    ''' </summary>
    Public PodaciAll As New ClassAll
    Public PodaciNew As New ClassNew
    Public Jezik As Integer = 1 '1-srpski lat, 2-engleski, 3-srpski cir.
    Public FileOpened As Boolean = False
    Public FileName As String = ""
    Public FilePath As String = ""
    Public Kraj As Boolean = False
    Public PrintFont As String = ""
    Public PrintStyle As Integer = 0
    Public PrintChapterNumberBoolean As Boolean = True
    Public Poglavlje As Integer = 3
    Public MatWWW As String = ""
    Public FormStaklenik1LoadBoolean As Boolean = False
    Public dX As Integer = 22
    Public dY As Integer = 112
    Public w1 As Decimal = 0.33D
    Public PicSklopShow As Boolean
    Public RumunijaListaSklopova As Boolean

    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Field initializers above have already run by the time InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block means the base form is disposed even if disposing the container
        ' throws.
        Try
            ' components stays Nothing when the designer added no components, and managed objects
            ' are disposed only on an explicit Dispose call, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
