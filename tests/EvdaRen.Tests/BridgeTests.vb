Imports EvdaRen.My
Public Class BridgeProbe
    <Fact>
    Public Sub Probe()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Console.WriteLine("PROBE tip=" & e3.TipKonstrukcije & " selrow=" & e3.SelRow & " id=" & e3.IDMatrix(e3.TipKonstrukcije, e3.SelRow) & " S1sel=" & Forms.FormS1.SelectedSklopID)
        Console.WriteLine("PROBE nacin=" & e3.NacinObracunaLinijskihGubitaka & " combo=" & Forms.FormE5.ComboBoxLin.SelectedIndex & " e5load=" & Forms.FormE5.OnLoadBoolean)
        Console.WriteLine("PROBE lv visible=" & Forms.FormLV.Visible & " rows=" & Forms.FormLV.DataGridView1.RowCount & " created=" & Forms.FormLV.IsHandleCreated)
        Console.WriteLine("PROBE Ht=" & Forms.FormE5.KoeficijenatTransmisionogGubitkaUkupni & " SumaAUF=" & e3.SumaAUF & " Htb=" & Forms.FormE5.Htb & " E=" & e3.EnergijePoM2)
        For tt As Integer = 1 To 25
            For nn As Integer = 1 To 5
                If e3.IDMatrix(tt, nn) <> "" Then Console.WriteLine("PROBE id(" & tt & "," & nn & ")=" & e3.IDMatrix(tt, nn) & " A=" & e3.AMatrix(tt, nn) & " U=" & e3.UMatrix(tt, nn))
            Next
        Next
        Dim g = Forms.FormLV.DataGridView1
        g.CurrentCell = g("ColumnPsiE", 0)
        Console.WriteLine("PROBE begin=" & g.BeginEdit(True))
        Console.WriteLine("PROBE ec=" & (g.EditingControl IsNot Nothing))
        g.EditingControl.Text = "0.1"
        Console.WriteLine("PROBE end=" & g.EndEdit())
        Console.WriteLine("PROBE psie1=" & Forms.MDIParent1.PodaciNew.PodaciLinijskeVeze.PsiE(1))
    End Sub
End Class
