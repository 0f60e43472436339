' Shows a readout of the daily Ta and SolN values under the pointer on two year-long plots, with
' each day tagged as heating or non-heating. The two paint handlers set SolString and then call
' the shared SubDrawSol. The combo-box handlers store the chosen state, Serbian location or
' Albanian solar-data type in form-level fields. The location and solar-type handlers then call
' SubCalcAll to recompute. While OnCalcBoolean is True, the mouse handlers do nothing.
Partial Public Class FormSolMatrix
	Inherits System.Windows.Forms.Form

	Private Sub PictureBoxSolN_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSolN.MouseMove
		' Returning at once leaves the label with its last text, and Ta, SolN and DayLabel are not
		' read while the flag is set.
		If OnCalcBoolean = True Then Exit Sub

		' The plot starts 52 px from the left, with 2 px per day: day = (e.X - 50) \ 2, so e.X 52
		' and 53 give day 1. X values 52 to 781 give days 1 to 365, so Ta, SolN and DayLabel need
		' index 365.
		Dim DayPos As Integer = (e.X - 50) \ 2
		Dim DayType As String = ""
		Dim OutputString As String = ""
		Dim TempDecimal As Decimal
		If (e.X < 782) And (e.X >= 52) Then
			TempDecimal = Ta(DayPos)
			' Exactly 12 counts as non-heating: Ta 11.9 gives "Heating period" and Ta 12.0 gives
			' "Non-heating period".
			If TempDecimal < 12 Then
				DayType = "Heating period"
			Else
				DayType = "Non-heating period"
			End If

			OutputString = "SolN=" & SolN(DayPos) & JM & " , " & DayLabel(DayPos) & " , day num. " & CStr(DayPos) & ", " & DayType
			LabelPicSolN.Text = OutputString
		Else
			LabelPicSolN.Text = "/"
		End If

		' This check runs after the horizontal one, so a pointer above y 5 or below y 155 shows
		' "/" even inside the day range.
		If e.Y > 155 Or e.Y < 5 Then LabelPicSolN.Text = "/"

	End Sub

	Private Sub PictureBoxSolN_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSolN.Paint
		' SolString has to be set before SubDrawSol runs, and the two paint handlers differ only
		' in this value.
		SolString = "SolN"
		SubDrawSol(sender, e, 1)
	End Sub


	Private Sub PictureBoxTa_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxTa.MouseMove
		If OnCalcBoolean = True Then Exit Sub

		' The day mapping and the 12 threshold are the same as in the SolN handler, but the
		' readout here is Ta itself with a ºC suffix.
		Dim DayPos As Integer = (e.X - 50) \ 2
		Dim DayType As String = ""
		Dim OutputString As String = ""
		Dim TempDecimal As Decimal
		If (e.X < 782) And (e.X >= 52) Then
			TempDecimal = Ta(DayPos)
			If TempDecimal < 12 Then
				DayType = "Heating period"
			Else
				DayType = "Non-heating period"
			End If

			OutputString = "Ta=" & TempDecimal & "ºC  , " & DayLabel(DayPos) & " , day num. " & CStr(DayPos) & ", " & DayType
			LabelPicTa.Text = OutputString
		Else
			LabelPicTa.Text = "/"
		End If

		If e.Y > 155 Or e.Y < 5 Then LabelPicTa.Text = "/"

	End Sub

	Private Sub PictureBoxTa_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxTa.Paint
		SolString = "Ta"
		SubDrawSol(sender, e, 1)
	End Sub

	Private Sub ButtonGraf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGraf.Click
		FormPicSol.Show()
		' Refresh forces an immediate repaint, so a form that was already open redraws its
		' temperatures too.
		FormPicSol.PictureBoxDayTemperatures.Refresh()
		FormPicSol.BringToFront()
	End Sub

	Private Sub CheckBoxVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxVisible.CheckedChanged
		InputVisibleBoolean = CheckBoxVisible.Checked
		GroupBoxInput.Visible = InputVisibleBoolean
	End Sub

	Private Sub ComboBoxDrzava_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxDrzava.SelectedIndexChanged
		' Both the index and the text are kept, but nothing is recalculated here, unlike the
		' location and solar-type handlers.
		StateID = ComboBoxDrzava.SelectedIndex
		State = ComboBoxDrzava.Text
	End Sub


	Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAlbaniaSolType.SelectedIndexChanged
		AlbaniaSolarDataID = ComboBoxAlbaniaSolType.SelectedIndex
		SubCalcAll()
	End Sub

	Private Sub LabelPicSolS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelPicSolS.Click

	End Sub

	Private Sub TabPageSolW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPageSolW.Click

	End Sub

	Private Sub LabelPicSolN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelPicSolN.Click

	End Sub

	Private Sub LabelSumaSolH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSumaSolH.Click

	End Sub

	Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSrbijaLocation.SelectedIndexChanged
		' sender is typed as Object, so text and selectedindex are resolved at run time; the
		' caption, ID and name are all taken before SubCalcAll runs.
		Me.Text = sender.text & " - Solar data"
		SrbijaLocationID = sender.selectedindex
		SrbijaLocation = sender.text
		SubCalcAll()
	End Sub
End Class
