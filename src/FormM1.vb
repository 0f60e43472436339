' Lets the user pick a material from library trees and copy its properties into a layer on FormS1
' or into a row of the FormRumunijaSlojevi grid. The material's data lives in shared Mat*
' variables. SubSelectMaterial loads them with FunData for the tag in LabelTag, SubMatFind shows
' them, and a swatch is drawn from MatHatch and MatColor1. SubTransfer writes them into
' FormRumunijaSlojevi when SourceForm names that form; otherwise SubTransferSloj stores them in
' the SMat1* or SMat2* arrays at SslojSelected, and FormS1 is then redrawn. MatAB ("A" or "B") and
' SslojSelected, set from ComboBoxMat and ComboBoxSloj, choose the target, and the transfer
' controls stay hidden until a material with positive MatLa is loaded.
Partial Public Class FormM1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PropertyGridMat As System.Windows.Forms.PropertyGrid
    Friend WithEvents TreeView11 As System.Windows.Forms.TreeView
    Friend WithEvents TextBoxKorekcija As System.Windows.Forms.TextBox
    Friend WithEvents ButtonKorekcije As System.Windows.Forms.Button
    Friend WithEvents ButtonCancle As System.Windows.Forms.Button

    ''' <summary>
    ''' Not read anywhere in this class; FormM1_Activated writes the language to ModuleM1.Jezik
    ''' instead.
    ''' </summary>
    Public Jezik As Integer
    ''' <summary>
    ''' boja0 is the normal back colour and boja2 the hover colour that the MouseHover and
    ''' MouseLeave handlers swap on combo boxes and the thickness box.
    ''' </summary>
    Public boja0 As Color
    Public boja1 As Color
    Public boja2 As Color

    ''' <summary>
    ''' The entries depend on the licence: LicencaType 0 or 1 gives 11 items, and any other value
    ''' gives only the first four plus "Tradicionalni materijali", so 5. Item 0 is the localized
    ''' Pravilnik entry, which FormM1_Load selects.
    ''' </summary>
    Public Sub SubLicencaType()

        ComboBoxBiblioteka.Items.Clear()
        ComboBoxBiblioteka.Items.Add(JezikNamespace.Pravilnik(FormIntro.Jezik))

        ComboBoxBiblioteka.Items.Add("Obvivel Insulation")
        ComboBoxBiblioteka.Items.Add("Obvivel")
        ComboBoxBiblioteka.Items.Add("AMF")
        Select Case FormIntro.LicencaType
            Case 0
                ComboBoxBiblioteka.Items.Add("Zorka")
                ComboBoxBiblioteka.Items.Add("Wienerberger, Ytong")
                ComboBoxBiblioteka.Items.Add("BASF, Austrotherm")
                ComboBoxBiblioteka.Items.Add("Henkel, Termika Zrenjanin, Sika, Villas")
                ComboBoxBiblioteka.Items.Add("Spec")
                ComboBoxBiblioteka.Items.Add("Bekament")

            Case 1
                ComboBoxBiblioteka.Items.Add("Zorka")
                ComboBoxBiblioteka.Items.Add("Wienerberger, Ytong")
                ComboBoxBiblioteka.Items.Add("BASF, Austrotherm")
                ComboBoxBiblioteka.Items.Add("Henkel, Termika Zrenjanin, Sika, Villas")
                ComboBoxBiblioteka.Items.Add("Spec")
                ComboBoxBiblioteka.Items.Add("Bekament")

        End Select
        ComboBoxBiblioteka.Items.Add("Tradicionalni materijali")


    End Sub
    ''' <summary>
    ''' Controls become visible only when a tag is present and the loaded material has MatLa &gt; 0.
    ''' An empty LabelTag, or a zero or negative conductivity, hides the transfer controls.
    ''' </summary>
    Public Sub SubSelectMaterial(ByVal sender As Object, ByVal e As Object)
        Dim x As Boolean
        x = True
        If LabelTag.Text <> "" Then
            FunData(LabelTag.Text)
            SubMatFind()
            ' Redraws the swatch so it shows the newly loaded hatch and colour.
            Button3_Click_1(sender, e)
            If MatLa > 0 Then
                x = True
            Else
                x = False
            End If

        Else
            x = False
        End If
        SubVisible(x)
    End Sub



#Region "M1:Obradjivanje Materijala"

    ''' <summary>
    ''' Mirrors CheckBoxAutoFind; when set, any change to LabelTag refreshes the display at once.
    ''' </summary>
    Dim MatAutoFind As Boolean
    Public Sub SubMatFind()
        ' The form is attached to MDIParent1 again on every call, so the display also works when
        ' it is reached before FormM1_Load.
        Me.MdiParent = MDIParent1
        TextBoxMatID.Text = MatID
        TextBoxMatDeb.Text = MatDeb
        ' Setting this text raises TextBoxDefaultDebljina_TextChanged, which writes the same value
        ' back into MatDeb.
        TextBoxDefaultDebljina.Text = MatDeb
        TextBoxMatCol1.Text = MatCol1
        ' The label colour is read from MatColor1 after SubColorDecoder runs on MatCol1, so these
        ' two lines must stay in this order.
        SubColorDecoder(MatCol1)
        LabelColor.BackColor = MatColor1

        Select Case FormIntro.Verzija
            Case "AL"
                LinkLabel1.Text = MatWWWal
            Case Else
                LinkLabel1.Text = MatWWW
        End Select

        PropertyGridMat.Refresh()
    End Sub

    Private Sub CheckBoxAutoFind_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoFind.CheckedChanged
        MatAutoFind = CheckBoxAutoFind.Checked
    End Sub

    Private Sub LabelTag_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTag.TextChanged
        ' Only refreshes the display from the Mat* values already loaded; FunData is not called
        ' here.
        If MatAutoFind Then SubMatFind()

    End Sub

    ''' <summary>
    ''' AB "A" fills the SMat1* arrays and "B" the SMat2* arrays at index SslojSelected; any other
    ''' value changes nothing. Thickness is copied only when ForceDeb is True, so a layer can keep
    ''' its own thickness while taking a new material.
    ''' </summary>
    Public Sub SubTransferSloj(ByVal AB As String, ByVal ForceDeb As Boolean, ByVal TransferToFormS1 As Boolean)
        If AB = "A" Then
            SMat1ID(SslojSelected) = MatID
            If ForceDeb Then
                SMatDeb(SslojSelected) = MatDeb
            End If
            SMat1Opis(SslojSelected) = MatOpis
            SMat1Ro(SslojSelected) = MatRo
            SMat1Ce(SslojSelected) = MatCe
            SMat1La(SslojSelected) = MatLa
            SMat1Mi(SslojSelected) = MatMi
            SMat1Xr(SslojSelected) = MatXr
            SMat1Xm(SslojSelected) = MatXm
            SMat1Col1(SslojSelected) = MatCol1
            SMat1Col2(SslojSelected) = MatCol2
            SMat1Color1(SslojSelected) = MatColor1
            If TransferToFormS1 Then FormS1.SubFindSloj(SslojSelected)
        End If


        If AB = "B" Then
            SMat2ID(SslojSelected) = MatID
            If ForceDeb Then
                SMatDeb(SslojSelected) = MatDeb
            End If
            SMat2Opis(SslojSelected) = MatOpis
            SMat2Ro(SslojSelected) = MatRo
            SMat2Ce(SslojSelected) = MatCe
            SMat2La(SslojSelected) = MatLa
            SMat2Mi(SslojSelected) = MatMi
            SMat2Xr(SslojSelected) = MatXr
            SMat2Xm(SslojSelected) = MatXm
            SMat2Col1(SslojSelected) = MatCol1
            SMat2Col2(SslojSelected) = MatCol2
            SMat2Color1(SslojSelected) = MatColor1
            If TransferToFormS1 Then FormS1.SubFindSloj(SslojSelected)
        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTransfer.Click
        ' The transfer button always forces the material thickness into the layer.
        SubTransfer(True)
    End Sub
    Public Sub SubTransfer(ByVal ForceDeb As Boolean)


        Dim Korekcija As Decimal
        ' With PropisiSelected 4, a correction factor of zero or below becomes 1. It goes to
        ' FormS1's grid at the row taken from FormRumunijaSlojevi.SlojSelected, and this local
        ' copy leaves MatKorekcija unchanged.
        If FormIntro.PropisiSelected = 4 Then
            Dim X As Integer
            X = FormRumunijaSlojevi.SlojSelected
            Korekcija = MatKorekcija
            If MatKorekcija <= 0 Then Korekcija = 1
            FormS1.DataGridView1.Item("ColumnKorekcija", X).Value = Korekcija

        End If
        If SourceForm = "FormRumunijaSlojevi" Then
            FormRumunijaSlojevi.DataGridView1.Item("ColumnOpis", FormRumunijaSlojevi.SlojSelected).Value = MatOpis
            FormRumunijaSlojevi.DataGridView1.Item("ColumnD", FormRumunijaSlojevi.SlojSelected).Value = MatDeb
            FormRumunijaSlojevi.DataGridView1.Item("ColumnLa", FormRumunijaSlojevi.SlojSelected).Value = MatLa
            FormRumunijaSlojevi.DataGridView1.Item("ColumnRo", FormRumunijaSlojevi.SlojSelected).Value = MatRo
            FormRumunijaSlojevi.DataGridView1.Item("ColumnCe", FormRumunijaSlojevi.SlojSelected).Value = MatCe
            FormRumunijaSlojevi.DataGridView1.Item("ColumnMi", FormRumunijaSlojevi.SlojSelected).Value = MatMi
            ' Unlike the branch above, this overwrites MatKorekcija itself, so a non-positive
            ' value stays 1 for later transfers.
            If MatKorekcija <= 0 Then MatKorekcija = 1
            FormRumunijaSlojevi.DataGridView1.Item("ColumnKorekcija", FormRumunijaSlojevi.SlojSelected).Value = MatKorekcija

            Dim KorekcijaValue As Decimal
            ' Example: MatLa 0.04 with MatKorekcija 1.25 gives a corrected conductivity of 0.05.
            KorekcijaValue = MatLa * MatKorekcija
            FormRumunijaSlojevi.DataGridView1.Item("ColumnLaKor", FormRumunijaSlojevi.SlojSelected).Value = Format(KorekcijaValue, "0.000")

            Dim Rbasic As Decimal
            Dim Rkor As Decimal
            ' MatDeb is scaled by 0.01 and divided by conductivity. With MatDeb 10, MatLa 0.04 and
            ' KorekcijaValue 0.05, Rbasic = 0.1 / 0.04 = 2.5 and Rkor = 0.1 / 0.05 = 2.0. When
            ' MatLa is not positive, both stay 0. KorekcijaValue is then positive, because
            ' MatKorekcija was forced to at least 1.
            If MatLa > 0 Then
                Rbasic = MatDeb * 0.01 / MatLa
                Rkor = MatDeb * 0.01 / KorekcijaValue
            End If
            FormRumunijaSlojevi.DataGridView1.Item("ColumnRbasic", FormRumunijaSlojevi.SlojSelected).Value = Format(Rbasic, "0.000")
            FormRumunijaSlojevi.DataGridView1.Item("ColumnRkor", FormRumunijaSlojevi.SlojSelected).Value = Format(Rkor, "0.000")

        Else
            ' FormS1 is redrawn only after the arrays are filled. Descriptions and all layers are
            ' recomputed first, then code is written if AutoCodeWrite is on, then the assembly
            ' picture is refreshed.
            SubTransferSloj(MatAB, ForceDeb, True)
            FormS1.SubOpis()
            FormS1.SubFindAllSlojevi()
            If FormS1.AutoCodeWrite Then FormS1.SubCodeWrite()
            FormS1.PictureBoxSklop.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' ButtonHelp is hidden for PropisiSelected 4 whatever y is; in every other case its visibility
    ''' is left as it was.
    ''' </summary>
    Public Sub SubVisible(ByVal y As Boolean)
        TextBoxMatID.Visible = y
        TextBoxMatDeb.Visible = y
        TextBoxMatCol1.Visible = y
        ButtonTransfer.Visible = y
        LabelColor.Visible = y
        ComboBoxMat.Visible = y
        ComboBoxSloj.Visible = y
        LabelMaterijal.Visible = y
        LabelSlojBr.Visible = y
        Label3.Visible = y
        TextBoxDefaultDebljina.Visible = y
        LabelColor1.Visible = y
        ComboBoxCol1ID.Visible = y
        ButtonKorekcije.Visible = y
        TextBoxKorekcija.Visible = y
        Select Case FormIntro.PropisiSelected
            Case 4
                ButtonHelp.Visible = False
        End Select

    End Sub
    Private Sub FormM1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIParent1.ToolStripStatusLabel1.Text = Me.Text
        ModuleM1.Jezik = FormIntro.Jezik
        ' Nodes(0) needs each of these three trees to have a root node.
        TreeView1.Nodes(0).Expand()
        TreeView2.Nodes(0).Expand()
        TreeView3.Nodes(0).Expand()
    End Sub

    Public Biblioteka As Integer
    ''' <summary>
    ''' The exact value "FormRumunijaSlojevi" sends SubTransfer to that form's grid; anything else
    ''' sends the data to FormS1.
    ''' </summary>
    Public SourceForm As String

    Private Sub FormM1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Transfer controls start hidden until SubSelectMaterial finds a usable material.
        SubVisible(False)
        PropertyGridMat.SelectedObject = MDIParent1.PodaciNew.PodaciMat
        SubPosition()
        Dim i As Integer
        ' The numbers 0 to 52 are offered as hatch styles; the selected text is stored in
        ' MatHatch.
        For i = 0 To 52
            ComboBox1.Items.Add(i)
        Next i
        ' Colour IDs 1 to 256 for ComboBoxCol1ID, decoded by SubColorDecoder.
        For i = 1 To 256
            ComboBoxCol1ID.Items.Add(i)
        Next i

        SubJezik()
        SubJezikTreeView1()
        SubJezikTreeView2()
        SubJezikTreeView3()

        ' Runs after SubJezik because item 0 is a localized string. Setting SelectedIndex to 0
        ' then raises SelectedIndexChanged for the first library.
        SubLicencaType()
        ComboBoxBiblioteka.SelectedIndex = 0
        TreeView1.Nodes(0).Expand()
        LinkLabel1.Text = ""

    End Sub


    ''' <summary>
    ''' Places the form between the navigator and FormS1. Example: a visible navigator 200 wide and
    ''' FormS1.Left 700 give Left 200 and Width 500; with the navigator hidden, Left is 0 and Width
    ''' 700. MatAB is reset to "A" as a side effect.
    ''' </summary>
    Public Sub SubPosition()
        Dim Xsub As Integer

        If FormNavigatorNew.Visible Then
            Xsub = FormNavigatorNew.Width

        Else
            Xsub = 0
        End If

        MatAB = "A"

        Me.Top = 0
        Me.Left = Xsub + 0
        Me.Height = MDIParent1.Height - MDIParent1.dY
        Me.Width = FormS1.Left - Xsub

        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        Me.BringToFront()

    End Sub
    Private Sub ComboBoxMat_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMat.MouseHover
        ' Uses late binding on sender, so any control with a BackColor can share these handlers.
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxMat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMat.MouseLeave
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxMat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMat.SelectedIndexChanged
        ' The combo text becomes MatAB, which SubTransferSloj expects to be "A" or "B".
        MatAB = ComboBoxMat.Text
        sender.backcolor = boja0
    End Sub
    ''' <summary>
    ''' Fills the rectangle with a hatch of foreground bojaOlovke over bojaPozadine and disposes the
    ''' brush after the single fill.
    ''' </summary>
    Sub srafiraRectangle(ByVal slika As Graphics, ByVal rectangle As Rectangle, _
                            ByVal srafura As System.Drawing.Drawing2D.HatchStyle, _
                            ByVal bojaOlovke As Color, _
                            ByVal bojaPozadine As Color)

        Dim hBrush As New System.Drawing.Drawing2D.HatchBrush(srafura, bojaOlovke, bojaPozadine)
        slika.FillRectangle(hBrush, rectangle)
        hBrush.Dispose()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim paintbox As Graphics
        ' Drawn through CreateGraphics rather than in a Paint handler, so the swatch lasts only
        ' until PictureBox1 next repaints.
        paintbox = PictureBox1.CreateGraphics()

        Dim rect As Rectangle
        rect.X = 0
        rect.Y = 0
        rect.Width = 50
        rect.Height = 50


        ' The 50 by 50 swatch in the top-left corner uses the material's hatch in black over
        ' MatColor1.
        srafiraRectangle(paintbox, rect, MatHatch, Color.Black, MatColor1)
        paintbox.Dispose()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected number is converted implicitly into MatHatch, and the swatch is redrawn at
        ' once.
        MatHatch = sender.text
        Button3_Click_1(sender, e)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim paintbox As Graphics
        paintbox = PictureBox1.CreateGraphics()

        Dim rect As Rectangle
        rect.X = 0
        rect.Y = 0
        rect.Width = 50
        rect.Height = 50


        ' Same swatch as Button3_Click_1, but the background is ModuleM1.boja1 instead of
        ' MatColor1.
        srafiraRectangle(paintbox, rect, MatHatch, Color.Black, ModuleM1.boja1)
        paintbox.Dispose()

    End Sub

    Private Sub ButtonExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExpand.Click
        Dim x As Integer
        ' Biblioteka is the tree of the chosen library (TreeView1 to TreeView11), set from the
        ' library name in ComboBoxBiblioteka_SelectedIndexChanged.
        x = Biblioteka
        ' A Biblioteka outside 1 to 11 matches no case, and the button does nothing.
        Select Case x
            Case 1
                TreeView1.ExpandAll()
            Case 2
                TreeView2.ExpandAll()
            Case 3
                TreeView3.ExpandAll()
            Case 4
                TreeView4.ExpandAll()
            Case 5
                TreeView5.ExpandAll()
            Case 6
                TreeView6.ExpandAll()
            Case 7
                TreeView7.ExpandAll()
            Case 8
                TreeView8.ExpandAll()
            Case 9
                TreeView9.ExpandAll()
            Case 10
                TreeView10.ExpandAll()
            Case 11
                TreeView11.ExpandAll()

        End Select
    End Sub
    Private Sub ButtonColapse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColapse.Click
        Dim x As Integer
        x = Biblioteka
        ' Uses the same 1 to 11 mapping as ButtonExpand_Click; other values do nothing.
        Select Case x
            Case 1
                TreeView1.CollapseAll()
            Case 2
                TreeView2.CollapseAll()
            Case 3
                TreeView3.CollapseAll()
            Case 4
                TreeView4.CollapseAll()
            Case 5
                TreeView5.CollapseAll()
            Case 6
                TreeView6.CollapseAll()
            Case 7
                TreeView7.CollapseAll()
            Case 8
                TreeView8.CollapseAll()
            Case 9
                TreeView9.CollapseAll()
            Case 10
                TreeView10.CollapseAll()
            Case 11
                TreeView11.CollapseAll()

        End Select

    End Sub

    Private Sub ComboBoxCol1ID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCol1ID.SelectedIndexChanged

        ' Val turns the selected text into a number, so an empty selection decodes 0.
        SubColorDecoder(CInt(Val(sender.text)))
        LabelColor1.BackColor = MatColor1

    End Sub
