' Declares the fields of a Windows Forms window: designer-managed buttons, panels, labels, a combo
' box and a property grid held as WithEvents fields, plus public arrays and values that other code
' can read or set. The constructor builds the controls, and Dispose releases the components
' container before disposing the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormE2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls.
    ''' </summary>
    Friend WithEvents ButtonSistemiQw As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiQwPrim As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiQve As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiOsvetljenje As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiPomocnaEnergija As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiQvePrim As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiPovratnaEnergija As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiOsvetljenjePrim As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiQc As System.Windows.Forms.Button
    Friend WithEvents TabPageGeometrija As System.Windows.Forms.TabPage
    Friend WithEvents PropertyGridGeometrija As System.Windows.Forms.PropertyGrid
    Friend WithEvents ComboBoxFaktorOblika As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFaktorOblika As System.Windows.Forms.Label
    Friend WithEvents Panel1Geometrija As System.Windows.Forms.Panel
    Friend WithEvents ButtonMaxHeight As System.Windows.Forms.Button
    Friend WithEvents PanelControls As System.Windows.Forms.Panel
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonNormalHeight As System.Windows.Forms.Button
    Friend WithEvents ButtonNormal As System.Windows.Forms.Button
    Friend WithEvents LabelHead As System.Windows.Forms.Label
    Friend WithEvents ButtonMax As System.Windows.Forms.Button
    Friend WithEvents ButtonInfo As System.Windows.Forms.Button

    Public LoadFormE2 As Boolean
    ''' <summary>
    ''' Grafik starts at 1; every other public field starts at its type's default.
    ''' </summary>
    Public Grafik As Int32 = 1
    Public Bobj As Button
    ''' <summary>
    ''' An upper bound of 12 gives each of these arrays 13 Decimal elements, indices 0 through 12,
    ''' all zero at start.
    ''' </summary>
    Public Qt(12) As Decimal
    Public Qv(12) As Decimal
    Public Qtv(12) As Decimal
    Public Qsol(12) As Decimal
    Public Qlj(12) As Decimal
    Public Qel(12) As Decimal
    Public Qh(12) As Decimal
    Public TempMaxVal As Decimal

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form's cleanup run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, and only if it was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
