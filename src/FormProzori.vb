' The designer-managed half of the FormProzori form: public state that other code of the form
' reads and writes, the Dispose override, and the status label and DataGridView column fields that
' Handles clauses can bind to. TipProzora, SirinaProzora and VisinaProzora are parallel arrays, so
' one index describes one entry across all three. Each Izabrano string pairs with a SelectedRow
' integer for one lookup grid. The ...Selected fields hold single values apart from those arrays.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormProzori
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A VB bound of 50 gives 51 elements, indices 0 to 50. Any index above 50 throws
    ''' IndexOutOfRangeException, so the three arrays together hold at most 51 entries.
    ''' </summary>
    Public TipProzora(50) As Int32
    ''' <summary>
    ''' Decimal keeps decimal fractions such as 1.25 exact, where Double could round them in binary.
    ''' </summary>
    Public SirinaProzora(50) As Decimal
    Public VisinaProzora(50) As Decimal

    ''' <summary>
    ''' Both start at 1, not the Int32 default of 0, so code that reads them before any selection
    ''' gets 1.
    ''' </summary>
    Public SelectedRow As Int32 = 1
    Public SelectedCol As Int32 = 1

    ''' <summary>
    ''' Each Pom array has 41 slots, indices 0 to 40, and every slot starts as Nothing until it is
    ''' assigned.
    ''' </summary>
    Public Pom(40) As String
    Public Pom1(40) As String
    Public Pom2(40) As String

    ''' <summary>
    ''' Each Izabrano/SelectedRow pair is separate from the others, so changing one grid's pair
    ''' leaves the other pairs as they were.
    ''' </summary>
    Public UgIzabrano As String
    Public UgSelectedRow As Int32

    Public UfMetalIzabrano As String
    Public UfMetalSelectedRow As Int32

    Public UfPVCIzabrano As String
    Public UfPVCSelectedRow As Int32

    Public UfDrvoIzabrano As String
    Public UfDrvoSelectedRow As Int32

    Public PsiIzabrano As String
    Public PsiSelectedRow As Int32

    ''' <summary>
    ''' These fields hold one value each. Changing them does not touch the arrays above, and they
    ''' start at zero.
    ''' </summary>
    Public TipSelected As Int32
    Public MaterijalOkviraSelected As Int32
    Public SirinaProzoraSelected As Decimal
    Public VisinaProzoraSelected As Decimal
    Public SirinaRamaSelected As Decimal
    Public PsiSelected As Decimal
    Public UfSelected As Decimal
    Public UgSelected As Decimal

    ''' <summary>
    ''' The constructor only calls InitializeComponent, so the public fields keep their declared or
    ''' default values until other code sets them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if components.Dispose throws.
        Try
            ' AndAlso skips components.Dispose when disposing is False, which is the finalizer
            ' path where managed objects must not be touched, and also when components is Nothing.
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
    ''' WithEvents lets Handles clauses attach handlers to these fields. Friend opens them to the
    ''' whole assembly, not just this form.
    ''' </summary>
    Friend WithEvents ToolStripStatusKomentarProzori As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ColumnPsiOkvir As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsi1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsi2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPVCProfil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPVCUfMin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPVCUfMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTipProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSirinaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVisinaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnObimProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSirinaRama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaRama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFrameFactor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDuzinaFuga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaStakla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnObimStakla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSirina1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSirina2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSirina3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSirina4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVisina1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVisina2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVisina3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVisina4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnIDrama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOznakaSpecifikacije As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOznakaTermo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBrojKomada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKlasaSpojeva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefPropustljivosti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPom7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPom8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewUfDrvoColumnDebljina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDrvoUfMin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDrvoUf2Min As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
