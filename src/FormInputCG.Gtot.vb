' Checks a set of glazing rows against a limit and fills two related grids on this form.
' SubCalculateGtot reads fw, fc, g and area from DataGridViewGtotCG, writes each row's product,
' averages the products weighted by area, and builds a localized conclusion from thresholds chosen
' by FormE5.FaktorZastakljenja and FormL1.CGzona. SubImportGtotData fills that grid from row 10 of
' the PodaciE3 matrices, and the import button runs import, calculation and save in that order. A
' second import copies window rows from FormProzori into DataGridViewInfiltracijaCG, and
' SubUkupnaDuzinaSpojeva then totals their joint lengths. The text handlers copy descriptions into
' row 13 of Rezerva1StringMatrix.
Imports EvdaRen.JezikNamespace

Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid row i-1 goes into array slot i, so slots run from 1 and the 51-element arrays hold at
    ''' most 50 rows. Results go to GtotCGvalue, GtotProsekCGvalue and GtotZakljucakCG, and to the
    ''' two labels.
    ''' </summary>
    Sub SubCalculateGtot()
        Dim g(50) As Decimal
        Dim fw(50) As Decimal
        Dim fc(50) As Decimal
        Dim a(50) As Decimal
        Dim GavrSuma As String
        ' Starts at 1, so after n accepted rows it equals n+1. The averaging loop runs up to this
        ' index.
        Dim Counter1 As Integer = 1
        Dim Gengl As Decimal = 0
        Dim GenglSum As Decimal = 0
        Dim i As Integer
        Dim Gupravno(50) As Decimal
        Dim SumaGupravno As Decimal = 0

        With DataGridViewGtotCG

            For i = 1 To DataGridViewGtotCG.RowCount - 1

                Dim s As String = .Item("ColumnFw", i - 1).Value

                ' The other separator is turned into DecSeparator before the implicit
                ' String-to-Decimal conversion. For example, with DecSeparator "," the text "0.75"
                ' becomes "0,75".
                If DecSeparator = "." Then
                    s = Replace(s, ",", DecSeparator)
                End If

                If DecSeparator = "," Then
                    s = Replace(s, ".", DecSeparator)
                End If

                fw(i) = s

                s = DataGridViewGtotCG.Item("ColumnFc", i - 1).Value

                If DecSeparator = "." Then
                    s = Replace(s, ",", DecSeparator)
                End If

                If DecSeparator = "," Then
                    s = Replace(s, ".", DecSeparator)
                End If

                fc(i) = s

                s = DataGridViewGtotCG.Item("ColumnG", i - 1).Value

                If DecSeparator = "." Then
                    s = Replace(s, ",", DecSeparator)
                End If

                If DecSeparator = "," Then
                    s = Replace(s, ".", DecSeparator)
                End If

                g(i) = s


                s = DataGridViewGtotCG.Item("ColumnA", i - 1).Value

                If DecSeparator = "." Then
                    s = Replace(s, ",", DecSeparator)
                End If

                If DecSeparator = "," Then
                    s = Replace(s, ".", DecSeparator)
                End If

                a(i) = s

                ' The first row with a zero fw, fc or g ends the reading. That row shows 0.00, and
                ' its area is not added to the sum.
                If fw(i) = 0 Or fc(i) = 0 Or g(i) = 0 Then
                    GtotCGvalue(i) = 0
                    DataGridViewGtotCG.Item("ColumnGtot", i - 1).Value = Format(GtotCGvalue(i), "0.00")
                    Exit For
                Else
                    ' Example: fw 1, fc 0.5 and g 0.6 give 0.3.
                    GtotCGvalue(i) = fw(i) * fc(i) * g(i)
                    DataGridViewGtotCG.Item("ColumnGtot", i - 1).Value = Format(GtotCGvalue(i), "0.00")
                    SumaGupravno = SumaGupravno + a(i)
                    Counter1 = Counter1 + 1
                End If

            Next

            ' With no accepted row, or with all areas zero, the average stays 0 and no division by
            ' zero occurs.
            If SumaGupravno > 0 Then
                For i = 1 To Counter1
                    ' Example: products 0.3 and 0.6 with areas 2 and 1 give 0.3*2/3 + 0.6*1/3 =
                    ' 0.4. A stopping row was set to zero, so it adds nothing.
                    Gupravno(i) = (GtotCGvalue(i) * a(i)) / SumaGupravno
                    GenglSum = GenglSum + Gupravno(i)
                Next
            End If

            ' The average is rounded to three decimals here, and the comparisons below use this
            ' rounded value.
            GtotProsekCGvalue = Format(GenglSum, "0.000")
            LabelGtotProsek.Text = "g.tot.avr = " & GtotProsekCGvalue

            GavrSuma = ""

            ' Below a FaktorZastakljenja of 0.4, the average times that factor is tested.
            ' Otherwise the average alone is tested, against a limit chosen by CGzona.
            If FormE5.FaktorZastakljenja < 0.4 Then
                If FormL1.CGzona = 1 Then
                    ' Zone 1 passes only when the product is strictly below 0.2.
                    If GtotProsekCGvalue * FormE5.FaktorZastakljenja < 0.2 Then
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot * fw = " & Format(GtotProsekCGvalue * FormE5.FaktorZastakljenja, "0.000") & " < 0.2 ; " & ModuleJezik.Zadovoljava(FormIntro.Jezik)

                    Else
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot * fw = " & Format(GtotProsekCGvalue * FormE5.FaktorZastakljenja, "0.000") & " >= 0.2 ; " & ModuleJezik.NeZadovoljava(FormIntro.Jezik)
                    End If

                Else
                    ' Any other zone passes when the product is at most 0.25.
                    If GtotProsekCGvalue * FormE5.FaktorZastakljenja <= 0.25 Then
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot * fw = " & Format(GtotProsekCGvalue * FormE5.FaktorZastakljenja, "0.000") & " < 0.25 ; " & ModuleJezik.Zadovoljava(FormIntro.Jezik)
                    Else
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot * fw = " & Format(GtotProsekCGvalue * FormE5.FaktorZastakljenja, "0.000") & " >= 0.25 ; " & ModuleJezik.NeZadovoljava(FormIntro.Jezik)
                    End If
                End If
            Else
                If FormL1.CGzona = 1 Then
                    ' Example: an average of 0.400 with the factor at 0.4 or more in zone 1 gives
                    ' the ModuleJezik.Zadovoljava text.
                    If GtotProsekCGvalue <= 0.5 Then
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot = " & GtotProsekCGvalue & " <= 0.5 ; " & ModuleJezik.Zadovoljava(FormIntro.Jezik)
                    Else
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot = " & GtotProsekCGvalue & " > 0.5 ; " & ModuleJezik.NeZadovoljava(FormIntro.Jezik)
                    End If

                Else
                    If GtotProsekCGvalue <= 0.6 Then
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot = " & GtotProsekCGvalue & " <= 0.6 ; " & ModuleJezik.Zadovoljava(FormIntro.Jezik)

                    Else
                        GtotZakljucakCG = ModuleJezik.Rezultat(FormIntro.Jezik) & ": g.tot = " & GtotProsekCGvalue & " > 0.6 ; " & ModuleJezik.NeZadovoljava(FormIntro.Jezik)
                    End If
                End If

            End If

        End With

        LabelGtotZakljucak.Text = GtotZakljucakCG

    End Sub
    ''' <summary>
    ''' The import fills the grid that the calculation reads, and the save runs after the Gtot
    ''' column has been written. SubSaveGrid gets row 13 and column 25.
    ''' </summary>
    Private Sub ButtonImportGtotData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportGtotData.Click
        Call SubImportGtotData()
        Call SubCalculateGtot()
        Call SubSaveGrid(DataGridViewGtotCG, TextBoxGtotCGcode, GtotCGcode, 13, 25)

    End Sub

    Sub SubImportGtotData()

        Dim GOpis(50) As String
        Dim a(50) As String
        Dim factorG(50) As Decimal
        Dim Counter2 As Integer = 0
        Dim IDGupravno(50) As String
        Dim RowCounter As Integer = 10
        Dim OpisTemp As String = ""

        ' Clears slots 0 to 49 so that values from an earlier import cannot reach the grid.
        For i = 0 To 49

            GtotCGvalue(i) = 0
            FcCGvalue(i) = 0
            FwCGvalue(50) = 0
            GupravnoCGvalue(50) = 0
            GOpis(i) = ""
            factorG(i) = 0
            ' The array a is of type String, so this stores "0", and that text is what the grid
            ' receives.
            a(i) = 0

        Next

        ' Every value is read from row 10 of the PodaciE3 matrices.
        RowCounter = 10

        OpisTemp = ModuleJezik.ProzoriIbalkonskaVrata(FormIntro.Jezik)

        ' Matrix columns 1 to 49 map to array slots 1 to 49. The first column with an empty ID
        ' ends the import.
        For i = 1 To 49

            GOpis(i) = MDIParent1.PodaciAll.PodaciE3.IDMatrix(RowCounter, i)

            If GOpis(i) = "" Then Exit For

            factorG(i) = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(RowCounter, i)
            a(i) = MDIParent1.PodaciAll.PodaciE3.AMatrix(RowCounter, i)
            ' Every imported row gets the same localized ProzoriIbalkonskaVrata text as its
            ' description.
            IDGupravno(i) = OpisTemp


            Counter2 = Counter2 + 1

        Next

        ' Rows are written up to Counter2 + 1, the last with a zero g and area, so the calculation
        ' stops there. With no imported entry, only the first row is written, with a zero g and
        ' area, and the calculation stops at its first row.
        For i = 1 To DataGridViewGtotCG.RowCount - 1

            DataGridViewGtotCG.Item("ColumnG", i - 1).Value = factorG(i)
            DataGridViewGtotCG.Item("ColumnID", i - 1).Value = GOpis(i)
            DataGridViewGtotCG.Item("ColumnA", i - 1).Value = a(i)
            DataGridViewGtotCG.Item("ColumnOpis", i - 1).Value = IDGupravno(i)

            ' fw and fc come from single PodaciE3 values, so every written row gets the same two
            ' factors.
            FwCGvalue(i) = MDIParent1.PodaciAll.PodaciE3.FactorNeupravno
            DataGridViewGtotCG.Item("ColumnFw", i - 1).Value = FwCGvalue(i)

            FcCGvalue(i) = MDIParent1.PodaciAll.PodaciE3.FactorZastite
            DataGridViewGtotCG.Item("ColumnFc", i - 1).Value = FcCGvalue(i)

            If i = Counter2 + 1 Then Exit For

        Next

    End Sub

    Private Sub TextBoxKoefTransmisionihGubitakaCgOpis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKoefTransmisionihGubitakaCgOpis.TextChanged
        ' While OnLoadBoolean is True, the text is not copied, so only later edits reach cell (13,
        ' 28).
        If OnLoadBoolean = False Then
            KoefTransmisionihGubitakaCgOpis = sender.text
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 28) = KoefTransmisionihGubitakaCgOpis
        End If
    End Sub

    Private Sub TextBoxZahtjeviZaZastituOdSuncaCgOpis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxZahtjeviZaZastituOdSuncaCgOpis.TextChanged

        If OnLoadBoolean = False Then
            ZahtjeviZaZastituOdSuncaCgOpis = sender.text
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 30) = ZahtjeviZaZastituOdSuncaCgOpis
        End If

    End Sub

    ''' <summary>
    ''' Totals are computed from the length and count that the import has just written.
    ''' </summary>
    Private Sub ButtonImportDataFromProzori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportDataFromProzori.Click

        Call SubImportDataFromProzori()

        Call SubUkupnaDuzinaSpojeva()

    End Sub

    Sub SubImportDataFromProzori()

        ' Any runtime error during the copy jumps to the handler, which reports Err.Number in a
        ' message box.
        On Error GoTo Err_SubImportDataFromProzori
        FormProzori.Show()

        For i = 0 To FormProzori.DataGridView1.RowCount - 1

            ' Val gives 0 for an empty or non-numeric type, so copying stops at the first such
            ' row.
            If Val(FormProzori.DataGridView1.Item("ColumnTipProzora", i).Value) = 0 Then Exit For

            ' Row i of FormProzori is copied to row i of the infiltration grid, so the two grids
            ' keep the same row order.
            DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaOznaka", i).Value = FormProzori.DataGridView1.Item("ColumnOznakaSpecifikacije", i).Value
            DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaBrojKomada", i).Value = FormProzori.DataGridView1.Item("ColumnBrojKomada", i).Value
            ' Val reads only a period as the decimal point, so a comma is turned into a period
            ' first and "1,5" is stored as 1.5.
            DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaDuzinaSpojeva", i).Value = Val(Replace(CStr(FormProzori.DataGridView1.Item("ColumnDuzinaFuga", i).Value), ",", "."))

            DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaKlasaSpojeva", i).Value = FormProzori.DataGridView1.Item("ColumnKlasaSpojeva", i).Value
            DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaKoeficijenatPropustljivosti", i).Value = FormProzori.DataGridView1.Item("ColumnKoefPropustljivosti", i).Value

        Next

        FormProzori.Hide()

        Exit Sub

