' Fills the derived columns of the air-exchange grid and totals them: for each row, joint length
' times piece count gives the total joint length, and that total times the permeability
' coefficient gives the product, both written back as two-decimal text.
Partial Public Class FormInputCG
    Inherits System.Windows.Forms.Form

    Public Sub SubCalcBrojIzmjenaVazduha()
        Dim UkupnaDuzinaSpojevaG As Decimal
        Dim i As Integer
        Dim KoefPropustljivostiG, LputaKG As Decimal
        LputaKG = 0
        With DataGridViewBrojIzmjenaVazduhaCG
            For i = 0 To .RowCount - 1
                ' Rows are read in order and stop at the first row with an empty label, so filled
                ' rows below it are ignored.
                If (.Item("ColumnBrojIzmjenaVazduhaOznaka", i).Value = "") Then Exit For
                ' If either the length or the count is blank, the row's total is zero; for
                ' example, 2.5 and 4 give 10.00.
                If (.Item("ColumnBrojIzmjenaVazduhaDuzinaSpojeva", i).Value <> "" And .Item("ColumnBrojIzmjenaVazduhaBrojKomada", i).Value <> "") Then
                    UkupnaDuzinaSpojevaG = .Item("ColumnBrojIzmjenaVazduhaDuzinaSpojeva", i).Value * .Item("ColumnBrojIzmjenaVazduhaBrojKomada", i).Value
                Else
                    UkupnaDuzinaSpojevaG = 0
                End If
                .Item("ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva", i).Value = Format(UkupnaDuzinaSpojevaG, "0.00")

                If (.Item("ColumnBrojIzmjenaVazduhaKoefPropustljivosti", i).Value <> "") Then
                    KoefPropustljivostiG = .Item("ColumnBrojIzmjenaVazduhaKoefPropustljivosti", i).Value
                Else
                    KoefPropustljivostiG = 0
                End If
                .Item("ColumnBrojIzmjenaVazduhaProizvod", i).Value = Format(UkupnaDuzinaSpojevaG * KoefPropustljivostiG, "0.00")

                ' The sum adds unrounded products, so it can differ slightly from the sum of the
                ' displayed values.
                LputaKG = LputaKG + UkupnaDuzinaSpojevaG * KoefPropustljivostiG
            Next
        End With
        BrojIzmjenaVazduhaCGSumaLputaK = LputaKG
        LabelSumaLputaK.Text = "Suma " & Format(LputaKG, "0.00")
    End Sub

    Private Sub LabelSumaLputaK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSumaLputaK.Click

    End Sub

    Private Sub TextBoxOpstiPodaciZoneCGcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxOpstiPodaciZoneCGcode.TextChanged

    End Sub
End Class
