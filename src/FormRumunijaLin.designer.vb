<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRumunijaLin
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPsi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPsiL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelNumSelected = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonProp = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonDeteteSelected = New System.Windows.Forms.Button()
        Me.LabelSumaPsiL = New System.Windows.Forms.Label()
        Me.ButtonWriteCode = New System.Windows.Forms.Button()
        Me.ButtonReadCode = New System.Windows.Forms.Button()
        Me.TextBoxCode = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnCase, Me.ColumnPsi, Me.ColumnL, Me.ColumnPsiL})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 38)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(510, 222)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 50
        '
        'ColumnCase
        '
        Me.ColumnCase.HeaderText = "Case"
        Me.ColumnCase.Name = "ColumnCase"
        Me.ColumnCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnCase.Width = 80
        '
        'ColumnPsi
        '
        Me.ColumnPsi.HeaderText = "ψ  [W/mK]"
        Me.ColumnPsi.Name = "ColumnPsi"
        Me.ColumnPsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsi.Width = 80
        '
        'ColumnL
        '
        Me.ColumnL.HeaderText = "l [m]"
        Me.ColumnL.Name = "ColumnL"
        Me.ColumnL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnL.Width = 80
        '
        'ColumnPsiL
        '
        Me.ColumnPsiL.HeaderText = "ψ * l   [W/K]"
        Me.ColumnPsiL.Name = "ColumnPsiL"
        Me.ColumnPsiL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelNumSelected
        '
        Me.LabelNumSelected.AutoSize = True
        Me.LabelNumSelected.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelNumSelected.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumSelected.Location = New System.Drawing.Point(4, 4)
        Me.LabelNumSelected.Name = "LabelNumSelected"
        Me.LabelNumSelected.Size = New System.Drawing.Size(91, 16)
        Me.LabelNumSelected.TabIndex = 126
        Me.LabelNumSelected.Text = "Selected - none"
        Me.ToolTip1.SetToolTip(Me.LabelNumSelected, "selected")
        '
        'ButtonProp
        '
        Me.ButtonProp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonProp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonProp.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonProp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonProp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonProp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProp.ForeColor = System.Drawing.Color.Black
        Me.ButtonProp.Location = New System.Drawing.Point(433, 4)
        Me.ButtonProp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonProp.Name = "ButtonProp"
        Me.ButtonProp.Size = New System.Drawing.Size(73, 30)
        Me.ButtonProp.TabIndex = 171
        Me.ButtonProp.Text = "Properties"
        Me.ToolTip1.SetToolTip(Me.ButtonProp, "Properties")
        Me.ButtonProp.UseVisualStyleBackColor = False
        '
        'ButtonAdd
        '
        Me.ButtonAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAdd.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAdd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdd.ForeColor = System.Drawing.Color.Black
        Me.ButtonAdd.Location = New System.Drawing.Point(287, 4)
        Me.ButtonAdd.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(73, 30)
        Me.ButtonAdd.TabIndex = 179
        Me.ButtonAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd, "Add")
        Me.ButtonAdd.UseVisualStyleBackColor = False
        '
        'ButtonDeteteSelected
        '
        Me.ButtonDeteteSelected.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeteteSelected.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDeteteSelected.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonDeteteSelected.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeteteSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeteteSelected.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeteteSelected.ForeColor = System.Drawing.Color.Black
        Me.ButtonDeteteSelected.Location = New System.Drawing.Point(360, 4)
        Me.ButtonDeteteSelected.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonDeteteSelected.Name = "ButtonDeteteSelected"
        Me.ButtonDeteteSelected.Size = New System.Drawing.Size(73, 30)
        Me.ButtonDeteteSelected.TabIndex = 180
        Me.ButtonDeteteSelected.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.ButtonDeteteSelected, "Delete")
        Me.ButtonDeteteSelected.UseVisualStyleBackColor = False
        '
        'LabelSumaPsiL
        '
        Me.LabelSumaPsiL.AutoSize = True
        Me.LabelSumaPsiL.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaPsiL.Location = New System.Drawing.Point(172, 4)
        Me.LabelSumaPsiL.Name = "LabelSumaPsiL"
        Me.LabelSumaPsiL.Size = New System.Drawing.Size(42, 20)
        Me.LabelSumaPsiL.TabIndex = 172
        Me.LabelSumaPsiL.Text = "Σ(ψ*l)"
        Me.ToolTip1.SetToolTip(Me.LabelSumaPsiL, "Total")
        '
        'ButtonWriteCode
        '
        Me.ButtonWriteCode.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonWriteCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonWriteCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonWriteCode.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonWriteCode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonWriteCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWriteCode.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWriteCode.ForeColor = System.Drawing.Color.White
        Me.ButtonWriteCode.Location = New System.Drawing.Point(0, 321)
        Me.ButtonWriteCode.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonWriteCode.Name = "ButtonWriteCode"
        Me.ButtonWriteCode.Size = New System.Drawing.Size(510, 37)
        Me.ButtonWriteCode.TabIndex = 174
        Me.ButtonWriteCode.Text = "Update"
        Me.ToolTip1.SetToolTip(Me.ButtonWriteCode, "Cofirm changes")
        Me.ButtonWriteCode.UseVisualStyleBackColor = False
        '
        'ButtonReadCode
        '
        Me.ButtonReadCode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonReadCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonReadCode.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonReadCode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonReadCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReadCode.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReadCode.ForeColor = System.Drawing.Color.Black
        Me.ButtonReadCode.Location = New System.Drawing.Point(3, 3)
        Me.ButtonReadCode.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ButtonReadCode.Name = "ButtonReadCode"
        Me.ButtonReadCode.Size = New System.Drawing.Size(74, 24)
        Me.ButtonReadCode.TabIndex = 175
        Me.ButtonReadCode.Text = "Read Code"
        Me.ToolTip1.SetToolTip(Me.ButtonReadCode, "Read Code")
        Me.ButtonReadCode.UseVisualStyleBackColor = False
        '
        'TextBoxCode
        '
        Me.TextBoxCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxCode.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCode.Location = New System.Drawing.Point(77, 3)
        Me.TextBoxCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxCode.Name = "TextBoxCode"
        Me.TextBoxCode.Size = New System.Drawing.Size(430, 21)
        Me.TextBoxCode.TabIndex = 173
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelNumSelected)
        Me.Panel1.Controls.Add(Me.ButtonAdd)
        Me.Panel1.Controls.Add(Me.ButtonDeteteSelected)
        Me.Panel1.Controls.Add(Me.ButtonProp)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel1.Size = New System.Drawing.Size(510, 38)
        Me.Panel1.TabIndex = 176
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBoxCode)
        Me.Panel2.Controls.Add(Me.ButtonReadCode)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 291)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel2.Size = New System.Drawing.Size(510, 30)
        Me.Panel2.TabIndex = 177
        Me.Panel2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LabelSumaPsiL)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 260)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(510, 31)
        Me.Panel3.TabIndex = 178
        '
        'FormRumunijaLin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 358)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonWriteCode)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormRumunijaLin"
        Me.Text = "Romania - Linear thermal bridges"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LabelNumSelected As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonProp As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonDeteteSelected As System.Windows.Forms.Button
    Friend WithEvents LabelSumaPsiL As System.Windows.Forms.Label
    Friend WithEvents TextBoxCode As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWriteCode As System.Windows.Forms.Button
    Friend WithEvents ButtonReadCode As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsiL As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
