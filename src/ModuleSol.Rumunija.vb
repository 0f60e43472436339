Partial Module ModuleSol

    ''' <summary>
    ''' The project holds no monthly horizontal radiation for Bucureşti. As its SolN
    ''' (SubLoadRumunijaBukursetSolarMatrix), SolH is taken from Bulgaria zone 1, the zone across the
    ''' Danube.
    ''' </summary>
    Public Sub SubRumunijaBukurestSolHmatrix()
        SubBugarskaZona1SolHmatrix()
    End Sub

End Module
