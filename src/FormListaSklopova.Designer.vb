<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListaSklopova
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridViewSklopovi = New System.Windows.Forms.DataGridView
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.LabelSelectedSklopID = New System.Windows.Forms.Label
        Me.ColumnSklopID = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridViewSklopovi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewSklopovi
        '
        Me.DataGridViewSklopovi.AllowUserToAddRows = False
        Me.DataGridViewSklopovi.AllowUserToDeleteRows = False
        Me.DataGridViewSklopovi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewSklopovi.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSklopovi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSklopovi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSklopID})
        Me.DataGridViewSklopovi.Location = New System.Drawing.Point(12, 24)
        Me.DataGridViewSklopovi.Name = "DataGridViewSklopovi"
        Me.DataGridViewSklopovi.RowHeadersWidth = 10
        Me.DataGridViewSklopovi.Size = New System.Drawing.Size(138, 275)
        Me.DataGridViewSklopovi.TabIndex = 0
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.BackColor = System.Drawing.Color.Gainsboro
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.ForeColor = System.Drawing.Color.Black
        Me.ButtonOK.Location = New System.Drawing.Point(12, 305)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(138, 26)
        Me.ButtonOK.TabIndex = 18
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = False
        Me.ButtonOK.Visible = False
        '
        'LabelSelectedSklopID
        '
        Me.LabelSelectedSklopID.AutoSize = True
        Me.LabelSelectedSklopID.Location = New System.Drawing.Point(37, 5)
        Me.LabelSelectedSklopID.Name = "LabelSelectedSklopID"
        Me.LabelSelectedSklopID.Size = New System.Drawing.Size(45, 16)
        Me.LabelSelectedSklopID.TabIndex = 19
        Me.LabelSelectedSklopID.Text = "Select..."
        '
        'ColumnSklopID
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSklopID.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnSklopID.HeaderText = "ID"
        Me.ColumnSklopID.Name = "ColumnSklopID"
        Me.ColumnSklopID.ReadOnly = True
        Me.ColumnSklopID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FormListaSklopova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(162, 343)
        Me.Controls.Add(Me.LabelSelectedSklopID)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.DataGridViewSklopovi)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormListaSklopova"
        Me.Text = "Lista sklopova"
        CType(Me.DataGridViewSklopovi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewSklopovi As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents LabelSelectedSklopID As System.Windows.Forms.Label
    Friend WithEvents ColumnSklopID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
