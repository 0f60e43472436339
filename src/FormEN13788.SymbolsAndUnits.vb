' Fills the symbols-and-units grid, keeps the B1, B2 and B3 calculations in step with user edits,
' and builds the per-month layer profile. Grid edits, text boxes, the combo boxes and the
' air-change buttons update shared form fields or grid columns, and then call SubCalcB1, SubCalcB2
' or SubCalcB3. Column clicks put a help text into a status label. SubCalcT reads one month's
' climate from grids B1 and B2 and layer data from FormS2, then fills DataGridViewSlojevi and
' repaints PictureBoxDif. Clicking a month picture changes ComboBoxMesec, which reruns SubCalcT.
' Handlers that check OnLoadBoolean do nothing while it is set.
Partial Public Class FormEN13788
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each entry writes five strings into SU at indices 1 to 5 of the first dimension, in column
    ''' j: symbol, description, unit, formula and explanation. i is reset to 1 before each entry, so
    ''' i+1 to i+4 always address the same four slots. j is raised by one to move to the next entry.
    ''' </summary>
    Sub SubSymbolsAndUnits()
        Dim i, j, i0 As Integer
        Dim Text As String = ""
        i = 1
        j = 1
        ' The order of these blocks sets the order of grid rows, because entry j is copied to grid
        ' row j-1.
        SU(i, j) = "D"
        'susbstance
        SU(i + 1, j) = "water vapour diffusion coefficient in a material"
        SU(i + 2, j) = "m²/s"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Do"
        'susbstance
        SU(i + 1, j) = "water vapour diffusion coefficient in air"
        SU(i + 2, j) = "m²/s"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "G"
        'susbstance
        SU(i + 1, j) = "internal moisture production rate"
        SU(i + 2, j) = "kg/h"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Ma"
        'susbstance
        SU(i + 1, j) = "accumulated moisture content per area at an interface"
        SU(i + 2, j) = "kg/m²"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "R"
        'susbstance
        SU(i + 1, j) = "thermal resistance"
        SU(i + 2, j) = "m²K/W"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Rv"
        'susbstance
        SU(i + 1, j) = "gas constant for water vapour = 462"
        SU(i + 2, j) = "Pa.m³/(K.kg)"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "T"
        'susbstance
        SU(i + 1, j) = "temperature"
        SU(i + 2, j) = "K"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "U"
        'susbstance
        SU(i + 1, j) = "thermal transmittance of component or element"
        SU(i + 2, j) = "W/(m²K)"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "V"
        'susbstance
        SU(i + 1, j) = "internal volume of building"
        SU(i + 2, j) = "m³"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Zp"
        'susbstance
        SU(i + 1, j) = "water vapour resistance with respect to partial vapour pressure"
        SU(i + 2, j) = "m²s.Pa/kg"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Zv"
        'susbstance
        SU(i + 1, j) = "water vapour resistance with respect to humidity by volume"
        SU(i + 2, j) = "s/m²"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "d"
        'susbstance
        SU(i + 1, j) = "material layer thickness"
        SU(i + 2, j) = "m"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "fRsi"
        'susbstance
        SU(i + 1, j) = "temperature factor at the internal surface"
        SU(i + 2, j) = "-"
        SU(i + 3, j) = "fRsi = (Θsi - Θe) / (Θi-Θe)"
        ' The long explanation is joined from three pieces and Text is then cleared. Every later
        ' entry assigns its fifth string directly.
        Text = "difference between the temperature of the internal surface and the external air temperature, "
        Text += "divided by the difference between the internal air temperature and the external temperature, "
        Text += "calculated with a surface resistance at the internal surface Rsi. "
        SU(i + 4, j) = Text
        Text = ""
        i = 1
        j = j + 1
        SU(i, j) = "fRsi,min"
        'susbstance
        SU(i + 1, j) = "design temperature factor at the internal surface"
        SU(i + 2, j) = "-"
        SU(i + 3, j) = "fRsi,min = (Θsi,min - Θe) / (Θi-Θe)"
        SU(i + 4, j) = "minimum acceptable temperature factor at the internal surface"
        i = 1
        j = j + 1
        SU(i, j) = "g"
        'susbstance
        SU(i + 1, j) = "density of water vapour flow rate"
        SU(i + 2, j) = "kg/(m²s)"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "n"
        'susbstance
        SU(i + 1, j) = "air change rate"
        SU(i + 2, j) = "h^-1"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "p"
        'susbstance
        SU(i + 1, j) = "water vapour pressure"
        SU(i + 2, j) = "Pa"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "q"
        'susbstance
        SU(i + 1, j) = "density of heat flow rate"
        SU(i + 2, j) = "W/m²"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "sd"
        'susbstance
        SU(i + 1, j) = "water vapour diffusion-equivalent air layer thickness"
        SU(i + 2, j) = "m"
        SU(i + 3, j) = "sd = μ * d"
        SU(i + 4, j) = "thickness of a motionless air layer which has the same water vapour resistance as the material layer"
        i = 1
        j = j + 1
        SU(i, j) = "t"
        'susbstance
        SU(i + 1, j) = "time"
        SU(i + 2, j) = "s"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "w"
        'susbstance
        SU(i + 1, j) = "moisture content mass by volume"
        SU(i + 2, j) = "kg/m³"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "δp"
        'susbstance
        SU(i + 1, j) = "water vapour permeability of material with respect to partial vapour pressure"
        SU(i + 2, j) = "kg/(m.s.Pa)"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "δo"
        'susbstance
        SU(i + 1, j) = "water vapour permeability of air with respect to partial vapour pressure"
        SU(i + 2, j) = "kg/(m.s.Pa)"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "ν"
        'susbstance
        SU(i + 1, j) = "humidity of air by volume"
        SU(i + 2, j) = "kg/m³"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Δν"
        'susbstance
        SU(i + 1, j) = "internal moisture excess, νi– νe"
        SU(i + 2, j) = "kg/m³"
        SU(i + 3, j) = "Δν = νi – νe =  G /(n V)"
        SU(i + 4, j) = "rate of moisture production in a space divided by the air change rate and the volume of the space"
        i = 1
        j = j + 1
        SU(i, j) = "Δp"
        'susbstance
        SU(i + 1, j) = "internal vapour pressure excess, pi – pe"
        SU(i + 2, j) = "Pa"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "φ"
        'susbstance
        SU(i + 1, j) = "relative humidity of air"
        SU(i + 2, j) = "-"
        SU(i + 3, j) = "φ = p / p.sat"
        SU(i + 4, j) = "ratio of the vapour pressure to the saturated vapour pressure at the same temperature"
        i = 1
        j = j + 1
        SU(i, j) = "λ"
        'susbstance
        SU(i + 1, j) = "thermal conductivity"
        SU(i + 2, j) = "W/(mK)"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "μ"
        'susbstance
        SU(i + 1, j) = "water vapour resistance factor"
        SU(i + 2, j) = "-"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Θ"
        'susbstance
        SU(i + 1, j) = "Celsius temperature"
        SU(i + 2, j) = "ºC"
        SU(i + 3, j) = ""
        SU(i + 4, j) = ""
        i = 1
        j = j + 1
        SU(i, j) = "Θsi,min"
        'susbstance
        SU(i + 1, j) = "minimum acceptable surface temperature"
        SU(i + 2, j) = "ºC"
        SU(i + 3, j) = ""
        SU(i + 4, j) = "lowest internal surface temperature before mould growth starts."
        ' The copy transposes the table: slot i goes to grid column i-1 and entry i0 goes to grid
        ' row i0-1. After 31 entries j is 31, and no rows are added here, so the grid must already
        ' have at least 5 columns and 31 rows. Reusing i as the loop counter is harmless because
        ' the entries are finished.
        For i = 1 To 5
            For i0 = 1 To j
                DataGridViewSymbolsAndUnits(i - 1, i0 - 1).Value = SU(i, i0)
            Next
        Next
    End Sub


    ''' <summary>
    ''' SelectedIndex is zero-based, so the first item gives class 1, and no selection (-1) gives 0.
    ''' B1 is recalculated at once with the new class.
    ''' </summary>
    Private Sub ComboBoxBuildingClass_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxBuildingClass.SelectedIndexChanged
        BuildingClass = ComboBoxBuildingClass.SelectedIndex + 1
        SubCalcB1()
    End Sub

    Private Sub DataGridB1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridB1.CellContentClick

    End Sub

    ''' <summary>
    ''' Any finished cell edit reruns the whole B1 calculation, not just the edited row.
    ''' </summary>
    Private Sub DataGridB1_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridB1.CellEndEdit
        SubCalcB1()
    End Sub

    Private Sub DataGridB1_CellMouseClick(ByVal sender As Object _
                                                   , ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridB1.CellMouseClick
        ' The clicked column picks the help text. A click on the row header gives ColumnIndex -1,
        ' which matches no case and clears the label.
        SubB1Status(e.ColumnIndex)
    End Sub

    ''' <summary>
    ''' The link and source labels are hidden first, so they are visible only while column 5 is
    ''' selected. Columns 1, 3, 4 and any unlisted column leave the status text empty.
    ''' </summary>
    Public Sub SubB1Status(i As Integer)
        Dim Tekst As String = ""

        LinkLabelB1.Text = ""
        LinkLabelB1.Visible = False
        LabelB1Source.Text = ""
        LabelB1Source.Visible = False
        Select Case i
            Case 0
                Tekst = "month"
            Case 1
                Tekst = ""
            Case 2
                Tekst = "The monthly mean external temperature"
            Case 3
                Tekst = ""
            Case 5
                Tekst = "relative humidity for the location of the building , referent location: " + FiE_RefMesto
                LinkLabelB1.Text = FiE_web
                LinkLabelB1.Visible = True
                LabelB1Source.Text = FiE_Source
                LabelB1Source.Visible = True
            Case 6
                Tekst = "external vapour pressure"
            Case 7
                Tekst = "The internal vapour pressure excess for the selected humidity class of the building"
            Case 8
                Tekst = "the internal vapour pressure"
            Case 9
                Tekst = "The minimum acceptable saturation vapour pressure"
            Case 10
                Tekst = "The minimum acceptable surface temperature"
            Case 11
                Tekst = "The internal temperatures"
            Case 12
                Tekst = "temperature factor at the internal surface"
            Case 13
                Tekst = "Internal surface temperature"
            Case 14
                Tekst = "Avoid critical surface humidity"
        End Select

        LabelB1Status.Text = Tekst

    End Sub

    ''' <summary>
    ''' Works like SubB1Status, but B3 has an air-change column at 7. Every text from the vapour
    ''' pressure excess onward therefore sits one column further right, ending at 15.
    ''' </summary>
    Public Sub SubB3Status(i As Integer)
        Dim Tekst As String = ""

        LinkLabelB3.Text = ""
        LinkLabelB3.Visible = False
        LabelB3Source.Text = ""
        LabelB3Source.Visible = False
        Select Case i
            Case 0
                Tekst = "month"
            Case 1
                Tekst = ""
            Case 2
                Tekst = "The monthly mean external temperature"
            Case 3
                Tekst = ""
            Case 5
                Tekst = "relative humidity for the location of the building , referent location: " + FiE_RefMesto
                LinkLabelB3.Text = FiE_web
                LinkLabelB3.Visible = True
                LabelB3Source.Text = FiE_Source
                LabelB3Source.Visible = True
            Case 6
                Tekst = "external vapour pressure"
            Case 7
                Tekst = "assumed air change rate"
            Case 8
                Tekst = "The internal vapour pressure excess for the selected humidity class of the building"
            Case 9
                Tekst = "the internal vapour pressure"
            Case 10
                Tekst = "The minimum acceptable saturation vapour pressure"
            Case 11
                Tekst = "The minimum acceptable surface temperature"
            Case 12
                Tekst = "The internal temperatures"
            Case 13
                Tekst = "temperature factor at the internal surface"
            Case 14
                Tekst = "Internal surface temperature"
            Case 15
                Tekst = "Avoid critical surface humidity"
        End Select

        LabelB3Status.Text = Tekst
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelB1.LinkClicked
        ' sender is the clicked link label itself. Its text was set to FiE_web in case 5 of
        ' SubB1Status, so that address is what gets opened. The .text access is late-bound because
        ' sender is typed Object.
        FormIntro.SubOtvoriAdresu(sender.text)
    End Sub

    ''' <summary>
    ''' Every cell edit reruns the whole B2 calculation.
    ''' </summary>
    Private Sub DataGridB2_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridB2.CellEndEdit
        ' za slucaj da se namerno podesi vrijednost ukupnog koeficijenta prelaza topline ili der=sek
        SubCalcB2()
    End Sub


    Private Sub DataGridB3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridB3.CellContentClick

    End Sub

    Private Sub DataGridB3_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridB3.CellEndEdit
        ' Recalculates all of B3 after each cell edit, including manual changes to the air-change
        ' column.
        SubCalcB3()
    End Sub

    Private Sub DataGridB3_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridB3.CellMouseClick
        SubB3Status(e.ColumnIndex)
    End Sub

    Private Sub LabelB1Status_Click(sender As System.Object, e As System.EventArgs) Handles LabelB1Status.Click

    End Sub

    ''' <summary>
    ''' Skipped while OnLoadBoolean is set, so filling the box during load does not start
    ''' calculations. Val reads only the leading number: "12.5m" gives 12.5 and non-numeric text
    ''' gives 0.
    ''' </summary>
    Private Sub TextBoxB3V_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxB3V.TextChanged
        If Not OnLoadBoolean Then
            V = Val(sender.text)
            SubCalcB3()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as TextBoxB3V: the parsed value is stored before SubCalcB3 runs, and a
    ''' non-numeric entry gives 0.
    ''' </summary>
    Private Sub TextBoxB3G_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxB3G.TextChanged
        If Not OnLoadBoolean Then
            G = Val(sender.text)
            SubCalcB3()
        End If
    End Sub

    ''' <summary>
    ''' The n column is filled first, so SubCalcB3 runs on the new values.
    ''' </summary>
    Private Sub ButtonVariableN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonVariableN.Click
        SubVarN()
        SubCalcB3()
    End Sub
    ''' <summary>
    ''' Sets n = 0.2 + 0.04·Te for rows 0 to 11, one row per month. Te = 5 gives 0.4, and Te = -5
    ''' gives 0.0. An empty Te cell parses to 0, which gives 0.2.
    ''' </summary>
    Sub SubVarN()
        Dim i As Integer
        Dim NTe As Decimal
        For i = 0 To 11 '12-1
            NTe = 0.2 + 0.04 * Val(DataGridB3.Item("ColB3Te", i).Value)
            DataGridB3.Item("ColB3n", i).Value = NTe
        Next
    End Sub

    Private Sub ButtonConstN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonConstN.Click
        SubConstN()
        SubCalcB3()
    End Sub

    ''' <summary>
    ''' Writes the same value, 0.5, into all 12 month rows.
    ''' </summary>
    Sub SubConstN()
        Dim NTe As Decimal
        Dim i As Integer
        NTe = 0.5
        For i = 0 To 11 '12-1
            DataGridB3.Item("ColB3n", i).Value = NTe
        Next
    End Sub

    ''' <summary>
    ''' The checkbox state is stored in OnlyForHD before SubCalcB3 is called.
    ''' </summary>
    Private Sub CheckBoxOnlyForHD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxOnlyForHD.CheckedChanged
        OnlyForHD = CheckBoxOnlyForHD.Checked
        SubCalcB3()
    End Sub
    ''' <summary>
    ''' Copies columns 0 to 8 of FormS1.DataGridView2 cell by cell through a String. RowCount is set
    ''' first so that every target row exists.
    ''' </summary>
    Sub SubLoadSlojeviData()
        Dim i, n As Integer
        Dim Tekst As String
        DataGridViewSlojevi.RowCount = FormS1.DataGridView2.RowCount
        For i = 0 To 8
            For n = 0 To FormS1.DataGridView2.RowCount - 1
                Tekst = FormS1.DataGridView2.Item(i, n).Value
                DataGridViewSlojevi.Item(i, n).Value = Tekst
            Next
        Next
        DataGridViewSlojevi.Visible = True
        DataGridViewSlojevi.Refresh()
    End Sub

    ''' <summary>
    ''' mesec is a 1-based month number. The entries 0 to nSlojeva+1 are walked from the inside out.
    ''' Each entry's temperature drop is its share of SumaR. Its interpolated vapour pressure comes
    ''' from the diffusion resistance that remains after it. Its moisture flow comes from the
    ''' saturation-pressure drop across it. Results go to the month-indexed Sloj arrays, to
    ''' DataGridViewSlojevi and to FormText.
    ''' </summary>
    Sub SubCalcT(ByVal mesec As Integer, ByVal TestCase As String)
        Dim i, maxsloj As Integer
        Dim Pref(20) As Decimal
        Dim Deltap(20) As Decimal
        Dim pie(20) As Decimal
        Dim Td As Decimal
        Dim m, f, SumaG As Decimal

        Dim Tekst As String
        ' nSlojeva is taken from FormS2 so the loop bound matches FormS2's layer arrays.
        nSlojeva = FormS2.nSlojeva

        Dim SumaRdif As Decimal = FormS2.SumaRdif
        Dim SumaR As Decimal = FormS2.SumaR
        ' Grid rows are zero-based and months are 1-based, so month 1 reads row 0. The cell values
        ' are converted to Decimal.
        Te(mesec) = DataGridB2.Item("ColTe", mesec - 1).Value
        Ti(mesec) = DataGridB2.Item("ColTi", mesec - 1).Value
        FiI(mesec) = DataGridB2.Item("ColFiI", mesec - 1).Value
        FiE(mesec) = DataGridB1.Item("ColB1FiE", mesec - 1).Value
        DataGridViewSlojevi.Item("ColumnTdif", 0).Value = Format(Ti(mesec), "0.000")
        ' SubPsat returns its result through the shared Psat. Each result must be copied before
        ' the next call, so these two lines must stay in this order.
        SubPsat(Ti(mesec))
        PsatI(mesec) = Psat
        ' Relative humidity is held in percent: PsatI = 2000 and FiI = 60 give Pint = 1200.
        Pint(mesec) = PsatI(mesec) * FiI(mesec) / 100
        SubPsat(Te(mesec))
        PsatE(mesec) = Psat
        Pext(mesec) = PsatE(mesec) * FiE(mesec) / 100

        Tekst = ""
        ' 60·60·24 = 86400 seconds, which are multiplied by the month's day count in the flow
        ' formula.
        Td = 60 * 60 * 24 'seconds in a day
        Dim G(20) As Decimal
        ' The loop covers nSlojeva+2 entries, indices 0 to nSlojeva+1. The local arrays are sized
        ' 20, that is indices 0 to 20, so nSlojeva must not exceed 19.
        For i = 0 To nSlojeva + 1
            SlojDeb(i) = FormS2.SlojDeb(i)
            SlojDifR(i) = FormS2.SlojDifR(i)
            SlojR(i) = FormS2.SlojR(i)
            G(i) = SlojDifR(i)
            ' m accumulates the total diffusion resistance for the whole-assembly flow below. f is
            ' the running sum used to get the remaining resistance Pref.
            m = m + G(i)
            ' Each entry's drop is proportional to its thermal resistance. With Ti = 20, Te = 0,
            ' SlojR = 0.13 and SumaR = 2.6, the drop is 20·0.13/2.6 = 1.0.
            SlojdT(mesec, i) = (Ti(mesec) - Te(mesec)) * SlojR(i) / SumaR
            f = f + SlojDifR(i) 'zbir koji se koristi u koraku i
            ' Pref is the diffusion resistance left after entry i. With SumaRdif = 10 and entries
            ' 2 and 8, Pref is 8 and then 0.
            Pref(i) = SumaRdif - f
            ' Linear interpolation from the outside: with Pint = 1200 and Pext = 400, Pref = 8
            ' gives 400+8·800/10 = 1040, and Pref = 0 gives exactly Pext. When SumaRdif is 0 the
            ' previous SlojPie value is left in place.
            If SumaRdif > 0 Then SlojPie(mesec, i) = Pext(mesec) + Pref(i) * (Pint(mesec) - Pext(mesec)) / SumaRdif
            ' The first temperature is measured from Ti, and later ones are chained from the
            ' previous entry. The last one therefore reaches Te when SumaR equals the sum of the
            ' SlojR values.
            If i = 0 Then
                SlojT(mesec, 0) = Ti(mesec) - SlojdT(mesec, 0)
            Else
                SlojT(mesec, i) = SlojT(mesec, i - 1) - SlojdT(mesec, i)
                SlojdPprim(mesec, i) = SlojPprim(i - 1) - SlojPprim(i)
            End If
            SubPsat(SlojT(mesec, i))
            SlojPsat(mesec, i) = Psat
            ' The first saturation-pressure difference is taken from the indoor value PsatI, and
            ' later ones from the previous entry.
            If i = 0 Then
                SlojDeltaPsat(mesec, i) = PsatI(mesec) - SlojPsat(mesec, i)
            Else
                SlojDeltaPsat(mesec, i) = SlojPsat(mesec, i - 1) - SlojPsat(mesec, i)
            End If
            ' Entries with zero diffusion resistance are skipped, which avoids a division by zero.
            ' Their SlojG keeps its earlier value and is not added to SumaG.
            If G(i) > 0 Then
                ' For example, with Days = 31, ΔPsat = 100 and G = 2, this gives
                ' DeltaO·31·86400·100/2·1000.
                SlojG(mesec, i) = DeltaO * Days(mesec) * Td * SlojDeltaPsat(mesec, i) / G(i) * 1000
                SumaG = SumaG + SlojG(mesec, i)
                ' Writes one readable formula line per entry, separated by carriage returns, which
                ' FormText shows at the end.
                Tekst = Tekst & SlojG(mesec, i) & " = " & DeltaO & "*" & Days(mesec) & "*" & Td & "*" & SlojDeltaPsat(mesec, i) & " / " & G(i) & " * 1000"
                Tekst = Tekst + ControlChars.Cr
            End If

            'Ostalo - samo prikaz

            DataGridViewSlojevi.Item("ColumndTdif", i + 1).Value = Format(SlojdT(mesec, i), "0.000")
            ' Grid rows are offset by one because row 0 holds the indoor temperature. Rows
            ' nSlojeva+2 to nSlojeva+4 hold the outside and total values, so the grid needs at
            ' least nSlojeva+5 rows.
            DataGridViewSlojevi.Item("ColumnTdif", i + 1).Value = Format(SlojT(mesec, i), "0.000")
            DataGridViewSlojevi.Item("ColumnDeltaPsat", i + 1).Value = Format(SlojDeltaPsat(mesec, i), "0.000")
            DataGridViewSlojevi.Item("ColumnPsat", i + 1).Value = Format(SlojPsat(mesec, i), "0.000")
            DataGridViewSlojevi.Item("ColumnPie", i + 1).Value = Format(SlojPie(mesec, i), "0.000")
            DataGridViewSlojevi.Item("ColLayerSd", i + 1).Value = Format(SlojDifR(i), "0.000")
            DataGridViewSlojevi.Item("ColumnG", i + 1).Value = SlojG(mesec, i)
        Next
        ' Stores the monthly total so it can be read after the month changes.
        MoistureG(mesec) = SumaG
        DataGridViewSlojevi.Item("ColumnTdif", nSlojeva + 3).Value = Format(Te(mesec), "0.000")
        DataGridViewSlojevi.Item("ColumnPsat", 0).Value = Format(PsatI(mesec), "0.000")
        DataGridViewSlojevi.Item("ColumnPsat", nSlojeva + 3).Value = Format(PsatE(mesec), "0.000")
        DataGridViewSlojevi.Item("ColumnPie", 1).Value = Format(Pint(mesec), "0.000")
        DataGridViewSlojevi.Item("ColumnPie", nSlojeva + 2).Value = Format(Pext(mesec), "0.000")
        DataGridViewSlojevi.Item("ColLayerSd", nSlojeva + 4).Value = Format(m, "0.000")
        DataGridViewSlojevi.Item("ColumnG", nSlojeva + 4).Value = Format(MoistureG(mesec), "0.000000")
        ' The m > 0 guard avoids a division by zero. This figure uses the overall Pint−Pext over
        ' the total resistance, so it can be compared with the per-entry sum shown in ColumnG.
        If m > 0 Then
            Dim DailyG As Decimal = DeltaO * Days(mesec) * 24 * 60 * 60 * (Pint(mesec) - Pext(mesec)) / m * 1000
            LabelG.Text = DailyG
        End If
        ' Refresh repaints PictureBoxDif, whose Paint handler draws the month held in Mesec.
        PictureBoxDif.Refresh()
        ' The formula window is refilled, shown and brought to the front on every recalculation.
        FormText.RichTextBox1.Text = Tekst
        FormText.Show()
        FormText.BringToFront()
    End Sub

    Private Sub ComboBoxMesec_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMesec.SelectedIndexChanged
        If Not OnLoadBoolean Then
            ' The combo box text is converted implicitly to the month number. Skipping this while
            ' loading avoids running SubCalcT before the grids are filled.
            Mesec = sender.text
            SubCalcT(Mesec, TestCase)
        End If
    End Sub


    Private Sub DataGridB2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridB2.CellContentClick

    End Sub
    '**************************************************************************************************
    ' Draw Pictures
    '**************************************************************************************************

    Private Sub PictureBoxDif_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxDif.Click
    End Sub
    Private Sub PictureBoxDif_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif.Paint
        ' Passes Mesec so the large picture always shows the month chosen in ComboBoxMesec.
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, 140, True, FormS1.OrijentacijaDif, False, 1, Mesec)
    End Sub
    Private Sub PictureBoxDif1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxDif1.Click
        ' Setting SelectedIndex raises ComboBoxMesec_SelectedIndexChanged, which reruns SubCalcT
        ' for the chosen month unless the form is loading.
        ComboBoxMesec.SelectedIndex = 0
    End Sub
    Private Sub PictureBoxDif1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif1.Paint
        ' The thumbnail is fixed to month 1, with the constant 50 in place of the 140 used by the
        ' large picture.
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, 50, True, FormS1.OrijentacijaDif, False, 1, 1)
    End Sub

    Private Sub PictureBoxDif2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxDif2.Click
        ComboBoxMesec.SelectedIndex = 1
    End Sub

    Private Sub PictureBoxDif2_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif2.Paint
        ' This thumbnail passes 40 % of its own width in place of a constant, so the value follows
        ' the control's size.
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 2)
    End Sub

    Private Sub PictureBoxDif3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxDif3.Click
        ComboBoxMesec.SelectedIndex = 2
    End Sub
    Private Sub PictureBoxDif3_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDif3.Paint
        ModuleS1.SubDraw(sender, e, True, 3, False, False, 100, False, 0, sender.width * 0.4, True, FormS1.OrijentacijaDif, False, 1, 3)
    End Sub

    Private Sub PictureBoxDif4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxDif4.Click
        ' Same as the other thumbnails: this selects the fourth combo entry, which triggers the
        ' month recalculation.
        ComboBoxMesec.SelectedIndex = 3
    End Sub

End Class
