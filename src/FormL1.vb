' Partial Windows Forms class that holds the form's public calculation and display state alongside
' the controls it declares. The constructor has InitializeComponent build the controls before
' anything else runs. Dispose frees the component container, then the base form. Most state fields
' start at neutral values (0, False, empty strings, 1.0 scales, white, orange and light-blue
' colours) until other code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

#Region "Deklaracije_promenljivih"

    Public OnLoadBoolean As Boolean = True

    ' Promenljive podrazumevane komponente
    Public TipKonstrukcije As Integer
    Public TipK As String = ""
    Public TipVentilisanosti As Integer = 0
    Public PanelnoGrejanje As Integer = 0
    Public IzmedjuStanova As Integer = 0
    Public MalePovrsine As Integer = 0
    Public Lagan As Integer = 0
    Public WindowFrameType As Integer = 0

    ''' <summary>
    ''' Umax and the Decimal fields below without an initializer start at 0, and VentBoolean starts
    ''' at False.
    ''' </summary>
    Public VentBoolean As Boolean
    Public Umax As Decimal
    Public Rsi As Decimal = 0
    Public Rse As Decimal = 0
    Public Fx As Decimal = 0
    Public OpisTipaKonstrukcije As String = ""
    Public EnergetskiRazredTabela As Integer = 1
    Public TransferSamoPovrsine As Boolean = False
    Public KartaBoolaean As Boolean = False

    Public ExpandBoolean As Boolean = False

    Public SrbijaShowBoolean As Boolean = False
    Public BugarskaShowBoolean As Boolean = False

    ''' <summary>
    ''' An upper bound of 12 gives each array thirteen Decimal slots, indices 0 through 12, all 0 at
    ''' construction.
    ''' </summary>
    Public GrejanjePoMesecimaMatrix(12) As Decimal
    Public HDMatrix(12) As Decimal


    Public NaslovTabProjekat As String = ""
    Public NaslovTabLokacija As String = ""
    Public NaslovTabKonstrukcija As String = ""

    Public LetnjiRezimBoolean As Boolean
    Public DifuzijaBoolean As Boolean

    Public TipGradnje As Integer
    ''' <summary>
    ''' Bounds (3, 10) give a 4 by 11 grid of 44 strings, each Nothing until filled, so readers must
    ''' handle Nothing entries.
    ''' </summary>
    Public TipGradnjeMatrix(3, 10) As String

    ''' <summary>
    ''' These two fields start at 1.0, unlike the uninitialised Decimal fields nearby, which start
    ''' at 0.
    ''' </summary>
    Public FaktorIskoriscenjaDobitakaToplote As Decimal = 1.0D
    Public VremenskaKonstanta As Decimal = 1.0D

    ''' <summary>
    ''' These heating-schedule fields have no initializer, so each is 0 until assigned. Any division
    ''' by them before assignment would raise DivideByZeroException.
    ''' </summary>
    Public BrojDanaGrejanjaNedeljno As Decimal
    Public BrojSatiGrejanjaDnevno As Decimal
    Public OdnosBrojaSatiGrejanja As Decimal
    Public RedukcioniFaktorGrejanja As Decimal
    Public CmDinamickiParametar As Decimal

    Public FormulaTauH0krozTau As Integer

    Public boja0 As Color = Color.White
    Public boja1 As Color = Color.Orange
    Public boja2 As Color = Color.LightBlue

    Public QhNdInterm As Decimal
    Public QhNdIntermSpec As Decimal

    ' Climate Zone
    Public CGzona As Integer
    Public ManualSolarData As Boolean = False

    Public BGzona As Integer
    Public ALzona As String

    ' Promenljive za transformisanje koordinata
    Public scX As Decimal = 1.0D
    Public scY As Decimal = 1.0D
    Public dX As Integer = 0
    Public dY As Integer = 0
    Public ZoomScale As Decimal = 1.0D


    ' Sections Type
    Public PasosType As Integer = 1

#End Region

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent assigns them, so it must run
    ''' first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, only base cleanup runs and the container is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As WithEvents fields, handlers declared with Handles clauses attach to each control through
    ''' its field. Assigning a new control to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents TabPageSetup As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAdditionalBuildingData As System.Windows.Forms.TabPage
    Friend WithEvents TabControlPrekidiGrejanja As System.Windows.Forms.TabControl
    Friend WithEvents TabPagePrekidiGrejanjaPodesavanja As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePrekidiGrejanjaRacunica As System.Windows.Forms.TabPage
    Friend WithEvents PanelPrekidiGrejanjaCalculation As System.Windows.Forms.Panel
    Friend WithEvents PanelKonstrukcijaControls As System.Windows.Forms.Panel
    Friend WithEvents PanelKonstrukcijaParametars As System.Windows.Forms.Panel
    Friend WithEvents PropertyGridBuildingData As System.Windows.Forms.PropertyGrid
    Friend WithEvents ButtonMaxHeight As System.Windows.Forms.Button
    Friend WithEvents PanelControls As System.Windows.Forms.Panel
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonNormalHeight As System.Windows.Forms.Button
    Friend WithEvents ButtonNormal As System.Windows.Forms.Button
    Friend WithEvents LabelHead As System.Windows.Forms.Label
    Friend WithEvents ButtonMax As System.Windows.Forms.Button
    Friend WithEvents PanelTehnickiOpisCommand As System.Windows.Forms.Panel
    Friend WithEvents ButtonNePrimenjujeSeNa As System.Windows.Forms.Button
    Friend WithEvents LinkLabelWikipedia As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelGMaps As System.Windows.Forms.LinkLabel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMapa As System.Windows.Forms.Button
    Friend WithEvents ButtonExpand As System.Windows.Forms.Button
    Friend WithEvents ButtonColapse As System.Windows.Forms.Button
    Friend WithEvents LabelSelectedKonstrukcija As System.Windows.Forms.Label
    Friend WithEvents LabelOdgovara As System.Windows.Forms.Label
    Friend WithEvents LabelRmin As System.Windows.Forms.Label
    Friend WithEvents LabelRoNonResidental As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRoNonResidental As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGrid As System.Windows.Forms.Button
End Class
