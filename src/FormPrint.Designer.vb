Partial Class FormPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrint))
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.ButtonPrinterSetup = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.RadioButtonPrintOprojektu = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSelektovanSklop = New System.Windows.Forms.RadioButton()
        Me.RadioButtonGrupaSklopova = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSveSklopove = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBilans = New System.Windows.Forms.RadioButton()
        Me.RadioButtonElaborat = New System.Windows.Forms.RadioButton()
        Me.PrintDocument6 = New System.Drawing.Printing.PrintDocument()
        Me.CheckBoxPageNumber = New System.Windows.Forms.CheckBox()
        Me.RadioButtonLinijskeVeze = New System.Windows.Forms.RadioButton()
        Me.PrintDocument7 = New System.Drawing.Printing.PrintDocument()
        Me.LabelPrintStyle = New System.Windows.Forms.Label()
        Me.ComboBoxStyle = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxAllSklopovi1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAllSklopovi2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAllSklopovi3 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxPoglavlje = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFont = New System.Windows.Forms.ComboBox()
        Me.RadioButtonPrintTehnickiOpisZoneCG = New System.Windows.Forms.RadioButton()
        Me.RadioButtonStaklenici = New System.Windows.Forms.RadioButton()
        Me.PrintDocument8 = New System.Drawing.Printing.PrintDocument()
        Me.DataGridViewPrint = New System.Windows.Forms.DataGridView()
        Me.ColumnBr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PrintDocument9 = New System.Drawing.Printing.PrintDocument()
        Me.DataGridViewNetransparentniKontaktSaVazduhom = New System.Windows.Forms.DataGridView()
        Me.ColumnBr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTip1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNum1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSubChapter1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSubSubChapter1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrint1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewNetransparentniKontaktSaTlom = New System.Windows.Forms.DataGridView()
        Me.ColumnBr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTip2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNum2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSubChapter2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSubSubChapter2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrint2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LabelPoglavlje = New System.Windows.Forms.Label()
        Me.DataGridViewTransparentni = New System.Windows.Forms.DataGridView()
        Me.ColumnBr3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTip3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNum3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSubChapter3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSubSubChapter3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrint3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabControlKomoraSklopovi = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CheckBoxPrintChapterNumber = New System.Windows.Forms.CheckBox()
        Me.LabelGridNum = New System.Windows.Forms.Label()
        Me.GroupBoxPrintSetup = New System.Windows.Forms.GroupBox()
        Me.CheckBoxGridCG = New System.Windows.Forms.CheckBox()
        Me.GroupBoxStaklenici = New System.Windows.Forms.GroupBox()
        Me.DataGridViewStaklenici = New System.Windows.Forms.DataGridView()
        Me.StakleniciColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StakleniciColumnOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StakleniciColumnPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PrintDocument10 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument11 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument12 = New System.Drawing.Printing.PrintDocument()
        Me.CheckBoxFooter = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.DataGridViewPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewNetransparentniKontaktSaVazduhom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewNetransparentniKontaktSaTlom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewTransparentni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlKomoraSklopovi.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBoxPrintSetup.SuspendLayout()
        Me.GroupBoxStaklenici.SuspendLayout()
        CType(Me.DataGridViewStaklenici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PageSetupDialog1
        '
        '
        'PrintDialog1
        '
        '
        'PrintDocument2
        '
        '
        'PrintDocument3
        '
        '
        'PrintDocument4
        '
        '
        'ButtonPrinterSetup
        '
        Me.ButtonPrinterSetup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonPrinterSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrinterSetup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonPrinterSetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrinterSetup.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrinterSetup.Location = New System.Drawing.Point(73, 355)
        Me.ButtonPrinterSetup.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtonPrinterSetup.Name = "ButtonPrinterSetup"
        Me.ButtonPrinterSetup.Size = New System.Drawing.Size(82, 27)
        Me.ButtonPrinterSetup.TabIndex = 284
        Me.ButtonPrinterSetup.Text = "Printer Setup"
        Me.ToolTip1.SetToolTip(Me.ButtonPrinterSetup, "Printer setup (restricted)")
        Me.ButtonPrinterSetup.UseVisualStyleBackColor = True
        Me.ButtonPrinterSetup.Visible = False
        '
        'ButtonPrint
        '
        Me.ButtonPrint.BackColor = System.Drawing.Color.LightGray
        Me.ButtonPrint.BackgroundImage = My.Resources.Resources.PrintHS
        Me.ButtonPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrint.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrint.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.Location = New System.Drawing.Point(3, 536)
        Me.ButtonPrint.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(194, 44)
        Me.ButtonPrint.TabIndex = 279
        Me.ButtonPrint.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.ButtonPrint, "Print")
        Me.ButtonPrint.UseVisualStyleBackColor = False
        '
        'PrintDocument5
        '
        '
        'RadioButtonPrintOprojektu
        '
        Me.RadioButtonPrintOprojektu.AutoSize = True
        Me.RadioButtonPrintOprojektu.Checked = True
        Me.RadioButtonPrintOprojektu.Location = New System.Drawing.Point(19, 86)
        Me.RadioButtonPrintOprojektu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonPrintOprojektu.Name = "RadioButtonPrintOprojektu"
        Me.RadioButtonPrintOprojektu.Size = New System.Drawing.Size(83, 20)
        Me.RadioButtonPrintOprojektu.TabIndex = 291
        Me.RadioButtonPrintOprojektu.TabStop = True
        Me.RadioButtonPrintOprojektu.Text = "O projektu..."
        Me.ToolTip1.SetToolTip(Me.RadioButtonPrintOprojektu, "About project")
        Me.RadioButtonPrintOprojektu.UseVisualStyleBackColor = True
        '
        'RadioButtonSelektovanSklop
        '
        Me.RadioButtonSelektovanSklop.AutoSize = True
        Me.RadioButtonSelektovanSklop.Location = New System.Drawing.Point(18, 140)
        Me.RadioButtonSelektovanSklop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonSelektovanSklop.Name = "RadioButtonSelektovanSklop"
        Me.RadioButtonSelektovanSklop.Size = New System.Drawing.Size(105, 20)
        Me.RadioButtonSelektovanSklop.TabIndex = 292
        Me.RadioButtonSelektovanSklop.Text = "Selektovan sklop"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSelektovanSklop, "Selected assembly")
        Me.RadioButtonSelektovanSklop.UseVisualStyleBackColor = True
        '
        'RadioButtonGrupaSklopova
        '
        Me.RadioButtonGrupaSklopova.AutoSize = True
        Me.RadioButtonGrupaSklopova.Location = New System.Drawing.Point(18, 168)
        Me.RadioButtonGrupaSklopova.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonGrupaSklopova.Name = "RadioButtonGrupaSklopova"
        Me.RadioButtonGrupaSklopova.Size = New System.Drawing.Size(101, 20)
        Me.RadioButtonGrupaSklopova.TabIndex = 293
        Me.RadioButtonGrupaSklopova.Text = "Grupa sklopova"
        Me.ToolTip1.SetToolTip(Me.RadioButtonGrupaSklopova, "A group of assemblies")
        Me.RadioButtonGrupaSklopova.UseVisualStyleBackColor = True
        '
        'RadioButtonSveSklopove
        '
        Me.RadioButtonSveSklopove.AutoSize = True
        Me.RadioButtonSveSklopove.Location = New System.Drawing.Point(18, 196)
        Me.RadioButtonSveSklopove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonSveSklopove.Name = "RadioButtonSveSklopove"
        Me.RadioButtonSveSklopove.Size = New System.Drawing.Size(90, 20)
        Me.RadioButtonSveSklopove.TabIndex = 294
        Me.RadioButtonSveSklopove.Text = "Sve sklopove"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSveSklopove, "All assemblies")
        Me.RadioButtonSveSklopove.UseVisualStyleBackColor = True
        '
        'RadioButtonBilans
        '
        Me.RadioButtonBilans.AutoSize = True
        Me.RadioButtonBilans.Location = New System.Drawing.Point(18, 277)
        Me.RadioButtonBilans.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonBilans.Name = "RadioButtonBilans"
        Me.RadioButtonBilans.Size = New System.Drawing.Size(54, 20)
        Me.RadioButtonBilans.TabIndex = 295
        Me.RadioButtonBilans.Text = "Bilans"
        Me.ToolTip1.SetToolTip(Me.RadioButtonBilans, "Bilance")
        Me.RadioButtonBilans.UseVisualStyleBackColor = True
        '
        'RadioButtonElaborat
        '
        Me.RadioButtonElaborat.AutoSize = True
        Me.RadioButtonElaborat.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonElaborat.Location = New System.Drawing.Point(18, 54)
        Me.RadioButtonElaborat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonElaborat.Name = "RadioButtonElaborat"
        Me.RadioButtonElaborat.Size = New System.Drawing.Size(98, 24)
        Me.RadioButtonElaborat.TabIndex = 296
        Me.RadioButtonElaborat.Text = "ELABORAT"
        Me.ToolTip1.SetToolTip(Me.RadioButtonElaborat, "Elaborate (restricted)")
        Me.RadioButtonElaborat.UseVisualStyleBackColor = True
        '
        'PrintDocument6
        '
        '
        'CheckBoxPageNumber
        '
        Me.CheckBoxPageNumber.AutoSize = True
        Me.CheckBoxPageNumber.Enabled = False
        Me.CheckBoxPageNumber.Location = New System.Drawing.Point(73, 327)
        Me.CheckBoxPageNumber.Name = "CheckBoxPageNumber"
        Me.CheckBoxPageNumber.Size = New System.Drawing.Size(91, 20)
        Me.CheckBoxPageNumber.TabIndex = 297
        Me.CheckBoxPageNumber.Text = "Page number"
        Me.CheckBoxPageNumber.UseVisualStyleBackColor = True
        '
        'RadioButtonLinijskeVeze
        '
        Me.RadioButtonLinijskeVeze.AutoSize = True
        Me.RadioButtonLinijskeVeze.Enabled = False
        Me.RadioButtonLinijskeVeze.Location = New System.Drawing.Point(18, 249)
        Me.RadioButtonLinijskeVeze.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonLinijskeVeze.Name = "RadioButtonLinijskeVeze"
        Me.RadioButtonLinijskeVeze.Size = New System.Drawing.Size(86, 20)
        Me.RadioButtonLinijskeVeze.TabIndex = 298
        Me.RadioButtonLinijskeVeze.Text = "Linijske veze"
        Me.ToolTip1.SetToolTip(Me.RadioButtonLinijskeVeze, "Linear connections")
        Me.RadioButtonLinijskeVeze.UseVisualStyleBackColor = True
        '
        'PrintDocument7
        '
        '
        'LabelPrintStyle
        '
        Me.LabelPrintStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPrintStyle.AutoSize = True
        Me.LabelPrintStyle.Font = New System.Drawing.Font("Arial Narrow", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrintStyle.Location = New System.Drawing.Point(183, 355)
        Me.LabelPrintStyle.Name = "LabelPrintStyle"
        Me.LabelPrintStyle.Size = New System.Drawing.Size(5, 6)
        Me.LabelPrintStyle.TabIndex = 301
        Me.LabelPrintStyle.Text = "0"
        '
        'ComboBoxStyle
        '
        Me.ComboBoxStyle.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxStyle.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxStyle.FormattingEnabled = True
        Me.ComboBoxStyle.Items.AddRange(New Object() {"KT2", "Komora", "CG"})
        Me.ComboBoxStyle.Location = New System.Drawing.Point(3, 18)
        Me.ComboBoxStyle.Name = "ComboBoxStyle"
        Me.ComboBoxStyle.Size = New System.Drawing.Size(194, 28)
        Me.ComboBoxStyle.TabIndex = 302
        Me.ToolTip1.SetToolTip(Me.ComboBoxStyle, "Print style")
        '
        'CheckBoxAllSklopovi1
        '
        Me.CheckBoxAllSklopovi1.AutoSize = True
        Me.CheckBoxAllSklopovi1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBoxAllSklopovi1.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxAllSklopovi1.Name = "CheckBoxAllSklopovi1"
        Me.CheckBoxAllSklopovi1.Size = New System.Drawing.Size(476, 20)
        Me.CheckBoxAllSklopovi1.TabIndex = 314
        Me.CheckBoxAllSklopovi1.Text = "All"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAllSklopovi1, "Select all in this group")
        Me.CheckBoxAllSklopovi1.UseVisualStyleBackColor = True
        '
        'CheckBoxAllSklopovi2
        '
        Me.CheckBoxAllSklopovi2.AutoSize = True
        Me.CheckBoxAllSklopovi2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBoxAllSklopovi2.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxAllSklopovi2.Name = "CheckBoxAllSklopovi2"
        Me.CheckBoxAllSklopovi2.Size = New System.Drawing.Size(476, 20)
        Me.CheckBoxAllSklopovi2.TabIndex = 315
        Me.CheckBoxAllSklopovi2.Text = "All"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAllSklopovi2, "Select all in this group")
        Me.CheckBoxAllSklopovi2.UseVisualStyleBackColor = True
        '
        'CheckBoxAllSklopovi3
        '
        Me.CheckBoxAllSklopovi3.AutoSize = True
        Me.CheckBoxAllSklopovi3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBoxAllSklopovi3.Location = New System.Drawing.Point(3, 3)
        Me.CheckBoxAllSklopovi3.Name = "CheckBoxAllSklopovi3"
        Me.CheckBoxAllSklopovi3.Size = New System.Drawing.Size(476, 20)
        Me.CheckBoxAllSklopovi3.TabIndex = 316
        Me.CheckBoxAllSklopovi3.Text = "All"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAllSklopovi3, "Select all in this group")
        Me.CheckBoxAllSklopovi3.UseVisualStyleBackColor = True
        '
        'ComboBoxPoglavlje
        '
        Me.ComboBoxPoglavlje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPoglavlje.FormattingEnabled = True
        Me.ComboBoxPoglavlje.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBoxPoglavlje.Location = New System.Drawing.Point(6, 54)
        Me.ComboBoxPoglavlje.Name = "ComboBoxPoglavlje"
        Me.ComboBoxPoglavlje.Size = New System.Drawing.Size(42, 24)
        Me.ComboBoxPoglavlje.TabIndex = 318
        Me.ComboBoxPoglavlje.Text = "3"
        Me.ToolTip1.SetToolTip(Me.ComboBoxPoglavlje, "...select Chapter")
        '
        'ComboBoxFont
        '
        Me.ComboBoxFont.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxFont.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFont.FormattingEnabled = True
        Me.ComboBoxFont.Items.AddRange(New Object() {"Arial", "Arial Narrow", "Tahoma", "Times New Roman"})
        Me.ComboBoxFont.Location = New System.Drawing.Point(3, 18)
        Me.ComboBoxFont.Name = "ComboBoxFont"
        Me.ComboBoxFont.Size = New System.Drawing.Size(188, 24)
        Me.ComboBoxFont.TabIndex = 321
        Me.ComboBoxFont.Text = "Times New Roman"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFont, "...select Font")
        '
        'RadioButtonPrintTehnickiOpisZoneCG
        '
        Me.RadioButtonPrintTehnickiOpisZoneCG.AutoSize = True
        Me.RadioButtonPrintTehnickiOpisZoneCG.Enabled = False
        Me.RadioButtonPrintTehnickiOpisZoneCG.Location = New System.Drawing.Point(19, 114)
        Me.RadioButtonPrintTehnickiOpisZoneCG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonPrintTehnickiOpisZoneCG.Name = "RadioButtonPrintTehnickiOpisZoneCG"
        Me.RadioButtonPrintTehnickiOpisZoneCG.Size = New System.Drawing.Size(113, 20)
        Me.RadioButtonPrintTehnickiOpisZoneCG.TabIndex = 317
        Me.RadioButtonPrintTehnickiOpisZoneCG.Text = "Tehnicki opis zone"
        Me.ToolTip1.SetToolTip(Me.RadioButtonPrintTehnickiOpisZoneCG, "Tehcnical description of then zone (Montenegro)")
        Me.RadioButtonPrintTehnickiOpisZoneCG.UseVisualStyleBackColor = True
        '
        'RadioButtonStaklenici
        '
        Me.RadioButtonStaklenici.AutoSize = True
        Me.RadioButtonStaklenici.Enabled = False
        Me.RadioButtonStaklenici.Location = New System.Drawing.Point(18, 224)
        Me.RadioButtonStaklenici.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonStaklenici.Name = "RadioButtonStaklenici"
        Me.RadioButtonStaklenici.Size = New System.Drawing.Size(69, 20)
        Me.RadioButtonStaklenici.TabIndex = 316
        Me.RadioButtonStaklenici.Text = "Staklenici"
        Me.ToolTip1.SetToolTip(Me.RadioButtonStaklenici, "Glass houses")
        Me.RadioButtonStaklenici.UseVisualStyleBackColor = True
        '
        'PrintDocument8
        '
        '
        'DataGridViewPrint
        '
        Me.DataGridViewPrint.AllowUserToAddRows = False
        Me.DataGridViewPrint.AllowUserToDeleteRows = False
        Me.DataGridViewPrint.AllowUserToResizeRows = False
        Me.DataGridViewPrint.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewPrint.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewPrint.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPrint.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBr, Me.ColumnTip, Me.ColumnNum, Me.ColumnID, Me.ColumnPrint})
        Me.DataGridViewPrint.EnableHeadersVisualStyles = False
        Me.DataGridViewPrint.Location = New System.Drawing.Point(16, 292)
        Me.DataGridViewPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewPrint.MultiSelect = False
        Me.DataGridViewPrint.Name = "DataGridViewPrint"
        Me.DataGridViewPrint.RowHeadersWidth = 15
        Me.DataGridViewPrint.Size = New System.Drawing.Size(282, 127)
        Me.DataGridViewPrint.TabIndex = 303
        Me.DataGridViewPrint.Visible = False
        '
        'ColumnBr
        '
        Me.ColumnBr.HeaderText = "br"
        Me.ColumnBr.Name = "ColumnBr"
        Me.ColumnBr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBr.Width = 40
        '
        'ColumnTip
        '
        Me.ColumnTip.HeaderText = "tip"
        Me.ColumnTip.Name = "ColumnTip"
        Me.ColumnTip.ReadOnly = True
        Me.ColumnTip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTip.Width = 40
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.Width = 40
        '
        'ColumnID
        '
        Me.ColumnID.HeaderText = "ID"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.ReadOnly = True
        Me.ColumnID.Width = 70
        '
        'ColumnPrint
        '
        Me.ColumnPrint.HeaderText = "print"
        Me.ColumnPrint.Name = "ColumnPrint"
        Me.ColumnPrint.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnPrint.Width = 50
        '
        'PrintDocument9
        '
        '
        'DataGridViewNetransparentniKontaktSaVazduhom
        '
        Me.DataGridViewNetransparentniKontaktSaVazduhom.AllowUserToAddRows = False
        Me.DataGridViewNetransparentniKontaktSaVazduhom.AllowUserToDeleteRows = False
        Me.DataGridViewNetransparentniKontaktSaVazduhom.AllowUserToResizeRows = False
        Me.DataGridViewNetransparentniKontaktSaVazduhom.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewNetransparentniKontaktSaVazduhom.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewNetransparentniKontaktSaVazduhom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNetransparentniKontaktSaVazduhom.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBr1, Me.ColumnTip1, Me.ColumnNum1, Me.ColumnSubChapter1, Me.ColumnSubSubChapter1, Me.ColumnID1, Me.ColumnPrint1})
        Me.DataGridViewNetransparentniKontaktSaVazduhom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewNetransparentniKontaktSaVazduhom.EnableHeadersVisualStyles = False
        Me.DataGridViewNetransparentniKontaktSaVazduhom.Location = New System.Drawing.Point(3, 23)
        Me.DataGridViewNetransparentniKontaktSaVazduhom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewNetransparentniKontaktSaVazduhom.MultiSelect = False
        Me.DataGridViewNetransparentniKontaktSaVazduhom.Name = "DataGridViewNetransparentniKontaktSaVazduhom"
        Me.DataGridViewNetransparentniKontaktSaVazduhom.RowHeadersWidth = 15
        Me.DataGridViewNetransparentniKontaktSaVazduhom.Size = New System.Drawing.Size(476, 528)
        Me.DataGridViewNetransparentniKontaktSaVazduhom.TabIndex = 305
        '
        'ColumnBr1
        '
        Me.ColumnBr1.HeaderText = "br"
        Me.ColumnBr1.Name = "ColumnBr1"
        Me.ColumnBr1.ReadOnly = True
        Me.ColumnBr1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnBr1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBr1.Width = 40
        '
        'ColumnTip1
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Silver
        Me.ColumnTip1.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnTip1.HeaderText = "tip"
        Me.ColumnTip1.Name = "ColumnTip1"
        Me.ColumnTip1.ReadOnly = True
        Me.ColumnTip1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnTip1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTip1.Width = 30
        '
        'ColumnNum1
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Silver
        Me.ColumnNum1.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnNum1.HeaderText = "num"
        Me.ColumnNum1.Name = "ColumnNum1"
        Me.ColumnNum1.ReadOnly = True
        Me.ColumnNum1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnNum1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum1.Width = 30
        '
        'ColumnSubChapter1
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Silver
        Me.ColumnSubChapter1.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnSubChapter1.HeaderText = "sc"
        Me.ColumnSubChapter1.Name = "ColumnSubChapter1"
        Me.ColumnSubChapter1.ReadOnly = True
        Me.ColumnSubChapter1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSubChapter1.Width = 30
        '
        'ColumnSubSubChapter1
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Silver
        Me.ColumnSubSubChapter1.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColumnSubSubChapter1.HeaderText = "ssc"
        Me.ColumnSubSubChapter1.Name = "ColumnSubSubChapter1"
        Me.ColumnSubSubChapter1.ReadOnly = True
        Me.ColumnSubSubChapter1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSubSubChapter1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSubSubChapter1.Width = 30
        '
        'ColumnID1
        '
        Me.ColumnID1.HeaderText = "ID"
        Me.ColumnID1.Name = "ColumnID1"
        Me.ColumnID1.ReadOnly = True
        Me.ColumnID1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnID1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnID1.Width = 200
        '
        'ColumnPrint1
        '
        Me.ColumnPrint1.HeaderText = "print"
        Me.ColumnPrint1.Name = "ColumnPrint1"
        Me.ColumnPrint1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnPrint1.Width = 50
        '
        'DataGridViewNetransparentniKontaktSaTlom
        '
        Me.DataGridViewNetransparentniKontaktSaTlom.AllowUserToAddRows = False
        Me.DataGridViewNetransparentniKontaktSaTlom.AllowUserToDeleteRows = False
        Me.DataGridViewNetransparentniKontaktSaTlom.AllowUserToResizeRows = False
        Me.DataGridViewNetransparentniKontaktSaTlom.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewNetransparentniKontaktSaTlom.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewNetransparentniKontaktSaTlom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNetransparentniKontaktSaTlom.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBr2, Me.ColumnTip2, Me.ColumnNum2, Me.ColumnSubChapter2, Me.ColumnSubSubChapter2, Me.ColumnID2, Me.ColumnPrint2})
        Me.DataGridViewNetransparentniKontaktSaTlom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewNetransparentniKontaktSaTlom.EnableHeadersVisualStyles = False
        Me.DataGridViewNetransparentniKontaktSaTlom.Location = New System.Drawing.Point(3, 23)
        Me.DataGridViewNetransparentniKontaktSaTlom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewNetransparentniKontaktSaTlom.MultiSelect = False
        Me.DataGridViewNetransparentniKontaktSaTlom.Name = "DataGridViewNetransparentniKontaktSaTlom"
        Me.DataGridViewNetransparentniKontaktSaTlom.RowHeadersWidth = 15
        Me.DataGridViewNetransparentniKontaktSaTlom.Size = New System.Drawing.Size(476, 528)
        Me.DataGridViewNetransparentniKontaktSaTlom.TabIndex = 306
        '
        'ColumnBr2
        '
        Me.ColumnBr2.HeaderText = "br"
        Me.ColumnBr2.Name = "ColumnBr2"
        Me.ColumnBr2.ReadOnly = True
        Me.ColumnBr2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnBr2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBr2.Width = 40
        '
        'ColumnTip2
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Silver
        Me.ColumnTip2.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnTip2.HeaderText = "tip"
        Me.ColumnTip2.Name = "ColumnTip2"
        Me.ColumnTip2.ReadOnly = True
        Me.ColumnTip2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnTip2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTip2.Width = 30
        '
        'ColumnNum2
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Silver
        Me.ColumnNum2.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnNum2.HeaderText = "num"
        Me.ColumnNum2.Name = "ColumnNum2"
        Me.ColumnNum2.ReadOnly = True
        Me.ColumnNum2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnNum2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum2.Width = 30
        '
        'ColumnSubChapter2
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Silver
        Me.ColumnSubChapter2.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnSubChapter2.HeaderText = "sc"
        Me.ColumnSubChapter2.Name = "ColumnSubChapter2"
        Me.ColumnSubChapter2.ReadOnly = True
        Me.ColumnSubChapter2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSubChapter2.Width = 30
        '
        'ColumnSubSubChapter2
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Silver
        Me.ColumnSubSubChapter2.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnSubSubChapter2.HeaderText = "ssc"
        Me.ColumnSubSubChapter2.Name = "ColumnSubSubChapter2"
        Me.ColumnSubSubChapter2.ReadOnly = True
        Me.ColumnSubSubChapter2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSubSubChapter2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSubSubChapter2.Width = 30
        '
        'ColumnID2
        '
        Me.ColumnID2.HeaderText = "ID"
        Me.ColumnID2.Name = "ColumnID2"
        Me.ColumnID2.ReadOnly = True
        Me.ColumnID2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnID2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnID2.Width = 200
        '
        'ColumnPrint2
        '
        Me.ColumnPrint2.HeaderText = "print"
        Me.ColumnPrint2.Name = "ColumnPrint2"
        Me.ColumnPrint2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnPrint2.Width = 50
        '
        'LabelPoglavlje
        '
        Me.LabelPoglavlje.AutoSize = True
        Me.LabelPoglavlje.Location = New System.Drawing.Point(48, 57)
        Me.LabelPoglavlje.Name = "LabelPoglavlje"
        Me.LabelPoglavlje.Size = New System.Drawing.Size(46, 16)
        Me.LabelPoglavlje.TabIndex = 319
        Me.LabelPoglavlje.Text = "Chapter"
        '
        'DataGridViewTransparentni
        '
        Me.DataGridViewTransparentni.AllowUserToAddRows = False
        Me.DataGridViewTransparentni.AllowUserToDeleteRows = False
        Me.DataGridViewTransparentni.AllowUserToResizeRows = False
        Me.DataGridViewTransparentni.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewTransparentni.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewTransparentni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTransparentni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBr3, Me.ColumnTip3, Me.ColumnNum3, Me.ColumnSubChapter3, Me.ColumnSubSubChapter3, Me.ColumnID3, Me.ColumnPrint3})
        Me.DataGridViewTransparentni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewTransparentni.EnableHeadersVisualStyles = False
        Me.DataGridViewTransparentni.Location = New System.Drawing.Point(3, 23)
        Me.DataGridViewTransparentni.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewTransparentni.MultiSelect = False
        Me.DataGridViewTransparentni.Name = "DataGridViewTransparentni"
        Me.DataGridViewTransparentni.RowHeadersWidth = 15
        Me.DataGridViewTransparentni.Size = New System.Drawing.Size(476, 528)
        Me.DataGridViewTransparentni.TabIndex = 317
        '
        'ColumnBr3
        '
        Me.ColumnBr3.HeaderText = "br"
        Me.ColumnBr3.Name = "ColumnBr3"
        Me.ColumnBr3.ReadOnly = True
        Me.ColumnBr3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnBr3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBr3.Width = 40
        '
        'ColumnTip3
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Silver
        Me.ColumnTip3.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnTip3.HeaderText = "tip"
        Me.ColumnTip3.Name = "ColumnTip3"
        Me.ColumnTip3.ReadOnly = True
        Me.ColumnTip3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnTip3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTip3.Width = 30
        '
        'ColumnNum3
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Silver
        Me.ColumnNum3.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColumnNum3.HeaderText = "num"
        Me.ColumnNum3.Name = "ColumnNum3"
        Me.ColumnNum3.ReadOnly = True
        Me.ColumnNum3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnNum3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum3.Width = 30
        '
        'ColumnSubChapter3
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Silver
        Me.ColumnSubChapter3.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColumnSubChapter3.HeaderText = "sc"
        Me.ColumnSubChapter3.Name = "ColumnSubChapter3"
        Me.ColumnSubChapter3.ReadOnly = True
        Me.ColumnSubChapter3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSubChapter3.Width = 30
        '
        'ColumnSubSubChapter3
        '
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Silver
        Me.ColumnSubSubChapter3.DefaultCellStyle = DataGridViewCellStyle13
        Me.ColumnSubSubChapter3.HeaderText = "ssc"
        Me.ColumnSubSubChapter3.Name = "ColumnSubSubChapter3"
        Me.ColumnSubSubChapter3.ReadOnly = True
        Me.ColumnSubSubChapter3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSubSubChapter3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSubSubChapter3.Width = 30
        '
        'ColumnID3
        '
        Me.ColumnID3.HeaderText = "ID"
        Me.ColumnID3.Name = "ColumnID3"
        Me.ColumnID3.ReadOnly = True
        Me.ColumnID3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnID3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnID3.Width = 200
        '
        'ColumnPrint3
        '
        Me.ColumnPrint3.HeaderText = "print"
        Me.ColumnPrint3.Name = "ColumnPrint3"
        Me.ColumnPrint3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnPrint3.Width = 50
        '
        'TabControlKomoraSklopovi
        '
        Me.TabControlKomoraSklopovi.Controls.Add(Me.TabPage1)
        Me.TabControlKomoraSklopovi.Controls.Add(Me.TabPage2)
        Me.TabControlKomoraSklopovi.Controls.Add(Me.TabPage3)
        Me.TabControlKomoraSklopovi.Controls.Add(Me.TabPage4)
        Me.TabControlKomoraSklopovi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlKomoraSklopovi.Location = New System.Drawing.Point(200, 0)
        Me.TabControlKomoraSklopovi.Name = "TabControlKomoraSklopovi"
        Me.TabControlKomoraSklopovi.SelectedIndex = 0
        Me.TabControlKomoraSklopovi.Size = New System.Drawing.Size(490, 583)
        Me.TabControlKomoraSklopovi.TabIndex = 312
        Me.TabControlKomoraSklopovi.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewNetransparentniKontaktSaVazduhom)
        Me.TabPage1.Controls.Add(Me.CheckBoxAllSklopovi1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(482, 554)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridViewNetransparentniKontaktSaTlom)
        Me.TabPage2.Controls.Add(Me.CheckBoxAllSklopovi2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(482, 554)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridViewTransparentni)
        Me.TabPage3.Controls.Add(Me.CheckBoxAllSklopovi3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(482, 554)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridViewPrint)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(482, 554)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CheckBoxPrintChapterNumber
        '
        Me.CheckBoxPrintChapterNumber.AutoSize = True
        Me.CheckBoxPrintChapterNumber.Checked = True
        Me.CheckBoxPrintChapterNumber.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintChapterNumber.Location = New System.Drawing.Point(6, 84)
        Me.CheckBoxPrintChapterNumber.Name = "CheckBoxPrintChapterNumber"
        Me.CheckBoxPrintChapterNumber.Size = New System.Drawing.Size(125, 20)
        Me.CheckBoxPrintChapterNumber.TabIndex = 320
        Me.CheckBoxPrintChapterNumber.Text = "Print chapter number"
        Me.CheckBoxPrintChapterNumber.UseVisualStyleBackColor = True
        '
        'LabelGridNum
        '
        Me.LabelGridNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelGridNum.AutoSize = True
        Me.LabelGridNum.Font = New System.Drawing.Font("Arial Narrow", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGridNum.Location = New System.Drawing.Point(183, 372)
        Me.LabelGridNum.Name = "LabelGridNum"
        Me.LabelGridNum.Size = New System.Drawing.Size(5, 6)
        Me.LabelGridNum.TabIndex = 313
        Me.LabelGridNum.Text = "0"
        '
        'GroupBoxPrintSetup
        '
        Me.GroupBoxPrintSetup.BackColor = System.Drawing.Color.White
        Me.GroupBoxPrintSetup.Controls.Add(Me.CheckBoxGridCG)
        Me.GroupBoxPrintSetup.Controls.Add(Me.ComboBoxFont)
        Me.GroupBoxPrintSetup.Controls.Add(Me.CheckBoxPrintChapterNumber)
        Me.GroupBoxPrintSetup.Controls.Add(Me.LabelPoglavlje)
        Me.GroupBoxPrintSetup.Controls.Add(Me.ComboBoxPoglavlje)
        Me.GroupBoxPrintSetup.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxPrintSetup.Location = New System.Drawing.Point(3, 396)
        Me.GroupBoxPrintSetup.Name = "GroupBoxPrintSetup"
        Me.GroupBoxPrintSetup.Size = New System.Drawing.Size(194, 140)
        Me.GroupBoxPrintSetup.TabIndex = 314
        Me.GroupBoxPrintSetup.TabStop = False
        Me.GroupBoxPrintSetup.Text = "Print setup"
        '
        'CheckBoxGridCG
        '
        Me.CheckBoxGridCG.AutoSize = True
        Me.CheckBoxGridCG.Checked = True
        Me.CheckBoxGridCG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGridCG.Location = New System.Drawing.Point(6, 108)
        Me.CheckBoxGridCG.Name = "CheckBoxGridCG"
        Me.CheckBoxGridCG.Size = New System.Drawing.Size(72, 20)
        Me.CheckBoxGridCG.TabIndex = 322
        Me.CheckBoxGridCG.Text = "draw grid"
        Me.CheckBoxGridCG.UseVisualStyleBackColor = True
        '
        'GroupBoxStaklenici
        '
        Me.GroupBoxStaklenici.Controls.Add(Me.DataGridViewStaklenici)
        Me.GroupBoxStaklenici.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBoxStaklenici.Location = New System.Drawing.Point(690, 0)
        Me.GroupBoxStaklenici.Name = "GroupBoxStaklenici"
        Me.GroupBoxStaklenici.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBoxStaklenici.Size = New System.Drawing.Size(213, 583)
        Me.GroupBoxStaklenici.TabIndex = 315
        Me.GroupBoxStaklenici.TabStop = False
        Me.GroupBoxStaklenici.Text = "Staklenici"
        Me.GroupBoxStaklenici.Visible = False
        '
        'DataGridViewStaklenici
        '
        Me.DataGridViewStaklenici.AllowUserToAddRows = False
        Me.DataGridViewStaklenici.AllowUserToDeleteRows = False
        Me.DataGridViewStaklenici.AllowUserToResizeRows = False
        Me.DataGridViewStaklenici.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewStaklenici.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewStaklenici.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewStaklenici.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StakleniciColumnNum, Me.StakleniciColumnOznaka, Me.StakleniciColumnPrint})
        Me.DataGridViewStaklenici.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewStaklenici.EnableHeadersVisualStyles = False
        Me.DataGridViewStaklenici.Location = New System.Drawing.Point(6, 21)
        Me.DataGridViewStaklenici.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewStaklenici.MultiSelect = False
        Me.DataGridViewStaklenici.Name = "DataGridViewStaklenici"
        Me.DataGridViewStaklenici.RowHeadersWidth = 15
        Me.DataGridViewStaklenici.Size = New System.Drawing.Size(201, 556)
        Me.DataGridViewStaklenici.TabIndex = 306
        '
        'StakleniciColumnNum
        '
        Me.StakleniciColumnNum.HeaderText = "Num"
        Me.StakleniciColumnNum.Name = "StakleniciColumnNum"
        Me.StakleniciColumnNum.ReadOnly = True
        Me.StakleniciColumnNum.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StakleniciColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StakleniciColumnNum.Width = 30
        '
        'StakleniciColumnOznaka
        '
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Silver
        Me.StakleniciColumnOznaka.DefaultCellStyle = DataGridViewCellStyle10
        Me.StakleniciColumnOznaka.HeaderText = "Oznaka"
        Me.StakleniciColumnOznaka.Name = "StakleniciColumnOznaka"
        Me.StakleniciColumnOznaka.ReadOnly = True
        Me.StakleniciColumnOznaka.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StakleniciColumnOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StakleniciColumnOznaka.Width = 70
        '
        'StakleniciColumnPrint
        '
        Me.StakleniciColumnPrint.HeaderText = "print"
        Me.StakleniciColumnPrint.Name = "StakleniciColumnPrint"
        Me.StakleniciColumnPrint.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StakleniciColumnPrint.Width = 50
        '
        'PrintDocument10
        '
        '
        'PrintDocument11
        '
        '
        'PrintDocument12
        '
        '
        'CheckBoxFooter
        '
        Me.CheckBoxFooter.AutoSize = True
        Me.CheckBoxFooter.Checked = True
        Me.CheckBoxFooter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFooter.Location = New System.Drawing.Point(73, 304)
        Me.CheckBoxFooter.Name = "CheckBoxFooter"
        Me.CheckBoxFooter.Size = New System.Drawing.Size(58, 20)
        Me.CheckBoxFooter.TabIndex = 318
        Me.CheckBoxFooter.Text = "Footer"
        Me.CheckBoxFooter.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxStyle)
        Me.GroupBox1.Controls.Add(Me.LabelPrintStyle)
        Me.GroupBox1.Controls.Add(Me.LabelGridNum)
        Me.GroupBox1.Controls.Add(Me.CheckBoxFooter)
        Me.GroupBox1.Controls.Add(Me.GroupBoxPrintSetup)
        Me.GroupBox1.Controls.Add(Me.RadioButtonBilans)
        Me.GroupBox1.Controls.Add(Me.RadioButtonPrintTehnickiOpisZoneCG)
        Me.GroupBox1.Controls.Add(Me.ButtonPrint)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSveSklopove)
        Me.GroupBox1.Controls.Add(Me.RadioButtonStaklenici)
        Me.GroupBox1.Controls.Add(Me.RadioButtonElaborat)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSelektovanSklop)
        Me.GroupBox1.Controls.Add(Me.RadioButtonLinijskeVeze)
        Me.GroupBox1.Controls.Add(Me.ButtonPrinterSetup)
        Me.GroupBox1.Controls.Add(Me.RadioButtonPrintOprojektu)
        Me.GroupBox1.Controls.Add(Me.CheckBoxPageNumber)
        Me.GroupBox1.Controls.Add(Me.RadioButtonGrupaSklopova)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 583)
        Me.GroupBox1.TabIndex = 319
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Print style"
        '
        'FormPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(903, 583)
        Me.Controls.Add(Me.TabControlKomoraSklopovi)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxStaklenici)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormPrint"
        Me.Text = "Print"
        CType(Me.DataGridViewPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewNetransparentniKontaktSaVazduhom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewNetransparentniKontaktSaTlom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewTransparentni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlKomoraSklopovi.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBoxPrintSetup.ResumeLayout(False)
        Me.GroupBoxPrintSetup.PerformLayout()
        Me.GroupBoxStaklenici.ResumeLayout(False)
        CType(Me.DataGridViewStaklenici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
