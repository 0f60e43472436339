Imports System.Drawing.Printing
Imports EvdaRen.My
Public Class PrintProbe
    Private Function Pages(d As PrintDocument) As Integer
        Dim c As New PreviewPrintController()
        d.PrintController = c
        d.Print()
        Return c.GetPreviewPageInfo().Length
    End Function
    Private Sub Rep(name As String, rb As RadioButton, style As Integer, d As PrintDocument)
        Dim p = Forms.FormPrint
        Try
            p.ComboBoxStyle.SelectedIndex = style
            rb.Checked = True
            p.TipForSelection = 1 : p.NumForSelection = 1 : p.BrojacCurrentSklop = 1 : p.PrintElaboratPageNumber = 1
            Console.WriteLine("PROBE " & name & " style " & style & " pages=" & Pages(d))
        Catch ex As Exception
            Console.WriteLine("PROBE " & name & " style " & style & " EXC " & ex.ToString)
        End Try
    End Sub
    <Fact>
    Public Sub Probe()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        For tt As Integer = 1 To 25
            For nn As Integer = 1 To 5
                If e3.IDMatrix(tt, nn) <> "" Then Console.WriteLine("PROBE id(" & tt & "," & nn & ")=" & e3.IDMatrix(tt, nn) & " A=" & e3.AMatrix(tt, nn) & " U=" & e3.UMatrix(tt, nn))
            Next
        Next
        Try
            e3.TipKonstrukcije = 1 : e3.SelRow = 1 : e3.IDMatrix(1, 1) = "Z1"
            Forms.FormM2.MyTag = 113
            Forms.FormM2.SubOK()
            e3.AMatrix(1, 1) = 120
            e3.SubAUF2(1) : e3.SubTransmisija()
            Console.WriteLine("PROBE asm U=" & e3.UMatrix(1, 1) & " code=" & e3.CodeMatrix(1, 1))
        Catch ex As Exception
            Console.WriteLine("PROBE asm EXC " & ex.ToString)
        End Try
        Dim g As New ClassGeometrija()
        g.PropPovrsinaGrejana = 100
        Console.WriteLine("PROBE A=" & e3.AgrejanoKorisno & " Qhnd=" & Forms.FormE5.LabelQHnd.Text & " razred=" & Forms.FormE5.LabelEnergetskiRazred.Text & " propisi=" & Forms.FormIntro.PropisiSelected & " pasos=" & Forms.FormL1.PasosType & " tab=" & Forms.FormL1.EnergetskiRazredTabela)
        Forms.MDIParent1.ButtonPrint.PerformClick()
        Dim p = Forms.FormPrint
        Console.WriteLine("PROBE styles=" & p.ComboBoxStyle.Items.Count & " vis=" & p.Visible)
        Dim gg = Forms.FormE5.DataGridView2
        For r = 0 To 2
            Dim line = ""
            For c = 0 To 14 : line &= "|" & Convert.ToString(gg.Item(c, r).Value) : Next
            Console.WriteLine("PROBE row" & r & line)
        Next
        Rep("bilans", p.RadioButtonBilans, 1, p.PrintDocument2)
        Rep("elab", p.RadioButtonElaborat, 0, p.PrintDocument6)
        Forms.FormIntro.ComboBoxALpropisi.SelectedIndex = 2
        p.Close()
        Forms.MDIParent1.ButtonPrint.PerformClick()
        p = Forms.FormPrint
        Console.WriteLine("PROBE CG styles=" & p.ComboBoxStyle.Items.Count)
        Rep("projekat", p.RadioButtonPrintOprojektu, 2, p.PrintDocument1)
        Rep("cgopis", p.RadioButtonPrintTehnickiOpisZoneCG, 2, p.PrintDocument12)
        Rep("selekt", p.RadioButtonSelektovanSklop, 2, p.PrintDocument11)
        Forms.FormIntro.ComboBoxALpropisi.SelectedIndex = 0
        Try
            Forms.FormE5.ButtonEnPasos.PerformClick()
            Console.WriteLine("PROBE pasos=" & Pages(Forms.FormEnPasos.PrintDocument1))
        Catch ex As Exception
            Console.WriteLine("PROBE pasos EXC " & ex.ToString)
        End Try
        Forms.FormIntro.ComboBoxALpropisi.SelectedIndex = 1
        Try
            Forms.FormE5.ButtonEnPasos.PerformClick()
            Console.WriteLine("PROBE mak=" & Pages(Forms.FormMakPasos.PrintDocument1))
        Catch ex As Exception
            Console.WriteLine("PROBE mak EXC " & ex.ToString)
        End Try
        Forms.FormIntro.ComboBoxALpropisi.SelectedIndex = 3
    End Sub
End Class
