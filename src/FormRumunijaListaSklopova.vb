''' <summary>
''' Copies the leading filled rows of FormE5.DataGridView2 into a small grid placed at the top of
''' the MDI parent. A row click then selects a construction type and assembly on FormL1, FormS1 and
''' the shared PodaciE3 data. SubData positions the form, recounts the rows, sizes the grid and
''' copies five columns, and it runs on load and on refresh. When FormIntro.PropisiSelected is 4, a
''' click also opens FormRumunijaSlojevi and runs its loading steps in a fixed order. The MDIParent1
''' flag records whether this form is open.
''' </summary>
Public Class FormRumunijaListaSklopova
    Public SelektovaniRed As Integer
    Public SelektovaniTip As Integer
    Public SelektovaniNum As Integer
    ''' <summary>
    ''' Count of leading rows in FormE5.DataGridView2 with a non-empty ColID; set by
    ''' SubProveraBrojaRedova and read by SubData.
    ''' </summary>
    Public BrojZapisa As Integer

    Private Sub FormRumunijaListaSklopova_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIParent1.RumunijaListaSklopova = False
    End Sub

    Private Sub FormRumunijaListaSklopova_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        MDIParent1.RumunijaListaSklopova = True

        Call SubData()
        ButtonNew.Visible = True
        ButtonDetails.Visible = True
    End Sub
    Sub SubData()
        Call SubPosition()
        Call SubProveraBrojaRedova()
        Dim J As Integer
        Dim K As Integer
        ' One row more than the copied ones stays empty: with 3 counted rows the grid gets 4 and
        ' rows 0 to 2 are filled. Columns 0 to 4 are copied by index, so both grids need five
        ' columns in matching order.
        DataGridView1.RowCount = BrojZapisa + 1

        For J = 0 To 4
            For K = 0 To BrojZapisa - 1
                DataGridView1.Item(J, K).Value = FormE5.DataGridView2.Item(J, K).Value
            Next
        Next

    End Sub
    Sub SubPosition()
        Me.Top = 0
        Dim PomLeft As Integer
        ' The form sits to the right of the navigator when the navigator is visible, otherwise at
        ' the left edge.
        If FormNavigatorNew.Visible = True Then
            PomLeft = FormNavigatorNew.Width
        Else
            PomLeft = 0
        End If
        Me.Left = PomLeft


        Me.Width = 450
        Me.Height = 170

    End Sub

    Sub SubProveraBrojaRedova()
        Dim J As Integer
        Dim PomBrojac As Integer
        PomBrojac = 0
        For J = 0 To FormE5.DataGridView2.RowCount - 1
            ' Counting stops at the first empty ColID, so filled rows after a gap are not counted:
            ' IDs "a", "", "b" give 1.
            If FormE5.DataGridView2.Item("ColID", J).Value = "" Then
                Exit For
            Else
                PomBrojac = PomBrojac + 1
            End If
        Next
        BrojZapisa = PomBrojac
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Clicks on the column header give RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' SelektovaniRed is 1-based, so the lookups below subtract 1. The local SelektovaniTip
        ' hides the field of the same name, so the field keeps its old value.
        SelektovaniRed = e.RowIndex + 1
        Me.Cursor = Cursors.WaitCursor
        Dim SelektovaniTip As Integer
        Dim SelektovaniNumm As Integer
        ' Val turns an empty or non-numeric cell into 0.
        SelektovaniTip = Val(DataGridView1.Item("ColTip", SelektovaniRed - 1).Value)
        SelektovaniNumm = Val(DataGridView1.Item("ColNum", SelektovaniRed - 1).Value)
        FormL1.SubSelectTipKonstrukcije(SelektovaniTip, "")
        FormS1.SubSelectedSklop(SelektovaniTip, SelektovaniNumm)

        'OVO dole ubaceno 16.dec.2015.
        MDIParent1.PodaciAll.PodaciE3.SelRow = SelektovaniNumm
        FormS1.LabelSelRow.Text = SelektovaniNumm


        ' A number of 0 selects nothing; number n selects row n-1, column 1 of FormS1's grid.
        If SelektovaniNumm > 0 Then
            FormS1.DataGridViewSklopovi.Item(1, SelektovaniNumm - 1).Selected = True
            MDIParent1.PodaciAll.PodaciE3.SubGridSelectNew(SelektovaniTip, SelektovaniNumm)
        End If
        'OVO GORE ubaceno 16.dec.2015

        If FormIntro.PropisiSelected = 4 Then
            Call SubFindSlojevi()
            FormRumunijaSlojevi.SubPosition(1)
        Else
            FormS1.BringToFront()
            FormStructureProperties.BringToFront()
        End If

        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SubFindSlojevi()
    End Sub

    ''' <summary>
    ''' The FormRumunijaSlojevi steps run in this order: load data, read code, count rows, then the
    ''' two span steps.
    ''' </summary>
    Sub SubFindSlojevi()
        FormRumunijaSlojevi.Left = Me.Width
        FormRumunijaSlojevi.Show()
        FormRumunijaSlojevi.BringToFront()
        FormRumunijaSlojevi.SubLoadData()
        FormRumunijaSlojevi.SubReadCode()
        FormRumunijaSlojevi.SubBrojRedova()
        FormRumunijaSlojevi.SubReadCodeSpone()
        FormRumunijaSlojevi.SubRumunijaSpone()

    End Sub


    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        FormS1.SubNewSklop()
    End Sub


    Private Sub ButtonDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDetails.Click
        FormRumunijaSlojevi.BringToFront()
        ' Gives FormStructureProperties half of the parent height after 110 is taken off.
        FormStructureProperties.Height = (MDIParent1.Height - 110) / 2
        FormStructureProperties.BringToFront()
    End Sub


    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Call SubData()
    End Sub

End Class
