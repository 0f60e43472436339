Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Sub overwrites slots 1 to 12 in place, so a caller has to read or copy T before calling
    ''' the next one; loading two series back to back leaves only the second. Slot 0 and any slots
    ''' above 12 keep whatever they held before.
    ''' </summary>
    Public Sub SubMeteonormElbasanTa()
        ' N is only an index; since it is declared outside the For, it still holds 13 once the
        ' loop ends, but nothing reads it after that.
        Dim N As Integer
        ' The list is zero-based while T is one-based: TemperaturenList(0) = 0.9 goes to T(1) and
        ' TemperaturenList(11) = 2.6 goes to T(12). The D suffix keeps the literals Decimal, so a
        ' value such as 0.9 is stored exactly rather than as a binary floating-point
        ' approximation.
        Dim TemperaturenList() As Decimal = {0.9D, 2.1D, 6.2D, 10.2D, 15.2D, 18.9D, 21.3D, 20.9D, 16.1D, 11.9D, 6.6D, 2.6D}
        ' The bound of 12 must match the list length. A shorter list would throw
        ' IndexOutOfRangeException at N - 1, and a longer one would have its extra entries
        ' ignored.
        For N = 1 To 12
            ' Writing T(12) needs T to reach index 12. A smaller array throws
            ' IndexOutOfRangeException here after the lower slots have already been overwritten,
            ' which leaves T half loaded with this series and half with the previous one.
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    ''' <summary>
    ''' This series goes below zero in some months (-1.8 in slots 1 and 2), so code reading T cannot
    ''' assume non-negative values.
    ''' </summary>
    Public Sub SubMeteonormElbasanTd()
        Dim N As Integer
        ' Slot 12 (-0.1) is also below zero, so three of the twelve months loaded here are
        ' negative, not just the first two.
        Dim TemperaturenList() As Decimal = {-1.8D, -1.8D, 1.6D, 5.1D, 9.8D, 12.5D, 13.9D, 13.5D, 10.8D, 7.9D, 3.7D, -0.1D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    ''' <summary>
    ''' Same place and quantity as SubMeteonormElbasanTa but with different numbers: slot 1 gets
    ''' -0.4 here against 0.9 there. Whichever of the two runs last decides what T holds, and the
    ''' two sources are never averaged or merged.
    ''' </summary>
    Public Sub SubNasaElbasanTa()
        Dim N As Integer
        ' 5D has scale 0, while 5.0D would have scale 1. The two compare equal, but ToString gives
        ' "5" for this value, so slot 3 prints without a decimal digit unless the caller supplies
        ' a format.
        Dim TemperaturenList() As Decimal = {-0.4D, 1.1D, 5D, 9.9D, 15.4D, 19.6D, 22.5D, 22.5D, 17.7D, 12.1D, 5.7D, 0.7D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    ''' <summary>
    ''' These whole-number series land in the same Decimal array as the temperature series. Nothing
    ''' in T records which series was loaded last, so only the caller knows how to read the values.
    ''' </summary>
    Public Sub SubMeteonormSkoderSolH()
        Dim N As Integer
        ' The peak is slot 7 (217) and the low is slot 12 (44), close to a fivefold spread. Code
        ' that scales or plots T should allow for that range, which is wider than any temperature
        ' series here.
        Dim SolEinstrahlungenList() As Decimal = {52D, 63D, 100D, 145D, 189D, 203D, 217D, 184D, 137D, 92D, 56D, 44D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormSkoderSolE()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {40D, 46D, 61D, 88D, 122D, 121D, 129D, 113D, 86D, 60D, 35D, 29D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormSkoderSolS()
        Dim N As Integer
        ' Unlike the H series, this one is nearly flat and dips in mid-year: slot 6 holds 82 and
        ' slot 9 holds 115. A caller looking for the largest month therefore cannot assume it is
        ' slot 7.
        Dim SolEinstrahlungenList() As Decimal = {102D, 82D, 89D, 94D, 90D, 82D, 92D, 103D, 115D, 105D, 89D, 83D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormSkoderSolW()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {44D, 48D, 61D, 91D, 103D, 120D, 127D, 110D, 84D, 63D, 43D, 41D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormSkoderSolN()
        Dim N As Integer
        ' This is the lowest of the Skoder Sol series loaded here, running from 17 in slot 12 to
        ' 65 in slot 6.
        Dim SolEinstrahlungenList() As Decimal = {22D, 26D, 33D, 42D, 56D, 65D, 63D, 47D, 37D, 27D, 18D, 17D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormSkoderTa()
        Dim N As Integer
        ' 12D lands in slot 10 with scale 0, which has the same formatting effect as 5D in
        ' SubNasaElbasanTa.
        Dim TemperaturenList() As Decimal = {1.5D, 2.4D, 5.8D, 10.7D, 15.6D, 19.5D, 22.4D, 21.8D, 16.3D, 12D, 7D, 3.1D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormSkoderTd()
        Dim N As Integer
        ' Four slots go below zero (1, 2, 3 and 12), and slot 2 (-3.6) is lower than slot 1
        ' (-3.5), so the minimum of this series is not in slot 1.
        Dim TemperaturenList() As Decimal = {-3.5D, -3.6D, -0.2D, 4.2D, 8.7D, 12D, 12.7D, 12.4D, 9.4D, 7.1D, 2.5D, -1.5D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubNasaSkoderTa()
        Dim N As Integer
        ' Calling this after SubMeteonormSkoderTa replaces, for example, slot 1's 1.5 with 0.2.
        ' Nothing is kept from the earlier load.
        Dim TemperaturenList() As Decimal = {0.2D, 1.4D, 5.1D, 9.3D, 14.3D, 18.2D, 21D, 21.2D, 16.6D, 11.7D, 5.9D, 1.3D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaSolH()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {51D, 71D, 112D, 149D, 194D, 217D, 225D, 206D, 151D, 104D, 64D, 46D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaSolE()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {34D, 48D, 73D, 87D, 115D, 121D, 131D, 126D, 93D, 66D, 41D, 31D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaSolS()
        Dim N As Integer
        ' Slot 9 (123) is the peak and slot 6 (82) the low, the same shape as the Skoder S series.
        Dim SolEinstrahlungenList() As Decimal = {80D, 96D, 98D, 92D, 90D, 82D, 90D, 113D, 123D, 116D, 99D, 85D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaSolW()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {41D, 48D, 65D, 100D, 111D, 127D, 133D, 125D, 92D, 68D, 50D, 41D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaSolN()
        Dim N As Integer
        ' Repeated values are allowed: 20 is written to slots 1, 2 and 11. Nothing here checks the
        ' values for uniqueness or order.
        Dim SolEinstrahlungenList() As Decimal = {20D, 20D, 33D, 42D, 55D, 64D, 63D, 49D, 35D, 28D, 20D, 16D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaTa()
        Dim N As Integer
        Dim TemperaturenList() As Decimal = {1.4D, 2.6D, 6.7D, 10.7D, 16.1D, 20D, 22.6D, 22.2D, 16.9D, 12.6D, 7.1D, 2.9D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKorcaTd()
        Dim N As Integer
        ' Slot 8 (13.3) is higher than slot 7 (12.7), so this series does not peak in slot 7. Its
        ' negative values fall in slots 1, 2 and 12.
        Dim TemperaturenList() As Decimal = {-1.8D, -2.1D, 1.1D, 4.7D, 9.3D, 12.3D, 12.7D, 13.3D, 10.6D, 8D, 3.5D, -0.2D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubNasaKorcaTa()
        Dim N As Integer
        Dim TemperaturenList() As Decimal = {2.6D, 3.5D, 6.7D, 11.2D, 16.9D, 21.1D, 24.3D, 24.1D, 19.6D, 14.4D, 8.4D, 3.7D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierSolH()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {61D, 75D, 119D, 156D, 207D, 223D, 233D, 205D, 155D, 107D, 67D, 50D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierSolE()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {39D, 51D, 71D, 95D, 123D, 123D, 134D, 123D, 92D, 70D, 46D, 31D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierSolS()
        Dim N As Integer
        ' Values stay between 86 (slot 6) and 127 (slot 9), so the mid-year dip seen in the other
        ' S series appears here too.
        Dim SolEinstrahlungenList() As Decimal = {103D, 96D, 111D, 100D, 96D, 86D, 94D, 114D, 127D, 125D, 107D, 91D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierSolW()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {44D, 49D, 73D, 93D, 117D, 133D, 136D, 123D, 96D, 70D, 48D, 40D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierSolN()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {19D, 22D, 34D, 43D, 57D, 66D, 63D, 49D, 36D, 28D, 20D, 16D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierTa()
        Dim N As Integer
        ' Every value here is positive, from 8.1 in slot 1 up to 26.3 in slot 7. Loading this
        ' series never puts a negative number in T.
        Dim TemperaturenList() As Decimal = {8.1D, 8.6D, 12D, 15.1D, 20D, 24D, 26.3D, 25.9D, 21.5D, 17.5D, 12.9D, 9.1D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormFierTd()
        Dim N As Integer
        ' Slot 1 gets 5 with scale 0, but slot 2 holds 3.9, so the series dips after the first
        ' month instead of climbing from it.
        Dim TemperaturenList() As Decimal = {5D, 3.9D, 7.7D, 11.7D, 16.1D, 18.9D, 20.3D, 20.2D, 16.8D, 14.8D, 10.3D, 6.7D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubNasaFierTa()
        Dim N As Integer
        Dim TemperaturenList() As Decimal = {6.7D, 7.2D, 9.6D, 13D, 17.7D, 21.6D, 24.6D, 24.9D, 21.2D, 17.1D, 12D, 7.8D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezSolH()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {58D, 70D, 109D, 148D, 197D, 209D, 224D, 196D, 145D, 100D, 63D, 48D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezSolE()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {36D, 46D, 69D, 93D, 119D, 119D, 128D, 120D, 87D, 63D, 42D, 30D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezSolS()
        Dim N As Integer
        ' Slot 10 (120) is the highest value here, one slot later than the peak of the other S
        ' series in this file, where slot 9 holds the maximum.
        Dim SolEinstrahlungenList() As Decimal = {103D, 93D, 100D, 97D, 93D, 83D, 94D, 112D, 117D, 120D, 97D, 83D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezSolW()
        Dim N As Integer
        Dim SolEinstrahlungenList() As Decimal = {43D, 48D, 66D, 91D, 107D, 124D, 134D, 114D, 90D, 68D, 46D, 37D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezSolN()
        Dim N As Integer
        ' 63 goes to both slot 6 and slot 7, so a search for the single largest month finds a tie
        ' and returns whichever slot its comparison favours.
        Dim SolEinstrahlungenList() As Decimal = {17D, 21D, 33D, 42D, 56D, 63D, 63D, 49D, 36D, 27D, 20D, 16D}
        For N = 1 To 12
            T(N) = SolEinstrahlungenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezTa()
        Dim N As Integer
        Dim TemperaturenList() As Decimal = {7.6D, 8.2D, 11.8D, 15.1D, 20D, 24D, 26.1D, 25.7D, 21.3D, 17.2D, 12.5D, 8.6D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub

    Public Sub SubMeteonormKamezTd()
        Dim N As Integer
        ' Every value in this series is positive. The lowest is 3.6 in slot 2, which sits below
        ' slot 1's 4.8, the same early dip as in the Fier series.
        Dim TemperaturenList() As Decimal = {4.8D, 3.6D, 7.8D, 12.1D, 16.5D, 19.4D, 20.5D, 20.2D, 16.8D, 14.9D, 10.3D, 6.6D}
        For N = 1 To 12
            T(N) = TemperaturenList(N - 1)
        Next
    End Sub
End Class
