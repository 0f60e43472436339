Partial Class FormS1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.ButtonSloj5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj5.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj5.Location = New System.Drawing.Point(160, 65)
        Me.ButtonSloj5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj5.Name = "ButtonSloj5"
        Me.ButtonSloj5.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj5.TabIndex = 265
        Me.ButtonSloj5.Text = "5"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj5, "Layer 5 - click for selection")
        Me.ButtonSloj5.UseVisualStyleBackColor = True
        '
        'ButtonSloj4
        '
        Me.ButtonSloj4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj4.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj4.Location = New System.Drawing.Point(160, 39)
        Me.ButtonSloj4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj4.Name = "ButtonSloj4"
        Me.ButtonSloj4.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj4.TabIndex = 264
        Me.ButtonSloj4.Text = "4"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj4, "Layer 4 - click for selection")
        Me.ButtonSloj4.UseVisualStyleBackColor = True
        '
        'ButtonSloj3
        '
        Me.ButtonSloj3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj3.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj3.Location = New System.Drawing.Point(128, 91)
        Me.ButtonSloj3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj3.Name = "ButtonSloj3"
        Me.ButtonSloj3.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj3.TabIndex = 263
        Me.ButtonSloj3.Text = "3"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj3, "Layer 3 - click for selection")
        Me.ButtonSloj3.UseVisualStyleBackColor = True
        '
        'ButtonSloj2
        '
        Me.ButtonSloj2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj2.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj2.Location = New System.Drawing.Point(128, 65)
        Me.ButtonSloj2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj2.Name = "ButtonSloj2"
        Me.ButtonSloj2.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj2.TabIndex = 262
        Me.ButtonSloj2.Text = "2"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj2, "Layer 2 - click for selection")
        Me.ButtonSloj2.UseVisualStyleBackColor = True
        '
        'ButtonSloj1
        '
        Me.ButtonSloj1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj1.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj1.Location = New System.Drawing.Point(128, 39)
        Me.ButtonSloj1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj1.Name = "ButtonSloj1"
        Me.ButtonSloj1.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj1.TabIndex = 261
        Me.ButtonSloj1.Text = "1"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj1, "Layer 1 - click for selection")
        Me.ButtonSloj1.UseVisualStyleBackColor = True
        '
        'ButtonCopyCodeToClipboard
        '
        Me.ButtonCopyCodeToClipboard.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopyCodeToClipboard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopyCodeToClipboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyCodeToClipboard.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopyCodeToClipboard.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopyCodeToClipboard.Location = New System.Drawing.Point(11, 17)
        Me.ButtonCopyCodeToClipboard.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCopyCodeToClipboard.Name = "ButtonCopyCodeToClipboard"
        Me.ButtonCopyCodeToClipboard.Size = New System.Drawing.Size(103, 25)
        Me.ButtonCopyCodeToClipboard.TabIndex = 160
        Me.ButtonCopyCodeToClipboard.Text = "Copy structure"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyCodeToClipboard, "Kopiraj strukuru sklopa na klipbord")
        Me.ButtonCopyCodeToClipboard.UseVisualStyleBackColor = False
        '
        'ButtonPasteCodeFromClipboard
        '
        Me.ButtonPasteCodeFromClipboard.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonPasteCodeFromClipboard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonPasteCodeFromClipboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPasteCodeFromClipboard.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPasteCodeFromClipboard.ForeColor = System.Drawing.Color.Black
        Me.ButtonPasteCodeFromClipboard.Location = New System.Drawing.Point(11, 47)
        Me.ButtonPasteCodeFromClipboard.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonPasteCodeFromClipboard.Name = "ButtonPasteCodeFromClipboard"
        Me.ButtonPasteCodeFromClipboard.Size = New System.Drawing.Size(103, 25)
        Me.ButtonPasteCodeFromClipboard.TabIndex = 159
        Me.ButtonPasteCodeFromClipboard.Text = "Paste structure "
        Me.ToolTip1.SetToolTip(Me.ButtonPasteCodeFromClipboard, "Uvezi strukturu sklopa sa klipborda")
        Me.ButtonPasteCodeFromClipboard.UseVisualStyleBackColor = False
        '
        'TextBoxDraw
        '
        Me.TextBoxDraw.Enabled = False
        Me.TextBoxDraw.Location = New System.Drawing.Point(268, 16)
        Me.TextBoxDraw.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxDraw.Name = "TextBoxDraw"
        Me.TextBoxDraw.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxDraw.TabIndex = 156
        Me.ToolTip1.SetToolTip(Me.TextBoxDraw, "Crta materijal....")
        '
        'CheckBoxAutoOK
        '
        Me.CheckBoxAutoOK.AutoSize = True
        Me.CheckBoxAutoOK.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAutoOK.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxAutoOK.Location = New System.Drawing.Point(261, 135)
        Me.CheckBoxAutoOK.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxAutoOK.Name = "CheckBoxAutoOK"
        Me.CheckBoxAutoOK.Size = New System.Drawing.Size(66, 20)
        Me.CheckBoxAutoOK.TabIndex = 158
        Me.CheckBoxAutoOK.Text = "Auto OK"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoOK, "Auto OK")
        Me.CheckBoxAutoOK.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(181, 16)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 23)
        Me.Button3.TabIndex = 149
        Me.Button3.Text = "Draw3"
        Me.ToolTip1.SetToolTip(Me.Button3, "Transfer back")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(261, 161)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(66, 30)
        Me.ButtonOK.TabIndex = 148
        Me.ButtonOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonOK, "Transfer back")
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(106, 19)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 23)
        Me.Button2.TabIndex = 148
        Me.Button2.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Button2, "Transfer back")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonCodeRead
        '
        Me.ButtonCodeRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCodeRead.Location = New System.Drawing.Point(31, 103)
        Me.ButtonCodeRead.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCodeRead.Name = "ButtonCodeRead"
        Me.ButtonCodeRead.Size = New System.Drawing.Size(26, 23)
        Me.ButtonCodeRead.TabIndex = 146
        Me.ButtonCodeRead.Text = "="
        Me.ToolTip1.SetToolTip(Me.ButtonCodeRead, "Code read")
        Me.ButtonCodeRead.UseVisualStyleBackColor = True
        '
        'ButtonCodeWrite
        '
        Me.ButtonCodeWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCodeWrite.Location = New System.Drawing.Point(1, 103)
        Me.ButtonCodeWrite.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCodeWrite.Name = "ButtonCodeWrite"
        Me.ButtonCodeWrite.Size = New System.Drawing.Size(26, 23)
        Me.ButtonCodeWrite.TabIndex = 145
        Me.ButtonCodeWrite.Text = ":"
        Me.ToolTip1.SetToolTip(Me.ButtonCodeWrite, "Code write")
        Me.ButtonCodeWrite.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(62, 16)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 23)
        Me.Button1.TabIndex = 143
        Me.Button1.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button1, "Pomeri sloj na gore")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeight = 24
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnSifra, Me.ColumnD, Me.ColumnOpis, Me.ColumnRo, Me.ColumnCe, Me.ColumnLa, Me.ColumnMi, Me.ColumnDraw, Me.ColumnRbasic, Me.ColumnKorekcija, Me.ColumnLaKor, Me.ColumnRkor})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(5, 5)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(439, 243)
        Me.DataGridView1.TabIndex = 117
        Me.ToolTip1.SetToolTip(Me.DataGridView1, "Selektujte željeni sloj")
        '
        'ColumnNum
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.ColumnNum.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 30
        '
        'ColumnSifra
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.ColumnSifra.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnSifra.HeaderText = "Sifra"
        Me.ColumnSifra.Name = "ColumnSifra"
        Me.ColumnSifra.ReadOnly = True
        Me.ColumnSifra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSifra.Width = 30
        '
        'ColumnD
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.ColumnD.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnD.HeaderText = "d(cm)"
        Me.ColumnD.Name = "ColumnD"
        Me.ColumnD.ReadOnly = True
        Me.ColumnD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnD.Width = 30
        '
        'ColumnOpis
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.ColumnOpis.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.ReadOnly = True
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnRo
        '
        Me.ColumnRo.HeaderText = "ρ"
        Me.ColumnRo.Name = "ColumnRo"
        Me.ColumnRo.ReadOnly = True
        Me.ColumnRo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRo.Width = 50
        '
        'ColumnCe
        '
        Me.ColumnCe.HeaderText = "c"
        Me.ColumnCe.Name = "ColumnCe"
        Me.ColumnCe.ReadOnly = True
        Me.ColumnCe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnCe.Width = 50
        '
        'ColumnLa
        '
        Me.ColumnLa.HeaderText = "λ"
        Me.ColumnLa.Name = "ColumnLa"
        Me.ColumnLa.ReadOnly = True
        Me.ColumnLa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLa.Width = 50
        '
        'ColumnMi
        '
        Me.ColumnMi.HeaderText = "μ"
        Me.ColumnMi.Name = "ColumnMi"
        Me.ColumnMi.ReadOnly = True
        Me.ColumnMi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnMi.Width = 50
        '
        'ColumnDraw
        '
        Me.ColumnDraw.HeaderText = "Draw"
        Me.ColumnDraw.Name = "ColumnDraw"
        Me.ColumnDraw.ReadOnly = True
        Me.ColumnDraw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDraw.Width = 35
        '
        'ColumnRbasic
        '
        Me.ColumnRbasic.HeaderText = "R"
        Me.ColumnRbasic.Name = "ColumnRbasic"
        Me.ColumnRbasic.ReadOnly = True
        '
        'ColumnKorekcija
        '
        Me.ColumnKorekcija.HeaderText = "cor."
        Me.ColumnKorekcija.Name = "ColumnKorekcija"
        Me.ColumnKorekcija.ReadOnly = True
        Me.ColumnKorekcija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKorekcija.Width = 50
        '
        'ColumnLaKor
        '
        Me.ColumnLaKor.HeaderText = "λc"
        Me.ColumnLaKor.Name = "ColumnLaKor"
        Me.ColumnLaKor.ReadOnly = True
        Me.ColumnLaKor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLaKor.Width = 50
        '
        'ColumnRkor
        '
        Me.ColumnRkor.HeaderText = "Rc"
        Me.ColumnRkor.Name = "ColumnRkor"
        Me.ColumnRkor.ReadOnly = True
        Me.ColumnRkor.Width = 50
        '
        'ComboBoxXendTemp
        '
        Me.ComboBoxXendTemp.FormattingEnabled = True
        Me.ComboBoxXendTemp.Items.AddRange(New Object() {"25", "50", "75", "100", "125", "150", "175", "200"})
        Me.ComboBoxXendTemp.Location = New System.Drawing.Point(68, 482)
        Me.ComboBoxXendTemp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxXendTemp.Name = "ComboBoxXendTemp"
        Me.ComboBoxXendTemp.Size = New System.Drawing.Size(50, 24)
        Me.ComboBoxXendTemp.TabIndex = 141
        Me.ComboBoxXendTemp.Text = "50"
        Me.ToolTip1.SetToolTip(Me.ComboBoxXendTemp, "X end")
        Me.ComboBoxXendTemp.Visible = False
        '
        'ComboBoxXstartTemp
        '
        Me.ComboBoxXstartTemp.FormattingEnabled = True
        Me.ComboBoxXstartTemp.Items.AddRange(New Object() {"25", "50", "75", "100", "125", "150", "175", "200", "225", "250"})
        Me.ComboBoxXstartTemp.Location = New System.Drawing.Point(14, 482)
        Me.ComboBoxXstartTemp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxXstartTemp.Name = "ComboBoxXstartTemp"
        Me.ComboBoxXstartTemp.Size = New System.Drawing.Size(50, 24)
        Me.ComboBoxXstartTemp.TabIndex = 140
        Me.ComboBoxXstartTemp.Text = "200"
        Me.ToolTip1.SetToolTip(Me.ComboBoxXstartTemp, "X start")
        Me.ComboBoxXstartTemp.Visible = False
        '
        'ComboBoxScaleTemp
        '
        Me.ComboBoxScaleTemp.Enabled = False
        Me.ComboBoxScaleTemp.FormattingEnabled = True
        Me.ComboBoxScaleTemp.Location = New System.Drawing.Point(68, 452)
        Me.ComboBoxScaleTemp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxScaleTemp.Name = "ComboBoxScaleTemp"
        Me.ComboBoxScaleTemp.Size = New System.Drawing.Size(50, 24)
        Me.ComboBoxScaleTemp.TabIndex = 139
        Me.ComboBoxScaleTemp.Text = "3"
        Me.ToolTip1.SetToolTip(Me.ComboBoxScaleTemp, "Scale")
        Me.ComboBoxScaleTemp.Visible = False
        '
        'ComboBoxOrijentacijaTemp
        '
        Me.ComboBoxOrijentacijaTemp.Enabled = False
        Me.ComboBoxOrijentacijaTemp.FormattingEnabled = True
        Me.ComboBoxOrijentacijaTemp.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBoxOrijentacijaTemp.Location = New System.Drawing.Point(14, 452)
        Me.ComboBoxOrijentacijaTemp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxOrijentacijaTemp.Name = "ComboBoxOrijentacijaTemp"
        Me.ComboBoxOrijentacijaTemp.Size = New System.Drawing.Size(50, 24)
        Me.ComboBoxOrijentacijaTemp.TabIndex = 138
        Me.ComboBoxOrijentacijaTemp.Text = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBoxOrijentacijaTemp, "Orijentacija")
        Me.ComboBoxOrijentacijaTemp.Visible = False
        '
        'CheckBoxOpis
        '
        Me.CheckBoxOpis.AutoSize = True
        Me.CheckBoxOpis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxOpis.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxOpis.Location = New System.Drawing.Point(14, 64)
        Me.CheckBoxOpis.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxOpis.Name = "CheckBoxOpis"
        Me.CheckBoxOpis.Size = New System.Drawing.Size(45, 20)
        Me.CheckBoxOpis.TabIndex = 137
        Me.CheckBoxOpis.Text = "Opis"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOpis, "Layer description")
        Me.CheckBoxOpis.UseVisualStyleBackColor = True
        '
        'CheckBoxColor
        '
        Me.CheckBoxColor.AutoSize = True
        Me.CheckBoxColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxColor.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxColor.Location = New System.Drawing.Point(14, 47)
        Me.CheckBoxColor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxColor.Name = "CheckBoxColor"
        Me.CheckBoxColor.Size = New System.Drawing.Size(50, 20)
        Me.CheckBoxColor.TabIndex = 135
        Me.CheckBoxColor.Text = "Color"
        Me.ToolTip1.SetToolTip(Me.CheckBoxColor, "Coloring")
        Me.CheckBoxColor.UseVisualStyleBackColor = True
        '
        'CheckBoxT
        '
        Me.CheckBoxT.AutoSize = True
        Me.CheckBoxT.Checked = True
        Me.CheckBoxT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxT.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxT.Location = New System.Drawing.Point(14, 21)
        Me.CheckBoxT.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxT.Name = "CheckBoxT"
        Me.CheckBoxT.Size = New System.Drawing.Size(116, 20)
        Me.CheckBoxT.TabIndex = 134
        Me.CheckBoxT.Text = "Temperature graph"
        Me.ToolTip1.SetToolTip(Me.CheckBoxT, "Temperature graph")
        Me.CheckBoxT.UseVisualStyleBackColor = True
        '
        'CheckBoxDif
        '
        Me.CheckBoxDif.AutoSize = True
        Me.CheckBoxDif.Checked = True
        Me.CheckBoxDif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDif.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBoxDif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxDif.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDif.Location = New System.Drawing.Point(4, 19)
        Me.CheckBoxDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxDif.Name = "CheckBoxDif"
        Me.CheckBoxDif.Size = New System.Drawing.Size(133, 20)
        Me.CheckBoxDif.TabIndex = 139
        Me.CheckBoxDif.Text = "Diffusion graph"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDif, "Diffusion graph")
        Me.CheckBoxDif.UseVisualStyleBackColor = True
        '
        'ComboBoxScaleDif
        '
        Me.ComboBoxScaleDif.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxScaleDif.Enabled = False
        Me.ComboBoxScaleDif.FormattingEnabled = True
        Me.ComboBoxScaleDif.Location = New System.Drawing.Point(4, 289)
        Me.ComboBoxScaleDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxScaleDif.Name = "ComboBoxScaleDif"
        Me.ComboBoxScaleDif.Size = New System.Drawing.Size(133, 24)
        Me.ComboBoxScaleDif.TabIndex = 140
        Me.ComboBoxScaleDif.Text = "3"
        Me.ToolTip1.SetToolTip(Me.ComboBoxScaleDif, "Scale")
        Me.ComboBoxScaleDif.Visible = False
        '
        'CheckBoxOpisDif
        '
        Me.CheckBoxOpisDif.AutoSize = True
        Me.CheckBoxOpisDif.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBoxOpisDif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxOpisDif.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxOpisDif.Location = New System.Drawing.Point(4, 39)
        Me.CheckBoxOpisDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxOpisDif.Name = "CheckBoxOpisDif"
        Me.CheckBoxOpisDif.Size = New System.Drawing.Size(133, 20)
        Me.CheckBoxOpisDif.TabIndex = 142
        Me.CheckBoxOpisDif.Text = "Description"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOpisDif, "Layer description")
        Me.CheckBoxOpisDif.UseVisualStyleBackColor = True
        '
        'ComboBoxOrijentacijaDif
        '
        Me.ComboBoxOrijentacijaDif.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxOrijentacijaDif.Enabled = False
        Me.ComboBoxOrijentacijaDif.FormattingEnabled = True
        Me.ComboBoxOrijentacijaDif.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBoxOrijentacijaDif.Location = New System.Drawing.Point(4, 313)
        Me.ComboBoxOrijentacijaDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxOrijentacijaDif.Name = "ComboBoxOrijentacijaDif"
        Me.ComboBoxOrijentacijaDif.Size = New System.Drawing.Size(133, 24)
        Me.ComboBoxOrijentacijaDif.TabIndex = 141
        Me.ComboBoxOrijentacijaDif.Text = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBoxOrijentacijaDif, "Orientation")
        Me.ComboBoxOrijentacijaDif.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.ButtonPasteCodeFromClipboard)
        Me.GroupBox3.Controls.Add(Me.CheckBoxAntene)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ButtonCopyCodeToClipboard)
        Me.GroupBox3.Controls.Add(Me.CheckBoxOpisSlojevi)
        Me.GroupBox3.Controls.Add(Me.CheckBoxKonstRazmera)
        Me.GroupBox3.Controls.Add(Me.CheckBoxAutoCodeWrite)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBoxHighlightSelected)
        Me.GroupBox3.Controls.Add(Me.ComboBoxOrijentacija)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(0, 145)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.Size = New System.Drawing.Size(431, 101)
        Me.GroupBox3.TabIndex = 134
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "Options")
        '
        'CheckBoxAntene
        '
        Me.CheckBoxAntene.AutoSize = True
        Me.CheckBoxAntene.Checked = True
        Me.CheckBoxAntene.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAntene.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxAntene.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAntene.Location = New System.Drawing.Point(252, 65)
        Me.CheckBoxAntene.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxAntene.Name = "CheckBoxAntene"
        Me.CheckBoxAntene.Size = New System.Drawing.Size(53, 20)
        Me.CheckBoxAntene.TabIndex = 154
        Me.CheckBoxAntene.Text = "Antene"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAntene, "Antene draw")
        Me.CheckBoxAntene.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(134, 21)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 153
        Me.Label5.Text = "Scale / orientation"
        '
        'CheckBoxKonstRazmera
        '
        Me.CheckBoxKonstRazmera.AutoSize = True
        Me.CheckBoxKonstRazmera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxKonstRazmera.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxKonstRazmera.Location = New System.Drawing.Point(252, 11)
        Me.CheckBoxKonstRazmera.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxKonstRazmera.Name = "CheckBoxKonstRazmera"
        Me.CheckBoxKonstRazmera.Size = New System.Drawing.Size(86, 20)
        Me.CheckBoxKonstRazmera.TabIndex = 138
        Me.CheckBoxKonstRazmera.Text = "Constant scale"
        Me.CheckBoxKonstRazmera.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 159)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "draw"
        Me.ToolTip1.SetToolTip(Me.Label4, "Opcije za iscrtavanje")
        Me.Label4.Visible = False
        '
        'LabelKomentar
        '
        Me.LabelKomentar.AutoSize = True
        Me.LabelKomentar.BackColor = System.Drawing.Color.Transparent
        Me.LabelKomentar.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKomentar.ForeColor = System.Drawing.Color.Black
        Me.LabelKomentar.Location = New System.Drawing.Point(8, 87)
        Me.LabelKomentar.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelKomentar.Name = "LabelKomentar"
        Me.LabelKomentar.Size = New System.Drawing.Size(53, 16)
        Me.LabelKomentar.TabIndex = 156
        Me.LabelKomentar.Text = "Komentar"
        Me.ToolTip1.SetToolTip(Me.LabelKomentar, "Comment")
        '
        'ButtonDebljina
        '
        Me.ButtonDebljina.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDebljina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDebljina.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDebljina.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDebljina.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDebljina.ForeColor = System.Drawing.Color.Black
        Me.ButtonDebljina.Location = New System.Drawing.Point(61, 57)
        Me.ButtonDebljina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDebljina.Name = "ButtonDebljina"
        Me.ButtonDebljina.Size = New System.Drawing.Size(111, 26)
        Me.ButtonDebljina.TabIndex = 158
        Me.ButtonDebljina.Text = "debljina (cm)"
        Me.ToolTip1.SetToolTip(Me.ButtonDebljina, "Kliknite za unos virtuelnom numerickom tastaturom")
        Me.ButtonDebljina.UseVisualStyleBackColor = False
        '
        'ButtonSirinaMaterijalaA
        '
        Me.ButtonSirinaMaterijalaA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSirinaMaterijalaA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSirinaMaterijalaA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSirinaMaterijalaA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSirinaMaterijalaA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSirinaMaterijalaA.ForeColor = System.Drawing.Color.Black
        Me.ButtonSirinaMaterijalaA.Location = New System.Drawing.Point(233, 96)
        Me.ButtonSirinaMaterijalaA.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSirinaMaterijalaA.Name = "ButtonSirinaMaterijalaA"
        Me.ButtonSirinaMaterijalaA.Size = New System.Drawing.Size(69, 26)
        Me.ButtonSirinaMaterijalaA.TabIndex = 159
        Me.ButtonSirinaMaterijalaA.Text = "širina A (cm)"
        Me.ToolTip1.SetToolTip(Me.ButtonSirinaMaterijalaA, "Širina materijala A  - Kliknite za unos virtuelnom numerickom tastaturom")
        Me.ButtonSirinaMaterijalaA.UseVisualStyleBackColor = False
        Me.ButtonSirinaMaterijalaA.Visible = False
        '
        'ButtonSirinaMaterijalaB
        '
        Me.ButtonSirinaMaterijalaB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSirinaMaterijalaB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSirinaMaterijalaB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSirinaMaterijalaB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSirinaMaterijalaB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSirinaMaterijalaB.ForeColor = System.Drawing.Color.Black
        Me.ButtonSirinaMaterijalaB.Location = New System.Drawing.Point(233, 127)
        Me.ButtonSirinaMaterijalaB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSirinaMaterijalaB.Name = "ButtonSirinaMaterijalaB"
        Me.ButtonSirinaMaterijalaB.Size = New System.Drawing.Size(68, 26)
        Me.ButtonSirinaMaterijalaB.TabIndex = 160
        Me.ButtonSirinaMaterijalaB.Text = "širina B (cm)"
        Me.ToolTip1.SetToolTip(Me.ButtonSirinaMaterijalaB, "Širina materijala B  - Kliknite za unos virtuelnom numerickom tastaturom")
        Me.ButtonSirinaMaterijalaB.UseVisualStyleBackColor = False
        Me.ButtonSirinaMaterijalaB.Visible = False
        '
        'LabelMatID
        '
        Me.LabelMatID.AutoSize = True
        Me.LabelMatID.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatID.ForeColor = System.Drawing.Color.Black
        Me.LabelMatID.Location = New System.Drawing.Point(7, 57)
        Me.LabelMatID.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMatID.Name = "LabelMatID"
        Me.LabelMatID.Size = New System.Drawing.Size(30, 15)
        Me.LabelMatID.TabIndex = 161
        Me.LabelMatID.Text = "matID"
        Me.ToolTip1.SetToolTip(Me.LabelMatID, "ID materijala")
        '
        'LabelVazduhR
        '
        Me.LabelVazduhR.AutoSize = True
        Me.LabelVazduhR.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVazduhR.ForeColor = System.Drawing.Color.Black
        Me.LabelVazduhR.Location = New System.Drawing.Point(8, 71)
        Me.LabelVazduhR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVazduhR.Name = "LabelVazduhR"
        Me.LabelVazduhR.Size = New System.Drawing.Size(29, 16)
        Me.LabelVazduhR.TabIndex = 162
        Me.LabelVazduhR.Text = "0.16"
        Me.ToolTip1.SetToolTip(Me.LabelVazduhR, "R vazduha")
        '
        'CheckBoxPrikazDif
        '
        Me.CheckBoxPrikazDif.AutoSize = True
        Me.CheckBoxPrikazDif.Checked = True
        Me.CheckBoxPrikazDif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrikazDif.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CheckBoxPrikazDif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPrikazDif.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxPrikazDif.Location = New System.Drawing.Point(4, 337)
        Me.CheckBoxPrikazDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxPrikazDif.Name = "CheckBoxPrikazDif"
        Me.CheckBoxPrikazDif.Size = New System.Drawing.Size(133, 20)
        Me.CheckBoxPrikazDif.TabIndex = 152
        Me.CheckBoxPrikazDif.Text = "prikaz Dif"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPrikazDif, "Diffusion view")
        Me.CheckBoxPrikazDif.UseVisualStyleBackColor = True
        '
        'ButtonNext
        '
        Me.ButtonNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNext.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonNext.Location = New System.Drawing.Point(31, 307)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(25, 25)
        Me.ButtonNext.TabIndex = 267
        Me.ButtonNext.Text = ">"
        Me.ToolTip1.SetToolTip(Me.ButtonNext, "Next")
        Me.ButtonNext.UseVisualStyleBackColor = True
        Me.ButtonNext.Visible = False
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonPrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrevious.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrevious.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonPrevious.Location = New System.Drawing.Point(4, 307)
        Me.ButtonPrevious.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonPrevious.Name = "ButtonPrevious"
        Me.ButtonPrevious.Size = New System.Drawing.Size(25, 25)
        Me.ButtonPrevious.TabIndex = 268
        Me.ButtonPrevious.Text = "<"
        Me.ToolTip1.SetToolTip(Me.ButtonPrevious, "Previous")
        Me.ButtonPrevious.UseVisualStyleBackColor = True
        Me.ButtonPrevious.Visible = False
        '
        'ButtonMoveUp
        '
        Me.ButtonMoveUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveUp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveUp.Location = New System.Drawing.Point(18, 279)
        Me.ButtonMoveUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveUp.Name = "ButtonMoveUp"
        Me.ButtonMoveUp.Size = New System.Drawing.Size(25, 25)
        Me.ButtonMoveUp.TabIndex = 269
        Me.ButtonMoveUp.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveUp, "Move UP")
        Me.ButtonMoveUp.UseVisualStyleBackColor = True
        Me.ButtonMoveUp.Visible = False
        '
        'ButtonMoveDown
        '
        Me.ButtonMoveDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveDown.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveDown.Location = New System.Drawing.Point(18, 335)
        Me.ButtonMoveDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveDown.Name = "ButtonMoveDown"
        Me.ButtonMoveDown.Size = New System.Drawing.Size(25, 25)
        Me.ButtonMoveDown.TabIndex = 270
        Me.ButtonMoveDown.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveDown, "Move DOWN")
        Me.ButtonMoveDown.UseVisualStyleBackColor = True
        Me.ButtonMoveDown.Visible = False
        '
        'CheckBoxDataVisible
        '
        Me.CheckBoxDataVisible.AutoSize = True
        Me.CheckBoxDataVisible.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxDataVisible.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxDataVisible.Location = New System.Drawing.Point(246, 103)
        Me.CheckBoxDataVisible.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxDataVisible.Name = "CheckBoxDataVisible"
        Me.CheckBoxDataVisible.Size = New System.Drawing.Size(81, 20)
        Me.CheckBoxDataVisible.TabIndex = 161
        Me.CheckBoxDataVisible.Text = "Data visible"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDataVisible, "Data visible")
        Me.CheckBoxDataVisible.UseVisualStyleBackColor = False
        '
        'TrackBarDifScale
        '
        Me.TrackBarDifScale.Dock = System.Windows.Forms.DockStyle.Top
        Me.TrackBarDifScale.LargeChange = 2
        Me.TrackBarDifScale.Location = New System.Drawing.Point(4, 95)
        Me.TrackBarDifScale.Maximum = 20
        Me.TrackBarDifScale.Minimum = 1
        Me.TrackBarDifScale.Name = "TrackBarDifScale"
        Me.TrackBarDifScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarDifScale.Size = New System.Drawing.Size(133, 45)
        Me.TrackBarDifScale.TabIndex = 298
        Me.ToolTip1.SetToolTip(Me.TrackBarDifScale, "Slide...")
        Me.TrackBarDifScale.Value = 6
        '
        'TrackBarTempScale
        '
        Me.TrackBarTempScale.LargeChange = 2
        Me.TrackBarTempScale.Location = New System.Drawing.Point(207, 12)
        Me.TrackBarTempScale.Maximum = 20
        Me.TrackBarTempScale.Minimum = 1
        Me.TrackBarTempScale.Name = "TrackBarTempScale"
        Me.TrackBarTempScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarTempScale.Size = New System.Drawing.Size(116, 45)
        Me.TrackBarTempScale.TabIndex = 299
        Me.ToolTip1.SetToolTip(Me.TrackBarTempScale, "Scale : Slide...")
        Me.TrackBarTempScale.Value = 6
        '
        'TrackBarTempXstart
        '
        Me.TrackBarTempXstart.LargeChange = 2
        Me.TrackBarTempXstart.Location = New System.Drawing.Point(207, 47)
        Me.TrackBarTempXstart.Maximum = 16
        Me.TrackBarTempXstart.Minimum = 1
        Me.TrackBarTempXstart.Name = "TrackBarTempXstart"
        Me.TrackBarTempXstart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarTempXstart.Size = New System.Drawing.Size(116, 45)
        Me.TrackBarTempXstart.TabIndex = 300
        Me.ToolTip1.SetToolTip(Me.TrackBarTempXstart, "Xstart : Slide...")
        Me.TrackBarTempXstart.Value = 8
        '
        'TrackBarTempXend
        '
        Me.TrackBarTempXend.LargeChange = 2
        Me.TrackBarTempXend.Location = New System.Drawing.Point(207, 81)
        Me.TrackBarTempXend.Maximum = 16
        Me.TrackBarTempXend.Minimum = 1
        Me.TrackBarTempXend.Name = "TrackBarTempXend"
        Me.TrackBarTempXend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarTempXend.Size = New System.Drawing.Size(116, 45)
        Me.TrackBarTempXend.TabIndex = 301
        Me.ToolTip1.SetToolTip(Me.TrackBarTempXend, "Xend : Slide...")
        Me.TrackBarTempXend.Value = 2
        '
        'TrackBarDifXstart
        '
        Me.TrackBarDifXstart.Dock = System.Windows.Forms.DockStyle.Top
        Me.TrackBarDifXstart.LargeChange = 2
        Me.TrackBarDifXstart.Location = New System.Drawing.Point(4, 140)
        Me.TrackBarDifXstart.Maximum = 20
        Me.TrackBarDifXstart.Minimum = 1
        Me.TrackBarDifXstart.Name = "TrackBarDifXstart"
        Me.TrackBarDifXstart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarDifXstart.Size = New System.Drawing.Size(133, 45)
        Me.TrackBarDifXstart.TabIndex = 301
        Me.ToolTip1.SetToolTip(Me.TrackBarDifXstart, "Xstart : Slide")
        Me.TrackBarDifXstart.Value = 8
        '
        'TrackBarDifXend
        '
        Me.TrackBarDifXend.Dock = System.Windows.Forms.DockStyle.Top
        Me.TrackBarDifXend.LargeChange = 2
        Me.TrackBarDifXend.Location = New System.Drawing.Point(4, 185)
        Me.TrackBarDifXend.Maximum = 20
        Me.TrackBarDifXend.Minimum = 1
        Me.TrackBarDifXend.Name = "TrackBarDifXend"
        Me.TrackBarDifXend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarDifXend.Size = New System.Drawing.Size(133, 45)
        Me.TrackBarDifXend.TabIndex = 302
        Me.ToolTip1.SetToolTip(Me.TrackBarDifXend, "Xend : Slide")
        Me.TrackBarDifXend.Value = 2
        '
        'TrackBarDeb
        '
        Me.TrackBarDeb.LargeChange = 2
        Me.TrackBarDeb.Location = New System.Drawing.Point(33, 21)
        Me.TrackBarDeb.Maximum = 50
        Me.TrackBarDeb.Minimum = 1
        Me.TrackBarDeb.Name = "TrackBarDeb"
        Me.TrackBarDeb.RightToLeftLayout = True
        Me.TrackBarDeb.Size = New System.Drawing.Size(193, 45)
        Me.TrackBarDeb.TabIndex = 300
        Me.ToolTip1.SetToolTip(Me.TrackBarDeb, "Debljina sloja : Otklizati na željenu vrednost")
        Me.TrackBarDeb.Value = 6
        '
        'ButtonDecimalaMinus
        '
        Me.ButtonDecimalaMinus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDecimalaMinus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDecimalaMinus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDecimalaMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDecimalaMinus.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDecimalaMinus.ForeColor = System.Drawing.Color.Black
        Me.ButtonDecimalaMinus.Location = New System.Drawing.Point(10, 22)
        Me.ButtonDecimalaMinus.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDecimalaMinus.Name = "ButtonDecimalaMinus"
        Me.ButtonDecimalaMinus.Size = New System.Drawing.Size(20, 24)
        Me.ButtonDecimalaMinus.TabIndex = 301
        Me.ButtonDecimalaMinus.Text = "-"
        Me.ToolTip1.SetToolTip(Me.ButtonDecimalaMinus, "Smanji debljinu")
        Me.ButtonDecimalaMinus.UseVisualStyleBackColor = False
        '
        'ButtonDecimalaPlus
        '
        Me.ButtonDecimalaPlus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDecimalaPlus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDecimalaPlus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDecimalaPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDecimalaPlus.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDecimalaPlus.ForeColor = System.Drawing.Color.Black
        Me.ButtonDecimalaPlus.Location = New System.Drawing.Point(229, 18)
        Me.ButtonDecimalaPlus.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDecimalaPlus.Name = "ButtonDecimalaPlus"
        Me.ButtonDecimalaPlus.Size = New System.Drawing.Size(20, 24)
        Me.ButtonDecimalaPlus.TabIndex = 302
        Me.ButtonDecimalaPlus.Text = "+"
        Me.ToolTip1.SetToolTip(Me.ButtonDecimalaPlus, "Povecaj debljinu")
    End Sub
End Class
