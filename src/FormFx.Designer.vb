<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFx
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

    'NOTE: The following procedure is required by the Windows Form Designer.
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBoxTi = New System.Windows.Forms.TextBox()
        Me.TextBoxTe = New System.Windows.Forms.TextBox()
        Me.LabelDeltaT = New System.Windows.Forms.Label()
        Me.TextBoxTlokal = New System.Windows.Forms.TextBox()
        Me.LabelFx = New System.Windows.Forms.Label()
        Me.ButtonUnutrasnjaLokalnaTemperatura = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonUnutrasnjaProjektnaTemperatura = New System.Windows.Forms.Button()
        Me.ButtonSpoljasnjaProjektnaTemperatura = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.TabControlFx = New System.Windows.Forms.TabControl()
        Me.TabPageCalculator = New System.Windows.Forms.TabPage()
        Me.TabPageStaklenici = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxStaklenici = New System.Windows.Forms.ComboBox()
        Me.LabelFu = New System.Windows.Forms.Label()
        Me.ButtonOKfu = New System.Windows.Forms.Button()
        Me.TabControlFx.SuspendLayout()
        Me.TabPageCalculator.SuspendLayout()
        Me.TabPageStaklenici.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxTi
        '
        Me.TextBoxTi.Location = New System.Drawing.Point(254, 57)
        Me.TextBoxTi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxTi.Name = "TextBoxTi"
        Me.TextBoxTi.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxTi.TabIndex = 0
        '
        'TextBoxTe
        '
        Me.TextBoxTe.Location = New System.Drawing.Point(254, 18)
        Me.TextBoxTe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxTe.Name = "TextBoxTe"
        Me.TextBoxTe.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxTe.TabIndex = 1
        '
        'LabelDeltaT
        '
        Me.LabelDeltaT.AutoSize = True
        Me.LabelDeltaT.Location = New System.Drawing.Point(251, 99)
        Me.LabelDeltaT.Name = "LabelDeltaT"
        Me.LabelDeltaT.Size = New System.Drawing.Size(18, 16)
        Me.LabelDeltaT.TabIndex = 4
        Me.LabelDeltaT.Text = "dT"
        '
        'TextBoxTlokal
        '
        Me.TextBoxTlokal.Location = New System.Drawing.Point(254, 126)
        Me.TextBoxTlokal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxTlokal.Name = "TextBoxTlokal"
        Me.TextBoxTlokal.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxTlokal.TabIndex = 5
        '
        'LabelFx
        '
        Me.LabelFx.AutoSize = True
        Me.LabelFx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFx.Location = New System.Drawing.Point(251, 162)
        Me.LabelFx.Name = "LabelFx"
        Me.LabelFx.Size = New System.Drawing.Size(27, 16)
        Me.LabelFx.TabIndex = 6
        Me.LabelFx.Text = "dT"
        '
        'ButtonUnutrasnjaLokalnaTemperatura
        '
        Me.ButtonUnutrasnjaLokalnaTemperatura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnutrasnjaLokalnaTemperatura.Location = New System.Drawing.Point(15, 119)
        Me.ButtonUnutrasnjaLokalnaTemperatura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonUnutrasnjaLokalnaTemperatura.Name = "ButtonUnutrasnjaLokalnaTemperatura"
        Me.ButtonUnutrasnjaLokalnaTemperatura.Size = New System.Drawing.Size(202, 28)
        Me.ButtonUnutrasnjaLokalnaTemperatura.TabIndex = 8
        Me.ButtonUnutrasnjaLokalnaTemperatura.Text = "Unutrašnja lokalna temperatura [ºC]"
        Me.ToolTip1.SetToolTip(Me.ButtonUnutrasnjaLokalnaTemperatura, "Click za numerički unos")
        Me.ButtonUnutrasnjaLokalnaTemperatura.UseVisualStyleBackColor = True
        '
        'ButtonUnutrasnjaProjektnaTemperatura
        '
        Me.ButtonUnutrasnjaProjektnaTemperatura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnutrasnjaProjektnaTemperatura.Location = New System.Drawing.Point(15, 54)
        Me.ButtonUnutrasnjaProjektnaTemperatura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonUnutrasnjaProjektnaTemperatura.Name = "ButtonUnutrasnjaProjektnaTemperatura"
        Me.ButtonUnutrasnjaProjektnaTemperatura.Size = New System.Drawing.Size(202, 28)
        Me.ButtonUnutrasnjaProjektnaTemperatura.TabIndex = 9
        Me.ButtonUnutrasnjaProjektnaTemperatura.Text = "Unutrašnja projektna temperatura [ºC]"
        Me.ToolTip1.SetToolTip(Me.ButtonUnutrasnjaProjektnaTemperatura, "Click za numerički unos")
        Me.ButtonUnutrasnjaProjektnaTemperatura.UseVisualStyleBackColor = True
        '
        'ButtonSpoljasnjaProjektnaTemperatura
        '
        Me.ButtonSpoljasnjaProjektnaTemperatura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSpoljasnjaProjektnaTemperatura.Location = New System.Drawing.Point(16, 18)
        Me.ButtonSpoljasnjaProjektnaTemperatura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonSpoljasnjaProjektnaTemperatura.Name = "ButtonSpoljasnjaProjektnaTemperatura"
        Me.ButtonSpoljasnjaProjektnaTemperatura.Size = New System.Drawing.Size(202, 28)
        Me.ButtonSpoljasnjaProjektnaTemperatura.TabIndex = 10
        Me.ButtonSpoljasnjaProjektnaTemperatura.Text = "Spoljašnja projektna temperatura [ºC]"
        Me.ToolTip1.SetToolTip(Me.ButtonSpoljasnjaProjektnaTemperatura, "Click za numerički unos")
        Me.ButtonSpoljasnjaProjektnaTemperatura.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(208, 182)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(116, 28)
        Me.ButtonOK.TabIndex = 11
        Me.ButtonOK.Text = "OK - transfer"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'TabControlFx
        '
        Me.TabControlFx.Controls.Add(Me.TabPageCalculator)
        Me.TabControlFx.Controls.Add(Me.TabPageStaklenici)
        Me.TabControlFx.Location = New System.Drawing.Point(11, 12)
        Me.TabControlFx.Name = "TabControlFx"
        Me.TabControlFx.SelectedIndex = 0
        Me.TabControlFx.Size = New System.Drawing.Size(342, 255)
        Me.TabControlFx.TabIndex = 12
        '
        'TabPageCalculator
        '
        Me.TabPageCalculator.Controls.Add(Me.ButtonSpoljasnjaProjektnaTemperatura)
        Me.TabPageCalculator.Controls.Add(Me.ButtonOK)
        Me.TabPageCalculator.Controls.Add(Me.TextBoxTi)
        Me.TabPageCalculator.Controls.Add(Me.TextBoxTe)
        Me.TabPageCalculator.Controls.Add(Me.ButtonUnutrasnjaProjektnaTemperatura)
        Me.TabPageCalculator.Controls.Add(Me.LabelDeltaT)
        Me.TabPageCalculator.Controls.Add(Me.ButtonUnutrasnjaLokalnaTemperatura)
        Me.TabPageCalculator.Controls.Add(Me.TextBoxTlokal)
        Me.TabPageCalculator.Controls.Add(Me.LabelFx)
        Me.TabPageCalculator.Location = New System.Drawing.Point(4, 25)
        Me.TabPageCalculator.Name = "TabPageCalculator"
        Me.TabPageCalculator.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCalculator.Size = New System.Drawing.Size(334, 226)
        Me.TabPageCalculator.TabIndex = 0
        Me.TabPageCalculator.Text = "Calculator"
        Me.TabPageCalculator.UseVisualStyleBackColor = True
        '
        'TabPageStaklenici
        '
        Me.TabPageStaklenici.Controls.Add(Me.ButtonOKfu)
        Me.TabPageStaklenici.Controls.Add(Me.LabelFu)
        Me.TabPageStaklenici.Controls.Add(Me.ComboBoxStaklenici)
        Me.TabPageStaklenici.Controls.Add(Me.Label1)
        Me.TabPageStaklenici.Location = New System.Drawing.Point(4, 25)
        Me.TabPageStaklenici.Name = "TabPageStaklenici"
        Me.TabPageStaklenici.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageStaklenici.Size = New System.Drawing.Size(334, 226)
        Me.TabPageStaklenici.TabIndex = 1
        Me.TabPageStaklenici.Text = "Staklenici"
        Me.TabPageStaklenici.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Zidovi i tavanice prema staklenim prilazima (ispustima) sa zastakljenjem:"
        '
        'ComboBoxStaklenici
        '
        Me.ComboBoxStaklenici.FormattingEnabled = True
        Me.ComboBoxStaklenici.Items.AddRange(New Object() {"- zastakljenje jednostrukim staklom", "- zastakljenje dvostrukim staklom", "- zastakljenje toplotno izolacionim staklom"})
        Me.ComboBoxStaklenici.Location = New System.Drawing.Point(10, 63)
        Me.ComboBoxStaklenici.Name = "ComboBoxStaklenici"
        Me.ComboBoxStaklenici.Size = New System.Drawing.Size(292, 24)
        Me.ComboBoxStaklenici.TabIndex = 1
        Me.ComboBoxStaklenici.Text = "..."
        '
        'LabelFu
        '
        Me.LabelFu.AutoSize = True
        Me.LabelFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFu.Location = New System.Drawing.Point(191, 114)
        Me.LabelFu.Name = "LabelFu"
        Me.LabelFu.Size = New System.Drawing.Size(37, 16)
        Me.LabelFu.TabIndex = 7
        Me.LabelFu.Text = "Fu ="
        '
        'ButtonOKfu
        '
        Me.ButtonOKfu.Enabled = False
        Me.ButtonOKfu.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOKfu.Location = New System.Drawing.Point(186, 143)
        Me.ButtonOKfu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOKfu.Name = "ButtonOKfu"
        Me.ButtonOKfu.Size = New System.Drawing.Size(116, 28)
        Me.ButtonOKfu.TabIndex = 12
        Me.ButtonOKfu.Text = "OK - transfer"
        Me.ButtonOKfu.UseVisualStyleBackColor = True
        '
        'FormFx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 280)
        Me.Controls.Add(Me.TabControlFx)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormFx"
        Me.Text = "Fx calculator"
        Me.TabControlFx.ResumeLayout(False)
        Me.TabPageCalculator.ResumeLayout(False)
        Me.TabPageCalculator.PerformLayout()
        Me.TabPageStaklenici.ResumeLayout(False)
        Me.TabPageStaklenici.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxTi As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTe As System.Windows.Forms.TextBox
    Friend WithEvents LabelDeltaT As System.Windows.Forms.Label
    Friend WithEvents TextBoxTlokal As System.Windows.Forms.TextBox
    Friend WithEvents LabelFx As System.Windows.Forms.Label
    Friend WithEvents ButtonUnutrasnjaLokalnaTemperatura As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonUnutrasnjaProjektnaTemperatura As System.Windows.Forms.Button
    Friend WithEvents ButtonSpoljasnjaProjektnaTemperatura As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents TabControlFx As System.Windows.Forms.TabControl
    Friend WithEvents TabPageCalculator As System.Windows.Forms.TabPage
    Friend WithEvents TabPageStaklenici As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxStaklenici As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelFu As System.Windows.Forms.Label
    Friend WithEvents ButtonOKfu As System.Windows.Forms.Button
End Class
