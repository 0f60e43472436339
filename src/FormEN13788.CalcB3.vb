' Evaluates twelve monthly-style rows of DataGridB3: SubCalcB3 reads temperatures, humidity and
' the n value per row, derives vapour pressures, a minimum inner surface temperature and the
' actual surface temperature, then writes formatted results and a Yes/No/- verdict back to the
' grid. The helper Subs return nothing; each writes a shared form field (Pe, Pi, Psat, Tsi, fRsi,
' fRsiEq1) that the caller reads on the next line, so every call must come before that read.
' SubTsiMin solves the saturation-pressure formula of SubPsat backwards for temperature.
Partial Public Class FormEN13788
    Inherits System.Windows.Forms.Form

    Public Sub SubCalcB3()
        Dim ArraySize As Integer = 12
        Dim i As Integer

        ' Prethodne velicine
        Dim TipKonst As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim SelRow As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        Dim RsiMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(TipKonst, SelRow)
        Dim U As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonst, SelRow)


        ' Arrays are sized 0..12 and filled from index 1, so grid row i maps to element i + 1 and
        ' element 0 stays unused.
        Dim Fluks(ArraySize) As Decimal 'U*(Ti-Te)
        Dim Tee(ArraySize) As Decimal
        Dim Tii(ArraySize) As Decimal
        Dim HD(ArraySize) As Decimal
        Dim fRsii(ArraySize) As Decimal
        Dim TsiMin1(ArraySize) As Decimal
        Dim Ni(ArraySize) As Decimal 'Pe+dp
        Dim Ne(ArraySize) As Decimal 'Pe po Te
        Dim Psati(ArraySize) As Decimal 'Psat
        Dim vazduh(ArraySize) As Decimal
        Dim deltaP(ArraySize) As Decimal
        Dim Tsii(ArraySize) As Decimal
        Dim OK(ArraySize) As String
        Dim nu(ArraySize) As Decimal 'G/(n*V)
        Dim nn(ArraySize) As Decimal

        ' Ulazne vrednosti
        If V <= 0 Then Exit Sub
        If G <= 0 Then Exit Sub
        Dim cp As Decimal = 0.462
        Dim rov0 As Decimal = 273.15


        With Me.DataGridB3
            For i = 0 To 11
                HD(i + 1) = .Item("ColB3HD", i).Value
                Tii(i + 1) = .Item("ColB3Ti", i).Value
                Tee(i + 1) = .Item("ColB3Te", i).Value
                vazduh(i + 1) = .Item("ColB3FiE", i).Value
                nn(i + 1) = .Item("ColB3n", i).Value
                ' A non-positive n is replaced by 0.1 both in the array and in the grid, which
                ' keeps the division for nu from failing.
                If nn(i + 1) <= 0 Then
                    .Item("ColB3n", i).Value = 0.1
                    nn(i + 1) = 0.1
                End If
                nu(i + 1) = G / (nn(i + 1) * V)
                ' Example: nu 0.001, Ti 20, Te 0 gives mean 10, plus 273.15 is 283.15, times 0.462
                ' is about 130.8, times nu about 0.1308.
                deltaP(i + 1) = nu(i + 1) * cp * (0.5 * (Tii(i + 1) + Tee(i + 1)) + rov0)
                Call SubPe(Tee(i + 1), Tii(i + 1), vazduh(i + 1))
                Ne(i + 1) = Pe
                Ni(i + 1) = Ne(i + 1) + deltaP(i + 1)
                ' Example: Ni 1.6 gives Psati 2.0.
                Psati(i + 1) = Ni(i + 1) / 0.8
                ' If Psati is zero or less, SubTsiMin exits without writing Tsi, so TsiMin1 keeps
                ' the previous row's value.
                Call SubTsiMin(Psati(i + 1))
                TsiMin1(i + 1) = Tsi
                Call SubfRsiEq1(Tee(i + 1), Tii(i + 1), TsiMin1(i + 1))
                fRsii(i + 1) = fRsiEq1
                Fluks(i + 1) = (Tii(i + 1) - Tee(i + 1)) * U
                ' Example: Ti 20, Te 0, U 0.5, RsiMatrix 0.25 gives flux 10 and Tsii 17.5.
                Tsii(i + 1) = Tii(i + 1) - (Fluks(i + 1) * RsiMatrix)

                ' A row gets "-" when OnlyForHD is set and HD is not positive, or when fRsii is
                ' not positive; only otherwise is Tsii compared with TsiMin1.
                If OnlyForHD = True AndAlso HD(i + 1) <= 0 Then
                    OK(i + 1) = "-"
                ElseIf fRsii(i + 1) <= 0 Then
                    OK(i + 1) = "-"
                ElseIf Tsii(i + 1) >= TsiMin1(i + 1) Then
                    OK(i + 1) = "Yes"
                Else
                    OK(i + 1) = "No"
                End If
                .Item("ColB3Ti", i).Value = Tii(i + 1)
                .Item("ColB3FiE", i).Value = Format(vazduh(i + 1), "0.000")
                .Item("ColB3Pe", i).Value = Format(Ne(i + 1), "0.000")
                .Item("ColB3Pi", i).Value = Format(Ni(i + 1), "0.000")
                .Item("ColB3dp", i).Value = Format(deltaP(i + 1), "0.000")
                .Item("ColB3Psat", i).Value = Format(Psati(i + 1), "0.000")
                .Item("ColB3fRsi", i).Value = Format(fRsii(i + 1), "0.000")
                .Item("ColB3TsiMin", i).Value = Format(TsiMin1(i + 1), "0.000")
                .Item("ColB3Tsi", i).Value = Format(Tsii(i + 1), "0.000")
                .Item("ColB3OK", i).Value = OK(i + 1)

            Next i
        End With

    End Sub

    Public Sub SubPsat(ByVal T As Decimal)   'T in C
        Dim Ai, Bi As Decimal
        If T < 0 Then
            Ai = 21.875 * T
            Bi = 265.5 + T
        Else
            Ai = 17.269 * T
            Bi = 237.3 + T
        End If
        Dim fi As Decimal = 2.71828
        ' Equals 0.6105 kPa times 2.71828 raised to Ai/Bi, with separate constants below and above
        ' 0 C.
        Psat = 610.5 * fi ^ (Ai / Bi) / 1000 'kPa
    End Sub

    Public Sub SubfRsiEq1(ByVal Te As Decimal, ByVal Ti As Decimal, ByVal Tsi As Decimal)
        Dim Tsi_Te As Decimal = Tsi - Te
        Dim Ti_Te As Decimal = Ti - Te
        ' When Ti is not above Te the ratio would divide by zero or flip sign, so 0 is returned.
        ' Example: Te 0, Ti 20, Tsi 12.6 gives 0.63.
        If Ti_Te > 0 Then
            fRsiEq1 = Tsi_Te / Ti_Te
        Else
            fRsiEq1 = 0
        End If
    End Sub

    Public Sub SubfRsi(ByVal Te As Decimal, ByVal Ti As Decimal, ByVal FiI As Decimal)
        If Ti > Te Then
            fRsi = (((0.0125 * FiI) ^ 0.1247) * (109.8 + Ti) - 109.8 - Te) / (Ti - Te)
            ' Negative results are clamped to 0.
            If fRsi < 0 Then
                fRsi = 0
            End If
        Else
            fRsi = 0
        End If
    End Sub

    Public Sub SubPi(ByVal Te As Decimal, ByVal Ti As Decimal, ByVal FiI As Decimal)
        If Ti >= 0 Then
            Pi = 0.6107 * (1 + Ti / 109.8) ^ 8.02 * (FiI / 100)
        Else
            Pi = 0.6107 * (1 + Ti / 149) ^ 12.3 * (FiI / 100)
        End If
    End Sub

    Public Sub SubPe(ByVal Te As Decimal, ByVal Ti As Decimal, ByVal FiE As Decimal)
        ' The result depends only on Te and FiE; FiE is a percentage, so 80 scales by 0.8.
        If Te >= 0 Then
            Pe = 0.6107 * (1 + Te / 109.8) ^ 8.02 * (FiE / 100)
        Else
            Pe = 0.6107 * (1 + Te / 149) ^ 12.3 * (FiE / 100)
        End If
    End Sub

    Public Sub SubTsiMin(ByVal Psat As Decimal)
        If Psat <= 0 Then Exit Sub
        Dim Ai, Bi As Decimal
        ' At Psat 0.6105 the log is 0 and Tsi is 0, so this threshold picks the same branch
        ' SubPsat picks by the sign of T.
        If Psat >= 0.6105 Then
            Ai = 237.3 * Math.Log(Psat / 0.6105)
            Bi = 17.269 - Math.Log(Psat / 0.6105)
            Tsi = Ai / Bi
        Else
            Ai = 265.5 * Math.Log(Psat / 0.6105)
            Bi = 21.875 - Math.Log(Psat / 0.6105)
            Tsi = Ai / Bi
        End If
    End Sub

End Class
