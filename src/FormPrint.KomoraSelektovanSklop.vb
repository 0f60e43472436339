' Prints the assemblies chosen for output, one or more pages per assembly, through the BeginPrint
' and PrintPage events of several PrintDocument components. BeginPrint raises the first page flag
' for list entry 0 and runs a counting routine. Each PrintPage call then reads SelectedTip and
' SelectedNum, selects that assembly and passes the page to a layout routine picked by the
' assembly's kind. Shared state carries the job across calls: KomoraBrojac is the current list
' index, KomoraStranaZaSklop(index, page) marks which page of that entry comes next, and
' KomoraPrintTip and KomoraPrintNum hold the list. Each layout routine clears all flags, raises
' the next one and sets HasMorePages; on the last entry it resets KomoraBrojac to 0 for the next
' job.
Imports System.Drawing.Printing
Imports EvdaRen.JezikNamespace

Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

#Region "Print Selektovan Sklop Komora"


    ''' <summary>
    ''' Runs once before the first page: it marks page 1 of entry 0 as due and calls
    ''' SubKomoraBrojanjeSelektovanihSklopova for the current GridNum, so the list and its count are
    ''' ready before the first PrintPage call reads KomoraBrojSklopovaZaPrint.
    ''' </summary>
    Private Sub PrintDocument8_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument8.BeginPrint

        KomoraStranaZaSklop(0, 1) = True

        Call SubKomoraBrojanjeSelektovanihSklopova(GridNum)

    End Sub


    'Print SELEKTOVAN REDOVA
    Private Sub SubPrintSelektovanSklopKomora(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument8.PrintPage

        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim TopMargin As Integer
        Dim BottomMargin As Integer
        Dim LeftMargin As Integer
        Dim RightMargin As Integer
        Dim Height As Integer
        Dim Width As Integer


        Dim DefaultPageSettings As PageSettings = PrintDocument8.DefaultPageSettings

        With DefaultPageSettings
            TopMargin = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            BottomMargin = .PaperSize.Width - .Margins.Left - .Margins.Right
            LeftMargin = .Margins.Left
            RightMargin = 50
        End With


        Dim Xpos As Integer
        Dim Ypos As Integer
        Ypos = 20



        'show current row chapters 

        Dim r As Integer
        Dim t As Integer
        Dim tip As Integer
        Dim num As Integer


        r = 0

        ' Works from the global selection, which the advance step of the previous page sets for
        ' every page after the first. SubSelectTipKonstrukcije and SubSelectRed run before drawing
        ' so the layout routines see this assembly.
        tip = SelectedTip
        num = SelectedNum
        Call FormL1.SubSelectTipKonstrukcije(tip, "")
        Call SubSelectRed(tip, num)

        ' Rezerva2DecimalMatrix(tip, num), converted to an integer, picks the layout: 0 gives the
        ' multi-page wall and roof form, 1 the window form and 2 the ViaGround form. Under 0 and 1
        ' only the listed tip codes draw anything; any other combination draws nothing and leaves
        ' HasMorePages at its default False, which ends the job without resetting KomoraBrojac.
        Select Case CInt(MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(tip, num))
            Case 0 'Zidovi i krovovi
                Select Case tip
                    ' The callee takes Xpos, Ypos and h1 in that order, so Height, never assigned
                    ' and still 0, arrives as Ypos, and the local Ypos of 20 arrives as h1.
                    Case 1 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 2 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 3 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 4 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 5 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 6 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 7 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 8 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 9 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 15 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 16 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 17 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 18 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 19 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 20 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 21 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 22 : Call SubPrintKomoraZidoviKrovovi2(sender, e, tip, num, Xpos, Height, Ypos)
                End Select
            Case 1 'Prozori
                Select Case tip
                    Case 10 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 11 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 12 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 13 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 14 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 23 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                    Case 24 : Call SubPrintKomoraProzori2(sender, e, tip, num, Xpos, Height, Ypos)
                End Select
            Case 2 'ViaGround
                ' The ViaGround layout is used for whatever tip code the entry has.
                Call SubPrintKomoraViaGround2(sender, e, tip, num, Xpos, Height, Ypos)
        End Select
    End Sub


#End Region


#Region "Print Selektovan Sklop CG"


    ''' <summary>
    ''' Marks page 1 of entry 0 in the separate KomoraStranaZaStaklenik flag table and runs
    ''' SubKomoraBrojanjeSelektovanihStaklenika; KomoraStranaZaSklop is not touched here.
    ''' </summary>
    Private Sub PrintDocument10_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument10.BeginPrint

        KomoraStranaZaStaklenik(0, 1) = True

        Call SubKomoraBrojanjeSelektovanihStaklenika()

    End Sub


    ''' <summary>
    ''' Prepares the paired CG print exactly as PrintDocument8 does: page 1 of entry 0 is flagged
    ''' and the list for GridNum is counted.
    ''' </summary>
    Private Sub PrintDocument11_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument11.BeginPrint

        KomoraStranaZaSklop(0, 1) = True

        Call SubKomoraBrojanjeSelektovanihSklopova(GridNum)

    End Sub

    'Print SELEKTOVAN REDOVA
    Private Sub SubPrintSelektovanSklopCG(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument11.PrintPage

        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim TopMargin As Integer
        Dim BottomMargin As Integer
        Dim LeftMargin As Integer
        Dim RightMargin As Integer
        Dim Height As Integer
        Dim Width As Integer


        Dim DefaultPageSettings As PageSettings = PrintDocument8.DefaultPageSettings

        With DefaultPageSettings
            TopMargin = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            BottomMargin = .PaperSize.Width - .Margins.Left - .Margins.Right
            LeftMargin = .Margins.Left
            RightMargin = 50
        End With

        Dim Xpos As Integer
        Dim Ypos As Integer
        Ypos = 20


        'show current row chapters 

        Dim k, i As Integer
        Dim tip, num As Integer


        k = 0


        'sklop
        tip = SelectedTip
        num = SelectedNum
        Call FormL1.SubSelectTipKonstrukcije(tip, "")
        Call SubSelectRed(tip, num)
        ' Two list entries share each page: this one, then the next one, if the list has it, drawn
        ' with 500 in place of 0.
        Call SubPrintCGsklop(sender, e, tip, num, Xpos, 0, Ypos)

        'staklenik
        If KomoraBrojac + 1 < KomoraBrojSklopovaZaPrint Then
            SelectedTip = KomoraPrintTip(KomoraBrojac + 1)
            SelectedNum = KomoraPrintNum(KomoraBrojac + 1)
            Call FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
            Call SubSelectRed(SelectedTip, SelectedNum)
            Call SubPrintCGsklop(sender, e, SelectedTip, SelectedNum, Xpos, 500, Ypos)
        End If

        ' Moves two entries per page. Example with 5 entries: the pages draw entries 0 and 1, then
        ' 2 and 3, then 4 alone; after the third page 4 + 2 >= 5 ends the job and resets
        ' KomoraBrojac to 0.
        If KomoraBrojac + 2 >= KomoraBrojSklopovaZaPrint Then
            e.HasMorePages = False
            KomoraBrojac = 0
        Else
            e.HasMorePages = True
            KomoraBrojac = KomoraBrojac + 2
            KomoraStranaZaSklop(KomoraBrojac, 1) = True
            SelectedTip = KomoraPrintTip(KomoraBrojac)
            SelectedNum = KomoraPrintNum(KomoraBrojac)
            Call FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
            Call SubSelectRed(SelectedTip, SelectedNum)
        End If


    End Sub

#End Region

#Region "Print Komora"


    ''' <summary>
    ''' Lays out a window entry on one or two pages. Page 1 draws the subtitle block, the
    ''' illustrations and the header, then runs SubProveraZaStampuIlustracija and reads
    ''' StampajSveIlustracijeBoolean. When that flag is set the window description moves to page 2.
    ''' Otherwise the description is drawn lower on page 1, at y 500, and the entry is finished.
    ''' Page 2 draws the description from y 100.
    ''' </summary>
    Public Sub SubPrintKomoraProzori2(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        If KomoraStranaZaSklop(KomoraBrojac, 1) = True Then


            Call SubPrintKomoraPodnaslovZaSklopStrana1(sender, e, tip, num, Xpos, Ypos, h1)
            Call SubDrawIlustracije(sender, e, tip, num, False, 400, 180, 200, 180)
            Call SubDrawObvivelHeader(sender, e)
            Call SubProveraZaStampuIlustracija(sender, e, tip, num)
            ' Clears every page flag before the next one is raised. In the other order the new
            ' flag would be erased, and the next PrintPage call would match no branch and draw
            ' nothing.
            Call SubResetKomoraStrana()

            If StampajSveIlustracijeBoolean = True Then

                KomoraStranaZaSklop(KomoraBrojac, 2) = True
                e.HasMorePages = True

            Else

                Call SubDrawOpisProzora(sender, e, tip, num, 100, 500, True)


                ' On the last entry the job ends and KomoraBrojac rewinds to 0. Otherwise page 1
                ' of the next entry is flagged, and its tip and num become the selection that the
                ' next PrintPage call reads. Example: with 3 entries, finishing entry 2 gives 2 +
                ' 1 = 3 and printing stops.
                If KomoraBrojac + 1 = KomoraBrojSklopovaZaPrint Then
                    e.HasMorePages = False
                    KomoraBrojac = 0
                Else
                    e.HasMorePages = True
                    KomoraBrojac = KomoraBrojac + 1
                    KomoraStranaZaSklop(KomoraBrojac, 1) = True
                    SelectedTip = KomoraPrintTip(KomoraBrojac)
                    SelectedNum = KomoraPrintNum(KomoraBrojac)
                    Call FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
                    Call SubSelectRed(SelectedTip, SelectedNum)
                End If
            End If

        ElseIf KomoraStranaZaSklop(KomoraBrojac, 2) = True Then
            Call SubDrawOpisProzora(sender, e, tip, num, 100, 100, True)
            Call SubDrawObvivelHeader(sender, e)
            Call SubResetKomoraStrana()

            ' This is the same end-of-entry step as the single-page case above, reached after the
            ' description page.
            If KomoraBrojac + 1 = KomoraBrojSklopovaZaPrint Then
                e.HasMorePages = False
                KomoraBrojac = 0
            Else
                e.HasMorePages = True
                KomoraBrojac = KomoraBrojac + 1
                KomoraStranaZaSklop(KomoraBrojac, 1) = True

                SelectedTip = KomoraPrintTip(KomoraBrojac)
                SelectedNum = KomoraPrintNum(KomoraBrojac)
                Call FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
                Call SubSelectRed(SelectedTip, SelectedNum)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Walls and roofs take up to five pages, driven by flags 1 to 5. Page 1 comes first, then page
    ''' 2 only when StampajSveIlustracijeBoolean is set after SubProveraZaStampuIlustracija, then
    ''' pages 3, 4 and 5. Only page 5 moves on to the next entry, so an entry prints 5 pages with
    ''' all illustrations and 4 without.
    ''' </summary>
    Public Sub SubPrintKomoraZidoviKrovovi2(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        Dim tip2, num2 As Integer
        tip2 = tip
        num2 = num

        If KomoraStranaZaSklop(KomoraBrojac, 1) = True Then

            Call SubPrintKomoraSklopStrana1(sender, e, tip2, num2, Xpos, Ypos, h1)
            Call SubProveraZaStampuIlustracija(sender, e, tip2, num2)
            Call SubResetKomoraStrana()

            If StampajSveIlustracijeBoolean = True Then

                KomoraStranaZaSklop(KomoraBrojac, 2) = True

            Else
                ' Without all illustrations, page 2 is skipped and page 3 follows directly.
                KomoraStranaZaSklop(KomoraBrojac, 3) = True

            End If
            ' HasMorePages is True after pages 1 to 4 because page 5 always follows them.
            e.HasMorePages = True
        ElseIf KomoraStranaZaSklop(KomoraBrojac, 2) = True Then

            Call SubPrintKomoraSklopStrana2(sender, e, tip2, num2, Xpos, Ypos, h1)
            Call SubResetKomoraStrana()
            KomoraStranaZaSklop(KomoraBrojac, 3) = True
            e.HasMorePages = True
        ElseIf KomoraStranaZaSklop(KomoraBrojac, 3) = True Then

            Call SubPrintKomoraSklopStrana3(sender, e, tip2, num2, Xpos, Ypos, h1)
            Call SubResetKomoraStrana()
            KomoraStranaZaSklop(KomoraBrojac, 4) = True
            e.HasMorePages = True
        ElseIf KomoraStranaZaSklop(KomoraBrojac, 4) = True Then

            Call SubPrintKomoraSklopStrana4(sender, e, tip2, num2, Xpos, Ypos, h1)
            Call SubResetKomoraStrana()
            KomoraStranaZaSklop(KomoraBrojac, 5) = True
            e.HasMorePages = True
        ElseIf KomoraStranaZaSklop(KomoraBrojac, 5) = True Then

            Call SubPrintKomoraSklopStrana5(sender, e, tip2, num2, Xpos, Ypos, h1)
            Call SubResetKomoraStrana()

            ' Only the fifth page decides between ending the job and advancing to the next list
            ' entry.
            If KomoraBrojac + 1 = KomoraBrojSklopovaZaPrint Then
                e.HasMorePages = False
                KomoraBrojac = 0
            Else
                e.HasMorePages = True
                KomoraBrojac = KomoraBrojac + 1
                KomoraStranaZaSklop(KomoraBrojac, 1) = True
                SelectedTip = KomoraPrintTip(KomoraBrojac)
                SelectedNum = KomoraPrintNum(KomoraBrojac)
                Call FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
                Call SubSelectRed(SelectedTip, SelectedNum)
            End If

        End If

    End Sub

    ''' <summary>
    ''' A ViaGround entry takes exactly two pages. Page 1 reuses the wall and roof first page plus
    ''' the header. Page 2 draws the subtitle, one illustration, the ViaGround block and the header,
    ''' then ends the job or advances the list.
    ''' </summary>
    Public Sub SubPrintKomoraViaGround2(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        If KomoraStranaZaSklop(KomoraBrojac, 1) = True Then

            Call SubPrintKomoraSklopStrana1(sender, e, tip, num, Xpos, Ypos, h1)
            Call SubDrawObvivelHeader(sender, e)
            Call SubResetKomoraStrana()
            ' Page 2 is always flagged, so a ViaGround entry never finishes on its first page.
            KomoraStranaZaSklop(KomoraBrojac, 2) = True
            e.HasMorePages = True

        ElseIf KomoraStranaZaSklop(KomoraBrojac, 2) = True Then

            Call SubDrawKomoraSklopPodnaslov(sender, e, tip, num, Xpos, Ypos)
            Call SubDrawIlustraciju(sender, e, tip, num, 350, 150, 300, 300)
            Call SubDrawViaGround(sender, e, tip)
            Call SubDrawObvivelHeader(sender, e)
            Call SubResetKomoraStrana()

            If KomoraBrojac + 1 = KomoraBrojSklopovaZaPrint Then
                e.HasMorePages = False
                KomoraBrojac = 0
            Else
                e.HasMorePages = True
                KomoraBrojac = KomoraBrojac + 1
                KomoraStranaZaSklop(KomoraBrojac, 1) = True
                SelectedTip = KomoraPrintTip(KomoraBrojac)
                SelectedNum = KomoraPrintNum(KomoraBrojac)
                Call FormL1.SubSelectTipKonstrukcije(SelectedTip, "")
                Call SubSelectRed(SelectedTip, SelectedNum)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Clears entries 0 to 99 of StranaZaSklop; the array needs at least 100 elements or the loop
    ''' throws.
    ''' </summary>
    Public Sub SubResetStrana()

        Dim i As Integer = 0
        While i < 100
            StranaZaSklop(i) = False
            i = i + 1
        End While
    End Sub


    ''' <summary>
    ''' Clears page slots 0 to 9 of entries 0 to 99 in KomoraStranaZaSklop, so after each call no
    ''' page flag is set until the caller raises one. Entries at index 100 or above and page slots
    ''' above 9 are left as they are.
    ''' </summary>
    Public Sub SubResetKomoraStrana()

        Dim j As Integer
        Dim i As Integer = 0
        While i < 100
            j = 0
            While j < 10
                KomoraStranaZaSklop(i, j) = False
                j = j + 1
            End While
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Draws the heading block on page 1 of a window entry. It gives an optional chapter title,
    ''' then three label and value rows, with labels at x 100 and values at x 300. Each row sits
    ''' CurrentYdistance below the previous one, starting at y 100 whatever Xpos and Ypos are passed
    ''' in.
    ''' </summary>
    Public Sub SubPrintKomoraPodnaslovZaSklopStrana1(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        Call SubFont()

        Dim vidljiv As Boolean

        Dim povrsina As String
        povrsina = ""

        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim i As Integer
        Dim j As Integer
        j = 0
        Dim j1 As String
        j1 = ""
        Dim j2 As String
        j2 = ""
        Dim j3 As String
        j3 = ""
        Dim Grid As Object
        Grid = DataGridViewNetransparentniKontaktSaVazduhom
        Dim colTip As String
        colTip = "ColumnTip1"
        Dim colNum As String
        colNum = "ColumnNum1"
        Dim colSubChapter As String
        colSubChapter = "ColumnSubChapter1"
        Dim colSubSubChapter As String
        colSubSubChapter = "ColumnSubSubChapter1"
        Dim s11, s22 As Integer
        Dim Gridtekst1 As String
        Gridtekst1 = ""
        Dim sub1, sub2 As String
        sub1 = ""
        sub2 = ""
        i = 0
        s11 = 1
        s22 = 1

        Call SubFont()

        ' GridNum 1, 2 or 3 picks the data grid, its column names and its tab caption. Any other
        ' value keeps grid 1's columns with an empty caption.
        Select Case GridNum
            Case 1
                Gridtekst1 = TabPage1.Text
                Grid = DataGridViewNetransparentniKontaktSaVazduhom
                colTip = "ColumnTip1"
                colNum = "ColumnNum1"
                colSubChapter = "ColumnSubChapter1"
                colSubSubChapter = "ColumnSubSubChapter1"
            Case 2
                Gridtekst1 = TabPage2.Text
                Grid = DataGridViewNetransparentniKontaktSaTlom
                colTip = "ColumnTip2"
                colNum = "ColumnNum2"
                colSubChapter = "ColumnSubChapter2"
                colSubSubChapter = "ColumnSubSubChapter2"
            Case 3
                Gridtekst1 = TabPage3.Text
                Grid = DataGridViewTransparentni
                colTip = "ColumnTip3"
                colNum = "ColumnNum3"
                colSubChapter = "ColumnSubChapter3"
                colSubSubChapter = "ColumnSubSubChapter3"
        End Select


        Xpos = 100
        Ypos = 100

        ' The chapter title appears only above the first entry of the job. Example: Poglavlje 3
        ' and GridNum 2 give "3.2", two spaces and the tab text; a Poglavlje of 0 or less leaves
        ' just the spaces and the caption.
        If KomoraBrojac = 0 Then
            If Poglavlje > 0 Then
                j1 = Poglavlje & "." & GridNum
            Else
                j1 = ""
            End If
            j3 = j1 & "  " & Gridtekst1
            e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)
        End If

        ' Finds the grid row whose tip and num columns match this assembly and takes its
        ' subchapter and sub-subchapter numbers; with no match both stay 1. Grid is declared As
        ' Object, so these member names are resolved at run time.
        For i = 0 To Grid.rowcount - 1
            If Grid.item(colTip, i).value = tip And Grid.item(colNum, i).value = num Then
                s11 = Grid.item(colSubChapter, i).value
                s22 = Grid.item(colSubSubChapter, i).value
                Exit For
            End If
        Next i

        Xpos = 100
        j = j + 1

        sub1 = Grid.item(colSubChapter, KomoraBrojac).value

        If Poglavlje > 0 Then
            j2 = Poglavlje & "." & GridNum & "." & s11
        Else
            j2 = ""
        End If


        Xpos = 100
        ' Translated labels and values are indexed by FormIntro.Jezik, so the current language
        ' picks the column of each text table.
        j3 = j2 & "  " & TipKonstrukcije(FormIntro.Jezik)
        e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)

        Xpos = 300
        j3 = TipSklopaMatrix(tip, FormIntro.Jezik)
        e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)
        j = j + 1

        Xpos = 100
        If Poglavlje > 0 Then
            j2 = Poglavlje & "." & GridNum & "." & s11 & "." & s22
        Else
            j2 = ""
        End If
        j3 = j2 & " " & ModuleJezik.OznakaSklopa(FormIntro.Jezik)
        e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)

        Xpos = 300
        ' The second row's value is the assembly's identifier from IDMatrix(tip, num).
        j3 = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num)
        e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)
        j = j + 1

        Xpos = 100
        j3 = DeoTermickogOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)

        Xpos = 300
        ' The third row shows the translated yes or no for OmotacBooleanMatrix(tip, num).
        vidljiv = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip, num)
        If vidljiv = True Then
            j3 = Da(FormIntro.Jezik)
        Else
            j3 = Ne(FormIntro.Jezik)
        End If
        e.Graphics.DrawString(j3, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * j, fmt)
    End Sub

#End Region


End Class
