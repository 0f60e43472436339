<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGridPic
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
        Me.ColumnE = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnS = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnW = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnN = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnE, Me.ColumnS, Me.ColumnW, Me.ColumnN})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(584, 234)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnE
        '
        Me.ColumnE.HeaderText = "Istok"
        Me.ColumnE.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.ColumnE.Name = "ColumnE"
        Me.ColumnE.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnE.Width = 200
        '
        'ColumnS
        '
        Me.ColumnS.HeaderText = "Jug"
        Me.ColumnS.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.ColumnS.Name = "ColumnS"
        Me.ColumnS.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnS.Width = 200
        '
        'ColumnW
        '
        Me.ColumnW.HeaderText = "Zapad"
        Me.ColumnW.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.ColumnW.Name = "ColumnW"
        Me.ColumnW.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnW.Width = 200
        '
        'ColumnN
        '
        Me.ColumnN.HeaderText = "Sever"
        Me.ColumnN.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.ColumnN.Name = "ColumnN"
        Me.ColumnN.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnN.Width = 200
        '
        'FormGridPic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 234)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "FormGridPic"
        Me.Text = "Ilustracija pozicije u odnosu na orijentaciju"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnE As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnS As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnW As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnN As System.Windows.Forms.DataGridViewImageColumn
End Class
