' Draws a schematic of the selected edge-insulation case and converts two sets of form values to
' and from compact text codes. The write routines pack 29 slots into tokens of a two-digit slot
' number followed by the value in parentheses. They put the result in a text box and in the PTcode
' or ZTcode field. The read routines take a code from the selected row of
' MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix (index 21 for PT, 20 for ZT) and split it
' back into slots by position. When nacin is 0 or 1 they copy the slots into the form fields and
' combo boxes, and for PT also into the MDIParent1.PodaciNew objects, then refresh the property
' grids. A code that is read back must keep the writer's slot order, because the slot numbers in
' the text are never checked.
Imports System.Math

Partial Public Class FormTlo
    Inherits System.Windows.Forms.Form

    'TLA

    'ZT

    Private Sub PictureBoxIvicna_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxIvicna.Paint
        Dim G As Graphics = e.Graphics
        Dim string2 As String = ""
        Dim w2, h2 As Integer

        ' w2 shifts the slab and the yellow pieces to the right, and h2 adds to the height of the
        ' vertical yellow strip; these defaults hold when no case below changes them.
        w2 = 10
        h2 = 0

        Dim rect1, rect2, rect3, rect4, rect5 As Rectangle
        Dim x As Integer = 0
        Dim y As Integer = 0

        ' Only cases 0 to 3 set a caption. Any other value leaves the caption empty, keeps w2 = 10
        ' and h2 = 0, puts the label at 0,0, and still draws the figure as a non-zero case without
        ' the horizontal band.
        If IvicnaIzolacijaCase = 0 Then
            string2 = "Bez uticaja"
        ElseIf IvicnaIzolacijaCase = 1 Then
            string2 = "Horizontalna izolacija"
            w2 = 10
            h2 = 0
            ' The label position is a fraction of the box size: a 200 by 160 box gives x = 120, y
            ' = 112. Assigning the Double product to an Integer rounds it.
            x = PictureBoxIvicna.Width * 0.6
            y = PictureBoxIvicna.Height * 0.7
        ElseIf IvicnaIzolacijaCase = 2 Then
            string2 = "Vertikalna izolacija"
            w2 = 10
            ' Case 2 stretches the vertical yellow strip from 20 to 90 pixels, so it runs 70
            ' pixels down into the ground below the slab.
            h2 = 70
            x = PictureBoxIvicna.Width * 0.1
            y = PictureBoxIvicna.Height * 0.7
        ElseIf IvicnaIzolacijaCase = 3 Then
            string2 = "Temelj male gustine"
            ' Case 3 pulls the slab and strip 10 pixels left, and further down it skips both
            ' yellow pieces.
            w2 = 0
            h2 = 0
            x = PictureBoxIvicna.Width * 0.1
            y = PictureBoxIvicna.Height * 0.7
        End If

        ' The font size follows the control height, so a 160-pixel-high box gives size 10.
        Using fontCaption As New Font(FormOptions.FontDraw, (sender.height / 16))
            G.DrawString(string2, fontCaption, Brushes.Gray, 10, 10)
        End Using

        ' Case 0 shows only the caption.
        If IvicnaIzolacijaCase = 0 Then
        Else
            'Zemlja

            rect1.Width = PictureBoxIvicna.Width
            rect1.X = 0
            ' The ground starts 20 pixels below the middle, leaving room for the 20-pixel slab
            ' drawn at the middle; with a 200 by 160 box that is Y = 100 and height 80.
            rect1.Y = PictureBoxIvicna.Height / 2 + 20
            rect1.Height = PictureBoxIvicna.Height / 2

            ' Shapes are outlined and then filled, back to front, so the foundation, slab and
            ' yellow insulation paint over the ground drawn first.
            G.DrawRectangle(Pens.Black, rect1)
            G.FillRectangle(Brushes.SaddleBrown, rect1)

            'temelj
            rect2.Width = 30
            ' The foundation sits left of centre: for width 200, X = 100 - 30 - 20 = 50, and with
            ' height 160 it spans Y 30 to 140.
            rect2.X = PictureBoxIvicna.Width / 2 - rect2.Width - 20
            rect2.Y = 30
            rect2.Height = PictureBoxIvicna.Height - rect2.Y - 20

            G.DrawRectangle(Pens.Black, rect2)
            G.FillRectangle(Brushes.Gray, rect2)

            'izolacija
            rect3.Width = PictureBoxIvicna.Width / 2 + 10
            ' At width 200 and w2 = 10 the slab covers X 90 to 200 and Y 80 to 100.
            rect3.X = PictureBoxIvicna.Width / 2 - 20 + w2
            rect3.Y = PictureBoxIvicna.Height / 2
            rect3.Height = 20 + 0

            G.DrawRectangle(Pens.Black, rect3)
            G.FillRectangle(Brushes.LightGray, rect3)

            ' The horizontal case adds a 10-pixel yellow band under the slab, starting 10 pixels
            ' left of it (X 80 for width 200), on top of the ground.
            If IvicnaIzolacijaCase = 1 Then
                rect4.Width = PictureBoxIvicna.Width / 2
                rect4.X = PictureBoxIvicna.Width / 2 - 30 + w2
                rect4.Y = PictureBoxIvicna.Height / 2 + 20
                rect4.Height = 10

                G.DrawRectangle(Pens.Black, rect4)
                G.FillRectangle(Brushes.Yellow, rect4)
            End If

            If IvicnaIzolacijaCase = 3 Then
            Else
                ' The vertical strip fills the 10 pixels just left of the slab; its top is the
                ' slab top, and its height is the slab's 20 plus h2.
                rect5.Width = 10
                rect5.X = PictureBoxIvicna.Width / 2 - 30 + w2
                rect5.Y = PictureBoxIvicna.Height / 2
                rect5.Height = 20 + 0 + h2

                G.DrawRectangle(Pens.Black, rect5)
                G.FillRectangle(Brushes.Yellow, rect5)
            End If

            Using fontLabel As New Font(FormOptions.FontDraw, (sender.height / 16))
                ' The white D is drawn last, at the position chosen for the case, so it shows over
                ' the ground.
                G.DrawString("D", fontLabel, Brushes.White, x, y)
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Clicking this combo box raises the whole form above its sibling windows.
    ''' </summary>
    Private Sub ComboBoxLambdaPodneIzolacije_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.BringToFront()
    End Sub

    Private Sub ComboBoxLambdaPodneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hovering marks the combo box with boja2; leaving it or choosing an item restores boja0.
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxLambdaPodneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxLambdaPodneIzolacije_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
        If Val(sender.text) > 0 Then
        End If
    End Sub

    ''' <summary>
    ''' These handlers mirror the ComboBoxLambdaPodneIzolacije ones above, with the same click and
    ''' colour behaviour.
    ''' </summary>
    Private Sub ComboBoxDebljinaPodneIzolacije_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.BringToFront()
    End Sub

    Private Sub ComboBoxDebljinaPodneIzolacije_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxDebljinaPodneIzolacije_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxDebljinaPodneIzolacije_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = boja0
        If Val(sender.text) > 0 Then
        End If
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
    End Sub

    ''' <summary>
    ''' Clicking the form or its tab strip brings the form to the front.
    ''' </summary>
    Private Sub FormTlo_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
        Me.BringToFront()
    End Sub

    Private Sub TabControl1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseClick
        Me.BringToFront()
    End Sub

    Public Sub SubWritePTcode()
        Dim i As Integer
        Dim string2 As String = ""
        Dim PTvalue(30) As String

        ' Indices 0 and 30 are never filled. Each slot joins its number and value, so A = 12.5
        ' gives 01(12.5). Numbers are turned into text with the current culture's decimal
        ' separator, which the readers map to DecSeparator.
        PTvalue(1) = "01(" & A & ")"
        PTvalue(2) = "02(" & O & ")"
        PTvalue(3) = "03(" & w & ")"
        PTvalue(4) = "04(" & Rsi & ")"
        PTvalue(5) = "05(" & Rf & ")"
        PTvalue(6) = "06(" & Rse & ")"
        PTvalue(7) = "07(" & VrstaTla & ")"
        PTvalue(8) = "08(" & LambdaPodneIzolacije & ")"
        PTvalue(9) = "09(" & DebljinaPodneIzolacije & ")"
        PTvalue(10) = "10(" & PodnaIzolacijaCase & ")"
        PTvalue(11) = "11(" & LambdaIvicneIzolacije & ")"
        PTvalue(12) = "12(" & DebljinaIvicneIzolacije & ")"
        PTvalue(13) = "13(" & SirinaIvicneIzolacije & ")"
        PTvalue(14) = "14(" & VisinaIvicneIzolacije & ")"
        PTvalue(15) = "15(" & IvicnaIzolacijaCase & ")"
        PTvalue(16) = "16(" & Z & ")"
        PTvalue(17) = "17(" & Psi & ")"
        ' Slots 18 to 29 are always written as 0, so every code has 29 tokens.
        PTvalue(18) = "18(" & 0 & ")"
        PTvalue(19) = "19(" & 0 & ")"
        PTvalue(20) = "20(" & 0 & ")"
        PTvalue(21) = "21(" & 0 & ")"
        PTvalue(22) = "22(" & 0 & ")"
        PTvalue(23) = "23(" & 0 & ")"
        PTvalue(24) = "24(" & 0 & ")"
        PTvalue(25) = "25(" & 0 & ")"
        PTvalue(26) = "26(" & 0 & ")"
        PTvalue(27) = "27(" & 0 & ")"
        PTvalue(28) = "28(" & 0 & ")"
        PTvalue(29) = "29(" & 0 & ")"

        ' Tokens are joined with no separator, as in 01(12.5)02(14)03(0.3)...
        For i = 1 To 29
            string2 = string2 & PTvalue(i)
        Next

        TextBoxPTcode.Text = string2
        PTcode = string2

    End Sub

    Public Sub SubWriteZTcode()
        Dim i As Integer
        Dim string2 As String = ""
        Dim ZTvalue(30) As String

        ' The ZT code uses the same token format with eleven real values. The w2 in slot 11 is not
        ' the Paint handler's local of the same name.
        ZTvalue(1) = "01(" & A2 & ")"
        ZTvalue(2) = "02(" & O2 & ")"
        ZTvalue(3) = "03(" & Z2 & ")"
        ZTvalue(4) = "04(" & RsiF2 & ")"
        ZTvalue(5) = "05(" & Rf2 & ")"
        ZTvalue(6) = "06(" & RseF2 & ")"
        ZTvalue(7) = "07(" & RsiW & ")"
        ZTvalue(8) = "08(" & Rw & ")"
        ZTvalue(9) = "09(" & RseW & ")"
        ZTvalue(10) = "10(" & VrstaTla2 & ")"
        ZTvalue(11) = "11(" & w2 & ")"
        ZTvalue(12) = "12(" & 0 & ")"
        ZTvalue(13) = "13(" & 0 & ")"
        ZTvalue(14) = "14(" & 0 & ")"
        ZTvalue(15) = "15(" & 0 & ")"
        ZTvalue(16) = "16(" & 0 & ")"
        ZTvalue(17) = "17(" & 0 & ")"
        ZTvalue(18) = "18(" & 0 & ")"
        ZTvalue(19) = "19(" & 0 & ")"
        ZTvalue(20) = "20(" & 0 & ")"
        ZTvalue(21) = "21(" & 0 & ")"
        ZTvalue(22) = "22(" & 0 & ")"
        ZTvalue(23) = "23(" & 0 & ")"
        ZTvalue(24) = "24(" & 0 & ")"
        ZTvalue(25) = "25(" & 0 & ")"
        ZTvalue(26) = "26(" & 0 & ")"
        ZTvalue(27) = "27(" & 0 & ")"
        ZTvalue(28) = "28(" & 0 & ")"
        ZTvalue(29) = "29(" & 0 & ")"

        For i = 1 To 29
            string2 = string2 & ZTvalue(i)
        Next

        TextBoxZTcode.Text = string2
        ZTcode = string2

    End Sub

    Public Sub SubReadPTcode(ByVal nacin As Integer)
        Dim i, j, krecg, krecf, brojac As Integer
        Dim krec As String
        Dim string1 As String
        Dim string2 As String
        Dim selrow As Integer 'na sredini

        selrow = MDIParent1.PodaciAll.PodaciE3.SelRow
        string2 = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(21, selrow)
        brojac = 1

        ' Both separators are mapped to DecSeparator so the values convert the same under either
        ' setting; for example 12,5 becomes 12.5 when DecSeparator is ".".
        If DecSeparator = "." Then
            string2 = Replace(string2, ",", ".")
        Else
            string2 = Replace(string2, ".", ",")
        End If

        ' An empty code sets every value to 0, selects the first item of each combo box and
        ' disables ButtonOK. The assignments sit inside the loop and repeat on every pass with the
        ' same zeros.
        If string2 = "" Then
            Dim PTdata(30) As Integer

            For i = 1 To 29
                PTdata(i) = 0

                A = PTdata(1)
                MDIParent1.PodaciNew.PodaciPodNaTlu.A = PTdata(1)
                O = PTdata(2)
                MDIParent1.PodaciNew.PodaciPodNaTlu.O = PTdata(2)
                w = PTdata(3)
                MDIParent1.PodaciNew.PodaciPodNaTlu.w = PTdata(3)
                Rsi = PTdata(4)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Rsi = PTdata(4)
                Rf = PTdata(5)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Rf = PTdata(5)
                Rse = PTdata(6)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Rse = PTdata(6)
                Z = PTdata(16)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Z = PTdata(16)
                VrstaTla = PTdata(7)
                ComboBoxVrsteTla.SelectedIndex = PTdata(7)
                LambdaPodneIzolacije = PTdata(8)
                MDIParent1.PodaciNew.PodaciPodnaIzolacija.LambdaPodneIzolacije = PTdata(8)
                DebljinaPodneIzolacije = PTdata(9)
                MDIParent1.PodaciNew.PodaciPodnaIzolacija.DebljinaPodneIzolacije = PTdata(9)
                ComboBoxPodnaIzolacijaCase.SelectedIndex = PTdata(10)
                LambdaIvicneIzolacije = PTdata(11)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.LambdaIvicneIzolacije = PTdata(11)
                DebljinaIvicneIzolacije = PTdata(12)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.DebljinaIvicneIzolacije = PTdata(12)
                SirinaIvicneIzolacije = PTdata(13)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.SirinaIvicneIzolacije = PTdata(13)
                VisinaIvicneIzolacije = PTdata(14)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.VisinaIvicneIzolacije = PTdata(14)
                ComboBoxIvicnaIzolacijaCase.SelectedIndex = PTdata(15)
                Z = PTdata(16)
                Psi = PTdata(17)

            Next
            ButtonOK.Enabled = False

        Else

            Dim PTbroj As Integer = 1
            Dim PTdata(30) As String
            Dim singlechar As String = ""
            Dim provera As Integer
            Dim PTlen, space, comma As Integer

            For i = 1 To 30
                PTdata(i) = ""
            Next

            space = 0
            comma = 0

            ' Each slot takes the text between the next "(" and the following ")", scanning on
            ' from just after the previous ")". In 01(12.5)02(14), "(" at 3 and ")" at 8 give 12.5
            ' and brojac 9, and the next pass yields 14. If the code runs out, the remaining slots
            ' stay empty.
            For PTbroj = 1 To 29
                For i = brojac To Len(string2)
                    singlechar = Mid(string2, i, 1)

                    If singlechar = "(" Then
                        space = i + 1
                    End If

                    If singlechar = ")" Then
                        comma = i
                        PTdata(PTbroj) = Mid(string2, space, comma - space)
                        brojac = comma + 1
                        Exit For
                    End If

                Next
            Next

            Dim listtext1 As String = ""
            For i = 1 To 29
                listtext1 = listtext1 & "   " & PTdata(i)
            Next

            'tu pise sada
            If nacin = 0 Or nacin = 1 Then
                A = PTdata(1)
                MDIParent1.PodaciNew.PodaciPodNaTlu.A = PTdata(1)
                O = PTdata(2)
                MDIParent1.PodaciNew.PodaciPodNaTlu.O = PTdata(2)
                w = PTdata(3)
                MDIParent1.PodaciNew.PodaciPodNaTlu.w = PTdata(3)
                Rsi = PTdata(4)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Rsi = PTdata(4)
                Rf = PTdata(5)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Rf = PTdata(5)
                Rse = PTdata(6)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Rse = PTdata(6)
                Z = PTdata(16)
                MDIParent1.PodaciNew.PodaciPodNaTlu.Z = PTdata(16)
                VrstaTla = PTdata(7)
                ComboBoxVrsteTla.SelectedIndex = PTdata(7)
                LambdaPodneIzolacije = PTdata(8)
                MDIParent1.PodaciNew.PodaciPodnaIzolacija.LambdaPodneIzolacije = PTdata(8)
                DebljinaPodneIzolacije = PTdata(9)
                MDIParent1.PodaciNew.PodaciPodnaIzolacija.DebljinaPodneIzolacije = PTdata(9)
                ComboBoxPodnaIzolacijaCase.SelectedIndex = PTdata(10)
                LambdaIvicneIzolacije = PTdata(11)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.LambdaIvicneIzolacije = PTdata(11)
                DebljinaIvicneIzolacije = PTdata(12)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.DebljinaIvicneIzolacije = PTdata(12)
                SirinaIvicneIzolacije = PTdata(13)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.SirinaIvicneIzolacije = PTdata(13)
                VisinaIvicneIzolacije = PTdata(14)
                MDIParent1.PodaciNew.PodaciIvicnaIzolacija.VisinaIvicneIzolacije = PTdata(14)
                ComboBoxIvicnaIzolacijaCase.SelectedIndex = PTdata(15)
                Z = PTdata(16)
                Psi = PTdata(17)
            End If

            ' The refresh makes the grids show the values just copied into the PodaciNew objects.
            PropertyGridPodnaIzolacija.Refresh()
            PropertyGridPodNaTlu.Refresh()
            PropertyGridIvicnaIzolacija.Refresh()

            ButtonOK.Enabled = True

        End If

    End Sub

    Public Sub SubReadZTcode(ByVal nacin As Integer)
        Dim i, j, krecg, krecf, brojac As Integer
        Dim krec As String
        Dim string1 As String
        Dim string2 As String
        Dim selrow As Integer 'na sredini

        selrow = MDIParent1.PodaciAll.PodaciE3.SelRow
        ' The ZT code comes from index 20. Unlike the PT reader, an empty code returns at once,
        ' leaving every value, the grids and ButtonOK as they were.
        string2 = MDIParent1.PodaciAll.PodaciE3.Rezerva3StringMatrix(20, selrow)

        If string2 = "" Then
            Exit Sub
        End If

        If DecSeparator = "." Then
            string2 = Replace(string2, ",", ".")
        Else
            string2 = Replace(string2, ".", ",")
        End If

        brojac = 1

        Dim ZTbroj As Integer = 1
        Dim ZTdata(30) As String
        Dim singlechar As String = ""
        Dim provera As Integer
        Dim ZTlen, space, comma As Integer

        For i = 1 To 30
            ZTdata(i) = ""
        Next

        space = 0
        comma = 0

        ' This is the same positional parsing as in SubReadPTcode: the parentheses set the slot
        ' boundaries, and the slot numbers are ignored.
        For ZTbroj = 1 To 29
            For i = brojac To Len(string2)
                singlechar = Mid(string2, i, 1)

                If singlechar = "(" Then
                    space = i + 1
                End If

                If singlechar = ")" Then
                    comma = i
                    ZTdata(ZTbroj) = Mid(string2, space, comma - space)
                    brojac = comma + 1
                    Exit For
                End If

            Next
        Next

        Dim listtext1 As String = ""
        For i = 1 To 29
            listtext1 = listtext1 & "   " & ZTdata(i)
        Next

        'tu pise sada
        If nacin = 0 Or nacin = 1 Then
            ' Only form fields are set here, with no PodaciNew copies; slot 10 sets both VrstaTla2
            ' and the soil combo index.
            A2 = ZTdata(1)
            O2 = ZTdata(2)
            Z2 = ZTdata(3)
            RsiF2 = ZTdata(4)
            Rf2 = ZTdata(5)
            RseF2 = ZTdata(6)

            RsiW = ZTdata(7)
            Rw = ZTdata(8)
            RseW = ZTdata(9)
            VrstaTla2 = ZTdata(10)
            w2 = ZTdata(11)
            ComboBoxVrsteTla2.SelectedIndex = ZTdata(10)

        End If

        PropertyGridPNT2.Refresh()
        PropertyGridZT.Refresh()
    End Sub

End Class
