' Copies the selected row of DataGridViewSTV into the shared record PodaciNew.PodaciSistemiSTV,
' moves that selection with the keyboard and buttons, and recomputes a chain of values from text
' boxes (Qtr and Qint feed Qgn, which goes into the balance grid). GridSTVselRow is the shared
' cursor that every STV handler reads and changes. SubGridViewSTVupDown sets the order of calls:
' it recalculates the grid and rewrites the code before SubSTVupdate copies the row, so the record
' gets freshly computed cells. In the second part, each text box stores its number in a form field
' and reruns the calculation that uses it, and that calculation always ends by recomputing Qgn.
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SubConvertStringToDecimal leaves its result in the shared ReturnDecimal, so each conversion
    ''' must be followed at once by its own assignment. Moving a read away from its assignment would
    ''' store the previous column's value. Zona is the only cell copied without conversion.
    ''' </summary>
    Public Sub SubSTVupdate()
        Dim ime As String
        ' Declared as Object, so Tabela.Item(name, row) is late-bound and resolved at run time. A
        ' misspelled column name therefore fails only when this line runs.
        Dim Tabela As Object
        Dim Br As Integer = GridSTVselRow
        Tabela = DataGridViewSTV
        ime = ""

        ' The record number is 1-based: grid row 0 is stored as 1, the same number the group box
        ' caption shows.
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.Br = GridSTVselRow + 1

        'ColumnSTVzona 
        ime = "ColumnSTVzona"
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.Zona = Tabela.Item(ime, Br).Value
        'ColumnSTVpovrsina 
        ime = "ColumnSTVpovrsina"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.Povrsina = ReturnDecimal
        'ColumnSTVpotrebnaKolicina 
        ime = "ColumnSTVpotrebnaKolicina"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.GodisnjePotrebnaKolicinaSTV = ReturnDecimal

        'ColumnSTVtetaOut 
        ime = "ColumnSTVtetaOut"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.TemperaturaIsporuceneTopleVode = ReturnDecimal
        'ColumnSTVtetaIn 
        ime = "ColumnSTVtetaIn"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.TemperaturaDovodneHladneVode = ReturnDecimal
        'ColumnSTVQwNd 
        ime = "ColumnSTVQwNd"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.PotrebnaEnergijaBezGubitakaSistema = ReturnDecimal

        'ColumnSTVinputPotrosnjaPom2 
        ime = "ColumnSTVinputPotrosnjaPom2"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.EnergijaPoM2 = ReturnDecimal
        'ColumnSTVfaktorKonverzije 
        ime = "ColumnSTVfaktorKonverzije"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.FaktorKonverzije = ReturnDecimal
        'ColumnSTVetaW 
        ime = "ColumnSTVetaW"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.EfikasnostSistema = ReturnDecimal
        'ColumnSTVsysW 
        ime = "ColumnSTVsysW"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.GubiciSistema = ReturnDecimal
        'ColumnSTVQw 
        ime = "ColumnSTVQw"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.PotrebnaEnergijaSaGubicimaSistema = ReturnDecimal
        'ColumnSTVprimarnaEnergija 
        ime = "ColumnSTVprimarnaEnergija"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.PrimarnaEnergija = ReturnDecimal

        'ColumnSTVSpecificnaEmisijaCO2 
        ime = "ColumnSTVSpecificnaEmisijaCO2"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.SpecificnaEmisijaCO2 = ReturnDecimal
        'ColumnSTVEmisijaCO2 
        ime = "ColumnSTVEmisijaCO2"
        Call SubConvertStringToDecimal(Tabela.Item(ime, Br).Value)
        My.Forms.MDIParent1.PodaciNew.PodaciSistemiSTV.EmisijaCO2 = ReturnDecimal

        ' Redraws the property grid so it shows the values just written to the record.
        PropertyGridSTV.Refresh()
    End Sub

    ''' <summary>
    ''' Reloads everything for the row now held in GridSTVselRow: it finds the row, recalculates the
    ''' grid, rewrites the code, then copies the recalculated cells into the record.
    ''' </summary>
    Public Sub SubGridViewSTVupDown()
        PropertyGridSTV.Visible = True
        Dim PrefixOsobine As String = JezikNamespace.ModuleJezik.OsobineZaBr(My.Forms.FormIntro.Jezik)
        ' In VB, + binds tighter than &, so the row is incremented before the text is joined: with
        ' GridSTVselRow = 2 the caption becomes the prefix followed by "3".
        GroupBoxSTVosobine.Text = PrefixOsobine & GridSTVselRow + 1
        Call SubSTVfindSelected()
        Call SubCalculateDataGridViewSTV()
        Call SubWriteCodeSTV()
        PropertyGridSTV.Visible = True
        Call SubSTVupdate()
        PropertyGridSTV.Refresh()
    End Sub
    Public Sub SubGridViewVentilacijaUpDown()
        PropertyGridVentilacija.Visible = True
        Dim PrefixOsobine As String = JezikNamespace.ModuleJezik.OsobineZaBr(My.Forms.FormIntro.Jezik)
        GroupBoxVetrenjeOsobine.Text = PrefixOsobine & GridVentilacijaSelRow + 1
        Call SubVentFindSelected()
        Call SubCalculateDataGridViewVentilacija()
        Call SubWriteCodeVentilacija()
        PropertyGridVentilacija.Visible = True
        Call SubVentilacijaUpdate()
        PropertyGridSTV.Refresh()
    End Sub
    ''' <summary>
    ''' Unlike the STV and ventilation versions, this one loads nothing into a record. It sets up
    ''' the grid, rewrites the code, then shows the group box and hides the hint label.
    ''' </summary>
    Public Sub SubGridViewOsvetljenjeUpDown()
        Dim PrefixOsobine As String = JezikNamespace.ModuleJezik.OsobineZaBr(My.Forms.FormIntro.Jezik)
        GroupBoxOsvetljenjeOsobine.Text = PrefixOsobine & GridOsvetljenjeSelectedRow + 1
        Call SubSetDataGridViewOsvetljenje()
        Call SubWriteCodeOsvetljenje()
        GroupBoxOsvetljenjeOsobine.Visible = True
        LabelClickOnTableOsvetljenje.Visible = False
    End Sub

#Region " Sistemi Form Procedures "
#Region " STV "
    ''' <summary>
    ''' Enter first recalculates and rewrites the code for the current row, then advances exactly as
    ''' Down does. With RowCount = 5, row 1 moves to 2 and loads it. Row 3 (RowCount - 2) moves to 4
    ''' but only hides the property grid, without loading. Row 4 stays where it is.
    ''' </summary>
    Private Sub DataGridViewSTV_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewSTV.KeyUp
        If e.KeyCode = Keys.Enter Then
            Call SubCalculateDataGridViewSTV()
            Call SubWriteCodeSTV()
            If GridSTVselRow >= DataGridViewSTV.RowCount - 1 Then Exit Sub
            If GridSTVselRow = DataGridViewSTV.RowCount - 2 Then
                GridSTVselRow = GridSTVselRow + 1
                PropertyGridSTV.Visible = False
                Exit Sub
            End If
            GridSTVselRow = GridSTVselRow + 1
            Call SubGridViewSTVupDown()
        End If
        If e.KeyCode = Keys.Up Then
            ' Row 0 is the lower bound, so Up there does nothing.
            If GridSTVselRow = 0 Then Exit Sub
            GridSTVselRow = GridSTVselRow - 1
            Call SubGridViewSTVupDown()
        End If
        If e.KeyCode = Keys.Down Then
            If GridSTVselRow >= DataGridViewSTV.RowCount - 1 Then Exit Sub
            If GridSTVselRow = DataGridViewSTV.RowCount - 2 Then
                GridSTVselRow = GridSTVselRow + 1
                PropertyGridSTV.Visible = False
                Exit Sub
            End If
            GridSTVselRow = GridSTVselRow + 1
            Call SubGridViewSTVupDown()
        End If
    End Sub
    Private Sub ButtonSTVok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSTVok.Click
        Call SubSTVtransferSelected()
    End Sub
    ''' <summary>
    ''' Each structural change to the grid is followed by SubWriteCodeSTV, so the generated code
    ''' follows the grid's current rows and order.
    ''' </summary>
    Private Sub ButtonDeleteSelectedSTVRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteSelectedSTVRow.Click
        Call SubDeleteSTVSelectedRow()
        Call SubWriteCodeSTV()
    End Sub
    Private Sub ButtonMoveSelectedSTVRowUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveSelectedSTVRowUp.Click
        ' The two flags are passed in the opposite order from the Down button, and that order is
        ' the only difference between the two calls.
        SubMoveGridSelectedRow(DataGridViewSTV, GridSTVselRow, False, True)
        Call SubWriteCodeSTV()
    End Sub
    Private Sub ButtonMoveSelectedSTVRowDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveSelectedSTVRowDown.Click
        SubMoveGridSelectedRow(DataGridViewSTV, GridSTVselRow, True, False)
        Call SubWriteCodeSTV()
    End Sub
    Private Sub ComboBoxSTVnacinProracuna_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSTVnacinProracuna.SelectedIndexChanged
        ' The label shows the raw selected index, not the item text. An index of -1 (nothing
        ' selected) appears as "-1".
        STVnacinProracuna = ComboBoxSTVnacinProracuna.SelectedIndex
        LabelSTVnacinProracuna.Text = STVnacinProracuna
    End Sub
    Private Sub ComboBoxSTVnamenaProstora_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSTVnamenaProstora.SelectedIndexChanged
        STVnamenaProstora = ComboBoxSTVnamenaProstora.SelectedIndex
        LabelSTVnamenaProstora.Text = STVnamenaProstora
        Call SubFindSTVpremaNameniProstora(STVnamenaProstora)
    End Sub
    ''' <summary>
    ''' Maps a purpose index to a fixed integer. Indices 1–15 each have a case; any other index,
    ''' including -1, leaves Potrosnja at the Integer default 0, the same result as case 0. The
    ''' value goes to the shared field and its label.
    ''' </summary>
    Public Sub SubFindSTVpremaNameniProstora(ByVal NamenaCase As Integer)
        Dim Potrosnja As Integer
        Select Case NamenaCase
            Case 0
                Potrosnja = 0
            Case 1
                Potrosnja = 35
            Case 2
                Potrosnja = 35
            Case 3
                Potrosnja = 18
            Case 4
                Potrosnja = 18
            Case 5
                Potrosnja = 18
            Case 6
                Potrosnja = 18
            Case 7
                Potrosnja = 70
            Case 8
                Potrosnja = 70
            Case 9
                Potrosnja = 35
            Case 10
                Potrosnja = 35
            Case 11
                Potrosnja = 18
            Case 12
                Potrosnja = 35
            Case 13
                Potrosnja = 70
            Case 14
                Potrosnja = 18
            Case 15
                Potrosnja = 210
        End Select
        STVpotrosnjaPremaNameniProstora = Potrosnja
        LabelSTVpotrosnjaPremaNameniProstora.Text = STVpotrosnjaPremaNameniProstora
    End Sub

#End Region
#Region " Hladjenje "
    ''' <summary>
    ''' Val reads the leading numeric part of the text using a period as the decimal separator,
    ''' whatever the culture: "12.5x" gives 12.5, and empty or non-numeric text gives 0. Every
    ''' handler passes mode 0, so typing always uses the temperature-difference formula.
    ''' </summary>
    Private Sub TextBoxHladjenjeHtr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeHtr.TextChanged
        HladjenjeHtr = Val(sender.Text)
        Call SubCalcHladjenjeQtr(0)
    End Sub
    Private Sub TextBoxHladjenjeTetaC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeTetaC.TextChanged
        HladjenjeTetaC = Val(sender.Text)
        Call SubCalcHladjenjeQtr(0)
        ' Stores the entered value in a fixed cell of the shared matrix after the recalculation.
        ' Each text box uses its own column of row 8.
        My.Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 2) = HladjenjeTetaC
    End Sub
    Private Sub TextBoxHladjenjeTetaE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeTetaE.TextChanged
        HladjenjeTetaE = Val(sender.Text)
        Call SubCalcHladjenjeQtr(0)
        My.Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 3) = HladjenjeTetaE
    End Sub
    Private Sub TextBoxHladjenjet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjet.TextChanged
        Hladjenjet = Val(sender.Text)
        Call SubCalcHladjenjeQtr(0)
        My.Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 4) = Hladjenjet
    End Sub


    ''' <summary>
    ''' Setting RowCount to 8 on every call keeps the balance grid at exactly eight rows, so the row
    ''' BilansRowHladjenje exists before its cell is written. Qsol is summed with whatever value it
    ''' currently holds.
    ''' </summary>
    Public Sub SubCalcHladjenjeQgn()
        DataGridViewBilans.RowCount = 8
        HladjenjeQgn = HladjenjeQsol + HladjenjeQtr + HladjenjeQint
        TextBoxHladjenjeQgn.Text = Format(HladjenjeQgn, "0.00")
        DataGridViewBilans.Item("ColumnAutoSum", BilansRowHladjenje).Value = Format(HladjenjeQgn, "0.00")
    End Sub
    ''' <summary>
    ''' Mode 0 gives Htr·(TetaC − TetaE)·t/1000. For example, Htr 200, TetaC 26, TetaE 30 and t 100
    ''' give 200·(−4)·100/1000 = −80, which Math.Abs turns into 80. Mode 1 uses CDD·24 in place of
    ''' the temperature difference and t. Any other mode keeps the previous Qtr but still takes its
    ''' absolute value, redisplays it and recomputes Qgn.
    ''' </summary>
    Public Sub SubCalcHladjenjeQtr(ByVal nacinProracuna As Integer)
        If nacinProracuna = 0 Then HladjenjeQtr = HladjenjeHtr * (HladjenjeTetaC - HladjenjeTetaE) * Hladjenjet / 1000
        If nacinProracuna = 1 Then HladjenjeQtr = HladjenjeHtr * HladjenjeCDD * 24 / 1000
        HladjenjeQtr = Math.Abs(HladjenjeQtr)
        TextBoxHladjenjeQtr.Text = Format(HladjenjeQtr, "0.00")
        Call SubCalcHladjenjeQgn()
    End Sub
    Public Sub SubCalcHladjenjeQint()
        ' A weighted sum divided by 1000. For example, Fl 2 and Tl 1000, with the other products
        ' zero, gives 2.
        HladjenjeQint = (HladjenjeFl * HladjenjeTl + HladjenjeFv * HladjenjeTv + HladjenjeFm * HladjenjeTm) / 1000
        TextBoxHladjenjeQint.Text = Format(HladjenjeQint, "0.00")
        Call SubCalcHladjenjeQgn()
    End Sub

    Private Sub TextBoxHladjenjeFl_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeFl.TextChanged
        ' Each F text box reruns SubCalcHladjenjeQint, which ends by recomputing Qgn, so the total
        ' and the balance grid cell follow every keystroke.
        HladjenjeFl = Val(sender.text)
        Call SubCalcHladjenjeQint()
        My.Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 6) = HladjenjeFl
    End Sub
    Private Sub TextBoxHladjenjeFv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeFv.TextChanged
        HladjenjeFv = Val(sender.text)
        Call SubCalcHladjenjeQint()
        Call SubCalcHladjenjeQint()
        My.Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 8) = HladjenjeFv
    End Sub
    Private Sub TextBoxHladjenjeFm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxHladjenjeFm.TextChanged
        HladjenjeFm = Val(sender.text)
        Call SubCalcHladjenjeQint()
        My.Forms.MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(8, 10) = HladjenjeFm
    End Sub

#End Region
#End Region
End Class
