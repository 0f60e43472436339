''' <summary>
''' Loads a tab-separated table from the clipboard into DataGridViewModel, then copies its rows into
''' the shared MDIParent1.PodaciAll.PodaciE3 matrices. Pasting rebuilds the columns from the first
''' line and drops the first pasted column. Creating reads the remaining columns by position, so the
''' paste must come first. For each row, FormL1 computes Umax, Fx, Rsi and Rse, which are stored
''' next to the pasted values.
''' </summary>
Public Class FormImportModel

    Private Sub FormImportModel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
    End Sub

    Private Sub ButtonPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPaste.Click
        SubPasteTableFromClipoard()
    End Sub

    Sub SubPasteTableFromClipoard()
        pastefromclipboardtodatagridview(Me.DataGridViewModel)
    End Sub
    ''' <summary>
    ''' Replaces all grid contents with the clipboard text. The first line becomes the column
    ''' headers and each later line becomes a tab-split row. If the clipboard holds no text, nothing
    ''' changes.
    ''' </summary>
    Sub pastefromclipboardtodatagridview(ByVal myDataGridView As DataGridView)

        Dim oDataObj As DataObject = Clipboard.GetDataObject()
        Dim i As Integer
        Dim ii As Integer

        If oDataObj.GetDataPresent(DataFormats.Text) = True Then
            If myDataGridView.Rows.Count > 0 Then myDataGridView.Rows.Clear()
            If myDataGridView.Columns.Count > 0 Then myDataGridView.Columns.Clear()
            Dim Copy As String = oDataObj.GetData(DataFormats.Text).ToString
            ' Rows end in CR+LF or LF; trailing CR and LF are trimmed so a last line break adds no row.
            Dim r() As String = System.Text.RegularExpressions.Regex.Split(Copy.TrimEnd(("" + vbCr + New String(vbLf) + "").ToCharArray), "\r?\n")
            Dim z As Boolean = False
            Dim u As String
            Dim s() As String
            For Each u In r
                s = u.Split(vbTab)
                ' z records that the header line has been used, so only the first line creates
                ' columns.
                If z = False Then
                    For i = 0 To s.Length - 1
                        myDataGridView.Columns.Add("col" + i.ToString, s(i))
                    Next
                    z = True
                Else
                    ' Cells fill columns by position, so a shorter line leaves its last cells
                    ' empty.
                    myDataGridView.Rows.Add(s)
                End If
            Next u

        ' Shifts every value and header one column to the left, then drops the last column, which
        ' discards the first pasted column. For example, headers A, B, C become B, C, holding the
        ' old B and C values.
        For i = 0 To myDataGridView.Rows.Count - 1
            For ii = 0 To (myDataGridView.ColumnCount - 2)
                myDataGridView.Rows(i).Cells(ii).Value = myDataGridView.Rows(i).Cells(ii + 1).Value
            Next
        Next
        For i = 0 To (myDataGridView.ColumnCount - 2)
            myDataGridView.Columns.Item(i).HeaderText = myDataGridView.Columns.Item(i + 1).HeaderText
        Next
        myDataGridView.Columns.RemoveAt(myDataGridView.ColumnCount - 1)
        End If
    End Sub

    Private Sub ButtonCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreate.Click
        SubCreateSklop()
    End Sub
    ''' <summary>
    ''' Sorts by column 0 so that equal main numbers sit next to each other. Each row is then stored
    ''' at (GlavniBroj, PodBroj).
    ''' </summary>
    Sub SubCreateSklop()
        Dim Rb, Rc, Rd, Re As Decimal
        Dim Rezerva7String As String
        Dim Rezerva7Decimal As Decimal = 0
        Dim Rezerva8Real As Decimal
        Dim GlavniBroj As Integer
        Dim PodBroj As Integer = 1
        Dim GlavniBroj1 As Integer
        Dim GlavniBroj2 As Integer


        DataGridViewModel.Sort(DataGridViewModel.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        For i = 0 To DataGridViewModel.RowCount - 1
            If DataGridViewModel.Item(0, i).Value Is Nothing Then
                Continue For
            End If
            GlavniBroj = Val(DataGridViewModel.Item(0, i).Value)
            ' PodBroj counts consecutive rows that share a main number. Column 0 values 3, 3, 5
            ' give (3,1), (3,2), (5,1).
            If i > 0 Then
                GlavniBroj1 = GlavniBroj
                GlavniBroj2 = Val(DataGridViewModel.Item(0, i - 1).Value)
                If GlavniBroj1 = GlavniBroj2 Then
                    PodBroj += 1
                Else
                    PodBroj = 1
                End If
            End If
            ' Rows with 0 (including text that Val reads as 0) or a number above 25 are skipped.
            ' They still affect the next row's PodBroj comparison.
            If Val(GlavniBroj) = 0 Or GlavniBroj > 25 Then
                Continue For
            End If
            ' Column 2 holds the ID and columns 3 to 7 hold the E, S, W, N and reserve values.
            ' Their sum goes to AMatrix, for example 0.5+0.2+0+0+0.1 = 0.8.
            Rezerva7String = DataGridViewModel.Item(2, i).Value
            Rb = CellToDecimal(DataGridViewModel.Item(3, i).Value)
            Rd = CellToDecimal(DataGridViewModel.Item(4, i).Value)
            Rc = CellToDecimal(DataGridViewModel.Item(5, i).Value)
            Re = CellToDecimal(DataGridViewModel.Item(6, i).Value)
            Rezerva7Decimal = CellToDecimal(DataGridViewModel.Item(7, i).Value)
            Rezerva8Real = Rb + Rd + Rc + Re + Rezerva7Decimal
            MDIParent1.PodaciAll.PodaciE3.IDMatrix(GlavniBroj, PodBroj) = Rezerva7String
            MDIParent1.PodaciAll.PodaciE3.AMatrix_E(GlavniBroj, PodBroj) = Rb
            MDIParent1.PodaciAll.PodaciE3.AMatrix_S(GlavniBroj, PodBroj) = Rd
            MDIParent1.PodaciAll.PodaciE3.AMatrix_W(GlavniBroj, PodBroj) = Rc
            MDIParent1.PodaciAll.PodaciE3.AMatrix_N(GlavniBroj, PodBroj) = Re
            MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(GlavniBroj, PodBroj) = Rezerva7Decimal
            MDIParent1.PodaciAll.PodaciE3.AMatrix(GlavniBroj, PodBroj) = Rezerva8Real
            FormL1.TipKonstrukcije = GlavniBroj 'treba zbog UmaxDrzava
            ' Umax, Fx, Rsi and Rse are read from FormL1 only after this call.
            FormL1.SubUmaxDrzava(FormIntro.PropisiSelected, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.TipKonstrukcije, i, FormL1.PanelnoGrejanje, 0, 0, 0, FormL1.IzmedjuStanova)
            MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(GlavniBroj, PodBroj) = FormL1.Umax
            MDIParent1.PodaciAll.PodaciE3.FxMatrix(GlavniBroj, PodBroj) = FormL1.Fx
            MDIParent1.PodaciAll.PodaciE3.RsiMatrix(GlavniBroj, PodBroj) = FormL1.Rsi
            MDIParent1.PodaciAll.PodaciE3.RseMatrix(GlavniBroj, PodBroj) = FormL1.Rse
            MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(GlavniBroj, PodBroj) = True
        Next
    End Sub

    ''' <summary>
    ''' A missing or blank cell counts as 0. Anything else goes through CDec, which uses the current
    ''' culture and throws on non-numeric text.
    ''' </summary>
    Private Function CellToDecimal(ByVal v As Object) As Decimal
        If v Is Nothing OrElse v.ToString.Trim = "" Then Return 0
        Return CDec(v)
    End Function
End Class
