Partial Class FormProzori
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTipProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSirinaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnVisinaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnObimProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPovrsinaProzora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSirinaRama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPovrsinaRama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFrameFactor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDuzinaFuga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPovrsinaStakla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnObimStakla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPsi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSirina1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSirina2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSirina3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSirina4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnVisina1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnVisina2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnVisina3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnVisina4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnIDrama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOznakaSpecifikacije = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOznakaTermo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBrojKomada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKlasaSpojeva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKoefPropustljivosti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPom7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPom8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBoxTipProzora = New System.Windows.Forms.ComboBox()
        Me.LabelSelectedRow = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonMoveUp = New System.Windows.Forms.Button()
        Me.ButtonMoveDown = New System.Windows.Forms.Button()
        Me.ButtonVentCodeRead = New System.Windows.Forms.Button()
        Me.TrackBarSc = New System.Windows.Forms.TrackBar()
        Me.LabelSelectedCol = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxMaterijalOkvira = New System.Windows.Forms.ComboBox()
        Me.ButtonUgOK = New System.Windows.Forms.Button()
        Me.LabelUgIzabrano = New System.Windows.Forms.Label()
        Me.LabelUfMetalIzabrano = New System.Windows.Forms.Label()
        Me.ButtonUfMetalOK = New System.Windows.Forms.Button()
        Me.LabelUfPVCIzabrano = New System.Windows.Forms.Label()
        Me.ButtonUfPVCok = New System.Windows.Forms.Button()
        Me.LabelUfDrvoIzabrano = New System.Windows.Forms.Label()
        Me.ButtonUfDrvoOK = New System.Windows.Forms.Button()
        Me.LabelPsiIzabrano = New System.Windows.Forms.Label()
        Me.ButtonPsiOK = New System.Windows.Forms.Button()
        Me.TextBoxProzoriCode = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridViewPsi = New System.Windows.Forms.DataGridView()
        Me.ColumnPsiOkvir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPsi1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPsi2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LabelNaslovPsi = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridViewUfDrvo = New System.Windows.Forms.DataGridView()
        Me.DataGridViewUfDrvoColumnDebljina = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDrvoUfMin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDrvoUf2Min = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelNaslovDrveniOkvir = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridViewUfPVC = New System.Windows.Forms.DataGridView()
        Me.ColumnPVCProfil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPVCUfMin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPVCUfMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelNaslovPVCokvir = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridViewUfMetalni = New System.Windows.Forms.DataGridView()
        Me.ColumnMetalniVrsta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMetalniUfMin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMetalniUfMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelNaslovMetalniOkvir = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.DataGridViewUg = New System.Windows.Forms.DataGridView()
        Me.ColumnTipStaklaIzabrano = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUgIzabrano = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnGminIzabrano = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnGmaxIzabrano = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelNaslovUg = New System.Windows.Forms.Label()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusKomentarProzori = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarSc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPsi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridViewUfDrvo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridViewUfPVC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridViewUfMetalni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridViewUg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnTipProzora, Me.ColumnSirinaProzora, Me.ColumnVisinaProzora, Me.ColumnObimProzora, Me.ColumnPovrsinaProzora, Me.ColumnSirinaRama, Me.ColumnPovrsinaRama, Me.ColumnFrameFactor, Me.ColumnDuzinaFuga, Me.ColumnPovrsinaStakla, Me.ColumnObimStakla, Me.ColumnPsi, Me.ColumnUf, Me.ColumnUg, Me.ColumnUw, Me.ColumnSirina1, Me.ColumnSirina2, Me.ColumnSirina3, Me.ColumnSirina4, Me.ColumnVisina1, Me.ColumnVisina2, Me.ColumnVisina3, Me.ColumnVisina4, Me.ColumnIDrama, Me.ColumnOznakaSpecifikacije, Me.ColumnOznakaTermo, Me.ColumnBrojKomada, Me.ColumnKlasaSpojeva, Me.ColumnKoefPropustljivosti, Me.ColumnPom7, Me.ColumnPom8})
        Me.DataGridView1.Location = New System.Drawing.Point(205, 45)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1000, 315)
        Me.DataGridView1.TabIndex = 194
        '
        'ColumnNum
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnNum.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 30
        '
        'ColumnTipProzora
        '
        Me.ColumnTipProzora.HeaderText = "Tip"
        Me.ColumnTipProzora.Name = "ColumnTipProzora"
        Me.ColumnTipProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTipProzora.Width = 40
        '
        'ColumnSirinaProzora
        '
        Me.ColumnSirinaProzora.HeaderText = "Sirina [cm]"
        Me.ColumnSirinaProzora.Name = "ColumnSirinaProzora"
        Me.ColumnSirinaProzora.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnSirinaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSirinaProzora.Width = 50
        '
        'ColumnVisinaProzora
        '
        Me.ColumnVisinaProzora.HeaderText = "Visina [cm]"
        Me.ColumnVisinaProzora.Name = "ColumnVisinaProzora"
        Me.ColumnVisinaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVisinaProzora.Width = 50
        '
        'ColumnObimProzora
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnObimProzora.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnObimProzora.HeaderText = "Obim [m]"
        Me.ColumnObimProzora.Name = "ColumnObimProzora"
        Me.ColumnObimProzora.ReadOnly = True
        Me.ColumnObimProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnObimProzora.Width = 60
        '
        'ColumnPovrsinaProzora
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnPovrsinaProzora.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnPovrsinaProzora.HeaderText = "Povrsina [m²]"
        Me.ColumnPovrsinaProzora.Name = "ColumnPovrsinaProzora"
        Me.ColumnPovrsinaProzora.ReadOnly = True
        Me.ColumnPovrsinaProzora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPovrsinaProzora.Width = 60
        '
        'ColumnSirinaRama
        '
        Me.ColumnSirinaRama.HeaderText = "Sir.rama [cm]"
        Me.ColumnSirinaRama.Name = "ColumnSirinaRama"
        Me.ColumnSirinaRama.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSirinaRama.Width = 60
        '
        'ColumnPovrsinaRama
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnPovrsinaRama.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnPovrsinaRama.HeaderText = "Povrsina rama [m²]"
        Me.ColumnPovrsinaRama.Name = "ColumnPovrsinaRama"
        Me.ColumnPovrsinaRama.ReadOnly = True
        Me.ColumnPovrsinaRama.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPovrsinaRama.Width = 70
        '
        'ColumnFrameFactor
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnFrameFactor.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnFrameFactor.HeaderText = "frame factor"
        Me.ColumnFrameFactor.Name = "ColumnFrameFactor"
        Me.ColumnFrameFactor.ReadOnly = True
        Me.ColumnFrameFactor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFrameFactor.Width = 60
        '
        'ColumnDuzinaFuga
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnDuzinaFuga.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnDuzinaFuga.HeaderText = "duzina fuga"
        Me.ColumnDuzinaFuga.Name = "ColumnDuzinaFuga"
        Me.ColumnDuzinaFuga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDuzinaFuga.Width = 60
        '
        'ColumnPovrsinaStakla
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnPovrsinaStakla.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnPovrsinaStakla.HeaderText = "Povrsina stakla [m²]"
        Me.ColumnPovrsinaStakla.Name = "ColumnPovrsinaStakla"
        Me.ColumnPovrsinaStakla.ReadOnly = True
        Me.ColumnPovrsinaStakla.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPovrsinaStakla.Width = 70
        '
        'ColumnObimStakla
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnObimStakla.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnObimStakla.HeaderText = "Obim stakla"
        Me.ColumnObimStakla.Name = "ColumnObimStakla"
        Me.ColumnObimStakla.ReadOnly = True
        Me.ColumnObimStakla.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnObimStakla.Width = 60
        '
        'ColumnPsi
        '
        Me.ColumnPsi.HeaderText = "ψ   [W/mK]"
        Me.ColumnPsi.Name = "ColumnPsi"
        Me.ColumnPsi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsi.Width = 60
        '
        'ColumnUf
        '
        Me.ColumnUf.HeaderText = "Uf [W/m²K]"
        Me.ColumnUf.Name = "ColumnUf"
        Me.ColumnUf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUf.Width = 60
        '
        'ColumnUg
        '
        Me.ColumnUg.HeaderText = "Ug  [W/m²K]"
        Me.ColumnUg.Name = "ColumnUg"
        Me.ColumnUg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUg.Width = 60
        '
        'ColumnUw
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        Me.ColumnUw.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColumnUw.HeaderText = "Uw  [W/m²K]"
        Me.ColumnUw.Name = "ColumnUw"
        Me.ColumnUw.ReadOnly = True
        Me.ColumnUw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSirina1
        '
        Me.ColumnSirina1.HeaderText = "b1"
        Me.ColumnSirina1.Name = "ColumnSirina1"
        Me.ColumnSirina1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSirina1.Width = 35
        '
        'ColumnSirina2
        '
        Me.ColumnSirina2.HeaderText = "b2"
        Me.ColumnSirina2.Name = "ColumnSirina2"
        Me.ColumnSirina2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSirina2.Width = 35
        '
        'ColumnSirina3
        '
        Me.ColumnSirina3.HeaderText = "b3"
        Me.ColumnSirina3.Name = "ColumnSirina3"
        Me.ColumnSirina3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSirina3.Width = 35
        '
        'ColumnSirina4
        '
        Me.ColumnSirina4.HeaderText = "b4"
        Me.ColumnSirina4.Name = "ColumnSirina4"
        Me.ColumnSirina4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSirina4.Width = 35
        '
        'ColumnVisina1
        '
        Me.ColumnVisina1.HeaderText = "h1"
        Me.ColumnVisina1.Name = "ColumnVisina1"
        Me.ColumnVisina1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVisina1.Width = 35
        '
        'ColumnVisina2
        '
        Me.ColumnVisina2.HeaderText = "h2"
        Me.ColumnVisina2.Name = "ColumnVisina2"
        Me.ColumnVisina2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVisina2.Width = 35
        '
        'ColumnVisina3
        '
        Me.ColumnVisina3.HeaderText = "h3"
        Me.ColumnVisina3.Name = "ColumnVisina3"
        Me.ColumnVisina3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVisina3.Width = 35
        '
        'ColumnVisina4
        '
        Me.ColumnVisina4.HeaderText = "h4"
        Me.ColumnVisina4.Name = "ColumnVisina4"
        Me.ColumnVisina4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVisina4.Width = 35
        '
        'ColumnIDrama
        '
        Me.ColumnIDrama.HeaderText = "ID rama"
        Me.ColumnIDrama.Name = "ColumnIDrama"
        Me.ColumnIDrama.ReadOnly = True
        Me.ColumnIDrama.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnIDrama.Width = 30
        '
        'ColumnOznakaSpecifikacije
        '
        Me.ColumnOznakaSpecifikacije.HeaderText = "oznaka specifikacije"
        Me.ColumnOznakaSpecifikacije.Name = "ColumnOznakaSpecifikacije"
        Me.ColumnOznakaSpecifikacije.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnOznakaTermo
        '
        Me.ColumnOznakaTermo.HeaderText = "oznaka Termo"
        Me.ColumnOznakaTermo.Name = "ColumnOznakaTermo"
        Me.ColumnOznakaTermo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnBrojKomada
        '
        Me.ColumnBrojKomada.HeaderText = "br.komada"
        Me.ColumnBrojKomada.Name = "ColumnBrojKomada"
        Me.ColumnBrojKomada.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBrojKomada.Width = 70
        '
        'ColumnKlasaSpojeva
        '
        Me.ColumnKlasaSpojeva.HeaderText = "klasa spojeva"
        Me.ColumnKlasaSpojeva.Name = "ColumnKlasaSpojeva"
        Me.ColumnKlasaSpojeva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKlasaSpojeva.Width = 70
        '
        'ColumnKoefPropustljivosti
        '
        Me.ColumnKoefPropustljivosti.HeaderText = "koef.propustljivosti [m³/mhPa⅔]"
        Me.ColumnKoefPropustljivosti.Name = "ColumnKoefPropustljivosti"
        Me.ColumnKoefPropustljivosti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnPom7
        '
        Me.ColumnPom7.HeaderText = "p7"
        Me.ColumnPom7.Name = "ColumnPom7"
        Me.ColumnPom7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPom7.Width = 30
        '
        'ColumnPom8
        '
        Me.ColumnPom8.HeaderText = "p8"
        Me.ColumnPom8.Name = "ColumnPom8"
        Me.ColumnPom8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPom8.Width = 30
        '
        'ComboBoxTipProzora
        '
        Me.ComboBoxTipProzora.FormattingEnabled = True
        Me.ComboBoxTipProzora.Location = New System.Drawing.Point(276, 13)
        Me.ComboBoxTipProzora.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxTipProzora.Name = "ComboBoxTipProzora"
        Me.ComboBoxTipProzora.Size = New System.Drawing.Size(45, 24)
        Me.ComboBoxTipProzora.TabIndex = 195
        Me.ComboBoxTipProzora.Text = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBoxTipProzora, "Tip prozora")
        '
        'LabelSelectedRow
        '
        Me.LabelSelectedRow.AutoSize = True
        Me.LabelSelectedRow.Location = New System.Drawing.Point(7, 470)
        Me.LabelSelectedRow.Name = "LabelSelectedRow"
        Me.LabelSelectedRow.Size = New System.Drawing.Size(10, 16)
        Me.LabelSelectedRow.TabIndex = 196
        Me.LabelSelectedRow.Text = "i"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedRow, "Selected Row")
        Me.LabelSelectedRow.Visible = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.White
        Me.ButtonCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopy.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopy.ForeColor = System.Drawing.Color.Blue
        Me.ButtonCopy.Location = New System.Drawing.Point(871, 9)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(55, 29)
        Me.ButtonCopy.TabIndex = 205
        Me.ButtonCopy.Text = "Copy"
        Me.ToolTip1.SetToolTip(Me.ButtonCopy, "Copy selected")
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'ButtonPaste
        '
        Me.ButtonPaste.BackColor = System.Drawing.Color.White
        Me.ButtonPaste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPaste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPaste.ForeColor = System.Drawing.Color.Blue
        Me.ButtonPaste.Location = New System.Drawing.Point(932, 9)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(55, 29)
        Me.ButtonPaste.TabIndex = 206
        Me.ButtonPaste.Text = "Paste"
        Me.ToolTip1.SetToolTip(Me.ButtonPaste, "Paste selected")
        Me.ButtonPaste.UseVisualStyleBackColor = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.White
        Me.ButtonDelete.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDelete.ForeColor = System.Drawing.Color.Blue
        Me.ButtonDelete.Location = New System.Drawing.Point(993, 9)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(55, 29)
        Me.ButtonDelete.TabIndex = 207
        Me.ButtonDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.ButtonDelete, "Delete selected")
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonMoveUp
        '
        Me.ButtonMoveUp.BackColor = System.Drawing.Color.White
        Me.ButtonMoveUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveUp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveUp.ForeColor = System.Drawing.Color.Blue
        Me.ButtonMoveUp.Location = New System.Drawing.Point(1053, 9)
        Me.ButtonMoveUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveUp.Name = "ButtonMoveUp"
        Me.ButtonMoveUp.Size = New System.Drawing.Size(55, 29)
        Me.ButtonMoveUp.TabIndex = 270
        Me.ButtonMoveUp.Text = "up"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveUp, "Move UP")
        Me.ButtonMoveUp.UseVisualStyleBackColor = False
        '
        'ButtonMoveDown
        '
        Me.ButtonMoveDown.BackColor = System.Drawing.Color.White
        Me.ButtonMoveDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveDown.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveDown.ForeColor = System.Drawing.Color.Blue
        Me.ButtonMoveDown.Location = New System.Drawing.Point(1112, 9)
        Me.ButtonMoveDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveDown.Name = "ButtonMoveDown"
        Me.ButtonMoveDown.Size = New System.Drawing.Size(55, 29)
        Me.ButtonMoveDown.TabIndex = 271
        Me.ButtonMoveDown.Text = "down"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveDown, "Move DOWN")
        Me.ButtonMoveDown.UseVisualStyleBackColor = False
        '
        'ButtonVentCodeRead
        '
        Me.ButtonVentCodeRead.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonVentCodeRead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonVentCodeRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVentCodeRead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVentCodeRead.ForeColor = System.Drawing.Color.Blue
        Me.ButtonVentCodeRead.Location = New System.Drawing.Point(7, 442)
        Me.ButtonVentCodeRead.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonVentCodeRead.Name = "ButtonVentCodeRead"
        Me.ButtonVentCodeRead.Size = New System.Drawing.Size(51, 24)
        Me.ButtonVentCodeRead.TabIndex = 285
        Me.ButtonVentCodeRead.Text = "Read"
        Me.ToolTip1.SetToolTip(Me.ButtonVentCodeRead, "Code read")
        Me.ButtonVentCodeRead.UseVisualStyleBackColor = True
        Me.ButtonVentCodeRead.Visible = False
        '
        'TrackBarSc
        '
        Me.TrackBarSc.LargeChange = 10
        Me.TrackBarSc.Location = New System.Drawing.Point(7, 9)
        Me.TrackBarSc.Maximum = 100
        Me.TrackBarSc.Minimum = 10
        Me.TrackBarSc.Name = "TrackBarSc"
        Me.TrackBarSc.RightToLeftLayout = True
        Me.TrackBarSc.Size = New System.Drawing.Size(187, 45)
        Me.TrackBarSc.SmallChange = 5
        Me.TrackBarSc.TabIndex = 301
        Me.TrackBarSc.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TrackBarSc, "Scale")
        Me.TrackBarSc.Value = 50
        '
        'LabelSelectedCol
        '
        Me.LabelSelectedCol.AutoSize = True
        Me.LabelSelectedCol.Location = New System.Drawing.Point(33, 470)
        Me.LabelSelectedCol.Name = "LabelSelectedCol"
        Me.LabelSelectedCol.Size = New System.Drawing.Size(10, 16)
        Me.LabelSelectedCol.TabIndex = 304
        Me.LabelSelectedCol.Text = "j"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedCol, "Selected Col")
        Me.LabelSelectedCol.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 305
        Me.Label1.Text = "Tip prozora"
        Me.ToolTip1.SetToolTip(Me.Label1, "Odabrati geometrijski tip prozora")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(352, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 16)
        Me.Label2.TabIndex = 306
        Me.Label2.Text = "Materijal okvira"
        Me.ToolTip1.SetToolTip(Me.Label2, "Odabrati materijal okvira prozora")
        '
        'ComboBoxMaterijalOkvira
        '
        Me.ComboBoxMaterijalOkvira.FormattingEnabled = True
        Me.ComboBoxMaterijalOkvira.Items.AddRange(New Object() {"Drveni", "PVC", "Metalni", "Kombinovani"})
        Me.ComboBoxMaterijalOkvira.Location = New System.Drawing.Point(437, 10)
        Me.ComboBoxMaterijalOkvira.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxMaterijalOkvira.Name = "ComboBoxMaterijalOkvira"
        Me.ComboBoxMaterijalOkvira.Size = New System.Drawing.Size(170, 24)
        Me.ComboBoxMaterijalOkvira.TabIndex = 307
        Me.ComboBoxMaterijalOkvira.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxMaterijalOkvira, "Materijal okvira prozora")
        '
        'ButtonUgOK
        '
        Me.ButtonUgOK.BackColor = System.Drawing.Color.White
        Me.ButtonUgOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUgOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonUgOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUgOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUgOK.ForeColor = System.Drawing.Color.Blue
        Me.ButtonUgOK.Location = New System.Drawing.Point(12, 26)
        Me.ButtonUgOK.Name = "ButtonUgOK"
        Me.ButtonUgOK.Size = New System.Drawing.Size(55, 29)
        Me.ButtonUgOK.TabIndex = 309
        Me.ButtonUgOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonUgOK, "Click for transfer")
        Me.ButtonUgOK.UseVisualStyleBackColor = False
        '
        'LabelUgIzabrano
        '
        Me.LabelUgIzabrano.AutoSize = True
        Me.LabelUgIzabrano.Location = New System.Drawing.Point(10, 6)
        Me.LabelUgIzabrano.Name = "LabelUgIzabrano"
        Me.LabelUgIzabrano.Size = New System.Drawing.Size(22, 16)
        Me.LabelUgIzabrano.TabIndex = 310
        Me.LabelUgIzabrano.Text = "Ug"
        Me.ToolTip1.SetToolTip(Me.LabelUgIzabrano, "Ug selected")
        '
        'LabelUfMetalIzabrano
        '
        Me.LabelUfMetalIzabrano.AutoSize = True
        Me.LabelUfMetalIzabrano.Location = New System.Drawing.Point(9, 7)
        Me.LabelUfMetalIzabrano.Name = "LabelUfMetalIzabrano"
        Me.LabelUfMetalIzabrano.Size = New System.Drawing.Size(18, 16)
        Me.LabelUfMetalIzabrano.TabIndex = 311
        Me.LabelUfMetalIzabrano.Text = "Uf"
        Me.ToolTip1.SetToolTip(Me.LabelUfMetalIzabrano, "Uf metal selected")
        '
        'ButtonUfMetalOK
        '
        Me.ButtonUfMetalOK.BackColor = System.Drawing.Color.White
        Me.ButtonUfMetalOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUfMetalOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonUfMetalOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUfMetalOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUfMetalOK.ForeColor = System.Drawing.Color.Blue
        Me.ButtonUfMetalOK.Location = New System.Drawing.Point(12, 26)
        Me.ButtonUfMetalOK.Name = "ButtonUfMetalOK"
        Me.ButtonUfMetalOK.Size = New System.Drawing.Size(55, 29)
        Me.ButtonUfMetalOK.TabIndex = 312
        Me.ButtonUfMetalOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonUfMetalOK, "Click for transfer")
        Me.ButtonUfMetalOK.UseVisualStyleBackColor = False
        '
        'LabelUfPVCIzabrano
        '
        Me.LabelUfPVCIzabrano.AutoSize = True
        Me.LabelUfPVCIzabrano.Location = New System.Drawing.Point(9, 7)
        Me.LabelUfPVCIzabrano.Name = "LabelUfPVCIzabrano"
        Me.LabelUfPVCIzabrano.Size = New System.Drawing.Size(18, 16)
        Me.LabelUfPVCIzabrano.TabIndex = 312
        Me.LabelUfPVCIzabrano.Text = "Uf"
        Me.ToolTip1.SetToolTip(Me.LabelUfPVCIzabrano, "Uf PVC selected")
        '
        'ButtonUfPVCok
        '
        Me.ButtonUfPVCok.BackColor = System.Drawing.Color.White
        Me.ButtonUfPVCok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUfPVCok.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonUfPVCok.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUfPVCok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUfPVCok.ForeColor = System.Drawing.Color.Blue
        Me.ButtonUfPVCok.Location = New System.Drawing.Point(12, 26)
        Me.ButtonUfPVCok.Name = "ButtonUfPVCok"
        Me.ButtonUfPVCok.Size = New System.Drawing.Size(55, 29)
        Me.ButtonUfPVCok.TabIndex = 313
        Me.ButtonUfPVCok.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonUfPVCok, "Click for transfer")
        Me.ButtonUfPVCok.UseVisualStyleBackColor = False
        '
        'LabelUfDrvoIzabrano
        '
        Me.LabelUfDrvoIzabrano.AutoSize = True
        Me.LabelUfDrvoIzabrano.Location = New System.Drawing.Point(9, 7)
        Me.LabelUfDrvoIzabrano.Name = "LabelUfDrvoIzabrano"
        Me.LabelUfDrvoIzabrano.Size = New System.Drawing.Size(18, 16)
        Me.LabelUfDrvoIzabrano.TabIndex = 313
        Me.LabelUfDrvoIzabrano.Text = "Uf"
        Me.ToolTip1.SetToolTip(Me.LabelUfDrvoIzabrano, "Uf drvo selected")
        '
        'ButtonUfDrvoOK
        '
        Me.ButtonUfDrvoOK.BackColor = System.Drawing.Color.White
        Me.ButtonUfDrvoOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUfDrvoOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonUfDrvoOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUfDrvoOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUfDrvoOK.ForeColor = System.Drawing.Color.Blue
        Me.ButtonUfDrvoOK.Location = New System.Drawing.Point(12, 26)
        Me.ButtonUfDrvoOK.Name = "ButtonUfDrvoOK"
        Me.ButtonUfDrvoOK.Size = New System.Drawing.Size(55, 29)
        Me.ButtonUfDrvoOK.TabIndex = 314
        Me.ButtonUfDrvoOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonUfDrvoOK, "Click for transfer")
        Me.ButtonUfDrvoOK.UseVisualStyleBackColor = False
        '
        'LabelPsiIzabrano
        '
        Me.LabelPsiIzabrano.AutoSize = True
        Me.LabelPsiIzabrano.Location = New System.Drawing.Point(9, 7)
        Me.LabelPsiIzabrano.Name = "LabelPsiIzabrano"
        Me.LabelPsiIzabrano.Size = New System.Drawing.Size(16, 16)
        Me.LabelPsiIzabrano.TabIndex = 314
        Me.LabelPsiIzabrano.Text = "ψ"
        Me.ToolTip1.SetToolTip(Me.LabelPsiIzabrano, "Psi selected")
        '
        'ButtonPsiOK
        '
        Me.ButtonPsiOK.BackColor = System.Drawing.Color.White
        Me.ButtonPsiOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPsiOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonPsiOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonPsiOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPsiOK.ForeColor = System.Drawing.Color.Blue
        Me.ButtonPsiOK.Location = New System.Drawing.Point(12, 26)
        Me.ButtonPsiOK.Name = "ButtonPsiOK"
        Me.ButtonPsiOK.Size = New System.Drawing.Size(55, 29)
        Me.ButtonPsiOK.TabIndex = 315
        Me.ButtonPsiOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonPsiOK, "Click for transfer")
        Me.ButtonPsiOK.UseVisualStyleBackColor = False
        '
        'TextBoxProzoriCode
        '
        Me.TextBoxProzoriCode.Location = New System.Drawing.Point(64, 442)
        Me.TextBoxProzoriCode.Name = "TextBoxProzoriCode"
        Me.TextBoxProzoriCode.Size = New System.Drawing.Size(130, 22)
        Me.TextBoxProzoriCode.TabIndex = 284
        Me.TextBoxProzoriCode.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(7, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(192, 315)
        Me.PictureBox1.TabIndex = 286
        Me.PictureBox1.TabStop = False
        '
        'DataGridViewPsi
        '
        Me.DataGridViewPsi.AllowUserToAddRows = False
        Me.DataGridViewPsi.AllowUserToDeleteRows = False
        Me.DataGridViewPsi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPsi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPsiOkvir, Me.ColumnPsi1, Me.ColumnPsi2})
        Me.DataGridViewPsi.Location = New System.Drawing.Point(80, 26)
        Me.DataGridViewPsi.Name = "DataGridViewPsi"
        Me.DataGridViewPsi.Size = New System.Drawing.Size(910, 164)
        Me.DataGridViewPsi.TabIndex = 302
        '
        'ColumnPsiOkvir
        '
        Me.ColumnPsiOkvir.HeaderText = "Okvir"
        Me.ColumnPsiOkvir.Name = "ColumnPsiOkvir"
        Me.ColumnPsiOkvir.ReadOnly = True
        Me.ColumnPsiOkvir.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsiOkvir.Width = 180
        '
        'ColumnPsi1
        '
        Me.ColumnPsi1.HeaderText = "ψ [W/mK], Dvostruko i visestruko staklo, bez sloja za poboljsanje"
        Me.ColumnPsi1.Name = "ColumnPsi1"
        Me.ColumnPsi1.ReadOnly = True
        Me.ColumnPsi1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsi1.Width = 330
        '
        'ColumnPsi2
        '
        Me.ColumnPsi2.HeaderText = "ψ [W/mK], Dvostruko i visestruko staklo, sa slojem za poboljsanje"
        Me.ColumnPsi2.Name = "ColumnPsi2"
        Me.ColumnPsi2.ReadOnly = True
        Me.ColumnPsi2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPsi2.Width = 330
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(205, 367)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1004, 225)
        Me.TabControl1.TabIndex = 303
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ButtonPsiOK)
        Me.TabPage1.Controls.Add(Me.LabelPsiIzabrano)
        Me.TabPage1.Controls.Add(Me.LabelNaslovPsi)
        Me.TabPage1.Controls.Add(Me.DataGridViewPsi)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(996, 196)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ψ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LabelNaslovPsi
        '
        Me.LabelNaslovPsi.AutoSize = True
        Me.LabelNaslovPsi.Location = New System.Drawing.Point(120, 7)
        Me.LabelNaslovPsi.Name = "LabelNaslovPsi"
        Me.LabelNaslovPsi.Size = New System.Drawing.Size(514, 16)
        Me.LabelNaslovPsi.TabIndex = 303
        Me.LabelNaslovPsi.Text = "Koeficijenti korekcije za toplotne mostove izmedju okvira i stakla (na osnovu Tabe" & _
            "le 3.4.1.8 Pravilnika o EEZ)"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonUfDrvoOK)
        Me.TabPage2.Controls.Add(Me.LabelUfDrvoIzabrano)
        Me.TabPage2.Controls.Add(Me.DataGridViewUfDrvo)
        Me.TabPage2.Controls.Add(Me.LabelNaslovDrveniOkvir)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(996, 199)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Uf - drvo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridViewUfDrvo
        '
        Me.DataGridViewUfDrvo.AllowUserToDeleteRows = False
        Me.DataGridViewUfDrvo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewUfDrvo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewUfDrvoColumnDebljina, Me.ColumnDrvoUfMin, Me.ColumnDrvoUf2Min})
        Me.DataGridViewUfDrvo.Location = New System.Drawing.Point(80, 26)
        Me.DataGridViewUfDrvo.Name = "DataGridViewUfDrvo"
        Me.DataGridViewUfDrvo.Size = New System.Drawing.Size(775, 164)
        Me.DataGridViewUfDrvo.TabIndex = 305
        '
        'DataGridViewUfDrvoColumnDebljina
        '
        Me.DataGridViewUfDrvoColumnDebljina.HeaderText = "Debljina [mm]"
        Me.DataGridViewUfDrvoColumnDebljina.Name = "DataGridViewUfDrvoColumnDebljina"
        Me.DataGridViewUfDrvoColumnDebljina.ReadOnly = True
        Me.DataGridViewUfDrvoColumnDebljina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnDrvoUfMin
        '
        Me.ColumnDrvoUfMin.HeaderText = "Uf [W/m²K], Meko drvo (500 kg/m³), λ=0.13 W/(mK)"
        Me.ColumnDrvoUfMin.Name = "ColumnDrvoUfMin"
        Me.ColumnDrvoUfMin.ReadOnly = True
        Me.ColumnDrvoUfMin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDrvoUfMin.Width = 300
        '
        'ColumnDrvoUf2Min
        '
        Me.ColumnDrvoUf2Min.HeaderText = "Uf [W/m²K], Tvrdo drvo (700 kg/m³), λ=0.17 W/(mK)"
        Me.ColumnDrvoUf2Min.Name = "ColumnDrvoUf2Min"
        Me.ColumnDrvoUf2Min.ReadOnly = True
        Me.ColumnDrvoUf2Min.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDrvoUf2Min.Width = 300
        '
        'LabelNaslovDrveniOkvir
        '
        Me.LabelNaslovDrveniOkvir.AutoSize = True
        Me.LabelNaslovDrveniOkvir.Location = New System.Drawing.Point(120, 7)
        Me.LabelNaslovDrveniOkvir.Name = "LabelNaslovDrveniOkvir"
        Me.LabelNaslovDrveniOkvir.Size = New System.Drawing.Size(425, 16)
        Me.LabelNaslovDrveniOkvir.TabIndex = 304
        Me.LabelNaslovDrveniOkvir.Text = "Koeficijenti prolaza toplote za drvene okvire (na osnovu Tabele 3.4.1.5 Pravilnik" & _
            "a o EEZ)"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ButtonUfPVCok)
        Me.TabPage3.Controls.Add(Me.LabelUfPVCIzabrano)
        Me.TabPage3.Controls.Add(Me.DataGridViewUfPVC)
        Me.TabPage3.Controls.Add(Me.LabelNaslovPVCokvir)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(996, 199)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Uf - PVC"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridViewUfPVC
        '
        Me.DataGridViewUfPVC.AllowUserToAddRows = False
        Me.DataGridViewUfPVC.AllowUserToDeleteRows = False
        Me.DataGridViewUfPVC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewUfPVC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPVCProfil, Me.ColumnPVCUfMin, Me.ColumnPVCUfMax})
        Me.DataGridViewUfPVC.Location = New System.Drawing.Point(80, 26)
        Me.DataGridViewUfPVC.Name = "DataGridViewUfPVC"
        Me.DataGridViewUfPVC.Size = New System.Drawing.Size(466, 164)
        Me.DataGridViewUfPVC.TabIndex = 306
        '
        'ColumnPVCProfil
        '
        Me.ColumnPVCProfil.HeaderText = "Profil"
        Me.ColumnPVCProfil.Name = "ColumnPVCProfil"
        Me.ColumnPVCProfil.ReadOnly = True
        Me.ColumnPVCProfil.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPVCProfil.Width = 200
        '
        'ColumnPVCUfMin
        '
        Me.ColumnPVCUfMin.HeaderText = "Uf.min [W/m²K]"
        Me.ColumnPVCUfMin.Name = "ColumnPVCUfMin"
        Me.ColumnPVCUfMin.ReadOnly = True
        Me.ColumnPVCUfMin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnPVCUfMax
        '
        Me.ColumnPVCUfMax.HeaderText = "Uf.max [W/m²K]"
        Me.ColumnPVCUfMax.Name = "ColumnPVCUfMax"
        Me.ColumnPVCUfMax.ReadOnly = True
        Me.ColumnPVCUfMax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelNaslovPVCokvir
        '
        Me.LabelNaslovPVCokvir.AutoSize = True
        Me.LabelNaslovPVCokvir.Location = New System.Drawing.Point(120, 7)
        Me.LabelNaslovPVCokvir.Name = "LabelNaslovPVCokvir"
        Me.LabelNaslovPVCokvir.Size = New System.Drawing.Size(413, 16)
        Me.LabelNaslovPVCokvir.TabIndex = 305
        Me.LabelNaslovPVCokvir.Text = "Koeficijenti prolaza toplote za PVC okvire (na osnovu Tabele 3.4.1.6 Pravilnika o" & _
            " EEZ)"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ButtonUfMetalOK)
        Me.TabPage4.Controls.Add(Me.LabelUfMetalIzabrano)
        Me.TabPage4.Controls.Add(Me.DataGridViewUfMetalni)
        Me.TabPage4.Controls.Add(Me.LabelNaslovMetalniOkvir)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(996, 199)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Uf - metalni"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridViewUfMetalni
        '
        Me.DataGridViewUfMetalni.AllowUserToAddRows = False
        Me.DataGridViewUfMetalni.AllowUserToDeleteRows = False
        Me.DataGridViewUfMetalni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewUfMetalni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnMetalniVrsta, Me.ColumnMetalniUfMin, Me.ColumnMetalniUfMax})
        Me.DataGridViewUfMetalni.Location = New System.Drawing.Point(80, 26)
        Me.DataGridViewUfMetalni.Name = "DataGridViewUfMetalni"
        Me.DataGridViewUfMetalni.Size = New System.Drawing.Size(515, 167)
        Me.DataGridViewUfMetalni.TabIndex = 307
        '
        'ColumnMetalniVrsta
        '
        Me.ColumnMetalniVrsta.HeaderText = "Vrsta"
        Me.ColumnMetalniVrsta.Name = "ColumnMetalniVrsta"
        Me.ColumnMetalniVrsta.ReadOnly = True
        Me.ColumnMetalniVrsta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnMetalniVrsta.Width = 250
        '
        'ColumnMetalniUfMin
        '
        Me.ColumnMetalniUfMin.HeaderText = "Uf.min [W/m²K]"
        Me.ColumnMetalniUfMin.Name = "ColumnMetalniUfMin"
        Me.ColumnMetalniUfMin.ReadOnly = True
        Me.ColumnMetalniUfMin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnMetalniUfMax
        '
        Me.ColumnMetalniUfMax.HeaderText = "Uf.max [W/m²K]"
        Me.ColumnMetalniUfMax.Name = "ColumnMetalniUfMax"
        Me.ColumnMetalniUfMax.ReadOnly = True
        Me.ColumnMetalniUfMax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'LabelNaslovMetalniOkvir
        '
        Me.LabelNaslovMetalniOkvir.AutoSize = True
        Me.LabelNaslovMetalniOkvir.Location = New System.Drawing.Point(120, 7)
        Me.LabelNaslovMetalniOkvir.Name = "LabelNaslovMetalniOkvir"
        Me.LabelNaslovMetalniOkvir.Size = New System.Drawing.Size(427, 16)
        Me.LabelNaslovMetalniOkvir.TabIndex = 304
        Me.LabelNaslovMetalniOkvir.Text = "Koeficijenti prolaza toplote za metalne okvire (na osnovu Tabele 3.4.1.7 Pravilni" & _
            "ka o EEZ)"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.LabelUgIzabrano)
        Me.TabPage5.Controls.Add(Me.ButtonUgOK)
        Me.TabPage5.Controls.Add(Me.DataGridViewUg)
        Me.TabPage5.Controls.Add(Me.LabelNaslovUg)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(996, 199)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Ug - staklo"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridViewUg
        '
        Me.DataGridViewUg.AllowUserToAddRows = False
        Me.DataGridViewUg.AllowUserToDeleteRows = False
        Me.DataGridViewUg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewUg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnTipStaklaIzabrano, Me.ColumnUgIzabrano, Me.ColumnGminIzabrano, Me.ColumnGmaxIzabrano})
        Me.DataGridViewUg.Location = New System.Drawing.Point(80, 26)
        Me.DataGridViewUg.Name = "DataGridViewUg"
        Me.DataGridViewUg.Size = New System.Drawing.Size(514, 164)
        Me.DataGridViewUg.TabIndex = 308
        '
        'ColumnTipStaklaIzabrano
        '
        Me.ColumnTipStaklaIzabrano.HeaderText = "Tip stakla"
        Me.ColumnTipStaklaIzabrano.Name = "ColumnTipStaklaIzabrano"
        Me.ColumnTipStaklaIzabrano.ReadOnly = True
        Me.ColumnTipStaklaIzabrano.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTipStaklaIzabrano.Width = 250
        '
        'ColumnUgIzabrano
        '
        Me.ColumnUgIzabrano.HeaderText = "Ug [W/m²K]"
        Me.ColumnUgIzabrano.Name = "ColumnUgIzabrano"
        Me.ColumnUgIzabrano.ReadOnly = True
        Me.ColumnUgIzabrano.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnUgIzabrano.Width = 80
        '
        'ColumnGminIzabrano
        '
        Me.ColumnGminIzabrano.HeaderText = "g.min"
        Me.ColumnGminIzabrano.Name = "ColumnGminIzabrano"
        Me.ColumnGminIzabrano.ReadOnly = True
        Me.ColumnGminIzabrano.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGminIzabrano.Width = 50
        '
        'ColumnGmaxIzabrano
        '
        Me.ColumnGmaxIzabrano.HeaderText = "g.max"
        Me.ColumnGmaxIzabrano.Name = "ColumnGmaxIzabrano"
        Me.ColumnGmaxIzabrano.ReadOnly = True
        Me.ColumnGmaxIzabrano.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGmaxIzabrano.Width = 50
        '
        'LabelNaslovUg
        '
        Me.LabelNaslovUg.AutoSize = True
        Me.LabelNaslovUg.Location = New System.Drawing.Point(120, 7)
        Me.LabelNaslovUg.Name = "LabelNaslovUg"
        Me.LabelNaslovUg.Size = New System.Drawing.Size(385, 16)
        Me.LabelNaslovUg.TabIndex = 305
        Me.LabelNaslovUg.Text = "Koeficijenti prolaza toplote za staklo (na osnovu Tabele 3.4.1.4 Pravilnika o EEZ" & _
            ")"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip2.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusKomentarProzori})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 594)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1224, 22)
        Me.StatusStrip2.TabIndex = 308
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'ToolStripStatusKomentarProzori
        '
        Me.ToolStripStatusKomentarProzori.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusKomentarProzori.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusKomentarProzori.Name = "ToolStripStatusKomentarProzori"
        Me.ToolStripStatusKomentarProzori.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusKomentarProzori.Text = "-"
        '
        'FormProzori
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1224, 616)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.ComboBoxMaterijalOkvira)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelSelectedCol)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TrackBarSc)
        Me.Controls.Add(Me.ButtonVentCodeRead)
        Me.Controls.Add(Me.TextBoxProzoriCode)
        Me.Controls.Add(Me.ButtonMoveDown)
        Me.Controls.Add(Me.ButtonMoveUp)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonPaste)
        Me.Controls.Add(Me.ButtonCopy)
        Me.Controls.Add(Me.LabelSelectedRow)
        Me.Controls.Add(Me.ComboBoxTipProzora)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormProzori"
        Me.Text = "Prozori"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarSc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPsi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridViewUfDrvo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridViewUfPVC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridViewUfMetalni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DataGridViewUg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
