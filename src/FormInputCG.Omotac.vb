' Copies rows from FormE5's DataGridView2 into the Omotac grid, and keeps the form's description
' fields and grids in step with row 13 of MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix. The
' Omotac and Infiltracija descriptions go to columns 22 and 24. The Infiltracija and g.tot grids
' go through SubSaveGrid with columns 23 and 25. Every description write is skipped while
' OnLoadBoolean is True, so filling the controls during loading does not write back into the
' matrix. The g.tot grid is recalculated before each save, both on mouse click and on key-up. One
' button opens the sun protection form and hands it this form's name.
Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row count is set first so that every index read below exists in both grids. Values are
    ''' then copied cell by cell from a fixed source-to-target column map, for example
    ''' ColFactorFrame to ColumnOmotacFf and ColTipOpis to ColumnOmotacOpis.
    ''' </summary>
    Public Sub SubImportOmotac()
        DataGridViewOmotacCG.RowCount = FormE5.DataGridView2.RowCount
        Dim i As Integer
        For i = 0 To DataGridViewOmotacCG.RowCount - 1
            DataGridViewOmotacCG.Item("ColumnOmotacNum", i).Value = FormE5.DataGridView2.Item("ColNum", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacTip", i).Value = FormE5.DataGridView2.Item("ColTip", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacOpis", i).Value = FormE5.DataGridView2.Item("ColTipOpis", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacID", i).Value = FormE5.DataGridView2.Item("ColID", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacU", i).Value = FormE5.DataGridView2.Item("ColU", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacUmax", i).Value = FormE5.DataGridView2.Item("ColUmax", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacUtb", i).Value = FormE5.DataGridView2.Item("ColUtb", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacG", i).Value = FormE5.DataGridView2.Item("ColG", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacFf", i).Value = FormE5.DataGridView2.Item("ColFactorFrame", i).Value
            DataGridViewOmotacCG.Item("ColumnOmotacAlfa", i).Value = FormE5.DataGridView2.Item("ColFactorAlfa", i).Value
        Next i
    End Sub

    ''' <summary>
    ''' This handler is wired to TextBoxOmotacCgOpis. It stores the text both in OmotacCGopis and in
    ''' matrix slot (13, 22), so the field and the matrix hold the same value.
    ''' </summary>
    Private Sub TextBoxOmotacCgKomentar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxOmotacCgOpis.TextChanged
        If OnLoadBoolean = False Then
            OmotacCGopis = sender.text
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 22) = OmotacCGopis
        End If
    End Sub

    Private Sub DataGridViewEnergijaCG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEnergijaCG.CellContentClick

    End Sub

    Private Sub DataGridViewInfiltracijaCG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewInfiltracijaCG.CellContentClick

    End Sub

    Private Sub DataGridViewInfiltracijaCG_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewInfiltracijaCG.CellMouseClick
        ' A mouse click saves the grid, its code text box and its code field into matrix column
        ' 23. It does not run SubUkupnaDuzinaSpojeva first, unlike the key-up handler.
        SubSaveGrid(DataGridViewInfiltracijaCG, TextBoxInfiltracijaCGcode, InfiltracijaCGcode, 13, 23)
    End Sub

    Private Sub DataGridViewGeneratorEnergijeCG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewGeneratorEnergijeCG.CellContentClick

    End Sub

    Private Sub DataGridViewInfiltracijaCG_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewInfiltracijaCG.KeyUp
        ' Runs before the save, so keyboard edits trigger this recalculation on every key release,
        ' ahead of writing to matrix column 23.
        SubUkupnaDuzinaSpojeva()
        SubSaveGrid(DataGridViewInfiltracijaCG, TextBoxInfiltracijaCGcode, InfiltracijaCGcode, 13, 23)
    End Sub

    Private Sub TextBoxInfiltracijaCgOpis_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxInfiltracijaCgOpis.TextChanged
        ' Follows the same guarded pattern as the Omotac description, targeting matrix column 24.
        If OnLoadBoolean = False Then
            InfiltracijaCGopis = sender.text
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 24) = InfiltracijaCGopis
        End If
    End Sub

    Private Sub ButtonFc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFc.Click
        ' Uses the default form instance. BringToFront raises it when it was already open behind
        ' other windows. SourceForm tells its OK to write Fc back into this form's g.tot table.
        FormNapraveZaZastituOdSunca.SourceForm = Me.Name
        FormNapraveZaZastituOdSunca.Show()
        FormNapraveZaZastituOdSunca.BringToFront()
    End Sub

    ''' <summary>
    ''' g┴ and Fw are explained by their tooltips; a click shows the same text.
    ''' </summary>
    Private Sub ButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonG.Click, ButtonFw.Click
        MsgBox(ToolTip1.GetToolTip(sender))
    End Sub

    Private Sub DataGridViewGtotCG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewGtotCG.CellContentClick

    End Sub

    Private Sub DataGridViewGtotCG_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewGtotCG.CellMouseClick
        ' Recalculates before saving so the save into matrix column 25 follows the g.tot values as
        ' they stand after the recalculation.
        SubCalculateGtot()
        SubSaveGrid(DataGridViewGtotCG, TextBoxGtotCGcode, GtotCGcode, 13, 25)
    End Sub

    Private Sub DataGridViewGtotCG_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewGtotCG.KeyUp
        ' Repeats the click sequence, so mouse and keyboard edits go through the same
        ' recalculate-then-save steps.
        SubCalculateGtot()
        SubSaveGrid(DataGridViewGtotCG, TextBoxGtotCGcode, GtotCGcode, 13, 25)
    End Sub
End Class
