' Holds the form's public state for a heat-loss calculation: areas, perimeters, thermal
' resistances, soil properties, insulation inputs, results, formula text for display and print
' buffers, grouped into a first set and a second set suffixed with 2. The constructor only runs
' InitializeComponent, and Dispose releases the designer's component container before the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTlo
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public OnLoadBoolean As Boolean

    Public A As Decimal
    Public O As Decimal
    Public Bprim As Decimal
    Public w As Decimal
    Public Z As Decimal

    Public VrstaTla As Integer = 0
    Public LambdaTla As Decimal
    Public ToplotniKapacitetTla As Decimal = 3000000 'c.

    Public Rsi As Decimal
    Public Rf As Decimal = 0
    Public Rse As Decimal

    Public Dt As Decimal = 0
    Public Uo As Decimal = 0
    Public UoPsi As Decimal = 0
    Public U As Decimal = 0
    Public Ls As Decimal = 0
    Public Psi As Decimal = 0

    ''' <summary>
    ''' These Formula fields hold display text and are never evaluated here; for example, A = 100
    ''' and P = 40 in this text give B' = 100 / 20 = 5. FormulaUo, FormulaUbf and FormulaUgf start
    ''' empty.
    ''' </summary>
    Public FormulaBprim As String = "B' = A / (0.5 * P)"
    Public FormulaDt As String = "dt = w + λ *(Rsi + Rf + Rse)"
    Public FormulaUo As String = ""
    Public FormulaU As String = "U = Uo"
    Public FormulaLs As String = "Ls = A*Uo + P*ΔΨ"

    Public PodnaIzolacijaCase As Integer
    Public LambdaPodneIzolacije As Decimal
    Public DebljinaPodneIzolacije As Decimal
    Public TextPodNaTlu As String

    Public IvicnaIzolacijaCase As Integer = 0
    Public DeltaPsiIvicneIzolacije As Decimal = 0
    Public SirinaIvicneIzolacije As Decimal = 0
    Public VisinaIvicneIzolacije As Decimal = 0
    Public DebljinaIvicneIzolacije As Decimal = 0
    ''' <summary>
    ''' This is the only edge-insulation field with a non-zero default, so a lambda of 0.04 is in
    ''' place before any input.
    ''' </summary>
    Public LambdaIvicneIzolacije As Decimal = 0.04
    Public Dprim As Decimal = 0 'dubina ukopavanja
    Public Rprim As Decimal = 0 'termicki otpor atmosferskog zraka
    Public FormulaDeltaPsi As String = "ΔΨ = -(λ/Π)* (ln((D/dt)+1) - ln((D/dt+d')+1))"

    Public A2 As Decimal
    Public O2 As Decimal
    Public Bprim2 As Decimal
    Public Z2 As Decimal = 2

    ''' <summary>
    ''' The surface resistances of the second set start preset (0.17 and 0.04, then 0.14 and 0.04),
    ''' while Rf2 and Rw start at 0.
    ''' </summary>
    Public RsiF2 As Decimal = 0.17
    Public Rf2 As Decimal = 0
    Public RseF2 As Decimal = 0.04
    Public RsiW As Decimal = 0.14
    Public Rw As Decimal = 0
    Public RseW As Decimal = 0.04

    Public VrstaTla2 As Integer = 0
    Public LambdaTla2 As Decimal = 1.5
    Public ToplotniKapacitetTla2 As Decimal = 3000000 'c.

    Public Dt2 As Decimal = 0
    Public w2 As Decimal
    Public Dw As Decimal = 0
    Public Ubw As Decimal = 0
    Public TextZidUTlu As String = ""

    Public Ubf As Decimal = 0
    Public FormulaUbf As String = ""

    Public Ugf As Decimal = 0
    Public FormulaUgf As String = ""

    Public Sklop1 As String = ""
    Public Sklop2 As String = ""

    ''' <summary>
    ''' A bound of 30 gives 31 slots, indices 0 to 30.
    ''' </summary>
    Public PrintPodNaTlu(30) As String   'OVO SLUZI ZA PRINTANJE REZULTATA
    Public PrintZidUTlu(30) As String   'OVO SLUZI ZA PRINTANJE REZULTATA

    Public UslovPovrsinaPodaNaTlu1 As Boolean
    Public UslovObimPodaNaTlu1 As Boolean
    Public UslovDebljinaZidaZaPodNaTlu1 As Boolean

    Public boja0 As Color = Color.White
    Public boja1 As Color = Color.Orange
    Public boja2 As Color = Color.LightBlue

    Public PTcode As String
    Public ZTcode As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components field can be Nothing when the designer added no components, so it is
            ' checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base form is still disposed if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
