' Looks up, for a building-element code tk, a Umax value (shown in W/m2K), the inner and outer
' surface resistances Rsi and Rse and the factor Fx, then writes them to the form's labels. Two
' routines share one shape. SubUmaxRo mostly uses one value per element, with one case depending
' on tz and another taking Fx from ModulePodaci.KlimatskaZona. SubUmaxAL picks most limits by a
' zone letter A, B or C. Both write the form-level fields Umax, Rsi, Rse and Fx, which persist
' between calls, and both end by showing R'min as the reciprocal of Umax.
Option Strict Off
Option Explicit On

Imports System.Math

Partial Public Class FormL1
    Inherits System.Windows.Forms.Form

#Region "Bauhandbuch"
    'vrsta deonice     tk
    '1 zid              1
    '2 ositi akosi      2
    '3 vanjski strop    3
    '4 ravni pod       4
    '5 pod hodnika     5
    '6 unutrasnji strop 6
    '7  zgrade cija temp 7
    '7 s tz            7
    '7 sa zz           8
    '8 ravni krov      9
    '9 kosni krov      10
    '10 strop potkrovlja 11
    '11 ravni zavrsni strop 12
    '12 kos. zavrzni strop 13

    Sub SubUmaxRo(ByVal tz As Integer, ByVal tk As Integer, ByVal tv As Integer, ByVal zona As Integer, ByVal Ti As Single, ByVal Panelno As Integer, ByVal frame As Integer)
        ' Sets Umax from a fixed value b for each tk code. tv chooses between two
        ' surface-resistance pairs, and tz is read only in case 22. b is a Decimal that starts at
        ' 0. With Option Strict Off, Double literals such as 0.56 convert into it implicitly.
        Dim b As Decimal, UMaxInt As Integer

        ' A tk outside 1 to 24 matches no case. Then b stays 0, so the label shows a bare "R'min",
        ' and Rsi, Rse and Fx keep whatever an earlier call left in the form fields.
        Select Case tk
