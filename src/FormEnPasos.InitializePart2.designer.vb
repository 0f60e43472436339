Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBoxKategorijaZgrade
        '
        Me.TextBoxKategorijaZgrade.BackColor = System.Drawing.Color.White
        Me.TextBoxKategorijaZgrade.Enabled = False
        Me.TextBoxKategorijaZgrade.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKategorijaZgrade.Location = New System.Drawing.Point(199, 87)
        Me.TextBoxKategorijaZgrade.Name = "TextBoxKategorijaZgrade"
        Me.TextBoxKategorijaZgrade.ReadOnly = True
        Me.TextBoxKategorijaZgrade.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxKategorijaZgrade.TabIndex = 5
        Me.TextBoxKategorijaZgrade.Text = "Kategorija zgrade:"
        '
        'CheckBoxZgradaPostojeca
        '
        Me.CheckBoxZgradaPostojeca.AutoSize = True
        Me.CheckBoxZgradaPostojeca.Enabled = False
        Me.CheckBoxZgradaPostojeca.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxZgradaPostojeca.Location = New System.Drawing.Point(443, 32)
        Me.CheckBoxZgradaPostojeca.Name = "CheckBoxZgradaPostojeca"
        Me.CheckBoxZgradaPostojeca.Size = New System.Drawing.Size(72, 20)
        Me.CheckBoxZgradaPostojeca.TabIndex = 4
        Me.CheckBoxZgradaPostojeca.Text = "Postojeća"
        Me.CheckBoxZgradaPostojeca.UseVisualStyleBackColor = True
        '
        'CheckBoxZgradaNova
        '
        Me.CheckBoxZgradaNova.AutoSize = True
        Me.CheckBoxZgradaNova.Enabled = False
        Me.CheckBoxZgradaNova.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxZgradaNova.Location = New System.Drawing.Point(373, 32)
        Me.CheckBoxZgradaNova.Name = "CheckBoxZgradaNova"
        Me.CheckBoxZgradaNova.Size = New System.Drawing.Size(53, 20)
        Me.CheckBoxZgradaNova.TabIndex = 3
        Me.CheckBoxZgradaNova.Text = "Nova"
        Me.CheckBoxZgradaNova.UseVisualStyleBackColor = True
        '
        'TextBoxZgrada
        '
        Me.TextBoxZgrada.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxZgrada.Enabled = False
        Me.TextBoxZgrada.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZgrada.Location = New System.Drawing.Point(199, 27)
        Me.TextBoxZgrada.Name = "TextBoxZgrada"
        Me.TextBoxZgrada.ReadOnly = True
        Me.TextBoxZgrada.Size = New System.Drawing.Size(155, 25)
        Me.TextBoxZgrada.TabIndex = 2
        Me.TextBoxZgrada.Text = "Zgrada"
        '
        'TextBoxNaslov
        '
        Me.TextBoxNaslov.BackColor = System.Drawing.Color.DarkGray
        Me.TextBoxNaslov.Enabled = False
        Me.TextBoxNaslov.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNaslov.Location = New System.Drawing.Point(6, 328)
        Me.TextBoxNaslov.Multiline = True
        Me.TextBoxNaslov.Name = "TextBoxNaslov"
        Me.TextBoxNaslov.ReadOnly = True
        Me.TextBoxNaslov.Size = New System.Drawing.Size(187, 280)
        Me.TextBoxNaslov.TabIndex = 267
        Me.TextBoxNaslov.Text = "ENERGETSKI PASOŠ"
        '
        'TabPage1b
        '
        Me.TabPage1b.BackColor = System.Drawing.Color.White
        Me.TabPage1b.Controls.Add(Me.Panel3)
        Me.TabPage1b.Controls.Add(Me.TextBoxPotpisOdgovornogInzenjera)
        Me.TabPage1b.Controls.Add(Me.TextBoxMP)
        Me.TabPage1b.Controls.Add(Me.TextBoxPotpis)
        Me.TabPage1b.Controls.Add(Me.TextBoxPotpisOdgovornogLica)
        Me.TabPage1b.Controls.Add(Me.TextBoxValRokVazenja)
        Me.TabPage1b.Controls.Add(Me.TextBoxValDatumIzdavanja)
        Me.TabPage1b.Controls.Add(Me.TextBoxDatumIzdavanja)
        Me.TabPage1b.Controls.Add(Me.TextBoxValBrojPasoša)
        Me.TabPage1b.Controls.Add(Me.TextBoxBrojPasoša)
        Me.TabPage1b.Controls.Add(Me.TextBoxValOdgovorniInzenjer)
        Me.TabPage1b.Controls.Add(Me.TextBoxOdgovorniInzenjer)
        Me.TabPage1b.Controls.Add(Me.TextBoxValOvlascenaOrganizacija)
        Me.TabPage1b.Controls.Add(Me.TextBoxOvlascenaOrganizacija)
        Me.TabPage1b.Controls.Add(Me.TextBoxPodaciOlicu)
        Me.TabPage1b.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1b.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1b.Name = "TabPage1b"
        Me.TabPage1b.Size = New System.Drawing.Size(816, 614)
        Me.TabPage1b.TabIndex = 6
        Me.TabPage1b.Text = "str.1/2"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.Location = New System.Drawing.Point(2, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(180, 607)
        Me.Panel3.TabIndex = 40
        '
        'TextBoxPotpisOdgovornogInzenjera
        '
        Me.TextBoxPotpisOdgovornogInzenjera.BackColor = System.Drawing.Color.White
        Me.TextBoxPotpisOdgovornogInzenjera.Enabled = False
        Me.TextBoxPotpisOdgovornogInzenjera.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPotpisOdgovornogInzenjera.Location = New System.Drawing.Point(202, 266)
        Me.TextBoxPotpisOdgovornogInzenjera.Multiline = True
        Me.TextBoxPotpisOdgovornogInzenjera.Name = "TextBoxPotpisOdgovornogInzenjera"
        Me.TextBoxPotpisOdgovornogInzenjera.Size = New System.Drawing.Size(254, 27)
        Me.TextBoxPotpisOdgovornogInzenjera.TabIndex = 39
        Me.TextBoxPotpisOdgovornogInzenjera.Text = "Potpis i pečat odgovornog inženjera:"
        '
        'TextBoxMP
        '
        Me.TextBoxMP.BackColor = System.Drawing.Color.White
        Me.TextBoxMP.Enabled = False
        Me.TextBoxMP.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMP.Location = New System.Drawing.Point(602, 179)
        Me.TextBoxMP.Multiline = True
        Me.TextBoxMP.Name = "TextBoxMP"
        Me.TextBoxMP.Size = New System.Drawing.Size(45, 27)
        Me.TextBoxMP.TabIndex = 38
        Me.TextBoxMP.Text = "M.P."
        '
        'TextBoxPotpis
        '
        Me.TextBoxPotpis.BackColor = System.Drawing.Color.White
        Me.TextBoxPotpis.Enabled = False
        Me.TextBoxPotpis.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPotpis.Location = New System.Drawing.Point(291, 179)
        Me.TextBoxPotpis.Multiline = True
        Me.TextBoxPotpis.Name = "TextBoxPotpis"
        Me.TextBoxPotpis.Size = New System.Drawing.Size(81, 27)
        Me.TextBoxPotpis.TabIndex = 37
        Me.TextBoxPotpis.Text = "(potpis)"
        '
        'TextBoxPotpisOdgovornogLica
        '
        Me.TextBoxPotpisOdgovornogLica.BackColor = System.Drawing.Color.White
        Me.TextBoxPotpisOdgovornogLica.Enabled = False
        Me.TextBoxPotpisOdgovornogLica.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPotpisOdgovornogLica.Location = New System.Drawing.Point(202, 82)
        Me.TextBoxPotpisOdgovornogLica.Multiline = True
        Me.TextBoxPotpisOdgovornogLica.Name = "TextBoxPotpisOdgovornogLica"
        Me.TextBoxPotpisOdgovornogLica.Size = New System.Drawing.Size(254, 27)
        Me.TextBoxPotpisOdgovornogLica.TabIndex = 36
        Me.TextBoxPotpisOdgovornogLica.Text = "Potpis odgovornog lica i pečat organizacije:"
        '
        'TextBoxValRokVazenja
        '
        Me.TextBoxValRokVazenja.BackColor = System.Drawing.Color.White
        Me.TextBoxValRokVazenja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValRokVazenja.Location = New System.Drawing.Point(602, 431)
        Me.TextBoxValRokVazenja.Multiline = True
        Me.TextBoxValRokVazenja.Name = "TextBoxValRokVazenja"
        Me.TextBoxValRokVazenja.Size = New System.Drawing.Size(188, 26)
        Me.TextBoxValRokVazenja.TabIndex = 35
        '
        'TextBoxValDatumIzdavanja
        '
        Me.TextBoxValDatumIzdavanja.BackColor = System.Drawing.Color.White
        Me.TextBoxValDatumIzdavanja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValDatumIzdavanja.Location = New System.Drawing.Point(420, 431)
        Me.TextBoxValDatumIzdavanja.Multiline = True
        Me.TextBoxValDatumIzdavanja.Name = "TextBoxValDatumIzdavanja"
        Me.TextBoxValDatumIzdavanja.Size = New System.Drawing.Size(176, 26)
        Me.TextBoxValDatumIzdavanja.TabIndex = 34
        '
        'TextBoxDatumIzdavanja
        '
        Me.TextBoxDatumIzdavanja.BackColor = System.Drawing.Color.White
        Me.TextBoxDatumIzdavanja.Enabled = False
        Me.TextBoxDatumIzdavanja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDatumIzdavanja.Location = New System.Drawing.Point(202, 430)
        Me.TextBoxDatumIzdavanja.Multiline = True
        Me.TextBoxDatumIzdavanja.Name = "TextBoxDatumIzdavanja"
        Me.TextBoxDatumIzdavanja.Size = New System.Drawing.Size(212, 27)
        Me.TextBoxDatumIzdavanja.TabIndex = 33
        Me.TextBoxDatumIzdavanja.Text = "Datum izdavanja / rok važenja"
        '
        'TextBoxValBrojPasoša
        '
        Me.TextBoxValBrojPasoša.BackColor = System.Drawing.Color.White
        Me.TextBoxValBrojPasoša.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValBrojPasoša.Location = New System.Drawing.Point(420, 397)
        Me.TextBoxValBrojPasoša.Multiline = True
        Me.TextBoxValBrojPasoša.Name = "TextBoxValBrojPasoša"
        Me.TextBoxValBrojPasoša.Size = New System.Drawing.Size(370, 27)
        Me.TextBoxValBrojPasoša.TabIndex = 32
        '
        'TextBoxBrojPasoša
        '
        Me.TextBoxBrojPasoša.BackColor = System.Drawing.Color.White
        Me.TextBoxBrojPasoša.Enabled = False
        Me.TextBoxBrojPasoša.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBrojPasoša.Location = New System.Drawing.Point(202, 397)
        Me.TextBoxBrojPasoša.Multiline = True
        Me.TextBoxBrojPasoša.Name = "TextBoxBrojPasoša"
        Me.TextBoxBrojPasoša.Size = New System.Drawing.Size(212, 27)
        Me.TextBoxBrojPasoša.TabIndex = 31
        Me.TextBoxBrojPasoša.Text = "Broj pasoša"
        '
        'TextBoxValOdgovorniInzenjer
        '
        Me.TextBoxValOdgovorniInzenjer.BackColor = System.Drawing.Color.White
        Me.TextBoxValOdgovorniInzenjer.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValOdgovorniInzenjer.Location = New System.Drawing.Point(420, 221)
        Me.TextBoxValOdgovorniInzenjer.Multiline = True
        Me.TextBoxValOdgovorniInzenjer.Name = "TextBoxValOdgovorniInzenjer"
        Me.TextBoxValOdgovorniInzenjer.Size = New System.Drawing.Size(370, 27)
        Me.TextBoxValOdgovorniInzenjer.TabIndex = 30
        '
        'TextBoxOdgovorniInzenjer
        '
        Me.TextBoxOdgovorniInzenjer.BackColor = System.Drawing.Color.White
        Me.TextBoxOdgovorniInzenjer.Enabled = False
        Me.TextBoxOdgovorniInzenjer.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOdgovorniInzenjer.Location = New System.Drawing.Point(202, 221)
        Me.TextBoxOdgovorniInzenjer.Multiline = True
        Me.TextBoxOdgovorniInzenjer.Name = "TextBoxOdgovorniInzenjer"
        Me.TextBoxOdgovorniInzenjer.Size = New System.Drawing.Size(212, 27)
        Me.TextBoxOdgovorniInzenjer.TabIndex = 29
        Me.TextBoxOdgovorniInzenjer.Text = "Odgovorni inženjer"
        '
        'TextBoxValOvlascenaOrganizacija
        '
        Me.TextBoxValOvlascenaOrganizacija.BackColor = System.Drawing.Color.White
        Me.TextBoxValOvlascenaOrganizacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValOvlascenaOrganizacija.Location = New System.Drawing.Point(420, 49)
        Me.TextBoxValOvlascenaOrganizacija.Multiline = True
        Me.TextBoxValOvlascenaOrganizacija.Name = "TextBoxValOvlascenaOrganizacija"
        Me.TextBoxValOvlascenaOrganizacija.Size = New System.Drawing.Size(370, 27)
        Me.TextBoxValOvlascenaOrganizacija.TabIndex = 28
        '
        'TextBoxOvlascenaOrganizacija
        '
        Me.TextBoxOvlascenaOrganizacija.BackColor = System.Drawing.Color.White
        Me.TextBoxOvlascenaOrganizacija.Enabled = False
        Me.TextBoxOvlascenaOrganizacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOvlascenaOrganizacija.Location = New System.Drawing.Point(202, 49)
        Me.TextBoxOvlascenaOrganizacija.Multiline = True
        Me.TextBoxOvlascenaOrganizacija.Name = "TextBoxOvlascenaOrganizacija"
        Me.TextBoxOvlascenaOrganizacija.Size = New System.Drawing.Size(212, 27)
        Me.TextBoxOvlascenaOrganizacija.TabIndex = 27
        Me.TextBoxOvlascenaOrganizacija.Text = "Ovlašćena organizacija"
        '
        'TextBoxPodaciOlicu
        '
        Me.TextBoxPodaciOlicu.BackColor = System.Drawing.Color.White
        Me.TextBoxPodaciOlicu.Enabled = False
        Me.TextBoxPodaciOlicu.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOlicu.Location = New System.Drawing.Point(202, 16)
        Me.TextBoxPodaciOlicu.Multiline = True
        Me.TextBoxPodaciOlicu.Name = "TextBoxPodaciOlicu"
        Me.TextBoxPodaciOlicu.Size = New System.Drawing.Size(588, 27)
        Me.TextBoxPodaciOlicu.TabIndex = 26
        Me.TextBoxPodaciOlicu.Text = "Podaci o licu koje je izdalo energetski pasoš"
        '
        'TabPage2a
        '
        Me.TabPage2a.AutoScroll = True
        Me.TabPage2a.BackColor = System.Drawing.Color.White
        Me.TabPage2a.Controls.Add(Me.TextBoxValUdeoOIE)
        Me.TabPage2a.Controls.Add(Me.TextBoxUdeoOIE)
        Me.TabPage2a.Controls.Add(Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE)
        Me.TabPage2a.Controls.Add(Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE)
        Me.TabPage2a.Controls.Add(Me.GroupBoxIzvorEnergijeZaVentilaciju)
        Me.TabPage2a.Controls.Add(Me.TextBoxValIzvorEnergijeZaVentilaciju)
        Me.TabPage2a.Controls.Add(Me.ButtonIzvorEnergijeZaVentilaciju)
        Me.TabPage2a.Controls.Add(Me.TextBoxValVentilacija)
        Me.TabPage2a.Controls.Add(Me.ComboBoxVentilacija)
        Me.TabPage2a.Controls.Add(Me.TextBoxVentilacija)
        Me.TabPage2a.Controls.Add(Me.TextBoxValIzvorEnergijeZaHladjenje)
        Me.TabPage2a.Controls.Add(Me.GroupBoxIzvorEnergijeZaHladjenje)
        Me.TabPage2a.Controls.Add(Me.ButtonIzvorEnergijeZaHladjenje)
        Me.TabPage2a.Controls.Add(Me.TextBoxValSistemZaHladjenje)
        Me.TabPage2a.Controls.Add(Me.ComboBoxSistemZaHladjenje)
        Me.TabPage2a.Controls.Add(Me.TextBoxSistemZaHladjenje)
        Me.TabPage2a.Controls.Add(Me.GroupBoxToplotniIzvorSTV)
        Me.TabPage2a.Controls.Add(Me.TextBoxValToplotniIzvorSTV)
        Me.TabPage2a.Controls.Add(Me.ButtonToplotniIzvorSTV)
        Me.TabPage2a.Controls.Add(Me.ComboBoxSistemSTV)
        Me.TabPage2a.Controls.Add(Me.TextBoxSistemSTV)
        Me.TabPage2a.Controls.Add(Me.TextBoxValSistemSTV)
        Me.TabPage2a.Controls.Add(Me.GroupBoxToplotniIzvor)
        Me.TabPage2a.Controls.Add(Me.ButtonToplotniIzvor)
        Me.TabPage2a.Controls.Add(Me.TextBoxValToplotniIzvorSistemZaGrejanje)
        Me.TabPage2a.Controls.Add(Me.ComboBoxSistemZaGrejanje)
        Me.TabPage2a.Controls.Add(Me.TextBoxValSistemZaGrejanje)
        Me.TabPage2a.Controls.Add(Me.TextBoxSistemZaGrejanje)
        Me.TabPage2a.Controls.Add(Me.TextBoxPodaciOtermotehnickimSistemima)
        Me.TabPage2a.Controls.Add(Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod)
        Me.TabPage2a.Controls.Add(Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod)
        Me.TabPage2a.Controls.Add(Me.TextBoxValSrednjaTemperaturaGrejnogPerioda)
        Me.TabPage2a.Controls.Add(Me.TextBoxSrednjaTemperaturaGrejnogPerioda)
        Me.TabPage2a.Controls.Add(Me.TextBoxValBrojDanaGrejneSezone)
        Me.TabPage2a.Controls.Add(Me.TextBoxBrojDanaGrejneSezone)
        Me.TabPage2a.Controls.Add(Me.TextBoxValBrojStepenDanaGrejanja)
        Me.TabPage2a.Controls.Add(Me.TextBoxBrojStepenDanaGrejanja)
        Me.TabPage2a.Controls.Add(Me.TextBoxValLokacija)
        Me.TabPage2a.Controls.Add(Me.TextBoxLokacija)
        Me.TabPage2a.Controls.Add(Me.TextBoxKlimatskiPodaci)
        Me.TabPage2a.Controls.Add(Me.TextBoxValQh)
        Me.TabPage2a.Controls.Add(Me.TextBoxQh)
        Me.TabPage2a.Controls.Add(Me.TextBoxValHprimT)
        Me.TabPage2a.Controls.Add(Me.TextBoxHPrimT)
        Me.TabPage2a.Controls.Add(Me.TextBoxValFaktorOblika)
        Me.TabPage2a.Controls.Add(Me.TextBoxFaktorOblika)
        Me.TabPage2a.Controls.Add(Me.TextBoxValZapreminaGrejanogDelaZgrade)
        Me.TabPage2a.Controls.Add(Me.TextBoxZapreminaGrejanogDelaZgrade)
        Me.TabPage2a.Controls.Add(Me.TextBoxValPovrsinaZgrade)
        Me.TabPage2a.Controls.Add(Me.TextBoxPovrsinaZgrade)
        Me.TabPage2a.Controls.Add(Me.TextBoxPodaciOzgradi)
        Me.TabPage2a.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2a.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2a.Name = "TabPage2a"
        Me.TabPage2a.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2a.Size = New System.Drawing.Size(816, 614)
        Me.TabPage2a.TabIndex = 1
        Me.TabPage2a.Text = "str.2/1"
        '
        'TextBoxValUdeoOIE
        '
        Me.TextBoxValUdeoOIE.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValUdeoOIE.Location = New System.Drawing.Point(648, 588)
        Me.TextBoxValUdeoOIE.Name = "TextBoxValUdeoOIE"
        Me.TextBoxValUdeoOIE.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValUdeoOIE.TabIndex = 58
        Me.TextBoxValUdeoOIE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxUdeoOIE
        '
        Me.TextBoxUdeoOIE.BackColor = System.Drawing.Color.White
        Me.TextBoxUdeoOIE.Enabled = False
        Me.TextBoxUdeoOIE.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUdeoOIE.Location = New System.Drawing.Point(130, 588)
        Me.TextBoxUdeoOIE.Name = "TextBoxUdeoOIE"
        Me.TextBoxUdeoOIE.ReadOnly = True
        Me.TextBoxUdeoOIE.Size = New System.Drawing.Size(512, 22)
        Me.TextBoxUdeoOIE.TabIndex = 57
        Me.TextBoxUdeoOIE.Text = "Udeo OIE u potrebnoj toploti za grejanje i STV [%]"
        '
        'TextBoxValVrstaInacinKoriscenjaSistemaSaOIE
        '
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.Location = New System.Drawing.Point(521, 561)
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.Name = "TextBoxValVrstaInacinKoriscenjaSistemaSaOIE"
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.Size = New System.Drawing.Size(259, 25)
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.TabIndex = 56
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVrstaInacinKoriscenjaSistemaSaOIE
        '
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.BackColor = System.Drawing.Color.White
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Enabled = False
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Location = New System.Drawing.Point(130, 561)
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Name = "TextBoxVrstaInacinKoriscenjaSistemaSaOIE"
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.ReadOnly = True
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Size = New System.Drawing.Size(385, 22)
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.TabIndex = 55
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE.Text = "Vrsta i način korišćenja sistema sa obnovljivim izvorim energije (OIE)"
        '
        'GroupBoxIzvorEnergijeZaVentilaciju
        '
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.Button2)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Controls.Add(Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Location = New System.Drawing.Point(3, 400)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Name = "GroupBoxIzvorEnergijeZaVentilaciju"
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Size = New System.Drawing.Size(116, 213)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.TabIndex = 54
        Me.GroupBoxIzvorEnergijeZaVentilaciju.TabStop = False
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Text = "Izvor za ventilaciju"
        Me.GroupBoxIzvorEnergijeZaVentilaciju.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 181)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 27)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "Hide"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva
        '
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.Location = New System.Drawing.Point(8, 22)
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.Name = "CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva"
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.Size = New System.Drawing.Size(94, 20)
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.TabIndex = 28
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.Text = "Fosilna goriva"
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.Location = New System.Drawing.Point(8, 102)
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.Name = "CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija"
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.Size = New System.Drawing.Size(105, 20)
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.TabIndex = 29
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.Text = "Geotermalna en."
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.Location = New System.Drawing.Point(8, 48)
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.Name = "CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija"
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.Size = New System.Drawing.Size(90, 20)
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.TabIndex = 33
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.Text = "Električna en."
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.Location = New System.Drawing.Point(8, 75)
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.Name = "CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija"
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.Size = New System.Drawing.Size(82, 20)
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.TabIndex = 30
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.Text = "Solarna en."
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra
        '
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.Location = New System.Drawing.Point(8, 155)
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.Name = "CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra"
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.Size = New System.Drawing.Size(70, 20)
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.TabIndex = 32
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.Text = "En. vetra"
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija
        '
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.Location = New System.Drawing.Point(8, 128)
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.Name = "CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija"
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.Size = New System.Drawing.Size(71, 20)
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.TabIndex = 31
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.Text = "Hidro en."
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija.UseVisualStyleBackColor = True
        '
        'TextBoxValIzvorEnergijeZaVentilaciju
        '
        Me.TextBoxValIzvorEnergijeZaVentilaciju.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValIzvorEnergijeZaVentilaciju.Location = New System.Drawing.Point(302, 535)
        Me.TextBoxValIzvorEnergijeZaVentilaciju.Name = "TextBoxValIzvorEnergijeZaVentilaciju"
        Me.TextBoxValIzvorEnergijeZaVentilaciju.Size = New System.Drawing.Size(478, 25)
        Me.TextBoxValIzvorEnergijeZaVentilaciju.TabIndex = 53
        Me.TextBoxValIzvorEnergijeZaVentilaciju.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonIzvorEnergijeZaVentilaciju
        '
        Me.ButtonIzvorEnergijeZaVentilaciju.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonIzvorEnergijeZaVentilaciju.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIzvorEnergijeZaVentilaciju.Location = New System.Drawing.Point(130, 534)
        Me.ButtonIzvorEnergijeZaVentilaciju.Name = "ButtonIzvorEnergijeZaVentilaciju"
        Me.ButtonIzvorEnergijeZaVentilaciju.Size = New System.Drawing.Size(166, 27)
        Me.ButtonIzvorEnergijeZaVentilaciju.TabIndex = 52
        Me.ButtonIzvorEnergijeZaVentilaciju.Text = "Izvor energije za ventilaciju"
        Me.ToolTip1.SetToolTip(Me.ButtonIzvorEnergijeZaVentilaciju, "Kliknite za opcije")
        Me.ButtonIzvorEnergijeZaVentilaciju.UseVisualStyleBackColor = True
        '
        'TextBoxValVentilacija
        '
        Me.TextBoxValVentilacija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValVentilacija.Location = New System.Drawing.Point(648, 508)
        Me.TextBoxValVentilacija.Name = "TextBoxValVentilacija"
        Me.TextBoxValVentilacija.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValVentilacija.TabIndex = 51
        Me.TextBoxValVentilacija.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBoxVentilacija
        '
        Me.ComboBoxVentilacija.BackColor = System.Drawing.Color.Aqua
        Me.ComboBoxVentilacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVentilacija.FormattingEnabled = True
        Me.ComboBoxVentilacija.Items.AddRange(New Object() {"-", "Prirodna", "Mehanička", "Mehanička sa rekuperacijom"})
        Me.ComboBoxVentilacija.Location = New System.Drawing.Point(497, 508)
        Me.ComboBoxVentilacija.Name = "ComboBoxVentilacija"
        Me.ComboBoxVentilacija.Size = New System.Drawing.Size(145, 24)
        Me.ComboBoxVentilacija.TabIndex = 50
        Me.ComboBoxVentilacija.Text = "..."
        '
        'TextBoxVentilacija
        '
        Me.TextBoxVentilacija.BackColor = System.Drawing.Color.White
        Me.TextBoxVentilacija.Enabled = False
        Me.TextBoxVentilacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVentilacija.Location = New System.Drawing.Point(130, 508)
        Me.TextBoxVentilacija.Name = "TextBoxVentilacija"
        Me.TextBoxVentilacija.ReadOnly = True
        Me.TextBoxVentilacija.Size = New System.Drawing.Size(361, 22)
        Me.TextBoxVentilacija.TabIndex = 49
        Me.TextBoxVentilacija.Text = "Ventilacija (prirodna, mehanička, mehanička sa rekuperacijom)"
        '
        'TextBoxValIzvorEnergijeZaHladjenje
        '
        Me.TextBoxValIzvorEnergijeZaHladjenje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValIzvorEnergijeZaHladjenje.Location = New System.Drawing.Point(301, 480)
        Me.TextBoxValIzvorEnergijeZaHladjenje.Name = "TextBoxValIzvorEnergijeZaHladjenje"
        Me.TextBoxValIzvorEnergijeZaHladjenje.Size = New System.Drawing.Size(478, 25)
        Me.TextBoxValIzvorEnergijeZaHladjenje.TabIndex = 48
        Me.TextBoxValIzvorEnergijeZaHladjenje.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxIzvorEnergijeZaHladjenje
        '
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.Button1)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Controls.Add(Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Location = New System.Drawing.Point(5, 253)
        Me.GroupBoxIzvorEnergijeZaHladjenje.Name = "GroupBoxIzvorEnergijeZaHladjenje"
        Me.GroupBoxIzvorEnergijeZaHladjenje.Size = New System.Drawing.Size(116, 213)
        Me.GroupBoxIzvorEnergijeZaHladjenje.TabIndex = 47
        Me.GroupBoxIzvorEnergijeZaHladjenje.TabStop = False
        Me.GroupBoxIzvorEnergijeZaHladjenje.Text = "Izvor za hladjenje"
        Me.GroupBoxIzvorEnergijeZaHladjenje.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 181)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 27)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Hide"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.Location = New System.Drawing.Point(8, 22)
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.Name = "CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija"
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.Size = New System.Drawing.Size(94, 20)
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.TabIndex = 28
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.Text = "Fosilna goriva"
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.Location = New System.Drawing.Point(8, 102)
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.Name = "CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija"
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.Size = New System.Drawing.Size(105, 20)
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.TabIndex = 29
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.Text = "Geotermalna en."
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.Location = New System.Drawing.Point(8, 48)
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.Name = "CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija"
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.Size = New System.Drawing.Size(90, 20)
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.TabIndex = 33
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.Text = "Električna en."
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija
        '
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.Location = New System.Drawing.Point(8, 75)
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.Name = "CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija"
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.Size = New System.Drawing.Size(82, 20)
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.TabIndex = 30
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.Text = "Solarna en."
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra
        '
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.Location = New System.Drawing.Point(8, 155)
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.Name = "CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra"
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.Size = New System.Drawing.Size(70, 20)
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.TabIndex = 32
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.Text = "En. vetra"
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra.UseVisualStyleBackColor = True
        '
        'CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija
        '
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.AutoSize = True
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.Location = New System.Drawing.Point(8, 128)
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.Name = "CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija"
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.Size = New System.Drawing.Size(71, 20)
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.TabIndex = 31
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.Text = "Hidro en."
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija.UseVisualStyleBackColor = True
        '
        'ButtonIzvorEnergijeZaHladjenje
        '
        Me.ButtonIzvorEnergijeZaHladjenje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonIzvorEnergijeZaHladjenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIzvorEnergijeZaHladjenje.Location = New System.Drawing.Point(129, 481)
        Me.ButtonIzvorEnergijeZaHladjenje.Name = "ButtonIzvorEnergijeZaHladjenje"
        Me.ButtonIzvorEnergijeZaHladjenje.Size = New System.Drawing.Size(166, 27)
        Me.ButtonIzvorEnergijeZaHladjenje.TabIndex = 46
        Me.ButtonIzvorEnergijeZaHladjenje.Text = "Izvor energije za hladjenje"
        Me.ToolTip1.SetToolTip(Me.ButtonIzvorEnergijeZaHladjenje, "Kliknite za opcije")
        Me.ButtonIzvorEnergijeZaHladjenje.UseVisualStyleBackColor = True
        '
        'TextBoxValSistemZaHladjenje
        '
        Me.TextBoxValSistemZaHladjenje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValSistemZaHladjenje.Location = New System.Drawing.Point(648, 452)
        Me.TextBoxValSistemZaHladjenje.Name = "TextBoxValSistemZaHladjenje"
        Me.TextBoxValSistemZaHladjenje.Size = New System.Drawing.Size(132, 25)
        Me.TextBoxValSistemZaHladjenje.TabIndex = 45
        Me.TextBoxValSistemZaHladjenje.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBoxSistemZaHladjenje
        '
        Me.ComboBoxSistemZaHladjenje.BackColor = System.Drawing.Color.Aqua
        Me.ComboBoxSistemZaHladjenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSistemZaHladjenje.FormattingEnabled = True
        Me.ComboBoxSistemZaHladjenje.Items.AddRange(New Object() {"-", "Lokalni", "Etažni", "Centralni", "Daljinski"})
        Me.ComboBoxSistemZaHladjenje.Location = New System.Drawing.Point(497, 455)
        Me.ComboBoxSistemZaHladjenje.Name = "ComboBoxSistemZaHladjenje"
        Me.ComboBoxSistemZaHladjenje.Size = New System.Drawing.Size(145, 24)
        Me.ComboBoxSistemZaHladjenje.TabIndex = 44
        Me.ComboBoxSistemZaHladjenje.Text = "..."
        '
        'TextBoxSistemZaHladjenje
        '
        Me.TextBoxSistemZaHladjenje.BackColor = System.Drawing.Color.White
        Me.TextBoxSistemZaHladjenje.Enabled = False
        Me.TextBoxSistemZaHladjenje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSistemZaHladjenje.Location = New System.Drawing.Point(130, 455)
        Me.TextBoxSistemZaHladjenje.Name = "TextBoxSistemZaHladjenje"
        Me.TextBoxSistemZaHladjenje.ReadOnly = True
        Me.TextBoxSistemZaHladjenje.Size = New System.Drawing.Size(361, 22)
        Me.TextBoxSistemZaHladjenje.TabIndex = 43
        Me.TextBoxSistemZaHladjenje.Text = "Sistem za hladjenje (lokalni, centralni, daljinski)"
        '
        'GroupBoxToplotniIzvorSTV
        '
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.ButtonHideGroupToplotniIzvorSTV)
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.CheckBoxToplotniIzvorSTVFosilnaGoriva)
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija)
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.CheckBoxToplotniIzvorSTVelektricnaEnergija)
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.CheckBoxToplotniIzvorSTVsolarnaEnergija)
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.CheckBoxToplotniIzvorSTVenergijaVetra)
        Me.GroupBoxToplotniIzvorSTV.Controls.Add(Me.CheckBoxToplotniIzvorSTVhidroEnergija)
        Me.GroupBoxToplotniIzvorSTV.Location = New System.Drawing.Point(2, 86)
        Me.GroupBoxToplotniIzvorSTV.Name = "GroupBoxToplotniIzvorSTV"
        Me.GroupBoxToplotniIzvorSTV.Size = New System.Drawing.Size(116, 213)
        Me.GroupBoxToplotniIzvorSTV.TabIndex = 42
        Me.GroupBoxToplotniIzvorSTV.TabStop = False
        Me.GroupBoxToplotniIzvorSTV.Text = "Toplotni izvor STV"
        Me.GroupBoxToplotniIzvorSTV.Visible = False
        '
        'ButtonHideGroupToplotniIzvorSTV
        '
        Me.ButtonHideGroupToplotniIzvorSTV.Location = New System.Drawing.Point(8, 181)
        Me.ButtonHideGroupToplotniIzvorSTV.Name = "ButtonHideGroupToplotniIzvorSTV"
        Me.ButtonHideGroupToplotniIzvorSTV.Size = New System.Drawing.Size(91, 27)
        Me.ButtonHideGroupToplotniIzvorSTV.TabIndex = 34
        Me.ButtonHideGroupToplotniIzvorSTV.Text = "Hide"
        Me.ButtonHideGroupToplotniIzvorSTV.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSTVFosilnaGoriva
        '
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.AutoSize = True
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.Location = New System.Drawing.Point(8, 22)
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.Name = "CheckBoxToplotniIzvorSTVFosilnaGoriva"
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.Size = New System.Drawing.Size(94, 20)
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.TabIndex = 28
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.Text = "Fosilna goriva"
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSTVgeotermalnaEnergija
        '
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.Location = New System.Drawing.Point(8, 102)
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.Name = "CheckBoxToplotniIzvorSTVgeotermalnaEnergija"
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.Size = New System.Drawing.Size(105, 20)
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.TabIndex = 29
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.Text = "Geotermalna en."
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSTVelektricnaEnergija
        '
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.Location = New System.Drawing.Point(8, 48)
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.Name = "CheckBoxToplotniIzvorSTVelektricnaEnergija"
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.Size = New System.Drawing.Size(90, 20)
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.TabIndex = 33
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.Text = "Električna en."
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSTVsolarnaEnergija
        '
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.Location = New System.Drawing.Point(8, 75)
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.Name = "CheckBoxToplotniIzvorSTVsolarnaEnergija"
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.Size = New System.Drawing.Size(82, 20)
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.TabIndex = 30
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.Text = "Solarna en."
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSTVenergijaVetra
        '
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.AutoSize = True
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.Location = New System.Drawing.Point(8, 155)
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.Name = "CheckBoxToplotniIzvorSTVenergijaVetra"
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.Size = New System.Drawing.Size(70, 20)
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.TabIndex = 32
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.Text = "En. vetra"
        Me.CheckBoxToplotniIzvorSTVenergijaVetra.UseVisualStyleBackColor = True
        '
        'CheckBoxToplotniIzvorSTVhidroEnergija
        '
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.AutoSize = True
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.Location = New System.Drawing.Point(8, 128)
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.Name = "CheckBoxToplotniIzvorSTVhidroEnergija"
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.Size = New System.Drawing.Size(71, 20)
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.TabIndex = 31
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.Text = "Hidro en."
        Me.CheckBoxToplotniIzvorSTVhidroEnergija.UseVisualStyleBackColor = True
        '
        'TextBoxValToplotniIzvorSTV
        '
        Me.TextBoxValToplotniIzvorSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValToplotniIzvorSTV.Location = New System.Drawing.Point(302, 425)
        Me.TextBoxValToplotniIzvorSTV.Name = "TextBoxValToplotniIzvorSTV"
        Me.TextBoxValToplotniIzvorSTV.Size = New System.Drawing.Size(478, 25)
        Me.TextBoxValToplotniIzvorSTV.TabIndex = 41
        Me.TextBoxValToplotniIzvorSTV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonToplotniIzvorSTV
        '
        Me.ButtonToplotniIzvorSTV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonToplotniIzvorSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonToplotniIzvorSTV.Location = New System.Drawing.Point(130, 425)
        Me.ButtonToplotniIzvorSTV.Name = "ButtonToplotniIzvorSTV"
        Me.ButtonToplotniIzvorSTV.Size = New System.Drawing.Size(166, 27)
        Me.ButtonToplotniIzvorSTV.TabIndex = 40
        Me.ButtonToplotniIzvorSTV.Text = "Toplotni izvor za STV"
        Me.ToolTip1.SetToolTip(Me.ButtonToplotniIzvorSTV, "Kliknite za opcije")
        Me.ButtonToplotniIzvorSTV.UseVisualStyleBackColor = True
        '
        'ComboBoxSistemSTV
        '
        Me.ComboBoxSistemSTV.BackColor = System.Drawing.Color.Aqua
        Me.ComboBoxSistemSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSistemSTV.FormattingEnabled = True
        Me.ComboBoxSistemSTV.Items.AddRange(New Object() {"-", "Lokalni", "Centralni", "Daljinski"})
        Me.ComboBoxSistemSTV.Location = New System.Drawing.Point(496, 398)
        Me.ComboBoxSistemSTV.Name = "ComboBoxSistemSTV"
        Me.ComboBoxSistemSTV.Size = New System.Drawing.Size(144, 24)
        Me.ComboBoxSistemSTV.TabIndex = 39
        Me.ComboBoxSistemSTV.Text = "..."
        '
        'TextBoxSistemSTV
        '
        Me.TextBoxSistemSTV.BackColor = System.Drawing.Color.White
        Me.TextBoxSistemSTV.Enabled = False
    End Sub

End Class
