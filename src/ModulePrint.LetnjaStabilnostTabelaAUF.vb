' Draws sections of a printed report onto the page of a PrintPageEventArgs: a summer stability
' result block, a one-line summary of an envelope assembly's limit values, a paged table of
' assemblies with their A*U*Fx share and a bar, and headed input blocks for solar and heat gains.
' Text comes from form controls (FormS1, FormE5, FormPrint) and from the matrices and totals in
' MDIParent1.PodaciAll.PodaciE3. Each routine positions its output from the Xstart/Ystart origin
' it is given. The style-dependent routines call SubFont first, which fills the shared Current*
' fields from FormPrint.PrintStyle. The Komora routines then leave CurrentY set so that a caller
' can continue drawing below their block.
Imports EvdaRen.JezikNamespace

Module ModulePrint

    ''' <summary>
    ''' Style settings shared by the drawing routines and set by SubFont: a font name, a body size
    ''' (1) and a heading size (2), and the line step in pixels. CurrentY is written by the Komora
    ''' routines as the y of the last line they drew.
    ''' </summary>
    Public CurrentFont As String
    Public CurrentFontSize1 As Integer
    Public CurrentFontSize2 As Integer
    Public CurrentYdistance As Integer
    Public CurrentYposCorrection As Integer
    Public CurrentY As Integer
    ' Fonts of the KT2 style tables (8 pt, the style's CurrentFontSize1), ready before any page.
    Private Myfont2 As Font = New Font("Arial narrow", 8, FontStyle.Regular)
    Private Myfont2B As Font = New Font("Arial narrow", 8, FontStyle.Bold)

    Sub SubDrawLetnjaStabilnost(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)
        Dim TextLine As String = Chr(13)
        Dim Format2 As New StringFormat(StringFormatFlags.LineLimit)
        Call SubFont()
        Dim FontRegular1 As New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
        Dim FontRegular2 As New Font(CurrentFont, CurrentFontSize2, FontStyle.Regular)
        Dim redno As String
        Dim rederr As String
        Dim redno1 As String
        Dim rederr1 As String

        Dim rbr As Integer = 0
        ' LabelNi holds the damping factor text and LabelEta the delay factor text. In styles
        ' above 0, each is expected to begin with its localized caption.
        rederr = FormS1.LabelNi.Text
        redno = FormS1.LabelEta.Text
        rbr = rbr + 1

        e.Graphics.DrawString((ProveraLetnjeStabilnosti(FormIntro.Jezik) + TextLine), FontRegular2, Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr, Format2)


        If FormPrint.PrintStyle > 0 Then
            Dim FaktorPrigusenjaAPF As String = FaktorPrigusenjaAmplitudeOscilacijeTemperature(FormIntro.Jezik)
            Dim tempFaktorPrigusenjaAPF As String


            ' The first Len(caption) characters are taken as the caption and the remainder as the
            ' value, so the two print on separate lines. For example, with a 30-character caption
            ' and a 45-character label, characters 1–30 go on one line and 31–45 on the next. The
            ' label must be at least as long as the caption, because Mid rejects a negative
            ' length.
            tempFaktorPrigusenjaAPF = Mid(rederr, 1, Len(FaktorPrigusenjaAPF))
            rederr1 = Mid(rederr, (Len(FaktorPrigusenjaAPF) + 1), Len(rederr) - Len(FaktorPrigusenjaAPF))

            ' The line layout is: title on 1, blank on 2, caption on 3, value on 4. With the 20-px
            ' step of styles 1 and 2, the caption and value sit 60 and 80 px below Ystart.
            rbr = rbr + 2
            e.Graphics.DrawString((tempFaktorPrigusenjaAPF), FontRegular1, Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr, Format2)
            rbr = rbr + 1
            e.Graphics.DrawString((rederr1), FontRegular1, Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr, Format2)


            Dim FaktorKasnjenjaAPF As String = FaktorKasnjenjaAmplitudeOscilacijeTemperature(FormIntro.Jezik)
            Dim tempFaktorKasnjenjaAPF As String


            tempFaktorKasnjenjaAPF = Mid(redno, 1, Len(FaktorKasnjenjaAPF))
            redno1 = Mid(redno, (Len(FaktorKasnjenjaAPF) + 1), Len(redno) - Len(FaktorKasnjenjaAPF))

            rbr = rbr + 2
            e.Graphics.DrawString((tempFaktorKasnjenjaAPF), FontRegular1, Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr, Format2)
            rbr = rbr + 1
            e.Graphics.DrawString((redno1), FontRegular1, Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr, Format2)
        Else
            rbr = rbr + 1
            e.Graphics.DrawString((FormS1.LabelNi.Text + TextLine), FontRegular1, Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr, Format2)
            rbr = rbr + 1
            e.Graphics.DrawString((FormS1.LabelEta.Text + TextLine), FontRegular1, Brushes.Black, Xstart, Ystart + CurrentYdistance * 3, Format2)
        End If


        ' Style 2 also prints the summer-mode RichTextBox text in 6 pt at fixed page coordinates
        ' 500,500, which do not depend on Xstart/Ystart. The tab is switched to the summer page
        ' before reading and set to TabPageSklopovi afterwards, so the form ends on that tab
        ' whichever tab was open before.
        If FormPrint.PrintStyle = 2 Then
            FormS1.TabControl2.SelectedTab = FormS1.TabPageLetnjiRezim
            Dim rederr0 As String = FormS1.RTBleto.Text
            e.Graphics.DrawString((rederr0), New Font(CurrentFont, 6, FontStyle.Regular), Brushes.Black, 500, 500, Format2)
            FormS1.TabControl2.SelectedTab = FormS1.TabPageSklopovi
        End If

        FontRegular1.Dispose()
        FontRegular2.Dispose()
    End Sub

    ''' <summary>
    ''' Style 0 gives compact output: 16-px lines in Arial narrow at 8/10 pt. Styles 1 and 2 set
    ''' identical values: 20-px lines at 10/11 pt in the font chosen in ComboBoxFont. Any other
    ''' PrintStyle leaves the fields as they were.
    ''' </summary>
    Sub SubFont()
        Select Case FormPrint.PrintStyle
            Case 0
                CurrentYdistance = 16
                CurrentFont = "Arial narrow"
                CurrentFontSize1 = 8
                CurrentFontSize2 = 10
                CurrentYposCorrection = 5
            Case 1
                CurrentYdistance = 20
                CurrentFont = FormPrint.ComboBoxFont.Text
                CurrentFontSize1 = 10
                CurrentFontSize2 = 11
                CurrentYposCorrection = 7
            Case 2
                CurrentYdistance = 20
                CurrentFont = FormPrint.ComboBoxFont.Text
                CurrentFontSize1 = 10
                CurrentFontSize2 = 11
                CurrentYposCorrection = 7
        End Select
    End Sub

    ''' <summary>
    ''' Reads the limit and surface values for assembly type tip and entry num from the PodaciE3
    ''' matrices. It joins them into one string separated by " ; " and draws it in the 8 pt module
    ''' font at the given origin.
    ''' </summary>
    Sub SubDrawProperties(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal tip As Integer, ByVal num As Integer, ByVal Xstart As Integer, ByVal Ystart As Integer)

        Dim TextLine As String = " ; "
        Dim Format2 As New System.Drawing.StringFormat(StringFormatFlags.LineLimit)
        Dim ret_txt As String
        Dim fontHeight As Integer = 16


        Dim FROMFormE2RsiMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.RsiMatrix(tip, num)
        Dim FROMFormE2RseMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.RseMatrix(tip, num)
        Dim FROMFormE2NiMinMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.NiMinMatrix(tip, num)
        Dim FROMFormE2EtaMinMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.EtaMinMatrix(tip, num)
        Dim FROMFormE2UmaxMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.UmaxMatrix(tip, num)
        Dim FROMFormE2FxMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.FxMatrix(tip, num)
        Dim FROMFormE2FaktorAlfaMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(tip, num)
        Dim FROMFormE2UMatrix As Decimal = MDIParent1.PodaciAll.PodaciE3.UMatrix(tip, num)

        ' The values appear in the order Rsi, Rse, ν min, η min, U max, Fx, α. CStr formats each
        ' Decimal with the current culture's decimal separator, giving for example "Rsi=0.13 m²K/W
        ' ; Rse=0.04 m²K/W ; …".
        ret_txt = "Rsi=" + CStr(FROMFormE2RsiMatrix) + " m²K/W" + TextLine
        ret_txt = ret_txt + "Rse=" + CStr(FROMFormE2RseMatrix) + " m²K/W" + TextLine
        ret_txt = ret_txt + "ν min=" + CStr(FROMFormE2NiMinMatrix) + TextLine
        ret_txt = ret_txt + "η min=" + CStr(FROMFormE2EtaMinMatrix) + TextLine
        ret_txt = ret_txt + "U max=" + CStr(FROMFormE2UmaxMatrix) + " W/m²K" + TextLine
        ret_txt = ret_txt + "Fx=" + CStr(FROMFormE2FxMatrix) + TextLine
        ret_txt = ret_txt + "α=" + CStr(FROMFormE2FaktorAlfaMatrix)

        e.Graphics.DrawString((ret_txt), Myfont2, Brushes.Black, Xstart, Ystart, Format2)


    End Sub


    ''' <summary>
    ''' Prints one page of the assembly table. RecordStart..RecordEnd are grid row indices, and
    ''' RecordPage is the zero-based page number. Since each page holds 50 records, a row's vertical
    ''' offset is row − 50 * RecordPage.
    ''' </summary>
    Sub SubDrawTabelaAUF(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
                         ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal RecordStart As Integer, _
                         ByVal RecordEnd As Integer, ByVal RecordPage As Integer)

        Dim rbr As Integer
        Dim col As Integer
        Dim row As Integer
        ' Buffer for the grid text, indexed as column 1–19 by row 0–250.
        Dim MyStringArray(20, 250) As String
        Dim TextLine As String = Chr(13)
        Dim Format2 As New StringFormat(StringFormatFlags.LineLimit)
        Dim myFont As Font = New Font("Arial narrow", 8, FontStyle.Regular)
        Dim myFont10 As Font = New Font("Arial narrow", 10, FontStyle.Regular)
        Dim myFont10B As Font = New Font("Arial narrow", 10, FontStyle.Bold)

        Dim Hx As Integer
        Dim Hy As Integer
        Dim HDx As Integer
        Dim HDy As Integer
        Dim Vx As Integer
        Dim Vy As Integer
        Dim MyReplString(20) As String
        Dim proizvod As Integer

        Dim ONu As String
        Dim O1 As String
        Dim O2 As String
        Dim AUF As Integer
        Dim Ax As Integer
        Dim Ay As Integer
        Dim Ostatak As Integer
        Dim OstatakX As Integer
        Dim PixelLine As Integer

        Dim RecordNumber As Integer



        rbr = 0
        col = 1
        ' Copies columns 1 through 19 of every grid row; column 0 is not read. A cell whose Value
        ' is Nothing stays Nothing, and VB's string comparison treats that as equal to "" in the
        ' loop below.
        Do
            rbr = 0
            For row = (0) To FormE5.DataGridView2.RowCount - 1
                MyStringArray(col, row) = FormE5.DataGridView2.Item(col, row).Value
            Next row
            col = col + 1
        Loop While col < 20

        Hx = 0
        Hy = 45
        HDy = 32
        rbr = 0

        Dim oGr As Graphics = e.Graphics

        ONu = ""
        ONu = KarakteristikeSklopovaKojiFormirajuTermickiOmotac(FormIntro.Jezik)
        e.Graphics.DrawString((ONu), myFont10B, Brushes.Black, Xstart, Ystart)

        e.Graphics.DrawString(("num"), Myfont2, Brushes.Black, Xstart + Hx + Hy * 0, Ystart + HDy, Format2)
        rbr = rbr + 1
        ' In the header, ID sits at 0.75 of a slot (33.75 px); in data rows it sits at 0.5 (22.5
        ' px).
        e.Graphics.DrawString(("ID"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr * 0.75, Ystart + HDy, Format2)
        rbr = rbr + 1
        ONu = ModuleJezik.Opis(FormIntro.Jezik)
        e.Graphics.DrawString((ONu), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        ' The description spans slots 2–6, so A starts at slot 7 (315 px). The following slots are
        ' Fx 8, Umax 9, U 10, OK 11, A*U*Fx 12 and share 13, and the bar is at 14.
        rbr = rbr + 5
        e.Graphics.DrawString(("A"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        e.Graphics.DrawString(("[m²]" + TextLine), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + 15, Format2)
        rbr = rbr + 1
        e.Graphics.DrawString(("Fx"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        e.Graphics.DrawString(("[-]" + TextLine), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + 15, Format2)
        rbr = rbr + 1
        e.Graphics.DrawString(("Umax"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        e.Graphics.DrawString(("[W/m²K]" + TextLine), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + 15, Format2)
        rbr = rbr + 1
        e.Graphics.DrawString(("U"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        e.Graphics.DrawString(("[W/m²K]" + TextLine), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + 15, Format2)
        rbr = rbr + 1
        e.Graphics.DrawString(("OK"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        rbr = rbr + 1
        e.Graphics.DrawString(("A*U*Fx"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        e.Graphics.DrawString(("[W/K]" + TextLine), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + 15, Format2)

        rbr = rbr + 1
        ONu = Udeo(FormIntro.Jezik)
        e.Graphics.DrawString((ONu), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy, Format2)
        e.Graphics.DrawString(("[%]" + TextLine), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + 15, Format2)


        ' Data rows begin 72 px below Ystart and are 18 px tall.
        HDy = HDy + 40
        PixelLine = 18


        ONu = ""
        O1 = ""
        O2 = ""

        ' These are the grid column numbers read for each printed slot: 1 ID, 4 description, 5 A,
        ' 6 Fx, 7 Umax, 8 U, 13 OK, 9 A*U*Fx and 12 share in percent. RecordNumber is the 50 rows
        ' per page.
        HDx = 1
        Vx = 4
        Ay = 5
        Ax = 6
        proizvod = 7
        Vy = 8
        Ostatak = 9
        AUF = 12
        OstatakX = 13
        RecordNumber = 50

        ' The loop stops at the first row with an empty ID column. Afterwards, row is either that
        ' row or RecordEnd + 1, and the total line below uses it as its position. For example, on
        ' RecordPage 1, row 53 is drawn 18 * 3 = 54 px into the data area.
        For row = RecordStart To RecordEnd
            If MyStringArray(1, row) = "" Then Exit For
            rbr = 0
            ' Row numbers are printed 1-based.
            e.Graphics.DrawString((row + 1), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            rbr = rbr + 1
            e.Graphics.DrawString((MyStringArray(HDx, row)), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr * 0.5, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            rbr = rbr + 1
            ONu = MyStringArray(Vx, row)
            O1 = ""
            O2 = ""

            ' A description of 43 or more characters is split into characters 1–43, drawn 3 px
            ' higher, and the rest from character 44, drawn 5 px lower, so both fit in one 18-px
            ' row. Shorter text prints on one line, and the cut to 44 characters has no effect on
            ' it.
            If Len(ONu) >= 43 Then
                O1 = Mid(ONu, 1, 43)
                O2 = Mid(ONu, 44, Len(ONu) - 43)
                e.Graphics.DrawString((O1), myFont, Brushes.Black, Xstart + Hx + Hy * rbr * 1, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage) - 3, Format2)
                e.Graphics.DrawString((O2), myFont, Brushes.Black, Xstart + Hx + Hy * rbr * 1, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage) + 5, Format2)

            Else
                ONu = Mid(ONu, 1, 44)
                e.Graphics.DrawString((ONu), myFont, Brushes.Black, Xstart + Hx + Hy * rbr * 1, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)


            End If

            rbr = rbr + 5
            ' The A, U, A*U*Fx and share cells must hold numeric text for CDec, which parses with
            ' the current culture. "0.00" rounds for display, so 12.3456 prints as 12.35.
            e.Graphics.DrawString(Format(CDec(MyStringArray(Ay, row)), "0.00"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)


            rbr = rbr + 1
            e.Graphics.DrawString((MyStringArray(Ax, row)), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            rbr = rbr + 1
            e.Graphics.DrawString((MyStringArray(proizvod, row)), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)
            rbr = rbr + 1
            e.Graphics.DrawString(Format(CDec(MyStringArray(Vy, row)), "0.000"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            rbr = rbr + 1
            ' An empty format string returns the OK cell's text unchanged.
            e.Graphics.DrawString(Format(MyStringArray(OstatakX, row), ""), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            rbr = rbr + 1
            e.Graphics.DrawString(Format(CDec(MyStringArray(Ostatak, row)), "0.00"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)
            rbr = rbr + 1
            e.Graphics.DrawString(Format(CDec(MyStringArray(AUF, row)), "0.00"), Myfont2, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            ' A light gray rule runs from x 100 to 740 along the top of each row; these are
            ' absolute x values, not offset by Xstart.
            oGr.DrawLine(Pens.LightGray, 100, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), 740, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage))

            rbr = rbr + 1
            ' The bar cell in slot 14 is a 70×18 outline. Its orange fill, inset by 1 px and 16 px
            ' high, is 70 * share / 100 wide. A share of 25 gives 17.5 px, which becomes a whole
            ' pixel count, and a share above 100 extends the fill beyond the outline.
            Dim rect As Rectangle = New Rectangle(Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), 70, PixelLine)
            Dim fill As Rectangle = New Rectangle(rect.X + 1, rect.Y + 1, rect.Width * MyStringArray(AUF, row) / 100, (PixelLine - 2))
            oGr.DrawRectangle(Pens.Black, rect)
            oGr.FillRectangle(Brushes.Orange, fill)

        Next row

        'sabirna linija
        If RecordPage = 0 And FormPrint.TabelaAUFbrojSklopova >= 49 Then

        Else

            ' The total line is skipped on the first page when TabelaAUFbrojSklopova is 49 or
            ' more. Otherwise it is drawn on the row position left by the loop, directly below the
            ' last printed record.
            ONu = Ukupno(FormIntro.Jezik)

            oGr.DrawString((ONu), Myfont2, Brushes.Black, Xstart + Hx + Hy * 0, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)
            ' The total envelope area is printed in bold under the A column (slot 7).
            oGr.DrawString(CStr(MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca) + "m²", Myfont2B, Brushes.Black, Xstart + Hx + Hy * 7, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

            ' The LabelAUF text is parsed, formatted to two decimals as a string and converted
            ' back to Decimal on assignment, so 123.456 becomes 123.46.
            Dim proizvodAUF As Decimal = Format(CDec(FormE5.LabelAUF.Text), "0.00")

            ' Slot 12 puts the total under the A*U*Fx column, whether or not a data row was drawn.
            rbr = 12
            oGr.DrawString((CStr(proizvodAUF) + ("W/K")), Myfont2B, Brushes.Black, Xstart + Hx + Hy * rbr, Ystart + HDy + PixelLine * (row - RecordNumber * RecordPage), Format2)

        End If

        ' Only the fonts created here are disposed; Myfont2 and Myfont2B are module fields reused
        ' on every call.
        myFont.Dispose()
        myFont10.Dispose()
        myFont10B.Dispose()

    End Sub

    ''' <summary>
    ''' Prints the solar gain input block: a bold heading, the shading method, and three factor
    ''' lines with the caption at Xstart and the value at x 600. On any error a message box shows
    ''' the error number and the rest is skipped, leaving CurrentY as it was.
    ''' </summary>
    Sub SubDrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenja(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)

        On Error GoTo ErrorSubDrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenja

        Call SubFont()
        Dim Chapter111 As String
        Dim Format2 As New StringFormat(StringFormatFlags.LineLimit)
        Dim i As Integer
        Dim rbr As Decimal = 0.0
        Dim StringArray(9) As String
        Dim StringArrayD(9) As Decimal
        Chapter111 = ""


        Dim HPovrsinaProtokola As Integer = 600


        For i = 0 To 9
            StringArrayD(i) = 0
            StringArray(i) = ""
        Next

        ' The chapter number is prefixed to the heading only when the print option for chapter
        ' numbers is on.
        If FormPrint.PrintChapterNumberBoolean = True Then
            Chapter111 = Chapter
        Else
            Chapter111 = ""
        End If


        ''UlazniPodaci     
        StringArray(1) = UlazniPodaciZaProracunDobitakaOdSuncevogZracenja(FormIntro.Jezik) 'Ulazni podaci za proračun dobitaka pod toplote  (važe za uslove letnje stabilnosti i grejne sezone, U sustini ono sto se uracuje na A*U*FX
        StringArray(2) = FormE5.ComboBoxNacinProracunaZasencenja.Text
        StringArray(3) = FaktorZasencenosti(FormIntro.Jezik)
        StringArray(4) = FaktorUmanjenjaZbogNeupravnogZracenja(FormIntro.Jezik)
        StringArray(5) = FaktorUmanjenjaZbogOpremeZaZastituOdSunca(FormIntro.Jezik)


        e.Graphics.DrawString((Chapter111 & StringArray(1)), New Font(CurrentFont, CurrentFontSize1 + 0, FontStyle.Bold), Brushes.Black, Xstart, Ystart) 'Ulazni podaci za proračun dobitaka pod toplote  (važe za uslove letnje stabilnosti i grejne sezone, U sustini ono sto se uracuje na A*U*FX
        ' The lines are: heading 0, shading method 2, Fs 3, Fw 4, Fc 5.
        rbr = rbr + 2
        e.Graphics.DrawString((StringArray(2)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr)  'Način proračuna zasenjenja 
        rbr = rbr + 1



        e.Graphics.DrawString((StringArray(3)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr)  'Faktor zasenjenosti
        StringArrayD(3) = MDIParent1.PodaciAll.PodaciE3.FactorShade
        ' The factor values use the fixed x of HPovrsinaProtokola, so they line up at 600 px
        ' whatever Xstart is.
        e.Graphics.DrawString(("Fs = " & StringArrayD(3)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, HPovrsinaProtokola, Ystart + CurrentYdistance * rbr)
        rbr = rbr + 1


        e.Graphics.DrawString((StringArray(4)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr)  'Faktor umanjenja zbog neupravnog zracenja
        StringArrayD(4) = MDIParent1.PodaciAll.PodaciE3.FactorNeupravno
        e.Graphics.DrawString(("Fw = " & StringArrayD(4)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, HPovrsinaProtokola, Ystart + CurrentYdistance * rbr)
        rbr = rbr + 1

        e.Graphics.DrawString((StringArray(5)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, Xstart, Ystart + CurrentYdistance * rbr)  'Faktor umanjenja zbog opreme za zaštitu od sunca
        StringArrayD(5) = MDIParent1.PodaciAll.PodaciE3.FactorZastite
        e.Graphics.DrawString(("Fc = " & StringArrayD(5)), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, HPovrsinaProtokola, Ystart + CurrentYdistance * rbr)

        ' CurrentY is the y of the Fc line itself, not the space below it. With style 1's 20-px
        ' step that is Ystart + 100, so a caller must add its own spacing.
        CurrentY = Ystart + CurrentYdistance * rbr

        Exit Sub

ErrorSubDrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenja:
        MsgBox("ErrorSubDrawKomoraUlazniPodaciZaProracunDobitakaOdSuncevogZracenja   " & Err.Number)

    End Sub

    ''' <summary>
    ''' Prints only the heat gain heading, with the optional chapter prefix. Because rbr stays 0,
    ''' CurrentY is set to Ystart, the heading's own line. Errors are reported by message box with
    ''' their number.
    ''' </summary>
    Sub SubDrawKomoraUlazniPodaciZaProracunDobitakaToplote(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal Chapter As String, ByVal varijanta As Integer)

        On Error GoTo ErrorSubDrawKomoraUlazniPodaciZaProracunDobitakaToplote

        Call SubFont()
        Dim Chapter111 As String
        Dim Format2 As New StringFormat(StringFormatFlags.LineLimit)

        Dim rbr As Decimal = 0.0
        Dim StringArray1 As String = ""
        Chapter111 = ""

        If FormPrint.PrintChapterNumberBoolean = True Then
            Chapter111 = Chapter
        Else
            Chapter111 = ""
        End If

        StringArray1 = UlazniPodaciZaProracunDobitakaToplote(FormIntro.Jezik)
        e.Graphics.DrawString((Chapter111 & StringArray1), New Font(CurrentFont, CurrentFontSize1 + 0, FontStyle.Bold), Brushes.Black, Xstart, Ystart) 'Ulazni podaci za proračun dobitaka pod toplote  (važe za uslove letnje stabilnosti i grejne sezone, U sustini ono sto se uracuje na A*U*FX
        CurrentY = Ystart + CurrentYdistance * rbr

        Exit Sub

ErrorSubDrawKomoraUlazniPodaciZaProracunDobitakaToplote:
        MsgBox("ErrorSubDrawKomoraUlazniPodaciZaProracunDobitakaToplote   " & Err.Number)

    End Sub


End Module