#End Region

    Private Sub ComboBoxSloj_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSloj.MouseHover
        sender.backcolor = boja2
    End Sub

    Private Sub ComboBoxSloj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSloj.MouseLeave
        sender.backcolor = boja0
    End Sub

    Private Sub ComboBoxSloj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSloj.SelectedIndexChanged
        Dim A As Integer
        sender.backcolor = boja0
        ' Combo index and grid row line up: index 2 gives SslojSelected 3, which selects row 2.
        ' With no selection, SelectedIndex -1 gives 0, so every row is cleared and none is
        ' selected.
        SslojSelected = ComboBoxSloj.SelectedIndex + 1
        For A = 0 To FormS1.DataGridView1.Rows.Count - 1
            FormS1.DataGridView1.Rows(A).Selected = False
        Next A
        If SslojSelected > 0 Then FormS1.DataGridView1.Rows(SslojSelected - 1).Selected = True
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        sfHelp.WebBrowser1.Navigate(My.Application.Info.DirectoryPath & "/Help/Materijali.htm")
        sfHelp.Show()
    End Sub

    Private Sub TextBoxDefaultDebljina_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDefaultDebljina.MouseHover
        sender.backcolor = boja2
    End Sub

    Private Sub TextBoxDefaultDebljina_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDefaultDebljina.MouseLeave
        sender.backcolor = boja0
    End Sub

    Private Sub TextBoxDefaultDebljina_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDefaultDebljina.TextChanged
        ' Every edit updates MatDeb at once, and a forced-thickness transfer then writes it into
        ' the layer.
        MatDeb = TextBoxDefaultDebljina.Text
        sender.backcolor = boja0
    End Sub
    Public Sub SubJezikToolTip()
        ' When ToolTipOnEnglish is set, language index 3 is used in place of FormIntro.Jezik, so
        ' tooltips can differ in language from the captions set in SubJezik.
        Dim X As Integer
        'update tooltips
        If FormIntro.ToolTipOnEnglish Then
            X = 3
        Else
            X = FormIntro.Jezik
        End If

        Dim Text As String
        Text = ""
        Text = JezikNamespace.Izaberite(X)
        ToolTip1.SetToolTip(ComboBoxBiblioteka, Text)

        Text = JezikNamespace.PodaciSeTransferisuUselektovaniSlojBr(X)
        ToolTip1.SetToolTip(ComboBoxSloj, Text)

        Text = JezikNamespace.PretpostavljenaDebljina(X)
        ToolTip1.SetToolTip(TextBoxDefaultDebljina, Text)

        Text = JezikNamespace.MaterijalAzaHomogeniSloj(X) & " ; " & JezikNamespace.MaterijalAiliBzaHeterogeniSloj(X)
        ToolTip1.SetToolTip(ComboBoxMat, Text)

    End Sub
    Public Sub SubJezik()
        ' Tooltips are refreshed together with captions whenever the language is reapplied.
        SubJezikToolTip()

        Me.Text = JezikNamespace.MaterijaliIProizvodi(FormIntro.Jezik)
        MDIParent1.ToolStripStatusLabel2.Text = " ( " & JezikNamespace.MozeteOdabratiMaterijal(FormIntro.Jezik) & "... )"
        GroupBox1.Text = JezikNamespace.OdabraniMaterijal(FormIntro.Jezik)
        GroupBox3.Text = JezikNamespace.TransferOdabranogMaterijalaUsklop(FormIntro.Jezik)
        ButtonTransfer.Text = JezikNamespace.Transfer(FormIntro.Jezik)
        LabelSlojBr.Text = JezikNamespace.SlojBr(FormIntro.Jezik)
        LabelMaterijal.Text = JezikNamespace.Materijal(FormIntro.Jezik)
        LabelBiblioteka.Text = JezikNamespace.Biblioteka(FormIntro.Jezik)

    End Sub
End Class
