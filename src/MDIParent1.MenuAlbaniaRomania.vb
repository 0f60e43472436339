' Menu handlers on the MDI parent that open other forms of the program and bring them to the
' front. Both layer handlers read one cell of PodaciAll.PodaciE3.Rezerva5StringMatrix, chosen by
' the current construction type and selected row, and stop when it is empty. Otherwise they show
' FormRumunijaSlojevi, run its setup calls in a fixed order, and then show FormProp. The EN13788
' handlers load that form's data before clearing its OnLoadBoolean flag. Forms are reached through
' their default instances, so a repeated click raises the same form object again.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Performs the same check and the same call sequence as LayersToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ROLayersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim I, J As Integer
        Dim pretraga As String

        I = PodaciAll.PodaciE3.TipKonstrukcije
        J = PodaciAll.PodaciE3.SelRow
        pretraga = ""

        pretraga = PodaciAll.PodaciE3.Rezerva5StringMatrix(I, J)

        ' An empty cell means there is nothing to load, so the handler returns before any form is
        ' shown.
        If pretraga = "" Then
            Exit Sub
        Else
            ' Show comes first, so the form's load handling has run before SubLoadData and the
            ' read steps fill it. FormProp is shown only after SubPosition(2) returns.
            Call FormRumunijaSlojevi.Show()
            FormRumunijaSlojevi.BringToFront()
            Call FormRumunijaSlojevi.SubLoadData()
            Call FormRumunijaSlojevi.SubReadCode()
            Call FormRumunijaSlojevi.SubReadCodeSpone()
            Call FormRumunijaSlojevi.SubRumunijaSpone()
            Call FormRumunijaSlojevi.SubPosition(2)
            Call FormProp.Show()
        End If


    End Sub


    ''' <summary>
    ''' Opens the same list form as ListToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ROListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call FormRumunijaListaSklopova.Show()
        FormRumunijaListaSklopova.BringToFront()
    End Sub
     Private Sub GvToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GvToolStripMenuItem.Click
        Call FormAlbaniaGv.Show()
        FormAlbaniaGv.BringToFront()
    End Sub

    Private Sub DiffussionEN13788ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiffussionEN13788ToolStripMenuItem.Click
        Call FormEN13788.Show()
        ' The data is reloaded on every click. OnLoadBoolean is cleared only afterwards, so it
        ' keeps its previous value while SubLoadData(True) runs.
        Call FormEN13788.SubLoadData(True)
        FormEN13788.OnLoadBoolean = False
          FormEN13788.BringToFront()
    End Sub

     Private Sub ListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListToolStripMenuItem.Click
        Call FormRumunijaListaSklopova.Show()
        FormRumunijaListaSklopova.BringToFront()
    End Sub

   
    Private Sub LayersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LayersToolStripMenuItem.Click
        Dim I, J As Integer
        Dim pretraga As String

        I = PodaciAll.PodaciE3.TipKonstrukcije
        J = PodaciAll.PodaciE3.SelRow
        pretraga = ""

        pretraga = PodaciAll.PodaciE3.Rezerva5StringMatrix(I, J)

        If pretraga = "" Then
            Exit Sub
        Else
            Call FormRumunijaSlojevi.Show()
            FormRumunijaSlojevi.BringToFront()
            Call FormRumunijaSlojevi.SubLoadData()
            Call FormRumunijaSlojevi.SubReadCode()
            Call FormRumunijaSlojevi.SubReadCodeSpone()
            Call FormRumunijaSlojevi.SubRumunijaSpone()
            Call FormRumunijaSlojevi.SubPosition(2)
            Call FormProp.Show()
        End If
    End Sub

    Private Sub CorrectionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectionsToolStripMenuItem1.Click
        ' SourceForm is set before Show, so the corrections form already holds this parent's Name
        ' when it opens.
        FormRumunijaKorekcije.SourceForm = Me.Name
        Call FormRumunijaKorekcije.Show()
        FormRumunijaKorekcije.BringToFront()

    End Sub


    Private Sub GNToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GNToolStripMenuItem1.Click

      Call  FormRumunijaGN.Show()
        FormRumunijaGN.BringToFront()
    End Sub


    
    Private Sub EN13788ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EN13788ToolStripMenuItem1.Click
        Call FormEN13788.Show()
        Call FormEN13788.SubLoadData(True)
        FormEN13788.OnLoadBoolean = False
        FormEN13788.BringToFront()

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        FormRomania.Show()
        FormRomania.BringToFront()
    End Sub


End Class
