' Designer-generated partial form that declares a combo box, property grid, two buttons, a check
' box and public settings fields with defaults; its Dispose releases the component container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormIntro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only when disposing is True and it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBoxRoJezikPismo As System.Windows.Forms.ComboBox
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents ButtonAE As System.Windows.Forms.Button
    Friend WithEvents ButtonKI As System.Windows.Forms.Button
    Friend WithEvents CheckBoxEnglish As System.Windows.Forms.CheckBox

    Public Verzija As String = "AL"
    Public PodVerzija As String = ""
    Public VIPuser As String = ""
    Public PropisiSelected As Integer
    ''' <summary>
    ''' VB array bounds are inclusive, so Drzava is 11 by 11, indices 0 to 10.
    ''' </summary>
    Public Drzava(10, 10) As String
    Public DrzavaSelectedCase As Integer
    ''' <summary>
    ''' JezikPismo and Obavestenje each hold 11 strings, indices 0 to 10.
    ''' </summary>
    Public JezikPismo(10) As String
    Public JezikPismoSelectedCase As Integer
    Public Jezik As Integer
    Public Vlasnik As String = ""
    Public LicencaType As Integer = 4
    Public Futer As String = ""
    Public LogoBoolean As Boolean = True
    Public Obavestenje(10) As String
    Public AlbaniaSolarData As Integer = 0
    Public ToolTipOnEnglish As Boolean = False
    Public EnglishBoolean As Boolean = False

    ''' <summary>
    ''' Field initializers such as LicencaType = 4 run before InitializeComponent is called here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
