' Translates the ground heat-transfer form's captions and combo lists, and checks area, perimeter
' and wall thickness before running the floor calculation. SubJezik clears each combo list before
' refilling it, so repeated language switches leave no duplicate entries. SubRacunica checks the
' inputs in order and runs either the buried or the on-ground branch. It then writes the resulting
' PTcode back into the selected row of the shared data store.
Imports EvdaRen.JezikNamespace.ModuleJezik
Partial Public Class FormTlo
    Inherits System.Windows.Forms.Form

    Public Sub SubJezik(ByVal jezik As Integer)
        Dim i As Integer

        Me.Text = PrenosToplotePrekoTla(FormIntro.Jezik)
        TabPage1.Text = PodoviNaTlu(FormIntro.Jezik)
        TabPage2.Text = UzdignutiPodovi(FormIntro.Jezik)
        TabPage3.Text = GrejaniInegrejaniPodrumi(FormIntro.Jezik)
        TabPage5.Text = BezDopunskihUticaja(FormIntro.Jezik)
        TabPage6.Text = IvicnaIzolacija(FormIntro.Jezik)

        ' Refilling in a fixed order fixes which index stands for which case; for example, index 0
        ' is the no-influence entry here and in the edge-insulation list.
        ComboBoxPodnaIzolacijaCase.Items.Clear()
        ComboBoxPodnaIzolacijaCase.Items.Add(BezUticaja(FormIntro.Jezik))
        ComboBoxPodnaIzolacijaCase.Items.Add(SaUticajemKontinualnePodneIzolacije(FormIntro.Jezik))

        ComboBoxIvicnaIzolacijaCase.Items.Clear()
        ComboBoxIvicnaIzolacijaCase.Items.Add(BezUticaja(FormIntro.Jezik))
        ComboBoxIvicnaIzolacijaCase.Items.Add(Horizontalna(FormIntro.Jezik))
        ComboBoxIvicnaIzolacijaCase.Items.Add(Vertikalna(FormIntro.Jezik))
        ComboBoxIvicnaIzolacijaCase.Items.Add(TemeljMaleGustine(FormIntro.Jezik))

        ComboBoxVrsteTla.Items.Clear()
        ComboBoxVrsteTla.Items.Add(GlinaNasip(FormIntro.Jezik))
        ComboBoxVrsteTla.Items.Add(PesakSljunak(FormIntro.Jezik))
        ComboBoxVrsteTla.Items.Add(HomogenaStena(FormIntro.Jezik))

        ComboBoxVrsteTla2.Items.Clear()
        ComboBoxVrsteTla2.Items.Add(GlinaNasip(FormIntro.Jezik))
        ComboBoxVrsteTla2.Items.Add(PesakSljunak(FormIntro.Jezik))
        ComboBoxVrsteTla2.Items.Add(HomogenaStena(FormIntro.Jezik))

        LabelVrstaTla.Text = JezikNamespace.ModuleJezik.VrstaTla(FormIntro.Jezik)

        GroupBoxRacunicaZaPod.Text = RacunicaZaPod(FormIntro.Jezik)
        GroupBoxRezultat.Text = Rezultat(FormIntro.Jezik)
        GroupBoxRezultat2.Text = Rezultat(FormIntro.Jezik)
        GroupBoxPodaciZaPodUpodrumu.Text = PodaciZaPodUpodrumu(FormIntro.Jezik)
        GroupBoxPodaciZaZidUpodrumu.Text = PodaciZaZidUpodrumu(FormIntro.Jezik)
        LabelVrstaTla2.Text = JezikNamespace.ModuleJezik.VrstaTla(FormIntro.Jezik)
    End Sub
    ''' <summary>
    ''' Only the first non-positive value among A, O and w is reported, and the message is
    ''' suppressed while OnLoadBoolean is set.
    ''' </summary>
    Public Sub SubRacunica()
        Dim HaveSg As Boolean
        Dim BrelRows As Integer

        HaveSg = False

        If A <= 0 Then
            If Not OnLoadBoolean Then MsgBox("Input " & JezikNamespace.ModuleJezik.Povrsina(FormIntro.Jezik) & " [m²]")
            ' Zeroing Bprim makes the label show 0.000 instead of a stale dimension.
            A = 0
            Bprim = 0
            LabelBprim.Text = Format(Bprim, "0.000")
            UslovPovrsinaPodaNaTlu1 = False
            HaveSg = False
        ElseIf O <= 0 Then
            If Not OnLoadBoolean Then MsgBox("Input " & Obim(FormIntro.Jezik) & " [m]")
            O = 0
            Bprim = 0
            LabelBprim.Text = Format(Bprim, "0.000")
            UslovObimPodaNaTlu1 = False
            HaveSg = False
        ElseIf w <= 0 Then
            If Not OnLoadBoolean Then MsgBox("Input " & DebljinaZida(FormIntro.Jezik) & " [m]")
            HaveSg = False
        Else
            ' Both checks always hold in this branch, so SubKarakteristicnaDimezijaPoda runs twice
            ' and both condition flags are set.
            If A > 0 Then
                SubKarakteristicnaDimezijaPoda()
                UslovPovrsinaPodaNaTlu1 = True
            End If
            If O > 0 Then
                SubKarakteristicnaDimezijaPoda()
                UslovObimPodaNaTlu1 = True
            End If
            If w > 0 Then
                HaveSg = True
            End If
            ' Positive Z takes the SubCalcUgf path, while Z of zero uses SubCalcUo plus the
            ' correction for the chosen edge-insulation case. A negative Z runs neither, and skips
            ' SubCalcDt too.
            If Z > 0 Then
                SubCalcDt()
                SubCalcUgf()
            End If
            If Z = 0 Then
                SubCalcDt()
                SubCalcUo()
                SubDeltaPsiIvicneIzolacije(IvicnaIzolacijaCase)
            End If
            SubText1()
        End If
        ' This runs even when validation failed, so the stored PTcode reflects the zeroed inputs.
        SubWritePTcode()
        ' PTcode goes into index 21 of the row currently selected in PodaciE3.
        BrelRows = MDIParent1.PodaciAll.PodaciE3.SelRow
        MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(21, BrelRows) = PTcode
        ' The result label and OK button are available only when all three inputs are positive.
        LabelU.Visible = HaveSg
        ButtonOK.Enabled = HaveSg
    End Sub

    Private Sub TextBoxPTcode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPTcode.TextChanged
    End Sub

    Private Sub LabelIvicnaIzolacijaCase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelIvicnaIzolacijaCase.Click
    End Sub
End Class
