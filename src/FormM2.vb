''' <summary>
''' Lets the user pick a building element from a tree and store that choice in the shared data under
''' MDIParent1.PodaciAll.PodaciE3. Selecting a node sets the public fields from the node's Tag, Text
''' and Level. Tags above 100000 take fixed numbers from SubTipProzora2. Other tags of 100 or more
''' get a code from FunTipovi, which PictureBoxSklop then draws. The OK button runs SubOK, which
''' writes these fields into the matrices at the cell given by TipKonstrukcije and SelRow, triggers
''' recalculation and closes the form. TreeView1_AfterSelect does nothing until FormM2_Load has
''' finished and cleared OnLoadBoolean.
''' </summary>
Public Class FormM2

    ''' <summary>
    ''' Stays True until the last step of FormM2_Load, and while it is True, TreeView1_AfterSelect
    ''' returns at once, so a selection raised while the form is still being built sets no field.
    ''' </summary>
    Public OnLoadBoolean As Boolean = True
    ''' <summary>
    ''' Read with Val, so a node whose Tag is empty or not numeric gives 0. That value falls into
    ''' the "below 100" case, which hides the OK button and the property grid.
    ''' </summary>
    Public MyTag As Integer
    Public MyLevel As Integer
    Public MyOpis As String
    ''' <summary>
    ''' MyU, MyG and MyFx are filled only by SubTipProzora2 (or MyFx through TextBoxFx_TextChanged).
    ''' SubOK accepts them only when MyU &gt; 0, 0 &lt;= MyG &lt; 1 and 0 &lt; MyFx &lt;= 1.
    ''' </summary>
    Public MyU As Decimal
    Public MyG As Decimal
    Public MyFx As Decimal
    ''' <summary>
    ''' True when the last handled selection took the fixed-value path (tag above 100000). It
    ''' decides whether the property grid is shown and whether the drawing step runs.
    ''' </summary>
    Public ProzorVrataBoolean As Boolean
    Public MyCode As String
    ''' <summary>
    ''' Holds 1 or 2, chosen from the tag's range in TreeView1_AfterSelect, and is passed to every
    ''' drawing call in PictureBoxSklop_Paint. It stays 0 until a selection first reaches that step.
    ''' </summary>
    Public MyOrijentacija As Integer
    ''' <summary>
    ''' Set only in the cases 10001 to 10030 of SubTipProzora2, and this file does not read it.
    ''' </summary>
    Public MyUg As Decimal
    ''' <summary>
    ''' Reset to an empty string on every SubTipProzora2 call and shown as the text of LinkLabel1,
    ''' which LinkLabel1_LinkClicked passes on.
    ''' </summary>
    Public MyLink As String

    ''' <summary>
    ''' Copies this form's title into the parent's status label each time the form becomes the
    ''' active child.
    ''' </summary>
    Private Sub FormM2_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        MDIParent1.ToolStripStatusLabel1.Text = Me.Text

    End Sub

    Private Sub FormM2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed


    End Sub

    ''' <summary>
    ''' SubJezik and SubExpand both index TreeView1.Nodes by position, so the tree's designed shape
    ''' must hold at least the groups and children they touch. OnLoadBoolean is cleared last, so
    ''' selection handling starts only once the tree is labelled and expanded.
    ''' </summary>
    Private Sub FormM2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIParent1

        Call SubSize()
        Call SubJezik()

        Call SubExpand()

        Me.WindowState = FormWindowState.Normal

        ' The grid edits MDIParent1.PodaciNew.PodaciBiblProzori directly. This form only shows or
        ' hides it and calls Refresh after each selection.
        Me.PropertyGridProzor.SelectedObject = MDIParent1.PodaciNew.PodaciBiblProzori

        OnLoadBoolean = False

    End Sub

    ''' <summary>
    ''' Puts the form at the top, just right of FormNavigatorNew when that form is visible, with
    ''' FormL1's width. For example, a visible navigator 200 wide and a parent 900 high give Left =
    ''' 200 and Height = 790. NavigTop is used as a left offset despite its name.
    ''' </summary>
    Sub SubSize()

        Dim NavigTop = 0
        If FormNavigatorNew.Visible Then
            NavigTop = FormNavigatorNew.Width
        End If

        Me.Top = 0
        Me.Left = NavigTop
        Me.Width = FormL1.Width
        Me.Height = MDIParent1.Height - 110

    End Sub

    ''' <summary>
    ''' Sets MyTag, MyOpis and MyLevel and their labels first, then branches on MyTag. Tags above
    ''' 100000 take fixed values. Tags below 100 only hide controls. All other tags get a code and a
    ''' drawn preview.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect

        If OnLoadBoolean Then Exit Sub

        ' From here on, an error in any statement is skipped and execution goes on with the next
        ' one. A failing lookup or drawing call therefore leaves the fields it would have set
        ' unchanged instead of stopping the handler.
        On Error Resume Next


        MyTag = Val(e.Node.Tag)
        Me.LabelTag.Text = MyTag

        MyOpis = e.Node.Text
        Me.LabelOpis.Text = MyOpis

        MyLevel = e.Node.Level
        Me.LabelLevel.Text = MyLevel

        ' The offset is subtracted to get the key for SubTipProzora2. For example, tag 100003
        ' gives TipP 3, so MyU = 4.6 and MyG = 0.87. A tag of exactly 100000 is not greater than
        ' the offset and goes to the Else branch.
        Dim Razlika = 100000
        If MyTag > Razlika Then
            Dim TipP = MyTag - Razlika

            Call SubTipProzora2(TipP, MyOpis)

            ProzorVrataBoolean = True
            ' The fixed-value path has no drawing code, so MyCode is cleared and LabelMyCode shows
            ' empty below.
            MyCode = ""

        Else

            ' Assigning Nothing to a Decimal sets it to 0. SubOK only checks MyU and MyG on the
            ' fixed-value path, so these zeros are never written.
            MyU = Nothing
            MyG = Nothing

            ProzorVrataBoolean = False

        End If

        ' Redraws the grid so it reflects the bound object as it is now.
        Me.PropertyGridProzor.Refresh()

        ' Category nodes (tag below 100) cannot be confirmed. At 100 or more, OK is shown, but the
        ' grid is made visible only on the fixed-value path; otherwise it keeps whatever
        ' visibility it had.
        If MyTag < 100 Then
            ButtonOK.Visible = False
            PropertyGridProzor.Visible = False
        Else
            ButtonOK.Visible = True
            If ProzorVrataBoolean Then
                PropertyGridProzor.Visible = True
            End If
        End If

        ' Fixed-value entries and categories have no preview, so the picture is hidden and the
        ' handler stops before the code lookup.
        If ProzorVrataBoolean Or MyTag < 100 Then
            PictureBoxSklop.Visible = False
            LabelMyCode.Text = MyCode
            Exit Sub
        End If

        PictureBoxSklop.Visible = True
        LabelOpis.Visible = True


        ' FunTipovi(MyTag) must run before code is read, because the next line takes the code it
        ' leaves in PodaciE3.
        MDIParent1.PodaciAll.PodaciE3.FunTipovi(MyTag)
        MyCode = MDIParent1.PodaciAll.PodaciE3.code
        LabelMyCode.Text = MyCode

        ' Runs before the orientation is set and before the refresh below that raises
        ' PictureBoxSklop_Paint.
        Call SubCodeReadBibl(MyCode)

        ' Starts at 1, and each later range test overrides the earlier ones; every range excludes
        ' both ends. For example, tag 800 gives 2 and tag 6000 gives 2, while tag 700 or tag 1800
        ' stays 1.
        MyOrijentacija = 1
        If MyTag < 500 Then MyOrijentacija = 1
        If (MyTag > 700 And MyTag < 900) Then MyOrijentacija = 2
        If (MyTag > 5000 And MyTag < 7000) Then MyOrijentacija = 2
        If (MyTag > 9000 And MyTag < 10000) Then MyOrijentacija = 1
        If (MyTag > 18000 And MyTag < 19000) Then MyOrijentacija = 2
        If (MyTag > 19000 And MyTag < 20000) Then MyOrijentacija = 1
        If (MyTag > 1700 And MyTag < 2000) Then MyOrijentacija = 1
        If (MyTag > 20000 And MyTag < 21000) Then MyOrijentacija = 1
        If (MyTag > 21000 And MyTag < 22000) Then MyOrijentacija = 1

        ' Raises PictureBoxSklop_Paint, which draws with the MyOrijentacija just set.
        Me.PictureBoxSklop.Refresh()


    End Sub


    ''' <summary>
    ''' MyFx and MyLink are reset first, then MyU and MyG are set by TipP. A TipP that matches no
    ''' case leaves MyU and MyG as they were from the previous selection. The opis parameter is not
    ''' read here.
    ''' </summary>
    Sub SubTipProzora2(ByVal TipP As Integer, ByVal opis As String)


        MyFx = 1
        Me.MyLink = ""

        Select Case TipP
            ' Keys 1 to 20 and 100 set only MyU and MyG, so MyFx keeps the 1 from the reset above.
            Case 1
                MyU = 3.5
                MyG = 0.8
            Case 2
                MyU = 3.3
                MyG = 0.8
            Case 3
                MyU = 4.6
                MyG = 0.87
            Case 4
                MyU = 3.1
                MyG = 0.75
            Case 5
                MyU = 3
                MyG = 0.75
            Case 6
                MyU = 2.8
                MyG = 0.7
            Case 7
                MyU = 2
                MyG = 0.6
            Case 8
                MyU = 1.8
                MyG = 0.55
            Case 9
                MyU = 1.5
                MyG = 0.5
            Case 10
                MyU = 2.8
                MyG = 0.6
            Case 11
                MyU = 2.7
                MyG = 0.6
            Case 12
                MyU = 1.7
                MyG = 0.4
            Case 13
                MyU = 1.3
                MyG = 0.35
            Case 14
                MyU = 1
                MyG = 0.35
            Case 15
                MyU = 3.3
                MyG = 0.75
            Case 16
                MyU = 3.1
                MyG = 0.75
            Case 17
                MyU = 2.5
                MyG = 0.5
            Case 18
                MyU = 2.2
                MyG = 0.45
            Case 19
                MyU = 1.4
                MyG = 0.4
            Case 20
                MyU = 1.1
                MyG = 0.35

                'vrata
            Case 100
                MyU = 1.5
                MyG = 0.5
            ' Keys 1010 to 1130 set MyG to 0, which still passes SubOK because only negative
            ' values are rejected. The 11xx keys set MyFx to 0.5, inside the allowed range of
            ' above 0 up to 1.
            Case 1010
                MyU = 2.5
                MyG = 0  'ne pripada staklo plastika nestaklo
                MyFx = 1
            Case 1020
                MyU = 1.5
                MyG = 0
                MyFx = 1
            Case 1030
                MyU = 5.5
                MyG = 0
                MyFx = 1
            Case 1040
                MyU = 1.5
                MyG = 0
                MyFx = 1
            Case 1110
                MyU = 3
                MyG = 0
                MyFx = 0.5
            Case 1120
                MyU = 5.5
                MyG = 0
                MyFx = 0.5
            Case 1130
                MyU = 1.5
                MyG = 0
                MyFx = 0.5

                'VELUX Standard, dvoslojno zastakljenje
            Case 10001
                ' Keys 10001 to 10030 also overwrite MyOpis with fixed text. LabelOpis already
                ' holds the node's text, so the label and the description that SubOK stores into
                ' OpisMatrix can differ.
                Me.MyU = 1.3
                Me.MyUg = 1
                Me.MyG = 0.46
                Me.MyFx = 1
                Me.MyOpis = "VELUX Standard, dvoslojno zastakljenje"
                Me.MyLink = "https://velcdn.azureedge.net/~/media/marketing/rs/dokumenti/gzl-1051-srpski.pdf?la=sr-cyrl"

                'VELUX Standard plus, troslojno zastaknljenje
            Case 10002
                Me.MyU = 1.1
                Me.MyUg = 0.6
                Me.MyG = 0.55
                Me.MyFx = 1
                Me.MyOpis = "VELUX Standard plus, troslojno zastaknljenje"
                Me.MyLink = "https://www.velux.rs/proizvodi/krovni-prozori-novo/standard-plus-top-operated"

                'VELUX Premium
            Case 10003
                Me.MyU = 1.3
                Me.MyUg = 1
                Me.MyG = 0.46
                Me.MyFx = 1
                Me.MyOpis = "VELUX Premium"
                Me.MyLink = "https://www.velux.rs/proizvodi/krovni-prozori-novo/donje-upravljanje"

                'VELUX izlaz na ravan krov CXP
            Case 10030
                Me.MyU = 1.3
                Me.MyUg = 1
                Me.MyG = 0.46
                Me.MyFx = 1
                Me.MyOpis = "VELUX izlaz na ravan krov CXP"
                Me.MyLink = "https://velcdn.azureedge.net/~/media/marketing/rs/dokumenti/ikone/prof/cxp.pdf?la=sr-cyrl"
        End Select


        ' The link label is empty for every key except 10001, 10002, 10003 and 10030, because
        ' MyLink is reset at the top.
        LinkLabel1.Text = Me.MyLink

    End Sub


    ''' <summary>
    ''' The calls after SubOK run even when SubOK left early on a failed check. When PropisiSelected
    ''' is 4 and the code path was taken, FormRumunijaListaSklopova.SubData runs twice: once in
    ''' SubOK and once here.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click

        Call SubOK()

        FormS1.SubStructureProperties(1)

        If FormIntro.PropisiSelected = 4 Then
            FormRumunijaSlojevi.SubStructureDetails()
            FormRumunijaSlojevi.BringToFront()
            FormRumunijaSlojevi.SubUpdate()
        End If

        FormRumunijaListaSklopova.SubData()

    End Sub

    ''' <summary>
    ''' Two write paths, both targeting the cell chosen by PodaciE3.TipKonstrukcije and SelRow. Tags
    ''' above 100000 store the numeric fields. Other tags store a code and redraw.
    ''' </summary>
    Sub SubOK()

        Dim Razlika = 100000
        ' Every check below shows a message and exits before anything is written, so the form
        ' stays open with its values. For example, MyFx 0.5 passes, while MyG 1 is rejected by the
        ' "g >= 1" test.
        If MyTag > Razlika Then

            FormS1.PictureBox1.Visible = False

            Dim TipP = MyTag - Razlika

            ' The cell is read from PodaciE3 at click time, not when the node was selected.
            Dim TipKonstrukcije = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
            Dim TipRow = MDIParent1.PodaciAll.PodaciE3.SelRow

            If MyU <= 0 Then
                MsgBox("U <= 0  !!!")
                Exit Sub
            End If

            If MyG < 0 Then
                MsgBox("g < 0  !!!")
                Exit Sub
            End If

            If MyG >= 1 Then
                MsgBox("g >= 1  !!!")
                Exit Sub
            End If

            If MyFx <= 0 Then
                MsgBox("Fx <= 0  !!!")
                Exit Sub
            End If

            If MyFx > 1 Then
                MsgBox("Fx > 1  !!!")
                Exit Sub
            End If

            MDIParent1.PodaciAll.PodaciE3.UMatrix(TipKonstrukcije, TipRow) = MyU
            MDIParent1.PodaciAll.PodaciE3.FaktorGMatrix(TipKonstrukcije, TipRow) = MyG
            MDIParent1.PodaciAll.PodaciE3.FxMatrix(TipKonstrukcije, TipRow) = MyFx
            ' FaktorFrameMatrix and Rezerva2DecimalMatrix get the same constants whatever the
            ' selection.
            MDIParent1.PodaciAll.PodaciE3.FaktorFrameMatrix(TipKonstrukcije, TipRow) = 0.25
            MDIParent1.PodaciAll.PodaciE3.OpisMatrix(TipKonstrukcije, TipRow) = MyOpis
            MDIParent1.PodaciAll.PodaciE3.Rezerva2DecimalMatrix(TipKonstrukcije, TipRow) = 1

            ' AMatrix is only raised to at least 1, so an existing value of 1 or more is kept. The
            ' code path below instead sets it to 1 unconditionally.
            If MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, TipRow) < 1 Then MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije, TipRow) = 1


            FormStructureProperties.PropertyGrid1.Refresh()

            ' The data has already been written above, so these follow-up calls run on the new
            ' values, in a fixed order that ends with SubCalcEnergijaAll.
            FormL1.SubPromenaLokacijePom()

            MDIParent1.PodaciAll.PodaciE3.SubButtonOmotac()
            MDIParent1.PodaciAll.PodaciE3.SubTransmisijaButton()

            Call SubCalcEnergijaAll()

            TreeView1.CollapseAll()

            Me.Close()

            ' Leaving here keeps the code-path steps below from running on a fixed-value
            ' selection.
            Exit Sub

        End If

        ' The code is looked up again from MyTag instead of reusing the field. The local MyCode
        ' hides the field of the same name for the rest of this method.
        MDIParent1.PodaciAll.PodaciE3.FunTipovi(MyTag)
        Dim MyCode = MDIParent1.PodaciAll.PodaciE3.code

        Dim TipKonstrukcije1 = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Dim TipRow1 = MDIParent1.PodaciAll.PodaciE3.SelRow

        MDIParent1.PodaciAll.PodaciE3.CodeMatrix(TipKonstrukcije1, TipRow1) = MyCode

        ' FaktorAlfaMatrix is set to 0.6 only for TipKonstrukcije1 values below 9; other types
        ' keep their current value.
        If TipKonstrukcije1 < 9 Then MDIParent1.PodaciAll.PodaciE3.FaktorAlfaMatrix(TipKonstrukcije1, TipRow1) = 0.6

        ' A non-empty code is drawn into the grid and FormS1.PictureBox1 is shown. With an empty
        ' code, FormS1.PictureBoxSklop is cleared with this form's back color and then hidden.
        If MyCode <> "" Then
            MDIParent1.PodaciAll.PodaciE3.SubDrawGrid2()
            FormS1.PictureBox1.Visible = True
        Else
            Dim gr4 As Graphics
            With FormS1.PictureBoxSklop
                gr4 = .CreateGraphics
                gr4.Clear(Me.BackColor)
                gr4.Dispose()
                .visible = False
            End With
        End If


        ' Runs after CodeMatrix holds the new code.
        MDIParent1.PodaciAll.PodaciE3.SubProveraU()

        MDIParent1.PodaciAll.PodaciE3.AMatrix(TipKonstrukcije1, TipRow1) = 1
        FormStructureProperties.PropertyGrid1.Refresh()

        ' With PropisiSelected 4, FormS1 is widened, switched to tab 1 while the tab handler and
        ' SubWriteCode4 run, then set back to tab 0 and narrowed by 250. For example, parent 1600,
        ' FormL1 400 and a visible navigator 200 wide give 978 first, then 728.
        If FormIntro.PropisiSelected = 4 Then
            FormS1.TabControl2.SelectedIndex = 1
            Dim NavigWidthPom = 0
            If FormNavigatorNew.Visible Then
                NavigWidthPom = FormNavigatorNew.Width
            End If
            FormS1.Width = MDIParent1.Width - 22 - FormL1.Width - NavigWidthPom
            FormS1.BringToFront()
            ' The string cell is cleared just before SubTabControl2Click and SubWriteCode4 run for
            ' this cell.
            MDIParent1.PodaciAll.PodaciE3.Rezerva5StringMatrix(TipKonstrukcije1, TipRow1) = ""
            FormS1.SubTabControl2Click()
            FormS1.SubWriteCode4()
            FormS1.TabControl2.SelectedIndex = 0
            FormS1.Width = MDIParent1.Width - FormL1.Width - 250 - 22 - NavigWidthPom
            FormM1.Visible = False

            FormRumunijaListaSklopova.SubData()

        End If

        FormStructureProperties.PropertyGrid1.Refresh()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Has no Handles clause; it only re-runs SubExpand.
    ''' </summary>
    Private Sub ButtonV_Click(sender As Object, e As EventArgs)


        Call SubExpand()

    End Sub

    ''' <summary>
    ''' Collapses each top-level node, then expands the group that matches PodaciE3.TipKonstrukcije.
    ''' The group indexes follow the order labelled in SubJezik, not the type numbers; for example,
    ''' type 17 opens node 2 and type 4 opens node 13. A type not listed leaves every group
    ''' collapsed.
    ''' </summary>
    Sub SubExpand()

        Dim pom As TreeNode

        For Each pom In TreeView1.Nodes
            pom.Collapse()
        Next


        Dim KonstruktivniElement2 As Integer = MDIParent1.PodaciAll.PodaciE3.TipKonstrukcije
        Select Case KonstruktivniElement2
            Case 1
                TreeView1.Nodes(0).Expand()
            Case 2
                TreeView1.Nodes(1).Expand()
            Case 17
                TreeView1.Nodes(2).Expand()
            Case 3
                TreeView1.Nodes(3).Expand()
            Case 5
                TreeView1.Nodes(4).Expand()
            Case 7
                TreeView1.Nodes(5).Expand()
            Case 9
                TreeView1.Nodes(6).Expand()
            Case 21
                TreeView1.Nodes(7).Expand()
            Case 20
                TreeView1.Nodes(8).Expand()
            Case 10
                TreeView1.Nodes(9).Expand()
            Case 13
                TreeView1.Nodes(10).Expand()
            Case 18
                TreeView1.Nodes(11).Expand()
            Case 19
                TreeView1.Nodes(12).Expand()
            Case 4
                TreeView1.Nodes(13).Expand()
        End Select

        ' On first load MyOpis has not been set, so the label shows an empty string.
        Me.LabelOpis.Text = MyOpis

    End Sub


    ''' <summary>
    ''' Runs on every repaint, including before any code selection, when MyOrijentacija is still 0.
    ''' The three calls share the orientation and the values dy, ori_prirast, ori_znak, gore and
    ''' dole, and oriX is set to 100 between the assembly drawing and the equipment drawing.
    ''' </summary>
    Private Sub PictureBoxSklop_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxSklop.Paint


        Call FunDrawCaseOrijentacija(sender, e, MyOrijentacija, 1, False, False, debljinaSklopa, debljinaSklopaDif)

        Call SubDrawSklopBibl(sender, e, True, 1, True, True, 0, False, 1, 100, False, MyOrijentacija, True, dy, ori_prirast, ori_znak, gore, dole)
        oriX = 100

        Call SubDrawOpremaBibl(sender, e, True, 1, True, True, 0, False, 1, 10, False, MyOrijentacija, True, dy, ori_prirast, ori_znak, gore, dole)

    End Sub


    ''' <summary>
    ''' Has no Handles clause. When called, it converts the text through FormNumeric and stores the
    ''' result in MyFx, which SubOK later checks against the range above 0 up to 1.
    ''' </summary>
    Private Sub TextBoxFx_TextChanged(sender As Object, e As EventArgs)

        FormNumeric.SubConvertStringToNumber((sender.text))
        MyFx = FormNumeric.NumberFromString

    End Sub


    ''' <summary>
    ''' Sets the form title and every node text in the current language by fixed position, so
    ''' adding, removing or reordering nodes in the designer shifts which text lands where. An index
    ''' that does not exist throws, and FormM2_Load does not catch it.
    ''' </summary>
    Sub SubJezik()

        Me.Text = JezikNamespace.ModuleJezik.Biblioteka(FormIntro.Jezik)

        ' i picks the top-level group and j the child inside group 0. j is raised after each
        ' child, so the statement order alone decides which child gets which text.
        Dim i As Integer = 0
        Dim j As Integer = 0

        'Fasade
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.Fasade(FormIntro.Jezik)

        '1
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.KontaktnaFasadaNaZiduOdOpeke(FormIntro.Jezik) & "25cm"
        j = j + 1

        '2
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.KontaktnaFasadaNaZiduOdBloka(FormIntro.Jezik) & "19cm"
        j = j + 1


        '3
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.SendvicZid(FormIntro.Jezik) & "25+10+12cm"
        j = j + 1

        '4
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.NeventilisanaFasada(FormIntro.Jezik)
        j = j + 1

        '6
        TreeView1.Nodes(i).Nodes(j).Text = "Aquapanel " & JezikNamespace.ModuleJezik.NeventilisanMalaSlova(FormIntro.Jezik)
        j = j + 1

        '7
        TreeView1.Nodes(i).Nodes(j).Text = "Aquapanel " & JezikNamespace.ModuleJezik.VentilisanMalaSlova(FormIntro.Jezik)
        j = j + 1

        '5 '1 opeka puna
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.OpekaPuna(FormIntro.Jezik) & " 25cm"

        'neizolovana
        TreeView1.Nodes(i).Nodes(j).Nodes(0).Text = JezikNamespace.ModuleJezik.Neizolovana(FormIntro.Jezik)
        'izolovana sa 10cm
        TreeView1.Nodes(i).Nodes(j).Nodes(1).Text = JezikNamespace.ModuleJezik.IzolovanaSa(FormIntro.Jezik) & " 10cm"
        j = j + 1

        '2 '2 opeka puna
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.OpekaPuna(FormIntro.Jezik) & " 38cm"

        'neizolovana
        TreeView1.Nodes(i).Nodes(j).Nodes(0).Text = JezikNamespace.ModuleJezik.Neizolovana(FormIntro.Jezik)
        'izolovana sa 10cm
        TreeView1.Nodes(i).Nodes(j).Nodes(1).Text = JezikNamespace.ModuleJezik.IzolovanaSa(FormIntro.Jezik) & " 10cm"

        j = j + 1

        '3 '3
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.GiterBlok(FormIntro.Jezik) & " 19cm"

        'neizolovan
        TreeView1.Nodes(i).Nodes(j).Nodes(0).Text = JezikNamespace.ModuleJezik.Neizolovan(FormIntro.Jezik)
        'izolovan sa 10cm
        TreeView1.Nodes(i).Nodes(j).Nodes(1).Text = JezikNamespace.ModuleJezik.IzolovanSa(FormIntro.Jezik) & " 10cm"
        j = j + 1

        '4 '4
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.GiterBlok(FormIntro.Jezik) & " 25cm"

        'neizolovan
        TreeView1.Nodes(i).Nodes(j).Nodes(0).Text = JezikNamespace.ModuleJezik.Neizolovan(FormIntro.Jezik)
        'izolovan sa 10cm
        TreeView1.Nodes(i).Nodes(j).Nodes(1).Text = JezikNamespace.ModuleJezik.IzolovanSa(FormIntro.Jezik) & " 10cm"

        j = j + 1

        '5 '5
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.BetonskiSupljiBlok(FormIntro.Jezik) & " 19cm"

        'neizolovan
        TreeView1.Nodes(i).Nodes(j).Nodes(0).Text = JezikNamespace.ModuleJezik.Neizolovan(FormIntro.Jezik)
        'izolovan sa 10cm
        TreeView1.Nodes(i).Nodes(j).Nodes(1).Text = JezikNamespace.ModuleJezik.IzolovanSa(FormIntro.Jezik) & " 10cm"

        j = j + 1

        '6 '6
        TreeView1.Nodes(i).Nodes(j).Text = JezikNamespace.ModuleJezik.Beton(FormIntro.Jezik)

        'izolovan sa 15cm
        TreeView1.Nodes(i).Nodes(j).Nodes(0).Text = JezikNamespace.ModuleJezik.IzolovanSa(FormIntro.Jezik) & " 15cm"
        'izolovan sa 10cm
        TreeView1.Nodes(i).Nodes(j).Nodes(1).Text = JezikNamespace.ModuleJezik.IzolovanSa(FormIntro.Jezik) & " 10cm + " & JezikNamespace.ModuleJezik.OpekaPuna(FormIntro.Jezik)


        'Dilacioni zid
        i = 1
        ' From group 1 on, child indexes are written as literals and j is no longer used.
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.ZidNaDilataciji(FormIntro.Jezik)
        '1
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.OpekaSuplja(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.SpoljasnjaTermoizolacija(FormIntro.Jezik)

        '17 Zid prema stepenistu
        i = 2
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.ZidPremaNegrejanomStepenistu(FormIntro.Jezik)
        '1
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.OpekaSuplja(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.SpoljasnjaTermoizolacija(FormIntro.Jezik)


        'Zid izmedju stanova
        i = 3
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.ZidIzmedjuGrejanihProstoraRazlicitihKorisnika(FormIntro.Jezik)
        '1
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.OpekaSuplja(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.Izolovana(FormIntro.Jezik)

        'Ravan krov
        i = 4
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.RavanKrov(FormIntro.Jezik)
        '7
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.RavanKrov(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.LakaKrovnaKonstrukcija(FormIntro.Jezik)
        '8
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.RavanKrov(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.Neprohodan(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.LakoMontaznaTavanica(FormIntro.Jezik)
        '8
        TreeView1.Nodes(i).Nodes(2).Text = JezikNamespace.ModuleJezik.RavanKrov(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.ArmiranoBetonskaPloca(FormIntro.Jezik)
        '8
        TreeView1.Nodes(i).Nodes(3).Text = JezikNamespace.ModuleJezik.RavanKrov(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.ArmiranoBetonskaPloca(FormIntro.Jezik) & " Urbanscape - " & JezikNamespace.ModuleJezik.ZeleniKrov(FormIntro.Jezik)

        'Kos krov iznad grejanog prostora
        i = 5
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.KosKrovIznadGrejanogProstora(FormIntro.Jezik)
        '9
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.KosKrov(FormIntro.Jezik) & " LDS " & JezikNamespace.ModuleJezik.Sistem(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.Standard(FormIntro.Jezik)
        '10
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.KosKrov(FormIntro.Jezik) & " LDS " & JezikNamespace.ModuleJezik.Sistem(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.Standard(FormIntro.Jezik) & " - " & JezikNamespace.ModuleJezik.Spoljna(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.Sanacija(FormIntro.Jezik)
        '8
        TreeView1.Nodes(i).Nodes(2).Text = JezikNamespace.ModuleJezik.ArmiranoBetonskaPloca(FormIntro.Jezik)
        '9
        TreeView1.Nodes(i).Nodes(3).Text = JezikNamespace.ModuleJezik.LakoMontaznaTavanica(FormIntro.Jezik)

        'Medjuspratna k. iznad sp. vazduha
        i = 6
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.MedjuspratnaIznadSpoljnogProstora(FormIntro.Jezik)
        '9
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.ArmiranoBetonskaPloca(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.Izolovana(FormIntro.Jezik)
        '9
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.LakoMontaznaTavanica(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.Izolovana(FormIntro.Jezik)

        'pod na tlu
        i = 7
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.PodNaTlu(FormIntro.Jezik)
        '9 '1
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.ArmiranoBetonskaPloca(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.Izolovana(FormIntro.Jezik)


        'Zid u tlu
        i = 8
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.ZidUtlu(FormIntro.Jezik)
        '1
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.Beton(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.UnutrasnjaTermoizolacija(FormIntro.Jezik)
        '2
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.Beton(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.SpoljasnjaTermoizolacija(FormIntro.Jezik)

        'Prozori
        i = 9
        ' Group 9 has three material children with their own sub-nodes (nine, five and six of
        ' them), plus a fourth, general entry without sub-nodes.
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.ProzoriIbalkonskaVrata(FormIntro.Jezik)
        'drvo
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.Drveni(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(0).Text = JezikNamespace.ModuleJezik.DrveniSaRazdvojenimKrilima(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(1).Text = JezikNamespace.ModuleJezik.DrveniSaSpojenimKrilima(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(2).Text = JezikNamespace.ModuleJezik.DrveniJednostrukiSaJednostrukimStaklom(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(3).Text = JezikNamespace.ModuleJezik.DrveniJednostrukiSaDvostrukimStaklom(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(4).Text = JezikNamespace.ModuleJezik.DrveniSaDvoslojnimStakloPaketom(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(0).Nodes(5).Text = JezikNamespace.ModuleJezik.DrveniSaDvoslojnimStakloPaketom(FormIntro.Jezik) & " 6+12+6"
        TreeView1.Nodes(i).Nodes(0).Nodes(6).Text = JezikNamespace.ModuleJezik.DrveniSaTroslojnimStakloPaketom(FormIntro.Jezik) & " 6+12+6+12+6"
        TreeView1.Nodes(i).Nodes(0).Nodes(7).Text = JezikNamespace.ModuleJezik.DrveniSaNiskoEmisionimDvoslojnimStakloPaketom(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(0).Nodes(8).Text = JezikNamespace.ModuleJezik.DrveniSaNiskoEmisionimDvoslojnimStakloPaketomSaKriptonom(FormIntro.Jezik) & " 4+12+4"
        'PVC
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.PVC(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(1).Nodes(0).Text = JezikNamespace.ModuleJezik.PVCpetokomorniSaDvoslojnimStakloPaketom(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(1).Nodes(1).Text = JezikNamespace.ModuleJezik.PVCpetokomorniSaDvoslojnimStakloPaketom(FormIntro.Jezik) & " 6+12+6"
        TreeView1.Nodes(i).Nodes(1).Nodes(2).Text = JezikNamespace.ModuleJezik.PVCsestokomorniSaNiskoemisionimDvoslojnimStakloPaketom(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(1).Nodes(3).Text = JezikNamespace.ModuleJezik.PVCsestokomorniSaNiskoemisionimDvoslojnimStakloPaketomSaKriptonom(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(1).Nodes(4).Text = JezikNamespace.ModuleJezik.PVCsestokomorniSaNiskoemisionimTroslojnimStakloPaketomSaKriptonom(FormIntro.Jezik) & " 4+8+4+8+4"
        'Alu
        TreeView1.Nodes(i).Nodes(2).Text = JezikNamespace.ModuleJezik.Aluminijumski(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(2).Nodes(0).Text = JezikNamespace.ModuleJezik.AluminijumskiRamSaTermickimPrekidom(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.DvoslojniStakloPaket(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(2).Nodes(1).Text = JezikNamespace.ModuleJezik.AluminijumskiRamSaTermickimPrekidom(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.DvoslojniStakloPaket(FormIntro.Jezik) & " 6+16+6"
        TreeView1.Nodes(i).Nodes(2).Nodes(2).Text = JezikNamespace.ModuleJezik.AluminijumskiRamSaTermickimPrekidom(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.TroslojniStakloPaket(FormIntro.Jezik) & " 6+12+6+12+6"
        TreeView1.Nodes(i).Nodes(2).Nodes(3).Text = JezikNamespace.ModuleJezik.AluminijumskiRamSaTermickimPrekidom(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.Niskoemisioni(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.DvoslojniStakloPaket(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(2).Nodes(4).Text = JezikNamespace.ModuleJezik.AluminijumskiRamSaPoboljsanimTermickimPrekidom(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.Niskoemisioni(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.DvoslojniStakloPaket(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.SaKriptonom(FormIntro.Jezik) & " 4+12+4"
        TreeView1.Nodes(i).Nodes(2).Nodes(5).Text = JezikNamespace.ModuleJezik.AluminijumskiRamSaPoboljsanimTermickimPrekidom(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.Niskoemisioni(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.TroslojniStakloPaket(FormIntro.Jezik) & " " & JezikNamespace.ModuleJezik.SaKriptonom(FormIntro.Jezik) & " 6+16+6+16+6"

        'prozor opsti
        TreeView1.Nodes(i).Nodes(3).Text = JezikNamespace.ModuleJezik.ProzorOpstiSlucaj(FormIntro.Jezik)

        'Vrata
        i = 10
        ' Group 10 has two children with four and three sub-nodes respectively.
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.Vrata(FormIntro.Jezik)
        '0101 ' spoljna
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.Spoljna(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(0).Text = JezikNamespace.ModuleJezik.VrataDrvenaPuna(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(1).Text = JezikNamespace.ModuleJezik.VrataDrvenaIzolovana(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(2).Text = JezikNamespace.ModuleJezik.VrataMetalnaNeizolovana(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(0).Nodes(3).Text = JezikNamespace.ModuleJezik.VrataMetalnaIzolovana(FormIntro.Jezik)
        'Unutrasnja
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.Unutrasnja(FormIntro.Jezik) & " (" & JezikNamespace.ModuleJezik.KaNegrejanomProstoru(FormIntro.Jezik) & ")"
        TreeView1.Nodes(i).Nodes(1).Nodes(0).Text = JezikNamespace.ModuleJezik.VrataDuploSperovana(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(1).Nodes(1).Text = JezikNamespace.ModuleJezik.VrataMetalnaNeizolovana(FormIntro.Jezik)
        TreeView1.Nodes(i).Nodes(1).Nodes(2).Text = JezikNamespace.ModuleJezik.VrataMetalnaIzolovana(FormIntro.Jezik)


        'Medjuspratna k. iznad negrejanog prostora
        i = 11
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.MedjuspratnaIspodNegrejanogProstora(FormIntro.Jezik)
        '11
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.NeprohodanTavan(FormIntro.Jezik)
        '12
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.PlocaIzolovanaSa(FormIntro.Jezik) & " 12cm"
        '12
        TreeView1.Nodes(i).Nodes(2).Text = JezikNamespace.ModuleJezik.LakoMontaznaTavanicaIzolovanaSa(FormIntro.Jezik) & " 12cm"


        'Medjuspratna k. ispod negrejanog prostora
        i = 12
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.MedjuspratnaIznadNegrejanogProstora(FormIntro.Jezik)
        '14 'R 155
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.PlocaIzolovanaSa(FormIntro.Jezik) & " 8cm  - FKDS"
        '15
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.PlocaIzolovanaSa(FormIntro.Jezik) & " 10cm  - " & JezikNamespace.ModuleJezik.LameleOdKameneMineralneVune(FormIntro.Jezik)
        '9
        TreeView1.Nodes(i).Nodes(2).Text = JezikNamespace.ModuleJezik.LakoMontaznaTavanicaIzolovanaSa(FormIntro.Jezik) & " 10cm"


        'medjuspratna
        i = 13
        TreeView1.Nodes(i).Text = JezikNamespace.ModuleJezik.MedjuspratnaIzmedjuGrejanihProstoraRazlicitihKorisnika(FormIntro.Jezik)
        '1
        TreeView1.Nodes(i).Nodes(0).Text = JezikNamespace.ModuleJezik.ArmiranoBetonskaPloca(FormIntro.Jezik)
        '2
        TreeView1.Nodes(i).Nodes(1).Text = JezikNamespace.ModuleJezik.LakoMontaznaTavanica(FormIntro.Jezik)

        ' Redraws the tree so the new texts appear at once.
        TreeView1.Refresh()

    End Sub

    Private Sub PropertyGridProzor_Click(sender As Object, e As EventArgs) Handles PropertyGridProzor.Click

    End Sub


    Private Sub PictureBoxSklop_Click(sender As Object, e As EventArgs) Handles PictureBoxSklop.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The label text is the link set in SubTipProzora2, handed to the opener.
        FormIntro.SubOtvoriAdresu(sender.text)
    End Sub
End Class
