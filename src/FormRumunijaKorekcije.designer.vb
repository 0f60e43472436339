<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRumunijaKorekcije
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
        Me.ComboBoxGrupa = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPodgrupa = New System.Windows.Forms.ComboBox()
        Me.LabelKorekcija = New System.Windows.Forms.Label()
        Me.LabelPodgrupa = New System.Windows.Forms.Label()
        Me.LabelGrupa = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.LabelNaslov = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ComboBoxGrupa
        '
        Me.ComboBoxGrupa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGrupa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGrupa.FormattingEnabled = True
        Me.ComboBoxGrupa.Location = New System.Drawing.Point(11, 75)
        Me.ComboBoxGrupa.Name = "ComboBoxGrupa"
        Me.ComboBoxGrupa.Size = New System.Drawing.Size(395, 23)
        Me.ComboBoxGrupa.TabIndex = 0
        '
        'ComboBoxPodgrupa
        '
        Me.ComboBoxPodgrupa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxPodgrupa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPodgrupa.FormattingEnabled = True
        Me.ComboBoxPodgrupa.Location = New System.Drawing.Point(11, 122)
        Me.ComboBoxPodgrupa.Name = "ComboBoxPodgrupa"
        Me.ComboBoxPodgrupa.Size = New System.Drawing.Size(395, 23)
        Me.ComboBoxPodgrupa.TabIndex = 1
        '
        'LabelKorekcija
        '
        Me.LabelKorekcija.AutoSize = True
        Me.LabelKorekcija.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKorekcija.Location = New System.Drawing.Point(11, 175)
        Me.LabelKorekcija.Name = "LabelKorekcija"
        Me.LabelKorekcija.Size = New System.Drawing.Size(51, 15)
        Me.LabelKorekcija.TabIndex = 2
        Me.LabelKorekcija.Text = "Label1"
        '
        'LabelPodgrupa
        '
        Me.LabelPodgrupa.AutoSize = True
        Me.LabelPodgrupa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPodgrupa.Location = New System.Drawing.Point(23, 104)
        Me.LabelPodgrupa.Name = "LabelPodgrupa"
        Me.LabelPodgrupa.Size = New System.Drawing.Size(111, 15)
        Me.LabelPodgrupa.TabIndex = 4
        Me.LabelPodgrupa.Text = "Starea materialului"
        '
        'LabelGrupa
        '
        Me.LabelGrupa.AutoSize = True
        Me.LabelGrupa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrupa.Location = New System.Drawing.Point(22, 59)
        Me.LabelGrupa.Name = "LabelGrupa"
        Me.LabelGrupa.Size = New System.Drawing.Size(52, 15)
        Me.LabelGrupa.TabIndex = 5
        Me.LabelGrupa.Text = "Material"
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonOK.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.ForeColor = System.Drawing.Color.White
        Me.ButtonOK.Location = New System.Drawing.Point(8, 197)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(398, 35)
        Me.ButtonOK.TabIndex = 18
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'LabelNaslov
        '
        Me.LabelNaslov.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelNaslov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNaslov.Location = New System.Drawing.Point(8, 8)
        Me.LabelNaslov.Name = "LabelNaslov"
        Me.LabelNaslov.Size = New System.Drawing.Size(398, 39)
        Me.LabelNaslov.TabIndex = 19
        Me.LabelNaslov.Text = "Coeficienţi de majorare a conductivităţii termice a materialelor de construcţie în " & _
            "funcţie de starea şi vechimea lor"
        '
        'FormRumunijaKorekcije
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 240)
        Me.Controls.Add(Me.LabelNaslov)
        Me.Controls.Add(Me.LabelGrupa)
        Me.Controls.Add(Me.LabelPodgrupa)
        Me.Controls.Add(Me.LabelKorekcija)
        Me.Controls.Add(Me.ComboBoxPodgrupa)
        Me.Controls.Add(Me.ComboBoxGrupa)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormRumunijaKorekcije"
        Me.Padding = New System.Windows.Forms.Padding(8)
        Me.Text = "Coeficienţi de majorare"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxGrupa As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPodgrupa As System.Windows.Forms.ComboBox
    Friend WithEvents LabelKorekcija As System.Windows.Forms.Label
    Friend WithEvents LabelPodgrupa As System.Windows.Forms.Label
    Friend WithEvents LabelGrupa As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents LabelNaslov As System.Windows.Forms.Label
End Class
