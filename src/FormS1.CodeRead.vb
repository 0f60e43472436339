' Rebuilds the form's layer data from the code text in TextBoxCode, and exports the drawn sketch
' as a bitmap. A read runs in a fixed order. SubResetAll empties the layer arrays and their Pom
' copies, SubGridClear blanks the grid, and SubCodeRead parses the text layer by layer.
' SubFindAllSlojevi runs once LoadSklop is false again. For each layer the parser sets
' SslojSelected and hands the material to FormM1, which transfers it as part A or B, while the
' numbers pass through FormNumeric for conversion. Saving draws through ModuleS1.SubDraw onto an
' enlarged bitmap.
Imports System.Security.Permissions
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears slots 0 to 14 of the layer arrays, both the working set and the Pom set, so a read
    ''' starts from empty IDs, white colours and zero values; the sums and SUval are zeroed after
    ''' the loop.
    ''' </summary>
    Sub SubResetAll()
        For S = 0 To 14
            SHet(S) = False
            SMatID(S) = ""
            SMat1ID(S) = ""
            SMat2ID(S) = ""
            SMatIDjus(S) = ""
            SMat1IDjus(S) = ""
            SMat2IDjus(S) = ""
            SMatIDen(S) = ""
            SMat1IDen(S) = ""
            SMat2IDen(S) = ""
            SMatOpis(S) = ""
            SMat1Opis(S) = ""
            SMat2Opis(S) = ""
            SMatOpisCir(S) = ""
            SMat1OpisCir(S) = ""
            SMat2OpisCir(S) = ""
            SMatRo(S) = 0
            SMat1Ro(S) = 0
            SMat2Ro(S) = 0
            SMatCe(S) = 0
            SMat1Ce(S) = 0
            SMat2Ce(S) = 0
            SMatLa(S) = 0
            SMat1La(S) = 0
            SMat2La(S) = 0
            SMatMi(S) = 0
            SMat1Mi(S) = 0
            SMat2Mi(S) = 0
            SMatXr(S) = 0
            SMat1Xr(S) = 0
            SMat2Xr(S) = 0
            SMatXm(S) = 0
            SMat1Xm(S) = 0
            SMat2Xm(S) = 0
            SMatCol1(S) = 0
            SMat1Col1(S) = 0
            SMat2Col1(S) = 0
            SMatCol2(S) = 0
            SMat1Col2(S) = 0
            SMat2Col2(S) = 0
            SMatHatch(S) = 0
            SMat1Hatch(S) = 0
            SMat2Hatch(S) = 0
            SMatColor1(S) = Color.White
            SMat1Color1(S) = Color.White
            SMat2Color1(S) = Color.White
            SMatSir(S) = 0
            SMat1Sir(S) = 0
            SMat2Sir(S) = 0
            SMatDeb(S) = 0
            SMatDraw(S) = ""

            SHetPom(S) = False
            SMatIDpom(S) = ""
            SMat1IDpom(S) = ""
            SMat2IDpom(S) = ""
            SMatIDjusPom(S) = ""
            SMat1IDjusPom(S) = ""
            SMat2IDjusPom(S) = ""
            SMatIDenPom(S) = ""
            SMat1IDenPom(S) = ""
            SMat2IDenPom(S) = ""
            SMatOpisPom(S) = ""
            SMat1OpisPom(S) = ""
            SMat2OpisPom(S) = ""
            SMatOpisCirPom(S) = ""
            SMat1OpisCirPom(S) = ""
            SMat2OpisCirPom(S) = ""
            SMatRoPom(S) = 0
            SMat1RoPom(S) = 0
            SMat2RoPom(S) = 0
            SMatCePom(S) = 0
            SMat1CePom(S) = 0
            SMat2CePom(S) = 0
            SMatLaPom(S) = 0
            SMat1LaPom(S) = 0
            SMat2LaPom(S) = 0
            SMatMiPom(S) = 0
            SMat1MiPom(S) = 0
            SMat2MiPom(S) = 0
            SMatXrPom(S) = 0
            SMat1XrPom(S) = 0
            SMat2XrPom(S) = 0
            SMatXmPom(S) = 0
            SMat1XmPom(S) = 0
            SMat2XmPom(S) = 0
            SMatCol1Pom(S) = 0
            SMat1Col1Pom(S) = 0
            SMat2Col1Pom(S) = 0
            SMatCol2Pom(S) = 0
            SMat1Col2Pom(S) = 0
            SMat2Col2Pom(S) = 0
            SMatHatchPom(S) = 0
            SMat1HatchPom(S) = 0
            SMat2HatchPom(S) = 0
            SMatColor1Pom(S) = Color.White
            SMat1Color1Pom(S) = Color.White
            SMat2Color1Pom(S) = Color.White
            SMatSirPom(S) = 0
            SMat1SirPom(S) = 0
            SMat2SirPom(S) = 0
            SMatDebPom(S) = 0
            SMatDrawPom(S) = ""
        Next

        SMatSumaR = 0
        SSumaR = 0
        SUval = 0
    End Sub
    ''' <summary>
    ''' Blanks every cell from column 1 onward in all rows and leaves column 0 as it is; a runtime
    ''' error stops the clearing and shows its number in a message box.
    ''' </summary>
    Sub SubGridClear()
        On Error GoTo L0
        Dim i0 As Integer
        For i = 1 To Me.DataGridView1.Columns.Count - 1
            For k = 0 To Me.DataGridView1.Rows.Count - 1
                Me.DataGridView1.Item(i, k).Value = ""
            Next
        Next
        Exit Sub
L0:
        MsgBox("ErrorSubGridClear  " & Err.Number)

    End Sub
    ''' <summary>
    ''' Walks the code with cursor n0 while i counts the groups, so the k-th bracket group read
    ''' fills layer slot k. A group with "$" after its index holds two materials, each a
    ''' two-character ID followed by a width in parentheses, then a value ending at "]" and an
    ''' optional draw letter. Any other group holds one two-character ID and a value ending at "]".
    ''' Once n0 rests on a character other than "[", it stops moving, so later passes only call
    ''' SubOpis.
    ''' </summary>
    Sub SubCodeRead()
        Dim i, j, m, m0, n0 As Integer
        Dim CodeString, CodeCharackter, CodeStringPom, CodeChar As String
        CodeString = Me.TextBoxCode.Text
        CodeStringPom = ""

        n0 = 1
        For i = 1 To Len(CodeString)
            CodeCharackter = Mid(CodeString, n0, 1)
            If CodeCharackter = "[" Then

                ' Skips the bracket, the index digits and one more character: three positions for
                ' groups 1 to 9, four from group 10 on.
                If i < 10 Then
                    n0 = n0 + 3
                Else
                    n0 = n0 + 4
                End If

                CodeCharackter = Mid(CodeString, n0, 1)
                If CodeCharackter = "$" Then
                    SHet(i) = True
                    n0 = n0 + 1

                    ' The first material's ID is loaded through FunData and FormM1 and transferred
                    ' as part A of layer i before its width is parsed.
                    SMat1ID(i) = Mid(CodeString, n0, 2)
                    FunData(SMat1ID(i))
                    FormM1.SubMatFind()
                    FormM1.SubVisible(True)
                    SslojSelected = i
                    FormM1.SubTransferSloj("A", False, True)
                    n0 = n0 + 2
                    ' Scans forward from n0+1 for ")". On a hit, n0 moves past the opening
                    ' character and m becomes the digit count. For "(12)" at n0, ")" is found at
                    ' m=3, so "12" is converted and n0 ends just past ")". With no ")" within 20
                    ' positions, m ends at 21 and 21 characters from n0 are converted.
                    m = 1
5600:
                    If Mid(CodeString, n0 + m, 1) = ")" Then
                        n0 = n0 + 1
                        m = m - 1
                        GoTo 5601

                    End If
                    m = m + 1
                    If m <= 20 Then GoTo 5600
5601:
                    CodeCharackter = Mid(CodeString, n0, m)
                    FormNumeric.SubConvertStringToNumber(CodeCharackter)
                    SMat1Sir(i) = FormNumeric.NumberFromString

                    n0 = n0 + m + 1

                    ' The second ID starts right after the first width's ")" and is transferred as
                    ' part B.
                    SMat2ID(i) = Mid(CodeString, n0, 2)
                    FunData(SMat2ID(i))
                    FormM1.SubMatFind()
                    FormM1.SubVisible(True)
                    SslojSelected = i
                    FormM1.SubTransferSloj("B", False, True)

                    n0 = n0 + 2
                    m = 1
5700:
                    If Mid(CodeString, n0 + m, 1) = ")" Then
                        n0 = n0 + 1
                        m = m - 1
                        GoTo 5701

                    End If
                    m = m + 1
                    If m <= 20 Then GoTo 5700
5701:
                    CodeCharackter = Mid(CodeString, n0, m)
                    FormNumeric.SubConvertStringToNumber(CodeCharackter)
                    SMat2Sir(i) = FormNumeric.NumberFromString
                    n0 = n0 + m + 1

                    ' Same scan as for the widths, but ending at "]"; the value read goes to
                    ' SMatDeb.
                    m = 1
5500:
                    If Mid(CodeString, n0 + m, 1) = "]" Then
                        n0 = n0 + 1
                        m = m - 1
                        GoTo 5501

                    End If
                    m = m + 1
                    If m <= 20 Then GoTo 5500
5501:
                    CodeCharackter = Mid(CodeString, n0, m)
                    FormNumeric.SubConvertStringToNumber(CodeCharackter)
                    SMatDeb(i) = FormNumeric.NumberFromString

                    ' The character after "]" is stored as the layer's draw letter. If it is "[",
                    ' the next group starts there, so "C" is stored and naz keeps n0 on that
                    ' bracket instead of skipping it.
                    CodeChar = Mid(CodeString, n0 + m + 1, 1).ToString
                    Dim naz As Integer
                    naz = 0
                    If CodeChar = "[" Then
                        CodeChar = "C"
                        naz = 1
                    Else
                        naz = 0
                    End If
                    SMatDraw(i) = CodeChar
                    ' With a letter after "]", n0 moves two past "]"; when "[" follows instead, n0
                    ' lands on that bracket.
                    n0 = n0 + m + 2 - naz

                Else
                    SHet(i) = False
                    ' Single-material group: one marker character is skipped, and the ID is copied
                    ' to SMatID as well as SMat1ID.
                    n0 = n0 + 1
                    SMat1ID(i) = Mid(CodeString, n0, 2)
                    SMatID(i) = SMat1ID(i)
                    n0 = n0 + 2
                    m = 1
5400:
                    If Mid(CodeString, n0 + m, 1) = "]" Then
                        n0 = n0 + 1
                        m = m - 1
                        GoTo 5401

                    End If
                    m = m + 1
                    If m <= 20 Then GoTo 5400
5401:
                    CodeCharackter = Mid(CodeString, n0, m)
                    FormNumeric.SubConvertStringToNumber(CodeCharackter)
                    SMatDeb(i) = FormNumeric.NumberFromString
                    ' n0 lands just past "]", where the next group is expected; the material is
                    ' transferred as part A only after SMatDeb is set.
                    n0 = n0 + m + 1
                    FunData(SMat1ID(i))
                    FormM1.SubMatFind()
                    FormM1.SubVisible(True)
                    SslojSelected = i
                    FormM1.SubTransferSloj("A", False, True)

                End If
            End If
            ' SubOpis runs on every pass, including those after parsing has stopped.
            SubOpis()
        Next
        ' Puts the text read at the start back into TextBoxCode after all the transfers.
        Me.TextBoxCode.Text = CodeString
    End Sub

    Private Sub ButtonCodeRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCodeRead.Click
        SubButtonCodeRead()
    End Sub
    ''' <summary>
    ''' LoadSklop stays true while the arrays, grid and layers are rebuilt, and SubFindAllSlojevi
    ''' runs only after it is cleared. Layer i sits in grid row i-1, so rows 0 to 13 are deselected
    ''' and then the row of SslojSelected, the last layer read, is selected.
    ''' </summary>
    Sub SubButtonCodeRead()
        Me.LoadSklop = True
        SubResetAll()
        SubGridClear()
        SubCodeRead()
        Me.LoadSklop = False
        SubFindAllSlojevi()

        For i = 0 To 13
            Me.DataGridView1.Rows(i).Selected = False
        Next
        Me.DataGridView1.Rows(SslojSelected - 1).Selected = True
        Me.PictureBoxSklop.Refresh()
    End Sub

    Private Sub CheckBoxAutoCodeWrite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoCodeWrite.CheckedChanged
        ' AutoCodeWrite follows the check box on every change.
        AutoCodeWrite = Me.CheckBoxAutoCodeWrite.Checked

    End Sub

    ''' <summary>
    ''' Writes the sketch to a BMP file chosen by the user, at four times the picture box size in
    ''' each direction: a 300 by 200 box gives a 1200 by 800 bitmap. Cancelling the dialog writes
    ''' nothing.
    ''' </summary>
    Sub SubSaveImage()
        Dim Save1Dialog As SaveFileDialog
        Save1Dialog = New SaveFileDialog
        Save1Dialog.Filter = "Bitmap (*.bmp)|*.bmp"

        If Save1Dialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim gx As Graphics
            Dim bm As Bitmap
            Dim Nx, Ny As Integer

            Nx = Me.PictureBoxSklop.Width * 4
            Ny = Me.PictureBoxSklop.Height * 4
            bm = New Bitmap(Nx, Ny)
            gx = Graphics.FromImage(bm)
            ' The clip covers the whole bitmap, while the paint rectangle passed to SubDraw keeps
            ' the box's own size, which ScaleTransform then enlarges.
            gx.Clip = New Region(New Rectangle(0, 0, bm.Width, bm.Height))
            ' The sketch is drawn as PictureBoxSklop paints it, scaled four times.
            gx.Clear(Color.White)
            gx.ScaleTransform(4, 4)
            ModuleS1.SubDraw(PictureBoxSklop, New PaintEventArgs(gx, New Rectangle(0, 0, PictureBoxSklop.Width, PictureBoxSklop.Height)), True, sc, KonstRazmeraBoolean, True, PictureBoxSklop.Height / 3, False, 100, 100, False, Orijentacija, OpisSlojeviBoolaen, 0, 1)
            bm.Save(Save1Dialog.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
        End If

    End Sub

    ''' <summary>
    ''' Saves the sketch as a bitmap file.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.SubSaveImage()
    End Sub

End Class
