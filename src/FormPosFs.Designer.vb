<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPosFs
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ButtonEast = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonSouth = New System.Windows.Forms.Button
        Me.ButtonWest = New System.Windows.Forms.Button
        Me.ButtonNorth = New System.Windows.Forms.Button
        Me.PictureBoxImage = New System.Windows.Forms.PictureBox
        Me.DataGridViewPos = New System.Windows.Forms.DataGridView
        Me.TextBoxCode = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ColumnOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnImage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAconstantShade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAosuncano = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFrameFactor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAnett = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUgaoFo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUgaoFf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUgaoFfR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFfR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUgaoFh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAred = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.PictureBoxImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonEast
        '
        Me.ButtonEast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEast.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonEast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEast.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonEast.Location = New System.Drawing.Point(81, 33)
        Me.ButtonEast.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonEast.Name = "ButtonEast"
        Me.ButtonEast.Size = New System.Drawing.Size(25, 25)
        Me.ButtonEast.TabIndex = 275
        Me.ButtonEast.Text = "E"
        Me.ToolTip1.SetToolTip(Me.ButtonEast, "East")
        Me.ButtonEast.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        '
        'ButtonSouth
        '
        Me.ButtonSouth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSouth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSouth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSouth.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSouth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonSouth.Location = New System.Drawing.Point(45, 62)
        Me.ButtonSouth.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSouth.Name = "ButtonSouth"
        Me.ButtonSouth.Size = New System.Drawing.Size(25, 25)
        Me.ButtonSouth.TabIndex = 276
        Me.ButtonSouth.Text = "S"
        Me.ToolTip1.SetToolTip(Me.ButtonSouth, "South")
        Me.ButtonSouth.UseVisualStyleBackColor = True
        '
        'ButtonWest
        '
        Me.ButtonWest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonWest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonWest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWest.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonWest.Location = New System.Drawing.Point(11, 33)
        Me.ButtonWest.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonWest.Name = "ButtonWest"
        Me.ButtonWest.Size = New System.Drawing.Size(25, 25)
        Me.ButtonWest.TabIndex = 277
        Me.ButtonWest.Text = "W"
        Me.ToolTip1.SetToolTip(Me.ButtonWest, "West")
        Me.ButtonWest.UseVisualStyleBackColor = True
        '
        'ButtonNorth
        '
        Me.ButtonNorth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNorth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonNorth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNorth.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNorth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonNorth.Location = New System.Drawing.Point(45, 3)
        Me.ButtonNorth.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonNorth.Name = "ButtonNorth"
        Me.ButtonNorth.Size = New System.Drawing.Size(25, 25)
        Me.ButtonNorth.TabIndex = 278
        Me.ButtonNorth.Text = "N"
        Me.ToolTip1.SetToolTip(Me.ButtonNorth, "North")
        Me.ButtonNorth.UseVisualStyleBackColor = True
        '
        'PictureBoxImage
        '
        Me.PictureBoxImage.BackColor = System.Drawing.Color.White
        Me.PictureBoxImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxImage.Location = New System.Drawing.Point(0, 95)
        Me.PictureBoxImage.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxImage.Name = "PictureBoxImage"
        Me.PictureBoxImage.Size = New System.Drawing.Size(301, 236)
        Me.PictureBoxImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxImage.TabIndex = 337
        Me.PictureBoxImage.TabStop = False
        Me.PictureBoxImage.Visible = False
        '
        'DataGridViewPos
        '
        Me.DataGridViewPos.AllowUserToAddRows = False
        Me.DataGridViewPos.AllowUserToDeleteRows = False
        Me.DataGridViewPos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOrijentacija, Me.ColumnA, Me.ColumnImage, Me.ColumnAconstantShade, Me.ColumnAosuncano, Me.ColumnFrameFactor, Me.ColumnAnett, Me.ColumnUgaoFo, Me.ColumnFo, Me.ColumnUgaoFf, Me.ColumnFf, Me.ColumnUgaoFfR, Me.ColumnFfR, Me.ColumnUgaoFh, Me.ColumnFh, Me.ColumnFs, Me.ColumnFw, Me.ColumnFc, Me.ColumnG, Me.ColumnAred})
        Me.DataGridViewPos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridViewPos.Location = New System.Drawing.Point(0, 331)
        Me.DataGridViewPos.Name = "DataGridViewPos"
        Me.DataGridViewPos.RowHeadersWidth = 5
        Me.DataGridViewPos.Size = New System.Drawing.Size(301, 182)
        Me.DataGridViewPos.TabIndex = 279
        '
        'TextBoxCode
        '
        Me.TextBoxCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxCode.Enabled = False
        Me.TextBoxCode.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCode.Location = New System.Drawing.Point(0, 513)
        Me.TextBoxCode.Name = "TextBoxCode"
        Me.TextBoxCode.Size = New System.Drawing.Size(301, 18)
        Me.TextBoxCode.TabIndex = 336
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonNorth)
        Me.Panel1.Controls.Add(Me.ButtonEast)
        Me.Panel1.Controls.Add(Me.ButtonSouth)
        Me.Panel1.Controls.Add(Me.ButtonWest)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(301, 95)
        Me.Panel1.TabIndex = 338
        '
        'ColumnOrijentacija
        '
        Me.ColumnOrijentacija.HeaderText = "Orijentacija"
        Me.ColumnOrijentacija.Name = "ColumnOrijentacija"
        Me.ColumnOrijentacija.ReadOnly = True
        Me.ColumnOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOrijentacija.Width = 60
        '
        'ColumnA
        '
        Me.ColumnA.HeaderText = "A [m²]"
        Me.ColumnA.Name = "ColumnA"
        Me.ColumnA.ReadOnly = True
        Me.ColumnA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnA.Width = 60
        '
        'ColumnImage
        '
        Me.ColumnImage.HeaderText = "Image"
        Me.ColumnImage.Name = "ColumnImage"
        Me.ColumnImage.ReadOnly = True
        Me.ColumnImage.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnImage.Width = 70
        '
        'ColumnAconstantShade
        '
        Me.ColumnAconstantShade.HeaderText = "A const.Shade [m²]"
        Me.ColumnAconstantShade.Name = "ColumnAconstantShade"
        Me.ColumnAconstantShade.ReadOnly = True
        Me.ColumnAconstantShade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAconstantShade.Width = 70
        '
        'ColumnAosuncano
        '
        Me.ColumnAosuncano.HeaderText = "A insolated [m²]"
        Me.ColumnAosuncano.Name = "ColumnAosuncano"
        Me.ColumnAosuncano.ReadOnly = True
        Me.ColumnAosuncano.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAosuncano.Width = 60
        '
        'ColumnFrameFactor
        '
        Me.ColumnFrameFactor.HeaderText = "Ffr"
        Me.ColumnFrameFactor.Name = "ColumnFrameFactor"
        Me.ColumnFrameFactor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFrameFactor.Width = 50
        '
        'ColumnAnett
        '
        Me.ColumnAnett.HeaderText = "A nett [m²]"
        Me.ColumnAnett.Name = "ColumnAnett"
        Me.ColumnAnett.ReadOnly = True
        Me.ColumnAnett.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAnett.Width = 60
        '
        'ColumnUgaoFo
        '
        Me.ColumnUgaoFo.HeaderText = "Ugao Fo [º]"
        Me.ColumnUgaoFo.Name = "ColumnUgaoFo"
        Me.ColumnUgaoFo.ReadOnly = True
        Me.ColumnUgaoFo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFo.Width = 70
        '
        'ColumnFo
        '
        Me.ColumnFo.HeaderText = "Fo"
        Me.ColumnFo.Name = "ColumnFo"
        Me.ColumnFo.ReadOnly = True
        Me.ColumnFo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFo.Width = 50
        '
        'ColumnUgaoFf
        '
        Me.ColumnUgaoFf.HeaderText = "Ugao Ff.L [º]"
        Me.ColumnUgaoFf.Name = "ColumnUgaoFf"
        Me.ColumnUgaoFf.ReadOnly = True
        Me.ColumnUgaoFf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFf.Width = 70
        '
        'ColumnFf
        '
        Me.ColumnFf.HeaderText = "Ff.L"
        Me.ColumnFf.Name = "ColumnFf"
        Me.ColumnFf.ReadOnly = True
        Me.ColumnFf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFf.Width = 50
        '
        'ColumnUgaoFfR
        '
        Me.ColumnUgaoFfR.HeaderText = "Ugao Ff.R [º]"
        Me.ColumnUgaoFfR.Name = "ColumnUgaoFfR"
        Me.ColumnUgaoFfR.ReadOnly = True
        Me.ColumnUgaoFfR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFfR.Width = 70
        '
        'ColumnFfR
        '
        Me.ColumnFfR.HeaderText = "Ff.R"
        Me.ColumnFfR.Name = "ColumnFfR"
        Me.ColumnFfR.ReadOnly = True
        Me.ColumnFfR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfR.Width = 50
        '
        'ColumnUgaoFh
        '
        Me.ColumnUgaoFh.HeaderText = "Ugao Fh [º]"
        Me.ColumnUgaoFh.Name = "ColumnUgaoFh"
        Me.ColumnUgaoFh.ReadOnly = True
        Me.ColumnUgaoFh.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFh.Width = 70
        '
        'ColumnFh
        '
        Me.ColumnFh.HeaderText = "Fh"
        Me.ColumnFh.Name = "ColumnFh"
        Me.ColumnFh.ReadOnly = True
        Me.ColumnFh.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFh.Width = 50
        '
        'ColumnFs
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ColumnFs.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnFs.HeaderText = "Fs"
        Me.ColumnFs.Name = "ColumnFs"
        Me.ColumnFs.ReadOnly = True
        Me.ColumnFs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFs.Width = 50
        '
        'ColumnFw
        '
        Me.ColumnFw.HeaderText = "Fw"
        Me.ColumnFw.Name = "ColumnFw"
        Me.ColumnFw.ReadOnly = True
        Me.ColumnFw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFw.Width = 50
        '
        'ColumnFc
        '
        Me.ColumnFc.HeaderText = "Fc"
        Me.ColumnFc.Name = "ColumnFc"
        Me.ColumnFc.ReadOnly = True
        Me.ColumnFc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFc.Width = 50
        '
        'ColumnG
        '
        Me.ColumnG.HeaderText = "g"
        Me.ColumnG.Name = "ColumnG"
        Me.ColumnG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnG.Width = 60
        '
        'ColumnAred
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ColumnAred.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnAred.HeaderText = "Ared [m²]"
        Me.ColumnAred.Name = "ColumnAred"
        Me.ColumnAred.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FormPosFs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(301, 531)
        Me.Controls.Add(Me.PictureBoxImage)
        Me.Controls.Add(Me.DataGridViewPos)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxCode)
        Me.Name = "FormPosFs"
        Me.Text = "FormPosFs"
        CType(Me.PictureBoxImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonEast As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonSouth As System.Windows.Forms.Button
    Friend WithEvents ButtonWest As System.Windows.Forms.Button
    Friend WithEvents ButtonNorth As System.Windows.Forms.Button
    Friend WithEvents DataGridViewPos As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxCode As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxImage As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ColumnOrijentacija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAconstantShade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAosuncano As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFrameFactor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAnett As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFfR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFfR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUgaoFh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAred As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
