''' <summary>
''' Computes a temperature factor Fx = (Tlokal − Te) / (Ti − Te) from outside, inside and local
''' inside temperatures, and separately lets the user pick a glazing type that sets a factor Fu.
''' Load reads Te and Ti from MDIParent1.PodaciAll.PodaciL1, and Tlokal from the TiMatrix cell at
''' the current construction type and selected row. It fills the text boxes, then clears
''' OnLoadBoolean so later edits rerun SubCalcFx. The three temperature buttons open FormNumeric
''' beside this form for value entry. ButtonOK stores Tlokal and Fx back and triggers recalculation,
''' while ButtonOKfu sends Fu to FormStaklenik1.
''' </summary>
Public Class FormFx
    Public Ti As Decimal
    Public Te As Decimal
    Public Tlokal As Decimal
    ''' <summary>
    ''' Stays True while Load fills the text boxes, so the TextChanged handlers skip SubCalcFx until
    ''' all three values are in place.
    ''' </summary>
    Public OnLoadBoolean As Boolean = True
    Public Fx As Decimal
    Public dT As Decimal
    Public dTlokal As Decimal
    Public Fu As Decimal
    Private Sub FormFx_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
    End Sub
    Private Sub FormFx_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIParent1
        Te = MDIParent1.PodaciAll.PodaciL1.Tprojektna
        Ti = MDIParent1.PodaciAll.PodaciL1.TProjektnaUnutrasnja
        Dim tipk As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim selrow As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' ButtonOK writes back into this same (tipk, selrow) cell, and into the matching FxMatrix
        ' cell.
        Tlokal = MDIParent1.PodaciAll.PodaciE3.TiMatrix(tipk, selrow)
        TextBoxTe.Text = Te.ToString(System.Globalization.CultureInfo.InvariantCulture)
        TextBoxTi.Text = Ti.ToString(System.Globalization.CultureInfo.InvariantCulture)
        TextBoxTlokal.Text = Tlokal.ToString(System.Globalization.CultureInfo.InvariantCulture)
        dT = Ti - Te
        ' Temporary text only, because SubCalcFx at the end of Load overwrites it in the "dT = …
        ' C" form.
        LabelDeltaT.Text = dT
        SubJezik()
        ' Cleared only after every text box is set, so Fx is computed once, by the next call, with
        ' complete inputs.
        OnLoadBoolean = False
        SubCalcFx()
    End Sub
    Private Sub TextBoxTe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTe.TextChanged
        If OnLoadBoolean = True Then
            Exit Sub
        Else
            SubCalcFx()
        End If
    End Sub

    Public Sub SubJezik()
        ' Texts come from ModuleJezik for the language in FormIntro.Jezik. The combo is cleared
        ' before refilling, so a repeated call does not duplicate its three items.
        ButtonSpoljasnjaProjektnaTemperatura.Text = JezikNamespace.ModuleJezik.SpoljnaProjektnaTemperatura(FormIntro.Jezik)
        ButtonUnutrasnjaProjektnaTemperatura.Text = JezikNamespace.ModuleJezik.UnutrasnjaProjektnaTemperatura(FormIntro.Jezik)
        ButtonUnutrasnjaLokalnaTemperatura.Text = JezikNamespace.ModuleJezik.UnutrasnjaLokalnaTemperatura(FormIntro.Jezik)
        TabPageStaklenici.Text = JezikNamespace.ModuleJezik.Staklenici(FormIntro.Jezik)
        Label1.Text = JezikNamespace.ModuleJezik.ZidoviItavanicePremaStaklenimPrilazimaIspustimaSaZastakljenjem(FormIntro.Jezik)

        ComboBoxStaklenici.Items.Clear()
        ComboBoxStaklenici.Items.Add("- " + JezikNamespace.ModuleJezik.ZastakljenjeJednostrukimStaklom(FormIntro.Jezik))
        ComboBoxStaklenici.Items.Add("- " + JezikNamespace.ModuleJezik.ZastakljenjeDvostrukimStaklom(FormIntro.Jezik))
        ComboBoxStaklenici.Items.Add("- " + JezikNamespace.ModuleJezik.ZastakljenjeToplotnoIzolacionimStaklom(FormIntro.Jezik))
    End Sub
    Public Sub SubCalcFx()
        ' Val reads leading numeric text with a period as decimal separator, matching the
        ' invariant-culture text written on load. Non-numeric text gives 0.
        Te = Val(TextBoxTe.Text)
        Ti = Val(TextBoxTi.Text)
        ' Tlokal is not reread here; TextBoxTlokal_TextChanged keeps it current.
        dTlokal = Tlokal - Te
        dT = Ti - Te
        LabelDeltaT.Text = "dT = " + CStr(dT) + " C"
        ' If Ti equals Te, Fx keeps its previous value (0 if never set) instead of dividing by
        ' zero. Example: Te = -12, Ti = 20, Tlokal = 12 gives dT = 32, dTlokal = 24 and Fx = 0.75.
        If dT <> 0 Then
            Fx = dTlokal / dT
        End If
        LabelFx.Text = "Fx = " + Format(Fx, "0.00")
    End Sub

    Private Sub TextBoxTi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTi.TextChanged
        If OnLoadBoolean = True Then
            Exit Sub
        Else
            SubCalcFx()
        End If
    End Sub

    Private Sub TextBoxTlokal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTlokal.TextChanged
        ' Unlike Te and Ti, Tlokal is parsed here even during load, since SubCalcFx relies on this
        ' field.
        Tlokal = Val(TextBoxTlokal.Text)
        ' dTlokal is recomputed here and in SubCalcFx, from the current Te field.
        dTlokal = Tlokal - Te
        If OnLoadBoolean = True Then
            Exit Sub
        Else
            SubCalcFx()
        End If
    End Sub
    Private Sub ButtonUnutrasnjaLokalnaTemperatura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnutrasnjaLokalnaTemperatura.Click
        ' FormNumeric is placed against this form's right edge, top-aligned. The yellow box and
        ' the LabelSource code mark the field being entered: 15 for Tlokal, 16 for Ti and 17 for
        ' Te.
        FormNumeric.Show()
        FormNumeric.y = Me.Top
        FormNumeric.x = Me.Left + Me.Width
        FormNumeric.LabelTop.Text = FormNumeric.y
        FormNumeric.LabelLeft.Text = FormNumeric.x
        FormNumeric.Top = FormNumeric.y
        FormNumeric.Left = FormNumeric.x
        TextBoxTlokal.BackColor = Color.Yellow
        FormNumeric.LabelSource.Text = "15"
        FormNumeric.BringToFront()
    End Sub
    Private Sub ButtonUnutrasnjaProjektnaTemperatura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnutrasnjaProjektnaTemperatura.Click
        FormNumeric.Show()
        FormNumeric.y = Me.Top
        FormNumeric.x = Me.Left + Me.Width
        FormNumeric.LabelTop.Text = FormNumeric.y
        FormNumeric.LabelLeft.Text = FormNumeric.x
        FormNumeric.Top = FormNumeric.y
        FormNumeric.Left = FormNumeric.x
        TextBoxTi.BackColor = Color.Yellow
        FormNumeric.LabelSource.Text = "16"
        FormNumeric.BringToFront()
    End Sub
    Private Sub ButtonSpoljasnjaProjektnaTemperatura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpoljasnjaProjektnaTemperatura.Click
        FormNumeric.Show()
        FormNumeric.y = Me.Top
        FormNumeric.x = Me.Left + Me.Width
        FormNumeric.LabelTop.Text = FormNumeric.y
        FormNumeric.LabelLeft.Text = FormNumeric.x
        FormNumeric.Top = FormNumeric.y
        FormNumeric.Left = FormNumeric.x
        TextBoxTe.BackColor = Color.Yellow
        FormNumeric.LabelSource.Text = "17"
        FormNumeric.BringToFront()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim tipk As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim selrow As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' Values are stored as two-decimal formatted text. The structure grid is refreshed, then
        ' the envelope and transmission updates and the full energy recalculation run in that
        ' order before the form closes.
        MDIParent1.PodaciAll.PodaciE3.TiMatrix(tipk, selrow) = Format(Tlokal, "0.00")
        MDIParent1.PodaciAll.PodaciE3.FxMatrix(tipk, selrow) = Format(Fx, "0.00")
        FormStructureProperties.PropertyGrid1.Refresh()

        MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
        MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

        ModuleFunkcije.SubCalcEnergijaAll()
        Me.Close()
    End Sub

    Private Sub ComboBoxStaklenici_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxStaklenici.SelectedIndexChanged
        ' Any other index leaves Fu at its previous value.
        Select Case ComboBoxStaklenici.SelectedIndex
            Case 0
                Fu = 0.8 'jednostruko
            Case 1
                Fu = 0.7 ' dvostruko
            Case 2
                Fu = 0.5
        End Select
        ButtonOKfu.Enabled = True
        LabelFu.Text = "Fu = " + CStr(Fu)
    End Sub

    Private Sub ButtonOKfu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOKfu.Click
        ' Fu goes to the stored Staklenik1 data, the property grid, the form field and grid row
        ' Num − 1. FormStaklenik1 then recomputes FiSi for its current Mesec and the solar gains
        ' for the heating season.
        MDIParent1.PodaciNew.PodaciStaklenik1.Fu = Fu
        FormStaklenik1.PropertyGridStaklenik1.Refresh()
        FormStaklenik1.Fu = Fu
        FormStaklenik1.DataGridView1.Item("ColumnFu", FormStaklenik1.Num - 1).Value = Fu.ToString()
        FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
        FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()

        Me.Close()
    End Sub

End Class
