Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TextBoxSistemSTV
        '
        Me.TextBoxSistemSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSistemSTV.Location = New System.Drawing.Point(129, 398)
        Me.TextBoxSistemSTV.Name = "TextBoxSistemSTV"
        Me.TextBoxSistemSTV.ReadOnly = True
        Me.TextBoxSistemSTV.Size = New System.Drawing.Size(361, 22)
        Me.TextBoxSistemSTV.TabIndex = 38
        Me.TextBoxSistemSTV.Text = "Sistem za pripremu STV (lokalni, centralni, daljinski)"
        '
        'TextBoxValSistemSTV
        '
        Me.TextBoxValSistemSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValSistemSTV.Location = New System.Drawing.Point(647, 397)
        Me.TextBoxValSistemSTV.Name = "TextBoxValSistemSTV"
        Me.TextBoxValSistemSTV.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValSistemSTV.TabIndex = 37
        Me.TextBoxValSistemSTV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxToplotniIzvor
        '
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.ButtonHideGroupToplotniIzvor)
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.CheckBoxToplotniIzvorFosilnaGoriva)
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.CheckBoxToplotniIzvorGeotermalnaEnergija)
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.CheckBoxToplotniIzvorElektricnaEnergija)
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.CheckBoxToplotniIzvorSolarnaEnergija)
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.CheckBoxToplotniIzvorEnergijaVetra)
        Me.GroupBoxToplotniIzvor.Controls.Add(Me.CheckBoxToplotniIzvorHidroEnergija)
        Me.GroupBoxToplotniIzvor.Location = New System.Drawing.Point(3, 25)
        Me.GroupBoxToplotniIzvor.Name = "GroupBoxToplotniIzvor"
        Me.GroupBoxToplotniIzvor.Size = New System.Drawing.Size(116, 212)
        Me.GroupBoxToplotniIzvor.TabIndex = 35
        Me.GroupBoxToplotniIzvor.TabStop = False
        Me.GroupBoxToplotniIzvor.Text = "Toplotni izvor"
        Me.GroupBoxToplotniIzvor.Visible = False
        '
        'ButtonHideGroupToplotniIzvor
        '
        Me.ButtonHideGroupToplotniIzvor.Location = New System.Drawing.Point(6, 182)
        Me.ButtonHideGroupToplotniIzvor.Name = "ButtonHideGroupToplotniIzvor"
        Me.ButtonHideGroupToplotniIzvor.Size = New System.Drawing.Size(91, 27)
        Me.ButtonHideGroupToplotniIzvor.TabIndex = 34
        Me.ButtonHideGroupToplotniIzvor.Text = "Hide"
        Me.ButtonHideGroupToplotniIzvor.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorFosilnaGoriva
        '
        Me.CheckBoxToplotniIzvorFosilnaGoriva.AutoSize = True
        Me.CheckBoxToplotniIzvorFosilnaGoriva.Location = New System.Drawing.Point(8, 22)
        Me.CheckBoxToplotniIzvorFosilnaGoriva.Name = "CheckBoxToplotniIzvorFosilnaGoriva"
        Me.CheckBoxToplotniIzvorFosilnaGoriva.Size = New System.Drawing.Size(94, 20)
        Me.CheckBoxToplotniIzvorFosilnaGoriva.TabIndex = 28
        Me.CheckBoxToplotniIzvorFosilnaGoriva.Text = "Fosilna goriva"
        Me.CheckBoxToplotniIzvorFosilnaGoriva.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorGeotermalnaEnergija
        '
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.Location = New System.Drawing.Point(8, 102)
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.Name = "CheckBoxToplotniIzvorGeotermalnaEnergija"
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.Size = New System.Drawing.Size(105, 20)
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.TabIndex = 29
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.Text = "Geotermalna en."
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorElektricnaEnergija
        '
        Me.CheckBoxToplotniIzvorElektricnaEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorElektricnaEnergija.Location = New System.Drawing.Point(8, 48)
        Me.CheckBoxToplotniIzvorElektricnaEnergija.Name = "CheckBoxToplotniIzvorElektricnaEnergija"
        Me.CheckBoxToplotniIzvorElektricnaEnergija.Size = New System.Drawing.Size(90, 20)
        Me.CheckBoxToplotniIzvorElektricnaEnergija.TabIndex = 33
        Me.CheckBoxToplotniIzvorElektricnaEnergija.Text = "Električna en."
        Me.CheckBoxToplotniIzvorElektricnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSolarnaEnergija
        '
        Me.CheckBoxToplotniIzvorSolarnaEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorSolarnaEnergija.Location = New System.Drawing.Point(8, 75)
        Me.CheckBoxToplotniIzvorSolarnaEnergija.Name = "CheckBoxToplotniIzvorSolarnaEnergija"
        Me.CheckBoxToplotniIzvorSolarnaEnergija.Size = New System.Drawing.Size(82, 20)
        Me.CheckBoxToplotniIzvorSolarnaEnergija.TabIndex = 30
        Me.CheckBoxToplotniIzvorSolarnaEnergija.Text = "Solarna en."
        Me.CheckBoxToplotniIzvorSolarnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorEnergijaVetra
        '
        Me.CheckBoxToplotniIzvorEnergijaVetra.AutoSize = True
        Me.CheckBoxToplotniIzvorEnergijaVetra.Location = New System.Drawing.Point(8, 155)
        Me.CheckBoxToplotniIzvorEnergijaVetra.Name = "CheckBoxToplotniIzvorEnergijaVetra"
        Me.CheckBoxToplotniIzvorEnergijaVetra.Size = New System.Drawing.Size(70, 20)
        Me.CheckBoxToplotniIzvorEnergijaVetra.TabIndex = 32
        Me.CheckBoxToplotniIzvorEnergijaVetra.Text = "En. vetra"
        Me.CheckBoxToplotniIzvorEnergijaVetra.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorHidroEnergija
        '
        Me.CheckBoxToplotniIzvorHidroEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorHidroEnergija.Location = New System.Drawing.Point(8, 128)
        Me.CheckBoxToplotniIzvorHidroEnergija.Name = "CheckBoxToplotniIzvorHidroEnergija"
        Me.CheckBoxToplotniIzvorHidroEnergija.Size = New System.Drawing.Size(71, 20)
        Me.CheckBoxToplotniIzvorHidroEnergija.TabIndex = 31
        Me.CheckBoxToplotniIzvorHidroEnergija.Text = "Hidro en."
        Me.CheckBoxToplotniIzvorHidroEnergija.UseVisualStyleBackColor = True
        '
        'ButtonToplotniIzvor
        '
        Me.ButtonToplotniIzvor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonToplotniIzvor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonToplotniIzvor.Location = New System.Drawing.Point(128, 370)
        Me.ButtonToplotniIzvor.Name = "ButtonToplotniIzvor"
        Me.ButtonToplotniIzvor.Size = New System.Drawing.Size(169, 27)
        Me.ButtonToplotniIzvor.TabIndex = 34
        Me.ButtonToplotniIzvor.Text = "Toplotni izvor"
        Me.ToolTip1.SetToolTip(Me.ButtonToplotniIzvor, "Kliknite za opcije")
        Me.ButtonToplotniIzvor.UseVisualStyleBackColor = True
        '
        'TextBoxValToplotniIzvorSistemZaGrejanje
        '
        Me.TextBoxValToplotniIzvorSistemZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValToplotniIzvorSistemZaGrejanje.Location = New System.Drawing.Point(303, 370)
        Me.TextBoxValToplotniIzvorSistemZaGrejanje.Name = "TextBoxValToplotniIzvorSistemZaGrejanje"
        Me.TextBoxValToplotniIzvorSistemZaGrejanje.Size = New System.Drawing.Size(478, 25)
        Me.TextBoxValToplotniIzvorSistemZaGrejanje.TabIndex = 27
        Me.TextBoxValToplotniIzvorSistemZaGrejanje.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBoxSistemZaGrejanje
        '
        Me.ComboBoxSistemZaGrejanje.BackColor = System.Drawing.Color.Aqua
        Me.ComboBoxSistemZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSistemZaGrejanje.FormattingEnabled = True
        Me.ComboBoxSistemZaGrejanje.Items.AddRange(New Object() {"-", "Lokalni", "Etažni", "Centralni", "Daljinski"})
        Me.ComboBoxSistemZaGrejanje.Location = New System.Drawing.Point(499, 346)
        Me.ComboBoxSistemZaGrejanje.Name = "ComboBoxSistemZaGrejanje"
        Me.ComboBoxSistemZaGrejanje.Size = New System.Drawing.Size(145, 24)
        Me.ComboBoxSistemZaGrejanje.TabIndex = 25
        Me.ComboBoxSistemZaGrejanje.Text = "..."
        '
        'TextBoxValSistemZaGrejanje
        '
        Me.TextBoxValSistemZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValSistemZaGrejanje.Location = New System.Drawing.Point(650, 343)
        Me.TextBoxValSistemZaGrejanje.Name = "TextBoxValSistemZaGrejanje"
        Me.TextBoxValSistemZaGrejanje.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValSistemZaGrejanje.TabIndex = 24
        Me.TextBoxValSistemZaGrejanje.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSistemZaGrejanje
        '
        Me.TextBoxSistemZaGrejanje.BackColor = System.Drawing.Color.White
        Me.TextBoxSistemZaGrejanje.Enabled = False
        Me.TextBoxSistemZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSistemZaGrejanje.Location = New System.Drawing.Point(129, 345)
        Me.TextBoxSistemZaGrejanje.Name = "TextBoxSistemZaGrejanje"
        Me.TextBoxSistemZaGrejanje.ReadOnly = True
        Me.TextBoxSistemZaGrejanje.Size = New System.Drawing.Size(364, 22)
        Me.TextBoxSistemZaGrejanje.TabIndex = 23
        Me.TextBoxSistemZaGrejanje.Text = "Sistem za grejanje (lokalni, etažni, centralni, daljinski)"
        '
        'TextBoxPodaciOtermotehnickimSistemima
        '
        Me.TextBoxPodaciOtermotehnickimSistemima.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPodaciOtermotehnickimSistemima.Enabled = False
        Me.TextBoxPodaciOtermotehnickimSistemima.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOtermotehnickimSistemima.Location = New System.Drawing.Point(130, 317)
        Me.TextBoxPodaciOtermotehnickimSistemima.Name = "TextBoxPodaciOtermotehnickimSistemima"
        Me.TextBoxPodaciOtermotehnickimSistemima.Size = New System.Drawing.Size(653, 25)
        Me.TextBoxPodaciOtermotehnickimSistemima.TabIndex = 22
        Me.TextBoxPodaciOtermotehnickimSistemima.Text = "Podaci o termotehničkim sistemima u zgradi"
        '
        'TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod
        '
        Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.Location = New System.Drawing.Point(648, 287)
        Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.Name = "TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod"
        Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod.TabIndex = 21
        '
        'TextBoxUnutrasnjaTemperaturaZaZimskiPeriod
        '
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.BackColor = System.Drawing.Color.White
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Enabled = False
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Location = New System.Drawing.Point(130, 287)
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Name = "TextBoxUnutrasnjaTemperaturaZaZimskiPeriod"
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.ReadOnly = True
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Size = New System.Drawing.Size(511, 22)
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.TabIndex = 20
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod.Text = "Unutrašnja projektna temperatura za zimski period   θH,i [ºС]"
        Me.ToolTip1.SetToolTip(Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod, "F1 za objašnjenje")
        '
        'TextBoxValSrednjaTemperaturaGrejnogPerioda
        '
        Me.TextBoxValSrednjaTemperaturaGrejnogPerioda.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValSrednjaTemperaturaGrejnogPerioda.Location = New System.Drawing.Point(648, 261)
        Me.TextBoxValSrednjaTemperaturaGrejnogPerioda.Name = "TextBoxValSrednjaTemperaturaGrejnogPerioda"
        Me.TextBoxValSrednjaTemperaturaGrejnogPerioda.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValSrednjaTemperaturaGrejnogPerioda.TabIndex = 19
        '
        'TextBoxSrednjaTemperaturaGrejnogPerioda
        '
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.BackColor = System.Drawing.Color.White
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.Enabled = False
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.Location = New System.Drawing.Point(130, 261)
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.Name = "TextBoxSrednjaTemperaturaGrejnogPerioda"
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.ReadOnly = True
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.Size = New System.Drawing.Size(511, 22)
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.TabIndex = 18
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda.Text = "Srednja temperatura grejnog perioda   θH,mn [ºС]"
        '
        'TextBoxValBrojDanaGrejneSezone
        '
        Me.TextBoxValBrojDanaGrejneSezone.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValBrojDanaGrejneSezone.Location = New System.Drawing.Point(648, 236)
        Me.TextBoxValBrojDanaGrejneSezone.Name = "TextBoxValBrojDanaGrejneSezone"
        Me.TextBoxValBrojDanaGrejneSezone.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValBrojDanaGrejneSezone.TabIndex = 17
        '
        'TextBoxBrojDanaGrejneSezone
        '
        Me.TextBoxBrojDanaGrejneSezone.BackColor = System.Drawing.Color.White
        Me.TextBoxBrojDanaGrejneSezone.Enabled = False
        Me.TextBoxBrojDanaGrejneSezone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBrojDanaGrejneSezone.Location = New System.Drawing.Point(130, 236)
        Me.TextBoxBrojDanaGrejneSezone.Name = "TextBoxBrojDanaGrejneSezone"
        Me.TextBoxBrojDanaGrejneSezone.ReadOnly = True
        Me.TextBoxBrojDanaGrejneSezone.Size = New System.Drawing.Size(511, 22)
        Me.TextBoxBrojDanaGrejneSezone.TabIndex = 16
        Me.TextBoxBrojDanaGrejneSezone.Text = "Broj dana grejne sezone    HD"
        '
        'TextBoxValBrojStepenDanaGrejanja
        '
        Me.TextBoxValBrojStepenDanaGrejanja.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValBrojStepenDanaGrejanja.Location = New System.Drawing.Point(648, 211)
        Me.TextBoxValBrojStepenDanaGrejanja.Name = "TextBoxValBrojStepenDanaGrejanja"
        Me.TextBoxValBrojStepenDanaGrejanja.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValBrojStepenDanaGrejanja.TabIndex = 15
        '
        'TextBoxBrojStepenDanaGrejanja
        '
        Me.TextBoxBrojStepenDanaGrejanja.BackColor = System.Drawing.Color.White
        Me.TextBoxBrojStepenDanaGrejanja.Enabled = False
        Me.TextBoxBrojStepenDanaGrejanja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBrojStepenDanaGrejanja.Location = New System.Drawing.Point(130, 211)
        Me.TextBoxBrojStepenDanaGrejanja.Name = "TextBoxBrojStepenDanaGrejanja"
        Me.TextBoxBrojStepenDanaGrejanja.ReadOnly = True
        Me.TextBoxBrojStepenDanaGrejanja.Size = New System.Drawing.Size(511, 22)
        Me.TextBoxBrojStepenDanaGrejanja.TabIndex = 14
        Me.TextBoxBrojStepenDanaGrejanja.Text = "Broj stepen dana grejanja    HDD"
        '
        'TextBoxValLokacija
        '
        Me.TextBoxValLokacija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValLokacija.Location = New System.Drawing.Point(557, 185)
        Me.TextBoxValLokacija.Name = "TextBoxValLokacija"
        Me.TextBoxValLokacija.Size = New System.Drawing.Size(223, 25)
        Me.TextBoxValLokacija.TabIndex = 13
        '
        'TextBoxLokacija
        '
        Me.TextBoxLokacija.BackColor = System.Drawing.Color.White
        Me.TextBoxLokacija.Enabled = False
        Me.TextBoxLokacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLokacija.Location = New System.Drawing.Point(130, 185)
        Me.TextBoxLokacija.Name = "TextBoxLokacija"
        Me.TextBoxLokacija.ReadOnly = True
        Me.TextBoxLokacija.Size = New System.Drawing.Size(421, 22)
        Me.TextBoxLokacija.TabIndex = 12
        Me.TextBoxLokacija.Text = "Lokacija"
        '
        'TextBoxKlimatskiPodaci
        '
        Me.TextBoxKlimatskiPodaci.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxKlimatskiPodaci.Enabled = False
        Me.TextBoxKlimatskiPodaci.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKlimatskiPodaci.Location = New System.Drawing.Point(130, 160)
        Me.TextBoxKlimatskiPodaci.Name = "TextBoxKlimatskiPodaci"
        Me.TextBoxKlimatskiPodaci.ReadOnly = True
        Me.TextBoxKlimatskiPodaci.Size = New System.Drawing.Size(650, 25)
        Me.TextBoxKlimatskiPodaci.TabIndex = 11
        Me.TextBoxKlimatskiPodaci.Text = "Klimatski podaci"
        '
        'TextBoxValQh
        '
        Me.TextBoxValQh.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValQh.Location = New System.Drawing.Point(648, 131)
        Me.TextBoxValQh.Name = "TextBoxValQh"
        Me.TextBoxValQh.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValQh.TabIndex = 10
        '
        'TextBoxQh
        '
        Me.TextBoxQh.BackColor = System.Drawing.Color.White
        Me.TextBoxQh.Enabled = False
        Me.TextBoxQh.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxQh.Location = New System.Drawing.Point(130, 131)
        Me.TextBoxQh.Name = "TextBoxQh"
        Me.TextBoxQh.ReadOnly = True
        Me.TextBoxQh.Size = New System.Drawing.Size(512, 22)
        Me.TextBoxQh.TabIndex = 9
        Me.TextBoxQh.Text = "Godišnja potrebna toplota za grejanje      QH,nd [kWh/(m²a)]"
        '
        'TextBoxValHprimT
        '
        Me.TextBoxValHprimT.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValHprimT.Location = New System.Drawing.Point(648, 105)
        Me.TextBoxValHprimT.Name = "TextBoxValHprimT"
        Me.TextBoxValHprimT.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValHprimT.TabIndex = 8
        '
        'TextBoxHPrimT
        '
        Me.TextBoxHPrimT.BackColor = System.Drawing.Color.White
        Me.TextBoxHPrimT.Enabled = False
        Me.TextBoxHPrimT.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHPrimT.Location = New System.Drawing.Point(130, 105)
        Me.TextBoxHPrimT.Name = "TextBoxHPrimT"
        Me.TextBoxHPrimT.ReadOnly = True
        Me.TextBoxHPrimT.Size = New System.Drawing.Size(512, 22)
        Me.TextBoxHPrimT.TabIndex = 7
        Me.TextBoxHPrimT.Text = "Srednji koeficijenat transmisionog gubitka   H't [W/m²K]"
        '
        'TextBoxValFaktorOblika
        '
        Me.TextBoxValFaktorOblika.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValFaktorOblika.Location = New System.Drawing.Point(648, 79)
        Me.TextBoxValFaktorOblika.Name = "TextBoxValFaktorOblika"
        Me.TextBoxValFaktorOblika.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValFaktorOblika.TabIndex = 6
        '
        'TextBoxFaktorOblika
        '
        Me.TextBoxFaktorOblika.BackColor = System.Drawing.Color.White
        Me.TextBoxFaktorOblika.Enabled = False
        Me.TextBoxFaktorOblika.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFaktorOblika.Location = New System.Drawing.Point(130, 79)
        Me.TextBoxFaktorOblika.Name = "TextBoxFaktorOblika"
        Me.TextBoxFaktorOblika.ReadOnly = True
        Me.TextBoxFaktorOblika.Size = New System.Drawing.Size(512, 22)
        Me.TextBoxFaktorOblika.TabIndex = 5
        Me.TextBoxFaktorOblika.Text = "Faktor oblika         fo [m⁻¹]"
        '
        'TextBoxValZapreminaGrejanogDelaZgrade
        '
        Me.TextBoxValZapreminaGrejanogDelaZgrade.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValZapreminaGrejanogDelaZgrade.Location = New System.Drawing.Point(648, 53)
        Me.TextBoxValZapreminaGrejanogDelaZgrade.Name = "TextBoxValZapreminaGrejanogDelaZgrade"
        Me.TextBoxValZapreminaGrejanogDelaZgrade.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValZapreminaGrejanogDelaZgrade.TabIndex = 4
        '
        'TextBoxZapreminaGrejanogDelaZgrade
        '
        Me.TextBoxZapreminaGrejanogDelaZgrade.BackColor = System.Drawing.Color.White
        Me.TextBoxZapreminaGrejanogDelaZgrade.Enabled = False
        Me.TextBoxZapreminaGrejanogDelaZgrade.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZapreminaGrejanogDelaZgrade.Location = New System.Drawing.Point(130, 53)
        Me.TextBoxZapreminaGrejanogDelaZgrade.Name = "TextBoxZapreminaGrejanogDelaZgrade"
        Me.TextBoxZapreminaGrejanogDelaZgrade.ReadOnly = True
        Me.TextBoxZapreminaGrejanogDelaZgrade.Size = New System.Drawing.Size(512, 22)
        Me.TextBoxZapreminaGrejanogDelaZgrade.TabIndex = 3
        Me.TextBoxZapreminaGrejanogDelaZgrade.Text = "Zapremina grejanog dela zgrade         Ve [m³]"
        '
        'TextBoxValPovrsinaZgrade
        '
        Me.TextBoxValPovrsinaZgrade.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValPovrsinaZgrade.Location = New System.Drawing.Point(648, 28)
        Me.TextBoxValPovrsinaZgrade.Name = "TextBoxValPovrsinaZgrade"
        Me.TextBoxValPovrsinaZgrade.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValPovrsinaZgrade.TabIndex = 2
        '
        'TextBoxPovrsinaZgrade
        '
        Me.TextBoxPovrsinaZgrade.BackColor = System.Drawing.Color.White
        Me.TextBoxPovrsinaZgrade.Enabled = False
        Me.TextBoxPovrsinaZgrade.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPovrsinaZgrade.Location = New System.Drawing.Point(130, 28)
        Me.TextBoxPovrsinaZgrade.Name = "TextBoxPovrsinaZgrade"
        Me.TextBoxPovrsinaZgrade.ReadOnly = True
        Me.TextBoxPovrsinaZgrade.Size = New System.Drawing.Size(512, 22)
        Me.TextBoxPovrsinaZgrade.TabIndex = 1
        Me.TextBoxPovrsinaZgrade.Text = "Neto površina zgrade unutar termičkog omotača     An [m²]"
        '
        'TextBoxPodaciOzgradi
        '
        Me.TextBoxPodaciOzgradi.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPodaciOzgradi.Enabled = False
        Me.TextBoxPodaciOzgradi.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOzgradi.Location = New System.Drawing.Point(130, 4)
        Me.TextBoxPodaciOzgradi.Name = "TextBoxPodaciOzgradi"
        Me.TextBoxPodaciOzgradi.ReadOnly = True
        Me.TextBoxPodaciOzgradi.Size = New System.Drawing.Size(650, 25)
        Me.TextBoxPodaciOzgradi.TabIndex = 0
        Me.TextBoxPodaciOzgradi.Text = "Podaci o zgradi"
        '
        'TabPage2b
        '
        Me.TabPage2b.BackColor = System.Drawing.Color.White
        Me.TabPage2b.Controls.Add(Me.CheckBoxPrintNum)
        Me.TabPage2b.Controls.Add(Me.CheckBoxPrintFx)
        Me.TabPage2b.Controls.Add(Me.CheckBoxPrintA)
        Me.TabPage2b.Controls.Add(Me.CheckBoxPrintPos)
        Me.TabPage2b.Controls.Add(Me.DataGridPozicije)
        Me.TabPage2b.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2b.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2b.Name = "TabPage2b"
        Me.TabPage2b.Size = New System.Drawing.Size(816, 614)
        Me.TabPage2b.TabIndex = 5
        Me.TabPage2b.Text = "str.2/2"
        '
        'CheckBoxPrintNum
        '
        Me.CheckBoxPrintNum.AutoSize = True
        Me.CheckBoxPrintNum.Checked = True
        Me.CheckBoxPrintNum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintNum.Location = New System.Drawing.Point(41, 21)
        Me.CheckBoxPrintNum.Name = "CheckBoxPrintNum"
        Me.CheckBoxPrintNum.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxPrintNum.TabIndex = 5
        Me.CheckBoxPrintNum.Text = "Print Num"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPrintNum, "Print numeraciju")
        Me.CheckBoxPrintNum.UseVisualStyleBackColor = True
        '
        'CheckBoxPrintFx
        '
        Me.CheckBoxPrintFx.AutoSize = True
        Me.CheckBoxPrintFx.Checked = True
        Me.CheckBoxPrintFx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintFx.Location = New System.Drawing.Point(492, 21)
        Me.CheckBoxPrintFx.Name = "CheckBoxPrintFx"
        Me.CheckBoxPrintFx.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxPrintFx.TabIndex = 4
        Me.CheckBoxPrintFx.Text = "Print Fx"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPrintFx, "Print faktor Fx")
        Me.CheckBoxPrintFx.UseVisualStyleBackColor = True
        '
        'CheckBoxPrintA
        '
        Me.CheckBoxPrintA.AutoSize = True
        Me.CheckBoxPrintA.Checked = True
        Me.CheckBoxPrintA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintA.Location = New System.Drawing.Point(425, 21)
        Me.CheckBoxPrintA.Name = "CheckBoxPrintA"
        Me.CheckBoxPrintA.Size = New System.Drawing.Size(58, 20)
        Me.CheckBoxPrintA.TabIndex = 3
        Me.CheckBoxPrintA.Text = "Print A"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPrintA, "Print povrsinu sklopa")
        Me.CheckBoxPrintA.UseVisualStyleBackColor = True
        '
        'CheckBoxPrintPos
        '
        Me.CheckBoxPrintPos.AutoSize = True
        Me.CheckBoxPrintPos.Checked = True
        Me.CheckBoxPrintPos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrintPos.Location = New System.Drawing.Point(330, 21)
        Me.CheckBoxPrintPos.Name = "CheckBoxPrintPos"
        Me.CheckBoxPrintPos.Size = New System.Drawing.Size(69, 20)
        Me.CheckBoxPrintPos.TabIndex = 2
        Me.CheckBoxPrintPos.Text = "Print Pos"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPrintPos, "Print oznaku pozicije")
        Me.CheckBoxPrintPos.UseVisualStyleBackColor = True
        '
        'DataGridPozicije
        '
        Me.DataGridPozicije.AllowUserToAddRows = False
        Me.DataGridPozicije.AllowUserToDeleteRows = False
        Me.DataGridPozicije.AllowUserToResizeColumns = False
        Me.DataGridPozicije.AllowUserToResizeRows = False
        Me.DataGridPozicije.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridPozicije.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnOpis, Me.ColumnPos, Me.ColumnA, Me.ColumnFx, Me.ColumnU, Me.ColumnUmax, Me.ColumnZadovoljava})
        Me.DataGridPozicije.Location = New System.Drawing.Point(16, 46)
        Me.DataGridPozicije.MultiSelect = False
        Me.DataGridPozicije.Name = "DataGridPozicije"
        Me.DataGridPozicije.ReadOnly = True
        Me.DataGridPozicije.Size = New System.Drawing.Size(792, 560)
        Me.DataGridPozicije.TabIndex = 1
        '
        'ColumnNum
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnNum.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 40
        '
        'ColumnOpis
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnOpis.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.ReadOnly = True
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 250
        '
        'ColumnPos
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnPos.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnPos.HeaderText = "Pos"
        Me.ColumnPos.Name = "ColumnPos"
        Me.ColumnPos.ReadOnly = True
        Me.ColumnPos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnA
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnA.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnA.HeaderText = "A"
        Me.ColumnA.Name = "ColumnA"
        Me.ColumnA.ReadOnly = True
        Me.ColumnA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnA.Width = 50
        '
        'ColumnFx
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnFx.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnFx.HeaderText = "Fx"
        Me.ColumnFx.Name = "ColumnFx"
        Me.ColumnFx.ReadOnly = True
        Me.ColumnFx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFx.Width = 50
        '
        'ColumnU
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnU.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnU.HeaderText = "U [W/m2K]"
        Me.ColumnU.Name = "ColumnU"
        Me.ColumnU.ReadOnly = True
        Me.ColumnU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnU.Width = 80
        '
        'ColumnUmax
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnUmax.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnUmax.HeaderText = "Umax [W/m2K]"
        Me.ColumnUmax.Name = "ColumnUmax"
        Me.ColumnUmax.ReadOnly = True
        Me.ColumnUmax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUmax.Width = 80
        '
        'ColumnZadovoljava
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnZadovoljava.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnZadovoljava.HeaderText = "Zadovoljava [da/ne]"
        Me.ColumnZadovoljava.Name = "ColumnZadovoljava"
        Me.ColumnZadovoljava.ReadOnly = True
        Me.ColumnZadovoljava.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZadovoljava.Width = 80
        '
        'TabPage3a
        '
        Me.TabPage3a.AutoScroll = True
        Me.TabPage3a.BackColor = System.Drawing.Color.White
        Me.TabPage3a.Controls.Add(Me.GroupBox3_1)
        Me.TabPage3a.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3a.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3a.Name = "TabPage3a"
        Me.TabPage3a.Size = New System.Drawing.Size(816, 614)
        Me.TabPage3a.TabIndex = 2
        Me.TabPage3a.Text = "str.3/1"
        '
        'GroupBox3_1
        '
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValVentilacioniGubici)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValUkupniGubiciToplote)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxUkupniGubiciToplote)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxVentilacioniGubici)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxPodaciOgubicimaToplote)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValSezonskiPrekidUraduSistema)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxSezonskiPrekidUraduSistema)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValNedeljniPrekidUraduSistema)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxNedeljniPrekidUraduSistema)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValDnevniPrekidUraduSistema)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxDnevniPrekidUraduSistema)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValLokalnaRegulacijaToplotnogUcinka)
        Me.GroupBox3_1.Controls.Add(Me.CheckBoxLokalnaRegulacijaToplotnogUcinka)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxLokalnaRegulacijaToplotnogUcinka)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValCentralnaRegulacijaToplotnogUcinka)
        Me.GroupBox3_1.Controls.Add(Me.CheckBoxCentralnaRegulacijaToplotnogUcinka)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxCentralnaRegulacijaToplotnogUcinka)
        Me.GroupBox3_1.Controls.Add(Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxPodaciOnacinuRegulacije)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValEmisijaCO2)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxEmisijaCO2)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValDonjaToplotnaMoc)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxDonjaToplotnaMoc)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValEnergent)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxEnergent)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValGodinaUgradnje)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxGodinaUgradnje)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValEfikasnost)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxEfikasnost)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValInstalisaniKapacitet)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxInstalisaniKapacitet)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxValUredjajKojiSeKoristiKaoIzvor)
        Me.GroupBox3_1.Controls.Add(Me.ComboBoxUredjajKojiSeKoristiKaoIzvor)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxUredjajKojiSeKoristiKaoIzvor)
        Me.GroupBox3_1.Controls.Add(Me.TextBoxPodaciOsistemuGrejanja)
        Me.GroupBox3_1.Location = New System.Drawing.Point(15, 0)
        Me.GroupBox3_1.Name = "GroupBox3_1"
        Me.GroupBox3_1.Size = New System.Drawing.Size(771, 604)
        Me.GroupBox3_1.TabIndex = 65
        Me.GroupBox3_1.TabStop = False
        '
        'TextBoxValVentilacioniGubici
        '
        Me.TextBoxValVentilacioniGubici.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValVentilacioniGubici.Location = New System.Drawing.Point(590, 548)
        Me.TextBoxValVentilacioniGubici.Name = "TextBoxValVentilacioniGubici"
        Me.TextBoxValVentilacioniGubici.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValVentilacioniGubici.TabIndex = 64
        '
        'TextBoxValUkupniGubiciToplote
        '
        Me.TextBoxValUkupniGubiciToplote.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValUkupniGubiciToplote.Location = New System.Drawing.Point(590, 579)
        Me.TextBoxValUkupniGubiciToplote.Name = "TextBoxValUkupniGubiciToplote"
        Me.TextBoxValUkupniGubiciToplote.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValUkupniGubiciToplote.TabIndex = 63
        '
        'TextBoxUkupniGubiciToplote
        '
        Me.TextBoxUkupniGubiciToplote.BackColor = System.Drawing.Color.White
        Me.TextBoxUkupniGubiciToplote.Enabled = False
        Me.TextBoxUkupniGubiciToplote.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUkupniGubiciToplote.Location = New System.Drawing.Point(12, 579)
        Me.TextBoxUkupniGubiciToplote.Name = "TextBoxUkupniGubiciToplote"
        Me.TextBoxUkupniGubiciToplote.ReadOnly = True
        Me.TextBoxUkupniGubiciToplote.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxUkupniGubiciToplote.TabIndex = 62
        Me.TextBoxUkupniGubiciToplote.Text = "Ukupni gubici toplote  [kW]"
        '
        'TextBoxVentilacioniGubici
        '
        Me.TextBoxVentilacioniGubici.BackColor = System.Drawing.Color.White
        Me.TextBoxVentilacioniGubici.Enabled = False
        Me.TextBoxVentilacioniGubici.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVentilacioniGubici.Location = New System.Drawing.Point(12, 548)
        Me.TextBoxVentilacioniGubici.Name = "TextBoxVentilacioniGubici"
        Me.TextBoxVentilacioniGubici.ReadOnly = True
        Me.TextBoxVentilacioniGubici.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxVentilacioniGubici.TabIndex = 61
        Me.TextBoxVentilacioniGubici.Text = "Ventilacioni gubici kroz prozore i vrata  [kW]"
        '
        'TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca
        '
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.BackColor = System.Drawing.Color.White
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Enabled = False
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Location = New System.Drawing.Point(12, 523)
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Name = "TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca"
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.ReadOnly = True
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.TabIndex = 60
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca.Text = "Transmsioni gubici kroz prozore i vrata  [kW]"
        '
        'TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca
        '
        Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.Location = New System.Drawing.Point(590, 523)
        Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.Name = "TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca"
        Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca.TabIndex = 59
        '
        'TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca
        '
        Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.Location = New System.Drawing.Point(590, 493)
        Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.Name = "TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca"
        Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca.TabIndex = 58
        '
        'TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca
        '
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.BackColor = System.Drawing.Color.White
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Enabled = False
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Location = New System.Drawing.Point(12, 493)
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Name = "TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca"
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.ReadOnly = True
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.TabIndex = 57
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca.Text = "Transmsioni gubici kroz netransparentni deo omotača  [kW]"
        '
        'TextBoxPodaciOgubicimaToplote
        '
        Me.TextBoxPodaciOgubicimaToplote.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPodaciOgubicimaToplote.Enabled = False
        Me.TextBoxPodaciOgubicimaToplote.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOgubicimaToplote.Location = New System.Drawing.Point(12, 463)
        Me.TextBoxPodaciOgubicimaToplote.Name = "TextBoxPodaciOgubicimaToplote"
        Me.TextBoxPodaciOgubicimaToplote.ReadOnly = True
        Me.TextBoxPodaciOgubicimaToplote.Size = New System.Drawing.Size(739, 25)
        Me.TextBoxPodaciOgubicimaToplote.TabIndex = 56
        Me.TextBoxPodaciOgubicimaToplote.Text = "Podaci o gubicima toplote"
        '
        'TextBoxValSezonskiPrekidUraduSistema
        '
        Me.TextBoxValSezonskiPrekidUraduSistema.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValSezonskiPrekidUraduSistema.Location = New System.Drawing.Point(590, 430)
        Me.TextBoxValSezonskiPrekidUraduSistema.Name = "TextBoxValSezonskiPrekidUraduSistema"
        Me.TextBoxValSezonskiPrekidUraduSistema.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValSezonskiPrekidUraduSistema.TabIndex = 55
        '
        'TextBoxSezonskiPrekidUraduSistema
        '
        Me.TextBoxSezonskiPrekidUraduSistema.BackColor = System.Drawing.Color.White
        Me.TextBoxSezonskiPrekidUraduSistema.Enabled = False
        Me.TextBoxSezonskiPrekidUraduSistema.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSezonskiPrekidUraduSistema.Location = New System.Drawing.Point(12, 432)
        Me.TextBoxSezonskiPrekidUraduSistema.Name = "TextBoxSezonskiPrekidUraduSistema"
        Me.TextBoxSezonskiPrekidUraduSistema.ReadOnly = True
        Me.TextBoxSezonskiPrekidUraduSistema.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxSezonskiPrekidUraduSistema.TabIndex = 54
        Me.TextBoxSezonskiPrekidUraduSistema.Text = "Sezonski prekid u radu sistema (dana u sezoni)"
        '
        'TextBoxValNedeljniPrekidUraduSistema
        '
        Me.TextBoxValNedeljniPrekidUraduSistema.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValNedeljniPrekidUraduSistema.Location = New System.Drawing.Point(590, 400)
        Me.TextBoxValNedeljniPrekidUraduSistema.Name = "TextBoxValNedeljniPrekidUraduSistema"
        Me.TextBoxValNedeljniPrekidUraduSistema.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValNedeljniPrekidUraduSistema.TabIndex = 53
        '
        'TextBoxNedeljniPrekidUraduSistema
        '
        Me.TextBoxNedeljniPrekidUraduSistema.BackColor = System.Drawing.Color.White
        Me.TextBoxNedeljniPrekidUraduSistema.Enabled = False
        Me.TextBoxNedeljniPrekidUraduSistema.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNedeljniPrekidUraduSistema.Location = New System.Drawing.Point(12, 402)
        Me.TextBoxNedeljniPrekidUraduSistema.Name = "TextBoxNedeljniPrekidUraduSistema"
        Me.TextBoxNedeljniPrekidUraduSistema.ReadOnly = True
        Me.TextBoxNedeljniPrekidUraduSistema.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxNedeljniPrekidUraduSistema.TabIndex = 52
        Me.TextBoxNedeljniPrekidUraduSistema.Text = "Nedeljni prekid u radu sistema (dana u nedelji)"
        '
        'TextBoxValDnevniPrekidUraduSistema
        '
        Me.TextBoxValDnevniPrekidUraduSistema.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValDnevniPrekidUraduSistema.Location = New System.Drawing.Point(590, 371)
        Me.TextBoxValDnevniPrekidUraduSistema.Name = "TextBoxValDnevniPrekidUraduSistema"
        Me.TextBoxValDnevniPrekidUraduSistema.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValDnevniPrekidUraduSistema.TabIndex = 51
        '
        'TextBoxDnevniPrekidUraduSistema
        '
        Me.TextBoxDnevniPrekidUraduSistema.BackColor = System.Drawing.Color.White
        Me.TextBoxDnevniPrekidUraduSistema.Enabled = False
        Me.TextBoxDnevniPrekidUraduSistema.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDnevniPrekidUraduSistema.Location = New System.Drawing.Point(12, 374)
        Me.TextBoxDnevniPrekidUraduSistema.Name = "TextBoxDnevniPrekidUraduSistema"
        Me.TextBoxDnevniPrekidUraduSistema.ReadOnly = True
        Me.TextBoxDnevniPrekidUraduSistema.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxDnevniPrekidUraduSistema.TabIndex = 50
        Me.TextBoxDnevniPrekidUraduSistema.Text = "Dnevni prekid u radu sistema (sati u danu)"
        '
        'TextBoxValLokalnaRegulacijaToplotnogUcinka
        '
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Enabled = False
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Location = New System.Drawing.Point(590, 341)
    End Sub

End Class
