Partial Class FormE5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.51163!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.48837!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(362, 70)
        Me.TableLayoutPanel1.TabIndex = 39
        '
        'DataGridViewEnergetskiRazred
        '
        Me.DataGridViewEnergetskiRazred.AllowUserToAddRows = False
        Me.DataGridViewEnergetskiRazred.AllowUserToDeleteRows = False
        Me.DataGridViewEnergetskiRazred.AllowUserToResizeColumns = False
        Me.DataGridViewEnergetskiRazred.AllowUserToResizeRows = False
        Me.DataGridViewEnergetskiRazred.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridViewEnergetskiRazred.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEnergetskiRazred.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnEnergetskiRazred, Me.ColumnColor, Me.ColumnQh, Me.ColumnQhNove, Me.ColumnQhPostojece, Me.ColumnMarker})
        Me.DataGridViewEnergetskiRazred.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataGridViewEnergetskiRazred.Location = New System.Drawing.Point(0, 29)
        Me.DataGridViewEnergetskiRazred.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewEnergetskiRazred.Name = "DataGridViewEnergetskiRazred"
        Me.DataGridViewEnergetskiRazred.RowHeadersWidth = 11
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewEnergetskiRazred.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewEnergetskiRazred.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DataGridViewEnergetskiRazred.Size = New System.Drawing.Size(333, 417)
        Me.DataGridViewEnergetskiRazred.TabIndex = 0
        '
        'ColumnEnergetskiRazred
        '
        Me.ColumnEnergetskiRazred.HeaderText = "Energ. razred"
        Me.ColumnEnergetskiRazred.Name = "ColumnEnergetskiRazred"
        Me.ColumnEnergetskiRazred.ReadOnly = True
        Me.ColumnEnergetskiRazred.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEnergetskiRazred.Visible = False
        Me.ColumnEnergetskiRazred.Width = 40
        '
        'ColumnColor
        '
        Me.ColumnColor.HeaderText = "Energetski razred"
        Me.ColumnColor.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnColor.Name = "ColumnColor"
        Me.ColumnColor.ReadOnly = True
        '
        'ColumnQh
        '
        Me.ColumnQh.HeaderText = "Qh,nd,rel [%]"
        Me.ColumnQh.Name = "ColumnQh"
        Me.ColumnQh.ReadOnly = True
        Me.ColumnQh.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQh.Width = 70
        '
        'ColumnQhNove
        '
        Me.ColumnQhNove.HeaderText = "Qh,nd nove [kWh/m²]"
        Me.ColumnQhNove.Name = "ColumnQhNove"
        Me.ColumnQhNove.ReadOnly = True
        Me.ColumnQhNove.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQhNove.Width = 80
        '
        'ColumnQhPostojece
        '
        Me.ColumnQhPostojece.HeaderText = "Qh,nd post.  [kWh/m²]"
        Me.ColumnQhPostojece.Name = "ColumnQhPostojece"
        Me.ColumnQhPostojece.ReadOnly = True
        Me.ColumnQhPostojece.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQhPostojece.Width = 80
        '
        'ColumnMarker
        '
        Me.ColumnMarker.HeaderText = "razred"
        Me.ColumnMarker.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnMarker.Name = "ColumnMarker"
        Me.ColumnMarker.ReadOnly = True
        Me.ColumnMarker.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnMarker.Width = 60
        '
        'PanelEnRazred1
        '
        Me.PanelEnRazred1.Controls.Add(Me.LabelEnergetskiRazredTabela)
        Me.PanelEnRazred1.Controls.Add(Me.LabelQh_nd_rel)
        Me.PanelEnRazred1.Controls.Add(Me.LabelQHnd)
        Me.PanelEnRazred1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEnRazred1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEnRazred1.Name = "PanelEnRazred1"
        Me.PanelEnRazred1.Size = New System.Drawing.Size(705, 29)
        Me.PanelEnRazred1.TabIndex = 280
        '
        'LabelEnergetskiRazredTabela
        '
        Me.LabelEnergetskiRazredTabela.AutoSize = True
        Me.LabelEnergetskiRazredTabela.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergetskiRazredTabela.Location = New System.Drawing.Point(48, 10)
        Me.LabelEnergetskiRazredTabela.Name = "LabelEnergetskiRazredTabela"
        Me.LabelEnergetskiRazredTabela.Size = New System.Drawing.Size(14, 13)
        Me.LabelEnergetskiRazredTabela.TabIndex = 2
        Me.LabelEnergetskiRazredTabela.Text = "T"
        '
        'TabPagePrimarnaEnergija
        '
        Me.TabPagePrimarnaEnergija.AutoScroll = True
        Me.TabPagePrimarnaEnergija.BackColor = System.Drawing.Color.White
        Me.TabPagePrimarnaEnergija.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPagePrimarnaEnergija.Controls.Add(Me.TabControlPrimarnaEnergija)
        Me.TabPagePrimarnaEnergija.Controls.Add(Me.GroupBoxPrimarnaSrbija)
        Me.TabPagePrimarnaEnergija.Controls.Add(Me.ButtonPrimarnaEnergija)
        Me.TabPagePrimarnaEnergija.Controls.Add(Me.StatusStrip6)
        Me.TabPagePrimarnaEnergija.Location = New System.Drawing.Point(4, 34)
        Me.TabPagePrimarnaEnergija.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPagePrimarnaEnergija.Name = "TabPagePrimarnaEnergija"
        Me.TabPagePrimarnaEnergija.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPagePrimarnaEnergija.Size = New System.Drawing.Size(705, 446)
        Me.TabPagePrimarnaEnergija.TabIndex = 3
        Me.TabPagePrimarnaEnergija.Text = "Primarna energija"
        Me.TabPagePrimarnaEnergija.UseVisualStyleBackColor = True
        '
        'TabControlPrimarnaEnergija
        '
        Me.TabControlPrimarnaEnergija.Controls.Add(Me.TabPagePrimarnaEnergijaGrejanje)
        Me.TabControlPrimarnaEnergija.Controls.Add(Me.TabPagePrimarnaEnergijaSTV)
        Me.TabControlPrimarnaEnergija.Controls.Add(Me.TabPagePrimarnaEnergijaSuma)
        Me.TabControlPrimarnaEnergija.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPrimarnaEnergija.Location = New System.Drawing.Point(5, 5)
        Me.TabControlPrimarnaEnergija.Name = "TabControlPrimarnaEnergija"
        Me.TabControlPrimarnaEnergija.SelectedIndex = 0
        Me.TabControlPrimarnaEnergija.Size = New System.Drawing.Size(695, 362)
        Me.TabControlPrimarnaEnergija.TabIndex = 295
        '
        'TabPagePrimarnaEnergijaGrejanje
        '
        Me.TabPagePrimarnaEnergijaGrejanje.Controls.Add(Me.PropertyGridPrimarnaEnergijaGrejanje)
        Me.TabPagePrimarnaEnergijaGrejanje.Controls.Add(Me.PictureBoxPrimarnaEnergijaGrejanje)
        Me.TabPagePrimarnaEnergijaGrejanje.Location = New System.Drawing.Point(4, 25)
        Me.TabPagePrimarnaEnergijaGrejanje.Name = "TabPagePrimarnaEnergijaGrejanje"
        Me.TabPagePrimarnaEnergijaGrejanje.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPagePrimarnaEnergijaGrejanje.Size = New System.Drawing.Size(687, 333)
        Me.TabPagePrimarnaEnergijaGrejanje.TabIndex = 0
        Me.TabPagePrimarnaEnergijaGrejanje.Text = "Grejanje"
        Me.TabPagePrimarnaEnergijaGrejanje.UseVisualStyleBackColor = True
        '
        'PropertyGridPrimarnaEnergijaGrejanje
        '
        Me.PropertyGridPrimarnaEnergijaGrejanje.BackColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaGrejanje.CategoryForeColor = System.Drawing.Color.Black
        Me.PropertyGridPrimarnaEnergijaGrejanje.CommandsDisabledLinkColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaGrejanje.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PropertyGridPrimarnaEnergijaGrejanje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridPrimarnaEnergijaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridPrimarnaEnergijaGrejanje.HelpBackColor = System.Drawing.SystemColors.ControlLight
        Me.PropertyGridPrimarnaEnergijaGrejanje.HelpVisible = False
        Me.PropertyGridPrimarnaEnergijaGrejanje.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PropertyGridPrimarnaEnergijaGrejanje.Location = New System.Drawing.Point(5, 5)
        Me.PropertyGridPrimarnaEnergijaGrejanje.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PropertyGridPrimarnaEnergijaGrejanje.Name = "PropertyGridPrimarnaEnergijaGrejanje"
        Me.PropertyGridPrimarnaEnergijaGrejanje.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPrimarnaEnergijaGrejanje.Size = New System.Drawing.Size(521, 323)
        Me.PropertyGridPrimarnaEnergijaGrejanje.TabIndex = 293
        Me.PropertyGridPrimarnaEnergijaGrejanje.ToolbarVisible = False
        Me.PropertyGridPrimarnaEnergijaGrejanje.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaGrejanje.ViewForeColor = System.Drawing.Color.Black
        '
        'PictureBoxPrimarnaEnergijaGrejanje
        '
        Me.PictureBoxPrimarnaEnergijaGrejanje.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBoxPrimarnaEnergijaGrejanje.Location = New System.Drawing.Point(526, 5)
        Me.PictureBoxPrimarnaEnergijaGrejanje.Name = "PictureBoxPrimarnaEnergijaGrejanje"
        Me.PictureBoxPrimarnaEnergijaGrejanje.Size = New System.Drawing.Size(156, 323)
        Me.PictureBoxPrimarnaEnergijaGrejanje.TabIndex = 300
        Me.PictureBoxPrimarnaEnergijaGrejanje.TabStop = False
        '
        'TabPagePrimarnaEnergijaSTV
        '
        Me.TabPagePrimarnaEnergijaSTV.Controls.Add(Me.PropertyGridPrimarnaEnergijaSTV)
        Me.TabPagePrimarnaEnergijaSTV.Controls.Add(Me.PictureBoxPrimarnaEnergijaSTV)
        Me.TabPagePrimarnaEnergijaSTV.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePrimarnaEnergijaSTV.Name = "TabPagePrimarnaEnergijaSTV"
        Me.TabPagePrimarnaEnergijaSTV.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPagePrimarnaEnergijaSTV.Size = New System.Drawing.Size(687, 336)
        Me.TabPagePrimarnaEnergijaSTV.TabIndex = 1
        Me.TabPagePrimarnaEnergijaSTV.Text = "STV"
        Me.TabPagePrimarnaEnergijaSTV.UseVisualStyleBackColor = True
        '
        'PropertyGridPrimarnaEnergijaSTV
        '
        Me.PropertyGridPrimarnaEnergijaSTV.BackColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaSTV.CategoryForeColor = System.Drawing.Color.Black
        Me.PropertyGridPrimarnaEnergijaSTV.CommandsDisabledLinkColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaSTV.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PropertyGridPrimarnaEnergijaSTV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridPrimarnaEnergijaSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridPrimarnaEnergijaSTV.HelpBackColor = System.Drawing.SystemColors.ControlLight
        Me.PropertyGridPrimarnaEnergijaSTV.HelpVisible = False
        Me.PropertyGridPrimarnaEnergijaSTV.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PropertyGridPrimarnaEnergijaSTV.Location = New System.Drawing.Point(5, 5)
        Me.PropertyGridPrimarnaEnergijaSTV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PropertyGridPrimarnaEnergijaSTV.Name = "PropertyGridPrimarnaEnergijaSTV"
        Me.PropertyGridPrimarnaEnergijaSTV.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPrimarnaEnergijaSTV.Size = New System.Drawing.Size(521, 326)
        Me.PropertyGridPrimarnaEnergijaSTV.TabIndex = 296
        Me.PropertyGridPrimarnaEnergijaSTV.ToolbarVisible = False
        Me.PropertyGridPrimarnaEnergijaSTV.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaSTV.ViewForeColor = System.Drawing.Color.Black
        '
        'PictureBoxPrimarnaEnergijaSTV
        '
        Me.PictureBoxPrimarnaEnergijaSTV.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBoxPrimarnaEnergijaSTV.Location = New System.Drawing.Point(526, 5)
        Me.PictureBoxPrimarnaEnergijaSTV.Name = "PictureBoxPrimarnaEnergijaSTV"
        Me.PictureBoxPrimarnaEnergijaSTV.Size = New System.Drawing.Size(156, 326)
        Me.PictureBoxPrimarnaEnergijaSTV.TabIndex = 299
        Me.PictureBoxPrimarnaEnergijaSTV.TabStop = False
        '
        'TabPagePrimarnaEnergijaSuma
        '
        Me.TabPagePrimarnaEnergijaSuma.Controls.Add(Me.PropertyGridPrimarnaEnergijaSuma)
        Me.TabPagePrimarnaEnergijaSuma.Controls.Add(Me.PictureBoxPrimarnaEnergijaSuma)
        Me.TabPagePrimarnaEnergijaSuma.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePrimarnaEnergijaSuma.Name = "TabPagePrimarnaEnergijaSuma"
        Me.TabPagePrimarnaEnergijaSuma.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPagePrimarnaEnergijaSuma.Size = New System.Drawing.Size(687, 336)
        Me.TabPagePrimarnaEnergijaSuma.TabIndex = 2
        Me.TabPagePrimarnaEnergijaSuma.Text = "Suma"
        Me.TabPagePrimarnaEnergijaSuma.UseVisualStyleBackColor = True
        '
        'PropertyGridPrimarnaEnergijaSuma
        '
        Me.PropertyGridPrimarnaEnergijaSuma.BackColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaSuma.CategoryForeColor = System.Drawing.Color.Black
        Me.PropertyGridPrimarnaEnergijaSuma.CommandsDisabledLinkColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaSuma.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PropertyGridPrimarnaEnergijaSuma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridPrimarnaEnergijaSuma.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridPrimarnaEnergijaSuma.HelpBackColor = System.Drawing.SystemColors.ControlLight
        Me.PropertyGridPrimarnaEnergijaSuma.HelpVisible = False
        Me.PropertyGridPrimarnaEnergijaSuma.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PropertyGridPrimarnaEnergijaSuma.Location = New System.Drawing.Point(5, 5)
        Me.PropertyGridPrimarnaEnergijaSuma.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PropertyGridPrimarnaEnergijaSuma.Name = "PropertyGridPrimarnaEnergijaSuma"
        Me.PropertyGridPrimarnaEnergijaSuma.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPrimarnaEnergijaSuma.Size = New System.Drawing.Size(521, 326)
        Me.PropertyGridPrimarnaEnergijaSuma.TabIndex = 297
        Me.PropertyGridPrimarnaEnergijaSuma.ToolbarVisible = False
        Me.PropertyGridPrimarnaEnergijaSuma.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridPrimarnaEnergijaSuma.ViewForeColor = System.Drawing.Color.Black
        '
        'PictureBoxPrimarnaEnergijaSuma
        '
        Me.PictureBoxPrimarnaEnergijaSuma.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBoxPrimarnaEnergijaSuma.Location = New System.Drawing.Point(526, 5)
        Me.PictureBoxPrimarnaEnergijaSuma.Name = "PictureBoxPrimarnaEnergijaSuma"
        Me.PictureBoxPrimarnaEnergijaSuma.Size = New System.Drawing.Size(156, 326)
        Me.PictureBoxPrimarnaEnergijaSuma.TabIndex = 298
        Me.PictureBoxPrimarnaEnergijaSuma.TabStop = False
        '
        'GroupBoxPrimarnaSrbija
        '
        Me.GroupBoxPrimarnaSrbija.Controls.Add(Me.LabelPrimarnaOld)
        Me.GroupBoxPrimarnaSrbija.Controls.Add(Me.LabelCO2old)
        Me.GroupBoxPrimarnaSrbija.Controls.Add(Me.LabPrimarnaEnergija)
        Me.GroupBoxPrimarnaSrbija.Controls.Add(Me.LabEmisijaCO2)
        Me.GroupBoxPrimarnaSrbija.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxPrimarnaSrbija.Location = New System.Drawing.Point(5, 367)
        Me.GroupBoxPrimarnaSrbija.Name = "GroupBoxPrimarnaSrbija"
        Me.GroupBoxPrimarnaSrbija.Size = New System.Drawing.Size(695, 40)
        Me.GroupBoxPrimarnaSrbija.TabIndex = 292
        Me.GroupBoxPrimarnaSrbija.TabStop = False
        '
        'LabPrimarnaEnergija
        '
        Me.LabPrimarnaEnergija.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabPrimarnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabPrimarnaEnergija.ForeColor = System.Drawing.Color.Black
        Me.LabPrimarnaEnergija.Location = New System.Drawing.Point(9, 11)
        Me.LabPrimarnaEnergija.Name = "LabPrimarnaEnergija"
        Me.LabPrimarnaEnergija.Size = New System.Drawing.Size(141, 26)
        Me.LabPrimarnaEnergija.TabIndex = 277
        Me.LabPrimarnaEnergija.Text = "Primarna energija"
        Me.LabPrimarnaEnergija.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabEmisijaCO2
        '
        Me.LabEmisijaCO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabEmisijaCO2.ForeColor = System.Drawing.Color.Black
        Me.LabEmisijaCO2.Location = New System.Drawing.Point(252, 11)
        Me.LabEmisijaCO2.Name = "LabEmisijaCO2"
        Me.LabEmisijaCO2.Size = New System.Drawing.Size(118, 26)
        Me.LabEmisijaCO2.TabIndex = 278
        Me.LabEmisijaCO2.Text = "Emisija CO₂"
        Me.LabEmisijaCO2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusStrip6
        '
        Me.StatusStrip6.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusStrip6.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStrip6.Location = New System.Drawing.Point(0, 407)
        Me.StatusStrip6.Name = "StatusStrip6"
        Me.StatusStrip6.Size = New System.Drawing.Size(745, 27)
        Me.StatusStrip6.TabIndex = 276
        Me.StatusStrip6.Text = "StatusStrip6"
        Me.StatusStrip6.Visible = False
        '
        'TabPageTabelaTransmisionihGubitaka
        '
        Me.TabPageTabelaTransmisionihGubitaka.AutoScroll = True
        Me.TabPageTabelaTransmisionihGubitaka.BackColor = System.Drawing.Color.White
        Me.TabPageTabelaTransmisionihGubitaka.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageTabelaTransmisionihGubitaka.Controls.Add(Me.DataGridView2)
        Me.TabPageTabelaTransmisionihGubitaka.Controls.Add(Me.TextBoxCodeTabela)
        Me.TabPageTabelaTransmisionihGubitaka.Controls.Add(Me.ButtonCopy)
        Me.TabPageTabelaTransmisionihGubitaka.Controls.Add(Me.PanelTabela11)
        Me.TabPageTabelaTransmisionihGubitaka.Controls.Add(Me.GroupBoxLin)
        Me.TabPageTabelaTransmisionihGubitaka.Location = New System.Drawing.Point(4, 34)
        Me.TabPageTabelaTransmisionihGubitaka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageTabelaTransmisionihGubitaka.Name = "TabPageTabelaTransmisionihGubitaka"
        Me.TabPageTabelaTransmisionihGubitaka.Size = New System.Drawing.Size(705, 446)
        Me.TabPageTabelaTransmisionihGubitaka.TabIndex = 1
        Me.TabPageTabelaTransmisionihGubitaka.Text = "Tabela"
        Me.TabPageTabelaTransmisionihGubitaka.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColBr, Me.ColID, Me.ColTip, Me.ColNum, Me.ColTipOpis, Me.ColA, Me.ColFx, Me.ColUmax, Me.ColU, Me.ColAUF, Me.ColAUFplus, Me.ColUtb, Me.ColProcenat, Me.ColZadovoljava, Me.ColAeast, Me.ColAsouth, Me.ColAwest, Me.ColAnorth, Me.ColG, Me.ColFactorFrame, Me.ColFactorAlfa, Me.ColumnCode, Me.ColumnCode2, Me.ColumnCode3, Me.ColumnCodeOpis, Me.ColumnOrijentacija, Me.ColumnDifuzija, Me.ColumnDifuzijaKomentar, Me.ColumnLetnjaStabilnost, Me.ColumnLetnjaStabilnostKomentar})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.EnableHeadersVisualStyles = False
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 10
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(317, 373)
        Me.DataGridView2.TabIndex = 224
        '
        'ColBr
        '
        Me.ColBr.HeaderText = "Бр."
        Me.ColBr.Name = "ColBr"
        Me.ColBr.ReadOnly = True
        Me.ColBr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColBr.Width = 40
        '
        'ColID
        '
        Me.ColID.HeaderText = "ID"
        Me.ColID.Name = "ColID"
        Me.ColID.ReadOnly = True
        Me.ColID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColID.Width = 50
        '
        'ColTip
        '
        Me.ColTip.HeaderText = "Тип"
        Me.ColTip.Name = "ColTip"
        Me.ColTip.ReadOnly = True
        Me.ColTip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTip.Width = 50
        '
        'ColNum
        '
        Me.ColNum.HeaderText = "num"
        Me.ColNum.Name = "ColNum"
        Me.ColNum.ReadOnly = True
        Me.ColNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNum.Width = 50
        '
        'ColTipOpis
        '
        Me.ColTipOpis.HeaderText = "Опис"
        Me.ColTipOpis.Name = "ColTipOpis"
        Me.ColTipOpis.ReadOnly = True
        Me.ColTipOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColA
        '
        Me.ColA.HeaderText = "A"
        Me.ColA.Name = "ColA"
        Me.ColA.ReadOnly = True
        Me.ColA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColA.Width = 50
        '
        'ColFx
        '
        Me.ColFx.HeaderText = "Fx"
        Me.ColFx.Name = "ColFx"
        Me.ColFx.ReadOnly = True
        Me.ColFx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFx.Width = 50
        '
        'ColUmax
        '
        Me.ColUmax.HeaderText = "Umax"
        Me.ColUmax.Name = "ColUmax"
        Me.ColUmax.ReadOnly = True
        Me.ColUmax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColUmax.Width = 50
        '
        'ColU
        '
        Me.ColU.HeaderText = "U"
        Me.ColU.Name = "ColU"
        Me.ColU.ReadOnly = True
        Me.ColU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColU.Width = 50
        '
        'ColAUF
        '
        Me.ColAUF.HeaderText = "AUF"
        Me.ColAUF.Name = "ColAUF"
        Me.ColAUF.ReadOnly = True
        Me.ColAUF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAUF.Width = 50
        '
        'ColAUFplus
        '
        Me.ColAUFplus.HeaderText = "AUF+"
        Me.ColAUFplus.Name = "ColAUFplus"
        Me.ColAUFplus.ReadOnly = True
        Me.ColAUFplus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAUFplus.Width = 50
        '
        'ColUtb
        '
        Me.ColUtb.HeaderText = "Utb"
        Me.ColUtb.Name = "ColUtb"
        Me.ColUtb.ReadOnly = True
        Me.ColUtb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColUtb.Width = 50
        '
        'ColProcenat
        '
        Me.ColProcenat.HeaderText = "%(AUF)"
        Me.ColProcenat.Name = "ColProcenat"
        Me.ColProcenat.ReadOnly = True
        Me.ColProcenat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColProcenat.Width = 50
        '
        'ColZadovoljava
        '
        Me.ColZadovoljava.HeaderText = "OK"
        Me.ColZadovoljava.Name = "ColZadovoljava"
        Me.ColZadovoljava.ReadOnly = True
        Me.ColZadovoljava.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColZadovoljava.Width = 50
        '
        'ColAeast
        '
        Me.ColAeast.HeaderText = "A(east)"
        Me.ColAeast.Name = "ColAeast"
        Me.ColAeast.ReadOnly = True
        Me.ColAeast.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAeast.Width = 50
        '
        'ColAsouth
        '
        Me.ColAsouth.HeaderText = "A(south)"
        Me.ColAsouth.Name = "ColAsouth"
        Me.ColAsouth.ReadOnly = True
        Me.ColAsouth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAsouth.Width = 50
        '
        'ColAwest
        '
        Me.ColAwest.HeaderText = "A(west)"
        Me.ColAwest.Name = "ColAwest"
        Me.ColAwest.ReadOnly = True
        Me.ColAwest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAwest.Width = 50
        '
        'ColAnorth
        '
        Me.ColAnorth.HeaderText = "A(north)"
        Me.ColAnorth.Name = "ColAnorth"
        Me.ColAnorth.ReadOnly = True
        Me.ColAnorth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAnorth.Width = 50
        '
        'ColG
        '
        Me.ColG.HeaderText = "g"
        Me.ColG.Name = "ColG"
        Me.ColG.ReadOnly = True
        Me.ColG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColG.Width = 50
        '
        'ColFactorFrame
        '
        Me.ColFactorFrame.HeaderText = "Ff"
        Me.ColFactorFrame.Name = "ColFactorFrame"
        Me.ColFactorFrame.ReadOnly = True
        Me.ColFactorFrame.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFactorFrame.Width = 50
        '
        'ColFactorAlfa
        '
        Me.ColFactorAlfa.HeaderText = "Alfa"
        Me.ColFactorAlfa.Name = "ColFactorAlfa"
        Me.ColFactorAlfa.ReadOnly = True
        Me.ColFactorAlfa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFactorAlfa.Width = 50
        '
        'ColumnCode
        '
        Me.ColumnCode.HeaderText = "Code"
        Me.ColumnCode.Name = "ColumnCode"
        Me.ColumnCode.ReadOnly = True
        Me.ColumnCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnCode2
        '
        Me.ColumnCode2.HeaderText = "Code2"
        Me.ColumnCode2.Name = "ColumnCode2"
        Me.ColumnCode2.ReadOnly = True
        Me.ColumnCode2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnCode3
        '
        Me.ColumnCode3.HeaderText = "Code3"
        Me.ColumnCode3.Name = "ColumnCode3"
        Me.ColumnCode3.ReadOnly = True
        Me.ColumnCode3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnCodeOpis
        '
        Me.ColumnCodeOpis.HeaderText = "CodeOpis"
        Me.ColumnCodeOpis.Name = "ColumnCodeOpis"
        Me.ColumnCodeOpis.ReadOnly = True
        Me.ColumnCodeOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOrijentacija
        '
        Me.ColumnOrijentacija.HeaderText = "Orijentacija"
        Me.ColumnOrijentacija.Name = "ColumnOrijentacija"
        Me.ColumnOrijentacija.ReadOnly = True
        Me.ColumnOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOrijentacija.Width = 50
        '
        'ColumnDifuzija
        '
        Me.ColumnDifuzija.HeaderText = "Dizuzija"
        Me.ColumnDifuzija.Name = "ColumnDifuzija"
        Me.ColumnDifuzija.ReadOnly = True
        Me.ColumnDifuzija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDifuzija.Width = 50
        '
        'ColumnDifuzijaKomentar
        '
        Me.ColumnDifuzijaKomentar.HeaderText = "Difuzija komentar"
        Me.ColumnDifuzijaKomentar.Name = "ColumnDifuzijaKomentar"
        Me.ColumnDifuzijaKomentar.ReadOnly = True
        Me.ColumnDifuzijaKomentar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnLetnjaStabilnost
        '
        Me.ColumnLetnjaStabilnost.HeaderText = "Letnja stabilnost"
        Me.ColumnLetnjaStabilnost.Name = "ColumnLetnjaStabilnost"
        Me.ColumnLetnjaStabilnost.ReadOnly = True
        Me.ColumnLetnjaStabilnost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLetnjaStabilnost.Width = 50
        '
        'ColumnLetnjaStabilnostKomentar
        '
        Me.ColumnLetnjaStabilnostKomentar.HeaderText = "Komentar"
        Me.ColumnLetnjaStabilnostKomentar.Name = "ColumnLetnjaStabilnostKomentar"
        Me.ColumnLetnjaStabilnostKomentar.ReadOnly = True
        Me.ColumnLetnjaStabilnostKomentar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TextBoxCodeTabela
        '
        Me.TextBoxCodeTabela.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxCodeTabela.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCodeTabela.Location = New System.Drawing.Point(0, 373)
        Me.TextBoxCodeTabela.Name = "TextBoxCodeTabela"
        Me.TextBoxCodeTabela.Size = New System.Drawing.Size(317, 20)
        Me.TextBoxCodeTabela.TabIndex = 299
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopy.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopy.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopy.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopy.Location = New System.Drawing.Point(0, 393)
        Me.ButtonCopy.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(317, 30)
        Me.ButtonCopy.TabIndex = 298
        Me.ButtonCopy.Text = "Copy data string to clipboard"
        Me.ButtonCopy.UseVisualStyleBackColor = False
        Me.ButtonCopy.Visible = False
        '
        'PanelTabela11
        '
        Me.PanelTabela11.Controls.Add(Me.LabelAUF)
        Me.PanelTabela11.Controls.Add(Me.LabelAUFplus)
        Me.PanelTabela11.Controls.Add(Me.LabelAUFplusTransparentnih)
        Me.PanelTabela11.Controls.Add(Me.LabelAUFtransparentnih)
        Me.PanelTabela11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelTabela11.Location = New System.Drawing.Point(0, 423)
        Me.PanelTabela11.Name = "PanelTabela11"
        Me.PanelTabela11.Size = New System.Drawing.Size(317, 23)
        Me.PanelTabela11.TabIndex = 297
        '
        'GroupBoxLin
        '
        Me.GroupBoxLin.Controls.Add(Me.LabelSelectedSklopUekv)
        Me.GroupBoxLin.Controls.Add(Me.LabelSumaLputaPsi)
        Me.GroupBoxLin.Controls.Add(Me.LabelSelectedLVid)
        Me.GroupBoxLin.Controls.Add(Me.LabelSelectedSklopUprirast)
        Me.GroupBoxLin.Controls.Add(Me.LabelPripadajuceLV)
        Me.GroupBoxLin.Controls.Add(Me.DataGridViewLV)
        Me.GroupBoxLin.Controls.Add(Me.LabelSelectedSklopID)
        Me.GroupBoxLin.Controls.Add(Me.LabelSelectedSklopU)
        Me.GroupBoxLin.Controls.Add(Me.LabelSelectedSklopA)
        Me.GroupBoxLin.Controls.Add(Me.GroupBoxTStudio)
        Me.GroupBoxLin.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBoxLin.Location = New System.Drawing.Point(317, 0)
        Me.GroupBoxLin.Name = "GroupBoxLin"
        Me.GroupBoxLin.Size = New System.Drawing.Size(388, 446)
        Me.GroupBoxLin.TabIndex = 296
        Me.GroupBoxLin.TabStop = False
        '
        'LabelPripadajuceLV
        '
        Me.LabelPripadajuceLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelPripadajuceLV.AutoSize = True
        Me.LabelPripadajuceLV.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPripadajuceLV.Location = New System.Drawing.Point(6, 7)
        Me.LabelPripadajuceLV.Name = "LabelPripadajuceLV"
        Me.LabelPripadajuceLV.Size = New System.Drawing.Size(153, 16)
        Me.LabelPripadajuceLV.TabIndex = 287
        Me.LabelPripadajuceLV.Text = "Pripadajuce linijske veze za sklop:"
        '
        'DataGridViewLV
        '
        Me.DataGridViewLV.AllowUserToAddRows = False
        Me.DataGridViewLV.AllowUserToDeleteRows = False
        Me.DataGridViewLV.AllowUserToResizeRows = False
        Me.DataGridViewLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewLV.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewLV.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewLV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewLV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColLVnum, Me.ColLVid, Me.ColIDsklop1, Me.ColIDsklop2, Me.ColLputaPsi, Me.ColUcesce})
        Me.DataGridViewLV.EnableHeadersVisualStyles = False
        Me.DataGridViewLV.Location = New System.Drawing.Point(10, 42)
        Me.DataGridViewLV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewLV.MultiSelect = False
        Me.DataGridViewLV.Name = "DataGridViewLV"
        Me.DataGridViewLV.ReadOnly = True
        Me.DataGridViewLV.RowHeadersWidth = 10
        Me.DataGridViewLV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewLV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewLV.Size = New System.Drawing.Size(372, 397)
        Me.DataGridViewLV.TabIndex = 286
        '
        'ColLVnum
        '
        Me.ColLVnum.HeaderText = "Бр."
        Me.ColLVnum.Name = "ColLVnum"
        Me.ColLVnum.ReadOnly = True
        Me.ColLVnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLVnum.Width = 40
        '
        'ColLVid
        '
        Me.ColLVid.HeaderText = "ID"
        Me.ColLVid.Name = "ColLVid"
        Me.ColLVid.ReadOnly = True
        Me.ColLVid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLVid.Width = 40
        '
        'ColIDsklop1
        '
        Me.ColIDsklop1.HeaderText = "Склоп 1"
        Me.ColIDsklop1.Name = "ColIDsklop1"
        Me.ColIDsklop1.ReadOnly = True
        Me.ColIDsklop1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColIDsklop1.Width = 60
        '
        'ColIDsklop2
        '
        Me.ColIDsklop2.HeaderText = "Склоп 2"
        Me.ColIDsklop2.Name = "ColIDsklop2"
        Me.ColIDsklop2.ReadOnly = True
        Me.ColIDsklop2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColIDsklop2.Width = 60
        '
        'ColLputaPsi
        '
        Me.ColLputaPsi.HeaderText = "l * ψ [W/K]"
        Me.ColLputaPsi.Name = "ColLputaPsi"
        Me.ColLputaPsi.ReadOnly = True
        Me.ColLputaPsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLputaPsi.Width = 80
        '
        'ColUcesce
        '
        Me.ColUcesce.HeaderText = "Удел"
        Me.ColUcesce.Name = "ColUcesce"
        Me.ColUcesce.ReadOnly = True
        Me.ColUcesce.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColUcesce.Width = 50
        '
        'GroupBoxTStudio
        '
        Me.GroupBoxTStudio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTStudio.Controls.Add(Me.RichTextBox1)
        Me.GroupBoxTStudio.Controls.Add(Me.ButtonCopyToClipboard4)
        Me.GroupBoxTStudio.Location = New System.Drawing.Point(6, 387)
        Me.GroupBoxTStudio.Name = "GroupBoxTStudio"
        Me.GroupBoxTStudio.Size = New System.Drawing.Size(374, 43)
        Me.GroupBoxTStudio.TabIndex = 295
        Me.GroupBoxTStudio.TabStop = False
        Me.GroupBoxTStudio.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(61, 9)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(307, 26)
        Me.RichTextBox1.TabIndex = 294
        Me.RichTextBox1.Text = ""
        '
        'ButtonCopyToClipboard4
        '
        Me.ButtonCopyToClipboard4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopyToClipboard4.Location = New System.Drawing.Point(6, 9)
        Me.ButtonCopyToClipboard4.Name = "ButtonCopyToClipboard4"
        Me.ButtonCopyToClipboard4.Size = New System.Drawing.Size(49, 26)
        Me.ButtonCopyToClipboard4.TabIndex = 293
        Me.ButtonCopyToClipboard4.Text = "TS"
        Me.ButtonCopyToClipboard4.UseVisualStyleBackColor = True
        '
        'TabPageSuncevoZracenje
        '
        Me.TabPageSuncevoZracenje.AutoScroll = True
        Me.TabPageSuncevoZracenje.BackColor = System.Drawing.Color.White
        Me.TabPageSuncevoZracenje.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageSuncevoZracenje.Controls.Add(Me.TabControlSolar)
        Me.TabPageSuncevoZracenje.Controls.Add(Me.PanelSol1)
        Me.TabPageSuncevoZracenje.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSuncevoZracenje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSuncevoZracenje.Name = "TabPageSuncevoZracenje"
        Me.TabPageSuncevoZracenje.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPageSuncevoZracenje.Size = New System.Drawing.Size(705, 446)
        Me.TabPageSuncevoZracenje.TabIndex = 6
        Me.TabPageSuncevoZracenje.Text = "Solarni dobici"
        Me.TabPageSuncevoZracenje.UseVisualStyleBackColor = True
        '
        'TabControlSolar
        '
        Me.TabControlSolar.Controls.Add(Me.TabPageSolarniTabela)
        Me.TabControlSolar.Controls.Add(Me.TabPageSolarniPodesavanja)
        Me.TabControlSolar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlSolar.Location = New System.Drawing.Point(4, 4)
        Me.TabControlSolar.Name = "TabControlSolar"
        Me.TabControlSolar.Padding = New System.Drawing.Point(9, 6)
        Me.TabControlSolar.SelectedIndex = 0
        Me.TabControlSolar.Size = New System.Drawing.Size(697, 410)
        Me.TabControlSolar.TabIndex = 281
        '
        'TabPageSolarniTabela
        '
        Me.TabPageSolarniTabela.AutoScroll = True
        Me.TabPageSolarniTabela.Controls.Add(Me.DataGridViewSolarniDobiciNew)
        Me.TabPageSolarniTabela.Location = New System.Drawing.Point(4, 31)
        Me.TabPageSolarniTabela.Name = "TabPageSolarniTabela"
        Me.TabPageSolarniTabela.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPageSolarniTabela.Size = New System.Drawing.Size(689, 375)
        Me.TabPageSolarniTabela.TabIndex = 0
        Me.TabPageSolarniTabela.Text = "Tabela"
        Me.TabPageSolarniTabela.UseVisualStyleBackColor = True
        '
        'DataGridViewSolarniDobiciNew
        '
        Me.DataGridViewSolarniDobiciNew.AllowUserToAddRows = False
        Me.DataGridViewSolarniDobiciNew.AllowUserToDeleteRows = False
        Me.DataGridViewSolarniDobiciNew.AllowUserToResizeRows = False
        Me.DataGridViewSolarniDobiciNew.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSolarniDobiciNew.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewSolarniDobiciNew.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolarniDobiciNew.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOpis, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.ColumnUse})
        Me.DataGridViewSolarniDobiciNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSolarniDobiciNew.EnableHeadersVisualStyles = False
        Me.DataGridViewSolarniDobiciNew.Location = New System.Drawing.Point(4, 4)
        Me.DataGridViewSolarniDobiciNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewSolarniDobiciNew.Name = "DataGridViewSolarniDobiciNew"
        Me.DataGridViewSolarniDobiciNew.RowHeadersVisible = False
        Me.DataGridViewSolarniDobiciNew.RowHeadersWidth = 100
        Me.DataGridViewSolarniDobiciNew.Size = New System.Drawing.Size(681, 367)
        Me.DataGridViewSolarniDobiciNew.TabIndex = 280
        '
        'ColumnOpis
        '
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.ReadOnly = True
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 80
        '
        'Column1
        '
        Me.Column1.HeaderText = "I"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "II"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "III"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "IV"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "V"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 50
        '
        'Column6
        '
        Me.Column6.HeaderText = "VI"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 45
        '
        'Column7
        '
        Me.Column7.HeaderText = "VII"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 45
        '
        'Column8
        '
        Me.Column8.HeaderText = "VIII"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 45
        '
        'Column9
        '
        Me.Column9.HeaderText = "IX"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 45
        '
        'Column10
        '
        Me.Column10.HeaderText = "X"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 50
        '
        'Column11
        '
        Me.Column11.HeaderText = "XI"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "XII"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "Suma"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 80
        '
        'ColumnUse
        '
        Me.ColumnUse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnUse.HeaderText = "Use"
        Me.ColumnUse.Name = "ColumnUse"
        Me.ColumnUse.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnUse.Visible = False
        Me.ColumnUse.Width = 50
        '
        'TabPageSolarniPodesavanja
        '
        Me.TabPageSolarniPodesavanja.AutoScroll = True
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciStaklenik)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.LabelKoristi)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.ComboBoxSolarTabela)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciStaklo)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.ComboBoxNacinProracunaZasencenja)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxSuncevoZracenjeOpste)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.GroupBox1)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciFasada)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciRavanKrov)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciIzlog)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciKosKrov)
        Me.TabPageSolarniPodesavanja.Controls.Add(Me.CheckBoxUseSolarniDobiciStakleniKrov)
        Me.TabPageSolarniPodesavanja.Location = New System.Drawing.Point(4, 28)
        Me.TabPageSolarniPodesavanja.Name = "TabPageSolarniPodesavanja"
        Me.TabPageSolarniPodesavanja.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSolarniPodesavanja.Size = New System.Drawing.Size(689, 378)
        Me.TabPageSolarniPodesavanja.TabIndex = 1
        Me.TabPageSolarniPodesavanja.Text = "Setup"
        Me.TabPageSolarniPodesavanja.UseVisualStyleBackColor = True
        '
        'LabelKoristi
        '
        Me.LabelKoristi.AutoSize = True
        Me.LabelKoristi.Location = New System.Drawing.Point(470, 3)
        Me.LabelKoristi.Name = "LabelKoristi"
        Me.LabelKoristi.Size = New System.Drawing.Size(203, 16)
        Me.LabelKoristi.TabIndex = 280
        Me.LabelKoristi.Text = "U obracunu koristi solarne dobitke preko :"
        '
        'ComboBoxSolarTabela
        '
        Me.ComboBoxSolarTabela.FormattingEnabled = True
        Me.ComboBoxSolarTabela.Items.AddRange(New Object() {">Srbija", ">Crna Gora zona 1", ">Crna Gora zona 2", ">Crna Gora zona 3", ">Bulgaria Zone 1", ">Bulgaria Zone 2", ">Bulgaria Zone 3", ">Bulgaria Zone 4", ">Bulgaria Zone 5", ">Bulgaria Zone 6", ">Bulgaria Zone 7", ">Bulgaria Zone 8", ">Bulgaria Zone 9", ">Albania Tirana", ">Romania Bucuresti"})
        Me.ComboBoxSolarTabela.Location = New System.Drawing.Point(233, 47)
        Me.ComboBoxSolarTabela.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxSolarTabela.Name = "ComboBoxSolarTabela"
        Me.ComboBoxSolarTabela.Size = New System.Drawing.Size(136, 24)
        Me.ComboBoxSolarTabela.TabIndex = 276
        '
        'CheckBoxSuncevoZracenjeOpste
        '
        Me.CheckBoxSuncevoZracenjeOpste.AutoSize = True
        Me.CheckBoxSuncevoZracenjeOpste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxSuncevoZracenjeOpste.Location = New System.Drawing.Point(13, 47)
        Me.CheckBoxSuncevoZracenjeOpste.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxSuncevoZracenjeOpste.Name = "CheckBoxSuncevoZracenjeOpste"
        Me.CheckBoxSuncevoZracenjeOpste.Size = New System.Drawing.Size(82, 20)
        Me.CheckBoxSuncevoZracenjeOpste.TabIndex = 14
        Me.CheckBoxSuncevoZracenjeOpste.Text = "Opsta tabela"
        Me.CheckBoxSuncevoZracenjeOpste.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonFc)
        Me.GroupBox1.Controls.Add(Me.TextBoxFactorShade)
        Me.GroupBox1.Controls.Add(Me.TextBoxFactorNeupravno)
        Me.GroupBox1.Controls.Add(Me.TextBoxFactorZastite)
        Me.GroupBox1.Controls.Add(Me.LabelFactorNeupravno)
        Me.GroupBox1.Controls.Add(Me.ComboBoxFactorShade)
        Me.GroupBox1.Controls.Add(Me.LabelFactorShade)
        Me.GroupBox1.Controls.Add(Me.ComboBoxFactorNeupravno)
        Me.GroupBox1.Controls.Add(Me.ComboBoxFactorZastite)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 76)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub

End Class
