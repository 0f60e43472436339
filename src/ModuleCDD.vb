''' <summary>
''' Keeps a yearly total and twelve monthly values for one location in shared module fields, and
''' pushes them into the user interface. SubSelectLokacijeMakedonija maps a numeric ID to one
''' location sub, which overwrites CDD and CDDmatrix(1 to 12) with that location's fixed table. It
''' then copies the fields into one row of FormE5.DataGridDD and into FormSistemi. Because the
''' fields are module-level, the copy step writes whatever the last location sub stored, and any
''' other reader sees the latest selection. In every table shown, CDD equals the sum of its twelve
''' monthly entries, and several locations share identical tables.
''' </summary>
Module ModuleCDD

    ''' <summary>
    ''' Yearly total for the last selected location; it stays 0 until a location sub runs.
    ''' </summary>
    Public CDD As Integer
    ''' <summary>
    ''' Declared with upper bound 12, so the array has 13 elements. Index 0 is never written here.
    ''' Indices 1 to 12 hold the monthly values, which map to grid columns 1 to 12.
    ''' </summary>
    Public CDDmatrix(12) As Decimal


    ''' <summary>
    ''' Fills the module fields from the location matching ID, then copies them to the forms. An ID
    ''' that reaches no location call leaves CDD and CDDmatrix as the previous selection left them
    ''' (zeros if there was none), and those values are still written out.
    ''' </summary>
    Public Sub SubSelectLokacijeMakedonija(ByVal ID As Integer)

        Select Case ID

            Case 1
                Call SubBerovo()

            Case 2
                Call SubBitola()

            Case 3
                Call SubVeles()

            Case 4
                Call SubGevgelija()

            Case 5
                Call SubGostivar()

            Case 6
                Call SubDemirKapija()

            Case 7
                Call SubKicevo()

            Case 8
                Call SubKocani()

            Case 9
                Call SubKrivaPalanka()

            Case 10

            Case 11
                Call SubKumanovo()

            Case 12
                Call SubOhrid()

            Case 13
                Call SubPrilep()

            Case 14
                Call SubSkopje()

            Case 15
                Call SubOhrid()

            Case 16
                Call SubStrumica()

            Case 17
                Call SubTetovo()

            Case 18
                Call SubStip()




        End Select


        Dim J As Integer

        ' DataGridView.Item takes the column first and then the row, so month J goes to column J
        ' of row FormE5.DDredCDD. The grid therefore needs at least 13 columns, and that row must
        ' exist.
        For J = 1 To 12
            FormE5.DataGridDD.Item(J, FormE5.DDredCDD).Value = CDDmatrix(J)
        Next J

        ' Column 0 of the same row gets a label, for example "CDD=1502" after SubBitola.
        FormE5.DataGridDD.Item(0, FormE5.DDredCDD).Value = "CDD=" & CDD

        ' FormSistemi receives the total twice, as a field and as the text box text, where the
        ' Integer is converted to a string such as "1502".
        FormSistemi.HladjenjeCDD = CDD
        FormSistemi.TextBoxHladjenjeCDD.Text = CDD


    End Sub


    ''' <summary>
    ''' Every location sub sets all twelve months, zero months included, so no value from an earlier
    ''' selection survives. The entries sum to CDD: 4+32+155+271+364+367+221+81+7 = 1502.
    ''' </summary>
    Public Sub SubBitola()
        CDD = 1502
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 4
        CDDmatrix(4) = 32
        CDDmatrix(5) = 155
        CDDmatrix(6) = 271
        CDDmatrix(7) = 364
        CDDmatrix(8) = 367
        CDDmatrix(9) = 221
        CDDmatrix(10) = 81
        CDDmatrix(11) = 7
        CDDmatrix(12) = 0
    End Sub

    ''' <summary>
    ''' Same values as SubKumanovo: 4+27+137+239+324+334+189+65+5 = 1324.
    ''' </summary>
    Public Sub SubSkopje()
        CDD = 1324
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 4
        CDDmatrix(4) = 27
        CDDmatrix(5) = 137
        CDDmatrix(6) = 239
        CDDmatrix(7) = 324
        CDDmatrix(8) = 334
        CDDmatrix(9) = 189
        CDDmatrix(10) = 65
        CDDmatrix(11) = 5
        CDDmatrix(12) = 0
    End Sub

    Public Sub SubKumanovo()
        CDD = 1324
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 4
        CDDmatrix(4) = 27
        CDDmatrix(5) = 137
        CDDmatrix(6) = 239
        CDDmatrix(7) = 324
        CDDmatrix(8) = 334
        CDDmatrix(9) = 189
        CDDmatrix(10) = 65
        CDDmatrix(11) = 5
        CDDmatrix(12) = 0
    End Sub

    ''' <summary>
    ''' Sums to 1670 (9+48+183+302+390+389+245+94+10). SubGevgelija, SubDemirKapija, SubKocani,
    ''' SubStrumica and SubStip set the same table.
    ''' </summary>
    Public Sub SubBerovo()
        CDD = 1670
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 9
        CDDmatrix(4) = 48
        CDDmatrix(5) = 183
        CDDmatrix(6) = 302
        CDDmatrix(7) = 390
        CDDmatrix(8) = 389
        CDDmatrix(9) = 245
        CDDmatrix(10) = 94
        CDDmatrix(11) = 10
        CDDmatrix(12) = 0
    End Sub

    ''' <summary>
    ''' Same table as SubBitola and SubPrilep.
    ''' </summary>
    Public Sub SubVeles()
        CDD = 1502
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 4
        CDDmatrix(4) = 32
        CDDmatrix(5) = 155
        CDDmatrix(6) = 271
        CDDmatrix(7) = 364
        CDDmatrix(8) = 367
        CDDmatrix(9) = 221
        CDDmatrix(10) = 81
        CDDmatrix(11) = 7
        CDDmatrix(12) = 0
    End Sub
    Public Sub SubGevgelija()
        CDD = 1670
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 9
        CDDmatrix(4) = 48
        CDDmatrix(5) = 183
        CDDmatrix(6) = 302
        CDDmatrix(7) = 390
        CDDmatrix(8) = 389
        CDDmatrix(9) = 245
        CDDmatrix(10) = 94
        CDDmatrix(11) = 10
        CDDmatrix(12) = 0
    End Sub

    ''' <summary>
    ''' 5+36+167+277+378+385+236+96+11 = 1591. SubKicevo and SubOhrid set identical values.
    ''' </summary>
    Public Sub SubGostivar()
        CDD = 1591
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 5
        CDDmatrix(4) = 36
        CDDmatrix(5) = 167
        CDDmatrix(6) = 277
        CDDmatrix(7) = 378
        CDDmatrix(8) = 385
        CDDmatrix(9) = 236
        CDDmatrix(10) = 96
        CDDmatrix(11) = 11
        CDDmatrix(12) = 0
    End Sub
    Public Sub SubDemirKapija()
        CDD = 1670
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 9
        CDDmatrix(4) = 48
        CDDmatrix(5) = 183
        CDDmatrix(6) = 302
        CDDmatrix(7) = 390
        CDDmatrix(8) = 389
        CDDmatrix(9) = 245
        CDDmatrix(10) = 94
        CDDmatrix(11) = 10
        CDDmatrix(12) = 0
    End Sub

    Public Sub SubKicevo()
        CDD = 1591
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 5
        CDDmatrix(4) = 36
        CDDmatrix(5) = 167
        CDDmatrix(6) = 277
        CDDmatrix(7) = 378
        CDDmatrix(8) = 385
        CDDmatrix(9) = 236
        CDDmatrix(10) = 96
        CDDmatrix(11) = 11
        CDDmatrix(12) = 0
    End Sub

    Public Sub SubKocani()
        CDD = 1670
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 9
        CDDmatrix(4) = 48
        CDDmatrix(5) = 183
        CDDmatrix(6) = 302
        CDDmatrix(7) = 390
        CDDmatrix(8) = 389
        CDDmatrix(9) = 245
        CDDmatrix(10) = 94
        CDDmatrix(11) = 10
        CDDmatrix(12) = 0
    End Sub

    ''' <summary>
    ''' 5+31+144+246+328+335+194+67+5 = 1355.
    ''' </summary>
    Public Sub SubKrivaPalanka()
        CDD = 1355
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 5
        CDDmatrix(4) = 31
        CDDmatrix(5) = 144
        CDDmatrix(6) = 246
        CDDmatrix(7) = 328
        CDDmatrix(8) = 335
        CDDmatrix(9) = 194
        CDDmatrix(10) = 67
        CDDmatrix(11) = 5
        CDDmatrix(12) = 0
    End Sub

    Public Sub SubOhrid()
        CDD = 1591
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 5
        CDDmatrix(4) = 36
        CDDmatrix(5) = 167
        CDDmatrix(6) = 277
        CDDmatrix(7) = 378
        CDDmatrix(8) = 385
        CDDmatrix(9) = 236
        CDDmatrix(10) = 96
        CDDmatrix(11) = 11
        CDDmatrix(12) = 0
    End Sub

    Public Sub SubPrilep()
        CDD = 1502
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 4
        CDDmatrix(4) = 32
        CDDmatrix(5) = 155
        CDDmatrix(6) = 271
        CDDmatrix(7) = 364
        CDDmatrix(8) = 367
        CDDmatrix(9) = 221
        CDDmatrix(10) = 81
        CDDmatrix(11) = 7
        CDDmatrix(12) = 0
    End Sub


    Public Sub SubStrumica()
        CDD = 1670
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 9
        CDDmatrix(4) = 48
        CDDmatrix(5) = 183
        CDDmatrix(6) = 302
        CDDmatrix(7) = 390
        CDDmatrix(8) = 389
        CDDmatrix(9) = 245
        CDDmatrix(10) = 94
        CDDmatrix(11) = 10
        CDDmatrix(12) = 0
    End Sub


    ''' <summary>
    ''' 2+21+127+228+318+330+181+61+5 = 1273, the smallest total among these location tables.
    ''' </summary>
    Public Sub SubTetovo()
        CDD = 1273
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 2
        CDDmatrix(4) = 21
        CDDmatrix(5) = 127
        CDDmatrix(6) = 228
        CDDmatrix(7) = 318
        CDDmatrix(8) = 330
        CDDmatrix(9) = 181
        CDDmatrix(10) = 61
        CDDmatrix(11) = 5
        CDDmatrix(12) = 0
    End Sub

    Public Sub SubStip()
        CDD = 1670
        CDDmatrix(1) = 0
        CDDmatrix(2) = 0
        CDDmatrix(3) = 9
        CDDmatrix(4) = 48
        CDDmatrix(5) = 183
        CDDmatrix(6) = 302
        CDDmatrix(7) = 390
        CDDmatrix(8) = 389
        CDDmatrix(9) = 245
        CDDmatrix(10) = 94
        CDDmatrix(11) = 10
        CDDmatrix(12) = 0
    End Sub

End Module
