' Drives page-by-page drawing for four PrintDocument objects on this form. Each BeginPrint handler
' sets starting flags. The PrintPage handlers read those flags and the selected type and row in
' MDIParent1.PodaciAll.PodaciE3, draw through shared SubDraw routines, then set e.HasMorePages and
' update the flags for the next call. PrintDocument3 prints one selected construction on one or
' two pages, PrintDocument6 steps through three sections in turn, and PrintDocument4 walks rows
' forward with FormS1.SubNext and steps back with FormS1.SubPrevious at the end. SubPrintCGsklop
' draws a numbered identification block for one tip/num pair.
Imports System.Drawing.Printing

Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Page flags for PrintDocument3: Strana1 selects the first-page layout, and Strana2 becomes
    ''' True after that page only when StampajSveIlustracijeBoolean asks for a second page.
    ''' </summary>
    Public Strana1 As Boolean
    Public Strana2 As Boolean
    ''' <summary>
    ''' The handlers in this file keep exactly one of these True while PrintDocument6 prints, and
    ''' that one picks the section SubPrintElaborat draws on the current page.
    ''' </summary>
    Public Deo1Boolean As Boolean
    Public Deo2Boolean As Boolean
    Public Deo3Boolean As Boolean

    ''' <summary>
    ''' End signals read by SubPrintElaborat to leave sections two and three; both are cleared when
    ''' the job wraps back to section one.
    ''' </summary>
    Public KrajPrintSveSklopoveBoolean As Boolean
    Public KrajPrintBilansBoolean As Boolean


    ''' <summary>
    ''' Used from index 1 here, so each must be allocated with at least that index before any
    ''' BeginPrint handler writes BooleanStrana(1).
    ''' </summary>
    Public BooleanStrana() As Boolean
    Public PrintTip() As Integer
    Public PrintRow() As Integer


    ''' <summary>
    ''' Passed as kraj by SubPrintSledecih; SubEndMarker sets it.
    ''' </summary>
    Public EndMarker As Boolean


    ''' <summary>
    ''' Makes every PrintDocument3 job open with the Strana1 branch of SubPrintSelektovanSklop.
    ''' </summary>
    Private Sub PrintDocument3_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument3.BeginPrint


        Strana1 = True


    End Sub


    Public Sub SubPrintCGsklop(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
                  ByVal tip As Integer, ByVal num As Integer, _
                  ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        Dim StringFormat1 As New StringFormat(StringFormatFlags.LineLimit)

        Dim text1 As String

        Dim linija1 As String
        Dim linija2 As String
        Dim linija3 As String
        Dim i As Integer
        Dim j As Integer
        Dim DataGridViewX As Object
        Dim colTip As String
        Dim colNum As String
        Dim colSubChapter As String
        Dim colSubSubChapter As String
        Dim line2 As String


        text1 = ""

        j = 0
        linija1 = ""
        linija2 = ""
        linija3 = ""

        Dim Sublev1 As Integer
        Dim SubSubLev2 As Integer

        Dim TabPageString As String = ""
        Dim line11 As String = ""
        Dim line12 As String = ""


        ' These defaults mean a GridNum outside 1 to 3 still reads grid 1's columns, but with an
        ' empty tab heading.
        DataGridViewX = DataGridViewNetransparentniKontaktSaVazduhom
        colTip = "ColumnTip1"
        colNum = "ColumnNum1"
        colSubChapter = "ColumnSubChapter1"
        colSubSubChapter = "ColumnSubSubChapter1"

        i = 0
        Sublev1 = 1
        SubSubLev2 = 1

        SubFont()


        Select Case GridNum

            Case 1
                TabPageString = TabPage1.Text
                DataGridViewX = DataGridViewNetransparentniKontaktSaVazduhom
                colTip = "ColumnTip1"
                colNum = "ColumnNum1"
                colSubChapter = "ColumnSubChapter1"
                colSubSubChapter = "ColumnSubSubChapter1"
            Case 2
                TabPageString = TabPage2.Text
                DataGridViewX = DataGridViewNetransparentniKontaktSaTlom
                colTip = "ColumnTip2"
                colNum = "ColumnNum2"
                colSubChapter = "ColumnSubChapter2"
                colSubSubChapter = "ColumnSubSubChapter2"
            Case 3
                TabPageString = TabPage3.Text
                DataGridViewX = DataGridViewTransparentni
                colTip = "ColumnTip3"
                colNum = "ColumnNum3"
                colSubChapter = "ColumnSubChapter3"
                colSubSubChapter = "ColumnSubSubChapter3"
        End Select


        Xpos = 100
        Ypos = Ypos + 100


        ' The chapter heading appears only for KomoraBrojac 0 and only while the shifted Ypos is
        ' under 400. Because i is still 0, it sits exactly at Ypos.
        If KomoraBrojac = 0 Then

            ' When Poglavlje is 0 or less, every number prefix is empty and only the text is
            ' printed.
            If Poglavlje > 0 Then
                line11 = Poglavlje & "." & GridNum
            Else
                line11 = ""
            End If

            text1 = line11 & "  " & TabPageString


            If Ypos < 400 Then
                e.Graphics.DrawString(text1,
                                       New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Bold),
                                           Brushes.Black, Xpos, Ypos + CurrentYdistance * i, StringFormat1)
            End If
        End If

        ' Linear search for the first row whose type and number cells equal tip and num. If none
        ' matches, both sub-levels stay 1.
        For j = 0 To DataGridViewX.rowcount - 1

            If (DataGridViewX.item(colTip, j).value = tip) And _
                (DataGridViewX.item(colNum, j).value = num) Then
                Sublev1 = CInt(DataGridViewX.item(colSubChapter, j).value)
                SubSubLev2 = CInt(DataGridViewX.item(colSubSubChapter, j).value)
                Exit For
            End If

        Next

        Xpos = 100
        i = i + 1

        ' KomoraBrojac is used as a row index. When it lies past the last row, the method returns
        ' with nothing more drawn and without SubDrawObvivelHeader.
        If KomoraBrojac > DataGridViewX.rowcount - 1 Then
            GoTo cont1
        End If

        line2 = CStr(DataGridViewX.item(colSubChapter, KomoraBrojac).value)

        If Poglavlje > 0 Then
            line11 = Poglavlje & "." & GridNum & "." & Sublev1
        Else
            line11 = ""
        End If

        ' An empty ID skips every remaining line, but the jump to p310 still draws the page
        ' header.
        If MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num) = "" Then
            GoTo p310
        End If

        text1 = line11 & "  " & JezikNamespace.TipKonstrukcije(FormIntro.Jezik)
        e.Graphics.DrawString(text1, _
                               New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), _
                                   Brushes.Black, Xpos, Ypos + CurrentYdistance * i, StringFormat1)

        ' Captions start at x 100 and values at x 300 on the same y, giving two columns.
        Xpos = 300
        text1 = TipSklopaMatrix(tip, FormIntro.Jezik)
        e.Graphics.DrawString(text1, _
                               New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), _
                                   Brushes.Black, Xpos, Ypos + CurrentYdistance * i, StringFormat1)

        ' The next caption and value go on row 2.
        i = i + 1
        Xpos = 100

        If Poglavlje > 0 Then
            line12 = Poglavlje & "." & GridNum & "." & Sublev1 & "." & SubSubLev2

        Else

            line12 = ""

        End If

        text1 = line12 & " " & JezikNamespace.ModuleJezik.OznakaSklopa(FormIntro.Jezik)
        e.Graphics.DrawString(text1, _
                               New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), _
                               Brushes.Black, Xpos, Ypos + CurrentYdistance * i, StringFormat1)


        Xpos = 300


        text1 = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num)
        e.Graphics.DrawString(text1, _
                               New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), _
                                   Brushes.Black, Xpos, Ypos + CurrentYdistance * i, StringFormat1)



        Xpos = 100


        text1 = JezikNamespace.SastavSklopa(FormIntro.Jezik)


        ' Without a code the caption, the table and the SubDrawUcg block are skipped.
        If MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num) = "" Then
            GoTo p310
        End If

        ' The caption is placed on row i+1 (row 3) without advancing i.
        e.Graphics.DrawString(text1, _
                               New System.Drawing.Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), _
                               Brushes.Black, Xpos, Ypos + CurrentYdistance * (i + 1), StringFormat1)

        ' Ypos is moved down 70 only for the table, then restored. SubDrawUcg therefore uses the
        ' original baseline, indented 80 to the right.
        Ypos = Ypos + 70

        SubDrawTabela1(sender, e, Xpos, Ypos)

        Ypos = Ypos - 70

        SubDrawUcg(sender, e, _
                       tip, num, Xpos + 80, Ypos)



