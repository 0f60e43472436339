' Keeps the Osvetljenje grid of this form in step with its inputs, the saved project data and the
' energy balance grid. Each zone row's inputs are read with Val, checked, defaulted where empty,
' turned into needed, loss, final, primary and CO2 values, and summed into a totals row, into
' TextBoxEnergijaZaOsvetljenje and into the BilansRowOsvetljenje row of DataGridViewBilans. Row
' edits come from the combo box and track bars through shared form fields copied into the selected
' row, or from the delete and move buttons. Each such button ends by storing the grid's code in
' Rezerva1StringMatrix through a SubWriteCode sub. SubReadCode takes the reverse path, parsing the
' stored codes back into the grids and recalculating them.
Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the code string row by row: each cell value is followed by "_", each row by "!", and
    ''' one "!" goes in front, so a 2x2 grid holding a,b / c,d gives "!a_b_!c_d_!". An empty cell
    ''' still adds its "_", which keeps column positions countable. The result is stored in
    ''' MyGridCode and also returned.
    ''' </summary>
    Function FunWriteGridCode(ByVal o)
        Dim i As Integer 'rb red
        Dim j As Integer 'ko koloana
        ' Each slot starts as Nothing, which & treats as an empty string, so the first append
        ' needs no initialisation.
        Dim IpStringMatrix(o.RowCount) As String
        Dim stIp As String = ""
        For i = 0 To o.RowCount - 1
            For j = 0 To o.ColumnCount - 1
                ' Item takes (column, row), so j walks the columns of row i.
                IpStringMatrix(i) = IpStringMatrix(i) & o.Item(j, i).Value & "_"
            Next
        Next
        For j = 0 To o.RowCount - 1
            stIp = stIp & IpStringMatrix(j) & "!"
        Next
        stIp = "!" & stIp
        MyGridCode = stIp
        Return MyGridCode
    End Function


    ''' <summary>
    ''' The four SubWriteCode subs share one pattern: SubWriteGridCode leaves the grid's code in
    ''' ModuleFunkcije.MyGridCode, which is copied to a form field and to the project slot
    ''' Rezerva1StringMatrix(7, n) that SubReadCode reads back. The slot numbers must match between
    ''' writer and reader: ventilation 4, STV 7, Osvetljenje 2, Fotonaponski 5.
    ''' </summary>
    Sub SubWriteCodeVentilacija()
        SubWriteGridCode(DataGridViewVentilacija)
        CodeVentilacija = ModuleFunkcije.MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(7, 4) = CodeVentilacija
    End Sub

    Sub SubWriteCodeSTV()
        SubWriteGridCode(DataGridViewSTV)
        CodeSTV = ModuleFunkcije.MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(7, 7) = CodeSTV
    End Sub

    Sub SubWriteCodeOsvetljenje()
        SubWriteGridCode(DataGridViewOsvetljenje)
        CodeOsvetljenje = ModuleFunkcije.MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(7, 2) = CodeOsvetljenje
    End Sub


    Sub SubWriteCodeFotonaponski()
        SubWriteGridCode(DataGridViewFotonaponski)
        CodeFotonaponski = ModuleFunkcije.MyGridCode
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(7, 5) = CodeFotonaponski
    End Sub

    ''' <summary>
    ''' An opened project's entries back in this window: the grids from the codes the SubWriteCode
    ''' subs keep, the heating shares on their sliders, the emergency lighting, the cooling inputs
    ''' (Rezerva1DecimalMatrix(8, 1..11)) and the auxiliary energy inputs ((5, 15..28)), each
    ''' recalculated as after an edit. Heating is recalculated by SubCalcEnergijaAll.
    ''' </summary>
    Sub SubReadCode()
        ' The grids are filled first because the SubCalculate calls below read their cells.
        Dim r As ClassE3 = MDIParent1.PodaciAll.PodaciE3
        ModuleFunkcije.SubReadGridCode(1, r.Rezerva1StringMatrix(7, 3), DataGridViewGrejanje, True, 0)
        ' Slots 4, 7, 2 and 5 are the ones the SubWriteCode subs fill; swapping a number here
        ' would load one grid's code into another grid.
        ModuleFunkcije.SubReadGridCode(1, r.Rezerva1StringMatrix(7, 4), DataGridViewVentilacija, True, 0)
        ModuleFunkcije.SubReadGridCode(1, r.Rezerva1StringMatrix(7, 7), DataGridViewSTV, True, 0)
        ModuleFunkcije.SubReadGridCode(1, r.Rezerva1StringMatrix(7, 2), DataGridViewOsvetljenje, True, 0)
        ModuleFunkcije.SubReadGridCode(1, r.Rezerva1StringMatrix(7, 5), DataGridViewFotonaponski, True, 0)
        ' Slider positions are set only after the heating grid has been filled, since that grid is
        ' what is passed in.
        SubSetTrackBarsFromCode(DataGridViewGrejanje)
        TextBoxEnergijaZaPanicnoOsvetljenje.Text = r.Rezerva1StringMatrix(7, 6)
        ' Recalculation after loading makes the derived columns and balance rows match the loaded
        ' inputs; SubCalculateDataGridViewOsvetljenje returns at once while OnLoadBoolean is True,
        ' leaving that grid exactly as loaded.
        SubCalculateDataGridViewVentilacija()
        SubCalculateDataGridViewSTV()
        SubCalculateDataGridViewOsvetljenje()
        SubCalculateDataGridViewFotonaponski()

        ' The array order fixes the mapping: element i is filled from column i + 1 of row 8, so
        ' reordering it shifts every cooling input.
        Dim hladjenje() As TextBox = {TextBoxHladjenjeQsol, TextBoxHladjenjeTetaC, TextBoxHladjenjeTetaE, TextBoxHladjenjet, TextBoxHladjenjeCDD,
            TextBoxHladjenjeFl, TextBoxHladjenjeTl, TextBoxHladjenjeFv, TextBoxHladjenjeTv, TextBoxHladjenjeFm, TextBoxHladjenjeTm}
        For i As Integer = 0 To 10
            ' Invariant culture writes a point as decimal separator whatever the system culture
            ' is.
            hladjenje(i).Text = r.Rezerva1DecimalMatrix(8, i + 1).ToString(Globalization.CultureInfo.InvariantCulture)
        Next

        ' Columns 15 to 28 of row 5 map one to one, in this order, onto the properties; no text
        ' box is involved.
        With MDIParent1.PodaciNew.PodaciSistemiPomocnaEnergija
            .PropPomocnaEnergijaZaGrejanjeZaKotlove = r.Rezerva1DecimalMatrix(5, 15)
            .PropPomocnaEnergijaZaGrejanjeZaSolarniSistem = r.Rezerva1DecimalMatrix(5, 16)
            .PropPomocnaEnergijaZaGrejanjeZaMotoreToplotnePumpe = r.Rezerva1DecimalMatrix(5, 17)
            .PropPomocnaEnergijaZaGrejanjeZaPreuzimanjeDaljinskogGrejanja = r.Rezerva1DecimalMatrix(5, 18)
            .PropPomocnaEnergijaZaGrejanjeZaPumpe = r.Rezerva1DecimalMatrix(5, 19)
            .PropPomocnaEnergijaZaGrejanjeZaVentilatore = r.Rezerva1DecimalMatrix(5, 20)
            .PropPomocnaEnergijaZaGrejanjeZaVlazenje = r.Rezerva1DecimalMatrix(5, 21)
            .PropPomocnaEnergijaZaHladjenjeZaMotore = r.Rezerva1DecimalMatrix(5, 22)
            .PropPomocnaEnergijaZaHladjenjeZaPumpe = r.Rezerva1DecimalMatrix(5, 23)
            .PropPomocnaEnergijaZaHladjenjeZaVentilatore = r.Rezerva1DecimalMatrix(5, 24)
            .PropPomocnaEnergijaZaVentilaciju = r.Rezerva1DecimalMatrix(5, 25)
            .PropPomocnaEnergijaZaSTVzaGenerator = r.Rezerva1DecimalMatrix(5, 26)
            .PropPomocnaEnergijaZaSTVzaCirkulator = r.Rezerva1DecimalMatrix(5, 27)
            .PropPomocnaEnergijaEfikasnostSitema = r.Rezerva1DecimalMatrix(5, 28)
        End With
    End Sub


    ''' <summary>
    ''' The transfer runs first so that the code written afterwards holds the new row and its
    ''' recalculated columns.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        SubTransferSelected()
        SubWriteCodeOsvetljenje()
    End Sub


    Sub SubTransferSelected()
        ' The row index and every value written below are form fields set beforehand by the combo
        ' box and track bars.
        Dim RowTransfer As Integer = GridOsvetljenjeSelectedRow
        DataGridViewOsvetljenje("ColCase", RowTransfer).Value = OsvetljenjeSelectedCase
        DataGridViewOsvetljenje("ColFdCase", RowTransfer).Value = OsvetljenjeFdSelectedCase
        ' The description is looked up by case number and by FormIntro.Jezik, so it follows the
        ' language chosen at the moment of transfer.
        DataGridViewOsvetljenje("ColNamena", RowTransfer).Value = OsvetljenjeNamena(OsvetljenjeSelectedCase, FormIntro.Jezik)
        DataGridViewOsvetljenje("ColDozvoljenaSnaga", RowTransfer).Value = OsvetljenjeDozvoljenaSnaga
        DataGridViewOsvetljenje("ColInstalisanaSnaga", RowTransfer).Value = OsvetljenjeInstalisanaSnaga
        DataGridViewOsvetljenje("ColCasovaDanjuGodisnje", RowTransfer).Value = OsvetljenjeCasovaDanju
        DataGridViewOsvetljenje("ColCasovaNocuGodisnje", RowTransfer).Value = OsvetljenjeCasovaNocu
        DataGridViewOsvetljenje("ColFaktorDnevnogSvetla", RowTransfer).Value = OsvetljenjeFdVal
        DataGridViewOsvetljenje("ColFaktorOpterecenjaProstora", RowTransfer).Value = OsvetljenjeFoVal
        SubCalculateDataGridViewOsvetljenje()
    End Sub


    ''' <summary>
    ''' Recomputes each zone j = 1..ZonesMaxDef from grid row j - 1, writes derived and defaulted
    ''' cells back, then fills the totals row and the balance row. Per-zone arrays are indexed by j,
    ''' so slot 0 is never used.
    ''' </summary>
    Sub SubCalculateDataGridViewOsvetljenje()
        If OnLoadBoolean = True Then Exit Sub
        Dim rbr As Integer
        Dim z(OsvetljenjeBrojZona) As String
        Dim Povrsina(OsvetljenjeBrojZona) As Decimal
        Dim InstalisanaSnaga(OsvetljenjeBrojZona) As Decimal
        Dim CasovaDanju(OsvetljenjeBrojZona) As Integer 'm
        Dim CasovaNocu(OsvetljenjeBrojZona) As Integer 'm
        Dim FdOsvetljenje(OsvetljenjeBrojZona) As Decimal
        Dim FoOsvetljenje(OsvetljenjeBrojZona) As Decimal
        Dim MyMaxLb As Integer = 10
        Dim FconvOsvetljenje(MyMaxLb) As Decimal
        Dim EtaKO(MyMaxLb) As Decimal
        Dim WndOsvetljenje(MyMaxLb) As Decimal
        Dim WsysOsvetljenje(MyMaxLb) As Decimal
        Dim WfinOsvetljenje(MyMaxLb) As Decimal
        Dim WprimOsvetljenje(MyMaxLb) As Decimal
        Dim SpecificnaEmisijaCO2Osvetljenje(MyMaxLb) As Decimal
        Dim WCo2Osvetljenje(MyMaxLb) As Decimal

        ' The sums are form fields, reset here so that repeated calls don't accumulate.
        SumaAreaOsvetljenje = 0
        SumaWnd = 0
        SumaWsys = 0
        SumaWfin = 0
        SumaWprim = 0
        SumaWCO2 = 0
        For j As Integer = 1 To ZonesMaxDef
            rbr = j - 1
            z(j) = DataGridViewOsvetljenje("ColZona", rbr).Value
            ' Val accepts only a point as decimal separator and stops at the first character it
            ' can't use, so "0,8" reads as 0; an empty cell also reads as 0.
            Povrsina(j) = Val(DataGridViewOsvetljenje("ColPovrsina", rbr).Value)
            InstalisanaSnaga(j) = Val(DataGridViewOsvetljenje("ColInstalisanaSnaga", rbr).Value)
            ' Stored as Integer, so fractional hours are rounded to whole numbers.
            CasovaDanju(j) = Val(DataGridViewOsvetljenje("ColCasovaDanjuGodisnje", rbr).Value) 'm
            CasovaNocu(j) = Val(DataGridViewOsvetljenje("ColCasovaNocuGodisnje", rbr).Value) 'm
            FdOsvetljenje(j) = Val(DataGridViewOsvetljenje("ColFaktorDnevnogSvetla", rbr).Value)

            ' Fd must be 0 or within 0.7..1; a value outside is reported and replaced with
            ' OsvetljenjeFdVal, in the grid as well. Zero or a negative value passes both checks
            ' and then only zeroes this row's Wnd.
            If FdOsvetljenje(j) > 1 Then
                MsgBox("Fd ne moze biti veci od 1")
                FdOsvetljenje(j) = OsvetljenjeFdVal
                DataGridViewOsvetljenje("ColFaktorDnevnogSvetla", rbr).Value = OsvetljenjeFdVal
            End If
            If (FdOsvetljenje(j) < 0.7 And FdOsvetljenje(j) > 0) Then
                MsgBox("Fd ne moze biti manji od 0.7")
                FdOsvetljenje(j) = OsvetljenjeFdVal
                DataGridViewOsvetljenje("ColFaktorDnevnogSvetla", rbr).Value = OsvetljenjeFdVal

            End If
            ' Fo follows the same rule of 0 or 0.7..1, falling back to OsvetljenjeFoVal.
            FoOsvetljenje(j) = Val(DataGridViewOsvetljenje("ColFaktorOpterecenjaProstora", rbr).Value) 'm
            If FoOsvetljenje(j) > 1 Then
                MsgBox("Fo ne moze biti veci od 1")
                FoOsvetljenje(j) = OsvetljenjeFoVal
                DataGridViewOsvetljenje("ColFaktorOpterecenjaProstora", rbr).Value = OsvetljenjeFoVal

            End If
            If (FoOsvetljenje(j) < 0.7 And FoOsvetljenje(j) > 0) Then
                MsgBox("Fo ne moze biti manji od 0.7")
                FoOsvetljenje(j) = OsvetljenjeFoVal
                DataGridViewOsvetljenje("ColFaktorOpterecenjaProstora", rbr).Value = OsvetljenjeFoVal

            End If

            ' Wnd is computed only when all six inputs are positive, otherwise it is 0 and the
            ' cell is blanked. Example: P = 10, 2000 day and 500 night hours, Fd = 0.9, Fo = 0.8
            ' and area 100 give 10 × 2500 × 0.9 × 0.8 × 100 / 1000 = 1800.
            If (InstalisanaSnaga(j) > 0 And CasovaNocu(j) > 0 And CasovaDanju(j) > 0 And FdOsvetljenje(j) > 0 _
                And FoOsvetljenje(j) > 0 And Povrsina(j) > 0) Then
                'Wnd
                WndOsvetljenje(j) = InstalisanaSnaga(j) * (CasovaDanju(j) + CasovaNocu(j)) _
                    * FdOsvetljenje(j) * FoOsvetljenje(j) * Povrsina(j) / 1000
                ' Unlike the columns below, this cell gets the raw Decimal rather than a "0.00"
                ' string.
                DataGridViewOsvetljenje("ColumnOsvetljenjePotrebnaEnergija", rbr).Value = WndOsvetljenje(j)
            Else
                WndOsvetljenje(j) = 0
                DataGridViewOsvetljenje("ColumnOsvetljenjePotrebnaEnergija", rbr).Value = ""
            End If

            'faktor konverzije fconv
            FconvOsvetljenje(j) = Val(DataGridViewOsvetljenje("ColumnOsvetljenjeFaktorKonverzije", rbr).Value)
            ' An empty or non-positive factor gets a default that depends on
            ' FormIntro.PropisiSelected: 0.24 when it is 2, otherwise 0.25. The default is written
            ' back so that it shows and is saved with the code.
            If FconvOsvetljenje(j) <= 0 Then
                If FormIntro.PropisiSelected = 2 Then FconvOsvetljenje(j) = 0.24 Else FconvOsvetljenje(j) = 0.25
                DataGridViewOsvetljenje("ColumnOsvetljenjeFaktorKonverzije", rbr).Value = FconvOsvetljenje(j)
            End If
            'efikasnost sistema EtaKO
            EtaKO(j) = Val(DataGridViewOsvetljenje("ColumnOsvetljenjeEta", rbr).Value)
            ' Any value <= 0 becomes 1, so the division below never meets zero, and Eta = 1 makes
            ' Wsys zero.
            If EtaKO(j) <= 0 Then
                EtaKO(j) = 1
                DataGridViewOsvetljenje("ColumnOsvetljenjeEta", rbr).Value = EtaKO(j)

            End If

            'Wsys
            WsysOsvetljenje(j) = WndOsvetljenje(j) * (1 - EtaKO(j)) / EtaKO(j)
            ' With Wnd = 1800 and Eta = 0.8, Wsys = 1800 × 0.2 / 0.8 = 450 and Wfin = 2250; an Eta
            ' above 1 gives a negative Wsys.
            DataGridViewOsvetljenje("ColumnOsvetljenjeGubiciSistema", rbr).Value = Format(WsysOsvetljenje(j), "0.00")

            'Wfin
            WfinOsvetljenje(j) = WndOsvetljenje(j) + WsysOsvetljenje(j)
            DataGridViewOsvetljenje("ColumnOsvetljenjeFinalaEnergija", rbr).Value = Format(WfinOsvetljenje(j), "0.00")

            'Wprim
            WprimOsvetljenje(j) = WfinOsvetljenje(j) * FconvOsvetljenje(j) 'help fconv
            ' With Wfin = 2250 and fconv = 0.25, Wprim = 562.5; with the default specific emission
            ' of 0.53, CO2 below is then 562.5 × 0.53 = 298.125.
            DataGridViewOsvetljenje("ColumnOsvetljenjePrimarnaEnergija", rbr).Value = Format(WprimOsvetljenje(j), "0.00")


            'WCo2(j) 
            'specificna emisija co2
            SpecificnaEmisijaCO2Osvetljenje(j) = Val(DataGridViewOsvetljenje("ColumnOsvetljenjeSpecificnaEmisijaCO2", rbr).Value)
            ' A non-positive emission factor defaults to 0.53 and is written back like the other
            ' defaults.
            If SpecificnaEmisijaCO2Osvetljenje(j) <= 0 Then
                SpecificnaEmisijaCO2Osvetljenje(j) = 0.53
                DataGridViewOsvetljenje("ColumnOsvetljenjeSpecificnaEmisijaCO2", rbr).Value = 0.53
            End If
            WCo2Osvetljenje(j) = WprimOsvetljenje(j) * SpecificnaEmisijaCO2Osvetljenje(j)
            DataGridViewOsvetljenje("ColumnOsvetljenjeEmisijaCO2", rbr).Value = Format(WCo2Osvetljenje(j), "0.00")

            'sume
            SumaAreaOsvetljenje = SumaAreaOsvetljenje + Povrsina(j)
            ' Area is added for every row, including rows whose Wnd was zeroed, while the energy
            ' sums only grow from rows that have all six inputs.
            SumaWnd = SumaWnd + WndOsvetljenje(j)
            SumaWsys = SumaWsys + WsysOsvetljenje(j)
            SumaWfin = SumaWfin + WfinOsvetljenje(j)
            SumaWprim = SumaWprim + WprimOsvetljenje(j)
            SumaWCO2 = SumaWCO2 + WCo2Osvetljenje(j)

        Next
        ' The value shown for this grid is final energy, not primary.
        OsvetljenjeValue = SumaWfin
        TextBoxEnergijaZaOsvetljenje.Text = Format(OsvetljenjeValue, "0.00") & " kWh/a"

        'zavrsni upisi
        DataGridViewOsvetljenje("ColPovrsina", ZonesMaxDef).Value = Format(SumaAreaOsvetljenje, "0.00")
        ' Row ZonesMaxDef, just below the last zone row, holds the totals; the loop never reads it
        ' as a zone because it stops at rbr = ZonesMaxDef - 1.
        DataGridViewOsvetljenje("ColumnOsvetljenjePotrebnaEnergija", ZonesMaxDef).Value = Format(SumaWnd, "0.00")
        DataGridViewOsvetljenje("ColumnOsvetljenjeGubiciSistema", ZonesMaxDef).Value = Format(SumaWsys, "0.00")
        DataGridViewOsvetljenje("ColumnOsvetljenjeFinalaEnergija", ZonesMaxDef).Value = Format(SumaWfin, "0.00")
        DataGridViewOsvetljenje("ColumnOsvetljenjePrimarnaEnergija", ZonesMaxDef).Value = Format(SumaWprim, "0.00")
        DataGridViewOsvetljenje("ColumnOsvetljenjeEmisijaCO2", ZonesMaxDef).Value = Format(SumaWCO2, "0.00")

        'BILANS!!!
        SumaWl = OsvetljenjeValue + OsvetljenjePanicnoValue
        ' OsvetljenjePanicnoValue is added only to the sum and needed-energy columns; losses,
        ' primary energy and CO2 come from the grid alone.
        DataGridViewBilans("ColumnAutoSum", BilansRowOsvetljenje).Value = Format(SumaWl, "0.00")
        DataGridViewBilans("ColumnAutoNd", BilansRowOsvetljenje).Value = Format(SumaWnd + OsvetljenjePanicnoValue, "0.00")
        DataGridViewBilans("ColumnAutoSys", BilansRowOsvetljenje).Value = Format(SumaWsys, "0.00")
        DataGridViewBilans("ColumnAutoPrim", BilansRowOsvetljenje).Value = Format(SumaWprim, "0.00")
        DataGridViewBilans("ColumnBilansAutoCO2", BilansRowOsvetljenje).Value = Format(SumaWCO2, "0.00")

        ' The balance grid is recalculated last so that its totals include the row just written;
        ' FormE2's picture box is refreshed after that.
        SubCalculateDataGridViewBilans()
        FormE2.PictureBoxSistemi.Refresh()
    End Sub


    ''' <summary>
    ''' The row is blanked and recalculated before the code is stored, so the saved code holds the
    ''' empty row and the updated totals.
    ''' </summary>
    Private Sub ButtonDeleteSelectedOsvetljenjeRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteSelectedOsvetljenjeRow.Click
        SubDeleteOsvetljenjeSelectedRow()
        SubWriteCodeOsvetljenje()
    End Sub

    Sub SubDeleteOsvetljenjeSelectedRow()
        SubDeleteGridSelectedRow(DataGridViewOsvetljenje, GridOsvetljenjeSelectedRow)
        SubCalculateDataGridViewOsvetljenje()
    End Sub


    Sub SubDeleteVentilacijaSelectedRow()
        SubDeleteGridSelectedRow(DataGridViewVentilacija, GridVentilacijaSelRow)
        SubCalculateDataGridViewVentilacija()
    End Sub

    Sub SubDeleteFotonaponskiSelectedRow()
        SubDeleteGridSelectedRow(DataGridViewFotonaponski, GridFotonaponskiSelRow)
        SubCalculateDataGridViewFotonaponski()
    End Sub

    Sub SubDeleteSTVSelectedRow()
        SubDeleteGridSelectedRow(DataGridViewSTV, GridSTVselRow)
        SubCalculateDataGridViewSTV()
    End Sub

    ''' <summary>
    ''' Blanks columns 1 onward and keeps column 0; the row itself stays, so the row count and the
    ''' totals row position don't change. The recalculation that callers run next reads the blanks
    ''' as zero energy and writes the fconv, Eta and emission defaults back into the row.
    ''' </summary>
    Sub SubDeleteGridSelectedRow(ByVal o As Object, ByVal SelektovaniRed As Integer)
        Dim j As Integer 'kolona
        For j = 1 To o.ColumnCount - 1
            o.Item(j, SelektovaniRed).Value = ""
        Next
    End Sub

    Private Sub ButtonMoveSelectedOsvetljenjeRowUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveSelectedOsvetljenjeRowUp.Click
        SubMoveGridSelectedRow(DataGridViewOsvetljenje, GridOsvetljenjeSelectedRow, False, True)
        SubWriteCodeOsvetljenje()
    End Sub

    ''' <summary>
    ''' Swaps columns 1 onward of the selected row with a neighbour: NaGore pairs rows sel and sel -
    ''' 1, NaDole pairs sel + 1 and sel, so moving row 3 up swaps rows 3 and 2. Nothing happens when
    ''' the row is already at the edge in that direction, row 0 for up and RowCount - 1 for down.
    ''' Computed columns move with their inputs and sums don't depend on order, so no recalculation
    ''' is run.
    ''' </summary>
    Sub SubMoveGridSelectedRow(ByVal o As Object, ByVal SelektovaniRed As Integer, ByVal NaDole As Boolean, ByVal NaGore As Boolean)

        Dim RedPocetak, IzNaDole, IzNaGore As Integer

        If NaDole = False And NaGore = True Then
            RedPocetak = 0
            IzNaDole = 0
            IzNaGore = -1
        End If
        If NaDole = True And NaGore = False Then
            IzNaDole = 1
            IzNaGore = 0
            RedPocetak = o.Rowcount - 1
        End If
        ' With both flags equal neither branch runs, RedPocetak and both offsets stay 0, and any
        ' row other than 0 is swapped with itself, which changes nothing.
        If SelektovaniRed = RedPocetak Then
            Exit Sub
        End If

        Dim j As Integer 'kolona
        Dim MaxKolona As Integer = o.ColumnCount
        Dim PomocniStringArrayTjPee1(MaxKolona) As Object
        Dim PomocniStringArrayTjPee2(MaxKolona) As Object
        ' Both rows are copied out before anything is written, so the swap never overwrites a
        ' value it still needs.
        For j = 1 To o.ColumnCount - 1
            PomocniStringArrayTjPee1(j) = o.Item(j, SelektovaniRed + IzNaDole).Value
            PomocniStringArrayTjPee2(j) = o.Item(j, SelektovaniRed + IzNaGore).Value
        Next
        For j = 1 To o.ColumnCount - 1
            o.Item(j, SelektovaniRed + IzNaDole).Value = PomocniStringArrayTjPee2(j)
            o.Item(j, SelektovaniRed + IzNaGore).Value = PomocniStringArrayTjPee1(j)
        Next
    End Sub

    Private Sub ButtonMoveOsvetljenjeSelectedRowDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveOsvetljenjeSelectedRowDown.Click
        SubMoveGridSelectedRow(DataGridViewOsvetljenje, GridOsvetljenjeSelectedRow, True, False)
        SubWriteCodeOsvetljenje()
    End Sub

    Private Sub ComboBoxOsvetljenjeFd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsvetljenjeFd.SelectedIndexChanged
        ' SelectedIndex counts from 0 while cases count from 1; with no selection (-1) the case
        ' becomes 0.
        OsvetljenjeFdSelectedCase = ComboBoxOsvetljenjeFd.SelectedIndex + 1
        SubOsvetljenjeFdVal(OsvetljenjeFdSelectedCase)
    End Sub

    ''' <summary>
    ''' The label and the form field always follow the slider. Only with OsvetljenjeAutoSlide on is
    ''' the selected row updated, recalculated and saved at once; otherwise the value waits for
    ''' ButtonOK, which copies it through SubTransferSelected.
    ''' </summary>
    Private Sub TrackBarInstalisanaSnaga_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarInstalisanaSnaga.Scroll
        LabelOsvetljenjeInstalisanaSnaga.Text = TrackBarInstalisanaSnaga.Value
        OsvetljenjeInstalisanaSnaga = TrackBarInstalisanaSnaga.Value
        If OsvetljenjeAutoSlide = False Then Exit Sub
        DataGridViewOsvetljenje("ColInstalisanaSnaga", GridOsvetljenjeSelectedRow).Value = OsvetljenjeInstalisanaSnaga
        SubCalculateDataGridViewOsvetljenje()
        SubWriteCodeOsvetljenje()
    End Sub


    ''' <summary>
    ''' Same pattern as the installed-power slider, for the day hours column.
    ''' </summary>
    Private Sub TrackBarOsvetljenjeCasovaDanju_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarOsvetljenjeCasovaDanju.Scroll
        LabelOsvetljenjeCasovaDanju.Text = TrackBarOsvetljenjeCasovaDanju.Value
        OsvetljenjeCasovaDanju = TrackBarOsvetljenjeCasovaDanju.Value
        If OsvetljenjeAutoSlide = False Then Exit Sub
        DataGridViewOsvetljenje("ColCasovaDanjuGodisnje", GridOsvetljenjeSelectedRow).Value = OsvetljenjeCasovaDanju
        SubCalculateDataGridViewOsvetljenje()
        SubWriteCodeOsvetljenje()
    End Sub

    ''' <summary>
    ''' Same pattern again, for the night hours column.
    ''' </summary>
    Private Sub TrackBarOsvetljenjeCasovaNocu_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarOsvetljenjeCasovaNocu.Scroll
        LabelOsvetljenjeCasovaNocu.Text = TrackBarOsvetljenjeCasovaNocu.Value
        OsvetljenjeCasovaNocu = TrackBarOsvetljenjeCasovaNocu.Value
        If OsvetljenjeAutoSlide = False Then Exit Sub
        DataGridViewOsvetljenje("ColCasovaNocuGodisnje", GridOsvetljenjeSelectedRow).Value = OsvetljenjeCasovaNocu
        SubCalculateDataGridViewOsvetljenje()
        SubWriteCodeOsvetljenje()
    End Sub

End Class
