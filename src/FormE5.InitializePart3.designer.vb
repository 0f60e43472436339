Partial Class FormE5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ButtonMax
        '
        ButtonMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonMax.Location = New System.Drawing.Point(683, 0)
        ButtonMax.Name = "ButtonMax"
        ButtonMax.Size = New System.Drawing.Size(20, 20)
        ButtonMax.TabIndex = 10
        ButtonMax.Text = "+"
        ToolTip1.SetToolTip(Me.ButtonMax, "Maximum size")
        ButtonMax.UseVisualStyleBackColor = False
        '
        'ButtonMaxHeight
        '
        ButtonMaxHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ButtonMaxHeight.BackColor = System.Drawing.Color.White
        ButtonMaxHeight.Cursor = System.Windows.Forms.Cursors.Hand
        ButtonMaxHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ButtonMaxHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonMaxHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonMaxHeight.Location = New System.Drawing.Point(594, 0)
        ButtonMaxHeight.Name = "ButtonMaxHeight"
        ButtonMaxHeight.Size = New System.Drawing.Size(20, 20)
        ButtonMaxHeight.TabIndex = 14
        ButtonMaxHeight.Text = "v"
        ToolTip1.SetToolTip(Me.ButtonMaxHeight, "Maximum height")
        ButtonMaxHeight.UseVisualStyleBackColor = False
        '
        'ButtonNormalHeight
        '
        ButtonNormalHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ButtonNormalHeight.BackColor = System.Drawing.Color.White
        ButtonNormalHeight.Cursor = System.Windows.Forms.Cursors.Hand
        ButtonNormalHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ButtonNormalHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonNormalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonNormalHeight.Location = New System.Drawing.Point(575, 0)
        ButtonNormalHeight.Name = "ButtonNormalHeight"
        ButtonNormalHeight.Size = New System.Drawing.Size(20, 20)
        ButtonNormalHeight.TabIndex = 15
        ButtonNormalHeight.Text = "^"
        ToolTip1.SetToolTip(Me.ButtonNormalHeight, "Normal height")
        ButtonNormalHeight.UseVisualStyleBackColor = False
        '
        'ButtonHelp
        '
        ButtonHelp.BackColor = System.Drawing.Color.White
        ButtonHelp.Cursor = System.Windows.Forms.Cursors.Help
        ButtonHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        ButtonHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonHelp.ForeColor = System.Drawing.Color.Blue
        ButtonHelp.Location = New System.Drawing.Point(0, 0)
        ButtonHelp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ButtonHelp.Name = "ButtonHelp"
        ButtonHelp.Size = New System.Drawing.Size(20, 20)
        ButtonHelp.TabIndex = 220
        ButtonHelp.Text = "?"
        ToolTip1.SetToolTip(Me.ButtonHelp, "Help")
        ButtonHelp.UseVisualStyleBackColor = False
        '
        'LabelSelectedSklopUekv
        '
        LabelSelectedSklopUekv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        LabelSelectedSklopUekv.AutoSize = True
        LabelSelectedSklopUekv.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelSelectedSklopUekv.Location = New System.Drawing.Point(159, 23)
        LabelSelectedSklopUekv.Name = "LabelSelectedSklopUekv"
        LabelSelectedSklopUekv.Size = New System.Drawing.Size(30, 15)
        LabelSelectedSklopUekv.TabIndex = 296
        LabelSelectedSklopUekv.Text = "Uekv"
        ToolTip1.SetToolTip(Me.LabelSelectedSklopUekv, "Ekvivalentni koeficijenat U selektovanog sklopa")
        '
        'LabelFormulaHtPrimMax
        '
        LabelFormulaHtPrimMax.BackColor = System.Drawing.Color.White
        LabelFormulaHtPrimMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelFormulaHtPrimMax.Cursor = System.Windows.Forms.Cursors.Hand
        LabelFormulaHtPrimMax.Dock = System.Windows.Forms.DockStyle.Bottom
        LabelFormulaHtPrimMax.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFormulaHtPrimMax.Location = New System.Drawing.Point(5, 380)
        LabelFormulaHtPrimMax.Name = "LabelFormulaHtPrimMax"
        LabelFormulaHtPrimMax.Size = New System.Drawing.Size(679, 24)
        LabelFormulaHtPrimMax.TabIndex = 279
        LabelFormulaHtPrimMax.Text = "formula"
        '
        'LabelGorivoKotla
        '
        LabelGorivoKotla.AutoSize = True
        LabelGorivoKotla.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelGorivoKotla.Location = New System.Drawing.Point(6, 17)
        LabelGorivoKotla.Name = "LabelGorivoKotla"
        LabelGorivoKotla.Size = New System.Drawing.Size(8, 9)
        LabelGorivoKotla.TabIndex = 281
        LabelGorivoKotla.Text = "-"
        '
        'LabelVrstaKotla
        '
        LabelVrstaKotla.AutoSize = True
        LabelVrstaKotla.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelVrstaKotla.Location = New System.Drawing.Point(6, 46)
        LabelVrstaKotla.Name = "LabelVrstaKotla"
        LabelVrstaKotla.Size = New System.Drawing.Size(8, 9)
        LabelVrstaKotla.TabIndex = 283
        LabelVrstaKotla.Text = "-"
        '
        'LabelCevnaMreza
        '
        LabelCevnaMreza.AutoSize = True
        LabelCevnaMreza.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCevnaMreza.Location = New System.Drawing.Point(6, 22)
        LabelCevnaMreza.Name = "LabelCevnaMreza"
        LabelCevnaMreza.Size = New System.Drawing.Size(8, 9)
        LabelCevnaMreza.TabIndex = 286
        LabelCevnaMreza.Text = "-"
        '
        'LabelNacinRegulacije
        '
        LabelNacinRegulacije.AutoSize = True
        LabelNacinRegulacije.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNacinRegulacije.Location = New System.Drawing.Point(6, 19)
        LabelNacinRegulacije.Name = "LabelNacinRegulacije"
        LabelNacinRegulacije.Size = New System.Drawing.Size(8, 9)
        LabelNacinRegulacije.TabIndex = 289
        LabelNacinRegulacije.Text = "-"
        '
        'LabelKoef
        '
        LabelKoef.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelKoef.Location = New System.Drawing.Point(237, 69)
        LabelKoef.Name = "LabelKoef"
        LabelKoef.Size = New System.Drawing.Size(92, 27)
        LabelKoef.TabIndex = 282
        LabelKoef.Text = "koef"
        '
        'ButtonSTV
        '
        ButtonSTV.Cursor = System.Windows.Forms.Cursors.Hand
        ButtonSTV.Dock = System.Windows.Forms.DockStyle.Bottom
        ButtonSTV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ButtonSTV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonSTV.Location = New System.Drawing.Point(5, 407)
        ButtonSTV.Name = "ButtonSTV"
        ButtonSTV.Size = New System.Drawing.Size(695, 34)
        ButtonSTV.TabIndex = 300
        ButtonSTV.Text = "Podaci za STV su u delu SISTEMI"
        ButtonSTV.UseVisualStyleBackColor = True
        '
        'ButtonPrimarnaEnergija
        '
        ButtonPrimarnaEnergija.Cursor = System.Windows.Forms.Cursors.Hand
        ButtonPrimarnaEnergija.Dock = System.Windows.Forms.DockStyle.Bottom
        ButtonPrimarnaEnergija.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ButtonPrimarnaEnergija.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonPrimarnaEnergija.Location = New System.Drawing.Point(5, 407)
        ButtonPrimarnaEnergija.Name = "ButtonPrimarnaEnergija"
        ButtonPrimarnaEnergija.Size = New System.Drawing.Size(695, 34)
        ButtonPrimarnaEnergija.TabIndex = 301
        ButtonPrimarnaEnergija.Text = "Podaci za primarnu energiju i CO2 su u delu SISTEMI"
        ButtonPrimarnaEnergija.UseVisualStyleBackColor = True
        '
        'TabPageTransmisioniGubici
        '
        TabPageTransmisioniGubici.AutoScroll = True
        TabPageTransmisioniGubici.BackColor = System.Drawing.Color.White
        TabPageTransmisioniGubici.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TabPageTransmisioniGubici.Controls.Add(TabControlTransmisoni)
        TabPageTransmisioniGubici.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPageTransmisioniGubici.ImageKey = "(none)"
        TabPageTransmisioniGubici.Location = New System.Drawing.Point(4, 34)
        TabPageTransmisioniGubici.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPageTransmisioniGubici.Name = "TabPageTransmisioniGubici"
        TabPageTransmisioniGubici.Padding = New System.Windows.Forms.Padding(4)
        TabPageTransmisioniGubici.Size = New System.Drawing.Size(705, 446)
        TabPageTransmisioniGubici.TabIndex = 0
        TabPageTransmisioniGubici.Text = "Transmisioni"
        TabPageTransmisioniGubici.UseVisualStyleBackColor = True
        '
        'TabControlTransmisoni
        '
        TabControlTransmisoni.Controls.Add(TabPageTransmisioniRezultat)
        TabControlTransmisoni.Controls.Add(TabPageTransmisioniPodesavanja)
        TabControlTransmisoni.Dock = System.Windows.Forms.DockStyle.Fill
        TabControlTransmisoni.Location = New System.Drawing.Point(4, 4)
        TabControlTransmisoni.Name = "TabControlTransmisoni"
        TabControlTransmisoni.SelectedIndex = 0
        TabControlTransmisoni.Size = New System.Drawing.Size(697, 438)
        TabControlTransmisoni.TabIndex = 285
        '
        'TabPageTransmisioniRezultat
        '
        TabPageTransmisioniRezultat.AutoScroll = True
        TabPageTransmisioniRezultat.Controls.Add(PropertyGridTransmisioni)
        TabPageTransmisioniRezultat.Controls.Add(ButtonAlbaniaGv)
        TabPageTransmisioniRezultat.Controls.Add(PictureBoxTransmisioni)
        TabPageTransmisioniRezultat.Controls.Add(LabelTransmisioniUpozorenje)
        TabPageTransmisioniRezultat.Controls.Add(LabelFormulaHtPrimMax)
        TabPageTransmisioniRezultat.Location = New System.Drawing.Point(4, 25)
        TabPageTransmisioniRezultat.Name = "TabPageTransmisioniRezultat"
        TabPageTransmisioniRezultat.Padding = New System.Windows.Forms.Padding(5)
        TabPageTransmisioniRezultat.Size = New System.Drawing.Size(689, 409)
        TabPageTransmisioniRezultat.TabIndex = 0
        TabPageTransmisioniRezultat.Text = "Result"
        TabPageTransmisioniRezultat.UseVisualStyleBackColor = True
        '
        'PropertyGridTransmisioni
        '
        PropertyGridTransmisioni.BackColor = System.Drawing.Color.White
        PropertyGridTransmisioni.CategoryForeColor = System.Drawing.Color.Black
        PropertyGridTransmisioni.CommandsDisabledLinkColor = System.Drawing.Color.White
        PropertyGridTransmisioni.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        PropertyGridTransmisioni.Dock = System.Windows.Forms.DockStyle.Fill
        PropertyGridTransmisioni.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PropertyGridTransmisioni.HelpBackColor = System.Drawing.SystemColors.ControlLight
        PropertyGridTransmisioni.HelpVisible = False
        PropertyGridTransmisioni.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PropertyGridTransmisioni.Location = New System.Drawing.Point(5, 5)
        PropertyGridTransmisioni.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        PropertyGridTransmisioni.Name = "PropertyGridTransmisioni"
        PropertyGridTransmisioni.PropertySort = System.Windows.Forms.PropertySort.Categorized
        PropertyGridTransmisioni.Size = New System.Drawing.Size(523, 315)
        PropertyGridTransmisioni.TabIndex = 285
        PropertyGridTransmisioni.ToolbarVisible = False
        PropertyGridTransmisioni.ViewBackColor = System.Drawing.Color.White
        PropertyGridTransmisioni.ViewForeColor = System.Drawing.Color.Black
        '
        'PictureBoxTransmisioni
        '
        PictureBoxTransmisioni.Dock = System.Windows.Forms.DockStyle.Right
        PictureBoxTransmisioni.Location = New System.Drawing.Point(528, 5)
        PictureBoxTransmisioni.Name = "PictureBoxTransmisioni"
        PictureBoxTransmisioni.Padding = New System.Windows.Forms.Padding(5)
        PictureBoxTransmisioni.Size = New System.Drawing.Size(156, 351)
        PictureBoxTransmisioni.TabIndex = 286
        PictureBoxTransmisioni.TabStop = False
        '
        'LabelTransmisioniUpozorenje
        '
        LabelTransmisioniUpozorenje.BackColor = System.Drawing.Color.White
        LabelTransmisioniUpozorenje.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelTransmisioniUpozorenje.Cursor = System.Windows.Forms.Cursors.Hand
        LabelTransmisioniUpozorenje.Dock = System.Windows.Forms.DockStyle.Bottom
        LabelTransmisioniUpozorenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTransmisioniUpozorenje.ForeColor = System.Drawing.Color.Red
        LabelTransmisioniUpozorenje.Location = New System.Drawing.Point(5, 356)
        LabelTransmisioniUpozorenje.Name = "LabelTransmisioniUpozorenje"
        LabelTransmisioniUpozorenje.Size = New System.Drawing.Size(679, 24)
        LabelTransmisioniUpozorenje.TabIndex = 284
        LabelTransmisioniUpozorenje.Text = "Ht > Ht'max"
        LabelTransmisioniUpozorenje.Visible = False
        '
        'TabPageTransmisioniPodesavanja
        '
        TabPageTransmisioniPodesavanja.Controls.Add(LabPovecanjeNaImeLinijskihGubitaka)
        TabPageTransmisioniPodesavanja.Controls.Add(ButtonTransmisioniText)
        TabPageTransmisioniPodesavanja.Controls.Add(ButtonUdeoProzora)
        TabPageTransmisioniPodesavanja.Controls.Add(ComboBoxLin)
        TabPageTransmisioniPodesavanja.Controls.Add(ComboBoxHtb)
        TabPageTransmisioniPodesavanja.Controls.Add(LabelKomentar)
        TabPageTransmisioniPodesavanja.Controls.Add(ComboBoxPotrosnja)
        TabPageTransmisioniPodesavanja.Controls.Add(LabKoeficijenatTransmsionogGubitkaTermickihMostova)
        TabPageTransmisioniPodesavanja.Controls.Add(ComboBoxKorekcijaLinijskihGubitaka)
        TabPageTransmisioniPodesavanja.Controls.Add(ComboBoxKorekcijaLinijskihGubitakaMK)
        TabPageTransmisioniPodesavanja.Location = New System.Drawing.Point(4, 25)
        TabPageTransmisioniPodesavanja.Name = "TabPageTransmisioniPodesavanja"
        TabPageTransmisioniPodesavanja.Padding = New System.Windows.Forms.Padding(3)
        TabPageTransmisioniPodesavanja.Size = New System.Drawing.Size(689, 409)
        TabPageTransmisioniPodesavanja.TabIndex = 1
        TabPageTransmisioniPodesavanja.Text = "Setup"
        TabPageTransmisioniPodesavanja.UseVisualStyleBackColor = True
        '
        'LabPovecanjeNaImeLinijskihGubitaka
        '
        LabPovecanjeNaImeLinijskihGubitaka.BackColor = System.Drawing.Color.Transparent
        LabPovecanjeNaImeLinijskihGubitaka.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabPovecanjeNaImeLinijskihGubitaka.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabPovecanjeNaImeLinijskihGubitaka.ForeColor = System.Drawing.Color.Black
        LabPovecanjeNaImeLinijskihGubitaka.Location = New System.Drawing.Point(6, 14)
        LabPovecanjeNaImeLinijskihGubitaka.Name = "LabPovecanjeNaImeLinijskihGubitaka"
        LabPovecanjeNaImeLinijskihGubitaka.Size = New System.Drawing.Size(366, 24)
        LabPovecanjeNaImeLinijskihGubitaka.TabIndex = 173
        LabPovecanjeNaImeLinijskihGubitaka.Text = "Povećanje na ime linijskih gubitaka"
        '
        'ButtonTransmisioniText
        '
        ButtonTransmisioniText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ButtonTransmisioniText.Cursor = System.Windows.Forms.Cursors.Hand
        ButtonTransmisioniText.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ButtonTransmisioniText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonTransmisioniText.Location = New System.Drawing.Point(545, 6)
        ButtonTransmisioniText.Name = "ButtonTransmisioniText"
        ButtonTransmisioniText.Size = New System.Drawing.Size(138, 26)
        ButtonTransmisioniText.TabIndex = 283
        ButtonTransmisioniText.Text = "Text"
        ButtonTransmisioniText.UseVisualStyleBackColor = True
        '
        'ButtonUdeoProzora
        '
        ButtonUdeoProzora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ButtonUdeoProzora.BackColor = System.Drawing.Color.White
        ButtonUdeoProzora.Cursor = System.Windows.Forms.Cursors.Hand
        ButtonUdeoProzora.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        ButtonUdeoProzora.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ButtonUdeoProzora.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonUdeoProzora.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ButtonUdeoProzora.Location = New System.Drawing.Point(465, 7)
        ButtonUdeoProzora.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ButtonUdeoProzora.Name = "ButtonUdeoProzora"
        ButtonUdeoProzora.Size = New System.Drawing.Size(54, 26)
        ButtonUdeoProzora.TabIndex = 187
        ButtonUdeoProzora.Text = "udeo prozora"
        ButtonUdeoProzora.UseVisualStyleBackColor = False
        ButtonUdeoProzora.Visible = False
        '
        'LabelKomentar
        '
        LabelKomentar.BackColor = System.Drawing.Color.White
        LabelKomentar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelKomentar.Cursor = System.Windows.Forms.Cursors.Hand
        LabelKomentar.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelKomentar.ForeColor = System.Drawing.Color.Red
        LabelKomentar.Location = New System.Drawing.Point(509, 42)
        LabelKomentar.Name = "LabelKomentar"
        LabelKomentar.Size = New System.Drawing.Size(179, 24)
        LabelKomentar.TabIndex = 281
        LabelKomentar.Text = "Не е во сагласност са Правилник"
        '
        'ComboBoxPotrosnja
        '
        ComboBoxPotrosnja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBoxPotrosnja.FormattingEnabled = True
        ComboBoxPotrosnja.Items.AddRange(New Object() {"dnevno prosecno", "mesecno prosecno", "za grej.sezonu"})
        ComboBoxPotrosnja.Location = New System.Drawing.Point(466, 129)
        ComboBoxPotrosnja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ComboBoxPotrosnja.Name = "ComboBoxPotrosnja"
        ComboBoxPotrosnja.Size = New System.Drawing.Size(128, 24)
        ComboBoxPotrosnja.TabIndex = 90
        ComboBoxPotrosnja.Text = "za grejnu sezonu"
        ComboBoxPotrosnja.Visible = False
        '
        'LabKoeficijenatTransmsionogGubitkaTermickihMostova
        '
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.BackColor = System.Drawing.Color.Transparent
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.ForeColor = System.Drawing.Color.Black
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.Location = New System.Drawing.Point(6, 129)
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.Name = "LabKoeficijenatTransmsionogGubitkaTermickihMostova"
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.Size = New System.Drawing.Size(454, 24)
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.TabIndex = 266
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.Text = "Koeficijenat transmisionog gubitka TERMIČKIH MOSTOVA za"
        LabKoeficijenatTransmsionogGubitkaTermickihMostova.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageVentilacioniGubici
        '
        TabPageVentilacioniGubici.AutoScroll = True
        TabPageVentilacioniGubici.BackColor = System.Drawing.Color.White
        TabPageVentilacioniGubici.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TabPageVentilacioniGubici.Controls.Add(TabControlVentilacioni)
        TabPageVentilacioniGubici.Location = New System.Drawing.Point(4, 34)
        TabPageVentilacioniGubici.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPageVentilacioniGubici.Name = "TabPageVentilacioniGubici"
        TabPageVentilacioniGubici.Padding = New System.Windows.Forms.Padding(4)
        TabPageVentilacioniGubici.Size = New System.Drawing.Size(705, 446)
        TabPageVentilacioniGubici.TabIndex = 2
        TabPageVentilacioniGubici.Text = "Ventilacioni"
        TabPageVentilacioniGubici.UseVisualStyleBackColor = True
        '
        'TabControlVentilacioni
        '
        TabControlVentilacioni.Controls.Add(TabPageVentilacioniPodesavanja)
        TabControlVentilacioni.Controls.Add(TabPageVentilacioniSingleZone)
        TabControlVentilacioni.Controls.Add(TabPageVentilacioniMultyZone)
        TabControlVentilacioni.Dock = System.Windows.Forms.DockStyle.Fill
        TabControlVentilacioni.Location = New System.Drawing.Point(4, 4)
        TabControlVentilacioni.Name = "TabControlVentilacioni"
        TabControlVentilacioni.SelectedIndex = 0
        TabControlVentilacioni.Size = New System.Drawing.Size(697, 438)
        TabControlVentilacioni.TabIndex = 292
        '
        'TabPageVentilacioniPodesavanja
        '
        TabPageVentilacioniPodesavanja.Controls.Add(ComboBoxHvFormula)
        TabPageVentilacioniPodesavanja.Controls.Add(LabelNacinProracunaZapremina)
        TabPageVentilacioniPodesavanja.Controls.Add(ComboBoxNacinProracunaZapremina)
        TabPageVentilacioniPodesavanja.Controls.Add(LabelHvFormula)
        TabPageVentilacioniPodesavanja.Location = New System.Drawing.Point(4, 25)
        TabPageVentilacioniPodesavanja.Name = "TabPageVentilacioniPodesavanja"
        TabPageVentilacioniPodesavanja.Padding = New System.Windows.Forms.Padding(3)
        TabPageVentilacioniPodesavanja.Size = New System.Drawing.Size(689, 409)
        TabPageVentilacioniPodesavanja.TabIndex = 0
        TabPageVentilacioniPodesavanja.Text = "Setup"
        TabPageVentilacioniPodesavanja.UseVisualStyleBackColor = True
        '
        'LabelNacinProracunaZapremina
        '
        LabelNacinProracunaZapremina.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelNacinProracunaZapremina.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNacinProracunaZapremina.ForeColor = System.Drawing.Color.Black
        LabelNacinProracunaZapremina.Location = New System.Drawing.Point(15, 20)
        LabelNacinProracunaZapremina.Name = "LabelNacinProracunaZapremina"
        LabelNacinProracunaZapremina.Size = New System.Drawing.Size(122, 25)
        LabelNacinProracunaZapremina.TabIndex = 288
        LabelNacinProracunaZapremina.Text = "Način proračuna"
        LabelNacinProracunaZapremina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHvFormula
        '
        LabelHvFormula.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelHvFormula.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelHvFormula.ForeColor = System.Drawing.Color.Black
        LabelHvFormula.Location = New System.Drawing.Point(15, 53)
        LabelHvFormula.Name = "LabelHvFormula"
        LabelHvFormula.Size = New System.Drawing.Size(122, 25)
        LabelHvFormula.TabIndex = 280
        LabelHvFormula.Text = "Hv formula"
        LabelHvFormula.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPageVentilacioniSingleZone
        '
        TabPageVentilacioniSingleZone.Controls.Add(PropertyGridVentilacioniGubiciSingleZone)
        TabPageVentilacioniSingleZone.Controls.Add(RTBventilacioniGubiciSingleZone)
        TabPageVentilacioniSingleZone.Controls.Add(GroupBoxJedinstvenaZona)
        TabPageVentilacioniSingleZone.Location = New System.Drawing.Point(4, 22)
        TabPageVentilacioniSingleZone.Name = "TabPageVentilacioniSingleZone"
        TabPageVentilacioniSingleZone.Padding = New System.Windows.Forms.Padding(3)
        TabPageVentilacioniSingleZone.Size = New System.Drawing.Size(689, 412)
        TabPageVentilacioniSingleZone.TabIndex = 1
        TabPageVentilacioniSingleZone.Text = "Single zone"
        TabPageVentilacioniSingleZone.UseVisualStyleBackColor = True
        '
        'PropertyGridVentilacioniGubiciSingleZone
        '
        PropertyGridVentilacioniGubiciSingleZone.BackColor = System.Drawing.Color.White
        PropertyGridVentilacioniGubiciSingleZone.CategoryForeColor = System.Drawing.Color.Black
        PropertyGridVentilacioniGubiciSingleZone.CommandsDisabledLinkColor = System.Drawing.Color.White
        PropertyGridVentilacioniGubiciSingleZone.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        PropertyGridVentilacioniGubiciSingleZone.Dock = System.Windows.Forms.DockStyle.Fill
        PropertyGridVentilacioniGubiciSingleZone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PropertyGridVentilacioniGubiciSingleZone.HelpBackColor = System.Drawing.SystemColors.ControlLight
        PropertyGridVentilacioniGubiciSingleZone.HelpVisible = False
        PropertyGridVentilacioniGubiciSingleZone.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PropertyGridVentilacioniGubiciSingleZone.Location = New System.Drawing.Point(3, 50)
        PropertyGridVentilacioniGubiciSingleZone.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        PropertyGridVentilacioniGubiciSingleZone.Name = "PropertyGridVentilacioniGubiciSingleZone"
        PropertyGridVentilacioniGubiciSingleZone.PropertySort = System.Windows.Forms.PropertySort.Categorized
        PropertyGridVentilacioniGubiciSingleZone.Size = New System.Drawing.Size(448, 359)
        PropertyGridVentilacioniGubiciSingleZone.TabIndex = 294
        PropertyGridVentilacioniGubiciSingleZone.ToolbarVisible = False
        PropertyGridVentilacioniGubiciSingleZone.ViewBackColor = System.Drawing.Color.White
        PropertyGridVentilacioniGubiciSingleZone.ViewForeColor = System.Drawing.Color.Black
        '
        'RTBventilacioniGubiciSingleZone
        '
        RTBventilacioniGubiciSingleZone.Dock = System.Windows.Forms.DockStyle.Right
        RTBventilacioniGubiciSingleZone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RTBventilacioniGubiciSingleZone.Location = New System.Drawing.Point(451, 50)
        RTBventilacioniGubiciSingleZone.Name = "RTBventilacioniGubiciSingleZone"
        RTBventilacioniGubiciSingleZone.ReadOnly = True
        RTBventilacioniGubiciSingleZone.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        RTBventilacioniGubiciSingleZone.ShowSelectionMargin = True
        RTBventilacioniGubiciSingleZone.Size = New System.Drawing.Size(235, 359)
        RTBventilacioniGubiciSingleZone.TabIndex = 295
        RTBventilacioniGubiciSingleZone.Text = ""
        RTBventilacioniGubiciSingleZone.WordWrap = False
        '
        'GroupBoxJedinstvenaZona
        '
        GroupBoxJedinstvenaZona.Controls.Add(LabZaptivenostProzora)
        GroupBoxJedinstvenaZona.Controls.Add(ComboBoxZaptivenostProzora)
        GroupBoxJedinstvenaZona.Controls.Add(LabelKorisnaPovrsinaZgradeAn)
        GroupBoxJedinstvenaZona.Dock = System.Windows.Forms.DockStyle.Top
        GroupBoxJedinstvenaZona.Location = New System.Drawing.Point(3, 3)
        GroupBoxJedinstvenaZona.Name = "GroupBoxJedinstvenaZona"
        GroupBoxJedinstvenaZona.Size = New System.Drawing.Size(683, 47)
        GroupBoxJedinstvenaZona.TabIndex = 289
        GroupBoxJedinstvenaZona.TabStop = False
        '
        'LabZaptivenostProzora
        '
        LabZaptivenostProzora.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabZaptivenostProzora.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabZaptivenostProzora.ForeColor = System.Drawing.Color.Black
        LabZaptivenostProzora.Location = New System.Drawing.Point(20, 10)
        LabZaptivenostProzora.Name = "LabZaptivenostProzora"
        LabZaptivenostProzora.Size = New System.Drawing.Size(215, 25)
        LabZaptivenostProzora.TabIndex = 206
        LabZaptivenostProzora.Text = "Zaptivenost prozora"
        LabZaptivenostProzora.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPageVentilacioniMultyZone
        '
        TabPageVentilacioniMultyZone.Controls.Add(DataGridViewVentilacioniGubici)
        TabPageVentilacioniMultyZone.Controls.Add(GroupBoxViseZona)
        TabPageVentilacioniMultyZone.Controls.Add(TextBoxVentCode)
        TabPageVentilacioniMultyZone.Location = New System.Drawing.Point(4, 22)
        TabPageVentilacioniMultyZone.Name = "TabPageVentilacioniMultyZone"
        TabPageVentilacioniMultyZone.Size = New System.Drawing.Size(689, 412)
        TabPageVentilacioniMultyZone.TabIndex = 2
        TabPageVentilacioniMultyZone.Text = "Multy zone"
        TabPageVentilacioniMultyZone.UseVisualStyleBackColor = True
        '
        'DataGridViewVentilacioniGubici
        '
        DataGridViewVentilacioniGubici.AllowUserToAddRows = False
        DataGridViewVentilacioniGubici.AllowUserToDeleteRows = False
        DataGridViewVentilacioniGubici.AllowUserToResizeRows = False
        DataGridViewVentilacioniGubici.BackgroundColor = System.Drawing.Color.White
        DataGridViewVentilacioniGubici.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewVentilacioniGubici.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewVentilacioniGubici.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNumZone, Me.ColZona, Me.ColPovrsina, Me.ColZapremina, Me.ColBrojIzmena, Me.ColHv, Me.ColTi, Me.ColDeltaT, Me.ColQv, Me.ColTriTacke, Me.ColImageFile})
        DataGridViewVentilacioniGubici.Dock = System.Windows.Forms.DockStyle.Fill
        DataGridViewVentilacioniGubici.EnableHeadersVisualStyles = False
        DataGridViewVentilacioniGubici.Location = New System.Drawing.Point(0, 43)
        DataGridViewVentilacioniGubici.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DataGridViewVentilacioniGubici.Name = "DataGridViewVentilacioniGubici"
        DataGridViewVentilacioniGubici.RowHeadersWidth = 10
        DataGridViewVentilacioniGubici.Size = New System.Drawing.Size(689, 352)
        DataGridViewVentilacioniGubici.TabIndex = 281
        '
        'ColNumZone
        '
        Me.ColNumZone.HeaderText = "бр."
        Me.ColNumZone.Name = "ColNumZone"
        Me.ColNumZone.ReadOnly = True
        Me.ColNumZone.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNumZone.Width = 30
        '
        'ColZona
        '
        Me.ColZona.HeaderText = "Зона"
        Me.ColZona.Name = "ColZona"
        Me.ColZona.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColZona.Width = 60
        '
        'ColPovrsina
        '
        Me.ColPovrsina.HeaderText = "A [m2]"
        Me.ColPovrsina.Name = "ColPovrsina"
        Me.ColPovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColPovrsina.Width = 50
        '
        'ColZapremina
        '
        Me.ColZapremina.HeaderText = "V [m3]"
        Me.ColZapremina.Name = "ColZapremina"
        Me.ColZapremina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColZapremina.Width = 50
        '
        'ColBrojIzmena
        '
        Me.ColBrojIzmena.HeaderText = "Br.izmena"
        Me.ColBrojIzmena.Name = "ColBrojIzmena"
        Me.ColBrojIzmena.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColBrojIzmena.Width = 120
        '
        'ColHv
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkGray
        Me.ColHv.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColHv.HeaderText = "Hv"
        Me.ColHv.Name = "ColHv"
        Me.ColHv.ReadOnly = True
        Me.ColHv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColHv.Width = 70
        '
        'ColTi
        '
        Me.ColTi.HeaderText = "Ti"
        Me.ColTi.Name = "ColTi"
        Me.ColTi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTi.Width = 60
        '
        'ColDeltaT
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkGray
        Me.ColDeltaT.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColDeltaT.HeaderText = "ΔT"
        Me.ColDeltaT.Name = "ColDeltaT"
        Me.ColDeltaT.ReadOnly = True
        Me.ColDeltaT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColDeltaT.Width = 60
        '
        'ColQv
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.DarkGray
        Me.ColQv.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColQv.HeaderText = "Qv"
        Me.ColQv.Name = "ColQv"
        Me.ColQv.ReadOnly = True
        Me.ColQv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColQv.Width = 80
        '
        'ColTriTacke
        '
        Me.ColTriTacke.HeaderText = "?"
        Me.ColTriTacke.Name = "ColTriTacke"
        Me.ColTriTacke.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColTriTacke.Text = "..."
        Me.ColTriTacke.Width = 30
        '
        'ColImageFile
        '
        Me.ColImageFile.HeaderText = "Image"
        Me.ColImageFile.Name = "ColImageFile"
        Me.ColImageFile.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColImageFile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColImageFile.Width = 70
        '
        'GroupBoxViseZona
        '
        GroupBoxViseZona.Controls.Add(LabelSumaA)
        GroupBoxViseZona.Controls.Add(LabelSumaV)
        GroupBoxViseZona.Controls.Add(LabelSumaQv)
        GroupBoxViseZona.Controls.Add(LabelSumaHv)
        GroupBoxViseZona.Controls.Add(ButtonVentCodeRead)
        GroupBoxViseZona.Dock = System.Windows.Forms.DockStyle.Top
        GroupBoxViseZona.Location = New System.Drawing.Point(0, 0)
        GroupBoxViseZona.Name = "GroupBoxViseZona"
        GroupBoxViseZona.Size = New System.Drawing.Size(689, 43)
        GroupBoxViseZona.TabIndex = 290
        GroupBoxViseZona.TabStop = False
        '
        'TextBoxVentCode
        '
        TextBoxVentCode.Dock = System.Windows.Forms.DockStyle.Bottom
        TextBoxVentCode.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBoxVentCode.Location = New System.Drawing.Point(0, 395)
        TextBoxVentCode.Name = "TextBoxVentCode"
        TextBoxVentCode.Size = New System.Drawing.Size(689, 17)
        TextBoxVentCode.TabIndex = 283
        '
        'TabPageDobiciOdLjudiIopreme
        '
        TabPageDobiciOdLjudiIopreme.AutoScroll = True
        TabPageDobiciOdLjudiIopreme.BackColor = System.Drawing.Color.White
        TabPageDobiciOdLjudiIopreme.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TabPageDobiciOdLjudiIopreme.Controls.Add(DataGridViewInterniDobici)
        TabPageDobiciOdLjudiIopreme.Controls.Add(PanelInterni1)
        TabPageDobiciOdLjudiIopreme.Location = New System.Drawing.Point(4, 34)
        TabPageDobiciOdLjudiIopreme.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPageDobiciOdLjudiIopreme.Name = "TabPageDobiciOdLjudiIopreme"
        TabPageDobiciOdLjudiIopreme.Padding = New System.Windows.Forms.Padding(4)
        TabPageDobiciOdLjudiIopreme.Size = New System.Drawing.Size(705, 446)
        TabPageDobiciOdLjudiIopreme.TabIndex = 5
        TabPageDobiciOdLjudiIopreme.Text = "Interni dobici"
        TabPageDobiciOdLjudiIopreme.UseVisualStyleBackColor = True
        '
        'DataGridViewInterniDobici
        '
        DataGridViewInterniDobici.AllowUserToAddRows = False
        DataGridViewInterniDobici.AllowUserToDeleteRows = False
        DataGridViewInterniDobici.AllowUserToResizeRows = False
        DataGridViewInterniDobici.BackgroundColor = System.Drawing.Color.White
        DataGridViewInterniDobici.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewInterniDobici.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewInterniDobici.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNaziv, Me.ColumnVrednost, Me.ColumnInput, Me.ColumnUseInput, Me.ColumnJedinica})
        DataGridViewInterniDobici.Dock = System.Windows.Forms.DockStyle.Fill
        DataGridViewInterniDobici.EnableHeadersVisualStyles = False
        DataGridViewInterniDobici.Location = New System.Drawing.Point(4, 4)
        DataGridViewInterniDobici.Margin = New System.Windows.Forms.Padding(4)
        DataGridViewInterniDobici.Name = "DataGridViewInterniDobici"
        DataGridViewInterniDobici.RowHeadersWidth = 11
        DataGridViewInterniDobici.Size = New System.Drawing.Size(697, 321)
        DataGridViewInterniDobici.TabIndex = 181
        '
        'ColumnNaziv
        '
        Me.ColumnNaziv.HeaderText = "Naziv"
        Me.ColumnNaziv.Name = "ColumnNaziv"
        Me.ColumnNaziv.ReadOnly = True
        Me.ColumnNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNaziv.Width = 290
        '
        'ColumnVrednost
        '
        Me.ColumnVrednost.HeaderText = "Tab. vrednost"
        Me.ColumnVrednost.Name = "ColumnVrednost"
        Me.ColumnVrednost.ReadOnly = True
        Me.ColumnVrednost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnInput
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.SkyBlue
        Me.ColumnInput.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnInput.HeaderText = "Input"
        Me.ColumnInput.Name = "ColumnInput"
        Me.ColumnInput.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInput.Width = 60
        '
        'ColumnUseInput
        '
        Me.ColumnUseInput.HeaderText = "Use input"
        Me.ColumnUseInput.Name = "ColumnUseInput"
        Me.ColumnUseInput.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnUseInput.Width = 80
        '
        'ColumnJedinica
        '
        Me.ColumnJedinica.HeaderText = "Jedinica"
        Me.ColumnJedinica.Name = "ColumnJedinica"
        Me.ColumnJedinica.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnJedinica.Width = 70
        '
        'PanelInterni1
        '
        PanelInterni1.Controls.Add(LabelOdavanjeToploteLjudiZaZadatuPovrsinu)
        PanelInterni1.Controls.Add(LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu)
        PanelInterni1.Controls.Add(LabelInterniDobiciEnEV)
        PanelInterni1.Dock = System.Windows.Forms.DockStyle.Bottom
        PanelInterni1.Location = New System.Drawing.Point(4, 325)
        PanelInterni1.Name = "PanelInterni1"
        PanelInterni1.Size = New System.Drawing.Size(697, 117)
        PanelInterni1.TabIndex = 277
        '
        'LabelOdavanjeToploteLjudiZaZadatuPovrsinu
        '
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.BackColor = System.Drawing.Color.Transparent
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Dock = System.Windows.Forms.DockStyle.Bottom
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.ForeColor = System.Drawing.Color.Black
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Location = New System.Drawing.Point(0, 4)
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Name = "LabelOdavanjeToploteLjudiZaZadatuPovrsinu"
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Size = New System.Drawing.Size(697, 35)
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.TabIndex = 178
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.Text = "Odavanje toplote ljudi za zadatu povrsinu"
        LabelOdavanjeToploteLjudiZaZadatuPovrsinu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu
        '
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.BackColor = System.Drawing.Color.Transparent
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Dock = System.Windows.Forms.DockStyle.Bottom
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.ForeColor = System.Drawing.Color.Black
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Location = New System.Drawing.Point(0, 39)
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Name = "LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu"
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Size = New System.Drawing.Size(697, 40)
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.TabIndex = 179
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.Text = "Odavanje toplote eletricnih uredjaja za zadatu povrsinu"
        LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageEnergetskiRazred
        '
        TabPageEnergetskiRazred.AutoScroll = True
        TabPageEnergetskiRazred.BackColor = System.Drawing.Color.White
        TabPageEnergetskiRazred.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TabPageEnergetskiRazred.Controls.Add(PanelEnergetskiRazred)
        TabPageEnergetskiRazred.Controls.Add(DataGridViewEnergetskiRazred)
        TabPageEnergetskiRazred.Controls.Add(PanelEnRazred1)
        TabPageEnergetskiRazred.ImageKey = "EvdaRen_logo2.ico"
        TabPageEnergetskiRazred.Location = New System.Drawing.Point(4, 34)
        TabPageEnergetskiRazred.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPageEnergetskiRazred.Name = "TabPageEnergetskiRazred"
        TabPageEnergetskiRazred.Size = New System.Drawing.Size(705, 446)
        TabPageEnergetskiRazred.TabIndex = 4
        TabPageEnergetskiRazred.Text = "En. razred"
        TabPageEnergetskiRazred.UseVisualStyleBackColor = True
        '
        'PanelEnergetskiRazred
        '
        PanelEnergetskiRazred.BackColor = System.Drawing.Color.Transparent
        PanelEnergetskiRazred.Controls.Add(LabelZaUsvajanjeRazreda)
        PanelEnergetskiRazred.Controls.Add(ComboBoxTretmanZaEnergetskiRazred)
        PanelEnergetskiRazred.Controls.Add(RichTextBoxEnRazred)
        PanelEnergetskiRazred.Controls.Add(ButtonZnak)
        PanelEnergetskiRazred.Controls.Add(TableLayoutPanel1)
        PanelEnergetskiRazred.Controls.Add(LabelQtQv)
        PanelEnergetskiRazred.Controls.Add(ButtonEnPasos)
        PanelEnergetskiRazred.Controls.Add(CheckBoxUseDobiciOdElektricnihUredjaja)
        PanelEnergetskiRazred.Controls.Add(CheckBoxUseDobiciOdLjudi)
        PanelEnergetskiRazred.Controls.Add(CheckBoxUseSolarniDobici)
        PanelEnergetskiRazred.Controls.Add(LabelEnergijaTransmisije)
        PanelEnergetskiRazred.Controls.Add(LabelEnergijaVentilacije)
        PanelEnergetskiRazred.Controls.Add(ComboBoxMakUsePublicBuildingsQxMatrix)
        PanelEnergetskiRazred.Dock = System.Windows.Forms.DockStyle.Fill
        PanelEnergetskiRazred.Location = New System.Drawing.Point(333, 29)
        PanelEnergetskiRazred.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        PanelEnergetskiRazred.Name = "PanelEnergetskiRazred"
        PanelEnergetskiRazred.Padding = New System.Windows.Forms.Padding(5)
        PanelEnergetskiRazred.Size = New System.Drawing.Size(372, 417)
        PanelEnergetskiRazred.TabIndex = 24
        '
        'LabelZaUsvajanjeRazreda
        '
        LabelZaUsvajanjeRazreda.Dock = System.Windows.Forms.DockStyle.Bottom
        LabelZaUsvajanjeRazreda.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelZaUsvajanjeRazreda.ForeColor = System.Drawing.Color.Black
        LabelZaUsvajanjeRazreda.Location = New System.Drawing.Point(5, 187)
        LabelZaUsvajanjeRazreda.Name = "LabelZaUsvajanjeRazreda"
        LabelZaUsvajanjeRazreda.Size = New System.Drawing.Size(362, 44)
        LabelZaUsvajanjeRazreda.TabIndex = 37
        LabelZaUsvajanjeRazreda.Text = "Za usvajanje energetskog razreda koristi se specifična godišnja energija potrebna" & _
            " za grejanje za sisteme koji rade"
        '
        'RichTextBoxEnRazred
        '
        RichTextBoxEnRazred.Dock = System.Windows.Forms.DockStyle.Bottom
        RichTextBoxEnRazred.Location = New System.Drawing.Point(5, 255)
        RichTextBoxEnRazred.Name = "RichTextBoxEnRazred"
        RichTextBoxEnRazred.Size = New System.Drawing.Size(362, 53)
        RichTextBoxEnRazred.TabIndex = 40
        RichTextBoxEnRazred.Text = ""
        RichTextBoxEnRazred.Visible = False
        '
        'TableLayoutPanel1
        '
        TableLayoutPanel1.ColumnCount = 2
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.29578!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.70422!))
        TableLayoutPanel1.Controls.Add(LabelEnergijaUkupna, 0, 0)
        TableLayoutPanel1.Controls.Add(LabelQhInterm, 1, 0)
        TableLayoutPanel1.Controls.Add(LabelEnergijaUkupnaPoM2, 0, 1)
        TableLayoutPanel1.Controls.Add(LabelQhIntermSpec, 1, 1)
        TableLayoutPanel1.Controls.Add(LabelEnergetskiRazred, 0, 2)
        TableLayoutPanel1.Controls.Add(LabelEnergetskiRazredInterm, 1, 2)
        TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        TableLayoutPanel1.Location = New System.Drawing.Point(5, 318)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
    End Sub
End Class
