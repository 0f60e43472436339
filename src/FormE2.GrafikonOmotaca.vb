' Handles button clicks that choose a construction type across several forms, clears a grid
' selection, and paints horizontal bar charts from per-row values held in MDIParent1.PodaciAll.
' The two click handlers read a numeric code from the end of the sender's name, pass it to FormL1
' and FormS1, pick an expand level and bring FormS1 to the front. The drawing routines take a
' Paint event's PaintEventArgs. Each one first scans the rows for the largest value and the total,
' and returns early when the total is zero. It then draws one bar per row, scaled against a
' fraction of the sender's width.
Partial Public Class FormE2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mid from position 3 drops the first two characters of the control name, so the rest must be
    ''' a number. A name like "bt12" gives st = "12", and n = 2. The comparisons with 3, 4 and 10
    ''' rely on implicit string-to-number conversion. A non-numeric suffix raises an error that the
    ''' handler below catches.
    ''' </summary>
    Public Sub btClicked(sender As Object, e As System.EventArgs)
        Dim n As Integer
        Dim st$
        ' On any error the handler restores the cursor and shows the error number. Steps after the
        ' failing one are skipped, so the forms may be left partly updated.
        On Error GoTo Err_Renamed
        Me.Cursor = Cursors.WaitCursor
        FormL1.TabControl1.SelectedIndex = 4

        ' The selected row is reset to 1 in three places here and below, so PodaciE3, FormS1's
        ' label and its sklop selection agree.
        MDIParent1.PodaciAll.PodaciE3.SelRow = 1
        st = Mid(sender.name, 3, Len(sender.name))

        SubForeColorNodes(st)

        FormL1.TipKonstrukcije = st
        FormL1.SubSelectTipKonstrukcije(st, sender.Text)
        FormL1.Show()
        FormS1.LabelSelRow.Text = "1"
        FormS1.SubSelectedSklop(st, 1)
        ' Codes 3 and 4 give n = 1, other codes below 10 give 0, and 10 or above give 2. For
        ' example, "7" gives 0.
        If (st = 3) Or (st = 4) Then
            n = 1
        Else
            If st < 10 Then n = 0
            If st >= 10 Then n = 2
        End If
        SubExpand(n)

        FormS1.BringToFront()

        ' Only this handler shows FormL1 and hides FormM1. bt2Clicked does neither.
        FormM1.Visible = False
        Me.Cursor = Cursors.Arrow
        Exit Sub
Err_Renamed:
        Me.Cursor = Cursors.Arrow
        MsgBox("ErrorbtClicked  " + CStr(Err().Number))
    End Sub

    ''' <summary>
    ''' This is the same flow as btClicked, but Mid from position 4 drops the first three characters
    ''' of the name before reading the code.
    ''' </summary>
    Public Sub bt2Clicked(sender As Object, e As System.EventArgs)
        Dim n As Integer
        Dim st$
        On Error GoTo Err_Renamed
        Me.Cursor = Cursors.WaitCursor
        FormL1.TabControl1.SelectedIndex = 4
        MDIParent1.PodaciAll.PodaciE3.SelRow = 1

        st = Mid(sender.name, 4, Len(sender.name))

        SubForeColorNodes(st)

        FormL1.TipKonstrukcije = st

        FormL1.SubSelectTipKonstrukcije(st, sender.Text)
        FormS1.LabelSelRow.Text = "1"

        FormS1.SubSelectedSklop(st, 1)
        If (st = 3) Or (st = 4) Then
            n = 1
        Else
            If st < 10 Then n = 0
            If st >= 10 Then n = 2
        End If
        SubExpand(n)
        FormS1.BringToFront()
        Me.Cursor = Cursors.Arrow
        Exit Sub
