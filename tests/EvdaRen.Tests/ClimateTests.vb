Imports EvdaRen.My
Public Class ClimateProbe
    <Fact>
    Public Sub ClimateProbeViews()
        NewProject()
        Dim L1 = Forms.FormL1
        For Each b As Button In {L1.ButtonTemperature, L1.ButtonMapa, L1.ButtonGrid, Forms.FormE5.ButtonDDgraph}
            Dim s = b.Name & " en=" & b.Enabled & " vis=" & b.Visible & " cansel=" & b.CanSelect & " chain:"
            Dim c As Control = b
            While c IsNot Nothing
                s &= " " & c.Name & "(" & c.Visible & "," & c.Enabled & ")"
                c = c.Parent
            End While
            Console.WriteLine(s)
        Next
        Console.WriteLine("GT visible before=" & Forms.FormGodisnjeTemperature.Visible)
        L1.ButtonTemperature.PerformClick()
        Console.WriteLine("GT visible after=" & Forms.FormGodisnjeTemperature.Visible)
        Console.WriteLine("L1 tab=" & L1.TabControl1.SelectedIndex & " X=" & ModulePodaci.Xcoord & " Y=" & ModulePodaci.Ycoord & " Lok=" & ModulePodaci.Lokacija)
    End Sub
End Class
