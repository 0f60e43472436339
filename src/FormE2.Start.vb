Partial Public Class FormE2
    Inherits System.Windows.Forms.Form

    'Javne deklaracije/Public declarations

    Private Sub FormE2_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        MDIParent1.ToolStripStatusLabel2.Text = JezikNamespace.ModuleJezik.MozeteProsiritiProzor(FormIntro.Jezik)
        'Run subroutine
        SubLoadEnergyData()
        'forcefull Refresh!
        Me.PictureBox3.Refresh()
        Me.PictureBoxSistemi.Refresh()
    End Sub

    Private Sub FormE2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadFormE2 = True
        Me.MdiParent = MDIParent1
        Me.PropertyGridGeometrija.SelectedObject = MDIParent1.PodaciNew.PodaciGeometrija
        SubSize()
        SubNewButtonCreate()
        SubNewButton2Create()
        ' Runs after both button sets exist, so the edition and regulation checks act on the
        ' finished window.
        SubVerzija()
        ' The captions, lists and tooltips in the language chosen before this window opened.
        SubJezik()
        LoadFormE2 = False
    End Sub
    'Metode ispod/Sub below
    Public Sub SubVerzija()
        ' Stays False for any edition not listed, which keeps the systems section hidden.
        ' ButtonHelp is then left as it was.
        Dim otklj As Boolean
        Dim N1A, N2A As Integer
        Select Case FormIntro.Verzija
            Case "S"
                otklj = False
                Me.ButtonHelp.Visible = True
            Case "M"
                otklj = True
                Me.ButtonHelp.Visible = True
            Case "CG"
                otklj = True
                Me.ButtonHelp.Visible = True
            Case "AL"
                otklj = True
                Me.ButtonHelp.Visible = False
                ' Only the direct children of each tab page are hidden. Their nested controls
                ' disappear with their parent.
                N1A = Me.TabPage3.Controls.Count
                For k = 0 To N1A - 1
                    Me.TabPage3.Controls.Item(k).Visible = False
                Next
                N2A = Me.TabPage5.Controls.Count
                For k = 0 To N2A - 1
                    Me.TabPage5.Controls.Item(k).Visible = False
                Next
            Case "BG"
                otklj = True
                Me.ButtonHelp.Visible = False
            Case "K"
                otklj = False
                Me.ButtonHelp.Visible = True
            Case "E"
                otklj = True
                Me.ButtonHelp.Visible = True
            Case "R"
                otklj = False
                Me.ButtonHelp.Visible = False
        End Select

        Select Case FormIntro.PropisiSelected
            Case 4
                Me.ButtonInfo.Visible = True
                Me.ButtonInfo.Top = 0
                Me.ButtonInfo.Left = 0
                Me.ButtonInfo.Width = Me.Width - 18
                Me.ButtonInfo.Height = MDIParent1.Height - 110
                Me.ButtonInfo.BringToFront()

            ' Regulation 5 overrides the edition and always hides the systems section.
            Case 5
                otklj = False
                Me.ButtonInfo.Visible = False
            Case Else
                Me.ButtonInfo.Visible = False
        End Select
        Me.PictureBoxSistemi.Visible = otklj
        Me.ButtonSistemiQh.Visible = otklj
        Me.ButtonSistemiQhPrim.Visible = otklj
        Me.ButtonSistemiQc.Visible = otklj
        Me.ButtonSistemiQve.Visible = otklj
        Me.ButtonSistemiQvePrim.Visible = otklj
        Me.ButtonSistemiQw.Visible = otklj
        Me.ButtonSistemiQwPrim.Visible = otklj
        Me.ButtonSistemiPomocnaEnergija.Visible = otklj
        Me.ButtonSistemiOsvetljenje.Visible = otklj
        Me.ButtonSistemiOsvetljenjePrim.Visible = otklj
        Me.ButtonSistemiPovratnaEnergija.Visible = otklj
        ' The separate systems form follows the same flag as the buttons on this window.
        FormSistemi.Visible = otklj
    End Sub

    Public Sub SubLoadEnergyData()
        ' Nothing is read while FormE5 reports it is loading, so the arrays keep their previous
        ' values.
        If (FormE5.OnLoadBoolean = True) Then Exit Sub

        For i = 1 To 12
            ' Val returns 0 for empty or non-numeric cell text and always reads a period as the
            ' decimal separator, whatever the regional settings are.
            Qt(i) = Val(FormE5.DataGridDD(i, FormE5.DDredGubiciTransmisioni).Value)
            Qv(i) = Val(FormE5.DataGridDD(i, FormE5.DDredGubiciVentilacioni).Value)
            Qtv(i) = Val(FormE5.DataGridDD(i, FormE5.DDredGubiciUkupni).Value)
            Qsol(i) = Val(FormE5.DataGridDD(i, FormE5.DDredDobiciSolarni).Value)
            Qlj(i) = Val(FormE5.DataGridDD(i, FormE5.DDredDobiciOdLjudi).Value)
            Qel(i) = Val(FormE5.DataGridDD(i, FormE5.DDredDobiciOdElektricnih).Value)
            Qh(i) = Val(FormE5.DataGridDD(i, FormE5.DDredPotrebnaEnergija).Value)
        Next i
    End Sub

    Public Sub SubSize()
        ' Places the window in the lower half of the usable height. For example, a parent height
        ' of 900 with dY of 100 gives Top 400 and Height 400. The Double result is rounded when
        ' assigned.
        Me.Top = (MDIParent1.Height - MDIParent1.dY) / 2
        Dim nl As Integer
        ' nl stays 0 when the navigator is hidden, so the window sits at the left edge.
        If FormNavigatorNew.Visible = True Then nl = FormNavigatorNew.Width
        Me.Left = nl
        Me.Height = (MDIParent1.Height - MDIParent1.dY) / 2
        Me.Width = 450
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Places the window for layout i of MDIParent1 (as FormL1.SubPosition does); every layout
    ''' puts it in the lower half of the left column, below FormL1, which is what SubSize does.
    ''' </summary>
    Public Sub SubPosition(ByVal i As Integer)
        SubSize()
    End Sub

    Public Sub SubNewButtonCreate()
        Dim btn As Button
        For k = 1 To 25
            btn = New Button
            btn.CreateControl()
            btn.Width = 180
            btn.Height = 27
            ' The first button starts at 27 rather than 0. These positions are provisional until
            ' SubNewButtonVisible moves each button.
            btn.Top = k * 27
            btn.Left = 500
            btn.TextAlign = ContentAlignment.MiddleLeft
            btn.FlatStyle = FlatStyle.Flat
            btn.AutoSize = True
            btn.BackColor = Color.WhiteSmoke
            ' Names collide across the two sets: "Bt" & 21 and "Bt2" & 1 are both "Bt21". Each
            ' lookup must therefore stay scoped to its own PictureBox.
            btn.Name = "Bt" & k.ToString
            btn.Text = k.ToString & " - " & TipSklopaMatrix(k, FormIntro.Jezik)
            AddHandler btn.Click, AddressOf btClicked
            PictureBox1.Controls.Add(btn)
            btn.Cursor = Cursors.Hand
            btn.Visible = True
        Next
    End Sub

    Public Sub SubButtonRename()
        ' A missing button returns Nothing and raises an error here. Renaming then stops at that
        ' index and only the error number is shown.
        On Error GoTo errLbl
        Dim btn, btn2 As New Button
        For n = 1 To 25
            btn = PictureBox1.Controls("Bt" & CStr(n))
            btn.Text = n.ToString & " - " & TipSklopaMatrix(n, FormIntro.Jezik)
            btn2 = PictureBox2.Controls("Bt2" & CStr(n))
            btn2.Text = n.ToString & " - " & TipSklopaMatrix(n, FormIntro.Jezik)
        Next
        Exit Sub