Err_Renamed:
        Me.Cursor = Cursors.Arrow
        MsgBox("Errorbt2Clicked  " + CStr(Err().Number))
    End Sub


    ''' <summary>
    ''' The outer loop walks the columns and the inner loop walks the rows, so every cell of
    ''' FormE5.DataGridDD is deselected.
    ''' </summary>
    Public Sub SubClearSelectedDD()

        For j As Integer = 0 To FormE5.DataGridDD.ColumnCount - 1

            For i As Integer = 0 To FormE5.DataGridDD.RowCount - 1

                ' Item takes column then row. Every cell is cleared, the rows below the balance
                ' (a month button selects the whole column) included.
                FormE5.DataGridDD.Item(j, i).Selected = False
            Next
        Next

    End Sub

    ''' <summary>
    ''' Draws 24 bars from SumaAUFmatrix(1..24). Each bar's width is nix * value / Najveca * skala,
    ''' with nix set to one third of the sender's width. With a width of 600, nix is 200, so a value
    ''' half the maximum with skala 1 gives a 100-pixel bar.
    ''' </summary>
    Public Sub SubDraw5(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, ByVal skala As Double)
        Text = "Grafikon AUF 5"
        Dim Gr As Graphics = e.Graphics

        Dim r As Rectangle
        r.X = 30
        r.Y = 30

        Dim BrojRedova As Integer = 27
        Dim Linije(0 To 25) As Double
        Dim DeljenikSuma As Double
        Dim nix As Integer

        Dim Linija As Double
        Dim Najveca As Double
        Linije(0) = 0
        DeljenikSuma = 0
        Linija = 0

        ' Najveca is seeded with entry 1, so the maximum search covers the same rows as the loop.
        Najveca = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(1))

        For i As Integer = 1 To 24
            Linije(i) = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(i))
            If Linije(i) > Najveca Then Najveca = Linije(i)
            DeljenikSuma = DeljenikSuma + Linije(i)
        Next
        ' A zero total would make the percentage labels divide by zero, so nothing is drawn.
        If DeljenikSuma = 0 Then Exit Sub
        nix = sender.width / 3
        For i As Integer = 1 To 24
            ' Linija still holds the previous row's value here. The bar moves down only after a
            ' positive row, so a zero row draws a zero-width outline and the next row overlaps it.
            If Linija > 0 Then r.Y = r.Y + BrojRedova
            Linija = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(i))
            r.Width = CInt(nix * Linija / Najveca * skala)
            r.Height = BrojRedova
            Gr.FillRectangle(Brushes.SkyBlue, r)

            Gr.DrawRectangle(Pens.Black, r)
            If Linija > 0 Then
                ' Fonts are created for each labelled row and freed by Using.
                Using f7 As New Font("Arial", 7), f8 As New Font("Arial", 8)
                    Gr.DrawString(Format(Linija, "0.00") & "W/K", f7, Brushes.Blue, New PointF(r.X + r.Width, r.Y))
                    ' The percentage is the row's share of the total. A value of 25 out of a total
                    ' of 200 shows "12.50%".
                    Gr.DrawString(Format((Linija * 100) / DeljenikSuma, "0.00") & "%", f7, Brushes.Blue, New PointF(r.X + r.Width, r.Y + 10))
                    Gr.DrawString((i).ToString & " - " & TipSklopaMatrix(i, MDIParent1.Jezik), f8, Brushes.Black, New PointF(nix + 130, r.Y))
                End Using
            End If
        Next


    End Sub


    ''' <summary>
    ''' Graf 4 charts AomotacaMatrix in m². Graf 6 charts SumaAUFmatrix multiplied by DeltaT and
    ''' VremeGrejanja, shown in kWh after dividing by 1000. For any other Graf every row stays 0, so
    ''' the zero-total check exits. Row tip gets an orange overlay taken from column num.
    ''' </summary>
    Public Sub SubDraw7(sender As Object, e As System.Windows.Forms.PaintEventArgs, oprema As Boolean, ByVal skala As Double, tip As Integer, num As Integer, Graf As Integer)
        On Error GoTo Err_Renamed
        Dim Gr As Graphics
        Gr = e.Graphics
        Dim r, r2 As Rectangle
        Dim txt As Font = New Font("Arial", 7)
        Dim drawBrush As Brush = Brushes.Blue
        r.X = 50
        r2.X = 50
        r.Y = 10
        r2.Y = 10
        Dim BrojRedova As Integer = 27
        Dim nix As Integer
        Dim Linije() As Double
        Dim krak() As Double
        Dim DeljenikSuma As Double
        ReDim Linije(0 To 25)
        ReDim krak(0 To 10)
        ' With a width of 660, nix = 660 / 3.3 = 200 pixels for a bar at the maximum with skala 1.
        nix = sender.width / 3.3
        Dim YY As Integer = 0
        Dim suma, suma2 As Double
        suma = 0
        suma2 = 0
        Dim deljenik, deljenik2 As Double
        deljenik = 0
        deljenik2 = 0
        Dim Linija As Double
        Dim Linija2 As Double
        Dim Linija3 As Double
        Dim Najveca As Double
        Dim tiptxt, pavtxt As String
        Dim Kocka As New System.Windows.Forms.Button
        Linije(0) = 0
        krak(0) = 0
        Najveca = 0
        DeljenikSuma = 0
        Linija = 0
        Linija2 = 0
        Linija3 = 0

        tiptxt = JezikNamespace.ModuleJezik.GrafikonStruktureOmotaca(FormIntro.Jezik)
        pavtxt = JezikNamespace.ModuleJezik.GrafikonTransmisionihGubitaka(FormIntro.Jezik)
        Select Case Graf
            Case 4
                Me.Text = tiptxt & "  " & MDIParent1.PodaciAll.PodaciE3.PovrsinaOmotaca & " m²)"
                Najveca = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.AomotacaMatrix(1))


            Case 6
                Me.Text = pavtxt
                ' SubVremeGrejanja runs before DeltaT and VremeGrejanja are read in both loops.
                MDIParent1.PodaciAll.PodaciL1.SubVremeGrejanja()
                Najveca = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(1)) * MDIParent1.PodaciAll.PodaciL1.DeltaT * MDIParent1.PodaciAll.PodaciL1.VremeGrejanja

        End Select

        For i As Integer = 1 To 25
            Select Case Graf
                Case 4
                    Linije(i) = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.AomotacaMatrix(i))

                Case 6
                    Linije(i) = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(i)) * MDIParent1.PodaciAll.PodaciL1.DeltaT * MDIParent1.PodaciAll.PodaciL1.VremeGrejanja

            End Select
            If Linije(i) > Najveca Then Najveca = Linije(i)
            DeljenikSuma = DeljenikSuma + Linije(i)
        Next
        ' txt is not in a Using block, so it is disposed by hand on every exit path.
        If DeljenikSuma = 0 Then txt.Dispose() : Exit Sub
        For i As Integer = 1 To 25
            Select Case Graf
                Case 4
                    Linija = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.AomotacaMatrix(i))

                Case 6
                    Linija = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.SumaAUFmatrix(i)) * MDIParent1.PodaciAll.PodaciL1.DeltaT * MDIParent1.PodaciAll.PodaciL1.VremeGrejanja

            End Select
            ' Unlike SubDraw5, Linija is the current row's value here. A positive row moves down
            ' first, so the first bar sits at Y 37. A zero row keeps the previous Y.
            If Linija > 0 Then r.Y = r.Y + BrojRedova
            r.Width = CInt(nix * Linija / Najveca * skala)
            r.Height = BrojRedova
            Gr.FillRectangle(Brushes.SkyBlue, r)

            Gr.DrawRectangle(Pens.Black, r)
            If i = tip Then

                ' The overlay is inset 2 pixels top and bottom. It is scaled by the same Najveca,
                ' so its length is comparable to the row bar.
                r2.Y = r.Y + 2
                r2.Height = r.Height - 4
                Select Case Graf
                    Case 4
                        Linija2 = Convert.ToDouble(MDIParent1.PodaciAll.PodaciE3.AMatrix(i, num))

                    Case 6
                        Linija2 = Convert.ToDouble((MDIParent1.PodaciAll.PodaciE3.AMatrix(i, num) * MDIParent1.PodaciAll.PodaciE3.UMatrix(i, num) * MDIParent1.PodaciAll.PodaciE3.FxMatrix(i, num))) * MDIParent1.PodaciAll.PodaciL1.DeltaT * MDIParent1.PodaciAll.PodaciL1.VremeGrejanja

                End Select
                r2.Width = CInt(nix * Linija2 / Najveca * skala)
                Gr.FillRectangle(Brushes.Orange, r2)
                Gr.DrawRectangle(Pens.Black, r2)

                Select Case Graf
                    Case 4
                        ' Overlay labels go at x 2, left of the bars, which start at x 50.
                        Gr.DrawString(Format(Linija2, "0.00") & "m²", txt, Brushes.Black, New Point(2, r.Y + 3))
                        Gr.DrawString(Format((Linija2 * 100) / DeljenikSuma, "0.00") & "%", txt, Brushes.Black, New Point(2, r.Y + 12))


                    Case 6
                        Gr.DrawString(Format(Linija2 / 1000, "0.00") & "kWh", txt, Brushes.Black, New Point(2, r.Y + 3))
                        Gr.DrawString(Format((Linija2 * 100) / DeljenikSuma, "0.00") & "%", txt, Brushes.Black, New Point(2, r.Y + 12))


                End Select

            End If
            ' YY places the row's two buttons level with its bar. Buttons are shown only for rows
            ' with a positive value.
            YY = r.Y
            If Linija > 0 Then

                Select Case Graf
                    Case 4
                        Gr.DrawString(Format(Linija, "0.00") & "m²", txt, drawBrush, r.X + r.Width, r.Y)
                        Gr.DrawString(Format((Linija * 100) / DeljenikSuma, "0.00") & "%", txt, drawBrush, r.X + r.Width, r.Y + 10)


                    Case 6
                        Gr.DrawString(Format(Linija / 1000, "0.00") & "kWh", txt, drawBrush, r.X + r.Width, r.Y)
                        Gr.DrawString(Format((Linija * 100) / DeljenikSuma, "0.00") & "%", txt, drawBrush, r.X + r.Width, r.Y + 10)


                End Select

                SubNewButtonVisible(i, YY, True)
                SubNewButton2Visible(i, YY, True)
            Else
                SubNewButtonVisible(i, YY, False)
                SubNewButton2Visible(i, YY, False)

            End If


        Next
        Dim tip1, tip2 As String
        tip1 = JezikNamespace.ModuleJezik.PovrsinaProzoraIBalkonskihVrata(FormIntro.Jezik)
        tip2 = JezikNamespace.ModuleJezik.ProcenatPovrsineFasade(FormIntro.Jezik)
        ' The status bar text combines two localized strings around UdeoProzora.
        ToolStripStatusUdeoProzora.Text = tip1 & MDIParent1.PodaciAll.PodaciE3.UdeoProzora & tip2
        txt.Dispose()


        Exit Sub

' This path frees the font before reporting, because the normal Dispose call was skipped.
Err_Renamed:
        If txt IsNot Nothing Then txt.Dispose()
        MsgBox("ErrorSubDraw7  " + CStr(Err().Number))

    End Sub

End Class
