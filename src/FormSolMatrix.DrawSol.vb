' Draws per-day charts of yearly series (the solar arrays SolH, SolE, SolS, SolW and SolN, and Ta)
' into picture boxes, and shows the value under the mouse pointer. Each Paint handler stores a
' series key in the shared SolString field and then calls SubDrawSol, which reads that key to pick
' the array, so the key must be set before the call. SubDrawSol draws one 2-pixel bar per day at x
' = 50 + 2*day, coloured by whether that day's Ta is below 12, then outlines month columns sized
' from MesecEnd and labels them with MesecRimski. SubDrawSol2 plots the five solar series as lines
' on one chart, with heating-period markers and a legend. The MouseMove handlers invert the bar
' mapping to a day index and write that day's value, JM, DayLabel and heating text into a label,
' doing nothing while OnCalcBoolean is True.
Partial Public Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one bar per day for the series named by SolString onto the sender control, whose
    ''' height and width are read late-bound. The skala argument is replaced before use, so the
    ''' solar scale depends only on SolDayBoolean, and the Ta scale is fixed at 3.5 pixels per
    ''' degree.
    ''' </summary>
    Sub SubDrawSol(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal skala As Double)
        Dim G As System.Drawing.Graphics = e.Graphics
        Dim R As New System.Drawing.Rectangle
        Dim Rso As New System.Drawing.Rectangle
        Dim pen As System.Drawing.Pen
        Dim SolMax As Decimal
        R.X = 50 'counts day of the year
        R.Y = 10
        Rso.X = 50
        Rso.Y = 10
        SolMax = 2
        Dim X As Integer
        Dim vs As Decimal
        Dim i As Integer
        Dim dan As Integer
        Dim YSCorrection As Integer
        Dim vsX As Integer = 2 'used for scale
        Dim groundLevel As Integer = 20
        Dim YSS As Integer = 0
        Dim textX As Integer
        Dim YS As Integer
        Dim ZeroSol As Integer = 1 '  positive = 1; negative = -1
        Dim brush As System.Drawing.Brush
        Dim labelFont As New System.Drawing.Font("ArialNarrow", 7)
        vs = 1

        ' Pixels per unit of value: 13 when SolDayBoolean is True, otherwise about 0.419. For
        ' example, a value of 100 gives 41.935, which rounds to a 42-pixel bar when assigned to
        ' the Integer height.
        If SolDayBoolean = True Then skala = 13 Else skala = 0.41935483870967744
        For i = 1 To 365
            Select Case SolString
                Case "SolH"
                    SolMax = SolH(i)
                Case "SolE"
                    SolMax = SolE(i)
                Case "SolS"
                    SolMax = SolS(i)
                Case "SolW"
                    SolMax = SolW(i)
                Case "SolN"
                    SolMax = SolN(i)
                Case "Ta"
                    SolMax = Ta(i) 'temp.
                    ' Ta uses its own scale and a baseline 50 pixels up, leaving room below for
                    ' negative temperatures. These overrides stay in effect for the 12C line drawn
                    ' after the loop.
                    skala = 3.5
                    groundLevel = 50
                    R.Height = Math.Abs(SolMax * skala)
                    ' Non-positive temperatures hang down from the baseline and positive ones
                    ' stand on it. For example, Ta of -4 gives a 14-pixel bar whose top edge is at
                    ' the baseline.
                    If Ta(i) <= 0 Then
                        ZeroSol = -1
                        R.Y = sender.height - groundLevel
                    Else
                        ZeroSol = 1
                        R.Y = sender.height - groundLevel - R.Height
                    End If
                    ' Skips the generic upward placement, which would otherwise overwrite the Ta
                    ' bar's height and position.
                    GoTo Line1
            End Select
            ' Solar bars stand on a baseline 20 pixels above the bottom edge.
            R.Height = SolMax * skala
            R.Y = sender.height - groundLevel - R.Height
