<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRumunijaSlojevi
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSifra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnMi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDraw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRbasic = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKorekcija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLaKor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRkor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonReadCode5 = New System.Windows.Forms.Button
        Me.LabelR = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelKonstrukcija = New System.Windows.Forms.Label
        Me.ButtonProp = New System.Windows.Forms.Button
        Me.LabelSlojSelected = New System.Windows.Forms.Label
        Me.LabelUbasic = New System.Windows.Forms.Label
        Me.LabelUmax = New System.Windows.Forms.Label
        Me.ButtonUf = New System.Windows.Forms.Button
        Me.LabelRmin = New System.Windows.Forms.Label
        Me.ButtonLin = New System.Windows.Forms.Button
        Me.LabelSumaPsiL = New System.Windows.Forms.Label
        Me.LabelUcor = New System.Windows.Forms.Label
        Me.LabelRcor = New System.Windows.Forms.Label
        Me.LabelUprim = New System.Windows.Forms.Label
        Me.LabelRprim = New System.Windows.Forms.Label
        Me.ButtonMaterijali = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.LabelRsi = New System.Windows.Forms.Label
        Me.LabelRse = New System.Windows.Forms.Label
        Me.ButtonMoveUp = New System.Windows.Forms.Button
        Me.ButtonMoveDown = New System.Windows.Forms.Button
        Me.ButtonIlustration = New System.Windows.Forms.Button
        Me.ButtonMore = New System.Windows.Forms.Button
        Me.ButtonStructureProperties = New System.Windows.Forms.Button
        Me.ButtonWriteCode = New System.Windows.Forms.Button
        Me.TextBoxCode4 = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PanelProperties = New System.Windows.Forms.Panel
        Me.ButtonPsi = New System.Windows.Forms.Button
        Me.ButtonF = New System.Windows.Forms.Button
        Me.PanelLayerOperations = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelProperties.SuspendLayout()
        Me.PanelLayerOperations.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeight = 24
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnSifra, Me.ColumnD, Me.ColumnOpis, Me.ColumnRo, Me.ColumnCe, Me.ColumnLa, Me.ColumnMi, Me.ColumnDraw, Me.ColumnRbasic, Me.ColumnKorekcija, Me.ColumnLaKor, Me.ColumnRkor})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(4, 28)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(353, 173)
        Me.DataGridView1.TabIndex = 118
        '
        'ColumnNum
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.ColumnNum.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 30
        '
        'ColumnSifra
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.ColumnSifra.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnSifra.HeaderText = "Sifra"
        Me.ColumnSifra.Name = "ColumnSifra"
        Me.ColumnSifra.ReadOnly = True
        Me.ColumnSifra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSifra.Visible = False
        Me.ColumnSifra.Width = 30
        '
        'ColumnD
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.ColumnD.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnD.HeaderText = "d (cm)"
        Me.ColumnD.Name = "ColumnD"
        Me.ColumnD.ReadOnly = True
        Me.ColumnD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnD.Width = 50
        '
        'ColumnOpis
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.ColumnOpis.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.ReadOnly = True
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 125
        '
        'ColumnRo
        '
        Me.ColumnRo.HeaderText = "ρ"
        Me.ColumnRo.Name = "ColumnRo"
        Me.ColumnRo.ReadOnly = True
        Me.ColumnRo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRo.Visible = False
        Me.ColumnRo.Width = 50
        '
        'ColumnCe
        '
        Me.ColumnCe.HeaderText = "c"
        Me.ColumnCe.Name = "ColumnCe"
        Me.ColumnCe.ReadOnly = True
        Me.ColumnCe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnCe.Visible = False
        Me.ColumnCe.Width = 50
        '
        'ColumnLa
        '
        Me.ColumnLa.HeaderText = "λ"
        Me.ColumnLa.Name = "ColumnLa"
        Me.ColumnLa.ReadOnly = True
        Me.ColumnLa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLa.Width = 50
        '
        'ColumnMi
        '
        Me.ColumnMi.HeaderText = "μ"
        Me.ColumnMi.Name = "ColumnMi"
        Me.ColumnMi.ReadOnly = True
        Me.ColumnMi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnMi.Visible = False
        Me.ColumnMi.Width = 50
        '
        'ColumnDraw
        '
        Me.ColumnDraw.HeaderText = "Draw"
        Me.ColumnDraw.Name = "ColumnDraw"
        Me.ColumnDraw.ReadOnly = True
        Me.ColumnDraw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDraw.Visible = False
        Me.ColumnDraw.Width = 35
        '
        'ColumnRbasic
        '
        Me.ColumnRbasic.HeaderText = "R"
        Me.ColumnRbasic.Name = "ColumnRbasic"
        Me.ColumnRbasic.ReadOnly = True
        Me.ColumnRbasic.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRbasic.Width = 50
        '
        'ColumnKorekcija
        '
        Me.ColumnKorekcija.HeaderText = "cor."
        Me.ColumnKorekcija.Name = "ColumnKorekcija"
        Me.ColumnKorekcija.ReadOnly = True
        Me.ColumnKorekcija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKorekcija.Width = 50
        '
        'ColumnLaKor
        '
        Me.ColumnLaKor.HeaderText = "λc"
        Me.ColumnLaKor.Name = "ColumnLaKor"
        Me.ColumnLaKor.ReadOnly = True
        Me.ColumnLaKor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLaKor.Width = 50
        '
        'ColumnRkor
        '
        Me.ColumnRkor.HeaderText = "Rc"
        Me.ColumnRkor.Name = "ColumnRkor"
        Me.ColumnRkor.ReadOnly = True
        Me.ColumnRkor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRkor.Width = 50
        '
        'ButtonReadCode5
        '
        Me.ButtonReadCode5.Location = New System.Drawing.Point(6, 10)
        Me.ButtonReadCode5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonReadCode5.Name = "ButtonReadCode5"
        Me.ButtonReadCode5.Size = New System.Drawing.Size(60, 25)
        Me.ButtonReadCode5.TabIndex = 120
        Me.ButtonReadCode5.Text = "Read"
        Me.ButtonReadCode5.UseVisualStyleBackColor = True
        '
        'LabelR
        '
        Me.LabelR.AutoSize = True
        Me.LabelR.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelR.Location = New System.Drawing.Point(222, 40)
        Me.LabelR.Name = "LabelR"
        Me.LabelR.Size = New System.Drawing.Size(16, 16)
        Me.LabelR.TabIndex = 121
        Me.LabelR.Text = "R"
        Me.ToolTip1.SetToolTip(Me.LabelR, "R basic")
        '
        'LabelKonstrukcija
        '
        Me.LabelKonstrukcija.AutoSize = True
        Me.LabelKonstrukcija.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKonstrukcija.Location = New System.Drawing.Point(8, 0)
        Me.LabelKonstrukcija.Name = "LabelKonstrukcija"
        Me.LabelKonstrukcija.Size = New System.Drawing.Size(29, 16)
        Me.LabelKonstrukcija.TabIndex = 122
        Me.LabelKonstrukcija.Text = "Type"
        Me.ToolTip1.SetToolTip(Me.LabelKonstrukcija, "Construction type")
        '
        'ButtonProp
        '
        Me.ButtonProp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonProp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonProp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonProp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonProp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProp.ForeColor = System.Drawing.Color.Black
        Me.ButtonProp.Location = New System.Drawing.Point(3, 41)
        Me.ButtonProp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonProp.Name = "ButtonProp"
        Me.ButtonProp.Size = New System.Drawing.Size(30, 30)
        Me.ButtonProp.TabIndex = 124
        Me.ButtonProp.Text = "L"
        Me.ToolTip1.SetToolTip(Me.ButtonProp, "Layer Properties")
        Me.ButtonProp.UseVisualStyleBackColor = False
        '
        'LabelSlojSelected
        '
        Me.LabelSlojSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSlojSelected.AutoSize = True
        Me.LabelSlojSelected.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlojSelected.Location = New System.Drawing.Point(244, 4)
        Me.LabelSlojSelected.Name = "LabelSlojSelected"
        Me.LabelSlojSelected.Size = New System.Drawing.Size(77, 16)
        Me.LabelSlojSelected.TabIndex = 125
        Me.LabelSlojSelected.Text = "Nothing selected"
        Me.LabelSlojSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelSlojSelected, "Layer number selected")
        '
        'LabelUbasic
        '
        Me.LabelUbasic.AutoSize = True
        Me.LabelUbasic.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUbasic.Location = New System.Drawing.Point(55, 40)
        Me.LabelUbasic.Name = "LabelUbasic"
        Me.LabelUbasic.Size = New System.Drawing.Size(23, 16)
        Me.LabelUbasic.TabIndex = 166
        Me.LabelUbasic.Text = "Ub"
        Me.ToolTip1.SetToolTip(Me.LabelUbasic, "U basic")
        '
        'LabelUmax
        '
        Me.LabelUmax.AutoSize = True
        Me.LabelUmax.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmax.ForeColor = System.Drawing.Color.Blue
        Me.LabelUmax.Location = New System.Drawing.Point(55, 63)
        Me.LabelUmax.Name = "LabelUmax"
        Me.LabelUmax.Size = New System.Drawing.Size(37, 16)
        Me.LabelUmax.TabIndex = 167
        Me.LabelUmax.Text = "Umax"
        Me.ToolTip1.SetToolTip(Me.LabelUmax, "U maximum")
        '
        'ButtonUf
        '
        Me.ButtonUf.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonUf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonUf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUf.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUf.ForeColor = System.Drawing.Color.Black
        Me.ButtonUf.Location = New System.Drawing.Point(46, 110)
        Me.ButtonUf.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonUf.Name = "ButtonUf"
        Me.ButtonUf.Size = New System.Drawing.Size(209, 32)
        Me.ButtonUf.TabIndex = 168
        Me.ButtonUf.Text = "∆Uf"
        Me.ToolTip1.SetToolTip(Me.ButtonUf, "corrections for mechanical fasteners (EN ISO 6946)")
        Me.ButtonUf.UseVisualStyleBackColor = False
        '
        'LabelRmin
        '
        Me.LabelRmin.AutoSize = True
        Me.LabelRmin.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRmin.ForeColor = System.Drawing.Color.Blue
        Me.LabelRmin.Location = New System.Drawing.Point(221, 63)
        Me.LabelRmin.Name = "LabelRmin"
        Me.LabelRmin.Size = New System.Drawing.Size(35, 16)
        Me.LabelRmin.TabIndex = 169
        Me.LabelRmin.Text = "Rmin"
        Me.ToolTip1.SetToolTip(Me.LabelRmin, "R minimum")
        '
        'ButtonLin
        '
        Me.ButtonLin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonLin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonLin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLin.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLin.ForeColor = System.Drawing.Color.Black
        Me.ButtonLin.Location = New System.Drawing.Point(46, 145)
        Me.ButtonLin.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonLin.Name = "ButtonLin"
        Me.ButtonLin.Size = New System.Drawing.Size(209, 32)
        Me.ButtonLin.TabIndex = 170
        Me.ButtonLin.Text = "ψ - linear thermal bridges"
        Me.ToolTip1.SetToolTip(Me.ButtonLin, "Linear thermal bridges")
        Me.ButtonLin.UseVisualStyleBackColor = False
        '
        'LabelSumaPsiL
        '
        Me.LabelSumaPsiL.AutoSize = True
        Me.LabelSumaPsiL.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaPsiL.Location = New System.Drawing.Point(79, 181)
        Me.LabelSumaPsiL.Name = "LabelSumaPsiL"
        Me.LabelSumaPsiL.Size = New System.Drawing.Size(37, 16)
        Me.LabelSumaPsiL.TabIndex = 171
        Me.LabelSumaPsiL.Text = "Σ(ψ*l)"
        Me.ToolTip1.SetToolTip(Me.LabelSumaPsiL, "Total Linear thermal bridges")
        '
        'LabelUcor
        '
        Me.LabelUcor.AutoSize = True
        Me.LabelUcor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUcor.Location = New System.Drawing.Point(55, 84)
        Me.LabelUcor.Name = "LabelUcor"
        Me.LabelUcor.Size = New System.Drawing.Size(22, 16)
        Me.LabelUcor.TabIndex = 173
        Me.LabelUcor.Text = "Uc"
        Me.ToolTip1.SetToolTip(Me.LabelUcor, "U cor")
        '
        'LabelRcor
        '
        Me.LabelRcor.AutoSize = True
        Me.LabelRcor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRcor.Location = New System.Drawing.Point(222, 84)
        Me.LabelRcor.Name = "LabelRcor"
        Me.LabelRcor.Size = New System.Drawing.Size(22, 16)
        Me.LabelRcor.TabIndex = 174
        Me.LabelRcor.Text = "Rc"
        Me.ToolTip1.SetToolTip(Me.LabelRcor, "R cor")
        '
        'LabelUprim
        '
        Me.LabelUprim.AutoSize = True
        Me.LabelUprim.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUprim.Location = New System.Drawing.Point(54, 201)
        Me.LabelUprim.Name = "LabelUprim"
        Me.LabelUprim.Size = New System.Drawing.Size(25, 20)
        Me.LabelUprim.TabIndex = 175
        Me.LabelUprim.Text = "U' "
        Me.ToolTip1.SetToolTip(Me.LabelUprim, "U'  (total value)")
        '
        'LabelRprim
        '
        Me.LabelRprim.AutoSize = True
        Me.LabelRprim.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRprim.Location = New System.Drawing.Point(219, 201)
        Me.LabelRprim.Name = "LabelRprim"
        Me.LabelRprim.Size = New System.Drawing.Size(25, 20)
        Me.LabelRprim.TabIndex = 176
        Me.LabelRprim.Text = "R' "
        Me.ToolTip1.SetToolTip(Me.LabelRprim, "R'  (total value)")
        '
        'ButtonMaterijali
        '
        Me.ButtonMaterijali.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMaterijali.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMaterijali.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMaterijali.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMaterijali.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMaterijali.ForeColor = System.Drawing.Color.Black
        Me.ButtonMaterijali.Location = New System.Drawing.Point(2, 4)
        Me.ButtonMaterijali.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonMaterijali.Name = "ButtonMaterijali"
        Me.ButtonMaterijali.Size = New System.Drawing.Size(30, 30)
        Me.ButtonMaterijali.TabIndex = 177
        Me.ButtonMaterijali.Text = "M"
        Me.ToolTip1.SetToolTip(Me.ButtonMaterijali, "Materials Show")
        Me.ButtonMaterijali.UseVisualStyleBackColor = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDelete.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelete.ForeColor = System.Drawing.Color.Red
        Me.ButtonDelete.Location = New System.Drawing.Point(2, 39)
        Me.ButtonDelete.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(30, 30)
        Me.ButtonDelete.TabIndex = 179
        Me.ButtonDelete.Text = "X"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete, "Delete Layer")
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'LabelRsi
        '
        Me.LabelRsi.AutoSize = True
        Me.LabelRsi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRsi.Location = New System.Drawing.Point(221, 8)
        Me.LabelRsi.Name = "LabelRsi"
        Me.LabelRsi.Size = New System.Drawing.Size(25, 16)
        Me.LabelRsi.TabIndex = 180
        Me.LabelRsi.Text = "Rsi"
        Me.ToolTip1.SetToolTip(Me.LabelRsi, "R surface internal")
        '
        'LabelRse
        '
        Me.LabelRse.AutoSize = True
        Me.LabelRse.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRse.Location = New System.Drawing.Point(222, 24)
        Me.LabelRse.Name = "LabelRse"
        Me.LabelRse.Size = New System.Drawing.Size(28, 16)
        Me.LabelRse.TabIndex = 181
        Me.LabelRse.Text = "Rse"
        Me.ToolTip1.SetToolTip(Me.LabelRse, "R surface external")
        '
        'ButtonMoveUp
        '
        Me.ButtonMoveUp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMoveUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveUp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveUp.ForeColor = System.Drawing.Color.Black
        Me.ButtonMoveUp.Location = New System.Drawing.Point(2, 74)
        Me.ButtonMoveUp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonMoveUp.Name = "ButtonMoveUp"
        Me.ButtonMoveUp.Size = New System.Drawing.Size(30, 30)
        Me.ButtonMoveUp.TabIndex = 182
        Me.ButtonMoveUp.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveUp, "Move Layer UP")
        Me.ButtonMoveUp.UseVisualStyleBackColor = False
        '
        'ButtonMoveDown
        '
        Me.ButtonMoveDown.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMoveDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveDown.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveDown.ForeColor = System.Drawing.Color.Black
        Me.ButtonMoveDown.Location = New System.Drawing.Point(2, 109)
        Me.ButtonMoveDown.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonMoveDown.Name = "ButtonMoveDown"
        Me.ButtonMoveDown.Size = New System.Drawing.Size(30, 30)
        Me.ButtonMoveDown.TabIndex = 183
        Me.ButtonMoveDown.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveDown, "Move Layer DOWN")
        Me.ButtonMoveDown.UseVisualStyleBackColor = False
        '
        'ButtonIlustration
        '
        Me.ButtonIlustration.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonIlustration.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonIlustration.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonIlustration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonIlustration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIlustration.ForeColor = System.Drawing.Color.Black
        Me.ButtonIlustration.Location = New System.Drawing.Point(3, 114)
        Me.ButtonIlustration.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonIlustration.Name = "ButtonIlustration"
        Me.ButtonIlustration.Size = New System.Drawing.Size(30, 30)
        Me.ButtonIlustration.TabIndex = 184
        Me.ButtonIlustration.Text = "i"
        Me.ToolTip1.SetToolTip(Me.ButtonIlustration, "Ilustration")
        Me.ButtonIlustration.UseVisualStyleBackColor = False
        '
        'ButtonMore
        '
        Me.ButtonMore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMore.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMore.ForeColor = System.Drawing.Color.Black
        Me.ButtonMore.Location = New System.Drawing.Point(3, 76)
        Me.ButtonMore.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonMore.Name = "ButtonMore"
        Me.ButtonMore.Size = New System.Drawing.Size(30, 30)
        Me.ButtonMore.TabIndex = 186
        Me.ButtonMore.Text = "D"
        Me.ToolTip1.SetToolTip(Me.ButtonMore, "more details")
        Me.ButtonMore.UseVisualStyleBackColor = False
        '
        'ButtonStructureProperties
        '
        Me.ButtonStructureProperties.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonStructureProperties.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStructureProperties.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonStructureProperties.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStructureProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStructureProperties.ForeColor = System.Drawing.Color.Black
        Me.ButtonStructureProperties.Location = New System.Drawing.Point(3, 6)
        Me.ButtonStructureProperties.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonStructureProperties.Name = "ButtonStructureProperties"
        Me.ButtonStructureProperties.Size = New System.Drawing.Size(30, 30)
        Me.ButtonStructureProperties.TabIndex = 187
        Me.ButtonStructureProperties.Text = "S"
        Me.ToolTip1.SetToolTip(Me.ButtonStructureProperties, "Structure Properties")
        Me.ButtonStructureProperties.UseVisualStyleBackColor = False
        '
        'ButtonWriteCode
        '
        Me.ButtonWriteCode.Location = New System.Drawing.Point(72, 9)
        Me.ButtonWriteCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonWriteCode.Name = "ButtonWriteCode"
        Me.ButtonWriteCode.Size = New System.Drawing.Size(60, 25)
        Me.ButtonWriteCode.TabIndex = 126
        Me.ButtonWriteCode.Text = "Write"
        Me.ButtonWriteCode.UseVisualStyleBackColor = True
        '
        'TextBoxCode4
        '
        Me.TextBoxCode4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxCode4.Location = New System.Drawing.Point(137, 10)
        Me.TextBoxCode4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBoxCode4.Name = "TextBoxCode4"
        Me.TextBoxCode4.Size = New System.Drawing.Size(197, 22)
        Me.TextBoxCode4.TabIndex = 163
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(339, 184)
        Me.RichTextBox1.TabIndex = 172
        Me.RichTextBox1.Text = ""
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonOK.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.ForeColor = System.Drawing.Color.White
        Me.ButtonOK.Location = New System.Drawing.Point(4, 461)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(399, 37)
        Me.ButtonOK.TabIndex = 178
        Me.ButtonOK.Text = "Update"
        Me.ToolTip1.SetToolTip(Me.ButtonOK, "Confirm changes")
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Location = New System.Drawing.Point(4, 201)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(353, 260)
        Me.TabControl1.TabIndex = 185
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.ButtonUf)
        Me.TabPage1.Controls.Add(Me.LabelR)
        Me.TabPage1.Controls.Add(Me.LabelUbasic)
        Me.TabPage1.Controls.Add(Me.LabelUmax)
        Me.TabPage1.Controls.Add(Me.LabelRse)
        Me.TabPage1.Controls.Add(Me.LabelRmin)
        Me.TabPage1.Controls.Add(Me.LabelRsi)
        Me.TabPage1.Controls.Add(Me.ButtonLin)
        Me.TabPage1.Controls.Add(Me.LabelSumaPsiL)
        Me.TabPage1.Controls.Add(Me.LabelUcor)
        Me.TabPage1.Controls.Add(Me.LabelRcor)
        Me.TabPage1.Controls.Add(Me.LabelRprim)
        Me.TabPage1.Controls.Add(Me.LabelUprim)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(345, 231)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Basic properties"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox1)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(345, 231)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Calculation & Data"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonReadCode5)
        Me.Panel1.Controls.Add(Me.ButtonWriteCode)
        Me.Panel1.Controls.Add(Me.TextBoxCode4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 187)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(339, 41)
        Me.Panel1.TabIndex = 173
        Me.Panel1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LabelKonstrukcija)
        Me.Panel3.Controls.Add(Me.LabelSlojSelected)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(399, 24)
        Me.Panel3.TabIndex = 189
        '
        'PanelProperties
        '
        Me.PanelProperties.Controls.Add(Me.ButtonF)
        Me.PanelProperties.Controls.Add(Me.ButtonPsi)
        Me.PanelProperties.Controls.Add(Me.ButtonIlustration)
        Me.PanelProperties.Controls.Add(Me.ButtonMore)
        Me.PanelProperties.Controls.Add(Me.ButtonProp)
        Me.PanelProperties.Controls.Add(Me.ButtonStructureProperties)
        Me.PanelProperties.Location = New System.Drawing.Point(6, 164)
        Me.PanelProperties.Name = "PanelProperties"
        Me.PanelProperties.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelProperties.Size = New System.Drawing.Size(36, 262)
        Me.PanelProperties.TabIndex = 190
        '
        'ButtonPsi
        '
        Me.ButtonPsi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonPsi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPsi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonPsi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPsi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPsi.ForeColor = System.Drawing.Color.Black
        Me.ButtonPsi.Location = New System.Drawing.Point(3, 180)
        Me.ButtonPsi.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonPsi.Name = "ButtonPsi"
        Me.ButtonPsi.Size = New System.Drawing.Size(30, 30)
        Me.ButtonPsi.TabIndex = 188
        Me.ButtonPsi.Text = "ψ"
        Me.ToolTip1.SetToolTip(Me.ButtonPsi, "Linear thermal bridges")
        Me.ButtonPsi.UseVisualStyleBackColor = False
        '
        'ButtonF
        '
        Me.ButtonF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonF.ForeColor = System.Drawing.Color.Black
        Me.ButtonF.Location = New System.Drawing.Point(3, 148)
        Me.ButtonF.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonF.Name = "ButtonF"
        Me.ButtonF.Size = New System.Drawing.Size(30, 30)
        Me.ButtonF.TabIndex = 189
        Me.ButtonF.Text = "F"
        Me.ToolTip1.SetToolTip(Me.ButtonF, "corrections for mechanical fasteners (EN ISO 6946)")
        Me.ButtonF.UseVisualStyleBackColor = False
        '
        'PanelLayerOperations
        '
        Me.PanelLayerOperations.Controls.Add(Me.ButtonMaterijali)
        Me.PanelLayerOperations.Controls.Add(Me.ButtonDelete)
        Me.PanelLayerOperations.Controls.Add(Me.ButtonMoveUp)
        Me.PanelLayerOperations.Controls.Add(Me.ButtonMoveDown)
        Me.PanelLayerOperations.Location = New System.Drawing.Point(6, 18)
        Me.PanelLayerOperations.Name = "PanelLayerOperations"
        Me.PanelLayerOperations.Size = New System.Drawing.Size(36, 143)
        Me.PanelLayerOperations.TabIndex = 191
        Me.PanelLayerOperations.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PanelLayerOperations)
        Me.GroupBox1.Controls.Add(Me.PanelProperties)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Location = New System.Drawing.Point(357, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.GroupBox1.Size = New System.Drawing.Size(46, 433)
        Me.GroupBox1.TabIndex = 192
        Me.GroupBox1.TabStop = False
        '
        'FormRumunijaSlojevi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 502)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ButtonOK)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormRumunijaSlojevi"
        Me.Padding = New System.Windows.Forms.Padding(4)
        Me.Text = "Romania - Layers in Structures"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PanelProperties.ResumeLayout(False)
        Me.PanelLayerOperations.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonReadCode5 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelR As System.Windows.Forms.Label
    Friend WithEvents LabelKonstrukcija As System.Windows.Forms.Label
    Friend WithEvents ButtonProp As System.Windows.Forms.Button
    Friend WithEvents LabelSlojSelected As System.Windows.Forms.Label
    Friend WithEvents ButtonWriteCode As System.Windows.Forms.Button
    Friend WithEvents TextBoxCode4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelUbasic As System.Windows.Forms.Label
    Friend WithEvents LabelUmax As System.Windows.Forms.Label
    Friend WithEvents ButtonUf As System.Windows.Forms.Button
    Friend WithEvents LabelRmin As System.Windows.Forms.Label
    Friend WithEvents ButtonLin As System.Windows.Forms.Button
    Friend WithEvents LabelSumaPsiL As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelUcor As System.Windows.Forms.Label
    Friend WithEvents LabelRcor As System.Windows.Forms.Label
    Friend WithEvents LabelUprim As System.Windows.Forms.Label
    Friend WithEvents LabelRprim As System.Windows.Forms.Label
    Friend WithEvents ButtonMaterijali As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents LabelRsi As System.Windows.Forms.Label
    Friend WithEvents LabelRse As System.Windows.Forms.Label
    Friend WithEvents ButtonMoveUp As System.Windows.Forms.Button
    Friend WithEvents ButtonMoveDown As System.Windows.Forms.Button
    Friend WithEvents ButtonIlustration As System.Windows.Forms.Button
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDraw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRbasic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKorekcija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLaKor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRkor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonMore As System.Windows.Forms.Button
    Friend WithEvents ButtonStructureProperties As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelProperties As System.Windows.Forms.Panel
    Friend WithEvents ButtonPsi As System.Windows.Forms.Button
    Friend WithEvents ButtonF As System.Windows.Forms.Button
    Friend WithEvents PanelLayerOperations As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