#Region "case"
            Case Is = 1 'zidovi
                b = 0.56 'NIJEMCI
                ' With tv = 0 the outer resistance is 0.04. With any other tv both sides use the
                ' inner value 0.13, so Rse equals Rsi.
                If tv = 0 Then
                    Rsi = 0.13
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.13
                    Rse = 0.13
                    Fx = 1
                End If

            Case Is = 2 'ositi akosi
                ' Case 2 has the same limit as walls but a smaller outer resistance and Fx = 0.8
                ' instead of 1, and it does not depend on tv.
                b = 0.56 'NIJEMCI
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8
            Case Is = 3 'vanjski strop
                b = 0.9
                Rsi = 0.13
                Rse = 0.13
                Fx = 1
            Case Is = 4 'ravni pod
                b = 0.9
                Rsi = 0.1
                Rse = 0.08
                Fx = 0.8
            Case Is = 5 'pod hodnika
                ' Cases 5, 6, 7 and 8 set identical values: b = 0.2, inner resistance 0.1, and
                ' outer 0.04 or 0.1 by tv. A limit of 0.2 gives R'min = 1/0.2 = 5.00.
                b = 0.2
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case Is = 6 'unutarnji strop
                b = 0.2
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case Is = 7 'stropovi u odnosu  - ravni zavrsni strop
                b = 0.2
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If
            Case Is = 8
                b = 0.2
                If tv = 0 Then
                    Rsi = 0.1
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.1
                    Rse = 0.1
                    Fx = 1
                End If

            Case Is = 9 'zgrada cija temperatura je poznata
                ' Case 9 follows the tv pattern with a higher inner resistance of 0.17. With
                ' nonzero tv, both resistances are 0.17.
                b = 0.22
                If tv = 0 Then
                    Rsi = 0.17
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.17
                    Rse = 0.17
                    Fx = 1
                End If

            Case Is = 10 'nema razmjene topline ravni krov
                ' Cases 10 to 15 are identical: b = 1.3 with zero surface resistances and Fx = 1.
                ' R'min becomes 1/1.3 ≈ 0.769, shown as "0.77".
                b = 1.3
                Rsi = 0
                Rse = 0
                Fx = 1


            Case Is = 11 ' kosi krov potkrovlje
                b = 1.3
                Rsi = 0
                Rse = 0
                Fx = 1


            Case Is = 12 'nema razmjene topline 
                b = 1.3
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 13 ' lijeftum
                b = 1.3
                Rsi = 0
                Rse = 0
                Fx = 1


            Case Is = 14 ' kos. zavrr. strop
                b = 1.3
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 15 ' SHODNO S

                b = 1.3
                Rsi = 0
                Rse = 0
                Fx = 1


            Case Is = 16 ' Zidovi prema zzp
                ' Cases 16 and 17 share b = 0.9 but differ in resistances and Fx, with 0.8 for
                ' case 16 and 0.5 for case 17.
                b = 0.9
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case Is = 17 ' ravni pod
                b = 0.9
                Rsi = 0.13
                Rse = 0.13
                Fx = 0.5

            Case Is = 18 ' Zidovi prema tlu
                ' Ground-contact cases 18 and 19 use b = 0.35, giving R'min = 1/0.35 ≈ 2.857,
                ' shown as "2.86".
                b = 0.35
                Rsi = 0.1
                Rse = 0.1
                Fx = 0.8

            Case Is = 19 ' Ravni pod prema tlu
                b = 0.35
                Rsi = 0.17
                Rse = 0.17
                Fx = 0.5

            Case Is = 20 ' Zidovi grijanih prostora prema tlu
                b = 0.35
                Rsi = 0.13
                ' For cases 20 to 22 Rse is 0, so only the inner surface resistance counts.
                Rse = 0
                Fx = 0.6

            Case Is = 21
                'Stropovi grijanih prostora prema tlu
                'qnutraqnji strop prema tlu
                b = 0.22
                ' Fx for case 21 is not fixed here; the nested Select below takes it from
                ' ModulePodaci.KlimatskaZona.
                Rsi = 0.17
                Rse = 0


                'IZBOR Fx ZA STROP IZNAD TLA
                Select Case ModulePodaci.KlimatskaZona

                    ' Zones 1 to 5 give Fx rising from 0.28 to 0.296. Any other KlimatskaZona
                    ' matches no case and leaves Fx at the value from an earlier call.
                    Case 1
                        Fx = 0.28
                    Case 2
                        Fx = 0.285
                    Case 3
                        Fx = 0.29
                    Case 4
                        Fx = 0.293
                    Case 5
                        Fx = 0.296

                End Select

            Case Is = 22 'Zidovi negrijanih prostora prema tlu

                ' tz = 0 gives 0.5 and tz = 1 gives 0.4. Any other tz leaves b at 0, so Umax
                ' becomes 0 and the R'min label shows no number.
                If tz = 0 Then
                    b = 0.5
                End If
                If tz = 1 Then
                    b = 0.4
                End If

                Rsi = 0.1
                Rse = 0
                Fx = 0.6

            Case Is = 23 ' Stropovi negrijanih prostora prema tlu 
                'vanjski strop
                b = 1.9
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 24 'stropovi grijanih prostora iznad tla
                ' Cases 23 and 24 use b = 1.9 with zero resistances. R'min = 1/1.9 ≈ 0.526, shown
                ' as "0.53".
                b = 1.9
                Rsi = 0
                Rse = 0
                Fx = 1
