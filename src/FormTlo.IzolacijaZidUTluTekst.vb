' Collects the insulation, soil and area inputs of a ground heat-loss form and turns them into
' heat-transfer values and printable reports. Each input handler parses or reads the new value,
' applies any lower bound, stores it in a fixed column of row 2 of PodaciE3.Rezerva1DecimalMatrix,
' then reruns the dependent calculations and rebuilds the report text and code. There are two
' parallel paths: floor on ground (SubText1, U, PTcode) and wall in ground (SubRacunicaPNT2,
' SubText2, Ubw, ZTcode). SubOK takes the chosen result into the building's structure matrices and
' starts the whole-building energy recalculation.
Imports System.Math
Imports EvdaRen.JezikNamespace

Partial Public Class FormTlo
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxLambdaIvicneIzolacije_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja0
        ' The parsed value is read back from the shared NumberFromString, so the conversion call
        ' must come before the read.
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim x As Decimal = FormNumeric.NumberFromString
        ' The 0.03 floor applies only in edge insulation cases 1 and 2. For example, entering 0.01
        ' in case 1 gives 0.03 and rewrites the box, while in case 0 the 0.01 is kept. If this
        ' handler is attached to TextChanged, the rewrite raises it once more with 0.03, which
        ' passes the check.
        If x < 0.03 Then
            If IvicnaIzolacijaCase = 1 Or IvicnaIzolacijaCase = 2 Then
                x = 0.03
                sender.text = 0.03
            End If
        End If

        ' The field is updated before SubDeltaPsiIvicneIzolacije runs, so that calculation sees
        ' the new conductivity.
        LambdaIvicneIzolacije = x
        SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)

        ' Column 11 of row 2 holds the edge insulation conductivity.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 11) = LambdaIvicneIzolacije

        ' The report and code are rebuilt last so they reflect the recalculated delta psi.
        SubText1()
        SubWritePTcode()

    End Sub

    Private Sub TextBoxVisinaIvicneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja2

    End Sub

    Private Sub TextBoxVisinaIvicneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja0

    End Sub

    Private Sub TextBoxVisinaIvicneIzolacije_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja0
        FormNumeric.SubConvertStringToNumber(sender.text)
        Dim x As Decimal = FormNumeric.NumberFromString
        ' The 0.5 floor on height applies only in case 2. Entering 0.3 in case 1 keeps 0.3.
        If x < 0.5 And IvicnaIzolacijaCase = 2 Then
            x = 0.5
            sender.text = 0.5
        End If

        VisinaIvicneIzolacije = x
        SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)

        ' Column 14 of row 2 holds the edge insulation height.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 14) = VisinaIvicneIzolacije

        SubText1()
        SubWritePTcode()

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        ' Passes the floor-on-ground result U and its code PTcode.
        SubOK(U, PTcode)

    End Sub

    ''' <summary>
    ''' Despite its name, sender is the heat-transfer coefficient. The value and code go to the cell
    ''' at the current structure type and selected row, then the grid, envelope, transmission and
    ''' total energy are refreshed in that order.
    ''' </summary>
    Public Sub SubOK(ByVal sender As Decimal, ByVal code As String)

        Dim i As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim i1 As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' The value is stored through a three-decimal format, so 0.3456 becomes "0.346".
        MDIParent1.PodaciAll.PodaciE3.UMatrix(i, i1) = Format(sender, "0.000")
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(i, i1) = code
        FormStructureProperties.PropertyGrid1.Refresh()
        MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
        MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()
        ModuleFunkcije.SubCalcEnergijaAll()

    End Sub

    Private Sub ComboBoxPodnaIzolacijaCase_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxPodnaIzolacijaCase.MouseClick

        Me.BringToFront()

    End Sub

    Private Sub ComboBoxPodnaIzolacijaCase_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPodnaIzolacijaCase.MouseHover

        sender.backcolor = boja2

    End Sub

    Private Sub ComboBoxPodnaIzolacijaCase_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPodnaIzolacijaCase.MouseLeave

        sender.backcolor = boja0

    End Sub

    Private Sub ComboBoxPodnaIzolacijaCase_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPodnaIzolacijaCase.SelectedIndexChanged

        sender.backcolor = boja0

        ' With no item selected, SelectedIndex is -1. No case in SubPodnaIzolacija then matches,
        ' so Rf becomes 0.
        PodnaIzolacijaCase = ComboBoxPodnaIzolacijaCase.SelectedIndex

        ' Column 10 of row 2 holds the floor insulation case index.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 10) = PodnaIzolacijaCase
        LabelPodnaIzolacijaCase.Text = PodnaIzolacijaCase
        ' Rf is updated before SubRacunica so the main calculation uses the new floor resistance.
        SubPodnaIzolacija()
        SubRacunica()

    End Sub

    Private Sub LabelDt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelDt.Click

    End Sub

    Public Sub SubPodnaIzolacija()

        ' For case 1, a non-positive conductivity or thickness exits before any division. Rf and
        ' the stored value then keep their previous values.
        If PodnaIzolacijaCase = 1 And LambdaPodneIzolacije <= 0 Then Exit Sub
        If PodnaIzolacijaCase = 1 And DebljinaPodneIzolacije <= 0 Then Exit Sub
        Dim x As Decimal
        Select Case PodnaIzolacijaCase
            Case 0
                x = 0
            Case 1
                ' Resistance is thickness divided by conductivity. For example, 0.05 m / 0.04 W/mK
                ' gives 1.25 m²K/W.
                x = DebljinaPodneIzolacije / LambdaPodneIzolacije
        End Select
        ' Rf is rounded to two decimals through Format, and the same value is copied into
        ' PodaciPodNaTlu for the property grid.
        Rf = Format(x, "0.00")
        MDIParent1.PodaciNew.PodaciPodNaTlu.Rf = Rf
        PropertyGridPodNaTlu.Refresh()

    End Sub

    Private Sub TextBoxDebljinaPodneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja2

    End Sub

    Private Sub TextBoxDebljinaPodneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja0

    End Sub

    Private Sub TextBoxLambdaPodneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja2

    End Sub

    Private Sub TextBoxLambdaPodneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja0

    End Sub

    Private Sub TextBoxLambdaPodneIzolacije_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        sender.backcolor = boja0
        FormNumeric.SubConvertStringToNumber(sender.text)
        LambdaPodneIzolacije = FormNumeric.NumberFromString
        ' Column 8 of row 2 is always updated, but the dependent recalculation runs only when the
        ' depth Z is 0.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 8) = LambdaPodneIzolacije
        If Z = 0 Then
            SubPodnaIzolacija()
            SubCalcUo()
            SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
            SubText1()
        End If

        ' The code is rewritten on every change, even when no recalculation ran.
        SubWritePTcode()

    End Sub

    Public Sub SubRacunicaPNT2()

        Dim i As Integer
        Dim omoguceno As Boolean

        ' A non-positive area zeroes A2 and Bprim2 and disables ButtonOK2. The prompt is
        ' suppressed while OnLoadBoolean is set.
        If A2 <= 0 Then
            If Not OnLoadBoolean Then _
            MsgBox("Input " & ModuleJezik.Povrsina(FormIntro.Jezik) & " [m²]")
            A2 = 0
            Bprim2 = 0
            LabelBprim2.Text = Format(Bprim2, "0.000")

            omoguceno = False
        Else
            ' The characteristic dimension is computed, and OK enabled, only when both area and
            ' perimeter are positive. With A2 > 0 and O2 <= 0, omoguceno stays False, but the
            ' remaining calculations still run.
            If A2 > 0 And O2 > 0 Then
                SubKarakteristicnaDimezijaPoda2()
                omoguceno = True
            End If
            SubVrstaTla2(VrstaTla2)
            SubCalcDw()
            SubCalcDt2()
            SubCalcUbw()
            SubCalcUbf()
            SubText2()
        End If

        ' ZTcode is rebuilt in both branches and stored in row 20 of the string matrix for the
        ' selected row.
        SubWriteZTcode()

        i = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(20, i) = ZTcode

        ButtonOK2.Enabled = omoguceno

    End Sub

    Private Sub ComboBoxVrsteTla2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVrsteTla2.MouseHover

        sender.backcolor = boja2

    End Sub

    Private Sub ComboBoxVrsteTla2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVrsteTla2.MouseLeave

        sender.backcolor = boja0

    End Sub

    Private Sub ComboBoxVrsteTla2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVrsteTla2.SelectedIndexChanged

        sender.backcolor = boja0
        VrstaTla2 = ComboBoxVrsteTla2.SelectedIndex

        ' Column 30 of row 2 holds the soil type index for the wall-in-ground path.
        MDIParent1.PodaciAll.PodaciE3.Rezerva1DecimalMatrix(2, 30) = VrstaTla2
        SubVrstaTla2(VrstaTla2)
        ' SubRacunicaPNT2 calls SubVrstaTla2 again, but only when A2 is positive.
        SubRacunicaPNT2()

    End Sub

    Private Sub ButtonOK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK2.Click

        ' Passes the wall-in-ground result Ubw and its code ZTcode.
        SubOK(Ubw, ZTcode)

    End Sub

    Public Sub SubText1()

        ' All 31 entries are cleared first. The optional insulation blocks change how many lines
        ' are written, so a shorter report must not keep lines from an earlier one.
        Dim i As Integer = 0
        For i = 0 To 30
            PrintPodNaTlu(i) = ""
        Next

        Dim tekst As String = ""
        Dim j As Integer = FormIntro.Jezik

        i = 0
        PrintPodNaTlu(0) = PrenosToplotePrekoTla(FormIntro.Jezik)
        i = i + 1
        PrintPodNaTlu(i) = ModuleJezik.OznakaSklopa(FormIntro.Jezik) & " : " & Sklop1

        i = i + 1
        PrintPodNaTlu(i) = " "

        i = i + 1
        PrintPodNaTlu(i) = ModuleJezik.PovrsinaPoda(FormIntro.Jezik) & " A = " & A & " m²"

        i = i + 1
        PrintPodNaTlu(i) = ObimPoda(FormIntro.Jezik) & " P = " & O & "m"

        i = i + 1
        PrintPodNaTlu(i) = KarakteristicnaDimenzijaPoda(FormIntro.Jezik) & FormulaBprim

        i = i + 1
        PrintPodNaTlu(i) = LabelBprim.Text

        i = i + 1
        PrintPodNaTlu(i) = ModuleJezik.DebljinaZida(FormIntro.Jezik) & " w = " & w & " m"

        i = i + 1
        PrintPodNaTlu(i) = Dubina(FormIntro.Jezik) & " z = " & Z & " m"

        i = i + 1
        PrintPodNaTlu(i) = ToplotniOtporPoda(FormIntro.Jezik) & "Rsi=" & Rsi & " m²K/W ;  Rf = " & Rf & " m²K/W ;  Rse = " & Rse & " m²K/W "

        i = i + 1
        ' A zero floor resistance adds a note that it was neglected. Otherwise the line is left
        ' blank.
        If Rf = 0 Then
            PrintPodNaTlu(i) = ZanemarenToplotniOtporPodneKonstrukcije(FormIntro.Jezik)
        Else : PrintPodNaTlu(i) = " "
        End If

        i = i + 1
        PrintPodNaTlu(i) = ModuleJezik.VrstaTla(FormIntro.Jezik) & ComboBoxVrsteTla.Text & "  ;  " & LabelLambdaTla.Text

        i = i + 1
        PrintPodNaTlu(i) = " "

        i = i + 1
        PrintPodNaTlu(i) = DopunskiUticaji(FormIntro.Jezik) & " : " & ComboBoxPodnaIzolacijaCase.Text

        ' Floor insulation details are listed only when a case above 0 is selected.
        If PodnaIzolacijaCase > 0 Then
            i = i + 1
            PrintPodNaTlu(i) = ProvodljivostPodneIzolacije(FormIntro.Jezik) & " λ  [W/mK] = " & LambdaPodneIzolacije

            i = i + 1
            PrintPodNaTlu(i) = ModuleJezik.DebljinaPodneIzolacije(FormIntro.Jezik) & " d.i [m] = " & DebljinaPodneIzolacije

        End If

        i = i + 1
        PrintPodNaTlu(i) = IvicnaIzolacija(FormIntro.Jezik) & " : " & ComboBoxIvicnaIzolacijaCase.Text

        ' Edge insulation details, including the delta psi formula and result, are listed only for
        ' a case above 0.
        If IvicnaIzolacijaCase > 0 Then
            i = i + 1
            PrintPodNaTlu(i) = ProvodljivostIvicneIzolacije(FormIntro.Jezik) & " λ  [W/mK] = " & LambdaIvicneIzolacije

            i = i + 1
            PrintPodNaTlu(i) = ModuleJezik.DebljinaIvicneIzolacije(FormIntro.Jezik) & " [m] = " & DebljinaIvicneIzolacije

            i = i + 1
            PrintPodNaTlu(i) = ModuleJezik.SirinaIvicneIzolacije(FormIntro.Jezik) & " [m] = " & SirinaIvicneIzolacije

            i = i + 1
            PrintPodNaTlu(i) = ModuleJezik.VisinaIvicneIzolacije(FormIntro.Jezik) & " [m] = " & VisinaIvicneIzolacije

            i = i + 1
            PrintPodNaTlu(i) = FormulaDeltaPsi

            i = i + 1
            PrintPodNaTlu(i) = LabelDeltaPsiIvicneIzolacije.Text

        End If

        ' The last 8 lines always follow. With both blocks present, the last index is 13 + 2 + 1 +
        ' 6 + 8 = 30, which exactly fills the 31 entries. With neither block, it ends at index 22.
        i = i + 1
        PrintPodNaTlu(i) = UkupnaEkvivalentnaDebljinaPoda(FormIntro.Jezik) & LabelFormulaDt.Text

        i = i + 1
        PrintPodNaTlu(i) = LabelDt.Text

        i = i + 1
        PrintPodNaTlu(i) = OsnovniKoeficijenatProlazaToplotePodaNaTlu(FormIntro.Jezik) & LabelFormulaUo.Text

        i = i + 1
        PrintPodNaTlu(i) = LabelUo.Text

        i = i + 1
        PrintPodNaTlu(i) = KoeficijenatProlazaToplotePodaNaTlu(FormIntro.Jezik) & LabelFormulaU.Text

        i = i + 1
        PrintPodNaTlu(i) = LabelU.Text

        i = i + 1
        PrintPodNaTlu(i) = KoeficijenatTermickogSprezanjaPodaNaTlu(FormIntro.Jezik) & FormulaLs

        i = i + 1
        PrintPodNaTlu(i) = LabelLs.Text

        ' All 31 entries are joined with carriage returns, so unused trailing entries become blank
        ' lines.
        For i = 0 To 30
            tekst = tekst + PrintPodNaTlu(i) & Chr(13)
        Next
        TextPodNaTlu = tekst

    End Sub

    Public Sub SubText2()

        Dim i As Integer = 0
        ' Entries 0 to 29 are cleared, although only indices 0 to 16 are filled below.
        For i = 0 To 29
            PrintZidUTlu(i) = ""
        Next

        Dim tekst As String = ""
        Dim j As Integer = FormIntro.Jezik

        i = 0
        PrintZidUTlu(0) = PrenosToplotePrekoTla(FormIntro.Jezik)
        i = i + 1
        PrintZidUTlu(i) = ModuleJezik.OznakaSklopa(FormIntro.Jezik) & " : " & Sklop1

        i = i + 1
        PrintZidUTlu(i) = " "

        i = i + 1
        PrintZidUTlu(i) = ModuleJezik.PovrsinaPoda(FormIntro.Jezik) & " = " & A2 & " m²"

        i = i + 1
        PrintZidUTlu(i) = ObimPoda(FormIntro.Jezik) & " = " & O2 & "m"

        i = i + 1
        PrintZidUTlu(i) = LabelBprim2.Text

        i = i + 1
        PrintZidUTlu(i) = Dubina(FormIntro.Jezik) & Z2 & " m"

        i = i + 1
        PrintZidUTlu(i) = ToplotniOtporPoda(FormIntro.Jezik) & "Rsi=" & RsiF2 & " m²K/W ;  Rf = " & Rf2 & " m²K/W ;  Rse = " & RseF2 & " m²K/W "
        'Rf=0   zanemarive vrijednosti

        i = i + 1
        ' The same zero-resistance note is used for the floor of the wall-in-ground case.
        If (Rf2) = 0 Then PrintZidUTlu(i) = ZanemarenToplotniOtporPodneKonstrukcije(FormIntro.Jezik) Else PrintZidUTlu(i) = " "

        i = i + 1
        PrintZidUTlu(i) = ModuleJezik.DebljinaZida(FormIntro.Jezik) & w2 & " m"


        i = i + 1
        PrintZidUTlu(i) = ToplotniOtporZida(FormIntro.Jezik) & "Rsi=" & RsiW & " m²K/W ;  Rw = " & Rw & " m²K/W ;  Rse = " & RseW & " m²K/W "


        i = i + 1
        PrintZidUTlu(i) = ModuleJezik.VrstaTla(FormIntro.Jezik) & ComboBoxVrsteTla2.Text & "  ;  " & LabelLambdaTla2.Text

        i = i + 1
        PrintZidUTlu(i) = " "

        i = i + 1
        PrintZidUTlu(i) = LabelDt2.Text

        i = i + 1
        PrintZidUTlu(i) = LabelKomentarDt2.Text

        i = i + 1
        PrintZidUTlu(i) = LabelDw.Text

        i = i + 1
        PrintZidUTlu(i) = LabelUbw.Text

        ' Indices 0 to 22 are joined, so the 17 filled lines are followed by six empty ones.
        For i = 0 To 22
            tekst = tekst + PrintZidUTlu(i) & Chr(13)
        Next
        TextZidUTlu = tekst


    End Sub

    Private Sub ButtonText2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonText2.Click

        ' The shown text is whatever the last SubText2 call stored. The form is shown first, then
        ' its text is set.
        FormText.Show()
        FormText.RichTextBox1.Text = TextZidUTlu


    End Sub

#Region "Printing"

    Private Sub ButtonText1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonText1.Click

        ' Shows the floor-on-ground report as last built by SubText1.
        FormText.Show()
        FormText.RichTextBox1.Text = TextPodNaTlu

    End Sub

#End Region

End Class
