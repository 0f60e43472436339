<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormM1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelMaterijaliHead = New System.Windows.Forms.Panel()
        Me.PanelMaterijaliControls1 = New System.Windows.Forms.Panel()
        Me.PanelMaterijaliSpiskovi = New System.Windows.Forms.Panel()
        Me.LabelBiblioteka = New System.Windows.Forms.Label()
        Me.ComboBoxBiblioteka = New System.Windows.Forms.ComboBox()
        Me.ButtonExpand = New System.Windows.Forms.Button()
        Me.ButtonColapse = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.PictureBoxLogo2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLogo3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLogo4 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxAutoFind = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PropertyGridMat = New System.Windows.Forms.PropertyGrid()
        Me.LabelTag = New System.Windows.Forms.Label()
        Me.TextBoxMatID = New System.Windows.Forms.TextBox()
        Me.TextBoxMatDeb = New System.Windows.Forms.TextBox()
        Me.TextBoxMatCol1 = New System.Windows.Forms.TextBox()
        Me.LabelColor = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ComboBoxCol1ID = New System.Windows.Forms.ComboBox()
        Me.LabelColor1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelMaterijal = New System.Windows.Forms.Label()
        Me.ComboBoxMat = New System.Windows.Forms.ComboBox()
        Me.LabelSlojBr = New System.Windows.Forms.Label()
        Me.ComboBoxSloj = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxDefaultDebljina = New System.Windows.Forms.TextBox()
        Me.ButtonTransfer = New System.Windows.Forms.Button()
        Me.TextBoxKorekcija = New System.Windows.Forms.TextBox()
        Me.ButtonKorekcije = New System.Windows.Forms.Button()
        Me.ButtonCancle = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TreeView0 = New System.Windows.Forms.TreeView()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.TreeView3 = New System.Windows.Forms.TreeView()
        Me.TreeView4 = New System.Windows.Forms.TreeView()
        Me.TreeView5 = New System.Windows.Forms.TreeView()
        Me.TreeView6 = New System.Windows.Forms.TreeView()
        Me.TreeView7 = New System.Windows.Forms.TreeView()
        Me.TreeView8 = New System.Windows.Forms.TreeView()
        Me.TreeView9 = New System.Windows.Forms.TreeView()
        Me.TreeView10 = New System.Windows.Forms.TreeView()
        Me.TreeView11 = New System.Windows.Forms.TreeView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelMaterijaliHead.SuspendLayout()
        Me.PanelMaterijaliControls1.SuspendLayout()
        Me.PanelMaterijaliSpiskovi.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBoxLogo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelMaterijaliHead
        '
        Me.PanelMaterijaliHead.Controls.Add(Me.LabelBiblioteka)
        Me.PanelMaterijaliHead.Controls.Add(Me.ComboBoxBiblioteka)
        Me.PanelMaterijaliHead.Controls.Add(Me.ButtonExpand)
        Me.PanelMaterijaliHead.Controls.Add(Me.ButtonColapse)
        Me.PanelMaterijaliHead.Controls.Add(Me.ButtonHelp)
        Me.PanelMaterijaliHead.Controls.Add(Me.PictureBoxLogo2)
        Me.PanelMaterijaliHead.Controls.Add(Me.PictureBoxLogo3)
        Me.PanelMaterijaliHead.Controls.Add(Me.PictureBoxLogo4)
        Me.PanelMaterijaliHead.Controls.Add(Me.LinkLabel1)
        Me.PanelMaterijaliHead.Controls.Add(Me.CheckBoxAutoFind)
        Me.PanelMaterijaliHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelMaterijaliHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelMaterijaliHead.Name = "PanelMaterijaliHead"
        Me.PanelMaterijaliHead.Size = New System.Drawing.Size(430, 76)
        Me.PanelMaterijaliHead.TabIndex = 0
        '
        'LabelBiblioteka
        '
        Me.LabelBiblioteka.AutoSize = True
        Me.LabelBiblioteka.Location = New System.Drawing.Point(5, 5)
        Me.LabelBiblioteka.Name = "LabelBiblioteka"
        Me.LabelBiblioteka.Size = New System.Drawing.Size(57, 13)
        Me.LabelBiblioteka.TabIndex = 0
        Me.LabelBiblioteka.Text = "Biblioteka"
        '
        'ComboBoxBiblioteka
        '
        Me.ComboBoxBiblioteka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBiblioteka.FormattingEnabled = True
        Me.ComboBoxBiblioteka.Location = New System.Drawing.Point(5, 22)
        Me.ComboBoxBiblioteka.Name = "ComboBoxBiblioteka"
        Me.ComboBoxBiblioteka.Size = New System.Drawing.Size(280, 21)
        Me.ComboBoxBiblioteka.TabIndex = 1
        '
        'ButtonExpand
        '
        Me.ButtonExpand.Location = New System.Drawing.Point(290, 21)
        Me.ButtonExpand.Name = "ButtonExpand"
        Me.ButtonExpand.Size = New System.Drawing.Size(26, 23)
        Me.ButtonExpand.TabIndex = 2
        Me.ButtonExpand.Text = "+"
        Me.ButtonExpand.UseVisualStyleBackColor = True
        '
        'ButtonColapse
        '
        Me.ButtonColapse.Location = New System.Drawing.Point(318, 21)
        Me.ButtonColapse.Name = "ButtonColapse"
        Me.ButtonColapse.Size = New System.Drawing.Size(26, 23)
        Me.ButtonColapse.TabIndex = 3
        Me.ButtonColapse.Text = "-"
        Me.ButtonColapse.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(346, 21)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(26, 23)
        Me.ButtonHelp.TabIndex = 4
        Me.ButtonHelp.Text = "?"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'PictureBoxLogo2
        '
        Me.PictureBoxLogo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxLogo2.Image = My.Resources.Resources.ObvivelInsulation_logo
        Me.PictureBoxLogo2.Location = New System.Drawing.Point(376, 2)
        Me.PictureBoxLogo2.Name = "PictureBoxLogo2"
        Me.PictureBoxLogo2.Size = New System.Drawing.Size(50, 22)
        Me.PictureBoxLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLogo2.TabIndex = 5
        Me.PictureBoxLogo2.TabStop = False
        '
        'PictureBoxLogo3
        '
        Me.PictureBoxLogo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxLogo3.Image = My.Resources.Resources.Obvivel_logo
        Me.PictureBoxLogo3.Location = New System.Drawing.Point(376, 26)
        Me.PictureBoxLogo3.Name = "PictureBoxLogo3"
        Me.PictureBoxLogo3.Size = New System.Drawing.Size(50, 22)
        Me.PictureBoxLogo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLogo3.TabIndex = 6
        Me.PictureBoxLogo3.TabStop = False
        '
        'PictureBoxLogo4
        '
        Me.PictureBoxLogo4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxLogo4.Image = My.Resources.Resources.AMF_logo
        Me.PictureBoxLogo4.Location = New System.Drawing.Point(376, 50)
        Me.PictureBoxLogo4.Name = "PictureBoxLogo4"
        Me.PictureBoxLogo4.Size = New System.Drawing.Size(50, 22)
        Me.PictureBoxLogo4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLogo4.TabIndex = 7
        Me.PictureBoxLogo4.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(5, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(0, 13)
        Me.LinkLabel1.TabIndex = 8
        '
        'CheckBoxAutoFind
        '
        Me.CheckBoxAutoFind.AutoSize = True
        Me.CheckBoxAutoFind.Location = New System.Drawing.Point(290, 51)
        Me.CheckBoxAutoFind.Name = "CheckBoxAutoFind"
        Me.CheckBoxAutoFind.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxAutoFind.TabIndex = 9
        Me.CheckBoxAutoFind.Text = "Auto"
        Me.CheckBoxAutoFind.UseVisualStyleBackColor = True
        '
        'PanelMaterijaliControls1
        '
        Me.PanelMaterijaliControls1.Controls.Add(Me.GroupBox1)
        Me.PanelMaterijaliControls1.Controls.Add(Me.GroupBox3)
        Me.PanelMaterijaliControls1.Controls.Add(Me.GroupBox2)
        Me.PanelMaterijaliControls1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMaterijaliControls1.Location = New System.Drawing.Point(0, 390)
        Me.PanelMaterijaliControls1.Name = "PanelMaterijaliControls1"
        Me.PanelMaterijaliControls1.Size = New System.Drawing.Size(430, 330)
        Me.PanelMaterijaliControls1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PropertyGridMat)
        Me.GroupBox1.Controls.Add(Me.LabelTag)
        Me.GroupBox1.Controls.Add(Me.TextBoxMatID)
        Me.GroupBox1.Controls.Add(Me.TextBoxMatDeb)
        Me.GroupBox1.Controls.Add(Me.TextBoxMatCol1)
        Me.GroupBox1.Controls.Add(Me.LabelColor)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCol1ID)
        Me.GroupBox1.Controls.Add(Me.LabelColor1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 185)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Odabrani materijal"
        '
        'PropertyGridMat
        '
        Me.PropertyGridMat.HelpVisible = False
        Me.PropertyGridMat.Location = New System.Drawing.Point(5, 18)
        Me.PropertyGridMat.Name = "PropertyGridMat"
        Me.PropertyGridMat.Size = New System.Drawing.Size(280, 160)
        Me.PropertyGridMat.TabIndex = 0
        Me.PropertyGridMat.ToolbarVisible = False
        '
        'LabelTag
        '
        Me.LabelTag.AutoSize = True
        Me.LabelTag.Location = New System.Drawing.Point(290, 18)
        Me.LabelTag.Name = "LabelTag"
        Me.LabelTag.Size = New System.Drawing.Size(0, 13)
        Me.LabelTag.TabIndex = 1
        '
        'TextBoxMatID
        '
        Me.TextBoxMatID.Location = New System.Drawing.Point(290, 36)
        Me.TextBoxMatID.Name = "TextBoxMatID"
        Me.TextBoxMatID.ReadOnly = True
        Me.TextBoxMatID.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMatID.TabIndex = 2
        '
        'TextBoxMatDeb
        '
        Me.TextBoxMatDeb.Location = New System.Drawing.Point(355, 36)
        Me.TextBoxMatDeb.Name = "TextBoxMatDeb"
        Me.TextBoxMatDeb.ReadOnly = True
        Me.TextBoxMatDeb.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMatDeb.TabIndex = 3
        '
        'TextBoxMatCol1
        '
        Me.TextBoxMatCol1.Location = New System.Drawing.Point(290, 61)
        Me.TextBoxMatCol1.Name = "TextBoxMatCol1"
        Me.TextBoxMatCol1.ReadOnly = True
        Me.TextBoxMatCol1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxMatCol1.TabIndex = 4
        '
        'LabelColor
        '
        Me.LabelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor.Location = New System.Drawing.Point(335, 61)
        Me.LabelColor.Name = "LabelColor"
        Me.LabelColor.Size = New System.Drawing.Size(20, 20)
        Me.LabelColor.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(290, 86)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(345, 86)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(345, 110)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "A"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(381, 110)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "B"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBoxCol1ID
        '
        Me.ComboBoxCol1ID.FormattingEnabled = True
        Me.ComboBoxCol1ID.Location = New System.Drawing.Point(290, 145)
        Me.ComboBoxCol1ID.Name = "ComboBoxCol1ID"
        Me.ComboBoxCol1ID.Size = New System.Drawing.Size(60, 21)
        Me.ComboBoxCol1ID.TabIndex = 10
        '
        'LabelColor1
        '
        Me.LabelColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColor1.Location = New System.Drawing.Point(355, 145)
        Me.LabelColor1.Name = "LabelColor1"
        Me.LabelColor1.Size = New System.Drawing.Size(20, 20)
        Me.LabelColor1.TabIndex = 11
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelMaterijal)
        Me.GroupBox3.Controls.Add(Me.ComboBoxMat)
        Me.GroupBox3.Controls.Add(Me.LabelSlojBr)
        Me.GroupBox3.Controls.Add(Me.ComboBoxSloj)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TextBoxDefaultDebljina)
        Me.GroupBox3.Controls.Add(Me.ButtonTransfer)
        Me.GroupBox3.Controls.Add(Me.TextBoxKorekcija)
        Me.GroupBox3.Controls.Add(Me.ButtonKorekcije)
        Me.GroupBox3.Controls.Add(Me.ButtonCancle)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 190)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(424, 135)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Transfer"
        '
        'LabelMaterijal
        '
        Me.LabelMaterijal.AutoSize = True
        Me.LabelMaterijal.Location = New System.Drawing.Point(5, 22)
        Me.LabelMaterijal.Name = "LabelMaterijal"
        Me.LabelMaterijal.Size = New System.Drawing.Size(50, 13)
        Me.LabelMaterijal.TabIndex = 0
        Me.LabelMaterijal.Text = "Materijal"
        '
        'ComboBoxMat
        '
        Me.ComboBoxMat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMat.Items.AddRange(New Object() {"A", "B"})
        Me.ComboBoxMat.Location = New System.Drawing.Point(80, 18)
        Me.ComboBoxMat.Name = "ComboBoxMat"
        Me.ComboBoxMat.Size = New System.Drawing.Size(50, 21)
        Me.ComboBoxMat.TabIndex = 1
        '
        'LabelSlojBr
        '
        Me.LabelSlojBr.AutoSize = True
        Me.LabelSlojBr.Location = New System.Drawing.Point(140, 22)
        Me.LabelSlojBr.Name = "LabelSlojBr"
        Me.LabelSlojBr.Size = New System.Drawing.Size(45, 13)
        Me.LabelSlojBr.TabIndex = 2
        Me.LabelSlojBr.Text = "Sloj br."
        '
        'ComboBoxSloj
        '
        Me.ComboBoxSloj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSloj.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14"})
        Me.ComboBoxSloj.Location = New System.Drawing.Point(200, 18)
        Me.ComboBoxSloj.Name = "ComboBoxSloj"
        Me.ComboBoxSloj.Size = New System.Drawing.Size(50, 21)
        Me.ComboBoxSloj.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "d [cm]"
        '
        'TextBoxDefaultDebljina
        '
        Me.TextBoxDefaultDebljina.Location = New System.Drawing.Point(80, 47)
        Me.TextBoxDefaultDebljina.Name = "TextBoxDefaultDebljina"
        Me.TextBoxDefaultDebljina.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxDefaultDebljina.TabIndex = 5
        '
        'ButtonTransfer
        '
        Me.ButtonTransfer.Location = New System.Drawing.Point(5, 78)
        Me.ButtonTransfer.Name = "ButtonTransfer"
        Me.ButtonTransfer.Size = New System.Drawing.Size(125, 28)
        Me.ButtonTransfer.TabIndex = 6
        Me.ButtonTransfer.Text = "Transfer"
        Me.ButtonTransfer.UseVisualStyleBackColor = True
        '
        'TextBoxKorekcija
        '
        Me.TextBoxKorekcija.Location = New System.Drawing.Point(140, 82)
        Me.TextBoxKorekcija.Name = "TextBoxKorekcija"
        Me.TextBoxKorekcija.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxKorekcija.TabIndex = 7
        '
        'ButtonKorekcije
        '
        Me.ButtonKorekcije.Location = New System.Drawing.Point(195, 80)
        Me.ButtonKorekcije.Name = "ButtonKorekcije"
        Me.ButtonKorekcije.Size = New System.Drawing.Size(100, 25)
        Me.ButtonKorekcije.TabIndex = 8
        Me.ButtonKorekcije.Text = "λ korekcije"
        Me.ButtonKorekcije.UseVisualStyleBackColor = True
        '
        'ButtonCancle
        '
        Me.ButtonCancle.Location = New System.Drawing.Point(330, 100)
        Me.ButtonCancle.Name = "ButtonCancle"
        Me.ButtonCancle.Size = New System.Drawing.Size(85, 28)
        Me.ButtonCancle.TabIndex = 9
        Me.ButtonCancle.Text = "Cancel"
        Me.ButtonCancle.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(3, 326)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(10, 2)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'PanelMaterijaliSpiskovi
        '
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView0)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView1)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView2)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView3)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView4)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView5)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView6)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView7)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView8)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView9)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView10)
        Me.PanelMaterijaliSpiskovi.Controls.Add(Me.TreeView11)
        Me.PanelMaterijaliSpiskovi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMaterijaliSpiskovi.Location = New System.Drawing.Point(0, 76)
        Me.PanelMaterijaliSpiskovi.Name = "PanelMaterijaliSpiskovi"
        Me.PanelMaterijaliSpiskovi.Size = New System.Drawing.Size(430, 314)
        Me.PanelMaterijaliSpiskovi.TabIndex = 1
        '
        'TreeView0
        '
        Me.TreeView0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView0.HideSelection = False
        Me.TreeView0.Location = New System.Drawing.Point(0, 0)
        Me.TreeView0.Name = "TreeView0"
        Me.TreeView0.Size = New System.Drawing.Size(430, 314)
        Me.TreeView0.TabIndex = 0
        Me.TreeView0.Visible = False
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(430, 314)
        Me.TreeView1.TabIndex = 1
        Me.TreeView1.Visible = True
        '
        'TreeView2
        '
        Me.TreeView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView2.HideSelection = False
        Me.TreeView2.Location = New System.Drawing.Point(0, 0)
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.Size = New System.Drawing.Size(430, 314)
        Me.TreeView2.TabIndex = 2
        Me.TreeView2.Visible = False
        '
        'TreeView3
        '
        Me.TreeView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView3.HideSelection = False
        Me.TreeView3.Location = New System.Drawing.Point(0, 0)
        Me.TreeView3.Name = "TreeView3"
        Me.TreeView3.Size = New System.Drawing.Size(430, 314)
        Me.TreeView3.TabIndex = 3
        Me.TreeView3.Visible = False
        '
        'TreeView4
        '
        Me.TreeView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView4.HideSelection = False
        Me.TreeView4.Location = New System.Drawing.Point(0, 0)
        Me.TreeView4.Name = "TreeView4"
        Me.TreeView4.Size = New System.Drawing.Size(430, 314)
        Me.TreeView4.TabIndex = 4
        Me.TreeView4.Visible = False
        '
        'TreeView5
        '
        Me.TreeView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView5.HideSelection = False
        Me.TreeView5.Location = New System.Drawing.Point(0, 0)
        Me.TreeView5.Name = "TreeView5"
        Me.TreeView5.Size = New System.Drawing.Size(430, 314)
        Me.TreeView5.TabIndex = 5
        Me.TreeView5.Visible = False
        '
        'TreeView6
        '
        Me.TreeView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView6.HideSelection = False
        Me.TreeView6.Location = New System.Drawing.Point(0, 0)
        Me.TreeView6.Name = "TreeView6"
        Me.TreeView6.Size = New System.Drawing.Size(430, 314)
        Me.TreeView6.TabIndex = 6
        Me.TreeView6.Visible = False
        '
        'TreeView7
        '
        Me.TreeView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView7.HideSelection = False
        Me.TreeView7.Location = New System.Drawing.Point(0, 0)
        Me.TreeView7.Name = "TreeView7"
        Me.TreeView7.Size = New System.Drawing.Size(430, 314)
        Me.TreeView7.TabIndex = 7
        Me.TreeView7.Visible = False
        '
        'TreeView8
        '
        Me.TreeView8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView8.HideSelection = False
        Me.TreeView8.Location = New System.Drawing.Point(0, 0)
        Me.TreeView8.Name = "TreeView8"
        Me.TreeView8.Size = New System.Drawing.Size(430, 314)
        Me.TreeView8.TabIndex = 8
        Me.TreeView8.Visible = False
        '
        'TreeView9
        '
        Me.TreeView9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView9.HideSelection = False
        Me.TreeView9.Location = New System.Drawing.Point(0, 0)
        Me.TreeView9.Name = "TreeView9"
        Me.TreeView9.Size = New System.Drawing.Size(430, 314)
        Me.TreeView9.TabIndex = 9
        Me.TreeView9.Visible = False
        '
        'TreeView10
        '
        Me.TreeView10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView10.HideSelection = False
        Me.TreeView10.Location = New System.Drawing.Point(0, 0)
        Me.TreeView10.Name = "TreeView10"
        Me.TreeView10.Size = New System.Drawing.Size(430, 314)
        Me.TreeView10.TabIndex = 10
        Me.TreeView10.Visible = False
        '
        'TreeView11
        '
        Me.TreeView11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView11.HideSelection = False
        Me.TreeView11.Location = New System.Drawing.Point(0, 0)
        Me.TreeView11.Name = "TreeView11"
        Me.TreeView11.Size = New System.Drawing.Size(430, 314)
        Me.TreeView11.TabIndex = 11
        Me.TreeView11.Visible = False
        '
        'FormM1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 720)
        Me.Controls.Add(Me.PanelMaterijaliSpiskovi)
        Me.Controls.Add(Me.PanelMaterijaliControls1)
        Me.Controls.Add(Me.PanelMaterijaliHead)
        Me.Name = "FormM1"
        Me.Text = "Materijali"
        CType(Me.PictureBoxLogo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.PanelMaterijaliHead.ResumeLayout(False)
        Me.PanelMaterijaliHead.PerformLayout()
        Me.PanelMaterijaliControls1.ResumeLayout(False)
        Me.PanelMaterijaliSpiskovi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
