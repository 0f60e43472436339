<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormG2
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
        Me.ColumnPovrsinaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUkupnaPovrsinaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnObimProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUkupniObimProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDuzinaSpojnicaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUkupnaDuzinaSpojnicaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPovrsinaProzora, Me.ColumnUkupnaPovrsinaProzora, Me.ColumnObimProzora, Me.ColumnUkupniObimProzora, Me.ColumnDuzinaSpojnicaProzora, Me.ColumnUkupnaDuzinaSpojnicaProzora})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.Size = New System.Drawing.Size(484, 361)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnPovrsinaProzora
        '
        Me.ColumnPovrsinaProzora.HeaderText = "A [m²]"
        Me.ColumnPovrsinaProzora.Name = "ColumnPovrsinaProzora"
        Me.ColumnPovrsinaProzora.ReadOnly = True
        Me.ColumnPovrsinaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPovrsinaProzora.Width = 75
        '
        'ColumnUkupnaPovrsinaProzora
        '
        Me.ColumnUkupnaPovrsinaProzora.HeaderText = "ΣA [m²]"
        Me.ColumnUkupnaPovrsinaProzora.Name = "ColumnUkupnaPovrsinaProzora"
        Me.ColumnUkupnaPovrsinaProzora.ReadOnly = True
        Me.ColumnUkupnaPovrsinaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUkupnaPovrsinaProzora.Width = 75
        '
        'ColumnObimProzora
        '
        Me.ColumnObimProzora.HeaderText = "O [m]"
        Me.ColumnObimProzora.Name = "ColumnObimProzora"
        Me.ColumnObimProzora.ReadOnly = True
        Me.ColumnObimProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnObimProzora.Width = 75
        '
        'ColumnUkupniObimProzora
        '
        Me.ColumnUkupniObimProzora.HeaderText = "ΣO [m]"
        Me.ColumnUkupniObimProzora.Name = "ColumnUkupniObimProzora"
        Me.ColumnUkupniObimProzora.ReadOnly = True
        Me.ColumnUkupniObimProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUkupniObimProzora.Width = 75
        '
        'ColumnDuzinaSpojnicaProzora
        '
        Me.ColumnDuzinaSpojnicaProzora.HeaderText = "l [m]"
        Me.ColumnDuzinaSpojnicaProzora.Name = "ColumnDuzinaSpojnicaProzora"
        Me.ColumnDuzinaSpojnicaProzora.ReadOnly = True
        Me.ColumnDuzinaSpojnicaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDuzinaSpojnicaProzora.Width = 75
        '
        'ColumnUkupnaDuzinaSpojnicaProzora
        '
        Me.ColumnUkupnaDuzinaSpojnicaProzora.HeaderText = "Σl [m]"
        Me.ColumnUkupnaDuzinaSpojnicaProzora.Name = "ColumnUkupnaDuzinaSpojnicaProzora"
        Me.ColumnUkupnaDuzinaSpojnicaProzora.ReadOnly = True
        Me.ColumnUkupnaDuzinaSpojnicaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUkupnaDuzinaSpojnicaProzora.Width = 75
        '
        'FormG2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "FormG2"
        Me.Text = "G2"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnPovrsinaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUkupnaPovrsinaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnObimProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUkupniObimProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDuzinaSpojnicaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUkupnaDuzinaSpojnicaProzora As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
