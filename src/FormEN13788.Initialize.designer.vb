Partial Public Class FormEN13788
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageB1 = New System.Windows.Forms.TabPage
        Me.TabPageB2 = New System.Windows.Forms.TabPage
        Me.TabPageB3 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPageLayers = New System.Windows.Forms.TabPage
        Me.LabelB1 = New System.Windows.Forms.Label
        Me.LabelB2 = New System.Windows.Forms.Label
        Me.LabelB3 = New System.Windows.Forms.Label
        Me.ComboBoxBuildingClass = New System.Windows.Forms.ComboBox
        Me.LabelB1Status = New System.Windows.Forms.Label
        Me.LinkLabelB1 = New System.Windows.Forms.LinkLabel
        Me.LabelB1Source = New System.Windows.Forms.Label
        Me.LabelB3Source = New System.Windows.Forms.Label
        Me.LabelB3Status = New System.Windows.Forms.Label
        Me.LinkLabelB3 = New System.Windows.Forms.LinkLabel
        Me.TextBoxB3V = New System.Windows.Forms.TextBox
        Me.TextBoxB3G = New System.Windows.Forms.TextBox
        Me.ButtonVariableN = New System.Windows.Forms.Button
        Me.ButtonConstN = New System.Windows.Forms.Button
        Me.CheckBoxOnlyForHD = New System.Windows.Forms.CheckBox
        Me.ComboBoxMesec = New System.Windows.Forms.ComboBox
        Me.PictureBoxDif = New System.Windows.Forms.PictureBox
        Me.LabelMesec = New System.Windows.Forms.Label
        Me.ComboBoxCase = New System.Windows.Forms.ComboBox
        Me.LabelG = New System.Windows.Forms.Label
        Me.ButtonImportB1 = New System.Windows.Forms.Button
        Me.ButtonImportB2Data = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonResetData = New System.Windows.Forms.Button
        Me.ButtonImportB3Data = New System.Windows.Forms.Button
        Me.LabelRoomVolume = New System.Windows.Forms.Label
        Me.LabelMoistureProductionRate = New System.Windows.Forms.Label
        Me.PictureBoxDif1 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec1 = New System.Windows.Forms.Button
        Me.PictureBoxDif2 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec2 = New System.Windows.Forms.Button
        Me.PictureBoxDif3 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec3 = New System.Windows.Forms.Button
        Me.PictureBoxDif4 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec4 = New System.Windows.Forms.Button
        Me.PictureBoxDif5 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec5 = New System.Windows.Forms.Button
        Me.PictureBoxDif6 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec6 = New System.Windows.Forms.Button
        Me.PictureBoxDif7 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec7 = New System.Windows.Forms.Button
        Me.PictureBoxDif8 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec8 = New System.Windows.Forms.Button
        Me.PictureBoxDif9 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec9 = New System.Windows.Forms.Button
        Me.PictureBoxDif10 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec10 = New System.Windows.Forms.Button
        Me.PictureBoxDif11 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec11 = New System.Windows.Forms.Button
        Me.PictureBoxDif12 = New System.Windows.Forms.PictureBox
        Me.ButtonMesec12 = New System.Windows.Forms.Button
        Me.DataGridB1 = New System.Windows.Forms.DataGridView
        Me.ColB1Month = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1HD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1Te = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1TeHDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1HDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1FiE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1Pe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1dp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1Pi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1Psat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1TsiMin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1Ti = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1fRsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1Tsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB1OK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridB2 = New System.Windows.Forms.DataGridView
        Me.ColMesec = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDanaGrejanja = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTeHDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColHDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFiI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPsat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTsiMin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColfRsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridB3 = New System.Windows.Forms.DataGridView
        Me.ColB3Month = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3HD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3Te = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3TeHDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3HDD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3FiE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3Pe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3n = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3dp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3Pi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3Psat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3TsiMin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3Ti = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3fRsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3Tsi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColB3OK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewSymbolsAndUnits = New System.Windows.Forms.DataGridView
        Me.ColumnSymbol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnUnit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFurmula = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDescr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewSlojevi = New System.Windows.Forms.DataGridView
        Me.ColLayerNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerSifra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerDeb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerRo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerCe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerLa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerMi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumndT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumndTdif = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnTdif = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDeltaPsat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPsat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPie = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLayerSd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.TabPageB1.SuspendLayout()
        Me.TabPageB2.SuspendLayout()
        Me.TabPageB3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPageLayers.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSymbolsAndUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSlojevi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDif12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageB1)
        Me.TabControl1.Controls.Add(Me.TabPageB2)
        Me.TabControl1.Controls.Add(Me.TabPageB3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPageLayers)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1000, 700)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageB1
        '
        Me.TabPageB1.Controls.Add(Me.LabelB1)
        Me.TabPageB1.Controls.Add(Me.ComboBoxBuildingClass)
        Me.TabPageB1.Controls.Add(Me.ButtonImportB1)
        Me.TabPageB1.Controls.Add(Me.DataGridB1)
        Me.TabPageB1.Controls.Add(Me.LabelB1Status)
        Me.TabPageB1.Controls.Add(Me.LinkLabelB1)
        Me.TabPageB1.Controls.Add(Me.LabelB1Source)
        Me.TabPageB1.Location = New System.Drawing.Point(4, 25)
        Me.TabPageB1.Name = "TabPageB1"
        Me.TabPageB1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB1.Size = New System.Drawing.Size(992, 671)
        Me.TabPageB1.TabIndex = 1
        Me.TabPageB1.Text = "B1"
        Me.TabPageB1.UseVisualStyleBackColor = True
        '
        'LabelB1
        '
        Me.LabelB1.AutoSize = True
        Me.LabelB1.Location = New System.Drawing.Point(8, 8)
        Me.LabelB1.Name = "LabelB1"
        Me.LabelB1.Size = New System.Drawing.Size(600, 16)
        Me.LabelB1.TabIndex = 2
        Me.LabelB1.Text = "Table B1 - internal humidity class: critical surface humidity (Θsi ≥ Θsi,min)"
        '
        'ComboBoxBuildingClass
        '
        Me.ComboBoxBuildingClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBuildingClass.FormattingEnabled = True
        Me.ComboBoxBuildingClass.Items.AddRange(New Object() {"Humidity class 1", "Humidity class 2", "Humidity class 3", "Humidity class 4", "Humidity class 5"})
        Me.ComboBoxBuildingClass.Location = New System.Drawing.Point(8, 30)
        Me.ComboBoxBuildingClass.Name = "ComboBoxBuildingClass"
        Me.ComboBoxBuildingClass.Size = New System.Drawing.Size(200, 24)
        Me.ComboBoxBuildingClass.TabIndex = 3
        '
        'ButtonImportB1
        '
        Me.ButtonImportB1.UseVisualStyleBackColor = True
        Me.ButtonImportB1.Location = New System.Drawing.Point(220, 29)
        Me.ButtonImportB1.Name = "ButtonImportB1"
        Me.ButtonImportB1.Size = New System.Drawing.Size(140, 26)
        Me.ButtonImportB1.TabIndex = 4
        Me.ButtonImportB1.Text = "Import B1 data"
        '
        'DataGridB1
        '
        Me.DataGridB1.AllowUserToAddRows = False
        Me.DataGridB1.AllowUserToDeleteRows = False
        Me.DataGridB1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridB1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridB1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColB1Month, Me.ColB1HD, Me.ColB1Te, Me.ColB1TeHDD, Me.ColB1HDD, Me.ColB1FiE, Me.ColB1Pe, Me.ColB1dp, Me.ColB1Pi, Me.ColB1Psat, Me.ColB1TsiMin, Me.ColB1Ti, Me.ColB1fRsi, Me.ColB1Tsi, Me.ColB1OK})
        Me.DataGridB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridB1.Location = New System.Drawing.Point(8, 60)
        Me.DataGridB1.Name = "DataGridB1"
        Me.DataGridB1.RowHeadersWidth = 20
        Me.DataGridB1.Size = New System.Drawing.Size(976, 520)
        Me.DataGridB1.TabIndex = 5
        '
        'ColB1Month
        '
        Me.ColB1Month.HeaderText = "Month"
        Me.ColB1Month.Name = "ColB1Month"
        Me.ColB1Month.ReadOnly = True
        Me.ColB1Month.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Month.Width = 62
        '
        'ColB1HD
        '
        Me.ColB1HD.HeaderText = "Heating days"
        Me.ColB1HD.Name = "ColB1HD"
        Me.ColB1HD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1HD.Width = 62
        '
        'ColB1Te
        '
        Me.ColB1Te.HeaderText = "Θe [°C]"
        Me.ColB1Te.Name = "ColB1Te"
        Me.ColB1Te.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Te.Width = 62
        '
        'ColB1TeHDD
        '
        Me.ColB1TeHDD.HeaderText = "Θe,hdd [°C]"
        Me.ColB1TeHDD.Name = "ColB1TeHDD"
        Me.ColB1TeHDD.ReadOnly = True
        Me.ColB1TeHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1TeHDD.Width = 62
        '
        'ColB1HDD
        '
        Me.ColB1HDD.HeaderText = "HDD"
        Me.ColB1HDD.Name = "ColB1HDD"
        Me.ColB1HDD.ReadOnly = True
        Me.ColB1HDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1HDD.Width = 62
        '
        'ColB1FiE
        '
        Me.ColB1FiE.HeaderText = "φe [%]"
        Me.ColB1FiE.Name = "ColB1FiE"
        Me.ColB1FiE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1FiE.Width = 62
        '
        'ColB1Pe
        '
        Me.ColB1Pe.HeaderText = "pe [kPa]"
        Me.ColB1Pe.Name = "ColB1Pe"
        Me.ColB1Pe.ReadOnly = True
        Me.ColB1Pe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Pe.Width = 62
        '
        'ColB1dp
        '
        Me.ColB1dp.HeaderText = "Δp [kPa]"
        Me.ColB1dp.Name = "ColB1dp"
        Me.ColB1dp.ReadOnly = True
        Me.ColB1dp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1dp.Width = 62
        '
        'ColB1Pi
        '
        Me.ColB1Pi.HeaderText = "pi [kPa]"
        Me.ColB1Pi.Name = "ColB1Pi"
        Me.ColB1Pi.ReadOnly = True
        Me.ColB1Pi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Pi.Width = 62
        '
        'ColB1Psat
        '
        Me.ColB1Psat.HeaderText = "psat,min [kPa]"
        Me.ColB1Psat.Name = "ColB1Psat"
        Me.ColB1Psat.ReadOnly = True
        Me.ColB1Psat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Psat.Width = 62
        '
        'ColB1TsiMin
        '
        Me.ColB1TsiMin.HeaderText = "Θsi,min [°C]"
        Me.ColB1TsiMin.Name = "ColB1TsiMin"
        Me.ColB1TsiMin.ReadOnly = True
        Me.ColB1TsiMin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1TsiMin.Width = 62
        '
        'ColB1Ti
        '
        Me.ColB1Ti.HeaderText = "Θi [°C]"
        Me.ColB1Ti.Name = "ColB1Ti"
        Me.ColB1Ti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Ti.Width = 62
        '
        'ColB1fRsi
        '
        Me.ColB1fRsi.HeaderText = "fRsi,min"
        Me.ColB1fRsi.Name = "ColB1fRsi"
        Me.ColB1fRsi.ReadOnly = True
        Me.ColB1fRsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1fRsi.Width = 62
        '
        'ColB1Tsi
        '
        Me.ColB1Tsi.HeaderText = "Θsi [°C]"
        Me.ColB1Tsi.Name = "ColB1Tsi"
        Me.ColB1Tsi.ReadOnly = True
        Me.ColB1Tsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1Tsi.Width = 62
        '
        'ColB1OK
        '
        Me.ColB1OK.HeaderText = "OK"
        Me.ColB1OK.Name = "ColB1OK"
        Me.ColB1OK.ReadOnly = True
        Me.ColB1OK.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB1OK.Width = 62
        '
        'LabelB1Status
        '
        Me.LabelB1Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelB1Status.AutoSize = True
        Me.LabelB1Status.Location = New System.Drawing.Point(8, 588)
        Me.LabelB1Status.Name = "LabelB1Status"
        Me.LabelB1Status.Size = New System.Drawing.Size(700, 16)
        Me.LabelB1Status.TabIndex = 6
        Me.LabelB1Status.Text = ""
        '
        'LinkLabelB1
        '
        Me.LinkLabelB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelB1.AutoSize = True
        Me.LinkLabelB1.Visible = False
        Me.LinkLabelB1.Location = New System.Drawing.Point(8, 608)
        Me.LinkLabelB1.Name = "LinkLabelB1"
        Me.LinkLabelB1.Size = New System.Drawing.Size(700, 16)
        Me.LinkLabelB1.TabIndex = 7
        Me.LinkLabelB1.Text = ""
        '
        'LabelB1Source
        '
        Me.LabelB1Source.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelB1Source.AutoSize = True
        Me.LabelB1Source.Visible = False
        Me.LabelB1Source.Location = New System.Drawing.Point(8, 628)
        Me.LabelB1Source.Name = "LabelB1Source"
        Me.LabelB1Source.Size = New System.Drawing.Size(700, 16)
        Me.LabelB1Source.TabIndex = 8
        Me.LabelB1Source.Text = ""
        '
        'TabPageB2
        '
        Me.TabPageB2.Controls.Add(Me.LabelB2)
        Me.TabPageB2.Controls.Add(Me.ButtonImportB2Data)
        Me.TabPageB2.Controls.Add(Me.DataGridB2)
        Me.TabPageB2.Location = New System.Drawing.Point(4, 25)
        Me.TabPageB2.Name = "TabPageB2"
        Me.TabPageB2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB2.Size = New System.Drawing.Size(992, 671)
        Me.TabPageB2.TabIndex = 9
        Me.TabPageB2.Text = "B2"
        Me.TabPageB2.UseVisualStyleBackColor = True
        '
        'LabelB2
        '
        Me.LabelB2.AutoSize = True
        Me.LabelB2.Location = New System.Drawing.Point(8, 8)
        Me.LabelB2.Name = "LabelB2"
        Me.LabelB2.Size = New System.Drawing.Size(600, 16)
        Me.LabelB2.TabIndex = 10
        Me.LabelB2.Text = "Table B2 - internal temperature and humidity: critical surface humidity (Θsi ≥ Θsi,min)"
        '
        'ButtonImportB2Data
        '
        Me.ButtonImportB2Data.UseVisualStyleBackColor = True
        Me.ButtonImportB2Data.Location = New System.Drawing.Point(8, 29)
        Me.ButtonImportB2Data.Name = "ButtonImportB2Data"
        Me.ButtonImportB2Data.Size = New System.Drawing.Size(140, 26)
        Me.ButtonImportB2Data.TabIndex = 11
        Me.ButtonImportB2Data.Text = "Import B2 data"
        '
        'DataGridB2
        '
        Me.DataGridB2.AllowUserToAddRows = False
        Me.DataGridB2.AllowUserToDeleteRows = False
        Me.DataGridB2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridB2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColMesec, Me.ColDanaGrejanja, Me.ColTe, Me.ColTeHDD, Me.ColHDD, Me.ColTi, Me.ColFiI, Me.ColPi, Me.ColPsat, Me.ColTsiMin, Me.ColfRsi, Me.ColTsi, Me.ColOK})
        Me.DataGridB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridB2.Location = New System.Drawing.Point(8, 60)
        Me.DataGridB2.Name = "DataGridB2"
        Me.DataGridB2.RowHeadersWidth = 20
        Me.DataGridB2.Size = New System.Drawing.Size(976, 600)
        Me.DataGridB2.TabIndex = 12
        '
        'ColMesec
        '
        Me.ColMesec.HeaderText = "Month"
        Me.ColMesec.Name = "ColMesec"
        Me.ColMesec.ReadOnly = True
        Me.ColMesec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColMesec.Width = 62
        '
        'ColDanaGrejanja
        '
        Me.ColDanaGrejanja.HeaderText = "Heating days"
        Me.ColDanaGrejanja.Name = "ColDanaGrejanja"
        Me.ColDanaGrejanja.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColDanaGrejanja.Width = 62
        '
        'ColTe
        '
        Me.ColTe.HeaderText = "Θe [°C]"
        Me.ColTe.Name = "ColTe"
        Me.ColTe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTe.Width = 62
        '
        'ColTeHDD
        '
        Me.ColTeHDD.HeaderText = "Θe,hdd [°C]"
        Me.ColTeHDD.Name = "ColTeHDD"
        Me.ColTeHDD.ReadOnly = True
        Me.ColTeHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTeHDD.Width = 62
        '
        'ColHDD
        '
        Me.ColHDD.HeaderText = "HDD"
        Me.ColHDD.Name = "ColHDD"
        Me.ColHDD.ReadOnly = True
        Me.ColHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColHDD.Width = 62
        '
        'ColTi
        '
        Me.ColTi.HeaderText = "Θi [°C]"
        Me.ColTi.Name = "ColTi"
        Me.ColTi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTi.Width = 62
        '
        'ColFiI
        '
        Me.ColFiI.HeaderText = "φi [%]"
        Me.ColFiI.Name = "ColFiI"
        Me.ColFiI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColFiI.Width = 62
        '
        'ColPi
        '
        Me.ColPi.HeaderText = "pi [kPa]"
        Me.ColPi.Name = "ColPi"
        Me.ColPi.ReadOnly = True
        Me.ColPi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColPi.Width = 62
        '
        'ColPsat
        '
        Me.ColPsat.HeaderText = "psat,min [kPa]"
        Me.ColPsat.Name = "ColPsat"
        Me.ColPsat.ReadOnly = True
        Me.ColPsat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColPsat.Width = 62
        '
        'ColTsiMin
        '
        Me.ColTsiMin.HeaderText = "Θsi,min [°C]"
        Me.ColTsiMin.Name = "ColTsiMin"
        Me.ColTsiMin.ReadOnly = True
        Me.ColTsiMin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTsiMin.Width = 62
        '
        'ColfRsi
        '
        Me.ColfRsi.HeaderText = "fRsi,min"
        Me.ColfRsi.Name = "ColfRsi"
        Me.ColfRsi.ReadOnly = True
        Me.ColfRsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColfRsi.Width = 62
        '
        'ColTsi
        '
        Me.ColTsi.HeaderText = "Θsi [°C]"
        Me.ColTsi.Name = "ColTsi"
        Me.ColTsi.ReadOnly = True
        Me.ColTsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTsi.Width = 62
        '
        'ColOK
        '
        Me.ColOK.HeaderText = "OK"
        Me.ColOK.Name = "ColOK"
        Me.ColOK.ReadOnly = True
        Me.ColOK.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColOK.Width = 62
        '
        'TabPageB3
        '
        Me.TabPageB3.Controls.Add(Me.LabelB3)
        Me.TabPageB3.Controls.Add(Me.LabelRoomVolume)
        Me.TabPageB3.Controls.Add(Me.TextBoxB3V)
        Me.TabPageB3.Controls.Add(Me.LabelMoistureProductionRate)
        Me.TabPageB3.Controls.Add(Me.TextBoxB3G)
        Me.TabPageB3.Controls.Add(Me.ButtonConstN)
        Me.TabPageB3.Controls.Add(Me.ButtonVariableN)
        Me.TabPageB3.Controls.Add(Me.CheckBoxOnlyForHD)
        Me.TabPageB3.Controls.Add(Me.ButtonImportB3Data)
        Me.TabPageB3.Controls.Add(Me.DataGridB3)
        Me.TabPageB3.Controls.Add(Me.LabelB3Status)
        Me.TabPageB3.Controls.Add(Me.LinkLabelB3)
        Me.TabPageB3.Controls.Add(Me.LabelB3Source)
        Me.TabPageB3.Location = New System.Drawing.Point(4, 25)
        Me.TabPageB3.Name = "TabPageB3"
        Me.TabPageB3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB3.Size = New System.Drawing.Size(992, 671)
        Me.TabPageB3.TabIndex = 13
        Me.TabPageB3.Text = "B3"
        Me.TabPageB3.UseVisualStyleBackColor = True
        '
        'LabelB3
        '
        Me.LabelB3.AutoSize = True
        Me.LabelB3.Location = New System.Drawing.Point(8, 8)
        Me.LabelB3.Name = "LabelB3"
        Me.LabelB3.Size = New System.Drawing.Size(600, 16)
        Me.LabelB3.TabIndex = 14
        Me.LabelB3.Text = "Table B3 - moisture production rate G and room volume V: critical surface humidity (Θsi ≥ Θsi,min)"
        '
        'LabelRoomVolume
        '
        Me.LabelRoomVolume.AutoSize = True
        Me.LabelRoomVolume.Location = New System.Drawing.Point(8, 34)
        Me.LabelRoomVolume.Name = "LabelRoomVolume"
        Me.LabelRoomVolume.Size = New System.Drawing.Size(50, 16)
        Me.LabelRoomVolume.TabIndex = 15
        Me.LabelRoomVolume.Text = "V [m³]"
        '
        'TextBoxB3V
        '
        Me.TextBoxB3V.Location = New System.Drawing.Point(60, 30)
        Me.TextBoxB3V.Name = "TextBoxB3V"
        Me.TextBoxB3V.Size = New System.Drawing.Size(70, 22)
        Me.TextBoxB3V.TabIndex = 16
        Me.TextBoxB3V.Text = ""
        '
        'LabelMoistureProductionRate
        '
        Me.LabelMoistureProductionRate.AutoSize = True
        Me.LabelMoistureProductionRate.Location = New System.Drawing.Point(140, 34)
        Me.LabelMoistureProductionRate.Name = "LabelMoistureProductionRate"
        Me.LabelMoistureProductionRate.Size = New System.Drawing.Size(60, 16)
        Me.LabelMoistureProductionRate.TabIndex = 17
        Me.LabelMoistureProductionRate.Text = "G [kg/h]"
        '
        'TextBoxB3G
        '
        Me.TextBoxB3G.Location = New System.Drawing.Point(205, 30)
        Me.TextBoxB3G.Name = "TextBoxB3G"
        Me.TextBoxB3G.Size = New System.Drawing.Size(70, 22)
        Me.TextBoxB3G.TabIndex = 18
        Me.TextBoxB3G.Text = ""
        '
        'ButtonConstN
        '
        Me.ButtonConstN.UseVisualStyleBackColor = True
        Me.ButtonConstN.Location = New System.Drawing.Point(290, 29)
        Me.ButtonConstN.Name = "ButtonConstN"
        Me.ButtonConstN.Size = New System.Drawing.Size(90, 26)
        Me.ButtonConstN.TabIndex = 19
        Me.ButtonConstN.Text = "n = 0.5"
        '
        'ButtonVariableN
        '
        Me.ButtonVariableN.UseVisualStyleBackColor = True
        Me.ButtonVariableN.Location = New System.Drawing.Point(386, 29)
        Me.ButtonVariableN.Name = "ButtonVariableN"
        Me.ButtonVariableN.Size = New System.Drawing.Size(130, 26)
        Me.ButtonVariableN.TabIndex = 20
        Me.ButtonVariableN.Text = "n = 0.2 + 0.04·Θe"
        '
        'CheckBoxOnlyForHD
        '
        Me.CheckBoxOnlyForHD.AutoSize = True
        Me.CheckBoxOnlyForHD.UseVisualStyleBackColor = True
        Me.CheckBoxOnlyForHD.Location = New System.Drawing.Point(526, 32)
        Me.CheckBoxOnlyForHD.Name = "CheckBoxOnlyForHD"
        Me.CheckBoxOnlyForHD.Size = New System.Drawing.Size(160, 20)
        Me.CheckBoxOnlyForHD.TabIndex = 21
        Me.CheckBoxOnlyForHD.Text = "Only heating months"
        '
        'ButtonImportB3Data
        '
        Me.ButtonImportB3Data.UseVisualStyleBackColor = True
        Me.ButtonImportB3Data.Location = New System.Drawing.Point(700, 29)
        Me.ButtonImportB3Data.Name = "ButtonImportB3Data"
        Me.ButtonImportB3Data.Size = New System.Drawing.Size(140, 26)
        Me.ButtonImportB3Data.TabIndex = 22
        Me.ButtonImportB3Data.Text = "Import B3 data"
        '
        'DataGridB3
        '
        Me.DataGridB3.AllowUserToAddRows = False
        Me.DataGridB3.AllowUserToDeleteRows = False
        Me.DataGridB3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridB3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridB3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColB3Month, Me.ColB3HD, Me.ColB3Te, Me.ColB3TeHDD, Me.ColB3HDD, Me.ColB3FiE, Me.ColB3Pe, Me.ColB3n, Me.ColB3dp, Me.ColB3Pi, Me.ColB3Psat, Me.ColB3TsiMin, Me.ColB3Ti, Me.ColB3fRsi, Me.ColB3Tsi, Me.ColB3OK})
        Me.DataGridB3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridB3.Location = New System.Drawing.Point(8, 60)
        Me.DataGridB3.Name = "DataGridB3"
        Me.DataGridB3.RowHeadersWidth = 20
        Me.DataGridB3.Size = New System.Drawing.Size(976, 520)
        Me.DataGridB3.TabIndex = 23
        '
        'ColB3Month
        '
        Me.ColB3Month.HeaderText = "Month"
        Me.ColB3Month.Name = "ColB3Month"
        Me.ColB3Month.ReadOnly = True
        Me.ColB3Month.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Month.Width = 62
        '
        'ColB3HD
        '
        Me.ColB3HD.HeaderText = "Heating days"
        Me.ColB3HD.Name = "ColB3HD"
        Me.ColB3HD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3HD.Width = 62
        '
        'ColB3Te
        '
        Me.ColB3Te.HeaderText = "Θe [°C]"
        Me.ColB3Te.Name = "ColB3Te"
        Me.ColB3Te.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Te.Width = 62
        '
        'ColB3TeHDD
        '
        Me.ColB3TeHDD.HeaderText = "Θe,hdd [°C]"
        Me.ColB3TeHDD.Name = "ColB3TeHDD"
        Me.ColB3TeHDD.ReadOnly = True
        Me.ColB3TeHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3TeHDD.Width = 62
        '
        'ColB3HDD
        '
        Me.ColB3HDD.HeaderText = "HDD"
        Me.ColB3HDD.Name = "ColB3HDD"
        Me.ColB3HDD.ReadOnly = True
        Me.ColB3HDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3HDD.Width = 62
        '
        'ColB3FiE
        '
        Me.ColB3FiE.HeaderText = "φe [%]"
        Me.ColB3FiE.Name = "ColB3FiE"
        Me.ColB3FiE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3FiE.Width = 62
        '
        'ColB3Pe
        '
        Me.ColB3Pe.HeaderText = "pe [kPa]"
        Me.ColB3Pe.Name = "ColB3Pe"
        Me.ColB3Pe.ReadOnly = True
        Me.ColB3Pe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Pe.Width = 62
        '
        'ColB3n
        '
        Me.ColB3n.HeaderText = "n [1/h]"
        Me.ColB3n.Name = "ColB3n"
        Me.ColB3n.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3n.Width = 62
        '
        'ColB3dp
        '
        Me.ColB3dp.HeaderText = "Δp [kPa]"
        Me.ColB3dp.Name = "ColB3dp"
        Me.ColB3dp.ReadOnly = True
        Me.ColB3dp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3dp.Width = 62
        '
        'ColB3Pi
        '
        Me.ColB3Pi.HeaderText = "pi [kPa]"
        Me.ColB3Pi.Name = "ColB3Pi"
        Me.ColB3Pi.ReadOnly = True
        Me.ColB3Pi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Pi.Width = 62
        '
        'ColB3Psat
        '
        Me.ColB3Psat.HeaderText = "psat,min [kPa]"
        Me.ColB3Psat.Name = "ColB3Psat"
        Me.ColB3Psat.ReadOnly = True
        Me.ColB3Psat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Psat.Width = 62
        '
        'ColB3TsiMin
        '
        Me.ColB3TsiMin.HeaderText = "Θsi,min [°C]"
        Me.ColB3TsiMin.Name = "ColB3TsiMin"
        Me.ColB3TsiMin.ReadOnly = True
        Me.ColB3TsiMin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3TsiMin.Width = 62
        '
        'ColB3Ti
        '
        Me.ColB3Ti.HeaderText = "Θi [°C]"
        Me.ColB3Ti.Name = "ColB3Ti"
        Me.ColB3Ti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Ti.Width = 62
        '
        'ColB3fRsi
        '
        Me.ColB3fRsi.HeaderText = "fRsi,min"
        Me.ColB3fRsi.Name = "ColB3fRsi"
        Me.ColB3fRsi.ReadOnly = True
        Me.ColB3fRsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3fRsi.Width = 62
        '
        'ColB3Tsi
        '
        Me.ColB3Tsi.HeaderText = "Θsi [°C]"
        Me.ColB3Tsi.Name = "ColB3Tsi"
        Me.ColB3Tsi.ReadOnly = True
        Me.ColB3Tsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3Tsi.Width = 62
        '
        'ColB3OK
        '
        Me.ColB3OK.HeaderText = "OK"
        Me.ColB3OK.Name = "ColB3OK"
        Me.ColB3OK.ReadOnly = True
        Me.ColB3OK.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB3OK.Width = 62
        '
        'LabelB3Status
        '
        Me.LabelB3Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelB3Status.AutoSize = True
        Me.LabelB3Status.Location = New System.Drawing.Point(8, 588)
        Me.LabelB3Status.Name = "LabelB3Status"
        Me.LabelB3Status.Size = New System.Drawing.Size(700, 16)
        Me.LabelB3Status.TabIndex = 24
        Me.LabelB3Status.Text = ""
        '
        'LinkLabelB3
        '
        Me.LinkLabelB3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelB3.AutoSize = True
        Me.LinkLabelB3.Visible = False
        Me.LinkLabelB3.Location = New System.Drawing.Point(8, 608)
        Me.LinkLabelB3.Name = "LinkLabelB3"
        Me.LinkLabelB3.Size = New System.Drawing.Size(700, 16)
        Me.LinkLabelB3.TabIndex = 25
        Me.LinkLabelB3.Text = ""
        '
        'LabelB3Source
        '
        Me.LabelB3Source.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelB3Source.AutoSize = True
        Me.LabelB3Source.Visible = False
        Me.LabelB3Source.Location = New System.Drawing.Point(8, 628)
        Me.LabelB3Source.Name = "LabelB3Source"
        Me.LabelB3Source.Size = New System.Drawing.Size(700, 16)
        Me.LabelB3Source.TabIndex = 26
        Me.LabelB3Source.Text = ""
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewSymbolsAndUnits)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(992, 671)
        Me.TabPage1.TabIndex = 27
        Me.TabPage1.Text = "Symbols and units"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridViewSymbolsAndUnits
        '
        Me.DataGridViewSymbolsAndUnits.AllowUserToAddRows = False
        Me.DataGridViewSymbolsAndUnits.AllowUserToDeleteRows = False
        Me.DataGridViewSymbolsAndUnits.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSymbolsAndUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSymbolsAndUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSymbol, Me.ColumnQuantity, Me.ColumnUnit, Me.ColumnFurmula, Me.ColumnDescr})
        Me.DataGridViewSymbolsAndUnits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSymbolsAndUnits.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewSymbolsAndUnits.Name = "DataGridViewSymbolsAndUnits"
        Me.DataGridViewSymbolsAndUnits.ReadOnly = True
        Me.DataGridViewSymbolsAndUnits.RowHeadersWidth = 20
        Me.DataGridViewSymbolsAndUnits.Size = New System.Drawing.Size(986, 665)
        Me.DataGridViewSymbolsAndUnits.TabIndex = 28
        '
        'ColumnSymbol
        '
        Me.ColumnSymbol.HeaderText = "Symbol"
        Me.ColumnSymbol.Name = "ColumnSymbol"
        Me.ColumnSymbol.ReadOnly = True
        Me.ColumnSymbol.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSymbol.Width = 70
        '
        'ColumnQuantity
        '
        Me.ColumnQuantity.HeaderText = "Quantity"
        Me.ColumnQuantity.Name = "ColumnQuantity"
        Me.ColumnQuantity.ReadOnly = True
        Me.ColumnQuantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQuantity.Width = 160
        '
        'ColumnUnit
        '
        Me.ColumnUnit.HeaderText = "Unit"
        Me.ColumnUnit.Name = "ColumnUnit"
        Me.ColumnUnit.ReadOnly = True
        Me.ColumnUnit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUnit.Width = 70
        '
        'ColumnFurmula
        '
        Me.ColumnFurmula.HeaderText = "Formula"
        Me.ColumnFurmula.Name = "ColumnFurmula"
        Me.ColumnFurmula.ReadOnly = True
        Me.ColumnFurmula.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFurmula.Width = 160
        '
        'ColumnDescr
        '
        Me.ColumnDescr.HeaderText = "Description"
        Me.ColumnDescr.Name = "ColumnDescr"
        Me.ColumnDescr.ReadOnly = True
        Me.ColumnDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDescr.Width = 300
        '
        'TabPageLayers
        '
        Me.TabPageLayers.Controls.Add(Me.DataGridViewSlojevi)
        Me.TabPageLayers.Controls.Add(Me.LabelMesec)
        Me.TabPageLayers.Controls.Add(Me.ComboBoxMesec)
        Me.TabPageLayers.Controls.Add(Me.LabelG)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif)
        Me.TabPageLayers.Controls.Add(Me.GroupBox1)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif1)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif2)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif3)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif4)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif5)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif6)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif7)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif8)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif9)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif10)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif11)
        Me.TabPageLayers.Controls.Add(Me.PictureBoxDif12)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec1)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec2)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec3)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec4)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec5)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec6)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec7)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec8)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec9)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec10)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec11)
        Me.TabPageLayers.Controls.Add(Me.ButtonMesec12)
        Me.TabPageLayers.AutoScroll = True
        Me.TabPageLayers.Location = New System.Drawing.Point(4, 25)
        Me.TabPageLayers.Name = "TabPageLayers"
        Me.TabPageLayers.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLayers.Size = New System.Drawing.Size(992, 671)
        Me.TabPageLayers.TabIndex = 29
        Me.TabPageLayers.Text = "Layers"
        Me.TabPageLayers.UseVisualStyleBackColor = True
        '
        'DataGridViewSlojevi
        '
        Me.DataGridViewSlojevi.AllowUserToAddRows = False
        Me.DataGridViewSlojevi.AllowUserToDeleteRows = False
        Me.DataGridViewSlojevi.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSlojevi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSlojevi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColLayerNum, Me.ColLayerSifra, Me.ColLayerDeb, Me.ColLayerOpis, Me.ColLayerRo, Me.ColLayerCe, Me.ColLayerLa, Me.ColLayerMi, Me.ColLayerR, Me.ColumndT, Me.ColumnT, Me.ColumndTdif, Me.ColumnTdif, Me.ColumnDeltaPsat, Me.ColumnPsat, Me.ColumnPie, Me.ColLayerSd, Me.ColumnG})
        Me.DataGridViewSlojevi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewSlojevi.Location = New System.Drawing.Point(8, 8)
        Me.DataGridViewSlojevi.Name = "DataGridViewSlojevi"
        Me.DataGridViewSlojevi.RowHeadersWidth = 20
        Me.DataGridViewSlojevi.Size = New System.Drawing.Size(976, 220)
        Me.DataGridViewSlojevi.TabIndex = 30
        '
        'ColLayerNum
        '
        Me.ColLayerNum.HeaderText = "Num"
        Me.ColLayerNum.Name = "ColLayerNum"
        Me.ColLayerNum.ReadOnly = True
        Me.ColLayerNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerNum.Width = 62
        '
        'ColLayerSifra
        '
        Me.ColLayerSifra.HeaderText = "Sifra"
        Me.ColLayerSifra.Name = "ColLayerSifra"
        Me.ColLayerSifra.ReadOnly = True
        Me.ColLayerSifra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerSifra.Width = 62
        '
        'ColLayerDeb
        '
        Me.ColLayerDeb.HeaderText = "d(cm)"
        Me.ColLayerDeb.Name = "ColLayerDeb"
        Me.ColLayerDeb.ReadOnly = True
        Me.ColLayerDeb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerDeb.Width = 62
        '
        'ColLayerOpis
        '
        Me.ColLayerOpis.HeaderText = "Opis"
        Me.ColLayerOpis.Name = "ColLayerOpis"
        Me.ColLayerOpis.ReadOnly = True
        Me.ColLayerOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerOpis.Width = 62
        '
        'ColLayerRo
        '
        Me.ColLayerRo.HeaderText = "ro"
        Me.ColLayerRo.Name = "ColLayerRo"
        Me.ColLayerRo.ReadOnly = True
        Me.ColLayerRo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerRo.Width = 62
        '
        'ColLayerCe
        '
        Me.ColLayerCe.HeaderText = "ce"
        Me.ColLayerCe.Name = "ColLayerCe"
        Me.ColLayerCe.ReadOnly = True
        Me.ColLayerCe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerCe.Width = 62
        '
        'ColLayerLa
        '
        Me.ColLayerLa.HeaderText = "La"
        Me.ColLayerLa.Name = "ColLayerLa"
        Me.ColLayerLa.ReadOnly = True
        Me.ColLayerLa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerLa.Width = 62
        '
        'ColLayerMi
        '
        Me.ColLayerMi.HeaderText = "mi"
        Me.ColLayerMi.Name = "ColLayerMi"
        Me.ColLayerMi.ReadOnly = True
        Me.ColLayerMi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerMi.Width = 62
        '
        'ColLayerR
        '
        Me.ColLayerR.HeaderText = "R"
        Me.ColLayerR.Name = "ColLayerR"
        Me.ColLayerR.ReadOnly = True
        Me.ColLayerR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerR.Width = 62
        '
        'ColumndT
        '
        Me.ColumndT.HeaderText = "dT"
        Me.ColumndT.Name = "ColumndT"
        Me.ColumndT.ReadOnly = True
        Me.ColumndT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumndT.Width = 62
        '
        'ColumnT
        '
        Me.ColumnT.HeaderText = "T"
        Me.ColumnT.Name = "ColumnT"
        Me.ColumnT.ReadOnly = True
        Me.ColumnT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnT.Width = 62
        '
        'ColumndTdif
        '
        Me.ColumndTdif.HeaderText = "dT,dif"
        Me.ColumndTdif.Name = "ColumndTdif"
        Me.ColumndTdif.ReadOnly = True
        Me.ColumndTdif.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumndTdif.Width = 62
        '
        'ColumnTdif
        '
        Me.ColumnTdif.HeaderText = "T,dif"
        Me.ColumnTdif.Name = "ColumnTdif"
        Me.ColumnTdif.ReadOnly = True
        Me.ColumnTdif.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTdif.Width = 62
        '
        'ColumnDeltaPsat
        '
        Me.ColumnDeltaPsat.HeaderText = "Δpsat"
        Me.ColumnDeltaPsat.Name = "ColumnDeltaPsat"
        Me.ColumnDeltaPsat.ReadOnly = True
        Me.ColumnDeltaPsat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDeltaPsat.Width = 62
        '
        'ColumnPsat
        '
        Me.ColumnPsat.HeaderText = "psat"
        Me.ColumnPsat.Name = "ColumnPsat"
        Me.ColumnPsat.ReadOnly = True
        Me.ColumnPsat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsat.Width = 62
        '
        'ColumnPie
        '
        Me.ColumnPie.HeaderText = "p i/e"
        Me.ColumnPie.Name = "ColumnPie"
        Me.ColumnPie.ReadOnly = True
        Me.ColumnPie.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPie.Width = 62
        '
        'ColLayerSd
        '
        Me.ColLayerSd.HeaderText = "sd"
        Me.ColLayerSd.Name = "ColLayerSd"
        Me.ColLayerSd.ReadOnly = True
        Me.ColLayerSd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColLayerSd.Width = 62
        '
        'ColumnG
        '
        Me.ColumnG.HeaderText = "g"
        Me.ColumnG.Name = "ColumnG"
        Me.ColumnG.ReadOnly = True
        Me.ColumnG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnG.Width = 62
        '
        'LabelMesec
        '
        Me.LabelMesec.AutoSize = True
        Me.LabelMesec.Location = New System.Drawing.Point(8, 240)
        Me.LabelMesec.Name = "LabelMesec"
        Me.LabelMesec.Size = New System.Drawing.Size(50, 16)
        Me.LabelMesec.TabIndex = 31
        Me.LabelMesec.Text = "Month"
        '
        'ComboBoxMesec
        '
        Me.ComboBoxMesec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMesec.FormattingEnabled = True
        Me.ComboBoxMesec.Location = New System.Drawing.Point(60, 236)
        Me.ComboBoxMesec.Name = "ComboBoxMesec"
        Me.ComboBoxMesec.Size = New System.Drawing.Size(60, 24)
        Me.ComboBoxMesec.TabIndex = 32
        '
        'LabelG
        '
        Me.LabelG.AutoSize = True
        Me.LabelG.Location = New System.Drawing.Point(140, 240)
        Me.LabelG.Name = "LabelG"
        Me.LabelG.Size = New System.Drawing.Size(200, 16)
        Me.LabelG.TabIndex = 33
        Me.LabelG.Text = ""
        '
        'PictureBoxDif
        '
        Me.PictureBoxDif.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif.Location = New System.Drawing.Point(8, 266)
        Me.PictureBoxDif.Name = "PictureBoxDif"
        Me.PictureBoxDif.Size = New System.Drawing.Size(400, 330)
        Me.PictureBoxDif.TabIndex = 34
        '
        'PictureBoxDif1
        '
        Me.PictureBoxDif1.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif1.Location = New System.Drawing.Point(420, 266)
        Me.PictureBoxDif1.Name = "PictureBoxDif1"
        Me.PictureBoxDif1.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif1.TabIndex = 35
        '
        'ButtonMesec1
        '
        Me.ButtonMesec1.UseVisualStyleBackColor = True
        Me.ButtonMesec1.Location = New System.Drawing.Point(420, 408)
        Me.ButtonMesec1.Name = "ButtonMesec1"
        Me.ButtonMesec1.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec1.TabIndex = 36
        Me.ButtonMesec1.Text = "1"
        '
        'PictureBoxDif2
        '
        Me.PictureBoxDif2.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif2.Location = New System.Drawing.Point(514, 266)
        Me.PictureBoxDif2.Name = "PictureBoxDif2"
        Me.PictureBoxDif2.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif2.TabIndex = 37
        '
        'ButtonMesec2
        '
        Me.ButtonMesec2.UseVisualStyleBackColor = True
        Me.ButtonMesec2.Location = New System.Drawing.Point(514, 408)
        Me.ButtonMesec2.Name = "ButtonMesec2"
        Me.ButtonMesec2.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec2.TabIndex = 38
        Me.ButtonMesec2.Text = "2"
        '
        'PictureBoxDif3
        '
        Me.PictureBoxDif3.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif3.Location = New System.Drawing.Point(608, 266)
        Me.PictureBoxDif3.Name = "PictureBoxDif3"
        Me.PictureBoxDif3.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif3.TabIndex = 39
        '
        'ButtonMesec3
        '
        Me.ButtonMesec3.UseVisualStyleBackColor = True
        Me.ButtonMesec3.Location = New System.Drawing.Point(608, 408)
        Me.ButtonMesec3.Name = "ButtonMesec3"
        Me.ButtonMesec3.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec3.TabIndex = 40
        Me.ButtonMesec3.Text = "3"
        '
        'PictureBoxDif4
        '
        Me.PictureBoxDif4.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif4.Location = New System.Drawing.Point(702, 266)
        Me.PictureBoxDif4.Name = "PictureBoxDif4"
        Me.PictureBoxDif4.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif4.TabIndex = 41
        '
        'ButtonMesec4
        '
        Me.ButtonMesec4.UseVisualStyleBackColor = True
        Me.ButtonMesec4.Location = New System.Drawing.Point(702, 408)
        Me.ButtonMesec4.Name = "ButtonMesec4"
        Me.ButtonMesec4.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec4.TabIndex = 42
        Me.ButtonMesec4.Text = "4"
        '
        'PictureBoxDif5
        '
        Me.PictureBoxDif5.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif5.Location = New System.Drawing.Point(796, 266)
        Me.PictureBoxDif5.Name = "PictureBoxDif5"
        Me.PictureBoxDif5.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif5.TabIndex = 43
        '
        'ButtonMesec5
        '
        Me.ButtonMesec5.UseVisualStyleBackColor = True
        Me.ButtonMesec5.Location = New System.Drawing.Point(796, 408)
        Me.ButtonMesec5.Name = "ButtonMesec5"
        Me.ButtonMesec5.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec5.TabIndex = 44
        Me.ButtonMesec5.Text = "5"
        '
        'PictureBoxDif6
        '
        Me.PictureBoxDif6.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif6.Location = New System.Drawing.Point(890, 266)
        Me.PictureBoxDif6.Name = "PictureBoxDif6"
        Me.PictureBoxDif6.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif6.TabIndex = 45
        '
        'ButtonMesec6
        '
        Me.ButtonMesec6.UseVisualStyleBackColor = True
        Me.ButtonMesec6.Location = New System.Drawing.Point(890, 408)
        Me.ButtonMesec6.Name = "ButtonMesec6"
        Me.ButtonMesec6.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec6.TabIndex = 46
        Me.ButtonMesec6.Text = "6"
        '
        'PictureBoxDif7
        '
        Me.PictureBoxDif7.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif7.Location = New System.Drawing.Point(420, 436)
        Me.PictureBoxDif7.Name = "PictureBoxDif7"
        Me.PictureBoxDif7.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif7.TabIndex = 47
        '
        'ButtonMesec7
        '
        Me.ButtonMesec7.UseVisualStyleBackColor = True
        Me.ButtonMesec7.Location = New System.Drawing.Point(420, 578)
        Me.ButtonMesec7.Name = "ButtonMesec7"
        Me.ButtonMesec7.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec7.TabIndex = 48
        Me.ButtonMesec7.Text = "7"
        '
        'PictureBoxDif8
        '
        Me.PictureBoxDif8.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif8.Location = New System.Drawing.Point(514, 436)
        Me.PictureBoxDif8.Name = "PictureBoxDif8"
        Me.PictureBoxDif8.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif8.TabIndex = 49
        '
        'ButtonMesec8
        '
        Me.ButtonMesec8.UseVisualStyleBackColor = True
        Me.ButtonMesec8.Location = New System.Drawing.Point(514, 578)
        Me.ButtonMesec8.Name = "ButtonMesec8"
        Me.ButtonMesec8.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec8.TabIndex = 50
        Me.ButtonMesec8.Text = "8"
        '
        'PictureBoxDif9
        '
        Me.PictureBoxDif9.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif9.Location = New System.Drawing.Point(608, 436)
        Me.PictureBoxDif9.Name = "PictureBoxDif9"
        Me.PictureBoxDif9.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif9.TabIndex = 51
        '
        'ButtonMesec9
        '
        Me.ButtonMesec9.UseVisualStyleBackColor = True
        Me.ButtonMesec9.Location = New System.Drawing.Point(608, 578)
        Me.ButtonMesec9.Name = "ButtonMesec9"
        Me.ButtonMesec9.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec9.TabIndex = 52
        Me.ButtonMesec9.Text = "9"
        '
        'PictureBoxDif10
        '
        Me.PictureBoxDif10.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif10.Location = New System.Drawing.Point(702, 436)
        Me.PictureBoxDif10.Name = "PictureBoxDif10"
        Me.PictureBoxDif10.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif10.TabIndex = 53
        '
        'ButtonMesec10
        '
        Me.ButtonMesec10.UseVisualStyleBackColor = True
        Me.ButtonMesec10.Location = New System.Drawing.Point(702, 578)
        Me.ButtonMesec10.Name = "ButtonMesec10"
        Me.ButtonMesec10.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec10.TabIndex = 54
        Me.ButtonMesec10.Text = "10"
        '
        'PictureBoxDif11
        '
        Me.PictureBoxDif11.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif11.Location = New System.Drawing.Point(796, 436)
        Me.PictureBoxDif11.Name = "PictureBoxDif11"
        Me.PictureBoxDif11.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif11.TabIndex = 55
        '
        'ButtonMesec11
        '
        Me.ButtonMesec11.UseVisualStyleBackColor = True
        Me.ButtonMesec11.Location = New System.Drawing.Point(796, 578)
        Me.ButtonMesec11.Name = "ButtonMesec11"
        Me.ButtonMesec11.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec11.TabIndex = 56
        Me.ButtonMesec11.Text = "11"
        '
        'PictureBoxDif12
        '
        Me.PictureBoxDif12.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxDif12.Location = New System.Drawing.Point(890, 436)
        Me.PictureBoxDif12.Name = "PictureBoxDif12"
        Me.PictureBoxDif12.Size = New System.Drawing.Size(90, 140)
        Me.PictureBoxDif12.TabIndex = 57
        '
        'ButtonMesec12
        '
        Me.ButtonMesec12.UseVisualStyleBackColor = True
        Me.ButtonMesec12.Location = New System.Drawing.Point(890, 578)
        Me.ButtonMesec12.Name = "ButtonMesec12"
        Me.ButtonMesec12.Size = New System.Drawing.Size(90, 24)
        Me.ButtonMesec12.TabIndex = 58
        Me.ButtonMesec12.Text = "12"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxCase)
        Me.GroupBox1.Controls.Add(Me.ButtonResetData)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 604)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 56)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data"
        '
        'ButtonResetData
        '
        Me.ButtonResetData.UseVisualStyleBackColor = True
        Me.ButtonResetData.Location = New System.Drawing.Point(8, 20)
        Me.ButtonResetData.Name = "ButtonResetData"
        Me.ButtonResetData.Size = New System.Drawing.Size(180, 26)
        Me.ButtonResetData.TabIndex = 60
        Me.ButtonResetData.Text = "Reset data (project)"
        '
        'ComboBoxCase
        '
        Me.ComboBoxCase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCase.FormattingEnabled = True
        Me.ComboBoxCase.Items.AddRange(New Object() {"-", "C"})
        Me.ComboBoxCase.Location = New System.Drawing.Point(200, 21)
        Me.ComboBoxCase.Name = "ComboBoxCase"
        Me.ComboBoxCase.Size = New System.Drawing.Size(120, 24)
        Me.ComboBoxCase.TabIndex = 61
        '
        'FormEN13788
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormEN13788"
        Me.Text = "EN ISO 13788"
        CType(Me.DataGridB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSymbolsAndUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSlojevi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDif12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageB1.ResumeLayout(False)
        Me.TabPageB1.PerformLayout()
        Me.TabPageB2.ResumeLayout(False)
        Me.TabPageB2.PerformLayout()
        Me.TabPageB3.ResumeLayout(False)
        Me.TabPageB3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPageLayers.ResumeLayout(False)
        Me.TabPageLayers.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
