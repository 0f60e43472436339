' Copies SolE into SolW for indices 1 through 365, making them match there.
Partial Module ModuleSol

    Public Sub SubSrbijaSolWmatrix()
        For i = 1 To 365
            SolW(i) = SolE(i)
        Next i
    End Sub

End Module
