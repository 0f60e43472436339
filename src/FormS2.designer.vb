<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormS2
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ButtonCalc = New System.Windows.Forms.Button
        Me.ButtonT = New System.Windows.Forms.Button
        Me.ButtonDif = New System.Windows.Forms.Button
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSifra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnMi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumndT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumndTdif = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnTdif = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumndPprim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPprim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPie = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDifR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKoefS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKoefD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKoefU = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnSifra, Me.ColumnD, Me.ColumnOpis, Me.ColumnRo, Me.ColumnCe, Me.ColumnLa, Me.ColumnMi, Me.ColumnR, Me.ColumndT, Me.ColumnT, Me.ColumndTdif, Me.ColumnTdif, Me.ColumndPprim, Me.ColumnPprim, Me.ColumnPie, Me.ColumnDifR, Me.ColumnKoefS, Me.ColumnKoefD, Me.ColumnKoefU})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(492, 158)
        Me.DataGridView1.TabIndex = 118
        '
        'ButtonCalc
        '
        Me.ButtonCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCalc.Location = New System.Drawing.Point(13, 176)
        Me.ButtonCalc.Name = "ButtonCalc"
        Me.ButtonCalc.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCalc.TabIndex = 119
        Me.ButtonCalc.Text = "Calc"
        Me.ButtonCalc.UseVisualStyleBackColor = True
        '
        'ButtonT
        '
        Me.ButtonT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonT.Location = New System.Drawing.Point(103, 176)
        Me.ButtonT.Name = "ButtonT"
        Me.ButtonT.Size = New System.Drawing.Size(75, 23)
        Me.ButtonT.TabIndex = 120
        Me.ButtonT.Text = "T"
        Me.ButtonT.UseVisualStyleBackColor = True
        '
        'ButtonDif
        '
        Me.ButtonDif.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDif.Location = New System.Drawing.Point(184, 176)
        Me.ButtonDif.Name = "ButtonDif"
        Me.ButtonDif.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDif.TabIndex = 121
        Me.ButtonDif.Text = "Dif"
        Me.ButtonDif.UseVisualStyleBackColor = True
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.Width = 30
        '
        'ColumnSifra
        '
        Me.ColumnSifra.HeaderText = "Sifra"
        Me.ColumnSifra.Name = "ColumnSifra"
        Me.ColumnSifra.ReadOnly = True
        Me.ColumnSifra.Width = 30
        '
        'ColumnD
        '
        Me.ColumnD.HeaderText = "d(cm)"
        Me.ColumnD.Name = "ColumnD"
        Me.ColumnD.ReadOnly = True
        Me.ColumnD.Width = 30
        '
        'ColumnOpis
        '
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.ReadOnly = True
        '
        'ColumnRo
        '
        Me.ColumnRo.HeaderText = "ro"
        Me.ColumnRo.Name = "ColumnRo"
        Me.ColumnRo.ReadOnly = True
        Me.ColumnRo.Width = 50
        '
        'ColumnCe
        '
        Me.ColumnCe.HeaderText = "ce"
        Me.ColumnCe.Name = "ColumnCe"
        Me.ColumnCe.ReadOnly = True
        Me.ColumnCe.Width = 50
        '
        'ColumnLa
        '
        Me.ColumnLa.HeaderText = "La"
        Me.ColumnLa.Name = "ColumnLa"
        Me.ColumnLa.ReadOnly = True
        Me.ColumnLa.Width = 50
        '
        'ColumnMi
        '
        Me.ColumnMi.HeaderText = "mi"
        Me.ColumnMi.Name = "ColumnMi"
        Me.ColumnMi.ReadOnly = True
        Me.ColumnMi.Width = 50
        '
        'ColumnR
        '
        Me.ColumnR.HeaderText = "R"
        Me.ColumnR.Name = "ColumnR"
        Me.ColumnR.ReadOnly = True
        Me.ColumnR.Width = 50
        '
        'ColumndT
        '
        Me.ColumndT.HeaderText = "dT"
        Me.ColumndT.Name = "ColumndT"
        Me.ColumndT.ReadOnly = True
        Me.ColumndT.Width = 50
        '
        'ColumnT
        '
        Me.ColumnT.HeaderText = "T"
        Me.ColumnT.Name = "ColumnT"
        Me.ColumnT.ReadOnly = True
        Me.ColumnT.Width = 50
        '
        'ColumndTdif
        '
        Me.ColumndTdif.HeaderText = "dT,dif"
        Me.ColumndTdif.Name = "ColumndTdif"
        Me.ColumndTdif.ReadOnly = True
        Me.ColumndTdif.Width = 50
        '
        'ColumnTdif
        '
        Me.ColumnTdif.HeaderText = "T,dif"
        Me.ColumnTdif.Name = "ColumnTdif"
        Me.ColumnTdif.ReadOnly = True
        Me.ColumnTdif.Width = 50
        '
        'ColumndPprim
        '
        Me.ColumndPprim.HeaderText = "d,p'"
        Me.ColumndPprim.Name = "ColumndPprim"
        Me.ColumndPprim.ReadOnly = True
        Me.ColumndPprim.Width = 50
        '
        'ColumnPprim
        '
        Me.ColumnPprim.HeaderText = "p'"
        Me.ColumnPprim.Name = "ColumnPprim"
        Me.ColumnPprim.ReadOnly = True
        Me.ColumnPprim.Width = 50
        '
        'ColumnPie
        '
        Me.ColumnPie.HeaderText = "p i/e"
        Me.ColumnPie.Name = "ColumnPie"
        Me.ColumnPie.ReadOnly = True
        Me.ColumnPie.Width = 50
        '
        'ColumnDifR
        '
        Me.ColumnDifR.HeaderText = "r"
        Me.ColumnDifR.Name = "ColumnDifR"
        Me.ColumnDifR.ReadOnly = True
        Me.ColumnDifR.Width = 50
        '
        'ColumnKoefS
        '
        Me.ColumnKoefS.HeaderText = "S24"
        Me.ColumnKoefS.Name = "ColumnKoefS"
        Me.ColumnKoefS.ReadOnly = True
        Me.ColumnKoefS.Width = 50
        '
        'ColumnKoefD
        '
        Me.ColumnKoefD.HeaderText = "D"
        Me.ColumnKoefD.Name = "ColumnKoefD"
        Me.ColumnKoefD.ReadOnly = True
        Me.ColumnKoefD.Width = 50
        '
        'ColumnKoefU
        '
        Me.ColumnKoefU.HeaderText = "u"
        Me.ColumnKoefU.Name = "ColumnKoefU"
        Me.ColumnKoefU.ReadOnly = True
        Me.ColumnKoefU.Width = 50
        '
        'FormS2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 208)
        Me.Controls.Add(Me.ButtonDif)
        Me.Controls.Add(Me.ButtonT)
        Me.Controls.Add(Me.ButtonCalc)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "FormS2"
        Me.Text = "FormS2"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonCalc As System.Windows.Forms.Button
    Friend WithEvents ButtonT As System.Windows.Forms.Button
    Friend WithEvents ButtonDif As System.Windows.Forms.Button
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndTdif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTdif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumndPprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDifR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKoefU As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
