<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGrid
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
        Me.TextBoxZonaID = New System.Windows.Forms.TextBox()
        Me.TextBoxGridCode = New System.Windows.Forms.TextBox()
        Me.ButtonSelectByZoneID = New System.Windows.Forms.Button()
        Me.LabelBrojac = New System.Windows.Forms.Label()
        Me.TextBoxGridSizeCode = New System.Windows.Forms.TextBox()
        Me.LabelSelectedCellsArea = New System.Windows.Forms.Label()
        Me.LabelLevel = New System.Windows.Forms.Label()
        Me.ComboBoxLevel = New System.Windows.Forms.ComboBox()
        Me.LabelKolona = New System.Windows.Forms.Label()
        Me.LabelRed = New System.Windows.Forms.Label()
        Me.PropertyGridCell = New System.Windows.Forms.PropertyGrid()
        Me.LabelLevelArea = New System.Windows.Forms.Label()
        Me.PropertyGridLevels = New System.Windows.Forms.PropertyGrid()
        Me.LabelCells = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.LabelZoom = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(54, 51)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(522, 333)
        Me.DataGridView1.TabIndex = 0
        '
        'TextBoxZonaID
        '
        Me.TextBoxZonaID.Location = New System.Drawing.Point(160, 12)
        Me.TextBoxZonaID.Name = "TextBoxZonaID"
        Me.TextBoxZonaID.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxZonaID.TabIndex = 1
        '
        'TextBoxGridCode
        '
        Me.TextBoxGridCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxGridCode.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGridCode.Location = New System.Drawing.Point(0, 408)
        Me.TextBoxGridCode.Name = "TextBoxGridCode"
        Me.TextBoxGridCode.Size = New System.Drawing.Size(889, 18)
        Me.TextBoxGridCode.TabIndex = 345
        '
        'ButtonSelectByZoneID
        '
        Me.ButtonSelectByZoneID.Location = New System.Drawing.Point(54, 9)
        Me.ButtonSelectByZoneID.Name = "ButtonSelectByZoneID"
        Me.ButtonSelectByZoneID.Size = New System.Drawing.Size(100, 26)
        Me.ButtonSelectByZoneID.TabIndex = 346
        Me.ButtonSelectByZoneID.Text = "Selected by ID"
        Me.ButtonSelectByZoneID.UseVisualStyleBackColor = True
        '
        'LabelBrojac
        '
        Me.LabelBrojac.AutoSize = True
        Me.LabelBrojac.Location = New System.Drawing.Point(231, 15)
        Me.LabelBrojac.Name = "LabelBrojac"
        Me.LabelBrojac.Size = New System.Drawing.Size(34, 13)
        Me.LabelBrojac.TabIndex = 347
        Me.LabelBrojac.Text = "count"
        '
        'TextBoxGridSizeCode
        '
        Me.TextBoxGridSizeCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxGridSizeCode.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGridSizeCode.Location = New System.Drawing.Point(0, 390)
        Me.TextBoxGridSizeCode.Name = "TextBoxGridSizeCode"
        Me.TextBoxGridSizeCode.Size = New System.Drawing.Size(889, 18)
        Me.TextBoxGridSizeCode.TabIndex = 351
        '
        'LabelSelectedCellsArea
        '
        Me.LabelSelectedCellsArea.AutoSize = True
        Me.LabelSelectedCellsArea.Location = New System.Drawing.Point(325, 16)
        Me.LabelSelectedCellsArea.Name = "LabelSelectedCellsArea"
        Me.LabelSelectedCellsArea.Size = New System.Drawing.Size(29, 13)
        Me.LabelSelectedCellsArea.TabIndex = 354
        Me.LabelSelectedCellsArea.Text = "Area"
        '
        'LabelLevel
        '
        Me.LabelLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLevel.AutoSize = True
        Me.LabelLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLevel.Location = New System.Drawing.Point(586, 28)
        Me.LabelLevel.Name = "LabelLevel"
        Me.LabelLevel.Size = New System.Drawing.Size(46, 16)
        Me.LabelLevel.TabIndex = 358
        Me.LabelLevel.Text = "Level"
        '
        'ComboBoxLevel
        '
        Me.ComboBoxLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxLevel.FormattingEnabled = True
        Me.ComboBoxLevel.Location = New System.Drawing.Point(685, 28)
        Me.ComboBoxLevel.Name = "ComboBoxLevel"
        Me.ComboBoxLevel.Size = New System.Drawing.Size(67, 21)
        Me.ComboBoxLevel.TabIndex = 357
        Me.ComboBoxLevel.Text = "0"
        '
        'LabelKolona
        '
        Me.LabelKolona.AutoSize = True
        Me.LabelKolona.Location = New System.Drawing.Point(492, 19)
        Me.LabelKolona.Name = "LabelKolona"
        Me.LabelKolona.Size = New System.Drawing.Size(21, 13)
        Me.LabelKolona.TabIndex = 361
        Me.LabelKolona.Text = "kol"
        '
        'LabelRed
        '
        Me.LabelRed.AutoSize = True
        Me.LabelRed.Location = New System.Drawing.Point(537, 19)
        Me.LabelRed.Name = "LabelRed"
        Me.LabelRed.Size = New System.Drawing.Size(22, 13)
        Me.LabelRed.TabIndex = 360
        Me.LabelRed.Text = "red"
        '
        'PropertyGridCell
        '
        Me.PropertyGridCell.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridCell.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridCell.HelpVisible = False
        Me.PropertyGridCell.Location = New System.Drawing.Point(582, 175)
        Me.PropertyGridCell.Name = "PropertyGridCell"
        Me.PropertyGridCell.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridCell.Size = New System.Drawing.Size(283, 209)
        Me.PropertyGridCell.TabIndex = 362
        Me.PropertyGridCell.ToolbarVisible = False
        Me.PropertyGridCell.ViewBackColor = System.Drawing.Color.White
        '
        'LabelLevelArea
        '
        Me.LabelLevelArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLevelArea.AutoSize = True
        Me.LabelLevelArea.Location = New System.Drawing.Point(807, 35)
        Me.LabelLevelArea.Name = "LabelLevelArea"
        Me.LabelLevelArea.Size = New System.Drawing.Size(58, 13)
        Me.LabelLevelArea.TabIndex = 363
        Me.LabelLevelArea.Text = "Level Area"
        '
        'PropertyGridLevels
        '
        Me.PropertyGridLevels.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridLevels.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridLevels.HelpVisible = False
        Me.PropertyGridLevels.Location = New System.Drawing.Point(582, 51)
        Me.PropertyGridLevels.Name = "PropertyGridLevels"
        Me.PropertyGridLevels.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridLevels.Size = New System.Drawing.Size(283, 102)
        Me.PropertyGridLevels.TabIndex = 364
        Me.PropertyGridLevels.ToolbarVisible = False
        Me.PropertyGridLevels.ViewBackColor = System.Drawing.Color.White
        '
        'LabelCells
        '
        Me.LabelCells.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCells.AutoSize = True
        Me.LabelCells.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCells.Location = New System.Drawing.Point(582, 156)
        Me.LabelCells.Name = "LabelCells"
        Me.LabelCells.Size = New System.Drawing.Size(43, 16)
        Me.LabelCells.TabIndex = 365
        Me.LabelCells.Text = "Cells"
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 2
        Me.TrackBar1.Location = New System.Drawing.Point(3, 52)
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 332)
        Me.TrackBar1.TabIndex = 366
        Me.TrackBar1.Value = 1
        '
        'LabelZoom
        '
        Me.LabelZoom.AutoSize = True
        Me.LabelZoom.Location = New System.Drawing.Point(12, 36)
        Me.LabelZoom.Name = "LabelZoom"
        Me.LabelZoom.Size = New System.Drawing.Size(34, 13)
        Me.LabelZoom.TabIndex = 367
        Me.LabelZoom.Text = "Zoom"
        '
        'FormGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(889, 426)
        Me.Controls.Add(Me.LabelZoom)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.LabelCells)
        Me.Controls.Add(Me.PropertyGridLevels)
        Me.Controls.Add(Me.LabelLevelArea)
        Me.Controls.Add(Me.PropertyGridCell)
        Me.Controls.Add(Me.LabelKolona)
        Me.Controls.Add(Me.LabelRed)
        Me.Controls.Add(Me.LabelLevel)
        Me.Controls.Add(Me.ComboBoxLevel)
        Me.Controls.Add(Me.LabelSelectedCellsArea)
        Me.Controls.Add(Me.TextBoxGridSizeCode)
        Me.Controls.Add(Me.LabelBrojac)
        Me.Controls.Add(Me.ButtonSelectByZoneID)
        Me.Controls.Add(Me.TextBoxGridCode)
        Me.Controls.Add(Me.TextBoxZonaID)
        Me.DoubleBuffered = True
        Me.Name = "FormGrid"
        Me.Text = "FormGrid"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxZonaID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGridCode As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSelectByZoneID As System.Windows.Forms.Button
    Friend WithEvents LabelBrojac As System.Windows.Forms.Label
    Friend WithEvents TextBoxGridSizeCode As System.Windows.Forms.TextBox
    Friend WithEvents LabelSelectedCellsArea As System.Windows.Forms.Label
    Friend WithEvents LabelLevel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLevel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelKolona As System.Windows.Forms.Label
    Friend WithEvents LabelRed As System.Windows.Forms.Label
    Friend WithEvents PropertyGridCell As System.Windows.Forms.PropertyGrid
    Friend WithEvents LabelLevelArea As System.Windows.Forms.Label
    Friend WithEvents PropertyGridLevels As System.Windows.Forms.PropertyGrid
    Friend WithEvents LabelCells As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents LabelZoom As System.Windows.Forms.Label
End Class
