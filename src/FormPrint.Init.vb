<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Builds the controls, then allocates the page-state arrays that the BeginPrint and PrintPage
    ''' handlers index, so a report can be previewed as soon as the form exists.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ReDim ProjekatStranaBoolean(3)
        ReDim BilansStranaBoolean(9)
        ReDim LinijskeVezeStrana(3)
        ReDim BooleanStrana(10)
        ReDim PrintTip(10)
        ReDim PrintRow(10)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Print options set by the check boxes of this window.
    Public PrintPageNumberBoolean As Boolean
    Public PrintChapterNumberBoolean As Boolean
    Public DrawGridCGboolean As Boolean

    ' Page state of the CG zone description (PrintDocument12): flags for pages 1..7.
    Public KrajPrintTehnickiOpisZoneCGboolean As Boolean
    Public PrintInfiltracijaCGboolean As Boolean
    Public TehnickiOpisZoneCGStranaBoolean(8) As Boolean

    ''' <summary>
    ''' Width of the window with only the option box shown (GroupBox1 plus a margin).
    ''' </summary>
    Public FormSirina1 As Integer

    ' Printable assemblies (U above zero), counted by SubSklopovi: in all, and per category grid.
    Public BrojacSklopovaZaPrint As Integer
    Public BrojacNetransparentnihSklopovaKontaktSaVazduhomZaPrint As Integer
    Public BrojacNetransparentnihSklopovaKontaktSaTlomZaPrint As Integer
    Public BrojacTransparentnihSklopovaZaPrint As Integer
    Public PodPoglavlje As Integer
    Public PodPodPoglavlje As Integer

    ''' <summary>
    ''' Number of rows of the U table (FormE5.DataGridView2) before the first empty row.
    ''' </summary>
    Public TabelaAUFbrojSklopova As Integer

    ' Assembly (type, number) the Komora and CG page routines print next.
    Public SelectedTip As Integer
    Public SelectedNum As Integer
    Public KomoraBrojSklopovaZaPrint As Integer

    ' Printable flag per (type 1..25, number 1..50), and the printable assemblies in print order.
    Public PrintSklopMatrixBoolean(25, 50) As Boolean
    Public PrintTipSklopaMatrixPoRedu(100) As Integer
    Public PrintNumSklopaMatrixPoRedu(100) As Integer
    ''' <summary>
    ''' "type;number" of printable assembly 1..100.
    ''' </summary>
    Public Sklop(100) As String

    ' Page state per list entry 0..99 and page slot 0..9 (Komora style).
    Public KomoraStranaZaSklop(99, 9) As Boolean
    Public KomoraStranaZaStaklenik(99, 9) As Boolean
    Public StranaZaSklop(99) As Boolean
    ' Checked entries of the Komora grids, from index 0 (one spare entry past the last).
    Public KomoraPrintTip(100) As Integer
    Public KomoraPrintNum(100) As Integer
    ' Greenhouses ticked for printing (rows of FormStaklenik1.DataGridView1), from index 0.
    Public StakleniciZaPrint(100) As Integer
    Public BrojStaklenikaZaPrint As Integer
    ' GridNum chosen by the user, kept while the all-assemblies report walks the three grids.
    Private GridNumPrePrinta As Integer

End Class
