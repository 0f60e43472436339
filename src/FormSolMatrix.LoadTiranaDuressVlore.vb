Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so methods of this class can handle events from these three labels and
    ''' the combo box through Handles clauses.
    ''' </summary>
    Friend WithEvents LabelSumaSolS As System.Windows.Forms.Label
    Friend WithEvents LabelSumaSolW As System.Windows.Forms.Label
    Friend WithEvents LabelSumaSolN As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSrbijaLocation As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Runs once, when the form is first loaded. It prepares what later work reads by day or by
    ''' month: the seven 31-row daily grids, the eight one-row summary grids, the four month tables
    ''' indexed 1 to 12, and the unit suffix JM. The tables are filled here rather than where they
    ''' are declared, so any code that indexes MesecEnd, MesecHalf, MesecDelilac or MesecRimski
    ''' before Load has run sees their default, unset entries.
    ''' </summary>
    Private Sub FormSolMatrix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is set before minimizing so the form minimizes inside the MDI parent rather than on
        ' its own.
        Me.MdiParent = MDIParent1
        Me.WindowState = FormWindowState.Minimized

        ' 31 rows cover the longest month. Row index Row - 1 holds day Row, so shorter months
        ' leave their trailing rows unused.
        Me.DataGridView1.RowCount = 31
        Me.DataGridViewSolH.RowCount = 31
        Me.DataGridViewSolE.RowCount = 31
        Me.DataGridViewSolS.RowCount = 31
        Me.DataGridViewSolW.RowCount = 31
        Me.DataGridViewSolN.RowCount = 31
        Me.DataGridViewTa.RowCount = 31

        ' Each result grid holds one summary row.
        Me.DataGridViewRezultat.RowCount = 1
        Me.DataGridViewRezultatSolH.RowCount = 1
        Me.DataGridViewRezultatSolE.RowCount = 1
        Me.DataGridViewRezultatSolS.RowCount = 1
        Me.DataGridViewRezultatSolW.RowCount = 1
        Me.DataGridViewRezultatSolN.RowCount = 1
        Me.DataGridViewRezultatTa.RowCount = 1
        Me.DataGridViewClimateData.RowCount = 1

        ' Each of the seven daily grids gets the same day numbers 1 to 31 in its number column,
        ' looked up by column name. The Item overload that takes a column name throws if the grid
        ' has no column of that name, so renaming one of these columns in the designer makes Load
        ' fail.
        For Row = 1 To 31
            ' Day numbers start at 1 while grid rows start at 0.
            Me.DataGridView1.Item("ColumnNum", Row - 1).Value = Row
            Me.DataGridViewSolH.Item("GridSolHColumnNum", Row - 1).Value = Row
            Me.DataGridViewSolE.Item("GridSolEColumnNum", Row - 1).Value = Row
            Me.DataGridViewSolS.Item("GridSolSColumnNum", Row - 1).Value = Row
            Me.DataGridViewSolW.Item("GridSolWColumnNum", Row - 1).Value = Row
            Me.DataGridViewSolN.Item("GridSolNColumnNum", Row - 1).Value = Row
            Me.DataGridViewTa.Item("GridTaColumnNum", Row - 1).Value = Row
        Next

        ' Paired with the row mapping above, a month with MesecEnd(4) = 30 reaches row 29 as day
        ' 30 and leaves row 30 unused in April.
        MesecEnd(1) = 31 'broj dana u mesecima 
        ' February always has 28 days here, and leap years are not covered by this table.
        MesecEnd(2) = 28
        MesecEnd(3) = 31
        MesecEnd(4) = 30
        MesecEnd(5) = 31
        MesecEnd(6) = 30
        MesecEnd(7) = 31
        MesecEnd(8) = 31
        MesecEnd(9) = 30
        MesecEnd(10) = 31
        MesecEnd(11) = 30
        MesecEnd(12) = 31


        ' Day 15 splits a 31-day month into 14 days before it and 16 after, and a 30-day month
        ' into 14 before and 15 after.
        MesecHalf(1) = 15 'sredina meseca
        ' February's middle is day 14 (28 / 2), while every other month uses day 15.
        MesecHalf(2) = 14
        MesecHalf(3) = 15
        MesecHalf(4) = 15
        MesecHalf(5) = 15
        MesecHalf(6) = 15
        MesecHalf(7) = 15
        MesecHalf(8) = 15
        MesecHalf(9) = 15
        MesecHalf(10) = 15
        MesecHalf(11) = 15
        MesecHalf(12) = 15

        ' Divisor per month. It differs from MesecEnd in January (30 against 31) and February (29
        ' against 28), so the two tables are not interchangeable.
        MesecDelilac(1) = 30
        MesecDelilac(2) = 29
        MesecDelilac(3) = 31
        MesecDelilac(4) = 30
        MesecDelilac(5) = 31
        MesecDelilac(6) = 30
        MesecDelilac(7) = 31
        MesecDelilac(8) = 31
        MesecDelilac(9) = 30
        MesecDelilac(10) = 31
        MesecDelilac(11) = 30
        MesecDelilac(12) = 31

        ' Index 0 stays empty in all four month tables, so month numbers 1 to 12 index them
        ' directly.
        MesecRimski(1) = "I"
        MesecRimski(2) = "II"
        MesecRimski(3) = "III"
        MesecRimski(4) = "IV"
        MesecRimski(5) = "V"
        MesecRimski(6) = "VI"
        MesecRimski(7) = "VII"
        MesecRimski(8) = "VIII"
        MesecRimski(9) = "IX"
        MesecRimski(10) = "X"
        MesecRimski(11) = "XI"
        MesecRimski(12) = "XII"

        ' The unit suffix follows SolDayBoolean as it stands when the form loads, so that flag
        ' must be set before the form opens for the suffix to match the data.
        If SolDayBoolean Then
            ' The leading space lets JM be appended straight after a caption or a number without
            ' adding a separator.
            JM = " [kWh/m²/day]"
        Else
            JM = " [kWh/m²/month]"
        End If
    End Sub

    ''' <summary>
    ''' Each loader writes twelve monthly values into the shared T, months 1 to 12, overwriting
    ''' whatever the previous loader left there. T has to be read before the next loader runs, and
    ''' its element 0 is never touched.
    ''' </summary>
    Public Sub SubMeteonormTiranaSolH()
        Dim Mesec As Integer
        ' Values are in calendar order, January first. The array must keep exactly 12 entries, or
        ' the loop below reads past its end.
        Dim Vrednost() As Decimal = {58D, 71D, 109D, 147D, 196D, 210D, 224D, 196D, 145D, 101D, 63D, 48D}
        ' T must have an upper bound of at least 12, because the last pass writes T(12); a smaller
        ' array throws IndexOutOfRangeException on month 12.
        For Mesec = 1 To 12
            ' Mesec - 1 maps the 1-based month onto the 0-based array, for example month 1 reads
            ' Vrednost(0) = 58.
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    ''' <summary>
    ''' Same copy loop as the SolH loader with its own twelve values; month 12, for instance, reads
    ''' Vrednost(11) = 29 into T(12).
    ''' </summary>
    Public Sub SubMeteonormTiranaSolE()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {36D, 46D, 67D, 85D, 118D, 120D, 129D, 119D, 86D, 63D, 41D, 29D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    ''' <summary>
    ''' These values stay in a narrow band, 83 to 121, and peak in October (121), so after this call
    ''' T has no summer maximum as it does after the H and E loaders.
    ''' </summary>
    Public Sub SubMeteonormTiranaSolS()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {103D, 94D, 100D, 96D, 92D, 83D, 93D, 109D, 120D, 121D, 100D, 88D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    ''' <summary>
    ''' Month 7 reads Vrednost(6) = 133, the largest of the twelve, into T(7).
    ''' </summary>
    Public Sub SubMeteonormTiranaSolW()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {43D, 48D, 65D, 96D, 111D, 126D, 133D, 115D, 91D, 70D, 47D, 43D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    ''' <summary>
    ''' After this call T(1) is 17 and T(12) is 15, replacing whatever the previous loader left in
    ''' those slots.
    ''' </summary>
    Public Sub SubMeteonormTiranaSolN()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {17D, 21D, 33D, 42D, 55D, 65D, 62D, 49D, 37D, 28D, 19D, 15D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormTiranaTa()
        Dim Mesec As Integer
        ' The D suffix makes each literal a Decimal, so fractional values such as 7.6 are held
        ' exactly rather than as binary Double approximations.
        Dim Vrednost() As Decimal = {7.6D, 8.2D, 11.8D, 15.1D, 20D, 24D, 26.1D, 25.7D, 21.3D, 17.2D, 12.5D, 8.6D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    ''' <summary>
    ''' Writes into the same T as the temperature loaders. To compare a Ta series with a Td series,
    ''' T has to be copied out between the two calls.
    ''' </summary>
    Public Sub SubMeteonormTiranaTd()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {4.7D, 3.5D, 7.6D, 12D, 16.4D, 19.3D, 20.4D, 20.1D, 16.7D, 14.8D, 10.2D, 6.5D}
        For Mesec = 1 To 12 'tacka rose
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    ''' <summary>
    ''' Same layout as the other Ta loaders, with its own values; month 8 reads Vrednost(7) = 23.5
    ''' into T(8).
    ''' </summary>
    Public Sub SubNasaTiranaTa()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {3.9D, 4.8D, 7.8D, 11.7D, 16.5D, 20.3D, 23.3D, 23.5D, 19.5D, 14.9D, 9.4D, 5D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    '********************************************** 
    ' DURRES
    '********************************************** 
    Public Sub SubMeteonormDuressSolH()
        ' The loop is identical to the Tirana loaders; month 6 reads Vrednost(5) = 217 into T(6).
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {59D, 71D, 116D, 156D, 204D, 217D, 227D, 195D, 148D, 102D, 63D, 48D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormDuressSolE()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {37D, 47D, 71D, 100D, 121D, 123D, 129D, 119D, 92D, 66D, 43D, 30D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormDuressSolS()
        Dim Mesec As Integer
        ' Month 9 reads Vrednost(8) = 125, the largest value in this array, into T(9).
        Dim Vrednost() As Decimal = {99D, 91D, 107D, 101D, 96D, 85D, 94D, 111D, 125D, 123D, 102D, 87D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormDuressSolW()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {42D, 47D, 71D, 91D, 117D, 125D, 134D, 117D, 93D, 70D, 45D, 41D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormDuressSolN()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {19D, 22D, 31D, 44D, 56D, 65D, 63D, 49D, 37D, 28D, 18D, 16D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormDuressTa()
        Dim Mesec As Integer
        ' Each value here is 0.1 above the matching value in SubMeteonormTiranaTa, for example
        ' T(1) = 7.7 against 7.6.
        Dim Vrednost() As Decimal = {7.7D, 8.3D, 11.9D, 15.2D, 20.1D, 24.1D, 26.2D, 25.8D, 21.4D, 17.3D, 12.6D, 8.7D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormDuressTd()
        Dim Mesec As Integer
        ' Month 2 writes 3.6 into T(2), below the 4.9 written to T(1). The loop copies the values
        ' as they are and makes no assumption about their order.
        Dim Vrednost() As Decimal = {4.9D, 3.6D, 7.9D, 12.2D, 16.5D, 19.5D, 20.6D, 20.3D, 16.8D, 15D, 10.4D, 6.8D}
        For Mesec = 1 To 12 'tacka rose
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubNasaDuressTa()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {3.9D, 4.8D, 7.8D, 11.7D, 16.5D, 20.3D, 23.3D, 23.5D, 19.5D, 14.9D, 9.4D, 5D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    '********************************************** 
    ' VLORE
    '********************************************** 
    Public Sub SubMeteonormVloreSolH()
        Dim Mesec As Integer
        ' Month 7 reads Vrednost(6) = 231 into T(7), the peak of this array.
        Dim Vrednost() As Decimal = {58D, 72D, 118D, 153D, 204D, 221D, 231D, 205D, 153D, 105D, 66D, 48D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormVloreSolE()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {37D, 46D, 70D, 90D, 118D, 123D, 134D, 121D, 92D, 66D, 42D, 30D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormVloreSolS()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {97D, 88D, 105D, 98D, 93D, 84D, 94D, 114D, 126D, 118D, 103D, 81D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormVloreSolW()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {40D, 49D, 74D, 99D, 116D, 131D, 136D, 121D, 96D, 68D, 47D, 37D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormVloreSolN()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {17D, 22D, 34D, 42D, 56D, 65D, 64D, 49D, 36D, 30D, 19D, 16D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormVloreTa()
        Dim Mesec As Integer
        ' January and February share 10.4, and July and August share 26.9, so after this call any
        ' comparison of T(1) with T(2), or of T(7) with T(8), sees a tie.
        Dim Vrednost() As Decimal = {10.4D, 10.4D, 12.5D, 14.9D, 19.8D, 24.1D, 26.9D, 26.9D, 22.7D, 19D, 14.9D, 11.6D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormVloreTd()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {5.4D, 4.7D, 7.4D, 10.3D, 13.7D, 16.5D, 17.9D, 18.7D, 16.4D, 14.3D, 10.4D, 7.2D}
        ' Dew point per month, like the other Td loaders.
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubNasaVloreTa()
        Dim Mesec As Integer
        ' Month 12 reads Vrednost(11) = 7.8 into T(12), overwriting the previous loader's December
        ' value.
        Dim Vrednost() As Decimal = {6.7D, 7.2D, 9.6D, 13D, 17.7D, 21.6D, 24.6D, 24.9D, 21.2D, 17.1D, 12D, 7.8D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    '********************************************** 
    ' ELBASAN
    '********************************************** 
    Public Sub SubMeteonormElbasanSolH()
        Dim Mesec As Integer
        ' Month 1 reads Vrednost(0) = 57 into T(1). The remaining months follow the same 1-based
        ' to 0-based mapping as every loader above.
        Dim Vrednost() As Decimal = {57D, 69D, 106D, 143D, 191D, 209D, 223D, 195D, 145D, 102D, 63D, 46D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormElbasanSolE()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {40D, 46D, 62D, 91D, 118D, 121D, 136D, 120D, 91D, 68D, 40D, 30D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormElbasanSolS()
        Dim Mesec As Integer
        ' Months 1, 3 and 4 all hold 92 here, so T(1), T(3) and T(4) are equal after this call.
        Dim Vrednost() As Decimal = {92D, 94D, 92D, 92D, 91D, 82D, 91D, 109D, 119D, 121D, 101D, 86D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormElbasanSolW()
        Dim Mesec As Integer
        Dim Vrednost() As Decimal = {42D, 50D, 68D, 80D, 106D, 125D, 128D, 116D, 90D, 64D, 52D, 39D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
    Public Sub SubMeteonormElbasanSolN()
        Dim Mesec As Integer
        ' T(1) = 21 ends above T(2) = 20. This is the only drop from January to February among the
        ' SolN arrays, and nothing in the loop depends on the values rising.
        Dim Vrednost() As Decimal = {21D, 20D, 32D, 42D, 56D, 66D, 63D, 48D, 36D, 27D, 19D, 15D}
        For Mesec = 1 To 12
            T(Mesec) = Vrednost(Mesec - 1)
        Next
    End Sub
End Class
