<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZone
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
        Me.DataGridViewZone = New System.Windows.Forms.DataGridView
        Me.ColumnZonaNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZonaID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZonaOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZonaTi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZonaPovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZonaColor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PropertyGridZone = New System.Windows.Forms.PropertyGrid
        Me.TextBoxZoneCode = New System.Windows.Forms.TextBox
        Me.LabelRow = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.LabelQt = New System.Windows.Forms.Label
        CType(Me.DataGridViewZone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewZone
        '
        Me.DataGridViewZone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewZone.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnZonaNum, Me.ColumnZonaID, Me.ColumnZonaOpis, Me.ColumnZonaTi, Me.ColumnZonaPovrsina, Me.ColumnZonaColor})
        Me.DataGridViewZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewZone.Location = New System.Drawing.Point(4, 17)
        Me.DataGridViewZone.Name = "DataGridViewZone"
        Me.DataGridViewZone.RowHeadersWidth = 20
        Me.DataGridViewZone.Size = New System.Drawing.Size(370, 234)
        Me.DataGridViewZone.TabIndex = 0
        '
        'ColumnZonaNum
        '
        Me.ColumnZonaNum.HeaderText = "Num"
        Me.ColumnZonaNum.Name = "ColumnZonaNum"
        Me.ColumnZonaNum.ReadOnly = True
        Me.ColumnZonaNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZonaNum.Width = 40
        '
        'ColumnZonaID
        '
        Me.ColumnZonaID.HeaderText = "ID"
        Me.ColumnZonaID.Name = "ColumnZonaID"
        Me.ColumnZonaID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZonaID.Width = 60
        '
        'ColumnZonaOpis
        '
        Me.ColumnZonaOpis.HeaderText = "Opis"
        Me.ColumnZonaOpis.Name = "ColumnZonaOpis"
        Me.ColumnZonaOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZonaOpis.Width = 70
        '
        'ColumnZonaTi
        '
        Me.ColumnZonaTi.HeaderText = "Ti [C]"
        Me.ColumnZonaTi.Name = "ColumnZonaTi"
        Me.ColumnZonaTi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZonaTi.Width = 60
        '
        'ColumnZonaPovrsina
        '
        Me.ColumnZonaPovrsina.HeaderText = "A [m2]"
        Me.ColumnZonaPovrsina.Name = "ColumnZonaPovrsina"
        Me.ColumnZonaPovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZonaPovrsina.Width = 60
        '
        'ColumnZonaColor
        '
        Me.ColumnZonaColor.HeaderText = "Color"
        Me.ColumnZonaColor.Name = "ColumnZonaColor"
        '
        'PropertyGridZone
        '
        Me.PropertyGridZone.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PropertyGridZone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridZone.HelpVisible = False
        Me.PropertyGridZone.Location = New System.Drawing.Point(4, 251)
        Me.PropertyGridZone.Name = "PropertyGridZone"
        Me.PropertyGridZone.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridZone.Size = New System.Drawing.Size(370, 150)
        Me.PropertyGridZone.TabIndex = 340
        Me.PropertyGridZone.ToolbarVisible = False
        Me.PropertyGridZone.ViewBackColor = System.Drawing.Color.White
        '
        'TextBoxZoneCode
        '
        Me.TextBoxZoneCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxZoneCode.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZoneCode.Location = New System.Drawing.Point(4, 587)
        Me.TextBoxZoneCode.Name = "TextBoxZoneCode"
        Me.TextBoxZoneCode.Size = New System.Drawing.Size(370, 18)
        Me.TextBoxZoneCode.TabIndex = 341
        '
        'LabelRow
        '
        Me.LabelRow.AutoSize = True
        Me.LabelRow.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelRow.Location = New System.Drawing.Point(4, 4)
        Me.LabelRow.Name = "LabelRow"
        Me.LabelRow.Size = New System.Drawing.Size(24, 13)
        Me.LabelRow.TabIndex = 342
        Me.LabelRow.Text = "row"
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(4, 401)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(370, 173)
        Me.ListBox1.TabIndex = 343
        '
        'LabelQt
        '
        Me.LabelQt.AutoSize = True
        Me.LabelQt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelQt.Location = New System.Drawing.Point(4, 574)
        Me.LabelQt.Name = "LabelQt"
        Me.LabelQt.Size = New System.Drawing.Size(18, 13)
        Me.LabelQt.TabIndex = 344
        Me.LabelQt.Text = "Qt"
        '
        'FormZone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(378, 609)
        Me.Controls.Add(Me.DataGridViewZone)
        Me.Controls.Add(Me.PropertyGridZone)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.LabelRow)
        Me.Controls.Add(Me.LabelQt)
        Me.Controls.Add(Me.TextBoxZoneCode)
        Me.Name = "FormZone"
        Me.Padding = New System.Windows.Forms.Padding(4)
        Me.Text = "FormZone"
        CType(Me.DataGridViewZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewZone As System.Windows.Forms.DataGridView
    Friend WithEvents PropertyGridZone As System.Windows.Forms.PropertyGrid
    Friend WithEvents TextBoxZoneCode As System.Windows.Forms.TextBox
    Friend WithEvents LabelRow As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LabelQt As System.Windows.Forms.Label
    Friend WithEvents ColumnZonaNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZonaID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZonaOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZonaTi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZonaPovrsina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZonaColor As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
