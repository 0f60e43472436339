<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPos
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
        Me.DataGridViewPos = New System.Windows.Forms.DataGridView
        Me.LabelRow = New System.Windows.Forms.Label
        Me.TextBoxPosCode = New System.Windows.Forms.TextBox
        Me.PropertyGridPos = New System.Windows.Forms.PropertyGrid
        Me.ColumnPosNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosPovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosSide1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosSide2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosTside1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosTside2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosDeltaT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosQ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPosQt = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewPos
        '
        Me.DataGridViewPos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewPos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPosNum, Me.ColumnPosID, Me.ColumnPosPovrsina, Me.ColumnPosSide1, Me.ColumnPosSide2, Me.ColumnPosU, Me.ColumnPosTside1, Me.ColumnPosTside2, Me.ColumnPosDeltaT, Me.ColumnPosQ, Me.ColumnPosQt})
        Me.DataGridViewPos.Location = New System.Drawing.Point(12, 25)
        Me.DataGridViewPos.Name = "DataGridViewPos"
        Me.DataGridViewPos.RowHeadersWidth = 20
        Me.DataGridViewPos.Size = New System.Drawing.Size(581, 170)
        Me.DataGridViewPos.TabIndex = 1
        '
        'LabelRow
        '
        Me.LabelRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRow.AutoSize = True
        Me.LabelRow.Location = New System.Drawing.Point(569, 9)
        Me.LabelRow.Name = "LabelRow"
        Me.LabelRow.Size = New System.Drawing.Size(24, 13)
        Me.LabelRow.TabIndex = 343
        Me.LabelRow.Text = "row"
        '
        'TextBoxPosCode
        '
        Me.TextBoxPosCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxPosCode.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPosCode.Location = New System.Drawing.Point(0, 411)
        Me.TextBoxPosCode.Name = "TextBoxPosCode"
        Me.TextBoxPosCode.Size = New System.Drawing.Size(605, 18)
        Me.TextBoxPosCode.TabIndex = 344
        '
        'PropertyGridPos
        '
        Me.PropertyGridPos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridPos.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridPos.HelpVisible = False
        Me.PropertyGridPos.Location = New System.Drawing.Point(12, 201)
        Me.PropertyGridPos.Name = "PropertyGridPos"
        Me.PropertyGridPos.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPos.Size = New System.Drawing.Size(581, 194)
        Me.PropertyGridPos.TabIndex = 345
        Me.PropertyGridPos.ToolbarVisible = False
        Me.PropertyGridPos.ViewBackColor = System.Drawing.Color.White
        '
        'ColumnPosNum
        '
        Me.ColumnPosNum.HeaderText = "Num"
        Me.ColumnPosNum.Name = "ColumnPosNum"
        Me.ColumnPosNum.ReadOnly = True
        Me.ColumnPosNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosNum.Width = 40
        '
        'ColumnPosID
        '
        Me.ColumnPosID.HeaderText = "ID"
        Me.ColumnPosID.Name = "ColumnPosID"
        Me.ColumnPosID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosID.Width = 60
        '
        'ColumnPosPovrsina
        '
        Me.ColumnPosPovrsina.HeaderText = "A [m2]"
        Me.ColumnPosPovrsina.Name = "ColumnPosPovrsina"
        Me.ColumnPosPovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosPovrsina.Width = 60
        '
        'ColumnPosSide1
        '
        Me.ColumnPosSide1.HeaderText = "Side 1"
        Me.ColumnPosSide1.Name = "ColumnPosSide1"
        Me.ColumnPosSide1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosSide1.Width = 60
        '
        'ColumnPosSide2
        '
        Me.ColumnPosSide2.HeaderText = "Side 2"
        Me.ColumnPosSide2.Name = "ColumnPosSide2"
        Me.ColumnPosSide2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosSide2.Width = 60
        '
        'ColumnPosU
        '
        Me.ColumnPosU.HeaderText = "U [W/m2K]"
        Me.ColumnPosU.Name = "ColumnPosU"
        Me.ColumnPosU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosU.Width = 60
        '
        'ColumnPosTside1
        '
        Me.ColumnPosTside1.HeaderText = "T side1 [C]"
        Me.ColumnPosTside1.Name = "ColumnPosTside1"
        Me.ColumnPosTside1.ReadOnly = True
        Me.ColumnPosTside1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosTside1.Width = 60
        '
        'ColumnPosTside2
        '
        Me.ColumnPosTside2.HeaderText = "T side2 [C]"
        Me.ColumnPosTside2.Name = "ColumnPosTside2"
        Me.ColumnPosTside2.ReadOnly = True
        Me.ColumnPosTside2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosTside2.Width = 60
        '
        'ColumnPosDeltaT
        '
        Me.ColumnPosDeltaT.HeaderText = "dT [C]"
        Me.ColumnPosDeltaT.Name = "ColumnPosDeltaT"
        Me.ColumnPosDeltaT.ReadOnly = True
        Me.ColumnPosDeltaT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosDeltaT.Width = 60
        '
        'ColumnPosQ
        '
        Me.ColumnPosQ.HeaderText = "q=dT*U [W/m2]"
        Me.ColumnPosQ.Name = "ColumnPosQ"
        Me.ColumnPosQ.ReadOnly = True
        '
        'ColumnPosQt
        '
        Me.ColumnPosQt.HeaderText = "Qt=q*A  [W]"
        Me.ColumnPosQt.Name = "ColumnPosQt"
        Me.ColumnPosQt.ReadOnly = True
        Me.ColumnPosQt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPosQt.Width = 60
        '
        'FormPos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(605, 429)
        Me.Controls.Add(Me.PropertyGridPos)
        Me.Controls.Add(Me.TextBoxPosCode)
        Me.Controls.Add(Me.LabelRow)
        Me.Controls.Add(Me.DataGridViewPos)
        Me.Name = "FormPos"
        Me.Text = "FormPos"
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewPos As System.Windows.Forms.DataGridView
    Friend WithEvents LabelRow As System.Windows.Forms.Label
    Friend WithEvents TextBoxPosCode As System.Windows.Forms.TextBox
    Friend WithEvents PropertyGridPos As System.Windows.Forms.PropertyGrid
    Friend WithEvents ColumnPosNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosPovrsina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosSide1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosSide2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosTside1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosTside2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosDeltaT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosQ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPosQt As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
