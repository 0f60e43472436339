Partial Class FormSistemi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GroupBoxSTVosobine
        '
        Me.GroupBoxSTVosobine.Name = "GroupBoxSTVosobine"
        Me.GroupBoxSTVosobine.Size = New System.Drawing.Size(700, 224)
        Me.GroupBoxSTVosobine.TabIndex = 333
        Me.GroupBoxSTVosobine.TabStop = False
        Me.GroupBoxSTVosobine.Text = "Особине"
        Me.GroupBoxSTVosobine.Visible = False
        '
        'LabelSTVnacin
        '
        Me.LabelSTVnacin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSTVnacin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelSTVnacin.Location = New System.Drawing.Point(27, 18)
        Me.LabelSTVnacin.Name = "LabelSTVnacin"
        Me.LabelSTVnacin.Size = New System.Drawing.Size(234, 24)
        Me.LabelSTVnacin.TabIndex = 329
        Me.LabelSTVnacin.Text = "Начин на пресметка"
        Me.LabelSTVnacin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PropertyGridSTV
        '
        Me.PropertyGridSTV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridSTV.HelpVisible = False
        Me.PropertyGridSTV.Location = New System.Drawing.Point(27, 118)
        Me.PropertyGridSTV.Name = "PropertyGridSTV"
        Me.PropertyGridSTV.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridSTV.Size = New System.Drawing.Size(457, 103)
        Me.PropertyGridSTV.TabIndex = 334
        Me.PropertyGridSTV.ToolbarVisible = False
        Me.ToolTip1.SetToolTip(Me.PropertyGridSTV, "Properties")
        Me.PropertyGridSTV.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridSTV.Visible = False
        '
        'LabelSTVenerg
        '
        Me.LabelSTVenerg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSTVenerg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelSTVenerg.Location = New System.Drawing.Point(27, 91)
        Me.LabelSTVenerg.Name = "LabelSTVenerg"
        Me.LabelSTVenerg.Size = New System.Drawing.Size(234, 24)
        Me.LabelSTVenerg.TabIndex = 332
        Me.LabelSTVenerg.Text = "Енергенс"
        Me.LabelSTVenerg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxSTVtipSistema
        '
        Me.ComboBoxSTVtipSistema.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSTVtipSistema.FormattingEnabled = True
        Me.ComboBoxSTVtipSistema.Items.AddRange(New Object() {"-", "Централно греење", "Подстаница со изменувач", "Сопственоцентрално греење", "Котли", "Топлинска пумпа", "Електрична енергија", "Друго"})
        Me.ComboBoxSTVtipSistema.Location = New System.Drawing.Point(267, 68)
        Me.ComboBoxSTVtipSistema.Name = "ComboBoxSTVtipSistema"
        Me.ComboBoxSTVtipSistema.Size = New System.Drawing.Size(217, 24)
        Me.ComboBoxSTVtipSistema.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxSTVtipSistema, "Санитарна топла вода - тип на системот")
        '
        'LabelSTVpotrosnjaPremaNameniProstora
        '
        Me.LabelSTVpotrosnjaPremaNameniProstora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSTVpotrosnjaPremaNameniProstora.AutoSize = True
        Me.LabelSTVpotrosnjaPremaNameniProstora.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVpotrosnjaPremaNameniProstora.Location = New System.Drawing.Point(673, 37)
        Me.LabelSTVpotrosnjaPremaNameniProstora.Name = "LabelSTVpotrosnjaPremaNameniProstora"
        Me.LabelSTVpotrosnjaPremaNameniProstora.Size = New System.Drawing.Size(9, 13)
        Me.LabelSTVpotrosnjaPremaNameniProstora.TabIndex = 326
        Me.LabelSTVpotrosnjaPremaNameniProstora.Text = "-"
        '
        'LabelSTVnamenaProstora
        '
        Me.LabelSTVnamenaProstora.AutoSize = True
        Me.LabelSTVnamenaProstora.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVnamenaProstora.Location = New System.Drawing.Point(6, 45)
        Me.LabelSTVnamenaProstora.Name = "LabelSTVnamenaProstora"
        Me.LabelSTVnamenaProstora.Size = New System.Drawing.Size(9, 13)
        Me.LabelSTVnamenaProstora.TabIndex = 325
        Me.LabelSTVnamenaProstora.Text = "-"
        '
        'LabelSTVselectedRow
        '
        Me.LabelSTVselectedRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSTVselectedRow.AutoSize = True
        Me.LabelSTVselectedRow.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVselectedRow.Location = New System.Drawing.Point(664, 18)
        Me.LabelSTVselectedRow.Name = "LabelSTVselectedRow"
        Me.LabelSTVselectedRow.Size = New System.Drawing.Size(21, 13)
        Me.LabelSTVselectedRow.TabIndex = 315
        Me.LabelSTVselectedRow.Text = "Row"
        Me.ToolTip1.SetToolTip(Me.LabelSTVselectedRow, "SelectedRow")
        '
        'LabelSTVenergent
        '
        Me.LabelSTVenergent.AutoSize = True
        Me.LabelSTVenergent.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVenergent.Location = New System.Drawing.Point(6, 97)
        Me.LabelSTVenergent.Name = "LabelSTVenergent"
        Me.LabelSTVenergent.Size = New System.Drawing.Size(9, 13)
        Me.LabelSTVenergent.TabIndex = 3
        Me.LabelSTVenergent.Text = "-"
        '
        'LabelSTVtip
        '
        Me.LabelSTVtip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSTVtip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelSTVtip.Location = New System.Drawing.Point(27, 67)
        Me.LabelSTVtip.Name = "LabelSTVtip"
        Me.LabelSTVtip.Size = New System.Drawing.Size(234, 24)
        Me.LabelSTVtip.TabIndex = 331
        Me.LabelSTVtip.Text = "Тип на системот"
        Me.LabelSTVtip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxSTVenergent
        '
        Me.ComboBoxSTVenergent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSTVenergent.FormattingEnabled = True
        Me.ComboBoxSTVenergent.Items.AddRange(New Object() {"-", "Природен гас", "Електрична енергија", "Биомаса", "Јаглен", "Мазут", "Нафта", "Друго"})
        Me.ComboBoxSTVenergent.Location = New System.Drawing.Point(267, 93)
        Me.ComboBoxSTVenergent.Name = "ComboBoxSTVenergent"
        Me.ComboBoxSTVenergent.Size = New System.Drawing.Size(217, 24)
        Me.ComboBoxSTVenergent.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ComboBoxSTVenergent, "Санитарна топла вода - енергенс")
        '
        'LabelSTVnacinProracuna
        '
        Me.LabelSTVnacinProracuna.AutoSize = True
        Me.LabelSTVnacinProracuna.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVnacinProracuna.Location = New System.Drawing.Point(6, 20)
        Me.LabelSTVnacinProracuna.Name = "LabelSTVnacinProracuna"
        Me.LabelSTVnacinProracuna.Size = New System.Drawing.Size(9, 13)
        Me.LabelSTVnacinProracuna.TabIndex = 322
        Me.LabelSTVnacinProracuna.Text = "-"
        '
        'LabelSTVnamena
        '
        Me.LabelSTVnamena.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSTVnamena.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelSTVnamena.Location = New System.Drawing.Point(27, 42)
        Me.LabelSTVnamena.Name = "LabelSTVnamena"
        Me.LabelSTVnamena.Size = New System.Drawing.Size(234, 24)
        Me.LabelSTVnamena.TabIndex = 330
        Me.LabelSTVnamena.Text = "Намена на простор"
        Me.LabelSTVnamena.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxSTVnacinProracuna
        '
        Me.ComboBoxSTVnacinProracuna.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSTVnacinProracuna.FormattingEnabled = True
        Me.ComboBoxSTVnacinProracuna.Items.AddRange(New Object() {"Правилник, д. тачка 3.5 (функција)", "Правилник, додаток тбл.2 ( по м2)"})
        Me.ComboBoxSTVnacinProracuna.Location = New System.Drawing.Point(267, 18)
        Me.ComboBoxSTVnacinProracuna.Name = "ComboBoxSTVnacinProracuna"
        Me.ComboBoxSTVnacinProracuna.Size = New System.Drawing.Size(217, 24)
        Me.ComboBoxSTVnacinProracuna.TabIndex = 321
        Me.ToolTip1.SetToolTip(Me.ComboBoxSTVnacinProracuna, "Санитарна топла вода - начин на пресметка")
        '
        'ButtonMoveSelectedSTVRowDown
        '
        Me.ButtonMoveSelectedSTVRowDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveSelectedSTVRowDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveSelectedSTVRowDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveSelectedSTVRowDown.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveSelectedSTVRowDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveSelectedSTVRowDown.Location = New System.Drawing.Point(597, 54)
        Me.ButtonMoveSelectedSTVRowDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveSelectedSTVRowDown.Name = "ButtonMoveSelectedSTVRowDown"
        Me.ButtonMoveSelectedSTVRowDown.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveSelectedSTVRowDown.TabIndex = 320
        Me.ButtonMoveSelectedSTVRowDown.Text = "down"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveSelectedSTVRowDown, "Move selected row DOWN")
        Me.ButtonMoveSelectedSTVRowDown.UseVisualStyleBackColor = True
        '
        'ComboBoxSTVnamenaProstora
        '
        Me.ComboBoxSTVnamenaProstora.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSTVnamenaProstora.FormattingEnabled = True
        Me.ComboBoxSTVnamenaProstora.Items.AddRange(New Object() {"-", "Еднофамилијарни куки", "Куки са повеке семејства", "Општински објекти", "Детски градинки", "Училишта", "Факултети", "Болници", "Старски домови", "Пансиони", "Хотели", "Ресторани", "Јавни места", "Спортски објекти", "Комерцијални згради", "Затворени базени"})
        Me.ComboBoxSTVnamenaProstora.Location = New System.Drawing.Point(267, 43)
        Me.ComboBoxSTVnamenaProstora.Name = "ComboBoxSTVnamenaProstora"
        Me.ComboBoxSTVnamenaProstora.Size = New System.Drawing.Size(217, 24)
        Me.ComboBoxSTVnamenaProstora.TabIndex = 324
        Me.ToolTip1.SetToolTip(Me.ComboBoxSTVnamenaProstora, "Намена на простор")
        '
        'ButtonMoveSelectedSTVRowUp
        '
        Me.ButtonMoveSelectedSTVRowUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveSelectedSTVRowUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveSelectedSTVRowUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveSelectedSTVRowUp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveSelectedSTVRowUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveSelectedSTVRowUp.Location = New System.Drawing.Point(597, 25)
        Me.ButtonMoveSelectedSTVRowUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveSelectedSTVRowUp.Name = "ButtonMoveSelectedSTVRowUp"
        Me.ButtonMoveSelectedSTVRowUp.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveSelectedSTVRowUp.TabIndex = 319
        Me.ButtonMoveSelectedSTVRowUp.Text = "up"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveSelectedSTVRowUp, "Move selected row UP")
        Me.ButtonMoveSelectedSTVRowUp.UseVisualStyleBackColor = True
        '
        'LabelSTVtipSistema
        '
        Me.LabelSTVtipSistema.AutoSize = True
        Me.LabelSTVtipSistema.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVtipSistema.Location = New System.Drawing.Point(6, 69)
        Me.LabelSTVtipSistema.Name = "LabelSTVtipSistema"
        Me.LabelSTVtipSistema.Size = New System.Drawing.Size(9, 13)
        Me.LabelSTVtipSistema.TabIndex = 1
        Me.LabelSTVtipSistema.Text = "-"
        '
        'ButtonSTVok
        '
        Me.ButtonSTVok.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSTVok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSTVok.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSTVok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSTVok.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSTVok.ForeColor = System.Drawing.Color.Black
        Me.ButtonSTVok.Location = New System.Drawing.Point(509, 18)
        Me.ButtonSTVok.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonSTVok.Name = "ButtonSTVok"
        Me.ButtonSTVok.Size = New System.Drawing.Size(49, 98)
        Me.ButtonSTVok.TabIndex = 317
        Me.ButtonSTVok.Text = "OK"
        Me.ButtonSTVok.UseVisualStyleBackColor = False
        '
        'ButtonDeleteSelectedSTVRow
        '
        Me.ButtonDeleteSelectedSTVRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeleteSelectedSTVRow.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDeleteSelectedSTVRow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeleteSelectedSTVRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteSelectedSTVRow.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteSelectedSTVRow.ForeColor = System.Drawing.Color.Black
        Me.ButtonDeleteSelectedSTVRow.Location = New System.Drawing.Point(597, 85)
        Me.ButtonDeleteSelectedSTVRow.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDeleteSelectedSTVRow.Name = "ButtonDeleteSelectedSTVRow"
        Me.ButtonDeleteSelectedSTVRow.Size = New System.Drawing.Size(51, 25)
        Me.ButtonDeleteSelectedSTVRow.TabIndex = 318
        Me.ButtonDeleteSelectedSTVRow.Text = "Del"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteSelectedSTVRow, "Delete selected row")
        Me.ButtonDeleteSelectedSTVRow.UseVisualStyleBackColor = False
        '
        'LabelSTVspecificnaEmisijaCO2
        '
        Me.LabelSTVspecificnaEmisijaCO2.AutoSize = True
        Me.LabelSTVspecificnaEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVspecificnaEmisijaCO2.Location = New System.Drawing.Point(736, 4)
        Me.LabelSTVspecificnaEmisijaCO2.Name = "LabelSTVspecificnaEmisijaCO2"
        Me.LabelSTVspecificnaEmisijaCO2.Size = New System.Drawing.Size(10, 15)
        Me.LabelSTVspecificnaEmisijaCO2.TabIndex = 328
        Me.LabelSTVspecificnaEmisijaCO2.Text = "-"
        '
        'LabelSTVfaktorKonverzije
        '
        Me.LabelSTVfaktorKonverzije.AutoSize = True
        Me.LabelSTVfaktorKonverzije.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSTVfaktorKonverzije.Location = New System.Drawing.Point(700, 4)
        Me.LabelSTVfaktorKonverzije.Name = "LabelSTVfaktorKonverzije"
        Me.LabelSTVfaktorKonverzije.Size = New System.Drawing.Size(10, 15)
        Me.LabelSTVfaktorKonverzije.TabIndex = 327
        Me.LabelSTVfaktorKonverzije.Text = "-"
        '
        'TabPageOsvetljenje
        '
        Me.TabPageOsvetljenje.AutoScroll = True
        Me.TabPageOsvetljenje.Controls.Add(Me.DataGridViewOsvetljenje)
        Me.TabPageOsvetljenje.Controls.Add(Me.GroupBoxOsvetljenjeOsobine)
        Me.TabPageOsvetljenje.Controls.Add(Me.GroupBox1)
        Me.TabPageOsvetljenje.Location = New System.Drawing.Point(4, 34)
        Me.TabPageOsvetljenje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageOsvetljenje.Name = "TabPageOsvetljenje"
        Me.TabPageOsvetljenje.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageOsvetljenje.Size = New System.Drawing.Size(706, 424)
        Me.TabPageOsvetljenje.TabIndex = 4
        Me.TabPageOsvetljenje.Text = "Osvetljenje"
        Me.TabPageOsvetljenje.UseVisualStyleBackColor = True
        '
        'LabelClickOnTableOsvetljenje
        '
        Me.LabelClickOnTableOsvetljenje.AutoSize = True
        Me.LabelClickOnTableOsvetljenje.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClickOnTableOsvetljenje.ForeColor = System.Drawing.Color.Red
        Me.LabelClickOnTableOsvetljenje.Location = New System.Drawing.Point(7, 14)
        Me.LabelClickOnTableOsvetljenje.Name = "LabelClickOnTableOsvetljenje"
        Me.LabelClickOnTableOsvetljenje.Size = New System.Drawing.Size(161, 20)
        Me.LabelClickOnTableOsvetljenje.TabIndex = 316
        Me.LabelClickOnTableOsvetljenje.Text = "Click on the table bellow"
        '
        'GroupBoxOsvetljenjeOsobine
        '
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.CheckBoxOsvetljenjeAutoSlide)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeFaktorDnevnogSvetla)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.TrackBarOsvetljenjeFd)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.TrackBarOsvetljenjeCasovaNocu)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeCasovaN)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeCasovaD)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.TrackBarOsvetljenjeCasovaDanju)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeInstSnaga)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenje)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeFd)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeNamena)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.ButtonDeleteSelectedOsvetljenjeRow)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.ButtonMoveSelectedOsvetljenjeRowUp)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeCasovaNocu)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.ButtonMoveOsvetljenjeSelectedRowDown)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.ButtonOK)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeSelectedRow)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.ComboBoxOsvetljenjeNamena)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.ComboBoxOsvetljenjeFd)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeCasovaDanju)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.TrackBarInstalisanaSnaga)
        Me.GroupBoxOsvetljenjeOsobine.Controls.Add(Me.LabelOsvetljenjeInstalisanaSnaga)
        Me.GroupBoxOsvetljenjeOsobine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxOsvetljenjeOsobine.Location = New System.Drawing.Point(3, 237)
        Me.GroupBoxOsvetljenjeOsobine.Name = "GroupBoxOsvetljenjeOsobine"
        Me.GroupBoxOsvetljenjeOsobine.Size = New System.Drawing.Size(700, 184)
        Me.GroupBoxOsvetljenjeOsobine.TabIndex = 315
        Me.GroupBoxOsvetljenjeOsobine.TabStop = False
        Me.GroupBoxOsvetljenjeOsobine.Text = "Особине"
        Me.GroupBoxOsvetljenjeOsobine.Visible = False
        '
        'CheckBoxOsvetljenjeAutoSlide
        '
        Me.CheckBoxOsvetljenjeAutoSlide.AutoSize = True
        Me.CheckBoxOsvetljenjeAutoSlide.Checked = True
        Me.CheckBoxOsvetljenjeAutoSlide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOsvetljenjeAutoSlide.Location = New System.Drawing.Point(540, 147)
        Me.CheckBoxOsvetljenjeAutoSlide.Name = "CheckBoxOsvetljenjeAutoSlide"
        Me.CheckBoxOsvetljenjeAutoSlide.Size = New System.Drawing.Size(72, 20)
        Me.CheckBoxOsvetljenjeAutoSlide.TabIndex = 336
        Me.CheckBoxOsvetljenjeAutoSlide.Text = "Auto slide"
        Me.CheckBoxOsvetljenjeAutoSlide.UseVisualStyleBackColor = True
        '
        'LabelOsvetljenjeFaktorDnevnogSvetla
        '
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.Location = New System.Drawing.Point(6, 144)
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.Name = "LabelOsvetljenjeFaktorDnevnogSvetla"
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.Size = New System.Drawing.Size(162, 24)
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.TabIndex = 335
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.Text = "Фактор на дневно светло"
        Me.LabelOsvetljenjeFaktorDnevnogSvetla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBarOsvetljenjeFd
        '
        Me.TrackBarOsvetljenjeFd.BackColor = System.Drawing.Color.White
        Me.TrackBarOsvetljenjeFd.LargeChange = 1
        Me.TrackBarOsvetljenjeFd.Location = New System.Drawing.Point(174, 145)
        Me.TrackBarOsvetljenjeFd.Minimum = 7
        Me.TrackBarOsvetljenjeFd.Name = "TrackBarOsvetljenjeFd"
        Me.TrackBarOsvetljenjeFd.RightToLeftLayout = True
        Me.TrackBarOsvetljenjeFd.Size = New System.Drawing.Size(240, 45)
        Me.TrackBarOsvetljenjeFd.TabIndex = 307
        Me.TrackBarOsvetljenjeFd.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarOsvetljenjeFd.Value = 10
        '
        'TrackBarOsvetljenjeCasovaNocu
        '
        Me.TrackBarOsvetljenjeCasovaNocu.BackColor = System.Drawing.Color.White
        Me.TrackBarOsvetljenjeCasovaNocu.LargeChange = 500
        Me.TrackBarOsvetljenjeCasovaNocu.Location = New System.Drawing.Point(174, 124)
        Me.TrackBarOsvetljenjeCasovaNocu.Maximum = 4000
        Me.TrackBarOsvetljenjeCasovaNocu.Name = "TrackBarOsvetljenjeCasovaNocu"
        Me.TrackBarOsvetljenjeCasovaNocu.RightToLeftLayout = True
        Me.TrackBarOsvetljenjeCasovaNocu.Size = New System.Drawing.Size(240, 45)
        Me.TrackBarOsvetljenjeCasovaNocu.SmallChange = 250
        Me.TrackBarOsvetljenjeCasovaNocu.TabIndex = 305
        Me.TrackBarOsvetljenjeCasovaNocu.TickFrequency = 500
        Me.TrackBarOsvetljenjeCasovaNocu.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarOsvetljenjeCasovaNocu.Value = 500
        '
        'LabelOsvetljenjeCasovaN
        '
        Me.LabelOsvetljenjeCasovaN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOsvetljenjeCasovaN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOsvetljenjeCasovaN.Location = New System.Drawing.Point(6, 120)
        Me.LabelOsvetljenjeCasovaN.Name = "LabelOsvetljenjeCasovaN"
        Me.LabelOsvetljenjeCasovaN.Size = New System.Drawing.Size(162, 24)
        Me.LabelOsvetljenjeCasovaN.TabIndex = 334
        Me.LabelOsvetljenjeCasovaN.Text = "Часова ноку"
        Me.LabelOsvetljenjeCasovaN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOsvetljenjeCasovaD
        '
        Me.LabelOsvetljenjeCasovaD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOsvetljenjeCasovaD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOsvetljenjeCasovaD.Location = New System.Drawing.Point(6, 96)
        Me.LabelOsvetljenjeCasovaD.Name = "LabelOsvetljenjeCasovaD"
        Me.LabelOsvetljenjeCasovaD.Size = New System.Drawing.Size(162, 24)
        Me.LabelOsvetljenjeCasovaD.TabIndex = 333
        Me.LabelOsvetljenjeCasovaD.Text = "Часова дању"
        Me.LabelOsvetljenjeCasovaD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBarOsvetljenjeCasovaDanju
        '
        Me.TrackBarOsvetljenjeCasovaDanju.BackColor = System.Drawing.Color.White
        Me.TrackBarOsvetljenjeCasovaDanju.LargeChange = 500
        Me.TrackBarOsvetljenjeCasovaDanju.Location = New System.Drawing.Point(174, 99)
        Me.TrackBarOsvetljenjeCasovaDanju.Maximum = 4000
        Me.TrackBarOsvetljenjeCasovaDanju.Name = "TrackBarOsvetljenjeCasovaDanju"
        Me.TrackBarOsvetljenjeCasovaDanju.RightToLeftLayout = True
        Me.TrackBarOsvetljenjeCasovaDanju.Size = New System.Drawing.Size(240, 45)
        Me.TrackBarOsvetljenjeCasovaDanju.SmallChange = 250
        Me.TrackBarOsvetljenjeCasovaDanju.TabIndex = 303
        Me.TrackBarOsvetljenjeCasovaDanju.TickFrequency = 500
        Me.TrackBarOsvetljenjeCasovaDanju.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarOsvetljenjeCasovaDanju.Value = 500
        '
        'LabelOsvetljenjeInstSnaga
        '
        Me.LabelOsvetljenjeInstSnaga.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOsvetljenjeInstSnaga.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOsvetljenjeInstSnaga.Location = New System.Drawing.Point(6, 70)
        Me.LabelOsvetljenjeInstSnaga.Name = "LabelOsvetljenjeInstSnaga"
        Me.LabelOsvetljenjeInstSnaga.Size = New System.Drawing.Size(162, 24)
        Me.LabelOsvetljenjeInstSnaga.TabIndex = 332
        Me.LabelOsvetljenjeInstSnaga.Text = "Инсталисана снага"
        Me.LabelOsvetljenjeInstSnaga.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOsvetljenje
        '
        Me.LabelOsvetljenje.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOsvetljenje.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOsvetljenje.Location = New System.Drawing.Point(6, 46)
        Me.LabelOsvetljenje.Name = "LabelOsvetljenje"
        Me.LabelOsvetljenje.Size = New System.Drawing.Size(162, 24)
        Me.LabelOsvetljenje.TabIndex = 331
        Me.LabelOsvetljenje.Text = "fd"
        Me.LabelOsvetljenje.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOsvetljenjeFd
        '
        Me.LabelOsvetljenjeFd.AutoSize = True
        Me.LabelOsvetljenjeFd.Location = New System.Drawing.Point(423, 153)
        Me.LabelOsvetljenjeFd.Name = "LabelOsvetljenjeFd"
        Me.LabelOsvetljenjeFd.Size = New System.Drawing.Size(14, 16)
        Me.LabelOsvetljenjeFd.TabIndex = 308
        Me.LabelOsvetljenjeFd.Text = "1"
        '
        'LabelOsvetljenjeNamena
        '
        Me.LabelOsvetljenjeNamena.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOsvetljenjeNamena.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOsvetljenjeNamena.Location = New System.Drawing.Point(6, 22)
        Me.LabelOsvetljenjeNamena.Name = "LabelOsvetljenjeNamena"
        Me.LabelOsvetljenjeNamena.Size = New System.Drawing.Size(162, 24)
        Me.LabelOsvetljenjeNamena.TabIndex = 330
        Me.LabelOsvetljenjeNamena.Text = "Намена"
        Me.LabelOsvetljenjeNamena.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonDeleteSelectedOsvetljenjeRow
        '
        Me.ButtonDeleteSelectedOsvetljenjeRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeleteSelectedOsvetljenjeRow.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDeleteSelectedOsvetljenjeRow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeleteSelectedOsvetljenjeRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteSelectedOsvetljenjeRow.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteSelectedOsvetljenjeRow.ForeColor = System.Drawing.Color.Black
        Me.ButtonDeleteSelectedOsvetljenjeRow.Location = New System.Drawing.Point(540, 84)
        Me.ButtonDeleteSelectedOsvetljenjeRow.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDeleteSelectedOsvetljenjeRow.Name = "ButtonDeleteSelectedOsvetljenjeRow"
        Me.ButtonDeleteSelectedOsvetljenjeRow.Size = New System.Drawing.Size(51, 25)
        Me.ButtonDeleteSelectedOsvetljenjeRow.TabIndex = 285
        Me.ButtonDeleteSelectedOsvetljenjeRow.Text = "Del"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteSelectedOsvetljenjeRow, "Delete selected row")
        Me.ButtonDeleteSelectedOsvetljenjeRow.UseVisualStyleBackColor = False
        '
        'ButtonMoveSelectedOsvetljenjeRowUp
        '
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveSelectedOsvetljenjeRowUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveSelectedOsvetljenjeRowUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveSelectedOsvetljenjeRowUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Location = New System.Drawing.Point(540, 22)
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Name = "ButtonMoveSelectedOsvetljenjeRowUp"
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveSelectedOsvetljenjeRowUp.TabIndex = 286
        Me.ButtonMoveSelectedOsvetljenjeRowUp.Text = "up"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveSelectedOsvetljenjeRowUp, "Move selected row UP")
        Me.ButtonMoveSelectedOsvetljenjeRowUp.UseVisualStyleBackColor = True
        '
        'LabelOsvetljenjeCasovaNocu
        '
        Me.LabelOsvetljenjeCasovaNocu.AutoSize = True
        Me.LabelOsvetljenjeCasovaNocu.Location = New System.Drawing.Point(420, 128)
        Me.LabelOsvetljenjeCasovaNocu.Name = "LabelOsvetljenjeCasovaNocu"
        Me.LabelOsvetljenjeCasovaNocu.Size = New System.Drawing.Size(26, 16)
        Me.LabelOsvetljenjeCasovaNocu.TabIndex = 306
        Me.LabelOsvetljenjeCasovaNocu.Text = "500"
        Me.ToolTip1.SetToolTip(Me.LabelOsvetljenjeCasovaNocu, " [h]")
        '
        'ButtonMoveOsvetljenjeSelectedRowDown
        '
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveOsvetljenjeSelectedRowDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveOsvetljenjeSelectedRowDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveOsvetljenjeSelectedRowDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Location = New System.Drawing.Point(540, 53)
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Name = "ButtonMoveOsvetljenjeSelectedRowDown"
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveOsvetljenjeSelectedRowDown.TabIndex = 287
        Me.ButtonMoveOsvetljenjeSelectedRowDown.Text = "down"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveOsvetljenjeSelectedRowDown, "Move selected row DOWN")
        Me.ButtonMoveOsvetljenjeSelectedRowDown.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.ForeColor = System.Drawing.Color.Black
        Me.ButtonOK.Location = New System.Drawing.Point(452, 22)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(55, 147)
        Me.ButtonOK.TabIndex = 283
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'LabelOsvetljenjeSelectedRow
        '
        Me.LabelOsvetljenjeSelectedRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOsvetljenjeSelectedRow.AutoSize = True
        Me.LabelOsvetljenjeSelectedRow.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOsvetljenjeSelectedRow.Location = New System.Drawing.Point(664, 18)
        Me.LabelOsvetljenjeSelectedRow.Name = "LabelOsvetljenjeSelectedRow"
        Me.LabelOsvetljenjeSelectedRow.Size = New System.Drawing.Size(21, 13)
        Me.LabelOsvetljenjeSelectedRow.TabIndex = 284
        Me.LabelOsvetljenjeSelectedRow.Text = "Row"
        Me.ToolTip1.SetToolTip(Me.LabelOsvetljenjeSelectedRow, "SelectedRow")
        '
        'ComboBoxOsvetljenjeNamena
        '
        Me.ComboBoxOsvetljenjeNamena.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOsvetljenjeNamena.FormattingEnabled = True
        Me.ComboBoxOsvetljenjeNamena.Location = New System.Drawing.Point(172, 22)
        Me.ComboBoxOsvetljenjeNamena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxOsvetljenjeNamena.Name = "ComboBoxOsvetljenjeNamena"
        Me.ComboBoxOsvetljenjeNamena.Size = New System.Drawing.Size(265, 24)
        Me.ComboBoxOsvetljenjeNamena.TabIndex = 0
        '
        'ComboBoxOsvetljenjeFd
        '
        Me.ComboBoxOsvetljenjeFd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOsvetljenjeFd.FormattingEnabled = True
        Me.ComboBoxOsvetljenjeFd.Location = New System.Drawing.Point(172, 47)
        Me.ComboBoxOsvetljenjeFd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxOsvetljenjeFd.Name = "ComboBoxOsvetljenjeFd"
        Me.ComboBoxOsvetljenjeFd.Size = New System.Drawing.Size(265, 24)
        Me.ComboBoxOsvetljenjeFd.TabIndex = 289
        '
        'LabelOsvetljenjeCasovaDanju
        '
        Me.LabelOsvetljenjeCasovaDanju.AutoSize = True
        Me.LabelOsvetljenjeCasovaDanju.Location = New System.Drawing.Point(420, 104)
        Me.LabelOsvetljenjeCasovaDanju.Name = "LabelOsvetljenjeCasovaDanju"
        Me.LabelOsvetljenjeCasovaDanju.Size = New System.Drawing.Size(26, 16)
        Me.LabelOsvetljenjeCasovaDanju.TabIndex = 304
        Me.LabelOsvetljenjeCasovaDanju.Text = "500"
        Me.ToolTip1.SetToolTip(Me.LabelOsvetljenjeCasovaDanju, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " [h]")
        '
        'TrackBarInstalisanaSnaga
        '
        Me.TrackBarInstalisanaSnaga.BackColor = System.Drawing.Color.White
        Me.TrackBarInstalisanaSnaga.LargeChange = 2
        Me.TrackBarInstalisanaSnaga.Location = New System.Drawing.Point(172, 73)
        Me.TrackBarInstalisanaSnaga.Maximum = 20
        Me.TrackBarInstalisanaSnaga.Name = "TrackBarInstalisanaSnaga"
        Me.TrackBarInstalisanaSnaga.RightToLeftLayout = True
        Me.TrackBarInstalisanaSnaga.Size = New System.Drawing.Size(242, 45)
        Me.TrackBarInstalisanaSnaga.TabIndex = 301
        Me.TrackBarInstalisanaSnaga.TickFrequency = 2
        Me.TrackBarInstalisanaSnaga.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarInstalisanaSnaga.Value = 10
        '
        'LabelOsvetljenjeInstalisanaSnaga
        '
        Me.LabelOsvetljenjeInstalisanaSnaga.AutoSize = True
        Me.LabelOsvetljenjeInstalisanaSnaga.Location = New System.Drawing.Point(417, 75)
        Me.LabelOsvetljenjeInstalisanaSnaga.Name = "LabelOsvetljenjeInstalisanaSnaga"
        Me.LabelOsvetljenjeInstalisanaSnaga.Size = New System.Drawing.Size(20, 16)
        Me.LabelOsvetljenjeInstalisanaSnaga.TabIndex = 302
        Me.LabelOsvetljenjeInstalisanaSnaga.Text = "10"
        Me.ToolTip1.SetToolTip(Me.LabelOsvetljenjeInstalisanaSnaga, " [W/m2]")
        '
        'LabelEnergijaZaPanicnoOsvetljenje
        '
        Me.LabelEnergijaZaPanicnoOsvetljenje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelEnergijaZaPanicnoOsvetljenje.AutoSize = True
        Me.LabelEnergijaZaPanicnoOsvetljenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergijaZaPanicnoOsvetljenje.Location = New System.Drawing.Point(368, 18)
        Me.LabelEnergijaZaPanicnoOsvetljenje.Name = "LabelEnergijaZaPanicnoOsvetljenje"
        Me.LabelEnergijaZaPanicnoOsvetljenje.Size = New System.Drawing.Size(48, 16)
        Me.LabelEnergijaZaPanicnoOsvetljenje.TabIndex = 313
        Me.LabelEnergijaZaPanicnoOsvetljenje.Text = "Wl.par="
        Me.ToolTip1.SetToolTip(Me.LabelEnergijaZaPanicnoOsvetljenje, "Паразитска енергија (енергија потребна за панично осветление на зградата)")
        '
        'DataGridViewOsvetljenje
        '
        Me.DataGridViewOsvetljenje.AllowUserToAddRows = False
        Me.DataGridViewOsvetljenje.AllowUserToDeleteRows = False
        Me.DataGridViewOsvetljenje.AllowUserToResizeColumns = False
        Me.DataGridViewOsvetljenje.AllowUserToResizeRows = False
        Me.DataGridViewOsvetljenje.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewOsvetljenje.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewOsvetljenje.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOsvetljenje.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNumZone, Me.ColZona, Me.ColPovrsina, Me.ColCase, Me.ColNamena, Me.ColDozvoljenaSnaga, Me.ColInstalisanaSnaga, Me.ColCasovaDanjuGodisnje, Me.ColCasovaNocuGodisnje, Me.ColFdCase, Me.ColFaktorDnevnogSvetla, Me.ColFaktorOpterecenjaProstora, Me.ColumnOsvetljenjePotrebnaEnergija, Me.ColumnOsvetljenjeEta, Me.ColumnOsvetljenjeGubiciSistema, Me.ColumnOsvetljenjeFinalaEnergija, Me.ColumnOsvetljenjeFaktorKonverzije, Me.ColumnOsvetljenjePrimarnaEnergija, Me.ColumnOsvetljenjeSpecificnaEmisijaCO2, Me.ColumnOsvetljenjeEmisijaCO2})
        Me.DataGridViewOsvetljenje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewOsvetljenje.EnableHeadersVisualStyles = False
        Me.DataGridViewOsvetljenje.Location = New System.Drawing.Point(3, 53)
        Me.DataGridViewOsvetljenje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewOsvetljenje.Name = "DataGridViewOsvetljenje"
        Me.DataGridViewOsvetljenje.RowHeadersWidth = 10
        Me.DataGridViewOsvetljenje.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewOsvetljenje.Size = New System.Drawing.Size(700, 184)
        Me.DataGridViewOsvetljenje.TabIndex = 282
        '
        'ColNumZone
        '
        Me.ColNumZone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.DarkGray
        Me.ColNumZone.DefaultCellStyle = DataGridViewCellStyle17
        Me.ColNumZone.HeaderText = "бр."
        Me.ColNumZone.Name = "ColNumZone"
        Me.ColNumZone.ReadOnly = True
        Me.ColNumZone.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNumZone.Width = 30
        '
        'ColZona
        '
        Me.ColZona.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColZona.HeaderText = "Зона"
        Me.ColZona.Name = "ColZona"
        Me.ColZona.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColZona.Width = 40
        '
        'ColPovrsina
        '
        Me.ColPovrsina.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColPovrsina.HeaderText = "A [m2]"
        Me.ColPovrsina.Name = "ColPovrsina"
        Me.ColPovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColPovrsina.Width = 40
        '
        'ColCase
        '
        Me.ColCase.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.DarkGray
        Me.ColCase.DefaultCellStyle = DataGridViewCellStyle20
        Me.ColCase.HeaderText = "Case"
        Me.ColCase.Name = "ColCase"
        Me.ColCase.ReadOnly = True
        Me.ColCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColCase.Width = 30
        '
        'ColNamena
        '
        Me.ColNamena.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.DarkGray
        Me.ColNamena.DefaultCellStyle = DataGridViewCellStyle22
        Me.ColNamena.HeaderText = "Намена"
        Me.ColNamena.Name = "ColNamena"
        Me.ColNamena.ReadOnly = True
        Me.ColNamena.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNamena.Width = 70
        '
        'ColDozvoljenaSnaga
        '
        Me.ColDozvoljenaSnaga.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.DarkGray
        Me.ColDozvoljenaSnaga.DefaultCellStyle = DataGridViewCellStyle21
        Me.ColDozvoljenaSnaga.HeaderText = "Dozv. snaga    [W/m2]"
        Me.ColDozvoljenaSnaga.Name = "ColDozvoljenaSnaga"
        Me.ColDozvoljenaSnaga.ReadOnly = True
        Me.ColDozvoljenaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColDozvoljenaSnaga.Width = 50
        '
        'ColInstalisanaSnaga
        '
        Me.ColInstalisanaSnaga.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        Me.ColInstalisanaSnaga.DefaultCellStyle = DataGridViewCellStyle18
        Me.ColInstalisanaSnaga.HeaderText = "Instal. snaga [W/m2]"
        Me.ColInstalisanaSnaga.Name = "ColInstalisanaSnaga"
        Me.ColInstalisanaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColInstalisanaSnaga.Width = 50
        '
        'ColCasovaDanjuGodisnje
        '
        Me.ColCasovaDanjuGodisnje.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColCasovaDanjuGodisnje.HeaderText = "Casova danju godisnje [h]"
        Me.ColCasovaDanjuGodisnje.Name = "ColCasovaDanjuGodisnje"
        Me.ColCasovaDanjuGodisnje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColCasovaDanjuGodisnje.Width = 70
        '
        'ColCasovaNocuGodisnje
        '
        Me.ColCasovaNocuGodisnje.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColCasovaNocuGodisnje.HeaderText = "Casova nocu godisnje [h]"
        Me.ColCasovaNocuGodisnje.Name = "ColCasovaNocuGodisnje"
        Me.ColCasovaNocuGodisnje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColCasovaNocuGodisnje.ToolTipText = "Часот навечер годишно"
        Me.ColCasovaNocuGodisnje.Width = 70
        '
        'ColFdCase
        '
        Me.ColFdCase.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.DarkGray
        Me.ColFdCase.DefaultCellStyle = DataGridViewCellStyle19
        Me.ColFdCase.HeaderText = "Fd Case"
        Me.ColFdCase.Name = "ColFdCase"
        Me.ColFdCase.ReadOnly = True
        Me.ColFdCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFdCase.Width = 35
        '
        'ColFaktorDnevnogSvetla
        '
        Me.ColFaktorDnevnogSvetla.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColFaktorDnevnogSvetla.HeaderText = "Fd"
        Me.ColFaktorDnevnogSvetla.Name = "ColFaktorDnevnogSvetla"
        Me.ColFaktorDnevnogSvetla.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFaktorDnevnogSvetla.ToolTipText = "Фактор на дневно светло"
        Me.ColFaktorDnevnogSvetla.Width = 60
        '
        'ColFaktorOpterecenjaProstora
        '
        Me.ColFaktorOpterecenjaProstora.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColFaktorOpterecenjaProstora.HeaderText = "Fo"
        Me.ColFaktorOpterecenjaProstora.Name = "ColFaktorOpterecenjaProstora"
        Me.ColFaktorOpterecenjaProstora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFaktorOpterecenjaProstora.ToolTipText = "Фактор на оптерекење на простор"
        Me.ColFaktorOpterecenjaProstora.Width = 70
        '
        'ColumnOsvetljenjePotrebnaEnergija
        '
        Me.ColumnOsvetljenjePotrebnaEnergija.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Blue
        Me.ColumnOsvetljenjePotrebnaEnergija.DefaultCellStyle = DataGridViewCellStyle23
        Me.ColumnOsvetljenjePotrebnaEnergija.HeaderText = "W.nd  [kWh/a]"
        Me.ColumnOsvetljenjePotrebnaEnergija.Name = "ColumnOsvetljenjePotrebnaEnergija"
        Me.ColumnOsvetljenjePotrebnaEnergija.ReadOnly = True
        Me.ColumnOsvetljenjePotrebnaEnergija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOsvetljenjePotrebnaEnergija.ToolTipText = "Потребна енергија за осветлување"
        Me.ColumnOsvetljenjePotrebnaEnergija.Width = 70
        '
        'ColumnOsvetljenjeEta
        '
        Me.ColumnOsvetljenjeEta.HeaderText = "η"
        Me.ColumnOsvetljenjeEta.Name = "ColumnOsvetljenjeEta"
        Me.ColumnOsvetljenjeEta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOsvetljenjeEta.ToolTipText = "Ефикасност на системот"
        Me.ColumnOsvetljenjeEta.Width = 40
        '
        'ColumnOsvetljenjeGubiciSistema
        '
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnOsvetljenjeGubiciSistema.DefaultCellStyle = DataGridViewCellStyle24
        Me.ColumnOsvetljenjeGubiciSistema.HeaderText = "W.sys [kWh]"
        Me.ColumnOsvetljenjeGubiciSistema.Name = "ColumnOsvetljenjeGubiciSistema"
        Me.ColumnOsvetljenjeGubiciSistema.ReadOnly = True
        Me.ColumnOsvetljenjeGubiciSistema.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOsvetljenjeGubiciSistema.ToolTipText = "Губици на системот "
        Me.ColumnOsvetljenjeGubiciSistema.Width = 70
        '
        'ColumnOsvetljenjeFinalaEnergija
        '
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnOsvetljenjeFinalaEnergija.DefaultCellStyle = DataGridViewCellStyle25
        Me.ColumnOsvetljenjeFinalaEnergija.HeaderText = "W.fin [kWh]"
        Me.ColumnOsvetljenjeFinalaEnergija.Name = "ColumnOsvetljenjeFinalaEnergija"
        Me.ColumnOsvetljenjeFinalaEnergija.ReadOnly = True
        Me.ColumnOsvetljenjeFinalaEnergija.ToolTipText = "Финална енергија за осветлување"
        Me.ColumnOsvetljenjeFinalaEnergija.Width = 70
        '
        'ColumnOsvetljenjeFaktorKonverzije
        '
        Me.ColumnOsvetljenjeFaktorKonverzije.HeaderText = "Fc"
        Me.ColumnOsvetljenjeFaktorKonverzije.Name = "ColumnOsvetljenjeFaktorKonverzije"
        Me.ColumnOsvetljenjeFaktorKonverzije.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOsvetljenjeFaktorKonverzije.ToolTipText = "Фактор на конверзија на енергија"
        Me.ColumnOsvetljenjeFaktorKonverzije.Width = 40
        '
        'ColumnOsvetljenjePrimarnaEnergija
        '
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnOsvetljenjePrimarnaEnergija.DefaultCellStyle = DataGridViewCellStyle26
        Me.ColumnOsvetljenjePrimarnaEnergija.HeaderText = "W.prim  [kWh]"
        Me.ColumnOsvetljenjePrimarnaEnergija.Name = "ColumnOsvetljenjePrimarnaEnergija"
        Me.ColumnOsvetljenjePrimarnaEnergija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOsvetljenjePrimarnaEnergija.ToolTipText = "Примарна енергија за осветлување"
        Me.ColumnOsvetljenjePrimarnaEnergija.Width = 70
        '
        'ColumnOsvetljenjeSpecificnaEmisijaCO2
        '
        Me.ColumnOsvetljenjeSpecificnaEmisijaCO2.HeaderText = "CO2 [kg/kWh]"
        Me.ColumnOsvetljenjeSpecificnaEmisijaCO2.Name = "ColumnOsvetljenjeSpecificnaEmisijaCO2"
        Me.ColumnOsvetljenjeSpecificnaEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    End Sub

End Class
