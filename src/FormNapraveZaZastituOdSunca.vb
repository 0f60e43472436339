''' <summary>
''' Shows eight sun-protection options, each tied to a fixed Fc factor, and writes the chosen factor
''' back to whichever form opened it. The opener sets SourceForm; each radio button handler stores
''' its factor in Fc and echoes it in LabelFC, and ButtonOK pushes Fc into the opener's controls or
''' grid before closing. Captions come from the language module on Load. Fc starts at 1, the same
''' value as the first option, and keeps it until a handler runs.
''' </summary>
Public Class FormNapraveZaZastituOdSunca


    Public Fc As Decimal = 1
    Public SourceForm As String

    ''' <summary>
    ''' Reads FormIntro.Jezik on every call, so calling it again refreshes all captions to the
    ''' current language.
    ''' </summary>
    Public Sub SubJezik()
        Me.Text = JezikNamespace.ModuleJezik.NapraveZaZastituOdSunca(FormIntro.Jezik)
        RadioButton1.Text = JezikNamespace.ModuleJezik.BezNapraveZaZastituOdSuncevogZracenja(FormIntro.Jezik)
        RadioButton2.Text = JezikNamespace.ModuleJezik.NapravaSaUnutrasnjeStraneIliIzmedjuStakalaBelaIliReflektujucaMaleTransparentnosti(FormIntro.Jezik)
        RadioButton3.Text = JezikNamespace.ModuleJezik.NapravaSaUnutrasnjeStraneIliIzmedjuStakalaSvetleBojeMaleTransparentnosti(FormIntro.Jezik)
        RadioButton4.Text = JezikNamespace.ModuleJezik.NapravaSaUnutrasnjeStraneIliIzmedjuStakalaTamneBojePoviseneTransparentnosti(FormIntro.Jezik)
        RadioButton5.Text = JezikNamespace.ModuleJezik.ZaluzineSaSpoljneStraneLameleKojeSeMoguOkretatiProvetravanjeOtpozadi(FormIntro.Jezik)
        RadioButton6.Text = JezikNamespace.ModuleJezik.ZaluzineRoletneKapci(FormIntro.Jezik)
        RadioButton7.Text = JezikNamespace.ModuleJezik.StreheLodje(FormIntro.Jezik)
        RadioButton8.Text = JezikNamespace.ModuleJezik.MarkizeGornjeIbocnoProvetravanje(FormIntro.Jezik)
    End Sub


    ''' <summary>
    ''' The handlers don't test Checked, so each one also runs when its button is cleared. The final
    ''' Fc relies on the newly checked button's handler running after the cleared one's.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Fc = 1
        ' The Decimal is turned into text with the current culture, so 0.75 may show as "Fc =
        ' 0,75".
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Fc = 0.75
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Fc = 0.8
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Fc = 0.9
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Fc = 0.25
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Fc = 0.3
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        Fc = 0.5
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        Fc = 0.4
        Me.LabelFC.Text = "Fc = " & Fc
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' SourceForm must be exactly "FormE5", "FormFs" or "FormInputCG"; any other value,
        ' including Nothing, closes the dialog without sending Fc back.
        Select Case SourceForm
            Case "FormE5"
                ' Fc is implicitly converted to text and written to both the combo box and the
                ' text box, so the two stay equal.
                FormE5.ComboBoxFactorZastite.Text = Fc
                FormE5.TextBoxFactorZastite.Text = Fc
            Case "FormFs"
                FormFs.ComboBoxFactorZastite.Text = Fc
            Case "FormInputCG"
                ' Fc goes to the selected row of the g.tot table, which is then recomputed and
                ' saved as that form's own cell edits are.
                With FormInputCG.DataGridViewGtotCG
                    If .CurrentRow IsNot Nothing Then .Item("ColumnFc", .CurrentRow.Index).Value = Fc
                End With
                ' Recomputes only after Fc is stored in the grid, so the totals include the new
                ' factor.
                FormInputCG.SubCalculateGtot()
                FormInputCG.SubSaveGrid(FormInputCG.DataGridViewGtotCG, FormInputCG.TextBoxGtotCGcode, FormInputCG.GtotCGcode, 13, 25)
        End Select

        Me.Close()
    End Sub

    Private Sub FormNapraveZaZastituOdSunca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attaching the form to MDIParent1 shows it inside the main window as a non-modal child.
        Me.MdiParent = MDIParent1
        SubJezik()
    End Sub

    Private Sub LabelFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelFC.Click

    End Sub

End Class
