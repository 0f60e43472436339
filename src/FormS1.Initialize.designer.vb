Partial Class FormS1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonDuplicate = New System.Windows.Forms.Button()
        Me.LabelSelCol = New System.Windows.Forms.Label()
        Me.LabelSelRow = New System.Windows.Forms.Label()
        Me.LabelTipKonstrukcije = New System.Windows.Forms.Label()
        Me.CheckBoxAutoSlika = New System.Windows.Forms.CheckBox()
        Me.BNew = New System.Windows.Forms.Button()
        Me.ButtonDeleteSklop = New System.Windows.Forms.Button()
        Me.ButtonBiblioteka = New System.Windows.Forms.Button()
        Me.DataGridViewSklopovi = New System.Windows.Forms.DataGridView()
        Me.CheckBoxOpisSlojevi = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoCodeWrite = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBoxHighlightSelected = New System.Windows.Forms.CheckBox()
        Me.ComboBoxOrijentacija = New System.Windows.Forms.ComboBox()
        Me.ButtonMat2Opis = New System.Windows.Forms.Button()
        Me.ComboBoxDraw = New System.Windows.Forms.ComboBox()
        Me.ButtonMat1Opis = New System.Windows.Forms.Button()
        Me.TextBoxMat2Sir = New System.Windows.Forms.TextBox()
        Me.CheckBoxHet = New System.Windows.Forms.CheckBox()
        Me.TextBoxMat1Sir = New System.Windows.Forms.TextBox()
        Me.TextBoxMatDeb = New System.Windows.Forms.TextBox()
        Me.LabelU = New System.Windows.Forms.Label()
        Me.LabelRse = New System.Windows.Forms.Label()
        Me.LabelRsi = New System.Windows.Forms.Label()
        Me.ButtonCalc = New System.Windows.Forms.Button()
        Me.ButtonUp = New System.Windows.Forms.Button()
        Me.ButtonDown = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonSloj9 = New System.Windows.Forms.Button()
        Me.ButtonSloj8 = New System.Windows.Forms.Button()
        Me.ButtonSloj7 = New System.Windows.Forms.Button()
        Me.ButtonSloj6 = New System.Windows.Forms.Button()
        Me.ButtonSloj5 = New System.Windows.Forms.Button()
        Me.ButtonSloj4 = New System.Windows.Forms.Button()
        Me.ButtonSloj3 = New System.Windows.Forms.Button()
        Me.ButtonSloj2 = New System.Windows.Forms.Button()
        Me.ButtonSloj1 = New System.Windows.Forms.Button()
        Me.ButtonCopyCodeToClipboard = New System.Windows.Forms.Button()
        Me.ButtonPasteCodeFromClipboard = New System.Windows.Forms.Button()
        Me.TextBoxDraw = New System.Windows.Forms.TextBox()
        Me.CheckBoxAutoOK = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonCodeRead = New System.Windows.Forms.Button()
        Me.ButtonCodeWrite = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSifra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDraw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRbasic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKorekcija = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLaKor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRkor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBoxXendTemp = New System.Windows.Forms.ComboBox()
        Me.ComboBoxXstartTemp = New System.Windows.Forms.ComboBox()
        Me.ComboBoxScaleTemp = New System.Windows.Forms.ComboBox()
        Me.ComboBoxOrijentacijaTemp = New System.Windows.Forms.ComboBox()
        Me.CheckBoxOpis = New System.Windows.Forms.CheckBox()
        Me.CheckBoxColor = New System.Windows.Forms.CheckBox()
        Me.CheckBoxT = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDif = New System.Windows.Forms.CheckBox()
        Me.ComboBoxScaleDif = New System.Windows.Forms.ComboBox()
        Me.CheckBoxOpisDif = New System.Windows.Forms.CheckBox()
        Me.ComboBoxOrijentacijaDif = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAntene = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBoxKonstRazmera = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelKomentar = New System.Windows.Forms.Label()
        Me.ButtonDebljina = New System.Windows.Forms.Button()
        Me.ButtonSirinaMaterijalaA = New System.Windows.Forms.Button()
        Me.ButtonSirinaMaterijalaB = New System.Windows.Forms.Button()
        Me.LabelMatID = New System.Windows.Forms.Label()
        Me.LabelVazduhR = New System.Windows.Forms.Label()
        Me.CheckBoxPrikazDif = New System.Windows.Forms.CheckBox()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.ButtonPrevious = New System.Windows.Forms.Button()
        Me.ButtonMoveUp = New System.Windows.Forms.Button()
        Me.ButtonMoveDown = New System.Windows.Forms.Button()
        Me.CheckBoxDataVisible = New System.Windows.Forms.CheckBox()
        Me.TrackBarDifScale = New System.Windows.Forms.TrackBar()
        Me.TrackBarTempScale = New System.Windows.Forms.TrackBar()
        Me.TrackBarTempXstart = New System.Windows.Forms.TrackBar()
        Me.TrackBarTempXend = New System.Windows.Forms.TrackBar()
        Me.TrackBarDifXstart = New System.Windows.Forms.TrackBar()
        Me.TrackBarDifXend = New System.Windows.Forms.TrackBar()
        Me.TrackBarDeb = New System.Windows.Forms.TrackBar()
        Me.ButtonDecimalaMinus = New System.Windows.Forms.Button()
        Me.ButtonDecimalaPlus = New System.Windows.Forms.Button()
        Me.PictureBoxSlika_N = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSlika_W = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSlika_S = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSlika_E = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSlika = New System.Windows.Forms.PictureBox()
        Me.PictureBoxTipK = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonCopyToClipboard1 = New System.Windows.Forms.Button()
        Me.ComboBoxNulaSezdeset = New System.Windows.Forms.ComboBox()
        Me.LabelKorekcijaAirGap = New System.Windows.Forms.Label()
        Me.ComboBoxKorekcijaAirGap = New System.Windows.Forms.ComboBox()
        Me.LabelAirGapDescription = New System.Windows.Forms.Label()
        Me.ComboBoxAirGapLevel0Images = New System.Windows.Forms.ComboBox()
        Me.PictureBoxAirGapImage = New System.Windows.Forms.PictureBox()
        Me.ComboBoxAirGapLevel1Images = New System.Windows.Forms.ComboBox()
        Me.ComboBoxAirGapLevel2Images = New System.Windows.Forms.ComboBox()
        Me.TextBoxSponeA = New System.Windows.Forms.TextBox()
        Me.ComboBoxSponeD = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSponeN = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSponeLa = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSponeAlfa = New System.Windows.Forms.ComboBox()
        Me.LabelSponeOpis2 = New System.Windows.Forms.Label()
        Me.LabelDeltaUg = New System.Windows.Forms.Label()
        Me.LabelDeltaUf = New System.Windows.Forms.Label()
        Me.LabelUc = New System.Windows.Forms.Label()
        Me.TabPageKorekcije = New System.Windows.Forms.TabPage()
        Me.RtbAirGap = New System.Windows.Forms.RichTextBox()
        Me.TabPageKorekcijeSpone = New System.Windows.Forms.TabPage()
        Me.LabSponeAlfa = New System.Windows.Forms.Label()
        Me.LabSponeLa = New System.Windows.Forms.Label()
        Me.LabSponeN = New System.Windows.Forms.Label()
        Me.LabSponeA = New System.Windows.Forms.Label()
        Me.RtbSpone = New System.Windows.Forms.RichTextBox()
        Me.TextBoxSponeN = New System.Windows.Forms.TextBox()
        Me.TextBoxSponeLambda = New System.Windows.Forms.TextBox()
        Me.TextBoxSponeAlfa = New System.Windows.Forms.TextBox()
        Me.LabelDeltaU = New System.Windows.Forms.Label()
        Me.ButtonCopyToClipborad2 = New System.Windows.Forms.Button()
        Me.ButtonCopyToClipborad3 = New System.Windows.Forms.Button()
        Me.LabelSelectedSklopID = New System.Windows.Forms.Label()
        Me.ButtonMaxHeight = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonNormalHeight = New System.Windows.Forms.Button()
        Me.ButtonNormal = New System.Windows.Forms.Button()
        Me.ButtonMax = New System.Windows.Forms.Button()
        Me.RTBdif = New System.Windows.Forms.RichTextBox()
        Me.CheckBoxColorDif = New System.Windows.Forms.CheckBox()
        Me.LabelKomentarUc = New System.Windows.Forms.Label()
        Me.ButtonText = New System.Windows.Forms.Button()
        Me.ButtonTextLeto = New System.Windows.Forms.Button()
        Me.ButtonWriteCode4 = New System.Windows.Forms.Button()
        Me.ButtonReadCode4 = New System.Windows.Forms.Button()
        Me.LabelRm = New System.Windows.Forms.Label()
        Me.LabelRprimM = New System.Windows.Forms.Label()
        Me.LabelSumaR = New System.Windows.Forms.Label()
        Me.LabelMatSumaR = New System.Windows.Forms.Label()
        Me.ButtonRomaniaCalc = New System.Windows.Forms.Button()
        Me.ButtonProp = New System.Windows.Forms.Button()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPageSklopovi = New System.Windows.Forms.TabPage()
        Me.TabPageSlojevi = New System.Windows.Forms.TabPage()
        Me.PanelSlojevi = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageSkicaSklopa = New System.Windows.Forms.TabPage()
        Me.PictureBoxSklop = New System.Windows.Forms.PictureBox()
        Me.TabPageData = New System.Windows.Forms.TabPage()
        Me.GroupBoxData = New System.Windows.Forms.GroupBox()
        Me.TextBoxCode4 = New System.Windows.Forms.TextBox()
        Me.RtbKorekcijeCode = New System.Windows.Forms.RichTextBox()
        Me.TextBoxMat = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1Col1 = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1Xm = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1Xr = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1Mi = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1La = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1Ce = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1Ro = New System.Windows.Forms.TextBox()
        Me.TextBoxMat1ID = New System.Windows.Forms.TextBox()
        Me.LabelSlojSelected = New System.Windows.Forms.Label()
        Me.TextBoxMat2ID = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2Ro = New System.Windows.Forms.TextBox()
        Me.TextBoxCode = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2Ce = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2La = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2Mi = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2Col1 = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2Xr = New System.Windows.Forms.TextBox()
        Me.TextBoxMat2Xm = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxOsobineSloja = New System.Windows.Forms.GroupBox()
        Me.LabelMaterB = New System.Windows.Forms.Label()
        Me.LabelMaterA = New System.Windows.Forms.Label()
        Me.GroupBoxKoeficijenatProlazaToplote = New System.Windows.Forms.GroupBox()
        Me.GroupBoxUc = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBoxOperacijeSaSlojevima = New System.Windows.Forms.GroupBox()
        Me.TabPageTabela = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabelaColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumndT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumndTdif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTdif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumndPprim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPprim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDifR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKoefS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKoefD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKoefU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageTemperature = New System.Windows.Forms.TabPage()
        Me.PanelTemperature = New System.Windows.Forms.Panel()
        Me.PictureBoxTemp = New System.Windows.Forms.PictureBox()
        Me.GroupBoxTemp = New System.Windows.Forms.GroupBox()
        Me.LabelTempScale = New System.Windows.Forms.Label()
        Me.TabPageDifuzija = New System.Windows.Forms.TabPage()
        Me.PanelDifuzija = New System.Windows.Forms.Panel()
        Me.PictureBoxDif = New System.Windows.Forms.PictureBox()
        Me.GroupBoxDif = New System.Windows.Forms.GroupBox()
        Me.LabelDifScale = New System.Windows.Forms.Label()
        Me.TabPageLetnjiRezim = New System.Windows.Forms.TabPage()
        Me.PanelLetnjiRezim = New System.Windows.Forms.Panel()
        Me.RTBleto = New System.Windows.Forms.RichTextBox()
        Me.GroupBoxLeto = New System.Windows.Forms.GroupBox()
        Me.LabelATAN = New System.Windows.Forms.Label()
        Me.TextBoxATANinput = New System.Windows.Forms.TextBox()
        Me.GroupBoxLetoZakljucak = New System.Windows.Forms.GroupBox()
        Me.LabelNi = New System.Windows.Forms.Label()
        Me.LabelEta = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripStatusLabelSklopovi = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelDif = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelDirektiva = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStripStatusLabelTransmisioni = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelControls = New System.Windows.Forms.Panel()
        Me.LabelHead = New System.Windows.Forms.Label()
        Me.PanelSpone = New System.Windows.Forms.Panel()
        Me.PanelProcepi = New System.Windows.Forms.Panel()
        Me.PanelCommands = New System.Windows.Forms.Panel()
        Me.PanelImages = New System.Windows.Forms.Panel()
        Me.ColNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridViewSklopovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBarDifScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarTempScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarTempXstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarTempXend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarDifXstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarDifXend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarDeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlika_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlika_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlika_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlika_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTipK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAirGapImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageKorekcije.SuspendLayout()
        Me.TabPageKorekcijeSpone.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPageSklopovi.SuspendLayout()
        Me.TabPageSlojevi.SuspendLayout()
        Me.PanelSlojevi.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageSkicaSklopa.SuspendLayout()
        CType(Me.PictureBoxSklop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageData.SuspendLayout()
        Me.GroupBoxData.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxOsobineSloja.SuspendLayout()
        Me.GroupBoxKoeficijenatProlazaToplote.SuspendLayout()
        Me.GroupBoxUc.SuspendLayout()
        Me.GroupBoxOperacijeSaSlojevima.SuspendLayout()
        Me.TabPageTabela.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTemperature.SuspendLayout()
        Me.PanelTemperature.SuspendLayout()
        CType(Me.PictureBoxTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTemp.SuspendLayout()
        Me.TabPageDifuzija.SuspendLayout()
        Me.PanelDifuzija.SuspendLayout()
        CType(Me.PictureBoxDif, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDif.SuspendLayout()
        Me.TabPageLetnjiRezim.SuspendLayout()
        Me.PanelLetnjiRezim.SuspendLayout()
        Me.GroupBoxLeto.SuspendLayout()
        Me.GroupBoxLetoZakljucak.SuspendLayout()
        Me.PanelControls.SuspendLayout()
        Me.PanelSpone.SuspendLayout()
        Me.PanelProcepi.SuspendLayout()
        Me.PanelCommands.SuspendLayout()
        Me.PanelImages.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonDuplicate
        '
        Me.ButtonDuplicate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDuplicate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDuplicate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDuplicate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDuplicate.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDuplicate.ForeColor = System.Drawing.Color.Black
        Me.ButtonDuplicate.Location = New System.Drawing.Point(8, 204)
        Me.ButtonDuplicate.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonDuplicate.Name = "ButtonDuplicate"
        Me.ButtonDuplicate.Size = New System.Drawing.Size(49, 25)
        Me.ButtonDuplicate.TabIndex = 265
        Me.ButtonDuplicate.Text = "Copy"
        Me.ToolTip1.SetToolTip(Me.ButtonDuplicate, "Duplicate (Copy)")
        Me.ButtonDuplicate.UseVisualStyleBackColor = False
        Me.ButtonDuplicate.Visible = False
        '
        'LabelSelCol
        '
        Me.LabelSelCol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSelCol.AutoSize = True
        Me.LabelSelCol.BackColor = System.Drawing.Color.Transparent
        Me.LabelSelCol.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelCol.ForeColor = System.Drawing.Color.Blue
        Me.LabelSelCol.Location = New System.Drawing.Point(21, 507)
        Me.LabelSelCol.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSelCol.Name = "LabelSelCol"
        Me.LabelSelCol.Size = New System.Drawing.Size(5, 6)
        Me.LabelSelCol.TabIndex = 244
        Me.LabelSelCol.Text = "-"
        Me.ToolTip1.SetToolTip(Me.LabelSelCol, "Selected column")
        '
        'LabelSelRow
        '
        Me.LabelSelRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSelRow.AutoSize = True
        Me.LabelSelRow.BackColor = System.Drawing.Color.Transparent
        Me.LabelSelRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelRow.ForeColor = System.Drawing.Color.Blue
        Me.LabelSelRow.Location = New System.Drawing.Point(6, 507)
        Me.LabelSelRow.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSelRow.Name = "LabelSelRow"
        Me.LabelSelRow.Size = New System.Drawing.Size(5, 6)
        Me.LabelSelRow.TabIndex = 242
        Me.LabelSelRow.Text = "-"
        Me.ToolTip1.SetToolTip(Me.LabelSelRow, "Selected row")
        '
        'LabelTipKonstrukcije
        '
        Me.LabelTipKonstrukcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTipKonstrukcije.AutoSize = True
        Me.LabelTipKonstrukcije.BackColor = System.Drawing.Color.Transparent
        Me.LabelTipKonstrukcije.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTipKonstrukcije.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTipKonstrukcije.Location = New System.Drawing.Point(39, 507)
        Me.LabelTipKonstrukcije.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTipKonstrukcije.Name = "LabelTipKonstrukcije"
        Me.LabelTipKonstrukcije.Size = New System.Drawing.Size(5, 6)
        Me.LabelTipKonstrukcije.TabIndex = 243
        Me.LabelTipKonstrukcije.Text = "-"
        Me.ToolTip1.SetToolTip(Me.LabelTipKonstrukcije, "Construction type")
        '
        'CheckBoxAutoSlika
        '
        Me.CheckBoxAutoSlika.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAutoSlika.AutoSize = True
        Me.CheckBoxAutoSlika.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxAutoSlika.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.CheckBoxAutoSlika.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxAutoSlika.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoSlika.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxAutoSlika.Location = New System.Drawing.Point(5, 485)
        Me.CheckBoxAutoSlika.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxAutoSlika.Name = "CheckBoxAutoSlika"
        Me.CheckBoxAutoSlika.Size = New System.Drawing.Size(48, 19)
        Me.CheckBoxAutoSlika.TabIndex = 253
        Me.CheckBoxAutoSlika.Text = "Image"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoSlika, "Auto view of Global ilustration")
        Me.CheckBoxAutoSlika.UseVisualStyleBackColor = False
        Me.CheckBoxAutoSlika.Visible = False
        '
        'BNew
        '
        Me.BNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.BNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BNew.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Location = New System.Drawing.Point(8, 114)
        Me.BNew.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BNew.Name = "BNew"
        Me.BNew.Size = New System.Drawing.Size(49, 25)
        Me.BNew.TabIndex = 245
        Me.BNew.Text = "New"
        Me.ToolTip1.SetToolTip(Me.BNew, "Add New")
        Me.BNew.UseVisualStyleBackColor = False
        Me.BNew.Visible = False
        '
        'ButtonDeleteSklop
        '
        Me.ButtonDeleteSklop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeleteSklop.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDeleteSklop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeleteSklop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteSklop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteSklop.ForeColor = System.Drawing.Color.Red
        Me.ButtonDeleteSklop.Location = New System.Drawing.Point(8, 232)
        Me.ButtonDeleteSklop.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDeleteSklop.Name = "ButtonDeleteSklop"
        Me.ButtonDeleteSklop.Size = New System.Drawing.Size(49, 25)
        Me.ButtonDeleteSklop.TabIndex = 238
        Me.ButtonDeleteSklop.Text = "X"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteSklop, "Delete")
        Me.ButtonDeleteSklop.UseVisualStyleBackColor = False
        Me.ButtonDeleteSklop.Visible = False
        '
        'ButtonBiblioteka
        '
        Me.ButtonBiblioteka.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonBiblioteka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBiblioteka.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonBiblioteka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBiblioteka.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBiblioteka.ForeColor = System.Drawing.Color.Black
        Me.ButtonBiblioteka.Location = New System.Drawing.Point(8, 176)
        Me.ButtonBiblioteka.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonBiblioteka.Name = "ButtonBiblioteka"
        Me.ButtonBiblioteka.Size = New System.Drawing.Size(49, 25)
        Me.ButtonBiblioteka.TabIndex = 240
        Me.ButtonBiblioteka.Text = "Bibl."
        Me.ToolTip1.SetToolTip(Me.ButtonBiblioteka, "Import from the Library")
        Me.ButtonBiblioteka.UseVisualStyleBackColor = False
        Me.ButtonBiblioteka.Visible = False
        '
        'DataGridViewSklopovi
        '
        Me.DataGridViewSklopovi.AllowUserToAddRows = False
        Me.DataGridViewSklopovi.AllowUserToDeleteRows = False
        Me.DataGridViewSklopovi.AllowUserToResizeColumns = False
        Me.DataGridViewSklopovi.AllowUserToResizeRows = False
        Me.DataGridViewSklopovi.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSklopovi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridViewSklopovi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSklopovi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNum, Me.ColID})
        Me.DataGridViewSklopovi.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridViewSklopovi.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataGridViewSklopovi.EnableHeadersVisualStyles = False
        Me.DataGridViewSklopovi.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridViewSklopovi.Location = New System.Drawing.Point(84, 3)
        Me.DataGridViewSklopovi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridViewSklopovi.MultiSelect = False
        Me.DataGridViewSklopovi.Name = "DataGridViewSklopovi"
        Me.DataGridViewSklopovi.ReadOnly = True
        Me.DataGridViewSklopovi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridViewSklopovi.RowHeadersWidth = 10
        Me.DataGridViewSklopovi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewSklopovi.Size = New System.Drawing.Size(156, 528)
        Me.DataGridViewSklopovi.TabIndex = 224
        Me.ToolTip1.SetToolTip(Me.DataGridViewSklopovi, "Select...")
        Me.DataGridViewSklopovi.Visible = False
        '
        'CheckBoxOpisSlojevi
        '
        Me.CheckBoxOpisSlojevi.AutoSize = True
        Me.CheckBoxOpisSlojevi.Checked = True
        Me.CheckBoxOpisSlojevi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOpisSlojevi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxOpisSlojevi.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxOpisSlojevi.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxOpisSlojevi.Location = New System.Drawing.Point(252, 46)
        Me.CheckBoxOpisSlojevi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxOpisSlojevi.Name = "CheckBoxOpisSlojevi"
        Me.CheckBoxOpisSlojevi.Size = New System.Drawing.Size(44, 20)
        Me.CheckBoxOpisSlojevi.TabIndex = 143
        Me.CheckBoxOpisSlojevi.Text = "Opis"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOpisSlojevi, "Layers description")
        Me.CheckBoxOpisSlojevi.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoCodeWrite
        '
        Me.CheckBoxAutoCodeWrite.AutoSize = True
        Me.CheckBoxAutoCodeWrite.Checked = True
        Me.CheckBoxAutoCodeWrite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAutoCodeWrite.Enabled = False
        Me.CheckBoxAutoCodeWrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxAutoCodeWrite.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoCodeWrite.Location = New System.Drawing.Point(252, 81)
        Me.CheckBoxAutoCodeWrite.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxAutoCodeWrite.Name = "CheckBoxAutoCodeWrite"
        Me.CheckBoxAutoCodeWrite.Size = New System.Drawing.Size(47, 20)
        Me.CheckBoxAutoCodeWrite.TabIndex = 134
        Me.CheckBoxAutoCodeWrite.Text = "Code"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoCodeWrite, "Auto Code Write")
        Me.CheckBoxAutoCodeWrite.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(137, 37)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(44, 21)
        Me.ComboBox1.TabIndex = 129
        Me.ComboBox1.Text = "3"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Scale")
        '
        'CheckBoxHighlightSelected
        '
        Me.CheckBoxHighlightSelected.AutoSize = True
        Me.CheckBoxHighlightSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxHighlightSelected.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHighlightSelected.Location = New System.Drawing.Point(252, 28)
        Me.CheckBoxHighlightSelected.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxHighlightSelected.Name = "CheckBoxHighlightSelected"
        Me.CheckBoxHighlightSelected.Size = New System.Drawing.Size(55, 20)
        Me.CheckBoxHighlightSelected.TabIndex = 132
        Me.CheckBoxHighlightSelected.Text = "Higlight"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHighlightSelected, "Higlight Selected")
        Me.CheckBoxHighlightSelected.UseVisualStyleBackColor = True
        '
        'ComboBoxOrijentacija
        '
        Me.ComboBoxOrijentacija.Enabled = False
        Me.ComboBoxOrijentacija.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxOrijentacija.FormattingEnabled = True
        Me.ComboBoxOrijentacija.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBoxOrijentacija.Location = New System.Drawing.Point(185, 37)
        Me.ComboBoxOrijentacija.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxOrijentacija.Name = "ComboBoxOrijentacija"
        Me.ComboBoxOrijentacija.Size = New System.Drawing.Size(44, 21)
        Me.ComboBoxOrijentacija.TabIndex = 133
        Me.ComboBoxOrijentacija.Text = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBoxOrijentacija, "Orientation")
        '
        'ButtonMat2Opis
        '
        Me.ButtonMat2Opis.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMat2Opis.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonMat2Opis.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMat2Opis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMat2Opis.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMat2Opis.ForeColor = System.Drawing.Color.Black
        Me.ButtonMat2Opis.Location = New System.Drawing.Point(61, 128)
        Me.ButtonMat2Opis.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMat2Opis.Name = "ButtonMat2Opis"
        Me.ButtonMat2Opis.Size = New System.Drawing.Size(111, 25)
        Me.ButtonMat2Opis.TabIndex = 155
        Me.ButtonMat2Opis.Text = "Opis B"
        Me.ToolTip1.SetToolTip(Me.ButtonMat2Opis, "Nadji ovaj materijal...")
        Me.ButtonMat2Opis.UseVisualStyleBackColor = False
        Me.ButtonMat2Opis.Visible = False
        '
        'ComboBoxDraw
        '
        Me.ComboBoxDraw.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDraw.FormattingEnabled = True
        Me.ComboBoxDraw.Items.AddRange(New Object() {"materijal A", "materijal B", "materijali A i B"})
        Me.ComboBoxDraw.Location = New System.Drawing.Point(61, 156)
        Me.ComboBoxDraw.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxDraw.Name = "ComboBoxDraw"
        Me.ComboBoxDraw.Size = New System.Drawing.Size(179, 24)
        Me.ComboBoxDraw.TabIndex = 150
        Me.ToolTip1.SetToolTip(Me.ComboBoxDraw, "Select for draw...")
        Me.ComboBoxDraw.Visible = False
        '
        'ButtonMat1Opis
        '
        Me.ButtonMat1Opis.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMat1Opis.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonMat1Opis.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMat1Opis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMat1Opis.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMat1Opis.ForeColor = System.Drawing.Color.Black
        Me.ButtonMat1Opis.Location = New System.Drawing.Point(61, 99)
        Me.ButtonMat1Opis.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMat1Opis.Name = "ButtonMat1Opis"
        Me.ButtonMat1Opis.Size = New System.Drawing.Size(111, 25)
        Me.ButtonMat1Opis.TabIndex = 135
        Me.ButtonMat1Opis.Text = "Opis A"
        Me.ToolTip1.SetToolTip(Me.ButtonMat1Opis, "Nadji ovaj materijal...")
        Me.ButtonMat1Opis.UseVisualStyleBackColor = False
        '
        'TextBoxMat2Sir
        '
        Me.TextBoxMat2Sir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMat2Sir.Enabled = False
        Me.TextBoxMat2Sir.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMat2Sir.Location = New System.Drawing.Point(176, 128)
        Me.TextBoxMat2Sir.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Sir.Name = "TextBoxMat2Sir"
        Me.TextBoxMat2Sir.Size = New System.Drawing.Size(53, 22)
        Me.TextBoxMat2Sir.TabIndex = 134
        Me.ToolTip1.SetToolTip(Me.TextBoxMat2Sir, "Širina materijala B u heterogenom sloju [cm]")
        Me.TextBoxMat2Sir.Visible = False
        '
        'CheckBoxHet
        '
        Me.CheckBoxHet.AutoSize = True
        Me.CheckBoxHet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxHet.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHet.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxHet.Location = New System.Drawing.Point(166, 0)
        Me.CheckBoxHet.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxHet.Name = "CheckBoxHet"
        Me.CheckBoxHet.Size = New System.Drawing.Size(74, 20)
        Me.CheckBoxHet.TabIndex = 131
        Me.CheckBoxHet.Text = "Heterogen"
        Me.ToolTip1.SetToolTip(Me.CheckBoxHet, "Marker za heterogenost sloja (sloj sastavljen od dva materijala)")
        Me.CheckBoxHet.UseVisualStyleBackColor = True
        '
        'TextBoxMat1Sir
        '
        Me.TextBoxMat1Sir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMat1Sir.Enabled = False
        Me.TextBoxMat1Sir.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMat1Sir.Location = New System.Drawing.Point(176, 99)
        Me.TextBoxMat1Sir.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Sir.Name = "TextBoxMat1Sir"
        Me.TextBoxMat1Sir.Size = New System.Drawing.Size(53, 22)
        Me.TextBoxMat1Sir.TabIndex = 130
        Me.ToolTip1.SetToolTip(Me.TextBoxMat1Sir, "Širina materijala A u heterogenom sloju [cm]")
        Me.TextBoxMat1Sir.Visible = False
        '
        'TextBoxMatDeb
        '
        Me.TextBoxMatDeb.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMatDeb.Location = New System.Drawing.Point(176, 59)
        Me.TextBoxMatDeb.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMatDeb.Name = "TextBoxMatDeb"
        Me.TextBoxMatDeb.Size = New System.Drawing.Size(50, 22)
        Me.TextBoxMatDeb.TabIndex = 123
        Me.ToolTip1.SetToolTip(Me.TextBoxMatDeb, "Debljina sloja [cm]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mozete uneti debljinu")
        '
        'LabelU
        '
        Me.LabelU.AutoSize = True
        Me.LabelU.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelU.ForeColor = System.Drawing.Color.Black
        Me.LabelU.Location = New System.Drawing.Point(92, 18)
        Me.LabelU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelU.Name = "LabelU"
        Me.LabelU.Size = New System.Drawing.Size(21, 23)
        Me.LabelU.TabIndex = 155
        Me.LabelU.Text = "U"
        Me.ToolTip1.SetToolTip(Me.LabelU, "Calculated (basic) heat transfer coefficient U[W/m²K]")
        '
        'LabelRse
        '
        Me.LabelRse.AutoSize = True
        Me.LabelRse.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRse.ForeColor = System.Drawing.Color.Black
        Me.LabelRse.Location = New System.Drawing.Point(6, 32)
        Me.LabelRse.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRse.Name = "LabelRse"
        Me.LabelRse.Size = New System.Drawing.Size(24, 15)
        Me.LabelRse.TabIndex = 152
        Me.LabelRse.Text = "Rse"
        Me.ToolTip1.SetToolTip(Me.LabelRse, "Resistance Surface External")
        '
        'LabelRsi
        '
        Me.LabelRsi.AutoSize = True
        Me.LabelRsi.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRsi.ForeColor = System.Drawing.Color.Black
        Me.LabelRsi.Location = New System.Drawing.Point(6, 17)
        Me.LabelRsi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRsi.Name = "LabelRsi"
        Me.LabelRsi.Size = New System.Drawing.Size(21, 15)
        Me.LabelRsi.TabIndex = 151
        Me.LabelRsi.Text = "Rsi"
        Me.ToolTip1.SetToolTip(Me.LabelRsi, "Resistance Surface Internal")
        '
        'ButtonCalc
        '
        Me.ButtonCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalc.Location = New System.Drawing.Point(154, 9)
        Me.ButtonCalc.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCalc.Name = "ButtonCalc"
        Me.ButtonCalc.Size = New System.Drawing.Size(50, 23)
        Me.ButtonCalc.TabIndex = 150
        Me.ButtonCalc.Text = "Calc"
        Me.ToolTip1.SetToolTip(Me.ButtonCalc, "Calc")
        Me.ButtonCalc.UseVisualStyleBackColor = True
        Me.ButtonCalc.Visible = False
        '
        'ButtonUp
        '
        Me.ButtonUp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUp.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUp.ForeColor = System.Drawing.Color.Black
        Me.ButtonUp.Location = New System.Drawing.Point(6, 22)
        Me.ButtonUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.Size = New System.Drawing.Size(30, 30)
        Me.ButtonUp.TabIndex = 118
        Me.ButtonUp.Text = "↑"
        Me.ToolTip1.SetToolTip(Me.ButtonUp, "Pomeri sloj na gore")
        Me.ButtonUp.UseVisualStyleBackColor = False
        '
        'ButtonDown
        '
        Me.ButtonDown.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDown.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonDown.ForeColor = System.Drawing.Color.Black
        Me.ButtonDown.Location = New System.Drawing.Point(42, 22)
        Me.ButtonDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.Size = New System.Drawing.Size(30, 30)
        Me.ButtonDown.TabIndex = 119
        Me.ButtonDown.Text = "↓"
        Me.ToolTip1.SetToolTip(Me.ButtonDown, "Pomeri sloj na dole")
        Me.ButtonDown.UseVisualStyleBackColor = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopy.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopy.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopy.Location = New System.Drawing.Point(78, 21)
        Me.ButtonCopy.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(60, 30)
        Me.ButtonCopy.TabIndex = 121
        Me.ButtonCopy.Text = "Copy"
        Me.ToolTip1.SetToolTip(Me.ButtonCopy, "Kopiraj sloj")
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'ButtonPaste
        '
        Me.ButtonPaste.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonPaste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPaste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPaste.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPaste.ForeColor = System.Drawing.Color.Black
        Me.ButtonPaste.Location = New System.Drawing.Point(144, 21)
        Me.ButtonPaste.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(60, 30)
        Me.ButtonPaste.TabIndex = 122
        Me.ButtonPaste.Text = "Paste"
        Me.ToolTip1.SetToolTip(Me.ButtonPaste, "Stavi kopirani sloj")
        Me.ButtonPaste.UseVisualStyleBackColor = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDelete.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelete.ForeColor = System.Drawing.Color.Red
        Me.ButtonDelete.Location = New System.Drawing.Point(210, 21)
        Me.ButtonDelete.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(30, 30)
        Me.ButtonDelete.TabIndex = 120
        Me.ButtonDelete.Text = "X"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete, "Obriši sloj")
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonSloj9
        '
        Me.ButtonSloj9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj9.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj9.Location = New System.Drawing.Point(200, 92)
        Me.ButtonSloj9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj9.Name = "ButtonSloj9"
        Me.ButtonSloj9.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj9.TabIndex = 269
        Me.ButtonSloj9.Text = "9"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj9, "Layer 19- click for selection")
        Me.ButtonSloj9.UseVisualStyleBackColor = True
        '
        'ButtonSloj8
        '
        Me.ButtonSloj8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj8.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj8.Location = New System.Drawing.Point(200, 66)
        Me.ButtonSloj8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj8.Name = "ButtonSloj8"
        Me.ButtonSloj8.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj8.TabIndex = 268
        Me.ButtonSloj8.Text = "8"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj8, "Layer 8 - click for selection")
        Me.ButtonSloj8.UseVisualStyleBackColor = True
        '
        'ButtonSloj7
        '
        Me.ButtonSloj7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj7.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj7.Location = New System.Drawing.Point(200, 40)
        Me.ButtonSloj7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj7.Name = "ButtonSloj7"
        Me.ButtonSloj7.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj7.TabIndex = 267
        Me.ButtonSloj7.Text = "7"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj7, "Layer 7 - click for selection")
        Me.ButtonSloj7.UseVisualStyleBackColor = True
        '
        'ButtonSloj6
        '
        Me.ButtonSloj6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSloj6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSloj6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonSloj6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSloj6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSloj6.ForeColor = System.Drawing.Color.Black
        Me.ButtonSloj6.Location = New System.Drawing.Point(160, 91)
        Me.ButtonSloj6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonSloj6.Name = "ButtonSloj6"
        Me.ButtonSloj6.Size = New System.Drawing.Size(22, 22)
        Me.ButtonSloj6.TabIndex = 266
        Me.ButtonSloj6.Text = "6"
        Me.ToolTip1.SetToolTip(Me.ButtonSloj6, "Layer 6 - click for selection")
        Me.ButtonSloj6.UseVisualStyleBackColor = True
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
    End Sub


End Class
