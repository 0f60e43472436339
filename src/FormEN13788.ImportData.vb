' Wires the month-selection controls and data-loading buttons of the EN 13788 form to its monthly
' tables DataGridB1, DataGridB2 and DataGridB3. The PictureBoxDif paint handlers each draw one
' month through ModuleS1.SubDraw. Their click handlers, like the ButtonMesec buttons, select that
' month in ComboBoxMesec by its zero-based index, which is the month minus one. The import
' routines write twelve rows of fixed sample climate values, one per month, and their buttons then
' run the matching SubCalcB routine, so each table is filled before its calculation runs. Choosing
' "C" in ComboBoxCase loads test case C into B1 and B2, runs both calculations, and then runs
' SubCalcT for months 1 to 12.
Partial Public Class FormEN13788
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each PictureBoxDif paint handler passes the same arguments except the last, which is the
    ''' month the box shows (4 here). The tenth argument scales with the box, so a box 200 pixels
    ''' wide passes 80. The width is read from sender through late binding, because sender is typed
    ''' as Object.
    ''' </summary>
    Private Sub PictureBoxDif4_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif4.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 4)

    End Sub

    ''' <summary>
    ''' The index is the month minus one: box 5 selects the fifth entry, index 4. Setting
    ''' SelectedIndex raises the combo box's SelectedIndexChanged event whenever the index actually
    ''' changes.
    ''' </summary>
    Private Sub PictureBoxDif5_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif5.Click
        ComboBoxMesec.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' This is the same drawing call as for month 4, with only the final month argument changed to
    ''' 5.
    ''' </summary>
    Private Sub PictureBoxDif5_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif5.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 5)

    End Sub

    Private Sub PictureBoxDif6_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif6.Click
        ComboBoxMesec.SelectedIndex = 5
    End Sub

    Private Sub PictureBoxDif6_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif6.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 6)

    End Sub

    Private Sub PictureBoxDif7_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif7.Click
        ComboBoxMesec.SelectedIndex = 6
    End Sub

    Private Sub PictureBoxDif7_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif7.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 7)

    End Sub

    Private Sub PictureBoxDif8_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif8.Click
        ComboBoxMesec.SelectedIndex = 7
    End Sub

    ''' <summary>
    ''' Month 8 is drawn here, while the click handler above selects index 7, keeping the
    ''' month-minus-one offset.
    ''' </summary>
    Private Sub PictureBoxDif8_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif8.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 8)

    End Sub

    Private Sub PictureBoxDif9_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif9.Click
        ComboBoxMesec.SelectedIndex = 8
    End Sub

    Private Sub PictureBoxDif9_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif9.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 9)

    End Sub

    Private Sub PictureBoxDif10_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif10.Click
        ComboBoxMesec.SelectedIndex = 9
    End Sub

    Private Sub PictureBoxDif10_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif10.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 10)

    End Sub

    Private Sub PictureBoxDif11_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif11.Click
        ComboBoxMesec.SelectedIndex = 10
    End Sub

    Private Sub PictureBoxDif11_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif11.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 11)

    End Sub


    ''' <summary>
    ''' Box 12 selects index 11, the last of the twelve month entries, so ComboBoxMesec must hold at
    ''' least twelve items.
    ''' </summary>
    Private Sub PictureBoxDif12_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDif12.Click
        ComboBoxMesec.SelectedIndex = 11
    End Sub

    Private Sub PictureBoxDif12_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif12.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 12)

    End Sub

    ''' <summary>
    ''' The month buttons use the same month-minus-one mapping as the picture boxes. ButtonMesec5
    ''' and PictureBoxDif5 both select index 4, so either control leads to the same month.
    ''' </summary>
    Private Sub ButtonMesec1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec1.Click
        ComboBoxMesec.SelectedIndex = 0
    End Sub
    Private Sub ButtonMesec2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec2.Click
        ComboBoxMesec.SelectedIndex = 1
    End Sub
    Private Sub ButtonMesec3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec3.Click
        ComboBoxMesec.SelectedIndex = 2
    End Sub
    Private Sub ButtonMesec4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec4.Click
        ComboBoxMesec.SelectedIndex = 3
    End Sub
    Private Sub ButtonMesec5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec5.Click
        ComboBoxMesec.SelectedIndex = 4
    End Sub
    Private Sub ButtonMesec6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec6.Click
        ComboBoxMesec.SelectedIndex = 5
    End Sub

    Private Sub ButtonMesec7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec7.Click
        ComboBoxMesec.SelectedIndex = 6
    End Sub

    Private Sub ButtonMesec8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec8.Click
        ComboBoxMesec.SelectedIndex = 7
    End Sub

    Private Sub ButtonMesec9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec9.Click
        ComboBoxMesec.SelectedIndex = 8
    End Sub

    Private Sub ButtonMesec10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec10.Click
        ComboBoxMesec.SelectedIndex = 9
    End Sub

    Private Sub ButtonMesec11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec11.Click
        ComboBoxMesec.SelectedIndex = 10
    End Sub
    ''' <summary>
    ''' The last button selects index 11, matching PictureBoxDif12.
    ''' </summary>
    Private Sub ButtonMesec12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMesec12.Click
        ComboBoxMesec.SelectedIndex = 11
    End Sub

    ''' <summary>
    ''' Loads test case C by writing each month's values straight into rows 0 to 11 of both tables,
    ''' then runs the calculations. Izabrano is the zero-based row while the tables are filled, and
    ''' the final loop reuses it as the one-based month. For each month, the outdoor temperature
    ''' written to ColTe in B2 equals the one written to ColB1Te in B1, and the indoor temperature
    ''' is 20 throughout. Both grids need at least twelve rows, because Item with a row index past
    ''' the last row throws.
    ''' </summary>
    Public Sub SubTestCaseC()
        Dim Izabrano As Integer
        ' The form caption is replaced, and nothing in this routine sets it back after other data
        ' are loaded.
        Me.Text = "EN 13788 - Test case C"
        'Ulazni parametri
        Izabrano = 0
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        ' Row 0 is the first month. Each block writes one month to B2 and B1 and then advances the
        ' row by one, twelve blocks in all, ending at row 11.
        DataGridB2.Item("ColFiI", Izabrano).Value = 57
        DataGridB2.Item("ColTe", Izabrano).Value = -1
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = -1
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 85
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1

        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 58
        DataGridB2.Item("ColTe", Izabrano).Value = 0
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 0
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 84
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 54
        DataGridB2.Item("ColTe", Izabrano).Value = 4
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 4
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 78
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 51
        DataGridB2.Item("ColTe", Izabrano).Value = 9
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 9
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 72
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 51
        DataGridB2.Item("ColTe", Izabrano).Value = 14
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 14
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 68
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 50
        DataGridB2.Item("ColTe", Izabrano).Value = 18
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 18
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 69
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 56
        DataGridB2.Item("ColTe", Izabrano).Value = 19
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 19
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 73
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 52
        DataGridB2.Item("ColTe", Izabrano).Value = 19
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 19
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 75
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 56
        DataGridB2.Item("ColTe", Izabrano).Value = 15
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 15
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 79
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 57
        DataGridB2.Item("ColTe", Izabrano).Value = 10
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 10
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 83
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 57
        DataGridB2.Item("ColTe", Izabrano).Value = 5
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 5
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 83
        'Pomeranje u sledeci mesec
        Izabrano = Izabrano + 1
        ' --- B2
        DataGridB2.Item("ColTi", Izabrano).Value = 20
        DataGridB2.Item("ColFiI", Izabrano).Value = 59
        DataGridB2.Item("ColTe", Izabrano).Value = 1
        ' --- B1
        DataGridB1.Item("ColB1Ti", Izabrano).Value = 20
        DataGridB1.Item("ColB1Te", Izabrano).Value = 1
        DataGridB1.Item("ColB1FiE", Izabrano).Value = 88

        ' Both table calculations run only after all twelve rows of both grids are written. B1 is
        ' calculated before B2.
        Call SubCalcB1()
        Call SubCalcB2()

        ' Months are counted 1 to 12 here, one more than the row indexes used above. For each
        ' month, the form field Mesec is set to that month before SubCalcT is called with it and
        ' the case letter "C".
        For Izabrano = 1 To 12
            Mesec = Izabrano
            SubCalcT(Izabrano, "C")
        Next
    End Sub

    Private Sub ComboBoxCase_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBoxCase.SelectedIndexChanged
        ' TestCase takes the text of the selected item through late binding on sender. Any value
        ' other than "C" is stored but loads nothing, so the tables keep whatever they already
        ' held.
        TestCase = sender.text
        Select Case TestCase
            Case "C"
                SubTestCaseC()
        End Select
    End Sub

    ''' <summary>
    ''' The import must come first, so that SubCalcB1 reads the rows just written rather than the
    ''' previous contents.
    ''' </summary>
    Private Sub ButtonImportB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportB1.Click
        Call SubImportB1Data()
        Call SubCalcB1()
    End Sub

    ''' <summary>
    ''' Writes a fixed sample year into table B1: month numbers 1 to 12, outdoor temperatures and
    ''' outdoor relative humidities, with row 0 as month 1. It leaves ColB1Ti untouched, so the
    ''' indoor temperature keeps whatever the row already held. Afterwards it selects the fourth
    ''' building class entry, index 3, which requires the combo box to hold at least four items.
    ''' </summary>
    Public Sub SubImportB1Data()
        Dim red As Integer
        ' An array declared with bound 11 holds twelve elements, indexes 0 to 11, one per month.
        ' The Double literals below are converted to Decimal on assignment.
        Dim B1MesecTe(11) As Decimal
        Dim B1MesecFiE(11) As Decimal

        B1MesecTe(0) = 2.8
        B1MesecTe(1) = 2.8
        B1MesecTe(2) = 4.5
        B1MesecTe(3) = 6.7
        B1MesecTe(4) = 9.8
        B1MesecTe(5) = 12.6
        B1MesecTe(6) = 14
        B1MesecTe(7) = 13.7
        B1MesecTe(8) = 11.5
        B1MesecTe(9) = 9
        B1MesecTe(10) = 5
        B1MesecTe(11) = 3.5

        B1MesecFiE(0) = 92
        B1MesecFiE(1) = 88
        B1MesecFiE(2) = 85
        B1MesecFiE(3) = 80
        B1MesecFiE(4) = 78
        B1MesecFiE(5) = 80
        B1MesecFiE(6) = 82
        B1MesecFiE(7) = 84
        B1MesecFiE(8) = 87
        B1MesecFiE(9) = 89
        B1MesecFiE(10) = 91
        B1MesecFiE(11) = 92

        ' Row red gets month red + 1, so row 0 shows 1 and row 11 shows 12. Rows past index 11 are
        ' left as they were.
        For red = 0 To 11
            DataGridB1.Item("ColB1Month", red).Value = red + 1
            DataGridB1.Item("ColB1Te", red).Value = B1MesecTe(red)
            DataGridB1.Item("ColB1FiE", red).Value = B1MesecFiE(red)
        Next
        'Building Class
        ComboBoxBuildingClass.SelectedIndex = 3
    End Sub


    ''' <summary>
    ''' This follows the same import-then-calculate order as the B1 button, so SubCalcB2 sees the
    ''' new rows.
    ''' </summary>
    Private Sub ButtonImportB2Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportB2Data.Click
        Call SubImportB2Data()
        Call SubCalcB2()
    End Sub


    ''' <summary>
    ''' Writes a sample year into B2 whose outdoor temperatures equal the B1 and B3 samples value
    ''' for value. The indoor temperature is 20 and the indoor relative humidity is 55 in every
    ''' month. These series are separate copies, so editing one import's values does not change the
    ''' others.
    ''' </summary>
    Public Sub SubImportB2Data()
        Dim red As Integer

        Dim B2MesecTe(11) As Decimal
        Dim B2MesecTi(11) As Decimal
        Dim B2MesecFiI(11) As Decimal

        B2MesecTe(0) = 2.8
        B2MesecTe(1) = 2.8
        B2MesecTe(2) = 4.5
        B2MesecTe(3) = 6.7
        B2MesecTe(4) = 9.8
        B2MesecTe(5) = 12.6
        B2MesecTe(6) = 14
        B2MesecTe(7) = 13.7
        B2MesecTe(8) = 11.5
        B2MesecTe(9) = 9
        B2MesecTe(10) = 5
        B2MesecTe(11) = 3.5

        ' The constant indoor values are stored in the arrays and copied to the grid in the same
        ' pass. The month number goes into ColMesec, a different column name from ColB1Month in
        ' table B1.
        For red = 0 To 11
            B2MesecTi(red) = 20
            B2MesecFiI(red) = 55
            DataGridB2.Item("ColMesec", red).Value = red + 1
            DataGridB2.Item("ColTe", red).Value = B2MesecTe(red)
            DataGridB2.Item("ColTi", red).Value = B2MesecTi(red)
            DataGridB2.Item("ColFiI", red).Value = B2MesecFiI(red)
        Next
    End Sub

    ''' <summary>
    ''' Delegates entirely to SubLoadData with False. What that flag changes is decided inside
    ''' SubLoadData, not here.
    ''' </summary>
    Private Sub ButtonResetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetData.Click
        Call SubLoadData(False)
    End Sub

    ''' <summary>
    ''' Import comes before SubCalcB3, the same order as for B1 and B2, so the calculation reads the
    ''' freshly written months.
    ''' </summary>
    Private Sub ButtonImportB3Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportB3Data.Click
        Call SubImportB3Data()
        Call SubCalcB3()
    End Sub

    ''' <summary>
    ''' Fills table B3 with the same twelve outdoor temperature and humidity values as B1, then sets
    ''' the moisture production rate G and the room volume V. Assigning a Double to Text converts it
    ''' with the current culture, so G shows as "0,4" where the decimal separator is a comma, while
    ''' the TextChanged handlers read the box back with Val, which takes only a period.
    ''' </summary>
    Public Sub SubImportB3Data()
        Dim red As Integer
        ' The humidity series matches B1's sample year entry for entry, from 92 in month 1 down to
        ' 78 in month 5 and back up to 92 in month 12.
        Dim B3MesecTe(11) As Decimal
        Dim B3MesecFiE(11) As Decimal

        B3MesecTe(0) = 2.8
        B3MesecTe(1) = 2.8
        B3MesecTe(2) = 4.5
        B3MesecTe(3) = 6.7
        B3MesecTe(4) = 9.8
        B3MesecTe(5) = 12.6
        B3MesecTe(6) = 14
        B3MesecTe(7) = 13.7
        B3MesecTe(8) = 11.5
        B3MesecTe(9) = 9
        B3MesecTe(10) = 5
        B3MesecTe(11) = 3.5

        B3MesecFiE(0) = 92
        B3MesecFiE(1) = 88
        B3MesecFiE(2) = 85
        B3MesecFiE(3) = 80
        B3MesecFiE(4) = 78
        B3MesecFiE(5) = 80
        B3MesecFiE(6) = 82
        B3MesecFiE(7) = 84
        B3MesecFiE(8) = 87
        B3MesecFiE(9) = 89
        B3MesecFiE(10) = 91
        B3MesecFiE(11) = 92

        ' As in B1, row red receives month red + 1 with its temperature and humidity. DataGridB3
        ' must have at least twelve rows, because Item with a larger row index throws.
        For red = 0 To 11
            DataGridB3.Item("ColB3Month", red).Value = red + 1
            DataGridB3.Item("ColB3Te", red).Value = B3MesecTe(red)
            DataGridB3.Item("ColB3FiE", red).Value = B3MesecFiE(red)
        Next

        'Moisture production rate G [kg/h]
        TextBoxB3G.Text = 0.4
        'Room volume V [m³]
        TextBoxB3V.Text = 250
    End Sub

End Class
