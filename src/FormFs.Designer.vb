<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFs
    Inherits System.Windows.Forms.Form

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
        Me.LabelFo = New System.Windows.Forms.Label()
        Me.LabelFf = New System.Windows.Forms.Label()
        Me.LabelFh = New System.Windows.Forms.Label()
        Me.DataGridViewFo = New System.Windows.Forms.DataGridView()
        Me.ColumnFoUgao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFoSouth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFoEastWest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFoNorth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxOrientation = New System.Windows.Forms.TextBox()
        Me.DataGridViewFf = New System.Windows.Forms.DataGridView()
        Me.ColumnFfUgao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFfSouth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFfEastWest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFfNorth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewFh = New System.Windows.Forms.DataGridView()
        Me.ColumnFhUgao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFhSouth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFhEastWest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFhNorth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBoxFo = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboBoxFf = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFh = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFfR = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFactorNeupravno = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFactorZastite = New System.Windows.Forms.ComboBox()
        Me.ButtonFc = New System.Windows.Forms.Button()
        Me.RTBfs = New System.Windows.Forms.RichTextBox()
        Me.LabelFoValue = New System.Windows.Forms.Label()
        Me.LabelFfValue = New System.Windows.Forms.Label()
        Me.LabelFhValue = New System.Windows.Forms.Label()
        Me.PictureBoxFo = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFf = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFh = New System.Windows.Forms.PictureBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.PictureBoxFfR = New System.Windows.Forms.PictureBox()
        Me.LabelFfRValue = New System.Windows.Forms.Label()
        Me.RichTextBoxFfin = New System.Windows.Forms.RichTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PanelFw = New System.Windows.Forms.Panel()
        Me.PanelFc = New System.Windows.Forms.Panel()
        Me.RichTextBoxFw = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DataGridViewFo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFfR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.PanelFw.SuspendLayout()
        Me.PanelFc.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelFo
        '
        Me.LabelFo.AutoSize = True
        Me.LabelFo.Location = New System.Drawing.Point(6, 12)
        Me.LabelFo.Name = "LabelFo"
        Me.LabelFo.Size = New System.Drawing.Size(372, 16)
        Me.LabelFo.TabIndex = 0
        Me.LabelFo.Text = "Faktor delimicne zasencenosti Fov pri horizontalnim nadstresnicama, za razlicite u" & _
            "glove"
        '
        'LabelFf
        '
        Me.LabelFf.AutoSize = True
        Me.LabelFf.Location = New System.Drawing.Point(14, 14)
        Me.LabelFf.Name = "LabelFf"
        Me.LabelFf.Size = New System.Drawing.Size(323, 16)
        Me.LabelFf.TabIndex = 1
        Me.LabelFf.Text = "Faktor delimicne zasencenosti Ff pri bocnim povrsinama, za razlicite uglove"
        '
        'LabelFh
        '
        Me.LabelFh.AutoSize = True
        Me.LabelFh.Location = New System.Drawing.Point(22, 13)
        Me.LabelFh.Name = "LabelFh"
        Me.LabelFh.Size = New System.Drawing.Size(321, 16)
        Me.LabelFh.TabIndex = 2
        Me.LabelFh.Text = "Faktor delimicne zasencenosti Fh kod zaklona, za razlicite uglove horizonta"
        '
        'DataGridViewFo
        '
        Me.DataGridViewFo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnFoUgao, Me.ColumnFoSouth, Me.ColumnFoEastWest, Me.ColumnFoNorth})
        Me.DataGridViewFo.Enabled = False
        Me.DataGridViewFo.Location = New System.Drawing.Point(30, 31)
        Me.DataGridViewFo.Name = "DataGridViewFo"
        Me.DataGridViewFo.RowHeadersWidth = 10
        Me.DataGridViewFo.Size = New System.Drawing.Size(301, 122)
        Me.DataGridViewFo.TabIndex = 3
        '
        'ColumnFoUgao
        '
        Me.ColumnFoUgao.HeaderText = "ugao"
        Me.ColumnFoUgao.Name = "ColumnFoUgao"
        Me.ColumnFoUgao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFoSouth
        '
        Me.ColumnFoSouth.HeaderText = "South"
        Me.ColumnFoSouth.Name = "ColumnFoSouth"
        Me.ColumnFoSouth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFoSouth.Width = 60
        '
        'ColumnFoEastWest
        '
        Me.ColumnFoEastWest.HeaderText = "East/West"
        Me.ColumnFoEastWest.Name = "ColumnFoEastWest"
        Me.ColumnFoEastWest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFoEastWest.Width = 60
        '
        'ColumnFoNorth
        '
        Me.ColumnFoNorth.HeaderText = "North"
        Me.ColumnFoNorth.Name = "ColumnFoNorth"
        Me.ColumnFoNorth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFoNorth.Width = 60
        '
        'TextBoxOrientation
        '
        Me.TextBoxOrientation.Enabled = False
        Me.TextBoxOrientation.Location = New System.Drawing.Point(297, 200)
        Me.TextBoxOrientation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxOrientation.Name = "TextBoxOrientation"
        Me.TextBoxOrientation.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxOrientation.TabIndex = 11
        '
        'DataGridViewFf
        '
        Me.DataGridViewFf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnFfUgao, Me.ColumnFfSouth, Me.ColumnFfEastWest, Me.ColumnFfNorth})
        Me.DataGridViewFf.Enabled = False
        Me.DataGridViewFf.Location = New System.Drawing.Point(17, 33)
        Me.DataGridViewFf.Name = "DataGridViewFf"
        Me.DataGridViewFf.RowHeadersWidth = 10
        Me.DataGridViewFf.Size = New System.Drawing.Size(310, 122)
        Me.DataGridViewFf.TabIndex = 12
        '
        'ColumnFfUgao
        '
        Me.ColumnFfUgao.HeaderText = "ugao"
        Me.ColumnFfUgao.Name = "ColumnFfUgao"
        Me.ColumnFfUgao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFfSouth
        '
        Me.ColumnFfSouth.HeaderText = "South"
        Me.ColumnFfSouth.Name = "ColumnFfSouth"
        Me.ColumnFfSouth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfSouth.Width = 60
        '
        'ColumnFfEastWest
        '
        Me.ColumnFfEastWest.HeaderText = "East/West"
        Me.ColumnFfEastWest.Name = "ColumnFfEastWest"
        Me.ColumnFfEastWest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfEastWest.Width = 60
        '
        'ColumnFfNorth
        '
        Me.ColumnFfNorth.HeaderText = "North"
        Me.ColumnFfNorth.Name = "ColumnFfNorth"
        Me.ColumnFfNorth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfNorth.Width = 60
        '
        'DataGridViewFh
        '
        Me.DataGridViewFh.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFh.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnFhUgao, Me.ColumnFhSouth, Me.ColumnFhEastWest, Me.ColumnFhNorth})
        Me.DataGridViewFh.Enabled = False
        Me.DataGridViewFh.Location = New System.Drawing.Point(25, 32)
        Me.DataGridViewFh.Name = "DataGridViewFh"
        Me.DataGridViewFh.RowHeadersWidth = 10
        Me.DataGridViewFh.Size = New System.Drawing.Size(303, 158)
        Me.DataGridViewFh.TabIndex = 13
        '
        'ColumnFhUgao
        '
        Me.ColumnFhUgao.HeaderText = "ugao"
        Me.ColumnFhUgao.Name = "ColumnFhUgao"
        Me.ColumnFhUgao.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFhSouth
        '
        Me.ColumnFhSouth.HeaderText = "South"
        Me.ColumnFhSouth.Name = "ColumnFhSouth"
        Me.ColumnFhSouth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFhSouth.Width = 60
        '
        'ColumnFhEastWest
        '
        Me.ColumnFhEastWest.HeaderText = "East/West"
        Me.ColumnFhEastWest.Name = "ColumnFhEastWest"
        Me.ColumnFhEastWest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFhEastWest.Width = 60
        '
        'ColumnFhNorth
        '
        Me.ColumnFhNorth.HeaderText = "North"
        Me.ColumnFhNorth.Name = "ColumnFhNorth"
        Me.ColumnFhNorth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFhNorth.Width = 60
        '
        'ComboBoxFo
        '
        Me.ComboBoxFo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxFo.FormattingEnabled = True
        Me.ComboBoxFo.Items.AddRange(New Object() {"0", "30", "45", "60"})
        Me.ComboBoxFo.Location = New System.Drawing.Point(30, 197)
        Me.ComboBoxFo.Name = "ComboBoxFo"
        Me.ComboBoxFo.Size = New System.Drawing.Size(55, 24)
        Me.ComboBoxFo.TabIndex = 14
        Me.ComboBoxFo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxFo, "Ugao 'α' delimicne zasencenosti Fo od horizontalnih nadstresnica")
        '
        'ComboBoxFf
        '
        Me.ComboBoxFf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxFf.FormattingEnabled = True
        Me.ComboBoxFf.Items.AddRange(New Object() {"0", "30", "45", "60"})
        Me.ComboBoxFf.Location = New System.Drawing.Point(17, 161)
        Me.ComboBoxFf.Name = "ComboBoxFf"
        Me.ComboBoxFf.Size = New System.Drawing.Size(55, 24)
        Me.ComboBoxFf.TabIndex = 15
        Me.ComboBoxFf.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxFf, "Ugao 'β' delimicne zasencenosti Ff od bocnih povrsina")
        '
        'ComboBoxFh
        '
        Me.ComboBoxFh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxFh.FormattingEnabled = True
        Me.ComboBoxFh.Items.AddRange(New Object() {"0", "10", "20", "30", "40"})
        Me.ComboBoxFh.Location = New System.Drawing.Point(25, 215)
        Me.ComboBoxFh.Name = "ComboBoxFh"
        Me.ComboBoxFh.Size = New System.Drawing.Size(55, 24)
        Me.ComboBoxFh.TabIndex = 16
        Me.ComboBoxFh.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxFh, "Ugao 'γ' delimicne zasencenosti Fh od zaklona")
        '
        'ComboBoxFfR
        '
        Me.ComboBoxFfR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxFfR.FormattingEnabled = True
        Me.ComboBoxFfR.Items.AddRange(New Object() {"0", "30", "45", "60"})
        Me.ComboBoxFfR.Location = New System.Drawing.Point(272, 161)
        Me.ComboBoxFfR.Name = "ComboBoxFfR"
        Me.ComboBoxFfR.Size = New System.Drawing.Size(55, 24)
        Me.ComboBoxFfR.TabIndex = 285
        Me.ComboBoxFfR.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxFfR, "Ugao 'β' delimicne zasencenosti Ff od bocnih povrsina")
        '
        'ComboBoxFactorNeupravno
        '
        Me.ComboBoxFactorNeupravno.FormattingEnabled = True
        Me.ComboBoxFactorNeupravno.Location = New System.Drawing.Point(51, 12)
        Me.ComboBoxFactorNeupravno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxFactorNeupravno.Name = "ComboBoxFactorNeupravno"
        Me.ComboBoxFactorNeupravno.Size = New System.Drawing.Size(76, 24)
        Me.ComboBoxFactorNeupravno.TabIndex = 287
        Me.ToolTip1.SetToolTip(Me.ComboBoxFactorNeupravno, "Select Fw...")
        '
        'ComboBoxFactorZastite
        '
        Me.ComboBoxFactorZastite.FormattingEnabled = True
        Me.ComboBoxFactorZastite.Location = New System.Drawing.Point(65, 97)
        Me.ComboBoxFactorZastite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxFactorZastite.Name = "ComboBoxFactorZastite"
        Me.ComboBoxFactorZastite.Size = New System.Drawing.Size(76, 24)
        Me.ComboBoxFactorZastite.TabIndex = 288
        Me.ToolTip1.SetToolTip(Me.ComboBoxFactorZastite, "Select Fc...")
        '
        'ButtonFc
        '
        Me.ButtonFc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonFc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonFc.Location = New System.Drawing.Point(35, 97)
        Me.ButtonFc.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonFc.Name = "ButtonFc"
        Me.ButtonFc.Size = New System.Drawing.Size(25, 25)
        Me.ButtonFc.TabIndex = 289
        Me.ButtonFc.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonFc, "Fc options")
        Me.ButtonFc.UseVisualStyleBackColor = True
        '
        'RTBfs
        '
        Me.RTBfs.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RTBfs.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTBfs.Location = New System.Drawing.Point(0, 507)
        Me.RTBfs.Name = "RTBfs"
        Me.RTBfs.ReadOnly = True
        Me.RTBfs.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTBfs.ShowSelectionMargin = True
        Me.RTBfs.Size = New System.Drawing.Size(381, 66)
        Me.RTBfs.TabIndex = 276
        Me.RTBfs.Text = ""
        Me.RTBfs.WordWrap = False
        '
        'LabelFoValue
        '
        Me.LabelFoValue.AutoSize = True
        Me.LabelFoValue.Location = New System.Drawing.Point(27, 224)
        Me.LabelFoValue.Name = "LabelFoValue"
        Me.LabelFoValue.Size = New System.Drawing.Size(25, 16)
        Me.LabelFoValue.TabIndex = 277
        Me.LabelFoValue.Text = "Fov"
        '
        'LabelFfValue
        '
        Me.LabelFfValue.AutoSize = True
        Me.LabelFfValue.Location = New System.Drawing.Point(14, 188)
        Me.LabelFfValue.Name = "LabelFfValue"
        Me.LabelFfValue.Size = New System.Drawing.Size(16, 16)
        Me.LabelFfValue.TabIndex = 278
        Me.LabelFfValue.Text = "Ff"
        '
        'LabelFhValue
        '
        Me.LabelFhValue.AutoSize = True
        Me.LabelFhValue.Location = New System.Drawing.Point(22, 242)
        Me.LabelFhValue.Name = "LabelFhValue"
        Me.LabelFhValue.Size = New System.Drawing.Size(19, 16)
        Me.LabelFhValue.TabIndex = 279
        Me.LabelFhValue.Text = "Fh"
        '
        'PictureBoxFo
        '
        Me.PictureBoxFo.Location = New System.Drawing.Point(30, 243)
        Me.PictureBoxFo.Name = "PictureBoxFo"
        Me.PictureBoxFo.Size = New System.Drawing.Size(160, 122)
        Me.PictureBoxFo.TabIndex = 280
        Me.PictureBoxFo.TabStop = False
        '
        'PictureBoxFf
        '
        Me.PictureBoxFf.Location = New System.Drawing.Point(17, 207)
        Me.PictureBoxFf.Name = "PictureBoxFf"
        Me.PictureBoxFf.Size = New System.Drawing.Size(160, 122)
        Me.PictureBoxFf.TabIndex = 281
        Me.PictureBoxFf.TabStop = False
        '
        'PictureBoxFh
        '
        Me.PictureBoxFh.Location = New System.Drawing.Point(25, 261)
        Me.PictureBoxFh.Name = "PictureBoxFh"
        Me.PictureBoxFh.Size = New System.Drawing.Size(218, 158)
        Me.PictureBoxFh.TabIndex = 282
        Me.PictureBoxFh.TabStop = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(0, 573)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(381, 30)
        Me.ButtonOK.TabIndex = 283
        Me.ButtonOK.Text = "OK transfer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'PictureBoxFfR
        '
        Me.PictureBoxFfR.Location = New System.Drawing.Point(195, 207)
        Me.PictureBoxFfR.Name = "PictureBoxFfR"
        Me.PictureBoxFfR.Size = New System.Drawing.Size(160, 122)
        Me.PictureBoxFfR.TabIndex = 284
        Me.PictureBoxFfR.TabStop = False
        '
        'LabelFfRValue
        '
        Me.LabelFfRValue.AutoSize = True
        Me.LabelFfRValue.Location = New System.Drawing.Point(269, 188)
        Me.LabelFfRValue.Name = "LabelFfRValue"
        Me.LabelFfRValue.Size = New System.Drawing.Size(23, 16)
        Me.LabelFfRValue.TabIndex = 286
        Me.LabelFfRValue.Text = "FfR"
        '
        'RichTextBoxFfin
        '
        Me.RichTextBoxFfin.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RichTextBoxFfin.Location = New System.Drawing.Point(3, 359)
        Me.RichTextBoxFfin.Name = "RichTextBoxFfin"
        Me.RichTextBoxFfin.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBoxFfin.Size = New System.Drawing.Size(367, 116)
        Me.RichTextBoxFfin.TabIndex = 290
        Me.RichTextBoxFfin.Text = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(381, 507)
        Me.TabControl1.TabIndex = 291
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBoxOrientation)
        Me.TabPage1.Controls.Add(Me.ComboBoxFo)
        Me.TabPage1.Controls.Add(Me.PictureBoxFo)
        Me.TabPage1.Controls.Add(Me.LabelFo)
        Me.TabPage1.Controls.Add(Me.DataGridViewFo)
        Me.TabPage1.Controls.Add(Me.LabelFoValue)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(373, 478)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Fov"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBoxFfin)
        Me.TabPage2.Controls.Add(Me.LabelFfRValue)
        Me.TabPage2.Controls.Add(Me.PictureBoxFf)
        Me.TabPage2.Controls.Add(Me.ComboBoxFfR)
        Me.TabPage2.Controls.Add(Me.LabelFf)
        Me.TabPage2.Controls.Add(Me.PictureBoxFfR)
        Me.TabPage2.Controls.Add(Me.DataGridViewFf)
        Me.TabPage2.Controls.Add(Me.ComboBoxFf)
        Me.TabPage2.Controls.Add(Me.LabelFfValue)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(373, 478)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ffin"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBoxFh)
        Me.TabPage3.Controls.Add(Me.ComboBoxFh)
        Me.TabPage3.Controls.Add(Me.LabelFhValue)
        Me.TabPage3.Controls.Add(Me.DataGridViewFh)
        Me.TabPage3.Controls.Add(Me.LabelFh)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(373, 478)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Fh"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PanelFw)
        Me.TabPage4.Controls.Add(Me.PanelFc)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(373, 478)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fw   - Fc"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PanelFw
        '
        Me.PanelFw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFw.Controls.Add(Me.Label1)
        Me.PanelFw.Controls.Add(Me.RichTextBoxFw)
        Me.PanelFw.Controls.Add(Me.ComboBoxFactorNeupravno)
        Me.PanelFw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFw.Location = New System.Drawing.Point(3, 3)
        Me.PanelFw.Name = "PanelFw"
        Me.PanelFw.Size = New System.Drawing.Size(367, 250)
        Me.PanelFw.TabIndex = 290
        '
        'PanelFc
        '
        Me.PanelFc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFc.Controls.Add(Me.Label2)
        Me.PanelFc.Controls.Add(Me.ComboBoxFactorZastite)
        Me.PanelFc.Controls.Add(Me.ButtonFc)
        Me.PanelFc.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelFc.Location = New System.Drawing.Point(3, 253)
        Me.PanelFc.Name = "PanelFc"
        Me.PanelFc.Size = New System.Drawing.Size(367, 222)
        Me.PanelFc.TabIndex = 291
        '
        'RichTextBoxFw
        '
        Me.RichTextBoxFw.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RichTextBoxFw.Location = New System.Drawing.Point(0, 133)
        Me.RichTextBoxFw.Name = "RichTextBoxFw"
        Me.RichTextBoxFw.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBoxFw.Size = New System.Drawing.Size(365, 115)
        Me.RichTextBoxFw.TabIndex = 291
        Me.RichTextBoxFw.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 16)
        Me.Label1.TabIndex = 292
        Me.Label1.Text = "Fw"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 16)
        Me.Label2.TabIndex = 293
        Me.Label2.Text = "Fc"
        '
        'FormFs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(381, 603)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RTBfs)
        Me.Controls.Add(Me.ButtonOK)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormFs"
        Me.Text = "Fs (Factor Shade)"
        CType(Me.DataGridViewFo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFfR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.PanelFw.ResumeLayout(False)
        Me.PanelFw.PerformLayout()
        Me.PanelFc.ResumeLayout(False)
        Me.PanelFc.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelFo As System.Windows.Forms.Label
    Friend WithEvents LabelFf As System.Windows.Forms.Label
    Friend WithEvents LabelFh As System.Windows.Forms.Label
    Friend WithEvents DataGridViewFo As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxOrientation As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewFf As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnFfUgao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfSouth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfEastWest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfNorth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFoUgao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFoSouth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFoEastWest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFoNorth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewFh As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnFhUgao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFhSouth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFhEastWest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFhNorth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBoxFo As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ComboBoxFf As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFh As System.Windows.Forms.ComboBox
    Friend WithEvents RTBfs As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelFoValue As System.Windows.Forms.Label
    Friend WithEvents LabelFfValue As System.Windows.Forms.Label
    Friend WithEvents LabelFhValue As System.Windows.Forms.Label
    Friend WithEvents PictureBoxFo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFf As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxFh As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents PictureBoxFfR As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBoxFfR As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFfRValue As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFactorNeupravno As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFactorZastite As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFc As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxFfin As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PanelFw As System.Windows.Forms.Panel
    Friend WithEvents RichTextBoxFw As System.Windows.Forms.RichTextBox
    Friend WithEvents PanelFc As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