Line1:
            ' Day i sits at x = 50 + 2i, so day 1 is at 52 and day 365 at 780; the MouseMove
            ' handlers invert this mapping.
            R.X = 50 + vsX * i
            ' The colour follows the day's temperature for every series, using the same below-12
            ' rule that the MouseMove handlers use for heating versus non-heating.
            If Ta(i) < 12 Then
                brush = Brushes.SkyBlue
            Else
                brush = Brushes.Orange
            End If
            R.Width = 2
            G.FillRectangle(brush, R)
            G.DrawRectangle(Pens.Black, R)
            YSS = R.Y
        Next

        ''''''''''' DRAW MONTH LABELS ''''''''''''
        X = 52
        YSCorrection = 5
        textX = 20 'DrawString
        R.Y = 1
        R.Height = sender.height - 5
        dan = 0
        For i = 1 To 12
            ' Each month column starts where the previous one ended, because dan accumulates the
            ' days already covered. With MesecEnd(1) = 31, month 2 starts at 52 + 62 = 114, which
            ' is the bar position of day 32.
            R.X = X + vsX * dan
            dan = dan + MesecEnd(i)
            R.Width = vsX * MesecEnd(i)
            G.DrawRectangle(Pens.Black, R)
            G.DrawString(MesecRimski(i), labelFont, Brushes.Black, New System.Drawing.PointF(R.X, R.Y))
        Next

        ' Reference lines at 0C (the baseline) and at 12C. YS is 12 * 3.5 = 42 pixels above the
        ' baseline because skala was set to 3.5 in the Ta branch.
        If SolString = "Ta" Then 'draw zero line for temperatur
            G.DrawLine(Pens.Blue, 0, sender.height - groundLevel, sender.width, sender.height - groundLevel)
            G.DrawString("Ta=0C", labelFont, Brushes.Black, New System.Drawing.PointF(4, sender.height - groundLevel - 11))
            YS = 12 * skala '   12C

            G.DrawLine(Pens.Red, 0, sender.height - groundLevel - YS, sender.width, sender.height - groundLevel - YS)
            G.DrawString("Ta=12C", labelFont, Brushes.Black, New System.Drawing.PointF(4, sender.height - groundLevel - YS - 11))

        End If
        labelFont.Dispose()
    End Sub

    ''' <summary>
    ''' Plots all five solar series as polylines on one chart, one pixel per day and shifted right
    ''' by 30, with month columns and heating-period markers.
    ''' </summary>
    Sub SubDrawSol2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) 'drawing multiple sol. rad.
        Dim G As System.Drawing.Graphics = e.Graphics
        Dim R As New System.Drawing.Rectangle
        Dim pen As System.Drawing.Pen
        Dim SolMax As Decimal
        Dim X As Integer
        Dim vs As Integer
        Dim vs2 As Decimal
        Dim YS As Integer
        Dim i As Integer
        Dim dan As Integer
        Dim YSCorrection As Integer
        Dim groundLevel As Integer = 20
        Dim YSS As Integer
        Dim textX As Integer
        Dim DayHeating As Integer
        Dim SolHHeating As Integer
        Dim SolHDay As Integer
        Dim SolHDayBefore As Integer
        Dim YSSolartitle As Integer
        Dim labelFont As New System.Drawing.Font("ArialNarrow", 7)

        vs = 1 ' scale of the month rectangle
        SolMax = 2
        ' Vertical pixels per unit: 16 or about 0.516, depending on SolDayBoolean. For example, a
        ' value of 100 becomes 52 pixels after Convert.ToInt32 rounds 51.6.
        If SolDayBoolean = True Then vs2 = 16 Else vs2 = 0.516129032258064D
        YSCorrection = 30
        ' Starts at day 2 because each segment joins day i-1 to day i. Here y is measured up from
        ' the bottom edge, with no baseline offset.
        For i = 2 To 365
            SolHDay = Convert.ToInt32(SolH(i) * vs2)
            SolHDayBefore = Convert.ToInt32(SolH(i - 1) * vs2)

            G.DrawLine(Pens.Black, i + YSCorrection, sender.height - SolHDay, i - 1 + YSCorrection, sender.height - SolHDayBefore)

            SolHDay = Convert.ToInt32(SolE(i) * vs2)
            SolHDayBefore = Convert.ToInt32(SolE(i - 1) * vs2)
            G.DrawLine(Pens.Cyan, i + YSCorrection, sender.height - SolHDay, i - 1 + YSCorrection, sender.height - SolHDayBefore)

            SolHDay = Convert.ToInt32(SolS(i) * vs2)
            SolHDayBefore = Convert.ToInt32(SolS(i - 1) * vs2)
            G.DrawLine(Pens.Red, i + YSCorrection, sender.height - SolHDay, i - 1 + YSCorrection, sender.height - SolHDayBefore)

            SolHDay = Convert.ToInt32(SolW(i) * vs2)
            SolHDayBefore = Convert.ToInt32(SolW(i - 1) * vs2)
            G.DrawLine(Pens.Magenta, i + YSCorrection, sender.height - SolHDay, i - 1 + YSCorrection, sender.height - SolHDayBefore)

            SolHDay = Convert.ToInt32(SolN(i) * vs2)
            SolHDayBefore = Convert.ToInt32(SolN(i - 1) * vs2)
            G.DrawLine(Pens.Blue, i + YSCorrection, sender.height - SolHDay, i - 1 + YSCorrection, sender.height - SolHDayBefore)
        Next

        X = 5 'draw axis 
        textX = 20 'DrawString
        R.Y = 30
        R.Height = sender.height - 35
        dan = 0
        For i = 1 To 12
            ' Month columns use one pixel per day and the same 30-pixel offset as the curves, so
            ' month boundaries line up with the plotted days.
            R.X = YSCorrection + vs * dan
            dan = dan + MesecEnd(i)
            R.Width = vs * MesecEnd(i)
            G.DrawRectangle(Pens.LightGray, R)
            G.DrawString(MesecRimski(i), labelFont, Brushes.Black, New System.Drawing.PointF(R.X, R.Y))
        Next
        ' Heating markers are vertical lines from 5 to 150 pixels above the bottom, drawn at
        ' DayHeatingStart and DayHeatingEnd shifted by the same 30-pixel offset as the day axis.
        YSS = sender.height - 150 'xy coordinate
        DayHeating = YSCorrection + DayHeatingEnd
        G.DrawLine(Pens.Orange, DayHeating, sender.height - 5, DayHeating, YSS)
        SolHHeating = YSCorrection + DayHeatingStart
        G.DrawLine(Pens.Orange, SolHHeating, sender.height - 5, SolHHeating, YSS)
        ' The non-heating label starts at the DayHeatingEnd marker, and the "Heating" label at the
        ' DayHeatingStart marker, both at the top of the lines.
        G.DrawString("Non-heating period", labelFont, Brushes.Orange, New System.Drawing.PointF(DayHeating, YSS))
        G.DrawString("Heating", labelFont, Brushes.Blue, New System.Drawing.PointF(SolHHeating, YSS))
        G.DrawString("Heating period", labelFont, Brushes.Blue, New System.Drawing.PointF(YSCorrection + 2, YSS))

        G.DrawString("SOLAR RADIATION - " & Me.ComboBoxAlbaniaLocation.Text & " , " & JM, labelFont, Brushes.Black, New System.Drawing.PointF(YSCorrection, 10))
        ''''''''''''''''''''''''' draw legends '''''''''''''''
        YSSolartitle = 30
        ' Legend rows are stacked 30 pixels apart at x = 420 and use the same colours as the pens
        ' above, with Horizontal in black.
        G.DrawString("SURFACE", labelFont, Brushes.Black, New System.Drawing.PointF(420, YSSolartitle))
        G.DrawString("Horizontal", labelFont, Brushes.Black, New System.Drawing.PointF(420, YSSolartitle * 2))
        G.DrawString("Vertical East", labelFont, Brushes.Cyan, New System.Drawing.PointF(420, YSSolartitle * 3))
        G.DrawString("Vertical South", labelFont, Brushes.Red, New System.Drawing.PointF(420, YSSolartitle * 4))
        G.DrawString("Vertical West", labelFont, Brushes.Magenta, New System.Drawing.PointF(420, YSSolartitle * 5))
        G.DrawString("Vertical North", labelFont, Brushes.Blue, New System.Drawing.PointF(420, YSSolartitle * 6))
        labelFont.Dispose()

    End Sub

    Private Sub PictureBoxSolH_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSolH.MouseMove
        Dim day As Integer
        Dim temp As Decimal
        Dim Description As String
        Dim LabelString As String
        ' Leaves the label untouched while a calculation is flagged as running.
        If OnCalcBoolean = True Then Exit Sub
        ' Reverses the bar mapping x = 50 + 2*day. For example, x=150 and x=151 give day 50.
        day = (e.X - 50) \ 2
        Description = ""
        LabelString = ""

        ' x from 52 to 781 keeps day within 1..365.
        If e.X < 782 And e.X >= 52 Then
            temp = Ta(day)
            ' Same below-12 rule as the bar colour in SubDrawSol.
            If temp < 12 Then Description = "Heating period" Else Description = "Non-heating period"
            LabelString = "SolH=" & CStr(SolH(day)) & JM & " , " & DayLabel(day) & " , day num. " & CStr(day) & ", " & Description
            Me.LabelPicSolH.Text = LabelString
        Else
            Me.LabelPicSolH.Text = "/"
        End If
        ' The vertical check runs last, so a pointer with y outside 5..155 replaces any day text
        ' with the placeholder.
        If e.Y > 55 + 100 Or e.Y < 5 Then
            Me.LabelPicSolH.Text = "/"
        End If
    End Sub

    ''' <summary>
    ''' SolString must be set before the call because SubDrawSol reads it to choose the array; the 1
    ''' passed as skala is replaced inside SubDrawSol.
    ''' </summary>
    Private Sub PictureBoxSolH_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSolH.Paint
        SolString = "SolH"
        Call SubDrawSol(sender, e, 1)
    End Sub

    Private Sub PictureBoxSolE_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSolE.MouseMove
        Dim day As Integer
        Dim temp As Decimal
        Dim Description As String
        Dim LabelString As String
        If OnCalcBoolean = True Then Exit Sub
        ' Same inverse of the bar mapping and the same 52..781 window as the SolH handler, giving
        ' day 1 to 365.
        day = (e.X - 50) \ 2
        Description = ""
        LabelString = ""
        If e.X < 782 And e.X >= 52 Then
            temp = Ta(day)
            If temp < 12 Then Description = "Heating period" Else Description = "Non-heating period"
            LabelString = "SolE=" & CStr(SolE(day)) & JM & " , " & DayLabel(day) & " , day num. " & CStr(day) & ", " & Description
            Me.LabelPicSolE.Text = LabelString
        Else
            Me.LabelPicSolE.Text = "/"
        End If
        If e.Y > 55 + 100 Or e.Y < 5 Then
            Me.LabelPicSolE.Text = "/"
        End If
    End Sub

    ''' <summary>
    ''' Paints PictureBoxSolE with the SolE series, following the same set-key-then-draw order as
    ''' the other Paint handlers.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSolE.Paint
        SolString = "SolE"
        Call SubDrawSol(sender, e, 1)
    End Sub

    Private Sub PictureBoxSolS_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSolS.MouseMove
        Dim day As Integer
        Dim temp As Decimal
        Dim Description As String
        Dim LabelString As String
        If OnCalcBoolean = True Then Exit Sub
        ' Same day mapping and x window as the other MouseMove handlers, here reading SolS.
        day = (e.X - 50) \ 2
        Description = ""
        LabelString = ""
        If e.X < 782 And e.X >= 52 Then
            temp = Ta(day)
            If temp < 12 Then Description = "Heating period" Else Description = "Non-heating period"
            LabelString = "SolS=" & CStr(SolS(day)) & JM & " , " & DayLabel(day) & " , day num. " & CStr(day) & ", " & Description
            Me.LabelPicSolS.Text = LabelString
        Else
            Me.LabelPicSolS.Text = "/"
        End If
        If e.Y > 55 + 100 Or e.Y < 5 Then
            Me.LabelPicSolS.Text = "/"
        End If
    End Sub

    ''' <summary>
    ''' Selects the SolS array for SubDrawSol before drawing.
    ''' </summary>
    Private Sub PictureBoxSolS_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSolS.Paint
        SolString = "SolS"
        Call SubDrawSol(sender, e, 1)
    End Sub

    Private Sub PictureBoxSolW_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSolW.MouseMove
        Dim day As Integer
        Dim temp As Decimal
        Dim Description As String
        Dim LabelString As String
        If OnCalcBoolean = True Then Exit Sub
        ' Same day mapping and x window as the other MouseMove handlers, here reading SolW.
        day = (e.X - 50) \ 2
        Description = ""
        LabelString = ""
        If e.X < 782 And e.X >= 52 Then
            temp = Ta(day)
            If temp < 12 Then Description = "Heating period" Else Description = "Non-heating period"
            LabelString = "SolW=" & CStr(SolW(day)) & JM & " , " & DayLabel(day) & " , day num. " & CStr(day) & ", " & Description
            Me.LabelPicSolW.Text = LabelString
        Else
            Me.LabelPicSolW.Text = "/"
        End If
        If e.Y > 55 + 100 Or e.Y < 5 Then
            Me.LabelPicSolW.Text = "/"
        End If
    End Sub

    ''' <summary>
    ''' Selects the SolW array for SubDrawSol before drawing.
    ''' </summary>
    Private Sub PictureBoxSolW_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxSolW.Paint
        SolString = "SolW"
        Call SubDrawSol(sender, e, 1)
    End Sub

End Class
