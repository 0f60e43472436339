' Drives row visibility in FormS1.DataGridViewSklopovi and fills values in
' MDIParent1.PodaciAll.PodaciE3 matrices, which are indexed by construction type and then by row.
' The two view methods filter grid rows for the current TipKonstrukcije. SubDrawGrid2 loads the
' SelRow entry into FormS1 and runs its steps. SubNi and SubEta store minimums chosen by type. The
' last two methods total areas. Results go into PodaciE3, FormS1, FormE5 or class fields, not
' return values.
Partial Public Class ClassE3

    ''' <summary>
    ''' Grid row InideksG-1 matches matrix column InideksG. With k=0 a row is shown when its flag is
    ''' False and UmaxMatrix is above 0; with k=1 the flag must be True; k=2 shows every row. Any
    ''' other k leaves ValueTest at its default False, so it acts like 0. On any error, such as a
    ''' grid with fewer than 25 rows, the loop stops and a message shows the error number.
    ''' </summary>
    Public Sub SubViewOmotac(k As Integer)
        On Error GoTo ErrorSubViewOmotac

        Dim InideksG As Integer
        Dim Value As Boolean
        Dim ValueUmax As Decimal
        Dim ValueTest As Boolean

        For InideksG = 1 To 25
            Value = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, InideksG)
            ValueUmax = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, InideksG)
            Select Case k
                Case 0
                    ValueTest = False
                Case 1
                    ValueTest = True
                Case 2
                    FormS1.DataGridViewSklopovi.Rows(InideksG - 1).Visible = True
                    ' Skips the flag test so the row stays visible.
                    GoTo jump
            End Select
            If Value = ValueTest And ValueUmax > 0 Then
                FormS1.DataGridViewSklopovi.Rows(InideksG - 1).Visible = True
            Else
                FormS1.DataGridViewSklopovi.Rows(InideksG - 1).Visible = False
            End If
jump:
        Next

        Exit Sub
