' Sizes button controls so they act as horizontal bar charts of energy values, and drives the tree
' view and tab page of FormL1. SubDrawEnergija lays out five bars per month for twelve months, all
' scaled against month 1's Qtv value. SubDrawSistemi scales system-energy bars against the largest
' number in FormSistemi's balance grid. Both picture boxes paint through SubDraw7 with shared
' PodaciE3 data, and clicking a tab repaints its picture box. SubForeColorNodes and SubExpand
' highlight and open branches of FormL1's tree.
Partial Public Class FormE2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each month i gets a Qtv bar, then Qsol, Qlj, Qel and Qh bars joined end to end on a row 22
    ''' px lower. Widths use l/Qtv(1) as pixels per kWh. Example: PictureBox3.Width 490 gives l =
    ''' 400, so Qtv(1) = 1000 and Qh(3) = 250 make a 100 px bar. Any runtime error jumps to the
    ''' handler at the end.
    ''' </summary>
    Public Sub SubDrawEnergija(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        'povratna energija
        On Error GoTo GreskaSubDraw1

        ' Qtv(1) divides every width, so a zero or negative value would break the scale; exiting
        ' leaves the bars as last laid out.
        If Qtv(1) <= 0 Then Exit Sub
        Dim l As Decimal = PictureBox3.Width - 90
        Dim t As Integer = 45 + PictureBox3.Left
        ' Index 0 is unused. Row i sits at BtMesec1.Top - 26 + 50*i, so month 1 is at BtMesec1.Top
        ' + 24 and months are 50 px apart.
        Dim top(12) As Integer
        For i = 1 To 12
            top(i) = BtMesec1.Top - 26 + i * 50
        Next

        Dim i2, i1 As Integer
        Dim b(4) As Object
        ' The first index selects the series (0 Qtv, 1 Qsol, 2 Qlj, 3 Qel, 4 Qh) and the second
        ' selects the month. Because the array is typed Object, Top, Width, Left and Text are
        ' resolved at run time.
        Dim bt(4, 12) As Object
        i1 = 0
        bt(i1, 1) = BtQtv1
        bt(i1, 2) = BtQtv2
        bt(i1, 3) = BtQtv3
        bt(i1, 4) = BtQtv4
        bt(i1, 5) = BtQtv5
        bt(i1, 6) = BtQtv6
        bt(i1, 7) = BtQtv7
        bt(i1, 8) = BtQtv8
        bt(i1, 9) = BtQtv9
        bt(i1, 10) = BtQtv10
        bt(i1, 11) = BtQtv11
        bt(i1, 12) = BtQtv12

        i1 = 1
        bt(i1, 1) = BtQsol1
        bt(i1, 2) = BtQsol2
        bt(i1, 3) = BtQsol3
        bt(i1, 4) = BtQsol4
        bt(i1, 5) = BtQsol5
        bt(i1, 6) = BtQsol6
        bt(i1, 7) = BtQsol7
        bt(i1, 8) = BtQsol8
        bt(i1, 9) = BtQsol9
        bt(i1, 10) = BtQsol10
        bt(i1, 11) = BtQsol11
        bt(i1, 12) = BtQsol12

        i1 = 2
        bt(i1, 1) = BtQlj1
        bt(i1, 2) = BtQlj2
        bt(i1, 3) = BtQlj3
        bt(i1, 4) = BtQlj4
        bt(i1, 5) = BtQlj5
        bt(i1, 6) = BtQlj6
        bt(i1, 7) = BtQlj7
        bt(i1, 8) = BtQlj8
        bt(i1, 9) = BtQlj9
        bt(i1, 10) = BtQlj10
        bt(i1, 11) = BtQlj11
        bt(i1, 12) = BtQlj12

        i1 = 3
        bt(i1, 1) = BtQel1
        bt(i1, 2) = BtQel2
        bt(i1, 3) = BtQel3
        bt(i1, 4) = BtQel4
        bt(i1, 5) = BtQel5
        bt(i1, 6) = BtQel6
        bt(i1, 7) = BtQel7
        bt(i1, 8) = BtQel8
        bt(i1, 9) = BtQel9
        bt(i1, 10) = BtQel10
        bt(i1, 11) = BtQel11
        bt(i1, 12) = BtQel12

        i1 = 4
        bt(i1, 1) = BtQh1
        bt(i1, 2) = BtQh2
        bt(i1, 3) = BtQh3
        bt(i1, 4) = BtQh4
        bt(i1, 5) = BtQh5
        bt(i1, 6) = BtQh6
        bt(i1, 7) = BtQh7
        bt(i1, 8) = BtQh8
        bt(i1, 9) = BtQh9
        bt(i1, 10) = BtQh10
        bt(i1, 11) = BtQh11
        bt(i1, 12) = BtQh12
        For i = 1 To 12
            'premise
            i2 = 0
            b(i2) = bt(i2, i)
            b(i2).Top = top(i) - 22
            ' Widths are relative to month 1, so a month whose Qtv exceeds Qtv(1) draws wider than
            ' l.
            b(i2).Width = l * Qtv(i) / Qtv(1)
            b(i2).Left = t
            b(i2).Text = i & ":Qt+Qv=" & Math.Round(Qtv(i)) & "kWh"
            'solarni dobiti    
            i2 = 1
            b(i2) = bt(i2, i)
            b(i2).Top = top(i)
            b(i2).Width = l * Qsol(i) / Qtv(1)
            b(i2).Left = t
            b(i2).Text = ""

            'akum. u pos. masi LJ
            i2 = 2
            b(i2) = bt(i2, i)
            b(i2).Top = top(i)
            b(i2).Width = l * Qlj(i) / Qtv(1)
            ' Each bar starts at the right edge of the bar just set, so series 1 to 4 must be set
            ' in this order within the month.
            b(i2).Left = b(i2 - 1).Left + b(i2 - 1).Width
            b(i2).Text = ""

            'akum. u pos. masi EL
            'eof isparivanja vode
            i2 = 3
            b(i2) = bt(i2, i)
            b(i2).Top = top(i)
            b(i2).Width = l * Qel(i) / Qtv(1)
            b(i2).Left = b(i2 - 1).Left + b(i2 - 1).Width
            b(i2).Text = ""

            'energija grejanje
            i2 = 4
            b(i2) = bt(i2, i)
            b(i2).Top = top(i)
            b(i2).Width = l * Qh(i) / Qtv(1)
            b(i2).Left = b(i2 - 1).Left + b(i2 - 1).Width
            ' Only the Qtv and Qh bars carry labels; the three middle bars have their text
            ' cleared.
            b(i2).Text = i & ":Qnd=" & Math.Round(Qh(i)) & "kWh"

        Next
        Exit Sub
GreskaSubDraw1:
        ' After the message the method returns, so bars for later months keep their earlier sizes.
        MsgBox("ErrorSubDrawEnergija  " & Err.Number)

    End Sub

    ''' <summary>
    ''' Finds amax over rows 0–6 and columns 3–6 of the balance grid, then sets eleven bars to width
    ''' l*a/amax, where l is the form width less 150.
    ''' </summary>
    Public Sub SubDrawSistemi(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i1, i2 As Integer
        Dim a, a2, amax As Decimal
        Dim l As Decimal = Me.Width - 150
        Dim o As Object
        For i1 = 0 To 6 'Ne koristi se, za slanje energije 
            'nadji manji
            For i2 = 3 To 6
                ' Val turns a blank or non-numeric cell into 0. Because amax starts at 0, negative
                ' cells never raise it.
                a2 = Val(FormSistemi.DataGridViewBilans.Item(i2, i1).Value)
                If a2 > amax Then amax = a2
            Next
        Next
        ' With no positive value in the grid, nothing is resized, which avoids dividing by zero.
        If amax <= 0 Then Exit Sub
        Dim t As Integer = 80
        Dim h As Integer = 20
        o = ButtonSistemiPovratnaEnergija
        ' Format rounds the value to two decimals before it sets both the width and the label.
        a = Format(FormSistemi.FotonaponskiUkupnaEnergija, "0.00")
        o.Width = l * a / amax
        ' This bar's right edge is fixed at x = 80, so it grows leftwards while the other bars
        ' start at 80. Example: l = 850, a = 200 and amax = 400 give width 425 and Left -345.
        o.Left = t - o.width
        o.Text = "Q.rvd=" & a & "kWh"

        o = ButtonSistemiQh
        a = Format(FormSistemi.SumaQh, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qh=" & a & "kWh"

        'primarna energija
        o = ButtonSistemiQhPrim
        a = Format(FormSistemi.SumaQhPrim, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qh.prim=" & a & "kWh"

        'energija hladjenja
        o = ButtonSistemiQc
        a = Format(FormSistemi.HladjenjeQgn, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qc=" & a & "kWh"

        'energija ventilacije
        o = ButtonSistemiQve
        a = Format(FormSistemi.SumaQve, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qve=" & a & "kWh"

        'energija ventilacije primarna
        o = ButtonSistemiQvePrim
        a = Format(FormSistemi.SumaQvePrim, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qve.prim=" & a & "kWh"

        'energija vode
        o = ButtonSistemiQw
        a = Format(FormSistemi.SumaQw, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qw=" & a & "kWh"

        'energija vode prim
        o = ButtonSistemiQwPrim
        a = Format(FormSistemi.SumaQwPrim, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Qw.prim=" & a & "kWh"

        'pomocna energija
        o = ButtonSistemiPomocnaEnergija
        a = Format(MDIParent1.PodaciNew.PodaciSistemiPomocnaEnergija.PomocnaEnergija, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "W.a=" & a & "kWh"

        'osvetljenje
        o = ButtonSistemiOsvetljenje
        a = Format(FormSistemi.SumaWl, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "W.L=" & a & "kWh"

        'osvetljenje primarna
        o = ButtonSistemiOsvetljenjePrim
        a = Format(FormSistemi.SumaWprim, "0.00")
        o.Left = t
        o.Width = l * a / amax
        o.Text = "Wl.prim=" & a & "kWh"
    End Sub

    Public Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        ' The two picture boxes call SubDraw7 with the same arguments except the last one, 4 here
        ' and 6 for PictureBox2. The construction type and selected row come from the shared
        ' PodaciE3 data.
        SubDraw7(sender, e, False, 1, MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow, 4)

    End Sub
    ''' <summary>
    ''' Colours blue every node whose Tag equals tip in four groups: the children of
    ''' Nodes(0).Nodes(0), Nodes(0).Nodes(1), Nodes(1) and Nodes(2). Other nodes are reset to
    ''' FormL1's ForeColor, which clears any earlier highlight. The tree must contain these nodes or
    ''' the indexing throws.
    ''' </summary>
    Public Sub SubForeColorNodes(ByVal tip As String)
        'ispisivanje
        FormL1.TreeView1.ExpandAll()
        Dim x As TreeNode

        For Each x In FormL1.TreeView1.Nodes(0).Nodes(0).Nodes
            If x.Tag = tip Then
                x.ForeColor = Color.Blue
            Else
                x.ForeColor = FormL1.ForeColor

            End If
        Next
        For Each x In FormL1.TreeView1.Nodes(0).Nodes(1).Nodes
            If x.Tag = tip Then
                x.ForeColor = Color.Blue
            Else
                x.ForeColor = FormL1.ForeColor
            End If
        Next
        For Each x In FormL1.TreeView1.Nodes(1).Nodes
            If x.Tag = tip Then
                x.ForeColor = Color.Blue
            Else
                x.ForeColor = FormL1.ForeColor
            End If
        Next
        For Each x In FormL1.TreeView1.Nodes(2).Nodes
            If x.Tag = tip Then
                x.ForeColor = Color.Blue
            Else
                x.ForeColor = FormL1.ForeColor
            End If
        Next
    End Sub

    ''' <summary>
    ''' Collapses the whole tree and then opens one branch. A value of i outside 0–2 leaves
    ''' everything collapsed. Tab 4 is selected in every case.
    ''' </summary>
    Public Sub SubExpand(ByVal i As Integer)
        'expand
        FormL1.TreeView1.CollapseAll()
        Dim k As Color = FormL1.ForeColor

        Select Case i
            Case 0
                FormL1.TreeView1.Nodes(0).Expand()
                FormL1.TreeView1.Nodes(0).Nodes(0).Expand()

            Case 1
                FormL1.TreeView1.Nodes(1).Expand()
                FormL1.TreeView1.Nodes(1).Nodes(0).Expand()

            Case 2
                FormL1.TreeView1.Nodes(0).Expand()
                FormL1.TreeView1.Nodes(0).Nodes(1).Expand()

        End Select
        FormL1.TabControl1.SelectedIndex = 4

    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        SubDraw7(sender, e, False, 1, MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije, MDIParent1.PodaciAll.PodaciE3.SelRow, 6)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        ' Refresh makes PictureBox1 repaint at once, which runs PictureBox1_Paint.
        PictureBox1.Refresh()
    End Sub

    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click
        PictureBox2.Refresh()
    End Sub

    Private Sub ButtonHelp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The help page is loaded from the Help folder next to the application's executable.
        sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath + "/Help/Omotac1.htm")
        sfHelp.Show()

    End Sub
End Class
