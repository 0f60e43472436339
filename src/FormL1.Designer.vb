Partial Class FormL1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormL1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Надворешни ѕидови")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Надворешни ѕидови што се граничат со греани простори со различити грејни системи, корисници или сопственици на нестамбени згради")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Надворшени ѕидови кон дилатациска фуга со суседна зграда (постоечка или превидена за градба)")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Надворшени ѕидови вкопани во земја")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Зидови", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Рамни покриви над греани простори")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Закосени покриви над греани простори")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Покриви", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Меѓукатни конструкции над отворен простор (пасаж, еркер)")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Подови на терен (земја)")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Надворешни", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode8, TreeNode9, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ѕидови кон негреани простори")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Внатрешни преградни ѕидови помеѓу греан и помалку греан простор (скалишта, ходници)")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Внатрешни преградни ѕидови помеѓу станови")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Меѓукатни конструкции помеѓу простории за домување и деловни простори")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Меѓукатни конструкции под негреан тавански простор (вентилиран или неизолиран)")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Меѓукатни конструкции над негреан простор (подрум, гаража)")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Меѓукатни конструкции помеѓу греани простори")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Внатрешни", New System.Windows.Forms.TreeNode() {TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Нетранспарентни градежни конструкции", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Прозорци и прозор врата")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Висечни фасадни завеси")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Други транспарентни компоненти, хоризонтални или под агол")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Вертикални застаклени површини во греани зимски градини")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Транспарентни фасадни елементи", New System.Windows.Forms.TreeNode() {TreeNode21, TreeNode22, TreeNode23, TreeNode24})
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Spoljni zid")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid na dilataciji (izmedju zgrada)")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov iznad grejanog prostora")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov iznad negrejanog prostora")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kos krov iznad grejanog prostora")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kos krov iznad negrejanog prostora")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna k. iznad otvorenog prolaza")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Netransparentne pozicije", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32})
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prozori i balkonska vrata grejanih prostorija")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Grejane zimske bašte")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stakleni krovovi, svetlosne kupole")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Spoljna vrata")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Izlozi")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Staklene prizme")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transparentne pozicije", New System.Windows.Forms.TreeNode() {TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Elementi i sistemi u kontaktu sa spoljnim vazduhom", New System.Windows.Forms.TreeNode() {TreeNode33, TreeNode40})
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zidovi izmedju grejanih prostorija različitih korisnika")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid prema grejanom stepeništu")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid prema negrejanom prostoru")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratne konstrukcije izmedju grejanih prostorija različitih korisnika")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna k. ispod negrejanog prostora")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna k. iznad negrejanog prostora")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrata prema negrejanom prostoru")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unutrašnje pregradne konstrukcije", New System.Windows.Forms.TreeNode() {TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid u tlu")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pod na tlu")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ukopana krovna (medjuspratna) konstrukcija")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Konstrukcije u tlu", New System.Windows.Forms.TreeNode() {TreeNode50, TreeNode51, TreeNode52})
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid zavese transparentni deo")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid zavese netransparentni deo")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid zavese", New System.Windows.Forms.TreeNode() {TreeNode54, TreeNode55})
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aleksinac")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Beograd")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bečej")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bor")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Valjevo")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vlasina")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vranje")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrnjačka Banja")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vršac")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gornji Milanovac")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Divčibare")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zaječar")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zlatibor")
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zrenjanin")
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kikinda")
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kopaonik")
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kragujevac")
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kraljevo")
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kruševac")
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kuršumlija")
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Leskovac")
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Niš")
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Novi Pazar")
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Novi Sad")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pančevo")
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Požarevac")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Senta")
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sjenica")
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sombor")
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sremska Mitrovica")
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ćuprija")
        Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Užice")
        Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Čačak")
        Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Šabac")
        Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Šid")
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxUseFileFolder = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUsePutanja = New System.Windows.Forms.CheckBox()
        Me.TextBoxFileName = New System.Windows.Forms.TextBox()
        Me.ButtonSituacija = New System.Windows.Forms.Button()
        Me.ButtonBrowseSituacija = New System.Windows.Forms.Button()
        Me.TextBoxSituacija = New System.Windows.Forms.TextBox()
        Me.TextBoxPutanja = New System.Windows.Forms.TextBox()
        Me.ButtonBrowse2 = New System.Windows.Forms.Button()
        Me.ButtonBrowse1 = New System.Windows.Forms.Button()
        Me.ButtonSlika2 = New System.Windows.Forms.Button()
        Me.TextBoxSlika2 = New System.Windows.Forms.TextBox()
        Me.ButtonSlika1 = New System.Windows.Forms.Button()
        Me.TextBoxSlika1 = New System.Windows.Forms.TextBox()
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred = New System.Windows.Forms.ComboBox()
        Me.ComboBoxZgradaPostojecaNova = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNamenaZgrade = New System.Windows.Forms.ComboBox()
        Me.LinkLabelGMaps = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelWikipedia = New System.Windows.Forms.LinkLabel()
        Me.ButtonTi = New System.Windows.Forms.Button()
        Me.ButtonTemperature = New System.Windows.Forms.Button()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.ComboBoxLokacija = New System.Windows.Forms.ComboBox()
        Me.ComboBoxTipZgradeVetar = New System.Windows.Forms.ComboBox()
        Me.ComboBoxIzlozenostVetru = New System.Windows.Forms.ComboBox()
        Me.ComboBoxBrojFasadaIzlozenihVetru = New System.Windows.Forms.ComboBox()
        Me.LabelOrijentacija = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.LabelFx = New System.Windows.Forms.Label()
        Me.LabelRse = New System.Windows.Forms.Label()
        Me.LabelRsi = New System.Windows.Forms.Label()
        Me.LabelTipVentilisanosti = New System.Windows.Forms.Label()
        Me.LabelUmax = New System.Windows.Forms.Label()
        Me.LabelTipKonstrukcije = New System.Windows.Forms.Label()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.RichTextBoxTehnickiOpis = New System.Windows.Forms.RichTextBox()
        Me.LabelFaktorIskoriscenjaDobitakaToplote = New System.Windows.Forms.Label()
        Me.LabelVremenskaKonstanta = New System.Windows.Forms.Label()
        Me.ComboBoxTipGradnje = New System.Windows.Forms.ComboBox()
        Me.ComboBoxBrojaDanaGrejanjaNedeljno = New System.Windows.Forms.ComboBox()
        Me.ComboBoxBrojSatiGrejanjaDnevno = New System.Windows.Forms.ComboBox()
        Me.LabelOdnosBrojaSatiGrejanja = New System.Windows.Forms.Label()
        Me.LabelRedukcioniFaktorGrejanja = New System.Windows.Forms.Label()
        Me.ComboBoxFormulaTauH0krozTau = New System.Windows.Forms.ComboBox()
        Me.LabelQhInterm = New System.Windows.Forms.Label()
        Me.LabelQhIntermSpec = New System.Windows.Forms.Label()
        Me.LabelTi = New System.Windows.Forms.Label()
        Me.ButtonOpstiPodaciCG = New System.Windows.Forms.Button()
        Me.PropertyGridBuildingData = New System.Windows.Forms.PropertyGrid()
        Me.ButtonMaxHeight = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonNormalHeight = New System.Windows.Forms.Button()
        Me.ButtonNormal = New System.Windows.Forms.Button()
        Me.ButtonMax = New System.Windows.Forms.Button()
        Me.ButtonMapa = New System.Windows.Forms.Button()
        Me.ButtonExpand = New System.Windows.Forms.Button()
        Me.ButtonColapse = New System.Windows.Forms.Button()
        Me.LabelRmin = New System.Windows.Forms.Label()
        Me.ComboBoxRoNonResidental = New System.Windows.Forms.ComboBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TabPageLokacijaTemperature = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TreeViewLokacija = New System.Windows.Forms.TreeView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CheckBoxManualSolar = New System.Windows.Forms.CheckBox()
        Me.LabelIndex = New System.Windows.Forms.Label()
        Me.TabPageProjekat = New System.Windows.Forms.TabPage()
        Me.TabControlProjekat = New System.Windows.Forms.TabControl()
        Me.TabPageBuildingType = New System.Windows.Forms.TabPage()
        Me.LabelRoNonResidental = New System.Windows.Forms.Label()
        Me.ButtonNePrimenjujeSeNa = New System.Windows.Forms.Button()
        Me.LabTipZgrade = New System.Windows.Forms.Label()
        Me.LabVrstaZgrade = New System.Windows.Forms.Label()
        Me.LabNamenaZgrade = New System.Windows.Forms.Label()
        Me.PictureBoxVrstaZgrade = New System.Windows.Forms.PictureBox()
        Me.PictureBoxNamenaZgrade = New System.Windows.Forms.PictureBox()
        Me.PictureBoxTipZgrade = New System.Windows.Forms.PictureBox()
        Me.CheckBoxHladnjaca = New System.Windows.Forms.CheckBox()
        Me.TabPageBuildingData = New System.Windows.Forms.TabPage()
        Me.TabPageSetup = New System.Windows.Forms.TabPage()
        Me.LabelNamenaZgrade = New System.Windows.Forms.Label()
        Me.LabelNamenaZgradeZaEnergetskiRazred = New System.Windows.Forms.Label()
        Me.TabPageAdditionalBuildingData = New System.Windows.Forms.TabPage()
        Me.TabPageIzlozenostVetru = New System.Windows.Forms.TabPage()
        Me.LabelOdgovara = New System.Windows.Forms.Label()
        Me.LabIzlozenostVetru = New System.Windows.Forms.Label()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LabelBrojFasadaIzlozenihVetru = New System.Windows.Forms.Label()
        Me.TabPageKonstrukcija = New System.Windows.Forms.TabPage()
        Me.PanelKonstrukcijaControls = New System.Windows.Forms.Panel()
        Me.LabelTipZgrade = New System.Windows.Forms.Label()
        Me.PanelKonstrukcijaParametars = New System.Windows.Forms.Panel()
        Me.LabelSelectedKonstrukcija = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabPageGeometrija = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageTehnickiOpis = New System.Windows.Forms.TabPage()
        Me.PanelTehnickiOpisCommand = New System.Windows.Forms.Panel()
        Me.ButtonCut = New System.Windows.Forms.Button()
        Me.ButtonUndo = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.TabPagePrekidiGrejanja = New System.Windows.Forms.TabPage()
        Me.TabControlPrekidiGrejanja = New System.Windows.Forms.TabControl()
        Me.TabPagePrekidiGrejanjaPodesavanja = New System.Windows.Forms.TabPage()
        Me.LabelTipGradnje = New System.Windows.Forms.Label()
        Me.LabelFormulaTau = New System.Windows.Forms.Label()
        Me.LabelBrojDanaGrejanjaNedeljno = New System.Windows.Forms.Label()
        Me.LabelBrojSatiGrejanjaDnevno = New System.Windows.Forms.Label()
        Me.TabPagePrekidiGrejanjaRacunica = New System.Windows.Forms.TabPage()
        Me.RTBprekidGrejanja = New System.Windows.Forms.RichTextBox()
        Me.PanelPrekidiGrejanjaCalculation = New System.Windows.Forms.Panel()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControls = New System.Windows.Forms.Panel()
        Me.LabelHead = New System.Windows.Forms.Label()
        Me.ButtonGrid = New System.Windows.Forms.Button()
        Me.TabPageLokacijaTemperature.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabPageProjekat.SuspendLayout()
        Me.TabControlProjekat.SuspendLayout()
        Me.TabPageBuildingType.SuspendLayout()
        CType(Me.PictureBoxVrstaZgrade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxNamenaZgrade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTipZgrade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBuildingData.SuspendLayout()
        Me.TabPageSetup.SuspendLayout()
        Me.TabPageAdditionalBuildingData.SuspendLayout()
        Me.TabPageIzlozenostVetru.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.TabPageKonstrukcija.SuspendLayout()
        Me.PanelKonstrukcijaControls.SuspendLayout()
        Me.PanelKonstrukcijaParametars.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageTehnickiOpis.SuspendLayout()
        Me.PanelTehnickiOpisCommand.SuspendLayout()
        Me.TabPagePrekidiGrejanja.SuspendLayout()
        Me.TabControlPrekidiGrejanja.SuspendLayout()
        Me.TabPagePrekidiGrejanjaPodesavanja.SuspendLayout()
        Me.TabPagePrekidiGrejanjaRacunica.SuspendLayout()
        Me.PanelPrekidiGrejanjaCalculation.SuspendLayout()
        Me.PanelControls.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxUseFileFolder
        '
        Me.CheckBoxUseFileFolder.AutoSize = True
        Me.CheckBoxUseFileFolder.Checked = True
        Me.CheckBoxUseFileFolder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseFileFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.CheckBoxUseFileFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseFileFolder.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseFileFolder.Location = New System.Drawing.Point(12, 6)
        Me.CheckBoxUseFileFolder.Name = "CheckBoxUseFileFolder"
        Me.CheckBoxUseFileFolder.Size = New System.Drawing.Size(99, 20)
        Me.CheckBoxUseFileFolder.TabIndex = 273
        Me.CheckBoxUseFileFolder.Text = "koristi folder File"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseFileFolder, "Use file folder for images")
        Me.CheckBoxUseFileFolder.UseVisualStyleBackColor = True
        '
        'CheckBoxUsePutanja
        '
        Me.CheckBoxUsePutanja.AutoSize = True
        Me.CheckBoxUsePutanja.Checked = True
        Me.CheckBoxUsePutanja.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUsePutanja.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.CheckBoxUsePutanja.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUsePutanja.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUsePutanja.Location = New System.Drawing.Point(12, 29)
        Me.CheckBoxUsePutanja.Name = "CheckBoxUsePutanja"
        Me.CheckBoxUsePutanja.Size = New System.Drawing.Size(73, 20)
        Me.CheckBoxUsePutanja.TabIndex = 272
        Me.CheckBoxUsePutanja.Text = "folder slika"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUsePutanja, "folder for images")
        Me.CheckBoxUsePutanja.UseVisualStyleBackColor = True
        '
        'TextBoxFileName
        '
        Me.TextBoxFileName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxFileName.BackColor = System.Drawing.Color.White
        Me.TextBoxFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFileName.Enabled = False
        Me.TextBoxFileName.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFileName.Location = New System.Drawing.Point(144, 6)
        Me.TextBoxFileName.Name = "TextBoxFileName"
        Me.TextBoxFileName.Size = New System.Drawing.Size(277, 22)
        Me.TextBoxFileName.TabIndex = 270
        Me.ToolTip1.SetToolTip(Me.TextBoxFileName, "File Name")
        '
        'ButtonSituacija
        '
        Me.ButtonSituacija.AutoSize = True
        Me.ButtonSituacija.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSituacija.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSituacija.FlatAppearance.BorderSize = 2
        Me.ButtonSituacija.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSituacija.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSituacija.ForeColor = System.Drawing.Color.Black
        Me.ButtonSituacija.Location = New System.Drawing.Point(12, 55)
        Me.ButtonSituacija.Name = "ButtonSituacija"
        Me.ButtonSituacija.Size = New System.Drawing.Size(127, 30)
        Me.ButtonSituacija.TabIndex = 268
        Me.ButtonSituacija.Text = "vidi situaciju"
        Me.ButtonSituacija.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonSituacija, "View image")
        Me.ButtonSituacija.UseVisualStyleBackColor = False
        '
        'ButtonBrowseSituacija
        '
        Me.ButtonBrowseSituacija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrowseSituacija.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonBrowseSituacija.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBrowseSituacija.FlatAppearance.BorderSize = 2
        Me.ButtonBrowseSituacija.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonBrowseSituacija.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBrowseSituacija.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBrowseSituacija.Location = New System.Drawing.Point(392, 60)
        Me.ButtonBrowseSituacija.Name = "ButtonBrowseSituacija"
        Me.ButtonBrowseSituacija.Size = New System.Drawing.Size(30, 23)
        Me.ButtonBrowseSituacija.TabIndex = 267
        Me.ButtonBrowseSituacija.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBrowseSituacija, "Browse image")
        Me.ButtonBrowseSituacija.UseVisualStyleBackColor = False
        '
        'TextBoxSituacija
        '
        Me.TextBoxSituacija.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSituacija.BackColor = System.Drawing.Color.White
        Me.TextBoxSituacija.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSituacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSituacija.Location = New System.Drawing.Point(145, 60)
        Me.TextBoxSituacija.Name = "TextBoxSituacija"
        Me.TextBoxSituacija.Size = New System.Drawing.Size(241, 22)
        Me.TextBoxSituacija.TabIndex = 266
        Me.ToolTip1.SetToolTip(Me.TextBoxSituacija, "File Name")
        '
        'TextBoxPutanja
        '
        Me.TextBoxPutanja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPutanja.BackColor = System.Drawing.Color.White
        Me.TextBoxPutanja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPutanja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPutanja.Location = New System.Drawing.Point(144, 29)
        Me.TextBoxPutanja.Name = "TextBoxPutanja"
        Me.TextBoxPutanja.Size = New System.Drawing.Size(277, 22)
        Me.TextBoxPutanja.TabIndex = 205
        Me.ToolTip1.SetToolTip(Me.TextBoxPutanja, "Folder Name")
        '
        'ButtonBrowse2
        '
        Me.ButtonBrowse2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrowse2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonBrowse2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBrowse2.FlatAppearance.BorderSize = 2
        Me.ButtonBrowse2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonBrowse2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBrowse2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBrowse2.Location = New System.Drawing.Point(392, 126)
        Me.ButtonBrowse2.Name = "ButtonBrowse2"
        Me.ButtonBrowse2.Size = New System.Drawing.Size(30, 23)
        Me.ButtonBrowse2.TabIndex = 204
        Me.ButtonBrowse2.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBrowse2, "Browse image")
        Me.ButtonBrowse2.UseVisualStyleBackColor = False
        '
        'ButtonBrowse1
        '
        Me.ButtonBrowse1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrowse1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonBrowse1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBrowse1.FlatAppearance.BorderSize = 2
        Me.ButtonBrowse1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonBrowse1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBrowse1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBrowse1.Location = New System.Drawing.Point(392, 93)
        Me.ButtonBrowse1.Name = "ButtonBrowse1"
        Me.ButtonBrowse1.Size = New System.Drawing.Size(30, 23)
        Me.ButtonBrowse1.TabIndex = 203
        Me.ButtonBrowse1.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBrowse1, "Browse image")
        Me.ButtonBrowse1.UseVisualStyleBackColor = False
        '
        'ButtonSlika2
        '
        Me.ButtonSlika2.AutoSize = True
        Me.ButtonSlika2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSlika2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSlika2.FlatAppearance.BorderSize = 2
        Me.ButtonSlika2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSlika2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSlika2.ForeColor = System.Drawing.Color.Black
        Me.ButtonSlika2.Location = New System.Drawing.Point(12, 121)
        Me.ButtonSlika2.Name = "ButtonSlika2"
        Me.ButtonSlika2.Size = New System.Drawing.Size(127, 30)
        Me.ButtonSlika2.TabIndex = 202
        Me.ButtonSlika2.Text = "vidi sliku 2"
        Me.ToolTip1.SetToolTip(Me.ButtonSlika2, "View image")
        Me.ButtonSlika2.UseVisualStyleBackColor = False
        '
        'TextBoxSlika2
        '
        Me.TextBoxSlika2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSlika2.BackColor = System.Drawing.Color.White
        Me.TextBoxSlika2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSlika2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSlika2.Location = New System.Drawing.Point(145, 126)
        Me.TextBoxSlika2.Name = "TextBoxSlika2"
        Me.TextBoxSlika2.Size = New System.Drawing.Size(241, 22)
        Me.TextBoxSlika2.TabIndex = 201
        Me.ToolTip1.SetToolTip(Me.TextBoxSlika2, "File Name")
        '
        'ButtonSlika1
        '
        Me.ButtonSlika1.AutoSize = True
        Me.ButtonSlika1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonSlika1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSlika1.FlatAppearance.BorderSize = 2
        Me.ButtonSlika1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSlika1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSlika1.ForeColor = System.Drawing.Color.Black
        Me.ButtonSlika1.Location = New System.Drawing.Point(12, 88)
        Me.ButtonSlika1.Name = "ButtonSlika1"
        Me.ButtonSlika1.Size = New System.Drawing.Size(127, 30)
        Me.ButtonSlika1.TabIndex = 200
        Me.ButtonSlika1.Text = "vidi sliku1"
        Me.ToolTip1.SetToolTip(Me.ButtonSlika1, "View image")
        Me.ButtonSlika1.UseVisualStyleBackColor = False
        '
        'TextBoxSlika1
        '
        Me.TextBoxSlika1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSlika1.BackColor = System.Drawing.Color.White
        Me.TextBoxSlika1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSlika1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSlika1.Location = New System.Drawing.Point(145, 93)
        Me.TextBoxSlika1.Name = "TextBoxSlika1"
        Me.TextBoxSlika1.Size = New System.Drawing.Size(241, 22)
        Me.TextBoxSlika1.TabIndex = 198
        Me.ToolTip1.SetToolTip(Me.TextBoxSlika1, "File Name")
        '
        'ComboBoxNamenaZgradeZaEnergetskiRazred
        '
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.BackColor = System.Drawing.Color.White
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.FormattingEnabled = True
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.Items.AddRange(New Object() {"Stambena zgrada", "Nestambena zgrada (transparentne povrsine <=30%)", "Nestambena zgrada (transparentne povrsine >30%)"})
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.Location = New System.Drawing.Point(3, 131)
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.Name = "ComboBoxNamenaZgradeZaEnergetskiRazred"
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.Size = New System.Drawing.Size(399, 24)
        Me.ComboBoxNamenaZgradeZaEnergetskiRazred.TabIndex = 194
        Me.ToolTip1.SetToolTip(Me.ComboBoxNamenaZgradeZaEnergetskiRazred, "Select...")
        '
        'ComboBoxZgradaPostojecaNova
        '
        Me.ComboBoxZgradaPostojecaNova.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxZgradaPostojecaNova.BackColor = System.Drawing.Color.White
        Me.ComboBoxZgradaPostojecaNova.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxZgradaPostojecaNova.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZgradaPostojecaNova.FormattingEnabled = True
        Me.ComboBoxZgradaPostojecaNova.ItemHeight = 16
        Me.ComboBoxZgradaPostojecaNova.Items.AddRange(New Object() {"Postojeća zgrada", "Nova zgrada"})
        Me.ComboBoxZgradaPostojecaNova.Location = New System.Drawing.Point(3, 29)
        Me.ComboBoxZgradaPostojecaNova.Name = "ComboBoxZgradaPostojecaNova"
        Me.ComboBoxZgradaPostojecaNova.Size = New System.Drawing.Size(400, 24)
        Me.ComboBoxZgradaPostojecaNova.TabIndex = 190
        Me.ToolTip1.SetToolTip(Me.ComboBoxZgradaPostojecaNova, "Select...")
        '
        'ComboBoxNamenaZgrade
        '
        Me.ComboBoxNamenaZgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNamenaZgrade.BackColor = System.Drawing.Color.White
        Me.ComboBoxNamenaZgrade.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxNamenaZgrade.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNamenaZgrade.FormattingEnabled = True
        Me.ComboBoxNamenaZgrade.Items.AddRange(New Object() {"Stambena zgrada", "Nestambena zgrada (transparentne povrsine <=30%)", "Nestambena zgrada (transparentne povrsine >30%)"})
        Me.ComboBoxNamenaZgrade.Location = New System.Drawing.Point(3, 82)
        Me.ComboBoxNamenaZgrade.Name = "ComboBoxNamenaZgrade"
        Me.ComboBoxNamenaZgrade.Size = New System.Drawing.Size(400, 24)
        Me.ComboBoxNamenaZgrade.TabIndex = 188
        Me.ToolTip1.SetToolTip(Me.ComboBoxNamenaZgrade, "Select...")
        '
        'LinkLabelGMaps
        '
        Me.LinkLabelGMaps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabelGMaps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelGMaps.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkLabelGMaps.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelGMaps.Location = New System.Drawing.Point(0, 279)
        Me.LinkLabelGMaps.Name = "LinkLabelGMaps"
        Me.LinkLabelGMaps.Size = New System.Drawing.Size(452, 22)
        Me.LinkLabelGMaps.TabIndex = 226
        Me.LinkLabelGMaps.TabStop = True
        Me.LinkLabelGMaps.Text = "-"
        Me.ToolTip1.SetToolTip(Me.LinkLabelGMaps, "Google Maps link")
        '
        'LinkLabelWikipedia
        '
        Me.LinkLabelWikipedia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkLabelWikipedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelWikipedia.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkLabelWikipedia.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelWikipedia.Location = New System.Drawing.Point(0, 261)
        Me.LinkLabelWikipedia.Name = "LinkLabelWikipedia"
        Me.LinkLabelWikipedia.Size = New System.Drawing.Size(452, 18)
        Me.LinkLabelWikipedia.TabIndex = 219
        Me.LinkLabelWikipedia.TabStop = True
        Me.LinkLabelWikipedia.Text = "-"
        Me.ToolTip1.SetToolTip(Me.LinkLabelWikipedia, "Wikipedia link")
        '
        'ButtonTi
        '
        Me.ButtonTi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTi.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTi.Location = New System.Drawing.Point(137, 5)
        Me.ButtonTi.Name = "ButtonTi"
        Me.ButtonTi.Size = New System.Drawing.Size(34, 28)
        Me.ButtonTi.TabIndex = 218
        Me.ButtonTi.Text = "Ti"
        Me.ToolTip1.SetToolTip(Me.ButtonTi, "Ti = ?")
        Me.ButtonTi.UseVisualStyleBackColor = True
        '
        'ButtonTemperature
        '
        Me.ButtonTemperature.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonTemperature.FlatAppearance.BorderSize = 2
        Me.ButtonTemperature.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonTemperature.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTemperature.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTemperature.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonTemperature.Location = New System.Drawing.Point(3, 5)
        Me.ButtonTemperature.Name = "ButtonTemperature"
        Me.ButtonTemperature.Size = New System.Drawing.Size(72, 28)
        Me.ButtonTemperature.TabIndex = 213
        Me.ButtonTemperature.Text = "Climate data"
        Me.ToolTip1.SetToolTip(Me.ButtonTemperature, "Climate data")
        Me.ButtonTemperature.UseVisualStyleBackColor = True
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGrid1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid1.HelpVisible = False
        Me.PropertyGrid1.Location = New System.Drawing.Point(3, 3)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.PropertySort = System.Windows.Forms.PropertySort.NoSort
        Me.PropertyGrid1.Size = New System.Drawing.Size(446, 179)
        Me.PropertyGrid1.TabIndex = 191
        Me.PropertyGrid1.ToolbarVisible = False
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Properties")
        Me.PropertyGrid1.ViewBackColor = System.Drawing.Color.White
        '
        'ComboBoxLokacija
        '
        Me.ComboBoxLokacija.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxLokacija.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxLokacija.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLokacija.Location = New System.Drawing.Point(5, 5)
        Me.ComboBoxLokacija.Name = "ComboBoxLokacija"
        Me.ComboBoxLokacija.Size = New System.Drawing.Size(238, 28)
        Me.ComboBoxLokacija.TabIndex = 91
        Me.ToolTip1.SetToolTip(Me.ComboBoxLokacija, "Select...")
        '
        'ComboBoxTipZgradeVetar
        '
        Me.ComboBoxTipZgradeVetar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxTipZgradeVetar.BackColor = System.Drawing.Color.White
        Me.ComboBoxTipZgradeVetar.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTipZgradeVetar.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipZgradeVetar.FormattingEnabled = True
        Me.ComboBoxTipZgradeVetar.Location = New System.Drawing.Point(19, 47)
        Me.ComboBoxTipZgradeVetar.Name = "ComboBoxTipZgradeVetar"
        Me.ComboBoxTipZgradeVetar.Size = New System.Drawing.Size(425, 24)
        Me.ComboBoxTipZgradeVetar.TabIndex = 182
        Me.ToolTip1.SetToolTip(Me.ComboBoxTipZgradeVetar, "Select...")
        '
        'ComboBoxIzlozenostVetru
        '
        Me.ComboBoxIzlozenostVetru.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxIzlozenostVetru.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxIzlozenostVetru.FormattingEnabled = True
        Me.ComboBoxIzlozenostVetru.Location = New System.Drawing.Point(19, 117)
        Me.ComboBoxIzlozenostVetru.Name = "ComboBoxIzlozenostVetru"
        Me.ComboBoxIzlozenostVetru.Size = New System.Drawing.Size(425, 24)
        Me.ComboBoxIzlozenostVetru.TabIndex = 181
        Me.ToolTip1.SetToolTip(Me.ComboBoxIzlozenostVetru, "Select...")
        '
        'ComboBoxBrojFasadaIzlozenihVetru
        '
        Me.ComboBoxBrojFasadaIzlozenihVetru.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxBrojFasadaIzlozenihVetru.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBrojFasadaIzlozenihVetru.FormattingEnabled = True
        Me.ComboBoxBrojFasadaIzlozenihVetru.Items.AddRange(New Object() {"1", ">1"})
        Me.ComboBoxBrojFasadaIzlozenihVetru.Location = New System.Drawing.Point(19, 186)
        Me.ComboBoxBrojFasadaIzlozenihVetru.Name = "ComboBoxBrojFasadaIzlozenihVetru"
        Me.ComboBoxBrojFasadaIzlozenihVetru.Size = New System.Drawing.Size(425, 24)
        Me.ComboBoxBrojFasadaIzlozenihVetru.TabIndex = 183
        Me.ToolTip1.SetToolTip(Me.ComboBoxBrojFasadaIzlozenihVetru, "Select...")
        '
        'LabelOrijentacija
        '
        Me.LabelOrijentacija.AutoSize = True
        Me.LabelOrijentacija.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOrijentacija.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelOrijentacija.Location = New System.Drawing.Point(32, 78)
        Me.LabelOrijentacija.Name = "LabelOrijentacija"
        Me.LabelOrijentacija.Size = New System.Drawing.Size(11, 13)
        Me.LabelOrijentacija.TabIndex = 26
        Me.LabelOrijentacija.Text = "1"
        Me.ToolTip1.SetToolTip(Me.LabelOrijentacija, "orientation case")
        '
        'ButtonOK
        '
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(3, 76)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(22, 21)
        Me.ButtonOK.TabIndex = 24
        Me.ButtonOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonOK, "OK")
        Me.ButtonOK.UseVisualStyleBackColor = True
        Me.ButtonOK.Visible = False
        '
        'LabelFx
        '
        Me.LabelFx.BackColor = System.Drawing.Color.Transparent
        Me.LabelFx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFx.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelFx.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFx.ForeColor = System.Drawing.Color.Black
        Me.LabelFx.Location = New System.Drawing.Point(3, 246)
        Me.LabelFx.Name = "LabelFx"
        Me.LabelFx.Size = New System.Drawing.Size(78, 20)
        Me.LabelFx.TabIndex = 23
        Me.LabelFx.Text = "Fx"
        Me.ToolTip1.SetToolTip(Me.LabelFx, "Fx")
        '
        'LabelRse
        '
        Me.LabelRse.BackColor = System.Drawing.Color.Transparent
        Me.LabelRse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRse.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelRse.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRse.ForeColor = System.Drawing.Color.Black
        Me.LabelRse.Location = New System.Drawing.Point(3, 226)
        Me.LabelRse.Name = "LabelRse"
        Me.LabelRse.Size = New System.Drawing.Size(78, 20)
        Me.LabelRse.TabIndex = 22
        Me.LabelRse.Text = "Rse"
        Me.ToolTip1.SetToolTip(Me.LabelRse, "Rse")
        '
        'LabelRsi
        '
        Me.LabelRsi.BackColor = System.Drawing.Color.Transparent
        Me.LabelRsi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRsi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelRsi.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRsi.ForeColor = System.Drawing.Color.Black
        Me.LabelRsi.Location = New System.Drawing.Point(3, 206)
        Me.LabelRsi.Name = "LabelRsi"
        Me.LabelRsi.Size = New System.Drawing.Size(78, 20)
        Me.LabelRsi.TabIndex = 21
        Me.LabelRsi.Text = "Rsi"
        Me.ToolTip1.SetToolTip(Me.LabelRsi, "Rsi")
        '
        'LabelTipVentilisanosti
        '
        Me.LabelTipVentilisanosti.AutoSize = True
        Me.LabelTipVentilisanosti.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipVentilisanosti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTipVentilisanosti.Location = New System.Drawing.Point(65, 78)
        Me.LabelTipVentilisanosti.Name = "LabelTipVentilisanosti"
        Me.LabelTipVentilisanosti.Size = New System.Drawing.Size(11, 13)
        Me.LabelTipVentilisanosti.TabIndex = 20
        Me.LabelTipVentilisanosti.Text = "v"
        Me.ToolTip1.SetToolTip(Me.LabelTipVentilisanosti, "ventilation case")
        '
        'LabelUmax
        '
        Me.LabelUmax.BackColor = System.Drawing.Color.Transparent
        Me.LabelUmax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUmax.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelUmax.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUmax.ForeColor = System.Drawing.Color.Black
        Me.LabelUmax.Location = New System.Drawing.Point(3, 186)
        Me.LabelUmax.Name = "LabelUmax"
        Me.LabelUmax.Size = New System.Drawing.Size(78, 20)
        Me.LabelUmax.TabIndex = 18
        Me.LabelUmax.Text = "Umax"
        Me.ToolTip1.SetToolTip(Me.LabelUmax, "Umax")
        '
        'LabelTipKonstrukcije
        '
        Me.LabelTipKonstrukcije.AutoSize = True
        Me.LabelTipKonstrukcije.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipKonstrukcije.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTipKonstrukcije.Location = New System.Drawing.Point(49, 78)
        Me.LabelTipKonstrukcije.Name = "LabelTipKonstrukcije"
        Me.LabelTipKonstrukcije.Size = New System.Drawing.Size(11, 13)
        Me.LabelTipKonstrukcije.TabIndex = 17
        Me.LabelTipKonstrukcije.Text = "k"
        Me.ToolTip1.SetToolTip(Me.LabelTipKonstrukcije, "construction case")
        '
        'TreeView2
        '
        Me.TreeView2.BackColor = System.Drawing.Color.White
        Me.TreeView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView2.ForeColor = System.Drawing.Color.Black
        Me.TreeView2.Location = New System.Drawing.Point(4, 4)
        Me.TreeView2.Name = "TreeView2"
        TreeNode1.Name = "Node11"
        TreeNode1.Tag = "1"
        TreeNode1.Text = "Надворешни ѕидови"
        TreeNode2.Name = "Node15"
        TreeNode2.Tag = "3"
        TreeNode2.Text = "Надворешни ѕидови што се граничат со греани простори со различити грејни систем" & _
            "и, корисници или сопственици на нестамбени згради"
        TreeNode3.Name = "Node16"
        TreeNode3.Tag = "2"
        TreeNode3.Text = "Надворшени ѕидови кон дилатациска фуга со суседна зграда (постоечка или превиде" & _
            "на за градба)"
        TreeNode4.Name = "Node17"
        TreeNode4.Tag = "20"
        TreeNode4.Text = "Надворшени ѕидови вкопани во земја"
        TreeNode5.Name = "Node31"
        TreeNode5.Text = "Зидови"
        TreeNode6.Name = "Node27"
        TreeNode6.Tag = "5"
        TreeNode6.Text = "Рамни покриви над греани простори"
        TreeNode7.Name = "Node29"
        TreeNode7.Tag = "7"
        TreeNode7.Text = "Закосени покриви над греани простори"
        TreeNode8.Name = "Node30"
        TreeNode8.Text = "Покриви"
        TreeNode9.Name = "Node25"
        TreeNode9.Tag = "9"
        TreeNode9.Text = "Меѓукатни конструкции над отворен простор (пасаж, еркер)"
        TreeNode10.Name = "Node0"
        TreeNode10.Tag = "21"
        TreeNode10.Text = "Подови на терен (земја)"
        TreeNode11.Name = "Node13"
        TreeNode11.Text = "Надворешни"
        TreeNode12.Name = "Node18"
        TreeNode12.Tag = "17"
        TreeNode12.Text = "Ѕидови кон негреани простори"
        TreeNode13.Name = "Node20"
        TreeNode13.Tag = "16"
        TreeNode13.Text = "Внатрешни преградни ѕидови помеѓу греан и помалку греан простор (скалишта, ходни" & _
            "ци)"
        TreeNode14.Name = "Node21"
        TreeNode14.Text = "Внатрешни преградни ѕидови помеѓу станови"
        TreeNode15.Name = "Node24"
        TreeNode15.Tag = "4"
        TreeNode15.Text = "Меѓукатни конструкции помеѓу простории за домување и деловни простори"
        TreeNode16.Name = "Node22"
        TreeNode16.Tag = "18"
        TreeNode16.Text = "Меѓукатни конструкции под негреан тавански простор (вентилиран или неизолиран)"
        TreeNode17.Name = "Node23"
        TreeNode17.Tag = "19"
        TreeNode17.Text = "Меѓукатни конструкции над негреан простор (подрум, гаража)"
        TreeNode18.Name = "Node26"
        TreeNode18.Text = "Меѓукатни конструкции помеѓу греани простори"
        TreeNode19.Name = "Node14"
        TreeNode19.Text = "Внатрешни"
        TreeNode20.Name = "Node0"
        TreeNode20.Text = "Нетранспарентни градежни конструкции"
        TreeNode21.Name = "Node8"
        TreeNode21.Tag = "10"
        TreeNode21.Text = "Прозорци и прозор врата"
        TreeNode22.Name = "Node5"
        TreeNode22.Tag = "25"
        TreeNode22.Text = "Висечни фасадни завеси"
        TreeNode23.Name = "Node6"
        TreeNode23.Tag = "12"
        TreeNode23.Text = "Други транспарентни компоненти, хоризонтални или под агол"
        TreeNode24.Name = "Node7"
        TreeNode24.Tag = "11"
        TreeNode24.Text = "Вертикални застаклени површини во греани зимски градини"
        TreeNode25.Name = "Node1"
        TreeNode25.Text = "Транспарентни фасадни елементи"
        Me.TreeView2.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode25})
        Me.TreeView2.Size = New System.Drawing.Size(444, 293)
        Me.TreeView2.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.TreeView2, "Select...")
        '
        'RichTextBoxTehnickiOpis
        '
        Me.RichTextBoxTehnickiOpis.AcceptsTab = True
        Me.RichTextBoxTehnickiOpis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBoxTehnickiOpis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxTehnickiOpis.EnableAutoDragDrop = True
        Me.RichTextBoxTehnickiOpis.Location = New System.Drawing.Point(5, 40)
        Me.RichTextBoxTehnickiOpis.Name = "RichTextBoxTehnickiOpis"
        Me.RichTextBoxTehnickiOpis.Size = New System.Drawing.Size(442, 256)
        Me.RichTextBoxTehnickiOpis.TabIndex = 0
        Me.RichTextBoxTehnickiOpis.Text = "Text..."
        Me.ToolTip1.SetToolTip(Me.RichTextBoxTehnickiOpis, "Enter text")
        '
        'LabelFaktorIskoriscenjaDobitakaToplote
        '
        Me.LabelFaktorIskoriscenjaDobitakaToplote.AutoSize = True
        Me.LabelFaktorIskoriscenjaDobitakaToplote.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFaktorIskoriscenjaDobitakaToplote.Location = New System.Drawing.Point(3, 8)
        Me.LabelFaktorIskoriscenjaDobitakaToplote.Name = "LabelFaktorIskoriscenjaDobitakaToplote"
        Me.LabelFaktorIskoriscenjaDobitakaToplote.Size = New System.Drawing.Size(43, 16)
        Me.LabelFaktorIskoriscenjaDobitakaToplote.TabIndex = 220
        Me.LabelFaktorIskoriscenjaDobitakaToplote.Text = "η H.gn "
        Me.ToolTip1.SetToolTip(Me.LabelFaktorIskoriscenjaDobitakaToplote, "Faktor iskorišćenja dobitaka toplote")
        '
        'LabelVremenskaKonstanta
        '
        Me.LabelVremenskaKonstanta.AutoSize = True
        Me.LabelVremenskaKonstanta.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVremenskaKonstanta.Location = New System.Drawing.Point(216, 8)
        Me.LabelVremenskaKonstanta.Name = "LabelVremenskaKonstanta"
        Me.LabelVremenskaKonstanta.Size = New System.Drawing.Size(46, 15)
        Me.LabelVremenskaKonstanta.TabIndex = 219
        Me.LabelVremenskaKonstanta.Text = "τH,0 / τ"
        Me.ToolTip1.SetToolTip(Me.LabelVremenskaKonstanta, "Vremenska konstanta")
        '
        'ComboBoxTipGradnje
        '
        Me.ComboBoxTipGradnje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxTipGradnje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTipGradnje.FormattingEnabled = True
        Me.ComboBoxTipGradnje.Location = New System.Drawing.Point(188, 16)
        Me.ComboBoxTipGradnje.Name = "ComboBoxTipGradnje"
        Me.ComboBoxTipGradnje.Size = New System.Drawing.Size(235, 24)
        Me.ComboBoxTipGradnje.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.ComboBoxTipGradnje, "Select...")
        '
        'ComboBoxBrojaDanaGrejanjaNedeljno
        '
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.FormattingEnabled = True
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.Location = New System.Drawing.Point(188, 45)
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.Name = "ComboBoxBrojaDanaGrejanjaNedeljno"
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.Size = New System.Drawing.Size(49, 24)
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.TabIndex = 221
        Me.ComboBoxBrojaDanaGrejanjaNedeljno.Text = "7"
        Me.ToolTip1.SetToolTip(Me.ComboBoxBrojaDanaGrejanjaNedeljno, "Select...")
        '
        'ComboBoxBrojSatiGrejanjaDnevno
        '
        Me.ComboBoxBrojSatiGrejanjaDnevno.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBrojSatiGrejanjaDnevno.FormattingEnabled = True
        Me.ComboBoxBrojSatiGrejanjaDnevno.Location = New System.Drawing.Point(188, 74)
        Me.ComboBoxBrojSatiGrejanjaDnevno.Name = "ComboBoxBrojSatiGrejanjaDnevno"
        Me.ComboBoxBrojSatiGrejanjaDnevno.Size = New System.Drawing.Size(49, 24)
        Me.ComboBoxBrojSatiGrejanjaDnevno.TabIndex = 222
        Me.ComboBoxBrojSatiGrejanjaDnevno.Text = "24"
        Me.ToolTip1.SetToolTip(Me.ComboBoxBrojSatiGrejanjaDnevno, "Select...")
        '
        'LabelOdnosBrojaSatiGrejanja
        '
        Me.LabelOdnosBrojaSatiGrejanja.AutoSize = True
        Me.LabelOdnosBrojaSatiGrejanja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOdnosBrojaSatiGrejanja.Location = New System.Drawing.Point(109, 7)
        Me.LabelOdnosBrojaSatiGrejanja.Name = "LabelOdnosBrojaSatiGrejanja"
        Me.LabelOdnosBrojaSatiGrejanja.Size = New System.Drawing.Size(37, 16)
        Me.LabelOdnosBrojaSatiGrejanja.TabIndex = 223
        Me.LabelOdnosBrojaSatiGrejanja.Text = "f H.hr "
        Me.ToolTip1.SetToolTip(Me.LabelOdnosBrojaSatiGrejanja, "Odnos broja sati grejanja prema ukupnom broju sati")
        '
        'LabelRedukcioniFaktorGrejanja
        '
        Me.LabelRedukcioniFaktorGrejanja.AutoSize = True
        Me.LabelRedukcioniFaktorGrejanja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRedukcioniFaktorGrejanja.Location = New System.Drawing.Point(339, 9)
        Me.LabelRedukcioniFaktorGrejanja.Name = "LabelRedukcioniFaktorGrejanja"
        Me.LabelRedukcioniFaktorGrejanja.Size = New System.Drawing.Size(47, 16)
        Me.LabelRedukcioniFaktorGrejanja.TabIndex = 224
        Me.LabelRedukcioniFaktorGrejanja.Text = "a H.red "
        Me.ToolTip1.SetToolTip(Me.LabelRedukcioniFaktorGrejanja, "Redukcioni faktor grejanja")
        '
        'ComboBoxFormulaTauH0krozTau
        '
        Me.ComboBoxFormulaTauH0krozTau.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxFormulaTauH0krozTau.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFormulaTauH0krozTau.FormattingEnabled = True
        Me.ComboBoxFormulaTauH0krozTau.Items.AddRange(New Object() {"TP12 (Komora)", "EN 13790"})
        Me.ComboBoxFormulaTauH0krozTau.Location = New System.Drawing.Point(188, 104)
        Me.ComboBoxFormulaTauH0krozTau.Name = "ComboBoxFormulaTauH0krozTau"
        Me.ComboBoxFormulaTauH0krozTau.Size = New System.Drawing.Size(235, 24)
        Me.ComboBoxFormulaTauH0krozTau.TabIndex = 226
        Me.ComboBoxFormulaTauH0krozTau.Text = "TP12 (Komora)"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFormulaTauH0krozTau, "Select...")
        '
        'LabelQhInterm
        '
        Me.LabelQhInterm.AutoSize = True
        Me.LabelQhInterm.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQhInterm.Location = New System.Drawing.Point(41, 139)
        Me.LabelQhInterm.Name = "LabelQhInterm"
        Me.LabelQhInterm.Size = New System.Drawing.Size(76, 16)
        Me.LabelQhInterm.TabIndex = 230
        Me.LabelQhInterm.Text = "Qh.nd,interm"
        Me.ToolTip1.SetToolTip(Me.LabelQhInterm, "Qh.nd,interm (potrebna energija za grejanje, sa uracunatim prekidima) [kWh]")
        '
        'LabelQhIntermSpec
        '
        Me.LabelQhIntermSpec.AutoSize = True
        Me.LabelQhIntermSpec.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQhIntermSpec.Location = New System.Drawing.Point(41, 167)
        Me.LabelQhIntermSpec.Name = "LabelQhIntermSpec"
        Me.LabelQhIntermSpec.Size = New System.Drawing.Size(104, 16)
        Me.LabelQhIntermSpec.TabIndex = 231
        Me.LabelQhIntermSpec.Text = "Qh.nd,interm,spec"
        Me.ToolTip1.SetToolTip(Me.LabelQhIntermSpec, "Qh.nd,interm (specificna potrebna energija za grejanje, sa uracunatim prekidima) [" & _
                "kWh]")
        '
        'LabelTi
        '
        Me.LabelTi.AutoSize = True
        Me.LabelTi.BackColor = System.Drawing.Color.Transparent
        Me.LabelTi.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTi.ForeColor = System.Drawing.Color.Black
        Me.LabelTi.Location = New System.Drawing.Point(15, 169)
        Me.LabelTi.Name = "LabelTi"
        Me.LabelTi.Size = New System.Drawing.Size(6, 7)
        Me.LabelTi.TabIndex = 277
        Me.LabelTi.Text = "-"
        Me.ToolTip1.SetToolTip(Me.LabelTi, "Ti")
        '
        'ButtonOpstiPodaciCG
        '
        Me.ButtonOpstiPodaciCG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOpstiPodaciCG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpstiPodaciCG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonOpstiPodaciCG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpstiPodaciCG.Location = New System.Drawing.Point(6, 6)
        Me.ButtonOpstiPodaciCG.Name = "ButtonOpstiPodaciCG"
        Me.ButtonOpstiPodaciCG.Size = New System.Drawing.Size(424, 252)
        Me.ButtonOpstiPodaciCG.TabIndex = 278
        Me.ButtonOpstiPodaciCG.Text = "input data"
        Me.ToolTip1.SetToolTip(Me.ButtonOpstiPodaciCG, "Opsti podaci")
        Me.ButtonOpstiPodaciCG.UseVisualStyleBackColor = True
        '
        'PropertyGridBuildingData
        '
        Me.PropertyGridBuildingData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridBuildingData.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridBuildingData.HelpVisible = False
        Me.PropertyGridBuildingData.Location = New System.Drawing.Point(5, 5)
        Me.PropertyGridBuildingData.Name = "PropertyGridBuildingData"
        Me.PropertyGridBuildingData.PropertySort = System.Windows.Forms.PropertySort.NoSort
        Me.PropertyGridBuildingData.Size = New System.Drawing.Size(426, 254)
        Me.PropertyGridBuildingData.TabIndex = 193
        Me.PropertyGridBuildingData.ToolbarVisible = False
        Me.ToolTip1.SetToolTip(Me.PropertyGridBuildingData, "Properties")
        Me.PropertyGridBuildingData.ViewBackColor = System.Drawing.Color.White
        '
        'ButtonMaxHeight
        '
        Me.ButtonMaxHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMaxHeight.BackColor = System.Drawing.Color.White
        Me.ButtonMaxHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMaxHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMaxHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMaxHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMaxHeight.Location = New System.Drawing.Point(378, 0)
        Me.ButtonMaxHeight.Name = "ButtonMaxHeight"
        Me.ButtonMaxHeight.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMaxHeight.TabIndex = 14
        Me.ButtonMaxHeight.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonMaxHeight, "Maximum height")
        Me.ButtonMaxHeight.UseVisualStyleBackColor = False
        Me.ButtonMaxHeight.Visible = False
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
        Me.ButtonHelp.TabIndex = 220
        Me.ButtonHelp.Text = "?"
        Me.ToolTip1.SetToolTip(Me.ButtonHelp, "Help")
        Me.ButtonHelp.UseVisualStyleBackColor = False
        '
        'ButtonNormalHeight
        '
        Me.ButtonNormalHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormalHeight.BackColor = System.Drawing.Color.White
        Me.ButtonNormalHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormalHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormalHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormalHeight.Location = New System.Drawing.Point(359, 0)
        Me.ButtonNormalHeight.Name = "ButtonNormalHeight"
        Me.ButtonNormalHeight.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormalHeight.TabIndex = 15
        Me.ButtonNormalHeight.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonNormalHeight, "Normal height")
        Me.ButtonNormalHeight.UseVisualStyleBackColor = False
        Me.ButtonNormalHeight.Visible = False
        '
        'ButtonNormal
        '
        Me.ButtonNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormal.BackColor = System.Drawing.Color.White
        Me.ButtonNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormal.Location = New System.Drawing.Point(415, 0)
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
        Me.ButtonMax.Location = New System.Drawing.Point(434, 0)
        Me.ButtonMax.Name = "ButtonMax"
        Me.ButtonMax.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMax.TabIndex = 10
        Me.ButtonMax.Text = "+"
        Me.ToolTip1.SetToolTip(Me.ButtonMax, "Maximum size")
        Me.ButtonMax.UseVisualStyleBackColor = False
        '
        'ButtonMapa
        '
        Me.ButtonMapa.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonMapa.FlatAppearance.BorderSize = 2
        Me.ButtonMapa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMapa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMapa.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMapa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMapa.Location = New System.Drawing.Point(81, 5)
        Me.ButtonMapa.Name = "ButtonMapa"
        Me.ButtonMapa.Size = New System.Drawing.Size(50, 28)
        Me.ButtonMapa.TabIndex = 226
        Me.ButtonMapa.Text = "Map"
        Me.ToolTip1.SetToolTip(Me.ButtonMapa, "Map")
        Me.ButtonMapa.UseVisualStyleBackColor = True
        '
        'ButtonExpand
        '
        Me.ButtonExpand.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonExpand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonExpand.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonExpand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonExpand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExpand.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExpand.ForeColor = System.Drawing.Color.Black
        Me.ButtonExpand.Location = New System.Drawing.Point(3, 3)
        Me.ButtonExpand.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonExpand.Name = "ButtonExpand"
        Me.ButtonExpand.Size = New System.Drawing.Size(78, 25)
        Me.ButtonExpand.TabIndex = 246
        Me.ButtonExpand.Text = "Expand"
        Me.ToolTip1.SetToolTip(Me.ButtonExpand, "Expand TreeView")
        Me.ButtonExpand.UseVisualStyleBackColor = False
        '
        'ButtonColapse
        '
        Me.ButtonColapse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonColapse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonColapse.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonColapse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonColapse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonColapse.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonColapse.ForeColor = System.Drawing.Color.Black
        Me.ButtonColapse.Location = New System.Drawing.Point(3, 28)
        Me.ButtonColapse.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonColapse.Name = "ButtonColapse"
        Me.ButtonColapse.Size = New System.Drawing.Size(78, 25)
        Me.ButtonColapse.TabIndex = 247
        Me.ButtonColapse.Text = "Colapse"
        Me.ToolTip1.SetToolTip(Me.ButtonColapse, "Colapse TreeView")
        Me.ButtonColapse.UseVisualStyleBackColor = False
        '
        'LabelRmin
        '
        Me.LabelRmin.BackColor = System.Drawing.Color.Transparent
        Me.LabelRmin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRmin.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelRmin.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRmin.ForeColor = System.Drawing.Color.Black
        Me.LabelRmin.Location = New System.Drawing.Point(3, 166)
        Me.LabelRmin.Name = "LabelRmin"
        Me.LabelRmin.Size = New System.Drawing.Size(78, 20)
        Me.LabelRmin.TabIndex = 248
        Me.LabelRmin.Text = "R'min"
        Me.ToolTip1.SetToolTip(Me.LabelRmin, "R'min")
        '
        'ComboBoxRoNonResidental
        '
        Me.ComboBoxRoNonResidental.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxRoNonResidental.BackColor = System.Drawing.Color.White
        Me.ComboBoxRoNonResidental.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxRoNonResidental.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRoNonResidental.FormattingEnabled = True
        Me.ComboBoxRoNonResidental.Items.AddRange(New Object() {"1 - continuous occupation and discontinuous occupation with high thermal inertia", "2 - discontinuous occupation with low and moderate thermal inertia"})
        Me.ComboBoxRoNonResidental.Location = New System.Drawing.Point(6, 184)
        Me.ComboBoxRoNonResidental.Name = "ComboBoxRoNonResidental"
        Me.ComboBoxRoNonResidental.Size = New System.Drawing.Size(399, 24)
        Me.ComboBoxRoNonResidental.TabIndex = 279
        Me.ToolTip1.SetToolTip(Me.ComboBoxRoNonResidental, "Select...")
        Me.ComboBoxRoNonResidental.Visible = False
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.White
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.Black
        Me.TreeView1.Location = New System.Drawing.Point(4, 4)
        Me.TreeView1.Name = "TreeView1"
        TreeNode26.Name = "Node11"
        TreeNode26.Tag = "1"
        TreeNode26.Text = "Spoljni zid"
        TreeNode27.Name = "Node12"
        TreeNode27.Tag = "2"
        TreeNode27.Text = "Zid na dilataciji (izmedju zgrada)"
        TreeNode28.Name = "Node15"
        TreeNode28.Tag = "5"
        TreeNode28.Text = "Ravan krov iznad grejanog prostora"
        TreeNode29.Name = "Node16"
        TreeNode29.Tag = "6"
        TreeNode29.Text = "Ravan krov iznad negrejanog prostora"
        TreeNode30.Name = "Node17"
        TreeNode30.Tag = "7"
        TreeNode30.Text = "Kos krov iznad grejanog prostora"
        TreeNode31.Name = "Node18"
        TreeNode31.Tag = "8"
        TreeNode31.Text = "Kos krov iznad negrejanog prostora"
        TreeNode32.Name = "Node19"
        TreeNode32.Tag = "9"
        TreeNode32.Text = "Medjuspratna k. iznad otvorenog prolaza"
        TreeNode33.Name = "Node2"
        TreeNode33.Tag = ""
        TreeNode33.Text = "Netransparentne pozicije"
        TreeNode34.Name = "Node5"
        TreeNode34.Tag = "10"
        TreeNode34.Text = "Prozori i balkonska vrata grejanih prostorija"
        TreeNode35.Name = "Node6"
        TreeNode35.Tag = "11"
        TreeNode35.Text = "Grejane zimske bašte"
        TreeNode36.Name = "Node7"
        TreeNode36.Tag = "12"
        TreeNode36.Text = "Stakleni krovovi, svetlosne kupole"
        TreeNode37.Name = "Node8"
        TreeNode37.Tag = "13"
        TreeNode37.Text = "Spoljna vrata"
        TreeNode38.Name = "Node9"
        TreeNode38.Tag = "14"
        TreeNode38.Text = "Izlozi"
        TreeNode39.Name = "Node10"
        TreeNode39.Tag = "15"
        TreeNode39.Text = "Staklene prizme"
        TreeNode40.Name = "Node4"
        TreeNode40.Tag = ""
        TreeNode40.Text = "Transparentne pozicije"
        TreeNode41.Name = "Node0"
        TreeNode41.Tag = ""
        TreeNode41.Text = "Elementi i sistemi u kontaktu sa spoljnim vazduhom"
        TreeNode42.Name = "Node13"
        TreeNode42.Tag = "3"
        TreeNode42.Text = "Zidovi izmedju grejanih prostorija različitih korisnika"
        TreeNode43.Name = "Node20"
        TreeNode43.Tag = "16"
        TreeNode43.Text = "Zid prema grejanom stepeništu"
        TreeNode44.Name = "Node21"
        TreeNode44.Tag = "17"
        TreeNode44.Text = "Zid prema negrejanom prostoru"
        TreeNode45.Name = "Node14"
        TreeNode45.Tag = "4"
        TreeNode45.Text = "Medjuspratne konstrukcije izmedju grejanih prostorija različitih korisnika"
        TreeNode46.Name = "Node22"
        TreeNode46.Tag = "18"
        TreeNode46.Text = "Medjuspratna k. ispod negrejanog prostora"
        TreeNode47.Name = "Node23"
        TreeNode47.Tag = "19"
        TreeNode47.Text = "Medjuspratna k. iznad negrejanog prostora"
        TreeNode48.Name = "Node0"
        TreeNode48.Tag = "13"
        TreeNode48.Text = "Vrata prema negrejanom prostoru"
        TreeNode49.Name = "Node1"
        TreeNode49.Tag = ""
        TreeNode49.Text = "Unutrašnje pregradne konstrukcije"
        TreeNode50.Name = "Node25"
        TreeNode50.Tag = "20"
        TreeNode50.Text = "Zid u tlu"
        TreeNode51.Name = "Node26"
        TreeNode51.Tag = "21"
        TreeNode51.Text = "Pod na tlu"
        TreeNode52.Name = "Node27"
        TreeNode52.Tag = "22"
        TreeNode52.Text = "Ukopana krovna (medjuspratna) konstrukcija"
        TreeNode53.Name = "Node24"
        TreeNode53.Tag = ""
        TreeNode53.Text = "Konstrukcije u tlu"
        TreeNode54.Name = "Node1"
        TreeNode54.Tag = "23"
        TreeNode54.Text = "Zid zavese transparentni deo"
        TreeNode54.ToolTipText = "Nije po Pravilniku"
        TreeNode55.Name = "Node2"
        TreeNode55.Tag = "24"
        TreeNode55.Text = "Zid zavese netransparentni deo"
        TreeNode55.ToolTipText = "Nije po Pravilniku"
        TreeNode56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode56.Name = "Node0"
        TreeNode56.Text = "Zid zavese"
        TreeNode56.ToolTipText = "Nije po Pravilniku"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode41, TreeNode49, TreeNode53, TreeNode56})
        Me.TreeView1.Size = New System.Drawing.Size(360, 269)
        Me.TreeView1.TabIndex = 8
        '
        'TabPageLokacijaTemperature
        '
        Me.TabPageLokacijaTemperature.AutoScroll = True
        Me.TabPageLokacijaTemperature.BackColor = System.Drawing.Color.White
        Me.TabPageLokacijaTemperature.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageLokacijaTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageLokacijaTemperature.Controls.Add(Me.Panel1)
        Me.TabPageLokacijaTemperature.Controls.Add(Me.LinkLabelWikipedia)
        Me.TabPageLokacijaTemperature.Controls.Add(Me.LinkLabelGMaps)
        Me.TabPageLokacijaTemperature.Controls.Add(Me.SplitContainer2)
        Me.TabPageLokacijaTemperature.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLokacijaTemperature.Name = "TabPageLokacijaTemperature"
        Me.TabPageLokacijaTemperature.Size = New System.Drawing.Size(456, 305)
        Me.TabPageLokacijaTemperature.TabIndex = 1
        Me.TabPageLokacijaTemperature.Text = "  Lokacija  "
        Me.TabPageLokacijaTemperature.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PropertyGrid1)
        Me.Panel1.Controls.Add(Me.TreeViewLokacija)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(452, 185)
        Me.Panel1.TabIndex = 230
        '
        'TreeViewLokacija
        '
        Me.TreeViewLokacija.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeViewLokacija.Location = New System.Drawing.Point(20, 3)
        Me.TreeViewLokacija.Name = "TreeViewLokacija"
        TreeNode57.Name = "Node0"
        TreeNode57.Tag = "1"
        TreeNode57.Text = "Aleksinac"
        TreeNode58.Name = "Node2"
        TreeNode58.Tag = "2"
        TreeNode58.Text = "Beograd"
        TreeNode59.Name = "Node1"
        TreeNode59.Tag = "3"
        TreeNode59.Text = "Bečej"
        TreeNode60.Name = "Node3"
        TreeNode60.Tag = "29"
        TreeNode60.Text = "Bor"
        TreeNode61.Name = "Node18"
        TreeNode61.Tag = "4"
        TreeNode61.Text = "Valjevo"
        TreeNode62.Name = "Node3"
        TreeNode62.Tag = "33"
        TreeNode62.Text = "Vlasina"
        TreeNode63.Name = "Node19"
        TreeNode63.Tag = "5"
        TreeNode63.Text = "Vranje"
        TreeNode64.Name = "Node25"
        TreeNode64.Tag = "24"
        TreeNode64.Text = "Vrnjačka Banja"
        TreeNode65.Name = "Node20"
        TreeNode65.Tag = "6"
        TreeNode65.Text = "Vršac"
        TreeNode66.Name = "Node7"
        TreeNode66.Tag = "23"
        TreeNode66.Text = "Gornji Milanovac"
        TreeNode67.Name = "Node6"
        TreeNode67.Tag = "25"
        TreeNode67.Text = "Divčibare"
        TreeNode68.Name = "Node21"
        TreeNode68.Tag = "7"
        TreeNode68.Text = "Zaječar"
        TreeNode69.Name = "Node22"
        TreeNode69.Tag = "8"
        TreeNode69.Text = "Zlatibor"
        TreeNode70.Name = "Node23"
        TreeNode70.Tag = "9"
        TreeNode70.Text = "Zrenjanin"
        TreeNode71.Name = "Node8"
        TreeNode71.Tag = "10"
        TreeNode71.Text = "Kikinda"
        TreeNode72.Name = "Node9"
        TreeNode72.Tag = "11"
        TreeNode72.Text = "Kopaonik"
        TreeNode73.Name = "Node10"
        TreeNode73.Tag = "12"
        TreeNode73.Text = "Kragujevac"
        TreeNode74.Name = "Node11"
        TreeNode74.Tag = "13"
        TreeNode74.Text = "Kraljevo"
        TreeNode75.Name = "Node12"
        TreeNode75.Tag = "14"
        TreeNode75.Text = "Kruševac"
        TreeNode76.Name = "Node0"
        TreeNode76.Tag = "30"
        TreeNode76.Text = "Kuršumlija"
        TreeNode77.Name = "Node13"
        TreeNode77.Tag = "15"
        TreeNode77.Text = "Leskovac"
        TreeNode78.Name = "Node14"
        TreeNode78.Tag = "16"
        TreeNode78.Text = "Niš"
        TreeNode79.Name = "Node1"
        TreeNode79.Tag = "31"
        TreeNode79.Text = "Novi Pazar"
        TreeNode80.Name = "Node15"
        TreeNode80.Tag = "17"
        TreeNode80.Text = "Novi Sad"
        TreeNode81.Name = "Node0"
        TreeNode81.Tag = "34"
        TreeNode81.Text = "Pančevo"
        TreeNode82.Name = "Node26"
        TreeNode82.Tag = "26"
        TreeNode82.Text = "Požarevac"
        TreeNode83.Name = "Node1"
        TreeNode83.Tag = "35"
        TreeNode83.Text = "Senta"
        TreeNode84.Name = "Node2"
        TreeNode84.Tag = "32"
        TreeNode84.Text = "Sjenica"
        TreeNode85.Name = "Node16"
        TreeNode85.Tag = "18"
        TreeNode85.Text = "Sombor"
        TreeNode86.Name = "Node17"
        TreeNode86.Tag = "19"
        TreeNode86.Text = "Sremska Mitrovica"
        TreeNode87.Name = "Node5"
        TreeNode87.Tag = "20"
        TreeNode87.Text = "Ćuprija"
        TreeNode88.Name = "Node24"
        TreeNode88.Tag = "21"
        TreeNode88.Text = "Užice"
        TreeNode89.Name = "Node4"
        TreeNode89.Tag = "22"
        TreeNode89.Text = "Čačak"
        TreeNode90.Name = "Node27"
        TreeNode90.Tag = "27"
        TreeNode90.Text = "Šabac"
        TreeNode91.Name = "Node28"
        TreeNode91.Tag = "28"
        TreeNode91.Text = "Šid"
        Me.TreeViewLokacija.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69, TreeNode70, TreeNode71, TreeNode72, TreeNode73, TreeNode74, TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83, TreeNode84, TreeNode85, TreeNode86, TreeNode87, TreeNode88, TreeNode89, TreeNode90, TreeNode91})
        Me.TreeViewLokacija.Size = New System.Drawing.Size(167, 110)
        Me.TreeViewLokacija.TabIndex = 214
        Me.TreeViewLokacija.Visible = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ButtonGrid)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBoxLokacija)
        Me.SplitContainer2.Panel1.Padding = New System.Windows.Forms.Padding(5)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.ButtonMapa)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ButtonTi)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ButtonTemperature)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CheckBoxManualSolar)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LabelIndex)
        Me.SplitContainer2.Size = New System.Drawing.Size(452, 76)
        Me.SplitContainer2.SplitterDistance = 248
        Me.SplitContainer2.TabIndex = 229
        '
        'CheckBoxManualSolar
        '
        Me.CheckBoxManualSolar.AutoSize = True
        Me.CheckBoxManualSolar.Location = New System.Drawing.Point(3, 43)
        Me.CheckBoxManualSolar.Name = "CheckBoxManualSolar"
        Me.CheckBoxManualSolar.Size = New System.Drawing.Size(115, 20)
        Me.CheckBoxManualSolar.TabIndex = 217
        Me.CheckBoxManualSolar.Text = "Manual Solar Data"
        Me.CheckBoxManualSolar.UseVisualStyleBackColor = True
        Me.CheckBoxManualSolar.Visible = False
        '
        'LabelIndex
        '
        Me.LabelIndex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelIndex.AutoSize = True
        Me.LabelIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelIndex.Location = New System.Drawing.Point(174, 50)
        Me.LabelIndex.Name = "LabelIndex"
        Me.LabelIndex.Size = New System.Drawing.Size(9, 9)
        Me.LabelIndex.TabIndex = 180
        Me.LabelIndex.Text = "2"
        '
        'TabPageProjekat
        '
        Me.TabPageProjekat.AutoScroll = True
        Me.TabPageProjekat.BackColor = System.Drawing.Color.White
        Me.TabPageProjekat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageProjekat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageProjekat.Controls.Add(Me.TabControlProjekat)
        Me.TabPageProjekat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPageProjekat.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageProjekat.Location = New System.Drawing.Point(4, 34)
        Me.TabPageProjekat.Name = "TabPageProjekat"
        Me.TabPageProjekat.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPageProjekat.Size = New System.Drawing.Size(456, 305)
        Me.TabPageProjekat.TabIndex = 0
        Me.TabPageProjekat.Text = "  Projekat  "
        '
        'TabControlProjekat
        '
        Me.TabControlProjekat.Controls.Add(Me.TabPageBuildingType)
        Me.TabControlProjekat.Controls.Add(Me.TabPageBuildingData)
        Me.TabControlProjekat.Controls.Add(Me.TabPageSetup)
        Me.TabControlProjekat.Controls.Add(Me.TabPageAdditionalBuildingData)
        Me.TabControlProjekat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlProjekat.Location = New System.Drawing.Point(4, 4)
        Me.TabControlProjekat.Name = "TabControlProjekat"
        Me.TabControlProjekat.SelectedIndex = 0
        Me.TabControlProjekat.Size = New System.Drawing.Size(444, 293)
        Me.TabControlProjekat.TabIndex = 279
        '
        'TabPageBuildingType
        '
        Me.TabPageBuildingType.AutoScroll = True
        Me.TabPageBuildingType.Controls.Add(Me.ComboBoxRoNonResidental)
        Me.TabPageBuildingType.Controls.Add(Me.LabelRoNonResidental)
        Me.TabPageBuildingType.Controls.Add(Me.ButtonNePrimenjujeSeNa)
        Me.TabPageBuildingType.Controls.Add(Me.LabTipZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.LabVrstaZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.LabNamenaZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.PictureBoxVrstaZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.ComboBoxZgradaPostojecaNova)
        Me.TabPageBuildingType.Controls.Add(Me.PictureBoxNamenaZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.ComboBoxNamenaZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.PictureBoxTipZgrade)
        Me.TabPageBuildingType.Controls.Add(Me.ComboBoxNamenaZgradeZaEnergetskiRazred)
        Me.TabPageBuildingType.Controls.Add(Me.CheckBoxHladnjaca)
        Me.TabPageBuildingType.Location = New System.Drawing.Point(4, 25)
        Me.TabPageBuildingType.Name = "TabPageBuildingType"
        Me.TabPageBuildingType.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBuildingType.Size = New System.Drawing.Size(436, 264)
        Me.TabPageBuildingType.TabIndex = 0
        Me.TabPageBuildingType.Text = "Building type"
        Me.TabPageBuildingType.UseVisualStyleBackColor = True
        '
        'LabelRoNonResidental
        '
        Me.LabelRoNonResidental.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRoNonResidental.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRoNonResidental.ForeColor = System.Drawing.Color.Black
        Me.LabelRoNonResidental.Location = New System.Drawing.Point(6, 158)
        Me.LabelRoNonResidental.Name = "LabelRoNonResidental"
        Me.LabelRoNonResidental.Size = New System.Drawing.Size(396, 23)
        Me.LabelRoNonResidental.TabIndex = 278
        Me.LabelRoNonResidental.Text = "Non residental"
        Me.LabelRoNonResidental.Visible = False
        '
        'ButtonNePrimenjujeSeNa
        '
        Me.ButtonNePrimenjujeSeNa.BackColor = System.Drawing.Color.Transparent
        Me.ButtonNePrimenjujeSeNa.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonNePrimenjujeSeNa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonNePrimenjujeSeNa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonNePrimenjujeSeNa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNePrimenjujeSeNa.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNePrimenjujeSeNa.ForeColor = System.Drawing.Color.Black
        Me.ButtonNePrimenjujeSeNa.Location = New System.Drawing.Point(3, 231)
        Me.ButtonNePrimenjujeSeNa.Name = "ButtonNePrimenjujeSeNa"
        Me.ButtonNePrimenjujeSeNa.Size = New System.Drawing.Size(430, 30)
        Me.ButtonNePrimenjujeSeNa.TabIndex = 277
        Me.ButtonNePrimenjujeSeNa.Text = "ne primenjuje se na"
        Me.ButtonNePrimenjujeSeNa.UseVisualStyleBackColor = False
        '
        'LabTipZgrade
        '
        Me.LabTipZgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabTipZgrade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabTipZgrade.ForeColor = System.Drawing.Color.Black
        Me.LabTipZgrade.Location = New System.Drawing.Point(3, 3)
        Me.LabTipZgrade.Name = "LabTipZgrade"
        Me.LabTipZgrade.Size = New System.Drawing.Size(283, 23)
        Me.LabTipZgrade.TabIndex = 108
        Me.LabTipZgrade.Text = "Tip zgrade"
        '
        'LabVrstaZgrade
        '
        Me.LabVrstaZgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabVrstaZgrade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabVrstaZgrade.ForeColor = System.Drawing.Color.Black
        Me.LabVrstaZgrade.Location = New System.Drawing.Point(3, 109)
        Me.LabVrstaZgrade.Name = "LabVrstaZgrade"
        Me.LabVrstaZgrade.Size = New System.Drawing.Size(402, 23)
        Me.LabVrstaZgrade.TabIndex = 193
        Me.LabVrstaZgrade.Text = "Vrsta zgrade"
        '
        'LabNamenaZgrade
        '
        Me.LabNamenaZgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabNamenaZgrade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabNamenaZgrade.ForeColor = System.Drawing.Color.Black
        Me.LabNamenaZgrade.Location = New System.Drawing.Point(3, 56)
        Me.LabNamenaZgrade.Name = "LabNamenaZgrade"
        Me.LabNamenaZgrade.Size = New System.Drawing.Size(399, 23)
        Me.LabNamenaZgrade.TabIndex = 195
        Me.LabNamenaZgrade.Text = "Kategorija zgrade"
        '
        'PictureBoxVrstaZgrade
        '
        Me.PictureBoxVrstaZgrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxVrstaZgrade.Image = CType(resources.GetObject("PictureBoxVrstaZgrade.Image"), System.Drawing.Image)
        Me.PictureBoxVrstaZgrade.Location = New System.Drawing.Point(408, 131)
        Me.PictureBoxVrstaZgrade.Name = "PictureBoxVrstaZgrade"
        Me.PictureBoxVrstaZgrade.Size = New System.Drawing.Size(22, 23)
        Me.PictureBoxVrstaZgrade.TabIndex = 276
        Me.PictureBoxVrstaZgrade.TabStop = False
        '
        'PictureBoxNamenaZgrade
        '
        Me.PictureBoxNamenaZgrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxNamenaZgrade.Image = CType(resources.GetObject("PictureBoxNamenaZgrade.Image"), System.Drawing.Image)
        Me.PictureBoxNamenaZgrade.Location = New System.Drawing.Point(408, 83)
        Me.PictureBoxNamenaZgrade.Name = "PictureBoxNamenaZgrade"
        Me.PictureBoxNamenaZgrade.Size = New System.Drawing.Size(22, 23)
        Me.PictureBoxNamenaZgrade.TabIndex = 275
        Me.PictureBoxNamenaZgrade.TabStop = False
        '
        'PictureBoxTipZgrade
        '
        Me.PictureBoxTipZgrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTipZgrade.Image = CType(resources.GetObject("PictureBoxTipZgrade.Image"), System.Drawing.Image)
        Me.PictureBoxTipZgrade.Location = New System.Drawing.Point(408, 29)
        Me.PictureBoxTipZgrade.Name = "PictureBoxTipZgrade"
        Me.PictureBoxTipZgrade.Size = New System.Drawing.Size(22, 23)
        Me.PictureBoxTipZgrade.TabIndex = 274
        Me.PictureBoxTipZgrade.TabStop = False
        '
        'CheckBoxHladnjaca
        '
        Me.CheckBoxHladnjaca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxHladnjaca.AutoSize = True
        Me.CheckBoxHladnjaca.FlatAppearance.BorderSize = 2
        Me.CheckBoxHladnjaca.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.CheckBoxHladnjaca.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxHladnjaca.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxHladnjaca.Location = New System.Drawing.Point(331, 6)
        Me.CheckBoxHladnjaca.Name = "CheckBoxHladnjaca"
        Me.CheckBoxHladnjaca.Size = New System.Drawing.Size(71, 20)
        Me.CheckBoxHladnjaca.TabIndex = 197
        Me.CheckBoxHladnjaca.Text = "Hladnjača"
        Me.CheckBoxHladnjaca.UseVisualStyleBackColor = True
        Me.CheckBoxHladnjaca.Visible = False
        '
        'TabPageBuildingData
        '
        Me.TabPageBuildingData.Controls.Add(Me.PropertyGridBuildingData)
        Me.TabPageBuildingData.Location = New System.Drawing.Point(4, 25)
        Me.TabPageBuildingData.Name = "TabPageBuildingData"
        Me.TabPageBuildingData.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageBuildingData.Size = New System.Drawing.Size(436, 264)
        Me.TabPageBuildingData.TabIndex = 2
        Me.TabPageBuildingData.Text = "Building data"
        Me.TabPageBuildingData.UseVisualStyleBackColor = True
        '
        'TabPageSetup
        '
        Me.TabPageSetup.Controls.Add(Me.TextBoxFileName)
        Me.TabPageSetup.Controls.Add(Me.TextBoxPutanja)
        Me.TabPageSetup.Controls.Add(Me.LabelTi)
        Me.TabPageSetup.Controls.Add(Me.ButtonSituacija)
        Me.TabPageSetup.Controls.Add(Me.LabelNamenaZgrade)
        Me.TabPageSetup.Controls.Add(Me.LabelNamenaZgradeZaEnergetskiRazred)
        Me.TabPageSetup.Controls.Add(Me.ButtonBrowseSituacija)
        Me.TabPageSetup.Controls.Add(Me.CheckBoxUseFileFolder)
        Me.TabPageSetup.Controls.Add(Me.TextBoxSituacija)
        Me.TabPageSetup.Controls.Add(Me.CheckBoxUsePutanja)
        Me.TabPageSetup.Controls.Add(Me.TextBoxSlika1)
        Me.TabPageSetup.Controls.Add(Me.ButtonSlika1)
        Me.TabPageSetup.Controls.Add(Me.TextBoxSlika2)
        Me.TabPageSetup.Controls.Add(Me.ButtonBrowse2)
        Me.TabPageSetup.Controls.Add(Me.ButtonSlika2)
        Me.TabPageSetup.Controls.Add(Me.ButtonBrowse1)
        Me.TabPageSetup.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSetup.Name = "TabPageSetup"
        Me.TabPageSetup.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSetup.Size = New System.Drawing.Size(436, 264)
        Me.TabPageSetup.TabIndex = 1
        Me.TabPageSetup.Text = "Setup"
        Me.TabPageSetup.UseVisualStyleBackColor = True
        '
        'LabelNamenaZgrade
        '
        Me.LabelNamenaZgrade.AutoSize = True
        Me.LabelNamenaZgrade.BackColor = System.Drawing.Color.Transparent
        Me.LabelNamenaZgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNamenaZgrade.ForeColor = System.Drawing.Color.Black
        Me.LabelNamenaZgrade.Location = New System.Drawing.Point(35, 169)
        Me.LabelNamenaZgrade.Name = "LabelNamenaZgrade"
        Me.LabelNamenaZgrade.Size = New System.Drawing.Size(6, 7)
        Me.LabelNamenaZgrade.TabIndex = 189
        Me.LabelNamenaZgrade.Text = "-"
        '
        'LabelNamenaZgradeZaEnergetskiRazred
        '
        Me.LabelNamenaZgradeZaEnergetskiRazred.AutoSize = True
        Me.LabelNamenaZgradeZaEnergetskiRazred.BackColor = System.Drawing.Color.Transparent
        Me.LabelNamenaZgradeZaEnergetskiRazred.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNamenaZgradeZaEnergetskiRazred.ForeColor = System.Drawing.Color.Black
        Me.LabelNamenaZgradeZaEnergetskiRazred.Location = New System.Drawing.Point(53, 169)
        Me.LabelNamenaZgradeZaEnergetskiRazred.Name = "LabelNamenaZgradeZaEnergetskiRazred"
        Me.LabelNamenaZgradeZaEnergetskiRazred.Size = New System.Drawing.Size(6, 7)
        Me.LabelNamenaZgradeZaEnergetskiRazred.TabIndex = 196
        Me.LabelNamenaZgradeZaEnergetskiRazred.Text = "-"
        '
        'TabPageAdditionalBuildingData
        '
        Me.TabPageAdditionalBuildingData.Controls.Add(Me.ButtonOpstiPodaciCG)
        Me.TabPageAdditionalBuildingData.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAdditionalBuildingData.Name = "TabPageAdditionalBuildingData"
        Me.TabPageAdditionalBuildingData.Padding = New System.Windows.Forms.Padding(6)
        Me.TabPageAdditionalBuildingData.Size = New System.Drawing.Size(436, 264)
        Me.TabPageAdditionalBuildingData.TabIndex = 3
        Me.TabPageAdditionalBuildingData.Text = "Additional data"
        Me.TabPageAdditionalBuildingData.UseVisualStyleBackColor = True
        '
        'TabPageIzlozenostVetru
        '
        Me.TabPageIzlozenostVetru.AutoScroll = True
        Me.TabPageIzlozenostVetru.BackColor = System.Drawing.Color.White
        Me.TabPageIzlozenostVetru.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageIzlozenostVetru.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageIzlozenostVetru.Controls.Add(Me.LabelOdgovara)
        Me.TabPageIzlozenostVetru.Controls.Add(Me.LabIzlozenostVetru)
        Me.TabPageIzlozenostVetru.Controls.Add(Me.StatusStrip2)
        Me.TabPageIzlozenostVetru.Controls.Add(Me.ComboBoxTipZgradeVetar)
        Me.TabPageIzlozenostVetru.Controls.Add(Me.ComboBoxIzlozenostVetru)
        Me.TabPageIzlozenostVetru.Controls.Add(Me.LabelBrojFasadaIzlozenihVetru)
        Me.TabPageIzlozenostVetru.Controls.Add(Me.ComboBoxBrojFasadaIzlozenihVetru)
        Me.TabPageIzlozenostVetru.Location = New System.Drawing.Point(4, 34)
        Me.TabPageIzlozenostVetru.Name = "TabPageIzlozenostVetru"
        Me.TabPageIzlozenostVetru.Size = New System.Drawing.Size(456, 305)
        Me.TabPageIzlozenostVetru.TabIndex = 2
        Me.TabPageIzlozenostVetru.Text = "     Vetar     "
        Me.TabPageIzlozenostVetru.UseVisualStyleBackColor = True
        '
        'LabelOdgovara
        '
        Me.LabelOdgovara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOdgovara.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOdgovara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOdgovara.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOdgovara.Location = New System.Drawing.Point(19, 17)
        Me.LabelOdgovara.Name = "LabelOdgovara"
        Me.LabelOdgovara.Size = New System.Drawing.Size(425, 27)
        Me.LabelOdgovara.TabIndex = 213
        Me.LabelOdgovara.Text = "Odgovara:"
        '
        'LabIzlozenostVetru
        '
        Me.LabIzlozenostVetru.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabIzlozenostVetru.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabIzlozenostVetru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabIzlozenostVetru.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabIzlozenostVetru.Location = New System.Drawing.Point(19, 87)
        Me.LabIzlozenostVetru.Name = "LabIzlozenostVetru"
        Me.LabIzlozenostVetru.Size = New System.Drawing.Size(425, 27)
        Me.LabIzlozenostVetru.TabIndex = 212
        Me.LabIzlozenostVetru.Text = "Izloženost vetru"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusStrip2.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 580)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Padding = New System.Windows.Forms.Padding(1, 0, 13, 0)
        Me.StatusStrip2.Size = New System.Drawing.Size(477, 22)
        Me.StatusStrip2.TabIndex = 211
        Me.StatusStrip2.Text = "StatusStrip2"
        Me.StatusStrip2.Visible = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(264, 17)
        Me.ToolStripStatusLabel2.Text = "Na osnovu Tabele 3.4.2.1 i Tabele 3.4.2.2 Pravilnika za EEZ"
        '
        'LabelBrojFasadaIzlozenihVetru
        '
        Me.LabelBrojFasadaIzlozenihVetru.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelBrojFasadaIzlozenihVetru.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBrojFasadaIzlozenihVetru.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelBrojFasadaIzlozenihVetru.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrojFasadaIzlozenihVetru.Location = New System.Drawing.Point(19, 156)
        Me.LabelBrojFasadaIzlozenihVetru.Name = "LabelBrojFasadaIzlozenihVetru"
        Me.LabelBrojFasadaIzlozenihVetru.Size = New System.Drawing.Size(425, 27)
        Me.LabelBrojFasadaIzlozenihVetru.TabIndex = 184
        Me.LabelBrojFasadaIzlozenihVetru.Text = "broj fasada izloženih vetru"
        '
        'TabPageKonstrukcija
        '
        Me.TabPageKonstrukcija.AutoScroll = True
        Me.TabPageKonstrukcija.BackColor = System.Drawing.Color.White
        Me.TabPageKonstrukcija.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageKonstrukcija.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageKonstrukcija.Controls.Add(Me.TreeView1)
        Me.TabPageKonstrukcija.Controls.Add(Me.PanelKonstrukcijaControls)
        Me.TabPageKonstrukcija.Controls.Add(Me.PanelKonstrukcijaParametars)
        Me.TabPageKonstrukcija.Controls.Add(Me.StatusStrip1)
        Me.TabPageKonstrukcija.Controls.Add(Me.TreeView2)
        Me.TabPageKonstrukcija.Location = New System.Drawing.Point(4, 34)
        Me.TabPageKonstrukcija.Name = "TabPageKonstrukcija"
        Me.TabPageKonstrukcija.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPageKonstrukcija.Size = New System.Drawing.Size(456, 305)
        Me.TabPageKonstrukcija.TabIndex = 3
        Me.TabPageKonstrukcija.Text = " Konstrukcija "
        Me.TabPageKonstrukcija.UseVisualStyleBackColor = True
        '
        'PanelKonstrukcijaControls
        '
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelRmin)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelTipKonstrukcije)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelUmax)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelTipVentilisanosti)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelOrijentacija)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.ButtonColapse)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.ButtonExpand)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelTipZgrade)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelRsi)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.ButtonOK)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelRse)
        Me.PanelKonstrukcijaControls.Controls.Add(Me.LabelFx)
        Me.PanelKonstrukcijaControls.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelKonstrukcijaControls.Location = New System.Drawing.Point(364, 4)
        Me.PanelKonstrukcijaControls.Name = "PanelKonstrukcijaControls"
        Me.PanelKonstrukcijaControls.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelKonstrukcijaControls.Size = New System.Drawing.Size(84, 269)
        Me.PanelKonstrukcijaControls.TabIndex = 213
        '
        'LabelTipZgrade
        '
        Me.LabelTipZgrade.AutoSize = True
        Me.LabelTipZgrade.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipZgrade.Location = New System.Drawing.Point(6, 63)
        Me.LabelTipZgrade.Name = "LabelTipZgrade"
        Me.LabelTipZgrade.Size = New System.Drawing.Size(20, 13)
        Me.LabelTipZgrade.TabIndex = 15
        Me.LabelTipZgrade.Text = "num"
        Me.LabelTipZgrade.Visible = False
        '
        'PanelKonstrukcijaParametars
        '
        Me.PanelKonstrukcijaParametars.BackColor = System.Drawing.Color.White
        Me.PanelKonstrukcijaParametars.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelKonstrukcijaParametars.Controls.Add(Me.LabelSelectedKonstrukcija)
        Me.PanelKonstrukcijaParametars.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelKonstrukcijaParametars.Location = New System.Drawing.Point(4, 273)
        Me.PanelKonstrukcijaParametars.Name = "PanelKonstrukcijaParametars"
        Me.PanelKonstrukcijaParametars.Size = New System.Drawing.Size(444, 24)
        Me.PanelKonstrukcijaParametars.TabIndex = 212
        '
        'LabelSelectedKonstrukcija
        '
        Me.LabelSelectedKonstrukcija.AutoSize = True
        Me.LabelSelectedKonstrukcija.BackColor = System.Drawing.Color.White
        Me.LabelSelectedKonstrukcija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedKonstrukcija.ForeColor = System.Drawing.Color.Blue
        Me.LabelSelectedKonstrukcija.Location = New System.Drawing.Point(3, 3)
        Me.LabelSelectedKonstrukcija.Name = "LabelSelectedKonstrukcija"
        Me.LabelSelectedKonstrukcija.Size = New System.Drawing.Size(54, 16)
        Me.LabelSelectedKonstrukcija.TabIndex = 0
        Me.LabelSelectedKonstrukcija.Text = "Selected"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 582)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 13, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(473, 22)
        Me.StatusStrip1.TabIndex = 210
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(190, 17)
        Me.ToolStripStatusLabel1.Text = "Na osnovu tabele 3.4.1.1 Pravilnika za EEZ"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(252, 20)
        Me.ToolStripStatusLabel3.Text = "Na osnovu Tabele 3.3.4.1 i Tabele 6.3 Pravilnika za EEZ"
        '
        'TabPageGeometrija
        '
        Me.TabPageGeometrija.AutoScroll = True
        Me.TabPageGeometrija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageGeometrija.Location = New System.Drawing.Point(4, 34)
        Me.TabPageGeometrija.Name = "TabPageGeometrija"
        Me.TabPageGeometrija.Size = New System.Drawing.Size(456, 305)
        Me.TabPageGeometrija.TabIndex = 4
        Me.TabPageGeometrija.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageProjekat)
        Me.TabControl1.Controls.Add(Me.TabPageLokacijaTemperature)
        Me.TabControl1.Controls.Add(Me.TabPageIzlozenostVetru)
        Me.TabControl1.Controls.Add(Me.TabPageGeometrija)
        Me.TabControl1.Controls.Add(Me.TabPageKonstrukcija)
        Me.TabControl1.Controls.Add(Me.TabPageTehnickiOpis)
        Me.TabControl1.Controls.Add(Me.TabPagePrekidiGrejanja)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(58, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 20)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(4, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(464, 343)
        Me.TabControl1.TabIndex = 191
        '
        'TabPageTehnickiOpis
        '
        Me.TabPageTehnickiOpis.BackColor = System.Drawing.Color.White
        Me.TabPageTehnickiOpis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageTehnickiOpis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageTehnickiOpis.Controls.Add(Me.RichTextBoxTehnickiOpis)
        Me.TabPageTehnickiOpis.Controls.Add(Me.PanelTehnickiOpisCommand)
        Me.TabPageTehnickiOpis.Location = New System.Drawing.Point(4, 34)
        Me.TabPageTehnickiOpis.Name = "TabPageTehnickiOpis"
        Me.TabPageTehnickiOpis.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageTehnickiOpis.Size = New System.Drawing.Size(456, 305)
        Me.TabPageTehnickiOpis.TabIndex = 5
        Me.TabPageTehnickiOpis.Text = "  Tehn.opis  "
        Me.TabPageTehnickiOpis.UseVisualStyleBackColor = True
        '
        'PanelTehnickiOpisCommand
        '
        Me.PanelTehnickiOpisCommand.Controls.Add(Me.ButtonCut)
        Me.PanelTehnickiOpisCommand.Controls.Add(Me.ButtonUndo)
        Me.PanelTehnickiOpisCommand.Controls.Add(Me.ButtonCopy)
        Me.PanelTehnickiOpisCommand.Controls.Add(Me.ButtonPaste)
        Me.PanelTehnickiOpisCommand.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTehnickiOpisCommand.Location = New System.Drawing.Point(5, 5)
        Me.PanelTehnickiOpisCommand.Name = "PanelTehnickiOpisCommand"
        Me.PanelTehnickiOpisCommand.Size = New System.Drawing.Size(442, 35)
        Me.PanelTehnickiOpisCommand.TabIndex = 214
        '
        'ButtonCut
        '
        Me.ButtonCut.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCut.ForeColor = System.Drawing.Color.Black
        Me.ButtonCut.Location = New System.Drawing.Point(13, 3)
        Me.ButtonCut.Name = "ButtonCut"
        Me.ButtonCut.Size = New System.Drawing.Size(57, 25)
        Me.ButtonCut.TabIndex = 212
        Me.ButtonCut.Text = "Cut"
        Me.ButtonCut.UseVisualStyleBackColor = False
        '
        'ButtonUndo
        '
        Me.ButtonUndo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonUndo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonUndo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUndo.ForeColor = System.Drawing.Color.Black
        Me.ButtonUndo.Location = New System.Drawing.Point(202, 3)
        Me.ButtonUndo.Name = "ButtonUndo"
        Me.ButtonUndo.Size = New System.Drawing.Size(57, 25)
        Me.ButtonUndo.TabIndex = 213
        Me.ButtonUndo.Text = "Undo"
        Me.ButtonUndo.UseVisualStyleBackColor = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopy.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopy.Location = New System.Drawing.Point(76, 3)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(57, 25)
        Me.ButtonCopy.TabIndex = 211
        Me.ButtonCopy.Text = "Copy"
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'ButtonPaste
        '
        Me.ButtonPaste.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonPaste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPaste.ForeColor = System.Drawing.Color.Black
        Me.ButtonPaste.Location = New System.Drawing.Point(139, 3)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(57, 25)
        Me.ButtonPaste.TabIndex = 210
        Me.ButtonPaste.Text = "Paste"
        Me.ButtonPaste.UseVisualStyleBackColor = False
        '
        'TabPagePrekidiGrejanja
        '
        Me.TabPagePrekidiGrejanja.Controls.Add(Me.TabControlPrekidiGrejanja)
        Me.TabPagePrekidiGrejanja.Location = New System.Drawing.Point(4, 34)
        Me.TabPagePrekidiGrejanja.Name = "TabPagePrekidiGrejanja"
        Me.TabPagePrekidiGrejanja.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPagePrekidiGrejanja.Size = New System.Drawing.Size(456, 305)
        Me.TabPagePrekidiGrejanja.TabIndex = 6
        Me.TabPagePrekidiGrejanja.Text = "Prekidi grejanja"
        Me.TabPagePrekidiGrejanja.UseVisualStyleBackColor = True
        '
        'TabControlPrekidiGrejanja
        '
        Me.TabControlPrekidiGrejanja.Controls.Add(Me.TabPagePrekidiGrejanjaPodesavanja)
        Me.TabControlPrekidiGrejanja.Controls.Add(Me.TabPagePrekidiGrejanjaRacunica)
        Me.TabControlPrekidiGrejanja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPrekidiGrejanja.Location = New System.Drawing.Point(4, 4)
        Me.TabControlPrekidiGrejanja.Name = "TabControlPrekidiGrejanja"
        Me.TabControlPrekidiGrejanja.SelectedIndex = 0
        Me.TabControlPrekidiGrejanja.Size = New System.Drawing.Size(448, 297)
        Me.TabControlPrekidiGrejanja.TabIndex = 234
        '
        'TabPagePrekidiGrejanjaPodesavanja
        '
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.LabelTipGradnje)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.ComboBoxTipGradnje)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.ComboBoxBrojaDanaGrejanjaNedeljno)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.LabelQhIntermSpec)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.ComboBoxBrojSatiGrejanjaDnevno)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.LabelQhInterm)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.ComboBoxFormulaTauH0krozTau)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.LabelFormulaTau)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.LabelBrojDanaGrejanjaNedeljno)
        Me.TabPagePrekidiGrejanjaPodesavanja.Controls.Add(Me.LabelBrojSatiGrejanjaDnevno)
        Me.TabPagePrekidiGrejanjaPodesavanja.Location = New System.Drawing.Point(4, 25)
        Me.TabPagePrekidiGrejanjaPodesavanja.Name = "TabPagePrekidiGrejanjaPodesavanja"
        Me.TabPagePrekidiGrejanjaPodesavanja.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePrekidiGrejanjaPodesavanja.Size = New System.Drawing.Size(440, 268)
        Me.TabPagePrekidiGrejanjaPodesavanja.TabIndex = 0
        Me.TabPagePrekidiGrejanjaPodesavanja.Text = "Input"
        Me.TabPagePrekidiGrejanjaPodesavanja.UseVisualStyleBackColor = True
        '
        'LabelTipGradnje
        '
        Me.LabelTipGradnje.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTipGradnje.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelTipGradnje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipGradnje.Location = New System.Drawing.Point(29, 16)
        Me.LabelTipGradnje.Name = "LabelTipGradnje"
        Me.LabelTipGradnje.Size = New System.Drawing.Size(153, 24)
        Me.LabelTipGradnje.TabIndex = 217
        Me.LabelTipGradnje.Text = "Tip gradnje"
        '
        'LabelFormulaTau
        '
        Me.LabelFormulaTau.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFormulaTau.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelFormulaTau.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormulaTau.Location = New System.Drawing.Point(29, 104)
        Me.LabelFormulaTau.Name = "LabelFormulaTau"
        Me.LabelFormulaTau.Size = New System.Drawing.Size(153, 22)
        Me.LabelFormulaTau.TabIndex = 229
        Me.LabelFormulaTau.Text = "Formula za izracunavanje τ"
        '
        'LabelBrojDanaGrejanjaNedeljno
        '
        Me.LabelBrojDanaGrejanjaNedeljno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBrojDanaGrejanjaNedeljno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelBrojDanaGrejanjaNedeljno.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrojDanaGrejanjaNedeljno.Location = New System.Drawing.Point(29, 47)
        Me.LabelBrojDanaGrejanjaNedeljno.Name = "LabelBrojDanaGrejanjaNedeljno"
        Me.LabelBrojDanaGrejanjaNedeljno.Size = New System.Drawing.Size(153, 22)
        Me.LabelBrojDanaGrejanjaNedeljno.TabIndex = 227
        Me.LabelBrojDanaGrejanjaNedeljno.Text = "Broj dana grejanja nedeljno"
        '
        'LabelBrojSatiGrejanjaDnevno
        '
        Me.LabelBrojSatiGrejanjaDnevno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBrojSatiGrejanjaDnevno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelBrojSatiGrejanjaDnevno.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrojSatiGrejanjaDnevno.Location = New System.Drawing.Point(29, 76)
        Me.LabelBrojSatiGrejanjaDnevno.Name = "LabelBrojSatiGrejanjaDnevno"
        Me.LabelBrojSatiGrejanjaDnevno.Size = New System.Drawing.Size(153, 22)
        Me.LabelBrojSatiGrejanjaDnevno.TabIndex = 228
        Me.LabelBrojSatiGrejanjaDnevno.Text = "Broj sati grejanja dnevno"
        '
        'TabPagePrekidiGrejanjaRacunica
        '
        Me.TabPagePrekidiGrejanjaRacunica.Controls.Add(Me.RTBprekidGrejanja)
        Me.TabPagePrekidiGrejanjaRacunica.Controls.Add(Me.PanelPrekidiGrejanjaCalculation)
        Me.TabPagePrekidiGrejanjaRacunica.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePrekidiGrejanjaRacunica.Name = "TabPagePrekidiGrejanjaRacunica"
        Me.TabPagePrekidiGrejanjaRacunica.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePrekidiGrejanjaRacunica.Size = New System.Drawing.Size(440, 271)
        Me.TabPagePrekidiGrejanjaRacunica.TabIndex = 1
        Me.TabPagePrekidiGrejanjaRacunica.Text = "Calculation"
        Me.TabPagePrekidiGrejanjaRacunica.UseVisualStyleBackColor = True
        '
        'RTBprekidGrejanja
        '
        Me.RTBprekidGrejanja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTBprekidGrejanja.Location = New System.Drawing.Point(3, 35)
        Me.RTBprekidGrejanja.Name = "RTBprekidGrejanja"
        Me.RTBprekidGrejanja.ReadOnly = True
        Me.RTBprekidGrejanja.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBprekidGrejanja.Size = New System.Drawing.Size(434, 233)
        Me.RTBprekidGrejanja.TabIndex = 225
        Me.RTBprekidGrejanja.Text = ""
        Me.RTBprekidGrejanja.WordWrap = False
        '
        'PanelPrekidiGrejanjaCalculation
        '
        Me.PanelPrekidiGrejanjaCalculation.Controls.Add(Me.LabelFaktorIskoriscenjaDobitakaToplote)
        Me.PanelPrekidiGrejanjaCalculation.Controls.Add(Me.LabelOdnosBrojaSatiGrejanja)
        Me.PanelPrekidiGrejanjaCalculation.Controls.Add(Me.LabelVremenskaKonstanta)
        Me.PanelPrekidiGrejanjaCalculation.Controls.Add(Me.LabelRedukcioniFaktorGrejanja)
        Me.PanelPrekidiGrejanjaCalculation.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelPrekidiGrejanjaCalculation.Location = New System.Drawing.Point(3, 3)
        Me.PanelPrekidiGrejanjaCalculation.Name = "PanelPrekidiGrejanjaCalculation"
        Me.PanelPrekidiGrejanjaCalculation.Size = New System.Drawing.Size(434, 32)
        Me.PanelPrekidiGrejanjaCalculation.TabIndex = 226
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Stop.ICO")
        Me.ImageList2.Images.SetKeyName(1, "EvdaRen_logo2.ico")
        '
        'PanelControls
        '
        Me.PanelControls.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelControls.Controls.Add(Me.ButtonHelp)
        Me.PanelControls.Controls.Add(Me.ButtonNormalHeight)
        Me.PanelControls.Controls.Add(Me.ButtonMaxHeight)
        Me.PanelControls.Controls.Add(Me.ButtonNormal)
        Me.PanelControls.Controls.Add(Me.LabelHead)
        Me.PanelControls.Controls.Add(Me.ButtonMax)
        Me.PanelControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControls.Location = New System.Drawing.Point(0, 0)
        Me.PanelControls.Name = "PanelControls"
        Me.PanelControls.Size = New System.Drawing.Size(464, 20)
        Me.PanelControls.TabIndex = 192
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
        'ButtonGrid
        '
        Me.ButtonGrid.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonGrid.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonGrid.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonGrid.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGrid.ForeColor = System.Drawing.Color.White
        Me.ButtonGrid.Location = New System.Drawing.Point(5, 39)
        Me.ButtonGrid.Name = "ButtonGrid"
        Me.ButtonGrid.Size = New System.Drawing.Size(238, 32)
        Me.ButtonGrid.TabIndex = 214
        Me.ButtonGrid.Text = "Grid"
        Me.ToolTip1.SetToolTip(Me.ButtonGrid, "Data in Grid")
        Me.ButtonGrid.UseVisualStyleBackColor = False
        '
        'FormL1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(464, 363)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelControls)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormL1"
        Me.Text = "Parametri projekta"
        Me.TabPageLokacijaTemperature.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabPageProjekat.ResumeLayout(False)
        Me.TabControlProjekat.ResumeLayout(False)
        Me.TabPageBuildingType.ResumeLayout(False)
        Me.TabPageBuildingType.PerformLayout()
        CType(Me.PictureBoxVrstaZgrade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxNamenaZgrade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTipZgrade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBuildingData.ResumeLayout(False)
        Me.TabPageSetup.ResumeLayout(False)
        Me.TabPageSetup.PerformLayout()
        Me.TabPageAdditionalBuildingData.ResumeLayout(False)
        Me.TabPageIzlozenostVetru.ResumeLayout(False)
        Me.TabPageIzlozenostVetru.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.TabPageKonstrukcija.ResumeLayout(False)
        Me.TabPageKonstrukcija.PerformLayout()
        Me.PanelKonstrukcijaControls.ResumeLayout(False)
        Me.PanelKonstrukcijaControls.PerformLayout()
        Me.PanelKonstrukcijaParametars.ResumeLayout(False)
        Me.PanelKonstrukcijaParametars.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageTehnickiOpis.ResumeLayout(False)
        Me.PanelTehnickiOpisCommand.ResumeLayout(False)
        Me.TabPagePrekidiGrejanja.ResumeLayout(False)
        Me.TabControlPrekidiGrejanja.ResumeLayout(False)
        Me.TabPagePrekidiGrejanjaPodesavanja.ResumeLayout(False)
        Me.TabPagePrekidiGrejanjaPodesavanja.PerformLayout()
        Me.TabPagePrekidiGrejanjaRacunica.ResumeLayout(False)
        Me.PanelPrekidiGrejanjaCalculation.ResumeLayout(False)
        Me.PanelPrekidiGrejanjaCalculation.PerformLayout()
        Me.PanelControls.ResumeLayout(False)
        Me.PanelControls.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