p310:
        ' The normal path and both skip paths end here, so the page header is drawn once per call.
        SubDrawObvivelHeader(sender, e)

        Exit Sub

cont1:
    End Sub

    ''' <summary>
    ''' Chooses the layout from the selected type and row. Types 10 to 14 and 23 to 24, and rows
    ''' whose Rezerva2DecimalMatrix value is 2, get a single illustration page (the last group also
    ''' gets SubDrawViaGround). These branches leave HasMorePages at its default False. Other rows
    ''' go through the Strana1 then Strana2 sequence, and nothing is drawn once both flags are
    ''' False.
    ''' </summary>
    Private Sub SubPrintSelektovanSklop(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage

        Dim SubHead As New System.Drawing.Font("Arial narrow", 10)

        Dim type As Integer
        Dim KTyp As Integer
        Dim row As Integer

        Dim IsVertikala As Boolean

        type = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        row = MDIParent1.PodaciAll.PodaciE3.SelRow

        KTyp = MDIParent1.PodaciAll.PodaciE3.OrijentacijaMatrix(type, row)


        ' For example, type 12 takes this branch, while types 9 and 15 do not.
        If (type > 9) And (type < 15) Then

            SubDrawPodnaslov(sender, e, 100, 70, True)

            SubDrawIlustracije(sender, e, type, row, False, 400, 140, 200, 200)


            SubDrawObvivelHeader(sender, e)

            If PrintFooterBoolean Then SubDrawFooter2(sender, e)

        ElseIf (type = 23) Or (type = 24) Then

            SubDrawPodnaslov(sender, e, 100, 70, True)

            SubDrawIlustracije(sender, e, type, row, False, 400, 140, 200, 200)


            SubDrawObvivelHeader(sender, e)

            If PrintFooterBoolean Then SubDrawFooter2(sender, e)

        ElseIf (MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(type, row)) = 2 Then


            SubDrawPodnaslov(sender, e, 100, 70, True)

            SubDrawIlustracije(sender, e, type, row, False, 400, 140, 200, 200)

            SubDrawViaGround(sender, e, type)

            SubDrawObvivelHeader(sender, e)

            If PrintFooterBoolean Then SubDrawFooter2(sender, e)

        ElseIf Strana1 Then

            ' Types 20 and up are drawn with IsVertikala False, and types 19 and below with True.
            If type > 19 Then
                IsVertikala = False
            Else
                IsVertikala = True
            End If

            SubDrawKTstyleStrana1(sender, e, type, row, IsVertikala)

            If PrintFooterBoolean Then SubDrawFooter2(sender, e)

            ' StampajSveIlustracijeBoolean is read right after this call. When it is True, another
            ' page follows and the Strana2 branch draws the illustrations on it.
            SubProveraZaStampuIlustracija(sender, e, type, row)

            If StampajSveIlustracijeBoolean Then

                e.HasMorePages = True

                Strana1 = False
                Strana2 = True

            Else

                e.HasMorePages = False

                Strana1 = False
                Strana2 = False

            End If

            SubDrawObvivelHeader(sender, e)

        ElseIf Strana2 Then

            SubDrawPodnaslov(sender, e, 100, 70, True)

            SubDrawIlustracije(sender, e, type, row, False, 400, 140, 200, 200)

            SubDrawObvivelHeader(sender, e)

            If PrintFooterBoolean Then SubDrawFooter2(sender, e)

            e.HasMorePages = False

        End If


    End Sub


    ''' <summary>
    ''' Starts the three-section job in section one with the first-page flags set, and calls
    ''' SubPrviSviSklopovi before the first PrintPage event.
    ''' </summary>
    Private Sub PrintDocument6_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument6.BeginPrint


        BooleanStrana(1) = True

        Strana1 = True

        ProjekatStranaBoolean(1) = True
        BilansStranaBoolean(1) = True

        Deo1Boolean = True
        Deo2Boolean = False
        Deo3Boolean = False
        SubPrviSviSklopovi()

    End Sub

    ''' <summary>
    ''' After the job, the page counter is reset and the selection returns to type 1, row 1 through
    ''' SubSelectRed.
    ''' </summary>
    Private Sub PrintDocument6_EndPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument6.EndPrint

        PrintElaboratPageNumber = 1

        MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije = 1
        MDIParent1.PodaciAll.PodaciE3.SelRow = 1

        SubSelectRed(1, 1)


    End Sub

    ''' <summary>
    ''' A state machine moving from Deo1Boolean to Deo2Boolean to Deo3Boolean. Sections one and two
    ''' always request another page and advance when their end flag is set, for example when
    ''' KrajPrintProjekatBoolean becomes True. Section three sets no HasMorePages here, so the job
    ''' ends after its page unless SubPrintBilans sets it.
    ''' </summary>
    Private Sub SubPrintElaborat(ByVal sender As System.Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument6.PrintPage


        Dim ProjekatStrana As Integer

        ProjekatStrana = 1

        If Deo1Boolean Then

            SubPrintProjekat(sender, e)

            e.HasMorePages = True

            If KrajPrintProjekatBoolean Then
                Deo1Boolean = False
                Deo2Boolean = True
                Deo3Boolean = False

            Else

                Deo1Boolean = True
                Deo2Boolean = False
                Deo3Boolean = False
            End If

        ElseIf Deo2Boolean Then

            ' Section two always passes type 1, row 1 and page 1, so any progress from page to
            ' page depends on state outside these arguments.
            SubPrepareForSveSklopovePrint(sender, e, 1, 1, 1)

            e.HasMorePages = True

            If KrajPrintSveSklopoveBoolean Then
                Deo1Boolean = False
                Deo2Boolean = False
                Deo3Boolean = True


                ' The page flags and end flag for section three are reset on entry, so it begins
                ' at its first page.
                BilansStranaBoolean(1) = True
                BilansStranaBoolean(2) = False
                BilansStranaBoolean(3) = False
                KrajPrintBilansBoolean = False

            Else
                Deo1Boolean = False
                Deo2Boolean = True
                Deo3Boolean = False
            End If

        ElseIf Deo3Boolean Then

            SubPrintBilans(sender, e)

            ' After the last page, both end flags are cleared and the state returns to section
            ' one.
            If KrajPrintBilansBoolean Then

                Deo1Boolean = True
                Deo2Boolean = False
                Deo3Boolean = False

                KrajPrintBilansBoolean = False
                KrajPrintSveSklopoveBoolean = False

            Else
            End If

        End If


    End Sub

    Private Sub PrintDocument5_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument5.BeginPrint

        BooleanStrana(1) = True
        SubPrviSviSklopovi()

    End Sub

    ''' <summary>
    ''' Clearing this shared flag keeps a later PrintDocument5 or PrintDocument6 job from starting
    ''' with section two already marked finished.
    ''' </summary>
    Private Sub PrintDocument5_EndPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument5.EndPrint

        KrajPrintSveSklopoveBoolean = False


    End Sub
    ''' <summary>
    ''' Page index 1 is passed every time, so PrintTip(1) and PrintRow(1) supply the type and row
    ''' for every page.
    ''' </summary>
    Private Sub SubPrintSveSklopove(ByVal sender As System.Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument5.PrintPage


        Dim Strana As Integer

        Strana = 1

        SubPrepareForSveSklopovePrint(sender, e, _
                                       PrintTip(Strana), PrintRow(Strana), Strana)

    End Sub

    Private Sub PrintDocument4_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument4.BeginPrint


        BooleanStrana(1) = True


    End Sub

    ''' <summary>
    ''' kraj is passed by value, so the look-ahead inside SubPrepareForGrupaSklopovaPrint can end
    ''' the job without changing EndMarker.
    ''' </summary>
    Private Sub SubPrintSledecih(ByVal sender As System.Object, _
                ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage

        Dim Strana As Integer

        Strana = 1

        SubPrepareForGrupaSklopovaPrint(sender, e, Strana, EndMarker)


    End Sub

    ''' <summary>
    ''' True only on an exact match. With BrojSklopova 5, j = 5 gives True, while 4 or 6 gives
    ''' False.
    ''' </summary>
    Public Sub SubEndMarker(ByVal j As Integer)

        If j = BrojSklopova Then

            EndMarker = True
        Else

            EndMarker = False
        End If


    End Sub

    ''' <summary>
    ''' Draws page strana of the thermal-bridge tables (10 bridges a page, as SubPrintLinijskeVeze
    ''' lays them out: page 1 from bridge 1, page 2 from 11, ...) and asks for another page unless
    ''' kraj is set.
    ''' </summary>
    Public Sub SubPrepareForLinijskeVezePrint(ByVal sender As System.Object, _
              ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
              ByVal strana As Integer, ByVal kraj As Boolean)

        ' The first bridge index is (strana - 1) * 10 + 1, so strana 3 starts at 21.
        Call SubDrawTabelaLinijskeVeze(sender, e, 100, 50, FormLV.MereUsv, (strana - 1) * 10 + 1, 9)

        SubDrawObvivelHeader(sender, e)

        If PrintFooterBoolean Then SubDrawFooter2(sender, e)

        e.HasMorePages = Not kraj

    End Sub

    ''' <summary>
    ''' Prints the selected row of the current type. It then either requests another page and
    ''' advances with FormS1.SubNext, or ends and calls FormS1.SubPrevious row-1 times. A row whose
    ''' AMatrix and UMatrix values are both 0 counts as empty. An empty current row ends the job
    ''' with nothing drawn, and an empty next row makes this the last page.
    ''' </summary>
    Public Sub SubPrepareForGrupaSklopovaPrint(ByVal sender As System.Object, _
              ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
              ByVal strana As Integer, ByVal kraj As Boolean)

        Dim IsVertikala As Boolean
        Dim SubRow As Integer


        Dim type As Integer
        Dim row As Integer
        Dim rowNext As Integer

        type = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije

        ' A "-" label means no row is selected, so row 1 is used.
        If FormS1.LabelSelRow.Text = "-" Then
            row = 1
            SubRow = row
        Else
            SubRow = MDIParent1.PodaciAll.PodaciE3.SelRow
        End If
        row = SubRow

        Dim OznakaKonstrukcije As String
        Dim i As Integer

        If (MDIParent1.PodaciAll.PodaciE3.AMatrix(type, row) = 0) And (MDIParent1.PodaciAll.PodaciE3.UMatrix(type, row) = 0) Then
            e.HasMorePages = False

            ' Called row-1 times, so stopping at row 4 calls SubPrevious three times.
            For i = 1 To row - 1

                FormS1.SubPrevious()

            Next


        Else

            rowNext = row + 1
            ' Looks one row ahead, so row+1 must be a valid index into both matrices.
            If (MDIParent1.PodaciAll.PodaciE3.AMatrix(type, rowNext) = 0) And (MDIParent1.PodaciAll.PodaciE3.UMatrix(type, rowNext) = 0) Then
                kraj = True
            End If


            If (type > 9) And (type < 15) Then


                SubDrawPodnaslov(sender, e, 100, 70, True)

                SubDrawIlustracije(sender, e, type, SubRow, False, 400, 140, 200, 200)

                SubDrawObvivelHeader(sender, e)

            ElseIf MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(type, MDIParent1.PodaciAll.PodaciE3.SelRow) = 2 Then

                ' For rows with value 2, FormTlo is brought forward. For types 20 and 21 it is
                ' then loaded with the row's code before drawing.
                FormTlo.BringToFront()

                If (type = 20) Or (type = 21) Then

                    ' rowNext - 1 equals row here.
                    OznakaKonstrukcije = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(type, rowNext - 1)

                    If type = 20 Then
                        FormTlo.TextBoxZTcode.Text = OznakaKonstrukcije
                        FormTlo.SubReadZTcode(1)
                    End If

                    If type = 21 Then
                        FormTlo.TextBoxPTcode.Text = OznakaKonstrukcije
                        FormTlo.SubReadPTcode(1)

                        FormTlo.PropertyGridPodNaTlu.Refresh()
                        FormTlo.PropertyGridPodnaIzolacija.Refresh()

                        ' For type 21 the grids are refreshed and SubRacunica runs after the code
                        ' is read, before SubDrawViaGround draws. Type 20 only reads its code.
                        FormTlo.SubRacunica()

                    End If

                End If


                SubDrawPodnaslov(sender, e, 100, 70, True)

                SubDrawIlustracije(sender, e, type, SubRow, False, 400, 140, 200, 200)

                SubDrawViaGround(sender, e, type)

                SubDrawObvivelHeader(sender, e)

            Else

                If type < 20 Then
                    IsVertikala = True
                Else
                    IsVertikala = False
                End If

                SubDrawKTstyleStrana1(sender, e, type, SubRow, IsVertikala)

                SubDrawObvivelHeader(sender, e)

                If PrintFooterBoolean Then SubDrawFooter2(sender, e)


            End If


            ' kraj is True either from the caller or from the empty-row look-ahead.
            If kraj Then

                ' With strana 1 from SubPrintSledecih, this clears index 2, so BooleanStrana needs
                ' at least strana+1 slots.
                BooleanStrana(strana + 1) = False

                e.HasMorePages = False

                For i = 1 To row - 1

                    FormS1.SubPrevious()

                Next

            Else

                e.HasMorePages = True

                ' Moves FormS1 on before the next PrintPage call, which reads the row again from
                ' SelRow or the label.
                FormS1.SubNext()

            End If

        End If

    End Sub

End Class
