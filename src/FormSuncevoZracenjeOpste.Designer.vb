<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSuncevoZracenjeOpste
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
        Me.DataGridViewSuncevoZracenje = New System.Windows.Forms.DataGridView
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CheckBoxHor = New System.Windows.Forms.CheckBox
        Me.CheckBoxEast = New System.Windows.Forms.CheckBox
        Me.CheckBoxSouth = New System.Windows.Forms.CheckBox
        Me.CheckBoxWest = New System.Windows.Forms.CheckBox
        Me.CheckBoxNorth = New System.Windows.Forms.CheckBox
        Me.CheckBoxHDD = New System.Windows.Forms.CheckBox
        Me.TrackBarScale = New System.Windows.Forms.TrackBar
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxTaver = New System.Windows.Forms.CheckBox
        Me.TrackBarTeScale = New System.Windows.Forms.TrackBar
        CType(Me.DataGridViewSuncevoZracenje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarTeScale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewSuncevoZracenje
        '
        Me.DataGridViewSuncevoZracenje.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSuncevoZracenje.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewSuncevoZracenje.Name = "DataGridViewSuncevoZracenje"
        Me.DataGridViewSuncevoZracenje.Size = New System.Drawing.Size(742, 199)
        Me.DataGridViewSuncevoZracenje.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(108, 215)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(622, 354)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'CheckBoxHor
        '
        Me.CheckBoxHor.AutoSize = True
        Me.CheckBoxHor.Checked = True
        Me.CheckBoxHor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHor.Location = New System.Drawing.Point(43, 340)
        Me.CheckBoxHor.Name = "CheckBoxHor"
        Me.CheckBoxHor.Size = New System.Drawing.Size(43, 20)
        Me.CheckBoxHor.TabIndex = 4
        Me.CheckBoxHor.Text = "Hor"
        Me.CheckBoxHor.UseVisualStyleBackColor = True
        '
        'CheckBoxEast
        '
        Me.CheckBoxEast.AutoSize = True
        Me.CheckBoxEast.Checked = True
        Me.CheckBoxEast.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxEast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxEast.Location = New System.Drawing.Point(43, 366)
        Me.CheckBoxEast.Name = "CheckBoxEast"
        Me.CheckBoxEast.Size = New System.Drawing.Size(46, 20)
        Me.CheckBoxEast.TabIndex = 5
        Me.CheckBoxEast.Text = "East"
        Me.CheckBoxEast.UseVisualStyleBackColor = True
        '
        'CheckBoxSouth
        '
        Me.CheckBoxSouth.AutoSize = True
        Me.CheckBoxSouth.Checked = True
        Me.CheckBoxSouth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSouth.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxSouth.Location = New System.Drawing.Point(43, 392)
        Me.CheckBoxSouth.Name = "CheckBoxSouth"
        Me.CheckBoxSouth.Size = New System.Drawing.Size(51, 20)
        Me.CheckBoxSouth.TabIndex = 6
        Me.CheckBoxSouth.Text = "South"
        Me.CheckBoxSouth.UseVisualStyleBackColor = True
        '
        'CheckBoxWest
        '
        Me.CheckBoxWest.AutoSize = True
        Me.CheckBoxWest.Checked = True
        Me.CheckBoxWest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBoxWest.Location = New System.Drawing.Point(43, 418)
        Me.CheckBoxWest.Name = "CheckBoxWest"
        Me.CheckBoxWest.Size = New System.Drawing.Size(48, 20)
        Me.CheckBoxWest.TabIndex = 7
        Me.CheckBoxWest.Text = "West"
        Me.CheckBoxWest.UseVisualStyleBackColor = True
        '
        'CheckBoxNorth
        '
        Me.CheckBoxNorth.AutoSize = True
        Me.CheckBoxNorth.Checked = True
        Me.CheckBoxNorth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNorth.ForeColor = System.Drawing.Color.Blue
        Me.CheckBoxNorth.Location = New System.Drawing.Point(43, 444)
        Me.CheckBoxNorth.Name = "CheckBoxNorth"
        Me.CheckBoxNorth.Size = New System.Drawing.Size(50, 20)
        Me.CheckBoxNorth.TabIndex = 8
        Me.CheckBoxNorth.Text = "North"
        Me.CheckBoxNorth.UseVisualStyleBackColor = True
        '
        'CheckBoxHDD
        '
        Me.CheckBoxHDD.AutoSize = True
        Me.CheckBoxHDD.Checked = True
        Me.CheckBoxHDD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHDD.ForeColor = System.Drawing.Color.Fuchsia
        Me.CheckBoxHDD.Location = New System.Drawing.Point(43, 470)
        Me.CheckBoxHDD.Name = "CheckBoxHDD"
        Me.CheckBoxHDD.Size = New System.Drawing.Size(49, 20)
        Me.CheckBoxHDD.TabIndex = 9
        Me.CheckBoxHDD.Text = "HDD"
        Me.CheckBoxHDD.UseVisualStyleBackColor = True
        '
        'TrackBarScale
        '
        Me.TrackBarScale.LargeChange = 2
        Me.TrackBarScale.Location = New System.Drawing.Point(0, 511)
        Me.TrackBarScale.Maximum = 20
        Me.TrackBarScale.Minimum = 1
        Me.TrackBarScale.Name = "TrackBarScale"
        Me.TrackBarScale.Size = New System.Drawing.Size(102, 45)
        Me.TrackBarScale.TabIndex = 299
        Me.TrackBarScale.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarScale, "Scale")
        Me.TrackBarScale.Value = 5
        '
        'CheckBoxTaver
        '
        Me.CheckBoxTaver.AutoSize = True
        Me.CheckBoxTaver.Checked = True
        Me.CheckBoxTaver.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTaver.ForeColor = System.Drawing.Color.SkyBlue
        Me.CheckBoxTaver.Location = New System.Drawing.Point(43, 266)
        Me.CheckBoxTaver.Name = "CheckBoxTaver"
        Me.CheckBoxTaver.Size = New System.Drawing.Size(37, 20)
        Me.CheckBoxTaver.TabIndex = 300
        Me.CheckBoxTaver.Text = "Te"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTaver, "Te average")
        Me.CheckBoxTaver.UseVisualStyleBackColor = True
        '
        'TrackBarTeScale
        '
        Me.TrackBarTeScale.LargeChange = 2
        Me.TrackBarTeScale.Location = New System.Drawing.Point(0, 215)
        Me.TrackBarTeScale.Maximum = 20
        Me.TrackBarTeScale.Minimum = 1
        Me.TrackBarTeScale.Name = "TrackBarTeScale"
        Me.TrackBarTeScale.Size = New System.Drawing.Size(102, 45)
        Me.TrackBarTeScale.TabIndex = 301
        Me.ToolTip1.SetToolTip(Me.TrackBarTeScale, "Scale Te")
        Me.TrackBarTeScale.Value = 5
        '
        'FormSuncevoZracenjeOpste
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(742, 581)
        Me.ControlBox = False
        Me.Controls.Add(Me.TrackBarTeScale)
        Me.Controls.Add(Me.CheckBoxTaver)
        Me.Controls.Add(Me.TrackBarScale)
        Me.Controls.Add(Me.CheckBoxHDD)
        Me.Controls.Add(Me.CheckBoxNorth)
        Me.Controls.Add(Me.CheckBoxWest)
        Me.Controls.Add(Me.CheckBoxSouth)
        Me.Controls.Add(Me.CheckBoxEast)
        Me.Controls.Add(Me.CheckBoxHor)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DataGridViewSuncevoZracenje)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSuncevoZracenjeOpste"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Tabela 6.9 - Srednje sume Sunčevog zračenja i srednja mesečna temperatura spoljn" & _
            "og vazduha, iz Pravilnika o EE"
        CType(Me.DataGridViewSuncevoZracenje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTeScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewSuncevoZracenje As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxHor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEast As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSouth As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxWest As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNorth As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxHDD As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarScale As System.Windows.Forms.TrackBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxTaver As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBarTeScale As System.Windows.Forms.TrackBar
End Class
