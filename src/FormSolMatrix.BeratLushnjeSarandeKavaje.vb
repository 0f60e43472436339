Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each loader overwrites all twelve slots of T, so only the latest call's values remain. Read
    ''' or copy T before loading the next series.
    ''' </summary>
    Sub SubNasaKamezTa()

        ' Twelve monthly values in month order; entry 0 is the first month.
        Dim tttt() As Decimal = {3.9, 4.8, 7.8, 11.7, 16.5, 20.3, 23.3, 23.5, 19.5, 14.9, 9.4, 5}

        ' The bounds 1 To 12 must match the twelve entries of tttt. A shorter array would raise
        ' IndexOutOfRangeException at tttt(k - 1), and a longer one would have its extra entries
        ' silently ignored.
        For k = 1 To 12
            ' This shifts the zero-based local array into the one-based table: T(1) gets tttt(0),
            ' here 3.9, and T(12) gets tttt(11), here 5.
            T(k) = tttt(k - 1)
        Next

    End Sub


    ''' <summary>
    ''' Each loader is named by source, then town, then series. SolH, SolE, SolS, SolW and SolN load
    ''' irradiation on horizontal, east, south, west and north facing surfaces; Ta loads outdoor air
    ''' temperature and Td dew-point temperature.
    ''' </summary>
    Sub SubMeteonormBeratSolH()

        ' The largest value, 228, is the seventh entry, so after this call T(7) holds 228 and
        ' T(12) holds 49.
        Dim tttt() As Decimal = {59, 73, 112, 145, 196, 215, 228, 203, 151, 106, 66, 49}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormBeratSolE()

        ' Every month here is below the matching SubMeteonormBeratSolH entry; the first month
        ' gives 37 against 59.
        Dim tttt() As Decimal = {37, 50, 68, 87, 118, 121, 136, 125, 93, 67, 43, 31}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormBeratSolS()

        ' Unlike the other Berat irradiation series, this one peaks at 126 in months 9 and 10 and
        ' dips to 82 in month 6, so after this call T(6) is lower than T(1), which is 99.
        Dim tttt() As Decimal = {99, 96, 101, 92, 90, 82, 92, 112, 126, 126, 102, 89}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormBeratSolW()

        ' These values stay close to the east series of the same town: month 7 gives 135 here
        ' against 136 from SubMeteonormBeratSolE.
        Dim tttt() As Decimal = {42, 50, 71, 89, 111, 122, 135, 118, 96, 68, 48, 41}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormBeratSolN()

        ' In each month this is the smallest of the five Berat irradiation series, running from 16
        ' in month 12 up to 64 in month 7.
        Dim tttt() As Decimal = {18, 21, 34, 43, 56, 63, 64, 49, 37, 28, 19, 16}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormBeratTa()

        ' Each month is above the matching SubMeteonormBeratTd entry, for example 7 against 3.8 in
        ' month 1. Both loaders write T, so keep one result before making the other call.
        Dim tttt() As Decimal = {7, 7.7, 11.3, 14.7, 19.6, 23.6, 25.7, 25.3, 20.9, 16.7, 12, 8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormBeratTd()

        ' The second entry, 2.7, is below the first, 3.8, so T(2) < T(1) after this call, while
        ' the Ta series rises from 7 to 7.7 over the same months.
        Dim tttt() As Decimal = {3.8, 2.7, 6.8, 11.1, 15.5, 18.3, 19.5, 19.2, 15.9, 13.9, 9.3, 5.8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    ''' <summary>
    ''' This has the same twelve values as SubNasaLushnjeTa, but the arrays are separate, so editing
    ''' one leaves the other unchanged.
    ''' </summary>
    Sub SubNasaBeratTa()

        ' These differ from SubMeteonormBeratTa, for example 6.7 against 7 in month 1, so the
        ' loader that runs last decides what T holds for Berat.
        Dim tttt() As Decimal = {6.7, 7.2, 9.6, 13, 17.7, 21.6, 24.6, 24.9, 21.2, 17.1, 12, 7.8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubMeteonormLushnjeSolH()

        ' These lie within a few units of the Berat horizontal values, such as 62 against 59 in
        ' month 1 and 231 against 228 in month 7. A call to the wrong town would therefore be hard
        ' to spot from T alone.
        Dim tttt() As Decimal = {62, 74, 117, 155, 205, 219, 231, 203, 153, 106, 68, 50}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubMeteonormLushnjeSolE()

        Dim tttt() As Decimal = {41, 50, 74, 90, 121, 121, 133, 122, 93, 68, 44, 34}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormLushnjeSolS()

        ' This south series peaks at 126 in month 10 and is lowest at 84 in month 6.
        Dim tttt() As Decimal = {105, 100, 107, 99, 96, 84, 95, 114, 125, 126, 106, 94}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormLushnjeSolW()

        Dim tttt() As Decimal = {43, 52, 73, 94, 116, 131, 135, 123, 93, 71, 48, 39}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormLushnjeSolN()

        Dim tttt() As Decimal = {19, 22, 33, 43, 58, 65, 64, 49, 37, 28, 20, 15}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormLushnjeTa()

        ' Month 1 here is 7.8, but SubNasaLushnjeTa gives 6.7 for the same month.
        Dim tttt() As Decimal = {7.8, 8.4, 11.9, 15.2, 20.1, 24.1, 26.2, 25.8, 21.4, 17.4, 12.7, 8.8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormLushnjeTd()

        ' As in Berat, the dew point falls from month 1 to month 2, here from 4.9 to 3.8.
        Dim tttt() As Decimal = {4.9, 3.8, 7.7, 11.9, 16.3, 19.3, 20.4, 20.2, 16.8, 14.9, 10.4, 6.7}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubNasaLushnjeTa()

        Dim tttt() As Decimal = {6.7, 7.2, 9.6, 13, 17.7, 21.6, 24.6, 24.9, 21.2, 17.1, 12, 7.8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormSarandeSolH()

        Dim tttt() As Decimal = {54, 67, 114, 150, 201, 220, 234, 208, 152, 103, 64, 46}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubMeteonormSarandeSolE()

        Dim tttt() As Decimal = {33, 43, 67, 94, 119, 125, 135, 122, 91, 66, 41, 29}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormSarandeSolS()

        ' The first month, 79, is well below Berat's 99 and Lushnje's 105. The peak, 124, falls in
        ' month 9 rather than month 10.
        Dim tttt() As Decimal = {79, 80, 100, 92, 91, 82, 93, 114, 124, 110, 93, 73}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormSarandeSolW()

        Dim tttt() As Decimal = {37, 47, 71, 88, 114, 125, 137, 124, 95, 68, 45, 32}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormSarandeSolN()

        Dim tttt() As Decimal = {18, 21, 33, 43, 56, 64, 65, 49, 37, 29, 20, 16}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormSarandeTa()

        Dim tttt() As Decimal = {8.3, 8.9, 12.2, 15.6, 20.4, 24.6, 26.8, 26.4, 21.7, 18, 13.8, 10}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormSarandeTd()

        ' This series peaks at 18.1 in month 8, not in month 7 as SubMeteonormSarandeTa does with
        ' 26.8.
        Dim tttt() As Decimal = {5, 4.2, 7.2, 10, 13.7, 16.5, 17.5, 18.1, 16.1, 14, 10.2, 6.8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubNasaSarandeTa()

        ' These match SubNasaBeratTa only in months 1, 11 and 12. For example, month 2 is 7 here
        ' against 7.2 there.
        Dim tttt() As Decimal = {6.7, 7, 9.2, 12.9, 17.8, 22.1, 25, 25.1, 21.4, 17.2, 12, 7.8}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubMeteonormKavajeSolH()

        Dim tttt() As Decimal = {62, 75, 119, 158, 208, 221, 231, 201, 153, 106, 67, 51}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormKavajeSolE()

        Dim tttt() As Decimal = {40, 51, 72, 95, 125, 124, 134, 123, 90, 69, 47, 33}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormKavajeSolS()

        ' Month 1, at 107, is higher than every month from 2 through 8. After this call T(1) is
        ' 107 and T(12) is 93.
        Dim tttt() As Decimal = {107, 97, 108, 103, 98, 86, 95, 113, 127, 127, 113, 93}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormKavajeSolW()

        Dim tttt() As Decimal = {43, 50, 75, 97, 117, 131, 134, 118, 97, 68, 47, 39}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormKavajeSolN()

        Dim tttt() As Decimal = {18, 23, 36, 42, 56, 65, 63, 49, 36, 28, 19, 16}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormKavajeTa()

        ' These match SubMeteonormLushnjeTa in months 3 to 9. Months 1, 2 and 10 to 12 are each
        ' 0.1 lower, for example 7.7 against 7.8.
        Dim tttt() As Decimal = {7.7, 8.3, 11.9, 15.2, 20.1, 24.1, 26.2, 25.8, 21.4, 17.3, 12.6, 8.7}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormKavajeTd()

        Dim tttt() As Decimal = {4.8, 3.6, 7.7, 12.1, 16.4, 19.4, 20.5, 20.2, 16.8, 14.8, 10.3, 6.6}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    ''' <summary>
    ''' This has the same twelve values as SubNasaKamezTa; an edit here does not carry over to it.
    ''' </summary>
    Sub SubNasaKavajeTa()

        Dim tttt() As Decimal = {3.9, 4.8, 7.8, 11.7, 16.5, 20.3, 23.3, 23.5, 19.5, 14.9, 9.4, 5}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
    Sub SubMeteonormPodgradecSolH()

        ' The first month, 50, is the lowest here apart from 44 in month 12; the peak is 231 in
        ' month 7.
        Dim tttt() As Decimal = {50, 71, 109, 146, 193, 217, 231, 204, 148, 100, 63, 44}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub

    Sub SubMeteonormPodgradecSolE()

        ' Month 8, at 130, stays close to the month 7 peak of 135. In the Berat, Lushnje, Sarande
        ' and Kavaje east series, month 8 falls at least 11 below the month 7 peak.
        Dim tttt() As Decimal = {35, 46, 68, 89, 119, 127, 135, 130, 90, 65, 39, 26}

        For k = 1 To 12
            T(k) = tttt(k - 1)
        Next

    End Sub
End Class