#End Region
        End Select
        ' Umax is a form-level field, so the value set here outlives the call, like Rsi, Rse and
        ' Fx.
        Umax = b

        ' This guard avoids dividing by zero when no case set b. Example: b = 0.56 gives 1/0.56 =
        ' 1.7857, formatted with "0.00" as "1.79".
        If (Umax > 0) Then
            LabelRmin.Text() = "R'min = " & Format((1 / Umax), "0.00") & " m2K/W"
        Else
            LabelRmin.Text() = "R'min"
        End If

        ' The numbers are joined with & through default string conversion, so the decimal
        ' separator follows the current culture, as it does for Format above.
        LabelUmax.Text() = "Umax = " & Umax & " W/m2K"
        LabelRsi.Text() = "Rsi = " & Rsi & " m2K/W"
        LabelRse.Text() = "Rse = " & Rse & " m2K/W"
        LabelFx.Text() = "Fx = " & Fx
    End Sub

    ' Northern Alpen/Adria

    Sub SubUmaxAL(ByVal tz As Integer, ByVal tk As Integer, ByVal tv As Integer, ByVal NacinProracunaU As Integer, ByVal Zona As String)

        ' Works like SubUmaxRo, but most tk codes take the limit from the zone string. Zone "A"
        ' always has the highest limit and "C" the lowest. UMaxZona starts at 0. A zone string
        ' other than "A", "B" or "C" in a zone-dependent case leaves it at 0, and the label then
        ' shows a bare "R'min". NacinProracunaU is read only in case 24.
        Dim UMaxZona As Decimal, UMaxAOsiSjever As Integer

        ' An unmatched tk leaves UMaxZona at 0 and keeps Rsi, Rse and Fx from the previous call.
        Select Case tk
