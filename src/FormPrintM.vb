' Draws the report pages for one assembly, picked by tip and num, onto the Graphics of a
' PrintPageEventArgs, at fixed page coordinates. Five page methods each fill one page with labels,
' values, tables, sketches and graphs, taking label text from ModuleJezik functions indexed by
' FormIntro.Jezik. They share the public fields of the form. GridNum picks which grid and column
' names page one reads, while Poglavlje and KomoraBrojac control its chapter numbering and section
' heading. Pages three and four set Skala, VisinaSlike and SirinaSlike and hand them to the
' drawing helpers, and every page ends by calling SubDrawObvivelHeader.
#Region "Imports"
Imports System.Drawing.Printing
Imports EvdaRen.JezikNamespace

#End Region

Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ''' <summary>
    ''' Sketch scale for pages three and four: sketch units per unit of the summed layer values,
    ''' passed to SubDrawSklop, SubDrawZnackeAntene and SubDrawGrafTemperaturaIdifuzije. Page one
    ''' passes a fixed 2 instead of this field.
    ''' </summary>
    Public Skala As Single
    ''' <summary>
    ''' Sketch height; pages three and four set it to 200 before deriving Skala from it.
    ''' </summary>
    Public VisinaSlike As Integer
    ''' <summary>
    ''' Sketch width; 450 everywhere except page four with PrintStyle 2, which uses 350.
    ''' </summary>
    Public SirinaSlike As Integer
    ''' <summary>
    ''' Page four handles only 1 and 2; any other value leaves Xpos at 200 and SirinaSlike at
    ''' whatever an earlier page stored.
    ''' </summary>
    Public PrintStyle As Integer
    ''' <summary>
    ''' Page one prints the section heading only when this is 0, and also reads a grid row at this
    ''' index.
    ''' </summary>
    Public KomoraBrojac As Integer
    ''' <summary>
    ''' Values 1 to 3 pick the tab, grid and column-name suffix on page one; any other value keeps
    ''' the grid 1 defaults with an empty tab caption.
    ''' </summary>
    Public GridNum As Integer
    ''' <summary>
    ''' Chapter number; above 0 it prefixes the headings with dotted numbers, otherwise the number
    ''' text is empty.
    ''' </summary>
    Public Poglavlje As Integer
#End Region

#Region "Controls"
#End Region

#Region " Print komore "

    'ovo je prvi deo pod f-je/proc
    Public Sub SubPrintKomoraSklopStrana1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)
        ' Fills the first page: heading, identification rows, illustration, composition table and
        ' sketch, ventilation row. Xpos and Ypos are overwritten with fixed positions, so the
        ' values passed in do not move the layout.
        Dim NewFormat As New StringFormat(StringFormatFlags.LineLimit)
        Dim TextPrint01 As String = ""
        Dim ySinch As Integer = 0
        Dim Tip01 As Boolean
        Dim StrOr01 As String = ""
        Dim StrOr02 As String = ""
        Dim StrOr03 As String = ""
        Dim StrView As String = ""
        Dim StrSub1 As String = ""
        Dim StrSub2 As String = ""
        ' These defaults match case 1, so a GridNum outside 1 to 3 still reads grid 1, but StrView
        ' stays empty.
        Dim Grid As Object = Me.DataGridViewNetransparentniKontaktSaVazduhom
        Dim ColumnTip As String = "ColumnTip1"
        Dim ColumnNum As String = "ColumnNum1"
        Dim ColumnSub1 As String = "ColumnSubChapter1"
        Dim ColumnSub2 As String = "ColumnSubSubChapter1"
        Dim i As Integer = 0
        Dim SubChapter1 As Integer = 1
        Dim SubChapter2 As Integer = 1
        SubFont()
        Select Case GridNum
            Case 1
                StrView = Me.TabPage1.Text
                Grid = Me.DataGridViewNetransparentniKontaktSaVazduhom
                ColumnTip = "ColumnTip1"
                ColumnNum = "ColumnNum1"
                ColumnSub1 = "ColumnSubChapter1"
                ColumnSub2 = "ColumnSubSubChapter1"
            Case 2
                StrView = Me.TabPage2.Text
                Grid = Me.DataGridViewNetransparentniKontaktSaTlom
                ColumnTip = "ColumnTip2"
                ColumnNum = "ColumnNum2"
                ColumnSub1 = "ColumnSubChapter2"
                ColumnSub2 = "ColumnSubSubChapter2"
            Case 3
                StrView = Me.TabPage3.Text
                Grid = Me.DataGridViewTransparentni
                ColumnTip = "ColumnTip3"
                ColumnNum = "ColumnNum3"
                ColumnSub1 = "ColumnSubChapter3"
                ColumnSub2 = "ColumnSubSubChapter3"
        End Select
        Xpos = 100
        Ypos = 100
        ' Example: Poglavlje 3 and GridNum 2 print "3.2" before the tab caption. With Poglavlje 0
        ' the text starts with two spaces.
        If KomoraBrojac = 0 Then
            If Poglavlje > 0 Then
                StrOr01 = Poglavlje & "." & GridNum
            Else
                StrOr01 = ""
            End If
            TextPrint01 = StrOr01 & "  " & StrView
            e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)
        End If

        ' Grid is typed Object, so rowcount, item and value bind late. The first row matching both
        ' tip and num gives the subchapter numbers. If no row matches, both stay 1.
        For i = 0 To Grid.rowcount - 1
            If (Grid.item(ColumnTip, i).value = tip) And (Grid.item(ColumnNum, i).value = num) Then
                SubChapter1 = Grid.item(ColumnSub1, i).value
                SubChapter2 = Grid.item(ColumnSub2, i).value
                Exit For
            End If
        Next

        Xpos = 100
        ySinch = ySinch + 1
        StrSub1 = Grid.item(ColumnSub1, KomoraBrojac).value

        If Poglavlje > 0 Then
            StrOr02 = Poglavlje & "." & GridNum & "." & SubChapter1
        Else
            StrOr02 = ""
        End If

        ' Each text row sits at Ypos + CurrentYdistance * ySinch, with labels at x 100 and values
        ' at x 300. Raising ySinch by one moves the next row down one line.
        TextPrint01 = StrOr02 & "  " & TipKonstrukcije(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)

        Xpos = 300
        TextPrint01 = TipSklopaMatrix(tip, FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)

        ySinch = ySinch + 1
        Xpos = 100
        If Poglavlje > 0 Then
            StrOr03 = Poglavlje & "." & GridNum & "." & SubChapter1 & "." & SubChapter2
        Else
            StrOr03 = ""
        End If
        TextPrint01 = StrOr03 & " " & ModuleJezik.OznakaSklopa(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)
        Xpos = 300
        TextPrint01 = MDIParent1.PodaciAll.PodaciE3.IDMatrix(tip, num)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)

        ySinch = ySinch + 1
        Xpos = 100
        TextPrint01 = DeoTermickogOmotaca(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)
        Xpos = 300
        Tip01 = MDIParent1.PodaciAll.PodaciE3.OmotacBooleanMatrix(tip, num)
        ' The Boolean is printed as the localized yes or no word.
        If Tip01 = True Then TextPrint01 = Da(FormIntro.Jezik) Else TextPrint01 = Ne(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)
        Xpos = 100
        ' Ypos jumps to 300 but ySinch is already 3, so this label lands at 300 + 3 *
        ' CurrentYdistance and the next one row lower.
        Ypos = 300
        TextPrint01 = ModuleJezik.Ilustracija(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)

        ySinch = ySinch + 1
        TextPrint01 = PolozajaUzgradi(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos + CurrentYdistance * ySinch, NewFormat)

        Xpos = 400
        Ypos = 150
        ' The illustration fills a 300 by 300 box with its corner at (400, 150).
        SubDrawPovrsine(sender, e, tip, num)
        SubDrawIlustraciju(sender, e, tip, num, Xpos, Ypos, 300, 300)

        Xpos = 100
        Ypos = 450
        TextPrint01 = SastavSklopa(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos, NewFormat)
        Xpos = 250
        Ypos = 450
        ' An empty code string means no composition is defined: a fixed message is drawn at y 600
        ' in place of the table, sketch and pictograms.
        If MDIParent1.PodaciAll.PodaciE3.CodeMatrix(tip, num) = "" Then
            TextPrint01 = "Nije definisan"
            e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, 600, NewFormat)

        Else

            SubDrawTabela1(sender, e, Xpos, Ypos)
            Xpos = 100
            Ypos = 900
            TextPrint01 = SkicaSklopa(FormIntro.Jezik)
            e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos, NewFormat)
            Xpos = 300
            SirinaSlike = 450
            ' The sketch uses a fixed scale of 2 and height 60, and the pictograms are drawn 100
            ' units above the sketch origin.
            ModulePrint.SubDrawSklop(sender, e, tip, num, Xpos, Ypos, SirinaSlike, 2, True, False, 60, OrijentacijaSklopa)
            SubDrawZnackeAntene(sender, e, tip, num, Xpos, Ypos - 100, 200, 1, 15, 3, 10)

        End If

        Xpos = 100
        Ypos = 1050
        TextPrint01 = VentilisanostSklopa(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos, NewFormat)
        Xpos = 300
        Tip01 = MDIParent1.PodaciAll.PodaciE3.VentBooleanMatrix(tip, num)
        If Tip01 = True Then TextPrint01 = Da(FormIntro.Jezik) Else TextPrint01 = Ne(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos, NewFormat)

        ' The header is drawn last on every page.
        SubDrawObvivelHeader(sender, e)

    End Sub

#End Region

#Region " Print sklopova "

    'ovo je drugi deo pod f-je/proc

    Public Sub SubPrintKomoraSklopStrana2(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)
        ' Lays out three column labels on one row at y 120 (x 100, 300 and 450). The illustrations
        ' go in a 240 by 240 box at (400, 140).
        Dim NewFormat As New StringFormat(StringFormatFlags.LineLimit)
        Dim TextPrint01 As String = ""
        SubFont()
        Xpos = 100
        Ypos = 100
        TextPrint01 = SegmentiPozicijeUodnosuNaOrijentacijuPremaStranamaSveta(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xpos, Ypos, NewFormat)
        Xpos = 100
        Ypos = 120
        TextPrint01 = ModuleJezik.Orijentacija(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos, NewFormat)
        Xpos = 300
        TextPrint01 = ModuleJezik.PovrsinaSklopa(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos, NewFormat)
        Xpos = 450
        TextPrint01 = Ilustracija(FormIntro.Jezik)
        e.Graphics.DrawString(TextPrint01, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xpos, Ypos, NewFormat)
        SubDrawIlustracije(sender, e, tip, num, True, 400, 140, 240, 240)

        SubDrawObvivelHeader(sender, e)
    End Sub

#End Region

#Region " Print temperature "

    Public Sub SubPrintKomoraSklopStrana3(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        ' Unlike pages one and two, this page does not call SubFont before drawing.
        Xpos = 100
        Ypos = 100
        SubDrawPodnaslovPrelazToploteIpoljeTemperature(sender, e, Xpos, Ypos)

        Xpos = 250
        Ypos = 150
        ' Pages three, four and five share SubDrawTabela2, and each passes True for a different
        ' one of its three Boolean flags.
        SubDrawTabela2(sender, e, Xpos, Ypos, True, False, False)

        ' The sketch height is fixed at 200, and the scale maps the summed thickness of layers
        ' 1..15 onto that height. For example, 0.40 gives a scale of 500. A zero total gives a
        ' scale of 0.
        VisinaSlike = 200
        Dim ukupnaDebljina As Decimal = 0
        For i As Integer = 1 To 15
            ukupnaDebljina = ukupnaDebljina + SMatDeb(i)
        Next

        If ukupnaDebljina <> 0 Then Skala = Convert.ToSingle((VisinaSlike / ukupnaDebljina)) Else Skala = 0
        Xpos = 250
        Ypos = 650
        SirinaSlike = 450
        ModulePrint.SubDrawSklop(sender, e, tip, num, Xpos, Ypos, SirinaSlike, Skala, False, False, VisinaSlike, ModuleS1.OrijentacijaSklopa)
        ' The pictograms sit 20 units above the sketch origin, at y 630.
        SubDrawZnackeAntene(sender, e, tip, num, Xpos, Ypos - 20, 100, Skala, 15, 3, 6)

        ' The graph gets the same origin, width, scale and height as the sketch, so both are
        ' placed from one geometry. Its two flags are True, False here and False, True on page
        ' four.
        SubDrawGrafTemperaturaIdifuzije(sender, e, Xpos, Ypos, SirinaSlike, Skala, 6, VisinaSlike, True, False, ModuleS1.OrijentacijaSklopa)
        ' The U values go below the graph at y 900.
        SubDrawU(sender, e, tip, num, Xpos, 900)

        SubDrawObvivelHeader(sender, e)
    End Sub

#End Region

#Region "Create Pages "

    Public Sub SubPrintKomoraSklopStrana4(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)
        ' TipKonstrukcije above 19 sets suplikoef False; 19 or less sets it True. Example: 20
        ' gives a page holding only the header, while 19 draws the diffusion content.
        Dim suplikoef As Boolean
        Dim RbPlin As Integer = 0
        If MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije > 19 Then
            suplikoef = False
        Else
            suplikoef = True
        End If

        ' The empty branch means a False flag skips all drawing except the header at the end.
        If suplikoef = False Then
        Else
            VisinaSlike = 200
            ' Here the scale comes from the summed diffusion values of layers 1..15 rather than
            ' their thickness. Layers are therefore drawn in proportion to vapour diffusion, and a
            ' zero total gives a scale of 0.
            Dim ukupnaDebljina As Decimal = 0
            For i As Integer = 1 To 15
                ukupnaDebljina = ukupnaDebljina + FormS2.SlojDifR(i)
            Next

            Xpos = 100
            Ypos = 100
            SubDrawPodnaslovDifuzija(sender, e, Xpos, Ypos)
            Xpos = 200
            Ypos = 150
            SubDrawTabela2(sender, e, Xpos, Ypos, False, True, False)

            ' Skala is set after the table and before the sketch. Example: diffusion values
            ' summing to 4 give 200 / 4 = 50.
            If ukupnaDebljina <> 0 Then Skala = Convert.ToSingle((VisinaSlike / ukupnaDebljina)) Else Skala = 0
            ' Style 1 draws the sketch at x 250 and 450 wide; style 2 draws it at x 100 and 350
            ' wide.
            Select Case PrintStyle
                Case = 1
                    Xpos = 250
                    SirinaSlike = 450
                Case = 2
                    Xpos = 100
                    SirinaSlike = 350
            End Select

            Ypos = 650
            ' Compared with page three, the last Boolean before the height is True here, with the
            ' same sketch height of 200.
            ModulePrint.SubDrawSklop(sender, e, tip, num, Xpos, Ypos, SirinaSlike, Skala, False, True, VisinaSlike, ModuleS1.OrijentacijaSklopa)
            SubDrawZnackeAntene(sender, e, tip, num, Xpos, Ypos - 20, 100, Skala, 15, 3, 6)

            SubDrawGrafTemperaturaIdifuzije(sender, e, Xpos, Ypos, SirinaSlike, Skala, 6, VisinaSlike, False, True, ModuleS1.OrijentacijaSklopa)
            ' The condensation results are drawn at y 960, below the graph.
            SubDrawKondezacijaIsusenje(sender, e, Xpos, 960)
        End If

        SubDrawObvivelHeader(sender, e)
    End Sub

#End Region

#Region " Print Vremenska stabilnost u letnjem periodu "

    Public Sub SubPrintKomoraSklopStrana5(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal h1 As Integer)

        ' Draws the third variant of the shared table and then SubDrawLetnjaStabilnost at (200,
        ' 600). Neither Skala nor the sketch fields are changed.
        Xpos = 100
        Ypos = 100
        SubDrawPodnaslovLetnjaStabilnost(sender, e, Xpos, Ypos)

        Xpos = 250
        Ypos = 150
        SubDrawTabela2(sender, e, Xpos, Ypos, False, False, True)

        Xpos = 200
        Ypos = 600
        SubDrawLetnjaStabilnost(sender, e, Xpos, Ypos)


        SubDrawObvivelHeader(sender, e)

    End Sub

#End Region

End Class
