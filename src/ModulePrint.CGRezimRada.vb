' Prints section 1.6 of a page: a gridded table of daily hours, days per week and hours per week
' for heating, ventilation, cooling and ventilation, plus a free-text note underneath. It reads
' the rows from the operating-mode grid on FormInputCG and the note from that form's
' RezimRadaCGopis. It picks the language of every label with FormIntro.Jezik. Vertical positions
' are multiples of the row height f measured from Ystart, and the running row counter x ties the
' grid, the labels, the data and the note to the same rows.
Imports EvdaRen.JezikNamespace

Partial Module ModulePrint

    Public Sub SubDrawCGrezimRadaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        
        ' Any runtime error skips the rest of the drawing and shows the error number in a message
        ' box; anything already drawn stays on the page.
        On Error GoTo ErrorSubDrawCGrezimRadaZaZonu
        
        Dim i, j, k, NumRowsOfRezCG, NumColumnsOfRezCG As Integer
        Dim xPos(10) As Integer
        Dim s As String
        Dim s1(6), s2(6) As String
        Dim GraphicDevice As Graphics
        Dim v As Object
        Dim x As Decimal
        Dim g, h As Integer
        Dim ns, nc As Integer
        
        ' Column left edges in page units: 1 holds the row labels, 2 to 4 hold the three value
        ' columns, and 5 is the right border.
        xPos(0) = 10
        xPos(1) = 100
        xPos(2) = 200 'Range x:"Važnost", y:"Vrijeme rada: sat dnevno"
        xPos(3) = 400 'Range x:"Važnost", y:"Vrijeme rada: dana sedmicno"
        xPos(4) = 600 'Range x:"Važnost", y:"Vrijeme rada: sati sedmicno"
        xPos(5) = 790
        
        ' Late-bound as Object, so the RowCount, ColumnCount and Item calls below are resolved at
        ' run time.
        v = FormInputCG.DataGridViewRezimRadaCG
        
        s = ""
        x = 0
        
        ' g lifts each grid line above its text row and h pushes the border outside the column
        ' edges, both by 8 units.
        g = 8
        h = 8
        
        GraphicDevice = e.Graphics
        
        'grid of the table
        If FormPrint.DrawGridCGboolean = True Then
            
            ns = 5
            nc = 1
            NumRowsOfRezCG = 16
            
            j = 1
            NumColumnsOfRezCG = 4
            For i = 0 To (NumRowsOfRezCG - NumColumnsOfRezCG) Step 2 'horizontal lines
                GraphicDevice.DrawLine(Pens.Gray, xPos(nc) - h, Ystart + f * i - g, xPos(ns) + h, Ystart + f * i - g)
            Next i
            GraphicDevice.DrawLine(Pens.Gray, xPos(nc) - h, Ystart + f * NumRowsOfRezCG - g, xPos(ns) + h, Ystart + f * NumRowsOfRezCG - g)
            GraphicDevice.DrawLine(Pens.Gray, xPos(nc) - h, Ystart + f * 0 - g, xPos(nc) - h, Ystart + f * NumRowsOfRezCG - g)
            GraphicDevice.DrawLine(Pens.Gray, xPos(ns) + h, Ystart + f * 0 - g, xPos(ns) + h, Ystart + f * NumRowsOfRezCG - g)
            
            ' Column dividers start at row 2, under the caption. The one left of column 2 runs to
            ' row 16; the others stop at row 12, leaving the note area undivided.
            For i = 2 To ns - 1 Step 1 'vertical dashes
                If i = 2 Then
                    GraphicDevice.DrawLine(Pens.Gray, xPos(i) - h, Ystart + f * (j + 1) - g, xPos(i) - h, Ystart + f * NumRowsOfRezCG - g)
                Else
                    GraphicDevice.DrawLine(Pens.Gray, xPos(i) - h, Ystart + f * (j + 1) - g, xPos(i) - h, Ystart + f * (NumRowsOfRezCG - 4) - g)
                End If
            Next i
            
        End If
        
        'Caption of the table and the headers
        
        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        
        'table caption
        s = RezimRada(FormIntro.Jezik)
        e.Graphics.DrawString("1.6  " & s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, Xstart, Ystart + f * x)
        
        'row 1
        x = x + 1.4
        s = CasovaDnevno(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(2), Ystart + f * x)
        s = "ON  " & DanaSedmicno(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(3), Ystart + f * x)
        s = CasovaSedmicno(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(4), Ystart + f * x)
        
        'row 2
        x = x + 1
        s = "[h/d]"
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(2), Ystart + f * x)
        s = "[d/sed]"
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(3), Ystart + f * x)
        s = "[h/sed]"
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(4), Ystart + f * x)
        
        x = x + 1.5
        s = Grijanje(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(1), Ystart + f * x)
        
        x = x + 2
        s = Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(1), Ystart + f * x)
        
        x = x + 2
        s = Hladjenje(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(1), Ystart + f * x)
        
        x = x + 2
        s = Ventilacija(FormIntro.Jezik)
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(1), Ystart + f * x)
        
        'master's data
        
        ns = 24
        nc = 100
        
        ' Rewinds from 9.9 to 3.9 so that each grid row's values line up with its label; each row
        ' then advances x by 2.
        x = x - 6
        For i = 0 To v.rowcount - 1
            For j = 1 To v.ColumnCount - 1
                ' Grid column j goes under xPos(j+1), and column 0 is skipped. A value up to 24
                ' characters prints on one line.
                s1(j) = v.Item(j, i).Value
                If Not Len(s1(j)) > ns Then e.Graphics.DrawString(s1(j), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(j + 1), Ystart + f * x)
                ' For 25 to 48 characters the text splits at 24. A 30-character value prints
                ' characters 1 to 24 on its row and 25 to 30 one row lower. x is restored
                ' afterwards, so the next cell stays on the same row. Longer values are not drawn.
                If Len(s1(j)) > ns And Len(s1(j)) <= ns * 2 Then
                    s2(1) = Mid(s1(j), 1, ns)
                    s2(2) = Mid(s1(j), ns + 1, ns)
                    e.Graphics.DrawString(s2(1), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(j + 1), Ystart + f * x)
                    x = x + 1
                    e.Graphics.DrawString(s2(2), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(j + 1), Ystart + f * x)
                    x = x - 1
                End If
            Next j
            x = x + 2
        Next i
        
        'Napomena
        s = ModuleJezik.KratakKomentar(FormIntro.Jezik)
        ' After four data rows x is 11.9, so the note label sits just below the row-12 grid line.
        e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Regular), Brushes.Black, xPos(1), Ystart + f * x)
        
        s = FormInputCG.RezimRadaCGopis
        
        'first row
        
        If Len(s) <= nc Then
            e.Graphics.DrawString(s, New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(2), Ystart + f * x)
        End If
        
        If Len(s) > nc And Len(s) <= nc * 2 Then
            s1(1) = Mid(s, 1, nc)
            s1(2) = Mid(s, nc + 1, Len(s) - nc)
            For k = 1 To 2
                e.Graphics.DrawString(s1(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(2), Ystart + f * x)
                x = x + 1
            Next k
        End If
        
        If Len(s) > nc * 2 And Len(s) <= nc * 3 Then
            s1(1) = Mid(s, 1, nc)
            s1(2) = Mid(s, nc + 1, nc)
            ' Mid returns only what is left past character 201, so the final line holds the
            ' remainder.
            s1(3) = Mid(s, nc * 2 + 1, Len(s) - nc)
            For k = 1 To 3
                e.Graphics.DrawString(s1(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(2), Ystart + f * x)
                x = x + 1
            Next k
        End If
        
        If Len(s) > nc * 3 And Len(s) <= nc * 4 Then
            s1(1) = Mid(s, 1, nc)
            s1(2) = Mid(s, nc + 1, nc)
            s1(3) = Mid(s, nc * 2 + 1, nc)
            s1(4) = Mid(s, nc * 3 + 1, Len(s) - nc)
            For k = 1 To 4
                e.Graphics.DrawString(s1(k), New Font(CurrentFont, CurrentFontSize1, FontStyle.Bold), Brushes.Black, xPos(2), Ystart + f * x)
                x = x + 1
            Next k
        End If
        
Exit Sub
ErrorSubDrawCGrezimRadaZaZonu:

MsgBox("ErrorSubDrawCGrezimRadaZaZonu  " & Err.Number)

End Sub
End Module
