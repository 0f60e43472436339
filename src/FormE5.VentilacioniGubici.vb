' Computes per-zone heat-loss coefficients (W/K) and energies (kWh) from a zone grid, packs the
' zones into a text code and rebuilds the grid from such a code. It also wires other grid, button
' and combo events of the form to the energy routines. SubHvZona reads each grid row, writes the
' derived Hv, ΔT and Qv back into it, and sums the zones into form-level fields and MDIParent1
' data. SubReadVentCode is its inverse, and the read button runs SubHvZona right after it so the
' derived columns are recomputed. Cell edits and the volume-method combo end in SubHvZona followed
' by a fixed chain of energy routines, with SubCalcEnergijaAll skipped while OnLoadBoolean is set;
' a file pick runs SubHvZona alone. The remaining handlers pass a DataGridViewLV row and
' SelectedSklopID to FormLV, switch which value sets the energy-class display, and export
' DataGridView2 as a code string to the clipboard.
Partial Public Class FormE5
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recomputes every zone from the grid in row order: grid row k - 1 fills array slot k, so slot
    ''' 0 of each array is never used, and the grid must have at least VentBrojZona rows. Any
    ''' runtime error jumps to the handler, which only shows the error number; rows already
    ''' processed keep their new cell values, while sums, labels and VentCode stay as they were.
    ''' </summary>
    Public Sub SubHvZona()

        On Error GoTo ErrorSubHvZona
        ' Nothing is recomputed or stored while OnLoadBoolean is set.
        If OnLoadBoolean Then Exit Sub

        Dim Ai As Decimal
        Dim Tu As Decimal
        Dim iH As Integer 'indeks
        Dim ZonaTekst(VentBrojZona) As String
        Dim ZonaImageFIle(VentBrojZona) As String
        Dim ZonaPovrsina(VentBrojZona) As Decimal
        Dim ZonaZapremina(VentBrojZona) As Decimal
        Dim ZonaBrojIzmena(VentBrojZona) As Decimal
        Dim ZonaHv(VentBrojZona) As Decimal
        Dim ZonaTi(VentBrojZona) As Decimal
        Dim ZonaDeltaT(VentBrojZona) As Decimal
        Dim ZonaQv(VentBrojZona) As Decimal
        Dim Hv As Decimal
        Dim Qv As Decimal
        Dim tgp As Decimal = MDIParent1.PodaciAll.PodaciL1.TprosecnaGrejnogPerioda
        Dim Ngp As Object = MDIParent1.PodaciAll.PodaciL1.VremeGrejanja
        Dim ii As Integer
        Dim VentCodeTekst As String

        Dim HvConstanta As Decimal

        Qv = 0
        Hv = 0

        ' HvFormula picks the factor in Hv = factor × V × n. Any value other than 0, 1 or 2 leaves
        ' the factor at zero, and so every Hv and Qv at zero. Example with HvFormula 1: V = 250
        ' and n = 0.5 give Hv = 0.33 × 250 × 0.5 = 41.25 W/K.
        If HvFormula = 0 Then HvConstanta = 0.324D
        If HvFormula = 1 Then HvConstanta = 0.33D
        If HvFormula = 2 Then HvConstanta = 0.333333333333333D

        For ii = 1 To VentBrojZona
            iH = ii - 1
            ZonaTekst(ii) = DataGridViewVentilacioniGubici.Item("ColZona", iH).Value
            ZonaImageFIle(ii) = DataGridViewVentilacioniGubici.Item("ColImageFile", iH).Value
            ZonaPovrsina(ii) = DataGridViewVentilacioniGubici.Item("ColPovrsina", iH).Value
            ZonaZapremina(ii) = DataGridViewVentilacioniGubici.Item("ColZapremina", iH).Value
            ZonaBrojIzmena(ii) = DataGridViewVentilacioniGubici.Item("ColBrojIzmena", iH).Value
            ZonaHv(ii) = HvConstanta * ZonaZapremina(ii) * ZonaBrojIzmena(ii)
            DataGridViewVentilacioniGubici.Item("ColHv", iH).Value = Format(ZonaHv(ii), "0.000")
            ZonaTi(ii) = DataGridViewVentilacioniGubici.Item("ColTi", iH).Value
            ' An interior temperature under 12 is treated as unset: it becomes 20 and the 20 is
            ' written back to the cell, so it also ends up in the code.
            If ZonaTi(ii) < 12 Then
                ZonaTi(ii) = 20
                DataGridViewVentilacioniGubici.Item("ColTi", iH).Value = ZonaTi(ii)
            End If
            ' With Ti 20 and tgp 5, ΔT is 15.
            ZonaDeltaT(ii) = ZonaTi(ii) - tgp
            DataGridViewVentilacioniGubici.Item("ColDeltaT", iH).Value = Format(ZonaDeltaT(ii), "0.000")

            ' Dividing by 1000 matches the kWh label: 41.25 × 15 × Ngp / 1000 with Ngp = 4320
            ' gives 2673.
            ZonaQv(ii) = ZonaHv(ii) * ZonaDeltaT(ii) * Ngp / 1000
            DataGridViewVentilacioniGubici.Item("ColQv", iH).Value = Format(ZonaQv(ii), "0.000")

            ' Ai and Tu are Decimal locals that start at zero, so with zero zones every sum stays
            ' zero.
            Hv = Hv + ZonaHv(ii)
            Qv = Qv + ZonaQv(ii)
            Ai = Ai + ZonaPovrsina(ii)
            Tu = Tu + ZonaZapremina(ii)

        Next

        HvMultiZone = Hv

        LabelSumaHv.Text = "ΣHv = " + Format(Hv, "0.000") + " W/K"
        LabelSumaQv.Text = "ΣQv = " + Format(Qv, "0.000") + " kWh"
        LabelSumaA.Text = "ΣA = " + CStr(Ai) + " m²"
        LabelSumaV.Text = "ΣV = " + CStr(Tu) + " m³"

        ' The summed zone volume goes both to the form field and to the geometry data, and
        ' FormE2's property grid is refreshed to show it.
        ZapreminaGrejanogProstoraMultyZone = Tu
        MDIParent1.PodaciNew.PodaciGeometrija.ZapreminaGrejanogProstoraMultyZone = Tu

        FormE2.PropertyGridGeometrija.Refresh()

        SumaKoeficijenataVentilacionihGubitaka = Hv
        EnergijaVentilacijaZona = Qv
        SumaZapreminaZona = Tu


        ' The code is the zone count and a colon, then one record per zone: index, name, image
        ' file, area, volume, air changes, Hv and Ti, separated by "_" and ended by "!", e.g.
        ' "2:1_Hall_a.png_20_50_1_16.50_20!2_...!". Numbers go through CStr, so they carry the
        ' current culture's decimal separator, and names must not contain "_" or "!" because
        ' SubReadVentCode splits on them.
        VentCodeTekst = CStr(VentBrojZona) + ":"

        For ii = 1 To VentBrojZona

            VentCodeTekst = VentCodeTekst + CStr(ii) + "_" + ZonaTekst(ii) + "_" + ZonaImageFIle(ii) + "_" + CStr(ZonaPovrsina(ii)) + "_" + CStr(ZonaZapremina(ii)) + "_" + CStr(ZonaBrojIzmena(ii)) + "_" + CStr(ZonaHv(ii)) + "_" + CStr(ZonaTi(ii)) + "!"

        Next

        VentCode = VentCodeTekst
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(5, 2) = VentCode

        Exit Sub
