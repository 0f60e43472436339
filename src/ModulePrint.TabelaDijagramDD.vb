' Prints a building's monthly energy balance on a print page as a table and as a bar chart.
' SubDrawTabelaDD copies FormE5.DataGridDD into a string array, rescales its energy rows and draws
' titles, Roman month headers, cells, grid lines and colour swatches. SubDrawChartDD draws a bar
' chart from FormPicDD's monthly arrays, with labels taken from the same grid. Both routines draw
' onto e.Graphics relative to the caller's Xstart/Ystart origin and keep no state between calls.
' The table's swatches use the same brushes as the chart's bars.
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

#Region "   -> 18DD. KV Help module dizajn zgrade SaveTable(SaveDocument) (Module Print)"

    ''' <summary>
    ''' Lays out one label column 3.5 units wide followed by twelve month columns one unit wide,
    ''' with each unit Hwidth (45) pixels.
    ''' </summary>
    Sub SubDrawTabelaDD(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)

        Dim TextDaty As String = Chr(13)

        Dim myStringFormat As New StringFormat(StringFormatFlags.LineLimit)
        ' SubFont runs before CurrentFont is used to build NaslovFont and TabFont below.
        SubFont()

        Dim GglFontSize As Integer = 10
        Dim NaslovFontSize As Integer = 11

        Dim TabFontSize As Integer = 8


        Dim PRZero As Integer
        Dim PhHeight As Integer
        Dim PpHeight As Integer
        Dim PvHeight As Integer
        Dim QsolHeight As Integer
        Dim ShiftRed As Integer
        Dim BrushRect As Integer


        Dim Multiply30 As Integer


        Dim Naslov(2) As String
        Dim chglava(3) As String

        ' The chapter prefix is the chapter number plus three, so Poglavlje = 2 gives "5.    " and
        ' "5.1   ".
        If FormPrint.PrintChapterNumberBoolean = True Then
            chglava(1) = CStr(FormPrint.Poglavlje + 3) & ".    "
            chglava(2) = CStr(FormPrint.Poglavlje + 3) & ".1   "
        Else
            chglava(1) = ""
            chglava(2) = ""
        End If

        ' Style 0 omits the chapter heading (Naslov(1) stays empty and is never drawn) and prints
        ' the second title in capitals.
        If FormPrint.PrintStyle = 0 Then

            GglFontSize = 10
            NaslovFontSize = 10
            TabFontSize = 8

            Naslov(1) = ""
            Naslov(2) = EnergetskiBilansPoMesecimaVELIKAslova(FormIntro.Jezik)

        Else

            GglFontSize = 10
            NaslovFontSize = 11
            TabFontSize = 8

            Naslov(1) = chglava(1) & EnergetskePotrebeZgradeVELIKAslova(FormIntro.Jezik)
            Naslov(2) = chglava(2) & EnergetskiBilansPoMesecima(FormIntro.Jezik)

        End If






        Dim NaslovFont As New Font(CurrentFont, NaslovFontSize, FontStyle.Bold)
        Dim TabFont As New Font(CurrentFont, TabFontSize, FontStyle.Regular)

        Dim myarray(20, 250) As String
        Dim arrayLegend(20) As String
        Dim g As Graphics = e.Graphics

        Dim Faktor As Integer = 1
        Dim JedinKW As String = ""

        ' The whole table switches to MWh when column 1 of row 4 reaches 10000, so every scaled
        ' cell shares one unit; 9999 stays in kWh.
        If Val(FormE5.DataGridDD.Item(1, 4).Value) >= 10000 Then
            Faktor = 1000
            JedinKW = "MWh"
        Else
            Faktor = 1
            JedinKW = "kWh"
        End If

        Dim SumaString As String = ""
        Dim StringPre As String = ""
        Dim StringPosle As String = ""

        ' Copies columns 0 to 12 for every grid row, but only rows 0 to 15 are drawn later.
        For Kolona As Integer = 0 To 12

            For Vrsta As Integer = 0 To FormE5.DataGridDD.RowCount - 1

                myarray(Kolona, Vrsta) = ""

                If Kolona > 0 Then

                    ' Rows 4 to 12, excluding row 11, hold numbers that are divided by Faktor and
                    ' formatted to two decimals; every other row is copied as text.
                    If Vrsta > 3 And Vrsta < 13 And Vrsta <> 11 Then
                        myarray(Kolona, Vrsta) = Format((Val(FormE5.DataGridDD.Item(Kolona, Vrsta).Value) / Faktor), "0.00").ToString

                    Else
                        myarray(Kolona, Vrsta) = CStr(FormE5.DataGridDD.Item(Kolona, Vrsta).Value)
                    End If

                Else
                    ' For the label column of the scaled rows, the text after the last "=" is
                    ' treated as a number and replaced by its rescaled value plus the unit.
                    If Vrsta > 3 And Vrsta < 13 And Vrsta <> 11 Then
                        SumaString = CStr(FormE5.DataGridDD.Item(Kolona, Vrsta).Value)

                        ' The scan keeps the last "=" found, and the length passed to Mid drops
                        ' the final character. For "A=12340X", StringPre is "A=" and StringPosle
                        ' is "12340". If a label has no "=", both strings keep their values from
                        ' the previous row.
                        For TextPos As Integer = 1 To Len(SumaString)
                            If Mid(SumaString, TextPos, 1) = "=" Then
                                StringPre = Mid(SumaString, 1, TextPos)
                                StringPosle = Mid(SumaString, TextPos + 1, Len(SumaString) - (TextPos + 1))
                            End If
                        Next

                        ' Continuing the example with Faktor 1000, the cell becomes "A=12.34 MWh".
                        myarray(Kolona, Vrsta) = StringPre & Format((Val(StringPosle) / Faktor), "0.00") & " " & JedinKW

                    Else
                        myarray(Kolona, Vrsta) = CStr(FormE5.DataGridDD.Item(Kolona, Vrsta).Value)
                    End If

                End If
            Next
        Next Kolona

        Dim Modul As Integer = 0
        ' Hwidth is the pixel width of one column unit, and Vshift is the vertical offset of the
        ' second title below Ystart.
        Dim Hwidth As Integer = 45
        Dim Vshift As Integer = 32


        ' void is the running horizontal position in column units; it is multiplied by Hwidth for
        ' each X and reset to 0 at the start of every row.
        Dim void As Decimal = 0

        Dim MesecRimski(12) As String
        MesecRimski(1) = "I"
        MesecRimski(2) = "II"
        MesecRimski(3) = "III"
        MesecRimski(4) = "IV"
        MesecRimski(5) = "V"
        MesecRimski(6) = "VI"
        MesecRimski(7) = "VII"
        MesecRimski(8) = "VIII"
        MesecRimski(9) = "IX"
        MesecRimski(10) = "X"
        MesecRimski(11) = "XI"
        MesecRimski(12) = "XII"

        ' Style 0 uses 18-pixel rows, and the other style uses 20-pixel rows and also prints the
        ' chapter title at Ystart.
        If FormPrint.PrintStyle = 0 Then

            BrushRect = 18
            Multiply30 = 2

            PRZero = 60
            ' Zas sam morao ovako da uradim zato sto mi ne slaze poravnanje kada je mala slova
            ' g, p, q, g, y, u slucaju da naslov ima takve recipe.

        Else
            BrushRect = 20
            e.Graphics.DrawString(Naslov(1), NaslovFont, Brushes.Black, Xstart, Ystart)
            Multiply30 = 2
            PRZero = 60
        End If

        ' The month headers sit BrushRect * Multiply30 below the second title, for example 32 + 20
        ' * 2 = 72 pixels below Ystart in the non-zero style.
        e.Graphics.DrawString(Naslov(2), NaslovFont, Brushes.Black, Xstart, Ystart + Vshift)
        void = void + 3.5

        ' void starts at 3.5, so the first Roman numeral lines up with the first month column,
        ' just after the label column.
        For Zaglavlje As Integer = 1 To 12
            e.Graphics.DrawString(MesecRimski(Zaglavlje), TabFont, Brushes.Black, Convert.ToSingle((Xstart + Modul) + (Hwidth * void)), Ystart + Vshift + (BrushRect * Multiply30))
            void = void + 1
        Next

        void = 0
        ' Data rows begin 60 pixels further down, so row n is drawn at Ystart + 92 + BrushRect *
        ' n.
        Vshift = Vshift + PRZero

        For Vrsta As Integer = 0 To 15

            For Kolona As Integer = 0 To 12

                e.Graphics.DrawString(myarray(Kolona, Vrsta), TabFont, Brushes.Black, Convert.ToSingle((Xstart + Modul) + (Hwidth * void)), Ystart + Vshift + (BrushRect * Vrsta), myStringFormat)

                ' After column 0, the position advances 3.5 units; after each month column, it
                ' advances one unit.
                If Kolona = 0 Then
                    void = void + 3.5
                Else
                    void = void + 1
                End If

            Next
            void = 0
        Next Vrsta

        ' The 14 separator lines run between fixed page X positions 100 and 800, not relative to
        ' Xstart, and sit at the tops of rows 0 to 13.
        For Kvadrat As Integer = 0 To 13
            g.DrawLine(Pens.LightGray, (100), Ystart + Vshift + (BrushRect * Kvadrat), 800, Ystart + Vshift + (BrushRect * Kvadrat))
        Next Kvadrat

        Dim uBojuj(15) As Brush

        uBojuj(4) = Brushes.Cyan
        uBojuj(5) = Brushes.Violet
        uBojuj(6) = Brushes.Blue
        uBojuj(7) = Brushes.Yellow
        uBojuj(8) = Brushes.Orange
        uBojuj(9) = Brushes.Pink
        uBojuj(10) = Brushes.White
        uBojuj(11) = Brushes.White
        uBojuj(12) = Brushes.Red

        ' A 40 by 12 pixel colour swatch is drawn just left of Xstart for rows 4 to 12; rows 10
        ' and 11 get white.
        For Bojenje As Integer = 4 To 12
            g.FillRectangle(uBojuj(Bojenje), (Xstart - 40), Ystart + Vshift + (BrushRect * Bojenje), 40, 12)
        Next ' PRINTANJE TABLICE

        NaslovFont.Dispose()
        TabFont.Dispose()

    End Sub 'SubDrawTabelaDD()
