' Handles the cooling inputs, the ventilation energy-source choice, window sizing, help pages and
' a few toggles on the systems form. Each cooling text box parses its text into a form field,
' reruns the cooling calculation that depends on it, and then stores the value in row 8 of the
' shared Rezerva1DecimalMatrix on MDIParent1. The two Qtr radio buttons pick the calculation
' method (0 or 1) kept in HladjenjeQtrNacinProracuna. They recalculate only when OnLoadBoolean is
' not set. The ventilation OK button writes the chosen energy source into the selected grid row
' and into PodaciNew, then recalculates the ventilation grid.
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxHladjenjeTl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeTl.TextChanged
        ' Val reads only the leading numeric part of the text and gives 0 for empty or non-numeric
        ' input, so "24.5C" becomes 24.5 and "" becomes 0.
        HladjenjeTl = Val(sender.text)
        SubCalcHladjenjeQint()
        ' The matrix is written after the recalculation, so the calculation works from the form
        ' field, not the matrix. Row 8 columns used here: Tl 7, Tv 9, Tm 11, Qsol 1, CDD 5.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 7) = HladjenjeTl
    End Sub

    Private Sub TextBoxHladjenjeTv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeTv.TextChanged
        HladjenjeTv = Val(sender.text)
        SubCalcHladjenjeQint()
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 9) = HladjenjeTv
    End Sub

    Private Sub TextBoxHladjenjeTm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeTm.TextChanged
        HladjenjeTm = Val(sender.text)
        SubCalcHladjenjeQint()
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 11) = HladjenjeTm
    End Sub

    Private Sub TextBoxHladjenjeQsol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeQsol.TextChanged
        HladjenjeQsol = Val(sender.text)
        ' Qsol feeds the Qgn calculation, while Tl, Tv and Tm feed Qint.
        SubCalcHladjenjeQgn()
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 1) = HladjenjeQsol
    End Sub

    Private Sub TextBoxHladjenjeCDD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeCDD.TextChanged
        HladjenjeCDD = Val(sender.text)
        ' The method already chosen with the radio buttons is passed in, so changing CDD does not
        ' reset it.
        SubCalcHladjenjeQtr(HladjenjeQtrNacinProracuna)
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 5) = HladjenjeCDD
    End Sub

    Private Sub RadioButtonHladjenjeQtr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHladjenjeQtr.CheckedChanged
        ' Skips recalculation while OnLoadBoolean is set, for example while the controls are being
        ' filled.
        If OnLoadBoolean = True Then Exit Sub
        ' If both buttons share a group, one switch fires both handlers. Each handler derives the
        ' same value: checking Qtr1 gives 1 in both, so Qtr is recalculated twice with that
        ' method.
        If RadioButtonHladjenjeQtr.Checked = True Then
            HladjenjeQtrNacinProracuna = 0
        Else
            HladjenjeQtrNacinProracuna = 1
        End If
        SubCalcHladjenjeQtr(HladjenjeQtrNacinProracuna)
    End Sub

    Private Sub RadioButtonHladjenjeQtr1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHladjenjeQtr1.CheckedChanged
        If OnLoadBoolean = True Then Exit Sub

        If RadioButtonHladjenjeQtr1.Checked = True Then
            HladjenjeQtrNacinProracuna = 1
        Else
            HladjenjeQtrNacinProracuna = 0
        End If
        SubCalcHladjenjeQtr(HladjenjeQtrNacinProracuna)
    End Sub

    Private Sub ComboBoxVentEnergent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxVentEnergent.SelectedIndexChanged

    End Sub
    Sub SubVentilacijaEnergentOK()
        ' The grid is indexed by column name and the row GridVentilacijaSelRow. SelectedIndex is
        ' stored as the energy-source ID, and it is -1 when nothing is selected.
        DataGridViewVentilacija("ColumnVentEnergent", GridVentilacijaSelRow).Value = ComboBoxVentEnergent.Text
        DataGridViewVentilacija("ColumnVentEnergentID", GridVentilacijaSelRow).Value = ComboBoxVentEnergent.SelectedIndex

        Dim iEnergentID As Integer
        iEnergentID = ComboBoxVentEnergent.SelectedIndex
        ' SelVentilacijaKoef and SelVentilacijaCO2 are read right after this call, so it must run
        ' before the grid and PodaciNew are updated.
        SubSelectEnergent(iEnergentID, False, False, True, False, False, False)

        DataGridViewVentilacija("ColumnVentFc", GridVentilacijaSelRow).Value = SelVentilacijaKoef
        DataGridViewVentilacija("ColumnVentSpecificnaEmisijaCO2", GridVentilacijaSelRow).Value = SelVentilacijaCO2

        MDIParent1.PodaciNew.PodaciSistemiVentilacija.FaktorKonverzije = SelVentilacijaKoef
        MDIParent1.PodaciNew.PodaciSistemiVentilacija.SpecificnaEmisijaCO2 = SelVentilacijaCO2

        ' Recalculation comes after the grid cells and PodaciNew are set. The property grid is
        ' refreshed last so it shows the updated values.
        SubCalculateDataGridViewVentilacija()
        SubWriteCodeVentilacija()

        PropertyGridVentilacija.Refresh()
    End Sub

    Private Sub ButtonVentilacijaOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVentilacijaOK.Click
        SubVentilacijaEnergentOK()
    End Sub

    Private Sub DataGridViewOsvetljenje_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewOsvetljenje.CellContentClick

    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        SubFormHeight()
    End Sub
    Sub SubFormHeight()
        Dim FormHeight As Integer
    End Sub
    Private Sub CheckBoxOsvetljenjeAutoSlide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOsvetljenjeAutoSlide.CheckedChanged
        ' The checkbox state is copied into OsvetljenjeAutoSlide on every change.
        OsvetljenjeAutoSlide = CheckBoxOsvetljenjeAutoSlide.Checked
    End Sub

    Private Sub DataGridViewSTV_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSTV.CellContentClick

    End Sub

    Private Sub DataGridViewVentilacija_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewVentilacija.CellContentClick

    End Sub

    Private Sub DataGridViewGrejanje_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewGrejanje.CellContentClick

    End Sub

    Private Sub ButtonMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMax.Click
        ' Fills the MDI parent's area, less the dX and dY margins.
        Me.Top = 0
        Me.Left = 0
        Me.Width = MDIParent1.Width - MDIParent1.dX
        Me.Height = MDIParent1.Height - MDIParent1.dY
    End Sub

    Private Sub ButtonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormal.Click

    End Sub
    Private Sub ButtonMaxWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaxWidth.Click
        Me.Width = MDIParent1.Width - MDIParent1.dX
        Me.Left = 0
        Me.Top = 0
    End Sub
    Private Sub ButtonNormalWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNormalWidth.Click
        ' The width is the parent's usable width times (1 - w1), and the form is placed at the
        ' right edge. For example, with width 1200, dX 20 and w1 0.3, the form is 826 wide at Left
        ' 354. The Double results are rounded when assigned to the Integer properties.
        Me.Width = (MDIParent1.Width - MDIParent1.dX) * (1 - MDIParent1.w1)
        Me.Left = (MDIParent1.Width - MDIParent1.dX) * MDIParent1.w1
        Me.Top = 0
    End Sub
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click

        ' Only tabs 0 and 1 open a help page, built from the application's directory. The other
        ' tab indices do nothing.
        Select Case TabControl1.SelectedIndex
            Case 0
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Sistemi-Bilans.htm")
                sfHelp.Show()
            Case 1
                sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Sistemi-Grejanje.htm")
                sfHelp.Show()
            Case 2

            Case 3

            Case 4

            Case 5

            Case 6

            Case 7


        End Select
        Dim iH As Integer

    End Sub
    Private Sub LabelIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelIP.Click
        Dim sMsg As String
        ' The text is a fixed explanation of the IP indicator, shown in a message box.
        sMsg = "Indikator energetske efikasnosti zgrade IP (kWh/m2g), je količnik energetskog rejtinga i kondicionirane površine zgrade i služi za određivanje energetske klase zgrade"
        MsgBox(sMsg)
    End Sub
    Private Sub PropertyGridVentilacija_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyGridVentilacija.Click

    End Sub

    Private Sub PropertyGridSTV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyGridSTV.Click

    End Sub

    Private Sub ButtonMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMin.Click
        ' Unlike ButtonMinimized, this also unchecks the parent's Sistemi menu item.
        Me.WindowState = FormWindowState.Minimized
        MDIParent1.SistemiToolStripMenuItem.Checked = False
    End Sub

    Private Sub ButtonMinimized_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinimized.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