ErrorSubHvZona:

        MsgBox("ErrorSubHvZona  " + CStr(Err.Number))

    End Sub
    ''' <summary>
    ''' Rebuilds the zone grid from a code in the format SubHvZona writes; an empty string loads 10
    ''' blank zones with Ti 20 instead. Only the input columns and the stored Hv are written, and
    ''' the ΔT and Qv cells are left as they were, so SubHvZona has to run afterwards to bring the
    ''' derived columns and sums up to date.
    ''' </summary>
    Public Sub SubReadVentCode(ByVal s As String)

        On Error GoTo ErrorSubReadVentCode

        Dim Povrsina As Decimal
        Dim Zapremina As Decimal

        If s = "" Then
            VentBrojZona = 10
        Else
            ' The count comes from the first two characters, so "10:..." gives 10 zones; the grid
            ' needs that many rows for the fill loop below.
            VentBrojZona = CInt(Mid(s, 1, 2))
        End If

        ' CStr wrote the numbers with the decimal separator of the machine that made the code.
        ' Both separators are mapped to the local one before the Decimal conversions below, so a
        ' code made under another culture still parses. The zone and file names are read from
        ' Imena, the code as written; the mapping keeps every position.
        Dim Imena As String = s
        Select Case DecSeparator
            Case ","
                s = Replace(s, ".", ",")
            Case "."
                s = Replace(s, ",", ".")
        End Select

        Dim ic As Integer 'indeks
        Dim ii As Integer 'indeks
        Dim j As Integer 'indeks
        Dim iD As Integer 'indeks
        Dim ZonaTekst() As String
        Dim ZonaImageFIle() As String
        Dim ZonaPovrsina() As Decimal
        Dim ZonaZapremina() As Decimal
        Dim ZonaBrojIzmena() As Decimal
        Dim ZonaHv() As Decimal
        Dim ZonaTi() As Decimal
        Dim iR As Integer
        Dim ij(,) As Integer 'indeks
        Dim SelRow As Integer
        Dim count As Integer 'indeks

        ic = 1
        iD = 0

        ReDim ZonaTekst(VentBrojZona)
        ReDim ZonaImageFIle(VentBrojZona)
        ReDim ZonaPovrsina(VentBrojZona)
        ReDim ZonaZapremina(VentBrojZona)
        ReDim ZonaBrojIzmena(VentBrojZona)
        ReDim ZonaHv(VentBrojZona)
        ReDim ZonaTi(VentBrojZona)

        If s = "" Then
            For ii = 1 To 10
                ZonaTekst(ii) = ""
                ZonaImageFIle(ii) = ""
                ZonaPovrsina(ii) = 0
                ZonaZapremina(ii) = 0
                ZonaBrojIzmena(ii) = 0
                ZonaHv(ii) = 0
                ZonaTi(ii) = 20
            Next
        Else

            ' ij(record, k) holds the position of the k-th separator of a record, with room for 15
            ' per record.
            ReDim ij(VentBrojZona, 15)
            j = 1
            iD = 0
            count = 1

            ' A single pass over the text stores each "_" in the next slot of the current record
            ' and each "!" after them, then starts the next record. Scanning stops at the
            ' VentBrojZona-th "!". For "10:1_A_f_2_5_1_1.65_20!", the seven "_" fill slots 1 to 7
            ' and the "!" fills slot 8.
            For ii = 1 To Len(s)
                If Mid(s, ic, 1) = "!" Then
                    ij(count, j) = ic
                    j = 1
                    count = count + 1
                    iD = iD + 1
                    If iD = VentBrojZona Then
                        Exit For
                    End If
                End If
                If Mid(s, ic, 1) = "_" Then
                    ij(count, j) = ic
                    j = j + 1
                End If
                ic = ic + 1
            Next


            iR = 0
            ' Field k is the text between slots k and k + 1, so whatever precedes slot 1 is
            ' skipped: the record index, and for the first record also the count prefix. Ti ends
            ' at the "!".
            For count = 1 To VentBrojZona
                iR = 0
                ' Names and file names come from Imena, so their dots and commas stay as written;
                ' the numeric fields come from s and convert to Decimal with the local separator.
                ZonaTekst(count) = Mid(Imena, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)
                iR = iR + 1
                ZonaImageFIle(count) = Mid(Imena, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)
                iR = iR + 1
                ZonaPovrsina(count) = Mid(s, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)
                iR = iR + 1
                ZonaZapremina(count) = Mid(s, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)
                iR = iR + 1
                ZonaBrojIzmena(count) = Mid(s, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)
                iR = iR + 1
                ZonaHv(count) = Mid(s, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)
                iR = iR + 1
                ZonaTi(count) = Mid(s, ij(count, 1 + iR) + 1, ij(count, 2 + iR) - ij(count, 1 + iR) - 1)

                Povrsina = Povrsina + ZonaPovrsina(count)
                Zapremina = Zapremina + ZonaZapremina(count)
            Next

        End If


        ' Writes grid rows 0 to VentBrojZona - 1 and numbers ColNumZone from 1.
        For iD = 1 To VentBrojZona
            SelRow = iD - 1
            DataGridViewVentilacioniGubici.Item("ColNumZone", SelRow).Value = iD
            DataGridViewVentilacioniGubici.Item("ColZona", SelRow).Value = ZonaTekst(iD)
            DataGridViewVentilacioniGubici.Item("ColImageFile", SelRow).Value = ZonaImageFIle(iD)
            DataGridViewVentilacioniGubici.Item("ColPovrsina", SelRow).Value = ZonaPovrsina(iD)
            DataGridViewVentilacioniGubici.Item("ColZapremina", SelRow).Value = ZonaZapremina(iD)
            DataGridViewVentilacioniGubici.Item("ColBrojIzmena", SelRow).Value = ZonaBrojIzmena(iD)
            DataGridViewVentilacioniGubici.Item("ColHv", SelRow).Value = ZonaHv(iD)
            DataGridViewVentilacioniGubici.Item("ColTi", SelRow).Value = ZonaTi(iD)
        Next

        ' These labels get plain numbers here; when the read button's SubHvZona call follows, it
        ' rewrites them with the Σ prefix.
        LabelSumaA.Text = CStr(Povrsina) + " m²"
        LabelSumaV.Text = CStr(Zapremina) + " m³"

        MDIParent1.PodaciNew.PodaciGeometrija.ZapreminaGrejanogProstoraMultyZone = Zapremina
        FormE2.PropertyGridGeometrija.Refresh()

        Exit Sub
