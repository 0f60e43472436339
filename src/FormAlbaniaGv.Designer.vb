<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAlbaniaGv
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
        Me.RichTextBoxGv = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RichTextBoxGv
        '
        Me.RichTextBoxGv.BackColor = System.Drawing.Color.White
        Me.RichTextBoxGv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxGv.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxGv.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBoxGv.Name = "RichTextBoxGv"
        Me.RichTextBoxGv.ReadOnly = True
        Me.RichTextBoxGv.Size = New System.Drawing.Size(484, 261)
        Me.RichTextBoxGv.TabIndex = 0
        Me.RichTextBoxGv.Text = ""
        '
        'FormAlbaniaGv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.RichTextBoxGv)
        Me.Name = "FormAlbaniaGv"
        Me.Text = "Gv"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBoxGv As System.Windows.Forms.RichTextBox
End Class
