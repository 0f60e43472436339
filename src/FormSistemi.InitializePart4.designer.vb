Partial Public Class FormSistemi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ColumnOsvetljenjeSpecificnaEmisijaCO2
        '
        Me.ColumnOsvetljenjeSpecificnaEmisijaCO2.ToolTipText = "Специфична емисија CO2"
        Me.ColumnOsvetljenjeSpecificnaEmisijaCO2.Width = 60
        '
        'ColumnOsvetljenjeEmisijaCO2
        '
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnOsvetljenjeEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle66
        Me.ColumnOsvetljenjeEmisijaCO2.HeaderText = "CO2 [kg]"
        Me.ColumnOsvetljenjeEmisijaCO2.Name = "ColumnOsvetljenjeEmisijaCO2"
        Me.ColumnOsvetljenjeEmisijaCO2.ReadOnly = True
        Me.ColumnOsvetljenjeEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOsvetljenjeEmisijaCO2.ToolTipText = "Емисија на CO2 [kg/y]"
        '
        'TextBoxEnergijaZaPanicnoOsvetljenje
        '
        Me.TextBoxEnergijaZaPanicnoOsvetljenje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEnergijaZaPanicnoOsvetljenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnergijaZaPanicnoOsvetljenje.Location = New System.Drawing.Point(422, 16)
        Me.TextBoxEnergijaZaPanicnoOsvetljenje.Name = "TextBoxEnergijaZaPanicnoOsvetljenje"
        Me.TextBoxEnergijaZaPanicnoOsvetljenje.Size = New System.Drawing.Size(85, 22)
        Me.TextBoxEnergijaZaPanicnoOsvetljenje.TabIndex = 312
        Me.ToolTip1.SetToolTip(Me.TextBoxEnergijaZaPanicnoOsvetljenje, "Енергија потребна за панично осветление на зградата")
        '
        'TextBoxEnergijaZaOsvetljenje
        '
        Me.TextBoxEnergijaZaOsvetljenje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEnergijaZaOsvetljenje.Enabled = False
        Me.TextBoxEnergijaZaOsvetljenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnergijaZaOsvetljenje.Location = New System.Drawing.Point(249, 15)
        Me.TextBoxEnergijaZaOsvetljenje.Name = "TextBoxEnergijaZaOsvetljenje"
        Me.TextBoxEnergijaZaOsvetljenje.Size = New System.Drawing.Size(85, 22)
        Me.TextBoxEnergijaZaOsvetljenje.TabIndex = 310
        Me.ToolTip1.SetToolTip(Me.TextBoxEnergijaZaOsvetljenje, "Енергија потребна за осветление на зградата")
        '
        'LabelEnergijaZaOsvetljenje
        '
        Me.LabelEnergijaZaOsvetljenje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelEnergijaZaOsvetljenje.AutoSize = True
        Me.LabelEnergijaZaOsvetljenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergijaZaOsvetljenje.Location = New System.Drawing.Point(209, 18)
        Me.LabelEnergijaZaOsvetljenje.Name = "LabelEnergijaZaOsvetljenje"
        Me.LabelEnergijaZaOsvetljenje.Size = New System.Drawing.Size(34, 16)
        Me.LabelEnergijaZaOsvetljenje.TabIndex = 311
        Me.LabelEnergijaZaOsvetljenje.Text = "Wl.l="
        Me.ToolTip1.SetToolTip(Me.LabelEnergijaZaOsvetljenje, "Енергија потребна за осветление на зградата")
        '
        'TabPagePomocna
        '
        Me.TabPagePomocna.AutoScroll = True
        Me.TabPagePomocna.Controls.Add(Me.PropertyGridPomocnaEnergija)
        Me.TabPagePomocna.Controls.Add(Me.PanelPomocnaEnergija)
        Me.TabPagePomocna.Location = New System.Drawing.Point(4, 34)
        Me.TabPagePomocna.Name = "TabPagePomocna"
        Me.TabPagePomocna.Size = New System.Drawing.Size(706, 424)
        Me.TabPagePomocna.TabIndex = 7
        Me.TabPagePomocna.Text = "Pomocna E"
        Me.TabPagePomocna.UseVisualStyleBackColor = True
        '
        'PropertyGridPomocnaEnergija
        '
        Me.PropertyGridPomocnaEnergija.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridPomocnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridPomocnaEnergija.HelpVisible = False
        Me.PropertyGridPomocnaEnergija.Location = New System.Drawing.Point(0, 26)
        Me.PropertyGridPomocnaEnergija.Name = "PropertyGridPomocnaEnergija"
        Me.PropertyGridPomocnaEnergija.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPomocnaEnergija.Size = New System.Drawing.Size(706, 398)
        Me.PropertyGridPomocnaEnergija.TabIndex = 337
        Me.PropertyGridPomocnaEnergija.ToolbarVisible = False
        Me.ToolTip1.SetToolTip(Me.PropertyGridPomocnaEnergija, "Properties")
        Me.PropertyGridPomocnaEnergija.ViewBackColor = System.Drawing.Color.White
        '
        'PanelPomocnaEnergija
        '
        Me.PanelPomocnaEnergija.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelPomocnaEnergija.Location = New System.Drawing.Point(0, 0)
        Me.PanelPomocnaEnergija.Name = "PanelPomocnaEnergija"
        Me.PanelPomocnaEnergija.Size = New System.Drawing.Size(706, 26)
        Me.PanelPomocnaEnergija.TabIndex = 338
        '
        'TabPageFotonaponski
        '
        Me.TabPageFotonaponski.AutoScroll = True
        Me.TabPageFotonaponski.Controls.Add(Me.DataGridViewFotonaponski)
        Me.TabPageFotonaponski.Controls.Add(Me.LabelClickOnTableFotonaponski)
        Me.TabPageFotonaponski.Controls.Add(Me.GroupBoxFotonaponskiOsobine)
        Me.TabPageFotonaponski.Controls.Add(Me.PictureBoxFotonaponski)
        Me.TabPageFotonaponski.Location = New System.Drawing.Point(4, 34)
        Me.TabPageFotonaponski.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageFotonaponski.Name = "TabPageFotonaponski"
        Me.TabPageFotonaponski.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageFotonaponski.Size = New System.Drawing.Size(706, 424)
        Me.TabPageFotonaponski.TabIndex = 5
        Me.TabPageFotonaponski.Text = "Fotonaponski"
        Me.TabPageFotonaponski.UseVisualStyleBackColor = True
        '
        'PictureBoxFotonaponski
        '
        Me.PictureBoxFotonaponski.BackColor = System.Drawing.Color.White
        Me.PictureBoxFotonaponski.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxFotonaponski.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxFotonaponski.Location = New System.Drawing.Point(5, 5)
        Me.PictureBoxFotonaponski.Name = "PictureBoxFotonaponski"
        Me.PictureBoxFotonaponski.Size = New System.Drawing.Size(696, 414)
        Me.PictureBoxFotonaponski.TabIndex = 309
        Me.PictureBoxFotonaponski.TabStop = False
        '
        'DataGridViewFotonaponski
        '
        Me.DataGridViewFotonaponski.AllowUserToAddRows = False
        Me.DataGridViewFotonaponski.AllowUserToDeleteRows = False
        Me.DataGridViewFotonaponski.AllowUserToResizeColumns = False
        Me.DataGridViewFotonaponski.AllowUserToResizeRows = False
        Me.DataGridViewFotonaponski.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewFotonaponski.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewFotonaponski.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFotonaponski.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FotonaponskiColNum, Me.FotonaponskiColZona, Me.FotonaponskiColA, Me.FotonaponskiColCaseTipCelije, Me.FotonaponskiColTipCelije, Me.FotonaponskiColCaseNacinUgradnje, Me.FotonaponskiColNacinUgradnje, Me.FotonaponskiColCaseOrijentacija, Me.FotonaponskiColOrijentacija, Me.FotonaponskiColCaseNagib, Me.FotonaponskiColNagib, Me.FotonaponskiColE1, Me.FotonaponskiColE2, Me.FotonaponskiColE3, Me.FotonaponskiColE4, Me.FotonaponskiColE5, Me.FotonaponskiColE6, Me.FotonaponskiColE7, Me.FotonaponskiColE8, Me.FotonaponskiColE9, Me.FotonaponskiColE10, Me.FotonaponskiColE11, Me.FotonaponskiColE12, Me.ColumnFotonaponskiNd, Me.ColumnFotonaponskiEta, Me.ColumnFotonaponskiSys, Me.ColumnFotonaponskiFin, Me.ColumnFotonaponskiFc, Me.ColumnFotonaponskiPrim, Me.ColumnFotonaponskiSpecCO2, Me.ColumnFotonaponskiCO2})
        Me.DataGridViewFotonaponski.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewFotonaponski.EnableHeadersVisualStyles = False
        Me.DataGridViewFotonaponski.Location = New System.Drawing.Point(5, 28)
        Me.DataGridViewFotonaponski.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewFotonaponski.Name = "DataGridViewFotonaponski"
        Me.DataGridViewFotonaponski.RowHeadersWidth = 10
        Me.DataGridViewFotonaponski.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewFotonaponski.Size = New System.Drawing.Size(696, 208)
        Me.DataGridViewFotonaponski.TabIndex = 283
        '
        'FotonaponskiColNum
        '
        Me.FotonaponskiColNum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle67.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColNum.DefaultCellStyle = DataGridViewCellStyle67
        Me.FotonaponskiColNum.HeaderText = "бр."
        Me.FotonaponskiColNum.Name = "FotonaponskiColNum"
        Me.FotonaponskiColNum.ReadOnly = True
        Me.FotonaponskiColNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColNum.Width = 30
        '
        'FotonaponskiColZona
        '
        Me.FotonaponskiColZona.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FotonaponskiColZona.HeaderText = "Зона"
        Me.FotonaponskiColZona.Name = "FotonaponskiColZona"
        Me.FotonaponskiColZona.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColZona.Width = 40
        '
        'FotonaponskiColA
        '
        Me.FotonaponskiColA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FotonaponskiColA.HeaderText = "A [m2]"
        Me.FotonaponskiColA.Name = "FotonaponskiColA"
        Me.FotonaponskiColA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColA.Width = 60
        '
        'FotonaponskiColCaseTipCelije
        '
        Me.FotonaponskiColCaseTipCelije.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColCaseTipCelije.DefaultCellStyle = DataGridViewCellStyle68
        Me.FotonaponskiColCaseTipCelije.HeaderText = "Case"
        Me.FotonaponskiColCaseTipCelije.Name = "FotonaponskiColCaseTipCelije"
        Me.FotonaponskiColCaseTipCelije.ReadOnly = True
        Me.FotonaponskiColCaseTipCelije.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColCaseTipCelije.Width = 35
        '
        'FotonaponskiColTipCelije
        '
        Me.FotonaponskiColTipCelije.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle69.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColTipCelije.DefaultCellStyle = DataGridViewCellStyle69
        Me.FotonaponskiColTipCelije.HeaderText = "Tip celije"
        Me.FotonaponskiColTipCelije.Name = "FotonaponskiColTipCelije"
        Me.FotonaponskiColTipCelije.ReadOnly = True
        Me.FotonaponskiColTipCelije.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColTipCelije.Width = 80
        '
        'FotonaponskiColCaseNacinUgradnje
        '
        DataGridViewCellStyle70.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColCaseNacinUgradnje.DefaultCellStyle = DataGridViewCellStyle70
        Me.FotonaponskiColCaseNacinUgradnje.HeaderText = "Case2"
        Me.FotonaponskiColCaseNacinUgradnje.Name = "FotonaponskiColCaseNacinUgradnje"
        Me.FotonaponskiColCaseNacinUgradnje.ReadOnly = True
        Me.FotonaponskiColCaseNacinUgradnje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColCaseNacinUgradnje.Width = 35
        '
        'FotonaponskiColNacinUgradnje
        '
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColNacinUgradnje.DefaultCellStyle = DataGridViewCellStyle71
        Me.FotonaponskiColNacinUgradnje.HeaderText = "Ugradnja"
        Me.FotonaponskiColNacinUgradnje.Name = "FotonaponskiColNacinUgradnje"
        Me.FotonaponskiColNacinUgradnje.ReadOnly = True
        Me.FotonaponskiColNacinUgradnje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColNacinUgradnje.Width = 80
        '
        'FotonaponskiColCaseOrijentacija
        '
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColCaseOrijentacija.DefaultCellStyle = DataGridViewCellStyle72
        Me.FotonaponskiColCaseOrijentacija.HeaderText = "Case3"
        Me.FotonaponskiColCaseOrijentacija.Name = "FotonaponskiColCaseOrijentacija"
        Me.FotonaponskiColCaseOrijentacija.ReadOnly = True
        Me.FotonaponskiColCaseOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColCaseOrijentacija.Width = 35
        '
        'FotonaponskiColOrijentacija
        '
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColOrijentacija.DefaultCellStyle = DataGridViewCellStyle73
        Me.FotonaponskiColOrijentacija.HeaderText = "Orijentacija"
        Me.FotonaponskiColOrijentacija.Name = "FotonaponskiColOrijentacija"
        Me.FotonaponskiColOrijentacija.ReadOnly = True
        Me.FotonaponskiColOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FotonaponskiColOrijentacija.Width = 80
        '
        'FotonaponskiColCaseNagib
        '
        DataGridViewCellStyle74.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColCaseNagib.DefaultCellStyle = DataGridViewCellStyle74
        Me.FotonaponskiColCaseNagib.HeaderText = "Case4"
        Me.FotonaponskiColCaseNagib.Name = "FotonaponskiColCaseNagib"
        Me.FotonaponskiColCaseNagib.Width = 35
        '
        'FotonaponskiColNagib
        '
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColNagib.DefaultCellStyle = DataGridViewCellStyle75
        Me.FotonaponskiColNagib.HeaderText = "Nagib"
        Me.FotonaponskiColNagib.Name = "FotonaponskiColNagib"
        Me.FotonaponskiColNagib.Width = 60
        '
        'FotonaponskiColE1
        '
        DataGridViewCellStyle76.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE1.DefaultCellStyle = DataGridViewCellStyle76
        Me.FotonaponskiColE1.HeaderText = "I"
        Me.FotonaponskiColE1.Name = "FotonaponskiColE1"
        Me.FotonaponskiColE1.Width = 50
        '
        'FotonaponskiColE2
        '
        DataGridViewCellStyle77.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE2.DefaultCellStyle = DataGridViewCellStyle77
        Me.FotonaponskiColE2.HeaderText = "II"
        Me.FotonaponskiColE2.Name = "FotonaponskiColE2"
        Me.FotonaponskiColE2.ReadOnly = True
        Me.FotonaponskiColE2.Width = 50
        '
        'FotonaponskiColE3
        '
        DataGridViewCellStyle78.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE3.DefaultCellStyle = DataGridViewCellStyle78
        Me.FotonaponskiColE3.HeaderText = "III"
        Me.FotonaponskiColE3.Name = "FotonaponskiColE3"
        Me.FotonaponskiColE3.ReadOnly = True
        Me.FotonaponskiColE3.Width = 50
        '
        'FotonaponskiColE4
        '
        DataGridViewCellStyle79.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE4.DefaultCellStyle = DataGridViewCellStyle79
        Me.FotonaponskiColE4.HeaderText = "IV"
        Me.FotonaponskiColE4.Name = "FotonaponskiColE4"
        Me.FotonaponskiColE4.ReadOnly = True
        Me.FotonaponskiColE4.Width = 50
        '
        'FotonaponskiColE5
        '
        DataGridViewCellStyle80.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE5.DefaultCellStyle = DataGridViewCellStyle80
        Me.FotonaponskiColE5.HeaderText = "V"
        Me.FotonaponskiColE5.Name = "FotonaponskiColE5"
        Me.FotonaponskiColE5.ReadOnly = True
        Me.FotonaponskiColE5.Width = 50
        '
        'FotonaponskiColE6
        '
        DataGridViewCellStyle81.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE6.DefaultCellStyle = DataGridViewCellStyle81
        Me.FotonaponskiColE6.HeaderText = "VI"
        Me.FotonaponskiColE6.Name = "FotonaponskiColE6"
        Me.FotonaponskiColE6.ReadOnly = True
        Me.FotonaponskiColE6.Width = 50
        '
        'FotonaponskiColE7
        '
        DataGridViewCellStyle82.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE7.DefaultCellStyle = DataGridViewCellStyle82
        Me.FotonaponskiColE7.HeaderText = "VII"
        Me.FotonaponskiColE7.Name = "FotonaponskiColE7"
        Me.FotonaponskiColE7.ReadOnly = True
        Me.FotonaponskiColE7.Width = 50
        '
        'FotonaponskiColE8
        '
        DataGridViewCellStyle83.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE8.DefaultCellStyle = DataGridViewCellStyle83
        Me.FotonaponskiColE8.HeaderText = "VIII"
        Me.FotonaponskiColE8.Name = "FotonaponskiColE8"
        Me.FotonaponskiColE8.ReadOnly = True
        Me.FotonaponskiColE8.Width = 50
        '
        'FotonaponskiColE9
        '
        DataGridViewCellStyle84.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE9.DefaultCellStyle = DataGridViewCellStyle84
        Me.FotonaponskiColE9.HeaderText = "IX"
        Me.FotonaponskiColE9.Name = "FotonaponskiColE9"
        Me.FotonaponskiColE9.ReadOnly = True
        Me.FotonaponskiColE9.Width = 50
        '
        'FotonaponskiColE10
        '
        DataGridViewCellStyle85.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE10.DefaultCellStyle = DataGridViewCellStyle85
        Me.FotonaponskiColE10.HeaderText = "X"
        Me.FotonaponskiColE10.Name = "FotonaponskiColE10"
        Me.FotonaponskiColE10.ReadOnly = True
        Me.FotonaponskiColE10.Width = 50
        '
        'FotonaponskiColE11
        '
        DataGridViewCellStyle86.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE11.DefaultCellStyle = DataGridViewCellStyle86
        Me.FotonaponskiColE11.HeaderText = "XI"
        Me.FotonaponskiColE11.Name = "FotonaponskiColE11"
        Me.FotonaponskiColE11.ReadOnly = True
        Me.FotonaponskiColE11.Width = 50
        '
        'FotonaponskiColE12
        '
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.DarkGray
        Me.FotonaponskiColE12.DefaultCellStyle = DataGridViewCellStyle87
        Me.FotonaponskiColE12.HeaderText = "XII"
        Me.FotonaponskiColE12.Name = "FotonaponskiColE12"
        Me.FotonaponskiColE12.ReadOnly = True
        Me.FotonaponskiColE12.Width = 50
        '
        'ColumnFotonaponskiNd
        '
        Me.ColumnFotonaponskiNd.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle88.ForeColor = System.Drawing.Color.Blue
        Me.ColumnFotonaponskiNd.DefaultCellStyle = DataGridViewCellStyle88
        Me.ColumnFotonaponskiNd.HeaderText = "Wpv.nd [kWh/y]"
        Me.ColumnFotonaponskiNd.Name = "ColumnFotonaponskiNd"
        Me.ColumnFotonaponskiNd.ReadOnly = True
        Me.ColumnFotonaponskiNd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiNd.ToolTipText = "Потребна енергија"
        '
        'ColumnFotonaponskiEta
        '
        Me.ColumnFotonaponskiEta.HeaderText = "η"
        Me.ColumnFotonaponskiEta.Name = "ColumnFotonaponskiEta"
        Me.ColumnFotonaponskiEta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiEta.ToolTipText = "Корисност на системот"
        Me.ColumnFotonaponskiEta.Width = 40
        '
        'ColumnFotonaponskiSys
        '
        DataGridViewCellStyle89.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnFotonaponskiSys.DefaultCellStyle = DataGridViewCellStyle89
        Me.ColumnFotonaponskiSys.HeaderText = "Wpv.sys [kWh/y]"
        Me.ColumnFotonaponskiSys.Name = "ColumnFotonaponskiSys"
        Me.ColumnFotonaponskiSys.ReadOnly = True
        Me.ColumnFotonaponskiSys.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiSys.ToolTipText = "Губици на системот"
        '
        'ColumnFotonaponskiFin
        '
        DataGridViewCellStyle90.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnFotonaponskiFin.DefaultCellStyle = DataGridViewCellStyle90
        Me.ColumnFotonaponskiFin.HeaderText = "Wpv.fin [kWh/y]"
        Me.ColumnFotonaponskiFin.Name = "ColumnFotonaponskiFin"
        Me.ColumnFotonaponskiFin.ReadOnly = True
        Me.ColumnFotonaponskiFin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiFin.ToolTipText = "Финална енергија"
        '
        'ColumnFotonaponskiFc
        '
        Me.ColumnFotonaponskiFc.FillWeight = 50.0!
        Me.ColumnFotonaponskiFc.HeaderText = "Fc"
        Me.ColumnFotonaponskiFc.Name = "ColumnFotonaponskiFc"
        Me.ColumnFotonaponskiFc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiFc.ToolTipText = "Фактор на конверзија"
        Me.ColumnFotonaponskiFc.Width = 50
        '
        'ColumnFotonaponskiPrim
        '
        Me.ColumnFotonaponskiPrim.HeaderText = "Wpv.prim [kWh/y]"
        Me.ColumnFotonaponskiPrim.Name = "ColumnFotonaponskiPrim"
        Me.ColumnFotonaponskiPrim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiPrim.ToolTipText = "Примарна енергија"
        '
        'ColumnFotonaponskiSpecCO2
        '
        DataGridViewCellStyle91.ForeColor = System.Drawing.Color.Black
        Me.ColumnFotonaponskiSpecCO2.DefaultCellStyle = DataGridViewCellStyle91
        Me.ColumnFotonaponskiSpecCO2.HeaderText = "CO2 [kg/kWh]"
        Me.ColumnFotonaponskiSpecCO2.Name = "ColumnFotonaponskiSpecCO2"
        Me.ColumnFotonaponskiSpecCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiSpecCO2.Width = 90
        '
        'ColumnFotonaponskiCO2
        '
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnFotonaponskiCO2.DefaultCellStyle = DataGridViewCellStyle92
        Me.ColumnFotonaponskiCO2.HeaderText = "CO2 [kg/y]"
        Me.ColumnFotonaponskiCO2.Name = "ColumnFotonaponskiCO2"
        Me.ColumnFotonaponskiCO2.ReadOnly = True
        Me.ColumnFotonaponskiCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFotonaponskiCO2.Width = 90
        '
        'LabelClickOnTableFotonaponski
        '
        Me.LabelClickOnTableFotonaponski.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClickOnTableFotonaponski.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelClickOnTableFotonaponski.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClickOnTableFotonaponski.ForeColor = System.Drawing.Color.Red
        Me.LabelClickOnTableFotonaponski.Location = New System.Drawing.Point(5, 5)
        Me.LabelClickOnTableFotonaponski.Name = "LabelClickOnTableFotonaponski"
        Me.LabelClickOnTableFotonaponski.Size = New System.Drawing.Size(696, 23)
        Me.LabelClickOnTableFotonaponski.TabIndex = 322
        Me.LabelClickOnTableFotonaponski.Text = "Click on the table bellow"
        '
        'GroupBoxFotonaponskiOsobine
        '
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.LabelFotonaponskiNagib)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ButtonMoveOsvetljenjeFotonaponskiRowDown)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ComboBoxFotonaponskiTipCelije)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.LabelFotonaponskiSelectedRow)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ButtonMoveSelectedFotonaponskiRowUp)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.LabelFotonaponskiOrijentacija)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ButtonDeleteSelectedFotonaponskiRow)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ButtonFotonaponskiOK)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.LabelFotonaponskiNacinUgradnje)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ComboBoxFotonaponskiNacinUgradnje)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.LabelFotonaponskiTipCelije)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ComboBoxFotonaponskiOrijentacija)
        Me.GroupBoxFotonaponskiOsobine.Controls.Add(Me.ComboBoxFotonaponskiNagib)
        Me.GroupBoxFotonaponskiOsobine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxFotonaponskiOsobine.Location = New System.Drawing.Point(5, 236)
        Me.GroupBoxFotonaponskiOsobine.Name = "GroupBoxFotonaponskiOsobine"
        Me.GroupBoxFotonaponskiOsobine.Size = New System.Drawing.Size(696, 183)
        Me.GroupBoxFotonaponskiOsobine.TabIndex = 321
        Me.GroupBoxFotonaponskiOsobine.TabStop = False
        Me.GroupBoxFotonaponskiOsobine.Text = "Особине"
        Me.GroupBoxFotonaponskiOsobine.Visible = False
        '
        'LabelFotonaponskiNagib
        '
        Me.LabelFotonaponskiNagib.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFotonaponskiNagib.Location = New System.Drawing.Point(52, 99)
        Me.LabelFotonaponskiNagib.Name = "LabelFotonaponskiNagib"
        Me.LabelFotonaponskiNagib.Size = New System.Drawing.Size(114, 24)
        Me.LabelFotonaponskiNagib.TabIndex = 320
        Me.LabelFotonaponskiNagib.Text = "Нагиб"
        Me.LabelFotonaponskiNagib.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonMoveOsvetljenjeFotonaponskiRowDown
        '
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Location = New System.Drawing.Point(461, 55)
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Name = "ButtonMoveOsvetljenjeFotonaponskiRowDown"
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.TabIndex = 316
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.Text = "down"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveOsvetljenjeFotonaponskiRowDown, "Move selected row DOWN")
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown.UseVisualStyleBackColor = True
        '
        'ComboBoxFotonaponskiTipCelije
        '
        Me.ComboBoxFotonaponskiTipCelije.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFotonaponskiTipCelije.FormattingEnabled = True
        Me.ComboBoxFotonaponskiTipCelije.Location = New System.Drawing.Point(167, 24)
        Me.ComboBoxFotonaponskiTipCelije.Name = "ComboBoxFotonaponskiTipCelije"
        Me.ComboBoxFotonaponskiTipCelije.Size = New System.Drawing.Size(207, 24)
        Me.ComboBoxFotonaponskiTipCelije.TabIndex = 0
        '
        'LabelFotonaponskiSelectedRow
        '
        Me.LabelFotonaponskiSelectedRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFotonaponskiSelectedRow.AutoSize = True
        Me.LabelFotonaponskiSelectedRow.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFotonaponskiSelectedRow.Location = New System.Drawing.Point(660, 18)
        Me.LabelFotonaponskiSelectedRow.Name = "LabelFotonaponskiSelectedRow"
        Me.LabelFotonaponskiSelectedRow.Size = New System.Drawing.Size(21, 13)
        Me.LabelFotonaponskiSelectedRow.TabIndex = 285
        Me.LabelFotonaponskiSelectedRow.Text = "Row"
        '
        'ButtonMoveSelectedFotonaponskiRowUp
        '
        Me.ButtonMoveSelectedFotonaponskiRowUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveSelectedFotonaponskiRowUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveSelectedFotonaponskiRowUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveSelectedFotonaponskiRowUp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveSelectedFotonaponskiRowUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveSelectedFotonaponskiRowUp.Location = New System.Drawing.Point(461, 24)
        Me.ButtonMoveSelectedFotonaponskiRowUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveSelectedFotonaponskiRowUp.Name = "ButtonMoveSelectedFotonaponskiRowUp"
        Me.ButtonMoveSelectedFotonaponskiRowUp.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveSelectedFotonaponskiRowUp.TabIndex = 315
        Me.ButtonMoveSelectedFotonaponskiRowUp.Text = "up"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveSelectedFotonaponskiRowUp, "Move selected row UP")
        Me.ButtonMoveSelectedFotonaponskiRowUp.UseVisualStyleBackColor = True
        '
        'LabelFotonaponskiOrijentacija
        '
        Me.LabelFotonaponskiOrijentacija.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFotonaponskiOrijentacija.Location = New System.Drawing.Point(52, 74)
        Me.LabelFotonaponskiOrijentacija.Name = "LabelFotonaponskiOrijentacija"
        Me.LabelFotonaponskiOrijentacija.Size = New System.Drawing.Size(114, 24)
        Me.LabelFotonaponskiOrijentacija.TabIndex = 319
        Me.LabelFotonaponskiOrijentacija.Text = "Оријентација"
        Me.LabelFotonaponskiOrijentacija.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonDeleteSelectedFotonaponskiRow
        '
        Me.ButtonDeleteSelectedFotonaponskiRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeleteSelectedFotonaponskiRow.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDeleteSelectedFotonaponskiRow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeleteSelectedFotonaponskiRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteSelectedFotonaponskiRow.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteSelectedFotonaponskiRow.ForeColor = System.Drawing.Color.Black
        Me.ButtonDeleteSelectedFotonaponskiRow.Location = New System.Drawing.Point(461, 86)
        Me.ButtonDeleteSelectedFotonaponskiRow.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDeleteSelectedFotonaponskiRow.Name = "ButtonDeleteSelectedFotonaponskiRow"
        Me.ButtonDeleteSelectedFotonaponskiRow.Size = New System.Drawing.Size(51, 25)
        Me.ButtonDeleteSelectedFotonaponskiRow.TabIndex = 314
        Me.ButtonDeleteSelectedFotonaponskiRow.Text = "Del"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteSelectedFotonaponskiRow, "Delete selected row")
        Me.ButtonDeleteSelectedFotonaponskiRow.UseVisualStyleBackColor = False
        '
        'ButtonFotonaponskiOK
        '
        Me.ButtonFotonaponskiOK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonFotonaponskiOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFotonaponskiOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonFotonaponskiOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFotonaponskiOK.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFotonaponskiOK.ForeColor = System.Drawing.Color.Black
        Me.ButtonFotonaponskiOK.Location = New System.Drawing.Point(380, 23)
        Me.ButtonFotonaponskiOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFotonaponskiOK.Name = "ButtonFotonaponskiOK"
        Me.ButtonFotonaponskiOK.Size = New System.Drawing.Size(53, 100)
        Me.ButtonFotonaponskiOK.TabIndex = 286
        Me.ButtonFotonaponskiOK.Text = "OK"
        Me.ButtonFotonaponskiOK.UseVisualStyleBackColor = False
        '
        'LabelFotonaponskiNacinUgradnje
        '
        Me.LabelFotonaponskiNacinUgradnje.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFotonaponskiNacinUgradnje.Location = New System.Drawing.Point(52, 49)
        Me.LabelFotonaponskiNacinUgradnje.Name = "LabelFotonaponskiNacinUgradnje"
        Me.LabelFotonaponskiNacinUgradnje.Size = New System.Drawing.Size(114, 24)
        Me.LabelFotonaponskiNacinUgradnje.TabIndex = 318
        Me.LabelFotonaponskiNacinUgradnje.Text = "Начин на уградња"
        Me.LabelFotonaponskiNacinUgradnje.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxFotonaponskiNacinUgradnje
        '
        Me.ComboBoxFotonaponskiNacinUgradnje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFotonaponskiNacinUgradnje.FormattingEnabled = True
        Me.ComboBoxFotonaponskiNacinUgradnje.Location = New System.Drawing.Point(167, 49)
        Me.ComboBoxFotonaponskiNacinUgradnje.Name = "ComboBoxFotonaponskiNacinUgradnje"
        Me.ComboBoxFotonaponskiNacinUgradnje.Size = New System.Drawing.Size(207, 24)
        Me.ComboBoxFotonaponskiNacinUgradnje.TabIndex = 287
        '
        'LabelFotonaponskiTipCelije
        '
        Me.LabelFotonaponskiTipCelije.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFotonaponskiTipCelije.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelFotonaponskiTipCelije.Location = New System.Drawing.Point(52, 23)
        Me.LabelFotonaponskiTipCelije.Name = "LabelFotonaponskiTipCelije"
        Me.LabelFotonaponskiTipCelije.Size = New System.Drawing.Size(114, 24)
        Me.LabelFotonaponskiTipCelije.TabIndex = 317
        Me.LabelFotonaponskiTipCelije.Text = "Тип на келија"
        Me.LabelFotonaponskiTipCelije.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxFotonaponskiOrijentacija
        '
        Me.ComboBoxFotonaponskiOrijentacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFotonaponskiOrijentacija.FormattingEnabled = True
        Me.ComboBoxFotonaponskiOrijentacija.Location = New System.Drawing.Point(167, 74)
        Me.ComboBoxFotonaponskiOrijentacija.Name = "ComboBoxFotonaponskiOrijentacija"
        Me.ComboBoxFotonaponskiOrijentacija.Size = New System.Drawing.Size(207, 24)
        Me.ComboBoxFotonaponskiOrijentacija.TabIndex = 288
        '
        'ComboBoxFotonaponskiNagib
        '
        Me.ComboBoxFotonaponskiNagib.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFotonaponskiNagib.FormattingEnabled = True
        Me.ComboBoxFotonaponskiNagib.Location = New System.Drawing.Point(167, 99)
        Me.ComboBoxFotonaponskiNagib.Name = "ComboBoxFotonaponskiNagib"
        Me.ComboBoxFotonaponskiNagib.Size = New System.Drawing.Size(207, 24)
        Me.ComboBoxFotonaponskiNagib.TabIndex = 289
        '
        'ButtonNormal
        '
        Me.ButtonNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormal.BackColor = System.Drawing.Color.White
        Me.ButtonNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormal.Location = New System.Drawing.Point(667, 0)
        Me.ButtonNormal.Name = "ButtonNormal"
        Me.ButtonNormal.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormal.TabIndex = 11
        Me.ButtonNormal.Text = "-"
        Me.ToolTip1.SetToolTip(Me.ButtonNormal, "Normal size")
        Me.ButtonNormal.UseVisualStyleBackColor = False
        '
        'ButtonMax
        '
        Me.ButtonMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMax.BackColor = System.Drawing.Color.White
        Me.ButtonMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMax.Location = New System.Drawing.Point(686, 0)
        Me.ButtonMax.Name = "ButtonMax"
        Me.ButtonMax.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMax.TabIndex = 10
        Me.ButtonMax.Text = "+"
        Me.ToolTip1.SetToolTip(Me.ButtonMax, "Maximum size")
        Me.ButtonMax.UseVisualStyleBackColor = False
        '
        'ButtonNormalWidth
        '
        Me.ButtonNormalWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormalWidth.BackColor = System.Drawing.Color.White
        Me.ButtonNormalWidth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormalWidth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormalWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormalWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormalWidth.Location = New System.Drawing.Point(615, 0)
        Me.ButtonNormalWidth.Name = "ButtonNormalWidth"
        Me.ButtonNormalWidth.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormalWidth.TabIndex = 12
        Me.ButtonNormalWidth.Text = ">"
        Me.ToolTip1.SetToolTip(Me.ButtonNormalWidth, "Normal width")
        Me.ButtonNormalWidth.UseVisualStyleBackColor = False
        '
        'ButtonMaxWidth
        '
        Me.ButtonMaxWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMaxWidth.BackColor = System.Drawing.Color.White
        Me.ButtonMaxWidth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMaxWidth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMaxWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMaxWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMaxWidth.Location = New System.Drawing.Point(596, 0)
        Me.ButtonMaxWidth.Name = "ButtonMaxWidth"
        Me.ButtonMaxWidth.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMaxWidth.TabIndex = 13
        Me.ButtonMaxWidth.Text = "<"
        Me.ToolTip1.SetToolTip(Me.ButtonMaxWidth, "Maximum width")
        Me.ButtonMaxWidth.UseVisualStyleBackColor = False
        '
        'ButtonHelp
        '
        Me.ButtonHelp.BackColor = System.Drawing.Color.White
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHelp.ForeColor = System.Drawing.Color.Blue
        Me.ButtonHelp.Location = New System.Drawing.Point(0, 0)
        Me.ButtonHelp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(20, 20)
        Me.ButtonHelp.TabIndex = 221
        Me.ButtonHelp.Text = "?"
        Me.ToolTip1.SetToolTip(Me.ButtonHelp, "Help")
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'ButtonMin
        '
        Me.ButtonMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMin.BackColor = System.Drawing.Color.White
        Me.ButtonMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMin.Location = New System.Drawing.Point(641, 0)
        Me.ButtonMin.Name = "ButtonMin"
        Me.ButtonMin.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMin.TabIndex = 222
        Me.ButtonMin.Text = "/"
        Me.ToolTip1.SetToolTip(Me.ButtonMin, "Minimize me")
        Me.ButtonMin.UseVisualStyleBackColor = False
        '
        'PanelControls
        '
        Me.PanelControls.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelControls.Controls.Add(Me.ButtonMinimized)
        Me.PanelControls.Controls.Add(Me.ButtonMin)
        Me.PanelControls.Controls.Add(Me.ButtonHelp)
        Me.PanelControls.Controls.Add(Me.ButtonMaxWidth)
        Me.PanelControls.Controls.Add(Me.ButtonNormalWidth)
        Me.PanelControls.Controls.Add(Me.ButtonNormal)
        Me.PanelControls.Controls.Add(Me.LabelHead)
        Me.PanelControls.Controls.Add(Me.ButtonMax)
        Me.PanelControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControls.Location = New System.Drawing.Point(0, 0)
        Me.PanelControls.Name = "PanelControls"
        Me.PanelControls.Size = New System.Drawing.Size(714, 20)
        Me.PanelControls.TabIndex = 15
        '
        'ButtonMinimized
        '
        Me.ButtonMinimized.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMinimized.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMinimized.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMinimized.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMinimized.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMinimized.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMinimized.Location = New System.Drawing.Point(567, 0)
        Me.ButtonMinimized.Name = "ButtonMinimized"
        Me.ButtonMinimized.Size = New System.Drawing.Size(23, 20)
        Me.ButtonMinimized.TabIndex = 223
        Me.ButtonMinimized.Text = "-"
        Me.ButtonMinimized.UseVisualStyleBackColor = False
        '
        'LabelHead
        '
        Me.LabelHead.AutoSize = True
        Me.LabelHead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelHead.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LabelHead.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelHead.Location = New System.Drawing.Point(6, 1)
        Me.LabelHead.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHead.Name = "LabelHead"
        Me.LabelHead.Size = New System.Drawing.Size(109, 15)
        Me.LabelHead.TabIndex = 9
        Me.LabelHead.Text = "                                  "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxEnergijaZaOsvetljenje)
        Me.GroupBox1.Controls.Add(Me.LabelClickOnTableOsvetljenje)
        Me.GroupBox1.Controls.Add(Me.LabelEnergijaZaOsvetljenje)
        Me.GroupBox1.Controls.Add(Me.TextBoxEnergijaZaPanicnoOsvetljenje)
        Me.GroupBox1.Controls.Add(Me.LabelEnergijaZaPanicnoOsvetljenje)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 50)
        Me.GroupBox1.TabIndex = 317
        Me.GroupBox1.TabStop = False
        '
        'FormSistemi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(714, 482)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelControls)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "FormSistemi"
        Me.Text = "FormSistemi"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageBilans.ResumeLayout(False)
        CType(Me.DataGridViewBilans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageGrejanje.ResumeLayout(False)
        CType(Me.DataGridViewGrejanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxGrejanjeDozator.ResumeLayout(False)
        Me.GroupBoxGrejanjeDozator.PerformLayout()
        CType(Me.TrackBarGrejanje3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarGrejanje2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarGrejanje1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGrejanje1.ResumeLayout(False)
        Me.PanelGrejanje1.PerformLayout()
        Me.TabPageHladjenje.ResumeLayout(False)
        Me.GroupBoxHladjenjeQgn.ResumeLayout(False)
        Me.GroupBoxHladjenjeQgn.PerformLayout()
        Me.GroupBoxHladjenjeQsol.ResumeLayout(False)
        Me.GroupBoxHladjenjeQsol.PerformLayout()
        Me.GroupBoxHladjenjeQint.ResumeLayout(False)
        Me.GroupBoxHladjenjeQint.PerformLayout()
        Me.GroupBoxHladjenjeQtr.ResumeLayout(False)
        Me.GroupBoxHladjenjeQtr.PerformLayout()
        Me.TabPageVetrenje.ResumeLayout(False)
        Me.TabPageVetrenje.PerformLayout()
        CType(Me.DataGridViewVentilacija, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVetrenjeOsobine.ResumeLayout(False)
        Me.GroupBoxVetrenjeOsobine.PerformLayout()
        Me.TabPageToplaVoda.ResumeLayout(False)
        Me.TabPageToplaVoda.PerformLayout()
        CType(Me.DataGridViewSTV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSTVosobine.ResumeLayout(False)
        Me.GroupBoxSTVosobine.PerformLayout()
        Me.TabPageOsvetljenje.ResumeLayout(False)
        Me.GroupBoxOsvetljenjeOsobine.ResumeLayout(False)
        Me.GroupBoxOsvetljenjeOsobine.PerformLayout()
        CType(Me.TrackBarOsvetljenjeFd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarOsvetljenjeCasovaNocu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarOsvetljenjeCasovaDanju, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarInstalisanaSnaga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewOsvetljenje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePomocna.ResumeLayout(False)
        Me.TabPageFotonaponski.ResumeLayout(False)
        CType(Me.PictureBoxFotonaponski, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFotonaponski, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFotonaponskiOsobine.ResumeLayout(False)
        Me.GroupBoxFotonaponskiOsobine.PerformLayout()
        Me.PanelControls.ResumeLayout(False)
        Me.PanelControls.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
