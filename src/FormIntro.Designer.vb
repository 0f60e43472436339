Partial Class FormIntro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormIntro))
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.LabelAutor = New System.Windows.Forms.Label()
        Me.LabelPath = New System.Windows.Forms.Label()
        Me.RichTextBoxPro = New System.Windows.Forms.RichTextBox()
        Me.ButtonNoviProjekat = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonHelpProjekat = New System.Windows.Forms.Button()
        Me.ComboBoxLicenceType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxJezikPismo = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPropisi = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDrzava = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSrbijaJezikPismo = New System.Windows.Forms.ComboBox()
        Me.TextBoxObvivelInsulationKey = New System.Windows.Forms.TextBox()
        Me.TextBoxKey = New System.Windows.Forms.TextBox()
        Me.LabelWelcome = New System.Windows.Forms.Label()
        Me.LabelDecSeparator = New System.Windows.Forms.Label()
        Me.ComboBoxALpropisi = New System.Windows.Forms.ComboBox()
        Me.ButtonOtvoriProjekat = New System.Windows.Forms.Button()
        Me.ComboBoxALJezikPismo = New System.Windows.Forms.ComboBox()
        Me.PictureBoxSytemex = New System.Windows.Forms.PictureBox()
        Me.PictureBoxKI = New System.Windows.Forms.PictureBox()
        Me.PictureBoxObvivelGips = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBRITEREX = New System.Windows.Forms.PictureBox()
        Me.ComboBoxRoJezikPismo = New System.Windows.Forms.ComboBox()
        Me.ButtonAE = New System.Windows.Forms.Button()
        Me.ButtonKI = New System.Windows.Forms.Button()
        Me.LabelProgram = New System.Windows.Forms.Label()
        Me.LabelVlasnik = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBoxObvivelInsulation = New System.Windows.Forms.GroupBox()
        Me.GroupBoxAiE = New System.Windows.Forms.GroupBox()
        Me.LabelArhitektonskeInzenjerskeKonstultacije = New System.Windows.Forms.Label()
        Me.PictureBoxAE = New System.Windows.Forms.PictureBox()
        Me.GroupBoxEvdefen = New System.Windows.Forms.GroupBox()
        Me.ComboBoxVerzija = New System.Windows.Forms.ComboBox()
        Me.LabelEvdefen = New System.Windows.Forms.Label()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.RichTextBoxFree = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.CheckBoxToolTipOnEnglish = New System.Windows.Forms.CheckBox()
        Me.PanelSetup = New System.Windows.Forms.Panel()
        Me.LabelRegulativa = New System.Windows.Forms.Label()
        Me.LabelDrzavaSelected = New System.Windows.Forms.Label()
        Me.LabelDrzava = New System.Windows.Forms.Label()
        Me.LabelPropisiSelected = New System.Windows.Forms.Label()
        Me.LabelJezik = New System.Windows.Forms.Label()
        Me.LabelJezikSelected = New System.Windows.Forms.Label()
        Me.ComboBoxAlbaniaSolarData = New System.Windows.Forms.ComboBox()
        Me.PictureBoxEvdaRen = New System.Windows.Forms.PictureBox()
        Me.LabelPro = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBoxEnglish = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBoxSytemex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxObvivelGips, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBRITEREX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxObvivelInsulation.SuspendLayout()
        Me.GroupBoxAiE.SuspendLayout()
        CType(Me.PictureBoxAE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxEvdefen.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.PanelSetup.SuspendLayout()
        CType(Me.PictureBoxEvdaRen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonCancel.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonCancel.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCancel.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.ForeColor = System.Drawing.Color.White
        Me.ButtonCancel.Location = New System.Drawing.Point(54, 418)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(283, 45)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "&Kraj"
        Me.ToolTip1.SetToolTip(Me.ButtonCancel, "End")
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'LabelAutor
        '
        Me.LabelAutor.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAutor.Location = New System.Drawing.Point(27, 102)
        Me.LabelAutor.Name = "LabelAutor"
        Me.LabelAutor.Size = New System.Drawing.Size(265, 31)
        Me.LabelAutor.TabIndex = 7
        Me.LabelAutor.Text = "© Studio Primer, Srbija, Beograd, Primer ulica 1, MB: 00000000, PIB: " & _
            "000000000"
        '
        'LabelPath
        '
        Me.LabelPath.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelPath.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelPath.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPath.Location = New System.Drawing.Point(0, 488)
        Me.LabelPath.Name = "LabelPath"
        Me.LabelPath.Size = New System.Drawing.Size(994, 20)
        Me.LabelPath.TabIndex = 11
        Me.LabelPath.Text = "Path"
        '
        'RichTextBoxPro
        '
        Me.RichTextBoxPro.AutoWordSelection = True
        Me.RichTextBoxPro.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxPro.Location = New System.Drawing.Point(9, 18)
        Me.RichTextBoxPro.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxPro.Name = "RichTextBoxPro"
        Me.RichTextBoxPro.Size = New System.Drawing.Size(252, 338)
        Me.RichTextBoxPro.TabIndex = 14
        Me.RichTextBoxPro.Text = resources.GetString("RichTextBoxPro.Text")
        '
        'ButtonNoviProjekat
        '
        Me.ButtonNoviProjekat.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonNoviProjekat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNoviProjekat.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonNoviProjekat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonNoviProjekat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNoviProjekat.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNoviProjekat.ForeColor = System.Drawing.Color.White
        Me.ButtonNoviProjekat.Location = New System.Drawing.Point(54, 302)
        Me.ButtonNoviProjekat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonNoviProjekat.Name = "ButtonNoviProjekat"
        Me.ButtonNoviProjekat.Size = New System.Drawing.Size(283, 45)
        Me.ButtonNoviProjekat.TabIndex = 17
        Me.ButtonNoviProjekat.Text = "&Novi projekat"
        Me.ToolTip1.SetToolTip(Me.ButtonNoviProjekat, "New")
        Me.ButtonNoviProjekat.UseVisualStyleBackColor = False
        '
        'ButtonHelpProjekat
        '
        Me.ButtonHelpProjekat.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonHelpProjekat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonHelpProjekat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHelpProjekat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHelpProjekat.ForeColor = System.Drawing.Color.Blue
        Me.ButtonHelpProjekat.Location = New System.Drawing.Point(3, 4)
        Me.ButtonHelpProjekat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonHelpProjekat.Name = "ButtonHelpProjekat"
        Me.ButtonHelpProjekat.Size = New System.Drawing.Size(20, 24)
        Me.ButtonHelpProjekat.TabIndex = 209
        Me.ButtonHelpProjekat.Text = "?"
        Me.ToolTip1.SetToolTip(Me.ButtonHelpProjekat, "Help")
        Me.ButtonHelpProjekat.UseVisualStyleBackColor = True
        '
        'ComboBoxLicenceType
        '
        Me.ComboBoxLicenceType.FormattingEnabled = True
        Me.ComboBoxLicenceType.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.ComboBoxLicenceType.Location = New System.Drawing.Point(246, 380)
        Me.ComboBoxLicenceType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxLicenceType.Name = "ComboBoxLicenceType"
        Me.ComboBoxLicenceType.Size = New System.Drawing.Size(70, 24)
        Me.ComboBoxLicenceType.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.ComboBoxLicenceType, "Licence type")
        Me.ComboBoxLicenceType.Visible = False
        '
        'ComboBoxJezikPismo
        '
        Me.ComboBoxJezikPismo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxJezikPismo.ForeColor = System.Drawing.Color.Blue
        Me.ComboBoxJezikPismo.FormattingEnabled = True
        Me.ComboBoxJezikPismo.Items.AddRange(New Object() {"srpska latinica", "српскa ћирилица", "serbian-english latin", "makedonska latinica", "македонска кирилица", "macedonian-english latin", "Shqip", "Albanian", "Romanian"})
        Me.ComboBoxJezikPismo.Location = New System.Drawing.Point(95, 39)
        Me.ComboBoxJezikPismo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxJezikPismo.Name = "ComboBoxJezikPismo"
        Me.ComboBoxJezikPismo.Size = New System.Drawing.Size(142, 24)
        Me.ComboBoxJezikPismo.TabIndex = 229
        Me.ToolTip1.SetToolTip(Me.ComboBoxJezikPismo, "Language")
        '
        'ComboBoxPropisi
        '
        Me.ComboBoxPropisi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPropisi.FormattingEnabled = True
        Me.ComboBoxPropisi.Items.AddRange(New Object() {"Republike Srbije", "Републике Македоније", "Republike Crne Gore", "Bulgaria", "Romania"})
        Me.ComboBoxPropisi.Location = New System.Drawing.Point(95, 8)
        Me.ComboBoxPropisi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxPropisi.Name = "ComboBoxPropisi"
        Me.ComboBoxPropisi.Size = New System.Drawing.Size(160, 24)
        Me.ComboBoxPropisi.TabIndex = 230
        Me.ToolTip1.SetToolTip(Me.ComboBoxPropisi, "Regulation")
        '
        'ComboBoxDrzava
        '
        Me.ComboBoxDrzava.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxDrzava.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxDrzava.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDrzava.Items.AddRange(New Object() {"Srbija", "Crna Gora", "Bulgaria", "Македонија", "Albania", "Romania"})
        Me.ComboBoxDrzava.Location = New System.Drawing.Point(95, 71)
        Me.ComboBoxDrzava.Name = "ComboBoxDrzava"
        Me.ComboBoxDrzava.Size = New System.Drawing.Size(160, 24)
        Me.ComboBoxDrzava.TabIndex = 236
        Me.ToolTip1.SetToolTip(Me.ComboBoxDrzava, "State")
        '
        'ComboBoxSrbijaJezikPismo
        '
        Me.ComboBoxSrbijaJezikPismo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSrbijaJezikPismo.FormattingEnabled = True
        Me.ComboBoxSrbijaJezikPismo.Items.AddRange(New Object() {"latinica", "ћирилица", "english latin"})
        Me.ComboBoxSrbijaJezikPismo.Location = New System.Drawing.Point(95, 40)
        Me.ComboBoxSrbijaJezikPismo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxSrbijaJezikPismo.Name = "ComboBoxSrbijaJezikPismo"
        Me.ComboBoxSrbijaJezikPismo.Size = New System.Drawing.Size(160, 24)
        Me.ComboBoxSrbijaJezikPismo.TabIndex = 238
        Me.ToolTip1.SetToolTip(Me.ComboBoxSrbijaJezikPismo, "Language")
        '
        'TextBoxObvivelInsulationKey
        '
        Me.TextBoxObvivelInsulationKey.Location = New System.Drawing.Point(181, 109)
        Me.TextBoxObvivelInsulationKey.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxObvivelInsulationKey.Name = "TextBoxObvivelInsulationKey"
        Me.TextBoxObvivelInsulationKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxObvivelInsulationKey.Size = New System.Drawing.Size(117, 22)
        Me.TextBoxObvivelInsulationKey.TabIndex = 228
        Me.ToolTip1.SetToolTip(Me.TextBoxObvivelInsulationKey, "Pres ENTER after input")
        Me.TextBoxObvivelInsulationKey.Visible = False
        '
        'TextBoxKey
        '
        Me.TextBoxKey.Location = New System.Drawing.Point(6, 23)
        Me.TextBoxKey.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxKey.Name = "TextBoxKey"
        Me.TextBoxKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxKey.Size = New System.Drawing.Size(77, 22)
        Me.TextBoxKey.TabIndex = 227
        Me.ToolTip1.SetToolTip(Me.TextBoxKey, "Pres ENTER after input")
        Me.TextBoxKey.Visible = False
        '
        'LabelWelcome
        '
        Me.LabelWelcome.AutoSize = True
        Me.LabelWelcome.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWelcome.ForeColor = System.Drawing.Color.Blue
        Me.LabelWelcome.Location = New System.Drawing.Point(101, 4)
        Me.LabelWelcome.Name = "LabelWelcome"
        Me.LabelWelcome.Size = New System.Drawing.Size(10, 15)
        Me.LabelWelcome.TabIndex = 230
        Me.LabelWelcome.Text = "."
        Me.ToolTip1.SetToolTip(Me.LabelWelcome, "Welcome")
        '
        'LabelDecSeparator
        '
        Me.LabelDecSeparator.AutoSize = True
        Me.LabelDecSeparator.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDecSeparator.Location = New System.Drawing.Point(24, 350)
        Me.LabelDecSeparator.Name = "LabelDecSeparator"
        Me.LabelDecSeparator.Size = New System.Drawing.Size(83, 16)
        Me.LabelDecSeparator.TabIndex = 240
        Me.LabelDecSeparator.Text = "Decimal separator"
        Me.ToolTip1.SetToolTip(Me.LabelDecSeparator, "Decimal separator")
        '
        'ComboBoxALpropisi
        '
        Me.ComboBoxALpropisi.Enabled = False
        Me.ComboBoxALpropisi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxALpropisi.FormattingEnabled = True
        Me.ComboBoxALpropisi.Items.AddRange(New Object() {"Serbia", "Macedonia", "Montenegro", "Albania"})
        Me.ComboBoxALpropisi.Location = New System.Drawing.Point(95, 8)
        Me.ComboBoxALpropisi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxALpropisi.Name = "ComboBoxALpropisi"
        Me.ComboBoxALpropisi.Size = New System.Drawing.Size(142, 24)
        Me.ComboBoxALpropisi.TabIndex = 239
        Me.ToolTip1.SetToolTip(Me.ComboBoxALpropisi, "Regulation")
        '
        'ButtonOtvoriProjekat
        '
        Me.ButtonOtvoriProjekat.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonOtvoriProjekat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOtvoriProjekat.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonOtvoriProjekat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOtvoriProjekat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOtvoriProjekat.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOtvoriProjekat.ForeColor = System.Drawing.Color.White
        Me.ButtonOtvoriProjekat.Location = New System.Drawing.Point(54, 359)
        Me.ButtonOtvoriProjekat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOtvoriProjekat.Name = "ButtonOtvoriProjekat"
        Me.ButtonOtvoriProjekat.Size = New System.Drawing.Size(283, 46)
        Me.ButtonOtvoriProjekat.TabIndex = 18
        Me.ButtonOtvoriProjekat.Text = "&Otvori projekat"
        Me.ToolTip1.SetToolTip(Me.ButtonOtvoriProjekat, "Open")
        Me.ButtonOtvoriProjekat.UseVisualStyleBackColor = False
        '
        'ComboBoxALJezikPismo
        '
        Me.ComboBoxALJezikPismo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxALJezikPismo.ForeColor = System.Drawing.Color.Blue
        Me.ComboBoxALJezikPismo.FormattingEnabled = True
        Me.ComboBoxALJezikPismo.Items.AddRange(New Object() {"Shqip", "English"})
        Me.ComboBoxALJezikPismo.Location = New System.Drawing.Point(95, 39)
        Me.ComboBoxALJezikPismo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxALJezikPismo.Name = "ComboBoxALJezikPismo"
        Me.ComboBoxALJezikPismo.Size = New System.Drawing.Size(127, 24)
        Me.ComboBoxALJezikPismo.TabIndex = 241
        Me.ToolTip1.SetToolTip(Me.ComboBoxALJezikPismo, "Language")
        '
        'PictureBoxSytemex
        '
        Me.PictureBoxSytemex.BackColor = System.Drawing.Color.Red
        Me.PictureBoxSytemex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSytemex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxSytemex.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBoxSytemex.Image = My.Resources.Resources.sytemex_logo
        Me.PictureBoxSytemex.Location = New System.Drawing.Point(6, 387)
        Me.PictureBoxSytemex.Name = "PictureBoxSytemex"
        Me.PictureBoxSytemex.Size = New System.Drawing.Size(142, 32)
        Me.PictureBoxSytemex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSytemex.TabIndex = 1
        Me.PictureBoxSytemex.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxSytemex, "Sytemex link")
        Me.PictureBoxSytemex.Visible = False
        '
        'PictureBoxKI
        '
        Me.PictureBoxKI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxKI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxKI.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxKI.Image = My.Resources.Resources.ObvivelInsulation_logo2
        Me.PictureBoxKI.Location = New System.Drawing.Point(6, 6)
        Me.PictureBoxKI.Name = "PictureBoxKI"
        Me.PictureBoxKI.Size = New System.Drawing.Size(142, 49)
        Me.PictureBoxKI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxKI.TabIndex = 2
        Me.PictureBoxKI.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxKI, "ObvivelInsulation link")
        '
        'PictureBoxObvivelGips
        '
        Me.PictureBoxObvivelGips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxObvivelGips.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxObvivelGips.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxObvivelGips.Image = My.Resources.Resources.obvivel_gips_logo
        Me.PictureBoxObvivelGips.Location = New System.Drawing.Point(6, 55)
        Me.PictureBoxObvivelGips.Name = "PictureBoxObvivelGips"
        Me.PictureBoxObvivelGips.Size = New System.Drawing.Size(142, 31)
        Me.PictureBoxObvivelGips.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxObvivelGips.TabIndex = 3
        Me.PictureBoxObvivelGips.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxObvivelGips, "Obvivel Gips link")
        '
        'PictureBoxBRITEREX
        '
        Me.PictureBoxBRITEREX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxBRITEREX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxBRITEREX.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBoxBRITEREX.Image = My.Resources.Resources.BRITEREX_logo
        Me.PictureBoxBRITEREX.Location = New System.Drawing.Point(6, 86)
        Me.PictureBoxBRITEREX.Name = "PictureBoxBRITEREX"
        Me.PictureBoxBRITEREX.Size = New System.Drawing.Size(142, 31)
        Me.PictureBoxBRITEREX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxBRITEREX.TabIndex = 4
        Me.PictureBoxBRITEREX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxBRITEREX, "BRITEREX link")
        '
        'ComboBoxRoJezikPismo
        '
        Me.ComboBoxRoJezikPismo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRoJezikPismo.ForeColor = System.Drawing.Color.Blue
        Me.ComboBoxRoJezikPismo.FormattingEnabled = True
        Me.ComboBoxRoJezikPismo.Items.AddRange(New Object() {"Romanian", "English"})
        Me.ComboBoxRoJezikPismo.Location = New System.Drawing.Point(95, 39)
        Me.ComboBoxRoJezikPismo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxRoJezikPismo.Name = "ComboBoxRoJezikPismo"
        Me.ComboBoxRoJezikPismo.Size = New System.Drawing.Size(109, 24)
        Me.ComboBoxRoJezikPismo.TabIndex = 242
        Me.ToolTip1.SetToolTip(Me.ComboBoxRoJezikPismo, "Language")
        '
        'ButtonAE
        '
        Me.ButtonAE.BackColor = System.Drawing.Color.White
        Me.ButtonAE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAE.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.ButtonAE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonAE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAE.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAE.ForeColor = System.Drawing.Color.Black
        Me.ButtonAE.Location = New System.Drawing.Point(73, 23)
        Me.ButtonAE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonAE.Name = "ButtonAE"
        Me.ButtonAE.Size = New System.Drawing.Size(230, 64)
        Me.ButtonAE.TabIndex = 224
        Me.ButtonAE.Text = "studio primer"
        Me.ButtonAE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonAE, "link")
        Me.ButtonAE.UseVisualStyleBackColor = False
        '
        'ButtonKI
        '
        Me.ButtonKI.BackColor = System.Drawing.Color.White
        Me.ButtonKI.BackgroundImage = My.Resources.Resources.ObvivelInsulation_logo2
        Me.ButtonKI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonKI.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.ButtonKI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonKI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonKI.Font = New System.Drawing.Font("Arial Narrow", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKI.ForeColor = System.Drawing.Color.Black
        Me.ButtonKI.Location = New System.Drawing.Point(13, 36)
        Me.ButtonKI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonKI.Name = "ButtonKI"
        Me.ButtonKI.Size = New System.Drawing.Size(290, 86)
        Me.ButtonKI.TabIndex = 225
        Me.ToolTip1.SetToolTip(Me.ButtonKI, "link")
        Me.ButtonKI.UseVisualStyleBackColor = False
        '
        'LabelProgram
        '
        Me.LabelProgram.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProgram.Location = New System.Drawing.Point(66, 194)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(271, 41)
        Me.LabelProgram.TabIndex = 216
        Me.LabelProgram.Text = "Program za proračun energetske efikasnosti zgrada"
        '
        'LabelVlasnik
        '
        Me.LabelVlasnik.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVlasnik.Location = New System.Drawing.Point(14, 15)
        Me.LabelVlasnik.Name = "LabelVlasnik"
        Me.LabelVlasnik.Size = New System.Drawing.Size(257, 19)
        Me.LabelVlasnik.TabIndex = 217
        Me.LabelVlasnik.Text = "Vlasnik"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(450, 13)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(341, 452)
        Me.TabControl1.TabIndex = 222
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LabelWelcome)
        Me.TabPage1.Controls.Add(Me.GroupBoxObvivelInsulation)
        Me.TabPage1.Controls.Add(Me.GroupBoxAiE)
        Me.TabPage1.Controls.Add(Me.GroupBoxEvdefen)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(333, 423)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Logo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBoxObvivelInsulation
        '
        Me.GroupBoxObvivelInsulation.Controls.Add(Me.TextBoxObvivelInsulationKey)
        Me.GroupBoxObvivelInsulation.Controls.Add(Me.ButtonKI)
        Me.GroupBoxObvivelInsulation.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxObvivelInsulation.Location = New System.Drawing.Point(6, 20)
        Me.GroupBoxObvivelInsulation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxObvivelInsulation.Name = "GroupBoxObvivelInsulation"
        Me.GroupBoxObvivelInsulation.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxObvivelInsulation.Size = New System.Drawing.Size(316, 150)
        Me.GroupBoxObvivelInsulation.TabIndex = 229
        Me.GroupBoxObvivelInsulation.TabStop = False
        Me.GroupBoxObvivelInsulation.Text = "Kreirano za:"
        '
        'GroupBoxAiE
        '
        Me.GroupBoxAiE.Controls.Add(Me.LabelArhitektonskeInzenjerskeKonstultacije)
        Me.GroupBoxAiE.Controls.Add(Me.PictureBoxAE)
        Me.GroupBoxAiE.Controls.Add(Me.LabelAutor)
        Me.GroupBoxAiE.Controls.Add(Me.ButtonAE)
        Me.GroupBoxAiE.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAiE.Location = New System.Drawing.Point(6, 178)
        Me.GroupBoxAiE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxAiE.Name = "GroupBoxAiE"
        Me.GroupBoxAiE.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxAiE.Size = New System.Drawing.Size(316, 150)
        Me.GroupBoxAiE.TabIndex = 227
        Me.GroupBoxAiE.TabStop = False
        Me.GroupBoxAiE.Text = "Kreirala:"
        '
        'LabelArhitektonskeInzenjerskeKonstultacije
        '
        Me.LabelArhitektonskeInzenjerskeKonstultacije.AutoSize = True
        Me.LabelArhitektonskeInzenjerskeKonstultacije.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArhitektonskeInzenjerskeKonstultacije.ForeColor = System.Drawing.Color.Gray
        Me.LabelArhitektonskeInzenjerskeKonstultacije.Location = New System.Drawing.Point(90, 59)
        Me.LabelArhitektonskeInzenjerskeKonstultacije.Name = "LabelArhitektonskeInzenjerskeKonstultacije"
        Me.LabelArhitektonskeInzenjerskeKonstultacije.Size = New System.Drawing.Size(188, 16)
        Me.LabelArhitektonskeInzenjerskeKonstultacije.TabIndex = 224
        Me.LabelArhitektonskeInzenjerskeKonstultacije.Text = "arhitektonske i inženjerske konsultacije"
        Me.LabelArhitektonskeInzenjerskeKonstultacije.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxAE
        '
        Me.PictureBoxAE.Image = My.Resources.Resources.ae_logo_mali
        Me.PictureBoxAE.Location = New System.Drawing.Point(8, 23)
        Me.PictureBoxAE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBoxAE.Name = "PictureBoxAE"
        Me.PictureBoxAE.Size = New System.Drawing.Size(65, 64)
        Me.PictureBoxAE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxAE.TabIndex = 222
        Me.PictureBoxAE.TabStop = False
        '
        'GroupBoxEvdefen
        '
        Me.GroupBoxEvdefen.Controls.Add(Me.ComboBoxVerzija)
        Me.GroupBoxEvdefen.Controls.Add(Me.TextBoxKey)
        Me.GroupBoxEvdefen.Controls.Add(Me.LabelEvdefen)
        Me.GroupBoxEvdefen.Controls.Add(Me.LinkLabel5)
        Me.GroupBoxEvdefen.Location = New System.Drawing.Point(8, 336)
        Me.GroupBoxEvdefen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxEvdefen.Name = "GroupBoxEvdefen"
        Me.GroupBoxEvdefen.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxEvdefen.Size = New System.Drawing.Size(314, 65)
        Me.GroupBoxEvdefen.TabIndex = 227
        Me.GroupBoxEvdefen.TabStop = False
        Me.GroupBoxEvdefen.Text = "Author:"
        '
        'ComboBoxVerzija
        '
        Me.ComboBoxVerzija.FormattingEnabled = True
        Me.ComboBoxVerzija.Items.AddRange(New Object() {"S", "M", "CG"})
        Me.ComboBoxVerzija.Location = New System.Drawing.Point(237, 33)
        Me.ComboBoxVerzija.Name = "ComboBoxVerzija"
        Me.ComboBoxVerzija.Size = New System.Drawing.Size(53, 24)
        Me.ComboBoxVerzija.TabIndex = 228
        Me.ComboBoxVerzija.Visible = False
        '
        'LabelEvdefen
        '
        Me.LabelEvdefen.AutoSize = True
        Me.LabelEvdefen.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEvdefen.Location = New System.Drawing.Point(88, 20)
        Me.LabelEvdefen.Name = "LabelEvdefen"
        Me.LabelEvdefen.Size = New System.Drawing.Size(142, 16)
        Me.LabelEvdefen.TabIndex = 226
        Me.LabelEvdefen.Text = "© dr Petar Primer d.i.a."
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(93, 39)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(108, 16)
        Me.LinkLabel5.TabIndex = 225
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "autor@mail.example"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LabelDate)
        Me.TabPage2.Controls.Add(Me.ComboBoxLicenceType)
        Me.TabPage2.Controls.Add(Me.RichTextBoxFree)
        Me.TabPage2.Controls.Add(Me.RichTextBoxPro)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(333, 423)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "O licenci"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(6, 383)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(30, 16)
        Me.LabelDate.TabIndex = 218
        Me.LabelDate.Text = "Date"
        '
        'RichTextBoxFree
        '
        Me.RichTextBoxFree.AutoWordSelection = True
        Me.RichTextBoxFree.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxFree.Location = New System.Drawing.Point(9, 18)
        Me.RichTextBoxFree.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxFree.Name = "RichTextBoxFree"
        Me.RichTextBoxFree.Size = New System.Drawing.Size(307, 349)
        Me.RichTextBoxFree.TabIndex = 227
        Me.RichTextBoxFree.Text = resources.GetString("RichTextBoxFree.Text")
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PropertyGrid1)
        Me.TabPage4.Controls.Add(Me.CheckBoxToolTipOnEnglish)
        Me.TabPage4.Controls.Add(Me.LabelDecSeparator)
        Me.TabPage4.Controls.Add(Me.PanelSetup)
        Me.TabPage4.Controls.Add(Me.ComboBoxAlbaniaSolarData)
        Me.TabPage4.Controls.Add(Me.LabelVlasnik)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(333, 423)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Options"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.HelpVisible = False
        Me.PropertyGrid1.Location = New System.Drawing.Point(17, 156)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.Size = New System.Drawing.Size(290, 142)
        Me.PropertyGrid1.TabIndex = 242
        Me.PropertyGrid1.Visible = False
        '
        'CheckBoxToolTipOnEnglish
        '
        Me.CheckBoxToolTipOnEnglish.AutoSize = True
        Me.CheckBoxToolTipOnEnglish.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxToolTipOnEnglish.Location = New System.Drawing.Point(27, 321)
        Me.CheckBoxToolTipOnEnglish.Name = "CheckBoxToolTipOnEnglish"
        Me.CheckBoxToolTipOnEnglish.Size = New System.Drawing.Size(103, 20)
        Me.CheckBoxToolTipOnEnglish.TabIndex = 241
        Me.CheckBoxToolTipOnEnglish.Text = "ToolTip on English"
        Me.CheckBoxToolTipOnEnglish.UseVisualStyleBackColor = True
        '
        'PanelSetup
        '
        Me.PanelSetup.Controls.Add(Me.ComboBoxRoJezikPismo)
        Me.PanelSetup.Controls.Add(Me.ComboBoxALJezikPismo)
        Me.PanelSetup.Controls.Add(Me.ComboBoxALpropisi)
        Me.PanelSetup.Controls.Add(Me.LabelRegulativa)
        Me.PanelSetup.Controls.Add(Me.LabelDrzavaSelected)
        Me.PanelSetup.Controls.Add(Me.ComboBoxJezikPismo)
        Me.PanelSetup.Controls.Add(Me.ComboBoxDrzava)
        Me.PanelSetup.Controls.Add(Me.ComboBoxPropisi)
        Me.PanelSetup.Controls.Add(Me.LabelDrzava)
        Me.PanelSetup.Controls.Add(Me.LabelPropisiSelected)
        Me.PanelSetup.Controls.Add(Me.LabelJezik)
        Me.PanelSetup.Controls.Add(Me.LabelJezikSelected)
        Me.PanelSetup.Controls.Add(Me.ComboBoxSrbijaJezikPismo)
        Me.PanelSetup.Location = New System.Drawing.Point(6, 37)
        Me.PanelSetup.Name = "PanelSetup"
        Me.PanelSetup.Size = New System.Drawing.Size(303, 105)
        Me.PanelSetup.TabIndex = 240
        '
        'LabelRegulativa
        '
        Me.LabelRegulativa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRegulativa.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRegulativa.Location = New System.Drawing.Point(13, 9)
        Me.LabelRegulativa.Name = "LabelRegulativa"
        Me.LabelRegulativa.Size = New System.Drawing.Size(76, 22)
        Me.LabelRegulativa.TabIndex = 233
        Me.LabelRegulativa.Text = "Regulativa"
        '
        'LabelDrzavaSelected
        '
        Me.LabelDrzavaSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDrzavaSelected.AutoSize = True
        Me.LabelDrzavaSelected.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDrzavaSelected.Location = New System.Drawing.Point(288, 77)
        Me.LabelDrzavaSelected.Name = "LabelDrzavaSelected"
        Me.LabelDrzavaSelected.Size = New System.Drawing.Size(12, 13)
        Me.LabelDrzavaSelected.TabIndex = 237
        Me.LabelDrzavaSelected.Text = "D"
        Me.LabelDrzavaSelected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDrzava
        '
        Me.LabelDrzava.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDrzava.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDrzava.Location = New System.Drawing.Point(13, 71)
        Me.LabelDrzava.Name = "LabelDrzava"
        Me.LabelDrzava.Size = New System.Drawing.Size(76, 22)
        Me.LabelDrzava.TabIndex = 235
        Me.LabelDrzava.Text = "Država"
        '
        'LabelPropisiSelected
        '
        Me.LabelPropisiSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPropisiSelected.AutoSize = True
        Me.LabelPropisiSelected.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPropisiSelected.Location = New System.Drawing.Point(288, 13)
        Me.LabelPropisiSelected.Name = "LabelPropisiSelected"
        Me.LabelPropisiSelected.Size = New System.Drawing.Size(11, 13)
        Me.LabelPropisiSelected.TabIndex = 231
        Me.LabelPropisiSelected.Text = "P"
        Me.LabelPropisiSelected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJezik
        '
        Me.LabelJezik.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJezik.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJezik.Location = New System.Drawing.Point(13, 40)
        Me.LabelJezik.Name = "LabelJezik"
        Me.LabelJezik.Size = New System.Drawing.Size(76, 22)
        Me.LabelJezik.TabIndex = 234
        Me.LabelJezik.Text = "Jezik"
        '
        'LabelJezikSelected
        '
        Me.LabelJezikSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelJezikSelected.AutoSize = True
        Me.LabelJezikSelected.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJezikSelected.Location = New System.Drawing.Point(289, 44)
        Me.LabelJezikSelected.Name = "LabelJezikSelected"
        Me.LabelJezikSelected.Size = New System.Drawing.Size(10, 13)
        Me.LabelJezikSelected.TabIndex = 232
        Me.LabelJezikSelected.Text = "J"
        Me.LabelJezikSelected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxAlbaniaSolarData
        '
        Me.ComboBoxAlbaniaSolarData.Enabled = False
        Me.ComboBoxAlbaniaSolarData.FormattingEnabled = True
        Me.ComboBoxAlbaniaSolarData.Items.AddRange(New Object() {"Metonorm", "NASA"})
        Me.ComboBoxAlbaniaSolarData.Location = New System.Drawing.Point(27, 369)
        Me.ComboBoxAlbaniaSolarData.Name = "ComboBoxAlbaniaSolarData"
        Me.ComboBoxAlbaniaSolarData.Size = New System.Drawing.Size(280, 24)
        Me.ComboBoxAlbaniaSolarData.TabIndex = 0
        '
        'PictureBoxEvdaRen
        '
        Me.PictureBoxEvdaRen.Image = My.Resources.Resources.EvdaRen_logo__mali
        Me.PictureBoxEvdaRen.Location = New System.Drawing.Point(39, 37)
        Me.PictureBoxEvdaRen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBoxEvdaRen.Name = "PictureBoxEvdaRen"
        Me.PictureBoxEvdaRen.Size = New System.Drawing.Size(326, 143)
        Me.PictureBoxEvdaRen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxEvdaRen.TabIndex = 219
        Me.PictureBoxEvdaRen.TabStop = False
        '
        'LabelPro
        '
        Me.LabelPro.AutoSize = True
        Me.LabelPro.Font = New System.Drawing.Font("Arial Narrow", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPro.ForeColor = System.Drawing.Color.Orange
        Me.LabelPro.Location = New System.Drawing.Point(259, 57)
        Me.LabelPro.Name = "LabelPro"
        Me.LabelPro.Size = New System.Drawing.Size(30, 20)
        Me.LabelPro.TabIndex = 19
        Me.LabelPro.Text = "pro"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBoxBRITEREX)
        Me.Panel1.Controls.Add(Me.PictureBoxObvivelGips)
        Me.Panel1.Controls.Add(Me.PictureBoxKI)
        Me.Panel1.Controls.Add(Me.PictureBoxSytemex)
        Me.Panel1.Location = New System.Drawing.Point(826, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(6)
        Me.Panel1.Size = New System.Drawing.Size(156, 427)
        Me.Panel1.TabIndex = 223
        '
        'CheckBoxEnglish
        '
        Me.CheckBoxEnglish.AutoSize = True
        Me.CheckBoxEnglish.Location = New System.Drawing.Point(826, 12)
        Me.CheckBoxEnglish.Name = "CheckBoxEnglish"
        Me.CheckBoxEnglish.Size = New System.Drawing.Size(61, 20)
        Me.CheckBoxEnglish.TabIndex = 224
        Me.CheckBoxEnglish.Text = "English"
        Me.CheckBoxEnglish.UseVisualStyleBackColor = True
        '
        'FormIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 508)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBoxEnglish)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelPro)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LabelProgram)
        Me.Controls.Add(Me.PictureBoxEvdaRen)
        Me.Controls.Add(Me.ButtonHelpProjekat)
        Me.Controls.Add(Me.ButtonOtvoriProjekat)
        Me.Controls.Add(Me.ButtonNoviProjekat)
        Me.Controls.Add(Me.LabelPath)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormIntro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EvdaRenM v.1"
        CType(Me.PictureBoxSytemex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxObvivelGips, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBRITEREX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBoxObvivelInsulation.ResumeLayout(False)
        Me.GroupBoxObvivelInsulation.PerformLayout()
        Me.GroupBoxAiE.ResumeLayout(False)
        Me.GroupBoxAiE.PerformLayout()
        CType(Me.PictureBoxAE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxEvdefen.ResumeLayout(False)
        Me.GroupBoxEvdefen.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.PanelSetup.ResumeLayout(False)
        Me.PanelSetup.PerformLayout()
        CType(Me.PictureBoxEvdaRen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
