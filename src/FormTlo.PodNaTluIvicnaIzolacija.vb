' Drives a Windows Forms calculation form for heat flow through a floor on the ground and through
' a basement floor and wall, with optional edge insulation. On load it binds property grids to
' shared data objects on MDIParent1. It then reads two stored code strings from columns 20 and 21
' of the selected row and runs the calculation routines. Class-level fields such as LambdaTla, Dt,
' Bprim, Uo and U are set by one routine and read by the next, so the order of calls matters: soil
' values, then dt, then B' and Uo, then ΔΨ and U. Combo and text box handlers store each edited
' value back into PodaciE3 matrices and rerun the dependent steps.
Imports EvdaRen.JezikNamespace
Partial Public Class FormTlo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each time the form gains focus, Sklop1 is re-read from IDMatrix at the current construction
    ''' type and selected row, and the language texts are reapplied.
    ''' </summary>
    Private Sub FormTlo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Sklop1 = MDIParent1.PodaciAll.PodaciE3.IDMatrix(MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow)
        SubJezik(FormIntro.Jezik)
    End Sub

    Private Sub FormTlo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is raised for the whole load sequence and cleared at its last step.
        OnLoadBoolean = True
        Me.MdiParent = MDIParent1
        Me.Top = 0
        Me.Left = 0
        SubJezik(FormIntro.Jezik)
        ' A PropertyGrid edits the object it is given, so changes made in these grids go straight
        ' into the shared MDIParent1.PodaciNew objects.
        PropertyGridPodNaTlu.SelectedObject = MDIParent1.PodaciNew.PodaciPodNaTlu
        PropertyGridPodnaIzolacija.SelectedObject = MDIParent1.PodaciNew.PodaciPodnaIzolacija
        PropertyGridPNT2.SelectedObject = MDIParent1.PodaciNew.PodaciPNTuPodrumu
        PropertyGridZT.SelectedObject = MDIParent1.PodaciNew.PodaciZTuPodrumu
        PropertyGridIvicnaIzolacija.SelectedObject = MDIParent1.PodaciNew.PodaciIvicnaIzolacija
        Call SubReadPTcode(0)

        ComboBoxIvicnaIzolacijaCase.SelectedIndex = IvicnaIzolacijaCase

        Dim InputSklop, InputSelRow As Integer

        InputSklop = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        InputSelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' Column 20 of the selected row holds the ZT code and column 21 the PT code. Each code is
        ' loaded into its text box and parsed before its own calculation runs.
        TextBoxZTcode.Text = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(20, InputSelRow)
        Call SubReadZTcode(0)
        Call SubRacunicaPNT2()

        TextBoxPTcode.Text = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(21, InputSelRow)
        Call SubReadPTcode(0)
        Call SubRacunica()

        FormS1.SubNacinProracunaU(InputSklop, InputSelRow)
        OnLoadBoolean = False
    End Sub

    Sub SubProveraUslovaZaPodNaTlu()

    End Sub


    ''' <summary>
    ''' B' is twice A divided by O; for example A = 100 and O = 40 give 200 / 40 = 5.000. If O is
    ''' zero or negative, B' is set to 0 to avoid dividing by zero.
    ''' </summary>
    Sub SubKarakteristicnaDimezijaPoda()
        If O > 0 Then
            Bprim = 2 * A / O
        Else
            Bprim = 0
        End If
        LabelBprim.Text = "B' = " & Format(Bprim, "0.000") & " m²"
    End Sub

    ''' <summary>
    ''' This is the same B' rule applied to the second set of values (A2, O2), which feeds the
    ''' basement calculations.
    ''' </summary>
    Sub SubKarakteristicnaDimezijaPoda2()
        If O2 > 0 Then
            Bprim2 = 2 * A2 / O2
        Else
            Bprim2 = 0
        End If
        LabelBprim2.Text = "B' = " & Format(Bprim2, "0.000") & " m²"
    End Sub


    ''' <summary>
    ''' Soil table by index: 0 gives λ 1.5 with capacity 3·10^6, 1 gives 2 with 2·10^6, and 2 gives
    ''' 3.5 with 2·10^6. Any other index leaves the previous values in place but still refreshes the
    ''' label.
    ''' </summary>
    Sub SubVrstaTla(ByVal i As Integer)
        Select Case i
            Case 0
                LambdaTla = 1.5
                ToplotniKapacitetTla = 3 * 10 ^ 6
            Case 1
                LambdaTla = 2
                ToplotniKapacitetTla = 2 * 10 ^ 6
            Case 2
                LambdaTla = 3.5
                ToplotniKapacitetTla = 2 * 10 ^ 6
        End Select
        LabelLambdaTla.Text = ModuleJezik.ToplotnaProvodljivostTla(FormIntro.Jezik) & " λ= " & CStr(LambdaTla) & " W/mK"
    End Sub
    ''' <summary>
    ''' Same soil table, written to the basement's soil fields.
    ''' </summary>
    Sub SubVrstaTla2(ByVal i As Integer)
        Select Case i
            Case 0
                LambdaTla2 = 1.5
                ToplotniKapacitetTla2 = 3 * 10 ^ 6
            Case 1
                LambdaTla2 = 2
                ToplotniKapacitetTla2 = 2 * 10 ^ 6
            Case 2
                LambdaTla2 = 3.5
                ToplotniKapacitetTla2 = 2 * 10 ^ 6
        End Select
        LabelLambdaTla2.Text = ModuleJezik.ToplotnaProvodljivostTla(FormIntro.Jezik) & " λ= " & CStr(LambdaTla2) & " W/mK"
    End Sub

    Private Sub ComboBoxVrsteTla_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxVrsteTla.MouseClick
        Me.BringToFront()
    End Sub
    Private Sub ComboBoxVrsteTla_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVrsteTla.MouseHover
        ' sender is typed Object, so the backcolor member is resolved late, at run time.
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxVrsteTla_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVrsteTla.MouseLeave
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxVrsteTla_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVrsteTla.SelectedIndexChanged

        sender.backcolor = boja0

        ' The index is persisted as a decimal in row 2, column 7. An index of -1 matches no case
        ' in SubVrstaTla, so the old soil values stay.
        VrstaTla = ComboBoxVrsteTla.SelectedIndex
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 7) = VrstaTla


        SubVrstaTla(VrstaTla)
        SubRacunica()

    End Sub

    ''' <summary>
    ''' dt is w plus λ times the sum of the three resistances. For example w = 0.3, λ = 2 and
    ''' resistances totalling 2.5 give 0.3 + 5 = 5.300.
    ''' </summary>
    Sub SubCalcDt()
        Dt = w + LambdaTla * (Rsi + Rf + Rse)
        LabelDt.Text = "dt = " & Format(Dt, "0.000") & " m"
    End Sub


    Sub SubCalcDt2()
        Dt2 = w2 + LambdaTla2 * (RsiF2 + Rf2 + RseF2)
        LabelDt2.Text = "dt = " & Format(Dt2, "0.000") & " m"

        Dim strKomentarDt2 As String = ""
        Dim strZnak As String = ""
        Dim DtPlus As Decimal

        ' The label compares dt + z/2 with B'. An exact tie falls into the " > " branch.
        DtPlus = Dt2 + Z2 / 2

        If DtPlus < Bprim2 Then
            strZnak = " < "
        Else
            strZnak = " > "
        End If

        strKomentarDt2 = "dt + z/2 = "
        strKomentarDt2 = strKomentarDt2 & DtPlus & strZnak & "B'"
        strKomentarDt2 = strKomentarDt2 & strZnak & Format(Bprim2, "0.000")

        LabelKomentarDt2.Text = strKomentarDt2
   End Sub

    Sub SubCalcDw()
        ' dw uses the basement soil λ2 together with the wall resistances.
        Dw = LambdaTla2 * (RsiW + Rw + RseW)
        LabelDw.Text = "dw = " & Format(Dw, "0.000") & " m"
    End Sub

    Sub SubCalcUo()
        ' If dt is not positive, the routine returns with Uo, Ls and the labels unchanged.
        If Dt <= 0 Then
            Exit Sub
        End If
        SubKarakteristicnaDimezijaPoda()
        ' π is taken as 3.142. With λ = 2, B' = 5 and dt = 1, the first branch gives 4 / 16.71 =
        ' 0.2394 times ln(16.71) = 2.816, so Uo ≈ 0.674. When B' is 0 the second branch reduces to
        ' λ / dt.
        If Dt <= Bprim And Bprim > 0 Then
            Dim Prvi, Drugi As Decimal
            Prvi = 0
            Drugi = 0
            Prvi = 2 * LambdaTla / (3.142 * Bprim + Dt)
            Drugi = Math.Log((3.142 * Bprim) / Dt + 1)
            Uo = Prvi * Drugi
            FormulaUo = "Uo = (2λ/(π*B'+ dt)) * ln(((π*B')/dt)+1)"
        Else
            Uo = LambdaTla / (0.457 * Bprim + Dt)
            FormulaUo = "Uo = λ / (0.457*B'+dt)"
        End If
        ' Ls adds Uo times A to O times Psi, using the Uo just computed.
        Ls = Uo * A + O * Psi
        LabelLs.Text = "Ls = " & Format(Ls, "0.000") & " W/K"

        LabelFormulaBprim.Text = FormulaBprim
        LabelFormulaDt.Text = FormulaDt
        LabelFormulaUo.Text = FormulaUo

        LabelUo.Text = "Uo = " & Format(Uo, "0.000") & " W/m²K"
    End Sub
    Sub SubCalcLs()
        ' Recomputes Ls from whatever Uo currently holds, without recalculating Uo.
        Ls = Uo * A + O * Psi
        LabelLs.Text = "Ls = " & Format(Ls, "0.000") & " W/K"
    End Sub
    Sub SubCalcUbf()
        ' If dt2 is not positive, Ubf and its labels keep their previous values.
        If Dt2 <= 0 Then
            Exit Sub
        End If
        ' The basement floor adds half the depth z to dt. The test is strict <, unlike the ≤ used
        ' for Uo. The soil is the basement's (λ2), the same one dt2 was computed with.
        If (Dt2 + 0.5 * Z2) < Bprim2 And Bprim2 > 0 Then
            Dim Prvi, Drugi As Decimal
            Prvi = 0
            Drugi = 0
            Prvi = 2 * LambdaTla2 / (3.142 * Bprim2 + Dt2 + 0.5 * Z2)
            Drugi = Math.Log((3.142 * Bprim2) / (Dt2 + 0.5 * Z2) + 1)
            Ubf = Prvi * Drugi
            FormulaUbf = "Ubf = (2λ/(π*B'+ dt + 0.5*z)) * ln(((π*B')/(dt+0.5*z))+1)"
        Else
            Ubf = LambdaTla2 / (0.457 * Bprim2 + Dt2 + 0.5 * Z2)
            FormulaUbf = "Ubf = λ/(0.457*B'+dt+0.5*z)"
        End If

        LabelFormulaUbf.Text = FormulaUbf

        LabelUbf.Text = "Ubf = " & Format(Ubf, "0.000") & " W/m²K"
    End Sub

    Sub SubCalcUgf()
        If Dt <= 0 Then
            Exit Sub
        End If
        ' Same shape as Uo, but z/2 is added to dt and the test is strict. The result is written
        ' into the Uo labels, so whichever of the two routines runs last is what gets displayed.
        If (Dt + 0.5 * Z) < Bprim And Bprim > 0 Then
            Dim Prvi, Drugi As Decimal
            Prvi = 0
            Drugi = 0
            Prvi = 2 * LambdaTla / (3.142 * Bprim + Dt + 0.5 * Z)
            Drugi = Math.Log((3.142 * Bprim) / (Dt + 0.5 * Z) + 1)
            Ugf = Prvi * Drugi
            FormulaUgf = "Ugf = (2λ/(π*B'+ dt + 0.5*z)) * ln(((π*B')/(dt+0.5*z))+1)"
        Else
            Ugf = LambdaTla / (0.457 * Bprim + Dt + 0.5 * Z)
            FormulaUgf = "Ugf = λ/(0.457*B'+dt+0.5*z)"
        End If

        Ls = Ugf * A + O * Psi
        LabelLs.Text = "Ls = " & Format(Ls, "0.000") & " W/K"

        LabelFormulaBprim.Text = FormulaBprim
        LabelFormulaDt.Text = FormulaDt
        LabelFormulaUo.Text = FormulaUgf

        LabelUo.Text = "Ugf = " & Format(Ugf, "0.000") & " W/m²K"
        ' U is set straight to Ugf, without the edge-insulation term added in
        ' SubDeltaPsiIvicneIzolacije.
        U = Ugf
        LabelU.Text = "U = " & Format(U, "0.000") & " W/m²K"
    End Sub
    Sub SubCalcUbw()
        ' All three of dt2, dw and z2 must be positive, because z2 and dw are divisors below.
        If Dt2 <= 0 Then
            Exit Sub
        End If
        If Dw <= 0 Then
            Exit Sub
        End If
        If Z2 <= 0 Then
            Exit Sub
        End If

        Dim Prvi, Drugi, Treci As Decimal
        Prvi = 0
        Drugi = 0
        Treci = 0
        ' Ubw = (2λ/(πz)) · (1 + 0.5·dt/(dt+z)) · ln(z/dw + 1). For λ = 2, z = 2, dt = 1 and dw =
        ' 1 this is 0.6365 · 1.1667 · 1.0986 ≈ 0.816.
        Prvi = 2 * LambdaTla2 / (3.142 * Z2)
        Drugi = 1 + 0.5 * Dt2 / (Dt2 + Z2)
        Treci = Math.Log((Z2 / Dw) + 1)
        Ubw = Prvi * Drugi * Treci

        Ls = Uo * A + O * Psi
        LabelLs.Text = CStr(Ls)
        LabelUbw.Text = "Ubw = " & Format(Ubw, "0.000") & " W/m²K"

    End Sub
    Private Sub ComboBoxIvicnaIzolacijaCase_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxIvicnaIzolacijaCase.MouseHover
        sender.backcolor = boja2
    End Sub
    Private Sub ComboBoxIvicnaIzolacijaCase_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxIvicnaIzolacijaCase.MouseLeave
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxIvicnaIzolacijaCase_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxIvicnaIzolacijaCase.SelectedIndexChanged
        sender.backcolor = boja0
        ' The index is stored and shown as a raw number. ΔΨ and U are recomputed, the sketch is
        ' redrawn, and the rebuilt PTcode is saved into column 21 of the selected row.
        IvicnaIzolacijaCase = ComboBoxIvicnaIzolacijaCase.SelectedIndex
        LabelIvicnaIzolacijaCase.Text = CStr(IvicnaIzolacijaCase)

        SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
        PictureBoxIvicna.Refresh()
        SubText1()
        SubWritePTcode()
        Dim InputSelRow As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(21, InputSelRow) = PTcode

    End Sub

    Sub SubDeltaPsiIvicneIzolacije(ByVal i As Integer)
        ' Any run-time error jumps to the handler at the end, which only shows the error number.
        ' Fields already assigned before the error keep their new values.
        On Error GoTo GreskaEx
        ' When Z is positive the routine returns at once, leaving ΔΨ and U at their previous
        ' values.
        If Z > 0 Then   'ako je podrumski kat, permetar nema uticaja
            FormulaU = "U = Uo"
            LabelFormulaU.Text = FormulaU
            Exit Sub
        End If
        Dim StringArray(5) As String
        Select Case i
            Case 0  'nema ivicnu izolaciju
                StringArray(0) = "λ " & ModuleJezik.IvicneIzolacije(FormIntro.Jezik) & " [W/mK]"
                StringArray(1) = ModuleJezik.DebljinaIvicneIzolacije(FormIntro.Jezik) & " [m]"
                StringArray(2) = ModuleJezik.SirinaIvicneIzolacije(FormIntro.Jezik) & " [m]"
                StringArray(3) = ModuleJezik.VisinaIvicneIzolacije(FormIntro.Jezik) & " [m]"
                DeltaPsiIvicneIzolacije = 0
                FormulaU = "U = Uo"
            Case 1  'horizontalna ivicna izolacija
                StringArray(0) = "λ " & ModuleJezik.HorIvicneIzolacije(FormIntro.Jezik) & " [W/mK]"
                StringArray(1) = ModuleJezik.DebljinaHorIvicneIzolacije(FormIntro.Jezik) & " [m]"
                StringArray(2) = ModuleJezik.SirinaHorIvicneIzolacije(FormIntro.Jezik) & " [m]"
                StringArray(3) = ""
                If DebljinaIvicneIzolacije = 0 Or LambdaIvicneIzolacije = 0 Or LambdaTla = 0 Then
                    Rprim = 0
                    Dprim = 0
                Else
                    ' R' is the insulation resistance minus the resistance of the same thickness
                    ' of soil, and d' converts it to an equivalent soil depth. For d = 0.05, λins
                    ' = 0.04 and λ = 2: R' = 1.25 − 0.025 = 1.225, so d' = 2.45.
                    Rprim = DebljinaIvicneIzolacije / LambdaIvicneIzolacije - DebljinaIvicneIzolacije / LambdaTla
                    Dprim = Rprim * LambdaTla
                End If
                If Dt > 0 Then
                    ' Continuing that example with dt = 1 and width 1: ln 2 − ln(1/3.45 + 1) =
                    ' 0.6931 − 0.2545 = 0.4386, and multiplying by −2/π gives ΔΨ ≈ −0.279. If dt
                    ' is not positive, the earlier ΔΨ is kept.
                    DeltaPsiIvicneIzolacije = -LambdaTla / Math.PI * (Math.Log((SirinaIvicneIzolacije / Dt) + 1) - Math.Log((SirinaIvicneIzolacije / (Dt + Dprim)) + 1))
                End If
                FormulaU = "U = Uo + (2ΔΨ/B')"
            Case 2  'vertikalna ivicna izolacija
                StringArray(0) = "λ " & ModuleJezik.VerIvicneIzolacije(FormIntro.Jezik) & " [W/mK]"
                StringArray(1) = ModuleJezik.DebljinaVerIvicneIzolacije(FormIntro.Jezik) & " [m]"
                StringArray(2) = ""
                StringArray(3) = ModuleJezik.VisinaVerIvicneIzolacije(FormIntro.Jezik) & " [m]"
                If DebljinaIvicneIzolacije = 0 Or LambdaIvicneIzolacije = 0 Or LambdaTla = 0 Then
                    Rprim = 0
                    Dprim = 0
                Else
                    If LambdaIvicneIzolacije > 0 And LambdaTla > 0 Then
                        Rprim = DebljinaIvicneIzolacije / LambdaIvicneIzolacije - DebljinaIvicneIzolacije / LambdaTla
                    End If
                    Dprim = Rprim * LambdaTla
                End If
                If Dt > 0 Then  'ako je Dt = 0 onda Psi = 0
                    ' The vertical case uses twice the height in place of the width. Only this
                    ' case resets ΔΨ to 0 when dt is not positive; cases 1 and 3 keep the earlier
                    ' value.
                    DeltaPsiIvicneIzolacije = -LambdaTla / Math.PI * (Math.Log((2 * VisinaIvicneIzolacije / Dt) + 1) - Math.Log((2 * VisinaIvicneIzolacije / (Dt + Dprim)) + 1))
                Else
                    DeltaPsiIvicneIzolacije = 0
                End If
                FormulaU = "U = Uo + (2ΔΨ/B')"
            Case 3  'ivicna izolacija uz zid 
                StringArray(0) = "λ " & ModuleJezik.TemeljnogZida(FormIntro.Jezik) & " [W/mK]"
                StringArray(1) = ModuleJezik.Debljina(FormIntro.Jezik) & " " & ModuleJezik.TemeljnogZida(FormIntro.Jezik)
                StringArray(2) = ""
                StringArray(3) = ModuleJezik.Visina(FormIntro.Jezik) & " " & ModuleJezik.TemeljnogZida(FormIntro.Jezik)
                ' No zero-thickness guard applies here. If either λ is not positive, Rprim keeps
                ' its earlier value.
                If LambdaIvicneIzolacije > 0 And LambdaTla > 0 Then
                    Rprim = DebljinaIvicneIzolacije / LambdaIvicneIzolacije - DebljinaIvicneIzolacije / LambdaTla
                End If
                Dprim = Rprim * LambdaTla
                If Dt > 0 Then  'ako je Dt = 0 onda Psi = 0
                    DeltaPsiIvicneIzolacije = -LambdaTla / Math.PI * (Math.Log((2 * VisinaIvicneIzolacije / Dt) + 1) - Math.Log((2 * VisinaIvicneIzolacije / (Dt + Dprim)) + 1))
                End If
                FormulaU = "U = Uo + (2ΔΨ/B')"
        End Select

        LabelFormulaDeltaPsi.Text = FormulaDeltaPsi
        LabelDeltaPsiIvicneIzolacije.Text = "ΔΨ = " & Format(DeltaPsiIvicneIzolacije, "0.000") & " W/mK"

        LabelFormulaU.Text = FormulaU
        ' B' is refreshed before use. U = Uo + 2ΔΨ/B', so Uo 0.674, ΔΨ −0.279 and B' 5 give about
        ' 0.562. When B' is 0, U keeps its previous value.
        SubKarakteristicnaDimezijaPoda()
        If Bprim > 0 Then
            U = Uo + (2 * DeltaPsiIvicneIzolacije) / Bprim
        End If

        LabelU.Text = "U = " & Format(U, "0.000") & " W/m²K"
        Exit Sub
