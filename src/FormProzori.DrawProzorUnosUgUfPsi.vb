' Draws a scaled outline of the window in the selected row of DataGridView1 and records chosen Ug,
' Uf and Psi values into that row. The drawing reads width, height and frame width from the row
' and scales them by the track bar. It then lays out one, two or three sashes according to the
' type in ComboBoxTipProzora, and scrolling the bar forces a repaint. Each lookup grid keeps the
' clicked value and its 1-based row in form fields and shows the value in a label. Only the
' matching OK button copies that value into the main row, after which SubPovrsinaProzora and
' SubKomentar run again. Uf is accepted only when the row's frame code, set from the material
' combo, matches the material of the grid it came from.
Partial Public Class FormProzori
    Inherits System.Windows.Forms.Form

    Sub SubDrawProzor(ByVal sender As Object, ByVal e As PaintEventArgs, ByVal tip As Integer)
        Dim G As Graphics = e.Graphics
        Dim pnl1, pnl2, pnl3, pnl4, pnl5, pnl6, pnl7 As Rectangle
        Dim Mnz As Integer = TrackBarSc.Value 'promenljiva sa vrednsti iz scroll bara
        ' Grid values are divided by 100 and then multiplied by the track bar value. With 120 in
        ' the width column and the bar at 100, the outer rectangle is 1.2 * 100 = 120 pixels wide.
        ' Val turns an empty or non-numeric cell into 0.
        Dim Sirina As Decimal = Val(DataGridView1.Item("ColumnSirinaProzora", SelectedRow - 1).Value) / 100
        Dim Visina As Decimal = Val(DataGridView1.Item("ColumnVisinaProzora", SelectedRow - 1).Value) / 100
        Dim srdrv As Decimal = Val(DataGridView1.Item("ColumnSirinaRama", SelectedRow - 1).Value) / 100
        pnl1.X = 10
        pnl1.Y = 10
        Dim dbVisataRama, ukupnaSirinaProzora As Integer
        ' Frame thickness in pixels: a frame width of 6 at scale 100 gives 0.06 * 100 = 6. With no
        ' frame width it falls back to a fifteenth of the scale, so 100 / 15 rounds to 7 on
        ' assignment to Integer.
        If srdrv > 0 Then dbVisataRama = srdrv * Mnz Else dbVisataRama = Mnz / 15
        Select Case tip
            Case 1
                ' A zero or missing dimension falls back to a fixed pixel size (60 here, 100 for
                ' type 2, 120 for type 3) so an outline is still drawn.
                If Sirina > 0 Then pnl1.Width = Sirina * Mnz Else pnl1.Width = 60
                If Visina > 0 Then pnl1.Height = Visina * Mnz Else pnl1.Height = 60
                G.DrawRectangle(Pens.Black, pnl1) 'Rectangle ram prozora
                ' Each inner rectangle is inset by one frame thickness on every side, so it
                ' shrinks by twice that thickness. pnl3 repeats the inset inside pnl2 for the blue
                ' inner outline.
                pnl2.X = pnl1.X + dbVisataRama
                pnl2.Y = pnl1.Y + dbVisataRama
                pnl2.Width = pnl1.Width - 2 * dbVisataRama
                pnl2.Height = pnl1.Height - 2 * dbVisataRama
                G.DrawRectangle(Pens.Black, pnl2) 'Rectangle ram prozora
                '"ram rupe"
                pnl3.X = pnl2.X + dbVisataRama
                pnl3.Y = pnl2.Y + dbVisataRama
                pnl3.Width = pnl2.Width - 2 * dbVisataRama
                pnl3.Height = pnl2.Height - 2 * dbVisataRama
                G.DrawRectangle(Pens.Blue, pnl3) 'Rectangle ram prozora

            Case 2
                If Sirina > 0 Then pnl1.Width = Sirina * Mnz Else pnl1.Width = 100
                If Visina > 0 Then pnl1.Height = Visina * Mnz Else pnl1.Height = 60
                G.DrawRectangle(Pens.Black, pnl1) 'Rectangle ram prozora 
                pnl2.X = pnl1.X + dbVisataRama
                pnl2.Y = pnl1.Y + dbVisataRama
                pnl2.Width = pnl1.Width - 2 * dbVisataRama
                pnl2.Height = pnl1.Height - 2 * dbVisataRama
                G.DrawRectangle(Pens.Black, pnl2) 'Rectangle ram prozora
                'Vodil
                pnl6.X = pnl1.X - (dbVisataRama / 4) + (pnl1.Width / 2)
                pnl6.Y = pnl2.Y
                pnl6.Width = dbVisataRama / 2
                pnl6.Height = pnl2.Height
                G.DrawRectangle(Pens.Black, pnl6) 'Rectangle vodila sredina 

                pnl3.X = pnl2.X + dbVisataRama
                pnl3.Y = pnl2.Y + dbVisataRama
                ' Each sash is half of pnl2 less two thicknesses. The second sash starts one
                ' thickness right of the outer midline, so the two sit symmetrically about the
                ' guide.
                pnl3.Width = pnl2.Width / 2 - 2 * dbVisataRama
                pnl3.Height = pnl2.Height - 2 * dbVisataRama
                G.DrawRectangle(Pens.Blue, pnl3) 'Rectangle Prva vrata

                pnl4.X = pnl1.X + (pnl1.Width / 2) + dbVisataRama
                pnl4.Y = pnl3.Y
                pnl4.Width = pnl3.Width
                pnl4.Height = pnl3.Height
                G.DrawRectangle(Pens.Blue, pnl4) 'Rectangle Druga vrata
            Case 3
                If Sirina > 0 Then pnl1.Width = Sirina * Mnz Else pnl1.Width = 120
                If Visina > 0 Then pnl1.Height = Visina * Mnz Else pnl1.Height = 60
                G.DrawRectangle(Pens.Black, pnl1) 'Rectangle ram prozora 
                pnl2.X = pnl1.X + dbVisataRama
                pnl2.Y = pnl1.Y + dbVisataRama
                ' For type 3, pnl2 covers only the left two thirds of the outer frame, less two
                ' thicknesses; the right third is drawn separately as pnl7 and pnl5.
                pnl2.Width = 2 * pnl1.Width / 3 - 2 * dbVisataRama
                pnl2.Height = pnl1.Height - 2 * dbVisataRama
                G.DrawRectangle(Pens.Black, pnl2) 'Rectangle ram prozora

                'Vodil
                pnl6.X = pnl1.X - (dbVisataRama / 4) + (pnl1.Width / 3)
                pnl6.Y = pnl2.Y
                pnl6.Width = dbVisataRama / 2
                pnl6.Height = pnl2.Height
                G.DrawRectangle(Pens.Black, pnl6) 'Rectangle vodila sredina 

                'Vodil desni
                pnl7.X = pnl1.X + (2 * pnl1.Width) / 3
                pnl7.Y = pnl2.Y
                pnl7.Width = (pnl1.Width / 3) - dbVisataRama
                pnl7.Height = pnl2.Height
                G.DrawRectangle(Pens.Black, pnl7) 'Rectangle vodila  d

                pnl3.X = pnl2.X + dbVisataRama
                pnl3.Y = pnl2.Y + dbVisataRama
                ' pnl3 halves pnl2 as in type 2, but pnl2 is already only two thirds wide. Each
                ' left sash is therefore W/3 - 3t wide: with W 120 and t 6, that is 40 - 18 = 22
                ' pixels.
                pnl3.Width = pnl2.Width / 2 - 2 * dbVisataRama
                pnl3.Height = pnl2.Height - 2 * dbVisataRama
                G.DrawRectangle(Pens.Blue, pnl3) 'Rectangle Prva vrata

                pnl4.X = pnl1.X + (pnl1.Width / 3) + dbVisataRama
                pnl4.Y = pnl3.Y
                pnl4.Width = pnl3.Width
                pnl4.Height = pnl3.Height
                G.DrawRectangle(Pens.Blue, pnl4) 'Rectangle Druga vrata

                ' The third sash is inset one thickness inside pnl7 on both sides.
                pnl5.X = pnl1.X + (2 * pnl1.Width / 3) + dbVisataRama
                pnl5.Y = pnl3.Y
                pnl5.Width = pnl7.Width - 2 * dbVisataRama
                pnl5.Height = pnl3.Height
                G.DrawRectangle(Pens.Blue, pnl5) 'Rectangle Druga vrata

            Case Else
                ' Any other type draws only a 1x1 square at (1,1) instead of a window.
                pnl1.X = 1
                pnl1.Y = 1
                pnl1.Width = 1
                pnl1.Height = 1
                G.DrawRectangle(Pens.Black, pnl1) 'Rectangle 

        End Select
    End Sub


    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' The combo text is converted implicitly to the Integer tip; a number other than 1, 2 or 3
        ' falls through to the 1x1 square.
        SubDrawProzor(sender, e, ComboBoxTipProzora.Text)
    End Sub
    Private Sub TrackBarSc_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSc.Scroll
        ' Refresh repaints at once, so PictureBox1_Paint redraws with the new track bar scale.
        PictureBox1.Refresh()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMaterijalOkvira.SelectedIndexChanged

        'Informacija o materijalu okvira sa liste
        MaterijalOkviraSelected = ComboBoxMaterijalOkvira.SelectedIndex + 1

        DataGridView1("ColumnIDrama", SelectedRow - 1).Value = MaterijalOkviraSelected
        SubKomentar()


    End Sub

    'Unos Ug
    Private Sub DataGridViewUg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewUg.CellContentClick

    End Sub
    Private Sub DataGridViewUg_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewUg.CellMouseClick
        ' Clicks on the column header row give RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Selected rows are kept 1-based and converted back with - 1 when the grid is indexed.
        UgSelectedRow = e.RowIndex + 1
        UgIzabrano = DataGridViewUg.Item("ColumnUgIzabrano", UgSelectedRow - 1).Value
        LabelUgIzabrano.Text = "Ug=" & UgIzabrano & " W/m2K"

    End Sub
    Private Sub ButtonUgOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUgOK.Click
        ' The value staged by the last Ug click goes into the currently selected window row. If
        ' nothing was clicked, UgIzabrano keeps whatever it held before.
        DataGridView1("ColumnUg", SelectedRow - 1).Value = UgIzabrano
        SubPovrsinaProzora(TipSelected)
        SubKomentar()
    End Sub

    'Unos Uf
    'Uf metal sa opcijom min
    Private Sub DataGridViewUfMetalni_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewUfMetalni.CellContentClick
    End Sub
    Private Sub DataGridViewUfMetalni_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewUfMetalni.CellMouseClick
        ' Clicks on the header row or the row-header column give -1 indices and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        UfMetalSelectedRow = e.RowIndex + 1
        ' A click in the first column takes the value from ColumnMetalniUfMin by name; a click in
        ' any other column supplies that cell's own value.
        If e.ColumnIndex = 0 Then
            UfMetalIzabrano = DataGridViewUfMetalni.Item("ColumnMetalniUfMin", UfMetalSelectedRow - 1).Value
        Else
            UfMetalIzabrano = DataGridViewUfMetalni.Item(e.ColumnIndex, UfMetalSelectedRow - 1).Value
        End If
        LabelUfMetalIzabrano.Text = "Uf=" & UfMetalIzabrano & " W/m2K"
    End Sub
    Private Sub ButtonUfMetalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUfMetalOK.Click
        ' The frame code must be 3, so a metal Uf is written only to rows whose material was set
        ' to the third list entry. Otherwise a message box rejects it and the row is left
        ' unchanged.
        If Val(DataGridView1("ColumnIDrama", SelectedRow - 1).Value) = 3 Then
            DataGridView1("ColumnUf", SelectedRow - 1).Value = UfMetalIzabrano
            SubPovrsinaProzora(TipSelected)
            SubKomentar()
        Else : MsgBox("Nije odabran Metalni ram za selektovanu poziciju")
        End If
    End Sub

    'Uf PVC sa opcijom min
    Private Sub DataGridViewUfPVC_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewUfPVC.CellContentClick
    End Sub
    Private Sub DataGridViewUfPVC_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewUfPVC.CellMouseClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        UfPVCSelectedRow = e.RowIndex + 1
        ' As in the metal grid, the first column reads ColumnPVCUfMin by name and other columns
        ' give their own cell.
        If e.ColumnIndex = 0 Then
            UfPVCIzabrano = DataGridViewUfPVC.Item("ColumnPVCUfMin", UfPVCSelectedRow - 1).Value
        Else
            UfPVCIzabrano = DataGridViewUfPVC.Item(e.ColumnIndex, UfPVCSelectedRow - 1).Value
        End If
        LabelUfPVCIzabrano.Text = "Uf=" & UfPVCIzabrano & " W/m2K"
    End Sub
    Private Sub ButtonUfPVCok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUfPVCok.Click
        ' Same check as the metal button, but with frame code 2.
        If Val(DataGridView1("ColumnIDrama", SelectedRow - 1).Value) = 2 Then
            DataGridView1("ColumnUf", SelectedRow - 1).Value = UfPVCIzabrano
            SubPovrsinaProzora(TipSelected)
            SubKomentar()
        Else : MsgBox("Nije odabran PVC ram za selektovanu poziciju")
        End If
    End Sub

    'Uf DRVENI sa opcijom min
    Private Sub DataGridViewUfDrvo_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewUfDrvo.CellContentClick
    End Sub
    Private Sub DataGridViewUfDrvo_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewUfDrvo.CellMouseClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        UfDrvoSelectedRow = e.RowIndex + 1
        ' The first column reads ColumnDrvoUfMin by name; other columns give their own cell.
        If e.ColumnIndex = 0 Then
            UfDrvoIzabrano = DataGridViewUfDrvo.Item("ColumnDrvoUfMin", UfDrvoSelectedRow - 1).Value
        Else
            UfDrvoIzabrano = DataGridViewUfDrvo.Item(e.ColumnIndex, UfDrvoSelectedRow - 1).Value
        End If
        LabelUfDrvoIzabrano.Text = "Uf=" & UfDrvoIzabrano & " W/m2K"
    End Sub
    Private Sub ButtonUfDrvoOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUfDrvoOK.Click
        ' Same check as the metal button, but with frame code 1.
        If Val(DataGridView1("ColumnIDrama", SelectedRow - 1).Value) = 1 Then
            DataGridView1("ColumnUf", SelectedRow - 1).Value = UfDrvoIzabrano
            SubPovrsinaProzora(TipSelected)
            SubKomentar()
        Else : MsgBox("Nije odabran DRVENI ram za selektovanu poziciju")
        End If

    End Sub

    'Unos Psi
    Private Sub DataGridViewPsi_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewPsi.CellContentClick
    End Sub

    Private Sub DataGridViewPsi_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewPsi.CellMouseClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        PsiSelectedRow = e.RowIndex + 1
        ' The first column reads ColumnPsi1 by name; other columns give their own cell.
        If e.ColumnIndex = 0 Then
            PsiIzabrano = DataGridViewPsi.Item("ColumnPsi1", PsiSelectedRow - 1).Value
        Else
            PsiIzabrano = DataGridViewPsi.Item(e.ColumnIndex, PsiSelectedRow - 1).Value
        End If
        LabelPsiIzabrano.Text = "Uf=" & PsiIzabrano & " W/m2K"
    End Sub

    Private Sub ButtonPsiOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPsiOK.Click
        ' Psi, like Ug, is written without any frame material check.
        DataGridView1("ColumnPsi", SelectedRow - 1).Value = PsiIzabrano
        SubPovrsinaProzora(TipSelected)
        SubKomentar()
    End Sub


End Class