errLbl:
        MsgBox("ErrorSubButtonRename  " & Err.Number)
    End Sub

    Public Sub SubNewButton2Create()
        Dim btn As Button
        For t As Integer = 1 To 25
            btn = New Button
            btn.CreateControl()
            btn.Width = 180
            btn.Height = 27
            btn.Top = t * 27
            btn.Left = 500
            btn.TextAlign = ContentAlignment.MiddleLeft
            btn.FlatStyle = FlatStyle.Flat
            btn.AutoSize = True
            btn.Name = "Bt2" & t.ToString
            btn.BackColor = Color.WhiteSmoke
            btn.Text = t.ToString & " - " & TipSklopaMatrix(t, FormIntro.Jezik)
            AddHandler btn.Click, AddressOf bt2Clicked
            PictureBox2.Controls.Add(btn)
            btn.Cursor = Cursors.Hand
            btn.Visible = True
        Next
    End Sub

    Public Sub SubNewButtonVisible(ByVal i As Integer, ByVal t As Integer, ByVal b As Boolean)
        On Error GoTo errBT
        Dim btn As New Button
        btn = PictureBox1.Controls("Bt" & CStr(i))
        btn.Top = t
        ' A width of 400 gives Left 208 and Width 180. Because AutoSize is on, a long label can
        ' still make the button wider.
        btn.Left = PictureBox1.Width * 0.52
        btn.Width = PictureBox1.Width * 0.45
        btn.Visible = b
        Exit Sub
errBT:
        MsgBox("ErrorSubNewButtonVisible  " & Err.Number)
    End Sub

    Public Sub SubNewButton2Visible(ByVal i As Integer, ByVal t As Integer, ByVal b As Boolean)
        On Error GoTo errBT
        Dim btn As New Button
        btn = PictureBox2.Controls("Bt2" & CStr(i))
        btn.Top = t
        btn.Left = PictureBox2.Width * 0.52
        btn.Width = PictureBox2.Width * 0.45
        btn.Visible = b
        Exit Sub
errBT:
        MsgBox("errorSubNewButton2Visible  " & Err.Number)
    End Sub
End Class
