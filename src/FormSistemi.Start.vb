Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each time this form becomes the active MDI child, its caption is copied into the parent's
    ''' status label.
    ''' </summary>
    Private Sub FormSistemi_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
    End Sub

    Private Sub FormSistemi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1
        ' Set again here: under Mono, setting MdiParent runs this Load once more inside, and that
        ' run ends by clearing the flag.
        OnLoadBoolean = True
        Top = 0
        ' The parent width less dX is split by the fraction w1: this form takes the right-hand
        ' share. For example, width 1200, dX 20 and w1 0.25 give Left = CInt(1180 × 0.25) = 295
        ' and Width = CInt(1180 × 0.75) = 885.
        Left = CInt((MDIParent1.Width - MDIParent1.dX) * MDIParent1.w1)
        Width = CInt((MDIParent1.Width - MDIParent1.dX) * (1 - MDIParent1.w1))
        Height = MDIParent1.Height - MDIParent1.dY

        ' The property grids are bound directly to the objects held in PodaciNew, so edits made in
        ' the grids go straight into those objects.
        PropertyGridVentilacija.SelectedObject = MDIParent1.PodaciNew.PodaciSistemiVentilacija
        PropertyGridSTV.SelectedObject = MDIParent1.PodaciNew.PodaciSistemiSTV
        PropertyGridPomocnaEnergija.SelectedObject = MDIParent1.PodaciNew.PodaciSistemiPomocnaEnergija

        ' BilansRowSuma must be below 8, or the cell lookup further down throws.
        DataGridViewBilans.RowCount = 8

        ' The lookup tables come first: SubWriteCombo lists them.
        SubTabele()
        SubJezik()
        '==================
        '  Grejanje
        '==================

        SubWriteCombo()
        Dim clr1 As Color = Global.System.Drawing.Color.Orange
        Dim clr2 As Color = Global.System.Drawing.Color.Black

        ' There are three numbered rows plus a fourth row that serves as the Σ row.
        DataGridViewGrejanje.RowCount = 4
        For i As Integer = 1 To 3
            DataGridViewGrejanje.Item("ColumnNum", i - 1).Value = i
        Next
        With DataGridViewGrejanje
            .Item("ColumnNum", .RowCount - 1).Value = "Σ"
            .Rows(.RowCount - 1).DefaultCellStyle.BackColor = clr1
            .Rows(.RowCount - 1).DefaultCellStyle.ForeColor = clr2
        End With

        '============================
        ' Priprema po broju zona 
        '============================

        Dim iMax As Integer
        ' Each zone grid gets one row per zone plus a trailing row at index ZonesMaxDef, which is
        ' styled as the Σ row below.
        iMax = ZonesMaxDef + 1

        DataGridViewVentilacija.RowCount = iMax
        DataGridViewOsvetljenje.RowCount = iMax
        DataGridViewFotonaponski.RowCount = iMax
        DataGridViewSTV.RowCount = iMax

        ' Row i-1 shows zone number i, so the 1-based numbers fill indices 0 to ZonesMaxDef-1 and
        ' leave the last row free.
        For i As Integer = 1 To ZonesMaxDef
            DataGridViewVentilacija.Item("ColumnVentNum", i - 1).Value = i
            DataGridViewSTV.Item("ColumnSTVnum", i - 1).Value = i
            DataGridViewOsvetljenje.Item("ColNumZone", i - 1).Value = i
            DataGridViewFotonaponski.Item("FotonaponskiColNum", i - 1).Value = i
        Next


        ' The sum row of the balance grid is labelled Q and given the same orange-on-black style
        ' as the Σ rows.
        DataGridViewBilans.Item("ColumnOznaka", BilansRowSuma).Value = "Q"

        With DataGridViewBilans
            .Rows(BilansRowSuma).DefaultCellStyle.BackColor = clr1
            .Rows(BilansRowSuma).DefaultCellStyle.ForeColor = clr2
        End With

        With DataGridViewVentilacija
            .Item("ColumnVentNum", ZonesMaxDef).Value = "Σ"
            .Rows(ZonesMaxDef).DefaultCellStyle.BackColor = clr1
            .Rows(ZonesMaxDef).DefaultCellStyle.ForeColor = clr2
        End With

        With DataGridViewSTV
            .Item("ColumnSTVnum", ZonesMaxDef).Value = "Σ"
            .Rows(ZonesMaxDef).DefaultCellStyle.BackColor = clr1
            .Rows(ZonesMaxDef).DefaultCellStyle.ForeColor = clr2
        End With

        With DataGridViewOsvetljenje
            .Item("ColNumZone", ZonesMaxDef).Value = "Σ"
            .Rows(ZonesMaxDef).DefaultCellStyle.BackColor = clr1
            .Rows(ZonesMaxDef).DefaultCellStyle.ForeColor = clr2
        End With


        With DataGridViewFotonaponski
            .Item("FotonaponskiColNum", ZonesMaxDef).Value = "Σ"
            .Rows(ZonesMaxDef).DefaultCellStyle.BackColor = clr1
            .Rows(ZonesMaxDef).DefaultCellStyle.ForeColor = clr2
        End With


        ' Both of these calls run only after every grid has its final row count and its styled sum
        ' row.
        SubFotonaponskiData()

        SubWriteGridBilans()

        ' Values 0 and 4 keep the form hidden, and 4 also sets Visible to False. Every other value
        ' shows the form.
        Select Case FormIntro.PropisiSelected
            Case 0 'HR
                Me.Hide()
            Case 1
                Me.Show()
            Case 2
                Me.Show()
            Case 4 'Dev
                Me.Hide()
                Me.Visible = False
            Case Else
                Me.Show()
        End Select
        SubVerzija()

        ' Clearing the flag marks the end of loading, so code that checks it can tell loading-time
        ' changes from user edits.
        OnLoadBoolean = False
    End Sub
End Class
