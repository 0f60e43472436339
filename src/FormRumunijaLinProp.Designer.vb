<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRumunijaLinProp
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
        Me.components = New System.ComponentModel.Container
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonDeteteSelected = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid1.HelpVisible = False
        Me.PropertyGrid1.Location = New System.Drawing.Point(0, 47)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.Size = New System.Drawing.Size(234, 319)
        Me.PropertyGrid1.TabIndex = 0
        '
        'ButtonAdd
        '
        Me.ButtonAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAdd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdd.ForeColor = System.Drawing.Color.Black
        Me.ButtonAdd.Location = New System.Drawing.Point(5, 7)
        Me.ButtonAdd.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(61, 30)
        Me.ButtonAdd.TabIndex = 170
        Me.ButtonAdd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.ButtonAdd, "Add New")
        Me.ButtonAdd.UseVisualStyleBackColor = False
        '
        'ButtonDeteteSelected
        '
        Me.ButtonDeteteSelected.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeteteSelected.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDeteteSelected.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeteteSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeteteSelected.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeteteSelected.ForeColor = System.Drawing.Color.Black
        Me.ButtonDeteteSelected.Location = New System.Drawing.Point(70, 7)
        Me.ButtonDeteteSelected.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDeteteSelected.Name = "ButtonDeteteSelected"
        Me.ButtonDeteteSelected.Size = New System.Drawing.Size(74, 30)
        Me.ButtonDeteteSelected.TabIndex = 171
        Me.ButtonDeteteSelected.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.ButtonDeteteSelected, "Delete Selected")
        Me.ButtonDeteteSelected.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClear.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClear.ForeColor = System.Drawing.Color.Black
        Me.ButtonClear.Location = New System.Drawing.Point(149, 7)
        Me.ButtonClear.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(74, 30)
        Me.ButtonClear.TabIndex = 172
        Me.ButtonClear.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.ButtonClear, "Clear Selected")
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonAdd)
        Me.Panel1.Controls.Add(Me.ButtonClear)
        Me.Panel1.Controls.Add(Me.ButtonDeteteSelected)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(234, 47)
        Me.Panel1.TabIndex = 173
        '
        'FormRumunijaLinProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(234, 366)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "FormRumunijaLinProp"
        Me.Text = "RO - Linear th.bridges properties"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonDeteteSelected As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