ErrorSubReadVentCode:
        MsgBox("ErrorSubReadVentCode  " + CStr(Err.Number))

    End Sub

    Private Sub DataGridViewVentilacioniGubici_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewVentilacioniGubici.CellEndEdit


        ' SubHvZona runs first, so the zone sums it stores are current before the following
        ' routines run; the all-energy step is skipped during loading.
        SubHvZona()
        SubKoeficijenatVentilacionogGubitka()
        SubPotrosnjaPrimarneEnergije()
        SubPotrosnjaUkupneEnergije()
        If OnLoadBoolean = False Then SubCalcEnergijaAll()


    End Sub

    Private Sub DataGridViewVentilacioniGubici_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewVentilacioniGubici.CellEnter

        VentSelRow = e.RowIndex + 1
        VentSelCol = e.ColumnIndex + 1

        ' VentSelCol is 1-based, so this is the column with index 9; merely entering that cell
        ' opens the file browser.
        If VentSelCol = 10 Then
            SubVentBrowse()
        End If


    End Sub

    ''' <summary>
    ''' Lets the user pick a file for the zone row last entered (VentSelRow), stores its full path
    ''' or just its name in ColImageFile, then regenerates the code through SubHvZona. Cancelling
    ''' changes nothing.
    ''' </summary>
    Public Sub SubVentBrowse()

        Dim FileTitleSizeInteger As Integer
        Dim PathNoName As String
        Dim FileName As String
        Dim MySelectedFile As String
        Dim ii As Integer

        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Filter = "Images|*.*"

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Try
                ' Opening the file only checks that it can be read; a failure is reported, but the
                ' chosen name is still stored.
                Dim fs As New System.IO.FileStream(openFileDialog1.FileName, _
                System.IO.FileMode.Open, System.IO.FileAccess.Read)
                fs.Close()
            Catch ex As Exception

                MsgBox(ex.Message)

            End Try

            MySelectedFile = openFileDialog1.FileName
            FileTitleSizeInteger = Len(MySelectedFile)

            ' Scans back for the last "\" to split folder and name: for "C:\img\z1.png" ii stops
            ' at 7, giving "C:\img\" and "z1.png". With no "\" the loop ends with ii at 0, so the
            ' folder is empty and the name is the whole text.
            For ii = FileTitleSizeInteger To 1 Step -1
                If Mid(MySelectedFile, ii, 1) = "\" Then
                    Exit For
                End If
            Next

            PathNoName = Mid(MySelectedFile, 1, ii)
            FileName = Mid(MySelectedFile, ii + 1, FileTitleSizeInteger - ii)

            ' With UsePutanjaBoolean off, the full path is stored and its folder copied to the path
            ' box; otherwise only the file name is stored.
            If MDIParent1.PodaciAll.PodaciL1.UsePutanjaBoolean = False Then
                FormL1.TextBoxPutanja.Text = PathNoName
                DataGridViewVentilacioniGubici.Item("ColImageFile", VentSelRow - 1).Value = openFileDialog1.FileName
            Else
                DataGridViewVentilacioniGubici.Item("ColImageFile", VentSelRow - 1).Value = FileName
            End If


            SubHvZona()

        Else

            Exit Sub

        End If


    End Sub

    ''' <summary>
    ''' The code is read first; SubHvZona then recomputes Hv, ΔT, Qv and the sums from the loaded
    ''' inputs and regenerates VentCode.
    ''' </summary>
    Private Sub ButtonVentCodeRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVentCodeRead.Click

        SubReadVentCode(TextBoxVentCode.Text)
        SubHvZona()

    End Sub

    ''' <summary>
    ''' Puts SelectedSklopID into ID slot 1 or 2, chosen by i, for FormLV's row FormLV.SelRow: in
    ''' the data, in FormLV's grid and in this form's DataGridViewLV row SelLV. It then has FormLV
    ''' rewrite its code. Both row numbers are 1-based, hence the - 1 for grid rows, and i must be 1
    ''' or 2 because the column names stay empty otherwise.
    ''' </summary>
    Public Sub SubTransferToLVsklop(ByVal i As Integer)

        Dim ColumnSklop As String = ""
        Dim ColumnSklopDv As String = ""

        Select Case i

            Case 1

                ColumnSklop = "ColumnIDsklop1"
                ColumnSklopDv = "ColIDsklop1"

                MDIParent1.PodaciNew.PodaciLinijskeVeze.IDSklop1(FormLV.SelRow) = SelectedSklopID

            Case 2

                ColumnSklop = "ColumnIDsklop2"
                ColumnSklopDv = "ColIDsklop2"

                MDIParent1.PodaciNew.PodaciLinijskeVeze.IDSklop2(FormLV.SelRow) = SelectedSklopID

        End Select

        FormLV.PropertyGridLV.Refresh()
        FormLV.DataGridView1.Item(ColumnSklop, FormLV.SelRow - 1).Value = SelectedSklopID
        DataGridViewLV.Item(ColumnSklopDv, SelLV - 1).Value = SelectedSklopID
        FormLV.SubWriteCodeLV()

    End Sub
    ''' <summary>
    ''' Entering a row selects its ID and shows FormLV at the top of the screen, as wide as FormL1
    ''' and as tall as FormNavigatorNew.
    ''' </summary>
    Private Sub DataGridViewLV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewLV.CellEnter

        SelLV = e.RowIndex + 1
        SelLVid = DataGridViewLV.Item("ColLVid", e.RowIndex).Value
        LabelSelectedLVid.Text = SelLVid

        FormLV.WindowState = FormWindowState.Normal

        FormLV.Show()
        FormLV.Top = 0
        FormLV.Left = FormL1.Left
        FormLV.Height = FormNavigatorNew.Height
        FormLV.Width = FormL1.Width
        FormLV.BringToFront()

        Dim i As Integer

        ' Finds the 1-based index of the entered ID among entries 1 to 99. That index selects
        ' FormLV's grid row i - 1 and becomes FormLV.SelRow, which SubTransferToLVsklop later
        ' writes to.
        For i = 1 To 99

            If MDIParent1.PodaciNew.PodaciLinijskeVeze.ID(i) = SelLVid Then
                Exit For
            End If

        Next

        FormLV.DataGridView1.Rows(i - 1).Selected = True
        FormLV.SelRow = i
        FormLV.LabelSelRow.Text = FormLV.SelRow
        FormPic.ButtonTransfer.Text = "Transfer to num." + CStr(FormLV.SelRow)
        FormLV.SubSelectLV(i)

        FormLV.PropertyGridLV.Refresh()

    End Sub
    Private Sub ComboBoxHtb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxHtb.SelectedIndexChanged

        ' The selected index is stored both in OmotacZaHtb and in Rezerva1DecimalMatrix(1, 20)
        ' before SubTransmisija runs, and the energy chain is refreshed after it.
        OmotacZaHtb = ComboBoxHtb.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 20) = OmotacZaHtb
        MDIParent1.PodaciAll.PodaciE3.SubTransmisija()

        SubPotrosnjaPrimarneEnergije()
        SubPotrosnjaUkupneEnergije()
        If OnLoadBoolean = False Then SubCalcEnergijaAll()

    End Sub

    Private Sub ButtonFc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFc.Click

        FormNapraveZaZastituOdSunca.Show()
        FormNapraveZaZastituOdSunca.BringToFront()
        FormNapraveZaZastituOdSunca.SourceForm = Me.Name

    End Sub

    Private Sub ComboBoxTretmanZaEnergetskiRazred_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTretmanZaEnergetskiRazred.SelectedIndexChanged
        TretmanQhZaEnergetskiRazred = ComboBoxTretmanZaEnergetskiRazred.SelectedIndex

        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 22) = TretmanQhZaEnergetskiRazred
        ' The choice is applied to the display, and then the full energy calculation runs without
        ' checking OnLoadBoolean.
        SubTretmanZaEnergetskiRazred(sender.selectedindex)
        SubCalcEnergijaAll()

    End Sub

    ''' <summary>
    ''' Switches which value drives the energy class: index 0 uses EnergijaUkupnaPoM2 and index 1
    ''' uses FormL1.QhNdIntermSpec. ButtonZnak moves to the chosen class label, the chosen set of
    ''' labels turns black and the other set gray, and SubEnRazredFlash updates the class and the
    ''' menu. The stored treatment comes from the combo, not from i.
    ''' </summary>
    Public Sub SubTretmanZaEnergetskiRazred(ByVal i As Integer)
        TretmanQhZaEnergetskiRazred = ComboBoxTretmanZaEnergetskiRazred.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(1, 22) = TretmanQhZaEnergetskiRazred

        Dim ColorBoja(2) As Color
        Dim xBoja As Integer = 13

        Select Case i

            Case 0
                ReferentnaEnergijaZaGrejanjePoM2 = EnergijaUkupnaPoM2
                ButtonZnak.Left = LabelEnergetskiRazred.Left
                ColorBoja(0) = LabelEnergetskiRazred.BackColor
                ColorBoja(1) = Color.Black
                ColorBoja(2) = Color.Gray

            Case 1
                ReferentnaEnergijaZaGrejanjePoM2 = FormL1.QhNdIntermSpec
                ButtonZnak.Left = LabelEnergetskiRazredInterm.Left

                ColorBoja(0) = LabelEnergetskiRazredInterm.BackColor
                ColorBoja(1) = Color.Gray
                ColorBoja(2) = Color.Black

        End Select

        LabelEnergijaUkupna.ForeColor = ColorBoja(1)
        LabelEnergijaUkupnaPoM2.ForeColor = ColorBoja(1)
        LabelQhInterm.ForeColor = ColorBoja(2)
        LabelQhIntermSpec.ForeColor = ColorBoja(2)

        LabelEnergetskiRazred.ForeColor = ColorBoja(1)
        LabelEnergetskiRazredInterm.ForeColor = ColorBoja(2)

        SubEnRazredFlash(i)

    End Sub
    Public Sub SubEnRazredFlash(ByVal i As Integer)

        ' Both classes are calculated every time, with the selected one calculated second. The
        ' selected value, class text and colour are then copied to LabelQHnd, ButtonZnak and the
        ' two menu items of MDIParent1.
        If i = 1 Then

            SubCalcEnergetskiRazred(FormL1.EnergetskiRazredTabela, MDIParent1.PodaciAll.PodaciL1.TipObjekta, DDenergijaPotrebnaZaGrejanjePoM2, 0)
            SubCalcEnergetskiRazred(FormL1.EnergetskiRazredTabela, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.QhNdIntermSpec, 1)

            LabelQHnd.Text = Format(FormL1.QhNdIntermSpec, "0.00")
            ButtonZnak.BackColor = LabelEnergetskiRazredInterm.BackColor
            MDIParent1.RazredToolStripMenuItem.Text = LabelEnergetskiRazredInterm.Text
            MDIParent1.RazredToolStripMenuItem.BackColor = LabelEnergetskiRazredInterm.BackColor

            MDIParent1.QhndToolStripMenuItem.Text = LabelQhIntermSpec.Text

            MDIParent1.Refresh()

        Else


            SubCalcEnergetskiRazred(FormL1.EnergetskiRazredTabela, MDIParent1.PodaciAll.PodaciL1.TipObjekta, FormL1.QhNdIntermSpec, 1)
            SubCalcEnergetskiRazred(FormL1.EnergetskiRazredTabela, MDIParent1.PodaciAll.PodaciL1.TipObjekta, DDenergijaPotrebnaZaGrejanjePoM2, 0)

            LabelQHnd.Text = Format(DDenergijaPotrebnaZaGrejanjePoM2, "0.00")
            ButtonZnak.BackColor = LabelEnergetskiRazred.BackColor
            MDIParent1.RazredToolStripMenuItem.Text = LabelEnergetskiRazred.Text
            MDIParent1.RazredToolStripMenuItem.BackColor = LabelEnergetskiRazred.BackColor
            MDIParent1.QhndToolStripMenuItem.Text = LabelEnergijaUkupnaPoM2.Text

            MDIParent1.Refresh()

        End If

    End Sub

    Private Sub ButtonZnak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZnak.Click
        Dim i As Integer = ComboBoxTretmanZaEnergetskiRazred.SelectedIndex

        ' The button jumps to FormL1's tab at index 6 only in mode 1.
        If i = 1 Then
            FormL1.TabControl1.SelectedIndex = 6
            FormL1.BringToFront()
        End If

    End Sub
    Public Sub SubNacinProracunaZapremina()

        Dim dyy As Integer

        ' The index is stored in a string matrix, so it is kept as text, e.g. "1".
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(5, 3) = ComboBoxNacinProracunaZapremina.SelectedIndex

        ' Index 0 halves the height left after MDIParent1.dY, and index 1 uses all of it. With
        ' Height 901 and dY 100 that gives CInt(400.5) = 400, because CInt rounds halves to even,
        ' or 801.
        Select Case ComboBoxNacinProracunaZapremina.SelectedIndex

            Case 0
                dyy = CInt((MDIParent1.Height - MDIParent1.dY) / 2)

            Case 1
                dyy = MDIParent1.Height - MDIParent1.dY

        End Select

        ' Index 0 passes on the single-zone volume, otherwise the multi-zone one is used. The row
        ' count is fixed first, as ClassGeometrija does, so the named row exists.
        FormMakPasos.DataGridViewOpstiPodaci.RowCount = 30
        If ComboBoxNacinProracunaZapremina.SelectedIndex = 0 Then
            FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowNetoGrejanVolumen).Value = ZapreminaGrejanogProstoraSingleZone
        Else
            FormMakPasos.DataGridViewOpstiPodaci.Item("ColumnVrednost", FormMakPasos.RowNetoGrejanVolumen).Value = ZapreminaGrejanogProstoraMultyZone
        End If
        Me.Height = dyy

        ' The same recalculation chain follows as after a cell edit.
        SubHvZona()
        SubKoeficijenatVentilacionogGubitka()
        SubPotrosnjaPrimarneEnergije()
        SubPotrosnjaUkupneEnergije()
        If OnLoadBoolean = False Then SubCalcEnergijaAll()


    End Sub
    Private Sub ComboBoxNacinProracunaZapremina_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNacinProracunaZapremina.SelectedIndexChanged

        SubNacinProracunaZapremina()


    End Sub
    Private Sub ButtonCopyToClipboard4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipboard4.Click

        SubTabelaForTstudio()

    End Sub
    ''' <summary>
    ''' Packs DataGridView2 rows into "Br_ID_Tip_Fx_Umax_U_rez_rez_rez!" records, stopping at the
    ''' first row whose ColID is empty. The text is shown in RichTextBox1 and copied to the
    ''' clipboard.
    ''' </summary>
    Public Sub SubTabelaForTstudio()

        Dim col As Integer
        Dim Text As String = ""
        Dim TextTab2rw As String = ""
        Dim EndColumn As Integer

        Dim rr As Integer
        rr = 0
        EndColumn = DataGridView2.RowCount - 1

        For col = rr To EndColumn
            TextTab2rw = DataGridView2.Item("ColID", col).Value.ToString
            If TextTab2rw = "" Then Exit For
            Text = Text + DataGridView2.Item("ColBr", col).Value.ToString + "_"
            Text = Text + TextTab2rw + "_"
            Text = Text + DataGridView2.Item("ColTip", col).Value.ToString + "_"
            Text = Text + DataGridView2.Item("ColFx", col).Value.ToString + "_"
            Text = Text + DataGridView2.Item("ColUmax", col).Value.ToString + "_"
            Text = Text + DataGridView2.Item("ColU", col).Value.ToString + "_"

            Text = Text + "rez" + "_"
            Text = Text + "rez" + "_"
            Text = Text + "rez"
            Text = Text + "!"

        Next

        RichTextBox1.Text = Text
        ' Clipboard.SetText throws on an empty string, so nothing is copied when the first row has
        ' no ID.
        If Text <> "" Then Clipboard.SetText(Text)

    End Sub

End Class
