Imports EvdaRen.JezikNamespace

Public Class FormAlfa
    'to be used outside this class
    Public Alfa As Decimal

    ' Set outside FormSource and FormControl to transfer them to FormAlfa initialy.
    ' This will than allow this FormAlfa to return selected Alfa to FormSource.
    ' The idea is to be capable to use this FormAlfa with multiple FormSources (FormStructure, FormStaklenik, etc).
    Public SourceForm As String
    Public SourceControl As String

    Private Sub FormAlfa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Call SubJezik()
    End Sub

    Sub SubJezik() 'Handles jezik == mod.intro.form.jezik
        Me.Text = "α"
        Me.LabelNaslov.Text = PriblizneVrednostiZaKoeficijentApsorpcijeZracenjaRazlicitihPovrsinaUenergetskiRealnomSpektruSunceveSvetlosti(FormIntro.Jezik)
        'TreeView1
        Me.TreeView1.Nodes(0).Text = ZidSvetliPremaz(FormIntro.Jezik)
        ' Node indexes must match the designer's node order, or labels and Tag values get out of
        ' step.
        Me.TreeView1.Nodes(1).Text = ZidPrekrivenPremazomIliSvetlimSlojemMaltera(FormIntro.Jezik)
        Me.TreeView1.Nodes(2).Text = ZidTamniPremazIliZidanCiglomOdSljake(FormIntro.Jezik)
        Me.TreeView1.Nodes(3).Text = KrovMetalSjajan(FormIntro.Jezik)
        Me.TreeView1.Nodes(4).Text = KrovCrepCrven(FormIntro.Jezik)
        Me.TreeView1.Nodes(5).Text = KrovTamnaPovrsina(FormIntro.Jezik)
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Tags hold tenths, so Tag "6" gives α = 0.6 and Tag "2" gives 0.2.
        Alfa = CDec(TreeView1.SelectedNode.Tag / 10)
        LabelAlfa.Text = "α" & " = " & Alfa
    End Sub

    ''' <summary>
    ''' If no node was ever selected, Alfa is still 0 and 0 is transferred.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        ' Alfa transfer to SourceControl:
        ' - Opaque part of the Structure
        ' - Stakleno
        Dim TipKonstrukcije As Integer
        Dim SelRow As Integer

        ' Any SourceForm value other than exactly "FormStaklenik1" writes to the structure layer.
        If SourceForm = "FormStaklenik1" Then
            ' A SourceControl other than "AlfaSi" or "AlfaSp" writes nothing, but the form still
            ' closes.
            If SourceControl = "AlfaSi" Then
                MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSi = Alfa
                FormStaklenik1.PropertyGridStaklenik1.Refresh()
                FormStaklenik1.AlfaSi = Alfa
                ' Num is 1-based, so its grid row is Num - 1.
                FormStaklenik1.DataGridView1("ColumnAlfaSi", FormStaklenik1.Num - 1).Value = Alfa.ToString
                ' The recalculation runs only after the model, form field and grid cell all hold
                ' the new Alfa.
                Call FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
                Call FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
            End If
            If SourceControl = "AlfaSp" Then
                MDIParent1.PodaciNew.PodaciStaklenik1.AlfaSp = Alfa
                FormStaklenik1.PropertyGridStaklenik1.Refresh()
                FormStaklenik1.AlfaSp = Alfa
                FormStaklenik1.DataGridView1("ColumnAlfaSp", FormStaklenik1.Num - 1).Value = Alfa.ToString
                Call FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
                Call FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
            End If
            Me.Close()
        Else
            ' Alfa transfer Structure layer from FormAlfa to MDIParent1 Diagram (MDIParent1.PodaciAll.PodaciE3.FaktorAlfa)
            TipKonstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            SelRow = MDIParent1.PodaciAll.PodaciE3.SelRow
            ' The value goes into the layer at the construction type and row currently selected in
            ' PodaciE3.
            MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKonstrukcije, SelRow) = Alfa
            FormStructureProperties.PropertyGrid1.Refresh()
            MDIParent1.PodaciAll.PodaciE3.SubSolarniDobitak()
            Call SubCalcEnergijaAll()
            Me.Close()
        End If

    End Sub

End Class
