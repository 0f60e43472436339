Partial Class FormE2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormE2))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageGeometrija = New System.Windows.Forms.TabPage
        Me.PropertyGridGeometrija = New System.Windows.Forms.PropertyGrid
        Me.Panel1Geometrija = New System.Windows.Forms.Panel
        Me.ComboBoxFaktorOblika = New System.Windows.Forms.ComboBox
        Me.LabelFaktorOblika = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusUdeoProzora = New System.Windows.Forms.ToolStripStatusLabel
        Me.ButtonColapse = New System.Windows.Forms.Button
        Me.ButtonExpand = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonColapse2 = New System.Windows.Forms.Button
        Me.ButtonExpand2 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ButtonInfo = New System.Windows.Forms.Button
        Me.ButtonQgn = New System.Windows.Forms.Button
        Me.BtQtv12 = New System.Windows.Forms.Button
        Me.BtQtv11 = New System.Windows.Forms.Button
        Me.BtQtv10 = New System.Windows.Forms.Button
        Me.BtQtv9 = New System.Windows.Forms.Button
        Me.BtQtv8 = New System.Windows.Forms.Button
        Me.BtQtv7 = New System.Windows.Forms.Button
        Me.BtQtv6 = New System.Windows.Forms.Button
        Me.BtQtv5 = New System.Windows.Forms.Button
        Me.BtQtv4 = New System.Windows.Forms.Button
        Me.BtQtv3 = New System.Windows.Forms.Button
        Me.BtQtv2 = New System.Windows.Forms.Button
        Me.BtQtv1 = New System.Windows.Forms.Button
        Me.BtQh12 = New System.Windows.Forms.Button
        Me.BtQh11 = New System.Windows.Forms.Button
        Me.BtQh10 = New System.Windows.Forms.Button
        Me.BtQh9 = New System.Windows.Forms.Button
        Me.BtQh8 = New System.Windows.Forms.Button
        Me.BtQh7 = New System.Windows.Forms.Button
        Me.BtQh6 = New System.Windows.Forms.Button
        Me.BtQh5 = New System.Windows.Forms.Button
        Me.BtQh4 = New System.Windows.Forms.Button
        Me.BtQh3 = New System.Windows.Forms.Button
        Me.BtQh2 = New System.Windows.Forms.Button
        Me.BtQh1 = New System.Windows.Forms.Button
        Me.BtQel12 = New System.Windows.Forms.Button
        Me.BtQel11 = New System.Windows.Forms.Button
        Me.BtQel10 = New System.Windows.Forms.Button
        Me.BtQel9 = New System.Windows.Forms.Button
        Me.BtQel8 = New System.Windows.Forms.Button
        Me.BtQel7 = New System.Windows.Forms.Button
        Me.BtQel6 = New System.Windows.Forms.Button
        Me.BtQel5 = New System.Windows.Forms.Button
        Me.BtQel4 = New System.Windows.Forms.Button
        Me.BtQel3 = New System.Windows.Forms.Button
        Me.BtQel2 = New System.Windows.Forms.Button
        Me.BtQel1 = New System.Windows.Forms.Button
        Me.BtQlj12 = New System.Windows.Forms.Button
        Me.BtQlj11 = New System.Windows.Forms.Button
        Me.BtQlj10 = New System.Windows.Forms.Button
        Me.BtQlj9 = New System.Windows.Forms.Button
        Me.BtQlj8 = New System.Windows.Forms.Button
        Me.BtQlj7 = New System.Windows.Forms.Button
        Me.BtQlj6 = New System.Windows.Forms.Button
        Me.BtQlj5 = New System.Windows.Forms.Button
        Me.BtQlj4 = New System.Windows.Forms.Button
        Me.BtQlj3 = New System.Windows.Forms.Button
        Me.BtQlj2 = New System.Windows.Forms.Button
        Me.BtQlj1 = New System.Windows.Forms.Button
        Me.BtQsol12 = New System.Windows.Forms.Button
        Me.BtQsol11 = New System.Windows.Forms.Button
        Me.BtQsol10 = New System.Windows.Forms.Button
        Me.BtQsol9 = New System.Windows.Forms.Button
        Me.BtQsol8 = New System.Windows.Forms.Button
        Me.BtQsol7 = New System.Windows.Forms.Button
        Me.BtQsol6 = New System.Windows.Forms.Button
        Me.BtQsol5 = New System.Windows.Forms.Button
        Me.BtQsol4 = New System.Windows.Forms.Button
        Me.BtQsol3 = New System.Windows.Forms.Button
        Me.BtQsol2 = New System.Windows.Forms.Button
        Me.BtQsol1 = New System.Windows.Forms.Button
        Me.BtMesec12 = New System.Windows.Forms.Button
        Me.BtMesec11 = New System.Windows.Forms.Button
        Me.BtMesec10 = New System.Windows.Forms.Button
        Me.BtMesec9 = New System.Windows.Forms.Button
        Me.BtMesec8 = New System.Windows.Forms.Button
        Me.BtMesec7 = New System.Windows.Forms.Button
        Me.BtMesec6 = New System.Windows.Forms.Button
        Me.BtMesec5 = New System.Windows.Forms.Button
        Me.BtMesec4 = New System.Windows.Forms.Button
        Me.BtMesec3 = New System.Windows.Forms.Button
        Me.BtMesec2 = New System.Windows.Forms.Button
        Me.BtMesec1 = New System.Windows.Forms.Button
        Me.ButtonQh = New System.Windows.Forms.Button
        Me.ButtonQel = New System.Windows.Forms.Button
        Me.ButtonQLj = New System.Windows.Forms.Button
        Me.ButtonQsol = New System.Windows.Forms.Button
        Me.ButtonQtv = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.ButtonSistemiQc = New System.Windows.Forms.Button
        Me.ButtonSistemiOsvetljenjePrim = New System.Windows.Forms.Button
        Me.ButtonSistemiPovratnaEnergija = New System.Windows.Forms.Button
        Me.ButtonSistemiQvePrim = New System.Windows.Forms.Button
        Me.ButtonSistemiPomocnaEnergija = New System.Windows.Forms.Button
        Me.ButtonSistemiOsvetljenje = New System.Windows.Forms.Button
        Me.ButtonSistemiQve = New System.Windows.Forms.Button
        Me.ButtonSistemiQwPrim = New System.Windows.Forms.Button
        Me.ButtonSistemiQw = New System.Windows.Forms.Button
        Me.ButtonSistemiQhPrim = New System.Windows.Forms.Button
        Me.ButtonSistemiQh = New System.Windows.Forms.Button
        Me.PictureBoxSistemi = New System.Windows.Forms.PictureBox
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonMaxHeight = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonNormalHeight = New System.Windows.Forms.Button
        Me.ButtonNormal = New System.Windows.Forms.Button
        Me.ButtonMax = New System.Windows.Forms.Button
        Me.PanelControls = New System.Windows.Forms.Panel
        Me.LabelHead = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPageGeometrija.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBoxSistemi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControls.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageGeometrija)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImageList2
        Me.TabControl1.Location = New System.Drawing.Point(0, 20)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(4, 8)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(515, 584)
        Me.TabControl1.TabIndex = 132
        '
        'TabPageGeometrija
        '
        Me.TabPageGeometrija.Controls.Add(Me.PropertyGridGeometrija)
        Me.TabPageGeometrija.Controls.Add(Me.Panel1Geometrija)
        Me.TabPageGeometrija.Controls.Add(Me.ComboBoxFaktorOblika)
        Me.TabPageGeometrija.Controls.Add(Me.LabelFaktorOblika)
        Me.TabPageGeometrija.ImageKey = "(none)"
        Me.TabPageGeometrija.Location = New System.Drawing.Point(4, 35)
        Me.TabPageGeometrija.Name = "TabPageGeometrija"
        Me.TabPageGeometrija.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageGeometrija.Size = New System.Drawing.Size(507, 545)
        Me.TabPageGeometrija.TabIndex = 5
        Me.TabPageGeometrija.Text = "Geometrija"
        Me.TabPageGeometrija.UseVisualStyleBackColor = True
        '
        'PropertyGridGeometrija
        '
        Me.PropertyGridGeometrija.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridGeometrija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridGeometrija.HelpVisible = False
        Me.PropertyGridGeometrija.Location = New System.Drawing.Point(5, 37)
        Me.PropertyGridGeometrija.Name = "PropertyGridGeometrija"
        Me.PropertyGridGeometrija.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridGeometrija.Size = New System.Drawing.Size(497, 453)
        Me.PropertyGridGeometrija.TabIndex = 192
        Me.PropertyGridGeometrija.ToolbarVisible = False
        Me.ToolTip1.SetToolTip(Me.PropertyGridGeometrija, "Properties")
        Me.PropertyGridGeometrija.ViewBackColor = System.Drawing.Color.White
        '
        'Panel1Geometrija
        '
        Me.Panel1Geometrija.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1Geometrija.Location = New System.Drawing.Point(5, 5)
        Me.Panel1Geometrija.Name = "Panel1Geometrija"
        Me.Panel1Geometrija.Size = New System.Drawing.Size(497, 32)
        Me.Panel1Geometrija.TabIndex = 290
        '
        'ComboBoxFaktorOblika
        '
        Me.ComboBoxFaktorOblika.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxFaktorOblika.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFaktorOblika.FormattingEnabled = True
        Me.ComboBoxFaktorOblika.IntegralHeight = False
        Me.ComboBoxFaktorOblika.Items.AddRange(New Object() {"Faktor oblika (Aomotača-auto input / Vomotača-manual input)", "Faktor oblika (Aomotača-auto input / Vgrejanog-manual input)", "Faktor oblika (Aomotača-manual input / Vomotača-manual input)"})
        Me.ComboBoxFaktorOblika.Location = New System.Drawing.Point(5, 490)
        Me.ComboBoxFaktorOblika.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxFaktorOblika.Name = "ComboBoxFaktorOblika"
        Me.ComboBoxFaktorOblika.Size = New System.Drawing.Size(497, 24)
        Me.ComboBoxFaktorOblika.TabIndex = 288
        Me.ComboBoxFaktorOblika.Text = "Faktor oblika (Aomotača/Vomotača)"
        '
        'LabelFaktorOblika
        '
        Me.LabelFaktorOblika.BackColor = System.Drawing.Color.DodgerBlue
        Me.LabelFaktorOblika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFaktorOblika.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelFaktorOblika.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelFaktorOblika.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFaktorOblika.ForeColor = System.Drawing.Color.White
        Me.LabelFaktorOblika.Location = New System.Drawing.Point(5, 514)
        Me.LabelFaktorOblika.Name = "LabelFaktorOblika"
        Me.LabelFaktorOblika.Size = New System.Drawing.Size(497, 26)
        Me.LabelFaktorOblika.TabIndex = 289
        Me.LabelFaktorOblika.Text = "Fo"
        Me.ToolTip1.SetToolTip(Me.LabelFaktorOblika, "Faktor oblika (A/V) , kliknite za detalje")
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.StatusStrip1)
        Me.TabPage1.Controls.Add(Me.ButtonColapse)
        Me.TabPage1.Controls.Add(Me.ButtonExpand)
        Me.TabPage1.Location = New System.Drawing.Point(4, 35)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(507, 545)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Struktura omotača"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(510, 700)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 131
        Me.PictureBox1.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusUdeoProzora})
        Me.StatusStrip1.Location = New System.Drawing.Point(4, 700)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 12, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(506, 22)
        Me.StatusStrip1.TabIndex = 132
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusUdeoProzora
        '
        Me.ToolStripStatusUdeoProzora.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusUdeoProzora.Name = "ToolStripStatusUdeoProzora"
        Me.ToolStripStatusUdeoProzora.Size = New System.Drawing.Size(65, 17)
        Me.ToolStripStatusUdeoProzora.Text = "Udeo prozora"
        '
        'ButtonColapse
        '
        Me.ButtonColapse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonColapse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonColapse.Location = New System.Drawing.Point(838, 38)
        Me.ButtonColapse.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonColapse.Name = "ButtonColapse"
        Me.ButtonColapse.Size = New System.Drawing.Size(20, 18)
        Me.ButtonColapse.TabIndex = 135
        Me.ButtonColapse.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonColapse, "Colapse")
        Me.ButtonColapse.UseVisualStyleBackColor = True
        '
        'ButtonExpand
        '
        Me.ButtonExpand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExpand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExpand.Location = New System.Drawing.Point(838, 11)
        Me.ButtonExpand.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonExpand.Name = "ButtonExpand"
        Me.ButtonExpand.Size = New System.Drawing.Size(20, 24)
        Me.ButtonExpand.TabIndex = 134
        Me.ButtonExpand.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonExpand, "Expand")
        Me.ButtonExpand.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.ButtonColapse2)
        Me.TabPage2.Controls.Add(Me.ButtonExpand2)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 35)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(507, 545)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Transmisioni gubici"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonColapse2
        '
        Me.ButtonColapse2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonColapse2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonColapse2.Location = New System.Drawing.Point(800, 33)
        Me.ButtonColapse2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonColapse2.Name = "ButtonColapse2"
        Me.ButtonColapse2.Size = New System.Drawing.Size(20, 18)
        Me.ButtonColapse2.TabIndex = 137
        Me.ButtonColapse2.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonColapse2, "Colapse")
        Me.ButtonColapse2.UseVisualStyleBackColor = True
        '
        'ButtonExpand2
        '
        Me.ButtonExpand2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExpand2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExpand2.Location = New System.Drawing.Point(800, 7)
        Me.ButtonExpand2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonExpand2.Name = "ButtonExpand2"
        Me.ButtonExpand2.Size = New System.Drawing.Size(20, 24)
        Me.ButtonExpand2.TabIndex = 136
        Me.ButtonExpand2.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonExpand2, "Expand")
        Me.ButtonExpand2.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(510, 700)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 132
        Me.PictureBox2.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.ButtonInfo)
        Me.TabPage3.Controls.Add(Me.ButtonQgn)
        Me.TabPage3.Controls.Add(Me.BtQtv12)
        Me.TabPage3.Controls.Add(Me.BtQtv11)
        Me.TabPage3.Controls.Add(Me.BtQtv10)
        Me.TabPage3.Controls.Add(Me.BtQtv9)
        Me.TabPage3.Controls.Add(Me.BtQtv8)
        Me.TabPage3.Controls.Add(Me.BtQtv7)
        Me.TabPage3.Controls.Add(Me.BtQtv6)
        Me.TabPage3.Controls.Add(Me.BtQtv5)
        Me.TabPage3.Controls.Add(Me.BtQtv4)
        Me.TabPage3.Controls.Add(Me.BtQtv3)
        Me.TabPage3.Controls.Add(Me.BtQtv2)
        Me.TabPage3.Controls.Add(Me.BtQtv1)
        Me.TabPage3.Controls.Add(Me.BtQh12)
        Me.TabPage3.Controls.Add(Me.BtQh11)
        Me.TabPage3.Controls.Add(Me.BtQh10)
        Me.TabPage3.Controls.Add(Me.BtQh9)
        Me.TabPage3.Controls.Add(Me.BtQh8)
        Me.TabPage3.Controls.Add(Me.BtQh7)
        Me.TabPage3.Controls.Add(Me.BtQh6)
        Me.TabPage3.Controls.Add(Me.BtQh5)
        Me.TabPage3.Controls.Add(Me.BtQh4)
        Me.TabPage3.Controls.Add(Me.BtQh3)
        Me.TabPage3.Controls.Add(Me.BtQh2)
        Me.TabPage3.Controls.Add(Me.BtQh1)
        Me.TabPage3.Controls.Add(Me.BtQel12)
        Me.TabPage3.Controls.Add(Me.BtQel11)
        Me.TabPage3.Controls.Add(Me.BtQel10)
        Me.TabPage3.Controls.Add(Me.BtQel9)
        Me.TabPage3.Controls.Add(Me.BtQel8)
        Me.TabPage3.Controls.Add(Me.BtQel7)
        Me.TabPage3.Controls.Add(Me.BtQel6)
        Me.TabPage3.Controls.Add(Me.BtQel5)
        Me.TabPage3.Controls.Add(Me.BtQel4)
        Me.TabPage3.Controls.Add(Me.BtQel3)
        Me.TabPage3.Controls.Add(Me.BtQel2)
        Me.TabPage3.Controls.Add(Me.BtQel1)
        Me.TabPage3.Controls.Add(Me.BtQlj12)
        Me.TabPage3.Controls.Add(Me.BtQlj11)
        Me.TabPage3.Controls.Add(Me.BtQlj10)
        Me.TabPage3.Controls.Add(Me.BtQlj9)
        Me.TabPage3.Controls.Add(Me.BtQlj8)
        Me.TabPage3.Controls.Add(Me.BtQlj7)
        Me.TabPage3.Controls.Add(Me.BtQlj6)
        Me.TabPage3.Controls.Add(Me.BtQlj5)
        Me.TabPage3.Controls.Add(Me.BtQlj4)
        Me.TabPage3.Controls.Add(Me.BtQlj3)
        Me.TabPage3.Controls.Add(Me.BtQlj2)
        Me.TabPage3.Controls.Add(Me.BtQlj1)
        Me.TabPage3.Controls.Add(Me.BtQsol12)
        Me.TabPage3.Controls.Add(Me.BtQsol11)
        Me.TabPage3.Controls.Add(Me.BtQsol10)
        Me.TabPage3.Controls.Add(Me.BtQsol9)
        Me.TabPage3.Controls.Add(Me.BtQsol8)
        Me.TabPage3.Controls.Add(Me.BtQsol7)
        Me.TabPage3.Controls.Add(Me.BtQsol6)
        Me.TabPage3.Controls.Add(Me.BtQsol5)
        Me.TabPage3.Controls.Add(Me.BtQsol4)
        Me.TabPage3.Controls.Add(Me.BtQsol3)
        Me.TabPage3.Controls.Add(Me.BtQsol2)
        Me.TabPage3.Controls.Add(Me.BtQsol1)
        Me.TabPage3.Controls.Add(Me.BtMesec12)
        Me.TabPage3.Controls.Add(Me.BtMesec11)
        Me.TabPage3.Controls.Add(Me.BtMesec10)
        Me.TabPage3.Controls.Add(Me.BtMesec9)
        Me.TabPage3.Controls.Add(Me.BtMesec8)
        Me.TabPage3.Controls.Add(Me.BtMesec7)
        Me.TabPage3.Controls.Add(Me.BtMesec6)
        Me.TabPage3.Controls.Add(Me.BtMesec5)
        Me.TabPage3.Controls.Add(Me.BtMesec4)
        Me.TabPage3.Controls.Add(Me.BtMesec3)
        Me.TabPage3.Controls.Add(Me.BtMesec2)
        Me.TabPage3.Controls.Add(Me.BtMesec1)
        Me.TabPage3.Controls.Add(Me.ButtonQh)
        Me.TabPage3.Controls.Add(Me.ButtonQel)
        Me.TabPage3.Controls.Add(Me.ButtonQLj)
        Me.TabPage3.Controls.Add(Me.ButtonQsol)
        Me.TabPage3.Controls.Add(Me.ButtonQtv)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 35)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(507, 545)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Energetske potrebe"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ButtonInfo
        '
        Me.ButtonInfo.Location = New System.Drawing.Point(9, 7)
        Me.ButtonInfo.Name = "ButtonInfo"
        Me.ButtonInfo.Size = New System.Drawing.Size(75, 23)
        Me.ButtonInfo.TabIndex = 360
        Me.ButtonInfo.Text = "i"
        Me.ToolTip1.SetToolTip(Me.ButtonInfo, "info")
        Me.ButtonInfo.UseVisualStyleBackColor = True
        '
        'ButtonQgn
        '
        Me.ButtonQgn.BackColor = System.Drawing.Color.DarkOrange
        Me.ButtonQgn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQgn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SaddleBrown
        Me.ButtonQgn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQgn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQgn.ForeColor = System.Drawing.Color.Black
        Me.ButtonQgn.Location = New System.Drawing.Point(245, 22)
        Me.ButtonQgn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonQgn.Name = "ButtonQgn"
        Me.ButtonQgn.Size = New System.Drawing.Size(140, 10)
        Me.ButtonQgn.TabIndex = 359
        Me.ButtonQgn.Text = "Qgn"
        Me.ButtonQgn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonQgn, "Qgn (toplotni dobici)")
        Me.ButtonQgn.UseVisualStyleBackColor = False
        '
        'BtQtv12
        '
        Me.BtQtv12.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv12.ForeColor = System.Drawing.Color.Black
        Me.BtQtv12.Location = New System.Drawing.Point(45, 588)
        Me.BtQtv12.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv12.Name = "BtQtv12"
        Me.BtQtv12.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv12.TabIndex = 358
        Me.BtQtv12.Text = "XII:Qt,v"
        Me.BtQtv12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv12, "Qt+Qv (transmisioni i ventilacioni gubici u decembru)")
        Me.BtQtv12.UseVisualStyleBackColor = False
        '
        'BtQtv11
        '
        Me.BtQtv11.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv11.ForeColor = System.Drawing.Color.Black
        Me.BtQtv11.Location = New System.Drawing.Point(45, 538)
        Me.BtQtv11.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv11.Name = "BtQtv11"
        Me.BtQtv11.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv11.TabIndex = 357
        Me.BtQtv11.Text = "XI:Qt,v"
        Me.BtQtv11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv11, "Qt+Qv (transmisioni i ventilacioni gubici u novembru)")
        Me.BtQtv11.UseVisualStyleBackColor = False
        '
        'BtQtv10
        '
        Me.BtQtv10.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv10.ForeColor = System.Drawing.Color.Black
        Me.BtQtv10.Location = New System.Drawing.Point(45, 488)
        Me.BtQtv10.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv10.Name = "BtQtv10"
        Me.BtQtv10.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv10.TabIndex = 356
        Me.BtQtv10.Text = "X:Qt,v"
        Me.BtQtv10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv10, "Qt+Qv (transmisioni i ventilacioni gubici u oktobru)")
        Me.BtQtv10.UseVisualStyleBackColor = False
        '
        'BtQtv9
        '
        Me.BtQtv9.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv9.ForeColor = System.Drawing.Color.Black
        Me.BtQtv9.Location = New System.Drawing.Point(45, 438)
        Me.BtQtv9.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv9.Name = "BtQtv9"
        Me.BtQtv9.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv9.TabIndex = 355
        Me.BtQtv9.Text = "IX:Qt,v"
        Me.BtQtv9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv9, "Qt+Qv (transmisioni i ventilacioni gubici u septembru)")
        Me.BtQtv9.UseVisualStyleBackColor = False
        '
        'BtQtv8
        '
        Me.BtQtv8.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv8.ForeColor = System.Drawing.Color.Black
        Me.BtQtv8.Location = New System.Drawing.Point(45, 388)
        Me.BtQtv8.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv8.Name = "BtQtv8"
        Me.BtQtv8.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv8.TabIndex = 354
        Me.BtQtv8.Text = "VIII:Qt,v"
        Me.BtQtv8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv8, "Qt+Qv (transmisioni i ventilacioni gubici u avgustu)")
        Me.BtQtv8.UseVisualStyleBackColor = False
        '
        'BtQtv7
        '
        Me.BtQtv7.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv7.ForeColor = System.Drawing.Color.Black
        Me.BtQtv7.Location = New System.Drawing.Point(45, 338)
        Me.BtQtv7.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv7.Name = "BtQtv7"
        Me.BtQtv7.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv7.TabIndex = 353
        Me.BtQtv7.Text = "VII:Qt,v"
        Me.BtQtv7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv7, "Qt+Qv (transmisioni i ventilacioni gubici u julu)")
        Me.BtQtv7.UseVisualStyleBackColor = False
        '
        'BtQtv6
        '
        Me.BtQtv6.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv6.ForeColor = System.Drawing.Color.Black
        Me.BtQtv6.Location = New System.Drawing.Point(45, 287)
        Me.BtQtv6.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv6.Name = "BtQtv6"
        Me.BtQtv6.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv6.TabIndex = 352
        Me.BtQtv6.Text = "VI:Qt,v"
        Me.BtQtv6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv6, "Qt+Qv (transmisioni i ventilacioni gubici u junu)")
        Me.BtQtv6.UseVisualStyleBackColor = False
        '
        'BtQtv5
        '
        Me.BtQtv5.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv5.ForeColor = System.Drawing.Color.Black
        Me.BtQtv5.Location = New System.Drawing.Point(45, 238)
        Me.BtQtv5.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv5.Name = "BtQtv5"
        Me.BtQtv5.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv5.TabIndex = 351
        Me.BtQtv5.Text = "V:Qt,v"
        Me.BtQtv5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv5, "Qt+Qv (transmisioni i ventilacioni gubici u maju)")
        Me.BtQtv5.UseVisualStyleBackColor = False
        '
        'BtQtv4
        '
        Me.BtQtv4.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv4.ForeColor = System.Drawing.Color.Black
        Me.BtQtv4.Location = New System.Drawing.Point(45, 188)
        Me.BtQtv4.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv4.Name = "BtQtv4"
        Me.BtQtv4.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv4.TabIndex = 350
        Me.BtQtv4.Text = "IV:Qt,v"
        Me.BtQtv4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv4, "Qt+Qv (transmisioni i ventilacioni gubici u aprilu)")
        Me.BtQtv4.UseVisualStyleBackColor = False
        '
        'BtQtv3
        '
        Me.BtQtv3.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv3.ForeColor = System.Drawing.Color.Black
        Me.BtQtv3.Location = New System.Drawing.Point(45, 138)
        Me.BtQtv3.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv3.Name = "BtQtv3"
        Me.BtQtv3.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv3.TabIndex = 349
        Me.BtQtv3.Text = "III:Qt,v"
        Me.BtQtv3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv3, "Qt+Qv (transmisioni i ventilacioni gubici u martu)")
        Me.BtQtv3.UseVisualStyleBackColor = False
        '
        'BtQtv2
        '
        Me.BtQtv2.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv2.ForeColor = System.Drawing.Color.Black
        Me.BtQtv2.Location = New System.Drawing.Point(45, 88)
        Me.BtQtv2.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv2.Name = "BtQtv2"
        Me.BtQtv2.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv2.TabIndex = 348
        Me.BtQtv2.Text = "II:Qt,v"
        Me.BtQtv2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv2, "Qt+Qv (transmisioni i ventilacioni gubici u februaru)")
        Me.BtQtv2.UseVisualStyleBackColor = False
        '
        'BtQtv1
        '
        Me.BtQtv1.BackColor = System.Drawing.Color.SkyBlue
        Me.BtQtv1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQtv1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.BtQtv1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQtv1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQtv1.ForeColor = System.Drawing.Color.Black
        Me.BtQtv1.Location = New System.Drawing.Point(45, 40)
        Me.BtQtv1.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQtv1.Name = "BtQtv1"
        Me.BtQtv1.Size = New System.Drawing.Size(70, 22)
        Me.BtQtv1.TabIndex = 347
        Me.BtQtv1.Text = "I:Qt,v"
        Me.BtQtv1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQtv1, "Qt+Qv (transmisioni i ventilacioni gubici u januaru)")
        Me.BtQtv1.UseVisualStyleBackColor = False
        '
        'BtQh12
        '
        Me.BtQh12.BackColor = System.Drawing.Color.Red
        Me.BtQh12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh12.ForeColor = System.Drawing.Color.Black
        Me.BtQh12.Location = New System.Drawing.Point(262, 612)
        Me.BtQh12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh12.Name = "BtQh12"
        Me.BtQh12.Size = New System.Drawing.Size(70, 22)
        Me.BtQh12.TabIndex = 346
        Me.BtQh12.Text = "XII:Qh.nd"
        Me.BtQh12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh12, "Qh.nd (potrebna energija za grejanje u decembru)")
        Me.BtQh12.UseVisualStyleBackColor = False
        '
        'BtQh11
        '
        Me.BtQh11.BackColor = System.Drawing.Color.Red
        Me.BtQh11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh11.ForeColor = System.Drawing.Color.Black
        Me.BtQh11.Location = New System.Drawing.Point(262, 562)
        Me.BtQh11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh11.Name = "BtQh11"
        Me.BtQh11.Size = New System.Drawing.Size(70, 22)
        Me.BtQh11.TabIndex = 345
        Me.BtQh11.Text = "XI:Qh.nd"
        Me.BtQh11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh11, "Qh.nd (potrebna energija za grejanje u novembru)")
        Me.BtQh11.UseVisualStyleBackColor = False
        '
        'BtQh10
        '
        Me.BtQh10.BackColor = System.Drawing.Color.Red
        Me.BtQh10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh10.ForeColor = System.Drawing.Color.Black
        Me.BtQh10.Location = New System.Drawing.Point(262, 512)
        Me.BtQh10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh10.Name = "BtQh10"
        Me.BtQh10.Size = New System.Drawing.Size(70, 22)
        Me.BtQh10.TabIndex = 344
        Me.BtQh10.Text = "X:Qh.nd"
        Me.BtQh10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh10, "Qh.nd (potrebna energija za grejanje u oktobru)")
        Me.BtQh10.UseVisualStyleBackColor = False
        '
        'BtQh9
        '
        Me.BtQh9.BackColor = System.Drawing.Color.Red
        Me.BtQh9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh9.ForeColor = System.Drawing.Color.Black
        Me.BtQh9.Location = New System.Drawing.Point(262, 462)
        Me.BtQh9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh9.Name = "BtQh9"
        Me.BtQh9.Size = New System.Drawing.Size(70, 22)
        Me.BtQh9.TabIndex = 343
        Me.BtQh9.Text = "IX:Qh.nd"
        Me.BtQh9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh9, "Qh.nd (potrebna energija za grejanje u septembru)")
        Me.BtQh9.UseVisualStyleBackColor = False
        '
        'BtQh8
        '
        Me.BtQh8.BackColor = System.Drawing.Color.Red
        Me.BtQh8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh8.ForeColor = System.Drawing.Color.Black
        Me.BtQh8.Location = New System.Drawing.Point(262, 412)
        Me.BtQh8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh8.Name = "BtQh8"
        Me.BtQh8.Size = New System.Drawing.Size(70, 22)
        Me.BtQh8.TabIndex = 342
        Me.BtQh8.Text = "VIII:Qh.nd"
        Me.BtQh8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh8, "Qh.nd (potrebna energija za grejanje u avgustu)")
        Me.BtQh8.UseVisualStyleBackColor = False
        '
        'BtQh7
        '
        Me.BtQh7.BackColor = System.Drawing.Color.Red
        Me.BtQh7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh7.ForeColor = System.Drawing.Color.Black
        Me.BtQh7.Location = New System.Drawing.Point(262, 362)
        Me.BtQh7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh7.Name = "BtQh7"
        Me.BtQh7.Size = New System.Drawing.Size(70, 22)
        Me.BtQh7.TabIndex = 341
        Me.BtQh7.Text = "VII:Qh.nd"
        Me.BtQh7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh7, "Qh.nd (potrebna energija za grejanje u julu)")
        Me.BtQh7.UseVisualStyleBackColor = False
        '
        'BtQh6
        '
        Me.BtQh6.BackColor = System.Drawing.Color.Red
        Me.BtQh6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh6.ForeColor = System.Drawing.Color.Black
        Me.BtQh6.Location = New System.Drawing.Point(262, 312)
        Me.BtQh6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh6.Name = "BtQh6"
        Me.BtQh6.Size = New System.Drawing.Size(70, 22)
        Me.BtQh6.TabIndex = 340
        Me.BtQh6.Text = "VI:Qh.nd"
        Me.BtQh6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh6, "Qh.nd (potrebna energija za grejanje u junu)")
        Me.BtQh6.UseVisualStyleBackColor = False
        '
        'BtQh5
        '
        Me.BtQh5.BackColor = System.Drawing.Color.Red
        Me.BtQh5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh5.ForeColor = System.Drawing.Color.Black
        Me.BtQh5.Location = New System.Drawing.Point(262, 262)
        Me.BtQh5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh5.Name = "BtQh5"
        Me.BtQh5.Size = New System.Drawing.Size(70, 22)
        Me.BtQh5.TabIndex = 339
        Me.BtQh5.Text = "V:Qh.nd"
        Me.BtQh5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh5, "Qh.nd (potrebna energija za grejanje u maju)")
        Me.BtQh5.UseVisualStyleBackColor = False
        '
        'BtQh4
        '
        Me.BtQh4.BackColor = System.Drawing.Color.Red
        Me.BtQh4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh4.ForeColor = System.Drawing.Color.Black
        Me.BtQh4.Location = New System.Drawing.Point(262, 212)
        Me.BtQh4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh4.Name = "BtQh4"
        Me.BtQh4.Size = New System.Drawing.Size(70, 22)
        Me.BtQh4.TabIndex = 338
        Me.BtQh4.Text = "IV:Qh.nd"
        Me.BtQh4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh4, "Qh.nd (potrebna energija za grejanje u aprilu)")
        Me.BtQh4.UseVisualStyleBackColor = False
        '
        'BtQh3
        '
        Me.BtQh3.BackColor = System.Drawing.Color.Red
        Me.BtQh3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh3.ForeColor = System.Drawing.Color.Black
        Me.BtQh3.Location = New System.Drawing.Point(262, 162)
        Me.BtQh3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh3.Name = "BtQh3"
        Me.BtQh3.Size = New System.Drawing.Size(70, 22)
        Me.BtQh3.TabIndex = 337
        Me.BtQh3.Text = "III:Qh.nd"
        Me.BtQh3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh3, "Qh.nd (potrebna energija za grejanje u martu)")
        Me.BtQh3.UseVisualStyleBackColor = False
        '
        'BtQh2
        '
        Me.BtQh2.BackColor = System.Drawing.Color.Red
        Me.BtQh2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh2.ForeColor = System.Drawing.Color.Black
        Me.BtQh2.Location = New System.Drawing.Point(262, 112)
        Me.BtQh2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh2.Name = "BtQh2"
        Me.BtQh2.Size = New System.Drawing.Size(70, 22)
        Me.BtQh2.TabIndex = 336
        Me.BtQh2.Text = "II:Qh.nd"
        Me.BtQh2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh2, "Qh.nd (potrebna energija za grejanje u februaru)")
        Me.BtQh2.UseVisualStyleBackColor = False
        '
        'BtQh1
        '
        Me.BtQh1.BackColor = System.Drawing.Color.Red
        Me.BtQh1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQh1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.BtQh1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQh1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQh1.ForeColor = System.Drawing.Color.Black
        Me.BtQh1.Location = New System.Drawing.Point(262, 62)
        Me.BtQh1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQh1.Name = "BtQh1"
        Me.BtQh1.Size = New System.Drawing.Size(70, 22)
        Me.BtQh1.TabIndex = 335
        Me.BtQh1.Text = "I:Qh.nd"
        Me.BtQh1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQh1, "Qh.nd (potrebna energija za grejanje u januaru)")
        Me.BtQh1.UseVisualStyleBackColor = False
        '
        'BtQel12
        '
        Me.BtQel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel12.ForeColor = System.Drawing.Color.Black
        Me.BtQel12.Location = New System.Drawing.Point(191, 612)
        Me.BtQel12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel12.Name = "BtQel12"
        Me.BtQel12.Size = New System.Drawing.Size(70, 22)
        Me.BtQel12.TabIndex = 334
        Me.BtQel12.Text = "XII:Qel"
        Me.BtQel12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel12, "Qel (dobici od električne opreme u decembru)")
        Me.BtQel12.UseVisualStyleBackColor = False
        '
        'BtQel11
        '
        Me.BtQel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel11.ForeColor = System.Drawing.Color.Black
        Me.BtQel11.Location = New System.Drawing.Point(191, 562)
        Me.BtQel11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel11.Name = "BtQel11"
        Me.BtQel11.Size = New System.Drawing.Size(70, 22)
        Me.BtQel11.TabIndex = 333
        Me.BtQel11.Text = "XI:Qel"
        Me.BtQel11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel11, "Qel (dobici od električne opreme u novembru)")
        Me.BtQel11.UseVisualStyleBackColor = False
        '
        'BtQel10
        '
        Me.BtQel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel10.ForeColor = System.Drawing.Color.Black
        Me.BtQel10.Location = New System.Drawing.Point(191, 512)
        Me.BtQel10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel10.Name = "BtQel10"
        Me.BtQel10.Size = New System.Drawing.Size(70, 22)
        Me.BtQel10.TabIndex = 332
        Me.BtQel10.Text = "X:Qel"
        Me.BtQel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel10, "Qel (dobici od električne opreme u oktobru)")
        Me.BtQel10.UseVisualStyleBackColor = False
        '
        'BtQel9
        '
        Me.BtQel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel9.ForeColor = System.Drawing.Color.Black
        Me.BtQel9.Location = New System.Drawing.Point(191, 462)
        Me.BtQel9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel9.Name = "BtQel9"
        Me.BtQel9.Size = New System.Drawing.Size(70, 22)
        Me.BtQel9.TabIndex = 331
        Me.BtQel9.Text = "IX:Qel"
        Me.BtQel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel9, "Qel (dobici od električne opreme u septembru)")
        Me.BtQel9.UseVisualStyleBackColor = False
        '
        'BtQel8
        '
        Me.BtQel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel8.ForeColor = System.Drawing.Color.Black
        Me.BtQel8.Location = New System.Drawing.Point(191, 412)
        Me.BtQel8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel8.Name = "BtQel8"
        Me.BtQel8.Size = New System.Drawing.Size(70, 22)
        Me.BtQel8.TabIndex = 330
        Me.BtQel8.Text = "VIII:Qel"
        Me.BtQel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel8, "Qel (dobici od električne opreme u avgustu)")
        Me.BtQel8.UseVisualStyleBackColor = False
        '
        'BtQel7
        '
        Me.BtQel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel7.ForeColor = System.Drawing.Color.Black
        Me.BtQel7.Location = New System.Drawing.Point(191, 362)
        Me.BtQel7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel7.Name = "BtQel7"
        Me.BtQel7.Size = New System.Drawing.Size(70, 22)
        Me.BtQel7.TabIndex = 329
        Me.BtQel7.Text = "VII:Qel"
        Me.BtQel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel7, "Qel (dobici od električne opreme u julu)")
        Me.BtQel7.UseVisualStyleBackColor = False
        '
        'BtQel6
        '
        Me.BtQel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel6.ForeColor = System.Drawing.Color.Black
        Me.BtQel6.Location = New System.Drawing.Point(191, 312)
        Me.BtQel6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel6.Name = "BtQel6"
        Me.BtQel6.Size = New System.Drawing.Size(70, 22)
        Me.BtQel6.TabIndex = 328
        Me.BtQel6.Text = "VI:Qel"
        Me.BtQel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel6, "Qel (dobici od električne opreme u junu)")
        Me.BtQel6.UseVisualStyleBackColor = False
        '
        'BtQel5
        '
        Me.BtQel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel5.ForeColor = System.Drawing.Color.Black
        Me.BtQel5.Location = New System.Drawing.Point(191, 262)
        Me.BtQel5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel5.Name = "BtQel5"
        Me.BtQel5.Size = New System.Drawing.Size(70, 22)
        Me.BtQel5.TabIndex = 327
        Me.BtQel5.Text = "V:Qel"
        Me.BtQel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel5, "Qel (dobici od električne opreme u maju)")
        Me.BtQel5.UseVisualStyleBackColor = False
        '
        'BtQel4
        '
        Me.BtQel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel4.ForeColor = System.Drawing.Color.Black
        Me.BtQel4.Location = New System.Drawing.Point(191, 212)
        Me.BtQel4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel4.Name = "BtQel4"
        Me.BtQel4.Size = New System.Drawing.Size(70, 22)
        Me.BtQel4.TabIndex = 326
        Me.BtQel4.Text = "IV:Qel"
        Me.BtQel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel4, "Qel (dobici od električne opreme u aprilu)")
        Me.BtQel4.UseVisualStyleBackColor = False
        '
        'BtQel3
        '
        Me.BtQel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel3.ForeColor = System.Drawing.Color.Black
        Me.BtQel3.Location = New System.Drawing.Point(191, 162)
        Me.BtQel3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel3.Name = "BtQel3"
        Me.BtQel3.Size = New System.Drawing.Size(70, 22)
        Me.BtQel3.TabIndex = 325
        Me.BtQel3.Text = "III:Qel"
        Me.BtQel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel3, "Qel (dobici od električne opreme u martu)")
        Me.BtQel3.UseVisualStyleBackColor = False
        '
        'BtQel2
        '
        Me.BtQel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel2.ForeColor = System.Drawing.Color.Black
        Me.BtQel2.Location = New System.Drawing.Point(191, 112)
        Me.BtQel2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel2.Name = "BtQel2"
        Me.BtQel2.Size = New System.Drawing.Size(70, 22)
        Me.BtQel2.TabIndex = 324
        Me.BtQel2.Text = "II:Qel"
        Me.BtQel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel2, "Qel (dobici od električne opreme u februaru)")
        Me.BtQel2.UseVisualStyleBackColor = False
        '
        'BtQel1
        '
        Me.BtQel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtQel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQel1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQel1.ForeColor = System.Drawing.Color.Black
        Me.BtQel1.Location = New System.Drawing.Point(191, 62)
        Me.BtQel1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQel1.Name = "BtQel1"
        Me.BtQel1.Size = New System.Drawing.Size(70, 22)
        Me.BtQel1.TabIndex = 323
        Me.BtQel1.Text = "I:Qel"
        Me.BtQel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQel1, "Qel (dobici od električne opreme u januaru)")
        Me.BtQel1.UseVisualStyleBackColor = False
        '
        'BtQlj12
        '
        Me.BtQlj12.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj12.ForeColor = System.Drawing.Color.Black
        Me.BtQlj12.Location = New System.Drawing.Point(118, 612)
        Me.BtQlj12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj12.Name = "BtQlj12"
        Me.BtQlj12.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj12.TabIndex = 322
        Me.BtQlj12.Text = "XII:Qp"
        Me.BtQlj12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj12, "Qp (dobici od ljudi u decembru)")
        Me.BtQlj12.UseVisualStyleBackColor = False
        '
        'BtQlj11
        '
        Me.BtQlj11.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj11.ForeColor = System.Drawing.Color.Black
        Me.BtQlj11.Location = New System.Drawing.Point(118, 562)
        Me.BtQlj11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj11.Name = "BtQlj11"
        Me.BtQlj11.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj11.TabIndex = 321
        Me.BtQlj11.Text = "XI:Qp"
        Me.BtQlj11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj11, "Qp (dobici od ljudi u novembru)")
        Me.BtQlj11.UseVisualStyleBackColor = False
        '
        'BtQlj10
        '
        Me.BtQlj10.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj10.ForeColor = System.Drawing.Color.Black
        Me.BtQlj10.Location = New System.Drawing.Point(118, 512)
        Me.BtQlj10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj10.Name = "BtQlj10"
        Me.BtQlj10.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj10.TabIndex = 320
        Me.BtQlj10.Text = "X:Qp"
        Me.BtQlj10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj10, "Qp (dobici od ljudi u oktobru)")
        Me.BtQlj10.UseVisualStyleBackColor = False
        '
        'BtQlj9
        '
        Me.BtQlj9.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj9.ForeColor = System.Drawing.Color.Black
        Me.BtQlj9.Location = New System.Drawing.Point(118, 462)
        Me.BtQlj9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj9.Name = "BtQlj9"
        Me.BtQlj9.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj9.TabIndex = 319
        Me.BtQlj9.Text = "IX:Qp"
        Me.BtQlj9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj9, "Qp (dobici od ljudi u septembru)")
        Me.BtQlj9.UseVisualStyleBackColor = False
        '
        'BtQlj8
        '
        Me.BtQlj8.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj8.ForeColor = System.Drawing.Color.Black
        Me.BtQlj8.Location = New System.Drawing.Point(118, 412)
        Me.BtQlj8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj8.Name = "BtQlj8"
        Me.BtQlj8.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj8.TabIndex = 318
        Me.BtQlj8.Text = "VIII:Qp"
        Me.BtQlj8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj8, "Qp (dobici od ljudi u avgustu)")
        Me.BtQlj8.UseVisualStyleBackColor = False
        '
        'BtQlj7
        '
        Me.BtQlj7.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj7.ForeColor = System.Drawing.Color.Black
        Me.BtQlj7.Location = New System.Drawing.Point(118, 362)
        Me.BtQlj7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj7.Name = "BtQlj7"
        Me.BtQlj7.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj7.TabIndex = 317
        Me.BtQlj7.Text = "VII:Qp"
        Me.BtQlj7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj7, "Qp (dobici od ljudi u julu)")
        Me.BtQlj7.UseVisualStyleBackColor = False
        '
        'BtQlj6
        '
        Me.BtQlj6.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj6.ForeColor = System.Drawing.Color.Black
        Me.BtQlj6.Location = New System.Drawing.Point(118, 312)
        Me.BtQlj6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj6.Name = "BtQlj6"
        Me.BtQlj6.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj6.TabIndex = 316
        Me.BtQlj6.Text = "VI:Qp"
        Me.BtQlj6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj6, "Qp (dobici od ljudi u junu)")
        Me.BtQlj6.UseVisualStyleBackColor = False
        '
        'BtQlj5
        '
        Me.BtQlj5.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj5.ForeColor = System.Drawing.Color.Black
        Me.BtQlj5.Location = New System.Drawing.Point(118, 262)
        Me.BtQlj5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj5.Name = "BtQlj5"
        Me.BtQlj5.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj5.TabIndex = 315
        Me.BtQlj5.Text = "V:Qp"
        Me.BtQlj5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj5, "Qp (dobici od ljudi u maju)")
        Me.BtQlj5.UseVisualStyleBackColor = False
        '
        'BtQlj4
        '
        Me.BtQlj4.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj4.ForeColor = System.Drawing.Color.Black
        Me.BtQlj4.Location = New System.Drawing.Point(118, 212)
        Me.BtQlj4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj4.Name = "BtQlj4"
        Me.BtQlj4.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj4.TabIndex = 314
        Me.BtQlj4.Text = "IV:Qp"
        Me.BtQlj4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj4, "Qp (dobici od ljudi u aprilu)")
        Me.BtQlj4.UseVisualStyleBackColor = False
        '
        'BtQlj3
        '
        Me.BtQlj3.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj3.ForeColor = System.Drawing.Color.Black
        Me.BtQlj3.Location = New System.Drawing.Point(118, 162)
        Me.BtQlj3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj3.Name = "BtQlj3"
        Me.BtQlj3.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj3.TabIndex = 313
        Me.BtQlj3.Text = "III:Qp"
        Me.BtQlj3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj3, "Qp (dobici od ljudi u martu)")
        Me.BtQlj3.UseVisualStyleBackColor = False
        '
        'BtQlj2
        '
        Me.BtQlj2.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj2.ForeColor = System.Drawing.Color.Black
        Me.BtQlj2.Location = New System.Drawing.Point(118, 112)
        Me.BtQlj2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj2.Name = "BtQlj2"
        Me.BtQlj2.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj2.TabIndex = 312
        Me.BtQlj2.Text = "II:Qp"
        Me.BtQlj2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj2, "Qp (dobici od ljudi u februaru)")
        Me.BtQlj2.UseVisualStyleBackColor = False
        '
        'BtQlj1
        '
        Me.BtQlj1.BackColor = System.Drawing.Color.LightSalmon
        Me.BtQlj1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQlj1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQlj1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQlj1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQlj1.ForeColor = System.Drawing.Color.Black
        Me.BtQlj1.Location = New System.Drawing.Point(118, 62)
        Me.BtQlj1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtQlj1.Name = "BtQlj1"
        Me.BtQlj1.Size = New System.Drawing.Size(70, 22)
        Me.BtQlj1.TabIndex = 311
        Me.BtQlj1.Text = "I:Qp"
        Me.BtQlj1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQlj1, "Qp (dobici od ljudi u januaru)")
        Me.BtQlj1.UseVisualStyleBackColor = False
        '
        'BtQsol12
        '
        Me.BtQsol12.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol12.ForeColor = System.Drawing.Color.Black
        Me.BtQsol12.Location = New System.Drawing.Point(45, 612)
        Me.BtQsol12.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol12.Name = "BtQsol12"
        Me.BtQsol12.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol12.TabIndex = 310
        Me.BtQsol12.Text = "XII:Qsol"
        Me.BtQsol12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol12, "Qsol (solarni dobici u decembru)")
        Me.BtQsol12.UseVisualStyleBackColor = False
        '
        'BtQsol11
        '
        Me.BtQsol11.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol11.ForeColor = System.Drawing.Color.Black
        Me.BtQsol11.Location = New System.Drawing.Point(45, 562)
        Me.BtQsol11.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol11.Name = "BtQsol11"
        Me.BtQsol11.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol11.TabIndex = 309
        Me.BtQsol11.Text = "XI:Qsol"
        Me.BtQsol11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol11, "Qsol (solarni dobici u novembru)")
        Me.BtQsol11.UseVisualStyleBackColor = False
        '
        'BtQsol10
        '
        Me.BtQsol10.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol10.ForeColor = System.Drawing.Color.Black
        Me.BtQsol10.Location = New System.Drawing.Point(45, 512)
        Me.BtQsol10.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol10.Name = "BtQsol10"
        Me.BtQsol10.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol10.TabIndex = 308
        Me.BtQsol10.Text = "X:Qsol"
        Me.BtQsol10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol10, "Qsol (solarni dobici u oktobru)")
        Me.BtQsol10.UseVisualStyleBackColor = False
        '
        'BtQsol9
        '
        Me.BtQsol9.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol9.ForeColor = System.Drawing.Color.Black
        Me.BtQsol9.Location = New System.Drawing.Point(45, 462)
        Me.BtQsol9.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol9.Name = "BtQsol9"
        Me.BtQsol9.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol9.TabIndex = 307
        Me.BtQsol9.Text = "IX:Qsol"
        Me.BtQsol9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol9, "Qsol (solarni dobici u septembru)")
        Me.BtQsol9.UseVisualStyleBackColor = False
        '
        'BtQsol8
        '
        Me.BtQsol8.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol8.ForeColor = System.Drawing.Color.Black
        Me.BtQsol8.Location = New System.Drawing.Point(45, 412)
        Me.BtQsol8.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol8.Name = "BtQsol8"
        Me.BtQsol8.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol8.TabIndex = 306
        Me.BtQsol8.Text = "VIII:Qsol"
        Me.BtQsol8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol8, "Qsol (solarni dobici u avgustu)")
        Me.BtQsol8.UseVisualStyleBackColor = False
        '
        'BtQsol7
        '
        Me.BtQsol7.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol7.ForeColor = System.Drawing.Color.Black
        Me.BtQsol7.Location = New System.Drawing.Point(45, 362)
        Me.BtQsol7.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol7.Name = "BtQsol7"
        Me.BtQsol7.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol7.TabIndex = 305
        Me.BtQsol7.Text = "VII:Qsol"
        Me.BtQsol7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol7, "Qsol (solarni dobici u julu)")
        Me.BtQsol7.UseVisualStyleBackColor = False
        '
        'BtQsol6
        '
        Me.BtQsol6.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol6.ForeColor = System.Drawing.Color.Black
        Me.BtQsol6.Location = New System.Drawing.Point(45, 312)
        Me.BtQsol6.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol6.Name = "BtQsol6"
        Me.BtQsol6.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol6.TabIndex = 304
        Me.BtQsol6.Text = "VI:Qsol"
        Me.BtQsol6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol6, "Qsol (solarni dobici u junu)")
        Me.BtQsol6.UseVisualStyleBackColor = False
        '
        'BtQsol5
        '
        Me.BtQsol5.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol5.ForeColor = System.Drawing.Color.Black
        Me.BtQsol5.Location = New System.Drawing.Point(45, 262)
        Me.BtQsol5.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol5.Name = "BtQsol5"
        Me.BtQsol5.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol5.TabIndex = 303
        Me.BtQsol5.Text = "V:Qsol"
        Me.BtQsol5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol5, "Qsol (solarni dobici u maju)")
        Me.BtQsol5.UseVisualStyleBackColor = False
        '
        'BtQsol4
        '
        Me.BtQsol4.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol4.ForeColor = System.Drawing.Color.Black
        Me.BtQsol4.Location = New System.Drawing.Point(45, 212)
        Me.BtQsol4.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol4.Name = "BtQsol4"
        Me.BtQsol4.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol4.TabIndex = 302
        Me.BtQsol4.Text = "IV:Qsol"
        Me.BtQsol4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol4, "Qsol (solarni dobici u aprilu)")
        Me.BtQsol4.UseVisualStyleBackColor = False
        '
        'BtQsol3
        '
        Me.BtQsol3.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol3.ForeColor = System.Drawing.Color.Black
        Me.BtQsol3.Location = New System.Drawing.Point(45, 162)
        Me.BtQsol3.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol3.Name = "BtQsol3"
        Me.BtQsol3.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol3.TabIndex = 301
        Me.BtQsol3.Text = "III:Qsol"
        Me.BtQsol3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.BtQsol3, "Qsol (solarni dobici u martu)")
        Me.BtQsol3.UseVisualStyleBackColor = False
        '
        'BtQsol2
        '
        Me.BtQsol2.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol2.ForeColor = System.Drawing.Color.Black
        Me.BtQsol2.Location = New System.Drawing.Point(45, 112)
        Me.BtQsol2.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol2.Name = "BtQsol2"
        Me.BtQsol2.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol2.TabIndex = 300
        Me.BtQsol2.Text = "II:Qsol"
        Me.BtQsol2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.BtQsol2, "Qsol (solarni dobici u fefruaru)")
        Me.BtQsol2.UseVisualStyleBackColor = False
        '
        'BtQsol1
        '
        Me.BtQsol1.BackColor = System.Drawing.Color.Yellow
        Me.BtQsol1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtQsol1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtQsol1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtQsol1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtQsol1.ForeColor = System.Drawing.Color.Black
        Me.BtQsol1.Location = New System.Drawing.Point(45, 62)
        Me.BtQsol1.Margin = New System.Windows.Forms.Padding(0)
        Me.BtQsol1.Name = "BtQsol1"
        Me.BtQsol1.Size = New System.Drawing.Size(70, 22)
        Me.BtQsol1.TabIndex = 299
        Me.BtQsol1.Text = "I:Qsol"
        Me.BtQsol1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.BtQsol1, "Qsol (solarni dobici u januaru)")
        Me.BtQsol1.UseVisualStyleBackColor = False
        '
        'BtMesec12
        '
        Me.BtMesec12.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec12.ForeColor = System.Drawing.Color.Black
        Me.BtMesec12.Location = New System.Drawing.Point(7, 588)
        Me.BtMesec12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec12.Name = "BtMesec12"
        Me.BtMesec12.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec12.TabIndex = 298
        Me.BtMesec12.Text = "XII"
        Me.ToolTip1.SetToolTip(Me.BtMesec12, "Decembar")
        Me.BtMesec12.UseVisualStyleBackColor = False
        '
        'BtMesec11
        '
        Me.BtMesec11.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec11.ForeColor = System.Drawing.Color.Black
        Me.BtMesec11.Location = New System.Drawing.Point(7, 538)
        Me.BtMesec11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec11.Name = "BtMesec11"
        Me.BtMesec11.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec11.TabIndex = 297
        Me.BtMesec11.Text = "XI"
        Me.ToolTip1.SetToolTip(Me.BtMesec11, "Novembar")
        Me.BtMesec11.UseVisualStyleBackColor = False
        '
        'BtMesec10
        '
        Me.BtMesec10.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec10.ForeColor = System.Drawing.Color.Black
        Me.BtMesec10.Location = New System.Drawing.Point(7, 488)
        Me.BtMesec10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec10.Name = "BtMesec10"
        Me.BtMesec10.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec10.TabIndex = 296
        Me.BtMesec10.Text = "X"
        Me.ToolTip1.SetToolTip(Me.BtMesec10, "Oktobar")
        Me.BtMesec10.UseVisualStyleBackColor = False
        '
        'BtMesec9
        '
        Me.BtMesec9.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec9.ForeColor = System.Drawing.Color.Black
        Me.BtMesec9.Location = New System.Drawing.Point(7, 438)
        Me.BtMesec9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec9.Name = "BtMesec9"
        Me.BtMesec9.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec9.TabIndex = 295
        Me.BtMesec9.Text = "IX"
        Me.ToolTip1.SetToolTip(Me.BtMesec9, "Septembar")
        Me.BtMesec9.UseVisualStyleBackColor = False
        '
        'BtMesec8
        '
        Me.BtMesec8.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec8.ForeColor = System.Drawing.Color.Black
        Me.BtMesec8.Location = New System.Drawing.Point(7, 388)
        Me.BtMesec8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec8.Name = "BtMesec8"
        Me.BtMesec8.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec8.TabIndex = 294
        Me.BtMesec8.Text = "VIII"
        Me.ToolTip1.SetToolTip(Me.BtMesec8, "Avgust")
        Me.BtMesec8.UseVisualStyleBackColor = False
        '
        'BtMesec7
        '
        Me.BtMesec7.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec7.ForeColor = System.Drawing.Color.Black
        Me.BtMesec7.Location = New System.Drawing.Point(7, 338)
        Me.BtMesec7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec7.Name = "BtMesec7"
        Me.BtMesec7.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec7.TabIndex = 293
        Me.BtMesec7.Text = "VII"
        Me.ToolTip1.SetToolTip(Me.BtMesec7, "Jul")
        Me.BtMesec7.UseVisualStyleBackColor = False
        '
        'BtMesec6
        '
        Me.BtMesec6.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec6.ForeColor = System.Drawing.Color.Black
        Me.BtMesec6.Location = New System.Drawing.Point(7, 288)
        Me.BtMesec6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec6.Name = "BtMesec6"
        Me.BtMesec6.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec6.TabIndex = 292
        Me.BtMesec6.Text = "VI"
        Me.ToolTip1.SetToolTip(Me.BtMesec6, "Jun")
        Me.BtMesec6.UseVisualStyleBackColor = False
        '
        'BtMesec5
        '
        Me.BtMesec5.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec5.ForeColor = System.Drawing.Color.Black
        Me.BtMesec5.Location = New System.Drawing.Point(7, 238)
        Me.BtMesec5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec5.Name = "BtMesec5"
        Me.BtMesec5.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec5.TabIndex = 291
        Me.BtMesec5.Text = "V"
        Me.ToolTip1.SetToolTip(Me.BtMesec5, "Maj")
        Me.BtMesec5.UseVisualStyleBackColor = False
        '
        'BtMesec4
        '
        Me.BtMesec4.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec4.ForeColor = System.Drawing.Color.Black
        Me.BtMesec4.Location = New System.Drawing.Point(7, 188)
        Me.BtMesec4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec4.Name = "BtMesec4"
        Me.BtMesec4.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec4.TabIndex = 290
        Me.BtMesec4.Text = "IV"
        Me.ToolTip1.SetToolTip(Me.BtMesec4, "April")
        Me.BtMesec4.UseVisualStyleBackColor = False
        '
        'BtMesec3
        '
        Me.BtMesec3.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec3.ForeColor = System.Drawing.Color.Black
        Me.BtMesec3.Location = New System.Drawing.Point(7, 138)
        Me.BtMesec3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec3.Name = "BtMesec3"
        Me.BtMesec3.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec3.TabIndex = 289
        Me.BtMesec3.Text = "III"
        Me.ToolTip1.SetToolTip(Me.BtMesec3, "Mart")
        Me.BtMesec3.UseVisualStyleBackColor = False
        '
        'BtMesec2
        '
        Me.BtMesec2.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec2.ForeColor = System.Drawing.Color.Black
        Me.BtMesec2.Location = New System.Drawing.Point(7, 88)
        Me.BtMesec2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec2.Name = "BtMesec2"
        Me.BtMesec2.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec2.TabIndex = 288
        Me.BtMesec2.Text = "II"
        Me.ToolTip1.SetToolTip(Me.BtMesec2, "Februar")
        Me.BtMesec2.UseVisualStyleBackColor = False
        '
        'BtMesec1
        '
        Me.BtMesec1.BackColor = System.Drawing.Color.LightGray
        Me.BtMesec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtMesec1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BtMesec1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtMesec1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMesec1.ForeColor = System.Drawing.Color.Black
        Me.BtMesec1.Location = New System.Drawing.Point(7, 38)
        Me.BtMesec1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtMesec1.Name = "BtMesec1"
        Me.BtMesec1.Size = New System.Drawing.Size(34, 48)
        Me.BtMesec1.TabIndex = 287
        Me.BtMesec1.Text = "I"
        Me.ToolTip1.SetToolTip(Me.BtMesec1, "Januar")
        Me.BtMesec1.UseVisualStyleBackColor = False
        '
        'ButtonQh
        '
        Me.ButtonQh.BackColor = System.Drawing.Color.Red
        Me.ButtonQh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.ButtonQh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQh.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQh.ForeColor = System.Drawing.Color.Black
        Me.ButtonQh.Location = New System.Drawing.Point(389, 0)
        Me.ButtonQh.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonQh.Name = "ButtonQh"
        Me.ButtonQh.Size = New System.Drawing.Size(44, 24)
        Me.ButtonQh.TabIndex = 286
        Me.ButtonQh.Text = "Qh.nd"
        Me.ButtonQh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonQh, "Qh.nd (potrebna energija za grejanje)")
        Me.ButtonQh.UseVisualStyleBackColor = False
        '
        'ButtonQel
        '
        Me.ButtonQel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonQel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkKhaki
        Me.ButtonQel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQel.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQel.ForeColor = System.Drawing.Color.Black
        Me.ButtonQel.Location = New System.Drawing.Point(341, 0)
        Me.ButtonQel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonQel.Name = "ButtonQel"
        Me.ButtonQel.Size = New System.Drawing.Size(44, 24)
        Me.ButtonQel.TabIndex = 285
        Me.ButtonQel.Text = "Qel"
        Me.ButtonQel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonQel, "Qel (dobici od električne opreme)")
        Me.ButtonQel.UseVisualStyleBackColor = False
        '
        'ButtonQLj
        '
        Me.ButtonQLj.BackColor = System.Drawing.Color.LightSalmon
        Me.ButtonQLj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQLj.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Chocolate
        Me.ButtonQLj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQLj.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQLj.ForeColor = System.Drawing.Color.Black
        Me.ButtonQLj.Location = New System.Drawing.Point(293, 0)
        Me.ButtonQLj.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonQLj.Name = "ButtonQLj"
        Me.ButtonQLj.Size = New System.Drawing.Size(44, 24)
        Me.ButtonQLj.TabIndex = 284
        Me.ButtonQLj.Text = "Qp"
        Me.ButtonQLj.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonQLj, "Qp (dobici od ljudi)")
        Me.ButtonQLj.UseVisualStyleBackColor = False
        '
        'ButtonQsol
        '
        Me.ButtonQsol.BackColor = System.Drawing.Color.Yellow
        Me.ButtonQsol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQsol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.ButtonQsol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQsol.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQsol.ForeColor = System.Drawing.Color.Black
        Me.ButtonQsol.Location = New System.Drawing.Point(245, 0)
        Me.ButtonQsol.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonQsol.Name = "ButtonQsol"
        Me.ButtonQsol.Size = New System.Drawing.Size(44, 24)
        Me.ButtonQsol.TabIndex = 283
        Me.ButtonQsol.Text = "Qsol"
        Me.ButtonQsol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonQsol, "Qsol (solarni dobici)")
        Me.ButtonQsol.UseVisualStyleBackColor = False
        '
        'ButtonQtv
        '
        Me.ButtonQtv.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonQtv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQtv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonQtv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQtv.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQtv.ForeColor = System.Drawing.Color.Black
        Me.ButtonQtv.Location = New System.Drawing.Point(197, 0)
        Me.ButtonQtv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonQtv.Name = "ButtonQtv"
        Me.ButtonQtv.Size = New System.Drawing.Size(44, 24)
        Me.ButtonQtv.TabIndex = 282
        Me.ButtonQtv.Text = "Qt+Qv"
        Me.ButtonQtv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonQtv, "Qt + Qv (transmisioni i ventilacioni gubici)")
        Me.ButtonQtv.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(1, 35)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(464, 616)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 132
        Me.PictureBox3.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQc)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiOsvetljenjePrim)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiPovratnaEnergija)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQvePrim)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiPomocnaEnergija)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiOsvetljenje)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQve)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQwPrim)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQw)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQhPrim)
        Me.TabPage5.Controls.Add(Me.ButtonSistemiQh)
        Me.TabPage5.Controls.Add(Me.PictureBoxSistemi)
        Me.TabPage5.Location = New System.Drawing.Point(4, 35)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(507, 545)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Sistemi"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ButtonSistemiQc
        '
        Me.ButtonSistemiQc.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonSistemiQc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiQc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQc.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQc.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQc.Location = New System.Drawing.Point(25, 89)
        Me.ButtonSistemiQc.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiQc.Name = "ButtonSistemiQc"
        Me.ButtonSistemiQc.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQc.TabIndex = 358
        Me.ButtonSistemiQc.Text = "Qc"
        Me.ButtonSistemiQc.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQc, "Qc   (финална енергија за хлађење)")
        Me.ButtonSistemiQc.UseVisualStyleBackColor = False
        '
        'ButtonSistemiOsvetljenjePrim
        '
        Me.ButtonSistemiOsvetljenjePrim.BackColor = System.Drawing.Color.Red
        Me.ButtonSistemiOsvetljenjePrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiOsvetljenjePrim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.ButtonSistemiOsvetljenjePrim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiOsvetljenjePrim.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiOsvetljenjePrim.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiOsvetljenjePrim.Location = New System.Drawing.Point(25, 342)
        Me.ButtonSistemiOsvetljenjePrim.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSistemiOsvetljenjePrim.Name = "ButtonSistemiOsvetljenjePrim"
        Me.ButtonSistemiOsvetljenjePrim.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiOsvetljenjePrim.TabIndex = 357
        Me.ButtonSistemiOsvetljenjePrim.Text = "Wl.prim"
        Me.ButtonSistemiOsvetljenjePrim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiOsvetljenjePrim, "Wl.prim  (примарна енергија за осветњење)")
        Me.ButtonSistemiOsvetljenjePrim.UseVisualStyleBackColor = False
        '
        'ButtonSistemiPovratnaEnergija
        '
        Me.ButtonSistemiPovratnaEnergija.BackColor = System.Drawing.Color.Lime
        Me.ButtonSistemiPovratnaEnergija.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiPovratnaEnergija.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiPovratnaEnergija.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiPovratnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiPovratnaEnergija.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiPovratnaEnergija.Location = New System.Drawing.Point(25, 376)
        Me.ButtonSistemiPovratnaEnergija.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiPovratnaEnergija.Name = "ButtonSistemiPovratnaEnergija"
        Me.ButtonSistemiPovratnaEnergija.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiPovratnaEnergija.TabIndex = 356
        Me.ButtonSistemiPovratnaEnergija.Text = "Q.rvd"
        Me.ButtonSistemiPovratnaEnergija.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiPovratnaEnergija, "Q.rvd  (финална повратна енергија)")
        Me.ButtonSistemiPovratnaEnergija.UseVisualStyleBackColor = False
        '
        'ButtonSistemiQvePrim
        '
        Me.ButtonSistemiQvePrim.BackColor = System.Drawing.Color.Red
        Me.ButtonSistemiQvePrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQvePrim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.ButtonSistemiQvePrim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQvePrim.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQvePrim.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQvePrim.Location = New System.Drawing.Point(25, 162)
        Me.ButtonSistemiQvePrim.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSistemiQvePrim.Name = "ButtonSistemiQvePrim"
        Me.ButtonSistemiQvePrim.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQvePrim.TabIndex = 355
        Me.ButtonSistemiQvePrim.Text = "Qve.prim"
        Me.ButtonSistemiQvePrim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQvePrim, "Qve.prim  (примарна енергија за механичку вентилацију)")
        Me.ButtonSistemiQvePrim.UseVisualStyleBackColor = False
        '
        'ButtonSistemiPomocnaEnergija
        '
        Me.ButtonSistemiPomocnaEnergija.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonSistemiPomocnaEnergija.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiPomocnaEnergija.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiPomocnaEnergija.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiPomocnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiPomocnaEnergija.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiPomocnaEnergija.Location = New System.Drawing.Point(25, 277)
        Me.ButtonSistemiPomocnaEnergija.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiPomocnaEnergija.Name = "ButtonSistemiPomocnaEnergija"
        Me.ButtonSistemiPomocnaEnergija.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiPomocnaEnergija.TabIndex = 354
        Me.ButtonSistemiPomocnaEnergija.Text = "W.a"
        Me.ButtonSistemiPomocnaEnergija.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiPomocnaEnergija, "W.a")
        Me.ButtonSistemiPomocnaEnergija.UseVisualStyleBackColor = False
        '
        'ButtonSistemiOsvetljenje
        '
        Me.ButtonSistemiOsvetljenje.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonSistemiOsvetljenje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiOsvetljenje.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiOsvetljenje.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiOsvetljenje.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiOsvetljenje.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiOsvetljenje.Location = New System.Drawing.Point(25, 321)
        Me.ButtonSistemiOsvetljenje.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiOsvetljenje.Name = "ButtonSistemiOsvetljenje"
        Me.ButtonSistemiOsvetljenje.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiOsvetljenje.TabIndex = 353
        Me.ButtonSistemiOsvetljenje.Text = "W.L"
        Me.ButtonSistemiOsvetljenje.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiOsvetljenje, "W.L  (финална енергија за осветљење)")
        Me.ButtonSistemiOsvetljenje.UseVisualStyleBackColor = False
        '
        'ButtonSistemiQve
        '
        Me.ButtonSistemiQve.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonSistemiQve.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQve.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiQve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQve.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQve.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQve.Location = New System.Drawing.Point(25, 137)
        Me.ButtonSistemiQve.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiQve.Name = "ButtonSistemiQve"
        Me.ButtonSistemiQve.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQve.TabIndex = 352
        Me.ButtonSistemiQve.Text = "Qve"
        Me.ButtonSistemiQve.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQve, "Qve  (финална енергија за механичку вентилацију)")
        Me.ButtonSistemiQve.UseVisualStyleBackColor = False
        '
        'ButtonSistemiQwPrim
        '
        Me.ButtonSistemiQwPrim.BackColor = System.Drawing.Color.Red
        Me.ButtonSistemiQwPrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQwPrim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.ButtonSistemiQwPrim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQwPrim.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQwPrim.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQwPrim.Location = New System.Drawing.Point(25, 225)
        Me.ButtonSistemiQwPrim.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSistemiQwPrim.Name = "ButtonSistemiQwPrim"
        Me.ButtonSistemiQwPrim.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQwPrim.TabIndex = 351
        Me.ButtonSistemiQwPrim.Text = "Qw.prim"
        Me.ButtonSistemiQwPrim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQwPrim, "Qw.prim  (примарна енергија за топлу воду)")
        Me.ButtonSistemiQwPrim.UseVisualStyleBackColor = False
        '
        'ButtonSistemiQw
        '
        Me.ButtonSistemiQw.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonSistemiQw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQw.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiQw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQw.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQw.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQw.Location = New System.Drawing.Point(25, 200)
        Me.ButtonSistemiQw.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiQw.Name = "ButtonSistemiQw"
        Me.ButtonSistemiQw.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQw.TabIndex = 350
        Me.ButtonSistemiQw.Text = "Qw"
        Me.ButtonSistemiQw.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQw, "Qw  (финална енергија за топлу воду)")
        Me.ButtonSistemiQw.UseVisualStyleBackColor = False
        '
        'ButtonSistemiQhPrim
        '
        Me.ButtonSistemiQhPrim.BackColor = System.Drawing.Color.Red
        Me.ButtonSistemiQhPrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQhPrim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.ButtonSistemiQhPrim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQhPrim.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQhPrim.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQhPrim.Location = New System.Drawing.Point(25, 54)
        Me.ButtonSistemiQhPrim.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSistemiQhPrim.Name = "ButtonSistemiQhPrim"
        Me.ButtonSistemiQhPrim.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQhPrim.TabIndex = 349
        Me.ButtonSistemiQhPrim.Text = "Qh.prim"
        Me.ButtonSistemiQhPrim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQhPrim, "Qh.prim  (примарна енергија за грејање)")
        Me.ButtonSistemiQhPrim.UseVisualStyleBackColor = False
        '
        'ButtonSistemiQh
        '
        Me.ButtonSistemiQh.BackColor = System.Drawing.Color.SkyBlue
        Me.ButtonSistemiQh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemiQh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ButtonSistemiQh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemiQh.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSistemiQh.ForeColor = System.Drawing.Color.Black
        Me.ButtonSistemiQh.Location = New System.Drawing.Point(25, 29)
        Me.ButtonSistemiQh.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonSistemiQh.Name = "ButtonSistemiQh"
        Me.ButtonSistemiQh.Size = New System.Drawing.Size(70, 22)
        Me.ButtonSistemiQh.TabIndex = 348
        Me.ButtonSistemiQh.Text = "Qh"
        Me.ButtonSistemiQh.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.ButtonSistemiQh, "Qh   (финална енергија за грејање)")
        Me.ButtonSistemiQh.UseVisualStyleBackColor = False
        '
        'PictureBoxSistemi
        '
        Me.PictureBoxSistemi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxSistemi.Location = New System.Drawing.Point(8, 12)
        Me.PictureBoxSistemi.Name = "PictureBoxSistemi"
        Me.PictureBoxSistemi.Size = New System.Drawing.Size(0, 545)
        Me.PictureBoxSistemi.TabIndex = 0
        Me.PictureBoxSistemi.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Stop.ICO")
        '
        'ToolTip1
        '
        '
        'ButtonMaxHeight
        '
        Me.ButtonMaxHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMaxHeight.BackColor = System.Drawing.Color.White
        Me.ButtonMaxHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMaxHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMaxHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMaxHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMaxHeight.Location = New System.Drawing.Point(429, 0)
        Me.ButtonMaxHeight.Name = "ButtonMaxHeight"
        Me.ButtonMaxHeight.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMaxHeight.TabIndex = 14
        Me.ButtonMaxHeight.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonMaxHeight, "Maximum height")
        Me.ButtonMaxHeight.UseVisualStyleBackColor = False
        Me.ButtonMaxHeight.Visible = False
        '
        'ButtonHelp
        '
        Me.ButtonHelp.BackColor = System.Drawing.Color.White
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHelp.ForeColor = System.Drawing.Color.Blue
        Me.ButtonHelp.Location = New System.Drawing.Point(0, 0)
        Me.ButtonHelp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(20, 20)
        Me.ButtonHelp.TabIndex = 220
        Me.ButtonHelp.Text = "?"
        Me.ToolTip1.SetToolTip(Me.ButtonHelp, "Help")
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'ButtonNormalHeight
        '
        Me.ButtonNormalHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormalHeight.BackColor = System.Drawing.Color.White
        Me.ButtonNormalHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormalHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormalHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormalHeight.Location = New System.Drawing.Point(410, 0)
        Me.ButtonNormalHeight.Name = "ButtonNormalHeight"
        Me.ButtonNormalHeight.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormalHeight.TabIndex = 15
        Me.ButtonNormalHeight.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonNormalHeight, "Normal height")
        Me.ButtonNormalHeight.UseVisualStyleBackColor = False
        Me.ButtonNormalHeight.Visible = False
        '
        'ButtonNormal
        '
        Me.ButtonNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormal.BackColor = System.Drawing.Color.White
        Me.ButtonNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormal.Location = New System.Drawing.Point(466, 0)
        Me.ButtonNormal.Name = "ButtonNormal"
        Me.ButtonNormal.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormal.TabIndex = 11
        Me.ButtonNormal.Text = "-"
        Me.ToolTip1.SetToolTip(Me.ButtonNormal, "Normal size")
        Me.ButtonNormal.UseVisualStyleBackColor = False
        '
        'ButtonMax
        '
        Me.ButtonMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMax.BackColor = System.Drawing.Color.White
        Me.ButtonMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMax.Location = New System.Drawing.Point(485, 0)
        Me.ButtonMax.Name = "ButtonMax"
        Me.ButtonMax.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMax.TabIndex = 10
        Me.ButtonMax.Text = "+"
        Me.ToolTip1.SetToolTip(Me.ButtonMax, "Maximum size")
        Me.ButtonMax.UseVisualStyleBackColor = False
        '
        'PanelControls
        '
        Me.PanelControls.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelControls.Controls.Add(Me.ButtonHelp)
        Me.PanelControls.Controls.Add(Me.ButtonNormalHeight)
        Me.PanelControls.Controls.Add(Me.ButtonMaxHeight)
        Me.PanelControls.Controls.Add(Me.ButtonNormal)
        Me.PanelControls.Controls.Add(Me.LabelHead)
        Me.PanelControls.Controls.Add(Me.ButtonMax)
        Me.PanelControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControls.Location = New System.Drawing.Point(0, 0)
        Me.PanelControls.Name = "PanelControls"
        Me.PanelControls.Size = New System.Drawing.Size(515, 20)
        Me.PanelControls.TabIndex = 193
        '
        'LabelHead
        '
        Me.LabelHead.AutoSize = True
        Me.LabelHead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelHead.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LabelHead.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelHead.Location = New System.Drawing.Point(6, 1)
        Me.LabelHead.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHead.Name = "LabelHead"
        Me.LabelHead.Size = New System.Drawing.Size(109, 15)
        Me.LabelHead.TabIndex = 9
        Me.LabelHead.Text = "                                  "
        '
        'FormE2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(515, 604)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelControls)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormE2"
        Me.Text = "Grafikon"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGeometrija.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.PictureBoxSistemi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControls.ResumeLayout(False)
        Me.PanelControls.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
