' Lets the user choose a greenhouse orientation (0, 90, 180 or 270 degrees) and maps it to a
' column of the monthly insolation grid DataGridView2 and of the yearly grid
' DataGridViewSolarDataForYear. It shows the insolation values for the chosen month, computes two
' factor products, and sums the twelve monthly solar gains into a totals row. It then copies those
' gains into row Num - 1 of DataGridView1 and stores a code string built from that grid. The
' methods share form fields such as OrijentacijaColumn, Mesec, Num, OnLoadBoolean and the
' Ipm/IpmYear arrays, so OrijentacijaColumn must be set before any grid lookup. Click handlers
' swap the illustration picture and open the FormFs and FormAlfa helper forms with the current
' settings.
Partial Public Class FormStaklenik1
	Inherits Form

	''' <summary>
	''' Maps the angle to a DataGridView2 column and a compass image: 90 gives column 6, 180 gives
	''' 7, 270 gives 8 and 0 gives 9. Any other value leaves col at 0, keeps the prazna2 image and
	''' leaves OrijentacijaIndex unchanged.
	''' </summary>
	Public Sub SubOrijentacijaImage(ByVal ori As Integer)

		Dim col As Integer
		Dim img As Image = My.Resources.prazna2

		Select Case ori
			Case Is = 90		' Istok
				col = 6
				img = My.Resources.kompas4c
				OrijentacijaIndex = 1
			Case Is = 180		' Jug
				col = 7
				img = My.Resources.kompas1c
				OrijentacijaIndex = 2
			Case Is = 270		' Zapad
				col = 8
				img = My.Resources.kompas2c
				OrijentacijaIndex = 3
			Case Is = 0		' Sever
				col = 9
				img = My.Resources.kompas3c
				OrijentacijaIndex = 0

		End Select

		' Must be stored before the two calls below, because both read OrijentacijaColumn to pick
		' their grid columns.
		OrijentacijaColumn = col
		SubIntezitetMesecni()
		SubSelectOrijentacijaMesec(Mesec)

		PictureBoxStaklenik.Image = My.Resources.Staklenik1_wire
		PictureBoxKompas.Image = img

	End Sub								'SubOrijentacijaImage

	Private Sub ComboBoxMesec_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMesec.SelectedIndexChanged

		' The combo text is taken as the month number, which later serves as array index mes and
		' as grid row Mesec - 1. It should therefore be 1 to 12.
		Mesec = sender.text
		SubSelectOrijentacijaMesec(Mesec)
		GroupBoxFi.Text = "Solarni dobici za mesec " & CStr(Mesec)

	End Sub							'ComboBoxMesec_SelectedIndexChanged

#Region "Faktori Fo Fz"

	''' <summary>
	''' Grid rows are picked with the field Mesec, while the label arrays and Ipm/IpmYear use the
	''' parameter mes. Both callers shown pass Mesec, so the two always match.
	''' </summary>
	Public Sub SubSelectOrijentacijaMesec(ByVal mes As Integer)

		' Skipped while the form is loading, so the grids are not read before they are filled.
		If OnLoadBoolean = True Then Exit Sub
		InsolacijaOrijentacijaMesec = DataGridView2.Item(OrijentacijaColumn, Mesec - 1).Value
		' The yearly grid's columns sit 4 to the left of DataGridView2's. For example, south
		' (column 7) in month 3 reads yearly column 3, row 2.
		InsolacijaOrijentacijaMesecYear = DataGridViewSolarDataForYear.Item(OrijentacijaColumn - 4, Mesec - 1).Value
		LabelIm_H.Text = Im_H(mes)
		LabelIm_E.Text = Im_E(mes)
		LabelIm_S.Text = Im_S(mes)
		LabelIm_W.Text = Im_W(mes)
		LabelIm_N.Text = Im_N(mes)

		LabelImYear_H.Text = ImYear_H(mes)
		LabelImYear_E.Text = ImYear_E(mes)
		LabelImYear_S.Text = ImYear_S(mes)
		LabelImYear_W.Text = ImYear_W(mes)
		LabelImYear_N.Text = ImYear_N(mes)

		' Overwrites only this month's entry with the same cell that SubIntezitetMesecni reads for
		' that index, so the array stays consistent with the text boxes.
		Ipm(mes) = InsolacijaOrijentacijaMesec
		TextBoxIpm.Text = InsolacijaOrijentacijaMesec

		IpmYear(mes) = InsolacijaOrijentacijaMesecYear
		TextBoxIpmYear.Text = InsolacijaOrijentacijaMesecYear

	End Sub					 'SubSelectOrijentacijaMesec

	''' <summary>
	''' Refills Ipm(1..12) and IpmYear(1..12) from grid rows 0..11 in the current orientation
	''' column, so it must run after OrijentacijaColumn changes.
	''' </summary>
	Public Sub SubIntezitetMesecni()

		Dim i As Integer
		Dim st As String = ""

		For i = 1 To 12
			Ipm(i) = DataGridView2.Item(OrijentacijaColumn, i - 1).Value
			st = "ColumnSolarDataForYear"
			IpmYear(i) = DataGridViewSolarDataForYear.Item(OrijentacijaColumn - 4, i - 1).Value
		Next

	End Sub						'SubIntezitetMesecni

#End Region

	Public Sub SubFaktor1()

		' Product of the three factors. For example, 0.9 * 0.8 * 0.7 = 0.504, shown as "0.504".
		Faktor1 = Fs * Fce * Ffe

		TextBoxF1.Text = Format(Faktor1, "0.000")

	End Sub								'SubFaktor1

	Public Sub SubFaktor2()

		' For example, 0.75 * 0.8 = 0.6, shown as "0.600".
		Faktor2 = Fcw * Ffw

		TextBoxF2.Text = Format(Faktor2, "0.000")

	End Sub									'SubFaktor2

	Private Sub TextBoxFs_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxFs.MouseClick

		' The Fs, Fce and Ffe boxes share this picture, while Ffw and Fcw show a different one.
		PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext_fr

	End Sub										'TextBoxFs_MouseClick


	Private Sub TextBoxFs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFs.TextChanged

	End Sub										'TextBoxFs_TextChanged

	Private Sub TextBoxFce_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxFce.MouseClick

		PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext_fr

	End Sub										'TextBoxFce_MouseClick


	Private Sub TextBoxFce_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFce.TextChanged

	End Sub										'TextBoxFce_TextChanged

	''' <summary>
	''' Copies the twelve monthly gains from column "DataGridViewFiDobici" of DataGridViewFi into
	''' columns ColumnDobici1..12 of row Num - 1, then writes their running total to
	''' ColumnDobiciSuma. For example, m = 3 reads source row 2 into ColumnDobici3.
	''' </summary>
	Public Sub SubWriteDobiciInGrid1()

		Dim m As Integer = 1
		Dim st As String = ""
		Dim dou As Decimal = 0

		For m = 1 To 12
			st = "ColumnDobici" & CStr(m)
			DataGridView1.Item(st, Num - 1).Value = DataGridViewFi.Item("DataGridViewFiDobici", m - 1).Value
			dou = dou + DataGridViewFi.Item("DataGridViewFiDobici", m - 1).Value
		Next
		DataGridView1.Item("ColumnDobiciSuma", Num - 1).Value = dou

	End Sub							'SubWriteDobiciInGrid1

	Public Sub SubWriteStaklenik1Code()								'SubWriteStaklenik1Code

		' SubWriteGridCode is given DataGridView1, and MyGridCode is read right after it. This
		' routine is called after SubWriteDobiciInGrid1, so the grid already holds the new gains.
		ModuleFunkcije.SubWriteGridCode(DataGridView1)
		TextBoxStaklenik1Code.Text = MyGridCode
		Staklenik1Code = MyGridCode
		' Slot (13, 1) of the parent's string matrix keeps this greenhouse's code alongside the
		' text box and the Staklenik1Code field.
		MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 1) = Staklenik1Code

	End Sub													'SubWriteStaklenik1Code

	Private Sub TextBoxFfe_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxFfe.MouseClick

		PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext_fr

	End Sub										'TextBoxFfe_MouseClick


	Private Sub TextBoxFfe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFfe.TextChanged

	End Sub										'TextBoxFfe_TextChanged

	Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

	End Sub										'DataGridView2_CellContentClick

	''' <summary>
	''' Writes the number, calculation method and the five area values into row Num - 1 (Num is
	''' 1-based), then repaints the grid.
	''' </summary>
	Public Sub SubFillGrid1()							' Staklenik1SubFillGrid1

		DataGridView1.Item("ColumnNum", Num - 1).Value = Num
		DataGridView1.Item("ColumnNacinProracuna", Num - 1).Value = NacinProracunaF
		DataGridView1.Item("ColumnAi_H", Num - 1).Value = Ai_H
		DataGridView1.Item("ColumnAi_E", Num - 1).Value = Ai_E
		DataGridView1.Item("ColumnAi_S", Num - 1).Value = Ai_S
		DataGridView1.Item("ColumnAi_W", Num - 1).Value = Ai_W
		DataGridView1.Item("ColumnAi_N", Num - 1).Value = Ai_N
		DataGridView1.Refresh()

	End Sub											' Staklenik1SubFillGrid1

	Private Sub TextBoxFfw_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxFfw.MouseClick

		PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wint_fr

	End Sub										'TextBoxFfw_MouseClick

	Private Sub TextBoxFfw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFfw.TextChanged

	End Sub										'TextBoxFfw_TextChanged


	Private Sub TextBoxFcw_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxFcw.MouseClick

		PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wint_fr

	End Sub										'TextBoxFcw_MouseClick

	Private Sub TextBoxFcw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFcw.TextChanged

	End Sub										'TextBoxFcw_TextChanged

	Private Sub TextBoxAlfaSi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAlfaSi.TextChanged

	End Sub							'TextBoxAlfaSi_TextChanged

	Private Sub TextBoxFu_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxFu.MouseClick

		PictureBoxStaklenik.Image = My.Resources.Staklenik1

	End Sub										'TextBoxFu_MouseClick


	Private Sub TextBoxFu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFu.TextChanged

	End Sub										'TextBoxFu_TextChanged

	Private Sub TextBoxAi_H_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxAi_H.KeyUp

	End Sub			'TextBoxAi_H_KeyUp

	Private Sub TextBoxAi_H_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAi_H.MouseClick

		PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext0
		RepositionBoolean = False

	End Sub										'TextBoxAi_H_MouseClick

	Private Sub TextBoxAi_H_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAi_H.TextChanged

	End Sub										'TextBoxAi_H_TextChanged


	''' <summary>
	''' The picture for a face depends on how it relates to the orientation. The face matching
	''' OrijentacijaID shows Wext1, the next face clockwise shows Wext2, the previous one shows
	''' Wext3, and the opposite face shows the wire image. The S, W and N handlers follow the same
	''' rule. An unlisted OrijentacijaID leaves the picture unchanged.
	''' </summary>
	Private Sub TextBoxAi_E_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAi_E.MouseClick

		Dim str As String = ""

		Select Case OrijentacijaID
			Case Is = 90	 ' Istok
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext1
			Case Is = 180	 'Jug
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext3
			Case Is = 270	'Zapad
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_wire
			Case Is = 0	 'Sever
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext2
		End Select

	End Sub										'TextBoxAi_E_MouseClick

	Private Sub TextBoxAi_E_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAi_E.TextChanged

	End Sub										'TextBoxAi_E_TextChanged


	Private Sub TextBoxAi_S_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAi_S.MouseClick

		Dim str As String = ""

		Select Case OrijentacijaID
			Case Is = 90	 ' Istok
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext2
			Case Is = 180	 'Jug
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext1
			Case Is = 270	 'Zapad
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext3
			Case Is = 0	 'Sever
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_wire
		End Select

	End Sub										'TextBoxAi_S_MouseClick

	Private Sub TextBoxAi_S_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAi_S.TextChanged

	End Sub										'TextBoxAi_S_TextChanged


	Private Sub TextBoxAi_W_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAi_W.MouseClick

		Dim str As String = ""

		Select Case OrijentacijaID
			Case Is = 90	 ' Istok
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_wire
			Case Is = 180		 'Jug
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext2
			Case Is = 270	 'Zapad
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext1
			Case Is = 0	 'Sever
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext3
		End Select

	End Sub										'TextBoxAi_W_MouseClick

	Private Sub TextBoxAi_W_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAi_W.TextChanged

	End Sub										'TextBoxAi_W_TextChanged


	Private Sub TextBoxAi_N_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxAi_N.MouseClick

		Dim str As String = ""

		Select Case OrijentacijaID
			Case Is = 90	 ' Istok
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext3
			Case Is = 180	 'Jug
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_wire
			Case Is = 270	 'Zapad
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext2
			Case Is = 0	 'Sever
				PictureBoxStaklenik.Image = My.Resources.Staklenik1_Wext1
		End Select

	End Sub										'TextBoxAi_N_MouseClick

	Private Sub TextBoxAi_N_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAi_N.TextChanged

	End Sub										'TextBoxAi_N_TextChanged

	''' <summary>
	''' For each month it runs the two per-month calculations, then adds columns 1 and 2 of that
	''' month's row (rows 0 to 11). Row 12 holds the labelled totals.
	''' </summary>
	Public Sub SubCalculateSolarniDobiciZaGrejnuSezonu()

		Dim mes As Integer
		Dim FiSd As Decimal = 0
		Dim FiSi As Decimal = 0

		For mes = 1 To 12
			SubCalculateFiSd(mes, False)
			SubCalculateFiSi(mes, False)
			FiSd = FiSd + CDec(DataGridViewFi.Item(1, mes - 1).Value)
			FiSi = FiSi + CDec(DataGridViewFi.Item(2, mes - 1).Value)
		Next
		DataGridViewFi.Item(0, 12).Value = "Suma"
		DataGridViewFi.Item(1, 12).Value = FiSd
		DataGridViewFi.Item(2, 12).Value = FiSi

		' During load only the totals are written; row Num - 1 of DataGridView1 and the code
		' string are updated once loading is over.
		If OnLoadBoolean = True Then
		Else
			SubWriteDobiciInGrid1()
			SubWriteStaklenik1Code()
		End If
		' Runs in both cases, after the totals row is filled.
		SubUkupniDobiciUgrejnojSezoni()

		' Forces an immediate repaint of the graph box after the new values are in place.
		PictureBoxGrafDobiciZaSelektovaniStaklenik.Refresh()

	End Sub			 			'SubCalculateSolarniDobiciZaGrejnuSezonu

	Private Sub ButtonAlfaSi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAlfaSi.Click

		' FormAlfa learns which form and control it was opened from through SourceForm and
		' SourceControl, which are also shown in its status strip. This handler and the AlfaSp one
		' differ only in the control name.
		FormAlfa.SourceForm = Me.Name
		FormAlfa.SourceControl = "AlfaSi"
		FormAlfa.ToolStripStatusSource.Text = FormAlfa.SourceForm
		FormAlfa.ToolStripStatusControl.Text = FormAlfa.SourceControl
		FormAlfa.Show()
		' BringToFront raises the form when it is already open behind this one.
		FormAlfa.BringToFront()

	End Sub							'ButtonAlfaSi_Click

	Private Sub ButtonAlfaSp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAlfaSp.Click


		FormAlfa.SourceForm = Me.Name
		FormAlfa.SourceControl = "AlfaSp"
		FormAlfa.ToolStripStatusSource.Text = FormAlfa.SourceForm
		FormAlfa.ToolStripStatusControl.Text = FormAlfa.SourceControl
		FormAlfa.Show()
		FormAlfa.BringToFront()

	End Sub											'ButtonAlfaSp_Click

	Private Sub ButtonFu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFu.Click

		FormFx.Show()
		' Tab index 1 is the second tab of TabControlFx.
		FormFx.TabControlFx.SelectedIndex = 1

	End Sub										'ButtonFu_Click

	Private Sub ButtonFs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFs.Click

		' Sets the calling form and orientation on FormFs, then highlights the orientation column
		' and syncs its four angle combo boxes.
		FormFs.OriginFormName = Me.Name
		FormFs.Show()
		FormFs.BringToFront()

		FormFs.SourceForm = Me.Name
		FormFs.Orijentacija = Orijentacija
		FormFs.TextBoxOrientation.Text = Orijentacija

		Dim UgaoF0, UgaoFf1, UgaoFf2, UgaoFh1 As Integer
		Dim colo As Integer = 1
		Dim a As Integer
		Dim b As Integer

		' Column highlighted in the three FormFs grids: south uses 1, east and west share 2, north
		' uses 3. Any other ID keeps the default 1, so column 0 is never highlighted here.
		Select Case OrijentacijaID
			Case Is = 90		' "Istok"
				colo = 2
			Case Is = 180	 '"Jug"
				colo = 1
			Case Is = 270			'"Zapad"
				colo = 2
			Case Is = 0		 '"Sever
				colo = 3
		End Select

		' Clears selection and resets the back colour for columns 0 to 3 and rows 0 to 3 of all
		' three grids. The grids therefore need at least four rows and four columns, and any
		' earlier highlight is removed before the new one.
		For a = 0 To 3
			For b = 0 To 3
				FormFs.DataGridViewFo.Item(a, b).Selected = False
				FormFs.DataGridViewFo.Columns(a).DefaultCellStyle.BackColor = Color.White
				FormFs.DataGridViewFf.Item(a, b).Selected = False
				FormFs.DataGridViewFf.Columns(a).DefaultCellStyle.BackColor = Color.White
				FormFs.DataGridViewFh.Item(a, b).Selected = False
				FormFs.DataGridViewFh.Columns(a).DefaultCellStyle.BackColor = Color.White
			Next
		Next

		' ----- tacke selekcije ugla -----------  

		FormFs.DataGridViewFo.Columns(colo).DefaultCellStyle.BackColor = Color.Orange
		' Column highlights are set on the column's default style, so they cover every row of that
		' column.
		FormFs.DataGridViewFf.Columns(colo).DefaultCellStyle.BackColor = Color.Orange
		FormFs.DataGridViewFh.Columns(colo).DefaultCellStyle.BackColor = Color.Orange

		FormFs.OrijentacijaInteger = colo
		FormFs.SourceForm = "FormStaklenik1"

		' Converts the angle to a combo index: 0, 30, 45 and 60 give 0 to 3. Any other angle
		' leaves the Integer at its default 0.
		Select Case UgaoFo
			Case Is = 0
				UgaoF0 = 0
			Case Is = 30
				UgaoF0 = 1
			Case Is = 45
				UgaoF0 = 2
			Case Is = 60
				UgaoF0 = 3
		End Select
		' Setting SelectedIndex to its current value raises no SelectedIndexChanged event, so in
		' that case the handler is called directly. This makes FormFs recompute either way.
		If FormFs.ComboBoxFo.SelectedIndex = UgaoF0 Then FormFs.ComboBoxFo_SelectedIndexChanged(FormFs.ComboBoxFo, EventArgs.Empty) Else FormFs.ComboBoxFo.SelectedIndex = UgaoF0

		Select Case UgaoFf
			Case Is = 0
				UgaoFf1 = 0
			Case Is = 30
				UgaoFf1 = 1
			Case Is = 45
				UgaoFf1 = 2
			Case Is = 60
				UgaoFf1 = 3
		End Select
		If FormFs.ComboBoxFf.SelectedIndex = UgaoFf1 Then FormFs.ComboBoxFf_SelectedIndexChanged(FormFs.ComboBoxFf, EventArgs.Empty) Else FormFs.ComboBoxFf.SelectedIndex = UgaoFf1

		Select Case UgaoFfR
			Case Is = 0
				UgaoFf2 = 0
			Case Is = 30
				UgaoFf2 = 1
			Case Is = 45
				UgaoFf2 = 2
			Case Is = 60
				UgaoFf2 = 3
		End Select
		If FormFs.ComboBoxFfR.SelectedIndex = UgaoFf2 Then FormFs.ComboBoxFfR_SelectedIndexChanged(FormFs.ComboBoxFfR, EventArgs.Empty) Else FormFs.ComboBoxFfR.SelectedIndex = UgaoFf2

		' Steps of 10 degrees, so 0 to 40 give indexes 0 to 4. For example, UgaoFh = 20 selects
		' index 2.
		Select Case UgaoFh
			Case Is = 0
				UgaoFh1 = 0
			Case Is = 10
				UgaoFh1 = 1
			Case Is = 20
				UgaoFh1 = 2
			Case Is = 30
				UgaoFh1 = 3
			Case Is = 40
				UgaoFh1 = 4
		End Select
		If FormFs.ComboBoxFh.SelectedIndex = UgaoFh1 Then FormFs.ComboBoxFh_SelectedIndexChanged(FormFs.ComboBoxFh, EventArgs.Empty) Else FormFs.ComboBoxFh.SelectedIndex = UgaoFh1

	End Sub					'ButtonFs_Click

End Class
