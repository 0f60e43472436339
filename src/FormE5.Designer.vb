Partial Class FormE5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormE5))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboBoxKorekcijaLinijskihGubitakaMK = New System.Windows.Forms.ComboBox
        Me.ComboBoxHtb = New System.Windows.Forms.ComboBox
        Me.ComboBoxLin = New System.Windows.Forms.ComboBox
        Me.ComboBoxKorekcijaLinijskihGubitaka = New System.Windows.Forms.ComboBox
        Me.LabelSumaA = New System.Windows.Forms.Label
        Me.LabelSumaV = New System.Windows.Forms.Label
        Me.LabelSumaQv = New System.Windows.Forms.Label
        Me.LabelSumaHv = New System.Windows.Forms.Label
        Me.ButtonVentCodeRead = New System.Windows.Forms.Button
        Me.ComboBoxZaptivenostProzora = New System.Windows.Forms.ComboBox
        Me.LabelKorisnaPovrsinaZgradeAn = New System.Windows.Forms.Label
        Me.ComboBoxNacinProracunaZapremina = New System.Windows.Forms.ComboBox
        Me.ComboBoxHvFormula = New System.Windows.Forms.ComboBox
        Me.LabelInterniDobiciEnEV = New System.Windows.Forms.Label
        Me.LabelQh_nd_rel = New System.Windows.Forms.Label
        Me.LabelQHnd = New System.Windows.Forms.Label
        Me.ButtonZnak = New System.Windows.Forms.Button
        Me.ComboBoxTretmanZaEnergetskiRazred = New System.Windows.Forms.ComboBox
        Me.LabelEnergetskiRazredInterm = New System.Windows.Forms.Label
        Me.LabelQhIntermSpec = New System.Windows.Forms.Label
        Me.LabelQhInterm = New System.Windows.Forms.Label
        Me.LabelQtQv = New System.Windows.Forms.Label
        Me.ButtonEnPasos = New System.Windows.Forms.Button
        Me.CheckBoxUseDobiciOdElektricnihUredjaja = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseDobiciOdLjudi = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobici = New System.Windows.Forms.CheckBox
        Me.LabelEnergetskiRazred = New System.Windows.Forms.Label
        Me.LabelEnergijaUkupnaPoM2 = New System.Windows.Forms.Label
        Me.LabelEnergijaTransmisije = New System.Windows.Forms.Label
        Me.LabelEnergijaUkupna = New System.Windows.Forms.Label
        Me.LabelEnergijaVentilacije = New System.Windows.Forms.Label
        Me.LabelCO2old = New System.Windows.Forms.Label
        Me.LabelSumaLputaPsi = New System.Windows.Forms.Label
        Me.LabelSelectedLVid = New System.Windows.Forms.Label
        Me.LabelSelectedSklopUprirast = New System.Windows.Forms.Label
        Me.LabelSelectedSklopID = New System.Windows.Forms.Label
        Me.LabelSelectedSklopU = New System.Windows.Forms.Label
        Me.LabelSelectedSklopA = New System.Windows.Forms.Label
        Me.LabelAUFplusTransparentnih = New System.Windows.Forms.Label
        Me.LabelAUFtransparentnih = New System.Windows.Forms.Label
        Me.LabelAUFplus = New System.Windows.Forms.Label
        Me.LabelAUF = New System.Windows.Forms.Label
        Me.ComboBoxKotloviGorivo = New System.Windows.Forms.ComboBox
        Me.ComboBoxKotloviNaCvrstoGorivo = New System.Windows.Forms.ComboBox
        Me.ComboBoxKotloviNaTecnoGorivo = New System.Windows.Forms.ComboBox
        Me.ComboBoxKotloviNaGasovitoGorivo = New System.Windows.Forms.ComboBox
        Me.TextBoxEtaKotla = New System.Windows.Forms.TextBox
        Me.ComboBoxCevnaMreza = New System.Windows.Forms.ComboBox
        Me.TextBoxEtaCevneMreze = New System.Windows.Forms.TextBox
        Me.ComboBoxNacinRegulacije = New System.Windows.Forms.ComboBox
        Me.TextBoxEtaSistemaRegulacije = New System.Windows.Forms.TextBox
        Me.ComboBoxCevnaMrezaOptions = New System.Windows.Forms.ComboBox
        Me.ComboBoxKotloviOptions = New System.Windows.Forms.ComboBox
        Me.LabelEtaC = New System.Windows.Forms.Label
        Me.LabelEtaR = New System.Windows.Forms.Label
        Me.LabelEtaK = New System.Windows.Forms.Label
        Me.LabelGubiciSistema = New System.Windows.Forms.Label
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobiciIzlog = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobiciStakleniKrov = New System.Windows.Forms.CheckBox
        Me.ButtonFc = New System.Windows.Forms.Button
        Me.TextBoxFactorShade = New System.Windows.Forms.TextBox
        Me.TextBoxFactorNeupravno = New System.Windows.Forms.TextBox
        Me.TextBoxFactorZastite = New System.Windows.Forms.TextBox
        Me.ComboBoxFactorShade = New System.Windows.Forms.ComboBox
        Me.ComboBoxFactorNeupravno = New System.Windows.Forms.ComboBox
        Me.ComboBoxFactorZastite = New System.Windows.Forms.ComboBox
        Me.ComboBoxNacinProracunaZasencenja = New System.Windows.Forms.ComboBox
        Me.CheckBoxUseSolarniDobiciKosKrov = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobiciRavanKrov = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobiciFasada = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseSolarniDobiciStaklo = New System.Windows.Forms.CheckBox
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu = New System.Windows.Forms.Label
        Me.LabelDanaGrejanja = New System.Windows.Forms.Label
        Me.ComboBoxPodelaNaZone = New System.Windows.Forms.ComboBox
        Me.TextBoxDD_y = New System.Windows.Forms.TextBox
        Me.TextBoxDD_et = New System.Windows.Forms.TextBox
        Me.TextBoxDD_eb = New System.Windows.Forms.TextBox
        Me.ButtonCalcHDD = New System.Windows.Forms.Button
        Me.LabelDDenergijaPoM2 = New System.Windows.Forms.Label
        Me.ComboBoxMakUsePublicBuildingsQxMatrix = New System.Windows.Forms.ComboBox
        Me.CheckBoxUseSolarniDobiciStaklenik = New System.Windows.Forms.CheckBox
        Me.LabelPrimarnaOld = New System.Windows.Forms.Label
        Me.ComboBoxEnergent = New System.Windows.Forms.ComboBox
        Me.ComboBoxEnergentSTV = New System.Windows.Forms.ComboBox
        Me.ButtonMaxWidth = New System.Windows.Forms.Button
        Me.ButtonNormalWidth = New System.Windows.Forms.Button
        Me.ButtonNormal = New System.Windows.Forms.Button
        Me.ButtonMax = New System.Windows.Forms.Button
        Me.ButtonMaxHeight = New System.Windows.Forms.Button
        Me.ButtonNormalHeight = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.LabelSelectedSklopUekv = New System.Windows.Forms.Label
        Me.LabelFormulaHtPrimMax = New System.Windows.Forms.Label
        Me.LabelGorivoKotla = New System.Windows.Forms.Label
        Me.LabelVrstaKotla = New System.Windows.Forms.Label
        Me.LabelCevnaMreza = New System.Windows.Forms.Label
        Me.LabelNacinRegulacije = New System.Windows.Forms.Label
        Me.LabelKoef = New System.Windows.Forms.Label
        Me.ButtonSTV = New System.Windows.Forms.Button
        Me.ButtonPrimarnaEnergija = New System.Windows.Forms.Button
        Me.TabPageTransmisioniGubici = New System.Windows.Forms.TabPage
        Me.TabControlTransmisoni = New System.Windows.Forms.TabControl
        Me.TabPageTransmisioniRezultat = New System.Windows.Forms.TabPage
        Me.PropertyGridTransmisioni = New System.Windows.Forms.PropertyGrid
        Me.PictureBoxTransmisioni = New System.Windows.Forms.PictureBox
        Me.LabelTransmisioniUpozorenje = New System.Windows.Forms.Label
        Me.TabPageTransmisioniPodesavanja = New System.Windows.Forms.TabPage
        Me.LabPovecanjeNaImeLinijskihGubitaka = New System.Windows.Forms.Label
        Me.ButtonTransmisioniText = New System.Windows.Forms.Button
        Me.ButtonUdeoProzora = New System.Windows.Forms.Button
        Me.LabelKomentar = New System.Windows.Forms.Label
        Me.ComboBoxPotrosnja = New System.Windows.Forms.ComboBox
        Me.LabKoeficijenatTransmsionogGubitkaTermickihMostova = New System.Windows.Forms.Label
        Me.TabPageVentilacioniGubici = New System.Windows.Forms.TabPage
        Me.TabControlVentilacioni = New System.Windows.Forms.TabControl
        Me.TabPageVentilacioniPodesavanja = New System.Windows.Forms.TabPage
        Me.LabelNacinProracunaZapremina = New System.Windows.Forms.Label
        Me.LabelHvFormula = New System.Windows.Forms.Label
        Me.TabPageVentilacioniSingleZone = New System.Windows.Forms.TabPage
        Me.PropertyGridVentilacioniGubiciSingleZone = New System.Windows.Forms.PropertyGrid
        Me.RTBventilacioniGubiciSingleZone = New System.Windows.Forms.RichTextBox
        Me.GroupBoxJedinstvenaZona = New System.Windows.Forms.GroupBox
        Me.LabZaptivenostProzora = New System.Windows.Forms.Label
        Me.TabPageVentilacioniMultyZone = New System.Windows.Forms.TabPage
        Me.DataGridViewVentilacioniGubici = New System.Windows.Forms.DataGridView
        Me.ColNumZone = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColZona = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColZapremina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColBrojIzmena = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColHv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDeltaT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColQv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTriTacke = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ColImageFile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxViseZona = New System.Windows.Forms.GroupBox
        Me.TextBoxVentCode = New System.Windows.Forms.TextBox
        Me.TabPageDobiciOdLjudiIopreme = New System.Windows.Forms.TabPage
        Me.DataGridViewInterniDobici = New System.Windows.Forms.DataGridView
        Me.ColumnNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVrednost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInput = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUseInput = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColumnJedinica = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelInterni1 = New System.Windows.Forms.Panel
        Me.LabelOdavanjeToploteLjudiZaZadatuPovrsinu = New System.Windows.Forms.Label
        Me.LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu = New System.Windows.Forms.Label
        Me.TabPageEnergetskiRazred = New System.Windows.Forms.TabPage
        Me.PanelEnergetskiRazred = New System.Windows.Forms.Panel
        Me.LabelZaUsvajanjeRazreda = New System.Windows.Forms.Label
        Me.RichTextBoxEnRazred = New System.Windows.Forms.RichTextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.DataGridViewEnergetskiRazred = New System.Windows.Forms.DataGridView
        Me.ColumnEnergetskiRazred = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnColor = New System.Windows.Forms.DataGridViewImageColumn
        Me.ColumnQh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQhNove = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQhPostojece = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnMarker = New System.Windows.Forms.DataGridViewImageColumn
        Me.PanelEnRazred1 = New System.Windows.Forms.Panel
        Me.LabelEnergetskiRazredTabela = New System.Windows.Forms.Label
        Me.TabPagePrimarnaEnergija = New System.Windows.Forms.TabPage
        Me.TabControlPrimarnaEnergija = New System.Windows.Forms.TabControl
        Me.TabPagePrimarnaEnergijaGrejanje = New System.Windows.Forms.TabPage
        Me.PropertyGridPrimarnaEnergijaGrejanje = New System.Windows.Forms.PropertyGrid
        Me.PictureBoxPrimarnaEnergijaGrejanje = New System.Windows.Forms.PictureBox
        Me.TabPagePrimarnaEnergijaSTV = New System.Windows.Forms.TabPage
        Me.PropertyGridPrimarnaEnergijaSTV = New System.Windows.Forms.PropertyGrid
        Me.PictureBoxPrimarnaEnergijaSTV = New System.Windows.Forms.PictureBox
        Me.TabPagePrimarnaEnergijaSuma = New System.Windows.Forms.TabPage
        Me.PropertyGridPrimarnaEnergijaSuma = New System.Windows.Forms.PropertyGrid
        Me.PictureBoxPrimarnaEnergijaSuma = New System.Windows.Forms.PictureBox
        Me.GroupBoxPrimarnaSrbija = New System.Windows.Forms.GroupBox
        Me.LabPrimarnaEnergija = New System.Windows.Forms.Label
        Me.LabEmisijaCO2 = New System.Windows.Forms.Label
        Me.StatusStrip6 = New System.Windows.Forms.StatusStrip
        Me.TabPageTabelaTransmisionihGubitaka = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.ColBr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTipOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColUmax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAUF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAUFplus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColUtb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColProcenat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColZadovoljava = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAeast = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAsouth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAwest = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAnorth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFactorFrame = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFactorAlfa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCode2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCode3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCodeOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDifuzija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDifuzijaKomentar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLetnjaStabilnost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnLetnjaStabilnostKomentar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBoxCodeTabela = New System.Windows.Forms.TextBox
        Me.ButtonCopy = New System.Windows.Forms.Button
        Me.PanelTabela11 = New System.Windows.Forms.Panel
        Me.GroupBoxLin = New System.Windows.Forms.GroupBox
        Me.LabelPripadajuceLV = New System.Windows.Forms.Label
        Me.DataGridViewLV = New System.Windows.Forms.DataGridView
        Me.ColLVnum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLVid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIDsklop1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIDsklop2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLputaPsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColUcesce = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxTStudio = New System.Windows.Forms.GroupBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ButtonCopyToClipboard4 = New System.Windows.Forms.Button
        Me.TabPageSuncevoZracenje = New System.Windows.Forms.TabPage
        Me.TabControlSolar = New System.Windows.Forms.TabControl
        Me.TabPageSolarniTabela = New System.Windows.Forms.TabPage
        Me.DataGridViewSolarniDobiciNew = New System.Windows.Forms.DataGridView
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUse = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPageSolarniPodesavanja = New System.Windows.Forms.TabPage
        Me.LabelKoristi = New System.Windows.Forms.Label
        Me.ComboBoxSolarTabela = New System.Windows.Forms.ComboBox
        Me.CheckBoxSuncevoZracenjeOpste = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelFactorNeupravno = New System.Windows.Forms.Label
        Me.LabelFactorShade = New System.Windows.Forms.Label
        Me.PanelSol1 = New System.Windows.Forms.Panel
        Me.ButtonCopyToClipboard1 = New System.Windows.Forms.Button
        Me.ButtonDDgraph = New System.Windows.Forms.Button
        Me.CheckBoxIskljuciNegativneVrednosti = New System.Windows.Forms.CheckBox
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelTransmisioni = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusKomentarTransmisioni = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelVentilacioniGubici = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusKomentarVentilacioni = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelInterniDobici = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelEnergetskiRazred = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelPrimarnaEnergija = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelTabela = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelSolarniDobici = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageSTV = New System.Windows.Forms.TabPage
        Me.PropertyGridSTV1 = New System.Windows.Forms.PropertyGrid
        Me.PanelSTVenergent = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPageGubiciSistemaZaGrejanje = New System.Windows.Forms.TabPage
        Me.TabControlGrejanje = New System.Windows.Forms.TabControl
        Me.TabPageEnergent = New System.Windows.Forms.TabPage
        Me.LabelEnergent = New System.Windows.Forms.Label
        Me.LabFaktorPretvaranja = New System.Windows.Forms.Label
        Me.LabEnergent = New System.Windows.Forms.Label
        Me.TabPageSistemGrejanja = New System.Windows.Forms.TabPage
        Me.GroupBoxCevnaMreza = New System.Windows.Forms.GroupBox
        Me.GroupBoxSistemRegulacije = New System.Windows.Forms.GroupBox
        Me.GroupBoxKotlovi = New System.Windows.Forms.GroupBox
        Me.TabPageEnergijaZaGrejanje = New System.Windows.Forms.TabPage
        Me.PropertyGridEnergijaZaGrejanje = New System.Windows.Forms.PropertyGrid
        Me.PictureBoxEnergijaZaGrejanje = New System.Windows.Forms.PictureBox
        Me.TabPageHD = New System.Windows.Forms.TabPage
        Me.GroupBoxDD = New System.Windows.Forms.GroupBox
        Me.LabelDD_Tkor = New System.Windows.Forms.Label
        Me.TextBoxDD_Tkor = New System.Windows.Forms.TextBox
        Me.CheckBoxUseRucniUnosQ = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseKorekciju = New System.Windows.Forms.CheckBox
        Me.CheckBoxUseT = New System.Windows.Forms.CheckBox
        Me.LabelDD_eb = New System.Windows.Forms.Label
        Me.LabelDD_et = New System.Windows.Forms.Label
        Me.LabelDD_y = New System.Windows.Forms.Label
        Me.LabelDD_Qgub = New System.Windows.Forms.Label
        Me.TextBoxDD_Qgub = New System.Windows.Forms.TextBox
        Me.LabelDD_Te = New System.Windows.Forms.Label
        Me.TextBoxDD_Te = New System.Windows.Forms.TextBox
        Me.LabelDD_Ti = New System.Windows.Forms.Label
        Me.TextBoxDD_Ti = New System.Windows.Forms.TextBox
        Me.DataGridDD = New System.Windows.Forms.DataGridView
        Me.PanelDD = New System.Windows.Forms.Panel
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripStatusLabelSTV = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelGubiciSistema = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusDD = New System.Windows.Forms.ToolStripStatusLabel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PanelControls = New System.Windows.Forms.Panel
        Me.LabelHead = New System.Windows.Forms.Label
        Me.ButtonAlbaniaGv = New System.Windows.Forms.Button
        Me.TabPageTransmisioniGubici.SuspendLayout()
        Me.TabControlTransmisoni.SuspendLayout()
        Me.TabPageTransmisioniRezultat.SuspendLayout()
        CType(Me.PictureBoxTransmisioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTransmisioniPodesavanja.SuspendLayout()
        Me.TabPageVentilacioniGubici.SuspendLayout()
        Me.TabControlVentilacioni.SuspendLayout()
        Me.TabPageVentilacioniPodesavanja.SuspendLayout()
        Me.TabPageVentilacioniSingleZone.SuspendLayout()
        Me.GroupBoxJedinstvenaZona.SuspendLayout()
        Me.TabPageVentilacioniMultyZone.SuspendLayout()
        CType(Me.DataGridViewVentilacioniGubici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxViseZona.SuspendLayout()
        Me.TabPageDobiciOdLjudiIopreme.SuspendLayout()
        CType(Me.DataGridViewInterniDobici, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInterni1.SuspendLayout()
        Me.TabPageEnergetskiRazred.SuspendLayout()
        Me.PanelEnergetskiRazred.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridViewEnergetskiRazred, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEnRazred1.SuspendLayout()
        Me.TabPagePrimarnaEnergija.SuspendLayout()
        Me.TabControlPrimarnaEnergija.SuspendLayout()
        Me.TabPagePrimarnaEnergijaGrejanje.SuspendLayout()
        CType(Me.PictureBoxPrimarnaEnergijaGrejanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePrimarnaEnergijaSTV.SuspendLayout()
        CType(Me.PictureBoxPrimarnaEnergijaSTV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePrimarnaEnergijaSuma.SuspendLayout()
        CType(Me.PictureBoxPrimarnaEnergijaSuma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPrimarnaSrbija.SuspendLayout()
        Me.TabPageTabelaTransmisionihGubitaka.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTabela11.SuspendLayout()
        Me.GroupBoxLin.SuspendLayout()
        CType(Me.DataGridViewLV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTStudio.SuspendLayout()
        Me.TabPageSuncevoZracenje.SuspendLayout()
        Me.TabControlSolar.SuspendLayout()
        Me.TabPageSolarniTabela.SuspendLayout()
        CType(Me.DataGridViewSolarniDobiciNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSolarniPodesavanja.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelSol1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageSTV.SuspendLayout()
        Me.PanelSTVenergent.SuspendLayout()
        Me.TabPageGubiciSistemaZaGrejanje.SuspendLayout()
        Me.TabControlGrejanje.SuspendLayout()
        Me.TabPageEnergent.SuspendLayout()
        Me.TabPageSistemGrejanja.SuspendLayout()
        Me.GroupBoxCevnaMreza.SuspendLayout()
        Me.GroupBoxSistemRegulacije.SuspendLayout()
        Me.GroupBoxKotlovi.SuspendLayout()
        Me.TabPageEnergijaZaGrejanje.SuspendLayout()
        CType(Me.PictureBoxEnergijaZaGrejanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageHD.SuspendLayout()
        Me.GroupBoxDD.SuspendLayout()
        CType(Me.DataGridDD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDD.SuspendLayout()
        Me.PanelControls.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBoxKorekcijaLinijskihGubitakaMK
        '
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.FormattingEnabled = True
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Items.AddRange(New Object() {"15% - надворешната топлинска изолација е континуирана и без прекини", "35% - надворешната топл. изолација е прекината (балконски конзоли); Изолација во с" & _
                    "редина или од внтрашена страна"})
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Location = New System.Drawing.Point(6, 74)
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Name = "ComboBoxKorekcijaLinijskihGubitakaMK"
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Size = New System.Drawing.Size(678, 24)
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.TabIndex = 280
        Me.ToolTip1.SetToolTip(Me.ComboBoxKorekcijaLinijskihGubitakaMK, "Изаберете...")
        Me.ComboBoxKorekcijaLinijskihGubitakaMK.Visible = False
        '
        'ComboBoxHtb
        '
        Me.ComboBoxHtb.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxHtb.FormattingEnabled = True
        Me.ComboBoxHtb.Items.AddRange(New Object() {"za sve pozicije", "za sve pozicije, izuzev tranparentnih", "za sve pozicije, izuzev tranparentnih i podova na tlu", "za sve pozicije, izuzev tranparentnih i konstrukcija u kontaktu sa tlom"})
        Me.ComboBoxHtb.Location = New System.Drawing.Point(6, 157)
        Me.ComboBoxHtb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxHtb.Name = "ComboBoxHtb"
        Me.ComboBoxHtb.Size = New System.Drawing.Size(455, 24)
        Me.ComboBoxHtb.TabIndex = 278
        Me.ToolTip1.SetToolTip(Me.ComboBoxHtb, "Select...")
        '
        'ComboBoxLin
        '
        Me.ComboBoxLin.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLin.FormattingEnabled = True
        Me.ComboBoxLin.Items.AddRange(New Object() {"0 - ne obracunava se", "1 - sa konstantnim prirastom osnovnog koef.U za  0.1W/m2K", "2 - za odabrani procenat prirasta osnovnog koef.U", "3 - prema EN 14683"})
        Me.ComboBoxLin.Location = New System.Drawing.Point(6, 42)
        Me.ComboBoxLin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxLin.Name = "ComboBoxLin"
        Me.ComboBoxLin.Size = New System.Drawing.Size(366, 24)
        Me.ComboBoxLin.TabIndex = 180
        Me.ToolTip1.SetToolTip(Me.ComboBoxLin, "Select...")
        '
        'ComboBoxKorekcijaLinijskihGubitaka
        '
        Me.ComboBoxKorekcijaLinijskihGubitaka.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxKorekcijaLinijskihGubitaka.FormattingEnabled = True
        Me.ComboBoxKorekcijaLinijskihGubitaka.Items.AddRange(New Object() {"0%", "5%", "10%", "15%", "20%", "25%", "30%", "35%", "40%", "45%", "50%"})
        Me.ComboBoxKorekcijaLinijskihGubitaka.Location = New System.Drawing.Point(378, 42)
        Me.ComboBoxKorekcijaLinijskihGubitaka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKorekcijaLinijskihGubitaka.Name = "ComboBoxKorekcijaLinijskihGubitaka"
        Me.ComboBoxKorekcijaLinijskihGubitaka.Size = New System.Drawing.Size(128, 24)
        Me.ComboBoxKorekcijaLinijskihGubitaka.TabIndex = 172
        Me.ToolTip1.SetToolTip(Me.ComboBoxKorekcijaLinijskihGubitaka, "Povećanje na ime linijskih termičkih gubitaka")
        Me.ComboBoxKorekcijaLinijskihGubitaka.Visible = False
        '
        'LabelSumaA
        '
        Me.LabelSumaA.AutoSize = True
        Me.LabelSumaA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaA.ForeColor = System.Drawing.Color.Black
        Me.LabelSumaA.Location = New System.Drawing.Point(82, 12)
        Me.LabelSumaA.Name = "LabelSumaA"
        Me.LabelSumaA.Size = New System.Drawing.Size(24, 16)
        Me.LabelSumaA.TabIndex = 287
        Me.LabelSumaA.Text = "Σ A"
        Me.LabelSumaA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelSumaA, "Σ A")
        '
        'LabelSumaV
        '
        Me.LabelSumaV.AutoSize = True
        Me.LabelSumaV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaV.ForeColor = System.Drawing.Color.Black
        Me.LabelSumaV.Location = New System.Drawing.Point(193, 12)
        Me.LabelSumaV.Name = "LabelSumaV"
        Me.LabelSumaV.Size = New System.Drawing.Size(24, 16)
        Me.LabelSumaV.TabIndex = 285
        Me.LabelSumaV.Text = "Σ V"
        Me.LabelSumaV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelSumaV, "Σ V")
        '
        'LabelSumaQv
        '
        Me.LabelSumaQv.AutoSize = True
        Me.LabelSumaQv.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaQv.ForeColor = System.Drawing.Color.Black
        Me.LabelSumaQv.Location = New System.Drawing.Point(459, 12)
        Me.LabelSumaQv.Name = "LabelSumaQv"
        Me.LabelSumaQv.Size = New System.Drawing.Size(31, 16)
        Me.LabelSumaQv.TabIndex = 282
        Me.LabelSumaQv.Text = "Σ Qv"
        Me.LabelSumaQv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelSumaQv, "Σ (Hv * dT)")
        '
        'LabelSumaHv
        '
        Me.LabelSumaHv.AutoSize = True
        Me.LabelSumaHv.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaHv.ForeColor = System.Drawing.Color.Black
        Me.LabelSumaHv.Location = New System.Drawing.Point(321, 12)
        Me.LabelSumaHv.Name = "LabelSumaHv"
        Me.LabelSumaHv.Size = New System.Drawing.Size(31, 16)
        Me.LabelSumaHv.TabIndex = 286
        Me.LabelSumaHv.Text = "Σ Hv"
        Me.LabelSumaHv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelSumaHv, "Σ Hv")
        '
        'ButtonVentCodeRead
        '
        Me.ButtonVentCodeRead.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonVentCodeRead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonVentCodeRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVentCodeRead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVentCodeRead.ForeColor = System.Drawing.Color.Blue
        Me.ButtonVentCodeRead.Location = New System.Drawing.Point(3, 11)
        Me.ButtonVentCodeRead.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonVentCodeRead.Name = "ButtonVentCodeRead"
        Me.ButtonVentCodeRead.Size = New System.Drawing.Size(51, 24)
        Me.ButtonVentCodeRead.TabIndex = 284
        Me.ButtonVentCodeRead.Text = "Read"
        Me.ToolTip1.SetToolTip(Me.ButtonVentCodeRead, "Code read")
        Me.ButtonVentCodeRead.UseVisualStyleBackColor = True
        Me.ButtonVentCodeRead.Visible = False
        '
        'ComboBoxZaptivenostProzora
        '
        Me.ComboBoxZaptivenostProzora.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZaptivenostProzora.FormattingEnabled = True
        Me.ComboBoxZaptivenostProzora.Location = New System.Drawing.Point(241, 11)
        Me.ComboBoxZaptivenostProzora.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxZaptivenostProzora.Name = "ComboBoxZaptivenostProzora"
        Me.ComboBoxZaptivenostProzora.Size = New System.Drawing.Size(164, 24)
        Me.ComboBoxZaptivenostProzora.TabIndex = 205
        Me.ToolTip1.SetToolTip(Me.ComboBoxZaptivenostProzora, "Select...")
        '
        'LabelKorisnaPovrsinaZgradeAn
        '
        Me.LabelKorisnaPovrsinaZgradeAn.AutoSize = True
        Me.LabelKorisnaPovrsinaZgradeAn.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKorisnaPovrsinaZgradeAn.ForeColor = System.Drawing.Color.Black
        Me.LabelKorisnaPovrsinaZgradeAn.Location = New System.Drawing.Point(515, 11)
        Me.LabelKorisnaPovrsinaZgradeAn.Name = "LabelKorisnaPovrsinaZgradeAn"
        Me.LabelKorisnaPovrsinaZgradeAn.Size = New System.Drawing.Size(21, 16)
        Me.LabelKorisnaPovrsinaZgradeAn.TabIndex = 216
        Me.LabelKorisnaPovrsinaZgradeAn.Text = "An"
        Me.LabelKorisnaPovrsinaZgradeAn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelKorisnaPovrsinaZgradeAn, "Korisna povrsina zgrade po EnEV:  An=0.32 * Ve")
        '
        'ComboBoxNacinProracunaZapremina
        '
        Me.ComboBoxNacinProracunaZapremina.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNacinProracunaZapremina.FormattingEnabled = True
        Me.ComboBoxNacinProracunaZapremina.Items.AddRange(New Object() {"jedinstvena zona", "više zona"})
        Me.ComboBoxNacinProracunaZapremina.Location = New System.Drawing.Point(143, 20)
        Me.ComboBoxNacinProracunaZapremina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxNacinProracunaZapremina.Name = "ComboBoxNacinProracunaZapremina"
        Me.ComboBoxNacinProracunaZapremina.Size = New System.Drawing.Size(226, 24)
        Me.ComboBoxNacinProracunaZapremina.TabIndex = 287
        Me.ToolTip1.SetToolTip(Me.ComboBoxNacinProracunaZapremina, "Select...")
        '
        'ComboBoxHvFormula
        '
        Me.ComboBoxHvFormula.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxHvFormula.FormattingEnabled = True
        Me.ComboBoxHvFormula.Items.AddRange(New Object() {"Hv (EnEv)", "Hv=0.33 [Wh/m³K] * V [m³] * n", "Hv=1200 [J/m³K] * V [m³] * n"})
        Me.ComboBoxHvFormula.Location = New System.Drawing.Point(143, 53)
        Me.ComboBoxHvFormula.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxHvFormula.Name = "ComboBoxHvFormula"
        Me.ComboBoxHvFormula.Size = New System.Drawing.Size(226, 24)
        Me.ComboBoxHvFormula.TabIndex = 279
        Me.ToolTip1.SetToolTip(Me.ComboBoxHvFormula, "Select...")
        '
        'LabelInterniDobiciEnEV
        '
        Me.LabelInterniDobiciEnEV.BackColor = System.Drawing.Color.Transparent
        Me.LabelInterniDobiciEnEV.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelInterniDobiciEnEV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInterniDobiciEnEV.ForeColor = System.Drawing.Color.Black
        Me.LabelInterniDobiciEnEV.Location = New System.Drawing.Point(0, 79)
        Me.LabelInterniDobiciEnEV.Name = "LabelInterniDobiciEnEV"
        Me.LabelInterniDobiciEnEV.Size = New System.Drawing.Size(697, 38)
        Me.LabelInterniDobiciEnEV.TabIndex = 180
        Me.LabelInterniDobiciEnEV.Text = "Interni dobici prema EnEV"
        Me.LabelInterniDobiciEnEV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LabelInterniDobiciEnEV, "Interni dobici prema EnEV (nije u skladu sa Pravilnikom o energetskoj efikasnisti " & _
                "zgrada)")
        '
        'LabelQh_nd_rel
        '
        Me.LabelQh_nd_rel.AutoSize = True
        Me.LabelQh_nd_rel.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQh_nd_rel.ForeColor = System.Drawing.Color.Black
        Me.LabelQh_nd_rel.Location = New System.Drawing.Point(126, 7)
        Me.LabelQh_nd_rel.Name = "LabelQh_nd_rel"
        Me.LabelQh_nd_rel.Size = New System.Drawing.Size(54, 16)
        Me.LabelQh_nd_rel.TabIndex = 279
        Me.LabelQh_nd_rel.Text = "QH.nd.rel"
        Me.ToolTip1.SetToolTip(Me.LabelQh_nd_rel, "QH.nd.rel - % Energija potrebna za grejanje po m² grejane povrsine")
        '
        'LabelQHnd
        '
        Me.LabelQHnd.AutoSize = True
        Me.LabelQHnd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQHnd.ForeColor = System.Drawing.Color.Black
        Me.LabelQHnd.Location = New System.Drawing.Point(199, 8)
        Me.LabelQHnd.Name = "LabelQHnd"
        Me.LabelQHnd.Size = New System.Drawing.Size(39, 16)
        Me.LabelQHnd.TabIndex = 277
        Me.LabelQHnd.Text = "QH.nd"
        Me.ToolTip1.SetToolTip(Me.LabelQHnd, "QH.nd - Energija potrebna za grejanje po m² grejane povrsine")
        '
        'ButtonZnak
        '
        Me.ButtonZnak.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonZnak.FlatAppearance.BorderSize = 2
        Me.ButtonZnak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonZnak.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonZnak.ForeColor = System.Drawing.Color.Black
        Me.ButtonZnak.Location = New System.Drawing.Point(5, 308)
        Me.ButtonZnak.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonZnak.Name = "ButtonZnak"
        Me.ButtonZnak.Size = New System.Drawing.Size(362, 10)
        Me.ButtonZnak.TabIndex = 36
        Me.ButtonZnak.Text = "usvojeno"
        Me.ToolTip1.SetToolTip(Me.ButtonZnak, "for print")
        Me.ButtonZnak.UseVisualStyleBackColor = True
        '
        'ComboBoxTretmanZaEnergetskiRazred
        '
        Me.ComboBoxTretmanZaEnergetskiRazred.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxTretmanZaEnergetskiRazred.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTretmanZaEnergetskiRazred.FormattingEnabled = True
        Me.ComboBoxTretmanZaEnergetskiRazred.Items.AddRange(New Object() {" bez prekida", " sa prekidom"})
        Me.ComboBoxTretmanZaEnergetskiRazred.Location = New System.Drawing.Point(5, 231)
        Me.ComboBoxTretmanZaEnergetskiRazred.Name = "ComboBoxTretmanZaEnergetskiRazred"
        Me.ComboBoxTretmanZaEnergetskiRazred.Size = New System.Drawing.Size(362, 24)
        Me.ComboBoxTretmanZaEnergetskiRazred.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.ComboBoxTretmanZaEnergetskiRazred, "Select case...")
        '
        'LabelEnergetskiRazredInterm
        '
        Me.LabelEnergetskiRazredInterm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEnergetskiRazredInterm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEnergetskiRazredInterm.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergetskiRazredInterm.Location = New System.Drawing.Point(181, 44)
        Me.LabelEnergetskiRazredInterm.Name = "LabelEnergetskiRazredInterm"
        Me.LabelEnergetskiRazredInterm.Size = New System.Drawing.Size(174, 22)
        Me.LabelEnergetskiRazredInterm.TabIndex = 34
        Me.LabelEnergetskiRazredInterm.Text = "E.Razred"
        Me.ToolTip1.SetToolTip(Me.LabelEnergetskiRazredInterm, "Energetski razred")
        '
        'LabelQhIntermSpec
        '
        Me.LabelQhIntermSpec.AutoSize = True
        Me.LabelQhIntermSpec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelQhIntermSpec.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQhIntermSpec.ForeColor = System.Drawing.Color.Black
        Me.LabelQhIntermSpec.Location = New System.Drawing.Point(181, 23)
        Me.LabelQhIntermSpec.Name = "LabelQhIntermSpec"
        Me.LabelQhIntermSpec.Size = New System.Drawing.Size(174, 21)
        Me.LabelQhIntermSpec.TabIndex = 33
        Me.LabelQhIntermSpec.Text = "Energija /m²"
        Me.ToolTip1.SetToolTip(Me.LabelQhIntermSpec, "Specifična godišnja potrebna energija za grejanje za sisteme koji rade sa prekidom")
        '
        'LabelQhInterm
        '
        Me.LabelQhInterm.AutoSize = True
        Me.LabelQhInterm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelQhInterm.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQhInterm.ForeColor = System.Drawing.Color.Black
        Me.LabelQhInterm.Location = New System.Drawing.Point(181, 4)
        Me.LabelQhInterm.Name = "LabelQhInterm"
        Me.LabelQhInterm.Size = New System.Drawing.Size(174, 19)
        Me.LabelQhInterm.TabIndex = 32
        Me.LabelQhInterm.Text = "Energija ukupna"
        Me.ToolTip1.SetToolTip(Me.LabelQhInterm, "Godišnja potrebna energija za grejanje za sisteme koji rade sa prekidom")
        '
        'LabelQtQv
        '
        Me.LabelQtQv.AutoSize = True
        Me.LabelQtQv.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQtQv.ForeColor = System.Drawing.Color.Blue
        Me.LabelQtQv.Location = New System.Drawing.Point(32, 48)
        Me.LabelQtQv.Name = "LabelQtQv"
        Me.LabelQtQv.Size = New System.Drawing.Size(38, 16)
        Me.LabelQtQv.TabIndex = 31
        Me.LabelQtQv.Text = "Qt+Qv"
        Me.ToolTip1.SetToolTip(Me.LabelQtQv, "Energija za nadoknadjivanje transmisionih i ventilacionih gubitaka")
        '
        'ButtonEnPasos
        '
        Me.ButtonEnPasos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEnPasos.BackColor = System.Drawing.Color.White
        Me.ButtonEnPasos.BackgroundImage = CType(resources.GetObject("ButtonEnPasos.BackgroundImage"), System.Drawing.Image)
        Me.ButtonEnPasos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonEnPasos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEnPasos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEnPasos.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEnPasos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonEnPasos.Location = New System.Drawing.Point(303, 4)
        Me.ButtonEnPasos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonEnPasos.Name = "ButtonEnPasos"
        Me.ButtonEnPasos.Size = New System.Drawing.Size(61, 59)
        Me.ButtonEnPasos.TabIndex = 30
        Me.ButtonEnPasos.Text = "Pasoš"
        Me.ButtonEnPasos.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonEnPasos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonEnPasos, "Energetski pasoš")
        Me.ButtonEnPasos.UseVisualStyleBackColor = False
        '
        'CheckBoxUseDobiciOdElektricnihUredjaja
        '
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Checked = True
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Location = New System.Drawing.Point(182, 44)
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Name = "CheckBoxUseDobiciOdElektricnihUredjaja"
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Size = New System.Drawing.Size(150, 21)
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.TabIndex = 29
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.Text = "koristi"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseDobiciOdElektricnihUredjaja, "Koristi dobitke od elektr. uredjaja")
        Me.CheckBoxUseDobiciOdElektricnihUredjaja.UseVisualStyleBackColor = False
        '
        'CheckBoxUseDobiciOdLjudi
        '
        Me.CheckBoxUseDobiciOdLjudi.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxUseDobiciOdLjudi.Checked = True
        Me.CheckBoxUseDobiciOdLjudi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseDobiciOdLjudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseDobiciOdLjudi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseDobiciOdLjudi.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseDobiciOdLjudi.Location = New System.Drawing.Point(182, 21)
        Me.CheckBoxUseDobiciOdLjudi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseDobiciOdLjudi.Name = "CheckBoxUseDobiciOdLjudi"
        Me.CheckBoxUseDobiciOdLjudi.Size = New System.Drawing.Size(150, 24)
        Me.CheckBoxUseDobiciOdLjudi.TabIndex = 28
        Me.CheckBoxUseDobiciOdLjudi.Text = "koristi"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseDobiciOdLjudi, "Koristi dobike od ljudi")
        Me.CheckBoxUseDobiciOdLjudi.UseVisualStyleBackColor = False
        '
        'CheckBoxUseSolarniDobici
        '
        Me.CheckBoxUseSolarniDobici.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxUseSolarniDobici.Checked = True
        Me.CheckBoxUseSolarniDobici.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobici.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobici.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobici.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseSolarniDobici.Location = New System.Drawing.Point(182, 1)
        Me.CheckBoxUseSolarniDobici.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobici.Name = "CheckBoxUseSolarniDobici"
        Me.CheckBoxUseSolarniDobici.Size = New System.Drawing.Size(150, 22)
        Me.CheckBoxUseSolarniDobici.TabIndex = 27
        Me.CheckBoxUseSolarniDobici.Text = "koristi"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobici, "Koristi solarne dobitke")
        Me.CheckBoxUseSolarniDobici.UseVisualStyleBackColor = False
        '
        'LabelEnergetskiRazred
        '
        Me.LabelEnergetskiRazred.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEnergetskiRazred.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEnergetskiRazred.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergetskiRazred.Location = New System.Drawing.Point(7, 44)
        Me.LabelEnergetskiRazred.Name = "LabelEnergetskiRazred"
        Me.LabelEnergetskiRazred.Size = New System.Drawing.Size(168, 22)
        Me.LabelEnergetskiRazred.TabIndex = 23
        Me.LabelEnergetskiRazred.Text = "E.Razred"
        Me.ToolTip1.SetToolTip(Me.LabelEnergetskiRazred, "Energetski razred")
        '
        'LabelEnergijaUkupnaPoM2
        '
        Me.LabelEnergijaUkupnaPoM2.AutoSize = True
        Me.LabelEnergijaUkupnaPoM2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEnergijaUkupnaPoM2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergijaUkupnaPoM2.ForeColor = System.Drawing.Color.Black
        Me.LabelEnergijaUkupnaPoM2.Location = New System.Drawing.Point(7, 23)
        Me.LabelEnergijaUkupnaPoM2.Name = "LabelEnergijaUkupnaPoM2"
        Me.LabelEnergijaUkupnaPoM2.Size = New System.Drawing.Size(168, 21)
        Me.LabelEnergijaUkupnaPoM2.TabIndex = 6
        Me.LabelEnergijaUkupnaPoM2.Text = "Energija /m²"
        Me.ToolTip1.SetToolTip(Me.LabelEnergijaUkupnaPoM2, "Specifična godišnja energija potrebna za grejanje")
        '
        'LabelEnergijaTransmisije
        '
        Me.LabelEnergijaTransmisije.AutoSize = True
        Me.LabelEnergijaTransmisije.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergijaTransmisije.ForeColor = System.Drawing.Color.Black
        Me.LabelEnergijaTransmisije.Location = New System.Drawing.Point(31, 9)
        Me.LabelEnergijaTransmisije.Name = "LabelEnergijaTransmisije"
        Me.LabelEnergijaTransmisije.Size = New System.Drawing.Size(103, 16)
        Me.LabelEnergijaTransmisije.TabIndex = 3
        Me.LabelEnergijaTransmisije.Text = "Energija Transmisije"
        Me.ToolTip1.SetToolTip(Me.LabelEnergijaTransmisije, "Energija za nadoknadjivanje transmisonih gubitaka")
        '
        'LabelEnergijaUkupna
        '
        Me.LabelEnergijaUkupna.AutoSize = True
        Me.LabelEnergijaUkupna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelEnergijaUkupna.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergijaUkupna.ForeColor = System.Drawing.Color.Black
        Me.LabelEnergijaUkupna.Location = New System.Drawing.Point(7, 4)
        Me.LabelEnergijaUkupna.Name = "LabelEnergijaUkupna"
        Me.LabelEnergijaUkupna.Size = New System.Drawing.Size(168, 19)
        Me.LabelEnergijaUkupna.TabIndex = 5
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