#Region "case"
            Case Is = 1 'zidovi
                ' Wall limits are 0.45, 0.4 and 0.35 for zones A to C. Zone B gives R'min = 1/0.4
                ' = 2.50.
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.45
                    Case "B"
                        UMaxZona = 0.4
                    Case "C"
                        UMaxZona = 0.35
                End Select

                If tv = 0 Then
                    Rsi = 0.13
                    Rse = 0.04
                    Fx = 1
                Else
                    Rsi = 0.13
                    Rse = 0.13
                    Fx = 1
                End If

            Case Is = 2 'ositi akosi
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.55
                    Case "B"
                        UMaxZona = 0.5
                    Case "C"
                        UMaxZona = 0.45
                End Select
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8
            Case Is = 3 'vanjski strop
                ' Cases 3, 4 and 16 use a fixed 0.9 whatever the zone. Case 3 here has outer
                ' resistance 0.08 and Fx 0.8, unlike case 3 in SubUmaxRo.
                UMaxZona = 0.9
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8
            Case Is = 4 'ravni pod
                UMaxZona = 0.9
                Rsi = 0.1
                Rse = 0.08
                Fx = 0.8
            Case Is = 5 'pod hodnika
                ' Cases 5 and 7 share limits of 0.35, 0.3 and 0.25. Cases 6, 8 and 9 use the same
                ' set as walls. Resistances follow the same tv pattern as in SubUmaxRo.
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.35
                    Case "B"
                        UMaxZona = 0.3
                    Case "C"
                        UMaxZona = 0.25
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
            Case Is = 6 'unutarnji strop
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.45
                    Case "B"
                        UMaxZona = 0.4
                    Case "C"
                        UMaxZona = 0.35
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
            Case Is = 7 'stropovi u odnosu - ravni zavrsni strop
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.35
                    Case "B"
                        UMaxZona = 0.3
                    Case "C"
                        UMaxZona = 0.25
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
            Case Is = 8
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.45
                    Case "B"
                        UMaxZona = 0.4
                    Case "C"
                        UMaxZona = 0.35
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

            Case Is = 9 'zgrada cija temperatura je poznata 
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.45
                    Case "B"
                        UMaxZona = 0.4
                    Case "C"
                        UMaxZona = 0.35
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

            Case Is = 10 'nema razmjene topline ravni krov

                ' Cases 10 to 15 and 23 share limits of 2.1, 1.8 and 1.5 with zero surface
                ' resistances. Zone C gives R'min = 1/1.5 ≈ 0.667, shown as "0.67".
                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1


            Case Is = 11 ' kosi krov potkrovlje

                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 12 'nema razmjene topline 

                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 13 ' lijeftum

                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1


            Case Is = 14 ' kos. zavrr. strop

                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 15 ' SHODNO S

                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1

                Rsi = 0
                Rse = 0
                Fx = 1



            Case Is = 16 ' Zidovi prema zzp
                UMaxZona = 0.9
                Rsi = 0.13
                Rse = 0.08
                Fx = 0.8

            Case Is = 17 ' ravni pod
                ' Case 17 is fixed at 0.5 for every zone, which gives R'min = 2.00.
                UMaxZona = 0.5
                Rsi = 0.13
                Rse = 0.13
                Fx = 0.5

            Case Is = 18 ' Zidovi prema tlu
                ' Ground cases 18 and 19 use limits of 0.5, 0.45 and 0.4 by zone, with different
                ' resistances and Fx for walls (0.8) and floors (0.5).
                Select Case Zona
                    Case "A"
                        UMaxZona = 0.5
                    Case "B"
                        UMaxZona = 0.45
                    Case "C"
                        UMaxZona = 0.4
                End Select
                Rsi = 0.1
                Rse = 0.1
                Fx = 0.8

            Case Is = 19 ' Ravni pod prema tlu

                Select Case Zona
                    Case "A"
                        UMaxZona = 0.5
                    Case "B"
                        UMaxZona = 0.45
                    Case "C"
                        UMaxZona = 0.4
                End Select
                Rsi = 0.17
                Rse = 0.17
                Fx = 0.5

            Case Is = 20 ' Zidovi grijanih prostora prema tlu
                UMaxZona = 0.5
                Rsi = 0.13
                Rse = 0
                Fx = 0.6

            Case Is = 21 ' Stropovi grijanih prostora prema tlu
                ' Case 21 here uses a constant Fx of 0.5, while SubUmaxRo derives it from the
                ' climatic zone.
                UMaxZona = 0.4
                Rsi = 0.17
                Rse = 0
                Fx = 0.5


            Case Is = 22 'Zidovi negrijanih prostora prema tlu
                UMaxZona = 0.5
                Rsi = 0.1
                Rse = 0
                Fx = 0.6

            Case Is = 23 ' Stropovi negrijanih prostora prema tlu
                Select Case Zona
                    Case "A"
                        UMaxZona = 2.1
                    Case "B"
                        UMaxZona = 1.8
                    Case "C"
                        UMaxZona = 1.5
                End Select
                Rsi = 0
                Rse = 0
                Fx = 1

            Case Is = 24 'stropovi grijanih prostora iznad tla
                Select Case Zona
                    ' Case 24 takes its limit by zone like cases 18 and 19, but its resistances
                    ' depend on NacinProracunaU rather than being fixed.
                    Case "A"
                        UMaxZona = 0.5
                    Case "B"
                        UMaxZona = 0.45
                    Case "C"
                        UMaxZona = 0.4
                End Select
                ' NacinProracunaU = 0 sets resistances by tv, and 1 sets them to zero. Any other
                ' value sets none of Rsi, Rse or Fx, so those keep values from an earlier call.
                If NacinProracunaU = 0 Then
                    If tv = 0 Then
                        Fx = 1
                        Rsi = 0.13
                        Rse = 0.04
                    Else
                        Fx = 1
                        Rsi = 0.13
                        Rse = 0.13
                    End If
                End If
                If NacinProracunaU = 1 Then
                    Rsi = 0
                    Rse = 0
                    Fx = 1
                End If
#End Region
                End Select
        ' Display follows the same steps as in SubUmaxRo. For example, zone A case 24 gives Umax =
        ' 0.5 and R'min = 1/0.5, shown as "2.00".
        Umax = UMaxZona
        If (Umax > 0) Then
            LabelRmin.Text() = "R'min = " & Format((1 / Umax), "0.00") & " m2K/W"
        Else
            LabelRmin.Text() = "R'min"
        End If

        LabelUmax.Text() = "Umax = " & Umax & " W/m2K"
        LabelRsi.Text() = "Rsi = " & Rsi & " m2K/W"
        LabelRse.Text() = "Rse = " & Rse & " m2K/W"
        LabelFx.Text() = "Fx = " & Fx
    End Sub
#End Region
End Class
