''' <summary>
''' Draws two monthly bar charts from the values that FormE5 keeps in its DataGridDD grid.
''' SubLoadData copies the grid into the twelve-month arrays each time the form is activated. The
''' two Paint handlers then draw from those arrays. PictureBoxDD shows heat losses and heat gains,
''' scaled against January's total loss. PictureBoxDD2 shows temperatures and HDD at scales set by
''' track bars. Each check box and track bar writes one of the public Draw or Scale fields and then
''' refreshes its picture box, so the next paint uses the new setting.
''' </summary>
Public Class FormPicDD
    ''' <summary>
    ''' Every array is sized 12, so indices run 0 to 12. Only indices 1 to 12 (January to December)
    ''' are filled and drawn, and index 0 stays zero.
    ''' </summary>
    Public Te(12) As Decimal
    Public TeHD(12) As Decimal
    Public HDD(12) As Decimal
    Public Qt(12) As Decimal
    Public Qv(12) As Decimal
    Public Qtv(12) As Decimal
    Public Qsol(12) As Decimal
    Public Qlj(12) As Decimal
    Public Qel(12) As Decimal
    Public Qh(12) As Decimal
    ''' <summary>
    ''' Each Draw flag decides whether one series is drawn. When a flag is off, the bars stacked
    ''' above that series start lower, because the running top Y2 is not raised by the skipped
    ''' series.
    ''' </summary>
    Public DrawTaverBoolean As Boolean = True
    Public DrawThdBoolean As Boolean = True
    Public DrawHddBoolean As Boolean = True

    Public DrawQtBoolean As Boolean = True
    Public DrawQvBoolean As Boolean = True
    Public DrawQtvBoolean As Boolean = True
    Public DrawQsolBoolean As Boolean = True
    Public DrawQljBoolean As Boolean = True  'Dobici od ljudi
    Public DrawQelBoolean As Boolean = True  'Dobici elektricni
    Public DrawQhBoolean As Boolean = True   'Potrebna energija za grejanje

    Public ScaleDraw As Decimal = 5
    ''' <summary>
    ''' Pixels per unit of temperature in SubDrawChart2. TrackBarTeScale sets it, and it starts at
    ''' 5, so 10 units give a 50 pixel bar.
    ''' </summary>
    Public ScaleTeDraw As Decimal = 5
    ''' <summary>
    ''' Pixels per HDD unit come from multiplying this by 0.2, so the starting value of 1 gives 0.2
    ''' pixels per unit.
    ''' </summary>
    Public ScaleHddDraw As Decimal = 1
    ''' <summary>
    ''' Written by SubMesecRimski and read right after by the month-label loops, so the label text
    ''' travels between the two methods through this field.
    ''' </summary>
    Public MesecRimski As String
    Public ScaleQDraw As Decimal = 1

    Private Sub FormPicDD_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Reloads the arrays every time the form gets focus. Edits made in FormE5 then reach the
        ' charts on their next repaint.
        SubLoadData()
    End Sub

    Private Sub FormPicDD_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Makes the form a child of the MDIParent1 main window and places it at that window's
        ' top-left corner.
        Me.MdiParent = MDIParent1
        Me.Top = 0
        Me.Left = 0

    End Sub

    ''' <summary>
    ''' Grid cells are addressed as (column, row), with months in columns 1 to 12. Te is in row 0,
    ''' HDD in row 1 and Te.HD in row 3. The Q rows come from FormE5's row index fields.
    ''' </summary>
    Public Sub SubLoadData()

        ' Each cell value is converted implicitly to Decimal, so every month cell in these rows
        ' must hold a number.
        For i = 1 To 12
            Te(i) = FormE5.DataGridDD(i, 0).Value
            TeHD(i) = FormE5.DataGridDD(i, 3).Value
            HDD(i) = FormE5.DataGridDD(i, 1).Value
            Qt(i) = FormE5.DataGridDD(i, FormE5.DDredGubiciTransmisioni).Value
            Qv(i) = FormE5.DataGridDD(i, FormE5.DDredGubiciVentilacioni).Value
            Qtv(i) = FormE5.DataGridDD(i, FormE5.DDredGubiciUkupni).Value

            Qsol(i) = FormE5.DataGridDD(i, FormE5.DDredDobiciSolarni).Value 'kwh/mec

            Qlj(i) = FormE5.DataGridDD(i, FormE5.DDredDobiciOdLjudi).Value
            Qel(i) = FormE5.DataGridDD(i, FormE5.DDredDobiciOdElektricnih).Value
            Qh(i) = FormE5.DataGridDD(i, FormE5.DDredPotrebnaEnergija).Value
        Next
    End Sub

    Private Sub PictureBoxDD_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDD.Click

    End Sub

    Private Sub PictureBoxDD_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDD.Paint
        SubDrawChart(sender, e)
    End Sub

    Public Sub SubDrawChart(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim hh As Decimal
        Dim faktorh As Decimal
        Dim j2 As Integer = 1
        Dim rec(12) As Rectangle
        Dim StrQ As String
        Dim teillimit As Decimal
        Dim HddLimit As Decimal
        Dim h1 As Integer
        Dim h2 As Integer
        Dim w As Integer
        Dim w2 As Integer
        Dim w3 As Integer
        Dim drawstring As Drawing.StringFormat
        Dim yS2 As Single
        Dim xs2 As Single
        Dim Y2 As Decimal

        ' January's total loss sets the vertical scale, so January's Qtv bar fills the box height
        ' less 50 pixels. Example: a 350 pixel box with Qtv(1)=6000 gives faktorh=0.05, and a
        ' month with 3000 gets a 150 pixel bar. Months with more loss than January can rise past
        ' the top. If January is zero or negative, the scale falls back to 1 pixel per unit.
        If Qtv(1) > 0 Then
            faktorh = CDec((PictureBoxDD.Height - 50) / Qtv(1))
        Else : faktorh = 1
        End If
        teillimit = ScaleTeDraw * 1
        HddLimit = ScaleHddDraw * 1

        ' Layout constants: h1 is the 54 pixel width of one month column, h2 is the base bar-width
        ' unit, w2 shifts the bars left, and w3 is the baseline 30 pixels above the bottom edge.
        h1 = 54
        h2 = 4
        w2 = -44
        w3 = PictureBoxDD.Height - 30

        drawstring = New System.Drawing.StringFormat()

        ' j2 becomes 2 for the loss group and 3 for the gains group, which moves each group to the
        ' right within its month column.
        j2 += 1
        For j = 1 To 12
            If DrawQtvBoolean = True Then
                ' With j2=2, the total-loss bar for month 1 starts at X=16 and is 16 pixels wide.
                ' The transmission and ventilation bars start at X=20 and are 8 pixels wide, so
                ' they sit centred inside it.
                rec(j).X = w2 + j * h1 + (h2 - 1) * j2
                rec(j).Width = h2 * 4
                hh = Qtv(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(CDec(w3) - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.Blue, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                ' Labels use the grid's own text instead of the Decimal arrays, so they show the
                ' grid's formatting. Val returns 0 for empty or non-numeric text, and zero values
                ' get no label.
                StrQ = FormE5.DataGridDD(j, FormE5.DDredGubiciUkupni).Value
                xs2 = rec(j).X - 14
                yS2 = CSng(Y2)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Blue, xs2, yS2, drawstring)
            End If

            'Qt - gubici - Transmisioni
            If DrawQtBoolean = True Then
                ' Transmission loss rises from the baseline. Its top Y2 becomes the base for the
                ' ventilation bar, so the two stack inside the total-loss bar.
                rec(j).X = w2 + j * h1 + (h2 + 1) * j2
                rec(j).Width = h2 * 2
                hh = Qt(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(CDec(w3) - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.Turquoise, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, FormE5.DDredGubiciTransmisioni).Value
                xs2 = rec(j).X - 3
                yS2 = CSng(Y2 + 3)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            Else
                ' With transmission hidden, ventilation starts at the baseline instead of on top
                ' of the total bar's Y2.
                Y2 = w3
            End If

            'Qv - gubici - Ventilacioni
            If DrawQvBoolean = True Then
                rec(j).X = w2 + j * h1 + (h2 + 1) * j2
                rec(j).Width = h2 * 2
                hh = Qv(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(Y2 - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.PowderBlue, rec(j))

                ' A bar shorter than 20 pixels cannot hold its vertical label. The label is then
                ' moved 30 pixels up so it sits above the bar.
                If hh < 20 Then
                    w = 30
                Else
                    w = 0
                End If

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, FormE5.DDredGubiciVentilacioni).Value
                xs2 = rec(j).X - 3
                yS2 = CSng(Y2 - w + 1)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            End If

        Next j

        j2 += 1
        For j = 1 To 12
            ' Gains sit in a second bar to the right of the losses. With j2=3, month 1 starts at
            ' X=34 and is 16 pixels wide, and it ends before the grid line at 54. Y2 starts at the
            ' baseline, so the first gain that is shown rests on it.
            rec(j).X = w2 + j * h1 + (h2 + 4) * j2
            rec(j).Y = w3
            Y2 = CDec(rec(j).Y)
            rec(j).Width = h2 * 4

            'Qdob - Sunceva energija
            If DrawQsolBoolean = True Then
                ' Solar, people, electrical and heating-need values are stacked in that order.
                ' Each segment's top becomes the base of the next, so the full column shows the
                ' sum of the series that are switched on.
                hh = Qsol(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(CDec(w3) - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.Yellow, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, FormE5.DDredDobiciSolarni).Value
                xs2 = rec(j).X + 2
                yS2 = CSng(Y2 + 3)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            End If

            'Dobici od ljudi
            If DrawQljBoolean = True Then
                ' The people-gain segment is drawn without a value label.
                hh = Qlj(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(Y2 - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.Orange, rec(j))
            End If

            'Dobici od elektricne opreme
            If DrawQelBoolean = True Then
                hh = Qel(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(Y2 - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.Pink, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, FormE5.DDredDobiciOdElektricnih).Value
                xs2 = rec(j).X + 2
                yS2 = CSng(Y2 + 1)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            End If

            'Potrebna energija za grejanje
            If DrawQhBoolean = True Then
                hh = Qh(j) * faktorh
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(Y2 - hh)
                Y2 = CDec(rec(j).Y)
                g.FillRectangle(Brushes.Red, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, FormE5.DDredPotrebnaEnergija).Value

                ' Same rule as for ventilation: the label goes 30 pixels above a heating-need
                ' segment shorter than 20 pixels.
                If hh < 20 Then
                    w = 30
                Else
                    w = 0
                End If
                xs2 = rec(j).X + 2
                yS2 = CSng(Y2 + 1 - w)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            End If
        Next j

        For j = 1 To 12

            ' Grey separators at every 54 pixels mark the month columns. sender is the picture box
            ' being painted, so the lines span its full height.
            g.DrawLine(Pens.Gainsboro, h1 * j, 0, h1 * j, sender.Height)
        Next j

        For j = 1 To 12
            ' Month labels sit just below the baseline. With j2 now 3, month 1's label starts at
            ' X=22.
            xs2 = w2 + j * h1 + h2 * j2
            yS2 = PictureBoxDD.Height - 30
            SubMesecRimski(j)
            g.DrawString(MesecRimski, Me.Font, Brushes.Black, xs2, yS2)
        Next j

        drawstring.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the average temperature, heating-season temperature and HDD bars for each month on
    ''' PictureBoxDD2. Its baseline is 50 pixels above the bottom edge, and its month labels are
    ''' along the top.
    ''' </summary>
    Public Sub SubDrawChart2(sender As Object, e As System.Windows.Forms.PaintEventArgs)

        Dim g As Graphics = e.Graphics
        Dim hh As Decimal
        Dim faktorh As Decimal
        Dim j2 As Integer = 1
        Dim rec(12) As Rectangle
        Dim StrQ As String
        Dim teillimit As Decimal
        Dim HddLimit As Decimal
        Dim h1 As Integer
        Dim h2 As Integer
        Dim w As Integer
        Dim w2 As Integer
        Dim w3 As Integer
        Dim drawstring As Drawing.StringFormat
        Dim yS2 As Single
        Dim xs2 As Single

        If Qtv(1) > 0 Then
            faktorh = CDec((PictureBoxDD.Height - 50) / Qtv(1))
        Else : faktorh = 1
        End If
        teillimit = ScaleTeDraw * 1
        ' Example: a track bar value of 5 gives 1 pixel per HDD unit, so 400 HDD draws a 400 pixel
        ' bar.
        HddLimit = CDec(CDbl(ScaleHddDraw) * 0.2)

        h1 = 54
        h2 = 3
        w2 = -44
        w3 = PictureBoxDD2.Height - 50

        drawstring = New System.Drawing.StringFormat()

        'Te
        If DrawTaverBoolean = True Then
            For j = 1 To 12
                ' j2 is still 1 here, so month 1's average-temperature bar starts at X=10. The
                ' bars for temperature, heating-season temperature and HDD follow 12 pixels apart,
                ' each 12 pixels wide.
                rec(j).X = w2 + j * h1 * j2
                rec(j).Width = h2 * 4
                hh = Te(j) * teillimit
                ' Negative temperatures hang below the baseline instead of rising above it.
                ' Example: -2 at scale 5 gives hh=-10, so Y=w3 and the height is 10 pixels
                ' downward.
                If hh < 0 Then
                    rec(j).Y = w3
                Else : rec(j).Y = CInt(CDec(w3) - hh)
                End If
                rec(j).Height = CInt(Math.Abs(hh))
                g.FillRectangle(Brushes.SkyBlue, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, 0).Value 'Te
                ' The label moves up 25 pixels when the bar is under 20 pixels tall. The height is
                ' taken as an absolute value, so short bars below the baseline are treated the
                ' same way.
                If Math.Abs(hh) < 20 Then
                    w = 25
                Else
                    w = 0
                End If
                xs2 = rec(j).X
                yS2 = CSng(rec(j).Y + 1 - w)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            Next j
        End If

        'Te.Hd- tj. Average srednje mesecne spoljasnje temperature u toku grejne sezone
        If DrawThdBoolean = True Then
            For j = 1 To 12
                rec(j).X = w2 + j * h1 + h2 * 4
                rec(j).Width = h2 * 4
                ' Uses the same scale and the same below-baseline handling as the
                ' average-temperature bars. The label shift is 30 pixels here.
                hh = TeHD(j) * teillimit
                If hh < 0 Then
                    rec(j).Y = w3
                Else : rec(j).Y = CInt(CDec(w3) - hh)
                End If
                rec(j).Height = CInt(Math.Abs(hh))
                g.FillRectangle(Brushes.Cyan, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, 3).Value 'Te.Hd - Average srednje mesecne spoljasnje temperature u toku grejne sezone
                If Math.Abs(hh) < 20 Then
                    w = 30
                Else
                    w = 0
                End If
                xs2 = rec(j).X
                yS2 = CSng(rec(j).Y + 1 - w)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)
            Next j
        End If

        'HDD
        j2 += 1
        If DrawHddBoolean = True Then
            For j = 1 To 12
                ' HDD is drawn as a red outline instead of a filled bar, so it stays readable over
                ' the temperature bars next to it.
                rec(j).X = w2 + j * h1 + h2 * 8
                rec(j).Width = h2 * 4
                hh = HDD(j) * HddLimit
                rec(j).Height = CInt(hh)
                rec(j).Y = CInt(CDec(w3) - hh)
                g.DrawRectangle(Pens.Red, rec(j))

                drawstring.FormatFlags = StringFormatFlags.DirectionVertical
                StrQ = FormE5.DataGridDD(j, 1).Value 'HDD
                If hh < 20 Then
                    w = 30
                Else
                    w = 0
                End If
                xs2 = rec(j).X
                yS2 = CSng(rec(j).Y + 1 - w)

                If Val(StrQ) <> 0 Then g.DrawString(StrQ, LabelNumbers.Font, Brushes.Black, xs2, yS2, drawstring)

            Next j
        End If

        For j = 1 To 12

            g.DrawLine(Pens.Gainsboro, h1 * j, 0, h1 * j, sender.Height)
        Next j

        For j = 1 To 12
            ' j2 was raised to 2 before the HDD block, so month 1's label starts at X=16, 15
            ' pixels from the top.
            xs2 = w2 + j * h1 + h2 * j2
            yS2 = 15
            SubMesecRimski(j)
            g.DrawString(MesecRimski, Me.Font, Brushes.Black, xs2, yS2)
        Next j

        drawstring.Dispose()
    End Sub

    ''' <summary>
    ''' Month numbers 1 to 12 become Roman numerals. Any other number leaves the previous value in
    ''' MesecRimski.
    ''' </summary>
    Public Sub SubMesecRimski(ByVal i As Integer)
        Select Case i
            Case 1 : MesecRimski = "I"
            Case 2 : MesecRimski = "II"
            Case 3 : MesecRimski = "III"
            Case 4 : MesecRimski = "IV"
            Case 5 : MesecRimski = "V"
            Case 6 : MesecRimski = "VI"
            Case 7 : MesecRimski = "VII"
            Case 8 : MesecRimski = "VIII"
            Case 9 : MesecRimski = "IX"
            Case 10 : MesecRimski = "X"
            Case 11 : MesecRimski = "XI"
            Case 12 : MesecRimski = "XII"
        End Select
    End Sub

    Private Sub TrackBarTeScale_Scroll(sender As Object, e As System.EventArgs) Handles TrackBarTeScale.Scroll
        ' The track bar's value becomes the temperature pixel scale. Only PictureBoxDD2 is
        ' refreshed, because only SubDrawChart2 uses this scale.
        ScaleTeDraw = sender.Value
        PictureBoxDD2.Refresh()
    End Sub

    Private Sub CheckBoxThd_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxThd.CheckedChanged
        DrawThdBoolean = sender.checked
        PictureBoxDD2.Refresh()
    End Sub

    Private Sub CheckBoxTaver_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxTaver.CheckedChanged
        DrawTaverBoolean = sender.checked
        PictureBoxDD2.Refresh()
    End Sub

    Private Sub CheckBoxHDD_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxHDD.CheckedChanged
        DrawHddBoolean = sender.checked
        PictureBoxDD2.Refresh()
    End Sub

    Private Sub TrackBarHDDscale_Scroll(sender As Object, e As System.EventArgs) Handles TrackBarHDDscale.Scroll
        ScaleHddDraw = sender.Value
        PictureBoxDD2.Refresh()
    End Sub

    Private Sub CheckBoxQtv_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQtv.CheckedChanged
        ' The loss and gain check boxes refresh only PictureBoxDD, which is the box that draws
        ' those series.
        DrawQtvBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub

    Private Sub CheckBoxQsol_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQsol.CheckedChanged
        DrawQsolBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub

    Private Sub PictureBoxDD2_Click(sender As Object, e As System.EventArgs) Handles PictureBoxDD2.Click

    End Sub

    Private Sub PictureBoxDD2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxDD2.Paint
        SubDrawChart2(sender, e)
    End Sub

    Private Sub CheckBoxQlj_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQlj.CheckedChanged
        DrawQljBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub

    Private Sub CheckBoxQel_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQel.CheckedChanged
        DrawQelBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub

    Private Sub CheckBoxQh_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQh.CheckedChanged
        DrawQhBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub

    Private Sub CheckBoxQt_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQt.CheckedChanged
        DrawQtBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub

    Private Sub CheckBoxQv_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxQv.CheckedChanged
        DrawQvBoolean = sender.checked
        PictureBoxDD.Refresh()
    End Sub
End Class
