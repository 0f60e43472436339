Partial Public Class FormSolMatrix
    Inherits Form
    ''' <summary>
    ''' Each loader overwrites all twelve months of T, so T only ever holds the series loaded last.
    ''' A caller that needs two series at the same time, such as air and dew-point temperature, must
    ''' copy T out between calls.
    ''' </summary>
    Public Sub SubMeteonormPodgradecSolS()
        Dim I As Integer
        Dim X() As Decimal
        ' X is a zero-based table of exactly twelve entries, the first being month 1. Each call
        ' builds a fresh array, so no loader shares its table with another, and editing one table
        ' cannot change the others.
        X = New Decimal() {82, 90, 99, 90, 89, 83, 93, 112, 119, 116, 100, 75}
        ' The loop starts at 1, so T(1) holds month 1 and T(12) holds month 12. T therefore needs
        ' an upper bound of at least 12. Any T(0) slot is never written by these loaders.
        For I = 1 To 12
            ' Subtracting one maps the one-based month onto the zero-based table. For I = 1 this
            ' reads X(0), so T(1) becomes 82; for I = 12 it reads X(11), so T(12) becomes 75. If a
            ' table had fewer than twelve values, X(I - 1) would throw IndexOutOfRangeException
            ' partway through the loop. T would then hold new values for the early months and old
            ' values for the rest.
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormPodgradecSolW()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {37, 50, 69, 93, 104, 128, 132, 118, 90, 67, 49, 40}
        For I = 1 To 12
            ' The sub returns nothing, and its result is visible only through T. A caller that
            ' reads T before calling it sees whatever the previous loader left there.
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormPodgradecSolN()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {19, 21, 33, 42, 55, 66, 63, 49, 36, 28, 19, 16}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormPodgradecTa()
        Dim I As Integer
        Dim X() As Decimal
        ' T is Decimal, so fractional temperatures such as 18.7 are kept as fractions rather than
        ' being cut to whole numbers.
        X = New Decimal() {1, 2, 6, 10, 15, 18.7, 21, 20.7, 15.9, 11.8, 6.5, 2.7}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormPodgradecTd()
        Dim I As Integer
        Dim X() As Decimal
        ' Dew-point series can contain values below zero, here -1.7 and -1.8. Nothing in the
        ' loader clamps them, so code reading T must accept negative months.
        X = New Decimal() {-1.7, -1.8, 1.4, 5.1, 9.8, 12.4, 13.7, 13.6, 10.8, 8.1, 3.5, 0.1}
        For I = 1 To 12
            ' Month 1 comes from X(0), so T(1) = -1.7 and T(2) = -1.8 are the only values below
            ' zero. From month 3 onward every value is positive.
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubNasaPodgradecTa()
        Dim I As Integer
        Dim X() As Decimal
        ' This writes the same twelve slots as SubMeteonormPodgradecTa, so calling it afterwards
        ' replaces every month. For example, T(7) goes from 21 to 24.3.
        X = New Decimal() {2.6, 3.5, 6.7, 11.2, 16.9, 21.2, 24.3, 24.1, 19.6, 14.4, 8.4, 3.7}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterSolH()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {51, 64, 105, 147, 198, 218, 237, 210, 149, 105, 64, 46}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterSolE()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {32, 38, 65, 91, 121, 119, 135, 127, 90, 66, 43, 29}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterSolS()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {77, 72, 88, 90, 89, 79, 91, 114, 121, 124, 96, 78}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterSolW()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {40, 44, 62, 87, 109, 130, 137, 125, 94, 69, 44, 38}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterSolN()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {19, 23, 34, 41, 54, 64, 61, 49, 36, 28, 20, 16}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterTa()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {2.6, 4, 8.3, 12.4, 18.1, 22.5, 25.5, 25, 19.1, 14.4, 8.5, 3.8}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormGjirokasterTd()
        Dim I As Integer
        Dim X() As Decimal
        ' January and February are both -1.3, so a search of T for its lowest month finds a tie
        ' between T(1) and T(2).
        X = New Decimal() {-1.3, -1.3, 1.5, 5.1, 10, 12, 13.1, 13.8, 11.5, 8.8, 3.8, 0.4}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubNasaGjirokasterTa()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {2.6, 3.5, 6.7, 11.2, 16.9, 21.2, 24.3, 24.1, 19.6, 14.4, 8.4, 3.7}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaSolH()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {60, 71, 113, 148, 199, 215, 229, 203, 151, 105, 65, 48}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaSolE()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {37, 45, 71, 90, 120, 122, 132, 122, 91, 65, 44, 32}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaSolS()
        Dim I As Integer
        Dim X() As Decimal
        ' The highest value is T(9) = 126. In SubMeteonormKucovaSolW the highest is T(7) = 134, so
        ' code must not assume every series peaks at the same month index.
        X = New Decimal() {103, 94, 101, 94, 93, 84, 94, 114, 126, 124, 108, 82}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaSolW()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {44, 51, 65, 89, 109, 124, 134, 120, 96, 71, 49, 38}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaSolN()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {17, 21, 33, 43, 57, 65, 64, 49, 37, 28, 19, 17}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaTa()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {7.8, 8.4, 11.9, 15.1, 20.1, 24.1, 26.2, 25.8, 21.4, 17.4, 12.7, 8.9}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubMeteonormKucovaTd()
        Dim I As Integer
        Dim X() As Decimal
        ' Unlike the other dew-point tables here, every month is above zero. The lowest is T(2) =
        ' 3.7, not T(1), so code must not take the first month as the minimum.
        X = New Decimal() {4.8, 3.7, 7.6, 11.8, 16.2, 19, 20.2, 20.1, 16.6, 14.7, 10.2, 6.7}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubNasaKucovaTa()
        Dim I As Integer
        Dim X() As Decimal
        ' Calling this after SubMeteonormKucovaTa overwrites all twelve months. For example, T(1)
        ' drops from 7.8 to 6.7 and T(8) rises from 25.8 to 24.9.
        X = New Decimal() {6.7, 7.2, 9.6, 13, 17.7, 21.6, 24.6, 24.9, 21.2, 17.1, 12, 7.8}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    ''' <summary>
    ''' This series and the others for this zone carry one decimal place, unlike the whole-number
    ''' irradiation series above. All of them fill the same twelve slots of T in the same month
    ''' order.
    ''' </summary>
    Public Sub SubBugarskaZona9SolH()
        Dim I As Integer
        Dim X() As Decimal
        ' Because T is Decimal, a value such as 102.1 is stored exactly. Sums taken over T from
        ' this series stay at one decimal place, with no binary rounding.
        X = New Decimal() {74.4, 102.1, 139.4, 178.8, 206.6, 237.6, 232.4, 233.6, 185.1, 116.8, 75.8, 60.5}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubBugarskaZona9SolE()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {63.1, 75.8, 89.3, 102.7, 115.3, 132.9, 129.7, 133.9, 116.8, 83.1, 61.1, 51.8}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubBugarskaZona9SolS()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {118.8, 125.5, 119.2, 103, 95.5, 106.1, 106.1, 133.3, 151, 130.6, 109.9, 98.5}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubBugarskaZona9SolW()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {63.1, 75.8, 89.3, 102.7, 115.3, 132.9, 129.7, 133.9, 116.8, 83.1, 61.1, 51.8}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubBugarskaZona9SolN()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {28.6, 39.3, 53.6, 68.6, 79.4, 86, 83.7, 76, 61.5, 43.9, 30.3, 24.6}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubBugarskaZona9Ta()
        Dim I As Integer
        Dim X() As Decimal
        ' The last entry is written as 4 rather than 4.0. As a Decimal it compares equal to 4.0,
        ' so month 12 is handled like the other months.
        X = New Decimal() {2.2, 3.9, 8.1, 13.4, 18.1, 22.1, 24.6, 24.6, 20.8, 13.8, 8.7, 4}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    ''' <summary>
    ''' The loaders are independent, and none of them reads T before writing it. The order in which
    ''' they are called only decides which series T holds afterwards.
    ''' </summary>
    Public Sub SubCrnaGoraZona1SolH()
        Dim I As Integer
        Dim X() As Decimal
        ' This table holds whole numbers, while SubCrnaGoraZona1Ta uses one decimal place. Both
        ' land in the same Decimal slots of T, so callers need no separate handling.
        X = New Decimal() {76, 102, 156, 210, 267, 293, 305, 272, 206, 139, 95, 65}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubCrnaGoraZona1SolE()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {52, 70, 98, 123, 156, 169, 178, 165, 127, 92, 67, 40}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubCrnaGoraZona1SolS()
        Dim I As Integer
        Dim X() As Decimal
        ' Month 9 (179) is followed by 169 and then by 171 in month 11, so this series has more
        ' than one local peak. Code that scans T for its maximum must check all twelve months
        ' rather than stop at the first decrease.
        X = New Decimal() {137, 133, 152, 143, 130, 120, 132, 157, 179, 169, 171, 126}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubCrnaGoraZona1SolW()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {56, 66, 96, 133, 150, 165, 179, 158, 132, 92, 71, 55}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubCrnaGoraZona1SolN()
        Dim I As Integer
        Dim X() As Decimal
        X = New Decimal() {24, 32, 44, 58, 75, 86, 84, 64, 51, 37, 26, 21}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
    Public Sub SubCrnaGoraZona1Ta()
        Dim I As Integer
        Dim X() As Decimal
        ' After this call T(1) is 5.5 and T(12) is 6.5. The whole series replaces whichever series
        ' was loaded before.
        X = New Decimal() {5.5, 6.5, 10, 13.8, 19.8, 24.5, 26.7, 26.5, 20.7, 16, 10.8, 6.5}
        For I = 1 To 12
            T(I) = X(I - 1)
        Next I
    End Sub
End Class
