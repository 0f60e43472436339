' Prints report pages. One routine lays out the reference-room air-change section as a gridded
' table fed from an input grid. Another composes a construction page from a title, a header rule,
' surfaces, an illustration, property tables, two layer graphs and lower result blocks. All
' drawing goes onto the Graphics of the PrintPageEventArgs passed in, and rows are placed at
' Ystart + f * Ypos, so f acts as the height of one row unit. The shared flag IlustracijaPostoji
' is written by SubDrawIlustraciju and read by SubDrawKTstyleStrana1 to place the assembly
' drawing, so the illustration must be drawn before that check.
Option Strict Off
Option Explicit On

Partial Module ModulePrint



    ''' <summary>
    ''' True once an image name was found for the last SubDrawIlustraciju call; reset to False when
    ''' the name is empty or an error reaches that routine's handler.
    ''' </summary>
    Public IlustracijaPostoji As Boolean


    Dim l As Integer

    ''' <summary>
    ''' Set by SubProveraZaStampuIlustracija: True when at least one of the _E, _S, _W or _N image
    ''' names for the entry is non-empty.
    ''' </summary>
    Public StampajSveIlustracijeBoolean As Boolean


    ''' <summary>
    ''' Draws section 2.5: a row naming the room, two-line column headers, one row per record of the
    ''' air-change grid, the l * k sum and a free comment, optionally boxed by a gray grid. Xpos1
    ''' holds the x positions of table columns 1 to 7, and f is the height of one row unit.
    ''' </summary>
    Public Sub SubDrawCGBrojIzmjeneVazduhaReferentneProstorije(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' Any run-time error jumps to the handler at the end, which shows the error number and
        ' leaves whatever was already drawn on the page.
        On Error GoTo ErrorSubDrawCGBrojIzmjeneVazduhaReferentneProstorije


        SubFont()

        Dim i, j, k, Xpos, Ypos1 As Integer
        Dim Xpos1(10) As Integer
        Dim g As System.Drawing.Graphics
        Dim s As String
        Dim str(20) As String
        Dim str1(20) As String
        Dim startT As Integer
        Dim endT As Integer

        ' CharInLine1 pushes vertical grid lines left of each column's text, and OffsetY lifts
        ' each horizontal line above its text row, both in page units.
        Const CharInLine1 As Integer = 8
        Const OffsetY As Integer = 8
        Dim l As Integer

        Xpos1(0) = 10
        Xpos1(1) = 100
        Xpos1(2) = 220
        Xpos1(3) = 330
        Xpos1(4) = 440
        Xpos1(5) = 550
        Xpos1(6) = 670
        Xpos1(7) = 790

        ' Held as Object, so ColumnCount and Item below are resolved by late binding, which Option
        ' Strict Off allows.
        Dim aa As Object
        aa = FormInputCG.DataGridViewBrojIzmjenaVazduhaCG
        s = ""
        Dim Ypos As Decimal = 0

        l = 28

        Dim incrementColumn As Integer = 4

        ' BrojZapisa is read right after this call and fixes both how many records are printed and
        ' how tall the grid is.
        SubProveraKolikoZapisaIma(aa)
        Dim BrojZapisaA As Integer = BrojZapisa
        ' Grid height in row units: two units per record, four more for the title and headers,
        ' plus incrementColumn for the comment area. With 3 records, l = (3 + 4) * 2 + 4 = 18.
        l = (BrojZapisa + 4) * 2 + incrementColumn



        g = e.Graphics

        ' Draw grid
        If FormPrint.DrawGridCGboolean = True Then
            ' Horizontal lines every two units from 0 to l - incrementColumn. With l = 18 that
            ' gives rows 0, 2, ..., 14, and the next line is drawn only at 18, leaving a taller
            ' cell for the comment text.
            For i = 0 To l - incrementColumn Step 2
                Ypos1 = Ystart + f * i - OffsetY
                g.DrawLine(System.Drawing.Pens.Gray, Xpos1(1) - CharInLine1, Ypos1, Xpos1(7) + CharInLine1, Ypos1)
            Next i
            i = l
            Ypos1 = Ystart + f * i - OffsetY
            g.DrawLine(System.Drawing.Pens.Gray, Xpos1(1) - CharInLine1, Ypos1, Xpos1(7) + CharInLine1, Ypos1)
            ' The outer left and right borders span the full height, from row 0 to row l.
            g.DrawLine(System.Drawing.Pens.Gray, Xpos1(1) - CharInLine1, Ystart + f * 0 - OffsetY, Xpos1(1) - CharInLine1, Ystart + f * i - OffsetY)
            g.DrawLine(System.Drawing.Pens.Gray, Xpos1(7) + CharInLine1, Ystart + f * 0 - OffsetY, Xpos1(7) + CharInLine1, Ystart + f * i - OffsetY)
            ' Column 2's separator runs from row 2 to the bottom, splitting labels from values in
            ' the room and comment rows. Columns 3 to 6 run from row 4 to l - incrementColumn - 2,
            ' which is 12 when l = 18, so they divide only the header and record rows.
            For j = 2 To 6
                If j = 2 Then
                    g.DrawLine(System.Drawing.Pens.Gray, Xpos1(j) - CharInLine1, Ystart + f * 2 - OffsetY, Xpos1(j) - CharInLine1, Ystart + f * l - OffsetY)
                Else
                    g.DrawLine(System.Drawing.Pens.Gray, Xpos1(j) - CharInLine1, Ystart + f * 4 - OffsetY, Xpos1(j) - CharInLine1, Ystart + f * (l - incrementColumn - 2) - OffsetY)
                End If
            Next j
        End If

        ' CurrentFont and CurrentFontSize1, used by every DrawString below, are read after this
        ' call.
        SubFontCG(FormPrint.PrintStyle, CurrentFont)

        s = JezikNamespace.ModuleJezik.BrojIzmjenaVazduhaUreferentnojProstoriji(FormIntro.Jezik)
        ' Only the title uses Xstart; every other text uses the fixed positions in Xpos1, so
        ' Xstart moves nothing else.
        e.Graphics.DrawString("2.5" & "  " & s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * Ypos)


        '--------------------------------------A  ----------------------------------
        Ypos += 2.3

        ' Prostorija
        s = JezikNamespace.ModuleJezik.Prostorija(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(1), Ystart + f * Ypos)
        s = FormInputCG.BrojIzmjenaVazduhaCGprostorija
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(2), Ystart + f * Ypos)

        Ypos += 2.0

        ' Prozori i vrata
        Ypos -= 0.8
        s = JezikNamespace.ModuleJezik.ProzoriIvrata(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(1), Ystart + f * Ypos)
        Ypos += 0.8

        ' Oznaka
        s = JezikNamespace.ModuleJezik.Oznaka(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(1), Ystart + f * Ypos)

        ' Broj komada
        s = JezikNamespace.ModuleJezik.BrojKomada(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(2), Ystart + f * Ypos)

        ' Duzina de spojnica
        Ypos -= 0.8
        s = JezikNamespace.ModuleJezik.DuzinaSpojeva(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(3), Ystart + f * Ypos)
        Ypos += 0.8
        ' Jedinica za duzinu de spojnica
        s = "[m/kom]"
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(3), Ystart + f * Ypos)

        ' Ukupna duzina spojnice
        Ypos -= 0.8
        s = JezikNamespace.ModuleJezik.Ukupna(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(4), Ystart + f * Ypos)
        Ypos += 0.8
        s = JezikNamespace.ModuleJezik.DuzinaSpojeva(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(4), Ystart + f * Ypos)

        ' koeficijent propustljivosti
        Ypos -= 0.8
        s = JezikNamespace.ModuleJezik.KoefPropustljivosti(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(5), Ystart + f * Ypos)
        Ypos += 0.8
        ' Jedinica za k
        s = "[m³/mhPa⅔]"
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(5), Ystart + f * Ypos)

        ' duzina * koef propusij
        Ypos -= 0.8
        s = "l * k [m³/hPa⅔]"
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(6), Ystart + f * Ypos)
        Ypos += 0.8

        ' dodatni razmak
        Ypos += 2

        ' Cell text longer than startT characters wraps onto a second line; the comment wraps
        ' every endT characters.
        startT = 18
        endT = 100

        ' Steps back one unit so the first record starts just under the headers; each record then
        ' advances two units, matching the grid spacing.
        Ypos -= 1
        For j = 0 To BrojZapisaA - 1 Step 1
            ' Grid column 0 is not printed; grid column i prints at Xpos1(i), so grid columns line
            ' up with table columns 1 and up.
            For i = 1 To aa.ColumnCount - 1 Step 1
                str(i) = aa.Item(i, j).Value
                ' Values of up to 18 characters print on one line, shifted down half a unit within
                ' the two-unit row.
                If Len(str(i)) <= startT Then
                    Dim cellFont As New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold)
                    e.Graphics.DrawString(str(i), cellFont, Brushes.Black, Xpos1(i), Ystart + f * (Ypos + 0.5))
                    cellFont.Dispose()
                End If
                ' Values of 19 to 36 characters are split into two 18-character pieces on
                ' consecutive lines; a 25-character value prints as 18 and then 7 characters. Ypos
                ' is restored afterwards so the next column starts on the same row. Values over 36
                ' characters are not drawn.
                If Len(str(i)) > startT And Len(str(i)) <= startT * 2 Then
                    str1(1) = Mid(str(i), 1, startT)
                    str1(2) = Mid(str(i), startT + 1, startT)
                    e.Graphics.DrawString(str1(1), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(i), Ystart + f * Ypos)
                    Ypos += 1
                    e.Graphics.DrawString(str1(2), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(i), Ystart + f * Ypos)
                    Ypos -= 1
                End If
            Next i


            Ypos += 2
        Next j


        ' Suma
        Ypos += 0.5
        ' The sum row prints the precomputed l * k total from the input form under the l * k
        ' column at Xpos1(6); it is not added up from the printed rows.
        s = JezikNamespace.ModuleJezik.Suma(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(1), Ystart + f * Ypos)
        s = CStr(FormInputCG.BrojIzmjenaVazduhaCGSumaLputaK)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(6), Ystart + f * Ypos)

        Ypos += 1.5
        ' Kratak komentar
        s = JezikNamespace.ModuleJezik.KratakKomentar(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos1(1), Ystart + f * Ypos)

        s = FormInputCG.BrojIzmjenaVazduhaCGopis
        ' The comment is cut into endT-character lines, up to four. A 250-character comment gives
        ' lines of 100, 100 and 50, and a comment over 400 characters is not drawn. Mid stops at
        ' the end of the string, so an over-long length in the last piece just takes the rest.
        If Len(s) <= endT Then
            e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(2), Ystart + f * Ypos)
        End If
        If Len(s) > endT And Len(s) <= endT * 2 Then
            str(1) = Mid(s, 1, endT)
            str(2) = Mid(s, endT + 1, Len(s) - endT)
            For i = 1 To 2 Step 1
                e.Graphics.DrawString(str(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(2), Ystart + f * Ypos)
                Ypos += 1
            Next i
        End If
        If Len(s) > endT * 2 And Len(s) <= endT * 3 Then
            str(1) = Mid(s, 1, endT)
            str(2) = Mid(s, endT + 1, endT)
            str(3) = Mid(s, endT * 2 + 1, Len(s) - endT)
            For i = 1 To 3 Step 1
                e.Graphics.DrawString(str(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(2), Ystart + f * Ypos)
                Ypos += 1
            Next i
        End If
        If Len(s) > endT * 3 And Len(s) <= endT * 4 Then
            str(1) = Mid(s, 1, endT)
            str(2) = Mid(s, endT + 1, endT)
            str(3) = Mid(s, endT * 2 + 1, endT)
            str(4) = Mid(s, endT * 3 + 1, Len(s) - endT)
            For i = 1 To 4 Step 1
                e.Graphics.DrawString(str(i), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos1(2), Ystart + f * Ypos)
                Ypos += 1
            Next i
        End If

        ' The page header and page number are drawn last, on top of the section body.
        SubDrawObvivelHeader(sender, e)

        SubDrawPageNumber(sender, e)

        Exit Sub

ErrorSubDrawCGBrojIzmjeneVazduhaReferentneProstorije:
        MsgBox("ErrorSubDrawCGBrojIzmjeneVazduhaReferentneProstorije  " & Err.Number)
    End Sub

    ''' <summary>
    ''' Looks up the image name for (tip, num), resolves it against either the open file's folder or
    ''' a stored folder, and draws it in the given box. The folder and the name are joined by plain
    ''' concatenation, with no separator added.
    ''' </summary>
    Public Sub SubDrawIlustraciju(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer,
                                  ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Xsize As Integer, ByVal Ysize As Integer)

        On Error GoTo ErrorSubDrawIlustraciju

        Dim CurrentPath As String
        Dim PodatakPutanjaStr As String = ""

        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean Then
            CurrentPath = MDIParent1.FilePath
        Else
            CurrentPath = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If

        PodatakPutanjaStr = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip, num)

        ' da li postoji slika?
        If PodatakPutanjaStr = "" Then
            ' An empty name means there is no illustration, and callers use the False flag to move
            ' later drawings up.
            IlustracijaPostoji = False
            Exit Sub
        End If
        IlustracijaPostoji = True

        SubDrawImage(sender, e, CurrentPath & PodatakPutanjaStr, Xstart, Ystart, Xsize, Ysize)

        Exit Sub

