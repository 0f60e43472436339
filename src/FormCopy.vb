''' <summary>
''' The assembly table as text: SubWriteCode copies every assembly of PodaciE3 (rows with an ID)
''' into DataGridViewCopy, which MDIParent1 turns into the grid code "\c/c/\" for the clipboard;
''' SubReadCode writes the rows of the grid, filled from a pasted code, back into PodaciE3.
''' </summary>
Public Class FormCopy

    ''' <summary>
    ''' The grid code reader keeps at most 200 row separators, so the table has 199 rows.
    ''' </summary>
    Public Const BrojRedova As Integer = 199

    Public Sub New()
        InitializeComponent()
        ' Pasting reads as many rows as the grid has, even before the form is shown.
        DataGridViewCopy.RowCount = BrojRedova
    End Sub

    Private Sub FormCopy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        SubWriteCode()
        ModuleFunkcije.SubWriteGridCode(DataGridViewCopy)
        TextBoxCodeOut.Text = ModuleFunkcije.MyGridCode
    End Sub

    ''' <summary>
    ''' PodaciE3 to the grid, one row per assembly with an ID (types 1 to 25, rows 1 to 49), in type
    ''' and row order. The remaining grid rows are emptied.
    ''' </summary>
    Public Sub SubWriteCode()
        Dim E3 As ClassE3 = MDIParent1.PodaciAll.PodaciE3
        Dim red As Integer = 0
        Dim i, tip, num As Integer

        DataGridViewCopy.RowCount = BrojRedova
        For i = 0 To BrojRedova - 1
            For j As Integer = 0 To DataGridViewCopy.ColumnCount - 1
                DataGridViewCopy.Item(j, i).Value = ""
            Next
        Next

        For tip = 1 To 25
            For num = 1 To 49
                If E3.IDMatrix(tip, num) <> "" And red < BrojRedova Then
                    DataGridViewCopy.Item("ColumnTip", red).Value = tip
                    DataGridViewCopy.Item("ColumnNum", red).Value = num
                    DataGridViewCopy.Item("ColumnID", red).Value = E3.IDMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnA", red).Value = E3.AMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnU", red).Value = E3.UMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnUmax", red).Value = E3.UmaxMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnOmotac", red).Value = E3.OmotacBooleanMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnRsi", red).Value = E3.RsiMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnRse", red).Value = E3.RseMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnFx", red).Value = E3.FxMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnFaktorG", red).Value = E3.FaktorGMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnFaktorFrame", red).Value = E3.FaktorFrameMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnFaktorAlfa", red).Value = E3.FaktorAlfaMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnNacinU", red).Value = E3.Rezerva2DecimalMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnAE", red).Value = E3.AMatrix_E(tip, num)
                    DataGridViewCopy.Item("ColumnAS", red).Value = E3.AMatrix_S(tip, num)
                    DataGridViewCopy.Item("ColumnAW", red).Value = E3.AMatrix_W(tip, num)
                    DataGridViewCopy.Item("ColumnAN", red).Value = E3.AMatrix_N(tip, num)
                    DataGridViewCopy.Item("ColumnKompas", red).Value = E3.KompasMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnOrijentacija", red).Value = E3.OrijentacijaMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnOpis", red).Value = E3.OpisMatrix(tip, num)
                    DataGridViewCopy.Item("ColumnCode", red).Value = E3.CodeMatrix(tip, num)
                    red = red + 1
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The grid to PodaciE3: every row with a type and a row number overwrites that assembly. The
    ''' list of the selected construction type is read again.
    ''' </summary>
    Public Sub SubReadCode()
        Dim E3 As ClassE3 = MDIParent1.PodaciAll.PodaciE3
        Dim tip, num As Integer

        For i As Integer = 0 To DataGridViewCopy.RowCount - 1
            tip = Val(DataGridViewCopy.Item("ColumnTip", i).Value)
            num = Val(DataGridViewCopy.Item("ColumnNum", i).Value)
            If tip >= 1 And tip <= 25 And num >= 1 And num <= 49 Then
                E3.IDMatrix(tip, num) = DataGridViewCopy.Item("ColumnID", i).Value
                E3.AMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnA", i).Value)
                E3.UMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnU", i).Value)
                E3.UmaxMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnUmax", i).Value)
                E3.OmotacBooleanMatrix(tip, num) = (CStr(DataGridViewCopy.Item("ColumnOmotac", i).Value) = CStr(True))
                E3.RsiMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnRsi", i).Value)
                E3.RseMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnRse", i).Value)
                E3.FxMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnFx", i).Value)
                E3.FaktorGMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnFaktorG", i).Value)
                E3.FaktorFrameMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnFaktorFrame", i).Value)
                E3.FaktorAlfaMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnFaktorAlfa", i).Value)
                E3.Rezerva2DecimalMatrix(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnNacinU", i).Value)
                E3.AMatrix_E(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnAE", i).Value)
                E3.AMatrix_S(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnAS", i).Value)
                E3.AMatrix_W(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnAW", i).Value)
                E3.AMatrix_N(tip, num) = FunDecimal(DataGridViewCopy.Item("ColumnAN", i).Value)
                E3.KompasMatrix(tip, num) = CInt(FunDecimal(DataGridViewCopy.Item("ColumnKompas", i).Value))
                E3.OrijentacijaMatrix(tip, num) = CInt(FunDecimal(DataGridViewCopy.Item("ColumnOrijentacija", i).Value))
                E3.OpisMatrix(tip, num) = CStr(DataGridViewCopy.Item("ColumnOpis", i).Value)
                E3.CodeMatrix(tip, num) = CStr(DataGridViewCopy.Item("ColumnCode", i).Value)
            End If
        Next

        If E3.TipKonstrukcije > 0 Then E3.SubReadMatrix2(E3.TipKonstrukcije)
        FormStructureProperties.PropertyGrid1.Refresh()
    End Sub

    ''' <summary>
    ''' A cell as written by SubWriteCode (current culture); an empty cell gives 0.
    ''' </summary>
    Function FunDecimal(ByVal v As Object) As Decimal
        Dim s As String = CStr(v)
        If s = "" Then Return 0
        Return CDec(s)
    End Function
End Class
