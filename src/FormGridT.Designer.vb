<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGridT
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
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnZona = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnHD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnHDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonOK = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnLocation, Me.ColumnZona, Me.ColumnTe, Me.ColumnTa, Me.ColumnHD, Me.ColumnHDD})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 29)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(506, 281)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.Width = 50
        '
        'ColumnLocation
        '
        Me.ColumnLocation.HeaderText = "Location"
        Me.ColumnLocation.Name = "ColumnLocation"
        '
        'ColumnZona
        '
        Me.ColumnZona.HeaderText = "Zona"
        Me.ColumnZona.Name = "ColumnZona"
        Me.ColumnZona.Width = 50
        '
        'ColumnTe
        '
        Me.ColumnTe.HeaderText = "Te"
        Me.ColumnTe.Name = "ColumnTe"
        Me.ColumnTe.Width = 50
        '
        'ColumnTa
        '
        Me.ColumnTa.HeaderText = "Ta"
        Me.ColumnTa.Name = "ColumnTa"
        Me.ColumnTa.Width = 50
        '
        'ColumnHD
        '
        Me.ColumnHD.HeaderText = "HD"
        Me.ColumnHD.Name = "ColumnHD"
        Me.ColumnHD.Width = 50
        '
        'ColumnHDD
        '
        Me.ColumnHDD.HeaderText = "HDD"
        Me.ColumnHDD.Name = "ColumnHDD"
        Me.ColumnHDD.Width = 70
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(506, 29)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonOK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 310)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(506, 46)
        Me.Panel2.TabIndex = 2
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.ForeColor = System.Drawing.Color.White
        Me.ButtonOK.Location = New System.Drawing.Point(5, 5)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(496, 36)
        Me.ButtonOK.TabIndex = 163
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'FormGridT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 356)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormGridT"
        Me.Text = "GridT"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnHD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnHDD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