#End Region 'SubDrawTabelaDD()


#Region "   -> 18DD. KV Help module dizajn zgrade GenerisiDijagramDD (Module Print)"
    ''' <summary>
    ''' Draws two bar groups for each month, spaced Hwidth (54) pixels apart: a loss group first and
    ''' then a gain and need group, with bar heights scaled by rZero.
    ''' </summary>
    Sub SubDrawChartDD(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer)

        ' Nothing is drawn unless Qtv(1) is positive, which also keeps the division for rZero from
        ' dividing by zero.
        If FormPicDD.Qtv(1) <= 0 Then
        Else

            Dim g As Graphics = e.Graphics
            Dim Akumulacija As Integer = 1
            Dim PoPostu As Decimal = FormPicDD.PictureBoxDD.Height - 50
            ' rZero converts values to pixels, scaled so that Qtv(1) fills the picture box height
            ' minus 50. For example, a height of 350 with Qtv(1) = 6000 gives 0.05, so a value of
            ' 4000 becomes a 200-pixel bar.
            Dim rZero As Decimal = PoPostu / FormPicDD.Qtv(1)
            Dim CSTE As Decimal = FormPicDD.ScaleTeDraw * 1
            Dim CSHD As Decimal = FormPicDD.ScaleHddDraw * 1
            Dim Hwidth As Integer = 54
            Dim SirinaStuba As Integer = 4
            Dim r(12) As Rectangle
            Dim myStringFormat As New StringFormat

            Dim RecString As String
            Dim relY As Decimal
            Dim Labela As Integer
            Dim YRecTa1 As Decimal
            Dim YRecPC1 As Decimal

            ' Akumulacija is 2 for the first group and 3 for the second, and it shifts each
            ' group's X offset within a month slot.
            Akumulacija = Akumulacija + 1

            For i As Integer = 1 To 12

                If FormPicDD.DrawQtvBoolean = True Then

                    ' The total-loss bar sits 6 pixels into the month slot and is 16 pixels wide;
                    ' the narrower transmission and ventilation bars drawn next overlap it.
                    r(i).X = Xstart + (i * Hwidth) + ((SirinaStuba - 1) * Akumulacija)
                    r(i).Width = SirinaStuba * 4

                    relY = FormPicDD.Qtv(i) * rZero

                    r(i).Height = relY
                    r(i).Y = Ystart - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Blue, r(i))

                    myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical

                    RecString = FormE5.DataGridDD.Item(i, FormE5.DDredGubiciUkupni).Value

                    If Val(RecString) <> 0 Then _
                    g.DrawString(RecString, FormPicDD.LabelNumbers.Font, Brushes.Blue, (r(i).X - 14), YRecTa1, myStringFormat)

                End If

                ' The transmission bar starts at the baseline Ystart and sets YRecTa1 as its top
                ' so that ventilation stacks on it.
                If FormPicDD.DrawQtBoolean = True Then

                    r(i).X = Xstart + (i * Hwidth) + ((SirinaStuba + 1) * Akumulacija)
                    r(i).Width = SirinaStuba * 2

                    relY = FormPicDD.Qt(i) * rZero

                    r(i).Height = relY
                    r(i).Y = Ystart - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Cyan, r(i))

                    myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical

                    RecString = FormE5.DataGridDD.Item(i, FormE5.DDredGubiciTransmisioni).Value

                    If Val(RecString) <> 0 Then _
                    g.DrawString(RecString, FormPicDD.LabelNumbers.Font, Brushes.Black, r(i).X - 3, (YRecTa1 + 3), myStringFormat)

                Else

                    ' With transmission hidden, ventilation starts from the baseline instead.
                    YRecTa1 = Ystart

                End If


                If FormPicDD.DrawQvBoolean = True Then

                    r(i).X = Xstart + (i * Hwidth) + ((SirinaStuba + 1) * Akumulacija)
                    r(i).Width = SirinaStuba * 2

                    relY = FormPicDD.Qv(i) * rZero

                    r(i).Height = relY
                    r(i).Y = YRecTa1 - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Violet, r(i))

                    ' When a segment is shorter than 20 pixels, its vertical label is lifted 30
                    ' pixels so that it does not overlap the segment.
                    If relY < 20 Then
                        Labela = 30
                    Else
                        Labela = 0
                    End If

                    myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical
                    RecString = FormE5.DataGridDD.Item(i, FormE5.DDredGubiciVentilacioni).Value

                    If Val(RecString) <> 0 Then g.DrawString(RecString, FormPicDD.LabelNumbers.Font, Brushes.Black, r(i).X - 3, (YRecTa1 - Labela) + 1, myStringFormat)

                End If


            Next

            ' Gain bars start 8 * 3 = 24 pixels into the month slot and are 16 pixels wide.
            Akumulacija = Akumulacija + 1

            For i As Integer = 1 To 12

                ' YRecTa1 is reset to Ystart for every month, so the stack begins at the baseline
                ' even when the solar bar is hidden.
                r(i).X = (Xstart + (i * Hwidth)) + ((SirinaStuba + 4) * Akumulacija)
                r(i).Y = Ystart

                YRecTa1 = r(i).Y

                r(i).Width = SirinaStuba * 4

                ' Solar, internal, electric and needed-energy segments stack upward in that order,
                ' each one starting at the previous segment's top.
                If FormPicDD.DrawQsolBoolean = True Then

                    relY = FormPicDD.Qsol(i) * rZero

                    r(i).Height = relY
                    r(i).Y = Ystart - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Yellow, r(i))

                    myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical
                    RecString = FormE5.DataGridDD.Item(i, FormE5.DDredDobiciSolarni).Value
                    If Val(RecString) <> 0 Then g.DrawString(RecString, FormPicDD.LabelNumbers.Font, Brushes.Black, r(i).X + 2, (YRecTa1 + 3), myStringFormat)

                End If

                ' The Qlj segment gets no text label.
                If FormPicDD.DrawQljBoolean = True Then

                    relY = FormPicDD.Qlj(i) * rZero

                    r(i).Height = relY
                    r(i).Y = YRecTa1 - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Orange, r(i))

                End If

                If FormPicDD.DrawQelBoolean = True Then

                    relY = FormPicDD.Qel(i) * rZero

                    r(i).Height = relY
                    r(i).Y = YRecTa1 - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Pink, r(i))

                    myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical
                    RecString = FormE5.DataGridDD.Item(i, FormE5.DDredDobiciOdElektricnih).Value
                    If Val(RecString) <> 0 Then g.DrawString(RecString, FormPicDD.LabelNumbers.Font, Brushes.Black, r(i).X + 2, (YRecTa1 + 1), myStringFormat)

                End If

                If FormPicDD.DrawQhBoolean = True Then

                    relY = FormPicDD.Qh(i) * rZero

                    r(i).Height = relY
                    r(i).Y = YRecTa1 - relY

                    YRecTa1 = r(i).Y

                    g.FillRectangle(Brushes.Red, r(i))

                    myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical
                    RecString = FormE5.DataGridDD.Item(i, FormE5.DDredPotrebnaEnergija).Value

                    If relY < 20 Then
                        Labela = 30
                    Else
                        Labela = 0
                    End If

                    If Val(RecString) <> 0 Then g.DrawString(RecString, FormPicDD.LabelNumbers.Font, Brushes.Black, (r(i).X + 2), ((YRecTa1 + 1) - Labela), myStringFormat)

                End If

            Next

            For i As Integer = 1 To 12
            Next

            ' SubMesecRimski(i) is called before each read of FormPicDD.MesecRimski, and the label
            ' is drawn 18 pixels below the baseline, 12 pixels into the month slot.
            For i As Integer = 1 To 12
                FormPicDD.SubMesecRimski(i)
                g.DrawString(FormPicDD.MesecRimski, FormPicDD.Font, Brushes.Black, (Xstart + (i * Hwidth) + (SirinaStuba * Akumulacija)), Ystart + 18)
            Next

        End If

    End Sub 'SubDrawChartDD()
#End Region

End Module
