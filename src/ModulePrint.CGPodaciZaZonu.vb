' Prints a zone's general data as one block of a page: an optional gray grid, then localized
' labels, literal unit symbols and values taken from MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.
' SubDrawCGPodaciZaZonu is called with the PrintPageEventArgs of a print handler and calls
' SubFontCG, which sets the shared CurrentFontSize1 that every DrawString after it uses. Text is
' placed at fixed column X coordinates, and its height comes from a row counter multiplied by f.
' Any runtime error jumps to a handler that shows the error number, and nothing after the failing
' call is drawn.
Imports System.Drawing.Printing

Partial Module ModulePrint
    ''' <summary>
    ''' Xstart is used only for the three top headings; all other text uses the PositionX columns.
    ''' Each vertical position is Ystart plus f times a row number, so f is the height of one row
    ''' unit.
    ''' </summary>
    Sub SubDrawCGPodaciZaZonu(ByVal sender As Object, ByVal e As PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Any error, for example a null value or a zero font size reaching the Font constructor,
        ' skips the rest of the drawing and goes to err_.
        On Error GoTo err_

        SubFont()
        Dim ValLinije As String = vbCr

        Dim Korekcija As Integer
        ' Decimal so the row loops below can use it; in the last grid loop it is also converted to
        ' an Integer index into PositionX.
        Dim DeltaY As Decimal

        ' Column X coordinates. Only indices 1 to 4 and 7 are read: 1 and 7 are the left and right
        ' borders, and 2, 3 and 4 are the starts of the three data columns.
        Dim PositionX(10) As Integer
        PositionX(0) = 10
        PositionX(1) = 100
        PositionX(2) = 210
        PositionX(3) = 400
        PositionX(4) = 590
        PositionX(5) = 600
        PositionX(6) = 700
        PositionX(7) = 750
        Dim StrNaslov As String = ""
        Dim RedniBroj As Decimal = 0

        Korekcija = 8
        Dim Korekcija1 As Integer = 8

        Dim G As Graphics = e.Graphics
        ' The grid is drawn only when this flag is set; text positions are the same either way.
        If FormPrint.DrawGridCGboolean Then
            '  Vodoravne prve
            For DeltaY = 0 To 6 Step 2
                ' Full-width lines at rows 0, 2, 4 and 6 frame the three heading rows.
                G.DrawLine(Pens.Gray, PositionX(1) - Korekcija, Ystart + f * DeltaY - Korekcija1, PositionX(7) + Korekcija, Ystart + f * DeltaY - Korekcija1)
            Next


            ' vodoravne druge

            Dim Xodendo As Integer

            ' Lines at rows 8 to 18 start at column 2, which leaves column 1 as one open cell.
            ' Only row 10 runs the full width, closing the cell above it.
            For DeltaY = 8 To 18 Step 2
                If DeltaY = 10 Then
                    Xodendo = PositionX(1) - Korekcija
                Else
                    Xodendo = PositionX(2) - Korekcija
                End If
                G.DrawLine(Pens.Gray, Xodendo, Ystart + f * DeltaY - Korekcija1, PositionX(7) + Korekcija, Ystart + f * DeltaY - Korekcija1)
            Next

            ' Row 21 also starts at column 2. Row 23 is full width and closes the open column-1
            ' cell that holds the geometric-characteristics label.
            For DeltaY = 21 To 23 Step 2
                If DeltaY = 23 Then
                    Xodendo = PositionX(1) - Korekcija
                Else
                    Xodendo = PositionX(2) - Korekcija
                End If
                G.DrawLine(Pens.Gray, Xodendo, Ystart + f * DeltaY - Korekcija1, PositionX(7) + Korekcija, Ystart + f * DeltaY - Korekcija1)
            Next


            ' Row 27 is the bottom border, below the comment row at 23.
            DeltaY = 27
            G.DrawLine(Pens.Gray, PositionX(1) - Korekcija, Ystart + f * DeltaY - Korekcija1, PositionX(7) + Korekcija, Ystart + f * DeltaY - Korekcija1)


            '   Uspravne
            G.DrawLine(Pens.Gray, PositionX(1) - Korekcija, Ystart + f * 0 - Korekcija1, PositionX(1) - Korekcija, Ystart + f * 27 - Korekcija1)
            ' The left and right borders run from row 0 to row 27.
            G.DrawLine(Pens.Gray, PositionX(7) + Korekcija, Ystart + f * 0 - Korekcija1, PositionX(7) + Korekcija, Ystart + f * 27 - Korekcija1)

            ' The loop value 2, 3 or 4 picks the column. Column 2's divider reaches row 27 to
            ' separate the comment label, while columns 3 and 4 stop at row 23, so the comment
            ' text has one wide cell.
            For DeltaY = 2 To 4
                If DeltaY = 2 Then
                    G.DrawLine(Pens.Gray, PositionX(DeltaY) - Korekcija, Ystart + f * 6 - Korekcija1, PositionX(DeltaY) - Korekcija, Ystart + f * 27 - Korekcija1)
                Else
                    G.DrawLine(Pens.Gray, PositionX(DeltaY) - Korekcija, Ystart + f * 6 - Korekcija1, PositionX(DeltaY) - Korekcija, Ystart + f * 23 - Korekcija1)
                End If
            Next

        End If


        ' Must run before any DrawString, because every Font below is built with CurrentFontSize1.
        SubFontCG(FormPrint.PrintStyle, CurrentFont)


        'Generalni podaci zone

        '// Podaci za zonu ili element zgrade

        StrNaslov = JezikNamespace.ModuleJezik.PodaciZaZonu(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * RedniBroj)
        ' Headings take whole steps of 2 rows, matching the grid lines at 0, 2, 4 and 6.
        RedniBroj = RedniBroj + 2


        StrNaslov = JezikNamespace.ModuleJezik.TehnickiOpis(FormIntro.Jezik)
        e.Graphics.DrawString("1.  " & StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * RedniBroj)

        RedniBroj = RedniBroj + 2
        StrNaslov = JezikNamespace.ModuleJezik.OpstiPodaciOzoni(FormIntro.Jezik)
        e.Graphics.DrawString("1.1  " & StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 2

        StrNaslov = JezikNamespace.ModuleJezik.OznakaZone(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        StrNaslov = JezikNamespace.ModuleJezik.TipNamjenaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        StrNaslov = JezikNamespace.ModuleJezik.Orijentacija(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)
        ' The label row is 6, so the values go on row 8.
        RedniBroj = RedniBroj + 2
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.OznakaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.OrijentacijaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)
        ' Type and purpose share column 3 and are stacked around row 8. Type is drawn at 7.4 and
        ' purpose at 8.3, while the other two values stay at 8.
        RedniBroj = RedniBroj - 0.6
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.TipZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 0.9
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.NamjenaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)

        '   korisna povrsina
        RedniBroj = RedniBroj + 1.2
        StrNaslov = JezikNamespace.ModuleJezik.KorisnaPovrsina(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        '   korisna zapremina
        StrNaslov = JezikNamespace.ModuleJezik.KorisnaZapremina(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        '   povrsina omotaca
        StrNaslov = JezikNamespace.ModuleJezik.PovrsinaOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)
        ' The unit row goes to 10.3. The symbols are literal strings and are not localized.
        RedniBroj = RedniBroj + 0.8
        StrNaslov = "Ak  [m²]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        StrNaslov = "Vk  [m³]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        StrNaslov = "Ae  [m²]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        '   korisna povrsina - vrijednost
        RedniBroj = RedniBroj + 1.7
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KorisnaPovrsinaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        '   korisna zapremina - vrijednost
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KorisnaZapreminaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        '   povrsina omotaca - vrijednost
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)
        ' The facade labels go to 13.5, their units to 14.3 and their values to 16.0.
        RedniBroj = RedniBroj + 1.5

        '   povrsina fasade
        StrNaslov = JezikNamespace.ModuleJezik.PovrsinaFasade(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        '   faktor oblika
        StrNaslov = JezikNamespace.ModuleJezik.FaktorOblika(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        '   faktor zastakljenja
        StrNaslov = JezikNamespace.ModuleJezik.FaktorZastakljenja(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        RedniBroj = RedniBroj + 0.8
        StrNaslov = "Af  [m²]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)

        StrNaslov = "fo  [-]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        StrNaslov = "fw  [-]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        RedniBroj = RedniBroj + 1.7

        '   povrsina fasade - vrijednost
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaFasadeZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        '   faktor oblika - vrijednost
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorOblikaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        '   faktor zastakljenja - vrijednost
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.FaktorZastakljenjaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        ' 16.5 and then 17.5 give a two-line label in column 1, inside the cell left open between
        ' the full-width lines at rows 10 and 23.
        RedniBroj = RedniBroj + 0.5
        '   geometrijske karakteristike zone
        StrNaslov = JezikNamespace.ModuleJezik.Geometrijske(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(1), Ystart + f * RedniBroj)
        RedniBroj = RedniBroj + 1

        ' Drawn on the same row, 17.5, as the first line of the three column headers.
        StrNaslov = JezikNamespace.ModuleJezik.Karakteristike(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(1), Ystart + f * RedniBroj)

        StrNaslov = JezikNamespace.ModuleJezik.PovrsinaKondicioniranog(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        StrNaslov = JezikNamespace.ModuleJezik.ZapreminaKondicioniranog(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        '   povrsina omotaca
        StrNaslov = JezikNamespace.ModuleJezik.PovrsinaOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        RedniBroj = RedniBroj + 0.85
        ' The second header line at 18.35. The same localized text fills columns 2 and 3, and
        ' column 4 gets a different one.
        StrNaslov = JezikNamespace.ModuleJezik.DijelaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        StrNaslov = JezikNamespace.ModuleJezik.DijelaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        StrNaslov = JezikNamespace.ModuleJezik.KondicioniranogDjelaZgrade(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)


        ' The units go to 19.2 and the values, after + 1.8, to 21.0, on the row-21 grid line
        ' position.
        RedniBroj = RedniBroj + 0.85
        StrNaslov = "Ac  [m²]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)

        StrNaslov = "Vc  [m³]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        StrNaslov = "Aec  [m²]"
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        RedniBroj = RedniBroj + 1.8

        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaKondicioniranogDijelaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.ZapreminaKondicioniranogDijelaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(3), Ystart + f * RedniBroj)
        '   povrsina omotaca - vrijednost
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.PovrsinaOmotacaKondicioniranogDijelaZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(4), Ystart + f * RedniBroj)

        ' 21 + 2 = 23, the comment row, drawn across the wide cell that starts at column 2.
        RedniBroj = RedniBroj + 2
        '   komentar
        StrNaslov = JezikNamespace.ModuleJezik.KratakKomentar(FormIntro.Jezik)
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, PositionX(1), Ystart + f * RedniBroj)
        StrNaslov = MDIParent1.PodaciNew.PodaciOpstiPodaciZoneCG.KratakKomentarZone
        e.Graphics.DrawString(StrNaslov, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, PositionX(2), Ystart + f * RedniBroj)


        ' Ends here on success so the normal path does not run into the error handler.
        Exit Sub
err_:
        ' Only the numeric error code is shown; the routine then returns.
        MsgBox("ErrorSubDrawCGPodaciZaZonu  " & Err.Number)
    End Sub




    ''' <summary>
    ''' Picks the print font size from the print style and font name and stores it in the shared
    ''' CurrentFontSize1. Style 0 always gives 10. Styles 1 and 2 use the same table: Arial and
    ''' Tahoma 8.5, Arial Narrow 10, Times New Roman 9. Any other style or font name leaves
    ''' VelicinaFonta at its default 0, and 0 is stored. A Font built with size 0 throws
    ''' ArgumentException, which sends SubDrawCGPodaciZaZonu to its error handler.
    ''' </summary>
    Sub SubFontCG(ByVal PrintStil As Integer, ByVal CurrFont As String)
        Dim VelicinaFonta As Decimal

        Select Case PrintStil
            Case 0
                VelicinaFonta = 10
            Case 1
                Select Case CurrFont

                    Case "Arial"
                        VelicinaFonta = 8.5
                    Case "Arial Narrow"
                        VelicinaFonta = 10
                    Case "Tahoma"
                        VelicinaFonta = 8.5
                    Case "Times New Roman"
                        VelicinaFonta = 9
                End Select

            Case 2
                Select Case CurrFont

                    Case "Arial"
                        VelicinaFonta = 8.5
                    Case "Arial Narrow"
                        VelicinaFonta = 10
                    Case "Tahoma"
                        VelicinaFonta = 8.5
                    Case "Times New Roman"
                        VelicinaFonta = 9
                End Select

        End Select

        ' Written on every call, so a style or font that matches no case replaces the previous
        ' size with 0.
        CurrentFontSize1 = VelicinaFonta
    End Sub

End Module
