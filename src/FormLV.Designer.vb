<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLV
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
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.LabelSelRowNaslov = New System.Windows.Forms.Label
        Me.LabelSelRow = New System.Windows.Forms.Label
        Me.RadioButtonLe = New System.Windows.Forms.RadioButton
        Me.RadioButtonLoi = New System.Windows.Forms.RadioButton
        Me.RadioButtonLi = New System.Windows.Forms.RadioButton
        Me.ButtonSklop1 = New System.Windows.Forms.Button
        Me.ButtonSklop2 = New System.Windows.Forms.Button
        Me.LabelSumaLPsiUsv = New System.Windows.Forms.Label
        Me.PropertyGridLV = New System.Windows.Forms.PropertyGrid
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnENcase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnImage1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnImage2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnIDsklop1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnIDsklop2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLoi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPsiI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPsiE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPsiOI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnL2D = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLe_PsiE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLoi_PsiOI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLi_psiI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelTop.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelTop
        '
        Me.PanelTop.Controls.Add(Me.LabelSelRowNaslov)
        Me.PanelTop.Controls.Add(Me.LabelSelRow)
        Me.PanelTop.Controls.Add(Me.RadioButtonLe)
        Me.PanelTop.Controls.Add(Me.RadioButtonLoi)
        Me.PanelTop.Controls.Add(Me.RadioButtonLi)
        Me.PanelTop.Controls.Add(Me.ButtonSklop1)
        Me.PanelTop.Controls.Add(Me.ButtonSklop2)
        Me.PanelTop.Controls.Add(Me.LabelSumaLPsiUsv)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(984, 56)
        Me.PanelTop.TabIndex = 0
        '
        'LabelSelRowNaslov
        '
        Me.LabelSelRowNaslov.AutoSize = True
        Me.LabelSelRowNaslov.Location = New System.Drawing.Point(8, 8)
        Me.LabelSelRowNaslov.Name = "LabelSelRowNaslov"
        Me.LabelSelRowNaslov.Size = New System.Drawing.Size(30, 16)
        Me.LabelSelRowNaslov.TabIndex = 0
        Me.LabelSelRowNaslov.Text = "num."
        '
        'LabelSelRow
        '
        Me.LabelSelRow.AutoSize = True
        Me.LabelSelRow.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelRow.Location = New System.Drawing.Point(44, 8)
        Me.LabelSelRow.Name = "LabelSelRow"
        Me.LabelSelRow.Size = New System.Drawing.Size(12, 16)
        Me.LabelSelRow.TabIndex = 1
        Me.LabelSelRow.Text = "1"
        '
        'RadioButtonLe
        '
        Me.RadioButtonLe.AutoSize = True
        Me.RadioButtonLe.Checked = True
        Me.RadioButtonLe.Location = New System.Drawing.Point(90, 6)
        Me.RadioButtonLe.Name = "RadioButtonLe"
        Me.RadioButtonLe.Size = New System.Drawing.Size(90, 20)
        Me.RadioButtonLe.TabIndex = 2
        Me.RadioButtonLe.TabStop = True
        Me.RadioButtonLe.Text = "L.e · ψ,e"
        Me.RadioButtonLe.UseVisualStyleBackColor = True
        '
        'RadioButtonLoi
        '
        Me.RadioButtonLoi.AutoSize = True
        Me.RadioButtonLoi.Location = New System.Drawing.Point(190, 6)
        Me.RadioButtonLoi.Name = "RadioButtonLoi"
        Me.RadioButtonLoi.Size = New System.Drawing.Size(90, 20)
        Me.RadioButtonLoi.TabIndex = 3
        Me.RadioButtonLoi.Text = "L.oi · ψ,oi"
        Me.RadioButtonLoi.UseVisualStyleBackColor = True
        '
        'RadioButtonLi
        '
        Me.RadioButtonLi.AutoSize = True
        Me.RadioButtonLi.Location = New System.Drawing.Point(290, 6)
        Me.RadioButtonLi.Name = "RadioButtonLi"
        Me.RadioButtonLi.Size = New System.Drawing.Size(90, 20)
        Me.RadioButtonLi.TabIndex = 4
        Me.RadioButtonLi.Text = "L.i · ψ,i"
        Me.RadioButtonLi.UseVisualStyleBackColor = True
        '
        'ButtonSklop1
        '
        Me.ButtonSklop1.Location = New System.Drawing.Point(400, 4)
        Me.ButtonSklop1.Name = "ButtonSklop1"
        Me.ButtonSklop1.Size = New System.Drawing.Size(90, 24)
        Me.ButtonSklop1.TabIndex = 5
        Me.ButtonSklop1.Text = "Sklop 1 ..."
        Me.ButtonSklop1.UseVisualStyleBackColor = True
        '
        'ButtonSklop2
        '
        Me.ButtonSklop2.Location = New System.Drawing.Point(496, 4)
        Me.ButtonSklop2.Name = "ButtonSklop2"
        Me.ButtonSklop2.Size = New System.Drawing.Size(90, 24)
        Me.ButtonSklop2.TabIndex = 6
        Me.ButtonSklop2.Text = "Sklop 2 ..."
        Me.ButtonSklop2.UseVisualStyleBackColor = True
        '
        'LabelSumaLPsiUsv
        '
        Me.LabelSumaLPsiUsv.AutoSize = True
        Me.LabelSumaLPsiUsv.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaLPsiUsv.Location = New System.Drawing.Point(8, 34)
        Me.LabelSumaLPsiUsv.Name = "LabelSumaLPsiUsv"
        Me.LabelSumaLPsiUsv.Size = New System.Drawing.Size(150, 16)
        Me.LabelSumaLPsiUsv.TabIndex = 7
        Me.LabelSumaLPsiUsv.Text = "Σ L·ψ = Htb = 0.000 W/K"
        '
        'PropertyGridLV
        '
        Me.PropertyGridLV.Dock = System.Windows.Forms.DockStyle.Right
        Me.PropertyGridLV.Location = New System.Drawing.Point(704, 56)
        Me.PropertyGridLV.Name = "PropertyGridLV"
        Me.PropertyGridLV.Size = New System.Drawing.Size(280, 505)
        Me.PropertyGridLV.TabIndex = 2
        Me.PropertyGridLV.ToolbarVisible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnID, Me.ColumnENcase, Me.ColumnImage1, Me.ColumnImage2, Me.ColumnIDsklop1, Me.ColumnIDsklop2, Me.ColumnLi, Me.ColumnLe, Me.ColumnLoi, Me.ColumnPsiI, Me.ColumnPsiE, Me.ColumnPsiOI, Me.ColumnL2D, Me.ColumnLe_PsiE, Me.ColumnLoi_PsiOI, Me.ColumnLi_psiI})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 56)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(704, 505)
        Me.DataGridView1.TabIndex = 1
        '
        'ColumnID
        '
        Me.ColumnID.HeaderText = "ID"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnID.Width = 60
        '
        'ColumnENcase
        '
        Me.ColumnENcase.HeaderText = "EN case"
        Me.ColumnENcase.Name = "ColumnENcase"
        Me.ColumnENcase.ReadOnly = True
        Me.ColumnENcase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnENcase.Width = 55
        '
        'ColumnImage1
        '
        Me.ColumnImage1.HeaderText = "Image 1"
        Me.ColumnImage1.Name = "ColumnImage1"
        Me.ColumnImage1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnImage1.Width = 80
        '
        'ColumnImage2
        '
        Me.ColumnImage2.HeaderText = "Image 2"
        Me.ColumnImage2.Name = "ColumnImage2"
        Me.ColumnImage2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnImage2.Width = 80
        '
        'ColumnIDsklop1
        '
        Me.ColumnIDsklop1.HeaderText = "Sklop 1"
        Me.ColumnIDsklop1.Name = "ColumnIDsklop1"
        Me.ColumnIDsklop1.ReadOnly = True
        Me.ColumnIDsklop1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnIDsklop1.Width = 60
        '
        'ColumnIDsklop2
        '
        Me.ColumnIDsklop2.HeaderText = "Sklop 2"
        Me.ColumnIDsklop2.Name = "ColumnIDsklop2"
        Me.ColumnIDsklop2.ReadOnly = True
        Me.ColumnIDsklop2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnIDsklop2.Width = 60
        '
        'ColumnLi
        '
        Me.ColumnLi.HeaderText = "L.i [m]"
        Me.ColumnLi.Name = "ColumnLi"
        Me.ColumnLi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLi.Width = 55
        '
        'ColumnLe
        '
        Me.ColumnLe.HeaderText = "L.e [m]"
        Me.ColumnLe.Name = "ColumnLe"
        Me.ColumnLe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLe.Width = 55
        '
        'ColumnLoi
        '
        Me.ColumnLoi.HeaderText = "L.oi [m]"
        Me.ColumnLoi.Name = "ColumnLoi"
        Me.ColumnLoi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLoi.Width = 55
        '
        'ColumnPsiI
        '
        Me.ColumnPsiI.HeaderText = "ψ,i [W/mK]"
        Me.ColumnPsiI.Name = "ColumnPsiI"
        Me.ColumnPsiI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsiI.Width = 60
        '
        'ColumnPsiE
        '
        Me.ColumnPsiE.HeaderText = "ψ,e [W/mK]"
        Me.ColumnPsiE.Name = "ColumnPsiE"
        Me.ColumnPsiE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsiE.Width = 60
        '
        'ColumnPsiOI
        '
        Me.ColumnPsiOI.HeaderText = "ψ,oi [W/mK]"
        Me.ColumnPsiOI.Name = "ColumnPsiOI"
        Me.ColumnPsiOI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsiOI.Width = 60
        '
        'ColumnL2D
        '
        Me.ColumnL2D.HeaderText = "L2D [W/mK]"
        Me.ColumnL2D.Name = "ColumnL2D"
        Me.ColumnL2D.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnL2D.Width = 60
        '
        'ColumnLe_PsiE
        '
        Me.ColumnLe_PsiE.HeaderText = "L.e·ψ,e [W/K]"
        Me.ColumnLe_PsiE.Name = "ColumnLe_PsiE"
        Me.ColumnLe_PsiE.ReadOnly = True
        Me.ColumnLe_PsiE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLe_PsiE.Width = 70
        '
        'ColumnLoi_PsiOI
        '
        Me.ColumnLoi_PsiOI.HeaderText = "L.oi·ψ,oi [W/K]"
        Me.ColumnLoi_PsiOI.Name = "ColumnLoi_PsiOI"
        Me.ColumnLoi_PsiOI.ReadOnly = True
        Me.ColumnLoi_PsiOI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLoi_PsiOI.Width = 70
        '
        'ColumnLi_psiI
        '
        Me.ColumnLi_psiI.HeaderText = "L.i·ψ,i [W/K]"
        Me.ColumnLi_psiI.Name = "ColumnLi_psiI"
        Me.ColumnLi_psiI.ReadOnly = True
        Me.ColumnLi_psiI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLi_psiI.Width = 70
        '
        'FormLV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PropertyGridLV)
        Me.Controls.Add(Me.PanelTop)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormLV"
        Me.Text = "Linijske veze (EN ISO 14683)"
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents LabelSelRowNaslov As System.Windows.Forms.Label
    Friend WithEvents LabelSelRow As System.Windows.Forms.Label
    Friend WithEvents RadioButtonLe As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLoi As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLi As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSklop1 As System.Windows.Forms.Button
    Friend WithEvents ButtonSklop2 As System.Windows.Forms.Button
    Friend WithEvents LabelSumaLPsiUsv As System.Windows.Forms.Label
    Friend WithEvents PropertyGridLV As System.Windows.Forms.PropertyGrid
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnENcase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnIDsklop1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnIDsklop2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLoi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsiI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsiE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPsiOI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnL2D As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLe_PsiE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLoi_PsiOI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLi_psiI As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
