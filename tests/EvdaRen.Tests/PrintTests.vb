Imports System.Drawing.Printing
Imports EvdaRen.My

''' <summary>
''' Renders report pages the way the preview window does, without the window: a PrintDocument of
''' the program printed through a PreviewPrintController (page count), or to a PostScript file
''' whose text Ghostscript reads back (what a page says).
''' </summary>
Friend Module PrintHelp
    Public Function Pages(d As PrintDocument) As Integer
        Dim c As New PreviewPrintController()
        d.PrintController = c
        d.Print()
        Drain()
        Return c.GetPreviewPageInfo().Length
    End Function

    Public Function PageText(d As PrintDocument) As String
        ' A file of its own for each read: with one name for all, a read after another document's print
        ' could come back with that document's text.
        Dim ps As String = IO.Path.Combine(IO.Path.GetTempPath(), "evdaren_print_test_" & Guid.NewGuid().ToString("N") & ".ps")
        d.PrinterSettings.PrintToFile = True
        d.PrinterSettings.PrintFileName = ps
        d.PrintController = New StandardPrintController()
        Try
            d.Print()
        Finally
            d.PrinterSettings.PrintToFile = False
            Drain()
        End Try
        Dim si As New ProcessStartInfo("gs", "-q -dNOPAUSE -dBATCH -dSAFER -sDEVICE=txtwrite -sOutputFile=- """ & ps & """")
        si.UseShellExecute = False
        si.RedirectStandardOutput = True
        si.StandardOutputEncoding = System.Text.Encoding.UTF8
        Using p = Process.Start(si)
            Dim t = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            IO.File.Delete(ps)
            Return t
        End Using
    End Function

    ''' <summary>Rules as FormIntro's rules box of this edition sets them: 0 RS, 1 MK, 2 CG, 3 (rules 5) AL.</summary>
    Public Sub Propisi(index As Integer)
        Forms.FormIntro.ComboBoxALpropisi.SelectedIndex = index
    End Sub

    ''' <summary>
    ''' The new project with one outer wall "Z1" of 120 m² built from the assembly library (as FormS1's
    ''' New and FormM2's OK leave it) and a heated area of 100 m² (FormE2's geometry grid).
    ''' </summary>
    Public Sub ProjekatSaZidom()
        NewProject()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        ' Only this wall: elements other tests leave behind go (a floor on the ground without its FormTlo
        ' data would ask for its area in a MsgBox), and a "Z1" without layers is built anew.
        For t As Integer = 0 To 25
            For n As Integer = 0 To 50
                If t = 1 And n = 1 Then Continue For
                e3.IDMatrix(t, n) = "" : e3.AMatrix(t, n) = 0 : e3.UMatrix(t, n) = 0
            Next
        Next
        If e3.IDMatrix(1, 1) <> "Z1" OrElse String.IsNullOrEmpty(e3.CodeMatrix(1, 1)) Then NoviSklop(1, 1, "Z1", 113, 120)
        Dim g As New ClassGeometrija()
        g.PropPovrsinaGrejana = 100
    End Sub

    ''' <summary>
    ''' A library assembly in row num of type tip as FormS1.SubNewSklop after its name dialog and FormM2's
    ''' OK leave it: the row, its Umax and Fx, the envelope flag, the library entry, then its area as the
    ''' structure properties take it.
    ''' </summary>
    Public Sub NoviSklop(tip As Integer, num As Integer, id As String, tag As Integer, a As Decimal)
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim L1 = Forms.FormL1
        e3.TipKonstrukcije = tip
        e3.SelRow = num
        e3.IDMatrix(tip, num) = id
        L1.TipKonstrukcije = tip
        L1.SubUmaxDrzava(Forms.FormIntro.PropisiSelected, Forms.MDIParent1.PodaciAll.PodaciL1.TipObjekta, tip, L1.TipVentilisanosti, L1.PanelnoGrejanje, 0, 0, 0, L1.IzmedjuStanova)
        L1.SubOK()
        e3.OmotacBooleanMatrix(tip, num) = True
        Forms.FormS1.DataGridViewSklopovi.RowCount = 50
        e3.SubReadMatrix2(tip)
        Forms.FormS1.SubSelectedSklop(tip, num)
        Forms.FormM2.MyTag = tag
        Forms.FormM2.SubOK()
        e3.PropA = a
        Forms.FormS1.SubButtonCalc()
    End Sub

    ''' <summary>FormPrint as the main window's Print button opens it, built afresh so it lists the current assemblies.</summary>
    Public Function OtvoriPrint() As FormPrint
        Forms.MDIParent1.PrintStyle = 0
        Forms.FormPrint.Close()
        Forms.MDIParent1.ButtonPrint.PerformClick()
        Return Forms.FormPrint
    End Function

    ''' <summary>A report chosen as the user does (style, then report); the counters as ButtonPrint sets them.</summary>
    Public Sub Izaberi(p As FormPrint, style As Integer, report As RadioButton)
        p.ComboBoxStyle.SelectedIndex = style
        report.Checked = True
        p.TipForSelection = 1
        p.NumForSelection = 1
        p.BrojacCurrentSklop = 1
        p.PrintElaboratPageNumber = 1
    End Sub
End Module

Public Class PrintReportTests
    <Fact>
    Public Sub PrintProjectReportInKt2AndKomoraStyle()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Assert.Equal(2, p.ComboBoxStyle.Items.Count)
        Izaberi(p, 0, p.RadioButtonPrintOprojektu)
        Assert.Equal(2, Pages(p.PrintDocument1))
        Izaberi(p, 1, p.RadioButtonPrintOprojektu)
        Assert.Equal(2, Pages(p.PrintDocument1))
    End Sub

    <Fact>
    Public Sub PrintCgZoneDescriptionAndCgStyle()
        ProjekatSaZidom()
        Try
            Propisi(2)
            Dim p = OtvoriPrint()
            Assert.Equal(3, p.ComboBoxStyle.Items.Count)
            Forms.FormInputCG.Show()
            Izaberi(p, 2, p.RadioButtonPrintTehnickiOpisZoneCG)
            Assert.Equal(7, Pages(p.PrintDocument12))
            Izaberi(p, 2, p.RadioButtonPrintOprojektu)
            Assert.Equal(2, Pages(p.PrintDocument1))
            Izaberi(p, 2, p.RadioButtonSelektovanSklop)
            Assert.True(Pages(p.PrintDocument11) >= 1)
            p.ComboBoxStyle.SelectedIndex = 0
        Finally
            Propisi(3)
        End Try
    End Sub

    <Fact>
    Public Sub PrintSelectedConstructionInKt2AndKomoraStyle()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 0, p.RadioButtonSelektovanSklop)
        Assert.True(Pages(p.PrintDocument3) >= 1)
        Izaberi(p, 1, p.RadioButtonSelektovanSklop)
        p.CheckBoxAllSklopovi1.Checked = True
        Assert.True(Pages(p.PrintDocument8) >= 1)
    End Sub

    ''' <summary>
    ''' A floor on the ground with its U via the ground, floor and edge insulation: the selected assembly's
    ''' page carries the ground report down to its last line, Ls.
    ''' </summary>
    <Fact>
    Public Sub PrintSlabOnGroundReportEndsWithLs()
        ProjekatSaZidom()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim t = Forms.FormTlo
        Try
            e3.IDMatrix(21, 1) = "P1" : e3.AMatrix(21, 1) = 100
            Forms.FormS1.SubSelectedSklop(21, 1)
            e3.PropNacinProracunaU = ClassE3.NacinProracunaU.via_ground_EN13370
            Forms.MDIParent1.PrenosToplotePrekoTlaToolStripMenuItem.PerformClick()
            ' Area and perimeter first, then the wall: each missing one is asked for in a message box.
            t.A = 100 : t.O = 40
            Dim pod = Forms.MDIParent1.PodaciNew.PodaciPodNaTlu
            pod.PropDebljinaZida = 0.3D : pod.PropRsi = 0.17D : pod.PropRse = 0.04D
            t.ComboBoxVrsteTla.SelectedIndex = 1
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 1
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 1
            Forms.MDIParent1.PodaciNew.PodaciIvicnaIzolacija.PropLambdaIvicneIzolacije = 0.04D
            t.ButtonOK.PerformClick()
            Dim p = OtvoriPrint()
            Izaberi(p, 0, p.RadioButtonSelektovanSklop)
            ' Mono's printed text lies at 100/72 of its place: on a taller sheet the last lines stay on the page.
            p.PrintDocument3.DefaultPageSettings.PaperSize = New PaperSize("Tall", 850, 1600)
            Assert.Contains(t.LabelLs.Text, PageText(p.PrintDocument3))
        Finally
            t.ComboBoxIvicnaIzolacijaCase.SelectedIndex = 0
            t.ComboBoxPodnaIzolacijaCase.SelectedIndex = 0
            Forms.MDIParent1.PodaciNew.PodaciPodNaTlu.PropRf = 0
            e3.Rezerva2DecimalMatrix(21, 1) = 0
            e3.IDMatrix(21, 1) = "" : e3.AMatrix(21, 1) = 0 : e3.UMatrix(21, 1) = 0 : e3.Rezerva3StringMatrix(21, 1) = ""
            Forms.FormS1.SubSelectedSklop(1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub PrintGroupOfConstructions()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 0, p.RadioButtonGrupaSklopova)
        Assert.True(Pages(p.PrintDocument4) >= 1)
    End Sub

    <Fact>
    Public Sub PrintAllConstructionsInKt2AndKomoraStyle()
        ProjekatSaZidom()
        ' Every assembly of types 1..24 with U above zero is listed, one KT2 page each.
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Dim broj As Integer = 0
        For tip As Integer = 1 To 24
            For num As Integer = 1 To 50
                If e3.UMatrix(tip, num) > 0 Then broj += 1
            Next
        Next
        Dim p = OtvoriPrint()
        Assert.True(broj >= 1)
        Assert.Equal(broj, p.BrojacSklopovaZaPrint)
        Izaberi(p, 0, p.RadioButtonSveSklopove)
        Assert.Equal(broj, Pages(p.PrintDocument5))
        Izaberi(p, 1, p.RadioButtonSveSklopove)
        Assert.True(Pages(p.PrintDocument9) >= broj)

        ' With no printable assembly (U = 0) the report is one empty page, not pages without end.
        Dim u = CType(e3.UMatrix.Clone(), Decimal(,))
        Try
            Array.Clear(e3.UMatrix, 0, e3.UMatrix.Length)
            p = OtvoriPrint()
            Assert.Equal(0, p.BrojacSklopovaZaPrint)
            Izaberi(p, 0, p.RadioButtonSveSklopove)
            Dim n As Integer = 0
            Dim stoper As PrintPageEventHandler = Sub(s, e)
                                                     n += 1
                                                     If n >= 10 Then e.HasMorePages = False
                                                 End Sub
            AddHandler p.PrintDocument5.PrintPage, stoper
            Assert.Equal(1, Pages(p.PrintDocument5))
            RemoveHandler p.PrintDocument5.PrintPage, stoper
        Finally
            Array.Copy(u, e3.UMatrix, u.Length)
        End Try
    End Sub

    ''' <summary>
    ''' All assemblies, with the roof selected as the last one made: each page draws its own assembly and
    ''' printing leaves every U and Qh,nd as they were.
    ''' </summary>
    <Fact>
    Public Sub PrintAllConstructionsLeavesTheProjectAsItWas()
        ProjekatSaZidom()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Try
            NoviSklop(5, 1, "K1", 5103, 100)
            Dim uZid = e3.UMatrix(1, 1), uKrov = e3.UMatrix(5, 1)
            Dim qh = Forms.FormE5.LabelQHnd.Text
            Dim p = OtvoriPrint()
            Izaberi(p, 0, p.RadioButtonSveSklopove)
            Dim t = PageText(p.PrintDocument5)
            ' Page 1 is the wall (brick, λ 0.768), page 2 the roof (reinforced concrete, ρ 2500).
            Dim k = Math.Max(t.IndexOf(": K1,"), 0)
            Dim zid = t.Substring(0, k), krov = t.Substring(k)
            Assert.Contains(": Z1,", zid) : Assert.Contains("0.768", zid) : Assert.DoesNotContain("2500.0", zid)
            Assert.Contains("2500.0", krov) : Assert.DoesNotContain("0.768", krov)
            Assert.Equal(uZid, e3.UMatrix(1, 1))
            Assert.Equal(uKrov, e3.UMatrix(5, 1))
            ModuleFunkcije.SubCalcEnergijaAll()
            Assert.Equal(qh, Forms.FormE5.LabelQHnd.Text)
        Finally
            e3.IDMatrix(5, 1) = "" : e3.AMatrix(5, 1) = 0 : e3.UMatrix(5, 1) = 0
        End Try
    End Sub

    ''' <summary>Ten bridges to a page: 31 bridges print three pages (the first 30).</summary>
    <Fact>
    Public Sub PrintThermalBridges()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 0, p.RadioButtonLinijskeVeze)
        Assert.Equal(1, Pages(p.PrintDocument7))
        Dim lv = Forms.MDIParent1.PodaciAll.PodaciLV
        Try
            Veze(New ClassLV)
            For i = 1 To 31
                BridgeTests.TypeCell("ColumnID", i, "LV" & i)
            Next
            Assert.Equal(3, Pages(p.PrintDocument7))
        Finally
            Veze(lv)
        End Try
    End Sub

    ''' <summary>
    ''' Under a culture that writes a decimal comma (SubDecSeparator as at the program's start) the
    ''' page's sum adds the products with their fractions: 3 · 0,5 + 2 · 0,5 = 2,5 W/K.
    ''' </summary>
    <Fact>
    Public Sub PrintThermalBridgesSumUnderADecimalComma()
        ProjekatSaZidom()
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        Dim lv = Forms.MDIParent1.PodaciAll.PodaciLV
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            ModuleFunkcije.SubDecSeparator()
            Veze(New ClassLV)
            Forms.FormLV.RadioButtonLe.Checked = True
            For i = 1 To 2
                BridgeTests.TypeCell("ColumnID", i, "LV" & i)
                BridgeTests.TypeCell("ColumnPsiE", i, "0,5")
                BridgeTests.TypeCell("ColumnLe", i, CStr(4 - i))
            Next
            Dim p = OtvoriPrint()
            Izaberi(p, 0, p.RadioButtonLinijskeVeze)
            ' Mono's printed text lies at 100/72 of its place: on a wider sheet the value column stays on the page.
            p.PrintDocument7.DefaultPageSettings.PaperSize = New PaperSize("Wide", 1600, 1100)
            Assert.Contains("Σ(l,e * ψ,e) = 2,5 W/K", PageText(p.PrintDocument7))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultura
            ModuleFunkcije.SubDecSeparator()
            Veze(lv)
        End Try
    End Sub

    ''' <summary>The project's saved bridges, read into FormLV and summed as after opening it.</summary>
    Private Shared Sub Veze(lv As ClassLV)
        Forms.MDIParent1.PodaciAll.PodaciLV = lv
        Forms.FormLV.SubReadCodeLV()
        Forms.FormLV.SubCalc()
    End Sub

    <Fact>
    Public Sub PrintSunspacesInKomoraStyle()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        ' Licence type 4 keeps the choice disabled; the document itself prints one page per ticked sunspace.
        Assert.False(p.RadioButtonStaklenici.Enabled)
        Izaberi(p, 1, p.RadioButtonStaklenici)
        Dim redova = p.DataGridViewStaklenici.RowCount
        For r = 0 To redova - 1
            p.DataGridViewStaklenici.Item("StakleniciColumnPrint", r).Value = True
        Next
        Assert.Equal(Math.Max(1, redova), Pages(p.PrintDocument10))
        Assert.Equal(redova, p.BrojStaklenikaZaPrint)
    End Sub

    <Fact>
    Public Sub PrintBalanceInKt2AndKomoraStyle()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 0, p.RadioButtonBilans)
        Assert.True(Pages(p.PrintDocument2) >= 1)
        Izaberi(p, 1, p.RadioButtonBilans)
        Assert.True(Pages(p.PrintDocument2) >= 1)

        ' The balance block (its last page) prints Qv with its unit on Qv's own row, as Qt and Qel.
        Izaberi(p, 0, p.RadioButtonBilans)
        Dim e5 = Forms.FormE5
        Dim qv = If(e5.ComboBoxNacinProracunaZapremina.SelectedIndex = 1, e5.EnergijaVentilacijaZona, e5.Qv)
        Dim bilans As New PrintDocument()
        ' Drawn at 7/10 size: Mono's printed text lies at 100/72 of its place, and the value column would fall off the page.
        AddHandler bilans.PrintPage, Sub(s, e)
                                         e.Graphics.ScaleTransform(0.7F, 0.7F)
                                         ModulePrint.SubDrawBilans(s, e, 100, 70, 16)
                                     End Sub
        Assert.Contains("Qv = " & Format(qv, "0.00") & " kWh", PageText(bilans))
    End Sub

    ''' <summary>
    ''' The Print button hands the preview the chosen report's document: all assemblies, still ticked when
    ''' the CG style is picked, and sunspaces in KT2 style (the one sunspace document).
    ''' </summary>
    <Fact>
    Public Sub PrintButtonPreviewsTheChosenReport()
        ProjekatSaZidom()
        Try
            Propisi(2)
            Dim p = OtvoriPrint()
            ' Each preview closes as soon as it shows.
            AddHandler p.PrintPreviewDialog1.VisibleChanged, Sub(s, e) If p.PrintPreviewDialog1.Visible Then p.PrintPreviewDialog1.Close()
            p.PrintPreviewDialog1.Document = Nothing
            Izaberi(p, 0, p.RadioButtonSveSklopove)
            p.ComboBoxStyle.SelectedIndex = 2
            p.ButtonPrint.PerformClick()
            Assert.Same(p.PrintDocument9, p.PrintPreviewDialog1.Document)

            p.RadioButtonSveSklopove.Checked = False
            Izaberi(p, 0, p.RadioButtonStaklenici)
            p.ButtonPrint.PerformClick()
            Assert.Same(p.PrintDocument10, p.PrintPreviewDialog1.Document)
            p.RadioButtonStaklenici.Checked = False
        Finally
            Propisi(3)
        End Try
    End Sub

    ''' <summary>
    ''' CG style, selected assemblies: two to a page. Wall and roof fill one page; the wall alone prints
    ''' alone and stays the selected assembly.
    ''' </summary>
    <Fact>
    Public Sub PrintSelectedConstructionsInPairsInCgStyle()
        ProjekatSaZidom()
        Dim e3 = Forms.MDIParent1.PodaciAll.PodaciE3
        Try
            NoviSklop(5, 1, "K1", 5103, 100)
            Propisi(2)
            Dim p = OtvoriPrint()
            Izaberi(p, 2, p.RadioButtonSelektovanSklop)
            p.CheckBoxAllSklopovi1.Checked = True
            Assert.Equal(1, Pages(p.PrintDocument11))

            p.DataGridViewNetransparentniKontaktSaVazduhom.Item("ColumnPrint1", 1).Value = False
            Assert.Equal(1, Pages(p.PrintDocument11))
            Assert.Equal(1, e3.TipKonstrukcije)
            Assert.Equal(1, e3.SelRow)
        Finally
            Propisi(3)
            e3.IDMatrix(5, 1) = "" : e3.AMatrix(5, 1) = 0 : e3.UMatrix(5, 1) = 0
        End Try
    End Sub

    <Fact>
    Public Sub PrintElaborat()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 0, p.RadioButtonElaborat)
        Assert.True(Pages(p.PrintDocument6) >= 3)
    End Sub
End Class

Public Class PrintOptionTests
    ''' <summary>Page numbers: only the ELABORAT offers them; every page that draws a number advances the counter.</summary>
    <Fact>
    Public Sub PrintPageNumberOption()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 0, p.RadioButtonElaborat)
        Assert.True(p.CheckBoxPageNumber.Enabled)
        Dim brojevi As New List(Of Integer)
        ' The first two pages (the project part) are rendered; the counter is read after each.
        Dim stoper As PrintPageEventHandler = Sub(s, e)
                                                 brojevi.Add(p.PrintElaboratPageNumber)
                                                 If brojevi.Count >= 2 Then e.HasMorePages = False
                                             End Sub
        AddHandler p.PrintDocument6.PrintPage, stoper
        Try
            p.CheckBoxPageNumber.Checked = True
            Assert.True(p.PrintPageNumberBoolean)
            Pages(p.PrintDocument6)
            ' Each page prints the counter and moves it on: 1 on page 1, 2 on page 2.
            Assert.Equal(New Integer() {2, 3}, brojevi.ToArray())
            Assert.Equal(1, p.PrintElaboratPageNumber)

            brojevi.Clear()
            p.CheckBoxPageNumber.Checked = False
            Pages(p.PrintDocument6)
            Assert.Equal(New Integer() {1, 1}, brojevi.ToArray())
        Finally
            RemoveHandler p.PrintDocument6.PrintPage, stoper
        End Try

        ' Any other report turns numbering off and locks the box.
        p.CheckBoxPageNumber.Checked = True
        Izaberi(p, 0, p.RadioButtonPrintOprojektu)
        Assert.False(p.CheckBoxPageNumber.Checked)
        Assert.False(p.CheckBoxPageNumber.Enabled)
        Assert.False(p.PrintPageNumberBoolean)
    End Sub

    ''' <summary>Chapter numbers: the Komora "O projektu" heading carries "1." only while the box is ticked.</summary>
    <Fact>
    Public Sub PrintChapterNumberOption()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        Izaberi(p, 1, p.RadioButtonPrintOprojektu)
        Dim naslov = JezikNamespace.ModuleJezik.OpstiPodaciOzgradiVELIKAslova(Forms.FormIntro.Jezik)

        p.CheckBoxPrintChapterNumber.Checked = True
        Dim sa = Sazmi(PageText(p.PrintDocument1))
        Assert.Contains("1. " & naslov, sa)

        p.CheckBoxPrintChapterNumber.Checked = False
        Dim bez = Sazmi(PageText(p.PrintDocument1))
        Assert.Contains(naslov, bez)
        Assert.DoesNotContain("1. " & naslov, bez)

    End Sub

    ''' <summary>FormClosing keeps the choice in MDIParent1 and the next opening ticks the box from it.</summary>
    <Fact(Skip:="Under Mono and without a message loop FormPrint has no window handle after its Load sets MdiParent, so Close() from a test disposes it without FormClosing; closed with its own button in the running program the choice is kept")>
    Public Sub PrintChapterChoiceKeptWhenTheWindowCloses()
        ProjekatSaZidom()
        Dim p = OtvoriPrint()
        p.CheckBoxPrintChapterNumber.Checked = False
        p = OtvoriPrint()
        Assert.False(p.CheckBoxPrintChapterNumber.Checked)
        p.CheckBoxPrintChapterNumber.Checked = True
        p = OtvoriPrint()
        Assert.True(p.CheckBoxPrintChapterNumber.Checked)
        Assert.True(p.PrintChapterNumberBoolean)
    End Sub

    Private Shared Function Sazmi(t As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(t, "\s+", " ")
    End Function
End Class
