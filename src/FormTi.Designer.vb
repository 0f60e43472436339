<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTi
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnNamena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnGrejanjeTi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSatiGrejanjaDnevno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDanaGrejanjaNedeljno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonTransfer = New System.Windows.Forms.Button()
        Me.LabelIndex = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNamena, Me.ColumnGrejanjeTi, Me.ColumnSatiGrejanjaDnevno, Me.ColumnDanaGrejanjaNedeljno})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(5, 5)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.Size = New System.Drawing.Size(467, 385)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnNamena
        '
        Me.ColumnNamena.HeaderText = "Namena"
        Me.ColumnNamena.Name = "ColumnNamena"
        Me.ColumnNamena.ReadOnly = True
        Me.ColumnNamena.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNamena.Width = 150
        '
        'ColumnGrejanjeTi
        '
        Me.ColumnGrejanjeTi.HeaderText = "Grejanje Ti"
        Me.ColumnGrejanjeTi.Name = "ColumnGrejanjeTi"
        Me.ColumnGrejanjeTi.ReadOnly = True
        Me.ColumnGrejanjeTi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGrejanjeTi.Width = 70
        '
        'ColumnSatiGrejanjaDnevno
        '
        Me.ColumnSatiGrejanjaDnevno.HeaderText = "Sati grejanja dnevno"
        Me.ColumnSatiGrejanjaDnevno.Name = "ColumnSatiGrejanjaDnevno"
        Me.ColumnSatiGrejanjaDnevno.ReadOnly = True
        Me.ColumnSatiGrejanjaDnevno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnDanaGrejanjaNedeljno
        '
        Me.ColumnDanaGrejanjaNedeljno.HeaderText = "Dana grejanja sedmicno"
        Me.ColumnDanaGrejanjaNedeljno.Name = "ColumnDanaGrejanjaNedeljno"
        Me.ColumnDanaGrejanjaNedeljno.ReadOnly = True
        Me.ColumnDanaGrejanjaNedeljno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ButtonTransfer
        '
        Me.ButtonTransfer.BackColor = System.Drawing.Color.Gainsboro
        Me.ButtonTransfer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTransfer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonTransfer.FlatAppearance.BorderSize = 2
        Me.ButtonTransfer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTransfer.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTransfer.ForeColor = System.Drawing.Color.Black
        Me.ButtonTransfer.Location = New System.Drawing.Point(5, 352)
        Me.ButtonTransfer.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ButtonTransfer.Name = "ButtonTransfer"
        Me.ButtonTransfer.Size = New System.Drawing.Size(467, 38)
        Me.ButtonTransfer.TabIndex = 112
        Me.ButtonTransfer.Text = "Transfer >"
        Me.ButtonTransfer.UseVisualStyleBackColor = False
        '
        'LabelIndex
        '
        Me.LabelIndex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelIndex.AutoSize = True
        Me.LabelIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelIndex.Location = New System.Drawing.Point(451, 14)
        Me.LabelIndex.Name = "LabelIndex"
        Me.LabelIndex.Size = New System.Drawing.Size(9, 9)
        Me.LabelIndex.TabIndex = 181
        Me.LabelIndex.Text = "1"
        '
        'FormTi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(477, 395)
        Me.Controls.Add(Me.LabelIndex)
        Me.Controls.Add(Me.ButtonTransfer)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormTi"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Ti"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonTransfer As System.Windows.Forms.Button
    Friend WithEvents LabelIndex As System.Windows.Forms.Label
    Friend WithEvents ColumnNamena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnGrejanjeTi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSatiGrejanjaDnevno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDanaGrejanjaNedeljno As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
