Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEnPasos))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1a = New System.Windows.Forms.TabPage()
        Me.TextBoxQhNd = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonSlika1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBoxSlika1 = New System.Windows.Forms.TextBox()
        Me.ButtonBrowse1 = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.RadioButtonCirilica = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLatinica = New System.Windows.Forms.RadioButton()
        Me.TextBoxQhNdRel = New System.Windows.Forms.TextBox()
        Me.TextBoxEnergetskiPasos = New System.Windows.Forms.TextBox()
        Me.DataGridViewEnergetskiRazred = New System.Windows.Forms.DataGridView()
        Me.ColumnEnergetskiRazred = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnColor = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnQh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnQhNove = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnQhPostojece = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMarker = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TextBoxProracun = New System.Windows.Forms.TextBox()
        Me.TextBoxValNetoPovrsina = New System.Windows.Forms.TextBox()
        Me.TextBoxNetoPovrsina = New System.Windows.Forms.TextBox()
        Me.TextBoxValGodinaRekonstrukcije = New System.Windows.Forms.TextBox()
        Me.TextBoxGodinaRekonstrukcije = New System.Windows.Forms.TextBox()
        Me.TextBoxValGodinaIzgradnje = New System.Windows.Forms.TextBox()
        Me.TextBoxGodinaIzgradnje = New System.Windows.Forms.TextBox()
        Me.TextBoxValIzvodjac = New System.Windows.Forms.TextBox()
        Me.TextBoxIzvodjac = New System.Windows.Forms.TextBox()
        Me.TextBoxValVlasnikInvestitor = New System.Windows.Forms.TextBox()
        Me.TextBoxVlasnikInvestitor = New System.Windows.Forms.TextBox()
        Me.TextBoxValKatastarskaParcela = New System.Windows.Forms.TextBox()
        Me.TextBoxKatastarskaParcela = New System.Windows.Forms.TextBox()
        Me.TextBoxValZgrada = New System.Windows.Forms.TextBox()
        Me.TextBoxValNamenaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxNamenaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxValKategorijaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxValMestoAdresa = New System.Windows.Forms.TextBox()
        Me.TextBoxMestoAdresa = New System.Windows.Forms.TextBox()
        Me.TextBoxKategorijaZgrade = New System.Windows.Forms.TextBox()
        Me.CheckBoxZgradaPostojeca = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZgradaNova = New System.Windows.Forms.CheckBox()
        Me.TextBoxZgrada = New System.Windows.Forms.TextBox()
        Me.TextBoxNaslov = New System.Windows.Forms.TextBox()
        Me.TabPage1b = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBoxPotpisOdgovornogInzenjera = New System.Windows.Forms.TextBox()
        Me.TextBoxMP = New System.Windows.Forms.TextBox()
        Me.TextBoxPotpis = New System.Windows.Forms.TextBox()
        Me.TextBoxPotpisOdgovornogLica = New System.Windows.Forms.TextBox()
        Me.TextBoxValRokVazenja = New System.Windows.Forms.TextBox()
        Me.TextBoxValDatumIzdavanja = New System.Windows.Forms.TextBox()
        Me.TextBoxDatumIzdavanja = New System.Windows.Forms.TextBox()
        Me.TextBoxValBrojPasoša = New System.Windows.Forms.TextBox()
        Me.TextBoxBrojPasoša = New System.Windows.Forms.TextBox()
        Me.TextBoxValOdgovorniInzenjer = New System.Windows.Forms.TextBox()
        Me.TextBoxOdgovorniInzenjer = New System.Windows.Forms.TextBox()
        Me.TextBoxValOvlascenaOrganizacija = New System.Windows.Forms.TextBox()
        Me.TextBoxOvlascenaOrganizacija = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOlicu = New System.Windows.Forms.TextBox()
        Me.TabPage2a = New System.Windows.Forms.TabPage()
        Me.TextBoxValUdeoOIE = New System.Windows.Forms.TextBox()
        Me.TextBoxUdeoOIE = New System.Windows.Forms.TextBox()
        Me.TextBoxValVrstaInacinKoriscenjaSistemaSaOIE = New System.Windows.Forms.TextBox()
        Me.TextBoxVrstaInacinKoriscenjaSistemaSaOIE = New System.Windows.Forms.TextBox()
        Me.GroupBoxIzvorEnergijeZaVentilaciju = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija = New System.Windows.Forms.CheckBox()
        Me.TextBoxValIzvorEnergijeZaVentilaciju = New System.Windows.Forms.TextBox()
        Me.ButtonIzvorEnergijeZaVentilaciju = New System.Windows.Forms.Button()
        Me.TextBoxValVentilacija = New System.Windows.Forms.TextBox()
        Me.ComboBoxVentilacija = New System.Windows.Forms.ComboBox()
        Me.TextBoxVentilacija = New System.Windows.Forms.TextBox()
        Me.TextBoxValIzvorEnergijeZaHladjenje = New System.Windows.Forms.TextBox()
        Me.GroupBoxIzvorEnergijeZaHladjenje = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija = New System.Windows.Forms.CheckBox()
        Me.ButtonIzvorEnergijeZaHladjenje = New System.Windows.Forms.Button()
        Me.TextBoxValSistemZaHladjenje = New System.Windows.Forms.TextBox()
        Me.ComboBoxSistemZaHladjenje = New System.Windows.Forms.ComboBox()
        Me.TextBoxSistemZaHladjenje = New System.Windows.Forms.TextBox()
        Me.GroupBoxToplotniIzvorSTV = New System.Windows.Forms.GroupBox()
        Me.ButtonHideGroupToplotniIzvorSTV = New System.Windows.Forms.Button()
        Me.CheckBoxToplotniIzvorSTVFosilnaGoriva = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorSTVgeotermalnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorSTVelektricnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorSTVsolarnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorSTVenergijaVetra = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorSTVhidroEnergija = New System.Windows.Forms.CheckBox()
        Me.TextBoxValToplotniIzvorSTV = New System.Windows.Forms.TextBox()
        Me.ButtonToplotniIzvorSTV = New System.Windows.Forms.Button()
        Me.ComboBoxSistemSTV = New System.Windows.Forms.ComboBox()
        Me.TextBoxSistemSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxValSistemSTV = New System.Windows.Forms.TextBox()
        Me.GroupBoxToplotniIzvor = New System.Windows.Forms.GroupBox()
        Me.ButtonHideGroupToplotniIzvor = New System.Windows.Forms.Button()
        Me.CheckBoxToplotniIzvorFosilnaGoriva = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorGeotermalnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorElektricnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorSolarnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorEnergijaVetra = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToplotniIzvorHidroEnergija = New System.Windows.Forms.CheckBox()
        Me.ButtonToplotniIzvor = New System.Windows.Forms.Button()
        Me.TextBoxValToplotniIzvorSistemZaGrejanje = New System.Windows.Forms.TextBox()
        Me.ComboBoxSistemZaGrejanje = New System.Windows.Forms.ComboBox()
        Me.TextBoxValSistemZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxSistemZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOtermotehnickimSistemima = New System.Windows.Forms.TextBox()
        Me.TextBoxValUnutrasnjaTemperaturaZaZimskiPeriod = New System.Windows.Forms.TextBox()
        Me.TextBoxUnutrasnjaTemperaturaZaZimskiPeriod = New System.Windows.Forms.TextBox()
        Me.TextBoxValSrednjaTemperaturaGrejnogPerioda = New System.Windows.Forms.TextBox()
        Me.TextBoxSrednjaTemperaturaGrejnogPerioda = New System.Windows.Forms.TextBox()
        Me.TextBoxValBrojDanaGrejneSezone = New System.Windows.Forms.TextBox()
        Me.TextBoxBrojDanaGrejneSezone = New System.Windows.Forms.TextBox()
        Me.TextBoxValBrojStepenDanaGrejanja = New System.Windows.Forms.TextBox()
        Me.TextBoxBrojStepenDanaGrejanja = New System.Windows.Forms.TextBox()
        Me.TextBoxValLokacija = New System.Windows.Forms.TextBox()
        Me.TextBoxLokacija = New System.Windows.Forms.TextBox()
        Me.TextBoxKlimatskiPodaci = New System.Windows.Forms.TextBox()
        Me.TextBoxValQh = New System.Windows.Forms.TextBox()
        Me.TextBoxQh = New System.Windows.Forms.TextBox()
        Me.TextBoxValHprimT = New System.Windows.Forms.TextBox()
        Me.TextBoxHPrimT = New System.Windows.Forms.TextBox()
        Me.TextBoxValFaktorOblika = New System.Windows.Forms.TextBox()
        Me.TextBoxFaktorOblika = New System.Windows.Forms.TextBox()
        Me.TextBoxValZapreminaGrejanogDelaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxZapreminaGrejanogDelaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxValPovrsinaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxPovrsinaZgrade = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOzgradi = New System.Windows.Forms.TextBox()
        Me.TabPage2b = New System.Windows.Forms.TabPage()
        Me.CheckBoxPrintNum = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPrintFx = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPrintA = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPrintPos = New System.Windows.Forms.CheckBox()
        Me.DataGridPozicije = New System.Windows.Forms.DataGridView()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUmax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnZadovoljava = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3a = New System.Windows.Forms.TabPage()
        Me.GroupBox3_1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxValVentilacioniGubici = New System.Windows.Forms.TextBox()
        Me.TextBoxValUkupniGubiciToplote = New System.Windows.Forms.TextBox()
        Me.TextBoxUkupniGubiciToplote = New System.Windows.Forms.TextBox()
        Me.TextBoxVentilacioniGubici = New System.Windows.Forms.TextBox()
        Me.TextBoxTransmisioniGubiciKrozTransparentniDeoOmotaca = New System.Windows.Forms.TextBox()
        Me.TextBoxValTransmisioniGubiciKrozTransparentniDeoOmotaca = New System.Windows.Forms.TextBox()
        Me.TextBoxValTransmisioniGubiciKrozNetransparentniDeoOmotaca = New System.Windows.Forms.TextBox()
        Me.TextBoxTransmisioniGubiciKrozNetransparentniDeoOmotaca = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOgubicimaToplote = New System.Windows.Forms.TextBox()
        Me.TextBoxValSezonskiPrekidUraduSistema = New System.Windows.Forms.TextBox()
        Me.TextBoxSezonskiPrekidUraduSistema = New System.Windows.Forms.TextBox()
        Me.TextBoxValNedeljniPrekidUraduSistema = New System.Windows.Forms.TextBox()
        Me.TextBoxNedeljniPrekidUraduSistema = New System.Windows.Forms.TextBox()
        Me.TextBoxValDnevniPrekidUraduSistema = New System.Windows.Forms.TextBox()
        Me.TextBoxDnevniPrekidUraduSistema = New System.Windows.Forms.TextBox()
        Me.TextBoxValLokalnaRegulacijaToplotnogUcinka = New System.Windows.Forms.TextBox()
        Me.CheckBoxLokalnaRegulacijaToplotnogUcinka = New System.Windows.Forms.CheckBox()
        Me.TextBoxLokalnaRegulacijaToplotnogUcinka = New System.Windows.Forms.TextBox()
        Me.TextBoxValCentralnaRegulacijaToplotnogUcinka = New System.Windows.Forms.TextBox()
        Me.CheckBoxCentralnaRegulacijaToplotnogUcinka = New System.Windows.Forms.CheckBox()
        Me.TextBoxCentralnaRegulacijaToplotnogUcinka = New System.Windows.Forms.TextBox()
        Me.CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora = New System.Windows.Forms.CheckBox()
        Me.TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora = New System.Windows.Forms.TextBox()
        Me.TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOnacinuRegulacije = New System.Windows.Forms.TextBox()
        Me.TextBoxValEmisijaCO2 = New System.Windows.Forms.TextBox()
        Me.TextBoxEmisijaCO2 = New System.Windows.Forms.TextBox()
        Me.TextBoxValDonjaToplotnaMoc = New System.Windows.Forms.TextBox()
        Me.TextBoxDonjaToplotnaMoc = New System.Windows.Forms.TextBox()
        Me.TextBoxValEnergent = New System.Windows.Forms.TextBox()
        Me.TextBoxEnergent = New System.Windows.Forms.TextBox()
        Me.TextBoxValGodinaUgradnje = New System.Windows.Forms.TextBox()
        Me.TextBoxGodinaUgradnje = New System.Windows.Forms.TextBox()
        Me.TextBoxValEfikasnost = New System.Windows.Forms.TextBox()
        Me.TextBoxEfikasnost = New System.Windows.Forms.TextBox()
        Me.TextBoxValInstalisaniKapacitet = New System.Windows.Forms.TextBox()
        Me.TextBoxInstalisaniKapacitet = New System.Windows.Forms.TextBox()
        Me.TextBoxValUredjajKojiSeKoristiKaoIzvor = New System.Windows.Forms.TextBox()
        Me.ComboBoxUredjajKojiSeKoristiKaoIzvor = New System.Windows.Forms.ComboBox()
        Me.TextBoxUredjajKojiSeKoristiKaoIzvor = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOsistemuGrejanja = New System.Windows.Forms.TextBox()
        Me.TabPage3b = New System.Windows.Forms.TabPage()
        Me.GroupBox3_2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxGodisnjaPotrebnaToplotnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjiToplotniGubiciSistemaSTV = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjiToplotniGubiciSistemaZaGrejanje = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjaPotrebnaToplotaZaSTV = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjaPotrebnaToplotaZaGrejanje = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjaIsporucenaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjaPrimarnaEnergija = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGodisnjaEmisijaCO2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxKWh4 = New System.Windows.Forms.TextBox()
        Me.TextBoxKWh3 = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaIzmerenaElektricnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaIzmerenaElektricnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaIzmerenaToplotnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaIzmerenaToplotnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaIzmerenaElektricnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaIzmerenaToplotnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaIzmerenaToplotaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxPodaciOizmerenojPotrosnjiEnergije = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaEmisijaCO2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaEmisijaCO2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaPrimarnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaPrimarnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaIsporucenaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaIsporucenaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaPotrebnaToplotnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaPotrebnaToplotnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxKWh2 = New System.Windows.Forms.TextBox()
        Me.TextBoxKWh1 = New System.Windows.Forms.TextBox()
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaEmisijaCO2 = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaPrimarnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaIsporucenaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV = New System.Windows.Forms.TextBox()
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje = New System.Windows.Forms.TextBox()
        Me.TextBoxEnergetskePotrebeZgrade = New System.Windows.Forms.TextBox()
        Me.TabPage4a = New System.Windows.Forms.TabPage()
        Me.GroupBox4_1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxPredlogMeraZaUnapredjenje = New System.Windows.Forms.TextBox()
        Me.DataGridPredlogMera = New System.Windows.Forms.DataGridView()
        Me.ColumnBr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOpisMere = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TextBoxObjasnjenjeTehnickihPojmova = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnPojam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTumacenje = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonStr_4 = New System.Windows.Forms.Button()
        Me.ButtonStr_3 = New System.Windows.Forms.Button()
        Me.LabelStrane = New System.Windows.Forms.Label()
        Me.ButtonStr_8 = New System.Windows.Forms.Button()
        Me.ButtonStr_7 = New System.Windows.Forms.Button()
        Me.ButtonStr_6 = New System.Windows.Forms.Button()
        Me.ButtonStr_2 = New System.Windows.Forms.Button()
        Me.ButtonStr_1 = New System.Windows.Forms.Button()
        Me.ButtonStr_5 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1a.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewEnergetskiRazred, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1b.SuspendLayout()
        Me.TabPage2a.SuspendLayout()
        Me.GroupBoxIzvorEnergijeZaVentilaciju.SuspendLayout()
        Me.GroupBoxIzvorEnergijeZaHladjenje.SuspendLayout()
        Me.GroupBoxToplotniIzvorSTV.SuspendLayout()
        Me.GroupBoxToplotniIzvor.SuspendLayout()
        Me.TabPage2b.SuspendLayout()
        CType(Me.DataGridPozicije, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3a.SuspendLayout()
        Me.GroupBox3_1.SuspendLayout()
        Me.TabPage3b.SuspendLayout()
        Me.GroupBox3_2.SuspendLayout()
        Me.TabPage4a.SuspendLayout()
        Me.GroupBox4_1.SuspendLayout()
        CType(Me.DataGridPredlogMera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1a)
        Me.TabControl1.Controls.Add(Me.TabPage1b)
        Me.TabControl1.Controls.Add(Me.TabPage2a)
        Me.TabControl1.Controls.Add(Me.TabPage2b)
        Me.TabControl1.Controls.Add(Me.TabPage3a)
        Me.TabControl1.Controls.Add(Me.TabPage3b)
        Me.TabControl1.Controls.Add(Me.TabPage4a)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(104, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(824, 645)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1a
        '
        Me.TabPage1a.AutoScroll = True
        Me.TabPage1a.BackColor = System.Drawing.Color.White
        Me.TabPage1a.Controls.Add(Me.TextBoxQhNd)
        Me.TabPage1a.Controls.Add(Me.Panel2)
        Me.TabPage1a.Controls.Add(Me.TextBoxQhNdRel)
        Me.TabPage1a.Controls.Add(Me.TextBoxEnergetskiPasos)
        Me.TabPage1a.Controls.Add(Me.DataGridViewEnergetskiRazred)
        Me.TabPage1a.Controls.Add(Me.TextBoxProracun)
        Me.TabPage1a.Controls.Add(Me.TextBoxValNetoPovrsina)
        Me.TabPage1a.Controls.Add(Me.TextBoxNetoPovrsina)
        Me.TabPage1a.Controls.Add(Me.TextBoxValGodinaRekonstrukcije)
        Me.TabPage1a.Controls.Add(Me.TextBoxGodinaRekonstrukcije)
        Me.TabPage1a.Controls.Add(Me.TextBoxValGodinaIzgradnje)
        Me.TabPage1a.Controls.Add(Me.TextBoxGodinaIzgradnje)
        Me.TabPage1a.Controls.Add(Me.TextBoxValIzvodjac)
        Me.TabPage1a.Controls.Add(Me.TextBoxIzvodjac)
        Me.TabPage1a.Controls.Add(Me.TextBoxValVlasnikInvestitor)
        Me.TabPage1a.Controls.Add(Me.TextBoxVlasnikInvestitor)
        Me.TabPage1a.Controls.Add(Me.TextBoxValKatastarskaParcela)
        Me.TabPage1a.Controls.Add(Me.TextBoxKatastarskaParcela)
        Me.TabPage1a.Controls.Add(Me.TextBoxValZgrada)
        Me.TabPage1a.Controls.Add(Me.TextBoxValNamenaZgrade)
        Me.TabPage1a.Controls.Add(Me.TextBoxNamenaZgrade)
        Me.TabPage1a.Controls.Add(Me.TextBoxValKategorijaZgrade)
        Me.TabPage1a.Controls.Add(Me.TextBoxValMestoAdresa)
        Me.TabPage1a.Controls.Add(Me.TextBoxMestoAdresa)
        Me.TabPage1a.Controls.Add(Me.TextBoxKategorijaZgrade)
        Me.TabPage1a.Controls.Add(Me.CheckBoxZgradaPostojeca)
        Me.TabPage1a.Controls.Add(Me.CheckBoxZgradaNova)
        Me.TabPage1a.Controls.Add(Me.TextBoxZgrada)
        Me.TabPage1a.Controls.Add(Me.TextBoxNaslov)
        Me.TabPage1a.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1a.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1a.Name = "TabPage1a"
        Me.TabPage1a.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1a.Size = New System.Drawing.Size(816, 614)
        Me.TabPage1a.TabIndex = 0
        Me.TabPage1a.Text = "str.1/1"
        '
        'TextBoxQhNd
        '
        Me.TextBoxQhNd.BackColor = System.Drawing.Color.White
        Me.TextBoxQhNd.Enabled = False
        Me.TextBoxQhNd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxQhNd.Location = New System.Drawing.Point(528, 364)
        Me.TextBoxQhNd.Name = "TextBoxQhNd"
        Me.TextBoxQhNd.Size = New System.Drawing.Size(67, 22)
        Me.TextBoxQhNd.TabIndex = 283
        Me.ToolTip1.SetToolTip(Me.TextBoxQhNd, "Qh,nd [kWh/m2]")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.ButtonSlika1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.TextBoxSlika1)
        Me.Panel2.Controls.Add(Me.ButtonBrowse1)
        Me.Panel2.Controls.Add(Me.ButtonPrint)
        Me.Panel2.Controls.Add(Me.RadioButtonCirilica)
        Me.Panel2.Controls.Add(Me.RadioButtonLatinica)
        Me.Panel2.Location = New System.Drawing.Point(8, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(184, 320)
        Me.Panel2.TabIndex = 282
        '
        'ButtonSlika1
        '
        Me.ButtonSlika1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSlika1.Location = New System.Drawing.Point(7, 105)
        Me.ButtonSlika1.Name = "ButtonSlika1"
        Me.ButtonSlika1.Size = New System.Drawing.Size(133, 23)
        Me.ButtonSlika1.TabIndex = 271
        Me.ButtonSlika1.Text = "vidi sliku1"
        Me.ToolTip1.SetToolTip(Me.ButtonSlika1, "Prikaži sliku 1")
        Me.ButtonSlika1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(9, 164)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(163, 148)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 270
        Me.PictureBox1.TabStop = False
        '
        'TextBoxSlika1
        '
        Me.TextBoxSlika1.BackColor = System.Drawing.Color.White
        Me.TextBoxSlika1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSlika1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSlika1.Location = New System.Drawing.Point(9, 134)
        Me.TextBoxSlika1.Name = "TextBoxSlika1"
        Me.TextBoxSlika1.Size = New System.Drawing.Size(131, 22)
        Me.TextBoxSlika1.TabIndex = 269
        Me.ToolTip1.SetToolTip(Me.TextBoxSlika1, "Slika 1 File Name")
        '
        'ButtonBrowse1
        '
        Me.ButtonBrowse1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBrowse1.Location = New System.Drawing.Point(145, 134)
        Me.ButtonBrowse1.Name = "ButtonBrowse1"
        Me.ButtonBrowse1.Size = New System.Drawing.Size(27, 23)
        Me.ButtonBrowse1.TabIndex = 268
        Me.ButtonBrowse1.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBrowse1, "Definisi sliku 1")
        Me.ButtonBrowse1.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.BackgroundImage = My.Resources.Resources.PrintHS
        Me.ButtonPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrint.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.Location = New System.Drawing.Point(11, 66)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(130, 25)
        Me.ButtonPrint.TabIndex = 265
        Me.ButtonPrint.Text = "Print"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'RadioButtonCirilica
        '
        Me.RadioButtonCirilica.AutoSize = True
        Me.RadioButtonCirilica.BackColor = System.Drawing.Color.White
        Me.RadioButtonCirilica.Location = New System.Drawing.Point(37, 42)
        Me.RadioButtonCirilica.Name = "RadioButtonCirilica"
        Me.RadioButtonCirilica.Size = New System.Drawing.Size(77, 20)
        Me.RadioButtonCirilica.TabIndex = 1
        Me.RadioButtonCirilica.Text = "Ћирилица"
        Me.RadioButtonCirilica.UseVisualStyleBackColor = False
        '
        'RadioButtonLatinica
        '
        Me.RadioButtonLatinica.AutoSize = True
        Me.RadioButtonLatinica.BackColor = System.Drawing.Color.White
        Me.RadioButtonLatinica.Checked = True
        Me.RadioButtonLatinica.Location = New System.Drawing.Point(37, 16)
        Me.RadioButtonLatinica.Name = "RadioButtonLatinica"
        Me.RadioButtonLatinica.Size = New System.Drawing.Size(61, 20)
        Me.RadioButtonLatinica.TabIndex = 0
        Me.RadioButtonLatinica.TabStop = True
        Me.RadioButtonLatinica.Text = "Latinica"
        Me.RadioButtonLatinica.UseVisualStyleBackColor = False
        '
        'TextBoxQhNdRel
        '
        Me.TextBoxQhNdRel.BackColor = System.Drawing.Color.White
        Me.TextBoxQhNdRel.Enabled = False
        Me.TextBoxQhNdRel.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxQhNdRel.Location = New System.Drawing.Point(427, 364)
        Me.TextBoxQhNdRel.Name = "TextBoxQhNdRel"
        Me.TextBoxQhNdRel.Size = New System.Drawing.Size(67, 22)
        Me.TextBoxQhNdRel.TabIndex = 281
        Me.ToolTip1.SetToolTip(Me.TextBoxQhNdRel, "Qh,nd,rel [%]")
        '
        'TextBoxEnergetskiPasos
        '
        Me.TextBoxEnergetskiPasos.BackColor = System.Drawing.Color.White
        Me.TextBoxEnergetskiPasos.Enabled = False
        Me.TextBoxEnergetskiPasos.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnergetskiPasos.Location = New System.Drawing.Point(199, 2)
        Me.TextBoxEnergetskiPasos.Name = "TextBoxEnergetskiPasos"
        Me.TextBoxEnergetskiPasos.ReadOnly = True
        Me.TextBoxEnergetskiPasos.Size = New System.Drawing.Size(588, 25)
        Me.TextBoxEnergetskiPasos.TabIndex = 266
        Me.TextBoxEnergetskiPasos.Text = "ENERGETSKI PASOŠ"
        '
        'DataGridViewEnergetskiRazred
        '
        Me.DataGridViewEnergetskiRazred.AllowUserToAddRows = False
        Me.DataGridViewEnergetskiRazred.AllowUserToDeleteRows = False
        Me.DataGridViewEnergetskiRazred.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewEnergetskiRazred.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewEnergetskiRazred.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewEnergetskiRazred.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEnergetskiRazred.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnEnergetskiRazred, Me.ColumnColor, Me.ColumnQh, Me.ColumnQhNove, Me.ColumnQhPostojece, Me.ColumnMarker})
        Me.DataGridViewEnergetskiRazred.Enabled = False
        Me.DataGridViewEnergetskiRazred.Location = New System.Drawing.Point(199, 394)
        Me.DataGridViewEnergetskiRazred.Name = "DataGridViewEnergetskiRazred"
        Me.DataGridViewEnergetskiRazred.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewEnergetskiRazred.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewEnergetskiRazred.RowHeadersWidth = 5
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewEnergetskiRazred.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewEnergetskiRazred.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewEnergetskiRazred.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewEnergetskiRazred.Size = New System.Drawing.Size(517, 214)
        Me.DataGridViewEnergetskiRazred.TabIndex = 26
        '
        'ColumnEnergetskiRazred
        '
        Me.ColumnEnergetskiRazred.HeaderText = "Energ. razred"
        Me.ColumnEnergetskiRazred.Name = "ColumnEnergetskiRazred"
        Me.ColumnEnergetskiRazred.ReadOnly = True
        Me.ColumnEnergetskiRazred.Width = 50
        '
        'ColumnColor
        '
        Me.ColumnColor.HeaderText = ""
        Me.ColumnColor.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnColor.Name = "ColumnColor"
        Me.ColumnColor.ReadOnly = True
        Me.ColumnColor.Width = 200
        '
        'ColumnQh
        '
        Me.ColumnQh.HeaderText = "Qh,nd,rel [%]"
        Me.ColumnQh.Name = "ColumnQh"
        Me.ColumnQh.ReadOnly = True
        '
        'ColumnQhNove
        '
        Me.ColumnQhNove.HeaderText = "Qh,nd nove [kWh/m²]"
        Me.ColumnQhNove.Name = "ColumnQhNove"
        Me.ColumnQhNove.ReadOnly = True
        '
        'ColumnQhPostojece
        '
        Me.ColumnQhPostojece.HeaderText = "Qh,nd post.  [kWh/m²]"
        Me.ColumnQhPostojece.Name = "ColumnQhPostojece"
        Me.ColumnQhPostojece.ReadOnly = True
        '
        'ColumnMarker
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.NullValue = CType(resources.GetObject("DataGridViewCellStyle2.NullValue"), Object)
        Me.ColumnMarker.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnMarker.HeaderText = "Ostvaren razred"
        Me.ColumnMarker.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnMarker.Name = "ColumnMarker"
        Me.ColumnMarker.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnMarker.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColumnMarker.Width = 70
        '
        'TextBoxProracun
        '
        Me.TextBoxProracun.BackColor = System.Drawing.Color.White
        Me.TextBoxProracun.Enabled = False
        Me.TextBoxProracun.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProracun.Location = New System.Drawing.Point(199, 331)
        Me.TextBoxProracun.Multiline = True
        Me.TextBoxProracun.Name = "TextBoxProracun"
        Me.TextBoxProracun.ReadOnly = True
        Me.TextBoxProracun.Size = New System.Drawing.Size(588, 27)
        Me.TextBoxProracun.TabIndex = 25
        Me.TextBoxProracun.Text = "Proračun"
        '
        'TextBoxValNetoPovrsina
        '
        Me.TextBoxValNetoPovrsina.BackColor = System.Drawing.Color.White
        Me.TextBoxValNetoPovrsina.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValNetoPovrsina.Location = New System.Drawing.Point(360, 297)
        Me.TextBoxValNetoPovrsina.Name = "TextBoxValNetoPovrsina"
        Me.TextBoxValNetoPovrsina.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValNetoPovrsina.TabIndex = 23
        '
        'TextBoxNetoPovrsina
        '
        Me.TextBoxNetoPovrsina.BackColor = System.Drawing.Color.White
        Me.TextBoxNetoPovrsina.Enabled = False
        Me.TextBoxNetoPovrsina.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNetoPovrsina.Location = New System.Drawing.Point(199, 297)
        Me.TextBoxNetoPovrsina.Name = "TextBoxNetoPovrsina"
        Me.TextBoxNetoPovrsina.ReadOnly = True
        Me.TextBoxNetoPovrsina.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxNetoPovrsina.TabIndex = 22
        Me.TextBoxNetoPovrsina.Text = "Neto površina [m2]:"
        '
        'TextBoxValGodinaRekonstrukcije
        '
        Me.TextBoxValGodinaRekonstrukcije.BackColor = System.Drawing.Color.White
        Me.TextBoxValGodinaRekonstrukcije.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValGodinaRekonstrukcije.Location = New System.Drawing.Point(462, 267)
        Me.TextBoxValGodinaRekonstrukcije.Name = "TextBoxValGodinaRekonstrukcije"
        Me.TextBoxValGodinaRekonstrukcije.Size = New System.Drawing.Size(325, 25)
        Me.TextBoxValGodinaRekonstrukcije.TabIndex = 21
        '
        'TextBoxGodinaRekonstrukcije
        '
        Me.TextBoxGodinaRekonstrukcije.BackColor = System.Drawing.Color.White
        Me.TextBoxGodinaRekonstrukcije.Enabled = False
        Me.TextBoxGodinaRekonstrukcije.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodinaRekonstrukcije.Location = New System.Drawing.Point(199, 267)
        Me.TextBoxGodinaRekonstrukcije.Name = "TextBoxGodinaRekonstrukcije"
        Me.TextBoxGodinaRekonstrukcije.ReadOnly = True
        Me.TextBoxGodinaRekonstrukcije.Size = New System.Drawing.Size(257, 22)
        Me.TextBoxGodinaRekonstrukcije.TabIndex = 20
        Me.TextBoxGodinaRekonstrukcije.Text = "Godina rekonstrukcije- energ.sanacije:"
        '
        'TextBoxValGodinaIzgradnje
        '
        Me.TextBoxValGodinaIzgradnje.BackColor = System.Drawing.Color.White
        Me.TextBoxValGodinaIzgradnje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValGodinaIzgradnje.Location = New System.Drawing.Point(360, 237)
        Me.TextBoxValGodinaIzgradnje.Name = "TextBoxValGodinaIzgradnje"
        Me.TextBoxValGodinaIzgradnje.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValGodinaIzgradnje.TabIndex = 19
        '
        'TextBoxGodinaIzgradnje
        '
        Me.TextBoxGodinaIzgradnje.BackColor = System.Drawing.Color.White
        Me.TextBoxGodinaIzgradnje.Enabled = False
        Me.TextBoxGodinaIzgradnje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodinaIzgradnje.Location = New System.Drawing.Point(199, 237)
        Me.TextBoxGodinaIzgradnje.Name = "TextBoxGodinaIzgradnje"
        Me.TextBoxGodinaIzgradnje.ReadOnly = True
        Me.TextBoxGodinaIzgradnje.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxGodinaIzgradnje.TabIndex = 18
        Me.TextBoxGodinaIzgradnje.Text = "Godina izgradnje:"
        '
        'TextBoxValIzvodjac
        '
        Me.TextBoxValIzvodjac.BackColor = System.Drawing.Color.White
        Me.TextBoxValIzvodjac.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValIzvodjac.Location = New System.Drawing.Point(360, 207)
        Me.TextBoxValIzvodjac.Name = "TextBoxValIzvodjac"
        Me.TextBoxValIzvodjac.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValIzvodjac.TabIndex = 17
        '
        'TextBoxIzvodjac
        '
        Me.TextBoxIzvodjac.BackColor = System.Drawing.Color.White
        Me.TextBoxIzvodjac.Enabled = False
        Me.TextBoxIzvodjac.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIzvodjac.Location = New System.Drawing.Point(199, 207)
        Me.TextBoxIzvodjac.Name = "TextBoxIzvodjac"
        Me.TextBoxIzvodjac.ReadOnly = True
        Me.TextBoxIzvodjac.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxIzvodjac.TabIndex = 16
        Me.TextBoxIzvodjac.Text = "Izvodjač:"
        '
        'TextBoxValVlasnikInvestitor
        '
        Me.TextBoxValVlasnikInvestitor.BackColor = System.Drawing.Color.White
        Me.TextBoxValVlasnikInvestitor.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValVlasnikInvestitor.Location = New System.Drawing.Point(360, 177)
        Me.TextBoxValVlasnikInvestitor.Name = "TextBoxValVlasnikInvestitor"
        Me.TextBoxValVlasnikInvestitor.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValVlasnikInvestitor.TabIndex = 15
        '
        'TextBoxVlasnikInvestitor
        '
        Me.TextBoxVlasnikInvestitor.BackColor = System.Drawing.Color.White
        Me.TextBoxVlasnikInvestitor.Enabled = False
        Me.TextBoxVlasnikInvestitor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVlasnikInvestitor.Location = New System.Drawing.Point(199, 177)
        Me.TextBoxVlasnikInvestitor.Name = "TextBoxVlasnikInvestitor"
        Me.TextBoxVlasnikInvestitor.ReadOnly = True
        Me.TextBoxVlasnikInvestitor.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxVlasnikInvestitor.TabIndex = 14
        Me.TextBoxVlasnikInvestitor.Text = "Vlasnik-investiror:"
        '
        'TextBoxValKatastarskaParcela
        '
        Me.TextBoxValKatastarskaParcela.BackColor = System.Drawing.Color.White
        Me.TextBoxValKatastarskaParcela.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValKatastarskaParcela.Location = New System.Drawing.Point(360, 147)
        Me.TextBoxValKatastarskaParcela.Name = "TextBoxValKatastarskaParcela"
        Me.TextBoxValKatastarskaParcela.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValKatastarskaParcela.TabIndex = 13
        '
        'TextBoxKatastarskaParcela
        '
        Me.TextBoxKatastarskaParcela.BackColor = System.Drawing.Color.White
        Me.TextBoxKatastarskaParcela.Enabled = False
        Me.TextBoxKatastarskaParcela.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKatastarskaParcela.Location = New System.Drawing.Point(199, 147)
        Me.TextBoxKatastarskaParcela.Name = "TextBoxKatastarskaParcela"
        Me.TextBoxKatastarskaParcela.ReadOnly = True
        Me.TextBoxKatastarskaParcela.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxKatastarskaParcela.TabIndex = 12
        Me.TextBoxKatastarskaParcela.Text = "Katastarska parcela:"
        '
        'TextBoxValZgrada
        '
        Me.TextBoxValZgrada.BackColor = System.Drawing.Color.White
        Me.TextBoxValZgrada.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValZgrada.Location = New System.Drawing.Point(550, 27)
        Me.TextBoxValZgrada.Name = "TextBoxValZgrada"
        Me.TextBoxValZgrada.Size = New System.Drawing.Size(237, 22)
        Me.TextBoxValZgrada.TabIndex = 11
        '
        'TextBoxValNamenaZgrade
        '
        Me.TextBoxValNamenaZgrade.BackColor = System.Drawing.Color.White
        Me.TextBoxValNamenaZgrade.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValNamenaZgrade.Location = New System.Drawing.Point(360, 57)
        Me.TextBoxValNamenaZgrade.Name = "TextBoxValNamenaZgrade"
        Me.TextBoxValNamenaZgrade.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValNamenaZgrade.TabIndex = 10
        '
        'TextBoxNamenaZgrade
        '
        Me.TextBoxNamenaZgrade.BackColor = System.Drawing.Color.White
        Me.TextBoxNamenaZgrade.Enabled = False
        Me.TextBoxNamenaZgrade.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNamenaZgrade.Location = New System.Drawing.Point(199, 57)
        Me.TextBoxNamenaZgrade.Name = "TextBoxNamenaZgrade"
        Me.TextBoxNamenaZgrade.ReadOnly = True
        Me.TextBoxNamenaZgrade.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxNamenaZgrade.TabIndex = 9
        Me.TextBoxNamenaZgrade.Text = "Namena zgrade:"
        '
        'TextBoxValKategorijaZgrade
        '
        Me.TextBoxValKategorijaZgrade.BackColor = System.Drawing.Color.White
        Me.TextBoxValKategorijaZgrade.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValKategorijaZgrade.Location = New System.Drawing.Point(360, 87)
        Me.TextBoxValKategorijaZgrade.Name = "TextBoxValKategorijaZgrade"
        Me.TextBoxValKategorijaZgrade.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValKategorijaZgrade.TabIndex = 8
        '
        'TextBoxValMestoAdresa
        '
        Me.TextBoxValMestoAdresa.BackColor = System.Drawing.Color.White
        Me.TextBoxValMestoAdresa.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValMestoAdresa.Location = New System.Drawing.Point(360, 117)
        Me.TextBoxValMestoAdresa.Name = "TextBoxValMestoAdresa"
        Me.TextBoxValMestoAdresa.Size = New System.Drawing.Size(427, 25)
        Me.TextBoxValMestoAdresa.TabIndex = 7
        '
        'TextBoxMestoAdresa
        '
        Me.TextBoxMestoAdresa.BackColor = System.Drawing.Color.White
        Me.TextBoxMestoAdresa.Enabled = False
        Me.TextBoxMestoAdresa.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMestoAdresa.Location = New System.Drawing.Point(199, 117)
        Me.TextBoxMestoAdresa.Name = "TextBoxMestoAdresa"
        Me.TextBoxMestoAdresa.ReadOnly = True
        Me.TextBoxMestoAdresa.Size = New System.Drawing.Size(155, 22)
        Me.TextBoxMestoAdresa.TabIndex = 6
        Me.TextBoxMestoAdresa.Text = "Mesto, adresa:"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
