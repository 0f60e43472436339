' Keeps five shared, day-indexed Decimal tables in module-level arrays, with routines that either
' zero them or refill them for a chosen region. Each load routine runs five fill routines in a
' fixed sequence, and a caller selects a region by calling one load routine. The arrays are
' public, so any code reads whatever values the latest load or clear left behind. The load
' routines do not clear the tables first.
Partial Module ModuleSol
    ''' <summary>
    ''' The single As Decimal clause types all five arrays. A bound of 365 gives indices 0 through
    ''' 365, so day numbers 1 to 365 index directly (day 32 is element 32), and the clear routines
    ''' below never touch element 0.
    ''' </summary>
    Public SolH(365), SolE(365), SolS(365), SolW(365), SolN(365) As Decimal
    ''' <summary>
    ''' Resets all five tables by calling the per-table clear routines in turn. The order does not
    ''' matter, because each routine writes only to its own array.
    ''' </summary>
    Public Sub SubClearAllmatrix()
        SubClearSolHmatrix()
        SubClearSolEmatrix()
        SubClearSolSmatrix()
        SubClearSolWmatrix()
        SubClearSolNmatrix()

    End Sub
    ''' <summary>
    ''' Region loaders like this one return nothing and report no failure, so the caller can see the
    ''' effect only in the array contents.
    ''' </summary>
    Public Sub SubLoadSrbijaSolMatrix()

        SubSrbijaSolHmatrix()
        SubSrbijaSolEmatrix()
        SubSrbijaSolSmatrix()
        SubSrbijaSolWmatrix()
        SubSrbijaSolNmatrix()

    End Sub
    Public Sub SubLoadCrnaGoraPodgoricaSolMatrix()

        SubCrnaGoraPodgoricaSolHmatrix()
        SubCrnaGoraPodgoricaSolEmatrix()
        SubCrnaGoraPodgoricaSolSmatrix()
        SubCrnaGoraPodgoricaSolWmatrix()
        SubCrnaGoraPodgoricaSolNmatrix()

    End Sub
    Public Sub SubLoadCrnaGoraNiksicSolMatrix()

        SubCrnaGoraNiksicSolHMatrix()
        SubCrnaGoraNiksicSolEMatrix()
        SubCrnaGoraNiksicSolSMatrix()
        SubCrnaGoraNiksicSolWMatrix()
        SubCrnaGoraNiksicSolNMatrix()

    End Sub
    Public Sub SubLoadCrnaGoraPljevljaSolMatrix()

        SubCrnaGoraPljevljaSolHMatrix()
        SubCrnaGoraPljevljaSolEMatrix()
        SubCrnaGoraPljevljaSolSMatrix()
        SubCrnaGoraPljevljaSolWMatrix()
        SubCrnaGoraPljevljaSolNMatrix()

    End Sub
    ''' <summary>
    ''' In the Bugarska loaders, the W table is filled before the S table, unlike the Srbija and
    ''' Crna Gora loaders.
    ''' </summary>
    Public Sub SubLoadBugarskaZona1Matrix()

        SubBugarskaZona1SolHmatrix()
        SubBugarskaZona1SolEmatrix()
        SubBugarskaZona1SolWmatrix()
        SubBugarskaZona1SolSmatrix()
        SubBugarskaZona1SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona2Matrix()

        SubBugarskaZona2SolHmatrix()
        SubBugarskaZona2SolEmatrix()
        SubBugarskaZona2SolWmatrix()
        SubBugarskaZona2SolSmatrix()
        SubBugarskaZona2SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona3Matrix()

        SubBugarskaZona3SolHmatrix()
        SubBugarskaZona3SolEmatrix()
        SubBugarskaZona3SolWmatrix()
        SubBugarskaZona3SolSmatrix()
        SubBugarskaZona3SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona4Matrix()

        SubBugarskaZona4SolHmatrix()
        SubBugarskaZona4SolEmatrix()
        SubBugarskaZona4SolWmatrix()
        SubBugarskaZona4SolSmatrix()
        SubBugarskaZona4SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona5Matrix()

        SubBugarskaZona5SolHmatrix()
        SubBugarskaZona5SolEmatrix()
        SubBugarskaZona5SolWmatrix()
        SubBugarskaZona5SolSmatrix()
        SubBugarskaZona5SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona6Matrix()

        SubBugarskaZona6SolHmatrix()
        SubBugarskaZona6SolEmatrix()
        SubBugarskaZona6SolWmatrix()
        SubBugarskaZona6SolSmatrix()
        SubBugarskaZona6SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona7Matrix()

        SubBugarskaZona7SolHmatrix()
        SubBugarskaZona7SolEmatrix()
        SubBugarskaZona7SolWmatrix()
        SubBugarskaZona7SolSmatrix()
        SubBugarskaZona7SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona8Matrix()

        SubBugarskaZona8SolHmatrix()
        SubBugarskaZona8SolEmatrix()
        SubBugarskaZona8SolWmatrix()
        SubBugarskaZona8SolSmatrix()
        SubBugarskaZona8SolNmatrix()

    End Sub
    Public Sub SubLoadBugarskaZona9Matrix()

        SubBugarskaZona9SolHmatrix()
        SubBugarskaZona9SolEmatrix()
        SubBugarskaZona9SolWmatrix()
        SubBugarskaZona9SolSmatrix()
        SubBugarskaZona9SolNmatrix()

    End Sub
    Public Sub SubLoadRumunijaBukursetSolarMatrix()

        SubRumunijaBukurestSolHmatrix()
        SubRumunijaBukurestSolEmatrix()
        SubRumunijaBukurestSolWmatrix()
        SubRumunijaBukurestSolSmatrix()
        SubBugarskaZona1SolNmatrix()

    End Sub
    ''' <summary>
    ''' The loop starts at 1, not 0, so element 0 keeps its previous value. After the clear, days 1
    ''' to 365 read 0, which matches the default value a new Decimal array starts with.
    ''' </summary>
    Public Sub SubClearSolHmatrix()

        For i As Integer = 1 To 365
            SolH(i) = 0
        Next
    End Sub
    Public Sub SubClearSolEmatrix()

        For i As Integer = 1 To 365
            SolE(i) = 0
        Next
    End Sub
    Public Sub SubClearSolSmatrix()

        For i As Integer = 1 To 365
            SolS(i) = 0
        Next
    End Sub
    Public Sub SubClearSolWmatrix()

        For i As Integer = 1 To 365
            SolW(i) = 0
        Next
    End Sub
    Public Sub SubClearSolNmatrix()

        For i As Integer = 1 To 365
            SolN(i) = 0
        Next
    End Sub

End Module
