' Event handlers and helpers for several grid-and-panel sections of FormSistemi. Most handlers
' update form-level fields from the control that raised the event, then call the section's
' SubCalculateDataGridView... routine and SubWriteCode... routine in that order, so totals are
' refreshed before code is written from them. The index of ComboBoxSTVenergent is shared by
' SubWriteSTVenergent, its SelectedIndexChanged handler and SubFaktorKonverzije, which turns it
' into STVfaktorKonverzije and STVspecificnaEmisijaCO2 from one of two tables chosen by
' FormIntro.PropisiSelected. Grid click and key handlers keep GridVentilacijaSelRow, GridSTVselRow
' and GridOsvetljenjeSelectedRow up to date before they call the row helpers.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the combo items in the current FormIntro.Jezik language while keeping the
    ''' selection. The saved index is restored after the items are re-added. The item order fixes
    ''' the index meaning used by SubFaktorKonverzije: 0 is "-", 1 to 6 match its Case labels, and 7
    ''' (Drugo) has no case there, so it yields 0 for both values.
    ''' </summary>
    Sub SubWriteSTVenergent()
        ' CObj makes the member calls inside the With block late-bound, which Option Strict Off
        ' permits.
        With CObj(ComboBoxSTVenergent)
            Dim Index As Integer = .SelectedIndex
            .Items.Clear()
            .Items.Add("-")
            .Items.Add(JezikNamespace.ModuleJezik.Gas(FormIntro.Jezik))
            .Items.Add(JezikNamespace.ModuleJezik.ElektricnaEnergija(FormIntro.Jezik))
            .Items.Add(JezikNamespace.ModuleJezik.Biomasa(FormIntro.Jezik))
            .Items.Add(JezikNamespace.ModuleJezik.Ugalj(FormIntro.Jezik))
            .Items.Add(JezikNamespace.ModuleJezik.Mazut(FormIntro.Jezik))
            .Items.Add(JezikNamespace.ModuleJezik.Nafta(FormIntro.Jezik))
            .Items.Add(JezikNamespace.ModuleJezik.Drugo(FormIntro.Jezik))
            .SelectedIndex = Index
        End With
    End Sub
    ''' <summary>
    ''' Copies both the shown text and the numeric index into the current row of
    ''' DataGridViewGrejanje, so the grid holds an index that can be matched back to the combo
    ''' order.
    ''' </summary>
    Private Sub ComboBoxEnergent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEnergent.SelectedIndexChanged
        DataGridViewGrejanje("ColumnEnergent", GridGrejanjeSelRow).Value = ComboBoxEnergent.Text
        DataGridViewGrejanje("ColumnEnergentID", GridGrejanjeSelRow).Value = ComboBoxEnergent.SelectedIndex
        ' Index 0 is the "-" entry. Only for grid rows 0 to 2 does it reset the matching
        ' TrackBarGrejanje and rerun SubEnergent1, 2 or 3. Other rows get only the grid values.
        If ComboBoxEnergent.SelectedIndex = 0 Then
            Select Case GridGrejanjeSelRow
                Case 0
                    TrackBarGrejanje1.Value = 0
                    SubEnergent1()
                Case 1
                    TrackBarGrejanje2.Value = 0
                    SubEnergent2()
                Case 2
                    TrackBarGrejanje3.Value = 0
                    SubEnergent3()
            End Select
        End If
        SubCalculateDataGridViewGrejanje()
        SubWriteCodeGrejanje()
    End Sub

    ''' <summary>
    ''' Imports eta values first, so the recalculation and code write that follow use the imported
    ''' numbers.
    ''' </summary>
    Private Sub ButtonImportEta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportEta.Click
        SubImportEta()
        SubCalculateDataGridViewGrejanje()
        SubWriteCodeGrejanje()
    End Sub

    Private Sub ComboBoxSTVtipSistema_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSTVtipSistema.SelectedIndexChanged
        ' The label is assigned an Integer, and Option Strict Off converts it to text implicitly.
        STVtipSistema = ComboBoxSTVtipSistema.SelectedIndex
        LabelSTVtipSistema.Text = STVtipSistema
    End Sub

    Private Sub ComboBoxSTVenergent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSTVenergent.SelectedIndexChanged
        STVenergent = ComboBoxSTVenergent.SelectedIndex
        LabelSTVenergent.Text = STVenergent
        ' Passes the raw index on. An index of -1 or 7 matches no case in SubFaktorKonverzije.
        SubFaktorKonverzije(STVenergent)
    End Sub

    ''' <summary>
    ''' FF and CE start as Decimal 0, so an index outside 0 to 6 leaves both at 0. The outer Select
    ''' picks the table: only PropisiSelected = 2 uses the first set, and every other value uses the
    ''' second. Example: for i = 2 the first table gives FF 2.4 and CE 0.49, while any other
    ''' PropisiSelected gives 2.5 and 0.53.
    ''' </summary>
    Sub SubFaktorKonverzije(ByVal i As Integer)
        Dim FF As Decimal
        Dim CE As Decimal

        Select Case FormIntro.PropisiSelected
            Case 2
                Select Case i
                    Case 0 'NA
                        FF = 0
                        CE = 0
                    Case 1 'Gas
                        FF = 1.15
                        CE = 0.2
                    Case 2 'Elektricna energija
                        FF = 2.4
                        CE = 0.49
                    Case 3 'Biomasa
                        FF = 0.2
                        CE = 0.028
                    Case 4 'Ugalj
                        FF = 1.2
                        CE = 0.35
                    Case 5 'Mazut
                        FF = 1.15
                        CE = 0.27
                    Case 6 'Nafta
                        FF = 1.2
                        CE = 0.28
                End Select
            Case Else
                Select Case i
                    Case 0 'NA
                        FF = 0
                        CE = 0
                    Case 1 'Gas
                        FF = 1.1
                        CE = 0.2
                    Case 2 'Elektricna energija
                        FF = 2.5
                        CE = 0.53
                    Case 3 'Biomasa
                        FF = 0.1
                        CE = 0.3
                    Case 4 'Ugalj
                        FF = 1.3
                        CE = 0.33
                    Case 5 'Mazut
                        FF = 1.2
                        CE = 0.28
                    Case 6 'Nafta
                        FF = 1.2
                        CE = 0.28
                End Select
        End Select


        ' Both results go to form fields and to labels, and the labels show the Decimal values
        ' through implicit conversion to String.
        STVfaktorKonverzije = FF
        LabelSTVfaktorKonverzije.Text = STVfaktorKonverzije

        STVspecificnaEmisijaCO2 = CE
        LabelSTVspecificnaEmisijaCO2.Text = STVspecificnaEmisijaCO2

    End Sub

    Private Sub DataGridViewVentilacija_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewVentilacija.CellMouseClick
        ' A negative RowIndex comes from a header click: the property panel is hidden and the
        ' prompt label is shown instead.
        If e.RowIndex < 0 Then
            GroupBoxVetrenjeOsobine.Visible = False
            PropertyGridVentilacija.Visible = False
            LabelClickOnTableVentilacija.Visible = True
        Else
            GroupBoxVetrenjeOsobine.Visible = True
            PropertyGridVentilacija.Visible = True
            LabelClickOnTableVentilacija.Visible = False

            ' The row and column are stored before the helpers below run. The caption uses a
            ' 1-based number, so row 0 shows as the OsobineZaBr text followed by 1.
            GridVentilacijaSelRow = e.RowIndex
            GridVentilacijaSelCol = e.ColumnIndex
            LabelVentilacijaSelectedRow.Text = GridVentilacijaSelRow
            Dim TextGroupBoxSTV As String = JezikNamespace.ModuleJezik.OsobineZaBr(FormIntro.Jezik)
            GroupBoxVetrenjeOsobine.Text = TextGroupBoxSTV & (GridVentilacijaSelRow + 1)
            PropertyGridVentilacija.Refresh()

            ' The order is: locate the selected item, recompute the grid, write the code, then
            ' update the panel.
            SubVentFindSelected()
            SubCalculateDataGridViewVentilacija()
            SubWriteCodeVentilacija()

            GroupBoxVetrenjeOsobine.Visible = True
            SubVentilacijaUpdate()
        End If
    End Sub

    Private Sub DataGridViewVentilacija_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewVentilacija.KeyUp
        ' On Enter the grid is recomputed and the code rewritten before the selection moves down.
        ' On the last row (RowCount - 1) nothing moves. On the second-to-last row the selection
        ' moves onto the last row and the property grid is hidden without calling
        ' SubGridViewVentilacijaUpDown. Example: with RowCount 5, row 3 becomes 4 and the grid is
        ' hidden, while row 2 becomes 3 and the helper runs.
        If e.KeyCode = Keys.Enter Then
            SubCalculateDataGridViewVentilacija()
            SubWriteCodeVentilacija()
            If GridVentilacijaSelRow = DataGridViewVentilacija.RowCount - 1 Then
            ElseIf GridVentilacijaSelRow = DataGridViewVentilacija.RowCount - 2 Then
                GridVentilacijaSelRow = GridVentilacijaSelRow + 1
                PropertyGridVentilacija.Visible = False
            Else
                GridVentilacijaSelRow = GridVentilacijaSelRow + 1
                SubGridViewVentilacijaUpDown()
            End If
        End If

        ' Up on row 0 is ignored, so the index never goes below 0.
        If e.KeyCode = Keys.Up Then
            If GridVentilacijaSelRow = 0 Then
            Else
                GridVentilacijaSelRow = GridVentilacijaSelRow - 1
                SubGridViewVentilacijaUpDown()
            End If
        End If

        ' Down uses the same boundary rules as Enter but does not recompute or rewrite code.
        If e.KeyCode = Keys.Down Then
            If GridVentilacijaSelRow = DataGridViewVentilacija.RowCount - 1 Then
            ElseIf GridVentilacijaSelRow = DataGridViewVentilacija.RowCount - 2 Then
                GridVentilacijaSelRow = GridVentilacijaSelRow + 1
                PropertyGridVentilacija.Visible = False
            Else
                GridVentilacijaSelRow = GridVentilacijaSelRow + 1
                SubGridViewVentilacijaUpDown()
            End If
        End If
    End Sub

    Private Sub ButtonDeleteSelectedVentilacijaRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteSelectedVentilacijaRow.Click
        ' Regenerates the code after the row is removed, so it matches the new grid contents.
        SubDeleteVentilacijaSelectedRow()
        SubWriteCodeVentilacija()
    End Sub

    Private Sub ButtonMoveSelectedVentilacijaRowUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveSelectedVentilacijaRowUp.Click
        ' The two flags select the direction: (False, True) moves the row up, and (True, False)
        ' moves it down in the handler below. Code is rewritten afterwards to follow the new
        ' order.
        SubMoveGridSelectedRow(DataGridViewVentilacija, GridVentilacijaSelRow, False, True)
        SubWriteCodeVentilacija()
    End Sub

    Private Sub ButtonMoveOsvetljenjeVentilacijaRowDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveOsvetljenjeVentilacijaRowDown.Click
        SubMoveGridSelectedRow(DataGridViewVentilacija, GridVentilacijaSelRow, True, False)
        SubWriteCodeVentilacija()
    End Sub

    Private Sub PictureBoxFotonaponski_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFotonaponski.Click

    End Sub

    Private Sub DataGridViewFotonaponski_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFotonaponski.CellContentClick

    End Sub

    Private Sub ButtonDeleteSelectedFotonaponskiRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteSelectedFotonaponskiRow.Click
        ' Same delete-then-rewrite order as the ventilation section, applied to the photovoltaic
        ' grid.
        SubDeleteFotonaponskiSelectedRow()
        SubWriteCodeFotonaponski()
    End Sub

    Private Sub ButtonMoveSelectedFotonaponskiRowUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveSelectedFotonaponskiRowUp.Click
        ' Same flag pattern as the ventilation move buttons.
        SubMoveGridSelectedRow(DataGridViewFotonaponski, GridFotonaponskiSelRow, False, True)
        SubWriteCodeFotonaponski()
    End Sub

    Private Sub ButtonMoveOsvetljenjeFotonaponskiRowDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveOsvetljenjeFotonaponskiRowDown.Click
        SubMoveGridSelectedRow(DataGridViewFotonaponski, GridFotonaponskiSelRow, True, False)
        SubWriteCodeFotonaponski()
    End Sub

    Private Sub DataGridViewOsvetljenje_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewOsvetljenje.KeyUp
        ' Follows the same Enter, Up and Down boundary rules as the ventilation grid, using
        ' GridOsvetljenjeSelectedRow and SubGridViewOsvetljenjeUpDown.
        If e.KeyCode = Keys.Enter Then
            SubCalculateDataGridViewOsvetljenje()
            SubWriteCodeOsvetljenje()
            If GridOsvetljenjeSelectedRow = DataGridViewOsvetljenje.RowCount - 1 Then
            ElseIf GridOsvetljenjeSelectedRow = DataGridViewOsvetljenje.RowCount - 2 Then
                GridOsvetljenjeSelectedRow = GridOsvetljenjeSelectedRow + 1
                PropertyGridVentilacija.Visible = False
            Else
                GridOsvetljenjeSelectedRow = GridOsvetljenjeSelectedRow + 1
                SubGridViewOsvetljenjeUpDown()
            End If
        End If

        If e.KeyCode = Keys.Up Then
            If GridOsvetljenjeSelectedRow = 0 Then
            Else
                GridOsvetljenjeSelectedRow = GridOsvetljenjeSelectedRow - 1
                SubGridViewOsvetljenjeUpDown()
            End If
        End If

        If e.KeyCode = Keys.Down Then
            If GridOsvetljenjeSelectedRow = DataGridViewOsvetljenje.RowCount - 1 Then
            ElseIf GridOsvetljenjeSelectedRow = DataGridViewOsvetljenje.RowCount - 2 Then
                GridOsvetljenjeSelectedRow = GridOsvetljenjeSelectedRow + 1
                PropertyGridVentilacija.Visible = False
            Else
                GridOsvetljenjeSelectedRow = GridOsvetljenjeSelectedRow + 1
                SubGridViewOsvetljenjeUpDown()
            End If
        End If
    End Sub

    Private Sub TextBoxEnergijaZaPanicnoOsvetljenje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxEnergijaZaPanicnoOsvetljenje.TextChanged
        ' Val reads only a leading number, so text that does not start with one gives 0 and is
        ' accepted. A negative value shows a message and resets the text to 0. That reset raises
        ' TextChanged again, and this time the value passes the check.
        If Val(sender.text) < 0 Then
            MsgBox("Вредност мања од 0 !")
            sender.text = 0
        Else
            ' Stores the value, recomputes the grid, then saves it into cell (7, 6) of
            ' Rezerva1StringMatrix in MDIParent1's data, where it is converted to String.
            OsvetljenjePanicnoValue = Val(sender.text)
            SubCalculateDataGridViewOsvetljenje()
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(7, 6) = OsvetljenjePanicnoValue
        End If
    End Sub

    Private Sub DataGridViewSTV_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSTV.CellMouseClick
        ' Handles header clicks the same way as the ventilation grid: hides the panel and shows
        ' the prompt.
        If e.RowIndex < 0 Then
            GroupBoxSTVosobine.Visible = False
            PropertyGridSTV.Visible = False
            LabelClickOnTableSTV.Visible = True
        Else
            GroupBoxSTVosobine.Visible = True
            PropertyGridSTV.Visible = True
            LabelClickOnTableSTV.Visible = False

            ' Stores the selection before SubSTVfindSelected, the recalculation and the code
            ' write. The caption again uses a 1-based row number.
            GridSTVselRow = e.RowIndex
            GridSTVselCol = e.ColumnIndex
            LabelSTVselectedRow.Text = GridSTVselRow
            Dim TextGroupBoxSTV As String = JezikNamespace.ModuleJezik.OsobineZaBr(FormIntro.Jezik)
            GroupBoxSTVosobine.Text = TextGroupBoxSTV & (GridSTVselRow + 1)
            SubSTVfindSelected()
            SubCalculateDataGridViewSTV()
            SubWriteCodeSTV()

            LabelClickOnTableSTV.Visible = False
            GroupBoxSTVosobine.Visible = True
            PropertyGridSTV.Visible = True
            SubSTVupdate()
        End If
    End Sub

End Class
