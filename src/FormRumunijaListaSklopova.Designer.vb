<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRumunijaListaSklopova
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ColBr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTipOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonNew = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonDetails = New System.Windows.Forms.Button
        Me.ButtonRefresh = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColBr, Me.ColID, Me.ColTip, Me.ColNum, Me.ColTipOpis})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 21
        Me.DataGridView1.Size = New System.Drawing.Size(350, 118)
        Me.DataGridView1.TabIndex = 0
        '
        'ColBr
        '
        Me.ColBr.HeaderText = "Num"
        Me.ColBr.Name = "ColBr"
        Me.ColBr.ReadOnly = True
        Me.ColBr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColBr.Width = 30
        '
        'ColID
        '
        Me.ColID.HeaderText = "ID"
        Me.ColID.Name = "ColID"
        Me.ColID.ReadOnly = True
        Me.ColID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColTip
        '
        Me.ColTip.HeaderText = "tip"
        Me.ColTip.Name = "ColTip"
        Me.ColTip.ReadOnly = True
        Me.ColTip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTip.Visible = False
        Me.ColTip.Width = 30
        '
        'ColNum
        '
        Me.ColNum.HeaderText = "num"
        Me.ColNum.Name = "ColNum"
        Me.ColNum.ReadOnly = True
        Me.ColNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNum.Visible = False
        Me.ColNum.Width = 30
        '
        'ColTipOpis
        '
        Me.ColTipOpis.HeaderText = "Desr."
        Me.ColTipOpis.Name = "ColTipOpis"
        Me.ColTipOpis.ReadOnly = True
        Me.ColTipOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTipOpis.Width = 250
        '
        'ButtonNew
        '
        Me.ButtonNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNew.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNew.ForeColor = System.Drawing.Color.Black
        Me.ButtonNew.Location = New System.Drawing.Point(11, 16)
        Me.ButtonNew.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(55, 25)
        Me.ButtonNew.TabIndex = 246
        Me.ButtonNew.Text = "New"
        Me.ButtonNew.UseVisualStyleBackColor = False
        Me.ButtonNew.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonRefresh)
        Me.GroupBox1.Controls.Add(Me.ButtonDetails)
        Me.GroupBox1.Controls.Add(Me.ButtonNew)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Location = New System.Drawing.Point(350, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(75, 118)
        Me.GroupBox1.TabIndex = 247
        Me.GroupBox1.TabStop = False
        '
        'ButtonDetails
        '
        Me.ButtonDetails.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDetails.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDetails.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDetails.ForeColor = System.Drawing.Color.Black
        Me.ButtonDetails.Location = New System.Drawing.Point(11, 47)
        Me.ButtonDetails.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDetails.Name = "ButtonDetails"
        Me.ButtonDetails.Size = New System.Drawing.Size(55, 25)
        Me.ButtonDetails.TabIndex = 247
        Me.ButtonDetails.Text = "Details"
        Me.ButtonDetails.UseVisualStyleBackColor = False
        Me.ButtonDetails.Visible = False
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRefresh.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRefresh.ForeColor = System.Drawing.Color.Black
        Me.ButtonRefresh.Location = New System.Drawing.Point(11, 81)
        Me.ButtonRefresh.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(55, 25)
        Me.ButtonRefresh.TabIndex = 248
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        '
        'FormRumunijaListaSklopova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 118)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormRumunijaListaSklopova"
        Me.Text = "List of Structures"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ColBr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTipOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonDetails As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
End Class
