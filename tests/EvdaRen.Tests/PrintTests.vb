Imports System.Drawing.Printing
Imports EvdaRen.My
Public Class PrintProbe
    <Fact>
    Public Sub Probe()
        NewProject()
        Console.WriteLine("PROBE A=" & MDIParent1.PodaciAll.PodaciE3.AgrejanoKorisno & " Qhnd=" & Forms.FormE5.LabelQHnd.Text & " razred=" & Forms.FormE5.LabelEnergetskiRazred.Text & " propisi=" & FormIntro.PropisiSelected & " pasos=" & Forms.FormL1.PasosType)
        Dim d = Forms.FormEnPasos.PrintDocument1
        Console.WriteLine("PROBE printer=" & d.PrinterSettings.PrinterName & " valid=" & d.PrinterSettings.IsValid)
        d.PrinterSettings.PrintToFile = True
        d.PrinterSettings.PrintFileName = "/tmp/pr/p.ps"
        d.PrintController = New StandardPrintController()
        Try
            d.Print()
        Catch ex As Exception
            Console.WriteLine("PROBE EXC " & ex.ToString)
        End Try
        Console.WriteLine("PROBE exists=" & IO.File.Exists("/tmp/pr/p.ps"))
    End Sub
End Class
