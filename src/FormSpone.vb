''' <summary>
''' Edits the shared PodaciKorekcijeSpone object in a property grid, docked on the right of the MDI
''' parent. On load, it first computes area from diameter, then Uf, then the code, in that order. OK
''' copies the code and SponeUf into FormRumunijaSlojevi, shows ∆Uf, and rebuilds Uprim and its text
''' box there.
''' </summary>
Public Class FormSpone

	Public SponePozicija As Integer
	Public SponeMaterialLambda As Decimal
	Public SponeBrojKomadaPoM2 As Decimal
	Public SponeDiameter As Decimal
	Public SponeArea As Decimal
	Public SponeUf As Decimal

	Private Sub FormSpone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.MdiParent = MDIParent1
		DataGridView1.RowCount = 2
		PropertyGrid1.SelectedObject = MDIParent1.PodaciNew.PodaciKorekcijeSpone
		MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubPovrsinaSpone(MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeDiametar)
		MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubCalcUf()
		MDIParent1.PodaciNew.PodaciKorekcijeSpone.SubWriteCodeSpone()
		SubPosition()
	End Sub

	Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
		FormRumunijaSlojevi.CodeRumunijaSpone = TextBoxCode.Text
		FormRumunijaSlojevi.DeltaUf = MDIParent1.PodaciNew.PodaciKorekcijeSpone.SponeUf
		FormRumunijaSlojevi.ButtonUf.Text = "∆Uf = " & Format(FormRumunijaSlojevi.DeltaUf, "0.000") & " W/m²K"
		FormRumunijaSlojevi.SubCalcUprim()
		FormRumunijaSlojevi.SubPopulateRTB()
		Me.Close()
	End Sub

    Public Sub SubPosition()
        Me.Top = 0
        Me.Width = 250
        ' With a parent 1000 px wide, Left = 1000 - 22 - 250 = 728.
        Me.Left = MDIParent1.Width - 22 - Me.Width
        Me.Height = FormL1.Height
    End Sub

End Class
