' Declares one part of a Windows Forms window: the child controls and grid columns it creates, its
' disposal, and a large set of public numeric fields that other code fills and reads. The fields
' come in groups that share array shapes. Single-index arrays sized 12 line up with the first
' index of the two-dimensional arrays. Arrays sized 20 line up with their second index. Values
' therefore pass between the groups by matching indices.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEN13788
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base-class cleanup run even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone; the null check covers forms that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls here, so this call must
            ' stay last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelRoomVolume As System.Windows.Forms.Label
    Friend WithEvents LabelMoistureProductionRate As System.Windows.Forms.Label
    Friend WithEvents ColLayerNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerSifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerDeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerRo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerLa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerMi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndTdif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTdif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDeltaPsat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLayerSd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnG As System.Windows.Forms.DataGridViewTextBoxColumn

    Public TestCase As String 'za direktne prosledjivanje Te, fi, i File u slucaju "OBVIVEL" (za kraj "Ti")
    Public Tsi As Decimal
    Public Pi As Decimal
    Public Pe As Decimal
    Public fRsi As Decimal
    Public fRsiEq1 As Decimal
    Public Psat As Decimal

    Public TsiManual As Boolean  'flag to indicate means of Tsi calculation 

    ''' <summary>
    ''' Visual Basic upper bounds are inclusive, so this holds 6 by 51 strings.
    ''' </summary>
    Private SU(5, 50) As String
    Public BuildingClass As Integer = 4
    Public V As Decimal
    Public G As Decimal

    Public OnLoadBoolean As Boolean = True

    Public OnlyForHD As Boolean = True

#Region "IZRACUNAVANJE od SLOJ.T-a"
    Public nSlojeva As Integer
    Public sumaT As Decimal

    ''' <summary>
    ''' Each single-index array sized 20 has 21 slots, indices 0 to 20, matching the second index of
    ''' the two-dimensional arrays below.
    ''' </summary>
    Public SlojPprim(20) As Decimal
    Public SlojDifR(20) As Decimal
    Public Mesec As Integer
    ''' <summary>
    ''' Sized 12 means 13 entries, indices 0 to 12, the same range as the first index of the
    ''' two-dimensional arrays.
    ''' </summary>
    Public Te(12) As Decimal
    Public Ti(12) As Decimal
    Public FiI(12) As Decimal
    Public FiE(12) As Decimal

    Public PsatI(12) As Decimal
    Public PsatE(12) As Decimal

    Public Pint(12) As Decimal
    Public Pext(12) As Decimal

    '==== NEW ARRAY DECLARATIONS ==============
    Public SlojT(12, 20) As Decimal
    ''' <summary>
    ''' Shaped 13 by 21, so an element is addressed by a 0–12 index and a 0–20 index.
    ''' </summary>
    Public SlojdT(12, 20) As Decimal
    Public SlojPie(12, 20) As Decimal
    Public SlojPsat(12, 20) As Decimal
    Public SlojdPprim(12, 20) As Decimal
    Public SlojDeltaPsat(12, 20) As Decimal
    Public SlojDeb(20) As Decimal
    Public SlojSd(20) As Decimal
    Public SlojG(12, 20) As Decimal
    '=======================================
    Public MoistureG(12) As Decimal 'used to geet data from Form1.dll to here once it is reset to 0


    Public SlojR(20) As Decimal 'added 27.04.2006
    ''' <summary>
    ''' The D suffix keeps the literal Decimal, avoiding an implicit conversion from Double.
    ''' </summary>
    Public DeltaO As Decimal = 0.2D 'solution precision

    Public Days(12) As Integer 'no if dana

#End Region

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so no code may
    ''' touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
