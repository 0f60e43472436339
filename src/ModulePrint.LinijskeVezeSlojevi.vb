' Draws two kinds of report content inside a PrintPage handler. One routine lays out a page of
' linear thermal-bridge entries from FormLV.DataGridView1, giving each entry a 100-unit band with
' its IDs, EN case picture, up to two bridge images and the length/ψ values picked by
' OpcijaDuzine. It ends the page with their sum. The other routine draws the layer table from
' FormS1's grids, with columns and row spacing set by FormPrint.PrintStyle. The bridge routine
' shares paging state with FormPrint: on meeting an empty ID it clears HasMorePages and sets
' KrajPrintLinijskeVezeBoolean, and later calls return at once while that flag stays set.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports EvdaRen.JezikNamespace
Imports System.Drawing.Imaging

Partial Module ModulePrint

    ' Caption font of the thermal-bridge pictures.
    Dim Myfont3 As Font = New Font("Arial narrow", 7, FontStyle.Regular)

    ''' <summary>
    ''' Draws one page of the linear thermal bridge list from FormLV's grid: entries OdBroja to
    ''' OdBroja + KolikoBrojeva, each in its own band, then the sum of this page's ψ products.
    ''' Myfont2 and Myfont3 are the module's fonts, set where they are declared.
    ''' </summary>
    Public Sub SubDrawTabelaLinijskeVeze(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal OpcijaDuzine As Integer, ByVal OdBroja As Integer, ByVal KolikoBrojeva As Integer)

        Dim Ydodatak1 As Integer ' start  Ydodatak1
        Dim l As Integer
        Dim Path As String
        Dim PathSlike As String
        Dim Format1 As System.Drawing.StringFormat
        Dim FontN As Drawing.Font
        Dim FontB As Drawing.Font
        Dim g As Graphics
        Dim i, j, k As Integer
        Dim Psi As String
        Dim LienOporiiOI As String
        Dim Lr_Lr2D_E_PsiE As String
        Dim l_PsiUkupno As String
        Dim CrLf As String
        Dim num As Integer
        ' Only the first index 1 to 16 is used, one per grid column; the second index is the entry
        ' number 1 to 50, and index 0 is never filled.
        Dim Par(20, 50) As String
        Dim sb(20) As String
        Dim x, xx, y As Integer
        Dim ImageENslike As Image
        Dim laststep As Integer
        Dim Size As Integer
        Dim PsiUkupno As Decimal

        ' Once an earlier page has reached the end of the list, further calls draw nothing until
        ' the flag is cleared.
        Dim sadauprint As Boolean = FormPrint.KrajPrintLinijskeVezeBoolean
        If sadauprint = True Then Exit Sub

        CrLf = vbCr

        Format1 = New System.Drawing.StringFormat(StringFormatFlags.LineLimit)

        FontN = New Drawing.Font("Arial narrow", 10, FontStyle.Regular)
        FontB = New Drawing.Font("Arial narrow", 10, FontStyle.Bold)

        'PREP ARRAY****************************************************************************************
        For k = 1 To 50
            ' Entry k comes from grid row k - 1, so entry 1 is row 0; all 50 rows are read
            ' whatever OdBroja is.
            j = k - 1
            ' Each cell Value becomes a String; an empty cell stays Nothing, which VB's string
            ' comparison treats as equal to "" in the end-of-list test below.
            Par(1, k) = FormLV.DataGridView1.Item("ColumnID", j).Value 'LV TAB
            Par(2, k) = FormLV.DataGridView1.Item("ColumnENcase", j).Value
            Par(3, k) = FormLV.DataGridView1.Item("ColumnImage1", j).Value
            Par(4, k) = FormLV.DataGridView1.Item("ColumnImage2", j).Value
            Par(5, k) = FormLV.DataGridView1.Item("ColumnIDsklop1", j).Value
            Par(6, k) = FormLV.DataGridView1.Item("ColumnIDsklop2", j).Value
            Par(7, k) = FormLV.DataGridView1.Item("ColumnLi", j).Value
            Par(8, k) = FormLV.DataGridView1.Item("ColumnLe", j).Value
            Par(9, k) = FormLV.DataGridView1.Item("ColumnLoi", j).Value
            Par(10, k) = FormLV.DataGridView1.Item("ColumnPsiI", j).Value
            Par(11, k) = FormLV.DataGridView1.Item("ColumnPsiE", j).Value
            Par(12, k) = FormLV.DataGridView1.Item("ColumnPsiOI", j).Value
            Par(13, k) = FormLV.DataGridView1.Item("ColumnL2D", j).Value
            Par(14, k) = FormLV.DataGridView1.Item("ColumnLe_PsiE", j).Value
            Par(15, k) = FormLV.DataGridView1.Item("ColumnLoi_PsiOI", j).Value
            Par(16, k) = FormLV.DataGridView1.Item("ColumnLi_psiI", j).Value
        Next
        'END PREP ARRAY****************************************************************************************
        Ydodatak1 = 0
        ' x is the column step, xx the line step inside a band and y the top offset (42 after the
        ' title step); Ydodatak1 stays 0, so it never shifts anything.
        x = 45
        y = 32
        l = 0
        xx = 15
        g = e.Graphics

        Dim PregledLinijskeVezazaSlojeve As String = ""
        PregledLinijskeVezazaSlojeve = JezikNamespace.ModuleJezik.PregledLinijskihVeza(FormIntro.Jezik)
        e.Graphics.DrawString(PregledLinijskeVezazaSlojeve + CrLf, FontB, Brushes.Black, Xstart, Ystart)
        y = y + 10

        ' Height of one entry band; entry n on the page (laststep = n) starts 100 * (n - 1) below
        ' the first.
        Dim dodatakY As Integer = 100
        PathSlike = ""
        LienOporiiOI = ""
        Psi = ""
        Lr_Lr2D_E_PsiE = ""
        l_PsiUkupno = ""

        laststep = 0
        ' Image file names in the grid are resolved against either the data file's folder or a
        ' stored path.
        If MDIParent1.PodaciAll.PodaciL1.UseFileFolderBoolean = True Then
            Path = MDIParent1.FilePath
        Else
            Path = MDIParent1.PodaciAll.PodaciL1.Putanja
        End If

        ' The range is inclusive, so KolikoBrojeva = 3 draws up to four entries, e.g. 5, 6, 7 and
        ' 8.
        For num = OdBroja To OdBroja + KolikoBrojeva
            laststep = laststep + 1
            ' An empty ID marks the end of the list: this is the last page, and the page flags in
            ' FormPrint are reset for the next print run.
            If Par(1, num) = "" Then
                e.HasMorePages = False
                FormPrint.KrajPrintLinijskeVezeBoolean = True
                FormPrint.LinijskeVezeStrana(1) = False
                FormPrint.LinijskeVezeStrana(2) = False
                FormPrint.LinijskeVezeStrana(3) = False
                Exit For
            End If

            l = 0
            ' Line positions follow Ystart + y + xx * line + band offset; e.g. the third line (xx
            ' * 2 = 30) of the second entry sits at Ystart + 42 + 30 + 100 = Ystart + 172.
            e.Graphics.DrawString("num = " & num & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l, Ystart + y + xx * 0 + dodatakY * (laststep - 1), Format1)
            e.Graphics.DrawString("ID = " & Par(1, num) & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l, Ystart + y + xx * 1 + dodatakY * (laststep - 1), Format1)
            e.Graphics.DrawString(ModuleJezik.Sklop(FormIntro.Jezik) & " 1 = " & Par(5, num) & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l, Ystart + y + xx * 2 + dodatakY * (laststep - 1), Format1)
            e.Graphics.DrawString(ModuleJezik.Sklop(FormIntro.Jezik) & " 2 = " & Par(6, num) & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l, Ystart + y + xx * 3 + dodatakY * (laststep - 1), Format1)
            l = l + 1

            ' l steps the column across the band: this text at l = 1 (45), the EN picture at l = 2
            ' (90), image 1 at l = 5 (225), image 2 at l = 9 (405) and the values at l = 13 (585).
            e.Graphics.DrawString(Par(2, num), Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l, Ystart + y + dodatakY * (laststep - 1), Format1)
            ImageENslike = CType(FormLV.FunLoadENslike(Par(2, num)), Image)
            l = l + 1
            SubDrawEnImage(sender, e, ImageENslike, Xstart + Ydodatak1 + x * l * 1, Ystart + y + dodatakY * (laststep - 1) + 10, 80, 80)

            l = l + 3
            ' The file name is appended with no separator, so Path must already end with one; an
            ' empty name skips both the picture and its caption.
            PathSlike = Path + Par(3, num)
            If Par(3, num) <> "" Then
                SubDrawLinijskeVezeImage(sender, e, PathSlike, Xstart + Ydodatak1 + x * l * 1, Ystart + y + dodatakY * (laststep - 1) + 10, 80, 80)
                ' The caption is drawn at the band top and the 80 x 80 picture 10 units lower, so
                ' the two do not overlap.
                e.Graphics.DrawString(Par(3, num) & CrLf, Myfont3, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + dodatakY * (laststep - 1), Format1)
            End If

            l = l + 4
            PathSlike = Path + Par(4, num)
            If Par(4, num) <> "" Then
                SubDrawLinijskeVezeImage(sender, e, PathSlike, Xstart + Ydodatak1 + x * l * 1, Ystart + y + dodatakY * (laststep - 1) + 10, 80, 80)
                e.Graphics.DrawString(Par(4, num) & CrLf, Myfont3, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + dodatakY * (laststep - 1), Format1)
            End If

            l = l + 4

            ' 0 shows the external set (columns Le, PsiE, Le_PsiE), 1 the oi set and 2 the
            ' internal set; any other value leaves the three texts and the sum label empty and
            ' adds nothing.
            Select Case OpcijaDuzine
                Case 0
                    LienOporiiOI = "l,e = " & Par(8, num) & " [m]"
                    Psi = "ψ,e = " & Par(11, num) & " [W/mK]"
                    Lr_Lr2D_E_PsiE = "l,e * ψ,e = " & Par(14, num) & " [W/K]"
                    ' The cell text follows the culture's decimal separator, which
                    ' SubConvertStringToDecimal reads either way; an empty cell gives 0.
                    SubConvertStringToDecimal(Par(14, num))
                    ' ReturnDecimal is read straight after the conversion call, so nothing that
                    ' changes it may run between the two lines.
                    PsiUkupno = PsiUkupno + ReturnDecimal
                    l_PsiUkupno = "Σ(l,e * ψ,e) = "
                Case 1
                    LienOporiiOI = "l,oi = " & Par(9, num) & " [m]"
                    Psi = "ψ,oi = " & Par(12, num) & " [W/mK]"
                    Lr_Lr2D_E_PsiE = "l,oi * ψ,oi = " & Par(15, num) & " [W/K]"
                    SubConvertStringToDecimal(Par(15, num))
                    PsiUkupno = PsiUkupno + ReturnDecimal
                    l_PsiUkupno = "Σ(l,oi * ψ,oi) = "
                Case 2
                    LienOporiiOI = "l,i = " & Par(7, num) & " [m]"
                    Psi = "ψ,i = " & Par(10, num) & " [W/mK]"
                    Lr_Lr2D_E_PsiE = "l,i * ψ,i = " & Par(16, num) & " [W/K]"
                    SubConvertStringToDecimal(Par(16, num))
                    PsiUkupno = PsiUkupno + ReturnDecimal
                    l_PsiUkupno = "Σ(l,i * ψ,i) = "
            End Select

            e.Graphics.DrawString(LienOporiiOI & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + xx * 0 + dodatakY * (laststep - 1), Format1)
            e.Graphics.DrawString(Psi & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + xx * 1 + dodatakY * (laststep - 1), Format1)
            e.Graphics.DrawString("L2D = " & Par(13, num) & " [W/mK]" & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + xx * 2 + dodatakY * (laststep - 1), Format1)
            e.Graphics.DrawString(Lr_Lr2D_E_PsiE & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + xx * 3 + dodatakY * (laststep - 1), Format1)

        Next

        ' The sum goes one band below the last one used; if the loop stopped at an empty ID, that
        ' ID's band was counted too and stays blank above the sum.
        laststep = laststep + 1
        ' The x position reuses l from the last drawn entry (13, i.e. 585); if the very first
        ' entry is empty, l is 0 and only "0 W/K" is printed at the left edge.
        e.Graphics.DrawString(l_PsiUkupno & PsiUkupno & " W/K" & CrLf, Myfont2, Brushes.Black, Xstart + Ydodatak1 + x * l * 1, Ystart + y + xx * 0 + dodatakY * (laststep - 1), Format1)
        Format1.Dispose()
        FontN.Dispose()
        FontB.Dispose()

    End Sub


    ''' <summary>
    ''' Draws the layer table of FormS1: a grey rule, a header row of symbols, a row of units, then
    ''' one row per layer up to 14, each followed by a light separator line.
    ''' </summary>
    Public Sub SubDrawTabela1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)

        Dim Yvar As Integer 'linespacing
        Dim Ydodatak As Integer
        Dim Ydodatak1 As Integer
        Dim Xres As Integer
        Dim DuzinaOpisa As Integer
        Dim Dx As Integer

        Dim Format1 As System.Drawing.StringFormat
        Dim g As Graphics

        Dim i, j As Integer 'counters
        Dim RowMax As Integer 'datagrid properties
        Dim Idsloj As Integer
        Dim Par(20, 20) As Decimal

        Dim Naziv As String
        Dim num3 As String
        Dim CrLf As String
        Dim Par2(20) As String
        Dim NumSlojMeriladjust As Integer
        Dim Kolonaadjust As Integer
        Dim DataGridInput As Object

        CrLf = vbCr

        Format1 = New System.Drawing.StringFormat(StringFormatFlags.LineLimit)

        Naziv = ""
        DataGridInput = FormS1.DataGridView1
        Idsloj = 7
        Ydodatak1 = 32

        g = e.Graphics
        ' SubFont supplies CurrentFont, CurrentFontSize1 and CurrentYdistance; the unit row uses a
        ' font one point smaller.
        Call SubFont()
        Dim FontR As New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular)
        Dim FontM As New Font(CurrentFont, CurrentFontSize1 - 1, FontStyle.Regular)
        Dim Yvar2 As Integer = CurrentYdistance
        ' PrintStyle fixes the grid source, column count, spacing and widths; a value outside 0 to
        ' 2 keeps DataGridView1, seven columns and CurrentYdistance spacing, but with a zero
        ' column step so all value columns fall on Xstart.
        Select Case FormPrint.PrintStyle

            Case 0
                DuzinaOpisa = 45
                Kolonaadjust = 1
                Ydodatak = 44
                DataGridInput = FormS1.DataGridView1
                Idsloj = 7
                NumSlojMeriladjust = 0
                Yvar2 = 17    ' CurrentYdistance
                Dx = 150
                Xres = 520
                Ydodatak1 = 30

            Case 1
                DuzinaOpisa = 50
                Kolonaadjust = 0
                ' Style 1 ignores the caller's Xstart and always starts the table at 100.
                Xstart = 100
                Ydodatak = 80
                DataGridInput = FormS1.DataGridView1
                Idsloj = 7
                NumSlojMeriladjust = 0
                Yvar2 = 20
                Dx = 190
                Xres = 800
                Ydodatak1 = 40


            Case 2
                DuzinaOpisa = 26
                Kolonaadjust = 0
                Ydodatak = 60
                ' Style 2 reads the second grid, adds an eighth column (R) and shifts the row
                ' numbers down by 2.
                DataGridInput = FormS1.DataGridView2
                Idsloj = 8
                NumSlojMeriladjust = 2
                Yvar2 = 24
                Dx = 190
                Xres = 800
                Ydodatak1 = 40
        End Select

        ' Column 3 is the description text and is kept as a string; every other column goes
        ' through Val into a Decimal, so non-numeric text becomes 0.
        For j = 1 To Idsloj
            For i = 0 To 13
                If j = 3 Then
                    Par2(i) = DataGridInput.Item(j, i).Value
                Else
                    Par(j, i) = Val(DataGridInput.Item(j, i).Value)
                End If
            Next
        Next

        ' Rules are drawn at absolute x from 100 to Xres, independent of Xstart.
        g.DrawLine(Pens.LightGray, 100, Ystart + Ydodatak1 - 1, Xres, Ystart + Ydodatak1 - 1)
        If FormPrint.PrintStyle = 2 Then
            Naziv = JezikNamespace.ModuleJezik.Sloj(FormIntro.Jezik)
        Else
            Naziv = "n."
        End If

        e.Graphics.DrawString(Naziv, FontR, Brushes.Black, Xstart + Ydodatak * 0, Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("d" & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * 0.5, Ystart + Ydodatak1, Format1)
        Naziv = JezikNamespace.ModuleJezik.Opis(FormIntro.Jezik)
        ' The description column sits at the absolute position Dx rather than at an offset from
        ' Xstart.
        e.Graphics.DrawString(Naziv & CrLf, FontR, Brushes.Black, Dx, Ystart + Ydodatak1, Format1)

        ' Value columns sit at Xstart + Ydodatak * (5..9 + Kolonaadjust); in style 1 that puts ρ
        ' at 100 + 80 * 5 = 500, c at 580, λ at 660 and μ at 740.
        e.Graphics.DrawString("ρ" & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * (5 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("c" & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * (6 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("λ" & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * (7 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("μ" & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * (8 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        If FormPrint.PrintStyle = 2 Then
            e.Graphics.DrawString("R" & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * (9 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        End If


        Select Case FormPrint.PrintStyle
            Case 0
                Ydodatak1 = Ydodatak1 + 15
            Case 1
                Ydodatak1 = Ydodatak1 + 17
            Case 2
                Ydodatak1 = Ydodatak1 + 17
        End Select

        e.Graphics.DrawString("[cm]" & CrLf, FontM, Brushes.Black, Xstart + Ydodatak * 0.5, Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("[kg/m³]" & CrLf, FontM, Brushes.Black, Xstart + Ydodatak * (5 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("[J/kgK]" & CrLf, FontM, Brushes.Black, Xstart + Ydodatak * (6 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("[W/mK]" & CrLf, FontM, Brushes.Black, Xstart + Ydodatak * (7 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        e.Graphics.DrawString("[-]" & CrLf, FontM, Brushes.Black, Xstart + Ydodatak * (8 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        If FormPrint.PrintStyle = 2 Then
            e.Graphics.DrawString("[m2K/W]" & CrLf, FontM, Brushes.Black, Xstart + Ydodatak * (9 + Kolonaadjust), Ystart + Ydodatak1, Format1)
        End If

        Select Case FormPrint.PrintStyle
            Case 0
                Ydodatak1 = Ydodatak1 + 15
            Case 1
                Ydodatak1 = Ydodatak1 + 20
            Case 2
                Ydodatak1 = Ydodatak1 + 20
        End Select


        ' Styles 0 and 1 stop at the first layer whose thickness is zero, style 2 at the first
        ' empty description; any other style draws all 14 rows.
        For i = 0 To 13
            Select Case FormPrint.PrintStyle
                Case 0
                    If Val(Par(2, i)) = 0.0 Then Exit For
                Case 1
                    If Val(Par(2, i)) = 0.0 Then Exit For
                Case 2
                    If Par2(i) = "" Then Exit For
            End Select

            ' Only style 2 reaches here with a zero thickness; such a row keeps its description
            ' but shows no number or thickness.
            If Val(Par(2, i)) = 0.0 Then
                Naziv = ""
                num3 = ""
            Else
                Naziv = Par(2, i)
                ' In style 2 the first two grid rows get 0 and -1, and grid row 2 is numbered 1.
                num3 = (i + 1 - NumSlojMeriladjust)
            End If

            e.Graphics.DrawString(num3 & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * 0, Ystart + Ydodatak1 + Yvar2 * i, Format1)
            e.Graphics.DrawString(Naziv & CrLf, FontR, Brushes.Black, Xstart + Ydodatak * 0.5, Ystart + Ydodatak1 + Yvar2 * i, Format1)
            ' Descriptions are cut to DuzinaOpisa characters (45, 50 or 26) to fit between Dx and
            ' the value columns.
            e.Graphics.DrawString(Mid(Par2(i), 1, DuzinaOpisa) & CrLf, FontR, Brushes.Black, Dx, Ystart + Ydodatak1 + Yvar2 * i, Format1)

            ' A zero value prints as a blank cell, not "0.0"; ρ, c and μ get one decimal, while λ
            ' and R get three.
            If Val(Par(4, i)) = 0.0 Then
                Naziv = ""
            Else
                Naziv = Format(Par(4, i), "0.0")
            End If
            e.Graphics.DrawString(Naziv, FontR, Brushes.Black, Xstart + Ydodatak * (5 + Kolonaadjust), Ystart + Ydodatak1 + Yvar2 * i, Format1)

            If Val(Par(5, i)) = 0.0 Then
                Naziv = ""
            Else
                Naziv = Format(Par(5, i), "0.0")
            End If
            e.Graphics.DrawString(Naziv, FontR, Brushes.Black, Xstart + Ydodatak * (6 + Kolonaadjust), Ystart + Ydodatak1 + Yvar2 * i, Format1)

            If Val(Par(6, i)) = 0.0 Then
                Naziv = ""
            Else
                Naziv = Format(Par(6, i), "0.000")
            End If
            e.Graphics.DrawString(Naziv, FontR, Brushes.Black, Xstart + Ydodatak * (7 + Kolonaadjust), Ystart + Ydodatak1 + Yvar2 * i, Format1)

            If Val(Par(7, i)) = 0.0 Then
                Naziv = ""
            Else
                Naziv = Format(Par(7, i), "0.0")
            End If
            e.Graphics.DrawString(Naziv, FontR, Brushes.Black, Xstart + Ydodatak * (8 + Kolonaadjust), Ystart + Ydodatak1 + Yvar2 * i, Format1)

            If FormPrint.PrintStyle = 2 Then
                If Val(Par(8, i)) = 0.0 Then
                    Naziv = ""
                Else
                    Naziv = Format(Par(8, i), "0.000")
                End If
                e.Graphics.DrawString(Naziv, FontR, Brushes.Black, Xstart + Ydodatak * (9 + Kolonaadjust), Ystart + Ydodatak1 + Yvar2 * i, Format1)
            End If


            ' Each separator is drawn 1 unit above its own row, so it also closes off the row
            ' above it.
            g.DrawLine(Pens.LightGray, 100, Ystart + Ydodatak1 + Yvar2 * i - 1, Xres, Ystart + Ydodatak1 + Yvar2 * i - 1)
        Next
        FontR.Dispose()
        FontM.Dispose()

    End Sub

End Module
