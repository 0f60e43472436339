' Prints one page of a building's general data as a ruled table on the PrintPageEventArgs
' graphics. SubDrawCGOpste can first draw a static gray grid. It then writes four title lines and
' alternating rows of captions and values, and finishes with the shared header and page-number
' routines. Captions come from language functions keyed by FormIntro.Jezik, and values are read
' from MDIParent1.PodaciNew.PodaciOpstiPodaciCG. Grid lines and text share one row scale, where
' row k lies at Ystart + f*k, so they only line up while both keep the same row numbers. Option
' Strict Off lets the Double half-row steps be assigned back to the Decimal row counter.
Option Strict Off
Option Explicit On

Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

#Region "CG POJEDINACNO (OPSTI PODACI)"

    ''' <summary>
    ''' Draws the page with its top at Ystart and a row pitch of f. Xstart moves only the four title
    ''' lines; captions, values and grid use the fixed column positions in XstartCG, so changing
    ''' Xstart does not shift the table. For example, with Ystart 100 and f 10, row 14 text lands at
    ''' y 240. The sender is only passed on to the header and page-number routines.
    ''' </summary>
    Public Sub SubDrawCGOpste(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)

        ' Shows the general-data form on every call, before anything is drawn on the page.
        FormOpstiPodaciCG.Show()

        Dim x As Integer, y As Integer, g As Graphics, i As Decimal, i1 As Integer, j As String, k As Decimal
        Dim XstartCG(10) As Integer
        'xstart za ispis podataka(3mjesta jedan ispod drugog)
        XstartCG(0) = 10
        ' Columns 1 to 4 are the text columns: column 1 holds the side labels, and columns 2 to 4
        ' hold the three caption/value cells of each table row.
        XstartCG(1) = 100
        XstartCG(2) = 210
        XstartCG(3) = 400
        XstartCG(4) = 590
        '-za crtanje tablice
        XstartCG(5) = 600
        ' Column 7 is used only as the grid's right edge; with the 8-unit margin the right border
        ' sits at 758.
        XstartCG(6) = 700
        XstartCG(7) = 750

        j = ""
        k = 0
        ' x and y are the grid margin: every line is drawn 8 units left of a column start and 8
        ' units above its row, so text drawn exactly at a column and row sits just inside the
        ' cell. With Ystart 100 and f 10, the row 2 line is at 100 + 20 - 8 = 112.
        x = 8
        y = 8
        g = e.Graphics

        ' The grid flag only decides whether lines are drawn; text positions are the same either
        ' way.
        If FormPrint.DrawGridCGboolean = True Then
            'Crtam prvi (staticni GRID)
            'horizontalno-ravne linije
            For i = CDec(0) To 8 Step 2
                ' Rows 0, 2, 4, 6 and 8 run full width, from 92 to 758, ruling off the title lines
                ' and the first caption row.
                g.DrawLine(Pens.Gray, CInt(XstartCG(1) - x), CSng(Ystart + f * i - y), CInt(XstartCG(7) + x), CSng(Ystart + f * i - y))
            Next i
            'horizontalno-sve ostale linije osim prve (duplirane)

            For i = 10 To 24 Step 2
                ' Inside the first data block only row 16 crosses the side-label column, closing
                ' the block that holds the location label. The other lines start at column 2
                ' (202), so the side label stays in one unbroken cell.
                If i = 16 Then
                    g.DrawLine(Pens.Gray, CInt(XstartCG(1) - x), CSng(Ystart + f * i - y), CInt(XstartCG(7) + x), CSng(Ystart + f * i - y))
                Else
                    g.DrawLine(Pens.Gray, CInt(XstartCG(2) - x), CSng(Ystart + f * i - y), CInt(XstartCG(7) + x), CSng(Ystart + f * i - y))
                End If
            Next i
            For i = 27 To 29 Step 2
                ' Row 29 closes the second data block at full width, while row 27 separates that
                ' block's captions from its values in columns 2 to 4 only.
                If i = 29 Then
                    g.DrawLine(Pens.Gray, CInt(XstartCG(1) - x), CSng(Ystart + f * i - y), CInt(XstartCG(7) + x), CSng(Ystart + f * i - y))
                Else
                    g.DrawLine(Pens.Gray, CInt(XstartCG(2) - x), CSng(Ystart + f * i - y), CInt(XstartCG(7) + x), CSng(Ystart + f * i - y))
                End If
            Next i
            ' i is left at 35 on purpose: the two outer vertical lines below use f*i as their end
            ' point, so the bottom border and the side borders stay in step only if this row is
            ' changed in one place.
            i = 35
            g.DrawLine(Pens.Gray, CInt(XstartCG(1) - x), CSng(Ystart + f * i - y), CInt(XstartCG(7) + x), CSng(Ystart + f * i - y))
            'crtanje vertikalne linije

            i1 = 1
            ' The left border runs from the top line (Ystart - 8) down to row 35.
            g.DrawLine(Pens.Gray, CInt(XstartCG(i1) - x), CSng(Ystart - y), CInt(XstartCG(i1) - x), CSng(Ystart + f * i - y))
            For i1 = 2 To 4
                ' The inner dividers at 202, 392 and 582 run only between rows 8 and 29, so the
                ' titles above and the comment area below are not divided.
                g.DrawLine(Pens.Gray, XstartCG(i1) - x, Ystart + f * 8 - y, XstartCG(i1) - x, Ystart + f * 29 - y)
            Next i1
            i1 = 7
            g.DrawLine(Pens.Gray, CInt(XstartCG(i1) + x), CSng(Ystart - y), CInt(XstartCG(i1) + x), CSng(Ystart + f * i - y))
        End If

        ' Called with the selected print style before any text is drawn; every DrawString below
        ' builds its font from CurrentFont and CurrentFontSize1.
        SubFontCG(FormPrint.PrintStyle, CurrentFont)

        '1.TEHNICKI OPIS ZGRADE
        'header
        j = ElaboratEnergetskeEfikasnostiZgradeVELIKAslova(FormIntro.Jezik)
        ' k counts rows from 0 and is a Decimal so that half-row steps stay exact; each string is
        ' drawn at Ystart + f*k.
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, CSng(Ystart + f * k))
        k = k + 2
        'opis
        j = PodaciZaZgradu(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, CSng(Ystart + f * k))
        k = k + 2
        'A.Tehnicki opis zgrade
        'header
        j = TehnickiOpisZgrade(FormIntro.Jezik)
        e.Graphics.DrawString("1.  " + j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, CSng(Ystart + f * k))
        k = k + 2
        'opis
        j = OpstiPodaci(FormIntro.Jezik)
        e.Graphics.DrawString("1.1  " + j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, CSng(Ystart + f * k))
        k = k + 2

        'field headers
        j = ModuleJezik.Opstina(FormIntro.Jezik)
        ' This caption row is at k = 8, just under the grid line for row 8, and its values follow
        ' two rows lower at k = 10.
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = ModuleJezik.Adresa(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = ModuleJezik.KlimatskaZona(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 2
        'fields
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Opstina
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Adresa
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KlimatskaZona
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))

        k = k + 1
        ' The side label is at k = 11 in column 1, between the two caption rows of the block, and
        ' it is not tied to a grid row.
        j = ModuleJezik.Lokacija(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(1), CSng(Ystart + f * k))

        k = k + 1
        j = ModuleJezik.KatastarskaParcela(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = ModuleJezik.Orijentacija(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = ModuleJezik.TipNamjenaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 2

        'fields
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KatastarskaParcela
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.Orijentacija
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        ' Stepping back half a row to 13.5 and then forward to 14.5 stacks building type and use
        ' as two lines in column 4, straddling row 14 where the other two values sit.
        k = k - 0.5
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.TipZgrade
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 1
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.NamjenaZgrade
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))


        k = k + 1
        j = ModuleJezik.KorisnaPovrsina(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = ModuleJezik.KorisnaZapremina(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = ModuleJezik.PovrsinaOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 1
        ' Unit symbols go on their own row under the captions, and the values follow 1.5 rows
        ' lower, giving 15.5 / 16.5 / 18 for this block and 19.5 / 20.5 / 22 for the next.
        j = "Ak  [m²]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = "Vk  [m³]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = "Ae  [m²]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 1.5
        'fields
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KorisnaPovrsina)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KorisnaZapremina)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotaca)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))

        k = k + 1.5
        j = ModuleJezik.PovrsinaFasade(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = ModuleJezik.FaktorOblika(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = ModuleJezik.FaktorZastakljenja(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 1
        j = "Af  [m²]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = "fo  [-]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = "fw  [-]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 1.5
        'fields
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaFasade)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorOblika)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.FaktorZastakljenja)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))

        ' The second side label is split over two lines in column 1, at k = 23 and k = 24.
        k = k + 1
        j = Geometrijske(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(1), CSng(Ystart + f * k))

        k = k + 1
        j = Karakteristike(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(1), CSng(Ystart + f * k))

        ' Moving back to 23.5 places the two-line captions (23.5 and 24.5) beside the side label.
        ' Units follow at 25.5 and values at 27, just under the partial row 27 line drawn in
        ' columns 2 to 4.
        k = k - 0.5
        j = PovrsinaKondicioniranog(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = ZapreminaKondicioniranog(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = ModuleJezik.PovrsinaOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))
        k = k + 1
        j = DijelaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        ' The area and volume columns share the same second caption line.
        j = DijelaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = KondicioniranogDjelaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))

        k = k + 1
        j = "Ac  [m²]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = "Vc  [m³]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = "Aec  [m²]"
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))

        k = k + 1.5
        'fields
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaKondicioniranogDijelaZgrade)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.ZapreminaKondicioniranogDijelaZgrade)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(3), CSng(Ystart + f * k))
        j = CStr(MDIParent1.PodaciNew.PodaciOpstiPodaciCG.PovrsinaOmotacaKondicioniranogDijelaZgrade)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(4), CSng(Ystart + f * k))

        k = k + 2
        ' The comment caption is at k = 29, just under the full-width row 29 line. The comment
        ' text at k = 30 is drawn in column 2, inside the undivided area that ends at row 35.
        ' DrawString is given only a point, so long text is not wrapped or clipped to that area.
        j = ModuleJezik.KratakKomentar(FormIntro.Jezik)
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, XstartCG(1), CSng(Ystart + f * k))
        k = k + 1
        'fields
        j = MDIParent1.PodaciNew.PodaciOpstiPodaciCG.KratakKomentar
        e.Graphics.DrawString(j, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, XstartCG(2), CSng(Ystart + f * k))

        'OSTALO
        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)

    End Sub

#End Region

End Module
