<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the controls the form's code declares and uses, in a plain layout: the list of
    ''' sunspaces (DataGridView1) with its buttons at the top; below it, on the left, the input tabs
    ''' (property grid and pictures, the monthly solar data for the heating period and the year, the
    ''' detailed inputs and results) and, on the right, the gains tabs (chart, monthly gains,
    ''' gains of all sunspaces).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelCommand = New System.Windows.Forms.Panel()
        Me.TabControlDobici = New System.Windows.Forms.TabControl()
        Me.TabPageDobiciZaSelektovaniStaklenik = New System.Windows.Forms.TabPage()
        Me.PictureBoxGrafDobiciZaSelektovaniStaklenik = New System.Windows.Forms.PictureBox()
        Me.TrackBarScale = New System.Windows.Forms.TrackBar()
        Me.RTBstaklenik = New System.Windows.Forms.RichTextBox()
        Me.TabPageSelektovaniStaklenikPoMesecima = New System.Windows.Forms.TabPage()
        Me.GroupBoxFi = New System.Windows.Forms.GroupBox()
        Me.DataGridViewFi = New System.Windows.Forms.DataGridView()
        Me.TabPageUkupniSolarniDobici = New System.Windows.Forms.TabPage()
        Me.DataGridViewSolarniDobiciNew = New System.Windows.Forms.DataGridView()
        Me.TabControlStaklenikInput = New System.Windows.Forms.TabControl()
        Me.TabPageSelektovaniStaklenikInput = New System.Windows.Forms.TabPage()
        Me.PropertyGridStaklenik1 = New System.Windows.Forms.PropertyGrid()
        Me.PanelImages = New System.Windows.Forms.Panel()
        Me.PictureBoxStaklenik = New System.Windows.Forms.PictureBox()
        Me.PictureBoxKompas = New System.Windows.Forms.PictureBox()
        Me.PictureBoxSlika = New System.Windows.Forms.PictureBox()
        Me.PanelButtons = New System.Windows.Forms.Panel()
        Me.ButtonAlfaSi = New System.Windows.Forms.Button()
        Me.ButtonAlfaSp = New System.Windows.Forms.Button()
        Me.ButtonFu = New System.Windows.Forms.Button()
        Me.ButtonFs = New System.Windows.Forms.Button()
        Me.TabPageSolarDataGrejniPeriod = New System.Windows.Forms.TabPage()
        Me.TabControlSolarData = New System.Windows.Forms.TabControl()
        Me.TabPageGrejniPeriod = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TabPageCelaGodina = New System.Windows.Forms.TabPage()
        Me.DataGridViewSolarDataForYear = New System.Windows.Forms.DataGridView()
        Me.TabPageOld = New System.Windows.Forms.TabPage()
        Me.GroupBoxOutput = New System.Windows.Forms.GroupBox()
        Me.ComboBoxMesec = New System.Windows.Forms.ComboBox()
        Me.TextBoxOrientation = New System.Windows.Forms.TextBox()
        Me.LabelIpm = New System.Windows.Forms.Label()
        Me.TextBoxIpm = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxIpmYear = New System.Windows.Forms.TextBox()
        Me.LabelIm_H = New System.Windows.Forms.Label()
        Me.LabelImYear_H = New System.Windows.Forms.Label()
        Me.LabelIm_E = New System.Windows.Forms.Label()
        Me.LabelImYear_E = New System.Windows.Forms.Label()
        Me.LabelIm_S = New System.Windows.Forms.Label()
        Me.LabelImYear_S = New System.Windows.Forms.Label()
        Me.LabelIm_W = New System.Windows.Forms.Label()
        Me.LabelImYear_W = New System.Windows.Forms.Label()
        Me.LabelIm_N = New System.Windows.Forms.Label()
        Me.LabelImYear_N = New System.Windows.Forms.Label()
        Me.LabelFiSd = New System.Windows.Forms.Label()
        Me.TextBoxFiSd = New System.Windows.Forms.TextBox()
        Me.LabelFiSi = New System.Windows.Forms.Label()
        Me.TextBoxFiSi = New System.Windows.Forms.TextBox()
        Me.LabelFiS = New System.Windows.Forms.Label()
        Me.TextBoxFiS = New System.Windows.Forms.TextBox()
        Me.GroupBoxInput = New System.Windows.Forms.GroupBox()
        Me.GroupBoxStaklenik = New System.Windows.Forms.GroupBox()
        Me.LabelParcijalnePovrsineStaklenika = New System.Windows.Forms.Label()
        Me.LabelGe = New System.Windows.Forms.Label()
        Me.TextBoxGe = New System.Windows.Forms.TextBox()
        Me.LabelAi_H = New System.Windows.Forms.Label()
        Me.TextBoxAi_H = New System.Windows.Forms.TextBox()
        Me.LabelAi_E = New System.Windows.Forms.Label()
        Me.TextBoxAi_E = New System.Windows.Forms.TextBox()
        Me.LabelAi_S = New System.Windows.Forms.Label()
        Me.TextBoxAi_S = New System.Windows.Forms.TextBox()
        Me.LabelAi_W = New System.Windows.Forms.Label()
        Me.TextBoxAi_W = New System.Windows.Forms.TextBox()
        Me.LabelAi_N = New System.Windows.Forms.Label()
        Me.TextBoxAi_N = New System.Windows.Forms.TextBox()
        Me.GroupBoxPregrada = New System.Windows.Forms.GroupBox()
        Me.LabelGw = New System.Windows.Forms.Label()
        Me.TextBoxGw = New System.Windows.Forms.TextBox()
        Me.LabelAw = New System.Windows.Forms.Label()
        Me.TextBoxAw = New System.Windows.Forms.TextBox()
        Me.LabelAp = New System.Windows.Forms.Label()
        Me.TextBoxAp = New System.Windows.Forms.TextBox()
        Me.LabelUp = New System.Windows.Forms.Label()
        Me.TextBoxUp = New System.Windows.Forms.TextBox()
        Me.LabelRse = New System.Windows.Forms.Label()
        Me.TextBoxRse = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxAlfaSp = New System.Windows.Forms.TextBox()
        Me.GroupBoxDataljno = New System.Windows.Forms.GroupBox()
        Me.LabelFu = New System.Windows.Forms.Label()
        Me.TextBoxFu = New System.Windows.Forms.TextBox()
        Me.LabelFs = New System.Windows.Forms.Label()
        Me.TextBoxFs = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxAlfaSi = New System.Windows.Forms.TextBox()
        Me.LabelFaktor1 = New System.Windows.Forms.Label()
        Me.TextBoxF1 = New System.Windows.Forms.TextBox()
        Me.LabelF2 = New System.Windows.Forms.Label()
        Me.TextBoxF2 = New System.Windows.Forms.TextBox()
        Me.GroupBoxFs = New System.Windows.Forms.GroupBox()
        Me.LabelFcs = New System.Windows.Forms.Label()
        Me.TextBoxFce = New System.Windows.Forms.TextBox()
        Me.LabelFfe = New System.Windows.Forms.Label()
        Me.TextBoxFfe = New System.Windows.Forms.TextBox()
        Me.LabelFcw = New System.Windows.Forms.Label()
        Me.TextBoxFcw = New System.Windows.Forms.TextBox()
        Me.LabelFfw = New System.Windows.Forms.Label()
        Me.TextBoxFfw = New System.Windows.Forms.TextBox()
        Me.LabelUgaoFo = New System.Windows.Forms.Label()
        Me.TextBoxUgaoFo = New System.Windows.Forms.TextBox()
        Me.LabelFo = New System.Windows.Forms.Label()
        Me.TextBoxFo = New System.Windows.Forms.TextBox()
        Me.LabelUgaoFf = New System.Windows.Forms.Label()
        Me.TextBoxUgaoFf = New System.Windows.Forms.TextBox()
        Me.LabelFf = New System.Windows.Forms.Label()
        Me.TextBoxFf = New System.Windows.Forms.TextBox()
        Me.LabelUgaoFfR = New System.Windows.Forms.Label()
        Me.TextBoxUgaoFfR = New System.Windows.Forms.TextBox()
        Me.LabelFfR = New System.Windows.Forms.Label()
        Me.TextBoxFfR = New System.Windows.Forms.TextBox()
        Me.LabelUgaoFh = New System.Windows.Forms.Label()
        Me.TextBoxUgaoFh = New System.Windows.Forms.TextBox()
        Me.LabelFh = New System.Windows.Forms.Label()
        Me.TextBoxFh = New System.Windows.Forms.TextBox()
        Me.GroupBoxSelect = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBoxButtons = New System.Windows.Forms.GroupBox()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonSiri = New System.Windows.Forms.Button()
        Me.ButtonSkupi = New System.Windows.Forms.Button()
        Me.LabelNum = New System.Windows.Forms.Label()
        Me.ComboBoxNum = New System.Windows.Forms.ComboBox()
        Me.ButtonCopyOnClipboard = New System.Windows.Forms.Button()
        Me.ButtonCopyOnClipboardRTF = New System.Windows.Forms.Button()
        Me.LabelInstrukcija = New System.Windows.Forms.Label()
        Me.TextBoxStaklenik1Code = New System.Windows.Forms.TextBox()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBrojKomada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNacinProracuna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSlika = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAi_H = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAi_E = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAi_S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAi_W = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAi_N = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnGe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAlfaSi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnGw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAlfaSp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUgaoFo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUgaoFf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUgaoFfR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUgaoFh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFfR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFce = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFfe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFcw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFfw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobici12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDobiciSuma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColMesec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDanaGrejanja = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTeHDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColHDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSolHhdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSolEhdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSolShdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSolWhdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSolNhdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolarDataForYearMesec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolarDataForYearSolH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolarDataForYearSolE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolarDataForYearSolS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolarDataForYearSolW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolarDataForYearSolN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewFiMesec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewFiDobici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewFiDobiciForYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBoxGrafDobiciZaSelektovaniStaklenik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolarniDobiciNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxStaklenik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxKompas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSlika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolarDataForYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.PanelCommand.SuspendLayout()
        Me.TabControlDobici.SuspendLayout()
        Me.TabPageDobiciZaSelektovaniStaklenik.SuspendLayout()
        Me.TabPageSelektovaniStaklenikPoMesecima.SuspendLayout()
        Me.GroupBoxFi.SuspendLayout()
        Me.TabPageUkupniSolarniDobici.SuspendLayout()
        Me.TabControlStaklenikInput.SuspendLayout()
        Me.TabPageSelektovaniStaklenikInput.SuspendLayout()
        Me.PanelImages.SuspendLayout()
        Me.PanelButtons.SuspendLayout()
        Me.TabPageSolarDataGrejniPeriod.SuspendLayout()
        Me.TabControlSolarData.SuspendLayout()
        Me.TabPageGrejniPeriod.SuspendLayout()
        Me.TabPageCelaGodina.SuspendLayout()
        Me.TabPageOld.SuspendLayout()
        Me.GroupBoxOutput.SuspendLayout()
        Me.GroupBoxInput.SuspendLayout()
        Me.GroupBoxStaklenik.SuspendLayout()
        Me.GroupBoxPregrada.SuspendLayout()
        Me.GroupBoxDataljno.SuspendLayout()
        Me.GroupBoxFs.SuspendLayout()
        Me.GroupBoxSelect.SuspendLayout()
        Me.GroupBoxButtons.SuspendLayout()
        '
        'PanelCommand
        '
        Me.PanelCommand.Controls.Add(Me.TabControlDobici)
        Me.PanelCommand.Controls.Add(Me.TabControlStaklenikInput)
        Me.PanelCommand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCommand.Name = "PanelCommand"
        '
        'TabControlDobici
        '
        Me.TabControlDobici.Controls.Add(Me.TabPageDobiciZaSelektovaniStaklenik)
        Me.TabControlDobici.Controls.Add(Me.TabPageSelektovaniStaklenikPoMesecima)
        Me.TabControlDobici.Controls.Add(Me.TabPageUkupniSolarniDobici)
        Me.TabControlDobici.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlDobici.Name = "TabControlDobici"
        '
        'TabPageDobiciZaSelektovaniStaklenik
        '
        Me.TabPageDobiciZaSelektovaniStaklenik.Controls.Add(Me.PictureBoxGrafDobiciZaSelektovaniStaklenik)
        Me.TabPageDobiciZaSelektovaniStaklenik.Controls.Add(Me.TrackBarScale)
        Me.TabPageDobiciZaSelektovaniStaklenik.Controls.Add(Me.RTBstaklenik)
        Me.TabPageDobiciZaSelektovaniStaklenik.Name = "TabPageDobiciZaSelektovaniStaklenik"
        Me.TabPageDobiciZaSelektovaniStaklenik.Text = "Dobici"
        Me.TabPageDobiciZaSelektovaniStaklenik.UseVisualStyleBackColor = True
        '
        'PictureBoxGrafDobiciZaSelektovaniStaklenik
        '
        Me.PictureBoxGrafDobiciZaSelektovaniStaklenik.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxGrafDobiciZaSelektovaniStaklenik.Name = "PictureBoxGrafDobiciZaSelektovaniStaklenik"
        Me.PictureBoxGrafDobiciZaSelektovaniStaklenik.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'TrackBarScale
        '
        Me.TrackBarScale.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TrackBarScale.Minimum = 1
        Me.TrackBarScale.Maximum = 200
        Me.TrackBarScale.TickFrequency = 10
        Me.TrackBarScale.Value = 40
        Me.TrackBarScale.Name = "TrackBarScale"
        '
        'RTBstaklenik
        '
        Me.RTBstaklenik.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RTBstaklenik.Size = New System.Drawing.Size(400, 90)
        Me.RTBstaklenik.Name = "RTBstaklenik"
        '
        'TabPageSelektovaniStaklenikPoMesecima
        '
        Me.TabPageSelektovaniStaklenikPoMesecima.Controls.Add(Me.GroupBoxFi)
        Me.TabPageSelektovaniStaklenikPoMesecima.Name = "TabPageSelektovaniStaklenikPoMesecima"
        Me.TabPageSelektovaniStaklenikPoMesecima.Text = "Po mesecima"
        Me.TabPageSelektovaniStaklenikPoMesecima.UseVisualStyleBackColor = True
        '
        'GroupBoxFi
        '
        Me.GroupBoxFi.Controls.Add(Me.DataGridViewFi)
        Me.GroupBoxFi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxFi.Name = "GroupBoxFi"
        Me.GroupBoxFi.Text = "Φ"
        '
        'DataGridViewFi
        '
        Me.DataGridViewFi.AllowUserToAddRows = False
        Me.DataGridViewFi.AllowUserToDeleteRows = False
        Me.DataGridViewFi.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewFi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewFiMesec, Me.DataGridViewFiDobici, Me.DataGridViewFiDobiciForYear})
        Me.DataGridViewFi.RowHeadersWidth = 10
        Me.DataGridViewFi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewFi.Name = "DataGridViewFi"
        '
        'TabPageUkupniSolarniDobici
        '
        Me.TabPageUkupniSolarniDobici.Controls.Add(Me.DataGridViewSolarniDobiciNew)
        Me.TabPageUkupniSolarniDobici.Name = "TabPageUkupniSolarniDobici"
        Me.TabPageUkupniSolarniDobici.Text = "Ukupno"
        Me.TabPageUkupniSolarniDobici.UseVisualStyleBackColor = True
        '
        'DataGridViewSolarniDobiciNew
        '
        Me.DataGridViewSolarniDobiciNew.AllowUserToAddRows = False
        Me.DataGridViewSolarniDobiciNew.AllowUserToDeleteRows = False
        Me.DataGridViewSolarniDobiciNew.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSolarniDobiciNew.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolarniDobiciNew.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOpis, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridViewSolarniDobiciNew.RowHeadersWidth = 10
        Me.DataGridViewSolarniDobiciNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSolarniDobiciNew.Name = "DataGridViewSolarniDobiciNew"
        '
        'TabControlStaklenikInput
        '
        Me.TabControlStaklenikInput.Controls.Add(Me.TabPageSelektovaniStaklenikInput)
        Me.TabControlStaklenikInput.Controls.Add(Me.TabPageSolarDataGrejniPeriod)
        Me.TabControlStaklenikInput.Controls.Add(Me.TabPageOld)
        Me.TabControlStaklenikInput.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabControlStaklenikInput.Size = New System.Drawing.Size(540, 480)
        Me.TabControlStaklenikInput.Name = "TabControlStaklenikInput"
        '
        'TabPageSelektovaniStaklenikInput
        '
        Me.TabPageSelektovaniStaklenikInput.Controls.Add(Me.PropertyGridStaklenik1)
        Me.TabPageSelektovaniStaklenikInput.Controls.Add(Me.PanelImages)
        Me.TabPageSelektovaniStaklenikInput.Name = "TabPageSelektovaniStaklenikInput"
        Me.TabPageSelektovaniStaklenikInput.Text = "Input"
        Me.TabPageSelektovaniStaklenikInput.UseVisualStyleBackColor = True
        '
        'PropertyGridStaklenik1
        '
        Me.PropertyGridStaklenik1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridStaklenik1.Name = "PropertyGridStaklenik1"
        '
        'PanelImages
        '
        Me.PanelImages.Controls.Add(Me.PictureBoxStaklenik)
        Me.PanelImages.Controls.Add(Me.PictureBoxKompas)
        Me.PanelImages.Controls.Add(Me.PictureBoxSlika)
        Me.PanelImages.Controls.Add(Me.PanelButtons)
        Me.PanelImages.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelImages.Size = New System.Drawing.Size(220, 440)
        Me.PanelImages.Name = "PanelImages"
        '
        'PictureBoxStaklenik
        '
        Me.PictureBoxStaklenik.Location = New System.Drawing.Point(6, 6)
        Me.PictureBoxStaklenik.Size = New System.Drawing.Size(200, 150)
        Me.PictureBoxStaklenik.Name = "PictureBoxStaklenik"
        Me.PictureBoxStaklenik.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBoxKompas
        '
        Me.PictureBoxKompas.Location = New System.Drawing.Point(6, 162)
        Me.PictureBoxKompas.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxKompas.Name = "PictureBoxKompas"
        Me.PictureBoxKompas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBoxSlika
        '
        Me.PictureBoxSlika.Location = New System.Drawing.Point(112, 162)
        Me.PictureBoxSlika.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxSlika.Name = "PictureBoxSlika"
        Me.PictureBoxSlika.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PanelButtons
        '
        Me.PanelButtons.Controls.Add(Me.ButtonAlfaSi)
        Me.PanelButtons.Controls.Add(Me.ButtonAlfaSp)
        Me.PanelButtons.Controls.Add(Me.ButtonFu)
        Me.PanelButtons.Controls.Add(Me.ButtonFs)
        Me.PanelButtons.Location = New System.Drawing.Point(6, 270)
        Me.PanelButtons.Size = New System.Drawing.Size(206, 64)
        Me.PanelButtons.Name = "PanelButtons"
        '
        'ButtonAlfaSi
        '
        Me.ButtonAlfaSi.Location = New System.Drawing.Point(4, 4)
        Me.ButtonAlfaSi.Size = New System.Drawing.Size(96, 24)
        Me.ButtonAlfaSi.Name = "ButtonAlfaSi"
        Me.ButtonAlfaSi.Text = "αsi"
        '
        'ButtonAlfaSp
        '
        Me.ButtonAlfaSp.Location = New System.Drawing.Point(104, 4)
        Me.ButtonAlfaSp.Size = New System.Drawing.Size(96, 24)
        Me.ButtonAlfaSp.Name = "ButtonAlfaSp"
        Me.ButtonAlfaSp.Text = "αsp"
        '
        'ButtonFu
        '
        Me.ButtonFu.Location = New System.Drawing.Point(4, 32)
        Me.ButtonFu.Size = New System.Drawing.Size(96, 24)
        Me.ButtonFu.Name = "ButtonFu"
        Me.ButtonFu.Text = "Fu"
        '
        'ButtonFs
        '
        Me.ButtonFs.Location = New System.Drawing.Point(104, 32)
        Me.ButtonFs.Size = New System.Drawing.Size(96, 24)
        Me.ButtonFs.Name = "ButtonFs"
        Me.ButtonFs.Text = "Fs"
        '
        'TabPageSolarDataGrejniPeriod
        '
        Me.TabPageSolarDataGrejniPeriod.Controls.Add(Me.TabControlSolarData)
        Me.TabPageSolarDataGrejniPeriod.Name = "TabPageSolarDataGrejniPeriod"
        Me.TabPageSolarDataGrejniPeriod.Text = "Solar data"
        Me.TabPageSolarDataGrejniPeriod.UseVisualStyleBackColor = True
        '
        'TabControlSolarData
        '
        Me.TabControlSolarData.Controls.Add(Me.TabPageGrejniPeriod)
        Me.TabControlSolarData.Controls.Add(Me.TabPageCelaGodina)
        Me.TabControlSolarData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlSolarData.Name = "TabControlSolarData"
        '
        'TabPageGrejniPeriod
        '
        Me.TabPageGrejniPeriod.Controls.Add(Me.DataGridView2)
        Me.TabPageGrejniPeriod.Name = "TabPageGrejniPeriod"
        Me.TabPageGrejniPeriod.Text = "Grejni period"
        Me.TabPageGrejniPeriod.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColMesec, Me.ColDanaGrejanja, Me.ColTe, Me.ColTeHDD, Me.ColHDD, Me.ColSolHhdd, Me.ColSolEhdd, Me.ColSolShdd, Me.ColSolWhdd, Me.ColSolNhdd})
        Me.DataGridView2.RowHeadersWidth = 10
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Name = "DataGridView2"
        '
        'TabPageCelaGodina
        '
        Me.TabPageCelaGodina.Controls.Add(Me.DataGridViewSolarDataForYear)
        Me.TabPageCelaGodina.Name = "TabPageCelaGodina"
        Me.TabPageCelaGodina.Text = "Cela godina"
        Me.TabPageCelaGodina.UseVisualStyleBackColor = True
        '
        'DataGridViewSolarDataForYear
        '
        Me.DataGridViewSolarDataForYear.AllowUserToAddRows = False
        Me.DataGridViewSolarDataForYear.AllowUserToDeleteRows = False
        Me.DataGridViewSolarDataForYear.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSolarDataForYear.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolarDataForYear.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSolarDataForYearMesec, Me.ColumnSolarDataForYearSolH, Me.ColumnSolarDataForYearSolE, Me.ColumnSolarDataForYearSolS, Me.ColumnSolarDataForYearSolW, Me.ColumnSolarDataForYearSolN})
        Me.DataGridViewSolarDataForYear.RowHeadersWidth = 10
        Me.DataGridViewSolarDataForYear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSolarDataForYear.Name = "DataGridViewSolarDataForYear"
        '
        'TabPageOld
        '
        Me.TabPageOld.Controls.Add(Me.GroupBoxOutput)
        Me.TabPageOld.Controls.Add(Me.GroupBoxInput)
        Me.TabPageOld.AutoScroll = True
        Me.TabPageOld.Name = "TabPageOld"
        Me.TabPageOld.Text = "Detalji"
        Me.TabPageOld.UseVisualStyleBackColor = True
        '
        'GroupBoxOutput
        '
        Me.GroupBoxOutput.Controls.Add(Me.ComboBoxMesec)
        Me.GroupBoxOutput.Controls.Add(Me.TextBoxOrientation)
        Me.GroupBoxOutput.Controls.Add(Me.LabelIpm)
        Me.GroupBoxOutput.Controls.Add(Me.TextBoxIpm)
        Me.GroupBoxOutput.Controls.Add(Me.Label4)
        Me.GroupBoxOutput.Controls.Add(Me.TextBoxIpmYear)
        Me.GroupBoxOutput.Controls.Add(Me.LabelIm_H)
        Me.GroupBoxOutput.Controls.Add(Me.LabelImYear_H)
        Me.GroupBoxOutput.Controls.Add(Me.LabelIm_E)
        Me.GroupBoxOutput.Controls.Add(Me.LabelImYear_E)
        Me.GroupBoxOutput.Controls.Add(Me.LabelIm_S)
        Me.GroupBoxOutput.Controls.Add(Me.LabelImYear_S)
        Me.GroupBoxOutput.Controls.Add(Me.LabelIm_W)
        Me.GroupBoxOutput.Controls.Add(Me.LabelImYear_W)
        Me.GroupBoxOutput.Controls.Add(Me.LabelIm_N)
        Me.GroupBoxOutput.Controls.Add(Me.LabelImYear_N)
        Me.GroupBoxOutput.Controls.Add(Me.LabelFiSd)
        Me.GroupBoxOutput.Controls.Add(Me.TextBoxFiSd)
        Me.GroupBoxOutput.Controls.Add(Me.LabelFiSi)
        Me.GroupBoxOutput.Controls.Add(Me.TextBoxFiSi)
        Me.GroupBoxOutput.Controls.Add(Me.LabelFiS)
        Me.GroupBoxOutput.Controls.Add(Me.TextBoxFiS)
        Me.GroupBoxOutput.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxOutput.Size = New System.Drawing.Size(520, 246)
        Me.GroupBoxOutput.Name = "GroupBoxOutput"
        Me.GroupBoxOutput.Text = "Output"
        '
        'ComboBoxMesec
        '
        Me.ComboBoxMesec.Location = New System.Drawing.Point(6, 18)
        Me.ComboBoxMesec.Size = New System.Drawing.Size(160, 20)
        Me.ComboBoxMesec.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBoxMesec.Name = "ComboBoxMesec"
        '
        'TextBoxOrientation
        '
        Me.TextBoxOrientation.Location = New System.Drawing.Point(6, 42)
        Me.TextBoxOrientation.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxOrientation.Name = "TextBoxOrientation"
        '
        'LabelIpm
        '
        Me.LabelIpm.Location = New System.Drawing.Point(6, 69)
        Me.LabelIpm.Size = New System.Drawing.Size(90, 18)
        Me.LabelIpm.Name = "LabelIpm"
        Me.LabelIpm.Text = "Ipm"
        Me.LabelIpm.AutoSize = False
        '
        'TextBoxIpm
        '
        Me.TextBoxIpm.Location = New System.Drawing.Point(96, 66)
        Me.TextBoxIpm.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxIpm.Name = "TextBoxIpm"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 93)
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "I.pm"
        Me.Label4.AutoSize = False
        '
        'TextBoxIpmYear
        '
        Me.TextBoxIpmYear.Location = New System.Drawing.Point(96, 90)
        Me.TextBoxIpmYear.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxIpmYear.Name = "TextBoxIpmYear"
        '
        'LabelIm_H
        '
        Me.LabelIm_H.Location = New System.Drawing.Point(6, 114)
        Me.LabelIm_H.Size = New System.Drawing.Size(160, 20)
        Me.LabelIm_H.Name = "LabelIm_H"
        Me.LabelIm_H.Text = "Im H"
        Me.LabelIm_H.AutoSize = False
        '
        'LabelImYear_H
        '
        Me.LabelImYear_H.Location = New System.Drawing.Point(6, 138)
        Me.LabelImYear_H.Size = New System.Drawing.Size(160, 20)
        Me.LabelImYear_H.Name = "LabelImYear_H"
        Me.LabelImYear_H.Text = "ImYear H"
        Me.LabelImYear_H.AutoSize = False
        '
        'LabelIm_E
        '
        Me.LabelIm_E.Location = New System.Drawing.Point(6, 162)
        Me.LabelIm_E.Size = New System.Drawing.Size(160, 20)
        Me.LabelIm_E.Name = "LabelIm_E"
        Me.LabelIm_E.Text = "Im E"
        Me.LabelIm_E.AutoSize = False
        '
        'LabelImYear_E
        '
        Me.LabelImYear_E.Location = New System.Drawing.Point(6, 186)
        Me.LabelImYear_E.Size = New System.Drawing.Size(160, 20)
        Me.LabelImYear_E.Name = "LabelImYear_E"
        Me.LabelImYear_E.Text = "ImYear E"
        Me.LabelImYear_E.AutoSize = False
        '
        'LabelIm_S
        '
        Me.LabelIm_S.Location = New System.Drawing.Point(6, 210)
        Me.LabelIm_S.Size = New System.Drawing.Size(160, 20)
        Me.LabelIm_S.Name = "LabelIm_S"
        Me.LabelIm_S.Text = "Im S"
        Me.LabelIm_S.AutoSize = False
        '
        'LabelImYear_S
        '
        Me.LabelImYear_S.Location = New System.Drawing.Point(178, 18)
        Me.LabelImYear_S.Size = New System.Drawing.Size(160, 20)
        Me.LabelImYear_S.Name = "LabelImYear_S"
        Me.LabelImYear_S.Text = "ImYear S"
        Me.LabelImYear_S.AutoSize = False
        '
        'LabelIm_W
        '
        Me.LabelIm_W.Location = New System.Drawing.Point(178, 42)
        Me.LabelIm_W.Size = New System.Drawing.Size(160, 20)
        Me.LabelIm_W.Name = "LabelIm_W"
        Me.LabelIm_W.Text = "Im W"
        Me.LabelIm_W.AutoSize = False
        '
        'LabelImYear_W
        '
        Me.LabelImYear_W.Location = New System.Drawing.Point(178, 66)
        Me.LabelImYear_W.Size = New System.Drawing.Size(160, 20)
        Me.LabelImYear_W.Name = "LabelImYear_W"
        Me.LabelImYear_W.Text = "ImYear W"
        Me.LabelImYear_W.AutoSize = False
        '
        'LabelIm_N
        '
        Me.LabelIm_N.Location = New System.Drawing.Point(178, 90)
        Me.LabelIm_N.Size = New System.Drawing.Size(160, 20)
        Me.LabelIm_N.Name = "LabelIm_N"
        Me.LabelIm_N.Text = "Im N"
        Me.LabelIm_N.AutoSize = False
        '
        'LabelImYear_N
        '
        Me.LabelImYear_N.Location = New System.Drawing.Point(178, 114)
        Me.LabelImYear_N.Size = New System.Drawing.Size(160, 20)
        Me.LabelImYear_N.Name = "LabelImYear_N"
        Me.LabelImYear_N.Text = "ImYear N"
        Me.LabelImYear_N.AutoSize = False
        '
        'LabelFiSd
        '
        Me.LabelFiSd.Location = New System.Drawing.Point(178, 141)
        Me.LabelFiSd.Size = New System.Drawing.Size(90, 18)
        Me.LabelFiSd.Name = "LabelFiSd"
        Me.LabelFiSd.Text = "FiSd"
        Me.LabelFiSd.AutoSize = False
        '
        'TextBoxFiSd
        '
        Me.TextBoxFiSd.Location = New System.Drawing.Point(268, 138)
        Me.TextBoxFiSd.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFiSd.Name = "TextBoxFiSd"
        '
        'LabelFiSi
        '
        Me.LabelFiSi.Location = New System.Drawing.Point(178, 165)
        Me.LabelFiSi.Size = New System.Drawing.Size(90, 18)
        Me.LabelFiSi.Name = "LabelFiSi"
        Me.LabelFiSi.Text = "FiSi"
        Me.LabelFiSi.AutoSize = False
        '
        'TextBoxFiSi
        '
        Me.TextBoxFiSi.Location = New System.Drawing.Point(268, 162)
        Me.TextBoxFiSi.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFiSi.Name = "TextBoxFiSi"
        '
        'LabelFiS
        '
        Me.LabelFiS.Location = New System.Drawing.Point(178, 189)
        Me.LabelFiS.Size = New System.Drawing.Size(90, 18)
        Me.LabelFiS.Name = "LabelFiS"
        Me.LabelFiS.Text = "FiS"
        Me.LabelFiS.AutoSize = False
        '
        'TextBoxFiS
        '
        Me.TextBoxFiS.Location = New System.Drawing.Point(268, 186)
        Me.TextBoxFiS.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFiS.Name = "TextBoxFiS"
        '
        'GroupBoxInput
        '
        Me.GroupBoxInput.Controls.Add(Me.GroupBoxStaklenik)
        Me.GroupBoxInput.Controls.Add(Me.GroupBoxPregrada)
        Me.GroupBoxInput.Controls.Add(Me.GroupBoxDataljno)
        Me.GroupBoxInput.Controls.Add(Me.GroupBoxFs)
        Me.GroupBoxInput.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxInput.Size = New System.Drawing.Size(520, 390)
        Me.GroupBoxInput.Name = "GroupBoxInput"
        Me.GroupBoxInput.Text = "Input"
        '
        'GroupBoxStaklenik
        '
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelParcijalnePovrsineStaklenika)
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelGe)
        Me.GroupBoxStaklenik.Controls.Add(Me.TextBoxGe)
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelAi_H)
        Me.GroupBoxStaklenik.Controls.Add(Me.TextBoxAi_H)
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelAi_E)
        Me.GroupBoxStaklenik.Controls.Add(Me.TextBoxAi_E)
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelAi_S)
        Me.GroupBoxStaklenik.Controls.Add(Me.TextBoxAi_S)
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelAi_W)
        Me.GroupBoxStaklenik.Controls.Add(Me.TextBoxAi_W)
        Me.GroupBoxStaklenik.Controls.Add(Me.LabelAi_N)
        Me.GroupBoxStaklenik.Controls.Add(Me.TextBoxAi_N)
        Me.GroupBoxStaklenik.Location = New System.Drawing.Point(6, 16)
        Me.GroupBoxStaklenik.Size = New System.Drawing.Size(178, 192)
        Me.GroupBoxStaklenik.Name = "GroupBoxStaklenik"
        Me.GroupBoxStaklenik.Text = "Staklenik"
        '
        'LabelParcijalnePovrsineStaklenika
        '
        Me.LabelParcijalnePovrsineStaklenika.Location = New System.Drawing.Point(6, 18)
        Me.LabelParcijalnePovrsineStaklenika.Size = New System.Drawing.Size(160, 20)
        Me.LabelParcijalnePovrsineStaklenika.Name = "LabelParcijalnePovrsineStaklenika"
        Me.LabelParcijalnePovrsineStaklenika.Text = "Ai [m²]"
        Me.LabelParcijalnePovrsineStaklenika.AutoSize = False
        '
        'LabelGe
        '
        Me.LabelGe.Location = New System.Drawing.Point(6, 45)
        Me.LabelGe.Size = New System.Drawing.Size(90, 18)
        Me.LabelGe.Name = "LabelGe"
        Me.LabelGe.Text = "Ge"
        Me.LabelGe.AutoSize = False
        '
        'TextBoxGe
        '
        Me.TextBoxGe.Location = New System.Drawing.Point(96, 42)
        Me.TextBoxGe.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxGe.Name = "TextBoxGe"
        '
        'LabelAi_H
        '
        Me.LabelAi_H.Location = New System.Drawing.Point(6, 69)
        Me.LabelAi_H.Size = New System.Drawing.Size(90, 18)
        Me.LabelAi_H.Name = "LabelAi_H"
        Me.LabelAi_H.Text = "Ai H"
        Me.LabelAi_H.AutoSize = False
        '
        'TextBoxAi_H
        '
        Me.TextBoxAi_H.Location = New System.Drawing.Point(96, 66)
        Me.TextBoxAi_H.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAi_H.Name = "TextBoxAi_H"
        '
        'LabelAi_E
        '
        Me.LabelAi_E.Location = New System.Drawing.Point(6, 93)
        Me.LabelAi_E.Size = New System.Drawing.Size(90, 18)
        Me.LabelAi_E.Name = "LabelAi_E"
        Me.LabelAi_E.Text = "Ai E"
        Me.LabelAi_E.AutoSize = False
        '
        'TextBoxAi_E
        '
        Me.TextBoxAi_E.Location = New System.Drawing.Point(96, 90)
        Me.TextBoxAi_E.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAi_E.Name = "TextBoxAi_E"
        '
        'LabelAi_S
        '
        Me.LabelAi_S.Location = New System.Drawing.Point(6, 117)
        Me.LabelAi_S.Size = New System.Drawing.Size(90, 18)
        Me.LabelAi_S.Name = "LabelAi_S"
        Me.LabelAi_S.Text = "Ai S"
        Me.LabelAi_S.AutoSize = False
        '
        'TextBoxAi_S
        '
        Me.TextBoxAi_S.Location = New System.Drawing.Point(96, 114)
        Me.TextBoxAi_S.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAi_S.Name = "TextBoxAi_S"
        '
        'LabelAi_W
        '
        Me.LabelAi_W.Location = New System.Drawing.Point(6, 141)
        Me.LabelAi_W.Size = New System.Drawing.Size(90, 18)
        Me.LabelAi_W.Name = "LabelAi_W"
        Me.LabelAi_W.Text = "Ai W"
        Me.LabelAi_W.AutoSize = False
        '
        'TextBoxAi_W
        '
        Me.TextBoxAi_W.Location = New System.Drawing.Point(96, 138)
        Me.TextBoxAi_W.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAi_W.Name = "TextBoxAi_W"
        '
        'LabelAi_N
        '
        Me.LabelAi_N.Location = New System.Drawing.Point(6, 165)
        Me.LabelAi_N.Size = New System.Drawing.Size(90, 18)
        Me.LabelAi_N.Name = "LabelAi_N"
        Me.LabelAi_N.Text = "Ai N"
        Me.LabelAi_N.AutoSize = False
        '
        'TextBoxAi_N
        '
        Me.TextBoxAi_N.Location = New System.Drawing.Point(96, 162)
        Me.TextBoxAi_N.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAi_N.Name = "TextBoxAi_N"
        '
        'GroupBoxPregrada
        '
        Me.GroupBoxPregrada.Controls.Add(Me.LabelGw)
        Me.GroupBoxPregrada.Controls.Add(Me.TextBoxGw)
        Me.GroupBoxPregrada.Controls.Add(Me.LabelAw)
        Me.GroupBoxPregrada.Controls.Add(Me.TextBoxAw)
        Me.GroupBoxPregrada.Controls.Add(Me.LabelAp)
        Me.GroupBoxPregrada.Controls.Add(Me.TextBoxAp)
        Me.GroupBoxPregrada.Controls.Add(Me.LabelUp)
        Me.GroupBoxPregrada.Controls.Add(Me.TextBoxUp)
        Me.GroupBoxPregrada.Controls.Add(Me.LabelRse)
        Me.GroupBoxPregrada.Controls.Add(Me.TextBoxRse)
        Me.GroupBoxPregrada.Controls.Add(Me.Label1)
        Me.GroupBoxPregrada.Controls.Add(Me.TextBoxAlfaSp)
        Me.GroupBoxPregrada.Location = New System.Drawing.Point(190, 16)
        Me.GroupBoxPregrada.Size = New System.Drawing.Size(178, 168)
        Me.GroupBoxPregrada.Name = "GroupBoxPregrada"
        Me.GroupBoxPregrada.Text = "Pregrada"
        '
        'LabelGw
        '
        Me.LabelGw.Location = New System.Drawing.Point(6, 21)
        Me.LabelGw.Size = New System.Drawing.Size(90, 18)
        Me.LabelGw.Name = "LabelGw"
        Me.LabelGw.Text = "Gw"
        Me.LabelGw.AutoSize = False
        '
        'TextBoxGw
        '
        Me.TextBoxGw.Location = New System.Drawing.Point(96, 18)
        Me.TextBoxGw.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxGw.Name = "TextBoxGw"
        '
        'LabelAw
        '
        Me.LabelAw.Location = New System.Drawing.Point(6, 45)
        Me.LabelAw.Size = New System.Drawing.Size(90, 18)
        Me.LabelAw.Name = "LabelAw"
        Me.LabelAw.Text = "Aw"
        Me.LabelAw.AutoSize = False
        '
        'TextBoxAw
        '
        Me.TextBoxAw.Location = New System.Drawing.Point(96, 42)
        Me.TextBoxAw.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAw.Name = "TextBoxAw"
        '
        'LabelAp
        '
        Me.LabelAp.Location = New System.Drawing.Point(6, 69)
        Me.LabelAp.Size = New System.Drawing.Size(90, 18)
        Me.LabelAp.Name = "LabelAp"
        Me.LabelAp.Text = "Ap"
        Me.LabelAp.AutoSize = False
        '
        'TextBoxAp
        '
        Me.TextBoxAp.Location = New System.Drawing.Point(96, 66)
        Me.TextBoxAp.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAp.Name = "TextBoxAp"
        '
        'LabelUp
        '
        Me.LabelUp.Location = New System.Drawing.Point(6, 93)
        Me.LabelUp.Size = New System.Drawing.Size(90, 18)
        Me.LabelUp.Name = "LabelUp"
        Me.LabelUp.Text = "Up"
        Me.LabelUp.AutoSize = False
        '
        'TextBoxUp
        '
        Me.TextBoxUp.Location = New System.Drawing.Point(96, 90)
        Me.TextBoxUp.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxUp.Name = "TextBoxUp"
        '
        'LabelRse
        '
        Me.LabelRse.Location = New System.Drawing.Point(6, 117)
        Me.LabelRse.Size = New System.Drawing.Size(90, 18)
        Me.LabelRse.Name = "LabelRse"
        Me.LabelRse.Text = "Rse"
        Me.LabelRse.AutoSize = False
        '
        'TextBoxRse
        '
        Me.TextBoxRse.Location = New System.Drawing.Point(96, 114)
        Me.TextBoxRse.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxRse.Name = "TextBoxRse"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 141)
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "αsp"
        Me.Label1.AutoSize = False
        '
        'TextBoxAlfaSp
        '
        Me.TextBoxAlfaSp.Location = New System.Drawing.Point(96, 138)
        Me.TextBoxAlfaSp.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAlfaSp.Name = "TextBoxAlfaSp"
        '
        'GroupBoxDataljno
        '
        Me.GroupBoxDataljno.Controls.Add(Me.LabelFu)
        Me.GroupBoxDataljno.Controls.Add(Me.TextBoxFu)
        Me.GroupBoxDataljno.Controls.Add(Me.LabelFs)
        Me.GroupBoxDataljno.Controls.Add(Me.TextBoxFs)
        Me.GroupBoxDataljno.Controls.Add(Me.Label2)
        Me.GroupBoxDataljno.Controls.Add(Me.TextBoxAlfaSi)
        Me.GroupBoxDataljno.Controls.Add(Me.LabelFaktor1)
        Me.GroupBoxDataljno.Controls.Add(Me.TextBoxF1)
        Me.GroupBoxDataljno.Controls.Add(Me.LabelF2)
        Me.GroupBoxDataljno.Controls.Add(Me.TextBoxF2)
        Me.GroupBoxDataljno.Location = New System.Drawing.Point(6, 214)
        Me.GroupBoxDataljno.Size = New System.Drawing.Size(178, 144)
        Me.GroupBoxDataljno.Name = "GroupBoxDataljno"
        Me.GroupBoxDataljno.Text = "Detaljno"
        '
        'LabelFu
        '
        Me.LabelFu.Location = New System.Drawing.Point(6, 21)
        Me.LabelFu.Size = New System.Drawing.Size(90, 18)
        Me.LabelFu.Name = "LabelFu"
        Me.LabelFu.Text = "Fu"
        Me.LabelFu.AutoSize = False
        '
        'TextBoxFu
        '
        Me.TextBoxFu.Location = New System.Drawing.Point(96, 18)
        Me.TextBoxFu.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFu.Name = "TextBoxFu"
        '
        'LabelFs
        '
        Me.LabelFs.Location = New System.Drawing.Point(6, 45)
        Me.LabelFs.Size = New System.Drawing.Size(90, 18)
        Me.LabelFs.Name = "LabelFs"
        Me.LabelFs.Text = "Fs"
        Me.LabelFs.AutoSize = False
        '
        'TextBoxFs
        '
        Me.TextBoxFs.Location = New System.Drawing.Point(96, 42)
        Me.TextBoxFs.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFs.Name = "TextBoxFs"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 69)
        Me.Label2.Size = New System.Drawing.Size(90, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "αsi"
        Me.Label2.AutoSize = False
        '
        'TextBoxAlfaSi
        '
        Me.TextBoxAlfaSi.Location = New System.Drawing.Point(96, 66)
        Me.TextBoxAlfaSi.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxAlfaSi.Name = "TextBoxAlfaSi"
        '
        'LabelFaktor1
        '
        Me.LabelFaktor1.Location = New System.Drawing.Point(6, 93)
        Me.LabelFaktor1.Size = New System.Drawing.Size(90, 18)
        Me.LabelFaktor1.Name = "LabelFaktor1"
        Me.LabelFaktor1.Text = "F1"
        Me.LabelFaktor1.AutoSize = False
        '
        'TextBoxF1
        '
        Me.TextBoxF1.Location = New System.Drawing.Point(96, 90)
        Me.TextBoxF1.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxF1.Name = "TextBoxF1"
        '
        'LabelF2
        '
        Me.LabelF2.Location = New System.Drawing.Point(6, 117)
        Me.LabelF2.Size = New System.Drawing.Size(90, 18)
        Me.LabelF2.Name = "LabelF2"
        Me.LabelF2.Text = "F2"
        Me.LabelF2.AutoSize = False
        '
        'TextBoxF2
        '
        Me.TextBoxF2.Location = New System.Drawing.Point(96, 114)
        Me.TextBoxF2.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxF2.Name = "TextBoxF2"
        '
        'GroupBoxFs
        '
        Me.GroupBoxFs.Controls.Add(Me.LabelFcs)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFce)
        Me.GroupBoxFs.Controls.Add(Me.LabelFfe)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFfe)
        Me.GroupBoxFs.Controls.Add(Me.LabelFcw)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFcw)
        Me.GroupBoxFs.Controls.Add(Me.LabelFfw)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFfw)
        Me.GroupBoxFs.Controls.Add(Me.LabelUgaoFo)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxUgaoFo)
        Me.GroupBoxFs.Controls.Add(Me.LabelFo)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFo)
        Me.GroupBoxFs.Controls.Add(Me.LabelUgaoFf)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxUgaoFf)
        Me.GroupBoxFs.Controls.Add(Me.LabelFf)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFf)
        Me.GroupBoxFs.Controls.Add(Me.LabelUgaoFfR)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxUgaoFfR)
        Me.GroupBoxFs.Controls.Add(Me.LabelFfR)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFfR)
        Me.GroupBoxFs.Controls.Add(Me.LabelUgaoFh)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxUgaoFh)
        Me.GroupBoxFs.Controls.Add(Me.LabelFh)
        Me.GroupBoxFs.Controls.Add(Me.TextBoxFh)
        Me.GroupBoxFs.Location = New System.Drawing.Point(190, 214)
        Me.GroupBoxFs.Size = New System.Drawing.Size(356, 168)
        Me.GroupBoxFs.Name = "GroupBoxFs"
        Me.GroupBoxFs.Text = "Fs"
        '
        'LabelFcs
        '
        Me.LabelFcs.Location = New System.Drawing.Point(6, 21)
        Me.LabelFcs.Size = New System.Drawing.Size(90, 18)
        Me.LabelFcs.Name = "LabelFcs"
        Me.LabelFcs.Text = "Fce"
        Me.LabelFcs.AutoSize = False
        '
        'TextBoxFce
        '
        Me.TextBoxFce.Location = New System.Drawing.Point(96, 18)
        Me.TextBoxFce.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFce.Name = "TextBoxFce"
        '
        'LabelFfe
        '
        Me.LabelFfe.Location = New System.Drawing.Point(6, 45)
        Me.LabelFfe.Size = New System.Drawing.Size(90, 18)
        Me.LabelFfe.Name = "LabelFfe"
        Me.LabelFfe.Text = "Ffe"
        Me.LabelFfe.AutoSize = False
        '
        'TextBoxFfe
        '
        Me.TextBoxFfe.Location = New System.Drawing.Point(96, 42)
        Me.TextBoxFfe.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFfe.Name = "TextBoxFfe"
        '
        'LabelFcw
        '
        Me.LabelFcw.Location = New System.Drawing.Point(6, 69)
        Me.LabelFcw.Size = New System.Drawing.Size(90, 18)
        Me.LabelFcw.Name = "LabelFcw"
        Me.LabelFcw.Text = "Fcw"
        Me.LabelFcw.AutoSize = False
        '
        'TextBoxFcw
        '
        Me.TextBoxFcw.Location = New System.Drawing.Point(96, 66)
        Me.TextBoxFcw.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFcw.Name = "TextBoxFcw"
        '
        'LabelFfw
        '
        Me.LabelFfw.Location = New System.Drawing.Point(6, 93)
        Me.LabelFfw.Size = New System.Drawing.Size(90, 18)
        Me.LabelFfw.Name = "LabelFfw"
        Me.LabelFfw.Text = "Ffw"
        Me.LabelFfw.AutoSize = False
        '
        'TextBoxFfw
        '
        Me.TextBoxFfw.Location = New System.Drawing.Point(96, 90)
        Me.TextBoxFfw.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFfw.Name = "TextBoxFfw"
        '
        'LabelUgaoFo
        '
        Me.LabelUgaoFo.Location = New System.Drawing.Point(6, 117)
        Me.LabelUgaoFo.Size = New System.Drawing.Size(90, 18)
        Me.LabelUgaoFo.Name = "LabelUgaoFo"
        Me.LabelUgaoFo.Text = "UgaoFo"
        Me.LabelUgaoFo.AutoSize = False
        '
        'TextBoxUgaoFo
        '
        Me.TextBoxUgaoFo.Location = New System.Drawing.Point(96, 114)
        Me.TextBoxUgaoFo.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxUgaoFo.Name = "TextBoxUgaoFo"
        '
        'LabelFo
        '
        Me.LabelFo.Location = New System.Drawing.Point(6, 141)
        Me.LabelFo.Size = New System.Drawing.Size(90, 18)
        Me.LabelFo.Name = "LabelFo"
        Me.LabelFo.Text = "Fo"
        Me.LabelFo.AutoSize = False
        '
        'TextBoxFo
        '
        Me.TextBoxFo.Location = New System.Drawing.Point(96, 138)
        Me.TextBoxFo.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFo.Name = "TextBoxFo"
        '
        'LabelUgaoFf
        '
        Me.LabelUgaoFf.Location = New System.Drawing.Point(178, 21)
        Me.LabelUgaoFf.Size = New System.Drawing.Size(90, 18)
        Me.LabelUgaoFf.Name = "LabelUgaoFf"
        Me.LabelUgaoFf.Text = "UgaoFf"
        Me.LabelUgaoFf.AutoSize = False
        '
        'TextBoxUgaoFf
        '
        Me.TextBoxUgaoFf.Location = New System.Drawing.Point(268, 18)
        Me.TextBoxUgaoFf.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxUgaoFf.Name = "TextBoxUgaoFf"
        '
        'LabelFf
        '
        Me.LabelFf.Location = New System.Drawing.Point(178, 45)
        Me.LabelFf.Size = New System.Drawing.Size(90, 18)
        Me.LabelFf.Name = "LabelFf"
        Me.LabelFf.Text = "Ff"
        Me.LabelFf.AutoSize = False
        '
        'TextBoxFf
        '
        Me.TextBoxFf.Location = New System.Drawing.Point(268, 42)
        Me.TextBoxFf.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFf.Name = "TextBoxFf"
        '
        'LabelUgaoFfR
        '
        Me.LabelUgaoFfR.Location = New System.Drawing.Point(178, 69)
        Me.LabelUgaoFfR.Size = New System.Drawing.Size(90, 18)
        Me.LabelUgaoFfR.Name = "LabelUgaoFfR"
        Me.LabelUgaoFfR.Text = "UgaoFfR"
        Me.LabelUgaoFfR.AutoSize = False
        '
        'TextBoxUgaoFfR
        '
        Me.TextBoxUgaoFfR.Location = New System.Drawing.Point(268, 66)
        Me.TextBoxUgaoFfR.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxUgaoFfR.Name = "TextBoxUgaoFfR"
        '
        'LabelFfR
        '
        Me.LabelFfR.Location = New System.Drawing.Point(178, 93)
        Me.LabelFfR.Size = New System.Drawing.Size(90, 18)
        Me.LabelFfR.Name = "LabelFfR"
        Me.LabelFfR.Text = "FfR"
        Me.LabelFfR.AutoSize = False
        '
        'TextBoxFfR
        '
        Me.TextBoxFfR.Location = New System.Drawing.Point(268, 90)
        Me.TextBoxFfR.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFfR.Name = "TextBoxFfR"
        '
        'LabelUgaoFh
        '
        Me.LabelUgaoFh.Location = New System.Drawing.Point(178, 117)
        Me.LabelUgaoFh.Size = New System.Drawing.Size(90, 18)
        Me.LabelUgaoFh.Name = "LabelUgaoFh"
        Me.LabelUgaoFh.Text = "UgaoFh"
        Me.LabelUgaoFh.AutoSize = False
        '
        'TextBoxUgaoFh
        '
        Me.TextBoxUgaoFh.Location = New System.Drawing.Point(268, 114)
        Me.TextBoxUgaoFh.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxUgaoFh.Name = "TextBoxUgaoFh"
        '
        'LabelFh
        '
        Me.LabelFh.Location = New System.Drawing.Point(178, 141)
        Me.LabelFh.Size = New System.Drawing.Size(90, 18)
        Me.LabelFh.Name = "LabelFh"
        Me.LabelFh.Text = "Fh"
        Me.LabelFh.AutoSize = False
        '
        'TextBoxFh
        '
        Me.TextBoxFh.Location = New System.Drawing.Point(268, 138)
        Me.TextBoxFh.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxFh.Name = "TextBoxFh"
        '
        'GroupBoxSelect
        '
        Me.GroupBoxSelect.Controls.Add(Me.DataGridView1)
        Me.GroupBoxSelect.Controls.Add(Me.GroupBoxButtons)
        Me.GroupBoxSelect.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxSelect.Size = New System.Drawing.Size(1000, 180)
        Me.GroupBoxSelect.Name = "GroupBoxSelect"
        Me.GroupBoxSelect.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnOznaka, Me.ColumnBrojKomada, Me.ColumnNacinProracuna, Me.ColumnOrijentacija, Me.ColumnSlika, Me.ColumnAi_H, Me.ColumnAi_E, Me.ColumnAi_S, Me.ColumnAi_W, Me.ColumnAi_N, Me.ColumnGe, Me.ColumnAlfaSi, Me.ColumnGw, Me.ColumnAw, Me.ColumnAp, Me.ColumnUp, Me.ColumnRse, Me.ColumnAlfaSp, Me.ColumnFu, Me.ColumnFs, Me.ColumnUgaoFo, Me.ColumnUgaoFf, Me.ColumnUgaoFfR, Me.ColumnUgaoFh, Me.ColumnFo, Me.ColumnFf, Me.ColumnFfR, Me.ColumnFh, Me.ColumnFce, Me.ColumnFfe, Me.ColumnFcw, Me.ColumnFfw, Me.ColumnDobici1, Me.ColumnDobici2, Me.ColumnDobici3, Me.ColumnDobici4, Me.ColumnDobici5, Me.ColumnDobici6, Me.ColumnDobici7, Me.ColumnDobici8, Me.ColumnDobici9, Me.ColumnDobici10, Me.ColumnDobici11, Me.ColumnDobici12, Me.ColumnDobiciSuma})
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.Location = New System.Drawing.Point(6, 18)
        Me.DataGridView1.Size = New System.Drawing.Size(760, 155)
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.Name = "DataGridView1"
        '
        'GroupBoxButtons
        '
        Me.GroupBoxButtons.Controls.Add(Me.ButtonCopy)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonPaste)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonDelete)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonSiri)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonSkupi)
        Me.GroupBoxButtons.Controls.Add(Me.LabelNum)
        Me.GroupBoxButtons.Controls.Add(Me.ComboBoxNum)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonCopyOnClipboard)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonCopyOnClipboardRTF)
        Me.GroupBoxButtons.Controls.Add(Me.LabelInstrukcija)
        Me.GroupBoxButtons.Location = New System.Drawing.Point(780, 12)
        Me.GroupBoxButtons.Size = New System.Drawing.Size(210, 162)
        Me.GroupBoxButtons.Name = "GroupBoxButtons"
        Me.GroupBoxButtons.Text = ""
        '
        'ButtonCopy
        '
        Me.ButtonCopy.Location = New System.Drawing.Point(6, 16)
        Me.ButtonCopy.Size = New System.Drawing.Size(64, 24)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Text = "Copy"
        '
        'ButtonPaste
        '
        Me.ButtonPaste.Location = New System.Drawing.Point(76, 16)
        Me.ButtonPaste.Size = New System.Drawing.Size(64, 24)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Text = "Paste"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(146, 16)
        Me.ButtonDelete.Size = New System.Drawing.Size(64, 24)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Text = "Delete"
        '
        'ButtonSiri
        '
        Me.ButtonSiri.Location = New System.Drawing.Point(6, 44)
        Me.ButtonSiri.Size = New System.Drawing.Size(64, 24)
        Me.ButtonSiri.Name = "ButtonSiri"
        Me.ButtonSiri.Text = "<->"
        '
        'ButtonSkupi
        '
        Me.ButtonSkupi.Location = New System.Drawing.Point(76, 44)
        Me.ButtonSkupi.Size = New System.Drawing.Size(64, 24)
        Me.ButtonSkupi.Name = "ButtonSkupi"
        Me.ButtonSkupi.Text = ">-<"
        '
        'LabelNum
        '
        Me.LabelNum.Location = New System.Drawing.Point(6, 76)
        Me.LabelNum.Size = New System.Drawing.Size(40, 20)
        Me.LabelNum.Name = "LabelNum"
        Me.LabelNum.Text = "num"
        Me.LabelNum.AutoSize = False
        '
        'ComboBoxNum
        '
        Me.ComboBoxNum.Location = New System.Drawing.Point(50, 72)
        Me.ComboBoxNum.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxNum.Name = "ComboBoxNum"
        Me.ComboBoxNum.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        '
        'ButtonCopyOnClipboard
        '
        Me.ButtonCopyOnClipboard.Location = New System.Drawing.Point(6, 100)
        Me.ButtonCopyOnClipboard.Size = New System.Drawing.Size(94, 24)
        Me.ButtonCopyOnClipboard.Name = "ButtonCopyOnClipboard"
        Me.ButtonCopyOnClipboard.Text = "Clipboard"
        '
        'ButtonCopyOnClipboardRTF
        '
        Me.ButtonCopyOnClipboardRTF.Location = New System.Drawing.Point(106, 100)
        Me.ButtonCopyOnClipboardRTF.Size = New System.Drawing.Size(94, 24)
        Me.ButtonCopyOnClipboardRTF.Name = "ButtonCopyOnClipboardRTF"
        Me.ButtonCopyOnClipboardRTF.Text = "Clipboard RTF"
        '
        'LabelInstrukcija
        '
        Me.LabelInstrukcija.Location = New System.Drawing.Point(6, 130)
        Me.LabelInstrukcija.Size = New System.Drawing.Size(196, 24)
        Me.LabelInstrukcija.Name = "LabelInstrukcija"
        Me.LabelInstrukcija.Text = ""
        '
        'TextBoxStaklenik1Code
        '
        Me.TextBoxStaklenik1Code.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxStaklenik1Code.Name = "TextBoxStaklenik1Code"
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 60
        '
        'ColumnOznaka
        '
        Me.ColumnOznaka.HeaderText = "Oznaka"
        Me.ColumnOznaka.Name = "ColumnOznaka"
        Me.ColumnOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOznaka.Width = 90
        '
        'ColumnBrojKomada
        '
        Me.ColumnBrojKomada.HeaderText = "BrojKomada"
        Me.ColumnBrojKomada.Name = "ColumnBrojKomada"
        Me.ColumnBrojKomada.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojKomada.Width = 60
        '
        'ColumnNacinProracuna
        '
        Me.ColumnNacinProracuna.HeaderText = "NacinProracuna"
        Me.ColumnNacinProracuna.Name = "ColumnNacinProracuna"
        Me.ColumnNacinProracuna.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNacinProracuna.Width = 60
        '
        'ColumnOrijentacija
        '
        Me.ColumnOrijentacija.HeaderText = "Orijentacija"
        Me.ColumnOrijentacija.Name = "ColumnOrijentacija"
        Me.ColumnOrijentacija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOrijentacija.Width = 60
        '
        'ColumnSlika
        '
        Me.ColumnSlika.HeaderText = "Slika"
        Me.ColumnSlika.Name = "ColumnSlika"
        Me.ColumnSlika.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSlika.Width = 90
        '
        'ColumnAi_H
        '
        Me.ColumnAi_H.HeaderText = "Ai H"
        Me.ColumnAi_H.Name = "ColumnAi_H"
        Me.ColumnAi_H.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAi_H.Width = 60
        '
        'ColumnAi_E
        '
        Me.ColumnAi_E.HeaderText = "Ai E"
        Me.ColumnAi_E.Name = "ColumnAi_E"
        Me.ColumnAi_E.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAi_E.Width = 60
        '
        'ColumnAi_S
        '
        Me.ColumnAi_S.HeaderText = "Ai S"
        Me.ColumnAi_S.Name = "ColumnAi_S"
        Me.ColumnAi_S.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAi_S.Width = 60
        '
        'ColumnAi_W
        '
        Me.ColumnAi_W.HeaderText = "Ai W"
        Me.ColumnAi_W.Name = "ColumnAi_W"
        Me.ColumnAi_W.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAi_W.Width = 60
        '
        'ColumnAi_N
        '
        Me.ColumnAi_N.HeaderText = "Ai N"
        Me.ColumnAi_N.Name = "ColumnAi_N"
        Me.ColumnAi_N.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAi_N.Width = 60
        '
        'ColumnGe
        '
        Me.ColumnGe.HeaderText = "Ge"
        Me.ColumnGe.Name = "ColumnGe"
        Me.ColumnGe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGe.Width = 60
        '
        'ColumnAlfaSi
        '
        Me.ColumnAlfaSi.HeaderText = "AlfaSi"
        Me.ColumnAlfaSi.Name = "ColumnAlfaSi"
        Me.ColumnAlfaSi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAlfaSi.Width = 60
        '
        'ColumnGw
        '
        Me.ColumnGw.HeaderText = "Gw"
        Me.ColumnGw.Name = "ColumnGw"
        Me.ColumnGw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGw.Width = 60
        '
        'ColumnAw
        '
        Me.ColumnAw.HeaderText = "Aw"
        Me.ColumnAw.Name = "ColumnAw"
        Me.ColumnAw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAw.Width = 60
        '
        'ColumnAp
        '
        Me.ColumnAp.HeaderText = "Ap"
        Me.ColumnAp.Name = "ColumnAp"
        Me.ColumnAp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAp.Width = 60
        '
        'ColumnUp
        '
        Me.ColumnUp.HeaderText = "Up"
        Me.ColumnUp.Name = "ColumnUp"
        Me.ColumnUp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUp.Width = 60
        '
        'ColumnRse
        '
        Me.ColumnRse.HeaderText = "Rse"
        Me.ColumnRse.Name = "ColumnRse"
        Me.ColumnRse.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnRse.Width = 60
        '
        'ColumnAlfaSp
        '
        Me.ColumnAlfaSp.HeaderText = "AlfaSp"
        Me.ColumnAlfaSp.Name = "ColumnAlfaSp"
        Me.ColumnAlfaSp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAlfaSp.Width = 60
        '
        'ColumnFu
        '
        Me.ColumnFu.HeaderText = "Fu"
        Me.ColumnFu.Name = "ColumnFu"
        Me.ColumnFu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFu.Width = 60
        '
        'ColumnFs
        '
        Me.ColumnFs.HeaderText = "Fs"
        Me.ColumnFs.Name = "ColumnFs"
        Me.ColumnFs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFs.Width = 60
        '
        'ColumnUgaoFo
        '
        Me.ColumnUgaoFo.HeaderText = "UgaoFo"
        Me.ColumnUgaoFo.Name = "ColumnUgaoFo"
        Me.ColumnUgaoFo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFo.Width = 60
        '
        'ColumnUgaoFf
        '
        Me.ColumnUgaoFf.HeaderText = "UgaoFf"
        Me.ColumnUgaoFf.Name = "ColumnUgaoFf"
        Me.ColumnUgaoFf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFf.Width = 60
        '
        'ColumnUgaoFfR
        '
        Me.ColumnUgaoFfR.HeaderText = "UgaoFfR"
        Me.ColumnUgaoFfR.Name = "ColumnUgaoFfR"
        Me.ColumnUgaoFfR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFfR.Width = 60
        '
        'ColumnUgaoFh
        '
        Me.ColumnUgaoFh.HeaderText = "UgaoFh"
        Me.ColumnUgaoFh.Name = "ColumnUgaoFh"
        Me.ColumnUgaoFh.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgaoFh.Width = 60
        '
        'ColumnFo
        '
        Me.ColumnFo.HeaderText = "Fo"
        Me.ColumnFo.Name = "ColumnFo"
        Me.ColumnFo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFo.Width = 60
        '
        'ColumnFf
        '
        Me.ColumnFf.HeaderText = "Ff"
        Me.ColumnFf.Name = "ColumnFf"
        Me.ColumnFf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFf.Width = 60
        '
        'ColumnFfR
        '
        Me.ColumnFfR.HeaderText = "FfR"
        Me.ColumnFfR.Name = "ColumnFfR"
        Me.ColumnFfR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfR.Width = 60
        '
        'ColumnFh
        '
        Me.ColumnFh.HeaderText = "Fh"
        Me.ColumnFh.Name = "ColumnFh"
        Me.ColumnFh.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFh.Width = 60
        '
        'ColumnFce
        '
        Me.ColumnFce.HeaderText = "Fce"
        Me.ColumnFce.Name = "ColumnFce"
        Me.ColumnFce.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFce.Width = 60
        '
        'ColumnFfe
        '
        Me.ColumnFfe.HeaderText = "Ffe"
        Me.ColumnFfe.Name = "ColumnFfe"
        Me.ColumnFfe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfe.Width = 60
        '
        'ColumnFcw
        '
        Me.ColumnFcw.HeaderText = "Fcw"
        Me.ColumnFcw.Name = "ColumnFcw"
        Me.ColumnFcw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFcw.Width = 60
        '
        'ColumnFfw
        '
        Me.ColumnFfw.HeaderText = "Ffw"
        Me.ColumnFfw.Name = "ColumnFfw"
        Me.ColumnFfw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFfw.Width = 60
        '
        'ColumnDobici1
        '
        Me.ColumnDobici1.HeaderText = "1"
        Me.ColumnDobici1.Name = "ColumnDobici1"
        Me.ColumnDobici1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici1.Width = 60
        '
        'ColumnDobici2
        '
        Me.ColumnDobici2.HeaderText = "2"
        Me.ColumnDobici2.Name = "ColumnDobici2"
        Me.ColumnDobici2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici2.Width = 60
        '
        'ColumnDobici3
        '
        Me.ColumnDobici3.HeaderText = "3"
        Me.ColumnDobici3.Name = "ColumnDobici3"
        Me.ColumnDobici3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici3.Width = 60
        '
        'ColumnDobici4
        '
        Me.ColumnDobici4.HeaderText = "4"
        Me.ColumnDobici4.Name = "ColumnDobici4"
        Me.ColumnDobici4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici4.Width = 60
        '
        'ColumnDobici5
        '
        Me.ColumnDobici5.HeaderText = "5"
        Me.ColumnDobici5.Name = "ColumnDobici5"
        Me.ColumnDobici5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici5.Width = 60
        '
        'ColumnDobici6
        '
        Me.ColumnDobici6.HeaderText = "6"
        Me.ColumnDobici6.Name = "ColumnDobici6"
        Me.ColumnDobici6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici6.Width = 60
        '
        'ColumnDobici7
        '
        Me.ColumnDobici7.HeaderText = "7"
        Me.ColumnDobici7.Name = "ColumnDobici7"
        Me.ColumnDobici7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici7.Width = 60
        '
        'ColumnDobici8
        '
        Me.ColumnDobici8.HeaderText = "8"
        Me.ColumnDobici8.Name = "ColumnDobici8"
        Me.ColumnDobici8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici8.Width = 60
        '
        'ColumnDobici9
        '
        Me.ColumnDobici9.HeaderText = "9"
        Me.ColumnDobici9.Name = "ColumnDobici9"
        Me.ColumnDobici9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici9.Width = 60
        '
        'ColumnDobici10
        '
        Me.ColumnDobici10.HeaderText = "10"
        Me.ColumnDobici10.Name = "ColumnDobici10"
        Me.ColumnDobici10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici10.Width = 60
        '
        'ColumnDobici11
        '
        Me.ColumnDobici11.HeaderText = "11"
        Me.ColumnDobici11.Name = "ColumnDobici11"
        Me.ColumnDobici11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici11.Width = 60
        '
        'ColumnDobici12
        '
        Me.ColumnDobici12.HeaderText = "12"
        Me.ColumnDobici12.Name = "ColumnDobici12"
        Me.ColumnDobici12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobici12.Width = 60
        '
        'ColumnDobiciSuma
        '
        Me.ColumnDobiciSuma.HeaderText = "Σ"
        Me.ColumnDobiciSuma.Name = "ColumnDobiciSuma"
        Me.ColumnDobiciSuma.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDobiciSuma.Width = 60
        '
        'ColMesec
        '
        Me.ColMesec.HeaderText = "Mesec"
        Me.ColMesec.Name = "ColMesec"
        Me.ColMesec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColMesec.Width = 60
        '
        'ColDanaGrejanja
        '
        Me.ColDanaGrejanja.HeaderText = "Dana grejanja"
        Me.ColDanaGrejanja.Name = "ColDanaGrejanja"
        Me.ColDanaGrejanja.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColDanaGrejanja.Width = 60
        '
        'ColTe
        '
        Me.ColTe.HeaderText = "Te"
        Me.ColTe.Name = "ColTe"
        Me.ColTe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTe.Width = 60
        '
        'ColTeHDD
        '
        Me.ColTeHDD.HeaderText = "Te (HDD)"
        Me.ColTeHDD.Name = "ColTeHDD"
        Me.ColTeHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTeHDD.Width = 60
        '
        'ColHDD
        '
        Me.ColHDD.HeaderText = "HDD"
        Me.ColHDD.Name = "ColHDD"
        Me.ColHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColHDD.Width = 60
        '
        'ColSolHhdd
        '
        Me.ColSolHhdd.HeaderText = "I.H"
        Me.ColSolHhdd.Name = "ColSolHhdd"
        Me.ColSolHhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolHhdd.Width = 60
        '
        'ColSolEhdd
        '
        Me.ColSolEhdd.HeaderText = "I.E"
        Me.ColSolEhdd.Name = "ColSolEhdd"
        Me.ColSolEhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolEhdd.Width = 60
        '
        'ColSolShdd
        '
        Me.ColSolShdd.HeaderText = "I.S"
        Me.ColSolShdd.Name = "ColSolShdd"
        Me.ColSolShdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolShdd.Width = 60
        '
        'ColSolWhdd
        '
        Me.ColSolWhdd.HeaderText = "I.W"
        Me.ColSolWhdd.Name = "ColSolWhdd"
        Me.ColSolWhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolWhdd.Width = 60
        '
        'ColSolNhdd
        '
        Me.ColSolNhdd.HeaderText = "I.N"
        Me.ColSolNhdd.Name = "ColSolNhdd"
        Me.ColSolNhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolNhdd.Width = 60
        '
        'ColumnSolarDataForYearMesec
        '
        Me.ColumnSolarDataForYearMesec.HeaderText = "Mesec"
        Me.ColumnSolarDataForYearMesec.Name = "ColumnSolarDataForYearMesec"
        Me.ColumnSolarDataForYearMesec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolarDataForYearMesec.Width = 60
        '
        'ColumnSolarDataForYearSolH
        '
        Me.ColumnSolarDataForYearSolH.HeaderText = "I.H"
        Me.ColumnSolarDataForYearSolH.Name = "ColumnSolarDataForYearSolH"
        Me.ColumnSolarDataForYearSolH.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolarDataForYearSolH.Width = 60
        '
        'ColumnSolarDataForYearSolE
        '
        Me.ColumnSolarDataForYearSolE.HeaderText = "I.E"
        Me.ColumnSolarDataForYearSolE.Name = "ColumnSolarDataForYearSolE"
        Me.ColumnSolarDataForYearSolE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolarDataForYearSolE.Width = 60
        '
        'ColumnSolarDataForYearSolS
        '
        Me.ColumnSolarDataForYearSolS.HeaderText = "I.S"
        Me.ColumnSolarDataForYearSolS.Name = "ColumnSolarDataForYearSolS"
        Me.ColumnSolarDataForYearSolS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolarDataForYearSolS.Width = 60
        '
        'ColumnSolarDataForYearSolW
        '
        Me.ColumnSolarDataForYearSolW.HeaderText = "I.W"
        Me.ColumnSolarDataForYearSolW.Name = "ColumnSolarDataForYearSolW"
        Me.ColumnSolarDataForYearSolW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolarDataForYearSolW.Width = 60
        '
        'ColumnSolarDataForYearSolN
        '
        Me.ColumnSolarDataForYearSolN.HeaderText = "I.N"
        Me.ColumnSolarDataForYearSolN.Name = "ColumnSolarDataForYearSolN"
        Me.ColumnSolarDataForYearSolN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolarDataForYearSolN.Width = 60
        '
        'DataGridViewFiMesec
        '
        Me.DataGridViewFiMesec.HeaderText = "Mesec"
        Me.DataGridViewFiMesec.Name = "DataGridViewFiMesec"
        Me.DataGridViewFiMesec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewFiMesec.Width = 60
        '
        'DataGridViewFiDobici
        '
        Me.DataGridViewFiDobici.HeaderText = "Φs [kWh]"
        Me.DataGridViewFiDobici.Name = "DataGridViewFiDobici"
        Me.DataGridViewFiDobici.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewFiDobici.Width = 60
        '
        'DataGridViewFiDobiciForYear
        '
        Me.DataGridViewFiDobiciForYear.HeaderText = "Φs [kWh]"
        Me.DataGridViewFiDobiciForYear.Name = "DataGridViewFiDobiciForYear"
        Me.DataGridViewFiDobiciForYear.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewFiDobiciForYear.Width = 60
        '
        'ColumnOpis
        '
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 160
        '
        'Column1
        '
        Me.Column1.HeaderText = "1"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "2"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "3"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "4"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "5"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 60
        '
        'Column6
        '
        Me.Column6.HeaderText = "6"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 60
        '
        'Column7
        '
        Me.Column7.HeaderText = "7"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 60
        '
        'Column8
        '
        Me.Column8.HeaderText = "8"
        Me.Column8.Name = "Column8"
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 60
        '
        'Column9
        '
        Me.Column9.HeaderText = "9"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 60
        '
        'Column10
        '
        Me.Column10.HeaderText = "10"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 60
        '
        'Column11
        '
        Me.Column11.HeaderText = "11"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 60
        '
        'Column12
        '
        Me.Column12.HeaderText = "12"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 60
        '
        'Column13
        '
        Me.Column13.HeaderText = "13"
        Me.Column13.Name = "Column13"
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 60
        '
        'FormStaklenik1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.PanelCommand)
        Me.Controls.Add(Me.GroupBoxSelect)
        Me.Controls.Add(Me.TextBoxStaklenik1Code)
        Me.Name = "FormStaklenik1"
        Me.Text = "Staklenik"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolarDataForYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxKompas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStaklenik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolarniDobiciNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGrafDobiciZaSelektovaniStaklenik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxButtons.ResumeLayout(False)
        Me.GroupBoxSelect.ResumeLayout(False)
        Me.GroupBoxFs.ResumeLayout(False)
        Me.GroupBoxDataljno.ResumeLayout(False)
        Me.GroupBoxPregrada.ResumeLayout(False)
        Me.GroupBoxStaklenik.ResumeLayout(False)
        Me.GroupBoxInput.ResumeLayout(False)
        Me.GroupBoxOutput.ResumeLayout(False)
        Me.TabPageOld.ResumeLayout(False)
        Me.TabPageCelaGodina.ResumeLayout(False)
        Me.TabPageGrejniPeriod.ResumeLayout(False)
        Me.TabControlSolarData.ResumeLayout(False)
        Me.TabPageSolarDataGrejniPeriod.ResumeLayout(False)
        Me.PanelButtons.ResumeLayout(False)
        Me.PanelImages.ResumeLayout(False)
        Me.TabPageSelektovaniStaklenikInput.ResumeLayout(False)
        Me.TabControlStaklenikInput.ResumeLayout(False)
        Me.TabPageUkupniSolarniDobici.ResumeLayout(False)
        Me.GroupBoxFi.ResumeLayout(False)
        Me.TabPageSelektovaniStaklenikPoMesecima.ResumeLayout(False)
        Me.TabPageDobiciZaSelektovaniStaklenik.ResumeLayout(False)
        Me.TabControlDobici.ResumeLayout(False)
        Me.PanelCommand.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
