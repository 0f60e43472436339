<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRumunijaGN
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
        Me.RichTextBoxG = New System.Windows.Forms.RichTextBox
        Me.PanelGN = New System.Windows.Forms.Panel
        Me.LabelGN = New System.Windows.Forms.Label
        Me.TextBoxGN = New System.Windows.Forms.TextBox
        Me.LabelOcena = New System.Windows.Forms.Label
        Me.PanelGN.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBoxG
        '
        Me.RichTextBoxG.BackColor = System.Drawing.Color.White
        Me.RichTextBoxG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxG.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBoxG.Name = "RichTextBoxG"
        Me.RichTextBoxG.ReadOnly = True
        Me.RichTextBoxG.Size = New System.Drawing.Size(450, 166)
        Me.RichTextBoxG.TabIndex = 0
        Me.RichTextBoxG.Text = ""
        '
        'PanelGN
        '
        Me.PanelGN.Controls.Add(Me.LabelGN)
        Me.PanelGN.Controls.Add(Me.TextBoxGN)
        Me.PanelGN.Controls.Add(Me.LabelOcena)
        Me.PanelGN.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelGN.Location = New System.Drawing.Point(0, 166)
        Me.PanelGN.Name = "PanelGN"
        Me.PanelGN.Size = New System.Drawing.Size(450, 34)
        Me.PanelGN.TabIndex = 1
        '
        'LabelGN
        '
        Me.LabelGN.AutoSize = True
        Me.LabelGN.Location = New System.Drawing.Point(6, 9)
        Me.LabelGN.Name = "LabelGN"
        Me.LabelGN.Size = New System.Drawing.Size(90, 16)
        Me.LabelGN.TabIndex = 0
        Me.LabelGN.Text = "GN [W/m³K] ="
        '
        'TextBoxGN
        '
        Me.TextBoxGN.Location = New System.Drawing.Point(100, 6)
        Me.TextBoxGN.Name = "TextBoxGN"
        Me.TextBoxGN.Size = New System.Drawing.Size(70, 22)
        Me.TextBoxGN.TabIndex = 1
        '
        'LabelOcena
        '
        Me.LabelOcena.AutoSize = True
        Me.LabelOcena.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOcena.Location = New System.Drawing.Point(180, 9)
        Me.LabelOcena.Name = "LabelOcena"
        Me.LabelOcena.Size = New System.Drawing.Size(10, 16)
        Me.LabelOcena.TabIndex = 2
        Me.LabelOcena.Text = ""
        '
        'FormRumunijaGN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 200)
        Me.Controls.Add(Me.RichTextBoxG)
        Me.Controls.Add(Me.PanelGN)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormRumunijaGN"
        Me.Text = "G / GN"
        Me.PanelGN.ResumeLayout(False)
        Me.PanelGN.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBoxG As System.Windows.Forms.RichTextBox
    Friend WithEvents PanelGN As System.Windows.Forms.Panel
    Friend WithEvents LabelGN As System.Windows.Forms.Label
    Friend WithEvents TextBoxGN As System.Windows.Forms.TextBox
    Friend WithEvents LabelOcena As System.Windows.Forms.Label
End Class