GreskaEx:
        MsgBox("ErrorSubDeltaPsiIvicneIzolacije   " & Err.Number)
    End Sub

    Private Sub TextBoxDebljinaIvicneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja2
    End Sub
    Private Sub TextBoxDebljinaIvicneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
    End Sub

    Private Sub TextBoxDebljinaIvicneIzolacije_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
        Dim NumVal As Decimal
        ' FormNumeric parses the text and exposes the result through NumberFromString.
        FormNumeric.SubConvertStringToNumber(sender.text)
        NumVal = FormNumeric.NumberFromString
        ' A negative value is ignored and nothing is stored. PTcode is still rebuilt from the
        ' current fields either way.
        If NumVal >= 0 Then
            DebljinaIvicneIzolacije = NumVal
            SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
            MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 12) = DebljinaIvicneIzolacije
            SubText1()
        End If
        SubWritePTcode()
    End Sub
    Private Sub TextBoxSirinaIvicneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja2
    End Sub
    Private Sub TextBoxSirinaIvicneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
    End Sub

    Private Sub TextBoxSirinaIvicneIzolacije_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
        Dim NumVal As Decimal
        FormNumeric.SubConvertStringToNumber(sender.text)
        NumVal = FormNumeric.NumberFromString
        ' In the horizontal case the width has a lower limit of 0.5. Writing 0.5 back into the box
        ' changes its text, which raises TextChanged again with the clamped value.
        If NumVal < 0.5 And IvicnaIzolacijaCase = 1 Then
            NumVal = 0.5
            sender.text = 0.5
        End If
        SirinaIvicneIzolacije = NumVal
        SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
        ' The width is persisted in row 2, column 13, next to the thickness in column 12.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 13) = SirinaIvicneIzolacije
        SubText1()
        SubWritePTcode()
    End Sub
    Private Sub TextBoxLambdaIvicneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja2
    End Sub
    Private Sub TextBoxLambdaIvicneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
    End Sub

End Class
