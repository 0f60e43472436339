Partial Class FormInputCG
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormInputCG))
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridViewEnergijaCG = New System.Windows.Forms.DataGridView
        Me.ColumnNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnGrijanje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaGrijanje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnHladjenje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaHladjenje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControlInputCG = New System.Windows.Forms.TabControl
        Me.TabPageOpstiPodaciZone = New System.Windows.Forms.TabPage
        Me.PropertyGridOpstiPodaciZone = New System.Windows.Forms.PropertyGrid
        Me.ButtonAutoValues = New System.Windows.Forms.Button
        Me.TextBoxOpstiPodaciZoneCGcode = New System.Windows.Forms.TextBox
        Me.DataGridViewOpstiPodaciZoneCG = New System.Windows.Forms.DataGridView
        Me.ColumnOpstiPodaciZoneNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneTip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneNamjena = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneKorisnaPovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneKorisnaZapremina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZonePovrsinaOmotaca = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZonePovrsinaFasade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneFaktorOblika = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneFaktorZastakljenja = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpstiPodaciZoneKratakKomentar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPageVrsteEnergije = New System.Windows.Forms.TabPage
        Me.LabelKratakOpis1 = New System.Windows.Forms.Label
        Me.TextBoxEnergijaCGopis = New System.Windows.Forms.TextBox
        Me.TextBoxEnergijaCGcode = New System.Windows.Forms.TextBox
        Me.TabPageObnovljiviIzvorEnergije = New System.Windows.Forms.TabPage
        Me.DataGridViewOIEcg = New System.Windows.Forms.DataGridView
        Me.ColumnOIEnaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOIEgrijanje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOIEventilacijaGrijanje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOIEhladjenje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOIEventilacijaHladjenje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOIEstv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOIEelektricna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis2 = New System.Windows.Forms.Label
        Me.TextBoxOIEcgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxOIEcgCode = New System.Windows.Forms.TextBox
        Me.TabPagePasivnaArhitektura = New System.Windows.Forms.TabPage
        Me.DataGridViewPasivnaCG = New System.Windows.Forms.DataGridView
        Me.ColumnPasivnaNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPasivnaNema = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPasivnaRoletne = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPasivnaVenecijaneri = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPasivnaZaluzine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPasivnaZavjese = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPasivnaDrugo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis3 = New System.Windows.Forms.Label
        Me.LabelPasivnaArhitektura = New System.Windows.Forms.Label
        Me.TextBoxPasivnaCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxPasivnaCgCode = New System.Windows.Forms.TextBox
        Me.TabPageTermoTehnickeInstalacije = New System.Windows.Forms.TabPage
        Me.TabControlTermoTehnickeInstalacije = New System.Windows.Forms.TabControl
        Me.TabPageGeneratorEnergije = New System.Windows.Forms.TabPage
        Me.DataGridViewGeneratorEnergijeCG = New System.Windows.Forms.DataGridView
        Me.ColumnGeneratorEnergijeNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnGeneratorEnergijeTip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnGeneratorEnergijeEfikasnost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnColumnGeneratorEnergijeKlasa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnColumnGeneratorEnergijeGrejnaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnColumnGeneratorEnergijeRashladnaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnColumnGeneratorEnergijeElektricnaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis4 = New System.Windows.Forms.Label
        Me.TextBoxGeneratorEnergijeCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxGeneratorEnergijeCgCode = New System.Windows.Forms.TextBox
        Me.TabPageRazvodRegulacija = New System.Windows.Forms.TabPage
        Me.DataGridViewRazvodRegulacijaCG = New System.Windows.Forms.DataGridView
        Me.ColumnRazvodRegulacijaNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRazvodRegulacijaTipEfikasnost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRazvodRegulacijaRazvod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRazvodRegulacijaRegulacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRazvodRegulacijaTUZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis5 = New System.Windows.Forms.Label
        Me.TextBoxRazvodRegulacijaCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxRazvodRegulacijaCgCode = New System.Windows.Forms.TextBox
        Me.TabPageVentilacijaInfiltracija = New System.Windows.Forms.TabPage
        Me.DataGridViewVentilacijaInfiltracijaCG = New System.Windows.Forms.DataGridView
        Me.ColumnVentilacijaInfiltracijaNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaInfiltracijaInfiltracija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaInfiltracijaPrirodnaVentilacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaInfiltracijaMasinskaVentilacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaInfiltracijaProtok = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentilacijaInfiltracijaRekuperacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis7 = New System.Windows.Forms.Label
        Me.TextBoxVentilacijaInfiltracijaCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxVentilacijaInfiltracijaCgCode = New System.Windows.Forms.TextBox
        Me.TabPageRezimRada = New System.Windows.Forms.TabPage
        Me.DataGridViewRezimRadaCG = New System.Windows.Forms.DataGridView
        Me.ColumnRezimRadaNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRezimRadaCasovaDnevno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRezimRadaDanaSedmicno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnRezimRadaCasovaSedmicno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis8 = New System.Windows.Forms.Label
        Me.TextBoxRezimRadaCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxRezimRadaCgCode = New System.Windows.Forms.TextBox
        Me.TabPageSistemRasvjete = New System.Windows.Forms.TabPage
        Me.DataGridViewSistemRasvjeteCG = New System.Windows.Forms.DataGridView
        Me.ColumnSistemRasvjeteNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSistemRasvjeteTipoviSvjetiljki = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSistemRasvjeteSrednjaInstalisanaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSistemRasvjeteSrednjaJednovremenaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSistemRasvjeteRezimON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSistemRasvjeteEfikasnost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSistemRasvjeteRegulacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxSistemRasvjete = New System.Windows.Forms.GroupBox
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK = New System.Windows.Forms.Button
        Me.ButtonSistemRasvjeteRegulacijaOK = New System.Windows.Forms.Button
        Me.ComboBoxSistemRasvjeteRegulacija = New System.Windows.Forms.ComboBox
        Me.ComboBoxTipoviSvjetiljki = New System.Windows.Forms.ComboBox
        Me.LabelKratakOpis9 = New System.Windows.Forms.Label
        Me.TextBoxSistemRasvjeteCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxSistemRasvjeteCgCode = New System.Windows.Forms.TextBox
        Me.TabPageOpremaUredjaji = New System.Windows.Forms.TabPage
        Me.DataGridViewOpremaUredjajiCG = New System.Windows.Forms.DataGridView
        Me.ColumnOpremaUredjajiNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpremaUredjajiInstalisanaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpremaUredjaji = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis10 = New System.Windows.Forms.Label
        Me.TextBoxOpremaUredjajiCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxOpremaUredjajiCgCode = New System.Windows.Forms.TextBox
        Me.TabPageOmotac = New System.Windows.Forms.TabPage
        Me.DataGridViewOmotacCG = New System.Windows.Forms.DataGridView
        Me.ColumnOmotacTip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacUmax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacUtb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacZadovoljava = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacFf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOmotacAlfa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelKratakOpis11 = New System.Windows.Forms.Label
        Me.TextBoxOmotacCgOpis = New System.Windows.Forms.TextBox
        Me.TabPageKoefTransmisionihGubitaka = New System.Windows.Forms.TabPage
        Me.LabelKratakOpis13 = New System.Windows.Forms.Label
        Me.TextBoxKoefTransmisionihGubitakaCgOpis = New System.Windows.Forms.TextBox
        Me.TabPageZahtjeviZaZastituOdSunca = New System.Windows.Forms.TabPage
        Me.GroupBoxZahtjeviZaZastituOdSunca = New System.Windows.Forms.GroupBox
        Me.LabelGtotProsek = New System.Windows.Forms.Label
        Me.LabelFaktorZastakljenja = New System.Windows.Forms.Label
        Me.LabelGtotZakljucak = New System.Windows.Forms.Label
        Me.LabelKlimatskaZonaCG = New System.Windows.Forms.Label
        Me.LabelGtotZahtjev = New System.Windows.Forms.Label
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis = New System.Windows.Forms.TextBox
        Me.ButtonImportGtotData = New System.Windows.Forms.Button
        Me.ButtonG = New System.Windows.Forms.Button
        Me.ButtonFw = New System.Windows.Forms.Button
        Me.TextBoxGtotCGcode = New System.Windows.Forms.TextBox
        Me.DataGridViewGtotCG = New System.Windows.Forms.DataGridView
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnGtot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonFc = New System.Windows.Forms.Button
        Me.LabelGtot = New System.Windows.Forms.Label
        Me.TabPageInfiltracijaIpropustljivostVazduha = New System.Windows.Forms.TabPage
        Me.DataGridViewInfiltracijaCG = New System.Windows.Forms.DataGridView
        Me.ColumnInfiltracijaNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInfiltracijaOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInfiltracijaBrojKomada = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInfiltracijaDuzinaSpojeva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInfiltracijaKlasaSpojeva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnInfiltracijaKoeficijenatPropustljivosti = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonImportDataFromProzori = New System.Windows.Forms.Button
        Me.LabelKratakOpis12 = New System.Windows.Forms.Label
        Me.TextBoxInfiltracijaCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxInfiltracijaCGcode = New System.Windows.Forms.TextBox
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji = New System.Windows.Forms.TabPage
        Me.LabelSumaLputaK = New System.Windows.Forms.Label
        Me.LabelProstorija = New System.Windows.Forms.Label
        Me.TextBoxProstorija = New System.Windows.Forms.TextBox
        Me.DataGridViewBrojIzmjenaVazduhaCG = New System.Windows.Forms.DataGridView
        Me.ColumnBrojIzmjenaVazduhaNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBrojIzmjenaVazduhaOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBrojIzmjenaVazduhaBrojKomada = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBrojIzmjenaVazduhaDuzinaSpojeva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBrojIzmjenaVazduhaKoefPropustljivosti = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBrojIzmjenaVazduhaProizvod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBoxBrojIzmjenaVazduhaCgOpis = New System.Windows.Forms.TextBox
        Me.TextBoxBrojIzmjenaVazduhaCGcode = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DataGridViewEnergijaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlInputCG.SuspendLayout()
        Me.TabPageOpstiPodaciZone.SuspendLayout()
        CType(Me.DataGridViewOpstiPodaciZoneCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageVrsteEnergije.SuspendLayout()
        Me.TabPageObnovljiviIzvorEnergije.SuspendLayout()
        CType(Me.DataGridViewOIEcg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePasivnaArhitektura.SuspendLayout()
        CType(Me.DataGridViewPasivnaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTermoTehnickeInstalacije.SuspendLayout()
        Me.TabControlTermoTehnickeInstalacije.SuspendLayout()
        Me.TabPageGeneratorEnergije.SuspendLayout()
        CType(Me.DataGridViewGeneratorEnergijeCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRazvodRegulacija.SuspendLayout()
        CType(Me.DataGridViewRazvodRegulacijaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageVentilacijaInfiltracija.SuspendLayout()
        CType(Me.DataGridViewVentilacijaInfiltracijaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRezimRada.SuspendLayout()
        CType(Me.DataGridViewRezimRadaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSistemRasvjete.SuspendLayout()
        CType(Me.DataGridViewSistemRasvjeteCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSistemRasvjete.SuspendLayout()
        Me.TabPageOpremaUredjaji.SuspendLayout()
        CType(Me.DataGridViewOpremaUredjajiCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageOmotac.SuspendLayout()
        CType(Me.DataGridViewOmotacCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageKoefTransmisionihGubitaka.SuspendLayout()
        Me.TabPageZahtjeviZaZastituOdSunca.SuspendLayout()
        Me.GroupBoxZahtjeviZaZastituOdSunca.SuspendLayout()
        CType(Me.DataGridViewGtotCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageInfiltracijaIpropustljivostVazduha.SuspendLayout()
        CType(Me.DataGridViewInfiltracijaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.SuspendLayout()
        CType(Me.DataGridViewBrojIzmjenaVazduhaCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewEnergijaCG
        '
        Me.DataGridViewEnergijaCG.AllowUserToAddRows = False
        Me.DataGridViewEnergijaCG.AllowUserToDeleteRows = False
        Me.DataGridViewEnergijaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewEnergijaCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewEnergijaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNaziv, Me.ColumnGrijanje, Me.ColumnVentilacijaGrijanje, Me.ColumnHladjenje, Me.ColumnVentilacijaHladjenje, Me.ColumnSTV})
        Me.DataGridViewEnergijaCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewEnergijaCG.Location = New System.Drawing.Point(9, 9)
        Me.DataGridViewEnergijaCG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DataGridViewEnergijaCG.Name = "DataGridViewEnergijaCG"
        Me.DataGridViewEnergijaCG.RowHeadersWidth = 11
        Me.DataGridViewEnergijaCG.Size = New System.Drawing.Size(773, 233)
        Me.DataGridViewEnergijaCG.TabIndex = 0
        '
        'ColumnNaziv
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.ColumnNaziv.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnNaziv.HeaderText = "Naziv"
        Me.ColumnNaziv.Name = "ColumnNaziv"
        Me.ColumnNaziv.ReadOnly = True
        Me.ColumnNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNaziv.Width = 180
        '
        'ColumnGrijanje
        '
        Me.ColumnGrijanje.HeaderText = "Grijanje"
        Me.ColumnGrijanje.Name = "ColumnGrijanje"
        Me.ColumnGrijanje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnVentilacijaGrijanje
        '
        Me.ColumnVentilacijaGrijanje.HeaderText = "Ventilacija grijanje"
        Me.ColumnVentilacijaGrijanje.Name = "ColumnVentilacijaGrijanje"
        Me.ColumnVentilacijaGrijanje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnHladjenje
        '
        Me.ColumnHladjenje.HeaderText = "Hladjenje"
        Me.ColumnHladjenje.Name = "ColumnHladjenje"
        Me.ColumnHladjenje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnVentilacijaHladjenje
        '
        Me.ColumnVentilacijaHladjenje.HeaderText = "Ventilacija hladjenje"
        Me.ColumnVentilacijaHladjenje.Name = "ColumnVentilacijaHladjenje"
        Me.ColumnVentilacijaHladjenje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSTV
        '
        Me.ColumnSTV.HeaderText = "STV"
        Me.ColumnSTV.Name = "ColumnSTV"
        Me.ColumnSTV.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabControlInputCG
        '
        Me.TabControlInputCG.Controls.Add(Me.TabPageOpstiPodaciZone)
        Me.TabControlInputCG.Controls.Add(Me.TabPageVrsteEnergije)
        Me.TabControlInputCG.Controls.Add(Me.TabPageObnovljiviIzvorEnergije)
        Me.TabControlInputCG.Controls.Add(Me.TabPagePasivnaArhitektura)
        Me.TabControlInputCG.Controls.Add(Me.TabPageTermoTehnickeInstalacije)
        Me.TabControlInputCG.Controls.Add(Me.TabPageRezimRada)
        Me.TabControlInputCG.Controls.Add(Me.TabPageSistemRasvjete)
        Me.TabControlInputCG.Controls.Add(Me.TabPageOpremaUredjaji)
        Me.TabControlInputCG.Controls.Add(Me.TabPageOmotac)
        Me.TabControlInputCG.Controls.Add(Me.TabPageKoefTransmisionihGubitaka)
        Me.TabControlInputCG.Controls.Add(Me.TabPageZahtjeviZaZastituOdSunca)
        Me.TabControlInputCG.Controls.Add(Me.TabPageInfiltracijaIpropustljivostVazduha)
        Me.TabControlInputCG.Controls.Add(Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji)
        Me.TabControlInputCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlInputCG.ItemSize = New System.Drawing.Size(100, 31)
        Me.TabControlInputCG.Location = New System.Drawing.Point(0, 0)
        Me.TabControlInputCG.Multiline = True
        Me.TabControlInputCG.Name = "TabControlInputCG"
        Me.TabControlInputCG.Padding = New System.Drawing.Point(6, 6)
        Me.TabControlInputCG.SelectedIndex = 0
        Me.TabControlInputCG.Size = New System.Drawing.Size(799, 411)
        Me.TabControlInputCG.TabIndex = 1
        '
        'TabPageOpstiPodaciZone
        '
        Me.TabPageOpstiPodaciZone.Controls.Add(Me.PropertyGridOpstiPodaciZone)
        Me.TabPageOpstiPodaciZone.Controls.Add(Me.ButtonAutoValues)
        Me.TabPageOpstiPodaciZone.Controls.Add(Me.TextBoxOpstiPodaciZoneCGcode)
        Me.TabPageOpstiPodaciZone.Controls.Add(Me.DataGridViewOpstiPodaciZoneCG)
        Me.TabPageOpstiPodaciZone.Location = New System.Drawing.Point(4, 66)
        Me.TabPageOpstiPodaciZone.Name = "TabPageOpstiPodaciZone"
        Me.TabPageOpstiPodaciZone.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageOpstiPodaciZone.Size = New System.Drawing.Size(791, 341)
        Me.TabPageOpstiPodaciZone.TabIndex = 7
        Me.TabPageOpstiPodaciZone.Text = "Opsti podaci o zoni"
        Me.TabPageOpstiPodaciZone.UseVisualStyleBackColor = True
        '
        'PropertyGridOpstiPodaciZone
        '
        Me.PropertyGridOpstiPodaciZone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridOpstiPodaciZone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridOpstiPodaciZone.HelpVisible = False
        Me.PropertyGridOpstiPodaciZone.Location = New System.Drawing.Point(8, 47)
        Me.PropertyGridOpstiPodaciZone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PropertyGridOpstiPodaciZone.Name = "PropertyGridOpstiPodaciZone"
        Me.PropertyGridOpstiPodaciZone.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridOpstiPodaciZone.Size = New System.Drawing.Size(775, 257)
        Me.PropertyGridOpstiPodaciZone.TabIndex = 344
        Me.PropertyGridOpstiPodaciZone.ToolbarVisible = False
        Me.PropertyGridOpstiPodaciZone.ViewBackColor = System.Drawing.Color.White
        '
        'ButtonAutoValues
        '
        Me.ButtonAutoValues.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAutoValues.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonAutoValues.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonAutoValues.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAutoValues.Location = New System.Drawing.Point(9, 9)
        Me.ButtonAutoValues.Name = "ButtonAutoValues"
        Me.ButtonAutoValues.Size = New System.Drawing.Size(773, 30)
        Me.ButtonAutoValues.TabIndex = 345
        Me.ButtonAutoValues.Text = "Import data"
        Me.ToolTip1.SetToolTip(Me.ButtonAutoValues, "Import defined values")
        Me.ButtonAutoValues.UseVisualStyleBackColor = True
        '
        'TextBoxOpstiPodaciZoneCGcode
        '
        Me.TextBoxOpstiPodaciZoneCGcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOpstiPodaciZoneCGcode.Enabled = False
        Me.TextBoxOpstiPodaciZoneCGcode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOpstiPodaciZoneCGcode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxOpstiPodaciZoneCGcode.Name = "TextBoxOpstiPodaciZoneCGcode"
        Me.TextBoxOpstiPodaciZoneCGcode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxOpstiPodaciZoneCGcode.TabIndex = 343
        '
        'DataGridViewOpstiPodaciZoneCG
        '
        Me.DataGridViewOpstiPodaciZoneCG.AllowUserToAddRows = False
        Me.DataGridViewOpstiPodaciZoneCG.AllowUserToDeleteRows = False
        Me.DataGridViewOpstiPodaciZoneCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOpstiPodaciZoneCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOpstiPodaciZoneNum, Me.ColumnOpstiPodaciZoneOznaka, Me.ColumnOpstiPodaciZoneTip, Me.ColumnOpstiPodaciZoneNamjena, Me.ColumnOpstiPodaciZoneOrijentacija, Me.ColumnOpstiPodaciZoneKorisnaPovrsina, Me.ColumnOpstiPodaciZoneKorisnaZapremina, Me.ColumnOpstiPodaciZonePovrsinaOmotaca, Me.ColumnOpstiPodaciZonePovrsinaFasade, Me.ColumnOpstiPodaciZoneFaktorOblika, Me.ColumnOpstiPodaciZoneFaktorZastakljenja, Me.ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela, Me.ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela, Me.ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela, Me.ColumnOpstiPodaciZoneKratakKomentar})
        Me.DataGridViewOpstiPodaciZoneCG.Location = New System.Drawing.Point(12, 194)
        Me.DataGridViewOpstiPodaciZoneCG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DataGridViewOpstiPodaciZoneCG.Name = "DataGridViewOpstiPodaciZoneCG"
        Me.DataGridViewOpstiPodaciZoneCG.RowHeadersWidth = 11
        Me.DataGridViewOpstiPodaciZoneCG.Size = New System.Drawing.Size(767, 102)
        Me.DataGridViewOpstiPodaciZoneCG.TabIndex = 1
        '
        'ColumnOpstiPodaciZoneNum
        '
        Me.ColumnOpstiPodaciZoneNum.HeaderText = "Num"
        Me.ColumnOpstiPodaciZoneNum.Name = "ColumnOpstiPodaciZoneNum"
        Me.ColumnOpstiPodaciZoneNum.ReadOnly = True
        Me.ColumnOpstiPodaciZoneNum.Width = 10
        '
        'ColumnOpstiPodaciZoneOznaka
        '
        Me.ColumnOpstiPodaciZoneOznaka.HeaderText = "Oznaka zone"
        Me.ColumnOpstiPodaciZoneOznaka.Name = "ColumnOpstiPodaciZoneOznaka"
        Me.ColumnOpstiPodaciZoneOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneTip
        '
        Me.ColumnOpstiPodaciZoneTip.HeaderText = "Tip zone"
        Me.ColumnOpstiPodaciZoneTip.Name = "ColumnOpstiPodaciZoneTip"
        Me.ColumnOpstiPodaciZoneTip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneNamjena
        '
        Me.ColumnOpstiPodaciZoneNamjena.HeaderText = "Namjena zone"
        Me.ColumnOpstiPodaciZoneNamjena.Name = "ColumnOpstiPodaciZoneNamjena"
        Me.ColumnOpstiPodaciZoneNamjena.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneOrijentacija
        '
        Me.ColumnOpstiPodaciZoneOrijentacija.HeaderText = "Orijentacija"
        Me.ColumnOpstiPodaciZoneOrijentacija.Name = "ColumnOpstiPodaciZoneOrijentacija"
        Me.ColumnOpstiPodaciZoneOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneKorisnaPovrsina
        '
        Me.ColumnOpstiPodaciZoneKorisnaPovrsina.HeaderText = "Korsina povrsina"
        Me.ColumnOpstiPodaciZoneKorisnaPovrsina.Name = "ColumnOpstiPodaciZoneKorisnaPovrsina"
        Me.ColumnOpstiPodaciZoneKorisnaPovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneKorisnaZapremina
        '
        Me.ColumnOpstiPodaciZoneKorisnaZapremina.HeaderText = "Korisna zapremina"
        Me.ColumnOpstiPodaciZoneKorisnaZapremina.Name = "ColumnOpstiPodaciZoneKorisnaZapremina"
        Me.ColumnOpstiPodaciZoneKorisnaZapremina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZonePovrsinaOmotaca
        '
        Me.ColumnOpstiPodaciZonePovrsinaOmotaca.HeaderText = "Povrsina omotaca"
        Me.ColumnOpstiPodaciZonePovrsinaOmotaca.Name = "ColumnOpstiPodaciZonePovrsinaOmotaca"
        Me.ColumnOpstiPodaciZonePovrsinaOmotaca.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZonePovrsinaFasade
        '
        Me.ColumnOpstiPodaciZonePovrsinaFasade.HeaderText = "Povrsina fasade"
        Me.ColumnOpstiPodaciZonePovrsinaFasade.Name = "ColumnOpstiPodaciZonePovrsinaFasade"
        Me.ColumnOpstiPodaciZonePovrsinaFasade.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneFaktorOblika
        '
        Me.ColumnOpstiPodaciZoneFaktorOblika.HeaderText = "Faktor oblika"
        Me.ColumnOpstiPodaciZoneFaktorOblika.Name = "ColumnOpstiPodaciZoneFaktorOblika"
        Me.ColumnOpstiPodaciZoneFaktorOblika.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZoneFaktorZastakljenja
        '
        Me.ColumnOpstiPodaciZoneFaktorZastakljenja.HeaderText = "Faktor zastakljenja"
        Me.ColumnOpstiPodaciZoneFaktorZastakljenja.Name = "ColumnOpstiPodaciZoneFaktorZastakljenja"
        Me.ColumnOpstiPodaciZoneFaktorZastakljenja.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela
        '
        Me.ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela.HeaderText = "Povrsina kondicioniranog dijela zgrade"
        Me.ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela.Name = "ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela"
        Me.ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpstiPodaciZonePovrsinaKondicioniranogDijela.Width = 200
        '
        'ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela
        '
        Me.ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela.HeaderText = "Zapremina kondicioniranog dijela zgrade"
        Me.ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela.Name = "ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela"
        Me.ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpstiPodaciZoneZapreminaKondicioniranogDijela.Width = 200
        '
        'ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela
        '
        Me.ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela.HeaderText = "Povrsina omotaca kondicioniranog dijela zgade"
        Me.ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela.Name = "ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela"
        Me.ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpstiPodaciZonePovrsinaOmotacaKondicioniranogDijela.Width = 250
        '
        'ColumnOpstiPodaciZoneKratakKomentar
        '
        Me.ColumnOpstiPodaciZoneKratakKomentar.HeaderText = "Kratak komentar"
        Me.ColumnOpstiPodaciZoneKratakKomentar.Name = "ColumnOpstiPodaciZoneKratakKomentar"
        Me.ColumnOpstiPodaciZoneKratakKomentar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpstiPodaciZoneKratakKomentar.Width = 200
        '
        'TabPageVrsteEnergije
        '
        Me.TabPageVrsteEnergije.AutoScroll = True
        Me.TabPageVrsteEnergije.Controls.Add(Me.DataGridViewEnergijaCG)
        Me.TabPageVrsteEnergije.Controls.Add(Me.LabelKratakOpis1)
        Me.TabPageVrsteEnergije.Controls.Add(Me.TextBoxEnergijaCGopis)
        Me.TabPageVrsteEnergije.Controls.Add(Me.TextBoxEnergijaCGcode)
        Me.TabPageVrsteEnergije.Location = New System.Drawing.Point(4, 66)
        Me.TabPageVrsteEnergije.Name = "TabPageVrsteEnergije"
        Me.TabPageVrsteEnergije.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageVrsteEnergije.Size = New System.Drawing.Size(791, 341)
        Me.TabPageVrsteEnergije.TabIndex = 0
        Me.TabPageVrsteEnergije.Text = "Vrste energije i energenata"
        Me.TabPageVrsteEnergije.UseVisualStyleBackColor = True
        '
        'LabelKratakOpis1
        '
        Me.LabelKratakOpis1.AutoSize = True
        Me.LabelKratakOpis1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis1.Location = New System.Drawing.Point(9, 242)
        Me.LabelKratakOpis1.Name = "LabelKratakOpis1"
        Me.LabelKratakOpis1.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis1.TabIndex = 8
        Me.LabelKratakOpis1.Text = "Kratak opis"
        '
        'TextBoxEnergijaCGopis
        '
        Me.TextBoxEnergijaCGopis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxEnergijaCGopis.Location = New System.Drawing.Point(9, 258)
        Me.TextBoxEnergijaCGopis.Multiline = True
        Me.TextBoxEnergijaCGopis.Name = "TextBoxEnergijaCGopis"
        Me.TextBoxEnergijaCGopis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxEnergijaCGopis.Size = New System.Drawing.Size(773, 54)
        Me.TextBoxEnergijaCGopis.TabIndex = 2
        '
        'TextBoxEnergijaCGcode
        '
        Me.TextBoxEnergijaCGcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxEnergijaCGcode.Enabled = False
        Me.TextBoxEnergijaCGcode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnergijaCGcode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxEnergijaCGcode.Name = "TextBoxEnergijaCGcode"
        Me.TextBoxEnergijaCGcode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxEnergijaCGcode.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxEnergijaCGcode, "Kratak opis")
        '
        'TabPageObnovljiviIzvorEnergije
        '
        Me.TabPageObnovljiviIzvorEnergije.AutoScroll = True
        Me.TabPageObnovljiviIzvorEnergije.Controls.Add(Me.DataGridViewOIEcg)
        Me.TabPageObnovljiviIzvorEnergije.Controls.Add(Me.LabelKratakOpis2)
        Me.TabPageObnovljiviIzvorEnergije.Controls.Add(Me.TextBoxOIEcgOpis)
        Me.TabPageObnovljiviIzvorEnergije.Controls.Add(Me.TextBoxOIEcgCode)
        Me.TabPageObnovljiviIzvorEnergije.Location = New System.Drawing.Point(4, 66)
        Me.TabPageObnovljiviIzvorEnergije.Name = "TabPageObnovljiviIzvorEnergije"
        Me.TabPageObnovljiviIzvorEnergije.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageObnovljiviIzvorEnergije.Size = New System.Drawing.Size(791, 341)
        Me.TabPageObnovljiviIzvorEnergije.TabIndex = 1
        Me.TabPageObnovljiviIzvorEnergije.Text = "Obnovljivi izvori energije"
        Me.TabPageObnovljiviIzvorEnergije.UseVisualStyleBackColor = True
        '
        'DataGridViewOIEcg
        '
        Me.DataGridViewOIEcg.AllowUserToAddRows = False
        Me.DataGridViewOIEcg.AllowUserToDeleteRows = False
        Me.DataGridViewOIEcg.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewOIEcg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOIEcg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOIEnaziv, Me.ColumnOIEgrijanje, Me.ColumnOIEventilacijaGrijanje, Me.ColumnOIEhladjenje, Me.ColumnOIEventilacijaHladjenje, Me.ColumnOIEstv, Me.ColumnOIEelektricna})
        Me.DataGridViewOIEcg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewOIEcg.Location = New System.Drawing.Point(9, 9)
        Me.DataGridViewOIEcg.Name = "DataGridViewOIEcg"
        Me.DataGridViewOIEcg.RowHeadersWidth = 11
        Me.DataGridViewOIEcg.Size = New System.Drawing.Size(773, 234)
        Me.DataGridViewOIEcg.TabIndex = 0
        '
        'ColumnOIEnaziv
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        Me.ColumnOIEnaziv.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnOIEnaziv.HeaderText = "Naziv"
        Me.ColumnOIEnaziv.Name = "ColumnOIEnaziv"
        Me.ColumnOIEnaziv.ReadOnly = True
        Me.ColumnOIEnaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOIEnaziv.Width = 140
        '
        'ColumnOIEgrijanje
        '
        Me.ColumnOIEgrijanje.HeaderText = "Grijanje"
        Me.ColumnOIEgrijanje.Name = "ColumnOIEgrijanje"
        Me.ColumnOIEgrijanje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOIEventilacijaGrijanje
        '
        Me.ColumnOIEventilacijaGrijanje.HeaderText = "Ventilacija grijanje"
        Me.ColumnOIEventilacijaGrijanje.Name = "ColumnOIEventilacijaGrijanje"
        Me.ColumnOIEventilacijaGrijanje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOIEhladjenje
        '
        Me.ColumnOIEhladjenje.HeaderText = "Hladjenje"
        Me.ColumnOIEhladjenje.Name = "ColumnOIEhladjenje"
        Me.ColumnOIEhladjenje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOIEventilacijaHladjenje
        '
        Me.ColumnOIEventilacijaHladjenje.HeaderText = "Ventilacija hladjenje"
        Me.ColumnOIEventilacijaHladjenje.Name = "ColumnOIEventilacijaHladjenje"
        Me.ColumnOIEventilacijaHladjenje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOIEstv
        '
        Me.ColumnOIEstv.HeaderText = "STV"
        Me.ColumnOIEstv.Name = "ColumnOIEstv"
        Me.ColumnOIEstv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOIEelektricna
        '
        Me.ColumnOIEelektricna.HeaderText = "Elektricna energija"
        Me.ColumnOIEelektricna.Name = "ColumnOIEelektricna"
        Me.ColumnOIEelektricna.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelKratakOpis2
        '
        Me.LabelKratakOpis2.AutoSize = True
        Me.LabelKratakOpis2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis2.Location = New System.Drawing.Point(9, 243)
        Me.LabelKratakOpis2.Name = "LabelKratakOpis2"
        Me.LabelKratakOpis2.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis2.TabIndex = 9
        Me.LabelKratakOpis2.Text = "Kratak opis"
        '
        'TextBoxOIEcgOpis
        '
        Me.TextBoxOIEcgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOIEcgOpis.Location = New System.Drawing.Point(9, 259)
        Me.TextBoxOIEcgOpis.Multiline = True
        Me.TextBoxOIEcgOpis.Name = "TextBoxOIEcgOpis"
        Me.TextBoxOIEcgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxOIEcgOpis.Size = New System.Drawing.Size(773, 53)
        Me.TextBoxOIEcgOpis.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxOIEcgOpis, "Kratak opis")
        '
        'TextBoxOIEcgCode
        '
        Me.TextBoxOIEcgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOIEcgCode.Enabled = False
        Me.TextBoxOIEcgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOIEcgCode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxOIEcgCode.Name = "TextBoxOIEcgCode"
        Me.TextBoxOIEcgCode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxOIEcgCode.TabIndex = 2
        '
        'TabPagePasivnaArhitektura
        '
        Me.TabPagePasivnaArhitektura.AutoScroll = True
        Me.TabPagePasivnaArhitektura.Controls.Add(Me.DataGridViewPasivnaCG)
        Me.TabPagePasivnaArhitektura.Controls.Add(Me.LabelKratakOpis3)
        Me.TabPagePasivnaArhitektura.Controls.Add(Me.LabelPasivnaArhitektura)
        Me.TabPagePasivnaArhitektura.Controls.Add(Me.TextBoxPasivnaCgOpis)
        Me.TabPagePasivnaArhitektura.Controls.Add(Me.TextBoxPasivnaCgCode)
        Me.TabPagePasivnaArhitektura.Location = New System.Drawing.Point(4, 66)
        Me.TabPagePasivnaArhitektura.Name = "TabPagePasivnaArhitektura"
        Me.TabPagePasivnaArhitektura.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPagePasivnaArhitektura.Size = New System.Drawing.Size(791, 341)
        Me.TabPagePasivnaArhitektura.TabIndex = 2
        Me.TabPagePasivnaArhitektura.Text = "Pasivna arhitektura"
        Me.TabPagePasivnaArhitektura.UseVisualStyleBackColor = True
        '
        'DataGridViewPasivnaCG
        '
        Me.DataGridViewPasivnaCG.AllowUserToAddRows = False
        Me.DataGridViewPasivnaCG.AllowUserToDeleteRows = False
        Me.DataGridViewPasivnaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewPasivnaCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPasivnaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPasivnaNaziv, Me.ColumnPasivnaNema, Me.ColumnPasivnaRoletne, Me.ColumnPasivnaVenecijaneri, Me.ColumnPasivnaZaluzine, Me.ColumnPasivnaZavjese, Me.ColumnPasivnaDrugo})
        Me.DataGridViewPasivnaCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewPasivnaCG.Location = New System.Drawing.Point(9, 33)
        Me.DataGridViewPasivnaCG.Name = "DataGridViewPasivnaCG"
        Me.DataGridViewPasivnaCG.RowHeadersWidth = 11
        Me.DataGridViewPasivnaCG.Size = New System.Drawing.Size(773, 209)
        Me.DataGridViewPasivnaCG.TabIndex = 0
        '
        'ColumnPasivnaNaziv
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        Me.ColumnPasivnaNaziv.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnPasivnaNaziv.HeaderText = "Naziv"
        Me.ColumnPasivnaNaziv.Name = "ColumnPasivnaNaziv"
        Me.ColumnPasivnaNaziv.ReadOnly = True
        Me.ColumnPasivnaNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaNaziv.Width = 180
        '
        'ColumnPasivnaNema
        '
        Me.ColumnPasivnaNema.HeaderText = "Nema"
        Me.ColumnPasivnaNema.Name = "ColumnPasivnaNema"
        Me.ColumnPasivnaNema.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaNema.Width = 80
        '
        'ColumnPasivnaRoletne
        '
        Me.ColumnPasivnaRoletne.HeaderText = "Roletne"
        Me.ColumnPasivnaRoletne.Name = "ColumnPasivnaRoletne"
        Me.ColumnPasivnaRoletne.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaRoletne.Width = 80
        '
        'ColumnPasivnaVenecijaneri
        '
        Me.ColumnPasivnaVenecijaneri.HeaderText = "Venecijaneri"
        Me.ColumnPasivnaVenecijaneri.Name = "ColumnPasivnaVenecijaneri"
        Me.ColumnPasivnaVenecijaneri.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaVenecijaneri.Width = 80
        '
        'ColumnPasivnaZaluzine
        '
        Me.ColumnPasivnaZaluzine.HeaderText = "Zaluzine"
        Me.ColumnPasivnaZaluzine.Name = "ColumnPasivnaZaluzine"
        Me.ColumnPasivnaZaluzine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaZaluzine.Width = 80
        '
        'ColumnPasivnaZavjese
        '
        Me.ColumnPasivnaZavjese.HeaderText = "Zavjese"
        Me.ColumnPasivnaZavjese.Name = "ColumnPasivnaZavjese"
        Me.ColumnPasivnaZavjese.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaZavjese.Width = 80
        '
        'ColumnPasivnaDrugo
        '
        Me.ColumnPasivnaDrugo.HeaderText = "Drugo"
        Me.ColumnPasivnaDrugo.Name = "ColumnPasivnaDrugo"
        Me.ColumnPasivnaDrugo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPasivnaDrugo.Width = 80
        '
        'LabelKratakOpis3
        '
        Me.LabelKratakOpis3.AutoSize = True
        Me.LabelKratakOpis3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis3.Location = New System.Drawing.Point(9, 242)
        Me.LabelKratakOpis3.Name = "LabelKratakOpis3"
        Me.LabelKratakOpis3.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis3.TabIndex = 9
        Me.LabelKratakOpis3.Text = "Kratak opis"
        '
        'LabelPasivnaArhitektura
        '
        Me.LabelPasivnaArhitektura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPasivnaArhitektura.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelPasivnaArhitektura.Location = New System.Drawing.Point(9, 9)
        Me.LabelPasivnaArhitektura.Name = "LabelPasivnaArhitektura"
        Me.LabelPasivnaArhitektura.Size = New System.Drawing.Size(773, 24)
        Me.LabelPasivnaArhitektura.TabIndex = 5
        Me.LabelPasivnaArhitektura.Text = "Faktor umanjenja solarnih dobitaka Fc"
        Me.LabelPasivnaArhitektura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxPasivnaCgOpis
        '
        Me.TextBoxPasivnaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxPasivnaCgOpis.Location = New System.Drawing.Point(9, 258)
        Me.TextBoxPasivnaCgOpis.Multiline = True
        Me.TextBoxPasivnaCgOpis.Name = "TextBoxPasivnaCgOpis"
        Me.TextBoxPasivnaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxPasivnaCgOpis.Size = New System.Drawing.Size(773, 54)
        Me.TextBoxPasivnaCgOpis.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxPasivnaCgOpis, "Kratak opis")
        '
        'TextBoxPasivnaCgCode
        '
        Me.TextBoxPasivnaCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxPasivnaCgCode.Enabled = False
        Me.TextBoxPasivnaCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPasivnaCgCode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxPasivnaCgCode.Name = "TextBoxPasivnaCgCode"
        Me.TextBoxPasivnaCgCode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxPasivnaCgCode.TabIndex = 3
        '
        'TabPageTermoTehnickeInstalacije
        '
        Me.TabPageTermoTehnickeInstalacije.AutoScroll = True
        Me.TabPageTermoTehnickeInstalacije.Controls.Add(Me.TabControlTermoTehnickeInstalacije)
        Me.TabPageTermoTehnickeInstalacije.Location = New System.Drawing.Point(4, 66)
        Me.TabPageTermoTehnickeInstalacije.Name = "TabPageTermoTehnickeInstalacije"
        Me.TabPageTermoTehnickeInstalacije.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageTermoTehnickeInstalacije.Size = New System.Drawing.Size(791, 341)
        Me.TabPageTermoTehnickeInstalacije.TabIndex = 3
        Me.TabPageTermoTehnickeInstalacije.Text = "Termotehnicke instalacije"
        Me.TabPageTermoTehnickeInstalacije.UseVisualStyleBackColor = True
        '
        'TabControlTermoTehnickeInstalacije
        '
        Me.TabControlTermoTehnickeInstalacije.Controls.Add(Me.TabPageGeneratorEnergije)
        Me.TabControlTermoTehnickeInstalacije.Controls.Add(Me.TabPageRazvodRegulacija)
        Me.TabControlTermoTehnickeInstalacije.Controls.Add(Me.TabPageVentilacijaInfiltracija)
        Me.TabControlTermoTehnickeInstalacije.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlTermoTehnickeInstalacije.Location = New System.Drawing.Point(9, 9)
        Me.TabControlTermoTehnickeInstalacije.Multiline = True
        Me.TabControlTermoTehnickeInstalacije.Name = "TabControlTermoTehnickeInstalacije"
        Me.TabControlTermoTehnickeInstalacije.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControlTermoTehnickeInstalacije.SelectedIndex = 0
        Me.TabControlTermoTehnickeInstalacije.Size = New System.Drawing.Size(773, 323)
        Me.TabControlTermoTehnickeInstalacije.TabIndex = 0
        '
        'TabPageGeneratorEnergije
        '
        Me.TabPageGeneratorEnergije.Controls.Add(Me.DataGridViewGeneratorEnergijeCG)
        Me.TabPageGeneratorEnergije.Controls.Add(Me.LabelKratakOpis4)
        Me.TabPageGeneratorEnergije.Controls.Add(Me.TextBoxGeneratorEnergijeCgOpis)
        Me.TabPageGeneratorEnergije.Controls.Add(Me.TextBoxGeneratorEnergijeCgCode)
        Me.TabPageGeneratorEnergije.Location = New System.Drawing.Point(4, 25)
        Me.TabPageGeneratorEnergije.Name = "TabPageGeneratorEnergije"
        Me.TabPageGeneratorEnergije.Padding = New System.Windows.Forms.Padding(6)
        Me.TabPageGeneratorEnergije.Size = New System.Drawing.Size(765, 294)
        Me.TabPageGeneratorEnergije.TabIndex = 0
        Me.TabPageGeneratorEnergije.Text = "Generator energije"
        Me.TabPageGeneratorEnergije.UseVisualStyleBackColor = True
        '
        'DataGridViewGeneratorEnergijeCG
        '
        Me.DataGridViewGeneratorEnergijeCG.AllowUserToAddRows = False
        Me.DataGridViewGeneratorEnergijeCG.AllowUserToDeleteRows = False
        Me.DataGridViewGeneratorEnergijeCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewGeneratorEnergijeCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGeneratorEnergijeCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnGeneratorEnergijeNaziv, Me.ColumnGeneratorEnergijeTip, Me.ColumnGeneratorEnergijeEfikasnost, Me.ColumnColumnGeneratorEnergijeKlasa, Me.ColumnColumnGeneratorEnergijeGrejnaSnaga, Me.ColumnColumnGeneratorEnergijeRashladnaSnaga, Me.ColumnColumnGeneratorEnergijeElektricnaSnaga})
        Me.DataGridViewGeneratorEnergijeCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewGeneratorEnergijeCG.Location = New System.Drawing.Point(6, 6)
        Me.DataGridViewGeneratorEnergijeCG.Name = "DataGridViewGeneratorEnergijeCG"
        Me.DataGridViewGeneratorEnergijeCG.RowHeadersWidth = 11
        Me.DataGridViewGeneratorEnergijeCG.Size = New System.Drawing.Size(753, 196)
        Me.DataGridViewGeneratorEnergijeCG.TabIndex = 0
        '
        'ColumnGeneratorEnergijeNaziv
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        Me.ColumnGeneratorEnergijeNaziv.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnGeneratorEnergijeNaziv.HeaderText = "Naziv"
        Me.ColumnGeneratorEnergijeNaziv.Name = "ColumnGeneratorEnergijeNaziv"
        Me.ColumnGeneratorEnergijeNaziv.ReadOnly = True
        Me.ColumnGeneratorEnergijeNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGeneratorEnergijeNaziv.Width = 80
        '
        'ColumnGeneratorEnergijeTip
        '
        Me.ColumnGeneratorEnergijeTip.HeaderText = "Tip"
        Me.ColumnGeneratorEnergijeTip.Name = "ColumnGeneratorEnergijeTip"
        Me.ColumnGeneratorEnergijeTip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGeneratorEnergijeTip.Width = 240
        '
        'ColumnGeneratorEnergijeEfikasnost
        '
        Me.ColumnGeneratorEnergijeEfikasnost.HeaderText = "Efikasnost"
        Me.ColumnGeneratorEnergijeEfikasnost.Name = "ColumnGeneratorEnergijeEfikasnost"
        Me.ColumnGeneratorEnergijeEfikasnost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGeneratorEnergijeEfikasnost.Width = 60
        '
        'ColumnColumnGeneratorEnergijeKlasa
        '
        Me.ColumnColumnGeneratorEnergijeKlasa.HeaderText = "Klasa (A,B,C)"
        Me.ColumnColumnGeneratorEnergijeKlasa.Name = "ColumnColumnGeneratorEnergijeKlasa"
        Me.ColumnColumnGeneratorEnergijeKlasa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnColumnGeneratorEnergijeKlasa.Width = 60
        '
        'ColumnColumnGeneratorEnergijeGrejnaSnaga
        '
        Me.ColumnColumnGeneratorEnergijeGrejnaSnaga.HeaderText = "Grejna snaga [kW]"
        Me.ColumnColumnGeneratorEnergijeGrejnaSnaga.Name = "ColumnColumnGeneratorEnergijeGrejnaSnaga"
        Me.ColumnColumnGeneratorEnergijeGrejnaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnColumnGeneratorEnergijeGrejnaSnaga.Width = 70
        '
        'ColumnColumnGeneratorEnergijeRashladnaSnaga
        '
        Me.ColumnColumnGeneratorEnergijeRashladnaSnaga.HeaderText = "Rashladna snaga [kW]"
        Me.ColumnColumnGeneratorEnergijeRashladnaSnaga.Name = "ColumnColumnGeneratorEnergijeRashladnaSnaga"
        Me.ColumnColumnGeneratorEnergijeRashladnaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnColumnGeneratorEnergijeRashladnaSnaga.Width = 70
        '
        'ColumnColumnGeneratorEnergijeElektricnaSnaga
        '
        Me.ColumnColumnGeneratorEnergijeElektricnaSnaga.HeaderText = "Elektricna snaga [kW]"
        Me.ColumnColumnGeneratorEnergijeElektricnaSnaga.Name = "ColumnColumnGeneratorEnergijeElektricnaSnaga"
        Me.ColumnColumnGeneratorEnergijeElektricnaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnColumnGeneratorEnergijeElektricnaSnaga.Width = 70
        '
        'LabelKratakOpis4
        '
        Me.LabelKratakOpis4.AutoSize = True
        Me.LabelKratakOpis4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis4.Location = New System.Drawing.Point(6, 202)
        Me.LabelKratakOpis4.Name = "LabelKratakOpis4"
        Me.LabelKratakOpis4.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis4.TabIndex = 9
        Me.LabelKratakOpis4.Text = "Kratak opis"
        '
        'TextBoxGeneratorEnergijeCgOpis
        '
        Me.TextBoxGeneratorEnergijeCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxGeneratorEnergijeCgOpis.Location = New System.Drawing.Point(6, 218)
        Me.TextBoxGeneratorEnergijeCgOpis.Multiline = True
        Me.TextBoxGeneratorEnergijeCgOpis.Name = "TextBoxGeneratorEnergijeCgOpis"
        Me.TextBoxGeneratorEnergijeCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxGeneratorEnergijeCgOpis.Size = New System.Drawing.Size(753, 50)
        Me.TextBoxGeneratorEnergijeCgOpis.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBoxGeneratorEnergijeCgOpis, "Kratak opis")
        '
        'TextBoxGeneratorEnergijeCgCode
        '
        Me.TextBoxGeneratorEnergijeCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxGeneratorEnergijeCgCode.Enabled = False
        Me.TextBoxGeneratorEnergijeCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGeneratorEnergijeCgCode.Location = New System.Drawing.Point(6, 268)
        Me.TextBoxGeneratorEnergijeCgCode.Name = "TextBoxGeneratorEnergijeCgCode"
        Me.TextBoxGeneratorEnergijeCgCode.Size = New System.Drawing.Size(753, 20)
        Me.TextBoxGeneratorEnergijeCgCode.TabIndex = 4
        '
        'TabPageRazvodRegulacija
        '
        Me.TabPageRazvodRegulacija.AutoScroll = True
        Me.TabPageRazvodRegulacija.Controls.Add(Me.DataGridViewRazvodRegulacijaCG)
        Me.TabPageRazvodRegulacija.Controls.Add(Me.LabelKratakOpis5)
        Me.TabPageRazvodRegulacija.Controls.Add(Me.TextBoxRazvodRegulacijaCgOpis)
        Me.TabPageRazvodRegulacija.Controls.Add(Me.TextBoxRazvodRegulacijaCgCode)
        Me.TabPageRazvodRegulacija.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRazvodRegulacija.Name = "TabPageRazvodRegulacija"
        Me.TabPageRazvodRegulacija.Padding = New System.Windows.Forms.Padding(6)
        Me.TabPageRazvodRegulacija.Size = New System.Drawing.Size(765, 294)
        Me.TabPageRazvodRegulacija.TabIndex = 1
        Me.TabPageRazvodRegulacija.Text = "Razvod, regulacija, TUZ/TM"
        Me.TabPageRazvodRegulacija.UseVisualStyleBackColor = True
        '
        'DataGridViewRazvodRegulacijaCG
        '
        Me.DataGridViewRazvodRegulacijaCG.AllowUserToAddRows = False
        Me.DataGridViewRazvodRegulacijaCG.AllowUserToDeleteRows = False
        Me.DataGridViewRazvodRegulacijaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewRazvodRegulacijaCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRazvodRegulacijaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnRazvodRegulacijaNaziv, Me.ColumnRazvodRegulacijaTipEfikasnost, Me.ColumnRazvodRegulacijaRazvod, Me.ColumnRazvodRegulacijaRegulacija, Me.ColumnRazvodRegulacijaTUZ})
        Me.DataGridViewRazvodRegulacijaCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewRazvodRegulacijaCG.Location = New System.Drawing.Point(6, 6)
        Me.DataGridViewRazvodRegulacijaCG.Name = "DataGridViewRazvodRegulacijaCG"
        Me.DataGridViewRazvodRegulacijaCG.RowHeadersWidth = 11
        Me.DataGridViewRazvodRegulacijaCG.Size = New System.Drawing.Size(753, 196)
        Me.DataGridViewRazvodRegulacijaCG.TabIndex = 1
        '
        'ColumnRazvodRegulacijaNaziv
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        Me.ColumnRazvodRegulacijaNaziv.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnRazvodRegulacijaNaziv.HeaderText = "Naziv"
        Me.ColumnRazvodRegulacijaNaziv.Name = "ColumnRazvodRegulacijaNaziv"
        Me.ColumnRazvodRegulacijaNaziv.ReadOnly = True
        Me.ColumnRazvodRegulacijaNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnRazvodRegulacijaTipEfikasnost
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Blue
        Me.ColumnRazvodRegulacijaTipEfikasnost.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnRazvodRegulacijaTipEfikasnost.HeaderText = "Tip / Efikasnost"
        Me.ColumnRazvodRegulacijaTipEfikasnost.Name = "ColumnRazvodRegulacijaTipEfikasnost"
        Me.ColumnRazvodRegulacijaTipEfikasnost.ReadOnly = True
        Me.ColumnRazvodRegulacijaTipEfikasnost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRazvodRegulacijaTipEfikasnost.Width = 140
        '
        'ColumnRazvodRegulacijaRazvod
        '
        Me.ColumnRazvodRegulacijaRazvod.HeaderText = "Razvod"
        Me.ColumnRazvodRegulacijaRazvod.Name = "ColumnRazvodRegulacijaRazvod"
        Me.ColumnRazvodRegulacijaRazvod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRazvodRegulacijaRazvod.Width = 140
        '
        'ColumnRazvodRegulacijaRegulacija
        '
        Me.ColumnRazvodRegulacijaRegulacija.HeaderText = "Regulacija"
        Me.ColumnRazvodRegulacijaRegulacija.Name = "ColumnRazvodRegulacijaRegulacija"
        Me.ColumnRazvodRegulacijaRegulacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRazvodRegulacijaRegulacija.Width = 140
        '
        'ColumnRazvodRegulacijaTUZ
        '
        Me.ColumnRazvodRegulacijaTUZ.HeaderText = "TUZ/TM"
        Me.ColumnRazvodRegulacijaTUZ.Name = "ColumnRazvodRegulacijaTUZ"
        Me.ColumnRazvodRegulacijaTUZ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelKratakOpis5
        '
        Me.LabelKratakOpis5.AutoSize = True
        Me.LabelKratakOpis5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis5.Location = New System.Drawing.Point(6, 202)
        Me.LabelKratakOpis5.Name = "LabelKratakOpis5"
        Me.LabelKratakOpis5.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis5.TabIndex = 9
        Me.LabelKratakOpis5.Text = "Kratak opis"
        '
        'TextBoxRazvodRegulacijaCgOpis
        '
        Me.TextBoxRazvodRegulacijaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxRazvodRegulacijaCgOpis.Location = New System.Drawing.Point(6, 218)
        Me.TextBoxRazvodRegulacijaCgOpis.Multiline = True
        Me.TextBoxRazvodRegulacijaCgOpis.Name = "TextBoxRazvodRegulacijaCgOpis"
        Me.TextBoxRazvodRegulacijaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRazvodRegulacijaCgOpis.Size = New System.Drawing.Size(753, 50)
        Me.TextBoxRazvodRegulacijaCgOpis.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBoxRazvodRegulacijaCgOpis, "Kratak opis")
        '
        'TextBoxRazvodRegulacijaCgCode
        '
        Me.TextBoxRazvodRegulacijaCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxRazvodRegulacijaCgCode.Enabled = False
        Me.TextBoxRazvodRegulacijaCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRazvodRegulacijaCgCode.Location = New System.Drawing.Point(6, 268)
        Me.TextBoxRazvodRegulacijaCgCode.Name = "TextBoxRazvodRegulacijaCgCode"
        Me.TextBoxRazvodRegulacijaCgCode.Size = New System.Drawing.Size(753, 20)
        Me.TextBoxRazvodRegulacijaCgCode.TabIndex = 5
        '
        'TabPageVentilacijaInfiltracija
        '
        Me.TabPageVentilacijaInfiltracija.AutoScroll = True
        Me.TabPageVentilacijaInfiltracija.Controls.Add(Me.DataGridViewVentilacijaInfiltracijaCG)
        Me.TabPageVentilacijaInfiltracija.Controls.Add(Me.LabelKratakOpis7)
        Me.TabPageVentilacijaInfiltracija.Controls.Add(Me.TextBoxVentilacijaInfiltracijaCgOpis)
        Me.TabPageVentilacijaInfiltracija.Controls.Add(Me.TextBoxVentilacijaInfiltracijaCgCode)
        Me.TabPageVentilacijaInfiltracija.Location = New System.Drawing.Point(4, 25)
        Me.TabPageVentilacijaInfiltracija.Name = "TabPageVentilacijaInfiltracija"
        Me.TabPageVentilacijaInfiltracija.Padding = New System.Windows.Forms.Padding(6)
        Me.TabPageVentilacijaInfiltracija.Size = New System.Drawing.Size(765, 294)
        Me.TabPageVentilacijaInfiltracija.TabIndex = 2
        Me.TabPageVentilacijaInfiltracija.Text = "Ventilacija i infiltracija"
        Me.TabPageVentilacijaInfiltracija.UseVisualStyleBackColor = True
        '
        'DataGridViewVentilacijaInfiltracijaCG
        '
        Me.DataGridViewVentilacijaInfiltracijaCG.AllowUserToAddRows = False
        Me.DataGridViewVentilacijaInfiltracijaCG.AllowUserToDeleteRows = False
        Me.DataGridViewVentilacijaInfiltracijaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewVentilacijaInfiltracijaCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewVentilacijaInfiltracijaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnVentilacijaInfiltracijaNaziv, Me.ColumnVentilacijaInfiltracijaInfiltracija, Me.ColumnVentilacijaInfiltracijaPrirodnaVentilacija, Me.ColumnVentilacijaInfiltracijaMasinskaVentilacija, Me.ColumnVentilacijaInfiltracijaProtok, Me.ColumnVentilacijaInfiltracijaRekuperacija})
        Me.DataGridViewVentilacijaInfiltracijaCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewVentilacijaInfiltracijaCG.Location = New System.Drawing.Point(6, 6)
        Me.DataGridViewVentilacijaInfiltracijaCG.Name = "DataGridViewVentilacijaInfiltracijaCG"
        Me.DataGridViewVentilacijaInfiltracijaCG.RowHeadersWidth = 11
        Me.DataGridViewVentilacijaInfiltracijaCG.Size = New System.Drawing.Size(753, 202)
        Me.DataGridViewVentilacijaInfiltracijaCG.TabIndex = 0
        '
        'ColumnVentilacijaInfiltracijaNaziv
        '
        Me.ColumnVentilacijaInfiltracijaNaziv.HeaderText = "Naziv"
        Me.ColumnVentilacijaInfiltracijaNaziv.Name = "ColumnVentilacijaInfiltracijaNaziv"
        Me.ColumnVentilacijaInfiltracijaNaziv.ReadOnly = True
        Me.ColumnVentilacijaInfiltracijaNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentilacijaInfiltracijaNaziv.Width = 5
        '
        'ColumnVentilacijaInfiltracijaInfiltracija
        '
        Me.ColumnVentilacijaInfiltracijaInfiltracija.HeaderText = "Infiltracija [izm/h]"
        Me.ColumnVentilacijaInfiltracijaInfiltracija.Name = "ColumnVentilacijaInfiltracijaInfiltracija"
        Me.ColumnVentilacijaInfiltracijaInfiltracija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnVentilacijaInfiltracijaPrirodnaVentilacija
        '
        Me.ColumnVentilacijaInfiltracijaPrirodnaVentilacija.HeaderText = "Radni rezim - prirodna ventilacija [izm/h]"
        Me.ColumnVentilacijaInfiltracijaPrirodnaVentilacija.Name = "ColumnVentilacijaInfiltracijaPrirodnaVentilacija"
        Me.ColumnVentilacijaInfiltracijaPrirodnaVentilacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentilacijaInfiltracijaPrirodnaVentilacija.Width = 130
        '
        'ColumnVentilacijaInfiltracijaMasinskaVentilacija
        '
        Me.ColumnVentilacijaInfiltracijaMasinskaVentilacija.HeaderText = "Radni rezim - masinska ventilacija [izm/h]"
        Me.ColumnVentilacijaInfiltracijaMasinskaVentilacija.Name = "ColumnVentilacijaInfiltracijaMasinskaVentilacija"
        Me.ColumnVentilacijaInfiltracijaMasinskaVentilacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentilacijaInfiltracijaMasinskaVentilacija.Width = 130
        '
        'ColumnVentilacijaInfiltracijaProtok
        '
        Me.ColumnVentilacijaInfiltracijaProtok.HeaderText = "Radni rezim - protok [m3/h]"
        Me.ColumnVentilacijaInfiltracijaProtok.Name = "ColumnVentilacijaInfiltracijaProtok"
        Me.ColumnVentilacijaInfiltracijaProtok.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentilacijaInfiltracijaProtok.Width = 130
        '
        'ColumnVentilacijaInfiltracijaRekuperacija
        '
        Me.ColumnVentilacijaInfiltracijaRekuperacija.HeaderText = "Rekuperacija [%]"
        Me.ColumnVentilacijaInfiltracijaRekuperacija.Name = "ColumnVentilacijaInfiltracijaRekuperacija"
        Me.ColumnVentilacijaInfiltracijaRekuperacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelKratakOpis7
        '
        Me.LabelKratakOpis7.AutoSize = True
        Me.LabelKratakOpis7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis7.Location = New System.Drawing.Point(6, 208)
        Me.LabelKratakOpis7.Name = "LabelKratakOpis7"
        Me.LabelKratakOpis7.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis7.TabIndex = 9
        Me.LabelKratakOpis7.Text = "Kratak opis"
        '
        'TextBoxVentilacijaInfiltracijaCgOpis
        '
        Me.TextBoxVentilacijaInfiltracijaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxVentilacijaInfiltracijaCgOpis.Location = New System.Drawing.Point(6, 224)
        Me.TextBoxVentilacijaInfiltracijaCgOpis.Multiline = True
        Me.TextBoxVentilacijaInfiltracijaCgOpis.Name = "TextBoxVentilacijaInfiltracijaCgOpis"
        Me.TextBoxVentilacijaInfiltracijaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxVentilacijaInfiltracijaCgOpis.Size = New System.Drawing.Size(753, 44)
        Me.TextBoxVentilacijaInfiltracijaCgOpis.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TextBoxVentilacijaInfiltracijaCgOpis, "Kratak opis")
        '
        'TextBoxVentilacijaInfiltracijaCgCode
        '
        Me.TextBoxVentilacijaInfiltracijaCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxVentilacijaInfiltracijaCgCode.Enabled = False
        Me.TextBoxVentilacijaInfiltracijaCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVentilacijaInfiltracijaCgCode.Location = New System.Drawing.Point(6, 268)
        Me.TextBoxVentilacijaInfiltracijaCgCode.Name = "TextBoxVentilacijaInfiltracijaCgCode"
        Me.TextBoxVentilacijaInfiltracijaCgCode.Size = New System.Drawing.Size(753, 20)
        Me.TextBoxVentilacijaInfiltracijaCgCode.TabIndex = 6
        '
        'TabPageRezimRada
        '
        Me.TabPageRezimRada.AutoScroll = True
        Me.TabPageRezimRada.Controls.Add(Me.DataGridViewRezimRadaCG)
        Me.TabPageRezimRada.Controls.Add(Me.LabelKratakOpis8)
        Me.TabPageRezimRada.Controls.Add(Me.TextBoxRezimRadaCgOpis)
        Me.TabPageRezimRada.Controls.Add(Me.TextBoxRezimRadaCgCode)
        Me.TabPageRezimRada.Location = New System.Drawing.Point(4, 66)
        Me.TabPageRezimRada.Name = "TabPageRezimRada"
        Me.TabPageRezimRada.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageRezimRada.Size = New System.Drawing.Size(791, 341)
        Me.TabPageRezimRada.TabIndex = 4
        Me.TabPageRezimRada.Text = "Rezim rada"
        Me.TabPageRezimRada.UseVisualStyleBackColor = True
        '
        'DataGridViewRezimRadaCG
        '
        Me.DataGridViewRezimRadaCG.AllowUserToAddRows = False
        Me.DataGridViewRezimRadaCG.AllowUserToDeleteRows = False
        Me.DataGridViewRezimRadaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewRezimRadaCG.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridViewRezimRadaCG.ColumnHeadersHeight = 30
        Me.DataGridViewRezimRadaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnRezimRadaNaziv, Me.ColumnRezimRadaCasovaDnevno, Me.ColumnRezimRadaDanaSedmicno, Me.ColumnRezimRadaCasovaSedmicno})
        Me.DataGridViewRezimRadaCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewRezimRadaCG.EnableHeadersVisualStyles = False
        Me.DataGridViewRezimRadaCG.Location = New System.Drawing.Point(9, 9)
        Me.DataGridViewRezimRadaCG.Name = "DataGridViewRezimRadaCG"
        Me.DataGridViewRezimRadaCG.RowHeadersWidth = 11
        Me.DataGridViewRezimRadaCG.Size = New System.Drawing.Size(773, 238)
        Me.DataGridViewRezimRadaCG.TabIndex = 0
        '
        'ColumnRezimRadaNaziv
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        Me.ColumnRezimRadaNaziv.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnRezimRadaNaziv.HeaderText = "Naziv"
        Me.ColumnRezimRadaNaziv.Name = "ColumnRezimRadaNaziv"
        Me.ColumnRezimRadaNaziv.ReadOnly = True
        Me.ColumnRezimRadaNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRezimRadaNaziv.Width = 150
        '
        'ColumnRezimRadaCasovaDnevno
        '
        Me.ColumnRezimRadaCasovaDnevno.HeaderText = "h/d"
        Me.ColumnRezimRadaCasovaDnevno.Name = "ColumnRezimRadaCasovaDnevno"
        Me.ColumnRezimRadaCasovaDnevno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnRezimRadaDanaSedmicno
        '
        Me.ColumnRezimRadaDanaSedmicno.HeaderText = "Rezim ON  d/sed"
        Me.ColumnRezimRadaDanaSedmicno.Name = "ColumnRezimRadaDanaSedmicno"
        Me.ColumnRezimRadaDanaSedmicno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnRezimRadaCasovaSedmicno
        '
        Me.ColumnRezimRadaCasovaSedmicno.HeaderText = "h/sed"
        Me.ColumnRezimRadaCasovaSedmicno.Name = "ColumnRezimRadaCasovaSedmicno"
        Me.ColumnRezimRadaCasovaSedmicno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelKratakOpis8
        '
        Me.LabelKratakOpis8.AutoSize = True
        Me.LabelKratakOpis8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis8.Location = New System.Drawing.Point(9, 247)
        Me.LabelKratakOpis8.Name = "LabelKratakOpis8"
        Me.LabelKratakOpis8.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis8.TabIndex = 10
        Me.LabelKratakOpis8.Text = "Kratak opis"
        '
        'TextBoxRezimRadaCgOpis
        '
        Me.TextBoxRezimRadaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxRezimRadaCgOpis.Location = New System.Drawing.Point(9, 263)
        Me.TextBoxRezimRadaCgOpis.Multiline = True
        Me.TextBoxRezimRadaCgOpis.Name = "TextBoxRezimRadaCgOpis"
        Me.TextBoxRezimRadaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRezimRadaCgOpis.Size = New System.Drawing.Size(773, 49)
        Me.TextBoxRezimRadaCgOpis.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.TextBoxRezimRadaCgOpis, "Kratak opis")
        '
        'TextBoxRezimRadaCgCode
        '
        Me.TextBoxRezimRadaCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxRezimRadaCgCode.Enabled = False
        Me.TextBoxRezimRadaCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRezimRadaCgCode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxRezimRadaCgCode.Name = "TextBoxRezimRadaCgCode"
        Me.TextBoxRezimRadaCgCode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxRezimRadaCgCode.TabIndex = 7
        '
        'TabPageSistemRasvjete
        '
        Me.TabPageSistemRasvjete.AutoScroll = True
        Me.TabPageSistemRasvjete.Controls.Add(Me.DataGridViewSistemRasvjeteCG)
        Me.TabPageSistemRasvjete.Controls.Add(Me.GroupBoxSistemRasvjete)
        Me.TabPageSistemRasvjete.Controls.Add(Me.LabelKratakOpis9)
        Me.TabPageSistemRasvjete.Controls.Add(Me.TextBoxSistemRasvjeteCgOpis)
        Me.TabPageSistemRasvjete.Controls.Add(Me.TextBoxSistemRasvjeteCgCode)
        Me.TabPageSistemRasvjete.Location = New System.Drawing.Point(4, 66)
        Me.TabPageSistemRasvjete.Name = "TabPageSistemRasvjete"
        Me.TabPageSistemRasvjete.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageSistemRasvjete.Size = New System.Drawing.Size(791, 341)
        Me.TabPageSistemRasvjete.TabIndex = 5
        Me.TabPageSistemRasvjete.Text = "Sistem rasvjete"
        Me.TabPageSistemRasvjete.UseVisualStyleBackColor = True
        '
        'DataGridViewSistemRasvjeteCG
        '
        Me.DataGridViewSistemRasvjeteCG.AllowUserToAddRows = False
        Me.DataGridViewSistemRasvjeteCG.AllowUserToDeleteRows = False
        Me.DataGridViewSistemRasvjeteCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSistemRasvjeteCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSistemRasvjeteCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSistemRasvjeteNaziv, Me.ColumnSistemRasvjeteTipoviSvjetiljki, Me.ColumnSistemRasvjeteSrednjaInstalisanaSnaga, Me.ColumnSistemRasvjeteSrednjaJednovremenaSnaga, Me.ColumnSistemRasvjeteRezimON, Me.ColumnSistemRasvjeteEfikasnost, Me.ColumnSistemRasvjeteRegulacija})
        Me.DataGridViewSistemRasvjeteCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSistemRasvjeteCG.Location = New System.Drawing.Point(9, 85)
        Me.DataGridViewSistemRasvjeteCG.Name = "DataGridViewSistemRasvjeteCG"
        Me.DataGridViewSistemRasvjeteCG.RowHeadersWidth = 11
        Me.DataGridViewSistemRasvjeteCG.Size = New System.Drawing.Size(773, 164)
        Me.DataGridViewSistemRasvjeteCG.TabIndex = 0
        '
        'ColumnSistemRasvjeteNaziv
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Blue
        Me.ColumnSistemRasvjeteNaziv.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnSistemRasvjeteNaziv.HeaderText = "Naziv"
        Me.ColumnSistemRasvjeteNaziv.Name = "ColumnSistemRasvjeteNaziv"
        Me.ColumnSistemRasvjeteNaziv.ReadOnly = True
        Me.ColumnSistemRasvjeteNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSistemRasvjeteNaziv.Width = 80
        '
        'ColumnSistemRasvjeteTipoviSvjetiljki
        '
        Me.ColumnSistemRasvjeteTipoviSvjetiljki.HeaderText = "Tipovi svjetiljki"
        Me.ColumnSistemRasvjeteTipoviSvjetiljki.Name = "ColumnSistemRasvjeteTipoviSvjetiljki"
        Me.ColumnSistemRasvjeteTipoviSvjetiljki.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSistemRasvjeteTipoviSvjetiljki.Width = 190
        '
        'ColumnSistemRasvjeteSrednjaInstalisanaSnaga
        '
        Me.ColumnSistemRasvjeteSrednjaInstalisanaSnaga.HeaderText = "Srednja instalisana snaga [W/m2]"
        Me.ColumnSistemRasvjeteSrednjaInstalisanaSnaga.Name = "ColumnSistemRasvjeteSrednjaInstalisanaSnaga"
        Me.ColumnSistemRasvjeteSrednjaInstalisanaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSistemRasvjeteSrednjaInstalisanaSnaga.Width = 80
        '
        'ColumnSistemRasvjeteSrednjaJednovremenaSnaga
        '
        Me.ColumnSistemRasvjeteSrednjaJednovremenaSnaga.HeaderText = "Srednja jednovremena snaga [W/m2]"
        Me.ColumnSistemRasvjeteSrednjaJednovremenaSnaga.Name = "ColumnSistemRasvjeteSrednjaJednovremenaSnaga"
        Me.ColumnSistemRasvjeteSrednjaJednovremenaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSistemRasvjeteSrednjaJednovremenaSnaga.Width = 80
        '
        'ColumnSistemRasvjeteRezimON
        '
        Me.ColumnSistemRasvjeteRezimON.HeaderText = "Rezim ON [h/sed]"
        Me.ColumnSistemRasvjeteRezimON.Name = "ColumnSistemRasvjeteRezimON"
        Me.ColumnSistemRasvjeteRezimON.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSistemRasvjeteRezimON.Width = 70
        '
        'ColumnSistemRasvjeteEfikasnost
        '
        Me.ColumnSistemRasvjeteEfikasnost.HeaderText = "Efikasnost (LPW)  [lum/W]"
        Me.ColumnSistemRasvjeteEfikasnost.Name = "ColumnSistemRasvjeteEfikasnost"
        Me.ColumnSistemRasvjeteEfikasnost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSistemRasvjeteEfikasnost.Width = 80
        '
        'ColumnSistemRasvjeteRegulacija
        '
        Me.ColumnSistemRasvjeteRegulacija.HeaderText = "Regulacija"
        Me.ColumnSistemRasvjeteRegulacija.Name = "ColumnSistemRasvjeteRegulacija"
        Me.ColumnSistemRasvjeteRegulacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBoxSistemRasvjete
        '
        Me.GroupBoxSistemRasvjete.BackColor = System.Drawing.Color.White
        Me.GroupBoxSistemRasvjete.Controls.Add(Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK)
        Me.GroupBoxSistemRasvjete.Controls.Add(Me.ButtonSistemRasvjeteRegulacijaOK)
        Me.GroupBoxSistemRasvjete.Controls.Add(Me.ComboBoxSistemRasvjeteRegulacija)
        Me.GroupBoxSistemRasvjete.Controls.Add(Me.ComboBoxTipoviSvjetiljki)
        Me.GroupBoxSistemRasvjete.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxSistemRasvjete.Location = New System.Drawing.Point(9, 9)
        Me.GroupBoxSistemRasvjete.Name = "GroupBoxSistemRasvjete"
        Me.GroupBoxSistemRasvjete.Size = New System.Drawing.Size(773, 76)
        Me.GroupBoxSistemRasvjete.TabIndex = 16
        Me.GroupBoxSistemRasvjete.TabStop = False
        '
        'ButtonSistemRasvjeteTipoviSvjetiljkiOK
        '
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.Location = New System.Drawing.Point(86, 44)
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.Name = "ButtonSistemRasvjeteTipoviSvjetiljkiOK"
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.Size = New System.Drawing.Size(193, 24)
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.TabIndex = 14
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK, "OK for transfer in selected")
        Me.ButtonSistemRasvjeteTipoviSvjetiljkiOK.UseVisualStyleBackColor = False
        '
        'ButtonSistemRasvjeteRegulacijaOK
        '
        Me.ButtonSistemRasvjeteRegulacijaOK.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSistemRasvjeteRegulacijaOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSistemRasvjeteRegulacijaOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonSistemRasvjeteRegulacijaOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSistemRasvjeteRegulacijaOK.Location = New System.Drawing.Point(589, 46)
        Me.ButtonSistemRasvjeteRegulacijaOK.Name = "ButtonSistemRasvjeteRegulacijaOK"
        Me.ButtonSistemRasvjeteRegulacijaOK.Size = New System.Drawing.Size(106, 24)
        Me.ButtonSistemRasvjeteRegulacijaOK.TabIndex = 15
        Me.ButtonSistemRasvjeteRegulacijaOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonSistemRasvjeteRegulacijaOK, "OK for transfer in selected")
        Me.ButtonSistemRasvjeteRegulacijaOK.UseVisualStyleBackColor = False
        '
        'ComboBoxSistemRasvjeteRegulacija
        '
        Me.ComboBoxSistemRasvjeteRegulacija.FormattingEnabled = True
        Me.ComboBoxSistemRasvjeteRegulacija.Items.AddRange(New Object() {"Ručna (R)", "Senzorska (S)", "Inteligentna (I)"})
        Me.ComboBoxSistemRasvjeteRegulacija.Location = New System.Drawing.Point(589, 15)
        Me.ComboBoxSistemRasvjeteRegulacija.Name = "ComboBoxSistemRasvjeteRegulacija"
        Me.ComboBoxSistemRasvjeteRegulacija.Size = New System.Drawing.Size(106, 24)
        Me.ComboBoxSistemRasvjeteRegulacija.TabIndex = 13
        Me.ComboBoxSistemRasvjeteRegulacija.Text = "..."
        '
        'ComboBoxTipoviSvjetiljki
        '
        Me.ComboBoxTipoviSvjetiljki.FormattingEnabled = True
        Me.ComboBoxTipoviSvjetiljki.Items.AddRange(New Object() {"Klasične sijalice sa užarenim vlaknom (KL)", "Fluoroscentne-Kompaktne (FLC, štedne)", "Fluoroscentne (FL)", "Živine (Ž)", "Halogene (HL)", "Druge (Dr)"})
        Me.ComboBoxTipoviSvjetiljki.Location = New System.Drawing.Point(86, 13)
        Me.ComboBoxTipoviSvjetiljki.Name = "ComboBoxTipoviSvjetiljki"
        Me.ComboBoxTipoviSvjetiljki.Size = New System.Drawing.Size(193, 24)
        Me.ComboBoxTipoviSvjetiljki.TabIndex = 12
        Me.ComboBoxTipoviSvjetiljki.Text = "..."
        '
        'LabelKratakOpis9
        '
        Me.LabelKratakOpis9.AutoSize = True
        Me.LabelKratakOpis9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis9.Location = New System.Drawing.Point(9, 249)
        Me.LabelKratakOpis9.Name = "LabelKratakOpis9"
        Me.LabelKratakOpis9.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis9.TabIndex = 11
        Me.LabelKratakOpis9.Text = "Kratak opis"
        '
        'TextBoxSistemRasvjeteCgOpis
        '
        Me.TextBoxSistemRasvjeteCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxSistemRasvjeteCgOpis.Location = New System.Drawing.Point(9, 265)
        Me.TextBoxSistemRasvjeteCgOpis.Multiline = True
        Me.TextBoxSistemRasvjeteCgOpis.Name = "TextBoxSistemRasvjeteCgOpis"
        Me.TextBoxSistemRasvjeteCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSistemRasvjeteCgOpis.Size = New System.Drawing.Size(773, 47)
        Me.TextBoxSistemRasvjeteCgOpis.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TextBoxSistemRasvjeteCgOpis, "Kratak opis")
        '
        'TextBoxSistemRasvjeteCgCode
        '
        Me.TextBoxSistemRasvjeteCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxSistemRasvjeteCgCode.Enabled = False
        Me.TextBoxSistemRasvjeteCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSistemRasvjeteCgCode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxSistemRasvjeteCgCode.Name = "TextBoxSistemRasvjeteCgCode"
        Me.TextBoxSistemRasvjeteCgCode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxSistemRasvjeteCgCode.TabIndex = 8
        '
        'TabPageOpremaUredjaji
        '
        Me.TabPageOpremaUredjaji.AutoScroll = True
        Me.TabPageOpremaUredjaji.Controls.Add(Me.DataGridViewOpremaUredjajiCG)
        Me.TabPageOpremaUredjaji.Controls.Add(Me.LabelKratakOpis10)
        Me.TabPageOpremaUredjaji.Controls.Add(Me.TextBoxOpremaUredjajiCgOpis)
        Me.TabPageOpremaUredjaji.Controls.Add(Me.TextBoxOpremaUredjajiCgCode)
        Me.TabPageOpremaUredjaji.Location = New System.Drawing.Point(4, 66)
        Me.TabPageOpremaUredjaji.Name = "TabPageOpremaUredjaji"
        Me.TabPageOpremaUredjaji.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageOpremaUredjaji.Size = New System.Drawing.Size(791, 341)
        Me.TabPageOpremaUredjaji.TabIndex = 6
        Me.TabPageOpremaUredjaji.Text = "Oprema, uredjaji"
        Me.TabPageOpremaUredjaji.UseVisualStyleBackColor = True
        '
        'DataGridViewOpremaUredjajiCG
        '
        Me.DataGridViewOpremaUredjajiCG.AllowUserToAddRows = False
        Me.DataGridViewOpremaUredjajiCG.AllowUserToDeleteRows = False
        Me.DataGridViewOpremaUredjajiCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewOpremaUredjajiCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOpremaUredjajiCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOpremaUredjajiNaziv, Me.ColumnOpremaUredjajiInstalisanaSnaga, Me.ColumnOpremaUredjaji})
        Me.DataGridViewOpremaUredjajiCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewOpremaUredjajiCG.Location = New System.Drawing.Point(9, 9)
        Me.DataGridViewOpremaUredjajiCG.Name = "DataGridViewOpremaUredjajiCG"
        Me.DataGridViewOpremaUredjajiCG.RowHeadersWidth = 11
        Me.DataGridViewOpremaUredjajiCG.Size = New System.Drawing.Size(773, 242)
        Me.DataGridViewOpremaUredjajiCG.TabIndex = 0
        '
        'ColumnOpremaUredjajiNaziv
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        Me.ColumnOpremaUredjajiNaziv.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColumnOpremaUredjajiNaziv.Frozen = True
        Me.ColumnOpremaUredjajiNaziv.HeaderText = "Naziv"
        Me.ColumnOpremaUredjajiNaziv.Name = "ColumnOpremaUredjajiNaziv"
        Me.ColumnOpremaUredjajiNaziv.ReadOnly = True
        Me.ColumnOpremaUredjajiNaziv.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpremaUredjajiNaziv.Width = 200
        '
        'ColumnOpremaUredjajiInstalisanaSnaga
        '
        Me.ColumnOpremaUredjajiInstalisanaSnaga.Frozen = True
        Me.ColumnOpremaUredjajiInstalisanaSnaga.HeaderText = "Instalisana snaga [W/m2]"
        Me.ColumnOpremaUredjajiInstalisanaSnaga.Name = "ColumnOpremaUredjajiInstalisanaSnaga"
        Me.ColumnOpremaUredjajiInstalisanaSnaga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpremaUredjajiInstalisanaSnaga.Width = 160
        '
        'ColumnOpremaUredjaji
        '
        Me.ColumnOpremaUredjaji.Frozen = True
        Me.ColumnOpremaUredjaji.HeaderText = "Jednovremena snaga [W/m2]"
        Me.ColumnOpremaUredjaji.Name = "ColumnOpremaUredjaji"
        Me.ColumnOpremaUredjaji.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpremaUredjaji.Width = 160
        '
        'LabelKratakOpis10
        '
        Me.LabelKratakOpis10.AutoSize = True
        Me.LabelKratakOpis10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis10.Location = New System.Drawing.Point(9, 251)
        Me.LabelKratakOpis10.Name = "LabelKratakOpis10"
        Me.LabelKratakOpis10.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis10.TabIndex = 12
        Me.LabelKratakOpis10.Text = "Kratak opis"
        '
        'TextBoxOpremaUredjajiCgOpis
        '
        Me.TextBoxOpremaUredjajiCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOpremaUredjajiCgOpis.Location = New System.Drawing.Point(9, 267)
        Me.TextBoxOpremaUredjajiCgOpis.Multiline = True
        Me.TextBoxOpremaUredjajiCgOpis.Name = "TextBoxOpremaUredjajiCgOpis"
        Me.TextBoxOpremaUredjajiCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxOpremaUredjajiCgOpis.Size = New System.Drawing.Size(773, 45)
        Me.TextBoxOpremaUredjajiCgOpis.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.TextBoxOpremaUredjajiCgOpis, "Kratak opis")
        '
        'TextBoxOpremaUredjajiCgCode
        '
        Me.TextBoxOpremaUredjajiCgCode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOpremaUredjajiCgCode.Enabled = False
        Me.TextBoxOpremaUredjajiCgCode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOpremaUredjajiCgCode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxOpremaUredjajiCgCode.Name = "TextBoxOpremaUredjajiCgCode"
        Me.TextBoxOpremaUredjajiCgCode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxOpremaUredjajiCgCode.TabIndex = 9
        '
        'TabPageOmotac
        '
        Me.TabPageOmotac.AutoScroll = True
        Me.TabPageOmotac.Controls.Add(Me.DataGridViewOmotacCG)
        Me.TabPageOmotac.Controls.Add(Me.LabelKratakOpis11)
        Me.TabPageOmotac.Controls.Add(Me.TextBoxOmotacCgOpis)
        Me.TabPageOmotac.Location = New System.Drawing.Point(4, 66)
        Me.TabPageOmotac.Name = "TabPageOmotac"
        Me.TabPageOmotac.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageOmotac.Size = New System.Drawing.Size(791, 341)
        Me.TabPageOmotac.TabIndex = 8
        Me.TabPageOmotac.Text = "Karakteristike omotaca"
        Me.TabPageOmotac.UseVisualStyleBackColor = True
        '
        'DataGridViewOmotacCG
        '
        Me.DataGridViewOmotacCG.AllowUserToAddRows = False
        Me.DataGridViewOmotacCG.AllowUserToDeleteRows = False
        Me.DataGridViewOmotacCG.AllowUserToResizeRows = False
        Me.DataGridViewOmotacCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewOmotacCG.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridViewOmotacCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOmotacCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOmotacTip, Me.ColumnOmotacNum, Me.ColumnOmotacOpis, Me.ColumnOmotacID, Me.ColumnOmotacU, Me.ColumnOmotacUmax, Me.ColumnOmotacUtb, Me.ColumnOmotacZadovoljava, Me.ColumnOmotacG, Me.ColumnOmotacFf, Me.ColumnOmotacAlfa})
        Me.DataGridViewOmotacCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewOmotacCG.EnableHeadersVisualStyles = False
        Me.DataGridViewOmotacCG.Location = New System.Drawing.Point(9, 9)
        Me.DataGridViewOmotacCG.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DataGridViewOmotacCG.MultiSelect = False
        Me.DataGridViewOmotacCG.Name = "DataGridViewOmotacCG"
        Me.DataGridViewOmotacCG.ReadOnly = True
        Me.DataGridViewOmotacCG.RowHeadersWidth = 10
        Me.DataGridViewOmotacCG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewOmotacCG.Size = New System.Drawing.Size(773, 265)
        Me.DataGridViewOmotacCG.TabIndex = 225
        '
        'ColumnOmotacTip
        '
        Me.ColumnOmotacTip.HeaderText = "Tip"
        Me.ColumnOmotacTip.Name = "ColumnOmotacTip"
        Me.ColumnOmotacTip.ReadOnly = True
        Me.ColumnOmotacTip.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacTip.Width = 40
        '
        'ColumnOmotacNum
        '
        Me.ColumnOmotacNum.HeaderText = "Num."
        Me.ColumnOmotacNum.Name = "ColumnOmotacNum"
        Me.ColumnOmotacNum.ReadOnly = True
        Me.ColumnOmotacNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacNum.Width = 40
        '
        'ColumnOmotacOpis
        '
        Me.ColumnOmotacOpis.HeaderText = "Opis"
        Me.ColumnOmotacOpis.Name = "ColumnOmotacOpis"
        Me.ColumnOmotacOpis.ReadOnly = True
        Me.ColumnOmotacOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacOpis.Width = 200
        '
        'ColumnOmotacID
        '
        Me.ColumnOmotacID.HeaderText = "ID"
        Me.ColumnOmotacID.Name = "ColumnOmotacID"
        Me.ColumnOmotacID.ReadOnly = True
        Me.ColumnOmotacID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacID.Width = 50
        '
        'ColumnOmotacU
        '
        Me.ColumnOmotacU.HeaderText = "U"
        Me.ColumnOmotacU.Name = "ColumnOmotacU"
        Me.ColumnOmotacU.ReadOnly = True
        Me.ColumnOmotacU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacU.Width = 50
        '
        'ColumnOmotacUmax
        '
        Me.ColumnOmotacUmax.HeaderText = "Umax"
        Me.ColumnOmotacUmax.Name = "ColumnOmotacUmax"
        Me.ColumnOmotacUmax.ReadOnly = True
        Me.ColumnOmotacUmax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacUmax.Width = 50
        '
        'ColumnOmotacUtb
        '
        Me.ColumnOmotacUtb.HeaderText = "Utb"
        Me.ColumnOmotacUtb.Name = "ColumnOmotacUtb"
        Me.ColumnOmotacUtb.ReadOnly = True
        Me.ColumnOmotacUtb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacUtb.Width = 50
        '
        'ColumnOmotacZadovoljava
        '
        Me.ColumnOmotacZadovoljava.HeaderText = "OK"
        Me.ColumnOmotacZadovoljava.Name = "ColumnOmotacZadovoljava"
        Me.ColumnOmotacZadovoljava.ReadOnly = True
        Me.ColumnOmotacZadovoljava.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacZadovoljava.Width = 50
        '
        'ColumnOmotacG
        '
        Me.ColumnOmotacG.HeaderText = "g"
        Me.ColumnOmotacG.Name = "ColumnOmotacG"
        Me.ColumnOmotacG.ReadOnly = True
        Me.ColumnOmotacG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacG.Width = 50
        '
        'ColumnOmotacFf
        '
        Me.ColumnOmotacFf.HeaderText = "Ff"
        Me.ColumnOmotacFf.Name = "ColumnOmotacFf"
        Me.ColumnOmotacFf.ReadOnly = True
        Me.ColumnOmotacFf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacFf.Width = 50
        '
        'ColumnOmotacAlfa
        '
        Me.ColumnOmotacAlfa.HeaderText = "Alfa"
        Me.ColumnOmotacAlfa.Name = "ColumnOmotacAlfa"
        Me.ColumnOmotacAlfa.ReadOnly = True
        Me.ColumnOmotacAlfa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOmotacAlfa.Width = 50
        '
        'LabelKratakOpis11
        '
        Me.LabelKratakOpis11.AutoSize = True
        Me.LabelKratakOpis11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis11.Location = New System.Drawing.Point(9, 274)
        Me.LabelKratakOpis11.Name = "LabelKratakOpis11"
        Me.LabelKratakOpis11.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis11.TabIndex = 227
        Me.LabelKratakOpis11.Text = "Kratak opis"
        Me.ToolTip1.SetToolTip(Me.LabelKratakOpis11, "Obrazloziti eventualna odstupanja")
        '
        'TextBoxOmotacCgOpis
        '
        Me.TextBoxOmotacCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxOmotacCgOpis.Location = New System.Drawing.Point(9, 290)
        Me.TextBoxOmotacCgOpis.Multiline = True
        Me.TextBoxOmotacCgOpis.Name = "TextBoxOmotacCgOpis"
        Me.TextBoxOmotacCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxOmotacCgOpis.Size = New System.Drawing.Size(773, 42)
        Me.TextBoxOmotacCgOpis.TabIndex = 226
        Me.ToolTip1.SetToolTip(Me.TextBoxOmotacCgOpis, "Kratak opis")
        '
        'TabPageKoefTransmisionihGubitaka
        '
        Me.TabPageKoefTransmisionihGubitaka.AutoScroll = True
        Me.TabPageKoefTransmisionihGubitaka.Controls.Add(Me.LabelKratakOpis13)
        Me.TabPageKoefTransmisionihGubitaka.Controls.Add(Me.TextBoxKoefTransmisionihGubitakaCgOpis)
        Me.TabPageKoefTransmisionihGubitaka.Location = New System.Drawing.Point(4, 66)
        Me.TabPageKoefTransmisionihGubitaka.Name = "TabPageKoefTransmisionihGubitaka"
        Me.TabPageKoefTransmisionihGubitaka.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageKoefTransmisionihGubitaka.Size = New System.Drawing.Size(791, 341)
        Me.TabPageKoefTransmisionihGubitaka.TabIndex = 11
        Me.TabPageKoefTransmisionihGubitaka.Text = "Koef.transmisionih gubitaka"
        Me.TabPageKoefTransmisionihGubitaka.UseVisualStyleBackColor = True
        '
        'LabelKratakOpis13
        '
        Me.LabelKratakOpis13.AutoSize = True
        Me.LabelKratakOpis13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis13.Location = New System.Drawing.Point(9, 268)
        Me.LabelKratakOpis13.Name = "LabelKratakOpis13"
        Me.LabelKratakOpis13.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis13.TabIndex = 228
        Me.LabelKratakOpis13.Text = "Kratak opis"
        Me.ToolTip1.SetToolTip(Me.LabelKratakOpis13, "Obrazloziti eventualna odstupanja")
        '
        'TextBoxKoefTransmisionihGubitakaCgOpis
        '
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.Location = New System.Drawing.Point(9, 284)
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.Multiline = True
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.Name = "TextBoxKoefTransmisionihGubitakaCgOpis"
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.Size = New System.Drawing.Size(773, 48)
        Me.TextBoxKoefTransmisionihGubitakaCgOpis.TabIndex = 229
        Me.ToolTip1.SetToolTip(Me.TextBoxKoefTransmisionihGubitakaCgOpis, "Kratak opis")
        '
        'TabPageZahtjeviZaZastituOdSunca
        '
        Me.TabPageZahtjeviZaZastituOdSunca.AutoScroll = True
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.GroupBoxZahtjeviZaZastituOdSunca)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.ButtonImportGtotData)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.ButtonG)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.ButtonFw)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.TextBoxGtotCGcode)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.DataGridViewGtotCG)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.ButtonFc)
        Me.TabPageZahtjeviZaZastituOdSunca.Controls.Add(Me.LabelGtot)
        Me.TabPageZahtjeviZaZastituOdSunca.Location = New System.Drawing.Point(4, 66)
        Me.TabPageZahtjeviZaZastituOdSunca.Name = "TabPageZahtjeviZaZastituOdSunca"
        Me.TabPageZahtjeviZaZastituOdSunca.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageZahtjeviZaZastituOdSunca.Size = New System.Drawing.Size(791, 341)
        Me.TabPageZahtjeviZaZastituOdSunca.TabIndex = 10
        Me.TabPageZahtjeviZaZastituOdSunca.Text = "Zahtjevi za zastitu od sunca"
        Me.TabPageZahtjeviZaZastituOdSunca.UseVisualStyleBackColor = True
        '
        'GroupBoxZahtjeviZaZastituOdSunca
        '
        Me.GroupBoxZahtjeviZaZastituOdSunca.Controls.Add(Me.LabelGtotProsek)
        Me.GroupBoxZahtjeviZaZastituOdSunca.Controls.Add(Me.LabelFaktorZastakljenja)
        Me.GroupBoxZahtjeviZaZastituOdSunca.Controls.Add(Me.LabelGtotZakljucak)
        Me.GroupBoxZahtjeviZaZastituOdSunca.Controls.Add(Me.LabelKlimatskaZonaCG)
        Me.GroupBoxZahtjeviZaZastituOdSunca.Controls.Add(Me.LabelGtotZahtjev)
        Me.GroupBoxZahtjeviZaZastituOdSunca.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxZahtjeviZaZastituOdSunca.Location = New System.Drawing.Point(9, 173)
        Me.GroupBoxZahtjeviZaZastituOdSunca.Name = "GroupBoxZahtjeviZaZastituOdSunca"
        Me.GroupBoxZahtjeviZaZastituOdSunca.Size = New System.Drawing.Size(773, 100)
        Me.GroupBoxZahtjeviZaZastituOdSunca.TabIndex = 231
        Me.GroupBoxZahtjeviZaZastituOdSunca.TabStop = False
        '
        'LabelGtotProsek
        '
        Me.LabelGtotProsek.AutoSize = True
        Me.LabelGtotProsek.Location = New System.Drawing.Point(11, 14)
        Me.LabelGtotProsek.Name = "LabelGtotProsek"
        Me.LabelGtotProsek.Size = New System.Drawing.Size(46, 16)
        Me.LabelGtotProsek.TabIndex = 8
        Me.LabelGtotProsek.Text = "g.tot.avr"
        Me.ToolTip1.SetToolTip(Me.LabelGtotProsek, resources.GetString("LabelGtotProsek.ToolTip"))
        '
        'LabelFaktorZastakljenja
        '
        Me.LabelFaktorZastakljenja.AutoSize = True
        Me.LabelFaktorZastakljenja.Location = New System.Drawing.Point(11, 46)
        Me.LabelFaktorZastakljenja.Name = "LabelFaktorZastakljenja"
        Me.LabelFaktorZastakljenja.Size = New System.Drawing.Size(113, 16)
        Me.LabelFaktorZastakljenja.TabIndex = 0
        Me.LabelFaktorZastakljenja.Text = "Faktor zastakljenja fw="
        Me.ToolTip1.SetToolTip(Me.LabelFaktorZastakljenja, resources.GetString("LabelFaktorZastakljenja.ToolTip"))
        '
        'LabelGtotZakljucak
        '
        Me.LabelGtotZakljucak.AutoSize = True
        Me.LabelGtotZakljucak.Location = New System.Drawing.Point(11, 78)
        Me.LabelGtotZakljucak.Name = "LabelGtotZakljucak"
        Me.LabelGtotZakljucak.Size = New System.Drawing.Size(52, 16)
        Me.LabelGtotZakljucak.TabIndex = 11
        Me.LabelGtotZakljucak.Text = "Zakljucak"
        Me.ToolTip1.SetToolTip(Me.LabelGtotZakljucak, "zakljucak")
        '
        'LabelKlimatskaZonaCG
        '
        Me.LabelKlimatskaZonaCG.AutoSize = True
        Me.LabelKlimatskaZonaCG.Location = New System.Drawing.Point(11, 30)
        Me.LabelKlimatskaZonaCG.Name = "LabelKlimatskaZonaCG"
        Me.LabelKlimatskaZonaCG.Size = New System.Drawing.Size(77, 16)
        Me.LabelKlimatskaZonaCG.TabIndex = 9
        Me.LabelKlimatskaZonaCG.Text = "Klimatska zona"
        Me.ToolTip1.SetToolTip(Me.LabelKlimatskaZonaCG, "Klimatska zona CG")
        '
        'LabelGtotZahtjev
        '
        Me.LabelGtotZahtjev.AutoSize = True
        Me.LabelGtotZahtjev.Location = New System.Drawing.Point(11, 62)
        Me.LabelGtotZahtjev.Name = "LabelGtotZahtjev"
        Me.LabelGtotZahtjev.Size = New System.Drawing.Size(43, 16)
        Me.LabelGtotZahtjev.TabIndex = 10
        Me.LabelGtotZahtjev.Text = "Zahtjev"
        Me.ToolTip1.SetToolTip(Me.LabelGtotZahtjev, "zahtjev")
        '
        'TextBoxZahtjeviZaZastituOdSuncaCgOpis
        '
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.Location = New System.Drawing.Point(9, 273)
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.Multiline = True
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.Name = "TextBoxZahtjeviZaZastituOdSuncaCgOpis"
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.Size = New System.Drawing.Size(773, 39)
        Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis.TabIndex = 230
        Me.ToolTip1.SetToolTip(Me.TextBoxZahtjeviZaZastituOdSuncaCgOpis, "Kratak opis")
        '
        'ButtonImportGtotData
        '
        Me.ButtonImportGtotData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonImportGtotData.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonImportGtotData.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonImportGtotData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonImportGtotData.Location = New System.Drawing.Point(9, 9)
        Me.ButtonImportGtotData.Name = "ButtonImportGtotData"
        Me.ButtonImportGtotData.Size = New System.Drawing.Size(773, 30)
        Me.ButtonImportGtotData.TabIndex = 7
        Me.ButtonImportGtotData.Text = "Import data"
        Me.ButtonImportGtotData.UseVisualStyleBackColor = True
        '
        'ButtonG
        '
        Me.ButtonG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonG.Location = New System.Drawing.Point(336, 45)
        Me.ButtonG.Name = "ButtonG"
        Me.ButtonG.Size = New System.Drawing.Size(66, 24)
        Me.ButtonG.TabIndex = 6
        Me.ButtonG.Text = "g┴"
        Me.ToolTip1.SetToolTip(Me.ButtonG, "stepen propustljivosti solarnog zračenja zastakljenja pri normalnom upadu zračen" & _
                "ja i određuje se prema MEST EN 410,")
        Me.ButtonG.UseVisualStyleBackColor = True
        '
        'ButtonFw
        '
        Me.ButtonFw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFw.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFw.Location = New System.Drawing.Point(183, 45)
        Me.ButtonFw.Name = "ButtonFw"
        Me.ButtonFw.Size = New System.Drawing.Size(58, 24)
        Me.ButtonFw.TabIndex = 5
        Me.ButtonFw.Text = "Fw"
        Me.ToolTip1.SetToolTip(Me.ButtonFw, "odnos srednje propustljivosti zastakljenja prema propustljivosti pri upadu zračen" & _
                "ja pod uglom od 90º (prosek 0,9)")
        Me.ButtonFw.UseVisualStyleBackColor = True
        '
        'TextBoxGtotCGcode
        '
        Me.TextBoxGtotCGcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxGtotCGcode.Enabled = False
        Me.TextBoxGtotCGcode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGtotCGcode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxGtotCGcode.Name = "TextBoxGtotCGcode"
        Me.TextBoxGtotCGcode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxGtotCGcode.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxGtotCGcode, "Kratak opis")
        '
        'DataGridViewGtotCG
        '
        Me.DataGridViewGtotCG.AllowUserToAddRows = False
        Me.DataGridViewGtotCG.AllowUserToDeleteRows = False
        Me.DataGridViewGtotCG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewGtotCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewGtotCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGtotCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnGtot, Me.ColumnFw, Me.ColumnFc, Me.ColumnG, Me.ColumnID, Me.ColumnA, Me.ColumnOpis})
        Me.DataGridViewGtotCG.Location = New System.Drawing.Point(17, 72)
        Me.DataGridViewGtotCG.Name = "DataGridViewGtotCG"
        Me.DataGridViewGtotCG.RowHeadersWidth = 11
        Me.DataGridViewGtotCG.Size = New System.Drawing.Size(758, 95)
        Me.DataGridViewGtotCG.TabIndex = 3
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 40
        '
        'ColumnGtot
        '
        Me.ColumnGtot.HeaderText = "g.tot"
        Me.ColumnGtot.Name = "ColumnGtot"
        Me.ColumnGtot.ReadOnly = True
        Me.ColumnGtot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnFw
        '
        Me.ColumnFw.HeaderText = "Fw"
        Me.ColumnFw.Name = "ColumnFw"
        Me.ColumnFw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFw.Width = 80
        '
        'ColumnFc
        '
        Me.ColumnFc.HeaderText = "Fc"
        Me.ColumnFc.Name = "ColumnFc"
        Me.ColumnFc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFc.Width = 80
        '
        'ColumnG
        '
        Me.ColumnG.HeaderText = "g"
        Me.ColumnG.Name = "ColumnG"
        Me.ColumnG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnG.Width = 80
        '
        'ColumnID
        '
        Me.ColumnID.HeaderText = "ID"
        Me.ColumnID.Name = "ColumnID"
        Me.ColumnID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnID.Width = 60
        '
        'ColumnA
        '
        Me.ColumnA.HeaderText = "A [m2]"
        Me.ColumnA.Name = "ColumnA"
        Me.ColumnA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnA.Width = 60
        '
        'ColumnOpis
        '
        Me.ColumnOpis.HeaderText = "opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 150
        '
        'ButtonFc
        '
        Me.ButtonFc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonFc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFc.Location = New System.Drawing.Point(259, 45)
        Me.ButtonFc.Name = "ButtonFc"
        Me.ButtonFc.Size = New System.Drawing.Size(61, 24)
        Me.ButtonFc.TabIndex = 2
        Me.ButtonFc.Text = "Fc"
        Me.ToolTip1.SetToolTip(Me.ButtonFc, "faktor umanjenja propustljivosti zastakljenja, zbog primjene sredstava za zaštitu" & _
                " od sunčevog zračenja (Tabela 5, Prilog 1), s tim što se načelno pokretna zašti" & _
                "ta ne koristi u grejnom periodu;")
        Me.ButtonFc.UseVisualStyleBackColor = True
        '
        'LabelGtot
        '
        Me.LabelGtot.AutoSize = True
        Me.LabelGtot.Location = New System.Drawing.Point(63, 49)
        Me.LabelGtot.Name = "LabelGtot"
        Me.LabelGtot.Size = New System.Drawing.Size(101, 16)
        Me.LabelGtot.TabIndex = 1
        Me.LabelGtot.Text = "g.tot = Fw * Fc * g┴"
        Me.ToolTip1.SetToolTip(Me.LabelGtot, resources.GetString("LabelGtot.ToolTip"))
        '
        'TabPageInfiltracijaIpropustljivostVazduha
        '
        Me.TabPageInfiltracijaIpropustljivostVazduha.AutoScroll = True
        Me.TabPageInfiltracijaIpropustljivostVazduha.Controls.Add(Me.DataGridViewInfiltracijaCG)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Controls.Add(Me.ButtonImportDataFromProzori)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Controls.Add(Me.LabelKratakOpis12)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Controls.Add(Me.TextBoxInfiltracijaCgOpis)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Controls.Add(Me.TextBoxInfiltracijaCGcode)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Location = New System.Drawing.Point(4, 66)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Name = "TabPageInfiltracijaIpropustljivostVazduha"
        Me.TabPageInfiltracijaIpropustljivostVazduha.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPageInfiltracijaIpropustljivostVazduha.Size = New System.Drawing.Size(791, 341)
        Me.TabPageInfiltracijaIpropustljivostVazduha.TabIndex = 9
        Me.TabPageInfiltracijaIpropustljivostVazduha.Text = "Infiltracija i propustljivost vazduha"
        Me.TabPageInfiltracijaIpropustljivostVazduha.UseVisualStyleBackColor = True
        '
        'DataGridViewInfiltracijaCG
        '
        Me.DataGridViewInfiltracijaCG.AllowUserToAddRows = False
        Me.DataGridViewInfiltracijaCG.AllowUserToDeleteRows = False
        Me.DataGridViewInfiltracijaCG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewInfiltracijaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewInfiltracijaCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInfiltracijaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnInfiltracijaNum, Me.ColumnInfiltracijaOznaka, Me.ColumnInfiltracijaBrojKomada, Me.ColumnInfiltracijaDuzinaSpojeva, Me.ColumnInfiltracijaUkupnaDuzinaSpojeva, Me.ColumnInfiltracijaKlasaSpojeva, Me.ColumnInfiltracijaKoeficijenatPropustljivosti})
        Me.DataGridViewInfiltracijaCG.Location = New System.Drawing.Point(8, 45)
        Me.DataGridViewInfiltracijaCG.Name = "DataGridViewInfiltracijaCG"
        Me.DataGridViewInfiltracijaCG.RowHeadersWidth = 11
        Me.DataGridViewInfiltracijaCG.Size = New System.Drawing.Size(774, 202)
        Me.DataGridViewInfiltracijaCG.TabIndex = 0
        '
        'ColumnInfiltracijaNum
        '
        Me.ColumnInfiltracijaNum.HeaderText = "num"
        Me.ColumnInfiltracijaNum.Name = "ColumnInfiltracijaNum"
        Me.ColumnInfiltracijaNum.ReadOnly = True
        Me.ColumnInfiltracijaNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaNum.Width = 50
        '
        'ColumnInfiltracijaOznaka
        '
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Red
        Me.ColumnInfiltracijaOznaka.DefaultCellStyle = DataGridViewCellStyle10
        Me.ColumnInfiltracijaOznaka.HeaderText = "Oznaka (OBAVEZNO)"
        Me.ColumnInfiltracijaOznaka.Name = "ColumnInfiltracijaOznaka"
        Me.ColumnInfiltracijaOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaOznaka.Width = 80
        '
        'ColumnInfiltracijaBrojKomada
        '
        Me.ColumnInfiltracijaBrojKomada.HeaderText = "br.komada"
        Me.ColumnInfiltracijaBrojKomada.Name = "ColumnInfiltracijaBrojKomada"
        Me.ColumnInfiltracijaBrojKomada.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaBrojKomada.Width = 80
        '
        'ColumnInfiltracijaDuzinaSpojeva
        '
        Me.ColumnInfiltracijaDuzinaSpojeva.HeaderText = "duzina spojeva [m/kom]"
        Me.ColumnInfiltracijaDuzinaSpojeva.Name = "ColumnInfiltracijaDuzinaSpojeva"
        Me.ColumnInfiltracijaDuzinaSpojeva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaDuzinaSpojeva.Width = 80
        '
        'ColumnInfiltracijaUkupnaDuzinaSpojeva
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Silver
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva.HeaderText = "ukupna duzina spojeva [m]"
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva.Name = "ColumnInfiltracijaUkupnaDuzinaSpojeva"
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva.ReadOnly = True
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaUkupnaDuzinaSpojeva.Width = 80
        '
        'ColumnInfiltracijaKlasaSpojeva
        '
        Me.ColumnInfiltracijaKlasaSpojeva.HeaderText = "klasa spojeva [-]"
        Me.ColumnInfiltracijaKlasaSpojeva.Name = "ColumnInfiltracijaKlasaSpojeva"
        Me.ColumnInfiltracijaKlasaSpojeva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaKlasaSpojeva.Width = 90
        '
        'ColumnInfiltracijaKoeficijenatPropustljivosti
        '
        Me.ColumnInfiltracijaKoeficijenatPropustljivosti.HeaderText = "koef.propustljivosti [m³/mhPa⅔]"
        Me.ColumnInfiltracijaKoeficijenatPropustljivosti.Name = "ColumnInfiltracijaKoeficijenatPropustljivosti"
        Me.ColumnInfiltracijaKoeficijenatPropustljivosti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnInfiltracijaKoeficijenatPropustljivosti.Width = 180
        '
        'ButtonImportDataFromProzori
        '
        Me.ButtonImportDataFromProzori.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonImportDataFromProzori.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonImportDataFromProzori.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonImportDataFromProzori.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonImportDataFromProzori.Location = New System.Drawing.Point(9, 9)
        Me.ButtonImportDataFromProzori.Name = "ButtonImportDataFromProzori"
        Me.ButtonImportDataFromProzori.Size = New System.Drawing.Size(773, 30)
        Me.ButtonImportDataFromProzori.TabIndex = 10
        Me.ButtonImportDataFromProzori.Text = "Import data"
        Me.ButtonImportDataFromProzori.UseVisualStyleBackColor = True
        '
        'LabelKratakOpis12
        '
        Me.LabelKratakOpis12.AutoSize = True
        Me.LabelKratakOpis12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelKratakOpis12.Location = New System.Drawing.Point(9, 247)
        Me.LabelKratakOpis12.Name = "LabelKratakOpis12"
        Me.LabelKratakOpis12.Size = New System.Drawing.Size(60, 16)
        Me.LabelKratakOpis12.TabIndex = 9
        Me.LabelKratakOpis12.Text = "Kratak opis"
        '
        'TextBoxInfiltracijaCgOpis
        '
        Me.TextBoxInfiltracijaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxInfiltracijaCgOpis.Location = New System.Drawing.Point(9, 263)
        Me.TextBoxInfiltracijaCgOpis.Multiline = True
        Me.TextBoxInfiltracijaCgOpis.Name = "TextBoxInfiltracijaCgOpis"
        Me.TextBoxInfiltracijaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxInfiltracijaCgOpis.Size = New System.Drawing.Size(773, 49)
        Me.TextBoxInfiltracijaCgOpis.TabIndex = 3
        '
        'TextBoxInfiltracijaCGcode
        '
        Me.TextBoxInfiltracijaCGcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxInfiltracijaCGcode.Enabled = False
        Me.TextBoxInfiltracijaCGcode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInfiltracijaCGcode.Location = New System.Drawing.Point(9, 312)
        Me.TextBoxInfiltracijaCGcode.Name = "TextBoxInfiltracijaCGcode"
        Me.TextBoxInfiltracijaCGcode.Size = New System.Drawing.Size(773, 20)
        Me.TextBoxInfiltracijaCGcode.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxInfiltracijaCGcode, "Kratak opis")
        '
        'TabPageBrojIzmjenaVazduhaUreferentnojProstoriji
        '
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Controls.Add(Me.LabelSumaLputaK)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Controls.Add(Me.LabelProstorija)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Controls.Add(Me.TextBoxProstorija)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Controls.Add(Me.DataGridViewBrojIzmjenaVazduhaCG)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Controls.Add(Me.TextBoxBrojIzmjenaVazduhaCgOpis)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Controls.Add(Me.TextBoxBrojIzmjenaVazduhaCGcode)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Location = New System.Drawing.Point(4, 66)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Name = "TabPageBrojIzmjenaVazduhaUreferentnojProstoriji"
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Size = New System.Drawing.Size(791, 341)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.TabIndex = 12
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.Text = "Broj izmjena vazduha"
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.UseVisualStyleBackColor = True
        '
        'LabelSumaLputaK
        '
        Me.LabelSumaLputaK.AutoSize = True
        Me.LabelSumaLputaK.Location = New System.Drawing.Point(635, 38)
        Me.LabelSumaLputaK.Name = "LabelSumaLputaK"
        Me.LabelSumaLputaK.Size = New System.Drawing.Size(58, 16)
        Me.LabelSumaLputaK.TabIndex = 8
        Me.LabelSumaLputaK.Text = "suma(l * k)"
        '
        'LabelProstorija
        '
        Me.LabelProstorija.AutoSize = True
        Me.LabelProstorija.Location = New System.Drawing.Point(19, 35)
        Me.LabelProstorija.Name = "LabelProstorija"
        Me.LabelProstorija.Size = New System.Drawing.Size(51, 16)
        Me.LabelProstorija.TabIndex = 7
        Me.LabelProstorija.Text = "prostorija"
        '
        'TextBoxProstorija
        '
        Me.TextBoxProstorija.Location = New System.Drawing.Point(86, 32)
        Me.TextBoxProstorija.Name = "TextBoxProstorija"
        Me.TextBoxProstorija.Size = New System.Drawing.Size(321, 22)
        Me.TextBoxProstorija.TabIndex = 6
        '
        'DataGridViewBrojIzmjenaVazduhaCG
        '
        Me.DataGridViewBrojIzmjenaVazduhaCG.AllowUserToAddRows = False
        Me.DataGridViewBrojIzmjenaVazduhaCG.AllowUserToDeleteRows = False
        Me.DataGridViewBrojIzmjenaVazduhaCG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewBrojIzmjenaVazduhaCG.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewBrojIzmjenaVazduhaCG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBrojIzmjenaVazduhaCG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBrojIzmjenaVazduhaNum, Me.ColumnBrojIzmjenaVazduhaOznaka, Me.ColumnBrojIzmjenaVazduhaBrojKomada, Me.ColumnBrojIzmjenaVazduhaDuzinaSpojeva, Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva, Me.ColumnBrojIzmjenaVazduhaKoefPropustljivosti, Me.ColumnBrojIzmjenaVazduhaProizvod})
        Me.DataGridViewBrojIzmjenaVazduhaCG.Location = New System.Drawing.Point(8, 69)
        Me.DataGridViewBrojIzmjenaVazduhaCG.Name = "DataGridViewBrojIzmjenaVazduhaCG"
        Me.DataGridViewBrojIzmjenaVazduhaCG.RowHeadersWidth = 11
        Me.DataGridViewBrojIzmjenaVazduhaCG.Size = New System.Drawing.Size(774, 202)
        Me.DataGridViewBrojIzmjenaVazduhaCG.TabIndex = 5
        '
        'ColumnBrojIzmjenaVazduhaNum
        '
        Me.ColumnBrojIzmjenaVazduhaNum.HeaderText = "num"
        Me.ColumnBrojIzmjenaVazduhaNum.Name = "ColumnBrojIzmjenaVazduhaNum"
        Me.ColumnBrojIzmjenaVazduhaNum.ReadOnly = True
        Me.ColumnBrojIzmjenaVazduhaNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojIzmjenaVazduhaNum.Width = 50
        '
        'ColumnBrojIzmjenaVazduhaOznaka
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Red
        Me.ColumnBrojIzmjenaVazduhaOznaka.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColumnBrojIzmjenaVazduhaOznaka.HeaderText = "Oznaka (OBAVEZNO)"
        Me.ColumnBrojIzmjenaVazduhaOznaka.Name = "ColumnBrojIzmjenaVazduhaOznaka"
        Me.ColumnBrojIzmjenaVazduhaOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojIzmjenaVazduhaOznaka.Width = 80
        '
        'ColumnBrojIzmjenaVazduhaBrojKomada
        '
        Me.ColumnBrojIzmjenaVazduhaBrojKomada.HeaderText = "br.komada"
        Me.ColumnBrojIzmjenaVazduhaBrojKomada.Name = "ColumnBrojIzmjenaVazduhaBrojKomada"
        Me.ColumnBrojIzmjenaVazduhaBrojKomada.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojIzmjenaVazduhaBrojKomada.Width = 80
        '
        'ColumnBrojIzmjenaVazduhaDuzinaSpojeva
        '
        Me.ColumnBrojIzmjenaVazduhaDuzinaSpojeva.HeaderText = "duzina spojeva [m/kom]"
        Me.ColumnBrojIzmjenaVazduhaDuzinaSpojeva.Name = "ColumnBrojIzmjenaVazduhaDuzinaSpojeva"
        Me.ColumnBrojIzmjenaVazduhaDuzinaSpojeva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva
        '
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Silver
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva.DefaultCellStyle = DataGridViewCellStyle13
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva.HeaderText = "ukupna duzina spojeva  (l) [m]"
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva.Name = "ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva"
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva.ReadOnly = True
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojIzmjenaVazduhaUkupnaDuzinaSpojeva.Width = 120
        '
        'ColumnBrojIzmjenaVazduhaKoefPropustljivosti
        '
        Me.ColumnBrojIzmjenaVazduhaKoefPropustljivosti.HeaderText = "koef.propustljivosti  (k)  [m³/mhPa⅔]"
        Me.ColumnBrojIzmjenaVazduhaKoefPropustljivosti.Name = "ColumnBrojIzmjenaVazduhaKoefPropustljivosti"
        Me.ColumnBrojIzmjenaVazduhaKoefPropustljivosti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojIzmjenaVazduhaKoefPropustljivosti.Width = 180
        '
        'ColumnBrojIzmjenaVazduhaProizvod
        '
        Me.ColumnBrojIzmjenaVazduhaProizvod.HeaderText = "(l * k)   [m³/hPa⅔]"
        Me.ColumnBrojIzmjenaVazduhaProizvod.Name = "ColumnBrojIzmjenaVazduhaProizvod"
        Me.ColumnBrojIzmjenaVazduhaProizvod.ReadOnly = True
        Me.ColumnBrojIzmjenaVazduhaProizvod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TextBoxBrojIzmjenaVazduhaCgOpis
        '
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.Location = New System.Drawing.Point(0, 272)
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.Multiline = True
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.Name = "TextBoxBrojIzmjenaVazduhaCgOpis"
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.Size = New System.Drawing.Size(791, 49)
        Me.TextBoxBrojIzmjenaVazduhaCgOpis.TabIndex = 4
        '
        'TextBoxBrojIzmjenaVazduhaCGcode
        '
        Me.TextBoxBrojIzmjenaVazduhaCGcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxBrojIzmjenaVazduhaCGcode.Enabled = False
        Me.TextBoxBrojIzmjenaVazduhaCGcode.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBrojIzmjenaVazduhaCGcode.Location = New System.Drawing.Point(0, 321)
        Me.TextBoxBrojIzmjenaVazduhaCGcode.Name = "TextBoxBrojIzmjenaVazduhaCGcode"
        Me.TextBoxBrojIzmjenaVazduhaCGcode.Size = New System.Drawing.Size(791, 20)
        Me.TextBoxBrojIzmjenaVazduhaCGcode.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxBrojIzmjenaVazduhaCGcode, "Kratak opis")
        '
        'FormInputCG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(799, 411)
        Me.Controls.Add(Me.TabControlInputCG)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Name = "FormInputCG"
        Me.Text = "Tehnicki opis zone CG"
        CType(Me.DataGridViewEnergijaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlInputCG.ResumeLayout(False)
        Me.TabPageOpstiPodaciZone.ResumeLayout(False)
        Me.TabPageOpstiPodaciZone.PerformLayout()
        CType(Me.DataGridViewOpstiPodaciZoneCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageVrsteEnergije.ResumeLayout(False)
        Me.TabPageVrsteEnergije.PerformLayout()
        Me.TabPageObnovljiviIzvorEnergije.ResumeLayout(False)
        Me.TabPageObnovljiviIzvorEnergije.PerformLayout()
        CType(Me.DataGridViewOIEcg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePasivnaArhitektura.ResumeLayout(False)
        Me.TabPagePasivnaArhitektura.PerformLayout()
        CType(Me.DataGridViewPasivnaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTermoTehnickeInstalacije.ResumeLayout(False)
        Me.TabControlTermoTehnickeInstalacije.ResumeLayout(False)
        Me.TabPageGeneratorEnergije.ResumeLayout(False)
        Me.TabPageGeneratorEnergije.PerformLayout()
        CType(Me.DataGridViewGeneratorEnergijeCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRazvodRegulacija.ResumeLayout(False)
        Me.TabPageRazvodRegulacija.PerformLayout()
        CType(Me.DataGridViewRazvodRegulacijaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageVentilacijaInfiltracija.ResumeLayout(False)
        Me.TabPageVentilacijaInfiltracija.PerformLayout()
        CType(Me.DataGridViewVentilacijaInfiltracijaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRezimRada.ResumeLayout(False)
        Me.TabPageRezimRada.PerformLayout()
        CType(Me.DataGridViewRezimRadaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSistemRasvjete.ResumeLayout(False)
        Me.TabPageSistemRasvjete.PerformLayout()
        CType(Me.DataGridViewSistemRasvjeteCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSistemRasvjete.ResumeLayout(False)
        Me.TabPageOpremaUredjaji.ResumeLayout(False)
        Me.TabPageOpremaUredjaji.PerformLayout()
        CType(Me.DataGridViewOpremaUredjajiCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageOmotac.ResumeLayout(False)
        Me.TabPageOmotac.PerformLayout()
        CType(Me.DataGridViewOmotacCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKoefTransmisionihGubitaka.ResumeLayout(False)
        Me.TabPageKoefTransmisionihGubitaka.PerformLayout()
        Me.TabPageZahtjeviZaZastituOdSunca.ResumeLayout(False)
        Me.TabPageZahtjeviZaZastituOdSunca.PerformLayout()
        Me.GroupBoxZahtjeviZaZastituOdSunca.ResumeLayout(False)
        Me.GroupBoxZahtjeviZaZastituOdSunca.PerformLayout()
        CType(Me.DataGridViewGtotCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageInfiltracijaIpropustljivostVazduha.ResumeLayout(False)
        Me.TabPageInfiltracijaIpropustljivostVazduha.PerformLayout()
        CType(Me.DataGridViewInfiltracijaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.ResumeLayout(False)
        Me.TabPageBrojIzmjenaVazduhaUreferentnojProstoriji.PerformLayout()
        CType(Me.DataGridViewBrojIzmjenaVazduhaCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
