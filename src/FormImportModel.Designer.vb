<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImportModel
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
        Me.DataGridViewModel = New System.Windows.Forms.DataGridView()
        Me.AreaTypeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.East = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.South = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.West = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.North = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotCalculated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.ButtonCreate = New System.Windows.Forms.Button()
        CType(Me.DataGridViewModel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewModel
        '
        Me.DataGridViewModel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewModel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewModel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AreaTypeID, Me.AreaType, Me.East, Me.South, Me.West, Me.North, Me.NotCalculated, Me.Sum})
        Me.DataGridViewModel.Location = New System.Drawing.Point(8, 8)
        Me.DataGridViewModel.Name = "DataGridViewModel"
        Me.DataGridViewModel.RowHeadersWidth = 20
        Me.DataGridViewModel.Size = New System.Drawing.Size(459, 210)
        Me.DataGridViewModel.TabIndex = 1
        '
        'AreaTypeID
        '
        Me.AreaTypeID.HeaderText = "ID"
        Me.AreaTypeID.Name = "AreaTypeID"
        Me.AreaTypeID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AreaTypeID.Width = 60
        '
        'AreaType
        '
        Me.AreaType.HeaderText = "Area type"
        Me.AreaType.Name = "AreaType"
        Me.AreaType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AreaType.Width = 70
        '
        'East
        '
        Me.East.HeaderText = "East"
        Me.East.Name = "East"
        Me.East.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.East.Width = 60
        '
        'South
        '
        Me.South.HeaderText = "South"
        Me.South.Name = "South"
        Me.South.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.South.Width = 60
        '
        'West
        '
        Me.West.HeaderText = "West"
        Me.West.Name = "West"
        '
        'North
        '
        Me.North.HeaderText = "North"
        Me.North.Name = "North"
        '
        'NotCalculated
        '
        Me.NotCalculated.HeaderText = "Not calculated"
        Me.NotCalculated.Name = "NotCalculated"
        '
        'Sum
        '
        Me.Sum.HeaderText = "Sum"
        Me.Sum.Name = "Sum"
        '
        'ButtonPaste
        '
        Me.ButtonPaste.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPaste.Location = New System.Drawing.Point(12, 231)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPaste.TabIndex = 2
        Me.ButtonPaste.Text = "Paste"
        Me.ButtonPaste.UseVisualStyleBackColor = True
        '
        'ButtonCreate
        '
        Me.ButtonCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCreate.Location = New System.Drawing.Point(102, 231)
        Me.ButtonCreate.Name = "ButtonCreate"
        Me.ButtonCreate.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCreate.TabIndex = 3
        Me.ButtonCreate.Text = "Create"
        Me.ButtonCreate.UseVisualStyleBackColor = True
        '
        'FormImportModel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 271)
        Me.Controls.Add(Me.ButtonCreate)
        Me.Controls.Add(Me.ButtonPaste)
        Me.Controls.Add(Me.DataGridViewModel)
        Me.Name = "FormImportModel"
        Me.Text = "FormImportModel"
        CType(Me.DataGridViewModel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewModel As System.Windows.Forms.DataGridView
    Friend WithEvents AreaTypeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents East As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents South As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents West As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents North As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotCalculated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonPaste As System.Windows.Forms.Button
    Friend WithEvents ButtonCreate As System.Windows.Forms.Button
End Class
