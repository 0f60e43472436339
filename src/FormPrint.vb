' Print setup form shown as an MDI child: on load it restores the saved font, style index,
' chapter-number flag and chapter choice from MDIParent1, builds the style list for the rule set
' in FormIntro.PropisiSelected, sizes the grids and sets the captions for the current language.
' The values PrintStyle, PrintChapterNumberBoolean and Poglavlje are the shared state: Load fills
' PrintStyle from MDIParent1, and FormClosing writes all three, together with the font text, back
' to MDIParent1 so the next opening of the form starts from them.
Partial Public Class FormPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Captions for all four tab pages come from SubJezik; TabPage4 is given an empty caption
    ''' there.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents LabelGridNum As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPrintChapterNumber As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPrintSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxFont As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxStaklenici As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonStaklenici As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Its row count is copied from FormStaklenik1.DataGridView1 on load, so it has one row for
    ''' each row of that grid.
    ''' </summary>
    Friend WithEvents DataGridViewStaklenici As System.Windows.Forms.DataGridView
    Friend WithEvents StakleniciColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StakleniciColumnOznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StakleniciColumnPrint As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PrintDocument10 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument11 As System.Drawing.Printing.PrintDocument
    Friend WithEvents RadioButtonPrintTehnickiOpisZoneCG As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDocument12 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CheckBoxGridCG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFooter As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Three parallel column sets, suffixed 1 to 3, each with the same roles: Br, Tip, Num,
    ''' sub-chapter, sub-sub-chapter, ID and a print check box.
    ''' </summary>
    Friend WithEvents ColumnBr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTip1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSubChapter1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSubSubChapter1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrint1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnBr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTip2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSubChapter2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSubSubChapter2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrint2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnBr3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTip3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNum3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSubChapter3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSubSubChapter3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrint3 As System.Windows.Forms.DataGridViewCheckBoxColumn

    ''' <summary>
    ''' Saves the settings to MDIParent1 on closing, so they outlive this form instance.
    ''' </summary>
    Private Sub FormPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The font is stored as the combo text exactly as shown, so a typed name is kept as well
        ' as a picked one.
        MDIParent1.PrintFont = Me.ComboBoxFont.Text
        MDIParent1.PrintStyle = PrintStyle
        MDIParent1.PrintChapterNumberBoolean = PrintChapterNumberBoolean
        MDIParent1.Poglavlje = Poglavlje
        MDIParent1.PrintStyle = PrintStyle

    End Sub

    ''' <summary>
    ''' The order matters: ComboBoxStyle must be filled before its SelectedIndex is set, and the
    ''' saved index is checked against the item count of that freshly built list.
    ''' </summary>
    Private Sub FormPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As an MDI child at Top 0 and Left 0, the form opens in the top-left corner of the
        ' parent's client area.
        MdiParent = MDIParent1
        Me.Top = 0
        Me.Left = 0
        ' The width is taken from GroupBox1 plus a 10-pixel margin; for example, a 400-pixel group
        ' box gives 410.
        FormSirina1 = GroupBox1.Width + 10
        ' Until a font has been saved the designer's font stays; an empty name would give the CG
        ' pages a font size of 0.
        If MDIParent1.PrintFont <> "" Then ComboBoxFont.Text = MDIParent1.PrintFont
        ComboBoxStyle.Items.Clear()
        ' Each rule set 0 to 5 gets its own style list. Only set 2 offers "CG style", as index 2,
        ' and set 3 names its second style "Chamber style". The line-connections option is
        ' disabled for sets 0 and 4. A value outside 0 to 5 adds no items.
        Select Case FormIntro.PropisiSelected
            Case 0
                ComboBoxStyle.Items.Add("KT2 style")
                ComboBoxStyle.Items.Add("Komora style")
                RadioButtonLinijskeVeze.Enabled = False
            Case 1
                ComboBoxStyle.Items.Add("KT2 style")
                ComboBoxStyle.Items.Add("Komora style")
                RadioButtonLinijskeVeze.Enabled = True
            Case 2
                ComboBoxStyle.Items.Add("KT2 style")
                ComboBoxStyle.Items.Add("Komora style")
                ComboBoxStyle.Items.Add("CG style")
                RadioButtonLinijskeVeze.Enabled = True
            Case 3
                ComboBoxStyle.Items.Add("KT2 style")
                ComboBoxStyle.Items.Add("Chamber style")
                RadioButtonLinijskeVeze.Enabled = True
            Case 4
                ComboBoxStyle.Items.Add("KT2 style")
                RadioButtonLinijskeVeze.Enabled = False
            Case 5
                ComboBoxStyle.Items.Add("KT2 style")
                ComboBoxStyle.Items.Add("Komora style")
                RadioButtonLinijskeVeze.Enabled = True
        End Select

        ' The saved style is an index into the list built above, not a style name.
        PrintStyle = MDIParent1.PrintStyle
        ' The saved index must exist in the list built above. Set 4 offers only one style, so a
        ' stored 1 or 2 falls back to the first style.
        If PrintStyle >= ComboBoxStyle.Items.Count Then PrintStyle = 0
        ComboBoxStyle.SelectedIndex = PrintStyle
        Me.CheckBoxPrintChapterNumber.Checked = MDIParent1.PrintChapterNumberBoolean
        ' Unlike the style index, this value is not checked, so the stored chapter must be a valid
        ' index into ComboBoxPoglavlje's items.
        Me.ComboBoxPoglavlje.SelectedIndex = MDIParent1.Poglavlje
        ' Captions are set after the saved values are restored; SubJezik touches only the texts,
        ' not the selections.
        SubJezik()
        ' The grids are reached late-bound through CObj. Because VB matches member names without
        ' regard to case, the lower-case .rowcount and .refresh calls below resolve as well. Each
        ' of these four grids gets a fixed 100 rows.
        With CObj(DataGridViewPrint)
            .RowCount = 100
            .Refresh()
        End With
        With CObj(DataGridViewNetransparentniKontaktSaVazduhom)
            .RowCount = 100
            .Refresh()
        End With
        With CObj(DataGridViewNetransparentniKontaktSaTlom)
            .RowCount = 100
            .Refresh()
        End With
        With CObj(DataGridViewTransparentni)
            .RowCount = 100
            .Refresh()
        End With

        With CObj(DataGridViewStaklenici)
            .rowcount = FormStaklenik1.DataGridView1.RowCount
            .refresh()

        End With

        ' These are called only after every grid has its row count.
        SubSklopovi()
        SubStaklenici()

        ' The label shows the style as its index number, for example "0", not as the style name.
        Me.LabelPrintStyle.Text = PrintStyle


    End Sub



    ''' <summary>
    ''' Reads every caption from JezikNamespace.ModuleJezik, indexed by FormIntro.Jezik. It is
    ''' Public and only assigns texts, so it can be run again to change the language of an open
    ''' form.
    ''' </summary>
    Public Sub SubJezik()
        Me.RadioButtonElaborat.Text = JezikNamespace.ModuleJezik.Elaborat(FormIntro.Jezik)
        Me.RadioButtonPrintOprojektu.Text = JezikNamespace.ModuleJezik.Oprojektu(FormIntro.Jezik)
        Me.RadioButtonPrintTehnickiOpisZoneCG.Text = JezikNamespace.ModuleJezik.TehnickiOpisZone(FormIntro.Jezik)
        Me.RadioButtonSelektovanSklop.Text = JezikNamespace.ModuleJezik.SelektovanSklop(FormIntro.Jezik)
        Me.RadioButtonGrupaSklopova.Text = JezikNamespace.ModuleJezik.GrupaSklopova(FormIntro.Jezik)
        Me.RadioButtonSveSklopove.Text = JezikNamespace.ModuleJezik.SveSklopove(FormIntro.Jezik)
        Me.RadioButtonLinijskeVeze.Text = JezikNamespace.ModuleJezik.LinijskeVeze(FormIntro.Jezik)
        Me.RadioButtonBilans.Text = JezikNamespace.ModuleJezik.Bilans(FormIntro.Jezik)
        ' The first two tab captions join a shared "non-transparent positions" text with the
        ' contact type, air or ground, separated by ", ".
        Me.TabPage1.Text = JezikNamespace.ModuleJezik.NetransparentnePozicije(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.UkontaktuSaVazduhom(FormIntro.Jezik)
        Me.TabPage2.Text = JezikNamespace.ModuleJezik.NetransparentnePozicije(FormIntro.Jezik) & ", " & JezikNamespace.ModuleJezik.UkontaktuSaTlom(FormIntro.Jezik)
        Me.TabPage3.Text = JezikNamespace.ModuleJezik.TransparentnePozicije(FormIntro.Jezik)
        Me.TabPage4.Text = ""
        ' " Chapter number " stays English, with its trailing space, whatever language is
        ' selected.
        Me.LabelPoglavlje.Text = JezikNamespace.ModuleJezik.Sklopovi(FormIntro.Jezik) & " Chapter number "

    End Sub

End Class
