''' <summary>
''' A pop-up numeric keypad form. Its digit, separator, clear and backspace buttons build an entry
''' string that is shown in LabelDisplay. A caller opens it through SubNumeric, which places the
''' form next to the calling control and stores a source code in LabelSource. On OK,
''' SubConvertStringToNumber parses the displayed text into NumberFromString. The source code then
''' decides which field on FormS1 or FormFx receives the value.
''' </summary>
Public Class FormNumeric
    ''' <summary>
    ''' Holds the entry as it is typed and mirrors LabelDisplay.Text after each button. "0" is the
    ''' empty placeholder.
    ''' </summary>
    Dim s As String = "0"
    ''' <summary>
    ''' Set by SubNumeric and reapplied in the Activated handler, so the form returns to the same
    ''' spot whenever it regains focus.
    ''' </summary>
    Public x As Integer
    Public y As Integer
    Public NumberFromString As Decimal

    Private Sub FormNumeric_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Top = y
        Me.Left = x
    End Sub

    Private Sub FormNumeric_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' A zero typed while the entry is just "0" is ignored, which prevents leading zeros such
        ' as "00".
        If s = "0" Then
        Else
            s &= "0"
            LabelDisplay.Text = s
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' When the display shows only the placeholder "0", it is dropped, so pressing 1 gives "1"
        ' rather than "01". Buttons 2 to 9 follow the same pattern.
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "1"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "2"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "3"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "4"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "5"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "6"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "7"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "8"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If LabelDisplay.Text = "0" Then
            s = ""
        End If
        s &= "9"
        LabelDisplay.Text = s
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        s = "0"
        LabelDisplay.Text = s
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Leaves early if a "," or "." is already present, so the entry holds at most one
        ' separator. Pressing it on "0" gives "0,", and later digits append to give "0,5".
        Dim i, p As Integer
        p = Len(s)
        For i = 1 To p
            If Mid(s, i, 1) = "," Then Exit Sub
            If Mid(s, i, 1) = "." Then Exit Sub
        Next
        s &= ","
        LabelDisplay.Text = s
    End Sub

    Private Sub ButtonCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCE.Click
        ' Removes the last character. Backspace on "5" leaves an empty display, and the next digit
        ' then starts a new entry, for example "7".
        If Len(s) > 0 Then
            s = Mid(s, 1, Len(s) - 1)
            LabelDisplay.Text = s
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim sbis As String = LabelDisplay.Text
        Dim sillisis As Decimal

        ' The parsed value comes back through the shared field NumberFromString rather than a
        ' return value.
        SubConvertStringToNumber(LabelDisplay.Text)
        sillisis = NumberFromString


        ' LabelSource holds the code that SubNumeric stored. Codes 5 to 12, and any code not
        ' listed, do nothing.
        Select Case LabelSource.Text
            Case "1"
                FormS1.TextBoxMatDeb.Text = sillisis
            Case "2"
                FormS1.TextBoxMat1Sir.Text = sillisis
            Case "3"
                FormS1.TextBoxMat2Sir.Text = sillisis
            Case "5"
            Case "6"
            Case "7"
            Case "8"
            Case "10"
            Case "11"
            Case "12"
            Case "15"
                ' Stores the value and shows it with invariant culture, so the separator is ".".
                ' It then resets the box colour to white and calls SubCalcFx to recompute.
                FormFx.Tlokal = sillisis
                FormFx.TextBoxTlokal.Text = FormFx.Tlokal.ToString(System.Globalization.CultureInfo.InvariantCulture)
                FormFx.TextBoxTlokal.BackColor = Color.White
                FormFx.SubCalcFx()
            Case "16"
                FormFx.Ti = sillisis
                FormFx.TextBoxTi.Text = FormFx.Ti.ToString(System.Globalization.CultureInfo.InvariantCulture)
                FormFx.TextBoxTi.BackColor = Color.White
                FormFx.SubCalcFx()
            Case "17"
                FormFx.Te = sillisis
                FormFx.TextBoxTe.Text = FormFx.Te.ToString(System.Globalization.CultureInfo.InvariantCulture)
                FormFx.TextBoxTe.BackColor = Color.White
                FormFx.SubCalcFx()
        End Select
    End Sub

    ''' <summary>
    ''' Splits the text at the first "," or "." and adds the fraction part scaled down. For example,
    ''' "12,5" has j=4 and the separator at i=3, which gives 12 + 5/10^1 = 12.5.
    ''' </summary>
    Sub SubConvertStringToNumber(ByVal m As String) 'input a string with a decimal and convert it to a number (decimal)
        Dim i, j As Integer
        Dim st1, st2, st3 As String
        ' Empty text or a single space yields 0.
        If m = "" Or m = " " Or m = Nothing Then
            NumberFromString = 0
        Else : st2 = "" : st1 = ""
            j = Len(m)
            For i = 1 To j
                st3 = Mid(m, i, 1)
                If st3 = "," Or st3 = "." Then
                    st2 = Mid(m, 1, i - 1)
                    st1 = Mid(m, i + 1, j - i)
                    ' j-i is the number of digits after the separator. For "0," the fraction part
                    ' is empty, so Val gives 0.
                    m = Val(st2) + Val(st1) / (10 ^ (j - i))
                    NumberFromString = CDec(m)
                    Exit Sub
                End If
                ' Runs on each pass before any separator is found. With no separator, it leaves
                ' Val of the whole string.
                NumberFromString = Val(m)
            Next
        End If
    End Sub

    Sub SubNumeric(ByVal sender As Object, ByVal i As Integer)
        Me.Show()
        ' Places the form 70 units below the bottom edge of the sender and at its right edge.
        ' sender is Object, so these are late-bound member lookups.
        y = sender.top + sender.height + 70
        x = sender.left + sender.width
        LabelTop.Text = y
        LabelLeft.Text = x
        Me.Top = y
        Me.Left = x
        ' Stored as text so ButtonOK_Click can later select the target field.
        LabelSource.Text = i
        Me.BringToFront()
    End Sub

End Class
