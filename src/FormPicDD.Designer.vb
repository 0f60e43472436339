<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPicDD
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
        Me.components = New System.ComponentModel.Container()
        Me.PictureBoxDD = New System.Windows.Forms.PictureBox()
        Me.CheckBoxTaver = New System.Windows.Forms.CheckBox()
        Me.TrackBarTeScale = New System.Windows.Forms.TrackBar()
        Me.CheckBoxThd = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxHDD = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQtv = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQsol = New System.Windows.Forms.CheckBox()
        Me.TrackBarHDDscale = New System.Windows.Forms.TrackBar()
        Me.CheckBoxQlj = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQel = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQh = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQt = New System.Windows.Forms.CheckBox()
        Me.CheckBoxQv = New System.Windows.Forms.CheckBox()
        Me.PictureBoxDD2 = New System.Windows.Forms.PictureBox()
        Me.LabelNumbers = New System.Windows.Forms.Label()
        CType(Me.PictureBoxDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarTeScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHDDscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDD2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxDD
        '
        Me.PictureBoxDD.BackColor = System.Drawing.Color.White
        Me.PictureBoxDD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDD.Location = New System.Drawing.Point(108, 220)
        Me.PictureBoxDD.Name = "PictureBoxDD"
        Me.PictureBoxDD.Size = New System.Drawing.Size(650, 420)
        Me.PictureBoxDD.TabIndex = 3
        Me.PictureBoxDD.TabStop = False
        '
        'CheckBoxTaver
        '
        Me.CheckBoxTaver.AutoSize = True
        Me.CheckBoxTaver.Checked = True
        Me.CheckBoxTaver.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTaver.ForeColor = System.Drawing.Color.SkyBlue
        Me.CheckBoxTaver.Location = New System.Drawing.Point(12, 63)
        Me.CheckBoxTaver.Name = "CheckBoxTaver"
        Me.CheckBoxTaver.Size = New System.Drawing.Size(40, 20)
        Me.CheckBoxTaver.TabIndex = 301
        Me.CheckBoxTaver.Text = "Te"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTaver, "T external Average for Month")
        Me.CheckBoxTaver.UseVisualStyleBackColor = True
        '
        'TrackBarTeScale
        '
        Me.TrackBarTeScale.LargeChange = 2
        Me.TrackBarTeScale.Location = New System.Drawing.Point(0, 12)
        Me.TrackBarTeScale.Maximum = 20
        Me.TrackBarTeScale.Minimum = 1
        Me.TrackBarTeScale.Name = "TrackBarTeScale"
        Me.TrackBarTeScale.Size = New System.Drawing.Size(102, 45)
        Me.TrackBarTeScale.TabIndex = 302
        Me.ToolTip1.SetToolTip(Me.TrackBarTeScale, "Scale Te & Te.hd")
        Me.TrackBarTeScale.Value = 5
        '
        'CheckBoxThd
        '
        Me.CheckBoxThd.AutoSize = True
        Me.CheckBoxThd.Checked = True
        Me.CheckBoxThd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxThd.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxThd.Location = New System.Drawing.Point(12, 89)
        Me.CheckBoxThd.Name = "CheckBoxThd"
        Me.CheckBoxThd.Size = New System.Drawing.Size(60, 20)
        Me.CheckBoxThd.TabIndex = 303
        Me.CheckBoxThd.Text = "Te-HD"
        Me.ToolTip1.SetToolTip(Me.CheckBoxThd, "T external Average for HeatingDays")
        Me.CheckBoxThd.UseVisualStyleBackColor = True
        '
        'CheckBoxHDD
        '
        Me.CheckBoxHDD.AutoSize = True
        Me.CheckBoxHDD.Checked = True
        Me.CheckBoxHDD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHDD.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxHDD.Location = New System.Drawing.Point(12, 131)
        Me.CheckBoxHDD.Name = "CheckBoxHDD"
        Me.CheckBoxHDD.Size = New System.Drawing.Size(51, 20)
        Me.CheckBoxHDD.TabIndex = 304
        Me.CheckBoxHDD.Text = "HDD"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHDD, "HeatingDaysDegree")
        Me.CheckBoxHDD.UseVisualStyleBackColor = True
        '
        'CheckBoxQtv
        '
        Me.CheckBoxQtv.AutoSize = True
        Me.CheckBoxQtv.Checked = True
        Me.CheckBoxQtv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQtv.ForeColor = System.Drawing.Color.Blue
        Me.CheckBoxQtv.Location = New System.Drawing.Point(12, 261)
        Me.CheckBoxQtv.Name = "CheckBoxQtv"
        Me.CheckBoxQtv.Size = New System.Drawing.Size(46, 20)
        Me.CheckBoxQtv.TabIndex = 306
        Me.CheckBoxQtv.Text = "Qt,v"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQtv, "Q transmition, ventilation")
        Me.CheckBoxQtv.UseVisualStyleBackColor = True
        '
        'CheckBoxQsol
        '
        Me.CheckBoxQsol.AutoSize = True
        Me.CheckBoxQsol.Checked = True
        Me.CheckBoxQsol.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQsol.ForeColor = System.Drawing.Color.Gold
        Me.CheckBoxQsol.Location = New System.Drawing.Point(12, 365)
        Me.CheckBoxQsol.Name = "CheckBoxQsol"
        Me.CheckBoxQsol.Size = New System.Drawing.Size(48, 20)
        Me.CheckBoxQsol.TabIndex = 307
        Me.CheckBoxQsol.Text = "Qsol"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQsol, "Q solar")
        Me.CheckBoxQsol.UseVisualStyleBackColor = True
        '
        'TrackBarHDDscale
        '
        Me.TrackBarHDDscale.LargeChange = 2
        Me.TrackBarHDDscale.Location = New System.Drawing.Point(0, 157)
        Me.TrackBarHDDscale.Maximum = 20
        Me.TrackBarHDDscale.Minimum = 1
        Me.TrackBarHDDscale.Name = "TrackBarHDDscale"
        Me.TrackBarHDDscale.Size = New System.Drawing.Size(102, 45)
        Me.TrackBarHDDscale.TabIndex = 305
        Me.ToolTip1.SetToolTip(Me.TrackBarHDDscale, "Scale HDD")
        Me.TrackBarHDDscale.Value = 5
        '
        'CheckBoxQlj
        '
        Me.CheckBoxQlj.AutoSize = True
        Me.CheckBoxQlj.Checked = True
        Me.CheckBoxQlj.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQlj.ForeColor = System.Drawing.Color.Gold
        Me.CheckBoxQlj.Location = New System.Drawing.Point(12, 391)
        Me.CheckBoxQlj.Name = "CheckBoxQlj"
        Me.CheckBoxQlj.Size = New System.Drawing.Size(39, 20)
        Me.CheckBoxQlj.TabIndex = 309
        Me.CheckBoxQlj.Text = "Qp"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQlj, "Qp - dobici od ljudi")
        Me.CheckBoxQlj.UseVisualStyleBackColor = True
        '
        'CheckBoxQel
        '
        Me.CheckBoxQel.AutoSize = True
        Me.CheckBoxQel.Checked = True
        Me.CheckBoxQel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQel.ForeColor = System.Drawing.Color.Gold
        Me.CheckBoxQel.Location = New System.Drawing.Point(12, 417)
        Me.CheckBoxQel.Name = "CheckBoxQel"
        Me.CheckBoxQel.Size = New System.Drawing.Size(43, 20)
        Me.CheckBoxQel.TabIndex = 310
        Me.CheckBoxQel.Text = "Qel"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQel, "Qel - dobici od elektricne opreme i uredjaja")
        Me.CheckBoxQel.UseVisualStyleBackColor = True
        '
        'CheckBoxQh
        '
        Me.CheckBoxQh.AutoSize = True
        Me.CheckBoxQh.Checked = True
        Me.CheckBoxQh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxQh.Location = New System.Drawing.Point(12, 466)
        Me.CheckBoxQh.Name = "CheckBoxQh"
        Me.CheckBoxQh.Size = New System.Drawing.Size(56, 20)
        Me.CheckBoxQh.TabIndex = 311
        Me.CheckBoxQh.Text = "Qh.nd"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQh, "Qh.nd - Energija potrebna za grejanje")
        Me.CheckBoxQh.UseVisualStyleBackColor = True
        '
        'CheckBoxQt
        '
        Me.CheckBoxQt.AutoSize = True
        Me.CheckBoxQt.Checked = True
        Me.CheckBoxQt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQt.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CheckBoxQt.Location = New System.Drawing.Point(12, 287)
        Me.CheckBoxQt.Name = "CheckBoxQt"
        Me.CheckBoxQt.Size = New System.Drawing.Size(37, 20)
        Me.CheckBoxQt.TabIndex = 313
        Me.CheckBoxQt.Text = "Qt"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQt, "Q transmition")
        Me.CheckBoxQt.UseVisualStyleBackColor = True
        '
        'CheckBoxQv
        '
        Me.CheckBoxQv.AutoSize = True
        Me.CheckBoxQv.Checked = True
        Me.CheckBoxQv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxQv.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBoxQv.Location = New System.Drawing.Point(12, 313)
        Me.CheckBoxQv.Name = "CheckBoxQv"
        Me.CheckBoxQv.Size = New System.Drawing.Size(41, 20)
        Me.CheckBoxQv.TabIndex = 314
        Me.CheckBoxQv.Text = "Qv"
        Me.ToolTip1.SetToolTip(Me.CheckBoxQv, "Q ventilation")
        Me.CheckBoxQv.UseVisualStyleBackColor = True
        '
        'PictureBoxDD2
        '
        Me.PictureBoxDD2.BackColor = System.Drawing.Color.White
        Me.PictureBoxDD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDD2.Location = New System.Drawing.Point(108, 12)
        Me.PictureBoxDD2.Name = "PictureBoxDD2"
        Me.PictureBoxDD2.Size = New System.Drawing.Size(650, 197)
        Me.PictureBoxDD2.TabIndex = 308
        Me.PictureBoxDD2.TabStop = False
        '
        'LabelNumbers
        '
        Me.LabelNumbers.AutoSize = True
        Me.LabelNumbers.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumbers.Location = New System.Drawing.Point(12, 205)
        Me.LabelNumbers.Name = "LabelNumbers"
        Me.LabelNumbers.Size = New System.Drawing.Size(23, 13)
        Me.LabelNumbers.TabIndex = 312
        Me.LabelNumbers.Text = "Draw"
        '
        'FormPicDD
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(768, 652)
        Me.Controls.Add(Me.CheckBoxQv)
        Me.Controls.Add(Me.CheckBoxQt)
        Me.Controls.Add(Me.LabelNumbers)
        Me.Controls.Add(Me.CheckBoxQh)
        Me.Controls.Add(Me.CheckBoxQel)
        Me.Controls.Add(Me.CheckBoxQlj)
        Me.Controls.Add(Me.PictureBoxDD2)
        Me.Controls.Add(Me.CheckBoxQsol)
        Me.Controls.Add(Me.CheckBoxQtv)
        Me.Controls.Add(Me.TrackBarHDDscale)
        Me.Controls.Add(Me.CheckBoxHDD)
        Me.Controls.Add(Me.CheckBoxThd)
        Me.Controls.Add(Me.TrackBarTeScale)
        Me.Controls.Add(Me.CheckBoxTaver)
        Me.Controls.Add(Me.PictureBoxDD)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormPicDD"
        Me.Text = "DD Graph"
        CType(Me.PictureBoxDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTeScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHDDscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDD2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxDD As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxTaver As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarTeScale As System.Windows.Forms.TrackBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxThd As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxHDD As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarHDDscale As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBoxQtv As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxQsol As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxDD2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxQlj As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxQel As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxQh As System.Windows.Forms.CheckBox
    Friend WithEvents LabelNumbers As System.Windows.Forms.Label
    Friend WithEvents CheckBoxQt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxQv As System.Windows.Forms.CheckBox
End Class
