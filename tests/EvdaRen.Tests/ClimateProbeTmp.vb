Imports EvdaRen.My
Public Class ClimateProbeTmp
    <Fact>
    Public Sub ClimateProbeStart()
        NewProject()
        Dim p = Forms.MDIParent1.PodaciAll.PodaciL1
        Console.WriteLine("START combo=" & Forms.FormL1.ComboBoxLokacija.Text & " idx=" & Forms.FormL1.ComboBoxLokacija.SelectedIndex & " L1.Lok=" & p.Lokacija & " Tp=" & p.Tprojektna & " BD=" & p.BrojDanaGrejanja & " Tm=" & p.TprosecnaGrejnogPerioda & " mod.Lok=" & ModulePodaci.Lokacija & " E5title=" & Forms.FormE5.Text & " STV=" & Forms.FormE5.TabPageSTV.Text)
    End Sub
End Class
