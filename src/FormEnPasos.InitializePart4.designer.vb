Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBoxValLokalnaRegulacijaToplotnogUcinka
        '
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Name = "TextBoxValLokalnaRegulacijaToplotnogUcinka"
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.TabIndex = 49
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka.Text = "ne"
        '
        'CheckBoxLokalnaRegulacijaToplotnogUcinka
        '
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.AutoSize = True
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.Location = New System.Drawing.Point(439, 344)
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.Name = "CheckBoxLokalnaRegulacijaToplotnogUcinka"
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.Size = New System.Drawing.Size(41, 20)
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.TabIndex = 48
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.Text = "Ne"
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka.UseVisualStyleBackColor = True
        '
        'TextBoxLokalnaRegulacijaToplotnogUcinka
        '
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.BackColor = System.Drawing.Color.White
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.Enabled = False
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.Location = New System.Drawing.Point(12, 344)
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.Name = "TextBoxLokalnaRegulacijaToplotnogUcinka"
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.ReadOnly = True
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.Size = New System.Drawing.Size(421, 22)
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.TabIndex = 47
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka.Text = "Lokalna regulacija toplotnog učinka   (da/ne)"
        '
        'TextBoxValCentralnaRegulacijaToplotnogUcinka
        '
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Enabled = False
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Location = New System.Drawing.Point(590, 312)
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Name = "TextBoxValCentralnaRegulacijaToplotnogUcinka"
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.TabIndex = 46
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka.Text = "ne"
        '
        'CheckBoxCentralnaRegulacijaToplotnogUcinka
        '
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.AutoSize = True
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.Location = New System.Drawing.Point(439, 315)
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.Name = "CheckBoxCentralnaRegulacijaToplotnogUcinka"
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.Size = New System.Drawing.Size(41, 20)
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.TabIndex = 45
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.Text = "Ne"
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka.UseVisualStyleBackColor = True
        '
        'TextBoxCentralnaRegulacijaToplotnogUcinka
        '
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.BackColor = System.Drawing.Color.White
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.Enabled = False
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.Location = New System.Drawing.Point(12, 314)
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.Name = "TextBoxCentralnaRegulacijaToplotnogUcinka"
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.ReadOnly = True
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.Size = New System.Drawing.Size(421, 22)
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.TabIndex = 44
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka.Text = "Centralna regulacija toplotnog učinka   (da/ne)"
        '
        'CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora
        '
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.AutoSize = True
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Location = New System.Drawing.Point(439, 288)
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Name = "CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora"
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Size = New System.Drawing.Size(41, 20)
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.TabIndex = 43
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Text = "Ne"
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora.UseVisualStyleBackColor = True
        '
        'TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora
        '
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Enabled = False
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Location = New System.Drawing.Point(590, 284)
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Name = "TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora"
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.TabIndex = 42
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora.Text = "ne"
        '
        'TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora
        '
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.BackColor = System.Drawing.Color.White
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Enabled = False
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Location = New System.Drawing.Point(12, 284)
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Name = "TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora"
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.ReadOnly = True
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Size = New System.Drawing.Size(421, 22)
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.TabIndex = 41
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora.Text = "Automatska regulacija rada kotla-izvora   (da/ne)"
        '
        'TextBoxPodaciOnacinuRegulacije
        '
        Me.TextBoxPodaciOnacinuRegulacije.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPodaciOnacinuRegulacije.Enabled = False
        Me.TextBoxPodaciOnacinuRegulacije.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOnacinuRegulacije.Location = New System.Drawing.Point(12, 257)
        Me.TextBoxPodaciOnacinuRegulacije.Name = "TextBoxPodaciOnacinuRegulacije"
        Me.TextBoxPodaciOnacinuRegulacije.ReadOnly = True
        Me.TextBoxPodaciOnacinuRegulacije.Size = New System.Drawing.Size(739, 25)
        Me.TextBoxPodaciOnacinuRegulacije.TabIndex = 40
        Me.TextBoxPodaciOnacinuRegulacije.Text = "Podaci o načinu regulacije"
        '
        'TextBoxValEmisijaCO2
        '
        Me.TextBoxValEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValEmisijaCO2.Location = New System.Drawing.Point(590, 227)
        Me.TextBoxValEmisijaCO2.Name = "TextBoxValEmisijaCO2"
        Me.TextBoxValEmisijaCO2.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValEmisijaCO2.TabIndex = 39
        '
        'TextBoxEmisijaCO2
        '
        Me.TextBoxEmisijaCO2.BackColor = System.Drawing.Color.White
        Me.TextBoxEmisijaCO2.Enabled = False
        Me.TextBoxEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEmisijaCO2.Location = New System.Drawing.Point(12, 227)
        Me.TextBoxEmisijaCO2.Name = "TextBoxEmisijaCO2"
        Me.TextBoxEmisijaCO2.ReadOnly = True
        Me.TextBoxEmisijaCO2.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxEmisijaCO2.TabIndex = 38
        Me.TextBoxEmisijaCO2.Text = "Emisija CO₂   [kg/m²a]"
        '
        'TextBoxValDonjaToplotnaMoc
        '
        Me.TextBoxValDonjaToplotnaMoc.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValDonjaToplotnaMoc.Location = New System.Drawing.Point(590, 197)
        Me.TextBoxValDonjaToplotnaMoc.Name = "TextBoxValDonjaToplotnaMoc"
        Me.TextBoxValDonjaToplotnaMoc.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValDonjaToplotnaMoc.TabIndex = 37
        '
        'TextBoxDonjaToplotnaMoc
        '
        Me.TextBoxDonjaToplotnaMoc.BackColor = System.Drawing.Color.White
        Me.TextBoxDonjaToplotnaMoc.Enabled = False
        Me.TextBoxDonjaToplotnaMoc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDonjaToplotnaMoc.Location = New System.Drawing.Point(12, 197)
        Me.TextBoxDonjaToplotnaMoc.Name = "TextBoxDonjaToplotnaMoc"
        Me.TextBoxDonjaToplotnaMoc.ReadOnly = True
        Me.TextBoxDonjaToplotnaMoc.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxDonjaToplotnaMoc.TabIndex = 36
        Me.TextBoxDonjaToplotnaMoc.Text = "Donja toplotna moć     [kWh/kg] [kWh/m3]"
        '
        'TextBoxValEnergent
        '
        Me.TextBoxValEnergent.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValEnergent.Location = New System.Drawing.Point(449, 167)
        Me.TextBoxValEnergent.Name = "TextBoxValEnergent"
        Me.TextBoxValEnergent.Size = New System.Drawing.Size(302, 25)
        Me.TextBoxValEnergent.TabIndex = 35
        '
        'TextBoxEnergent
        '
        Me.TextBoxEnergent.BackColor = System.Drawing.Color.White
        Me.TextBoxEnergent.Enabled = False
        Me.TextBoxEnergent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnergent.Location = New System.Drawing.Point(12, 167)
        Me.TextBoxEnergent.Name = "TextBoxEnergent"
        Me.TextBoxEnergent.ReadOnly = True
        Me.TextBoxEnergent.Size = New System.Drawing.Size(431, 22)
        Me.TextBoxEnergent.TabIndex = 34
        Me.TextBoxEnergent.Text = "Energent"
        '
        'TextBoxValGodinaUgradnje
        '
        Me.TextBoxValGodinaUgradnje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValGodinaUgradnje.Location = New System.Drawing.Point(590, 137)
        Me.TextBoxValGodinaUgradnje.Name = "TextBoxValGodinaUgradnje"
        Me.TextBoxValGodinaUgradnje.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValGodinaUgradnje.TabIndex = 33
        '
        'TextBoxGodinaUgradnje
        '
        Me.TextBoxGodinaUgradnje.BackColor = System.Drawing.Color.White
        Me.TextBoxGodinaUgradnje.Enabled = False
        Me.TextBoxGodinaUgradnje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodinaUgradnje.Location = New System.Drawing.Point(12, 137)
        Me.TextBoxGodinaUgradnje.Name = "TextBoxGodinaUgradnje"
        Me.TextBoxGodinaUgradnje.ReadOnly = True
        Me.TextBoxGodinaUgradnje.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxGodinaUgradnje.TabIndex = 32
        Me.TextBoxGodinaUgradnje.Text = "Godina ugradnje"
        '
        'TextBoxValEfikasnost
        '
        Me.TextBoxValEfikasnost.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValEfikasnost.Location = New System.Drawing.Point(590, 107)
        Me.TextBoxValEfikasnost.Name = "TextBoxValEfikasnost"
        Me.TextBoxValEfikasnost.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValEfikasnost.TabIndex = 31
        '
        'TextBoxEfikasnost
        '
        Me.TextBoxEfikasnost.BackColor = System.Drawing.Color.White
        Me.TextBoxEfikasnost.Enabled = False
        Me.TextBoxEfikasnost.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEfikasnost.Location = New System.Drawing.Point(12, 107)
        Me.TextBoxEfikasnost.Name = "TextBoxEfikasnost"
        Me.TextBoxEfikasnost.ReadOnly = True
        Me.TextBoxEfikasnost.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxEfikasnost.TabIndex = 30
        Me.TextBoxEfikasnost.Text = "Efikasnost, stepen korisnosti  [%]"
        '
        'TextBoxValInstalisaniKapacitet
        '
        Me.TextBoxValInstalisaniKapacitet.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValInstalisaniKapacitet.Location = New System.Drawing.Point(590, 78)
        Me.TextBoxValInstalisaniKapacitet.Name = "TextBoxValInstalisaniKapacitet"
        Me.TextBoxValInstalisaniKapacitet.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValInstalisaniKapacitet.TabIndex = 29
        '
        'TextBoxInstalisaniKapacitet
        '
        Me.TextBoxInstalisaniKapacitet.BackColor = System.Drawing.Color.White
        Me.TextBoxInstalisaniKapacitet.Enabled = False
        Me.TextBoxInstalisaniKapacitet.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInstalisaniKapacitet.Location = New System.Drawing.Point(12, 77)
        Me.TextBoxInstalisaniKapacitet.Name = "TextBoxInstalisaniKapacitet"
        Me.TextBoxInstalisaniKapacitet.ReadOnly = True
        Me.TextBoxInstalisaniKapacitet.Size = New System.Drawing.Size(572, 22)
        Me.TextBoxInstalisaniKapacitet.TabIndex = 28
        Me.TextBoxInstalisaniKapacitet.Text = "Instalisani kapacitet   [kW]"
        '
        'TextBoxValUredjajKojiSeKoristiKaoIzvor
        '
        Me.TextBoxValUredjajKojiSeKoristiKaoIzvor.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValUredjajKojiSeKoristiKaoIzvor.Location = New System.Drawing.Point(590, 48)
        Me.TextBoxValUredjajKojiSeKoristiKaoIzvor.Name = "TextBoxValUredjajKojiSeKoristiKaoIzvor"
        Me.TextBoxValUredjajKojiSeKoristiKaoIzvor.Size = New System.Drawing.Size(161, 25)
        Me.TextBoxValUredjajKojiSeKoristiKaoIzvor.TabIndex = 27
        '
        'ComboBoxUredjajKojiSeKoristiKaoIzvor
        '
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.BackColor = System.Drawing.Color.Aqua
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.FormattingEnabled = True
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.Items.AddRange(New Object() {"-", "Kotao", "Toplotna podstanica", "Toplotna pumpa"})
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.Location = New System.Drawing.Point(439, 48)
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.Name = "ComboBoxUredjajKojiSeKoristiKaoIzvor"
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.Size = New System.Drawing.Size(145, 28)
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.TabIndex = 26
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor.Text = "..."
        '
        'TextBoxUredjajKojiSeKoristiKaoIzvor
        '
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.BackColor = System.Drawing.Color.White
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.Enabled = False
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.Location = New System.Drawing.Point(12, 47)
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.Name = "TextBoxUredjajKojiSeKoristiKaoIzvor"
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.ReadOnly = True
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.Size = New System.Drawing.Size(421, 22)
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.TabIndex = 24
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor.Text = "Uredjaj koji se koristi kao izvor (kotao, toplotna podstanica, toplotna pumpa)"
        '
        'TextBoxPodaciOsistemuGrejanja
        '
        Me.TextBoxPodaciOsistemuGrejanja.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPodaciOsistemuGrejanja.Enabled = False
        Me.TextBoxPodaciOsistemuGrejanja.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOsistemuGrejanja.Location = New System.Drawing.Point(12, 13)
        Me.TextBoxPodaciOsistemuGrejanja.Name = "TextBoxPodaciOsistemuGrejanja"
        Me.TextBoxPodaciOsistemuGrejanja.ReadOnly = True
        Me.TextBoxPodaciOsistemuGrejanja.Size = New System.Drawing.Size(739, 25)
        Me.TextBoxPodaciOsistemuGrejanja.TabIndex = 1
        Me.TextBoxPodaciOsistemuGrejanja.Text = "Podaci o sistemu grejanja"
        '
        'TabPage3b
        '
        Me.TabPage3b.BackColor = System.Drawing.Color.White
        Me.TabPage3b.Controls.Add(Me.GroupBox3_2)
        Me.TabPage3b.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3b.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3b.Name = "TabPage3b"
        Me.TabPage3b.Size = New System.Drawing.Size(816, 614)
        Me.TabPage3b.TabIndex = 3
        Me.TabPage3b.Text = "str.3/2"
        '
        'GroupBox3_2
        '
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjaIsporucenaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjaPrimarnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.CheckBoxGodisnjaEmisijaCO2)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxKWh4)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxKWh3)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaIzmerenaElektricnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaIzmerenaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxPodaciOizmerenojPotrosnjiEnergije)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaEmisijaCO2)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaEmisijaCO2)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaPrimarnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaPrimarnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaIsporucenaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaIsporucenaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxKWh2)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxKWh1)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaEmisijaCO2)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaPrimarnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaIsporucenaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaPotrebnaToplotnaEnergija)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjiToplotniGubiciSistemaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaPotrebnaToplotaZaSTV)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje)
        Me.GroupBox3_2.Controls.Add(Me.TextBoxEnergetskePotrebeZgrade)
        Me.GroupBox3_2.Location = New System.Drawing.Point(15, 3)
        Me.GroupBox3_2.Name = "GroupBox3_2"
        Me.GroupBox3_2.Size = New System.Drawing.Size(779, 589)
        Me.GroupBox3_2.TabIndex = 111
        Me.GroupBox3_2.TabStop = False
        '
        'CheckBoxGodisnjaPotrebnaToplotnaEnergija
        '
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.AutoSize = True
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.Location = New System.Drawing.Point(696, 192)
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.Name = "CheckBoxGodisnjaPotrebnaToplotnaEnergija"
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.TabIndex = 110
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjiToplotniGubiciSistemaSTV
        '
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.AutoSize = True
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.Location = New System.Drawing.Point(696, 157)
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.Name = "CheckBoxGodisnjiToplotniGubiciSistemaSTV"
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.TabIndex = 109
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje
        '
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.AutoSize = True
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Location = New System.Drawing.Point(696, 123)
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Name = "CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje"
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.TabIndex = 108
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjaPotrebnaToplotaZaSTV
        '
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.AutoSize = True
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.Location = New System.Drawing.Point(696, 86)
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.Name = "CheckBoxGodisnjaPotrebnaToplotaZaSTV"
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.TabIndex = 107
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjaPotrebnaToplotaZaGrejanje
        '
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.AutoSize = True
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.Location = New System.Drawing.Point(696, 53)
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.Name = "CheckBoxGodisnjaPotrebnaToplotaZaGrejanje"
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.TabIndex = 106
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjaIsporucenaEnergija
        '
        Me.CheckBoxGodisnjaIsporucenaEnergija.AutoSize = True
        Me.CheckBoxGodisnjaIsporucenaEnergija.Location = New System.Drawing.Point(696, 227)
        Me.CheckBoxGodisnjaIsporucenaEnergija.Name = "CheckBoxGodisnjaIsporucenaEnergija"
        Me.CheckBoxGodisnjaIsporucenaEnergija.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjaIsporucenaEnergija.TabIndex = 105
        Me.CheckBoxGodisnjaIsporucenaEnergija.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjaIsporucenaEnergija, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjaIsporucenaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjaPrimarnaEnergija
        '
        Me.CheckBoxGodisnjaPrimarnaEnergija.AutoSize = True
        Me.CheckBoxGodisnjaPrimarnaEnergija.Location = New System.Drawing.Point(696, 259)
        Me.CheckBoxGodisnjaPrimarnaEnergija.Name = "CheckBoxGodisnjaPrimarnaEnergija"
        Me.CheckBoxGodisnjaPrimarnaEnergija.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjaPrimarnaEnergija.TabIndex = 104
        Me.CheckBoxGodisnjaPrimarnaEnergija.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjaPrimarnaEnergija, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjaPrimarnaEnergija.UseVisualStyleBackColor = True
        '
        'CheckBoxGodisnjaEmisijaCO2
        '
        Me.CheckBoxGodisnjaEmisijaCO2.AutoSize = True
        Me.CheckBoxGodisnjaEmisijaCO2.Location = New System.Drawing.Point(696, 299)
        Me.CheckBoxGodisnjaEmisijaCO2.Name = "CheckBoxGodisnjaEmisijaCO2"
        Me.CheckBoxGodisnjaEmisijaCO2.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxGodisnjaEmisijaCO2.TabIndex = 103
        Me.CheckBoxGodisnjaEmisijaCO2.Text = "Auto input"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGodisnjaEmisijaCO2, "Automatsko izračunavanje po m²")
        Me.CheckBoxGodisnjaEmisijaCO2.UseVisualStyleBackColor = True
        '
        'TextBoxKWh4
        '
        Me.TextBoxKWh4.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxKWh4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKWh4.Location = New System.Drawing.Point(553, 361)
        Me.TextBoxKWh4.Name = "TextBoxKWh4"
        Me.TextBoxKWh4.ReadOnly = True
        Me.TextBoxKWh4.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxKWh4.TabIndex = 100
        Me.TextBoxKWh4.Text = "[kWh/m²a]"
        Me.TextBoxKWh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxKWh3
        '
        Me.TextBoxKWh3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxKWh3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKWh3.Location = New System.Drawing.Point(410, 361)
        Me.TextBoxKWh3.Name = "TextBoxKWh3"
        Me.TextBoxKWh3.ReadOnly = True
        Me.TextBoxKWh3.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxKWh3.TabIndex = 99
        Me.TextBoxKWh3.Text = "[kWh/a]"
        Me.TextBoxKWh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxVal2GodisnjaIzmerenaElektricnaEnergija
        '
        Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija.Location = New System.Drawing.Point(553, 500)
        Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija.Name = "TextBoxVal2GodisnjaIzmerenaElektricnaEnergija"
        Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija.TabIndex = 96
        '
        'TextBoxVal1GodisnjaIzmerenaElektricnaEnergija
        '
        Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.Location = New System.Drawing.Point(410, 500)
        Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.Name = "TextBoxVal1GodisnjaIzmerenaElektricnaEnergija"
        Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija.TabIndex = 95
        '
        'TextBoxVal2GodisnjaIzmerenaToplotnaEnergija
        '
        Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija.Location = New System.Drawing.Point(553, 465)
        Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija.Name = "TextBoxVal2GodisnjaIzmerenaToplotnaEnergija"
        Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija.TabIndex = 94
        '
        'TextBoxVal1GodisnjaIzmerenaToplotnaEnergija
        '
        Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.Location = New System.Drawing.Point(410, 465)
        Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.Name = "TextBoxVal1GodisnjaIzmerenaToplotnaEnergija"
        Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija.TabIndex = 93
        '
        'TextBoxVal2GodisnjaIzmerenaToplotaZaSTV
        '
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV.Location = New System.Drawing.Point(553, 430)
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV.Name = "TextBoxVal2GodisnjaIzmerenaToplotaZaSTV"
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV.TabIndex = 92
        '
        'TextBoxVal1GodisnjaIzmerenaToplotaZaSTV
        '
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.Location = New System.Drawing.Point(410, 430)
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.Name = "TextBoxVal1GodisnjaIzmerenaToplotaZaSTV"
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV.TabIndex = 91
        '
        'TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje
        '
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje.Location = New System.Drawing.Point(553, 396)
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje.Name = "TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje"
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje.TabIndex = 90
        '
        'TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje
        '
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.Location = New System.Drawing.Point(410, 396)
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.Name = "TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje"
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje.TabIndex = 89
        '
        'TextBoxGodisnjaIzmerenaElektricnaEnergija
        '
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.Enabled = False
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.Location = New System.Drawing.Point(9, 500)
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.Name = "TextBoxGodisnjaIzmerenaElektricnaEnergija"
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.ReadOnly = True
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.TabIndex = 88
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija.Text = "Godišnja izmerena električna energija"
        '
        'TextBoxGodisnjaIzmerenaToplotnaEnergija
        '
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.Enabled = False
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.Location = New System.Drawing.Point(9, 465)
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.Name = "TextBoxGodisnjaIzmerenaToplotnaEnergija"
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.ReadOnly = True
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.TabIndex = 87
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija.Text = "Godišnja izmerena toplotna energija"
        '
        'TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV
        '
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Enabled = False
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Location = New System.Drawing.Point(9, 430)
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Name = "TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV"
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.ReadOnly = True
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.TabIndex = 86
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV.Text = "Godišnja izmerena toplota za pripremu STV"
        '
        'TextBoxGodisnjaIzmerenaToplotaZaGrejanje
        '
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Enabled = False
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Location = New System.Drawing.Point(9, 396)
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Name = "TextBoxGodisnjaIzmerenaToplotaZaGrejanje"
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.ReadOnly = True
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.TabIndex = 85
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje.Text = "Godišnja izmerena toplota za grejanje"
        '
        'TextBoxPodaciOizmerenojPotrosnjiEnergije
        '
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.Enabled = False
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.Location = New System.Drawing.Point(9, 361)
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.Name = "TextBoxPodaciOizmerenojPotrosnjiEnergije"
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.ReadOnly = True
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.Size = New System.Drawing.Size(395, 25)
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.TabIndex = 84
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije.Text = "Podaci o izmerenoj potrošnji energije"
        Me.ToolTip1.SetToolTip(Me.TextBoxPodaciOizmerenojPotrosnjiEnergije, "Mogućnost unošenja podataka za postojeće zgrade kada postoje podaci za poslednje " & _
                "tri godine")
        '
        'TextBoxVal2GodisnjaEmisijaCO2
        '
        Me.TextBoxVal2GodisnjaEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaEmisijaCO2.Location = New System.Drawing.Point(553, 291)
        Me.TextBoxVal2GodisnjaEmisijaCO2.Name = "TextBoxVal2GodisnjaEmisijaCO2"
        Me.TextBoxVal2GodisnjaEmisijaCO2.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaEmisijaCO2.TabIndex = 83
        '
        'TextBoxVal1GodisnjaEmisijaCO2
        '
        Me.TextBoxVal1GodisnjaEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaEmisijaCO2.Location = New System.Drawing.Point(410, 291)
        Me.TextBoxVal1GodisnjaEmisijaCO2.Name = "TextBoxVal1GodisnjaEmisijaCO2"
        Me.TextBoxVal1GodisnjaEmisijaCO2.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaEmisijaCO2.TabIndex = 82
        '
        'TextBoxVal2GodisnjaPrimarnaEnergija
        '
        Me.TextBoxVal2GodisnjaPrimarnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaPrimarnaEnergija.Location = New System.Drawing.Point(553, 256)
        Me.TextBoxVal2GodisnjaPrimarnaEnergija.Name = "TextBoxVal2GodisnjaPrimarnaEnergija"
        Me.TextBoxVal2GodisnjaPrimarnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaPrimarnaEnergija.TabIndex = 81
        '
        'TextBoxVal1GodisnjaPrimarnaEnergija
        '
        Me.TextBoxVal1GodisnjaPrimarnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaPrimarnaEnergija.Location = New System.Drawing.Point(410, 256)
        Me.TextBoxVal1GodisnjaPrimarnaEnergija.Name = "TextBoxVal1GodisnjaPrimarnaEnergija"
        Me.TextBoxVal1GodisnjaPrimarnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaPrimarnaEnergija.TabIndex = 80
        '
        'TextBoxVal2GodisnjaIsporucenaEnergija
        '
        Me.TextBoxVal2GodisnjaIsporucenaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaIsporucenaEnergija.Location = New System.Drawing.Point(553, 222)
        Me.TextBoxVal2GodisnjaIsporucenaEnergija.Name = "TextBoxVal2GodisnjaIsporucenaEnergija"
        Me.TextBoxVal2GodisnjaIsporucenaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaIsporucenaEnergija.TabIndex = 79
        '
        'TextBoxVal1GodisnjaIsporucenaEnergija
        '
        Me.TextBoxVal1GodisnjaIsporucenaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaIsporucenaEnergija.Location = New System.Drawing.Point(410, 222)
        Me.TextBoxVal1GodisnjaIsporucenaEnergija.Name = "TextBoxVal1GodisnjaIsporucenaEnergija"
        Me.TextBoxVal1GodisnjaIsporucenaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaIsporucenaEnergija.TabIndex = 78
        '
        'TextBoxVal2GodisnjaPotrebnaToplotnaEnergija
        '
        Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.Location = New System.Drawing.Point(553, 187)
        Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.Name = "TextBoxVal2GodisnjaPotrebnaToplotnaEnergija"
        Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija.TabIndex = 77
        '
        'TextBoxVal1GodisnjaPotrebnaToplotnaEnergija
        '
        Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Location = New System.Drawing.Point(410, 187)
        Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Name = "TextBoxVal1GodisnjaPotrebnaToplotnaEnergija"
        Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija.TabIndex = 76
        '
        'TextBoxVal2GodisnjiToplotniGubiciSistemaSTV
        '
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.Location = New System.Drawing.Point(553, 152)
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.Name = "TextBoxVal2GodisnjiToplotniGubiciSistemaSTV"
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV.TabIndex = 75
        '
        'TextBoxVal1GodisnjiToplotniGubiciSistemaSTV
        '
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Location = New System.Drawing.Point(410, 152)
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Name = "TextBoxVal1GodisnjiToplotniGubiciSistemaSTV"
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV.TabIndex = 74
        '
        'TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje
        '
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.Location = New System.Drawing.Point(553, 118)
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.Name = "TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje"
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje.TabIndex = 73
        '
        'TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje
        '
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Location = New System.Drawing.Point(410, 118)
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Name = "TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje"
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje.TabIndex = 72
        '
        'TextBoxVal2GodisnjaPotrebnaToplotaZaSTV
        '
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.Location = New System.Drawing.Point(553, 83)
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.Name = "TextBoxVal2GodisnjaPotrebnaToplotaZaSTV"
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV.TabIndex = 71
        '
        'TextBoxVal1GodisnjaPotrebnaToplotaZaSTV
        '
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Location = New System.Drawing.Point(410, 83)
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Name = "TextBoxVal1GodisnjaPotrebnaToplotaZaSTV"
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV.TabIndex = 70
        '
        'TextBoxKWh2
        '
        Me.TextBoxKWh2.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxKWh2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKWh2.Location = New System.Drawing.Point(553, 14)
        Me.TextBoxKWh2.Name = "TextBoxKWh2"
        Me.TextBoxKWh2.ReadOnly = True
        Me.TextBoxKWh2.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxKWh2.TabIndex = 69
        Me.TextBoxKWh2.Text = "[kWh/m²a]"
        Me.TextBoxKWh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxKWh1
        '
        Me.TextBoxKWh1.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxKWh1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKWh1.Location = New System.Drawing.Point(410, 14)
        Me.TextBoxKWh1.Name = "TextBoxKWh1"
        Me.TextBoxKWh1.ReadOnly = True
        Me.TextBoxKWh1.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxKWh1.TabIndex = 68
        Me.TextBoxKWh1.Text = "[kWh/a]"
        Me.TextBoxKWh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje
        '
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.Location = New System.Drawing.Point(553, 48)
    End Sub

End Class
