' Prints the ventilation and infiltration table for one zone onto a page during a PrintPage event,
' placing rows in steps of f units starting at Ystart. It can draw a gray grid first, then a bold
' title, two caption rows, the first row of the FormInputCG ventilation grid and a comment wrapped
' into fixed-width lines. The vertical position is kept in DatagridItem as a count of f-sized
' lines, so each element is drawn at Ystart plus f times that count. The page header and page
' number are drawn last, and the two fonts created here are disposed on both the normal and the
' error path.
Imports System.Drawing.Drawing2D

Imports System.Drawing.Printing
Imports System.Drawing
Imports EvdaRen.JezikNamespace



Partial Module ModulePrint
    ''' <summary>
    ''' Xstart places only the title; every other element uses the fixed x offsets below, so the
    ''' table does not move with Xstart.
    ''' </summary>
    Sub SubDrawCGventilacijaInfiltracijaZaZonu(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Xstart As Integer, ByVal Ystart As Integer, ByVal f As Integer)
        ' On any runtime error, execution jumps to ErrorHandler, which shows the error number and
        ' disposes whichever fonts exist, so the rest of the page is not drawn.
        On Error GoTo ErrorHandler
        'parameter f determines lines spacing

        Const MaxColumns As Integer = 10
        Dim ColumnHeader As Integer
        Dim FirstLine, SecondLine As String

        Dim l, i, j, k, LCDcolumnNumber, LineCounter, CharCounter, TabCounter, Mother As Integer
        Dim LastColumn, HeaderRow As Integer
        Dim BrushSelector As Integer
        Dim MyPen As Pen
        Dim MyGraphic As Graphics

        ' Left edges of the columns in page units; x(1) to x(5) hold the caption and data columns,
        ' and x(8) is the right edge of the grid.
        Dim x(MaxColumns) As Integer
        Dim StringData(6), LineFragment(6) As String
        Dim RowNumberLimit As Integer
        Dim BasicString, TabString As String
        Dim MyCell As Object
        Dim BoldFont, RegularFont As Font

        Dim DatagridItem As Decimal
        Dim DatagridStep As Decimal

        'column positions
        x(0) = 10    '          Margin zone
        x(1) = 100    'Protusni iznosi
        '------------------------------------------------------Ventilacija i infiltracija
        x(2) = 170
        x(3) = 340
        x(4) = 500
        x(5) = 660
        '------------------------------------------------------Ventilacija i infiltracija
        x(6) = 650   '              Reference materijala na 650 tacku
        x(7) = 700
        x(8) = 790
        '*******************************************************

        'variables delaration for data grid reading
        MyCell = FormInputCG.DataGridViewVentilacijaInfiltracijaCG
        'string initial definition
        BasicString = ""

        'init printing parameters
        DatagridItem = 0


        ' definition for default values
        i = 8                           'left column border
        l = 8                           'right column border

        MyGraphic = e.Graphics      'initialize GDI+ drawing fields
        DatagridStep = 0.45

        ' Horizontal lines fall at rows 0, 2, 4 and 6, with a closing line at row 10; with f = 15
        ' and Ystart = 100 they land at y = 92, 122, 152, 182 and 242.
        If FormPrint.DrawGridCGboolean Then
            LastColumn = 8
            j = 1
            k = 10
            HeaderRow = 1
            RowNumberLimit = 4
            For LineCounter = 0 To k - RowNumberLimit Step 2
                MyGraphic.DrawLine(System.Drawing.Pens.Gray, x(j) - i, Ystart + (f * LineCounter) - l, x(LastColumn) + i, Ystart + (f * LineCounter) - l)
            Next
            MyGraphic.DrawLine(System.Drawing.Pens.Gray, x(j) - i, Ystart + (f * k) - l, x(LastColumn) + i, Ystart + (f * k) - l)
            MyGraphic.DrawLine(System.Drawing.Pens.Gray, x(j) - i, Ystart + (f * 0) - l, x(j) - i, Ystart + (f * k) - l)
            MyGraphic.DrawLine(System.Drawing.Pens.Gray, x(LastColumn) + i, Ystart + (f * 0) - l, x(LastColumn) + i, Ystart + (f * k) - l)

            ' Inner dividers start at row 2, below the title band; the one left of x(2) runs down
            ' to row 10 so it also separates the comment caption from its text, while the others
            ' stop at row 6.
            For LineCounter = 2 To 5
                If LineCounter = 2 Then
                    MyGraphic.DrawLine(System.Drawing.Pens.Gray, x(LineCounter) - i, Ystart + (f * (HeaderRow + 1)) - l, x(LineCounter) - i, Ystart + (f * k) - l)
                Else
                    MyGraphic.DrawLine(System.Drawing.Pens.Gray, x(LineCounter) - i, Ystart + (f * (HeaderRow + 1)) - l, x(LineCounter) - i, Ystart + (f * (k - 4)) - l)

                End If
            Next
        End If
        SubFontCG(FormPrint.PrintStyle, CurrentFont)
        ' Both fonts take the face in CurrentFont and the size in CurrentFontSize1, read after
        ' SubFontCG has been called with the current print style.
        BoldFont = New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Bold)
        RegularFont = New Font(CurrentFont, CSng(CurrentFontSize1), FontStyle.Regular)

        'reading tab;
        BasicString = VentilacijaInfiltracija(FormIntro.Jezik)
        ' The title is at row 0 and the first caption row at 1.4, leaving extra space under the
        ' bold title.
        e.Graphics.DrawString(BasicString, BoldFont, Brushes.Black, CSng(Xstart), CSng(Ystart + (f * (DatagridItem))))
        DatagridItem = DatagridItem + 1.4

        BasicString = Infiltracija(FormIntro.Jezik)
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(1)), CSng(Ystart + (f * (DatagridItem))))

        BasicString = RadniRezim(FormIntro.Jezik)
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(2)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = RadniRezim(FormIntro.Jezik)
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(3)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = RadniRezim(FormIntro.Jezik)
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(4)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = RadniRezim(FormIntro.Jezik)
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(5)), CSng(Ystart + (f * (DatagridItem))))

        DatagridItem = DatagridItem + 1

        ' Unit labels go on the second caption row at 2.4; the first column's second line holds
        ' only its unit.
        BasicString = " [izm/h]"

        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(1)), CSng(Ystart + (f * (DatagridItem))))

        BasicString = PrirodnaVentilacija(FormIntro.Jezik) + " [izm/h]"
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(2)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = MasinVentilacija(FormIntro.Jezik) + " [izm/h]"
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(3)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = Protok(FormIntro.Jezik) + " [izm/h]"
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(4)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = Rekuperacija(FormIntro.Jezik) + " [%]"
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(5)), CSng(Ystart + (f * (DatagridItem))))
        DatagridItem = DatagridItem + 1

        ' A cell value of up to 18 characters fits on one line; one of 19 to 36 characters is
        ' split over two lines; a longer value is not drawn.
        Mother = 18  'max number of characters per line
        ColumnHeader = 100
        TabCounter = 0

        ' Only row 0 of the grid is read, and column 0 is skipped; grid column n is drawn at x(n),
        ' so the grid's columns map straight onto the positions set above.
        For LineCounter = 1 To MyCell.ColumnCount - 1

            StringData(LineCounter) = MyCell.Item(LineCounter, TabCounter).Value

            If Len(StringData(LineCounter)) <= (Mother) Then

                ' A short value is drawn half a line lower, at 3.9, halfway between the two lines
                ' a split value uses (3.4 and 4.4).
                e.Graphics.DrawString(StringData(LineCounter), BoldFont, Brushes.Black, CSng(x(LineCounter)), CSng(Ystart + (f * (DatagridItem + 0.5))))
            End If

            If Len(StringData(LineCounter)) > Mother And Len(StringData(LineCounter)) <= Mother * 2 Then

                LineFragment(1) = Mid(StringData(LineCounter), 1, Mother)
                LineFragment(2) = Mid(StringData(LineCounter), Mother + 1, Mother)

                e.Graphics.DrawString(LineFragment(1), BoldFont, Brushes.Black, CSng(x(LineCounter)), CSng(Ystart + (f * (DatagridItem))))
                DatagridItem = DatagridItem + 1
                e.Graphics.DrawString(LineFragment(2), BoldFont, Brushes.Black, CSng(x(LineCounter)), CSng(Ystart + (f * (DatagridItem))))
                ' The row is restored after the second fragment so the next column starts on the
                ' same line.
                DatagridItem = DatagridItem - 1

            End If
        Next
        ' Leaves room for a two-line value plus a gap, so the comment row starts at 5.9.
        DatagridItem = DatagridItem + 2.5

        '********************************************************************Komentar Reading tab;
        BasicString = Komentar(FormIntro.Jezik)
        e.Graphics.DrawString(BasicString, RegularFont, Brushes.Black, CSng(x(1)), CSng(Ystart + (f * (DatagridItem))))
        BasicString = FormInputCG.VentilacijaInfiltracijaCGopis
        ' The comment is cut into 100-character lines, one row each, for up to four lines; for
        ' example, 250 characters give lines of 100, 100 and 50. A comment longer than 400
        ' characters is not drawn.
        If Len(BasicString) <= (ColumnHeader) Then
            e.Graphics.DrawString(BasicString, BoldFont, Brushes.Black, CSng(x(2)), CSng(Ystart + (f * (DatagridItem))))
        End If

        If Len(BasicString) > ColumnHeader And Len(BasicString) <= ColumnHeader * 2 Then

            StringData(1) = Mid(BasicString, 1, ColumnHeader)
            ' The last fragment takes the rest of the string, because Mid stops at the end of the
            ' text.
            StringData(2) = Mid(BasicString, ColumnHeader + 1, Len(BasicString) - ColumnHeader)

            For LineCounter = 1 To 2

                e.Graphics.DrawString(StringData(LineCounter), BoldFont, Brushes.Black, CSng(x(2)), CSng(Ystart + (f * DatagridItem)))
                DatagridItem = DatagridItem + 1
            Next

        End If

        If Len(BasicString) > ColumnHeader * 2 And Len(BasicString) <= ColumnHeader * 3 Then

            StringData(1) = Mid(BasicString, 1, ColumnHeader)
            StringData(2) = Mid(BasicString, ColumnHeader + 1, ColumnHeader)
            ' As above, this last piece ends where the string ends.
            StringData(3) = Mid(BasicString, ColumnHeader * 2 + 1, Len(BasicString) - ColumnHeader)


            For LineCounter = 1 To 3

                e.Graphics.DrawString(StringData(LineCounter), BoldFont, Brushes.Black, CSng(x(2)), CSng(Ystart + (f * DatagridItem)))
                DatagridItem = DatagridItem + 1
            Next

        End If


        If Len(BasicString) > ColumnHeader * 3 And Len(BasicString) <= ColumnHeader * 4 Then
            'stringdata(1) declaration for string fragments used for long string printing
            StringData(1) = Mid(BasicString, 1, ColumnHeader)                      'string long text printing fragmets optimized limit for one line printing
            StringData(2) = Mid(BasicString, ColumnHeader + 1, ColumnHeader)
            StringData(3) = Mid(BasicString, ColumnHeader * 2 + 1, ColumnHeader)
            ' The fourth line holds whatever is left after the first 300 characters.
            StringData(4) = Mid(BasicString, ColumnHeader * 3 + 1, Len(BasicString) - ColumnHeader)

            'print table>2 lines
            For LineCounter = 1 To 4
                e.Graphics.DrawString(StringData(LineCounter), BoldFont, Brushes.Black, CSng(x(2)), CSng(Ystart + (f * DatagridItem)))
                DatagridItem = DatagridItem + 1
            Next

        End If

        ' The page header and page number are drawn after the table on the same Graphics.
        SubDrawObvivelHeader(sender, e)
        SubDrawPageNumber(sender, e)
        ' Fonts are disposed only after every DrawString that uses them has run.
        BoldFont.Dispose()
        RegularFont.Dispose()
        Exit Sub

ErrorHandler:
        MsgBox("ErrorSubDrawCGventilacijaInfiltracijaZaZonu  " & Err.Number)
        ' Each check guards against a failure that happens before that font was created.
        If BoldFont IsNot Nothing Then BoldFont.Dispose()
        If RegularFont IsNot Nothing Then RegularFont.Dispose()


    End Sub

End Module
