' Shows a picture of the greenhouse that matches the property the user selects in
' PropertyGridStaklenik1, and refreshes the gains chart picture box when the scale track bar
' moves. The selected item's label is compared with localized strings from ModuleJezik in the
' current FormIntro.Jezik language. For the four direction labels, the image also depends on
' OrijentacijaID, so the same label can give a different picture after the orientation changes.
Partial Public Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the values 0, 90, 180 and 270 are matched by the direction branches; any other value
    ''' leaves the picture unchanged when a direction label is selected.
    ''' </summary>
    Public OrijentacijaID As Integer

    Private Sub PropertyGridStaklenik1_SelectedGridItemChanged(sender As Object, e As SelectedGridItemChangedEventArgs) Handles PropertyGridStaklenik1.SelectedGridItemChanged
        ' The label is the displayed text, so the comparisons below only work while the grid text
        ' and ModuleJezik use the same language; the first branch that matches wins.
        Dim GridLabel As String = PropertyGridStaklenik1.SelectedGridItem.Label
        If GridLabel = JezikNamespace.ModuleJezik.Horizontalna(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext0
        ElseIf GridLabel = JezikNamespace.ModuleJezik.Istok(FormIntro.Jezik) Then
            ' The four direction tables rotate together: each step of 90 moves every image to
            ' another direction. With OrijentacijaID = 0, Jug gives wire, Sever gives Wext1, Istok
            ' gives Wext2 and Zapad gives Wext3. With OrijentacijaID = 90, Istok gives Wext1, Jug
            ' gives Wext2, Sever gives Wext3 and Zapad gives wire.
            Select Case Me.OrijentacijaID
                Case 90
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext1
                Case 180
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext3
                Case 270
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_wire
                Case 0
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext2
            End Select
        ElseIf GridLabel = JezikNamespace.ModuleJezik.Jug(FormIntro.Jezik) Then
            Select Case Me.OrijentacijaID
                Case 90
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext2
                Case 180
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext1
                Case 270
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext3
                Case 0
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_wire
            End Select
        ElseIf GridLabel = JezikNamespace.ModuleJezik.Zapad(FormIntro.Jezik) Then
            Select Case Me.OrijentacijaID
                Case 90
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_wire
                Case 180
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext2
                Case 270
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext1
                Case 0
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext3
            End Select
        ElseIf GridLabel = JezikNamespace.ModuleJezik.Sever(FormIntro.Jezik) Then
            Select Case Me.OrijentacijaID
                Case 90
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext3
                Case 180
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_wire
                Case 270
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext2
                Case 0
                    Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext1
            End Select

        ElseIf GridLabel = JezikNamespace.ModuleJezik.AlfaSi(FormIntro.Jezik) Then
            ' Several unrelated labels share one image here and below, so adding a property only
            ' needs a new ElseIf with an existing resource.
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext_fr

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Ge(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext_fr

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Gw(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wint

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Aw(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wint

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Ap(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Zint

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Up(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Zint

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Rse(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Zint

        ElseIf GridLabel = JezikNamespace.ModuleJezik.AlfaSp(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Zint

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Fu(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Fs(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext_fr

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Ffe(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wext_fr

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Fcw(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wint_fr

        ElseIf GridLabel = JezikNamespace.ModuleJezik.Ffw(FormIntro.Jezik) Then
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_Wint_fr

        Else
            ' Any label not listed above falls back to the wire image, including category rows and
            ' labels in another language.
            Me.PictureBoxStaklenik.Image = My.Resources.Resources.Staklenik1_wire

        End If
        ' Forces an immediate repaint so the new image appears while the grid keeps focus.
        Me.PictureBoxStaklenik.Refresh()

    End Sub


    Private Sub TrackBarScale_Scroll(sender As Object, e As EventArgs) Handles TrackBarScale.Scroll
        ' The track bar value is not read here; this handler only forces the chart picture box to
        ' repaint on each scroll step.
        Me.PictureBoxGrafDobiciZaSelektovaniStaklenik.Refresh()
    End Sub


    Private Sub PanelButtons_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelButtons.Paint

    End Sub
End Class
