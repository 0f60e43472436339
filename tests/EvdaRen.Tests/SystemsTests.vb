Imports EvdaRen.My
Public Class SystemsProbe
    <Fact>
    Public Sub Probe()
        NewProject()
        Forms.FormNapraveZaZastituOdSunca.Show()
        Forms.MDIParent1.ProzorToolStripMenuItem.PerformClick()
        Console.WriteLine("PROBE prozor tip items=" & Forms.FormProzori.ComboBoxTipProzora.Items.Count)
        Forms.FormFs.Show()
        Console.WriteLine("PROBE fs fw items=" & Forms.FormFs.ComboBoxFactorNeupravno.Items.Count)
        Forms.FormTi.Show()
        Console.WriteLine("PROBE ti rows=" & Forms.FormTi.DataGridView1.RowCount & " staklenici=" )
        Forms.MDIParent1.FxToolStripMenuItem.PerformClick()
        Console.WriteLine("PROBE fx items=" & Forms.FormFx.ComboBoxStaklenici.Items.Count)
    End Sub
End Class
