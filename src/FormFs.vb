''' <summary>
''' Lets the user pick shading angles for a window and derives the partial shading factor Fs as the
''' product of the overhang factor Fo, the left and right fin factors Ff and FfR, and the horizon
''' factor Fh. SubLoadData fills three lookup tables indexed by orientation column and angle in
''' degrees, shows them in grids and fills the Fw and Fc choice lists. SubSelectFs is called by the
''' opening form: it sets the orientation column that every later lookup reads, then replays the
''' stored angles through the combo box handlers. Each angle handler looks up its factor, calls
''' SubCalculateFs and repaints its sketch. SubOK then copies the angles and factors into the form
''' named by SourceForm and closes this form.
''' </summary>
Public Class FormFs

    ''' <summary>
    ''' Names the form that receives the results in SubOK; it is set by SubSelectFs, and only
    ''' "FormStaklenik1" and "FormPosFs" lead to anything being written.
    ''' </summary>
    Public SourceForm As String
    ''' <summary>
    ''' Read only in FormFs_Activated to decide whether the Fw and Fc panels show; it is independent
    ''' of SourceForm.
    ''' </summary>
    Public OriginFormName As String
    Public Orijentacija As String
    ''' <summary>
    ''' Table column in use: 1 South, 2 East-West, 3 North, the same numbers as the grid columns.
    ''' SubSelectFs sets it, and it must be set before the angle handlers run for their lookups to
    ''' reach filled columns.
    ''' </summary>
    Public OrijentacijaInteger As Integer
    ''' <summary>
    ''' Chosen angles in whole degrees, read from the combo box text. SubSelectFs maps them back to
    ''' combo indexes, and the paint handlers use them directly as pixel sizes.
    ''' </summary>
    Public UgaoFo As Integer
    Public UgaoFf As Integer
    Public UgaoFfR As Integer
    Public UgaoFh As Integer
    ''' <summary>
    ''' Factors looked up for the current angles; Fs is their product, rounded to two decimals by
    ''' SubCalculateFs.
    ''' </summary>
    Public Fo As Decimal
    Public Ff As Decimal
    Public FfR As Decimal
    Public Fh As Decimal
    Public Fs As Decimal
    ''' <summary>
    ''' Indexed as (orientation column, angle in degrees). Only columns 1 to 3 at the angles written
    ''' in SubLoadData hold values; every other entry keeps the Decimal default 0. The left and
    ''' right fins both read FfArray.
    ''' </summary>
    Public FoArray(5, 90) As Decimal
    Public FfArray(5, 90) As Decimal
    Public FhArray(5, 90) As Decimal
    ''' <summary>
    ''' Picked from the 1.00 to 0.10 lists; they stay 0 until an item is chosen and are used only by
    ''' the FormPosFs branch of SubOK.
    ''' </summary>
    Public Fw As Decimal
    Public Fc As Decimal
    Private Sub FormFs_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs each time the form becomes active, so the status bar shows this form's caption and
        ' the Fw/Fc panels are re-evaluated on every activation.
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        Dim Visibility As Boolean = True
        ' Fw and Fc are written out only by the FormPosFs branch of SubOK, and their panels are
        ' hidden when the origin is FormStaklenik1.
        If OriginFormName = "FormStaklenik1" Then
            Visibility = False
        Else
            Visibility = True
        End If
        Me.PanelFw.Visible = Visibility
        Me.PanelFc.Visible = Visibility
    End Sub
    Private Sub FormFs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        ' Rows must exist before SubLoadData writes cells: four for the Fo and Ff angles 0, 30, 45
        ' and 60, and five for the Fh angles 0 to 40.
        Me.DataGridViewFo.RowCount = 4
        Me.DataGridViewFf.RowCount = 4
        Me.DataGridViewFh.RowCount = 5
        SubLoadData()
        SubJezik()
    End Sub
    Public Sub SubJezik()
        Dim MyString As String = ""
        ' Each caption is the shared "partial shading factor" phrase, the factor symbol, and a
        ' phrase for its shading type, all in the language FormIntro.Jezik.
        MyString = JezikNamespace.ModuleJezik.FaktorDelimicneZasencenosti(FormIntro.Jezik) & " Fo "
        MyString &= JezikNamespace.ModuleJezik.OdHorizontalnihNadstresnicaZaRazliciteUglove(FormIntro.Jezik)
        LabelFo.Text = MyString
        MyString = JezikNamespace.ModuleJezik.FaktorDelimicneZasencenosti(FormIntro.Jezik) & " Ff "
        MyString &= JezikNamespace.ModuleJezik.OdVertikalnihPovrsinaZaRazliciteUglove(FormIntro.Jezik)
        LabelFf.Text = MyString
        MyString = JezikNamespace.ModuleJezik.FaktorDelimicneZasencenosti(FormIntro.Jezik) & " Fh "
        MyString &= JezikNamespace.ModuleJezik.OdZaklonaZaRazliciteUgloveHorizonta(FormIntro.Jezik)
        LabelFh.Text = MyString
        ' Angle columns are found by name, so the column names must match the grid columns.
        DataGridViewFo.Columns("ColumnFoUgao").HeaderText = JezikNamespace.ModuleJezik.Ugao(FormIntro.Jezik) & "  α "
        DataGridViewFf.Columns("ColumnFfUgao").HeaderText = JezikNamespace.ModuleJezik.Ugao(FormIntro.Jezik) & "  β "
        DataGridViewFh.Columns("ColumnFhUgao").HeaderText = JezikNamespace.ModuleJezik.Ugao(FormIntro.Jezik) & "  γ "
        Dim Jezik As Integer
        ' Tooltips use language index 3 instead of the interface language when
        ' FormIntro.ToolTipOnEnglish is set; the captions above always follow FormIntro.Jezik.
        If FormIntro.ToolTipOnEnglish = True Then
            Jezik = 3
        Else
            Jezik = FormIntro.Jezik
        End If
        MyString = ""
        MyString &= JezikNamespace.ModuleJezik.Izaberite(Jezik) & " "
        MyString &= JezikNamespace.ModuleJezik.Ugao(Jezik) & "  α "
        ToolTip1.SetToolTip(Me.ComboBoxFo, MyString)
        MyString = ""
        MyString &= JezikNamespace.ModuleJezik.Izaberite(Jezik) & " "
        MyString &= JezikNamespace.ModuleJezik.Ugao(Jezik) & "  β "
        ' The two fin boxes share the β angle text and differ only by the Levo or Desno phrase.
        MyString &= JezikNamespace.ModuleJezik.Levo(Jezik)
        ToolTip1.SetToolTip(Me.ComboBoxFf, MyString)
        MyString = ""
        MyString &= JezikNamespace.ModuleJezik.Izaberite(Jezik) & " "
        MyString &= JezikNamespace.ModuleJezik.Ugao(Jezik) & "  β "
        MyString &= JezikNamespace.ModuleJezik.Desno(Jezik)
        ToolTip1.SetToolTip(Me.ComboBoxFfR, MyString)
        MyString = ""
        MyString &= JezikNamespace.ModuleJezik.Izaberite(Jezik) & " "
        MyString &= JezikNamespace.ModuleJezik.Ugao(Jezik) & "  γ "
        ToolTip1.SetToolTip(Me.ComboBoxFh, MyString)
        Dim MyRichText As String = ""
        ' Fixed explanatory texts, not passed through ModuleJezik, are shown in the fin and Fw
        ' panels; each line ends with vbCr.
        MyRichText = "ISO 13790:2008(E) - Table G.7 — Partial shading correction factor for fins, Ffin" & vbCr
        MyRichText &= "_____________________________________________________________" & vbCr
        MyRichText &= "1. For south-facing windows, for the given latitudes, with fins on both sides, the two shading correction factors shall be multiplied." & vbCr
        MyRichText &= "2. For east- and west-facing windows the shading correction factor is valid for fins at the south end of the window." & vbCr
        MyRichText &= "3. Fins at the north end of the window, for the given latitudes, do not lead to a shading correction factor." & vbCr
        MyRichText &= "4. The values in Tables are only valid for the heating season and given location." & vbCr
        Me.RichTextBoxFfin.Text = MyRichText
        Dim MyRichTextFw As String = ""
        MyRichTextFw = "ISO 13790:2008(E) " & vbCr
        MyRichTextFw &= "Because the time-averaged total solar energy transmittance value is somewhat lower than gn, a correction factor, Fw, is used as given by Equation" & vbCr
        MyRichTextFw &= "g.gl = Fw * g.gl,n" & vbCr
        MyRichTextFw &= "In the absence of national values, the value for the correction factor is Fw = 0,90" & vbCr
        RichTextBoxFw.Text = MyRichTextFw
    End Sub

    ''' <summary>
    ''' Fills the three tables, copies them into the grids and fills the Fw/Fc lists. Tables and
    ''' cells are written by absolute index, so a repeat call rewrites the same values, but the two
    ''' lists would get their items added again.
    ''' </summary>
    Public Sub SubLoadData()
        Dim i As Integer
        Dim j As Integer
        Dim GridCell As Object
        Dim Ugao As Integer
        ' Ugao serves both as the angle and as the second array index, so each value lands at
        ' FoArray(column, degrees); for example, FoArray(1, 45) = 0.74.
        Ugao = 0
        FoArray(1, Ugao) = 1
        FoArray(2, Ugao) = 1
        FoArray(3, Ugao) = 1
        Ugao = 30
        FoArray(1, Ugao) = 0.9
        FoArray(2, Ugao) = 0.89
        FoArray(3, Ugao) = 0.91
        Ugao = 45
        FoArray(1, Ugao) = 0.74
        FoArray(2, Ugao) = 0.76
        FoArray(3, Ugao) = 0.8
        Ugao = 60
        FoArray(1, Ugao) = 0.5
        FoArray(2, Ugao) = 0.58
        FoArray(3, Ugao) = 0.66
        'Ff angle
        Ugao = 0
        FfArray(1, Ugao) = 1
        FfArray(2, Ugao) = 1
        FfArray(3, Ugao) = 1
        Ugao = 30
        FfArray(1, Ugao) = 0.94
        FfArray(2, Ugao) = 0.92
        ' Column 3 holds 1 for every Ff angle, so in that column a fin never lowers Fs.
        FfArray(3, Ugao) = 1
        Ugao = 45
        FfArray(1, Ugao) = 0.84
        FfArray(2, Ugao) = 0.84
        FfArray(3, Ugao) = 1
        Ugao = 60
        FfArray(1, Ugao) = 0.72
        FfArray(2, Ugao) = 0.75
        FfArray(3, Ugao) = 1
        'Fh Angle
        Ugao = 0
        FhArray(1, Ugao) = 1
        FhArray(2, Ugao) = 1
        FhArray(3, Ugao) = 1
        Ugao = 10
        FhArray(1, Ugao) = 0.97
        FhArray(2, Ugao) = 0.95
        FhArray(3, Ugao) = 1
        Ugao = 20
        FhArray(1, Ugao) = 0.85
        FhArray(2, Ugao) = 0.82
        FhArray(3, Ugao) = 0.98
        Ugao = 30
        FhArray(1, Ugao) = 0.62
        FhArray(2, Ugao) = 0.7
        FhArray(3, Ugao) = 0.94
        Ugao = 40
        FhArray(1, Ugao) = 0.46
        FhArray(2, Ugao) = 0.61
        FhArray(3, Ugao) = 0.9
        'jpzitions  Fo 
        GridCell = DataGridViewFo
        ' Grid column 0 holds the angle labels, and grid columns 1 to 3 show table columns 1 to 3,
        ' so the grid and the tables share column numbers.
        GridCell.Item(0, 0).Value = "0º "
        GridCell.Item(0, 1).Value = "30º"
        GridCell.Item(0, 2).Value = "45º"
        GridCell.Item(0, 3).Value = "60º"
        GridCell.Item(1, 0).Value = FoArray(1, 0) 'South
        GridCell.Item(2, 0).Value = FoArray(2, 0) 'East-West
        GridCell.Item(3, 0).Value = FoArray(3, 0) 'North
        ' The inner loop maps angle to row: j advances once per 15º step, so 30 goes to row 1, 45
        ' to row 2 and 60 to row 3.
        For i = 1 To 3
            j = 1
            For Ugao = 30 To 60 Step 15
                GridCell.Item(i, j).Value = FoArray(i, Ugao)
                j = j + 1
            Next
        Next
        ' positions  Ff 
        GridCell = DataGridViewFf
        GridCell.Item(0, 0).Value = "0º "
        GridCell.Item(0, 1).Value = "30º"
        GridCell.Item(0, 2).Value = "45º"
        GridCell.Item(0, 3).Value = "60º"
        GridCell.Item(1, 0).Value = FfArray(1, 0) 'South
        GridCell.Item(2, 0).Value = FfArray(2, 0) 'East-West
        GridCell.Item(3, 0).Value = FfArray(3, 0) 'North
        For i = 1 To 3
            j = 1
            For Ugao = 30 To 60 Step 15
                GridCell.Item(i, j).Value = FfArray(i, Ugao)
                j = j + 1
            Next
        Next
        ' positions  Fh 
        GridCell = DataGridViewFh
        GridCell.Item(0, 0).Value = "0º "
        GridCell.Item(0, 1).Value = "10º"
        GridCell.Item(0, 2).Value = "20º"
        GridCell.Item(0, 3).Value = "30º"
        GridCell.Item(0, 4).Value = "40º"
        GridCell.Item(1, 0).Value = FhArray(1, 0) 'South
        GridCell.Item(2, 0).Value = FhArray(2, 0) 'East-West
        GridCell.Item(3, 0).Value = FhArray(3, 0) 'North
        For i = 1 To 3
            j = 1
            ' Fh steps by 10º, so 10 goes to row 1 and so on up to 40 at row 4.
            For Ugao = 10 To 40 Step 10
                GridCell.Item(i, j).Value = FhArray(i, Ugao)
                j = j + 1
            Next
        Next
        'Fw Fc
        For Ugao = 100 To 10 Step -5
            Me.ComboBoxFactorNeupravno.Items.Add(Ugao / 100)
            Me.ComboBoxFactorZastite.Items.Add(Ugao / 100)
        Next
    End Sub

    Private Sub DataGridViewFo_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFo.CellContentClick
    End Sub
    Private Sub DataGridViewFo_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewFo.CellMouseClick
    End Sub

    Friend Sub ComboBoxFo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFo.SelectedIndexChanged
        ' Val reads the leading number for the sketch angle, while the lookup converts the same
        ' text to an Integer index implicitly. With text "45" and column 1 the result is
        ' FoArray(1, 45) = 0.74. Text that is not a tabulated angle hits an unfilled entry and
        ' gives 0, and an angle above 90 is beyond the array bounds.
        UgaoFo = Val(sender.text)
        Fo = FoArray(OrijentacijaInteger, ComboBoxFo.Text)
        LabelFoValue.Text = "Fo = " & Fo
        ' Fs is rebuilt from all four stored factors, so the other three keep their last values;
        ' Refresh then repaints the sketch with the new UgaoFo.
        SubCalculateFs()
        PictureBoxFo.Refresh()
    End Sub

    Friend Sub ComboBoxFf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFf.SelectedIndexChanged
        UgaoFf = Val(sender.text)
        ' Same lookup as Fo, but on FfArray; the right fin handler reads the same table, so both
        ' fins share one set of values.
        Ff = FfArray(OrijentacijaInteger, ComboBoxFf.Text)
        LabelFfValue.Text = "Ff = " & Ff
        SubCalculateFs()
        PictureBoxFf.Refresh()
    End Sub
    Friend Sub ComboBoxFh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFh.SelectedIndexChanged
        UgaoFh = Val(sender.text)
        ' Fh angles differ from the others (0 to 40 in steps of 10), so only those texts reach
        ' filled entries of FhArray.
        Fh = FhArray(OrijentacijaInteger, ComboBoxFh.Text)
        LabelFhValue.Text = "Fh = " & Fh
        SubCalculateFs()
        PictureBoxFh.Refresh()
    End Sub
    Public Sub SubCalculateFs()
        ' Example: Fo 0.74, Ff 0.84, FfR 1 and Fh 0.95 give 0.59052. Any factor still at 0 makes
        ' Fs 0.
        Fs = Fo * Ff * FfR * Fh
        ' Format produces a two-decimal string in the current culture, and the implicit conversion
        ' back to Decimal keeps the rounded value, so 0.59052 becomes 0.59. The last text line
        ' shows this rounded Fs.
        Fs = Format(Fs, "0.00")
        Dim MyRichText As String = ""
        MyRichText = "Fs = Fo * (Ff.L * Ff.R) * Fh" & vbCr
        MyRichText &= "Fs = " & Fo & " * (" & Ff & " * " & FfR & ") * " & Fh & vbCr
        MyRichText &= "Fs = " & Fs & vbCr
        RTBfs.Text = MyRichText
    End Sub

    Private Sub PictureBoxFo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFo.Click
    End Sub
    ''' <summary>
    ''' Draws a vertical section: the outer wall, the window below it, the inner wall, and a canopy
    ''' whose width in pixels equals UgaoFo. For example, 45º spans x 65 to 110.
    ''' </summary>
    Private Sub PictureBoxFo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFo.Paint
        Dim G As Graphics = e.Graphics
        Dim RecTanjInside As Rectangle
        Dim RecTanjOutside As Rectangle
        Dim RecCanopy As Rectangle
        Dim RecWindow As Rectangle
        Dim MyString As String
        RecCanopy.X = 65
        RecCanopy.Y = 20
        RecCanopy.Width = UgaoFo
        RecCanopy.Height = 10
        G.DrawRectangle(Pens.Magenta, RecCanopy)
        ' Outside Wall
        RecTanjOutside.X = 50
        RecTanjOutside.Y = 0
        RecTanjOutside.Width = 15
        RecTanjOutside.Height = 40
        G.DrawRectangle(Pens.Black, RecTanjOutside)
        ' window
        RecWindow.X = RecTanjOutside.X + RecTanjOutside.Width - 5
        RecWindow.Y = RecTanjOutside.Y + RecTanjOutside.Height
        RecWindow.Width = 2
        RecWindow.Height = 60
        G.DrawRectangle(Pens.Blue, RecWindow)
        ' Inside wall
        RecTanjInside.X = RecTanjOutside.X
        ' The inner wall starts where the 60 px window ends, at y 40 + 60 = 100.
        RecTanjInside.Y = RecTanjOutside.Y + RecTanjOutside.Height + RecWindow.Height
        RecTanjInside.Width = RecTanjOutside.Width
        RecTanjInside.Height = RecTanjOutside.Height
        G.DrawRectangle(Pens.Black, RecTanjInside)
        ' Lines 
        G.DrawLine(Pens.Gray, RecCanopy.X + RecCanopy.Width, RecCanopy.Y + RecCanopy.Height, RecWindow.X + RecWindow.Width, RecWindow.Y + 30)
        G.DrawString(UgaoFo & "º", New Font("Arial Narrow", 8), Brushes.Blue, RecWindow.X + RecWindow.Width + 1, RecWindow.Y + 5)
        G.DrawString("ext", New Font("Arial Narrow", 8), Brushes.Blue, RecWindow.X + 20, RecWindow.Y + RecWindow.Height)
        G.DrawString("int", New Font("Arial Narrow", 8), Brushes.Red, RecWindow.X - 50, RecWindow.Y + RecWindow.Height)
        MyString = JezikNamespace.ModuleJezik.VertikalniPresek(FormIntro.Jezik)
        G.DrawString(MyString, New Font("Arial Narrow", 8), Brushes.Black, RecWindow.X + 10, 0)
    End Sub

    Private Sub PictureBoxFf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFf.Click
    End Sub
    ''' <summary>
    ''' Plan section for the left fin: the wall spans x 30 to 70, the window runs 60 px to x 130,
    ''' and the room block starts at x 130. The fin is 10 px wide and hangs from the wall, with a
    ''' height in pixels equal to UgaoFf.
    ''' </summary>
    Private Sub PictureBoxFf_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFf.Paint
        Dim G As Graphics = e.Graphics
        Dim RecCanopy As Rectangle
        Dim RecWall As Rectangle
        Dim RecWindow As Rectangle
        Dim RecRoom As Rectangle
        Dim MyString As String
        ' Outside Wall
        RecWall.X = 30
        RecWall.Y = 30
        RecWall.Width = 40
        RecWall.Height = 15
        G.DrawRectangle(Pens.Black, RecWall)
        ' window
        RecWindow.X = RecWall.X + RecWall.Width
        RecWindow.Y = RecWall.Y + 10
        RecWindow.Width = 60
        RecWindow.Height = 2
        G.DrawRectangle(Pens.Blue, RecWindow)
        ' Inside wall
        RecRoom.X = RecWall.X + RecWall.Width + RecWindow.Width
        RecRoom.Y = RecWall.Y
        RecRoom.Width = RecWall.Width
        RecRoom.Height = RecWall.Height
        G.DrawRectangle(Pens.Black, RecRoom)
        ' Canopy
        RecCanopy.X = RecWall.X + 10
        RecCanopy.Y = RecWall.Y + RecWall.Height
        RecCanopy.Height = UgaoFf
        RecCanopy.Width = 10
        G.DrawRectangle(Pens.Magenta, RecCanopy)
        ' The sight line runs from the fin's lower right corner (50, 45 + UgaoFf) to the window
        ' midpoint (100, 40).
        G.DrawLine(Pens.Gray, RecCanopy.X + RecCanopy.Width, RecCanopy.Y + RecCanopy.Height, RecWindow.X + 30, RecWindow.Y)
        G.DrawString(UgaoFf & "º", New Font("Arial Narrow", 8), Brushes.Blue, RecWindow.X, RecWindow.Y + 5)
        G.DrawString("ext", New Font("Arial Narrow", 8), Brushes.Blue, RecRoom.X, RecWindow.Y + 20)
        G.DrawString("int", New Font("Arial Narrow", 8), Brushes.Red, RecRoom.X, RecWall.Y - 20)
        MyString = JezikNamespace.ModuleJezik.HorizontalniPresek(FormIntro.Jezik) & " - "
        MyString &= JezikNamespace.ModuleJezik.Levo(FormIntro.Jezik)
        G.DrawString(MyString, New Font("Arial Narrow", 8), Brushes.Black, RecWall.X + 10, 0)
    End Sub
    Private Sub PictureBoxFh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFh.Click
    End Sub
    Private Sub PictureBoxFh_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFh.Paint
        Dim G As Graphics = e.Graphics
        Dim RecTanjInside As Rectangle
        Dim RecTanjOutside As Rectangle
        Dim RecCanopy As Rectangle
        Dim RecWindow As Rectangle
        Dim MyString As String
        ' Outside Wall
        RecTanjOutside.X = 20
        RecTanjOutside.Y = 0
        RecTanjOutside.Width = 15
        RecTanjOutside.Height = 40
        G.DrawRectangle(Pens.Black, RecTanjOutside)
        ' window
        RecWindow.X = RecTanjOutside.X + RecTanjOutside.Width - 5
        RecWindow.Y = RecTanjOutside.Y + RecTanjOutside.Height
        RecWindow.Width = 2
        RecWindow.Height = 60
        G.DrawRectangle(Pens.Blue, RecWindow)
        ' Inside wall
        RecTanjInside.X = RecTanjOutside.X
        RecTanjInside.Y = RecTanjOutside.Y + RecTanjOutside.Height + RecWindow.Height
        RecTanjInside.Width = RecTanjOutside.Width
        RecTanjInside.Height = RecTanjOutside.Height
        G.DrawRectangle(Pens.Black, RecTanjInside)
        ' Obstruction
        RecCanopy.Width = 150
        RecCanopy.X = 120
        RecCanopy.Height = RecWindow.Y + 30
        RecCanopy.Y = RecCanopy.Height - UgaoFh * 1.7
        'angle
        G.DrawLine(Pens.Magenta, RecCanopy.X, RecCanopy.Y, RecCanopy.X + 150, RecCanopy.Y)
        ' The vertical edge runs down to the bottom of the picture box, whatever its size.
        G.DrawLine(Pens.Magenta, RecCanopy.X, RecCanopy.Y, RecCanopy.X, PictureBoxFh.Height)
        ' Lines 
        G.DrawLine(Pens.Gray, RecCanopy.X, RecCanopy.Y, RecWindow.X + RecWindow.Width, RecWindow.Y + 30)
        ' Horizon
        G.DrawLine(Pens.Gray, RecCanopy.X, RecWindow.Y + 30, RecWindow.X + RecWindow.Width, RecWindow.Y + 30)
        G.DrawString(UgaoFh & "º", New Font("Arial Narrow", 8), Brushes.Blue, RecWindow.X + 40, RecWindow.Y + 17)
        G.DrawString("ext", New Font("Arial Narrow", 8), Brushes.Blue, RecWindow.X + 20, RecWindow.Y + RecWindow.Height)
        G.DrawString("int", New Font("Arial Narrow", 8), Brushes.Red, RecWindow.X - 50, RecWindow.Y + RecWindow.Height)
        MyString = JezikNamespace.ModuleJezik.VertikalniPresek(FormIntro.Jezik)
        G.DrawString(MyString, New Font("Arial Narrow", 8), Brushes.Black, RecWindow.X + 10, 0)
    End Sub

    ''' <summary>
    ''' The calling form uses this entry point after opening this one. It records where the results
    ''' go, selects the table column for OriID, and replays the current angles so that Fo, Ff, FfR,
    ''' Fh and Fs match the new column.
    ''' </summary>
    Public Sub SubSelectFs(ByVal SourceFrm As String, ByVal Ori As String, ByVal OriID As Integer)
        SourceForm = SourceFrm
        Orijentacija = Ori
        TextBoxOrientation.Text = Orijentacija
        Dim IndexUf As Integer
        Dim IndexUff As Integer
        Dim IndexUfR As Integer
        Dim IndexUfh As Integer
        Dim i As Integer
        Dim j As Integer
        Dim SelColumn As Integer = 1
        ' OriID is in degrees: 180 selects the South column 1, 90 and 270 the East-West column 2,
        ' and 0 the North column 3. Any other value keeps the default 1.
        Select Case OriID
            Case 90
                SelColumn = 2
            Case 180
                SelColumn = 1
            Case 270
                SelColumn = 2
            Case 0
                SelColumn = 3
        End Select
        ' Deselects rows 0 to 3 and repaints columns 0 to 3 of all three grids white, removing any
        ' earlier orientation's highlight before the new column is painted orange.
        For i = 0 To 3
            For j = 0 To 3
                With DataGridViewFo
                    .Item(i, j).Selected = False
                    .Columns(i).DefaultCellStyle.BackColor = Color.White
                End With
                With DataGridViewFf
                    .Item(i, j).Selected = False
                    .Columns(i).DefaultCellStyle.BackColor = Color.White
                End With
                With DataGridViewFh
                    .Item(i, j).Selected = False
                    .Columns(i).DefaultCellStyle.BackColor = Color.White
                End With
            Next
        Next
        With DataGridViewFo
            .Columns(SelColumn).DefaultCellStyle.BackColor = Color.Orange
        End With
        With DataGridViewFf
            .Columns(SelColumn).DefaultCellStyle.BackColor = Color.Orange
        End With
        With DataGridViewFh
            .Columns(SelColumn).DefaultCellStyle.BackColor = Color.Orange
        End With
        ' This must be set before the handler calls below, since each of them reads it for its
        ' lookup. Each handler also calls SubCalculateFs, so after the last one Fs reflects all
        ' four factors for the new column.
        OrijentacijaInteger = SelColumn
        ' Maps the stored angle to its combo index; the index must match that angle's position in
        ' the list. An angle not listed here leaves IndexUf at 0.
        Select Case UgaoFo
            Case 0
                IndexUf = 0
            Case 30
                IndexUf = 1
            Case 45
                IndexUf = 2
            Case 60
                IndexUf = 3
        End Select
        ' Setting the index raises ComboBoxFo_SelectedIndexChanged, which updates Fo, its label, Fs
        ' and the sketch; an unchanged index raises nothing, so the handler is called for the new
        ' orientation.
        If ComboBoxFo.SelectedIndex = IndexUf Then ComboBoxFo_SelectedIndexChanged(ComboBoxFo, EventArgs.Empty) Else ComboBoxFo.SelectedIndex = IndexUf
        Select Case UgaoFf
            Case 0
                IndexUff = 0
            Case 30
                IndexUff = 1
            Case 45
                IndexUff = 2
            Case 60
                IndexUff = 3
        End Select
        If ComboBoxFf.SelectedIndex = IndexUff Then ComboBoxFf_SelectedIndexChanged(ComboBoxFf, EventArgs.Empty) Else ComboBoxFf.SelectedIndex = IndexUff
        Select Case UgaoFfR
            Case 0
                IndexUfR = 0
            Case 30
                IndexUfR = 1
            Case 45
                IndexUfR = 2
            Case 60
                IndexUfR = 3
        End Select
        If ComboBoxFfR.SelectedIndex = IndexUfR Then ComboBoxFfR_SelectedIndexChanged(ComboBoxFfR, EventArgs.Empty) Else ComboBoxFfR.SelectedIndex = IndexUfR
        ' Fh has one more step than the other angles, so 40º maps to index 4.
        Select Case UgaoFh
            Case 0
                IndexUfh = 0
            Case 10
                IndexUfh = 1
            Case 20
                IndexUfh = 2
            Case 30
                IndexUfh = 3
            Case 40
                IndexUfh = 4
        End Select
        If ComboBoxFh.SelectedIndex = IndexUfh Then ComboBoxFh_SelectedIndexChanged(ComboBoxFh, EventArgs.Empty) Else ComboBoxFh.SelectedIndex = IndexUfh
    End Sub
    ''' <summary>
    ''' Pushes the results into the form named by SourceForm and closes this form. For any other
    ''' SourceForm nothing is written, but the form still closes.
    ''' </summary>
    Public Sub SubOK()
        Dim Grej1 As Decimal
        Dim Grej2 As Decimal
        Dim Grej As Decimal
        Dim IndexFaktori As Integer
        Dim IndexFactorType As Integer
        Select Case SourceForm
            Case "FormStaklenik1"
                ' Angles and factors are stored in FormStaklenik1's fields first; its text boxes
                ' and labels are then filled from those fields.
                FormStaklenik1.UgaoFo = UgaoFo
                FormStaklenik1.UgaoFf = UgaoFf
                FormStaklenik1.UgaoFfR = UgaoFfR
                FormStaklenik1.UgaoFh = UgaoFh
                FormStaklenik1.Fo = Fo
                FormStaklenik1.Ff = Ff
                FormStaklenik1.FfR = FfR
                FormStaklenik1.Fh = Fh
                FormStaklenik1.Fs = Fs
                FormStaklenik1.TextBoxUgaoFo.Text = FormStaklenik1.UgaoFo
                FormStaklenik1.TextBoxUgaoFf.Text = FormStaklenik1.UgaoFf
                FormStaklenik1.TextBoxUgaoFfR.Text = FormStaklenik1.UgaoFfR
                FormStaklenik1.TextBoxUgaoFh.Text = FormStaklenik1.UgaoFh
                FormStaklenik1.LabelUgaoFo.Text = "α=" & FormStaklenik1.UgaoFo & "º"
                FormStaklenik1.LabelUgaoFf.Text = "β.L=" & FormStaklenik1.UgaoFf & "º"
                FormStaklenik1.LabelUgaoFfR.Text = "β.R=" & FormStaklenik1.UgaoFfR & "º"
                FormStaklenik1.LabelUgaoFh.Text = "γ=" & FormStaklenik1.UgaoFh & "º"
                FormStaklenik1.TextBoxFo.Text = FormStaklenik1.Fo
                FormStaklenik1.TextBoxFf.Text = FormStaklenik1.Ff
                FormStaklenik1.TextBoxFfR.Text = FormStaklenik1.FfR
                FormStaklenik1.TextBoxFh.Text = FormStaklenik1.Fh
                FormStaklenik1.LabelFo.Text = "Fo=" & FormStaklenik1.Fo
                FormStaklenik1.LabelFf.Text = "Ff.L=" & FormStaklenik1.Ff
                FormStaklenik1.LabelFfR.Text = "Ff.R=" & FormStaklenik1.FfR
                FormStaklenik1.LabelFh.Text = "Fh=" & FormStaklenik1.Fh
                FormStaklenik1.TextBoxFs.Text = FormStaklenik1.Fs
                ' Fs goes to the shared data object and to grid row Num - 1, which treats Num as
                ' 1-based.
                MDIParent1.PodaciNew.PodaciStaklenik1.Fs = Fs
                FormStaklenik1.PropertyGridStaklenik1.Refresh()
                FormStaklenik1.Fs = Fs
                FormStaklenik1.DataGridView1("ColumnFs", FormStaklenik1.Num - 1).Value = Fs.ToString
                ' Faktor1 is recomputed from the new Fs before the calculation routines below run,
                ' and it is shown with three decimals.
                FormStaklenik1.Faktor1 = FormStaklenik1.Fs * FormStaklenik1.Fce * FormStaklenik1.Ffe
                FormStaklenik1.TextBoxF1.Text = Format(FormStaklenik1.Faktor1, "0.000")
                ' SubCalculateFiSd and SubCalculateFiSi are rerun for Mesec only when
                ' NacinProracunaF is 1; SubCalculateSolarniDobiciZaGrejnuSezonu runs in either
                ' case.
                If FormStaklenik1.NacinProracunaF = 1 Then
                    ' Grejna Sezona
                    FormStaklenik1.SubCalculateFiSd(FormStaklenik1.Mesec, True)
                    FormStaklenik1.SubCalculateFiSi(FormStaklenik1.Mesec, True)
                End If
                FormStaklenik1.SubCalculateSolarniDobiciZaGrejnuSezonu()
            Case "FormPosFs"
                ' Every value goes into the row at FormPosFs.SelectedRow, including Fw and Fc,
                ' which the FormStaklenik1 branch never writes.
                FormPosFs.DataGridViewPos("ColumnFs", FormPosFs.SelectedRow).Value = Fs
                FormPosFs.DataGridViewPos("ColumnUgaoFo", FormPosFs.SelectedRow).Value = UgaoFo
                FormPosFs.DataGridViewPos("ColumnFo", FormPosFs.SelectedRow).Value = Fo
                FormPosFs.DataGridViewPos("ColumnUgaoFf", FormPosFs.SelectedRow).Value = UgaoFf
                FormPosFs.DataGridViewPos("ColumnFf", FormPosFs.SelectedRow).Value = Ff
                FormPosFs.DataGridViewPos("ColumnUgaoFfR", FormPosFs.SelectedRow).Value = UgaoFfR
                FormPosFs.DataGridViewPos("ColumnFfR", FormPosFs.SelectedRow).Value = FfR
                FormPosFs.DataGridViewPos("ColumnUgaoFh", FormPosFs.SelectedRow).Value = UgaoFh
                FormPosFs.DataGridViewPos("ColumnFh", FormPosFs.SelectedRow).Value = Fh

                FormPosFs.DataGridViewPos("ColumnFw", FormPosFs.SelectedRow).Value = Fw
                FormPosFs.DataGridViewPos("ColumnFc", FormPosFs.SelectedRow).Value = Fc
                ' Izracunaj 
                ' Ared= Anett*Fs*Fc*Fw*g             

                Grej1 = FormPosFs.DataGridViewPos("ColumnAnett", FormPosFs.SelectedRow).Value
                Grej2 = FormPosFs.DataGridViewPos("ColumnG", FormPosFs.SelectedRow).Value
                If Grej2 = 0 Then
                    Grej2 = 1
                End If
                Grej = Grej1 * Fs * Fc * Fw * Grej2

                ' Stored as a string formatted to three decimals, not as a number.
                FormPosFs.DataGridViewPos("ColumnAred", FormPosFs.SelectedRow).Value = Format(Grej, "0.000")
                ' SubWriteGridCode must run after every cell above is written, because MyGridCode
                ' is read right after and copied to the text box, to FormPosFsCode, and to the E3
                ' matrix cell at (TipKonstrukcije, SelRow).
                ModuleFunkcije.SubWriteGridCode(FormPosFs.DataGridViewPos)
                FormPosFs.TextBoxCode.Text = ModuleFunkcije.MyGridCode
                FormPosFs.FormPosFsCode = ModuleFunkcije.MyGridCode
                IndexFactorType = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
                IndexFaktori = MDIParent1.PodaciAll.PodaciE3.SelRow
                MDIParent1.PodaciAll.PodaciE3.Rezerva4StringMatrix(IndexFactorType, IndexFaktori) = FormPosFs.FormPosFsCode
                FormStructureProperties.PropertyGrid1.Refresh()
        End Select
        ' Closing happens after both branches, so SubOK is the only path shown that both writes
        ' the results and dismisses the form.
        Me.Close()
    End Sub
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        SubOK()
    End Sub

    Friend Sub ComboBoxFfR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFfR.SelectedIndexChanged
        ' Mirrors the left fin handler but stores into UgaoFfR and FfR and repaints the right-hand
        ' sketch.
        UgaoFfR = Val(sender.text)
        FfR = FfArray(OrijentacijaInteger, ComboBoxFfR.Text)
        LabelFfRValue.Text = "FfR = " & FfR
        SubCalculateFs()
        PictureBoxFfR.Refresh()
    End Sub

    Private Sub PictureBoxFfR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxFfR.Click
    End Sub
    ''' <summary>
    ''' Mirror of the left fin sketch: the fin sits at x 140, inside the room block that starts at x
    ''' 130. The sight line starts from the fin's lower left corner, and the ext and int labels move
    ''' to the wall side.
    ''' </summary>
    Private Sub PictureBoxFfR_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxFfR.Paint
        Dim G As Graphics = e.Graphics
        Dim RecCanopy As Rectangle
        Dim RecWall As Rectangle
        Dim RecWindow As Rectangle
        Dim RecRoom As Rectangle
        Dim MyString As String
        ' Outside Wall
        RecWall.X = 30
        RecWall.Y = 30
        RecWall.Width = 40
        RecWall.Height = 15
        G.DrawRectangle(Pens.Black, RecWall)
        ' window
        RecWindow.X = RecWall.X + RecWall.Width
        RecWindow.Y = RecWall.Y + 10
        RecWindow.Width = 60
        RecWindow.Height = 2
        G.DrawRectangle(Pens.Blue, RecWindow)
        ' Inside wall
        RecRoom.X = RecWall.X + RecWall.Width + RecWindow.Width
        RecRoom.Y = RecWall.Y
        RecRoom.Width = RecWall.Width
        RecRoom.Height = RecWall.Height
        G.DrawRectangle(Pens.Black, RecRoom)
        ' Canopy
        RecCanopy.X = RecWall.X + RecWall.Width + RecWindow.Width + 10
        RecCanopy.Y = RecWall.Y + RecWall.Height
        RecCanopy.Height = UgaoFfR
        RecCanopy.Width = 10
        G.DrawRectangle(Pens.Magenta, RecCanopy)
        ' The sight line runs from (140, 45 + UgaoFfR) to the same window midpoint (100, 40) as
        ' the left fin uses.
        G.DrawLine(Pens.Gray, RecCanopy.X, RecCanopy.Y + RecCanopy.Height, RecWindow.X + 30, RecWindow.Y)
        G.DrawString(UgaoFfR & "º", New Font("Arial Narrow", 8), Brushes.Blue, RecRoom.X - 15, RecWindow.Y + 5)
        G.DrawString("ext", New Font("Arial Narrow", 8), Brushes.Blue, RecWall.X, RecWindow.Y + 20)
        G.DrawString("int", New Font("Arial Narrow", 8), Brushes.Red, RecWall.X, RecWall.Y - 20)
        MyString = JezikNamespace.ModuleJezik.HorizontalniPresek(FormIntro.Jezik) & " - "
        MyString &= JezikNamespace.ModuleJezik.Desno(FormIntro.Jezik)
        G.DrawString(MyString, New Font("Arial Narrow", 8), Brushes.Black, RecWall.X, 0)
    End Sub

    Private Sub ComboBoxFactorNeupravno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFactorNeupravno.SelectedIndexChanged
        ' The list text is converted to Decimal implicitly. The items were added as Doubles, so
        ' both their text and this parsing follow the current culture.
        Fw = sender.text
    End Sub
    Private Sub ComboBoxFactorZastite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFactorZastite.SelectedIndexChanged
        Fc = sender.text
    End Sub
    Private Sub ButtonFc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFc.Click
        ' The other form's SourceForm is assigned this form's Name only after Show and
        ' BringToFront have run.
        FormNapraveZaZastituOdSunca.Show()
        FormNapraveZaZastituOdSunca.BringToFront()
        FormNapraveZaZastituOdSunca.SourceForm = Me.Name
    End Sub
End Class