ErrorSubViewOmotac:
        MsgBox("ErrorSubViewOmotac  " & CStr(Err.Number))
    End Sub


    ''' <summary>
    ''' Uses the same filter as SubViewOmotac, but tests VentBooleanMatrix instead.
    ''' </summary>
    Public Sub SubViewVent(k As Integer)

        On Error GoTo ErrorSubViewOmotac

        Dim InideksG As Integer
        Dim Value As Boolean
        Dim ValueUmax As Decimal
        Dim ValueTest As Boolean

        For InideksG = 1 To 25
            Value = MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, InideksG)
            ValueUmax = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, InideksG)

            Select Case k
                Case 0
                    ValueTest = False
                Case 1
                    ValueTest = True
                Case 2
                    FormS1.DataGridViewSklopovi.Rows(InideksG - 1).Visible = True
                    GoTo jump
            End Select
            If Value = ValueTest And ValueUmax > 0 Then
                FormS1.DataGridViewSklopovi.Rows(InideksG - 1).Visible = True
            Else
                FormS1.DataGridViewSklopovi.Rows(InideksG - 1).Visible = False
            End If
jump:
        Next
        Exit Sub
ErrorSubViewOmotac:
        MsgBox("ErrorSubViewVent  " & CStr(Err.Number))
    End Sub
    ''' <summary>
    ''' Copies the SelRow entry of the current TipKonstrukcije into FormS1. One orientation value
    ''' goes into OrijentacijaSklopa and into three FormS1 field and combo pairs. Rsi and Rse are
    ''' copied into PodaciE3 as Double before the FormS1 calls below run.
    ''' </summary>
    Public Sub SubDrawGrid2()
        Dim Ori As Integer

        Ori = MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        OrijentacijaSklopa = Ori
        FormS1.ComboBoxOrijentacija.Text = CStr(Ori)
        FormS1.OrijentacijaTemp = Ori
        FormS1.ComboBoxOrijentacijaTemp.Text = CStr(Ori)
        FormS1.OrijentacijaDif = Ori
        FormS1.ComboBoxOrijentacijaDif.Text = CStr(Ori)
        MDIParent1.PodaciAll.PodaciE3.RsiKonstrukcije = CDbl(MDIParent1.PodaciAll.PodaciE3.RsiMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow))
        MDIParent1.PodaciAll.PodaciE3.RseKonstrukcije = CDbl(MDIParent1.PodaciAll.PodaciE3.RseMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow))
        FormS1.TextBoxCode.Text = MDIParent1.PodaciAll.PodaciE3.code

        ' Marks the form as holding an existing entry and opens the first tab. It then runs code
        ' read, OK and calculation in that order.
        FormS1.Postojece = True

        FormS1.TabControl1.SelectedIndex = 0
        FormS1.SubButtonCodeRead()
        FormS1.SubOK()
        FormS1.SubButtonCalc()

    End Sub
    ''' <summary>
    ''' For TipK 1, 2, 7 or 8, stores 10 when Compass is 1 and 15 otherwise. TipK 5 or 6 store 25,
    ''' and every other TipK stores 0.
    ''' </summary>
    Public Sub SubNi(TipK As Integer, red As Integer, Compass As Integer)
        Dim NiMin As Integer = 0
        If TipK = 1 Or TipK = 2 Or TipK = 7 Or TipK = 8 Then
            If Compass = 1 Then
                NiMin = 10
            Else
                NiMin = 15
            End If
        End If

        If TipK = 5 Or TipK = 6 Then
            NiMin = 25
        End If

        MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(TipK, red) = NiMin
    End Sub
    ''' <summary>
    ''' For TipK 1, 2, 7 or 8, the base 6 becomes 7 for Compass 4 or 5 and 8 for Compass 6 or 7.
    ''' TipK 5 or 6 give 14 when hladnjaca is set and 10 when it isn't. Other TipK values store 0.
    ''' </summary>
    Public Sub SubEta(TipK As Integer, red As Integer, Compass As Integer, hladnjaca As Boolean)
        Dim EtaMin As Integer = 0
        If TipK = 1 Or TipK = 2 Or TipK = 7 Or TipK = 8 Then
            EtaMin = 6
            If Compass = 6 Or Compass = 7 Then EtaMin = 8
            If Compass = 4 Or Compass = 5 Then EtaMin = 7
        End If

        If TipK >= 5 And TipK <= 6 Then
            If hladnjaca Then EtaMin = 14 Else EtaMin = 10
        End If

        MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(TipK, red) = EtaMin
    End Sub
    ''' <summary>
    ''' Adds the eight directional areas and Rezerva7Decimal into AMatrix(tip, n). Ri, Rs, PakU and
    ''' Rw are reused for the second group. E.g. N=10, E=5, S=10, W=5 and the rest 0 give 30.
    ''' </summary>
    Public Sub SubPovrsinaSklopaOrijentacija(tip As Integer, n As Integer)

        Dim PakU As Decimal
        Dim PodU As Decimal
        Dim Ri As Decimal
        Dim Rs As Decimal
        Dim Rw As Decimal

        Ri = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip, n))
        Rs = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip, n))
        PakU = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip, n))
        Rw = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip, n))
        PodU = CDec(MDIParent1.PodaciAll.PodaciE3.Rezerva7DecimalMatrix(tip, n))

        Dim Suma1 = Ri + Rs + PakU + Rw + PodU

        Ri = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_NE(tip, n))
        Rs = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_NW(tip, n))
        PakU = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_SE(tip, n))
        Rw = CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix_SW(tip, n))

        Dim Suma2 As Decimal = Ri + Rs + PakU + Rw
        Dim SumaTot = Suma1 + Suma2
        MDIParent1.PodaciAll.PodaciE3.AMatrix(tip, n) = CDec(SumaTot)
    End Sub
    Public Sub SubUdeoProzora()
        Dim SumaOmotacac As Decimal
        Dim SumaZidovi As Decimal
        Dim i As Integer


        On Error GoTo error1

        ' Rows 1 to 49 count only where OmotacBooleanMatrix is True. Type 10 goes into
        ' SumaOmotacac and type 1 into SumaZidovi.
        For i = 1 To 49
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(10, i) = True Then
                SumaOmotacac = SumaOmotacac + CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix(10, i))
            End If
        Next

        For i = 1 To 49
            If MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(1, i) = True Then
                SumaZidovi = SumaZidovi + CDec(MDIParent1.PodaciAll.PodaciE3.AMatrix(1, i))
            End If
        Next
        ' With a zero wall sum, both outputs keep their earlier values. E.g. sums of 20 and 80
        ' give UdeoProzora 25.00 and FaktorZastakljenja 0.20 (20/100), each rounded to two places
        ' through Format.
        If SumaZidovi > 0 Then
            UdeoProzora = CDec(Format(SumaOmotacac * 100 / SumaZidovi, "0.00"))
            FormE5.FaktorZastakljenja = CDec(Format(SumaOmotacac / (SumaZidovi + SumaOmotacac), "0.00"))
        End If
        Exit Sub
error1:
        MsgBox("ErrorSubUdeoProzora,  Err.Num= " & CStr(Err.Number))
    End Sub
End Class