Err_SubImportDataFromProzori:

        MsgBox("ErrorSubImportDataFromProzori   " & Err.Number)

    End Sub

    ''' <summary>
    ''' Writes each row's joint length times piece count, with two decimals, until the first row
    ''' with an empty label.
    ''' </summary>
    Sub SubUkupnaDuzinaSpojeva()

        Dim duzinaSpojeva As Decimal

        With DataGridViewInfiltracijaCG

            For i = 0 To DataGridViewInfiltracijaCG.RowCount - 1

                ' An empty label ends the whole routine, so the rows after it are not
                ' recalculated.
                If .Item("ColumnInfiltracijaOznaka", i).Value = "" Then Exit Sub
                ' Example: a length of 4.2 with 3 pieces gives "12.60".
                duzinaSpojeva = Val(DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaDuzinaSpojeva", i).Value) * Val(DataGridViewInfiltracijaCG.Item("ColumnInfiltracijaBrojKomada", i).Value)
                .Item("ColumnInfiltracijaUkupnaDuzinaSpojeva", i).Value = Format(duzinaSpojeva, "0.00")

            Next

        End With

    End Sub

    Private Sub TextBoxBrojIzmjenaVazduhaCgOpis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBrojIzmjenaVazduhaCgOpis.TextChanged
        If OnLoadBoolean = False Then
            BrojIzmjenaVazduhaCGopis = sender.text
            MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 34) = BrojIzmjenaVazduhaCGopis
        End If
    End Sub

    Private Sub TextBoxInfiltracijaCGcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxInfiltracijaCGcode.TextChanged

    End Sub

    Private Sub TextBoxGtotCGcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGtotCGcode.TextChanged

    End Sub

    Private Sub DataGridViewBrojIzmjenaVazduhaCG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBrojIzmjenaVazduhaCG.CellContentClick

    End Sub

    Private Sub DataGridViewBrojIzmjenaVazduhaCG_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewBrojIzmjenaVazduhaCG.CellMouseClick


        ' Saves with the same row 13 and column 33 as the KeyUp handler, so both events write to
        ' one storage slot.
        Call SubSaveGrid(DataGridViewBrojIzmjenaVazduhaCG, TextBoxBrojIzmjenaVazduhaCGcode, BrojIzmjenaVazduhaCGcode, 13, 33)
    End Sub

    Private Sub DataGridViewBrojIzmjenaVazduhaCG_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewBrojIzmjenaVazduhaCG.KeyUp
        Call SubCalcBrojIzmjenaVazduha()
        ' The recalculation runs before the save on every key release.
        Call SubSaveGrid(DataGridViewBrojIzmjenaVazduhaCG, TextBoxBrojIzmjenaVazduhaCGcode, BrojIzmjenaVazduhaCGcode, 13, 33)

    End Sub

    Private Sub TextBoxProstorija_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxProstorija.TextChanged

        ' This handler has no OnLoadBoolean check, so it writes to cell (13, 35) whenever the text
        ' changes.
        BrojIzmjenaVazduhaCGprostorija = TextBoxProstorija.Text
        MDIParent1.PodaciAll.PodaciE3.Rezerva1StringMatrix(13, 35) = BrojIzmjenaVazduhaCGprostorija

    End Sub

End Class
