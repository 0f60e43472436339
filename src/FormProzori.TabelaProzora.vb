' Runs the window table grid of FormProzori. Clicking a cell selects a row, syncs the type and
' frame-material combo boxes and the tab page, and lists the inputs still missing.
' SubPovrsinaProzora reads the row's width, height and frame width in cm. It derives the window,
' frame and glass areas, the perimeters and the combined U value for the window type, and writes
' them back into the row as three-decimal text. The copy, paste, delete and move buttons act on
' the row given by the 1-based SelectedRow field, skip column 0, and share the Pom, Pom1 and Pom2
' arrays. After a change, SubWriteCode serializes the whole grid into one string.
Option Strict Off
Option Explicit On
Partial Public Class FormProzori
	Inherits System.Windows.Forms.Form
	
	Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
		'ruta pokazuje i upisuje red na labelu pored baze Proizvodni program
		'ne prepoznaje prvi red, brojita se celije 0 1 2 3..
		If e.RowIndex < 0 Then Exit Sub
		' SelectedRow and SelectedCol are kept 1-based, and every grid access in the other
		' routines subtracts 1, so they must be set before those routines run.
		SelectedRow = e.RowIndex + 1
		LabelSelectedRow.Text = SelectedRow
		SelectedCol = e.ColumnIndex + 1
		LabelSelectedCol.Text = SelectedCol
		SubSelCol(SelectedCol)
		' prvo pokazuje TipProzora u labelu pored treeview  Proizvodni program
		TipSelected = Val(DataGridView1.Item("ColumnTipProzora", SelectedRow - 1).Value)
		' Setting the index raises ComboBoxTipProzora_SelectedIndexChanged when the value differs,
		' and that handler writes the type back and recalculates the row.
		ComboBoxTipProzora.SelectedIndex = TipSelected

		PictureBox1.Refresh() 'pritiskom na celiju resetuje celu tabelu prozora
		' Material IDs in ColumnIDrama start at 1 while combo indices start at 0, so an empty cell
		' gives -1, which clears the selection.
		ComboBoxMaterijalOkvira.SelectedIndex = Val(DataGridView1.Item("ColumnIDrama", SelectedRow - 1).Value) - 1
		SubKomentar()
	End Sub
	Sub SubKomentar()
		
		Dim i As Integer
		Dim Kom(10) As String
		Dim KomOut As String
		
		' Each missing input adds a fixed phrase, and they are joined in order 1 to 8. A width or
		' height below 20 cm counts as undefined.
		If TipSelected < 1 Then Kom(1) = "Odabrati TIP prozora, " Else Kom(1) = ""
		If MaterijalOkviraSelected < 1 Then Kom(2) = "Odabrati MATERIJAL OKVIRA, " Else Kom(2) = ""
		
		If SirinaProzoraSelected < 20 Then Kom(3) = "Definisati SIRINU prozora u cm, " Else Kom(3) = ""
		If VisinaProzoraSelected < 20 Then Kom(4) = "Definisati VISINU prozora u cm, " Else Kom(4) = ""
		If SirinaRamaSelected < 1 Then Kom(5) = "Definisati SIRINU RAMA u cm, " Else Kom(5) = ""
		
		If PsiSelected <= 0 Then Kom(6) = "Definisati Psi, " Else Kom(6) = ""
		If UfSelected <= 0 Then Kom(7) = "Definisati Uf, " Else Kom(7) = ""
		If UgSelected <= 0 Then Kom(8) = "Definisati Ug, " Else Kom(8) = ""
		KomOut = ""
		For i = 1 To 8
			KomOut = KomOut & Kom(i)
		Next 
		ToolStripStatusKomentarProzori.Text = KomOut
	End Sub
	
	Sub SubSelCol(ByVal kol As Integer)
		Dim labela As Integer
		' Columns are offset by 9. Column 13 opens TabPage1, and column 14 opens the tab for the
		' row's frame material (ID 1, 2 or 3 to TabPage2, 3 or 4). Column 15 opens TabPage5, and
		' any other column leaves the tab unchanged.
		labela = kol - 9
		Select Case labela
			Case 4
				TabControl1.SelectedTab = TabPage1
			Case 5 'Material_Rama
				Select Case Val(DataGridView1.Item("ColumnIDrama", SelectedRow - 1).Value)
					Case Is = 1
						TabControl1.SelectedTab = TabPage2
					Case Is = 2
						TabControl1.SelectedTab = TabPage3
					Case Is = 3
						TabControl1.SelectedTab = TabPage4
				End Select
			Case 6 'Sirina_Rama
				TabControl1.SelectedTab = TabPage5
		End Select
	End Sub
	
	Private Sub ComboBoxTipProzora_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipProzora.SelectedIndexChanged
		' sender is late-bound under Option Strict Off, so the combo's displayed text is converted
		' to TipSelected's type.
		TipSelected = sender.text
		' 1 Tip prozora upisiva u celiju prozora
		DataGridView1.Item("ColumnTipProzora", SelectedRow - 1).Value = TipSelected
		SubPovrsinaProzora(TipSelected)
		PictureBox1.Refresh() 'pritiskom na celiju resetuje celu tabelu prozora
		SubKomentar()
	End Sub
	Sub SubPovrsinaProzora(ByVal tip As Integer)
		
		Dim β As Decimal
		Dim L1, L2, L3, L4, Uf, Ug, Psig, A, U, L5 As Decimal
		
		L4 = 0 'obim prozora
		L1 = 0 'spol  prozora
		L2 = 0 'spol ramova
		L5 = 0
		L3 = 0 'spol stakla
		β = 0 ' faktori proseka kojima se simulira debljina
		Uf = 0
		Ug = 0
		U = 0
		Psig = 0
		A = 0
		
		SirinaProzoraSelected = Val(DataGridView1.Item("ColumnSirinaProzora", SelectedRow - 1).Value)
		VisinaProzoraSelected = Val(DataGridView1.Item("ColumnVisinaProzora", SelectedRow - 1).Value)
		SirinaRamaSelected = Val(DataGridView1.Item("ColumnSirinaRama", SelectedRow - 1).Value)
		Dim a1, c1 As Decimal ' original sirina visina i sirina rama u m
		' Dimensions are entered in cm and converted to m, so areas come out in m² and lengths in
		' m.
		a1 = SirinaProzoraSelected / 100
		Dim b2 As Decimal ' original sirina visina i sirina rama u m
		b2 = VisinaProzoraSelected / 100
		c1 = SirinaRamaSelected / 100
		
		Select Case tip
			Case 1 'pravougaoni TROUGAONI OSTALI
				If (CLng(a1) Or (b2 = 0)) Then
				End If
				
				' Type 1 example: a window of 120 x 150 cm with a 10 cm frame gives a1=1.2, b2=1.5
				' and c1=0.1. That yields L4=5.4, L1=1.8, L2=0.22+0.28=0.5, L3=1.3,
				' L5=2.0+2.6=4.6, A=5.0 and β≈0.278.
				L4 = 2 * (a1 + b2) ' obim prozora  
				L1 = a1 * b2 ' spol prozora
				L2 = 2 * (a1 - c1) * c1 + 2 * (b2 - c1) * c1 ' spol rama po kocki
				L3 = L1 - L2 ' spol stakla neto praznog prostora
				L5 = (2 * (a1 - 2 * c1) + 2 * (b2 - 2 * c1)) ' sarafciga
				
				A = (L4 + L5) / 2
				
				If L1 > 0 Then β = L2 / L1
			Case 2 'TROUGAONI PAPREKE
				If (CLng(a1) Or (b2 = 0)) Then
				End If
				
				L4 = 2 * (a1 + b2) ' obim prozora  
				L1 = a1 * b2 ' spol prozora
				' Type 2 counts three vertical frame members instead of two, and L5 adds the glass
				' perimeters of two panes, each a1/2-2c1 wide.
				L2 = 2 * (a1 - c1) * c1 + 3 * (b2 - c1) * c1 ' spol rama po kocki
				L3 = L1 - L2 ' spol stakla neto praznog prostora
				L5 = 4 * (a1 / 2 - 2 * c1) + 4 * (b2 - 2 * c1)  ' sarafciga
				
				A = ((2 * (a1 - (2 * c1))) + (3 * (b2 - (2 * c1))))
				
				If L1 > 0 Then β = L2 / L1
				
			Case 3 'ciripon
				If (CLng(a1) Or (b2 = 0)) Then
				End If
				
				L4 = 2 * (a1 + b2) ' obim prozora  
				L1 = a1 * b2 ' spol prozora
				' Type 3 counts four vertical members, and L5 adds the perimeters of three panes,
				' each a1/3-2c1 wide.
				L2 = 2 * (a1 - c1) * c1 + 4 * (b2 - c1) * c1 ' spol rama po kocki
				L3 = L1 - L2 ' spol stakla neto praznog prostora
				L5 = 6 * (a1 / 3 - 2 * c1) + 6 * (b2 - 2 * c1) ' sarafciga
				
				A = ((2 * (a1 - (2 * c1))) + (5 * (b2 - (2 * c1))))
				
				
				If L1 > 0 Then β = L2 / L1
			Case Else
				' Any type outside 1 to 3, including 0 from an empty cell, leaves the row's
				' results and the code string untouched.
				Exit Sub
		End Select
		
		' Unlike the Val reads above, these are implicit conversions under Option Strict Off. The
		' cells must hold numeric text, and an empty cell reads as 0.
		Uf = CellDecimal(DataGridView1.Item("ColumnUf", SelectedRow - 1).Value)
		Ug = CellDecimal(DataGridView1.Item("ColumnUg", SelectedRow - 1).Value)
		Psig = CellDecimal(DataGridView1.Item("ColumnPsi", SelectedRow - 1).Value)
		
		' These form-level copies feed SubKomentar's checks for Psi, Uf and Ug.
		PsiSelected = Psig
		UfSelected = Uf
		UgSelected = Ug
		
		' U is area-weighted: frame area times Uf, plus glass area times Ug, plus glass perimeter
		' times Psi, all divided by total area. With the example above,
		' U=(0.5Uf+1.3Ug+4.6Psi)/1.8. A zero area leaves U at 0.
		If L1 > 0 Then U = (Uf * L2 + Ug * L3 + Psig * L5) / L1
		
		' Puni tabelu
		DataGridView1.Item("ColumnObimProzora", SelectedRow - 1).Value = Format(L4, "0.000")
		DataGridView1.Item("ColumnPovrsinaProzora", SelectedRow - 1).Value = Format(L1, "0.000")
		DataGridView1.Item("ColumnPovrsinaRama", SelectedRow - 1).Value = Format(L2, "0.000")
		DataGridView1.Item("ColumnFrameFactor", SelectedRow - 1).Value = Format(β, "0.000")
		DataGridView1.Item("ColumnPovrsinaStakla", SelectedRow - 1).Value = Format(L3, "0.000")
		DataGridView1.Item("ColumnDuzinaFuga", SelectedRow - 1).Value = Format(A, "0.000")
		DataGridView1.Item("ColumnObimStakla", SelectedRow - 1).Value = Format(L5, "0.000")
		' Uf, Ug and Psi are rewritten in the same format, so the next recalculation reads back
		' the same values.
		DataGridView1.Item("ColumnUf", SelectedRow - 1).Value = Format(Uf, "0.000")
		DataGridView1.Item("ColumnUg", SelectedRow - 1).Value = Format(Ug, "0.000")
		DataGridView1.Item("ColumnPsi", SelectedRow - 1).Value = Format(Psig, "0.000")
		DataGridView1.Item("ColumnUw", SelectedRow - 1).Value = Format(U, "0.000")
		SubWriteCode()
	End Sub
	
	Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
		SubCopySelected()
	End Sub
	
	Sub SubCopySelected()
		Dim i As Integer
		' Copy, paste, delete and move all skip column 0, so that column stays with its row
		' position.
		For i = 1 To DataGridView1.ColumnCount - 1
			Pom(i) = DataGridView1.Item(i, SelectedRow - 1).Value
		Next 
	End Sub
	Sub SubPasteSelected()
		Dim i, Tip As Integer
		'po vrednostima iz vremenskog arraja Pom
		For i = 1 To DataGridView1.ColumnCount - 1
			DataGridView1.Item(i, SelectedRow - 1).Value = Pom(i)
		Next 
		Tip = DataGridView1.Item("ColumnTipProzora", SelectedRow - 1).Value
		' Recalculation uses the pasted row's own type rather than TipSelected.
		SubPovrsinaProzora(Tip)
	End Sub
	Private Sub ButtonPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPaste.Click
		SubPasteSelected()
		' SubPovrsinaProzora already writes the code string but exits early for a type outside 1
		' to 3, so this call keeps the string current in that case.
		SubWriteCode()
	End Sub
	
	Sub SubDeleteSelected()
		Dim i As Integer
		For i = 1 To DataGridView1.ColumnCount - 1
			DataGridView1.Item(i, SelectedRow - 1).Value = ""
		Next 
	End Sub
	Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
		SubDeleteSelected()
		SubWriteCode()
	End Sub
	
	Sub SubMoveUpSelected()
		Dim i As Integer
		' The swap goes through Pom1 and Pom2. SelectedRow is not changed, so it now points at the
		' row that moved into this position.
		If SelectedRow = 1 Then Exit Sub
		For i = 1 To DataGridView1.ColumnCount - 1
			Pom1(i) = DataGridView1.Item(i, SelectedRow - 1).Value
			Pom2(i) = DataGridView1.Item(i, SelectedRow - 2).Value
		Next 
		For i = 1 To DataGridView1.ColumnCount - 1
			DataGridView1.Item(i, SelectedRow - 1).Value = Pom2(i)
			DataGridView1.Item(i, SelectedRow - 2).Value = Pom1(i)
		Next 
	End Sub
	
	Sub SubMoveDownSelected()
		Dim i As Integer
		' The move stops before swapping into the grid's final row (index RowCount-1). With
		' RowCount 5, SelectedRow 4 exits, and SelectedRow 3 swaps indices 2 and 3.
		If SelectedRow = DataGridView1.RowCount - 1 Then Exit Sub
		For i = 1 To DataGridView1.ColumnCount - 1
			Pom1(i) = DataGridView1.Item(i, SelectedRow - 1).Value
			Pom2(i) = DataGridView1.Item(i, SelectedRow).Value
		Next 
		For i = 1 To DataGridView1.ColumnCount - 1
			DataGridView1.Item(i, SelectedRow - 1).Value = Pom2(i)
			DataGridView1.Item(i, SelectedRow).Value = Pom1(i)
		Next 
	End Sub
	
	Private Sub ButtonMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveDown.Click
		SubMoveDownSelected()
		SubWriteCode()
	End Sub
	
	Private Sub ButtonMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveUp.Click
		SubMoveUpSelected()
		SubWriteCode()
	End Sub
	
	Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
		If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Right Or e.KeyCode = System.Windows.Forms.Keys.Left Or e.KeyCode = System.Windows.Forms.Keys.Up Or e.KeyCode = System.Windows.Forms.Keys.Down Then
			' These keys do not update SelectedRow or TipSelected here, so the row last set by a
			' click is recalculated with its stored type.
			SubPovrsinaProzora(TipSelected)
			PictureBox1.Refresh() ' resetuje celu tabelu prozora
			SubKomentar()
		End If
	End Sub
	Public Sub SubWriteCode()
		
		' CodeOut holds indices 0 to 50, so the grid may have at most 51 rows.
		Const N_Code As Integer = 50
		
		Dim i, j As Integer
		Dim CodeOut(N_Code), Cod As String ' Karakter kao slovo i karaktersi kao string
		For i = 0 To N_Code
			CodeOut(i) = ""
		Next 
		For i = 0 To DataGridView1.RowCount - 1
			For j = 1 To DataGridView1.ColumnCount - 1
				CodeOut(i) = CodeOut(i) & "_" & DataGridView1.Item(j, i).Value
			Next 
			' + binds tighter than &, so the row number is i+1, and row 1 with cells 1 and 120
			' yields "!1_1_120". Cod starts as Nothing, which concatenates as an empty string.
			Cod = Cod & "!" & i + 1 & CodeOut(i)
		Next 
		TextBoxProzoriCode.Text = Cod
		' The same string is stored in slot (6,1) of the parent's shared data matrix.
		MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(6, 1) = Cod
	End Sub
	
	Private Function CellDecimal(ByVal v As Object) As Decimal
		' CStr of Nothing compares equal to "", so a missing cell also gives 0. Any other value is
		' converted implicitly.
		If CStr(v) = "" Then Return 0
		Return v
	End Function
End Class
