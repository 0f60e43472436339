' Two lookup routines take a construction code tk and the inputs zona, Ti, tz, tv, Panelno and,
' for SubUmaxBg only, frame. From these they pick a maximum U value and a matching set of Rsi, Rse
' and Fx, then show them on the form's labels. Each routine starts U at the Decimal default of
' zero, fills it in a Select Case on tk, copies it to Umax, and writes R'min as 1/Umax only when
' Umax is positive. Umax, Rsi, Rse and Fx are not declared in these methods, so their values stay
' after a call for other code to read. A tk that matches no case leaves Rsi, Rse and Fx as an
' earlier call set them. SubUmaxCg mostly splits on Ti >= 18 and zona 1 to 3, while SubUmaxBg
' mostly splits on Ti >= 15 and ignores zona except in tk 15.
Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

#Region "РАСЧЕТ U (по нормативам)"

#Region "U-max CG"
    ''' <summary>
    ''' Sets Umax, Rsi, Rse and Fx for one element type tk under the CG rules. Some inputs leave U
    ''' at zero: a tk outside 1 to 22, a zona outside 1 to 3 where zona is tested, or a tz other
    ''' than 0 or 1 where tz is tested. The end of the method then shows a bare R'min label.
    ''' </summary>
    Sub SubUmaxCg(ByVal tz As Integer, ByVal tk As Integer, ByVal tv As Integer, ByVal zona As Integer, ByVal Ti As Single, ByVal Panelno As Integer)
        ' A Decimal local starts at 0, so any branch that assigns nothing yields Umax = 0 rather
        ' than the value from the previous call.
        Dim U As Decimal
        Select Case tk
            ' Стены
            Case 1
                ' Panel number 1 at Ti >= 18 takes 0.35 before zona is checked, so the zone does
                ' not matter then. For example, Panelno 1, Ti 20 and zona 3 give 0.35, not the
                ' 0.45 that zone 3 would give.
                If Panelno = 1 And Ti >= 18 Then
                    U = 0.35
                Else
                    ' Otherwise zones 1 and 2 both give 0.6 at Ti >= 18, and all three zones give
                    ' 0.75 below 18; only zone 3 drops to 0.45. A zona outside 1 to 3 matches no
                    ' Case and leaves U at 0.
                    Select Case zona
                        Case 1 ' В
                            If Ti >= 18 Then
                                U = 0.6
                            Else
                                U = 0.75
                            End If
                        Case 2 ' Б
                            If Ti >= 18 Then
                                U = 0.6
                            Else
                                U = 0.75
                            End If

                        Case 3 ' С
                            If Ti >= 18 Then
                                U = 0.45
                            Else
                                U = 0.75
                            End If
                    End Select
                End If

                ' When tv = 0, Rsi 0.13 is paired with a smaller Rse of 0.04; any nonzero tv makes
                ' Rse equal to Rsi. Fx is 1 either way.
                If tv = 0 Then
                    Rsi = 0.13
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.13
                    Rse = 0.13
                    Fx = 1
                End If

            ' tk 2 repeats the tk 1 U selection value for value but uses fixed Rsi 0.13, Rse 0.08
            ' and Fx 0.8, with no tv branch.
            Case 2
                ' take like a win-wall case
                If Panelno = 1 And Ti >= 18 Then
                    U = 0.35
                Else
                    Select Case zona
                        Case 1 ' В
                            If Ti >= 18 Then
                                U = 0.6
                            Else
                                U = 0.75
                            End If
                        Case 2 ' Б
                            If Ti >= 18 Then
                                U = 0.6
                            Else
                                U = 0.75
                            End If

                        Case 3 ' С
                            If Ti >= 18 Then
                                U = 0.45
                            Else
                                U = 0.75
                            End If
                    End Select
                End If

                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

                ' Окна
            Case 3
                ' A fixed 1.4 regardless of zona, Ti, Panelno or tv; 1/1.4 is shown as R'min 0.71.
                U = 1.4
                ' Окна в фахверковых стенах
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case 4 ' одним прямоуг
                ' Same U as tk 3; only Rsi differs (0.1 instead of 0.13).
                U = 1.4
                ' Окна в фахверковых стенах
                Rsi = 0.1
                Rse = 0.08
                Fx = 0.8

                ' Двери
            Case 5
                ' In zones 1 and 2, Panelno 1 with Ti >= 18 gives 0.35, and other panels get 0.4
                ' at Ti >= 18 and 0.5 below. Zone 3 gives 0.3 at Ti >= 18 whatever Panelno is, and
                ' 0.4 below 18.
                Select Case zona
                    Case 1 ' В
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If

                    Case 2 ' Б
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    ' Ti >= 18 is tested first in this zone, so a Panelno 1 element at Ti 20 gets
                    ' 0.3 here rather than the 0.35 it gets in zones 1 and 2. Below 18 the inner
                    ' Panelno test cannot succeed, so U stays 0.4.
                    Case 3 ' С
                        If Ti >= 18 Then
                            U = 0.3
                        Else
                            U = 0.4
                            If Panelno = 1 And Ti >= 18 Then
                                U = 0.35
                            Else
                            End If
                        End If
                End Select
                ' These cases use Rsi 0.1. As with walls, tv = 0 selects Rse 0.04, and a nonzero
                ' tv sets Rse equal to Rsi.
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 6
                ' tk 6 assigns no U, so Umax becomes 0 and R'min is shown without a number; only
                ' the surface resistances and Fx are set.
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 7
                ' Same U selection and same tv-dependent resistances as tk 5, value for value.
                Select Case zona
                    Case 1 ' В
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If

                    Case 2 ' Б
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    Case 3 ' С
                        If Ti >= 18 Then
                            U = 0.3
                        Else
                            U = 0.4
                            If Panelno = 1 And Ti >= 18 Then
                                U = 0.35
                            Else
                            End If
                        End If
                End Select
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 8
                ' Дверь в фахверковой стене
                If tz = 0 Then
                    ' Only tz and Panelno decide U here; zona and Ti are ignored. tz 0 gives 0.35
                    ' for Panelno 1 and 0.4 otherwise, tz 1 gives 0.3, and any other tz leaves U
                    ' at 0.
                    If Panelno = 1 Then
                        U = 0.35
                    Else
                        U = 0.4
                    End If
                Else
                    If tz = 1 Then
                        U = 0.3
                    End If
                End If
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 9
                ' U follows the tk 5 pattern, including zone 3 ignoring Panelno. The difference is
                ' Rsi 0.17, and for a nonzero tv Rse is 0.17 as well.
                Select Case zona
                    Case 1 ' В
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If

                    Case 2 ' Б
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    Case 3 ' С
                        If Ti >= 18 Then
                            U = 0.3
                        Else
                            U = 0.4
                            If Panelno = 1 And Ti >= 18 Then
                                U = 0.35
                            Else
                            End If
                        End If
                End Select
                If tv = 0 Then
                    Rsi = 0.17
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.17
                    Rse = 0.17
                    Fx = 1
                End If

                ' Подвал неотап
                ' узакону - пол 0.7 и стена 1.0
            Case 10
                ' Every zone uses the same pair, 2 at Ti >= 18 and 3 below, so zona only matters
                ' when it falls outside 1 to 3 and leaves U at 0. R'min is then shown as 0.50 or
                ' 0.33.
                Select Case zona
                    Case 1
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 2
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                End Select
                ' Cases 10 to 15 all set Rsi and Rse to 0 and Fx to 1.
                Rsi = 0
                Rse = 0
                Fx = 1

            Case 11
                ' Identical to tk 10 in U, Rsi, Rse and Fx.
                Select Case zona
                    Case 1
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 2
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
                ' Пол по грунту
            Case 12
                'узакону - пол 0.7 и стена 1.0 Но без учета потерь в грунтах 
                Select Case zona
                    ' Same 2 / 3 split on Ti >= 18 as tk 10, repeated for each zone.
                    Case 1
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 2
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
            Case 13
                ' A single value of 2.9 that depends on no input; R'min is shown as 0.34.
                U = 2.9
                Rsi = 0
                Rse = 0
                Fx = 1
                ' Подвал отап
                ' узакону - пол 0.7 и стена 1.0 Но без учета потерь в грунтах 
            Case 14
                ' Same U rule as tk 10 and tk 11: 2 or 3 by Ti, and 0 for a zona outside 1 to 3.
                Select Case zona
                    Case 1
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 2
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
                ' Неотапливаемый чердак или перекрытие на неотапливаемый чердак
            Case 15
                ' Again 2 at Ti >= 18 and 3 below in zones 1 to 3, with zero resistances.
                Select Case zona
                    Case 1
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 2
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
                ' E
            Case 16
                ' tz 0 and tz 1 both give 0.9, so U stays 0 only for another tz value. 1/0.9 is
                ' shown as R'min 1.11.
                If tz = 0 Then U = 0.9
                If tz = 1 Then U = 0.9

                ' 22/11/2007 Rsi, Rse  and Fx
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

                ' Перекрытие теплое на неотапл. чердак
            Case 17
                ' Here the Panelno test sits inside each zone, zone 3 included, so Panelno 1 at Ti
                ' >= 18 gets 0.35 in all three zones. Other panels get 0.65 (zones 1 and 2) or 0.5
                ' (zone 3) at Ti >= 18, and 2 below 18.
                Select Case zona
                    Case 1
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35

                        Else
                            If Ti >= 18 Then
                                U = 0.65
                            Else
                                U = 2
                            End If
                        End If

                    Case 2
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.65
                            Else
                                U = 2
                            End If
                        End If

                    Case 3
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 2
                            End If
                        End If
                End Select
                ' Rsi and Rse are equal and Fx is 0.5, with no tv branch in this case.
                Rsi = 0.13
                Rse = 0.13
                Fx = 0.5

                ' Стены в непрерывно отапл. неотапл. подвалах и мансардах
            Case 18
                ' Same U rules as tk 5, including zone 3 giving 0.3 or 0.4 regardless of Panelno.
                ' Only the resistances (0.1 on both sides) and Fx 0.8 differ.
                Select Case zona
                    Case 1
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    Case 2
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 0.3
                        Else
                            U = 0.4
                            If Panelno = 1 And Ti >= 18 Then
                                U = 0.35
                            Else
                            End If
                        End If
                End Select

                Rsi = 0.1
                Rse = 0.1
                Fx = 0.8

            Case 19
                ' Same U rules as tk 18, with Rsi and Rse at 0.17 and Fx 0.5.
                Select Case zona
                    Case 1
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    Case 2
                        If Panelno = 1 And Ti >= 18 Then
                            U = 0.35
                        Else
                            If Ti >= 18 Then
                                U = 0.4
                            Else
                                U = 0.5
                            End If
                        End If
                    Case 3
                        If Ti >= 18 Then
                            U = 0.3
                        Else
                            U = 0.4
                            If Panelno = 1 And Ti >= 18 Then
                                U = 0.35
                            Else
                            End If
                        End If
                End Select
                Rsi = 0.17
                Rse = 0.17
                Fx = 0.5

            Case 20
                ' As with walls, the Panelno 1 and Ti >= 18 override comes before the zone test.
                ' Otherwise Ti >= 18 gives 0.5 in every zone, and below 18 zone 3 gives 0.65
                ' against 0.8 for zones 1 and 2.
                If Panelno = 1 And Ti >= 18 Then
                    U = 0.35
                Else
                    Select Case zona
                        Case 1
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 0.8
                            End If
                        Case 2
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 0.8
                            End If
                        Case 3
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 0.65
                            End If
                    End Select
                End If
                ' Rse is 0 for cases 20 to 22, so only the inner surface resistance carries a
                ' value.
                Rsi = 0.13
                Rse = 0
                Fx = 0.6

            Case 21
                ' U is chosen exactly as in tk 20; the resistances change to Rsi 0.17, and Fx
                ' becomes 0.5.
                If Panelno = 1 And Ti >= 18 Then
                    U = 0.35
                Else
                    Select Case zona
                        Case 1
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 0.8
                            End If
                        Case 2
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 0.8
                            End If
                        Case 3
                            If Ti >= 18 Then
                                U = 0.5
                            Else
                                U = 0.65
                            End If
                    End Select
                End If
                Rsi = 0.17
                Rse = 0
                Fx = 0.5

            Case 22
                ' tz 0 gives 0.5 and tz 1 gives 0.4. Zona, Ti and Panelno are ignored, and any
                ' other tz leaves U at 0.
                If tz = 0 Then
                    U = 0.5
                End If
                If tz = 1 Then U = 0.4

                Rsi = 0.1
                Rse = 0
                Fx = 0.6
        End Select
        ' Umax takes the chosen value even when it is 0, so a later reader of Umax sees the result
        ' of this call and not an earlier one.
        Umax = U
        ' The positive test guards the division. For example, Umax 0.6 gives 1/0.6 = 1.666...,
        ' formatted as "1.67", while a zero Umax prints the label text alone.
        If Umax > 0 Then
            LabelRmin.Text = "R'min = " & Format(1 / Umax, "0.00") & " m2K/W"
        Else
            LabelRmin.Text = "R'min"
        End If
        ' The remaining labels join the raw values to their units, so if tk matched no case they
        ' show the Rsi, Rse and Fx left from an earlier call.
        LabelUmax.Text = "Umax = " & Umax & " W/m2K"
        LabelRsi.Text = "Rsi = " & Rsi & " m2K/W"
        LabelRse.Text = "Rse = " & Rse & " m2K/W"
        LabelFx.Text = "Fx = " & Fx

    End Sub
#End Region


#Region "U-max BG"
    ''' <summary>
    ''' BG counterpart of SubUmaxCg with the same outputs and label update, plus a frame input that
    ''' only tk 10 reads. Panelno is never used here, and zona is read only by tk 15.
    ''' </summary>
    Sub SubUmaxBg(ByVal tz As Integer, ByVal tk As Integer, ByVal tv As Integer, ByVal zona As Integer, ByVal Ti As Single, ByVal Panelno As Integer, ByVal frame As Integer)
        ' As in the CG routine, U starts at 0. Cases 11, 12 and 14 never assign it, so they always
        ' produce Umax 0 and a bare R'min label.
        Dim U As Decimal
        Select Case tk
            ' Стены
            Case 1
                ' новая таблица 1  22AB_110527_0_42_Подбор_панели_DKW-en.pdf
                If Ti >= 15 Then
                    ' Walls get 0.28 at Ti >= 15 and 0.35 below. Ti of exactly 15 already takes
                    ' 0.28, which is shown as R'min 3.57.
                    U = 0.28
                Else
                    U = 0.35
                End If

                ' Same tv rule as the CG walls: tv 0 gives Rse 0.04, and any other tv makes Rse
                ' equal to Rsi.
                If tv = 0 Then
                    Rsi = 0.13
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.13
                    Rse = 0.13
                    Fx = 1
                End If

            Case 2
                ' take like a win-wall case
                If Ti >= 15 Then
                    ' tk 2 copies the tk 1 U values, with fixed resistances and Fx 0.8.
                    U = 0.28
                Else
                    U = 0.35
                End If
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

                ' Окна
            Case 3
                ' Unlike the CG routine, this window value depends on Ti: 0.5 at Ti >= 15 and 0.63
                ' below.
                If Ti >= 15 Then
                    U = 0.5
                Else
                    U = 0.63
                End If
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case 4 ' ------->
                ' tk 4 keeps the same fixed 1.4 as the CG routine, independent of Ti.
                U = 1.4
                ' Окна в фахверковых стенах
                Rsi = 0.1
                Rse = 0.08
                Fx = 0.8

            Case 5
                ' Cases 5 to 8 all use 0.25 at Ti >= 15 and 0.32 below, with Rsi 0.1 and the
                ' tv-dependent Rse.
                If Ti >= 15 Then
                    U = 0.25
                Else
                    U = 0.32
                End If
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

                ' Двери
            Case 6
                ' newb too 0.32
                If Ti >= 15 Then
                    U = 0.25
                Else
                    U = 0.32
                End If
                ' применяется если окна в обоих направлениях (в наличие 2 окна)
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 7
                ' Дверь в фахверковой стене
                If Ti >= 15 Then
                    U = 0.25
                Else
                    U = 0.32
                End If
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case 8
                If Ti >= 15 Then
                    U = 0.25
                Else
                    U = 0.32
                End If
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

                'новая таблица 1  22AB_110527_0_42_Подбор_панели_DKW-en.pdf
            Case 9
                ' The wall values 0.28 and 0.35 appear again, but with Rsi 0.17 and, for a nonzero
                ' tv, Rse 0.17.
                If Ti >= 15 Then
                    U = 0.28
                Else
                    U = 0.35
                End If

                If tv = 0 Then
                    Rsi = 0.17
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.17
                    Rse = 0.17
                    Fx = 1
                End If

                ' Подвал неотап
                ' new table 22AB_111005_0_42_Dach_Ga_we_DKW-en.pdf
            Case 10

                ' frame picks the value directly: 0 and 3 both give 1.7, 1 gives 1.4 and 2 gives
                ' 1.6, while any other frame leaves U at 0. Ti and zona play no part.
                Select Case frame
                    Case 0
                        U = 1.7
                    Case 1
                        U = 1.4
                    Case 2
                        U = 1.6
                    Case 3
                        U = 1.7
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1

            Case 11
                ' No U is assigned for tk 11, 12 and 14, so only the zero resistances and Fx 1 are
                ' set.
                Rsi = 0
                Rse = 0
                Fx = 1
                ' Пол по грунту
            Case 12
                Rsi = 0
                Rse = 0
                Fx = 1

                ' Новая таблица                
            Case 13
                ' A fixed 2.9, as in the CG routine.
                U = 2.9
                Rsi = 0
                Rse = 0
                Fx = 1
                ' Подвал отап 
            Case 14
                Rsi = 0
                Rse = 0
                Fx = 1
                ' Неотапливаемый чердак или перекрытие на неотапливаемый чердак
                ' new table 22AB_111005_0_42_Dach_Ga_we_DKW-en.pdf
            Case 15
                ' The only BG case that reads zona, and it keeps the CG threshold of 18: 2 at Ti
                ' >= 18 and 3 below, the same in zones 1 to 3.
                Select Case zona
                    Case 1
                        ' x
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 2
                        ' x
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                    Case 3
                        ' x
                        If Ti >= 18 Then
                            U = 2
                        Else
                            U = 3
                        End If
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1
                ' E
            Case 16

                ' 0.5 at Ti >= 15 and 0.63 below, the same pair as tk 3, with the same resistances
                ' and Fx.
                If Ti >= 15 Then
                    U = 0.5
                Else
                    U = 0.63
                End If

                ' Ok 28/06/2010 Rsi, Rse  and Fx
                ' see 3.12 a
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

                ' Перекрытие теплое на неотапл. чердак

            Case 17 ' ok
                ' Same U pair as tk 16, but Rse is 0.13 to match Rsi, and Fx is 0.5.
                If Ti >= 15 Then
                    U = 0.5
                Else
                    U = 0.63
                End If
                ' changed keep as 0.13/0.13
                Rsi = 0.13
                Rse = 0.13
                Fx = 0.5

                ' Стены в непрерывно отапл. неотапл. подвалах и мансардах
                'new table 22AB_111005_0_42_Dach_Ga_we_DKW-en.pdf
            Case 18
                ' 0.3 at Ti >= 15 and 0.38 below, which shows R'min 3.33 or 2.63.
                If Ti >= 15 Then
                    U = 0.3
                Else
                    U = 0.38
                End If

                Rsi = 0.1
                Rse = 0.1
                Fx = 0.8
                ' перекрытие на неотапливаемый подвал
            Case 19
                ' U as in tk 17, with Rsi and Rse at 0.17 and Fx 0.5.
                If Ti >= 15 Then
                    U = 0.5
                Else
                    U = 0.63
                End If
                Rsi = 0.17
                Rse = 0.17
                Fx = 0.5

                ' перекл с наклонными стенками
            Case 20 ' x
                ' 0.6 or 0.75 on the Ti >= 15 threshold, with Rse 0 as in the CG routine for this
                ' case.
                If Ti >= 15 Then
                    U = 0.6
                Else
                    U = 0.75
                End If
                Rsi = 0.13
                Rse = 0
                Fx = 0.6

                ' Выступающая часть перекрытия над неотапливаемым подвалом
            Case 21 ' x
                ' 0.4 or 0.5 by Ti, with Rsi 0.17, Rse 0 and Fx 0.5.
                If Ti >= 15 Then
                    U = 0.4
                Else
                    U = 0.5
                End If
                Rsi = 0.17
                Rse = 0
                Fx = 0.5

                ' В54 Окна в фахверковых стенах
            Case 22
                ' Same tz mapping as CG tk 22: 0 gives 0.5, 1 gives 0.4, and any other value
                ' leaves U at 0.
                If tz = 0 Then U = 0.5
                If tz = 1 Then U = 0.4
                Rsi = 0.1
                Rse = 0
                Fx = 0.6

                ' четыре новые ур-ния пола без повр.#bk ( граница пол до земли)
            Case 23
                ' tk 23 and tk 24 both take a fixed 1.9 with zero resistances; nothing else tells
                ' them apart here.
                U = 1.9
                Rsi = 0
                Rse = 0
                Fx = 1

            Case 24
                U = 1.9
                Rsi = 0
                Rse = 0
                Fx = 1


        End Select
        ' The display code is the same as in SubUmaxCg; a zero U from an unassigned case
        ' suppresses the R'min number.
        Umax = U
        If Umax > 0 Then
            LabelRmin.Text = "R'min = " & Format(1 / Umax, "0.00") & " m2K/W"
        Else
            LabelRmin.Text = "R'min"
        End If
        LabelUmax.Text = "Umax = " & Umax & " W/m2K"
        LabelRsi.Text = "Rsi = " & Rsi & " m2K/W"
        LabelRse.Text = "Rse = " & Rse & " m2K/W"
        LabelFx.Text = "Fx = " & Fx

    End Sub
#End Region

#End Region


End Class
