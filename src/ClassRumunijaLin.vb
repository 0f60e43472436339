''' <summary>
''' Backs a PropertyGrid for the selected row of FormRumunijaLin's grid. Getters read the form's
''' current number, case, ψ, length and ψ·l values. Setters write back to the form, to the
''' DataGridView1 row at NumSelected - 1, and then refresh FormRumunijaLinProp.PropertyGrid1.
''' Changing ψ or length recomputes ψ·l and calls SubSumaPsiL.
''' </summary>
Public Class ClassRumunijaLin

    <System.ComponentModel.Category("01. General")>
    <System.ComponentModel.DisplayName("Num.")>
    ReadOnly Property PropNum() As Integer
        Get
            ' The number shown is the form's selected row, read live on each grid redraw.
            Return FormRumunijaLin.NumSelected
        End Get
    End Property
    Public Num As Integer

    <System.ComponentModel.Category("02. Input")>
    <System.ComponentModel.DisplayName("Case")>
    Property PropLinCase() As String
        Get
            Return FormRumunijaLin.LinCase
        End Get
        Set(ByVal value As String)
            FormRumunijaLin.LinCase = value
            ' NumSelected is used as a one-based row number, so the cell index is NumSelected - 1.
            FormRumunijaLin.DataGridView1.Item("ColumnCase", FormRumunijaLin.NumSelected - 1).Value = value
            FormRumunijaLinProp.PropertyGrid1.Refresh()
        End Set
    End Property
    Public LinCase As String

    <System.ComponentModel.Category("02. Input")>
    <System.ComponentModel.DisplayName("ψ [W/mK]")>
    Property PropPsi() As Decimal
        Get
            Return FormRumunijaLin.Psi
        End Get
        Set(ByVal value As Decimal)
            FormRumunijaLin.Psi = value
            FormRumunijaLin.DataGridView1.Item("ColumnPsi", FormRumunijaLin.NumSelected - 1).Value = value
            ' ψ·l is rebuilt from the form's stored length, e.g. ψ 0.15 W/mK over 4 m gives 0.6
            ' W/K, and SubSumaPsiL runs only after the cell holds the new product.
            FormRumunijaLin.PsiL = FormRumunijaLin.Psi * FormRumunijaLin.Duzina
            FormRumunijaLin.DataGridView1.Item("ColumnPsiL", FormRumunijaLin.NumSelected - 1).Value = FormRumunijaLin.PsiL
            FormRumunijaLin.SubSumaPsiL()
            FormRumunijaLinProp.PropertyGrid1.Refresh()
        End Set
    End Property
    Public Psi As Decimal

    <System.ComponentModel.DisplayName("l [m]")>
    <System.ComponentModel.Category("02. Input")>
    Property PropDuzina() As Decimal
        Get
            Return FormRumunijaLin.Duzina
        End Get
        Set(ByVal value As Decimal)
            ' Negative lengths are clamped before anything is stored, so entering -3 stores and
            ' shows 0 and makes ψ·l 0.
            If value < 0 Then value = 0

            FormRumunijaLin.Duzina = value
            FormRumunijaLin.DataGridView1.Item("ColumnL", FormRumunijaLin.NumSelected - 1).Value = value
            ' Recomputed with the current ψ so the product matches the new length, e.g. ψ 0.2 and
            ' l 5 give 1.0 W/K.
            FormRumunijaLin.PsiL = FormRumunijaLin.Psi * FormRumunijaLin.Duzina
            FormRumunijaLin.DataGridView1.Item("ColumnPsiL", FormRumunijaLin.NumSelected - 1).Value = FormRumunijaLin.PsiL
            FormRumunijaLin.SubSumaPsiL()
            FormRumunijaLinProp.PropertyGrid1.Refresh()
        End Set
    End Property
    Public Duzina As Decimal

    <System.ComponentModel.Category("03. Output")>
    <System.ComponentModel.DisplayName("ψ * l  [W/K]")>
    ReadOnly Property PropPsiL() As Decimal
        Get
            ' Output only; it changes when ψ or length is edited through the setters above.
            Return FormRumunijaLin.PsiL
        End Get
    End Property
    Public PsiL As Decimal

End Class
