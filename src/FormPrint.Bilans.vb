' Handles each PrintPage event of PrintDocument2 by drawing one page of the Bilans printout and
' deciding whether another page follows. Progress between events is kept in shared state. The
' BilansStranaBoolean array picks the page, with the lowest set index winning. Per-section
' Draw...Boolean flags mark sections still waiting, so content that does not fit carries over to a
' later page. Before choosing a page it counts the filled rows of FormE5.DataGridView2, which
' decides whether the AUF table needs one page or two. FormL1.PasosType 3 prints a single page;
' otherwise PrintStyle 0 follows a fixed four- or five-page run, and any other style runs a longer
' chain that positions sections through the shared CurrentY value.
Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per printed page and keeps nothing in locals between calls, so page progress comes
    ''' only from the class-level flags read below; setting e.HasMorePages to True is what makes the
    ''' print system raise this event again.
    ''' </summary>
    Private Sub SubPrintBilans(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim PageSettings As System.Drawing.Printing.PageSettings
        Dim PageHeight, PageWidth, MarginLeft, MarginTop As Integer
        Dim rectPrintingArea As RectangleF ' your usable area to print on
        Dim GranGrupa As Integer
        Dim TrrBrojac As Integer

        ' The printable area is paper size minus the opposing margins, e.g. a paper width of 827
        ' with left and right margins of 100 gives a PageWidth of 627.
        PageSettings = PrintDocument2.DefaultPageSettings
        'Calculate Page Height
        PageHeight = PageSettings.PaperSize.Height - PageSettings.Margins.Top - PageSettings.Margins.Bottom
        'Calculate Page Width
        PageWidth = PageSettings.PaperSize.Width - PageSettings.Margins.Left - PageSettings.Margins.Right
        'Initialize margins
        MarginLeft = PageSettings.Margins.Left
        ' The top edge is fixed at 50 rather than taken from the page's top margin, while the left
        ' edge follows the margin setting.
        MarginTop = 50
        ' Only the local reference is cleared; PrintDocument2.DefaultPageSettings itself is not
        ' changed.
        PageSettings = Nothing
        ' create the area in which you can print on
        rectPrintingArea = New RectangleF(MarginLeft, MarginTop, _
                                          PageWidth, PageHeight)
        ' Start row passed to SubDrawTabelaU; each branch sets it to 0 or to TabelaAUFbojLinija +
        ' 1 before it is used.
        Dim TrbrojacTemp As Integer = 0
        ' 35 is passed to every SubDrawTabelaU call, and row index 36 (this value plus one) serves
        ' two roles: it is the probe for whether the grid continues past the first page, and it is
        ' the first row drawn on a continuation page.
        Dim TabelaAUFbojLinija As Integer = 35
        Dim TrbrojacTemp2 As Integer = 0
        Dim GrGrupaText As String = ""

        'This block counts the number of AUF groups that need to be printed.
        For TrrBrojac = 0 To (FormE5.DataGridView2.RowCount - 1)
            ' Counting stops at the first row whose column 1 is empty; a cell read as Nothing also
            ' compares equal to "" in VB, so it ends the count too.
            GrGrupaText = FormE5.DataGridView2.Item(1, TrrBrojac).Value
            If GrGrupaText = "" Then
                GranGrupa = 0
                Exit For
            End If
        Next
        ' After Exit For, the loop variable holds the index of the first empty row, which equals
        ' the number of filled rows before it, e.g. rows 0 to 59 filled and row 60 empty gives 60;
        ' with no empty row the loop finishes with the variable at RowCount.
        TabelaAUFbrojSklopova = TrrBrojac
        'End of block that counts the number of AUF groups.

        If TabelaAUFbrojSklopova > 50 Then
            ' More than 50 groups is the case in which the PrintStyle 0 run gives the AUF table a
            ' second page (rows 50 onward), adding one page to the sequence.
            GranGrupa = 50
            TrbrojacTemp2 = 1
        End If
        ' PasosType 3 bypasses the page flags entirely: one page with AUF rows 0 to 49, then the
        ' flags are reset and HasMorePages is False, so printing ends.
        If FormL1.PasosType = 3 Then
            Call SubDrawHeaderLine(sender, e)
            Call SubDrawTabelaAUF(sender, e, 100, 70, 0, 49, 0)
            Call SubDrawObvivelHeader(sender, e)
            Call SubDrawPageNumber(sender, e)
            If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
            Call SubResetBilansStranaBoolean()
            e.HasMorePages = False
        Else
            ' The flags are tested lowest index first, so the first set flag chooses the page;
            ' each branch calls SubResetBilansStranaBoolean before raising the next flag so the
            ' page just drawn is not chosen again.
            If BilansStranaBoolean(1) = True Then
                ' PrintStyle 0 page 1 holds AUF rows 0 to 49, and page 2 always follows.
                If PrintStyle = 0 Then
                    Call SubDrawHeaderLine(sender, e)
                    Call SubDrawTabelaAUF(sender, e, 100, 70, 0, 49, 0)
                    If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                    Call SubResetBilansStranaBoolean()
                    BilansStranaBoolean(2) = True
                Else
                    ' A non-empty ColID at row 36 means the U table runs onto page 2; otherwise
                    ' page 2 is skipped and flag 3 comes next. Either way, this page draws the
                    ' table from row 0.
                    If FormE5.DataGridView2.Item("ColID", TabelaAUFbojLinija + 1).Value <> "" Then
                        TrbrojacTemp = 0
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(2) = True
                    Else
                        TrbrojacTemp = 0
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(3) = True
                    End If
                    Call SubDrawTabelaU(sender, e, 100, 100, Poglavlje & ".4 ", 1, TrbrojacTemp, TabelaAUFbojLinija)
                End If
                Call SubDrawObvivelHeader(sender, e)
                Call SubDrawPageNumber(sender, e)
                ' True makes the print system raise PrintPage again, and the flag raised above
                ' selects what that next page holds.
                e.HasMorePages = True
            ElseIf BilansStranaBoolean(2) = True Then
                If PrintStyle = 0 Then
                    ' PrintStyle 0 page 2: with more than 50 groups it holds the rest of the AUF
                    ' table, rows 50 to count minus 1 (60 groups gives rows 50 to 59); otherwise
                    ' it holds the four loss and gain sections, so every later page shifts one
                    ' step earlier.
                    If TabelaAUFbrojSklopova > 50 Then
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawTabelaAUF(sender, e, 100, 70, 50, TabelaAUFbrojSklopova - 1, 1)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(3) = True
                    Else
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawTransmisioni(sender, e, 100, 90, 16)
                        Call SubDrawVentilacioni(sender, e, 100, 290, 16)
                        Call SubDrawSolarni(sender, e, 100, 400, 16)
                        Call SubDrawInterni(sender, e, 100, 800, 16)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(3) = True
                    End If
                Else
                    ' Continuation of the U table from row 36; both outcomes set TrbrojacTemp to
                    ' 36, and the probe only decides whether page 3 or page 4 comes next.
                    If FormE5.DataGridView2.Item("ColID", TabelaAUFbojLinija + 1).Value <> "" Then
                        TrbrojacTemp = TabelaAUFbojLinija + 1
                        Call SubDrawTabelaU(sender, e, 100, 100, Poglavlje & ".4 ", 1, TrbrojacTemp, TabelaAUFbojLinija)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(3) = True
                    Else
                        TrbrojacTemp = 0
                        TrbrojacTemp = TabelaAUFbojLinija + 1
                        Call SubDrawTabelaU(sender, e, 100, 100, Poglavlje & ".4 ", 1, TrbrojacTemp, TabelaAUFbojLinija)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(4) = True
                    End If
                    ' The shape-factor section is drawn once, 38 units below CurrentY, and its
                    ' flag is cleared so later pages skip it; CurrentY then goes back to 100, the
                    ' top position used on fresh pages.
                    If DrawKomoraFaktorOblikaZgradeBoolean = True Then
                        Call SubDrawKomoraFaktorOblika(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1", 2)
                        DrawKomoraFaktorOblikaZgradeBoolean = False
                        CurrentY = 100
                    End If
                End If
                Call SubDrawObvivelHeader(sender, e)
                Call SubDrawPageNumber(sender, e)
                e.HasMorePages = True
            ElseIf BilansStranaBoolean(3) = True Then
                ' PrintStyle 0 page 3 holds the loss and gain sections when the AUF table took two
                ' pages, and otherwise the DD table and chart.
                If PrintStyle = 0 Then
                    If TabelaAUFbrojSklopova > 50 Then
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawTransmisioni(sender, e, 100, 90, 16)
                        Call SubDrawVentilacioni(sender, e, 100, 290, 16)
                        Call SubDrawSolarni(sender, e, 100, 400, 16)
                        Call SubDrawInterni(sender, e, 100, 800, 16)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(4) = True
                    Else
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawTabelaDD(sender, e, 100, 40)
                        Call SubDrawChartDD(sender, e, 50, 800)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(4) = True
                    End If
                Else
                    ' The probe may raise flag 5 here, but both outcomes of the CurrentY test
                    ' further down also raise flag 4; because 4 is tested before 5, page 4 is what
                    ' comes next.
                    If FormE5.DataGridView2.Item("ColID", TabelaAUFbojLinija + 1).Value <> "" Then
                        TrbrojacTemp = 0
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(4) = True
                    Else
                        TrbrojacTemp = 0
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(5) = True
                    End If
                    If DrawKomoraFaktorOblikaZgradeBoolean = True Then
                        Call SubDrawKomoraFaktorOblika(sender, e, 100, 100, Poglavlje + 1 & ".1", 2)
                        DrawKomoraFaktorOblikaZgradeBoolean = False
                    End If

                    ' From here sections are stacked: each is placed 38 units below whatever
                    ' CurrentY holds after the previous call, and each flag is cleared once its
                    ' section is drawn so it is not repeated.
                    If DrawKomoraTransmisioniGubiciToploteZgradeBoolean = True Then
                        Call SubDrawKomoraTransmisioniGubiciToploteZgrade(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2   ", 2)
                        DrawKomoraTransmisioniGubiciToploteZgradeBoolean = False
                    End If
                    ' The second U table starts at row 0; its flag stays set when row 36 is
                    ' filled, so page 4 draws the remainder.
                    If DrawTabelaU2Boolean = True Then
                        Call SubDrawTabelaU(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.1   ", 2, TrbrojacTemp, TabelaAUFbojLinija)
                        If FormE5.DataGridView2.Item("ColID", TabelaAUFbojLinija + 1).Value <> "" Then
                            DrawTabelaU2Boolean = True
                        Else
                            DrawTabelaU2Boolean = False
                        End If
                    End If
                    ' Space check: below 800 the remaining transmission sections are added, and
                    ' ventilation losses also need CurrentY below 900 after those. Anything
                    ' skipped keeps its flag and moves to page 4, e.g. CurrentY 850 skips all four
                    ' and resets the cursor to 100.
                    If CurrentY < 800 Then
                        If DrawKomoraLinijskiTransmisioniGubiciBoolean = True Then
                            Call SubDrawKomoraLinijskiTransmisioniGubici(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.2   ", 2)
                            DrawKomoraLinijskiTransmisioniGubiciBoolean = False
                        End If
                        If DrawKomoraUkupniTransmisioniGubiciBoolean = True Then
                            Call SubDrawKomoraUkupniTransmisioniGubici(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.3   ", 2)
                            DrawKomoraUkupniTransmisioniGubiciBoolean = False
                        End If
                        If DrawKomoraSpecificniTransmisioniGubitakToploteZgradeBoolean = True Then
                            Call SubDrawKomoraSpecificniTransmisioniGubitakToploteZgrade(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.4   ", 2)
                            DrawKomoraSpecificniTransmisioniGubitakToploteZgradeBoolean = False
                        End If
                        If CurrentY < 900 Then
                            If DrawKomoraVentilacioniGubiciToploteZgradeBoolean = True Then
                                Call SubDrawKomoraVentilacioniGubiciToploteZgrade(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".2.3   ", 2)
                                DrawKomoraVentilacioniGubiciToploteZgradeBoolean = False
                                CurrentY = 100
                            End If
                        End If
                        BilansStranaBoolean(4) = True
                    Else
                        BilansStranaBoolean(4) = True
                        CurrentY = 100
                    End If
                End If
                Call SubDrawObvivelHeader(sender, e)
                Call SubDrawPageNumber(sender, e)
                e.HasMorePages = True
            ElseIf BilansStranaBoolean(4) = True Then
                ' PrintStyle 0 page 4 is the DD page when there are more than 50 groups; otherwise
                ' it is the final Bilans page, which ends the job.
                If PrintStyle = 0 Then
                    If TabelaAUFbrojSklopova > 50 Then
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawTabelaDD(sender, e, 100, 40)
                        Call SubDrawChartDD(sender, e, 50, 800)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(5) = True
                        e.HasMorePages = True
                    Else
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawBilans(sender, e, 100, 70, 16)
                        Call SubDrawObvivelHeader(sender, e)
                        Call SubDrawPageNumber(sender, e)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        ' Last page for 50 or fewer groups: no further PrintPage event, completion
                        ' is flagged, the page flags are reset, and Exit Sub skips the rest of the
                        ' handler.
                        e.HasMorePages = False
                        KrajPrintBilansBoolean = True
                        Call SubResetBilansStranaBoolean()
                        Exit Sub
                    End If
                Else
                    ' A filled row 36 means the second U table resumes at row 36 and page 5
                    ' follows; otherwise it starts from row 0 and flag 6 is raised, unless the
                    ' sections below change that.
                    If FormE5.DataGridView2.Item("ColID", TabelaAUFbojLinija + 1).Value <> "" Then
                        TrbrojacTemp = TabelaAUFbojLinija + 1
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(5) = True
                    Else
                        TrbrojacTemp = 0
                        Call SubResetBilansStranaBoolean()
                        BilansStranaBoolean(6) = True
                    End If
                    If DrawKomoraTransmisioniGubiciToploteZgradeBoolean = True Then
                        Call SubDrawKomoraTransmisioniGubiciToploteZgrade(sender, e, 100, 100, Poglavlje + 1 & ".1.2   ", 2)
                        DrawKomoraTransmisioniGubiciToploteZgradeBoolean = False
                    End If
                    ' CurrentY is reset to 100 before the U table is placed, so the table lands at
                    ' 138 whatever the transmission section above left in CurrentY.
                    If DrawTabelaU2Boolean = True Then
                        CurrentY = 100
                        Call SubDrawTabelaU(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.1   ", 2, TrbrojacTemp, TabelaAUFbojLinija)
                        DrawTabelaU2Boolean = False
                    End If
                    If DrawKomoraLinijskiTransmisioniGubiciBoolean = True Then
                        Call SubDrawKomoraLinijskiTransmisioniGubici(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.2   ", 2)
                        DrawKomoraLinijskiTransmisioniGubiciBoolean = False
                    End If
                    If DrawKomoraUkupniTransmisioniGubiciBoolean = True Then
                        Call SubDrawKomoraUkupniTransmisioniGubici(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.3   ", 2)
                        DrawKomoraUkupniTransmisioniGubiciBoolean = False
                    End If
                    If DrawKomoraSpecificniTransmisioniGubitakToploteZgradeBoolean = True Then
                        Call SubDrawKomoraSpecificniTransmisioniGubitakToploteZgrade(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.2.4   ", 2)
                        DrawKomoraSpecificniTransmisioniGubitakToploteZgradeBoolean = False
                    End If
                    ' Ventilation losses go below the previous section when CurrentY is under 800;
                    ' otherwise they go at y 100 on this same page.
                    If DrawKomoraVentilacioniGubiciToploteZgradeBoolean = True Then
                        If CurrentY < 800 Then
                            Call SubDrawKomoraVentilacioniGubiciToploteZgrade(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.3   ", 2)
                            DrawKomoraVentilacioniGubiciToploteZgradeBoolean = False
                        Else
                            Call SubDrawKomoraVentilacioniGubiciToploteZgrade(sender, e, 100, 100, Poglavlje + 1 & ".1.3   ", 2)
                            DrawKomoraVentilacioniGubiciToploteZgradeBoolean = False
                        End If
                    End If
                    ' Drawing total losses raises flag 5; even when the probe raised 6, the next
                    ' page then gets page 5 handling unless the gain inputs below finish on this
                    ' page.
                    If DrawKomoraUkupniGubiciToploteBoolean = True Then
                        Call SubDrawKomoraUkupniGubiciToplote(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.4   ", 2)
                        DrawKomoraUkupniGubiciToploteBoolean = False
                        BilansStranaBoolean(5) = True
                    End If
                    ' Gain inputs begin only with CurrentY under 300, and the solar-radiation
                    ' inputs only under 600; once those are drawn, flag 5 is cleared and flag 6
                    ' raised, so page 5 is skipped.
                    If CurrentY < 300 Then
                        If DrawKomoraUlazniPodaciZaProracunDobitakaToploteBoolean = True Then
                            Call SubDrawKomoraUlazniPodaciZaProracunDobitakaToplote(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".2  ", 3)
                            DrawKomoraUlazniPodaciZaProracunDobitakaToploteBoolean = False
                        End If
                        If DrawKomoraOrijentacijaIpovrsinePozicijaBoolean = True Then
                            Call SubDrawTabelaU(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".2.1 ", 3, TrbrojacTemp, TabelaAUFbojLinija)
                            DrawKomoraOrijentacijaIpovrsinePozicijaBoolean = False
                        End If
                        If CurrentY < 600 Then
                            If DrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenjaBoolean = True Then
                                Call SubDrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenja(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".2.2   ", 2)
                                DrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenjaBoolean = False
                                BilansStranaBoolean(5) = False
                                BilansStranaBoolean(6) = True
                            End If
                        End If
                    End If
                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                    e.HasMorePages = True
                    ' KrajPrintBilansBoolean stays False on every page that is not the last.
                    KrajPrintBilansBoolean = False
                End If
            ElseIf BilansStranaBoolean(5) = True Then
                ' PrintStyle 0 page 5 exists only with more than 50 groups, and it is the final
                ' Bilans page.
                If PrintStyle = 0 Then
                    If TabelaAUFbrojSklopova > 50 Then
                        Call SubDrawHeaderLine(sender, e)
                        Call SubDrawBilans(sender, e, 100, 70, 16)
                        Call SubDrawObvivelHeader(sender, e)
                        Call SubDrawPageNumber(sender, e)
                        If PrintFooterBoolean = True Then Call SubDrawFooter2(sender, e)
                        e.HasMorePages = False
                        KrajPrintBilansBoolean = True
                        Call SubResetBilansStranaBoolean()
                        Exit Sub
                    Else
                    End If
                Else
                    ' This page draws whichever sections page 4 left flagged, in the same order,
                    ' with ventilation and gain inputs starting at the top position 100.
                    If DrawKomoraVentilacioniGubiciToploteZgradeBoolean = True Then
                        Call SubDrawKomoraVentilacioniGubiciToploteZgrade(sender, e, 100, 100, Poglavlje + 1 & ".1.3   ", 2)
                        DrawKomoraVentilacioniGubiciToploteZgradeBoolean = False
                    End If
                    If DrawKomoraUkupniGubiciToploteBoolean = True Then
                        Call SubDrawKomoraUkupniGubiciToplote(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".1.4   ", 2)
                        DrawKomoraUkupniGubiciToploteBoolean = False
                    End If
                    If DrawKomoraUlazniPodaciZaProracunDobitakaToploteBoolean = True Then
                        Call SubDrawKomoraUlazniPodaciZaProracunDobitakaToplote(sender, e, 100, 100, Poglavlje + 1 & ".2  ", 3)
                        DrawKomoraUlazniPodaciZaProracunDobitakaToploteBoolean = False
                    End If
                    If DrawKomoraOrijentacijaIpovrsinePozicijaBoolean = True Then
                        Call SubDrawTabelaU(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".2.1 ", 3, TrbrojacTemp, TabelaAUFbojLinija)
                        DrawKomoraOrijentacijaIpovrsinePozicijaBoolean = False
                    End If
                    ' Moving on to page 6 depends on this section being drawn here, since only
                    ' this block clears flag 5 and raises flag 6.
                    If DrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenjaBoolean = True Then
                        Call SubDrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenja(sender, e, 100, CurrentY + 38, Poglavlje + 1 & ".2.2   ", 2)
                        DrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenjaBoolean = False
                        BilansStranaBoolean(5) = False
                        BilansStranaBoolean(6) = True
                    End If
                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                    e.HasMorePages = True
                    KrajPrintBilansBoolean = False
                End If
            ElseIf BilansStranaBoolean(6) = True Then
                ' Exit Sub leaves HasMorePages at its per-page default of False, so reaching this
                ' point in PrintStyle 0 ends the job without drawing.
                If PrintStyle = 0 Then
                    Exit Sub
                Else
                    ' Solar gains at y 150 and internal gains at y 600 share one page; page 7
                    ' follows only once the internal gains have been drawn.
                    If DrawKomoraSolarniDobiciBoolean = True Then
                        Call SubDrawSolarni(sender, e, 100, 150, 20)
                        DrawKomoraSolarniDobiciBoolean = False
                    End If
                    If DrawKomoraInterniDobiciBoolean = True Then
                        Call SubDrawInterni(sender, e, 100, 600, 20)
                        DrawKomoraInterniDobiciBoolean = False
                        BilansStranaBoolean(6) = False
                        BilansStranaBoolean(7) = True
                    End If
                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                    e.HasMorePages = True
                    KrajPrintBilansBoolean = False
                End If
            ElseIf BilansStranaBoolean(7) = True Then
                If PrintStyle = 0 Then
                Else
                    ' SubDrawKomoraPodaciOtermotehnickimSistemima fills this page on its own; flag
                    ' 8 follows once it has been drawn.
                    If DrawKomoraPodaciOtermotehnickimSistemimaBoolean = True Then
                        Call SubDrawKomoraPodaciOtermotehnickimSistemima(sender, e, 100, 100, 20)
                        DrawKomoraPodaciOtermotehnickimSistemimaBoolean = False
                        BilansStranaBoolean(7) = False
                        BilansStranaBoolean(8) = True
                    End If
                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                End If
                ' HasMorePages is set outside the style test, so in PrintStyle 0 this branch still
                ' requests another page without drawing on this one.
                e.HasMorePages = True
                KrajPrintBilansBoolean = False
            ElseIf BilansStranaBoolean(8) = True Then
                If PrintStyle = 0 Then
                Else
                    ' DD table at y 100 with its chart at y 900; page 9 follows once they are
                    ' drawn.
                    If DrawKomoraTabelaDDBoolean = True Then
                        Call SubDrawTabelaDD(sender, e, 100, 100)
                        Call SubDrawChartDD(sender, e, 50, 900)
                        DrawKomoraTabelaDDBoolean = False
                        BilansStranaBoolean(8) = False
                        BilansStranaBoolean(9) = True
                    End If
                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                End If
                e.HasMorePages = True
                KrajPrintBilansBoolean = False
            ElseIf BilansStranaBoolean(9) = True Then
                If PrintStyle = 0 Then
                Else
                    ' Final page of the longer run: the Bilans section is drawn at most once, then
                    ' HasMorePages is False, KrajPrintBilansBoolean is True and the page flags are
                    ' reset through SubResetBilansStranaBoolean.
                    If DrawKomoraBilansBoolean = True Then
                        Call SubDrawBilans(sender, e, 100, 100, 20)
                        DrawKomoraBilansBoolean = False
                    End If
                    Call SubDrawObvivelHeader(sender, e)
                    Call SubDrawPageNumber(sender, e)
                End If
                e.HasMorePages = False
                KrajPrintBilansBoolean = True
                Call SubResetBilansStranaBoolean()
            End If
        End If
    End Sub

End Class
