' Draws the headings and value blocks of printed report pages for one selected element: a title
' with a U/Umax verdict, a characteristics table, two variants of the heat-transfer-coefficient
' check, section subheadings, and a condensation and drying summary. Element values are read from
' the PodaciE3 matrices, indexed by a type index and a row index, and labels come from ModuleJezik
' in the language held in FormIntro.Jezik. Some text is read from FormS1 controls and properties.
' Each routine receives the current page's PrintPageEventArgs and calls SubFont before drawing,
' then reads CurrentFont, CurrentFontSize1, CurrentFontSize2 and CurrentYdistance. Most rows are
' placed at Ystart + CurrentYdistance * position, with position stepped as each line is drawn.
Imports System.Drawing.Printing
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint
    ' Title font of the KT2 style pages (10 pt bold, the style's CurrentFontSize2).
    Private Myfont As Font = New Font("Arial narrow", 10, FontStyle.Bold)


    ''' <summary>
    ''' Draws the page title at Ystart, the U line at Ystart+20, the element description at
    ''' Ystart+36 and, when b is True, a caption at Ystart+52. The element shown is the data store's
    ''' current selection, not one passed in by the caller.
    ''' </summary>
    Public Sub SubDrawPodnaslov(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal b As Boolean)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Out As String
        Dim Komentar As String
        Dim EndChar As String = Chr(13)
        Dim Tekst As String
        Dim UMatr As Decimal
        Dim UmaxMatr As Decimal
        Dim GMatr As Decimal
        Dim FxMatr As Decimal
        Dim FfMatr As Decimal
        ' The type and row come from the store's TipKonstrukcije and SelRow, so the page always
        ' reflects whatever is selected when printing runs.
        Dim tip As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim num As Integer = MDIParent1.PodaciAll.PodaciE3.SelRow

        SubFont()
        ' The title uses the module's fixed Myfont rather than CurrentFont. Mid from position 1
        ' returns the whole form caption, and Chr(13) is appended as a line end.
        e.Graphics.DrawString(Mid(FormS1.Text, 1) + EndChar, Myfont, Brushes.Black, Xstart, Ystart, fmt)

        Dim grfx As System.Drawing.Graphics
        grfx = e.Graphics
        SubDrawHeaderLine(sender, e)

        Tekst = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(tip, num)
        ' The description is drawn at Ystart+36, below the U line that follows at Ystart+20, even
        ' though it is drawn first.
        e.Graphics.DrawString(Tekst + EndChar, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + 36, fmt)


        UMatr = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)
        UmaxMatr = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, num)
        FxMatr = MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip, num)
        GMatr = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(tip, num)
        FfMatr = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(tip, num)

        ' Equality counts as passing: U = 1.30 with Umax = 1.30 selects the "satisfies" text.
        If UMatr <= UmaxMatr Then
            Out = ModuleJezik.SklopZadovoljava(FormIntro.Jezik)
        Else
            Out = ModuleJezik.SklopNeZadovoljava(FormIntro.Jezik)
        End If
        ' Decimals joined with & use their default string form for the current culture, unrounded
        ' and with no space before the unit; U = 0.85 and Umax = 0.90 give "U=0.85W/m2K,
        ' Umax=0.90W/m2K, ...".
        Komentar = "U=" & UMatr & "W/m2K, Umax=" & UmaxMatr & "W/m2K, " & Out & "; Fx=" & FxMatr & " ; solar factor g=" & GMatr & " ; frame factor ff=" & FfMatr
        e.Graphics.DrawString(Komentar + EndChar, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + 20, fmt)
        ' The caption sits 200 to the right of Xstart, on the row below the description.
        If b Then
            Dim IlustracijaText As String
            IlustracijaText = ModuleJezik.IlustracijaGeometrijskihKarakteristika(FormIntro.Jezik)
            e.Graphics.DrawString(IlustracijaText + EndChar, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart + 200, Ystart + 52, fmt)
        End If
    End Sub


    ''' <summary>
    ''' Draws a two-column characteristics table with labels at x 200 and bold values at x 600. Rows
    ''' advance by CurrentYdistance from Ystart.
    ''' </summary>
    Public Sub SubDrawOpisProzora(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal b As Boolean)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Out As String
        Dim EndChar As String = Chr(13)
        Dim Tekst As String = ""
        Dim GMatr As Decimal
        Dim position As Integer = 1
        Dim UMatr As Decimal
        Dim UmaxMatr As Decimal
        Dim FxMatr As Decimal
        Dim FfMatr As Decimal
        Dim Imin, Imax As Decimal
        Dim rectimage_width As Integer
        Dim istring(3) As String
        Dim texthig As Integer
        Dim texttop As Integer

        SubFont()
        Tekst = ModuleJezik.KarakteristikeSklopa(FormIntro.Jezik)
        ' The heading goes on row 1, and position then jumps to 3, so row 2 stays blank.
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, 100, Ystart + CurrentYdistance * position, fmt)
        position = position + 2


        ''''''''''''''''''''''OPIS------------------------------------------------------------------------------
        Tekst = ModuleJezik.Opis(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, 100, Ystart + CurrentYdistance * position, fmt)

        ' rectimage_width serves here as the x coordinate of the description text (200) and is
        ' reused later as the value column (600).
        rectimage_width = 200
        Tekst = MDIParent1.PodaciAll.PodaciE3.OpisMatrix(tip, num)
        ' Descriptions over 51 characters are cut at a fixed character count, not at a word. For
        ' 70 characters, line one holds characters 1–51 and line two holds characters 52–70,
        ' taking one extra row.
        If Len(Tekst) > 51 Then
            istring(1) = Mid(Tekst, 1, 51)
            istring(2) = Mid(Tekst, 52, Len(Tekst) - 51)
            e.Graphics.DrawString(istring(1), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)
            position = position + 1
            e.Graphics.DrawString(istring(2), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)
        Else
            e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)
        End If

        ''''''''''''''''''''''Uspbi''''''''''''''''''''''''''
        UMatr = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)
        UmaxMatr = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, num)
        FxMatr = MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip, num)
        GMatr = MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(tip, num)
        FfMatr = MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(tip, num)
        ' As in SubDrawPodnaslov, U equal to Umax is reported as satisfying.
        If UMatr <= UmaxMatr Then
            Out = ModuleJezik.SklopZadovoljava(FormIntro.Jezik)
        Else
            Out = ModuleJezik.SklopNeZadovoljava(FormIntro.Jezik)
        End If
        ' The Xstart argument is overwritten, so the label column is always at x 200.
        Xstart = 200
        rectimage_width = 600

        ''''''''''''''''''''''''U------------------------------------------------------------------------------
        position = position + 1
        Tekst = ModuleJezik.OsnovniKoeficijenatProlazaToplote(FormIntro.Jezik) & " U [W/m2K]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * position, fmt)
        ' The Decimal is converted implicitly to the string DrawString expects, in default format
        ' with no fixed digits.
        e.Graphics.DrawString(UMatr, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)

        ''''''''''''''''''''''''Umax------------------------------------------------------------------------------
        position = position + 1
        Tekst = ModuleJezik.MaksimalniKoeficijenatProlazaToplote(FormIntro.Jezik) & " Umax [W/m2K]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * position, fmt)
        e.Graphics.DrawString(UmaxMatr, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)

        ''''''''''''''''''''''''Status------------------------------------------------------------------------------
        position = position + 1
        ' The status row has only a value-column entry and no label.
        e.Graphics.DrawString(Out, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)

        ''''''''''''''''''''''''''Fx------------------------------------------------------------------------------
        position = position + 1
        Tekst = ModuleJezik.KorekcioniFaktor(FormIntro.Jezik) & " Fx [-]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * position, fmt)
        e.Graphics.DrawString(FxMatr, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)

        ''''''''''''''''''''''''g------------------------------------------------------------------------------
        position = position + 1
        Tekst = ModuleJezik.SolarniFaktor(FormIntro.Jezik) & " g [-]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * position, fmt)
        e.Graphics.DrawString(GMatr, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)

        ''''''''''''''''''''''''Ff------------------------------------------------------------------------------
        position = position + 1
        Tekst = ModuleJezik.FaktorRama(FormIntro.Jezik) & " Ff [-]"
        e.Graphics.DrawString(Tekst, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * position, fmt)
        e.Graphics.DrawString(FfMatr, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, rectimage_width, Ystart + CurrentYdistance * position, fmt)
    End Sub

    ''' <summary>
    ''' Draws one bold subheading in CurrentFontSize2 at exactly Xstart, Ystart. The next two
    ''' routines follow the same pattern with a different ModuleJezik text.
    ''' </summary>
    Public Sub SubDrawPodnaslovDifuzija(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Tekst2 As String = ""

        SubFont()
        Tekst2 = ModuleJezik.DifuzijaVodenePareIisusenje(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst2, New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart, fmt)

    End Sub

    ''' <summary>
    ''' Subheading routine of the same form, with its own ModuleJezik text.
    ''' </summary>
    Public Sub SubDrawPodnaslovLetnjaStabilnost(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Tekst2 As String = ""

        SubFont()
        Tekst2 = ModuleJezik.LetnjaStabilnost(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst2, New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart, fmt)

    End Sub

    ''' <summary>
    ''' Subheading routine of the same form, with its own ModuleJezik text.
    ''' </summary>
    Public Sub SubDrawPodnaslovPrelazToploteIpoljeTemperature(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Tekst2 As String = ""

        SubFont()
        Tekst2 = ModuleJezik.PrelazToploteIpoljeTemperature(FormIntro.Jezik)
        e.Graphics.DrawString(Tekst2, New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, Xstart, Ystart, fmt)

    End Sub

    ''' <summary>
    ''' Draws the U check block with labels at x 100 and values at x 250. The U compared with Umax
    ''' is either the base value or, when the stored flag is set, the corrected value.
    ''' </summary>
    Public Sub SubDrawU(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xstart As Integer, ByVal Ystart As Integer)
        Dim EndChar As String = Chr(13)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Out As String = ""
        Dim OutFinal As String
        Dim CedeaColumn As String
        Dim CpiColumn As String
        Dim OutUDetails As String
        Dim position As Integer = 1
        Dim UMatr As Decimal
        Dim UcMatr As Decimal
        Dim UmaxMatr As Decimal
        Dim Uc As Decimal
        Dim UcString As String
        Dim ucorrected As Boolean
        Uc = 0
        UcString = ""
        SubFont()
        OutUDetails = ""
        OutFinal = ""
        CedeaColumn = ""
        CpiColumn = ""
        Dim Str1 As String
        Dim Str2(4) As String
        UMatr = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)
        ' The corrected U and its on/off flag are read from the Rezerva4 decimal and boolean
        ' matrices at the same type and row.
        UcMatr = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(tip, num)
        UmaxMatr = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, num)
        ucorrected = MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(tip, num)


        ' When corrected, the check uses the corrected value with suffix "c", giving "Uc" in the
        ' output. The three delta-U labels from FormS1 are kept for the detail row.
        If ucorrected Then
            Uc = UcMatr
            UcString = "c"
            Out = ModuleJezik.KorekcijeSeKoriste(FormIntro.Jezik)
            CpiColumn = Out
            Str2(0) = FormS1.LabelDeltaUg.Text
            Str2(1) = " ;  "
            Str2(2) = FormS1.LabelDeltaUf.Text
            Str2(3) = " ;  "
            Str2(4) = FormS1.LabelDeltaU.Text
            ' The parts join as "<ΔUg text> ;  <ΔUf text> ;  <ΔU text>".
            CedeaColumn = String.Concat(Str2)
        Else
            Uc = UMatr
            UcString = ""
            CpiColumn = ModuleJezik.KorekcijeSeNeKoriste(FormIntro.Jezik)
            CedeaColumn = ""
        End If

        ' Only a strictly greater U fails. Uc = 1.400 with Umax = 1.40 passes.
        If (Uc > UmaxMatr) Then
            OutUDetails = "U" & UcString & " > Umax, " & ModuleJezik.SklopNeZadovoljava(FormIntro.Jezik)
        Else
            OutUDetails = "U" & UcString & " <= Umax, " & ModuleJezik.SklopZadovoljava(FormIntro.Jezik)
        End If

        Dim sectok As String
        ' sectok holds an x coordinate in a String, and it is converted back to a number at each
        ' DrawString call.
        sectok = 100
        Out = ModuleJezik.ProveraKoeficijenataProlazaToplote(FormIntro.Jezik)
        e.Graphics.DrawString(Out + EndChar, New Font(CurrentFont, CurrentFontSize2, FontStyle.Bold), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)

        position = position + 1
        sectok = 100
        Out = ModuleJezik.Osnovni(FormIntro.Jezik)
        e.Graphics.DrawString(Out, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)
        sectok = 250
        ' Format "0.000" rounds to three decimals, so 0.4567 prints as "0.457" with the culture's
        ' decimal separator. Umax on the final line is left unformatted.
        e.Graphics.DrawString("U= " & Format(UMatr, "0.000") & " W/m²K ", New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)


        position = position + 1
        ' Only corrected results get the extra row with the corrections label, which pushes the
        ' rows below it down by one.
        If ucorrected Then
            sectok = 100
            Out = ModuleJezik.Korigovani(FormIntro.Jezik)
            e.Graphics.DrawString(Out, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)
            sectok = 250
            e.Graphics.DrawString(CpiColumn, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)
            position = position + 1
        End If


        ' The label row is drawn in both branches. In the uncorrected case the string is empty, so
        ' row 3 stays blank.
        sectok = 250
        e.Graphics.DrawString(CedeaColumn, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)

        position = position + 1
        sectok = 250
        ' The verdict lands on row 4 when uncorrected and row 5 when corrected.
        e.Graphics.DrawString("U" & UcString & "= " & Format(Uc, "0.000") & " W/m²K, U max=" & UmaxMatr & " W/m²K,  " & OutUDetails & EndChar, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)

    End Sub


    ''' <summary>
    ''' Draws a compact U check with no heading. It derives the values exactly as SubDrawU does, but
    ''' places the verdict at x 300, always on row 4.
    ''' </summary>
    Public Sub SubDrawUcg(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xstart As Integer, ByVal Ystart As Integer)
        Dim EndChar As String = Chr(13)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim Out As String = ""
        Dim OutFinal As String
        Dim CedeaColumn As String
        Dim CpiColumn As String
        Dim OutUDetails As String
        Dim position As Integer = 1
        Dim UMatr As Decimal
        Dim UcMatr As Decimal
        Dim UmaxMatr As Decimal
        Dim Uc As Decimal
        Dim UcString As String
        Dim ucorrected As Boolean
        Uc = 0
        UcString = ""
        SubFont()
        OutUDetails = ""
        OutFinal = ""
        CedeaColumn = ""
        CpiColumn = ""
        Dim Str1 As String
        Dim Str2(4) As String
        UMatr = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)
        UcMatr = MDIParent1.PodaciAll.PodaciE3.Rezerva4DecimalMatrix(tip, num)
        UmaxMatr = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, num)
        ucorrected = MDIParent1.PodaciAll.PodaciE3.Rezerva4BooleanMatrix(tip, num)


        ' The branch logic is the same as in SubDrawU: the flag chooses between the corrected and
        ' base U and sets the "c" suffix and the label texts.
        If ucorrected Then
            Uc = UcMatr
            UcString = "c"
            Out = ModuleJezik.KorekcijeSeKoriste(FormIntro.Jezik)
            CpiColumn = Out

            Str2(0) = FormS1.LabelDeltaUg.Text
            Str2(1) = " ;  "
            Str2(2) = FormS1.LabelDeltaUf.Text
            Str2(3) = " ;  "
            Str2(4) = FormS1.LabelDeltaU.Text
            CedeaColumn = String.Concat(Str2)
        Else
            Uc = UMatr
            UcString = ""
            CpiColumn = ModuleJezik.KorekcijeSeNeKoriste(FormIntro.Jezik)
            CedeaColumn = ""
        End If

        If (Uc > UmaxMatr) Then
            OutUDetails = "U" & UcString & " > Umax, " & ModuleJezik.SklopNeZadovoljava(FormIntro.Jezik)
        Else
            OutUDetails = "U" & UcString & " <= Umax, " & ModuleJezik.SklopZadovoljava(FormIntro.Jezik)
        End If


        Dim sectok As String

        ' Row 1 is never drawn here, so the block starts lower than SubDrawU's does.
        position = position + 1


        ' Corrected trace: the corrections text goes on row 3 at x 100, "U corrected" on row 4,
        ' and the delta labels on row 3 at x 300 beside the corrections text.
        If ucorrected Then
            sectok = 100
            position = position + 1
            sectok = 100
            e.Graphics.DrawString(CpiColumn, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)
            position = position + 1


            Out = "U " & ModuleJezik.Korigovani(FormIntro.Jezik)

            e.Graphics.DrawString(Out, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)

            sectok = 300
            ' Stepping back one row puts the delta labels level with the corrections text instead
            ' of with the "U corrected" label.
            position = position - 1
            e.Graphics.DrawString(CedeaColumn, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)

        Else
            position = position + 1
        End If

        ' Both branches reach row 4 here. In the corrected case the verdict therefore sits beside
        ' the "U corrected" label.
        position = position + 1
        sectok = 300
        e.Graphics.DrawString("U" & UcString & "= " & Format(Uc, "0.000") & " W/m²K, U max=" & UmaxMatr & " W/m²K,  " & OutUDetails & EndChar, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, sectok, Ystart + CurrentYdistance * position, fmt)

    End Sub

    ''' <summary>
    ''' Draws the condensation check heading on row 1 and a one-line summary on row 2. With print
    ''' style 2 it also draws the diffusion text box's contents.
    ''' </summary>
    Public Sub SubDrawKondezacijaIsusenje(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)

        Dim EndChar As String = Chr(13)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        SubFont()


        e.Graphics.DrawString(ModuleJezik.ProveraKondezacije(FormIntro.Jezik) & EndChar, New Font(CurrentFont, CurrentFontSize2, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * 1, fmt)
        Dim kneza As String
        ' The three FormS1 comments are joined with "  ;  " into one line, and empty comments
        ' still leave their separators.
        kneza = FormS1.KomentarKondez & "  ;  " & FormS1.KomentarDanaIsusenja & "  ;  " & FormS1.KomentarIsusenja

        e.Graphics.DrawString(kneza, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * 2, fmt)

        ' Only print style 2 adds the diffusion text; the other styles draw just the two rows.
        If FormPrint.PrintStyle = 2 Then
            Dim Showdif As String

            ' The tab control is switched to the diffusion page before the text is read, then set
            ' to the assemblies page afterward. The form therefore ends on that page whatever tab
            ' was showing before printing.
            FormS1.TabControl2.SelectedTab = FormS1.TabPageDifuzija
            Showdif = FormS1.RTBdif.Text
            ' The diffusion text is drawn at the fixed point 500,500 in 6 pt, independent of
            ' Xstart and Ystart.
            e.Graphics.DrawString(Showdif, New Font(CurrentFont, 6, FontStyle.Regular), Brushes.Black, 500, 500, fmt)
            FormS1.TabControl2.SelectedTab = FormS1.TabPageSklopovi
        End If
    End Sub


End Module
