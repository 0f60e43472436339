<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPicSol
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
        Me.PictureBoxDayTemperatures = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBoxDayTemperatures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxDayTemperatures
        '
        Me.PictureBoxDayTemperatures.BackColor = System.Drawing.Color.White
        Me.PictureBoxDayTemperatures.Location = New System.Drawing.Point(12, 3)
        Me.PictureBoxDayTemperatures.Name = "PictureBoxDayTemperatures"
        Me.PictureBoxDayTemperatures.Size = New System.Drawing.Size(500, 200)
        Me.PictureBoxDayTemperatures.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxDayTemperatures.TabIndex = 15
        Me.PictureBoxDayTemperatures.TabStop = False
        '
        'FormPicSol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(521, 211)
        Me.Controls.Add(Me.PictureBoxDayTemperatures)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormPicSol"
        Me.Text = "Solar radiation graph"
        CType(Me.PictureBoxDayTemperatures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBoxDayTemperatures As System.Windows.Forms.PictureBox
End Class
