' Drives the print previews for this form: SubPrint checks a set of public flags in a fixed order
' and, for each flag that is set, points the one preview dialog at the matching PrintDocument and
' shows it modally, so several previews can open one after another. Page sequencing is kept in
' Boolean arrays indexed from 1. A BeginPrint handler marks page 1, and each PrintPage handler
' draws the current page, clears its own flag, raises the next one and reports through
' HasMorePages whether it must be called again. PrintStyle chooses which document or layout is
' used, and the drawing itself is left to the SubDraw helpers.
Imports System.Drawing.Printing

Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

    Public PrintProjekatBoolean, PrintTehnickiOpisZoneCGboolean As Boolean
    ''' <summary>
    ''' Page state for PrintDocument1, read and written at indices 1 to 3; the array must exist
    ''' before PrintDocument1_BeginPrint runs, since that handler writes element 1.
    ''' </summary>
    Public ProjekatStranaBoolean() As Boolean
    ''' <summary>
    ''' SubResetBilansStranaBoolean writes indices 0 to 9, so this array needs at least ten
    ''' elements.
    ''' </summary>
    Public BilansStranaBoolean() As Boolean
    ''' <summary>
    ''' Page state for PrintDocument7, indices 1 to 3; the PrintPage handler both reads these flags
    ''' and re-arms them on every call.
    ''' </summary>
    Public LinijskeVezeStrana() As Boolean
    Public PrintStakleniciBoolean As Boolean
    Public PrintBilansBoolean As Boolean
    Public PrintSelektovanSklopBoolean As Boolean
    Public PrintGrupaBoolean As Boolean
    Public PrintSveSklopoveBoolean As Boolean
    Public PrintElaboratBoolean As Boolean
    Public PrintLinijskeVezeBoolean As Boolean
    Public PrintElaboratPageNumber As Integer
    ''' <summary>
    ''' Set to True only when the last page of the project document has been laid out.
    ''' </summary>
    Public KrajPrintProjekatBoolean As Boolean
    Public KrajPrintLinijskeVezeBoolean As Boolean
    Public BrojSklopova As Integer
    Public BrojacCurrentSklop As Integer
    Public TipForSelection As Integer
    Public NumForSelection As Integer
    Public PrintFooterBoolean As Boolean
    Public BrojLinijskihVeza As Integer
    Public DrawTabelaU2Boolean As Boolean
    Public DrawKomoraFaktorOblikaZgradeBoolean As Boolean
    Public DrawKomoraTransmisioniGubiciToploteZgradeBoolean As Boolean
    Public DrawKomoraLinijskiTransmisioniGubiciBoolean As Boolean
    Public DrawKomoraUkupniTransmisioniGubiciBoolean As Boolean
    Public DrawKomoraSpecificniTransmisioniGubitakToploteZgradeBoolean As Boolean
    Public DrawKomoraVentilacioniGubiciToploteZgradeBoolean As Boolean
    Public DrawKomoraUkupniGubiciToploteBoolean As Boolean
    Public DrawKomoraUlazniPodaciZaProracunDobitakaToploteBoolean As Boolean
    Public DrawKomoraOrijentacijaIpovrsinePozicijaBoolean As Boolean
    Public DrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenjaBoolean As Boolean
    Public DrawKomoraSolarniDobiciBoolean As Boolean
    Public DrawKomoraInterniDobiciBoolean As Boolean
    Public DrawKomoraTabelaDDBoolean As Boolean
    Public DrawKomoraBilansBoolean As Boolean
    Public DrawKomoraPodaciOtermotehnickimSistemimaBoolean As Boolean


    Public Sub SubPrint()

        Dim Naslov As String = ""

        ' Set on every call, so any earlier value is overwritten before a preview starts.
        BrojSklopova = 10

        ' A failure in any preview jumps straight to the single message below, and the remaining
        ' flags in the chain are not processed.
        Try


            If PrintProjekatBoolean = True Then

                PrintPreviewDialog1.Document = PrintDocument1
                ' ShowDialog is modal, so each preview is closed before the next flag is checked.
                PrintPreviewDialog1.ShowDialog()

            End If

            If PrintTehnickiOpisZoneCGboolean = True Then
                ' The CG input form is shown non-modally before its technical description is
                ' previewed.
                FormInputCG.Show()

                PrintPreviewDialog1.Document = PrintDocument12
                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintSelektovanSklopBoolean = True Then
                ' A PrintStyle other than 0, 1 or 2 leaves the dialog holding whichever document
                ' it was last given.
                Select Case PrintStyle
                    Case 0
                        PrintPreviewDialog1.Document = PrintDocument3

                    Case 1
                        PrintPreviewDialog1.Document = PrintDocument8

                    Case 2
                        PrintPreviewDialog1.Document = PrintDocument11

                End Select
                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintGrupaBoolean = True Then
                PrintPreviewDialog1.Document = PrintDocument4
                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintSveSklopoveBoolean = True Then
                Select Case PrintStyle
                    Case 0
                        PrintPreviewDialog1.Document = PrintDocument5

                    Case 1
                        PrintPreviewDialog1.Document = PrintDocument9

                    Case 2
                        PrintPreviewDialog1.Document = PrintDocument9

                End Select

                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintLinijskeVezeBoolean = True Then
                PrintPreviewDialog1.Document = PrintDocument7
                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintStakleniciBoolean = True Then
                ' Sunspaces have one layout, the same in every style.
                PrintPreviewDialog1.Document = PrintDocument10

                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintBilansBoolean = True Then
                ' For an object named Kuca the clipboard receives Kuca_bilans.
                Naslov = MDIParent1.PodaciAll.PodaciL1.Objekat & "_bilans"
                Clipboard.SetText(Naslov)
                PrintPreviewDialog1.Document = PrintDocument2
                PrintPreviewDialog1.ShowDialog()
            End If

            If PrintElaboratBoolean = True Then
                PrintPreviewDialog1.Document = PrintDocument6
                PrintPreviewDialog1.ShowDialog()
            End If

        Catch ex As Exception

            MsgBox("An error occurred while trying to load the document for Print Preview. " & _
             "Make sure you currently have access to a printer. " & _
             "A printer must be connected and accessible for Print Preview to work.", _
            MsgBoxStyle.OkOnly, Text)

        End Try

    End Sub

    ''' <summary>
    ''' Each call renders one page of PrintDocument1. Page 1 is drawn in the layout for PrintStyle,
    ''' and page 2 follows. In style 0, page 2 flows the technical description text over as many
    ''' pages as it needs; in style 1, it is a single climate-data page that ends the document.
    ''' </summary>
    Public Sub SubPrintProjekat(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fnt As Font = New Font("Arial narrow", 10, FontStyle.Regular)
        Dim fntTitle As Font = New Font("Arial narrow", 10, FontStyle.Bold)
        Dim fntSlovo As Font = New Font("Arial narrow", 8)
        Dim SF As System.Drawing.StringFormat
        Dim CharsFitted As Integer, LinesFitted As Integer
        Dim LinesPerPage As Integer
        ' Static, so the count of characters already printed survives between PrintPage calls; it
        ' returns to 0 only after the last text page.
        Static TextOffset As Integer
        Dim rect As RectangleF
        Dim TehnickiOpis As String
        Dim PageSetup As System.Drawing.Printing.PageSettings

        If ProjekatStranaBoolean(1) = True Then

            Select Case PrintStyle

                Case 0
                    'call subinicijals for printing

                    Call SubDrawOpste(sender, e, 100, 100, 16)

                    If PrintFooterBoolean = True Then
                        Call SubDrawFooter2(sender, e)
                    End If

                Case 1

                    Call SubDrawKomoraOsnovniPodaci(sender, e, 100, 100, 22, "1.")

                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                Case 2

                    Call SubDrawCGOpste(sender, e, 100, 100, 16)


            End Select

            ' Every style asks for another page after page 1, moving the state to page 2.
            e.HasMorePages = True
            KrajPrintProjekatBoolean = False
            ProjekatStranaBoolean(1) = False
            ProjekatStranaBoolean(2) = True
            ProjekatStranaBoolean(3) = False


        ElseIf ProjekatStranaBoolean(2) = True Then
            Select Case PrintStyle

                Case 0

                    Call SubDrawHeaderLine(sender, e)

                    ' Usable area is paper size minus margins, with the sides swapped in
                    ' landscape. For example, 850 by 1100 with 100 on each margin gives a width of
                    ' 650 and a height of 900, or 900 by 650 in landscape.
                    PageSetup = PrintDocument1.DefaultPageSettings
                    Dim PageHeight As Integer = PageSetup.PaperSize.Height - PageSetup.Margins.Top - PageSetup.Margins.Bottom
                    Dim PageWidth As Integer = PageSetup.PaperSize.Width - PageSetup.Margins.Left - PageSetup.Margins.Right
                    Dim PageOffsetX As Integer = PageSetup.Margins.Left
                    Dim PageOffsetY As Integer = PageSetup.Margins.Top
                    Dim tmp As Integer
                    PageSetup = Nothing
                    If PrintDocument1.DefaultPageSettings.Landscape = True Then
                        tmp = PageHeight
                        PageHeight = PageWidth
                        PageWidth = tmp
                    End If
                    LinesPerPage = PageHeight / fnt.Height
                    rect = New RectangleF(PageOffsetX, PageOffsetY, PageWidth, PageHeight)
                    ' LineLimit lays out only whole lines, so CharsFitted counts just the
                    ' characters actually shown on this page.
                    SF = New StringFormat(StringFormatFlags.LineLimit)

                    TehnickiOpis = FormL1.RichTextBoxTehnickiOpis.Text

                    ' Mid is 1-based, hence TextOffset + 1 to start at the first unprinted
                    ' character.
                    e.Graphics.MeasureString(Mid(TehnickiOpis, TextOffset + 1), fnt, _
                                         New SizeF(PageWidth, PageHeight), _
                                         SF, CharsFitted, LinesFitted)


                    e.Graphics.DrawString(Mid(TehnickiOpis, TextOffset + 1), fnt, Brushes.Black, _
                             rect, SF)


                    ' For example, with 5000 characters and 1800 fitted, the next page starts at
                    ' character 1801; the next page then begins where this one stopped.
                    TextOffset += CharsFitted


                    ' Text remains, so the state stays on page 2 and this branch repeats for each
                    ' further page.
                    If TextOffset < TehnickiOpis.Length Then

                        Call SubDrawObvivelHeader(sender, e)
                        Call SubDrawPageNumber(sender, e)

                        If PrintFooterBoolean = True Then
                            Call SubDrawFooter2(sender, e)
                        End If

                        e.HasMorePages = True
                        ProjekatStranaBoolean(1) = False
                        ProjekatStranaBoolean(2) = True
                        ProjekatStranaBoolean(3) = False

                    Else
                        Call SubDrawObvivelHeader(sender, e)
                        Call SubDrawPageNumber(sender, e)

                        If PrintFooterBoolean = True Then
                            Call SubDrawFooter2(sender, e)
                        End If
                        e.HasMorePages = False
                        ' Resetting here lets the next preview or print start the description from
                        ' its beginning.
                        TextOffset = 0
                        KrajPrintProjekatBoolean = True
                        ProjekatStranaBoolean(1) = False
                        ProjekatStranaBoolean(2) = True
                        ProjekatStranaBoolean(3) = False

                    End If

                Case 1

                    Call SubDrawKomoraKlimatskiPodaci(sender, e, 100, 100, 22, "2.")

                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                    e.HasMorePages = False
                    KrajPrintProjekatBoolean = True
                    ProjekatStranaBoolean(1) = False
                    ProjekatStranaBoolean(2) = False
                    ProjekatStranaBoolean(3) = False


                Case 2

            End Select

        End If

        ' Fonts are created and disposed on every page call.
        fnt.Dispose()
        fntTitle.Dispose()
        fntSlovo.Dispose()
        ' SF is created only on the style 0 text page, so it may be Nothing here.
        If SF IsNot Nothing Then
            SF.Dispose()
        End If

    End Sub

    Public Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint

        ' Only page 1 is raised here; the other flags may still hold values from the last run, but
        ' page 1 is tested first.
        ProjekatStranaBoolean(1) = True

    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

        ' Counters are reset to 1 before every preview chain.
        TipForSelection = 1

        NumForSelection = 1

        BrojacCurrentSklop = 1

        PrintElaboratPageNumber = 1

        SubPrint()

    End Sub

    Private Sub PrintDocument7_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument7.BeginPrint

        KrajPrintLinijskeVezeBoolean = False


        ' Each run of the bridge table starts again on page 1.
        LinijskeVezeStrana(1) = True
        LinijskeVezeStrana(2) = False
        LinijskeVezeStrana(3) = False


    End Sub

    ''' <summary>
    ''' Each call renders one page of the bridge table. It first recounts the bridges from the grid,
    ''' then draws the page whose flag is set and arms the next. The fifth argument to
    ''' SubDrawTabelaLinijskeVeze steps by 10 per page (1, 11, 21), matching the ten-per-page
    ''' thresholds used below.
    ''' </summary>
    Private Sub SubPrintLinijskeVeze(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument7.PrintPage

        Dim counter, UkupnoLinijskihVeza As Integer

        Dim LinijskaVezaBroj(50) As String

        For counter = 1 To 50
            ' Grid rows are 0-based, so entry counter reads row counter - 1 of the ColumnID
            ' column.
            LinijskaVezaBroj(counter) = CType(FormLV.DataGridView1.Item("ColumnID", counter - 1).Value, String)

        Next

        For counter = 1 To 50
            ' A Nothing value converted to String also equals "" in this comparison, so a blank
            ' cell or an empty one ends the count.
            If LinijskaVezaBroj(counter) = "" Then
                UkupnoLinijskihVeza = counter - 1
                Exit For
            End If
        Next

        BrojLinijskihVeza = UkupnoLinijskihVeza


        ' Stranica(n) says whether another page follows page n. With 15 bridges, page 1 continues
        ' and page 2 ends. With 25, pages 1 and 2 continue and page 3 ends. Below 11, Stranica(1)
        ' keeps its default False, so there is one page.
        Dim Stranica(3) As Boolean

        If BrojLinijskihVeza < 11 Then
            Stranica(1) = False
            Stranica(2) = True
            Stranica(3) = False

        End If

        If BrojLinijskihVeza > 10 And BrojLinijskihVeza < 21 Then
            ' Re-arms page 2 on every call, because the page 1 branch below copies Stranica(2)
            ' into it, which is False in this range.
            LinijskeVezeStrana(2) = True
            Stranica(1) = True
            Stranica(2) = False
            Stranica(3) = True
        End If

        ' Three pages hold 30 bridges; a longer list prints its first 30.
        If BrojLinijskihVeza > 20 Then
            ' Likewise re-arms page 3, which the page 2 branch clears by copying Stranica(3).
            LinijskeVezeStrana(3) = True
            Stranica(1) = True
            Stranica(2) = True
            Stranica(3) = False
        End If


        If LinijskeVezeStrana(1) = True Then


            Call SubDrawTabelaLinijskeVeze(sender, e, 100, 50, FormLV.MereUsv, 1, 9)

            ' HasMorePages decides whether the framework calls this handler again, so it must
            ' agree with the flag raised for the next page.
            e.HasMorePages = Stranica(1)
            LinijskeVezeStrana(1) = False
            LinijskeVezeStrana(2) = Stranica(2)
            LinijskeVezeStrana(3) = False


        ElseIf LinijskeVezeStrana(2) = True Then
            Call SubDrawTabelaLinijskeVeze(sender, e, 100, 50, FormLV.MereUsv, 11, 9)
            e.HasMorePages = Stranica(2)
            LinijskeVezeStrana(1) = False
            LinijskeVezeStrana(2) = False
            LinijskeVezeStrana(3) = Stranica(3)

        ElseIf LinijskeVezeStrana(3) = True Then
            Call SubDrawTabelaLinijskeVeze(sender, e, 100, 50, FormLV.MereUsv, 21, 9)
            e.HasMorePages = Stranica(3)
            LinijskeVezeStrana(1) = False
            LinijskeVezeStrana(2) = False
            LinijskeVezeStrana(3) = False

        End If

    End Sub


    Public Sub SubResetBilansStranaBoolean()
        Dim counter As Integer

        ' Clears indices 0 to 9; elements past index 9 are left untouched.
        For counter = 0 To 9
            BilansStranaBoolean(counter) = False
        Next
    End Sub

    Private Sub PrintDocument2_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument2.BeginPrint

        ' At the start of each PrintDocument2 run, the page state returns to page 1 and every
        ' balance section flag is switched back on.
        BilansStranaBoolean(1) = True
        DrawTabelaU2Boolean = True
        DrawKomoraFaktorOblikaZgradeBoolean = True
        DrawKomoraTransmisioniGubiciToploteZgradeBoolean = True
        DrawKomoraLinijskiTransmisioniGubiciBoolean = True
        DrawKomoraUkupniTransmisioniGubiciBoolean = True
        DrawKomoraSpecificniTransmisioniGubitakToploteZgradeBoolean = True
        DrawKomoraVentilacioniGubiciToploteZgradeBoolean = True
        DrawKomoraUkupniGubiciToploteBoolean = True
        DrawKomoraUlazniPodaciZaProracunDobitakaToploteBoolean = True
        DrawKomoraOrijentacijaIpovrsinePozicijaBoolean = True
        DrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenjaBoolean = True
        DrawKomoraSolarniDobiciBoolean = True
        DrawKomoraInterniDobiciBoolean = True
        DrawKomoraTabelaDDBoolean = True
        DrawKomoraBilansBoolean = True
        DrawKomoraPodaciOtermotehnickimSistemimaBoolean = True

    End Sub

End Class
