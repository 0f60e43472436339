<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOpstiPodaciCG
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
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAdresa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKlimatskaZona = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKatastarskaParcela = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnTipZgrade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnNamjenaZgrade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKorisnaPovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKorisnaZapremina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPovrsinaOmotaca = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPovrsinaFasade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFaktorOblika = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFaktorZastakljenja = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPovrsinaKondicioniranogDijelaZgrade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZapreminaKondicioniranogDijelaZgrade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnKratakKomentar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.ButtonAutoValues = New System.Windows.Forms.Button
        Me.TextBoxOpstiPodaciCGcode = New System.Windows.Forms.TextBox
        Me.TabControlOpstiPodaciCG = New System.Windows.Forms.TabControl
        Me.TabPageProperties = New System.Windows.Forms.TabPage
        Me.TabPageSave = New System.Windows.Forms.TabPage
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlOpstiPodaciCG.SuspendLayout()
        Me.TabPageProperties.SuspendLayout()
        Me.TabPageSave.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnOpstina, Me.ColumnAdresa, Me.ColumnKlimatskaZona, Me.ColumnKatastarskaParcela, Me.ColumnOrijentacija, Me.ColumnTipZgrade, Me.ColumnNamjenaZgrade, Me.ColumnKorisnaPovrsina, Me.ColumnKorisnaZapremina, Me.ColumnPovrsinaOmotaca, Me.ColumnPovrsinaFasade, Me.ColumnFaktorOblika, Me.ColumnFaktorZastakljenja, Me.ColumnPovrsinaKondicioniranogDijelaZgrade, Me.ColumnZapreminaKondicioniranogDijelaZgrade, Me.ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade, Me.ColumnKratakKomentar})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 11
        Me.DataGridView1.Size = New System.Drawing.Size(322, 104)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.Width = 30
        '
        'ColumnOpstina
        '
        Me.ColumnOpstina.HeaderText = "opstina"
        Me.ColumnOpstina.Name = "ColumnOpstina"
        Me.ColumnOpstina.ReadOnly = True
        Me.ColumnOpstina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnAdresa
        '
        Me.ColumnAdresa.HeaderText = "adresa"
        Me.ColumnAdresa.Name = "ColumnAdresa"
        Me.ColumnAdresa.ReadOnly = True
        Me.ColumnAdresa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAdresa.Width = 150
        '
        'ColumnKlimatskaZona
        '
        Me.ColumnKlimatskaZona.HeaderText = "Klimatska zona"
        Me.ColumnKlimatskaZona.Name = "ColumnKlimatskaZona"
        Me.ColumnKlimatskaZona.ReadOnly = True
        Me.ColumnKlimatskaZona.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnKatastarskaParcela
        '
        Me.ColumnKatastarskaParcela.HeaderText = "Katastarska parcela"
        Me.ColumnKatastarskaParcela.Name = "ColumnKatastarskaParcela"
        Me.ColumnKatastarskaParcela.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKatastarskaParcela.Width = 150
        '
        'ColumnOrijentacija
        '
        Me.ColumnOrijentacija.HeaderText = "Orijentacija"
        Me.ColumnOrijentacija.Name = "ColumnOrijentacija"
        Me.ColumnOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnTipZgrade
        '
        Me.ColumnTipZgrade.HeaderText = "Tip"
        Me.ColumnTipZgrade.Name = "ColumnTipZgrade"
        Me.ColumnTipZgrade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnNamjenaZgrade
        '
        Me.ColumnNamjenaZgrade.HeaderText = "Namjena zgrade"
        Me.ColumnNamjenaZgrade.Name = "ColumnNamjenaZgrade"
        Me.ColumnNamjenaZgrade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnKorisnaPovrsina
        '
        Me.ColumnKorisnaPovrsina.HeaderText = "Korsina povrsina"
        Me.ColumnKorisnaPovrsina.Name = "ColumnKorisnaPovrsina"
        Me.ColumnKorisnaPovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnKorisnaZapremina
        '
        Me.ColumnKorisnaZapremina.HeaderText = "Korisna zapremina"
        Me.ColumnKorisnaZapremina.Name = "ColumnKorisnaZapremina"
        Me.ColumnKorisnaZapremina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnPovrsinaOmotaca
        '
        Me.ColumnPovrsinaOmotaca.HeaderText = "Povrsina omotaca"
        Me.ColumnPovrsinaOmotaca.Name = "ColumnPovrsinaOmotaca"
        Me.ColumnPovrsinaOmotaca.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnPovrsinaFasade
        '
        Me.ColumnPovrsinaFasade.HeaderText = "Povrsina fasade"
        Me.ColumnPovrsinaFasade.Name = "ColumnPovrsinaFasade"
        Me.ColumnPovrsinaFasade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFaktorOblika
        '
        Me.ColumnFaktorOblika.HeaderText = "Faktor oblika"
        Me.ColumnFaktorOblika.Name = "ColumnFaktorOblika"
        Me.ColumnFaktorOblika.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFaktorZastakljenja
        '
        Me.ColumnFaktorZastakljenja.HeaderText = "Faktor zastakljenja"
        Me.ColumnFaktorZastakljenja.Name = "ColumnFaktorZastakljenja"
        Me.ColumnFaktorZastakljenja.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnPovrsinaKondicioniranogDijelaZgrade
        '
        Me.ColumnPovrsinaKondicioniranogDijelaZgrade.HeaderText = "Povrsina kondicioniranog dijela zgrade"
        Me.ColumnPovrsinaKondicioniranogDijelaZgrade.Name = "ColumnPovrsinaKondicioniranogDijelaZgrade"
        Me.ColumnPovrsinaKondicioniranogDijelaZgrade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPovrsinaKondicioniranogDijelaZgrade.Width = 200
        '
        'ColumnZapreminaKondicioniranogDijelaZgrade
        '
        Me.ColumnZapreminaKondicioniranogDijelaZgrade.HeaderText = "Zapremina kondicioniranog dijela zgrade"
        Me.ColumnZapreminaKondicioniranogDijelaZgrade.Name = "ColumnZapreminaKondicioniranogDijelaZgrade"
        Me.ColumnZapreminaKondicioniranogDijelaZgrade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZapreminaKondicioniranogDijelaZgrade.Width = 200
        '
        'ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade
        '
        Me.ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade.HeaderText = "Povrsina omotaca kondicioniranog dijela zgade"
        Me.ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade.Name = "ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade"
        Me.ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade.Width = 250
        '
        'ColumnKratakKomentar
        '
        Me.ColumnKratakKomentar.HeaderText = "Kratak komentar"
        Me.ColumnKratakKomentar.Name = "ColumnKratakKomentar"
        Me.ColumnKratakKomentar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid1.Location = New System.Drawing.Point(4, 31)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGrid1.Size = New System.Drawing.Size(320, 400)
        Me.PropertyGrid1.TabIndex = 340
        Me.PropertyGrid1.ToolbarVisible = False
        Me.PropertyGrid1.ViewBackColor = System.Drawing.Color.White
        '
        'ButtonAutoValues
        '
        Me.ButtonAutoValues.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAutoValues.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonAutoValues.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonAutoValues.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAutoValues.Location = New System.Drawing.Point(4, 4)
        Me.ButtonAutoValues.Name = "ButtonAutoValues"
        Me.ButtonAutoValues.Size = New System.Drawing.Size(320, 27)
        Me.ButtonAutoValues.TabIndex = 341
        Me.ButtonAutoValues.Text = "Auto values"
        Me.ButtonAutoValues.UseVisualStyleBackColor = True
        '
        'TextBoxOpstiPodaciCGcode
        '
        Me.TextBoxOpstiPodaciCGcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOpstiPodaciCGcode.Enabled = False
        Me.TextBoxOpstiPodaciCGcode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOpstiPodaciCGcode.Location = New System.Drawing.Point(3, 412)
        Me.TextBoxOpstiPodaciCGcode.Name = "TextBoxOpstiPodaciCGcode"
        Me.TextBoxOpstiPodaciCGcode.Size = New System.Drawing.Size(322, 20)
        Me.TextBoxOpstiPodaciCGcode.TabIndex = 342
        '
        'TabControlOpstiPodaciCG
        '
        Me.TabControlOpstiPodaciCG.Controls.Add(Me.TabPageProperties)
        Me.TabControlOpstiPodaciCG.Controls.Add(Me.TabPageSave)
        Me.TabControlOpstiPodaciCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlOpstiPodaciCG.Location = New System.Drawing.Point(6, 6)
        Me.TabControlOpstiPodaciCG.Name = "TabControlOpstiPodaciCG"
        Me.TabControlOpstiPodaciCG.SelectedIndex = 0
        Me.TabControlOpstiPodaciCG.Size = New System.Drawing.Size(336, 464)
        Me.TabControlOpstiPodaciCG.TabIndex = 343
        '
        'TabPageProperties
        '
        Me.TabPageProperties.Controls.Add(Me.PropertyGrid1)
        Me.TabPageProperties.Controls.Add(Me.ButtonAutoValues)
        Me.TabPageProperties.Location = New System.Drawing.Point(4, 25)
        Me.TabPageProperties.Name = "TabPageProperties"
        Me.TabPageProperties.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPageProperties.Size = New System.Drawing.Size(328, 435)
        Me.TabPageProperties.TabIndex = 0
        Me.TabPageProperties.Text = "Osobine"
        Me.TabPageProperties.UseVisualStyleBackColor = True
        '
        'TabPageSave
        '
        Me.TabPageSave.Controls.Add(Me.TextBoxOpstiPodaciCGcode)
        Me.TabPageSave.Controls.Add(Me.DataGridView1)
        Me.TabPageSave.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSave.Name = "TabPageSave"
        Me.TabPageSave.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSave.Size = New System.Drawing.Size(328, 435)
        Me.TabPageSave.TabIndex = 1
        Me.TabPageSave.Text = "-"
        Me.TabPageSave.UseVisualStyleBackColor = True
        '
        'FormOpstiPodaciCG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 476)
        Me.Controls.Add(Me.TabControlOpstiPodaciCG)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormOpstiPodaciCG"
        Me.Opacity = 0.5
        Me.Padding = New System.Windows.Forms.Padding(6)
        Me.Text = "Opsti podaci CG"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlOpstiPodaciCG.ResumeLayout(False)
        Me.TabPageProperties.ResumeLayout(False)
        Me.TabPageSave.ResumeLayout(False)
        Me.TabPageSave.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents ButtonAutoValues As System.Windows.Forms.Button
    Friend WithEvents TextBoxOpstiPodaciCGcode As System.Windows.Forms.TextBox
    Friend WithEvents TabControlOpstiPodaciCG As System.Windows.Forms.TabControl
    Friend WithEvents TabPageProperties As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSave As System.Windows.Forms.TabPage
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpstina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAdresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKlimatskaZona As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKatastarskaParcela As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOrijentacija As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTipZgrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNamjenaZgrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKorisnaPovrsina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKorisnaZapremina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaOmotaca As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaFasade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFaktorOblika As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFaktorZastakljenja As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaKondicioniranogDijelaZgrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnZapreminaKondicioniranogDijelaZgrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPovrsinaOmotacaKondicioniranogDijelaZgrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKratakKomentar As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
