Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class FormS1
	Inherits System.Windows.Forms.Form


    Public AutoOK As Boolean = False 'Automatski Radi Sve Tvoren program
    Public OnLoadForm As Boolean = True
    Public LoadSklop As Boolean = False
    Public AutoCodeWrite As Boolean = True 'automatski upisuje u bazu xls
    Public Postojece As Boolean = True 'Automatski provera da li postoji baza

    '--------------- Oblikovanje --------------------
    Public Orijentacija As Integer = 1
    Public OrijentacijaTemp As Integer = 1 'Ovo sluzi za sledece_tempBoja
    Public OrijentacijaDif As Integer = 1 'Ovo sluzi za sledece_difBoja
    Public KonstRazmeraBoolean As Boolean = False
    Public TBoolean As Boolean = True 'Stampaj i temperaturu i difuziju
    Public DifBoolean As Boolean = True 'Stampaj Difuziju
    Public PrikazDif As Boolean = True 'Prikazi Difuziju
    Public Skala As Single = 3
    Public SkalaTemp As Single = 3
    Public SkalaDif As Single = 3
    Public BojaBooleanTemp As Boolean = False
    Public OpisBooleanTemp As Boolean = False
    Public BojaBooleanDif As Boolean = False
    Public OpisBooleanDif As Boolean = False
    Public XstartTemp As Integer = 200
    Public XendTemp As Integer = 50
    Public XstartDif As Integer = 200
    Public XendDif As Integer = 50
    Public PoslednjiSloj As Integer = 0
    Public AutoSlika As Boolean = False

    Dim Myfont As New Font("Arial narrow", 10)
    Dim Myfont2 As New Font("Arial narrow", 8)
	''' <summary>
	''' VB array bounds are upper indices, so each of these holds 101 entries, 0 through 100.
	''' </summary>
	Public BooleanStrana(100) As Boolean
	Public BrojSklopova As Integer = 0
	Public PrintSklop(100) As String
	Public PrintTip(100) As Integer
	Public PrintRow(100) As Integer
    Public Rvazduha As Decimal = 0.16


    Public DataVisibleBoolaean As Boolean = False
    Public ScaleDeb As Decimal = 1

    Public SelectedSklopID As String = ""
    Public RTFletnjaStabilnost As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when disposing the components throws.
        Try
            ' components stays Nothing when the designer created no components, so it is checked
            ' first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
