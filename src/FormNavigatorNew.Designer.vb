<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNavigatorNew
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
        Me.ButtonProjekat = New System.Windows.Forms.Button()
        Me.ButtonSklopovi = New System.Windows.Forms.Button()
        Me.ButtonMaterijali = New System.Windows.Forms.Button()
        Me.ButtonOmotac = New System.Windows.Forms.Button()
        Me.ButtonGubiciDobici = New System.Windows.Forms.Button()
        Me.ButtonSistemi = New System.Windows.Forms.Button()
        Me.ButtonStaklenik = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonProjekat
        '
        Me.ButtonProjekat.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonProjekat.Location = New System.Drawing.Point(0, 0)
        Me.ButtonProjekat.Name = "ButtonProjekat"
        Me.ButtonProjekat.Size = New System.Drawing.Size(104, 40)
        Me.ButtonProjekat.TabIndex = 0
        Me.ButtonProjekat.Text = "Projekat"
        Me.ButtonProjekat.UseVisualStyleBackColor = True
        '
        'ButtonSklopovi
        '
        Me.ButtonSklopovi.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonSklopovi.Location = New System.Drawing.Point(0, 40)
        Me.ButtonSklopovi.Name = "ButtonSklopovi"
        Me.ButtonSklopovi.Size = New System.Drawing.Size(104, 40)
        Me.ButtonSklopovi.TabIndex = 1
        Me.ButtonSklopovi.Text = "Sklopovi"
        Me.ButtonSklopovi.UseVisualStyleBackColor = True
        '
        'ButtonMaterijali
        '
        Me.ButtonMaterijali.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonMaterijali.Location = New System.Drawing.Point(0, 80)
        Me.ButtonMaterijali.Name = "ButtonMaterijali"
        Me.ButtonMaterijali.Size = New System.Drawing.Size(104, 40)
        Me.ButtonMaterijali.TabIndex = 2
        Me.ButtonMaterijali.Text = "Materijal"
        Me.ButtonMaterijali.UseVisualStyleBackColor = True
        '
        'ButtonOmotac
        '
        Me.ButtonOmotac.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonOmotac.Location = New System.Drawing.Point(0, 120)
        Me.ButtonOmotac.Name = "ButtonOmotac"
        Me.ButtonOmotac.Size = New System.Drawing.Size(104, 40)
        Me.ButtonOmotac.TabIndex = 3
        Me.ButtonOmotac.Text = "Struktura omotača"
        Me.ButtonOmotac.UseVisualStyleBackColor = True
        '
        'ButtonGubiciDobici
        '
        Me.ButtonGubiciDobici.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonGubiciDobici.Location = New System.Drawing.Point(0, 160)
        Me.ButtonGubiciDobici.Name = "ButtonGubiciDobici"
        Me.ButtonGubiciDobici.Size = New System.Drawing.Size(104, 40)
        Me.ButtonGubiciDobici.TabIndex = 4
        Me.ButtonGubiciDobici.Text = "Toplotni gubici i dobici"
        Me.ButtonGubiciDobici.UseVisualStyleBackColor = True
        '
        'ButtonSistemi
        '
        Me.ButtonSistemi.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonSistemi.Location = New System.Drawing.Point(0, 200)
        Me.ButtonSistemi.Name = "ButtonSistemi"
        Me.ButtonSistemi.Size = New System.Drawing.Size(104, 40)
        Me.ButtonSistemi.TabIndex = 5
        Me.ButtonSistemi.Text = "Sistemi"
        Me.ButtonSistemi.UseVisualStyleBackColor = True
        '
        'ButtonStaklenik
        '
        Me.ButtonStaklenik.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonStaklenik.Location = New System.Drawing.Point(0, 240)
        Me.ButtonStaklenik.Name = "ButtonStaklenik"
        Me.ButtonStaklenik.Size = New System.Drawing.Size(104, 40)
        Me.ButtonStaklenik.TabIndex = 6
        Me.ButtonStaklenik.Text = "Staklenici"
        Me.ButtonStaklenik.UseVisualStyleBackColor = True
        '
        'FormNavigatorNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(104, 561)
        Me.ControlBox = False
        ' Dock = Top puts the last added control on top, so the buttons are added bottom first.
        Me.Controls.Add(Me.ButtonStaklenik)
        Me.Controls.Add(Me.ButtonSistemi)
        Me.Controls.Add(Me.ButtonGubiciDobici)
        Me.Controls.Add(Me.ButtonOmotac)
        Me.Controls.Add(Me.ButtonMaterijali)
        Me.Controls.Add(Me.ButtonSklopovi)
        Me.Controls.Add(Me.ButtonProjekat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormNavigatorNew"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Navigator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonProjekat As System.Windows.Forms.Button
    Friend WithEvents ButtonSklopovi As System.Windows.Forms.Button
    Friend WithEvents ButtonMaterijali As System.Windows.Forms.Button
    Friend WithEvents ButtonOmotac As System.Windows.Forms.Button
    Friend WithEvents ButtonGubiciDobici As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemi As System.Windows.Forms.Button
    Friend WithEvents ButtonStaklenik As System.Windows.Forms.Button
End Class
