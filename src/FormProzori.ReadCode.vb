' Reads a coded text of window records typed into TextBoxProzoriCode, splits it into records and
' fields, and fills matching rows of DataGridView1 with the values. The button handler calls
' SubReadCode, which walks the text with a cursor that jumps from one "!" record marker to the
' next and peels off the fields separated by "_". Thirteen numeric fields pass through
' FormNumeric.SubConvertStringToNumber and are read back from FormNumeric.NumberFromString, so
' each call must come right before its read. Only records whose window-type field is 1, 2 or 3 are
' written, and the grid's rows must already exist.
Partial Public Class FormProzori
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parses the whole text box in one pass and writes the results straight into DataGridView1;
    ''' locals start fresh on each call. A record has the shape !T_f1_..._f30_f31! where T is the
    ''' frame-type code, f1 to f30 each end with "_" and f31 ends with "!". The closing "!" of one
    ''' record also serves as the opening "!" of the next, so records can be chained without extra
    ''' characters between them.
    ''' </summary>
    Sub SubReadCode()

        ' Works on a copy of the text taken once at the start; every position below is 1-based,
        ' matching Mid and Len.
        Dim DataString As String
        DataString = TextBoxProzoriCode.Text

        ' LengthInt is the offset from CursorInt to the last separator consumed in the current
        ' record, so the next field always starts at CursorInt + LengthInt + 1.
        Dim LengthInt As Integer
        ' ColumnInt counts fields consumed in the current record and is zeroed whenever a record
        ' ends; the grid writes use fixed column names rather than this counter.
        Dim ColumnInt As Integer
        ' RowInt counts records seen so far; minus one it becomes the grid row index.
        Dim RowInt As Integer
        Dim CursorInt As Integer
        ' FrameTypeInt is reused as the search offset in every field loop: after a loop that finds
        ' its separator it holds the distance to it, and after one that finds nothing it is 11.
        Dim FrameTypeInt As Integer
        Dim TextLengthInt As Integer

        CursorInt = 0
        FrameTypeInt = 0
        Dim Vrij(50) As String
        CursorInt = 0
        For CursorInt = 0 To 50
            Vrij(CursorInt) = ""
        Next CursorInt

        ' These field variables are declared once for the whole call, not per record. When a
        ' field's separator is not found the variable is left unchanged, so it carries the
        ' previous record's value, or an empty string in the first record.
        Dim FrameTypeString As String = ""
        Dim FrameType As String = ""
        Dim WindowType As String = ""
        Dim WindowWidthString As String = ""
        Dim WindowHeightString As String = ""
        Dim WindowPerimeterString As String = ""
        Dim WindowAreaString As String = ""
        Dim FrameWidthString As String = ""
        Dim FrameAreaString As String = ""
        Dim FrameFactorString As String = ""
        Dim JointLengthString As String = ""
        Dim GlassAreaString As String = ""
        Dim GlassPerimeterString As String = ""
        Dim PsiString As String = ""
        Dim UfString As String = ""
        Dim UgString As String = ""
        Dim UwString As String = ""
        Dim FormatWidth1 As String = ""
        Dim FormatWidth2 As String = ""
        Dim FormatWidth3 As String = ""
        Dim FormatWidth4 As String = ""
        Dim FormatHeight1 As String = ""
        Dim FormatHeight2 As String = ""
        Dim FormatHeight3 As String = ""
        Dim FormatHeight4 As String = ""
        Dim FormatID As String = ""
        Dim SpecificationCode As String = ""
        Dim TermoCode As String = ""
        Dim QuantityString As String = ""
        Dim JointClassString As String = ""
        Dim PermeabilityFactorString As String = ""
        Dim Vrij7 As String = ""
        Dim Vrij8 As String = ""

        ' Start state: the cursor will sit on a "!" and LengthInt = 1 points just past it; the
        ' frame-type step then adds 1 or 2 so that CursorInt + LengthInt lands on the "_" after
        ' the type.
        LengthInt = 1
        RowInt = 0
        ColumnInt = 0

        Dim LimitInt1 As Integer = 1
        ' The For's upper bound is taken once from this length; the guard inside the Do, not the
        ' bound, is what stops the scan when CursorInt is moved near the end.
        TextLengthInt = Len(DataString)

        ' The For advances one character at a time while hunting for "!", but once a record is
        ' parsed the code moves CursorInt itself and repeats the Do, so the next record is read
        ' without a For step. Exit For inside the Do leaves this outer loop, because the field
        ' searches are closed For loops that do not enclose it.
        For CursorInt = LimitInt1 To TextLengthInt
            Do
                ' Ends the whole scan when the cursor reaches the last two characters: with a
                ' 100-character text, a cursor of 99 or 100 stops parsing, so a "!" there never
                ' starts a record.
                If CursorInt >= Len(DataString) - 1 Then Exit For

                ' Any character other than "!" takes the Else branch, whose Exit Do hands control
                ' back to Next CursorInt, moving one character on.
                If Mid(DataString, CursorInt, 1) = "!" Then

                    ' The frame type is one character when "_" follows it at CursorInt + 2,
                    ' otherwise exactly two. For !5_ LengthInt goes from 1 to 2; for !12_ it goes
                    ' from 1 to 3; either way CursorInt + LengthInt then points at the "_" closing
                    ' the type.
                    If Mid(DataString, CursorInt + 2, 1) = "_" Then ' Jednocifrena tipologija?
                        FrameType = Mid(DataString, CursorInt + 1, 1)
                        LengthInt = LengthInt + 1
                    Else
                        FrameType = Mid(DataString, CursorInt + 1, 2)
                        LengthInt = LengthInt + 2
                    End If
                    ' Incremented for every record, including ones later rejected by the
                    ' window-type check, so a rejected record leaves its grid row untouched
                    ' instead of letting the next record take that row.
                    RowInt = RowInt + 1
                    ColumnInt = ColumnInt + 1

                    ' Each field loop looks up to 10 characters past the current separator for the
                    ' next "_", so a field can hold at most 9 characters. Example: for !5_1_1200_
                    ' with "!" at position 1, LengthInt is 2; offset 1 reads position 4 ("1"),
                    ' offset 2 reads position 5 ("_"), so the separator is found and LengthInt
                    ' becomes 4.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            ' Only the first character of the field is kept, whatever its length;
                            ' an empty field yields "_" here, which the next check turns into an
                            ' empty string.
                            WindowType = Mid(DataString, CursorInt + LengthInt + 1, 1)
                            If WindowType = "_" Then
                                WindowType = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' Same pattern as above, but the whole field is taken. Continuing the example,
                    ' positions 6 to 9 hold 1200 and the "_" at position 10 is found at offset 5;
                    ' Mid takes 5 - 1 = 4 characters and LengthInt goes from 4 to 9.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            ' An empty field, "_" directly after the separator, is found at offset
                            ' 1 and gives a zero-length Mid, so the value becomes an empty string.
                            WindowWidthString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If WindowWidthString = "_" Then
                                WindowWidthString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' Past the last character Mid returns an empty string instead of failing, so a
                    ' record cut short at the end of the text simply finds no more separators and
                    ' raises no error.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            WindowHeightString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If WindowHeightString = "_" Then
                                WindowHeightString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            WindowPerimeterString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If WindowPerimeterString = "_" Then
                                WindowPerimeterString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            WindowAreaString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If WindowAreaString = "_" Then
                                WindowAreaString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' Frame width is extracted like the others but is not passed through
                    ' FormNumeric below, so it reaches the grid exactly as typed.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FrameWidthString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FrameWidthString = "_" Then
                                FrameWidthString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FrameAreaString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FrameAreaString = "_" Then
                                FrameAreaString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FrameFactorString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FrameFactorString = "_" Then
                                FrameFactorString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            JointLengthString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If JointLengthString = "_" Then
                                JointLengthString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            GlassAreaString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If GlassAreaString = "_" Then
                                GlassAreaString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            GlassPerimeterString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If GlassPerimeterString = "_" Then
                                GlassPerimeterString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            PsiString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If PsiString = "_" Then
                                PsiString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            UfString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If UfString = "_" Then
                                UfString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            UgString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If UgString = "_" Then
                                UgString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            UwString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If UwString = "_" Then
                                UwString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' The four width parts, the four height parts and every field after them are
                    ' likewise stored as raw text with no numeric conversion.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatWidth1 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatWidth1 = "_" Then
                                FormatWidth1 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatWidth2 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatWidth2 = "_" Then
                                FormatWidth2 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatWidth3 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatWidth3 = "_" Then
                                FormatWidth3 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatWidth4 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatWidth4 = "_" Then
                                FormatWidth4 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatHeight1 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatHeight1 = "_" Then
                                FormatHeight1 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatHeight2 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatHeight2 = "_" Then
                                FormatHeight2 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatHeight3 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatHeight3 = "_" Then
                                FormatHeight3 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatHeight4 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatHeight4 = "_" Then
                                FormatHeight4 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' When a field is 10 or more characters long its search fails and LengthInt
                    ' stays put, so every later search starts from the same separator, fails the
                    ' same way, and the remaining fields keep their earlier values.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            FormatID = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If FormatID = "_" Then
                                FormatID = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            SpecificationCode = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If SpecificationCode = "_" Then
                                SpecificationCode = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            TermoCode = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If TermoCode = "_" Then
                                TermoCode = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            QuantityString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If QuantityString = "_" Then
                                QuantityString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            JointClassString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If JointClassString = "_" Then
                                JointClassString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            PermeabilityFactorString = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If PermeabilityFactorString = "_" Then
                                PermeabilityFactorString = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' Vrij7 is the thirtieth and last field closed by "_"; the thirty searches
                    ' must run in this order because each one starts from the separator the
                    ' previous one found.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "_" Then
                            Vrij7 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If Vrij7 = "_" Then
                                Vrij7 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ColumnInt = ColumnInt + 1
                            Exit For
                        End If
                    Next FrameTypeInt

                    ' The last field is closed by "!" instead of "_". If no "!" comes within 10
                    ' characters, CursorInt moves to the last separator found and LengthInt and
                    ' ColumnInt are reset, so the scan goes on from there.
                    For FrameTypeInt = 1 To 10
                        If Mid(DataString, CursorInt + LengthInt + FrameTypeInt, 1) = "!" Then
                            Vrij8 = Mid(DataString, CursorInt + LengthInt + 1, FrameTypeInt - 1)
                            If Vrij8 = "!" Then
                                Vrij8 = ""
                            End If
                            LengthInt = LengthInt + FrameTypeInt
                            ' LengthInt already includes FrameTypeInt here, so the new cursor is
                            ' the position of the closing "!", which also starts the next record.
                            CursorInt = CursorInt + LengthInt
                            ' Resetting LengthInt to 1 with the cursor on a "!" recreates the
                            ' start state, and because the Do repeats without going through Next,
                            ' the next record is parsed from this same "!" at once.
                            LengthInt = 1
                            ColumnInt = 0
                            Exit For
                        End If
                    Next FrameTypeInt
                    ' A For loop that runs to completion leaves FrameTypeInt at 11, so this branch
                    ' runs only when no closing "!" was found; the Exit For above leaves it at 10
                    ' or less. The values gathered so far are still converted and written below,
                    ' and in the usual case the cursor then rests on a "_", so the Do's Else
                    ' branch hands back to Next and the scan resumes one character later.
                    If FrameTypeInt > 10 Then
                        CursorInt = CursorInt + LengthInt
                        LengthInt = 1
                        ColumnInt = 0
                    End If

                    ' Checked after a record is parsed but before it is written: the 50th record
                    ' sets RowInt to 50 and ends the scan, so at most 49 grid rows, indices 0 to
                    ' 48, are ever filled.
                    If RowInt > 49 Then Exit For

                    ' Each conversion is a call followed by a read of
                    ' FormNumeric.NumberFromString, which holds the result of the most recent
                    ' call; the pairs must stay adjacent and in this order, or a field would
                    ' receive another field's result.
                    FormNumeric.SubConvertStringToNumber(WindowWidthString)
                    WindowWidthString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(WindowHeightString)
                    WindowHeightString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(WindowPerimeterString)
                    WindowPerimeterString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(WindowAreaString)
                    WindowAreaString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(FrameAreaString)
                    FrameAreaString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(FrameFactorString)
                    FrameFactorString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(JointLengthString)
                    JointLengthString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(GlassAreaString)
                    GlassAreaString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(GlassPerimeterString)
                    GlassPerimeterString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(PsiString)
                    PsiString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(UfString)
                    UfString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(UgString)
                    UgString = FormNumeric.NumberFromString

                    FormNumeric.SubConvertStringToNumber(UwString)
                    UwString = FormNumeric.NumberFromString

                    ' Since WindowType holds at most one character, only the exact values 1, 2 and
                    ' 3 lead to the writes; anything else, including an empty field, skips them,
                    ' and because RowInt has already advanced, that row keeps its earlier
                    ' contents.
                    Dim Provjera As Boolean = True

                    Select Case WindowType
                        Case "1", "2", "3"
                            Provjera = True
                        Case Else
                            Provjera = False
                    End Select

                    ' Writes go to row RowInt - 1, so the first record lands in row 0. The grid
                    ' must already hold that many rows: DataGridView.Item raises an exception for
                    ' a row index past the end, and no rows are added here.
                    If Provjera = True Then

                        DataGridView1.Item("ColumnTipProzora", RowInt - 1).Value = WindowType
                        DataGridView1.Item("ColumnSirinaProzora", RowInt - 1).Value = WindowWidthString
                        DataGridView1.Item("ColumnVisinaProzora", RowInt - 1).Value = WindowHeightString
                        DataGridView1.Item("ColumnObimProzora", RowInt - 1).Value = WindowPerimeterString
                        DataGridView1.Item("ColumnPovrsinaProzora", RowInt - 1).Value = WindowAreaString

                        DataGridView1.Item("ColumnSirinaRama", RowInt - 1).Value = FrameWidthString
                        DataGridView1.Item("ColumnPovrsinaRama", RowInt - 1).Value = FrameAreaString

                        DataGridView1.Item("ColumnFrameFactor", RowInt - 1).Value = FrameFactorString
                        DataGridView1.Item("ColumnDuzinaFuga", RowInt - 1).Value = JointLengthString

                        DataGridView1.Item("ColumnPovrsinaStakla", RowInt - 1).Value = GlassAreaString
                        DataGridView1.Item("ColumnObimStakla", RowInt - 1).Value = GlassPerimeterString

                        DataGridView1.Item("ColumnPsi", RowInt - 1).Value = PsiString

                        DataGridView1.Item("ColumnUf", RowInt - 1).Value = UfString
                        DataGridView1.Item("ColumnUg", RowInt - 1).Value = UgString
                        DataGridView1.Item("ColumnUw", RowInt - 1).Value = UwString

                        DataGridView1.Item("ColumnSirina1", RowInt - 1).Value = FormatWidth1
                        DataGridView1.Item("ColumnSirina2", RowInt - 1).Value = FormatWidth2
                        DataGridView1.Item("ColumnSirina3", RowInt - 1).Value = FormatWidth3
                        DataGridView1.Item("ColumnSirina4", RowInt - 1).Value = FormatWidth4

                        DataGridView1.Item("ColumnVisina1", RowInt - 1).Value = FormatHeight1
                        DataGridView1.Item("ColumnVisina2", RowInt - 1).Value = FormatHeight2
                        DataGridView1.Item("ColumnVisina3", RowInt - 1).Value = FormatHeight3
                        DataGridView1.Item("ColumnVisina4", RowInt - 1).Value = FormatHeight4

                        DataGridView1.Item("ColumnIDrama", RowInt - 1).Value = FormatID
                        DataGridView1.Item("ColumnOznakaSpecifikacije", RowInt - 1).Value = SpecificationCode
                        DataGridView1.Item("ColumnOznakaTermo", RowInt - 1).Value = TermoCode

                        DataGridView1.Item("ColumnBrojKomada", RowInt - 1).Value = QuantityString
                        DataGridView1.Item("ColumnKlasaSpojeva", RowInt - 1).Value = JointClassString
                        DataGridView1.Item("ColumnKoefPropustljivosti", RowInt - 1).Value = PermeabilityFactorString

                        DataGridView1.Item("ColumnPom7", RowInt - 1).Value = Vrij7
                        DataGridView1.Item("ColumnPom8", RowInt - 1).Value = Vrij8

                    End If

                Else
                    Exit Do
                End If
            Loop
        Next CursorInt

    End Sub

    ''' <summary>
    ''' Empty handler: clicking cell content in the grid triggers nothing.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Parsing runs only from this button, not as the text changes; each click rewrites the grid
    ''' rows of accepted records and leaves other rows with whatever they held before.
    ''' </summary>
    Private Sub ButtonVentCodeRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVentCodeRead.Click

        SubReadCode()

    End Sub

    ''' <summary>
    ''' Empty, so editing the code text has no effect until the button is pressed.
    ''' </summary>
    Private Sub TextBoxProzoriCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxProzoriCode.TextChanged

    End Sub

    ''' <summary>
    ''' Empty handler; clicking the picture does nothing.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

End Class