ErrorSubDrawIlustraciju:
        ' An error also clears the flag, so the page is laid out as if no image were present.
        MsgBox("ErrorSubDrawIlustraciju  " & Err.Number)
        IlustracijaPostoji = False

    End Sub


    ''' <summary>
    ''' Reads the image name and area values for the base entry and its four suffixed variants of
    ''' (tip, num). Only the four suffixed names decide StampajSveIlustracijeBoolean, which is False
    ''' only when all four are empty; the case 1 name plays no part in the result.
    ''' </summary>
    Public Sub SubProveraZaStampuIlustracija(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer)
        Dim sName(5) As String
        Dim AMatrix(5) As Decimal
        Dim AshadowMatrix(5) As Decimal

        For l As Integer = 1 To 5
            Select Case l
                Case 1
                    sName(l) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix(tip, num)
                    AMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AMatrix(tip, num)
                Case 2
                    sName(l) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_E(tip, num)
                    AMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AMatrix_E(tip, num)
                    AshadowMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_E(tip, num)
                Case 3
                    sName(l) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_S(tip, num)
                    AMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AMatrix_S(tip, num)
                    AshadowMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_S(tip, num)
                Case 4
                    sName(l) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_W(tip, num)
                    AMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AMatrix_W(tip, num)
                    AshadowMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_W(tip, num)
                Case 5
                    sName(l) = MDIParent1.PodaciAll.PodaciE3.SlikaMatrix_N(tip, num)
                    AMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AMatrix_N(tip, num)
                    AshadowMatrix(l) = MDIParent1.PodaciAll.PodaciE3.AshadowMatrix_N(tip, num)
            End Select
        Next l


        If sName(2) = "" And sName(3) = "" And sName(4) = "" And sName(5) = "" Then


            StampajSveIlustracijeBoolean = False
        Else
            StampajSveIlustracijeBoolean = True

        End If

    End Sub


    ''' <summary>
    ''' Draws a fixed black rule from x 100 to x 800 at y 89, just under the title that
    ''' SubDrawKTstyleStrana1 prints at y 70.
    ''' </summary>
    Public Sub SubDrawHeaderLine(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim g As System.Drawing.Graphics

        Dim Ypos As Integer
        Dim Xstart As Integer
        Dim Xend As Integer

        Xstart = 100
        Xend = 800
        Ypos = 89
        g = e.Graphics
        g.DrawLine(System.Drawing.Pens.Black, Xstart, Ypos, Xend, Ypos)

    End Sub


    ''' <summary>
    ''' Composes a construction page for (tip, num) at fixed positions. The title and rule come
    ''' first, then surfaces, the illustration, properties and the first table, then the assembly
    ''' drawing and second table, then the layer graphs at y 780 and result blocks at y 900, 960 and
    ''' 1000.
    ''' </summary>
    Public Sub SubDrawKTstyleStrana1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal DrawDif As Boolean)
        Dim IspodNula As Boolean
        Dim ForIspodNula As Boolean
        Dim BitanKriterijum As Boolean
        Dim Ipovrsina As Decimal
        Dim Xstart As Integer

        Dim fod As New Font("Arial narrow", 10)

        ' StringFormat object 
        Dim sft As New StringFormat(StringFormatFlags.LineLimit)

        ' Mid from position 1 returns the whole FormS1 caption, which is printed as the page
        ' title.
        e.Graphics.DrawString(Mid(FormS1.Text, 1), fod, Brushes.Black, 100, 70, sft)
        fod.Dispose()
        sft.Dispose()
        SubDrawHeaderLine(sender, e)

        Xstart = 200

        SubDrawPovrsine(sender, e, tip, num)
        ' Must run before the IlustracijaPostoji test below, because that flag is set here. The
        ' image fills a 170 by 170 box at (550, 91).
        SubDrawIlustraciju(sender, e, tip, num, 550, 91, 170, 170)
        SubDrawProperties(sender, e, tip, num, 100, 91)
        SubDrawTabela1(sender, e, 100, 120)

        ' With an image, the assembly drawing goes under it at y 315; without one it moves up 95
        ' units to y 220. In both cases the markers sit 50 units above the drawing.
        If IlustracijaPostoji Then
            SubDrawSklop(sender, e, tip, num, 550, 315, 235, 1, True, False, 40, OrijentacijaSklopa)
            SubDrawZnackeAntene(sender, e, tip, num, 550, 265, 235, 1, 15, 3, 6)
        Else
            SubDrawSklop(sender, e, tip, num, 550, 220, 235, 1, True, False, 40, OrijentacijaSklopa)
            SubDrawZnackeAntene(sender, e, tip, num, 550, 170, 235, 1, 15, 3, 6)
        End If

        ' Construction types above 19 clear both flags, which changes the second table and skips
        ' the diffusion graph below; types up to 19 set both flags.
        If (MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije > 19) Then
            IspodNula = False
            ForIspodNula = False

        Else
            IspodNula = True
            ForIspodNula = True

        End If

        SubDrawTabela2(sender, e, 100, 400, True, IspodNula, ForIspodNula)


        Dim SirinaGrafa As Integer = 100

        ' Slojevi - lagani graf
        Dim Debljine As Decimal = 0
        ' Total thickness of layers 1 to 15 from SMatDeb, used to scale the first graph.
        For i = 1 To 15 Step 1
            Debljine += SMatDeb(i)
        Next i

        ' Scales the layer drawing so the whole stack is SirinaGrafa wide. For example, layers
        ' totalling 0.25 give 100 / 0.25 = 400 units per unit of thickness. A zero total leaves the
        ' scale at 0.
        If Debljine <> 0 Then Ipovrsina = SirinaGrafa / Debljine
        BitanKriterijum = False
        ' Both graphs share baseline y 780. The first is drawn at x 100, with its markers 20 units
        ' above the baseline.
        Dim Ypos As Integer = 780
        SubDrawSklop(sender, e, tip, num, 100, Ypos, 300, Ipovrsina, BitanKriterijum, False, SirinaGrafa, OrijentacijaSklopa)
        SubDrawZnackeAntene(sender, e, tip, num, 200, Ypos - 20, 100, Ipovrsina, 15, 3, 6)

        SubDrawGrafTemperaturaIdifuzije(sender, e, 100, Ypos, 300, Ipovrsina, 6, SirinaGrafa, True, False, OrijentacijaSklopa)


        If IspodNula = False Then

        Else
            Dim DifRalR As Decimal = 0
            ' Sums the diffusion resistance of layers 1 to 15 from FormS2.
            For i = 1 To 15 Step 1
                DifRalR += FormS2.SlojDifR(i)
            Next i

            ' The second graph uses the same 100-unit width, but it is scaled by the summed
            ' diffusion resistance instead of thickness. It is drawn only when IspodNula is true,
            ' which means construction types up to 19. A zero total leaves the scale at 0.
            If DifRalR <> 0 Then Ipovrsina = SirinaGrafa / DifRalR Else Ipovrsina = 0
            ' Graf Sa difuzijom
            SubDrawSklop(sender, e, tip, num, 450, Ypos, 300, Ipovrsina, BitanKriterijum, True, SirinaGrafa, OrijentacijaSklopa)
            SubDrawZnackeAntene(sender, e, tip, num, 450, Ypos - 20, 100, Ipovrsina, 15, 3, 6)

            ' The second graph is drawn at x 450 with its last two Boolean arguments reversed
            ' compared with the call at x 100.
            SubDrawGrafTemperaturaIdifuzije(sender, e, 450, Ypos, 300, Ipovrsina, 6, SirinaGrafa, False, True, OrijentacijaSklopa)


        End If

        ' The lower result blocks sit at fixed heights, whatever height the graphs above turned
        ' out to have.
        SubDrawLetnjaStabilnost(sender, e, 100, 900)

        SubDrawKondezacijaIsusenje(sender, e, 100, 960)

        SubDrawU(sender, e, tip, num, 100, 1000)


    End Sub


End Module
