Imports EvdaRen.My
Public Class ClimateProbe
    Private Sub Pick(drzava As Integer, index As Integer)
        Dim L1 = Forms.FormL1
        Forms.FormIntro.DrzavaSelectedCase = drzava
        Select Case drzava
            Case 0 : SubLokacijeSrbije()
            Case 1 : SubLokacijeCrneGore()
            Case 2 : SubLokacijeBugarska()
            Case 3 : SubLokacijeMakedonija()
            Case 4 : SubLokacijeAlbanije()
            Case 5 : SubLokacijeRumunija()
        End Select
        L1.SubWriteLokacije()
        L1.ComboBoxLokacija.SelectedIndex = -1
        L1.ComboBoxLokacija.SelectedIndex = index - 1
        System.Windows.Forms.Application.DoEvents()
        Dim p = Forms.MDIParent1.PodaciAll.PodaciL1
        Console.WriteLine("=== D" & drzava & " i" & index & " items=" & L1.ComboBoxLokacija.Items.Count & " text=" & L1.ComboBoxLokacija.Text)
        Console.WriteLine("L1: Lok=" & p.Lokacija & " Tp=" & p.Tprojektna & " BD=" & p.BrojDanaGrejanja & " Tm=" & p.TprosecnaGrejnogPerioda & " SD=" & p.BrojStepenDanaGrejanja & " X=" & p.Xcoord & " Y=" & p.Ycoord & " Ti=" & p.TProjektnaUnutrasnja)
        Dim g = Forms.FormGodisnjeTemperature
        Console.WriteLine("GT: " & g.LabelMesto.Text & " BD=" & g.LabelBrojDanaGrejanja.Text & " Tm=" & g.LabelProsecnaTemperaturaGrejnogPerioda.Text & " SD=" & g.LabelBrojStepenDana.Text & " start=" & g.TextBoxPocetakGrejanja.Text & " end=" & g.TextBoxKrajGrejanja.Text & " Tkor=" & g.LabelTkor.Text)
        Dim s = ""
        For m = 1 To 12 : s &= g.DataGridMonthTemperatures.Item("ColTe", m - 1).Value & "/" & g.DataGridMonthTemperatures.Item("ColDanaGrejanja", m - 1).Value & " " : Next
        Console.WriteLine("Month: " & s)
        s = ""
        For m = 0 To 12 : s &= Convert.ToString(Forms.FormE5.DataGridDD.Item(m, 0).Value) & "|" & Convert.ToString(Forms.FormE5.DataGridDD.Item(m, 1).Value) & "|" & Convert.ToString(Forms.FormE5.DataGridDD.Item(m, 2).Value) & "  " : Next
        Console.WriteLine("DD: " & s)
        Console.WriteLine("Day1 T=" & g.DataGridDayTemperatures.Item("ColumnTe", 0).Value & " T1=" & ModuleTemperature.T(1) & " SolH1=" & ModuleSol.SolH(1) & " SolS200=" & ModuleSol.SolS(200) & " SolN100=" & ModuleSol.SolN(100) & " Tkor=" & ModuleTemperature.Tkor & " Komentar=" & g.LabelKomentar.Text)
    End Sub
    <Fact>
    Public Sub ClimateProbeAll()
        NewProject()
        Console.WriteLine("Start: D=" & Forms.FormIntro.DrzavaSelectedCase & " J=" & Forms.FormIntro.Jezik & " V=" & Forms.FormIntro.Verzija & " idx=" & Forms.FormL1.ComboBoxLokacija.SelectedIndex & " sep=" & DecSeparator)
        For Each c In {New Integer() {0, 2}, New Integer() {1, 2}, New Integer() {2, 3}, New Integer() {2, 12}, New Integer() {3, 14}, New Integer() {4, 1}, New Integer() {5, 13}, New Integer() {5, 72}}
            Try
                Pick(c(0), c(1))
            Catch ex As Exception
                Console.WriteLine("EXC " & ex.ToString)
            End Try
        Next
    End Sub
End Class
