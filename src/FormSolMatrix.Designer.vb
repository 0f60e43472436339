Partial Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelRow = New System.Windows.Forms.Label()
        Me.LabelCol = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelMidleMonthValue = New System.Windows.Forms.Label()
        Me.LabelClimateDataCol = New System.Windows.Forms.Label()
        Me.LabelClimateDataValue = New System.Windows.Forms.Label()
        Me.ComboBoxAlbaniaLocation = New System.Windows.Forms.ComboBox()
        Me.ComboBoxAlbaniaTeType = New System.Windows.Forms.ComboBox()
        Me.CheckBoxDay = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVisible = New System.Windows.Forms.CheckBox()
        Me.ComboBoxDrzava = New System.Windows.Forms.ComboBox()
        Me.ComboBoxAlbaniaSolType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSrbijaLocation = New System.Windows.Forms.ComboBox()
        Me.DataGridViewRezultat = New System.Windows.Forms.DataGridView()
        Me.RezultatColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RezultatColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewClimateData = New System.Windows.Forms.DataGridView()
        Me.ClimateDataColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClimateDataColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageSolH = New System.Windows.Forms.TabPage()
        Me.LabelSumaSolH = New System.Windows.Forms.Label()
        Me.LabelPicSolH = New System.Windows.Forms.Label()
        Me.LabelSolHm = New System.Windows.Forms.Label()
        Me.LabelSolH = New System.Windows.Forms.Label()
        Me.PictureBoxSolH = New System.Windows.Forms.PictureBox()
        Me.DataGridViewRezultatSolH = New System.Windows.Forms.DataGridView()
        Me.GridRezultatSolHColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolHColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBoxSolH = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewSolH = New System.Windows.Forms.DataGridView()
        Me.GridSolHColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolHColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageSolE = New System.Windows.Forms.TabPage()
        Me.LabelSumaSolE = New System.Windows.Forms.Label()
        Me.LabelPicSolE = New System.Windows.Forms.Label()
        Me.LabelSolEm = New System.Windows.Forms.Label()
        Me.LabelSolE = New System.Windows.Forms.Label()
        Me.PictureBoxSolE = New System.Windows.Forms.PictureBox()
        Me.DataGridViewRezultatSolE = New System.Windows.Forms.DataGridView()
        Me.GridRezultatSolEColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolEColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBoxSolE = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewSolE = New System.Windows.Forms.DataGridView()
        Me.GridSolEColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolEColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageSolS = New System.Windows.Forms.TabPage()
        Me.LabelSumaSolS = New System.Windows.Forms.Label()
        Me.LabelPicSolS = New System.Windows.Forms.Label()
        Me.LabelSolSm = New System.Windows.Forms.Label()
        Me.LabelSolS = New System.Windows.Forms.Label()
        Me.PictureBoxSolS = New System.Windows.Forms.PictureBox()
        Me.DataGridViewRezultatSolS = New System.Windows.Forms.DataGridView()
        Me.GridRezultatSolSColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolSColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBoxSolS = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewSolS = New System.Windows.Forms.DataGridView()
        Me.GridSolSColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolSColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageSolW = New System.Windows.Forms.TabPage()
        Me.LabelSumaSolW = New System.Windows.Forms.Label()
        Me.LabelPicSolW = New System.Windows.Forms.Label()
        Me.LabelSolWm = New System.Windows.Forms.Label()
        Me.LabelSolW = New System.Windows.Forms.Label()
        Me.PictureBoxSolW = New System.Windows.Forms.PictureBox()
        Me.DataGridViewRezultatSolW = New System.Windows.Forms.DataGridView()
        Me.GridRezultatSolWColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolWColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBoxSolW = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewSolW = New System.Windows.Forms.DataGridView()
        Me.GridSolWColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolWColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageSolN = New System.Windows.Forms.TabPage()
        Me.LabelSumaSolN = New System.Windows.Forms.Label()
        Me.LabelPicSolN = New System.Windows.Forms.Label()
        Me.LabelSolNm = New System.Windows.Forms.Label()
        Me.LabelSolN = New System.Windows.Forms.Label()
        Me.PictureBoxSolN = New System.Windows.Forms.PictureBox()
        Me.DataGridViewRezultatSolN = New System.Windows.Forms.DataGridView()
        Me.GridRezultatSolNColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatSolNColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBoxSolN = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewSolN = New System.Windows.Forms.DataGridView()
        Me.GridSolNColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridSolNColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageTa = New System.Windows.Forms.TabPage()
        Me.LabelPicTa = New System.Windows.Forms.Label()
        Me.LabelTaM = New System.Windows.Forms.Label()
        Me.LabelTa = New System.Windows.Forms.Label()
        Me.PictureBoxTa = New System.Windows.Forms.PictureBox()
        Me.DataGridViewRezultatTa = New System.Windows.Forms.DataGridView()
        Me.GridRezultatTaColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRezultatTaColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RichTextBoxTe2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxTe = New System.Windows.Forms.RichTextBox()
        Me.DataGridViewTa = New System.Windows.Forms.DataGridView()
        Me.GridTaColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridTaColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageInput = New System.Windows.Forms.TabPage()
        Me.GroupBoxInput = New System.Windows.Forms.GroupBox()
        Me.ButtonGraf = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewClimateData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageSolH.SuspendLayout()
        CType(Me.PictureBoxSolH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultatSolH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSolE.SuspendLayout()
        CType(Me.PictureBoxSolE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultatSolE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSolS.SuspendLayout()
        CType(Me.PictureBoxSolS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultatSolS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSolW.SuspendLayout()
        CType(Me.PictureBoxSolW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultatSolW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSolN.SuspendLayout()
        CType(Me.PictureBoxSolN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultatSolN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSolN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTa.SuspendLayout()
        CType(Me.PictureBoxTa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewRezultatTa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewTa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageInput.SuspendLayout()
        Me.GroupBoxInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        Me.DataGridView1.Location = New System.Drawing.Point(17, 21)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 11
        Me.DataGridView1.Size = New System.Drawing.Size(808, 222)
        Me.DataGridView1.TabIndex = 0
        '
        'ColumnNum
        '
        Me.ColumnNum.HeaderText = "num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "I"
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "II"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "III"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "IV"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "V"
        Me.Column5.Name = "Column5"
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 60
        '
        'Column6
        '
        Me.Column6.HeaderText = "VI"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 60
        '
        'Column7
        '
        Me.Column7.HeaderText = "VII"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 60
        '
        'Column8
        '
        Me.Column8.HeaderText = "VIII"
        Me.Column8.Name = "Column8"
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 60
        '
        'Column9
        '
        Me.Column9.HeaderText = "IX"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 60
        '
        'Column10
        '
        Me.Column10.HeaderText = "X"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 60
        '
        'Column11
        '
        Me.Column11.HeaderText = "XI"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 60
        '
        'Column12
        '
        Me.Column12.HeaderText = "XII"
        Me.Column12.Name = "Column12"
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 60
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(831, 139)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 28)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Calc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelRow
        '
        Me.LabelRow.AutoSize = True
        Me.LabelRow.Location = New System.Drawing.Point(894, 50)
        Me.LabelRow.Name = "LabelRow"
        Me.LabelRow.Size = New System.Drawing.Size(28, 16)
        Me.LabelRow.TabIndex = 2
        Me.LabelRow.Text = "Row"
        Me.ToolTip1.SetToolTip(Me.LabelRow, "SelRow")
        '
        'LabelCol
        '
        Me.LabelCol.AutoSize = True
        Me.LabelCol.Location = New System.Drawing.Point(894, 21)
        Me.LabelCol.Name = "LabelCol"
        Me.LabelCol.Size = New System.Drawing.Size(23, 16)
        Me.LabelCol.TabIndex = 3
        Me.LabelCol.Text = "Col"
        Me.ToolTip1.SetToolTip(Me.LabelCol, "SelCol")
        '
        'LabelMidleMonthValue
        '
        Me.LabelMidleMonthValue.AutoSize = True
        Me.LabelMidleMonthValue.Location = New System.Drawing.Point(894, 79)
        Me.LabelMidleMonthValue.Name = "LabelMidleMonthValue"
        Me.LabelMidleMonthValue.Size = New System.Drawing.Size(22, 16)
        Me.LabelMidleMonthValue.TabIndex = 4
        Me.LabelMidleMonthValue.Text = "Val"
        Me.ToolTip1.SetToolTip(Me.LabelMidleMonthValue, "Midle month value")
        '
        'LabelClimateDataCol
        '
        Me.LabelClimateDataCol.AutoSize = True
        Me.LabelClimateDataCol.Location = New System.Drawing.Point(904, 352)
        Me.LabelClimateDataCol.Name = "LabelClimateDataCol"
        Me.LabelClimateDataCol.Size = New System.Drawing.Size(23, 16)
        Me.LabelClimateDataCol.TabIndex = 7
        Me.LabelClimateDataCol.Text = "Col"
        Me.ToolTip1.SetToolTip(Me.LabelClimateDataCol, "SelCol")
        '
        'LabelClimateDataValue
        '
        Me.LabelClimateDataValue.AutoSize = True
        Me.LabelClimateDataValue.Location = New System.Drawing.Point(904, 383)
        Me.LabelClimateDataValue.Name = "LabelClimateDataValue"
        Me.LabelClimateDataValue.Size = New System.Drawing.Size(22, 16)
        Me.LabelClimateDataValue.TabIndex = 8
        Me.LabelClimateDataValue.Text = "Val"
        Me.ToolTip1.SetToolTip(Me.LabelClimateDataValue, "Midle month value")
        '
        'ComboBoxAlbaniaLocation
        '
        Me.ComboBoxAlbaniaLocation.Enabled = False
        Me.ComboBoxAlbaniaLocation.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAlbaniaLocation.FormattingEnabled = True
        Me.ComboBoxAlbaniaLocation.Items.AddRange(New Object() {"Tirana", "Duress", "Vlore", "Elbasan", "Skoder", "Korca", "Fier", "Kamez", "Berat", "Lushnje", "Sarande", "Kavaje", "Podgradec", "Gjirokaster", "Kucova"})
        Me.ComboBoxAlbaniaLocation.Location = New System.Drawing.Point(321, 579)
        Me.ComboBoxAlbaniaLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxAlbaniaLocation.Name = "ComboBoxAlbaniaLocation"
        Me.ComboBoxAlbaniaLocation.Size = New System.Drawing.Size(126, 24)
        Me.ComboBoxAlbaniaLocation.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ComboBoxAlbaniaLocation, "Location")
        '
        'ComboBoxAlbaniaTeType
        '
        Me.ComboBoxAlbaniaTeType.Enabled = False
        Me.ComboBoxAlbaniaTeType.FormattingEnabled = True
        Me.ComboBoxAlbaniaTeType.Items.AddRange(New Object() {"Ta Meteonorm", "Td Meteonorm", "Ta NASA"})
        Me.ComboBoxAlbaniaTeType.Location = New System.Drawing.Point(597, 580)
        Me.ComboBoxAlbaniaTeType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxAlbaniaTeType.Name = "ComboBoxAlbaniaTeType"
        Me.ComboBoxAlbaniaTeType.Size = New System.Drawing.Size(101, 24)
        Me.ComboBoxAlbaniaTeType.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.ComboBoxAlbaniaTeType, "Ta data source")
        '
        'CheckBoxDay
        '
        Me.CheckBoxDay.AutoSize = True
        Me.CheckBoxDay.Location = New System.Drawing.Point(719, 583)
        Me.CheckBoxDay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxDay.Name = "CheckBoxDay"
        Me.CheckBoxDay.Size = New System.Drawing.Size(45, 20)
        Me.CheckBoxDay.TabIndex = 18
        Me.CheckBoxDay.Text = "Day"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDay, "Values for each day")
        Me.CheckBoxDay.UseVisualStyleBackColor = True
        '
        'CheckBoxVisible
        '
        Me.CheckBoxVisible.AutoSize = True
        Me.CheckBoxVisible.Enabled = False
        Me.CheckBoxVisible.Location = New System.Drawing.Point(219, 8)
        Me.CheckBoxVisible.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxVisible.Name = "CheckBoxVisible"
        Me.CheckBoxVisible.Size = New System.Drawing.Size(55, 20)
        Me.CheckBoxVisible.TabIndex = 19
        Me.CheckBoxVisible.Text = "Visible"
        Me.ToolTip1.SetToolTip(Me.CheckBoxVisible, "Visible group box")
        Me.CheckBoxVisible.UseVisualStyleBackColor = True
        '
        'ComboBoxDrzava
        '
        Me.ComboBoxDrzava.Enabled = False
        Me.ComboBoxDrzava.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDrzava.FormattingEnabled = True
        Me.ComboBoxDrzava.Items.AddRange(New Object() {"Srbija", "Crna Gora", "Bulgaria", "Македонија", "Albania", "Romania"})
        Me.ComboBoxDrzava.Location = New System.Drawing.Point(12, 583)
        Me.ComboBoxDrzava.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxDrzava.Name = "ComboBoxDrzava"
        Me.ComboBoxDrzava.Size = New System.Drawing.Size(108, 24)
        Me.ComboBoxDrzava.TabIndex = 22
        Me.ComboBoxDrzava.Text = "Albania"
        Me.ToolTip1.SetToolTip(Me.ComboBoxDrzava, "State")
        '
        'ComboBoxAlbaniaSolType
        '
        Me.ComboBoxAlbaniaSolType.Enabled = False
        Me.ComboBoxAlbaniaSolType.FormattingEnabled = True
        Me.ComboBoxAlbaniaSolType.Items.AddRange(New Object() {"Meteonorm", "NASA", "Bulgaria Zone 9", "Montenegro Zone 1"})
        Me.ComboBoxAlbaniaSolType.Location = New System.Drawing.Point(464, 579)
        Me.ComboBoxAlbaniaSolType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxAlbaniaSolType.Name = "ComboBoxAlbaniaSolType"
        Me.ComboBoxAlbaniaSolType.Size = New System.Drawing.Size(127, 24)
        Me.ComboBoxAlbaniaSolType.TabIndex = 23
        Me.ComboBoxAlbaniaSolType.Text = "Metonorm"
        Me.ToolTip1.SetToolTip(Me.ComboBoxAlbaniaSolType, "Solar data source")
        '
        'ComboBoxSrbijaLocation
        '
        Me.ComboBoxSrbijaLocation.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSrbijaLocation.FormattingEnabled = True
        Me.ComboBoxSrbijaLocation.Items.AddRange(New Object() {"Aleksinac", "Beograd"})
        Me.ComboBoxSrbijaLocation.Location = New System.Drawing.Point(126, 583)
        Me.ComboBoxSrbijaLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxSrbijaLocation.Name = "ComboBoxSrbijaLocation"
        Me.ComboBoxSrbijaLocation.Size = New System.Drawing.Size(126, 24)
        Me.ComboBoxSrbijaLocation.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.ComboBoxSrbijaLocation, "Location")
        Me.ComboBoxSrbijaLocation.Visible = False
        '
        'DataGridViewRezultat
        '
        Me.DataGridViewRezultat.AllowUserToAddRows = False
        Me.DataGridViewRezultat.AllowUserToDeleteRows = False
        Me.DataGridViewRezultat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RezultatColumnNum, Me.RezultatColumn1, Me.RezultatColumn2, Me.RezultatColumn3, Me.RezultatColumn4, Me.RezultatColumn5, Me.RezultatColumn6, Me.RezultatColumn7, Me.RezultatColumn8, Me.RezultatColumn9, Me.RezultatColumn10, Me.RezultatColumn11, Me.RezultatColumn12})
        Me.DataGridViewRezultat.Location = New System.Drawing.Point(17, 286)
        Me.DataGridViewRezultat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultat.Name = "DataGridViewRezultat"
        Me.DataGridViewRezultat.RowHeadersWidth = 11
        Me.DataGridViewRezultat.Size = New System.Drawing.Size(807, 58)
        Me.DataGridViewRezultat.TabIndex = 5
        '
        'RezultatColumnNum
        '
        Me.RezultatColumnNum.HeaderText = "num"
        Me.RezultatColumnNum.Name = "RezultatColumnNum"
        Me.RezultatColumnNum.ReadOnly = True
        Me.RezultatColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumnNum.Width = 50
        '
        'RezultatColumn1
        '
        Me.RezultatColumn1.HeaderText = "I"
        Me.RezultatColumn1.Name = "RezultatColumn1"
        Me.RezultatColumn1.ReadOnly = True
        Me.RezultatColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn1.Width = 60
        '
        'RezultatColumn2
        '
        Me.RezultatColumn2.HeaderText = "II"
        Me.RezultatColumn2.Name = "RezultatColumn2"
        Me.RezultatColumn2.ReadOnly = True
        Me.RezultatColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn2.Width = 60
        '
        'RezultatColumn3
        '
        Me.RezultatColumn3.HeaderText = "III"
        Me.RezultatColumn3.Name = "RezultatColumn3"
        Me.RezultatColumn3.ReadOnly = True
        Me.RezultatColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn3.Width = 60
        '
        'RezultatColumn4
        '
        Me.RezultatColumn4.HeaderText = "IV"
        Me.RezultatColumn4.Name = "RezultatColumn4"
        Me.RezultatColumn4.ReadOnly = True
        Me.RezultatColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn4.Width = 60
        '
        'RezultatColumn5
        '
        Me.RezultatColumn5.HeaderText = "V"
        Me.RezultatColumn5.Name = "RezultatColumn5"
        Me.RezultatColumn5.ReadOnly = True
        Me.RezultatColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn5.Width = 60
        '
        'RezultatColumn6
        '
        Me.RezultatColumn6.HeaderText = "VI"
        Me.RezultatColumn6.Name = "RezultatColumn6"
        Me.RezultatColumn6.ReadOnly = True
        Me.RezultatColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn6.Width = 60
        '
        'RezultatColumn7
        '
        Me.RezultatColumn7.HeaderText = "VII"
        Me.RezultatColumn7.Name = "RezultatColumn7"
        Me.RezultatColumn7.ReadOnly = True
        Me.RezultatColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn7.Width = 60
        '
        'RezultatColumn8
        '
        Me.RezultatColumn8.HeaderText = "VIII"
        Me.RezultatColumn8.Name = "RezultatColumn8"
        Me.RezultatColumn8.ReadOnly = True
        Me.RezultatColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn8.Width = 60
        '
        'RezultatColumn9
        '
        Me.RezultatColumn9.HeaderText = "IX"
        Me.RezultatColumn9.Name = "RezultatColumn9"
        Me.RezultatColumn9.ReadOnly = True
        Me.RezultatColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn9.Width = 60
        '
        'RezultatColumn10
        '
        Me.RezultatColumn10.HeaderText = "X"
        Me.RezultatColumn10.Name = "RezultatColumn10"
        Me.RezultatColumn10.ReadOnly = True
        Me.RezultatColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn10.Width = 60
        '
        'RezultatColumn11
        '
        Me.RezultatColumn11.HeaderText = "XI"
        Me.RezultatColumn11.Name = "RezultatColumn11"
        Me.RezultatColumn11.ReadOnly = True
        Me.RezultatColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn11.Width = 60
        '
        'RezultatColumn12
        '
        Me.RezultatColumn12.HeaderText = "XII"
        Me.RezultatColumn12.Name = "RezultatColumn12"
        Me.RezultatColumn12.ReadOnly = True
        Me.RezultatColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RezultatColumn12.Width = 60
        '
        'DataGridViewClimateData
        '
        Me.DataGridViewClimateData.AllowUserToAddRows = False
        Me.DataGridViewClimateData.AllowUserToDeleteRows = False
        Me.DataGridViewClimateData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewClimateData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClimateDataColumnNum, Me.ClimateDataColumn1, Me.ClimateDataColumn2, Me.ClimateDataColumn3, Me.ClimateDataColumn4, Me.ClimateDataColumn5, Me.ClimateDataColumn6, Me.ClimateDataColumn7, Me.ClimateDataColumn8, Me.ClimateDataColumn9, Me.ClimateDataColumn10, Me.ClimateDataColumn11, Me.ClimateDataColumn12})
        Me.DataGridViewClimateData.Location = New System.Drawing.Point(17, 352)
        Me.DataGridViewClimateData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewClimateData.Name = "DataGridViewClimateData"
        Me.DataGridViewClimateData.RowHeadersWidth = 11
        Me.DataGridViewClimateData.Size = New System.Drawing.Size(807, 58)
        Me.DataGridViewClimateData.TabIndex = 6
        '
        'ClimateDataColumnNum
        '
        Me.ClimateDataColumnNum.HeaderText = "num"
        Me.ClimateDataColumnNum.Name = "ClimateDataColumnNum"
        Me.ClimateDataColumnNum.ReadOnly = True
        Me.ClimateDataColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumnNum.Width = 50
        '
        'ClimateDataColumn1
        '
        Me.ClimateDataColumn1.HeaderText = "I"
        Me.ClimateDataColumn1.Name = "ClimateDataColumn1"
        Me.ClimateDataColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn1.Width = 60
        '
        'ClimateDataColumn2
        '
        Me.ClimateDataColumn2.HeaderText = "II"
        Me.ClimateDataColumn2.Name = "ClimateDataColumn2"
        Me.ClimateDataColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn2.Width = 60
        '
        'ClimateDataColumn3
        '
        Me.ClimateDataColumn3.HeaderText = "III"
        Me.ClimateDataColumn3.Name = "ClimateDataColumn3"
        Me.ClimateDataColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn3.Width = 60
        '
        'ClimateDataColumn4
        '
        Me.ClimateDataColumn4.HeaderText = "IV"
        Me.ClimateDataColumn4.Name = "ClimateDataColumn4"
        Me.ClimateDataColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn4.Width = 60
        '
        'ClimateDataColumn5
        '
        Me.ClimateDataColumn5.HeaderText = "V"
        Me.ClimateDataColumn5.Name = "ClimateDataColumn5"
        Me.ClimateDataColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn5.Width = 60
        '
        'ClimateDataColumn6
        '
        Me.ClimateDataColumn6.HeaderText = "VI"
        Me.ClimateDataColumn6.Name = "ClimateDataColumn6"
        Me.ClimateDataColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn6.Width = 60
        '
        'ClimateDataColumn7
        '
        Me.ClimateDataColumn7.HeaderText = "VII"
        Me.ClimateDataColumn7.Name = "ClimateDataColumn7"
        Me.ClimateDataColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn7.Width = 60
        '
        'ClimateDataColumn8
        '
        Me.ClimateDataColumn8.HeaderText = "VIII"
        Me.ClimateDataColumn8.Name = "ClimateDataColumn8"
        Me.ClimateDataColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn8.Width = 60
        '
        'ClimateDataColumn9
        '
        Me.ClimateDataColumn9.HeaderText = "IX"
        Me.ClimateDataColumn9.Name = "ClimateDataColumn9"
        Me.ClimateDataColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn9.Width = 60
        '
        'ClimateDataColumn10
        '
        Me.ClimateDataColumn10.HeaderText = "X"
        Me.ClimateDataColumn10.Name = "ClimateDataColumn10"
        Me.ClimateDataColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn10.Width = 60
        '
        'ClimateDataColumn11
        '
        Me.ClimateDataColumn11.HeaderText = "XI"
        Me.ClimateDataColumn11.Name = "ClimateDataColumn11"
        Me.ClimateDataColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn11.Width = 60
        '
        'ClimateDataColumn12
        '
        Me.ClimateDataColumn12.HeaderText = "XII"
        Me.ClimateDataColumn12.Name = "ClimateDataColumn12"
        Me.ClimateDataColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ClimateDataColumn12.Width = 60
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(830, 352)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 28)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Up"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(830, 296)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 28)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Calc2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"RS1", "CG1", "CG2", "CG3"})
        Me.ComboBox1.Location = New System.Drawing.Point(17, 439)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(174, 24)
        Me.ComboBox1.TabIndex = 14
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageSolH)
        Me.TabControl1.Controls.Add(Me.TabPageSolE)
        Me.TabControl1.Controls.Add(Me.TabPageSolS)
        Me.TabControl1.Controls.Add(Me.TabPageSolW)
        Me.TabControl1.Controls.Add(Me.TabPageSolN)
        Me.TabControl1.Controls.Add(Me.TabPageTa)
        Me.TabControl1.Controls.Add(Me.TabPageInput)
        Me.TabControl1.Location = New System.Drawing.Point(12, 15)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(981, 560)
        Me.TabControl1.TabIndex = 19
        '
        'TabPageSolH
        '
        Me.TabPageSolH.Controls.Add(Me.LabelSumaSolH)
        Me.TabPageSolH.Controls.Add(Me.LabelPicSolH)
        Me.TabPageSolH.Controls.Add(Me.LabelSolHm)
        Me.TabPageSolH.Controls.Add(Me.LabelSolH)
        Me.TabPageSolH.Controls.Add(Me.PictureBoxSolH)
        Me.TabPageSolH.Controls.Add(Me.DataGridViewRezultatSolH)
        Me.TabPageSolH.Controls.Add(Me.RichTextBoxSolH)
        Me.TabPageSolH.Controls.Add(Me.DataGridViewSolH)
        Me.TabPageSolH.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSolH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSolH.Name = "TabPageSolH"
        Me.TabPageSolH.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSolH.Size = New System.Drawing.Size(973, 531)
        Me.TabPageSolH.TabIndex = 1
        Me.TabPageSolH.Text = "SolH"
        Me.TabPageSolH.UseVisualStyleBackColor = True
        '
        'LabelSumaSolH
        '
        Me.LabelSumaSolH.AutoSize = True
        Me.LabelSumaSolH.Location = New System.Drawing.Point(29, 325)
        Me.LabelSumaSolH.Name = "LabelSumaSolH"
        Me.LabelSumaSolH.Size = New System.Drawing.Size(11, 16)
        Me.LabelSumaSolH.TabIndex = 29
        Me.LabelSumaSolH.Text = "/"
        '
        'LabelPicSolH
        '
        Me.LabelPicSolH.AutoSize = True
        Me.LabelPicSolH.Location = New System.Drawing.Point(19, 510)
        Me.LabelPicSolH.Name = "LabelPicSolH"
        Me.LabelPicSolH.Size = New System.Drawing.Size(11, 16)
        Me.LabelPicSolH.TabIndex = 28
        Me.LabelPicSolH.Text = "/"
        '
        'LabelSolHm
        '
        Me.LabelSolHm.AutoSize = True
        Me.LabelSolHm.Location = New System.Drawing.Point(8, 245)
        Me.LabelSolHm.Name = "LabelSolHm"
        Me.LabelSolHm.Size = New System.Drawing.Size(345, 16)
        Me.LabelSolHm.TabIndex = 21
        Me.LabelSolHm.Text = "MONTHLY SOLAR RADIATION ON HORIZONTAL SURFACE  [kWh/m²/d]"
        '
        'LabelSolH
        '
        Me.LabelSolH.AutoSize = True
        Me.LabelSolH.Location = New System.Drawing.Point(7, 5)
        Me.LabelSolH.Name = "LabelSolH"
        Me.LabelSolH.Size = New System.Drawing.Size(324, 16)
        Me.LabelSolH.TabIndex = 20
        Me.LabelSolH.Text = "DAILY SOLAR RADIATION ON HORIZONTAL SURFACE  [kWh/m²/d]"
        '
        'PictureBoxSolH
        '
        Me.PictureBoxSolH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSolH.Location = New System.Drawing.Point(10, 350)
        Me.PictureBoxSolH.Name = "PictureBoxSolH"
        Me.PictureBoxSolH.Size = New System.Drawing.Size(800, 160)
        Me.PictureBoxSolH.TabIndex = 19
        Me.PictureBoxSolH.TabStop = False
        '
        'DataGridViewRezultatSolH
        '
        Me.DataGridViewRezultatSolH.AllowUserToAddRows = False
        Me.DataGridViewRezultatSolH.AllowUserToDeleteRows = False
        Me.DataGridViewRezultatSolH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultatSolH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridRezultatSolHColumnNum, Me.GridRezultatSolHColumn1, Me.GridRezultatSolHColumn2, Me.GridRezultatSolHColumn3, Me.GridRezultatSolHColumn4, Me.GridRezultatSolHColumn5, Me.GridRezultatSolHColumn6, Me.GridRezultatSolHColumn7, Me.GridRezultatSolHColumn8, Me.GridRezultatSolHColumn9, Me.GridRezultatSolHColumn10, Me.GridRezultatSolHColumn11, Me.GridRezultatSolHColumn12})
        Me.DataGridViewRezultatSolH.Location = New System.Drawing.Point(8, 265)
        Me.DataGridViewRezultatSolH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultatSolH.Name = "DataGridViewRezultatSolH"
        Me.DataGridViewRezultatSolH.RowHeadersWidth = 11
        Me.DataGridViewRezultatSolH.Size = New System.Drawing.Size(807, 56)
        Me.DataGridViewRezultatSolH.TabIndex = 18
        '
        'GridRezultatSolHColumnNum
        '
        Me.GridRezultatSolHColumnNum.HeaderText = "num"
        Me.GridRezultatSolHColumnNum.Name = "GridRezultatSolHColumnNum"
        Me.GridRezultatSolHColumnNum.ReadOnly = True
        Me.GridRezultatSolHColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumnNum.Width = 50
        '
        'GridRezultatSolHColumn1
        '
        Me.GridRezultatSolHColumn1.HeaderText = "I"
        Me.GridRezultatSolHColumn1.Name = "GridRezultatSolHColumn1"
        Me.GridRezultatSolHColumn1.ReadOnly = True
        Me.GridRezultatSolHColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn1.Width = 60
        '
        'GridRezultatSolHColumn2
        '
        Me.GridRezultatSolHColumn2.HeaderText = "II"
        Me.GridRezultatSolHColumn2.Name = "GridRezultatSolHColumn2"
        Me.GridRezultatSolHColumn2.ReadOnly = True
        Me.GridRezultatSolHColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn2.Width = 60
        '
        'GridRezultatSolHColumn3
        '
        Me.GridRezultatSolHColumn3.HeaderText = "III"
        Me.GridRezultatSolHColumn3.Name = "GridRezultatSolHColumn3"
        Me.GridRezultatSolHColumn3.ReadOnly = True
        Me.GridRezultatSolHColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn3.Width = 60
        '
        'GridRezultatSolHColumn4
        '
        Me.GridRezultatSolHColumn4.HeaderText = "IV"
        Me.GridRezultatSolHColumn4.Name = "GridRezultatSolHColumn4"
        Me.GridRezultatSolHColumn4.ReadOnly = True
        Me.GridRezultatSolHColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn4.Width = 60
        '
        'GridRezultatSolHColumn5
        '
        Me.GridRezultatSolHColumn5.HeaderText = "V"
        Me.GridRezultatSolHColumn5.Name = "GridRezultatSolHColumn5"
        Me.GridRezultatSolHColumn5.ReadOnly = True
        Me.GridRezultatSolHColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn5.Width = 60
        '
        'GridRezultatSolHColumn6
        '
        Me.GridRezultatSolHColumn6.HeaderText = "VI"
        Me.GridRezultatSolHColumn6.Name = "GridRezultatSolHColumn6"
        Me.GridRezultatSolHColumn6.ReadOnly = True
        Me.GridRezultatSolHColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn6.Width = 60
        '
        'GridRezultatSolHColumn7
        '
        Me.GridRezultatSolHColumn7.HeaderText = "VII"
        Me.GridRezultatSolHColumn7.Name = "GridRezultatSolHColumn7"
        Me.GridRezultatSolHColumn7.ReadOnly = True
        Me.GridRezultatSolHColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn7.Width = 60
        '
        'GridRezultatSolHColumn8
        '
        Me.GridRezultatSolHColumn8.HeaderText = "VIII"
        Me.GridRezultatSolHColumn8.Name = "GridRezultatSolHColumn8"
        Me.GridRezultatSolHColumn8.ReadOnly = True
        Me.GridRezultatSolHColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn8.Width = 60
        '
        'GridRezultatSolHColumn9
        '
        Me.GridRezultatSolHColumn9.HeaderText = "IX"
        Me.GridRezultatSolHColumn9.Name = "GridRezultatSolHColumn9"
        Me.GridRezultatSolHColumn9.ReadOnly = True
        Me.GridRezultatSolHColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn9.Width = 60
        '
        'GridRezultatSolHColumn10
        '
        Me.GridRezultatSolHColumn10.HeaderText = "X"
        Me.GridRezultatSolHColumn10.Name = "GridRezultatSolHColumn10"
        Me.GridRezultatSolHColumn10.ReadOnly = True
        Me.GridRezultatSolHColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn10.Width = 60
        '
        'GridRezultatSolHColumn11
        '
        Me.GridRezultatSolHColumn11.HeaderText = "XI"
        Me.GridRezultatSolHColumn11.Name = "GridRezultatSolHColumn11"
        Me.GridRezultatSolHColumn11.ReadOnly = True
        Me.GridRezultatSolHColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn11.Width = 60
        '
        'GridRezultatSolHColumn12
        '
        Me.GridRezultatSolHColumn12.HeaderText = "XII"
        Me.GridRezultatSolHColumn12.Name = "GridRezultatSolHColumn12"
        Me.GridRezultatSolHColumn12.ReadOnly = True
        Me.GridRezultatSolHColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolHColumn12.Width = 60
        '
        'RichTextBoxSolH
        '
        Me.RichTextBoxSolH.Location = New System.Drawing.Point(825, 15)
        Me.RichTextBoxSolH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxSolH.Name = "RichTextBoxSolH"
        Me.RichTextBoxSolH.Size = New System.Drawing.Size(140, 306)
        Me.RichTextBoxSolH.TabIndex = 17
        Me.RichTextBoxSolH.Text = ""
        '
        'DataGridViewSolH
        '
        Me.DataGridViewSolH.AllowUserToAddRows = False
        Me.DataGridViewSolH.AllowUserToDeleteRows = False
        Me.DataGridViewSolH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridSolHColumnNum, Me.GridSolHColumn1, Me.GridSolHColumn2, Me.GridSolHColumn3, Me.GridSolHColumn4, Me.GridSolHColumn5, Me.GridSolHColumn6, Me.GridSolHColumn7, Me.GridSolHColumn8, Me.GridSolHColumn9, Me.GridSolHColumn10, Me.GridSolHColumn11, Me.GridSolHColumn12})
        Me.DataGridViewSolH.Location = New System.Drawing.Point(8, 25)
        Me.DataGridViewSolH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewSolH.Name = "DataGridViewSolH"
        Me.DataGridViewSolH.RowHeadersWidth = 11
        Me.DataGridViewSolH.Size = New System.Drawing.Size(808, 210)
        Me.DataGridViewSolH.TabIndex = 1
        '
        'GridSolHColumnNum
        '
        Me.GridSolHColumnNum.HeaderText = "num"
        Me.GridSolHColumnNum.Name = "GridSolHColumnNum"
        Me.GridSolHColumnNum.ReadOnly = True
        Me.GridSolHColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumnNum.Width = 50
        '
        'GridSolHColumn1
        '
        Me.GridSolHColumn1.HeaderText = "I"
        Me.GridSolHColumn1.Name = "GridSolHColumn1"
        Me.GridSolHColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn1.Width = 60
        '
        'GridSolHColumn2
        '
        Me.GridSolHColumn2.HeaderText = "II"
        Me.GridSolHColumn2.Name = "GridSolHColumn2"
        Me.GridSolHColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn2.Width = 60
        '
        'GridSolHColumn3
        '
        Me.GridSolHColumn3.HeaderText = "III"
        Me.GridSolHColumn3.Name = "GridSolHColumn3"
        Me.GridSolHColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn3.Width = 60
        '
        'GridSolHColumn4
        '
        Me.GridSolHColumn4.HeaderText = "IV"
        Me.GridSolHColumn4.Name = "GridSolHColumn4"
        Me.GridSolHColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn4.Width = 60
        '
        'GridSolHColumn5
        '
        Me.GridSolHColumn5.HeaderText = "V"
        Me.GridSolHColumn5.Name = "GridSolHColumn5"
        Me.GridSolHColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn5.Width = 60
        '
        'GridSolHColumn6
        '
        Me.GridSolHColumn6.HeaderText = "VI"
        Me.GridSolHColumn6.Name = "GridSolHColumn6"
        Me.GridSolHColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn6.Width = 60
        '
        'GridSolHColumn7
        '
        Me.GridSolHColumn7.HeaderText = "VII"
        Me.GridSolHColumn7.Name = "GridSolHColumn7"
        Me.GridSolHColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn7.Width = 60
        '
        'GridSolHColumn8
        '
        Me.GridSolHColumn8.HeaderText = "VIII"
        Me.GridSolHColumn8.Name = "GridSolHColumn8"
        Me.GridSolHColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn8.Width = 60
        '
        'GridSolHColumn9
        '
        Me.GridSolHColumn9.HeaderText = "IX"
        Me.GridSolHColumn9.Name = "GridSolHColumn9"
        Me.GridSolHColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn9.Width = 60
        '
        'GridSolHColumn10
        '
        Me.GridSolHColumn10.HeaderText = "X"
        Me.GridSolHColumn10.Name = "GridSolHColumn10"
        Me.GridSolHColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn10.Width = 60
        '
        'GridSolHColumn11
        '
        Me.GridSolHColumn11.HeaderText = "XI"
        Me.GridSolHColumn11.Name = "GridSolHColumn11"
        Me.GridSolHColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn11.Width = 60
        '
        'GridSolHColumn12
        '
        Me.GridSolHColumn12.HeaderText = "XII"
        Me.GridSolHColumn12.Name = "GridSolHColumn12"
        Me.GridSolHColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolHColumn12.Width = 60
        '
        'TabPageSolE
        '
        Me.TabPageSolE.Controls.Add(Me.LabelSumaSolE)
        Me.TabPageSolE.Controls.Add(Me.LabelPicSolE)
        Me.TabPageSolE.Controls.Add(Me.LabelSolEm)
        Me.TabPageSolE.Controls.Add(Me.LabelSolE)
        Me.TabPageSolE.Controls.Add(Me.PictureBoxSolE)
        Me.TabPageSolE.Controls.Add(Me.DataGridViewRezultatSolE)
        Me.TabPageSolE.Controls.Add(Me.RichTextBoxSolE)
        Me.TabPageSolE.Controls.Add(Me.DataGridViewSolE)
        Me.TabPageSolE.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSolE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSolE.Name = "TabPageSolE"
        Me.TabPageSolE.Size = New System.Drawing.Size(973, 531)
        Me.TabPageSolE.TabIndex = 2
        Me.TabPageSolE.Text = "SolE"
        Me.TabPageSolE.UseVisualStyleBackColor = True
        '
        'LabelSumaSolE
        '
        Me.LabelSumaSolE.AutoSize = True
        Me.LabelSumaSolE.Location = New System.Drawing.Point(17, 325)
        Me.LabelSumaSolE.Name = "LabelSumaSolE"
        Me.LabelSumaSolE.Size = New System.Drawing.Size(11, 16)
        Me.LabelSumaSolE.TabIndex = 30
        Me.LabelSumaSolE.Text = "/"
        '
        'LabelPicSolE
        '
        Me.LabelPicSolE.AutoSize = True
        Me.LabelPicSolE.Location = New System.Drawing.Point(17, 513)
        Me.LabelPicSolE.Name = "LabelPicSolE"
        Me.LabelPicSolE.Size = New System.Drawing.Size(11, 16)
        Me.LabelPicSolE.TabIndex = 29
        Me.LabelPicSolE.Text = "/"
        '
        'LabelSolEm
        '
        Me.LabelSolEm.AutoSize = True
        Me.LabelSolEm.Location = New System.Drawing.Point(8, 245)
        Me.LabelSolEm.Name = "LabelSolEm"
        Me.LabelSolEm.Size = New System.Drawing.Size(359, 16)
        Me.LabelSolEm.TabIndex = 22
        Me.LabelSolEm.Text = "MONTHLY SOLAR RADIATION ON VERTICAL EAST SURFACE  [kWh/m²/d]"
        '
        'LabelSolE
        '
        Me.LabelSolE.AutoSize = True
        Me.LabelSolE.Location = New System.Drawing.Point(8, 5)
        Me.LabelSolE.Name = "LabelSolE"
        Me.LabelSolE.Size = New System.Drawing.Size(338, 16)
        Me.LabelSolE.TabIndex = 21
        Me.LabelSolE.Text = "DAILY SOLAR RADIATION ON VERTICAL EAST SURFACE  [kWh/m²/d]"
        '
        'PictureBoxSolE
        '
        Me.PictureBoxSolE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSolE.Location = New System.Drawing.Point(10, 350)
        Me.PictureBoxSolE.Name = "PictureBoxSolE"
        Me.PictureBoxSolE.Size = New System.Drawing.Size(800, 160)
        Me.PictureBoxSolE.TabIndex = 20
        Me.PictureBoxSolE.TabStop = False
        '
        'DataGridViewRezultatSolE
        '
        Me.DataGridViewRezultatSolE.AllowUserToAddRows = False
        Me.DataGridViewRezultatSolE.AllowUserToDeleteRows = False
        Me.DataGridViewRezultatSolE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultatSolE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridRezultatSolEColumnNum, Me.GridRezultatSolEColumn1, Me.GridRezultatSolEColumn2, Me.GridRezultatSolEColumn3, Me.GridRezultatSolEColumn4, Me.GridRezultatSolEColumn5, Me.GridRezultatSolEColumn6, Me.GridRezultatSolEColumn7, Me.GridRezultatSolEColumn8, Me.GridRezultatSolEColumn9, Me.GridRezultatSolEColumn10, Me.GridRezultatSolEColumn11, Me.GridRezultatSolEColumn12})
        Me.DataGridViewRezultatSolE.Location = New System.Drawing.Point(8, 265)
        Me.DataGridViewRezultatSolE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultatSolE.Name = "DataGridViewRezultatSolE"
        Me.DataGridViewRezultatSolE.RowHeadersWidth = 11
        Me.DataGridViewRezultatSolE.Size = New System.Drawing.Size(807, 56)
        Me.DataGridViewRezultatSolE.TabIndex = 19
        '
        'GridRezultatSolEColumnNum
        '
        Me.GridRezultatSolEColumnNum.HeaderText = "num"
        Me.GridRezultatSolEColumnNum.Name = "GridRezultatSolEColumnNum"
        Me.GridRezultatSolEColumnNum.ReadOnly = True
        Me.GridRezultatSolEColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumnNum.Width = 50
        '
        'GridRezultatSolEColumn1
        '
        Me.GridRezultatSolEColumn1.HeaderText = "I"
        Me.GridRezultatSolEColumn1.Name = "GridRezultatSolEColumn1"
        Me.GridRezultatSolEColumn1.ReadOnly = True
        Me.GridRezultatSolEColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn1.Width = 60
        '
        'GridRezultatSolEColumn2
        '
        Me.GridRezultatSolEColumn2.HeaderText = "II"
        Me.GridRezultatSolEColumn2.Name = "GridRezultatSolEColumn2"
        Me.GridRezultatSolEColumn2.ReadOnly = True
        Me.GridRezultatSolEColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn2.Width = 60
        '
        'GridRezultatSolEColumn3
        '
        Me.GridRezultatSolEColumn3.HeaderText = "III"
        Me.GridRezultatSolEColumn3.Name = "GridRezultatSolEColumn3"
        Me.GridRezultatSolEColumn3.ReadOnly = True
        Me.GridRezultatSolEColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn3.Width = 60
        '
        'GridRezultatSolEColumn4
        '
        Me.GridRezultatSolEColumn4.HeaderText = "IV"
        Me.GridRezultatSolEColumn4.Name = "GridRezultatSolEColumn4"
        Me.GridRezultatSolEColumn4.ReadOnly = True
        Me.GridRezultatSolEColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn4.Width = 60
        '
        'GridRezultatSolEColumn5
        '
        Me.GridRezultatSolEColumn5.HeaderText = "V"
        Me.GridRezultatSolEColumn5.Name = "GridRezultatSolEColumn5"
        Me.GridRezultatSolEColumn5.ReadOnly = True
        Me.GridRezultatSolEColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn5.Width = 60
        '
        'GridRezultatSolEColumn6
        '
        Me.GridRezultatSolEColumn6.HeaderText = "VI"
        Me.GridRezultatSolEColumn6.Name = "GridRezultatSolEColumn6"
        Me.GridRezultatSolEColumn6.ReadOnly = True
        Me.GridRezultatSolEColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn6.Width = 60
        '
        'GridRezultatSolEColumn7
        '
        Me.GridRezultatSolEColumn7.HeaderText = "VII"
        Me.GridRezultatSolEColumn7.Name = "GridRezultatSolEColumn7"
        Me.GridRezultatSolEColumn7.ReadOnly = True
        Me.GridRezultatSolEColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn7.Width = 60
        '
        'GridRezultatSolEColumn8
        '
        Me.GridRezultatSolEColumn8.HeaderText = "VIII"
        Me.GridRezultatSolEColumn8.Name = "GridRezultatSolEColumn8"
        Me.GridRezultatSolEColumn8.ReadOnly = True
        Me.GridRezultatSolEColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn8.Width = 60
        '
        'GridRezultatSolEColumn9
        '
        Me.GridRezultatSolEColumn9.HeaderText = "IX"
        Me.GridRezultatSolEColumn9.Name = "GridRezultatSolEColumn9"
        Me.GridRezultatSolEColumn9.ReadOnly = True
        Me.GridRezultatSolEColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn9.Width = 60
        '
        'GridRezultatSolEColumn10
        '
        Me.GridRezultatSolEColumn10.HeaderText = "X"
        Me.GridRezultatSolEColumn10.Name = "GridRezultatSolEColumn10"
        Me.GridRezultatSolEColumn10.ReadOnly = True
        Me.GridRezultatSolEColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn10.Width = 60
        '
        'GridRezultatSolEColumn11
        '
        Me.GridRezultatSolEColumn11.HeaderText = "XI"
        Me.GridRezultatSolEColumn11.Name = "GridRezultatSolEColumn11"
        Me.GridRezultatSolEColumn11.ReadOnly = True
        Me.GridRezultatSolEColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn11.Width = 60
        '
        'GridRezultatSolEColumn12
        '
        Me.GridRezultatSolEColumn12.HeaderText = "XII"
        Me.GridRezultatSolEColumn12.Name = "GridRezultatSolEColumn12"
        Me.GridRezultatSolEColumn12.ReadOnly = True
        Me.GridRezultatSolEColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolEColumn12.Width = 60
        '
        'RichTextBoxSolE
        '
        Me.RichTextBoxSolE.Location = New System.Drawing.Point(825, 15)
        Me.RichTextBoxSolE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxSolE.Name = "RichTextBoxSolE"
        Me.RichTextBoxSolE.Size = New System.Drawing.Size(140, 306)
        Me.RichTextBoxSolE.TabIndex = 18
        Me.RichTextBoxSolE.Text = ""
        '
        'DataGridViewSolE
        '
        Me.DataGridViewSolE.AllowUserToAddRows = False
        Me.DataGridViewSolE.AllowUserToDeleteRows = False
        Me.DataGridViewSolE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridSolEColumnNum, Me.GridSolEColumn1, Me.GridSolEColumn2, Me.GridSolEColumn3, Me.GridSolEColumn4, Me.GridSolEColumn5, Me.GridSolEColumn6, Me.GridSolEColumn7, Me.GridSolEColumn8, Me.GridSolEColumn9, Me.GridSolEColumn10, Me.GridSolEColumn11, Me.GridSolEColumn12})
        Me.DataGridViewSolE.Location = New System.Drawing.Point(8, 25)
        Me.DataGridViewSolE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewSolE.Name = "DataGridViewSolE"
        Me.DataGridViewSolE.RowHeadersWidth = 11
        Me.DataGridViewSolE.Size = New System.Drawing.Size(808, 210)
        Me.DataGridViewSolE.TabIndex = 2
        '
        'GridSolEColumnNum
        '
        Me.GridSolEColumnNum.HeaderText = "num"
        Me.GridSolEColumnNum.Name = "GridSolEColumnNum"
        Me.GridSolEColumnNum.ReadOnly = True
        Me.GridSolEColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumnNum.Width = 50
        '
        'GridSolEColumn1
        '
        Me.GridSolEColumn1.HeaderText = "I"
        Me.GridSolEColumn1.Name = "GridSolEColumn1"
        Me.GridSolEColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn1.Width = 60
        '
        'GridSolEColumn2
        '
        Me.GridSolEColumn2.HeaderText = "II"
        Me.GridSolEColumn2.Name = "GridSolEColumn2"
        Me.GridSolEColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn2.Width = 60
        '
        'GridSolEColumn3
        '
        Me.GridSolEColumn3.HeaderText = "III"
        Me.GridSolEColumn3.Name = "GridSolEColumn3"
        Me.GridSolEColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn3.Width = 60
        '
        'GridSolEColumn4
        '
        Me.GridSolEColumn4.HeaderText = "IV"
        Me.GridSolEColumn4.Name = "GridSolEColumn4"
        Me.GridSolEColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn4.Width = 60
        '
        'GridSolEColumn5
        '
        Me.GridSolEColumn5.HeaderText = "V"
        Me.GridSolEColumn5.Name = "GridSolEColumn5"
        Me.GridSolEColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn5.Width = 60
        '
        'GridSolEColumn6
        '
        Me.GridSolEColumn6.HeaderText = "VI"
        Me.GridSolEColumn6.Name = "GridSolEColumn6"
        Me.GridSolEColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn6.Width = 60
        '
        'GridSolEColumn7
        '
        Me.GridSolEColumn7.HeaderText = "VII"
        Me.GridSolEColumn7.Name = "GridSolEColumn7"
        Me.GridSolEColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn7.Width = 60
        '
        'GridSolEColumn8
        '
        Me.GridSolEColumn8.HeaderText = "VIII"
        Me.GridSolEColumn8.Name = "GridSolEColumn8"
        Me.GridSolEColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn8.Width = 60
        '
        'GridSolEColumn9
        '
        Me.GridSolEColumn9.HeaderText = "IX"
        Me.GridSolEColumn9.Name = "GridSolEColumn9"
        Me.GridSolEColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn9.Width = 60
        '
        'GridSolEColumn10
        '
        Me.GridSolEColumn10.HeaderText = "X"
        Me.GridSolEColumn10.Name = "GridSolEColumn10"
        Me.GridSolEColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn10.Width = 60
        '
        'GridSolEColumn11
        '
        Me.GridSolEColumn11.HeaderText = "XI"
        Me.GridSolEColumn11.Name = "GridSolEColumn11"
        Me.GridSolEColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn11.Width = 60
        '
        'GridSolEColumn12
        '
        Me.GridSolEColumn12.HeaderText = "XII"
        Me.GridSolEColumn12.Name = "GridSolEColumn12"
        Me.GridSolEColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolEColumn12.Width = 60
        '
        'TabPageSolS
        '
        Me.TabPageSolS.Controls.Add(Me.LabelSumaSolS)
        Me.TabPageSolS.Controls.Add(Me.LabelPicSolS)
        Me.TabPageSolS.Controls.Add(Me.LabelSolSm)
        Me.TabPageSolS.Controls.Add(Me.LabelSolS)
        Me.TabPageSolS.Controls.Add(Me.PictureBoxSolS)
        Me.TabPageSolS.Controls.Add(Me.DataGridViewRezultatSolS)
        Me.TabPageSolS.Controls.Add(Me.RichTextBoxSolS)
        Me.TabPageSolS.Controls.Add(Me.DataGridViewSolS)
        Me.TabPageSolS.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSolS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSolS.Name = "TabPageSolS"
        Me.TabPageSolS.Size = New System.Drawing.Size(973, 531)
        Me.TabPageSolS.TabIndex = 3
        Me.TabPageSolS.Text = "SolS"
        Me.TabPageSolS.UseVisualStyleBackColor = True
        '
        'LabelSumaSolS
        '
        Me.LabelSumaSolS.AutoSize = True
        Me.LabelSumaSolS.Location = New System.Drawing.Point(18, 331)
        Me.LabelSumaSolS.Name = "LabelSumaSolS"
        Me.LabelSumaSolS.Size = New System.Drawing.Size(11, 16)
        Me.LabelSumaSolS.TabIndex = 31
        Me.LabelSumaSolS.Text = "/"
        '
        'LabelPicSolS
        '
        Me.LabelPicSolS.AutoSize = True
        Me.LabelPicSolS.Location = New System.Drawing.Point(18, 513)
        Me.LabelPicSolS.Name = "LabelPicSolS"
        Me.LabelPicSolS.Size = New System.Drawing.Size(11, 16)
        Me.LabelPicSolS.TabIndex = 30
        Me.LabelPicSolS.Text = "/"
        '
        'LabelSolSm
        '
        Me.LabelSolSm.AutoSize = True
        Me.LabelSolSm.Location = New System.Drawing.Point(8, 245)
        Me.LabelSolSm.Name = "LabelSolSm"
        Me.LabelSolSm.Size = New System.Drawing.Size(369, 16)
        Me.LabelSolSm.TabIndex = 23
        Me.LabelSolSm.Text = "MONTHLY SOLAR RADIATION ON VERTICAL SOUTH SURFACE  [kWh/m²/d]"
        '
        'LabelSolS
        '
        Me.LabelSolS.AutoSize = True
        Me.LabelSolS.Location = New System.Drawing.Point(8, 5)
        Me.LabelSolS.Name = "LabelSolS"
        Me.LabelSolS.Size = New System.Drawing.Size(348, 16)
        Me.LabelSolS.TabIndex = 22
        Me.LabelSolS.Text = "DAILY SOLAR RADIATION ON VERTICAL SOUTH SURFACE  [kWh/m²/d]"
        '
        'PictureBoxSolS
        '
        Me.PictureBoxSolS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSolS.Location = New System.Drawing.Point(10, 350)
        Me.PictureBoxSolS.Name = "PictureBoxSolS"
        Me.PictureBoxSolS.Size = New System.Drawing.Size(800, 160)
        Me.PictureBoxSolS.TabIndex = 21
        Me.PictureBoxSolS.TabStop = False
        '
        'DataGridViewRezultatSolS
        '
        Me.DataGridViewRezultatSolS.AllowUserToAddRows = False
        Me.DataGridViewRezultatSolS.AllowUserToDeleteRows = False
        Me.DataGridViewRezultatSolS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultatSolS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridRezultatSolSColumnNum, Me.GridRezultatSolSColumn1, Me.GridRezultatSolSColumn2, Me.GridRezultatSolSColumn3, Me.GridRezultatSolSColumn4, Me.GridRezultatSolSColumn5, Me.GridRezultatSolSColumn6, Me.GridRezultatSolSColumn7, Me.GridRezultatSolSColumn8, Me.GridRezultatSolSColumn9, Me.GridRezultatSolSColumn10, Me.GridRezultatSolSColumn11, Me.GridRezultatSolSColumn12})
        Me.DataGridViewRezultatSolS.Location = New System.Drawing.Point(8, 265)
        Me.DataGridViewRezultatSolS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultatSolS.Name = "DataGridViewRezultatSolS"
        Me.DataGridViewRezultatSolS.RowHeadersWidth = 11
        Me.DataGridViewRezultatSolS.Size = New System.Drawing.Size(807, 56)
        Me.DataGridViewRezultatSolS.TabIndex = 19
        '
        'GridRezultatSolSColumnNum
        '
        Me.GridRezultatSolSColumnNum.HeaderText = "num"
        Me.GridRezultatSolSColumnNum.Name = "GridRezultatSolSColumnNum"
        Me.GridRezultatSolSColumnNum.ReadOnly = True
        Me.GridRezultatSolSColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumnNum.Width = 50
        '
        'GridRezultatSolSColumn1
        '
        Me.GridRezultatSolSColumn1.HeaderText = "I"
        Me.GridRezultatSolSColumn1.Name = "GridRezultatSolSColumn1"
        Me.GridRezultatSolSColumn1.ReadOnly = True
        Me.GridRezultatSolSColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn1.Width = 60
        '
        'GridRezultatSolSColumn2
        '
        Me.GridRezultatSolSColumn2.HeaderText = "II"
        Me.GridRezultatSolSColumn2.Name = "GridRezultatSolSColumn2"
        Me.GridRezultatSolSColumn2.ReadOnly = True
        Me.GridRezultatSolSColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn2.Width = 60
        '
        'GridRezultatSolSColumn3
        '
        Me.GridRezultatSolSColumn3.HeaderText = "III"
        Me.GridRezultatSolSColumn3.Name = "GridRezultatSolSColumn3"
        Me.GridRezultatSolSColumn3.ReadOnly = True
        Me.GridRezultatSolSColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn3.Width = 60
        '
        'GridRezultatSolSColumn4
        '
        Me.GridRezultatSolSColumn4.HeaderText = "IV"
        Me.GridRezultatSolSColumn4.Name = "GridRezultatSolSColumn4"
        Me.GridRezultatSolSColumn4.ReadOnly = True
        Me.GridRezultatSolSColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn4.Width = 60
        '
        'GridRezultatSolSColumn5
        '
        Me.GridRezultatSolSColumn5.HeaderText = "V"
        Me.GridRezultatSolSColumn5.Name = "GridRezultatSolSColumn5"
        Me.GridRezultatSolSColumn5.ReadOnly = True
        Me.GridRezultatSolSColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn5.Width = 60
        '
        'GridRezultatSolSColumn6
        '
        Me.GridRezultatSolSColumn6.HeaderText = "VI"
        Me.GridRezultatSolSColumn6.Name = "GridRezultatSolSColumn6"
        Me.GridRezultatSolSColumn6.ReadOnly = True
        Me.GridRezultatSolSColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn6.Width = 60
        '
        'GridRezultatSolSColumn7
        '
        Me.GridRezultatSolSColumn7.HeaderText = "VII"
        Me.GridRezultatSolSColumn7.Name = "GridRezultatSolSColumn7"
        Me.GridRezultatSolSColumn7.ReadOnly = True
        Me.GridRezultatSolSColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn7.Width = 60
        '
        'GridRezultatSolSColumn8
        '
        Me.GridRezultatSolSColumn8.HeaderText = "VIII"
        Me.GridRezultatSolSColumn8.Name = "GridRezultatSolSColumn8"
        Me.GridRezultatSolSColumn8.ReadOnly = True
        Me.GridRezultatSolSColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn8.Width = 60
        '
        'GridRezultatSolSColumn9
        '
        Me.GridRezultatSolSColumn9.HeaderText = "IX"
        Me.GridRezultatSolSColumn9.Name = "GridRezultatSolSColumn9"
        Me.GridRezultatSolSColumn9.ReadOnly = True
        Me.GridRezultatSolSColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn9.Width = 60
        '
        'GridRezultatSolSColumn10
        '
        Me.GridRezultatSolSColumn10.HeaderText = "X"
        Me.GridRezultatSolSColumn10.Name = "GridRezultatSolSColumn10"
        Me.GridRezultatSolSColumn10.ReadOnly = True
        Me.GridRezultatSolSColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn10.Width = 60
        '
        'GridRezultatSolSColumn11
        '
        Me.GridRezultatSolSColumn11.HeaderText = "XI"
        Me.GridRezultatSolSColumn11.Name = "GridRezultatSolSColumn11"
        Me.GridRezultatSolSColumn11.ReadOnly = True
        Me.GridRezultatSolSColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn11.Width = 60
        '
        'GridRezultatSolSColumn12
        '
        Me.GridRezultatSolSColumn12.HeaderText = "XII"
        Me.GridRezultatSolSColumn12.Name = "GridRezultatSolSColumn12"
        Me.GridRezultatSolSColumn12.ReadOnly = True
        Me.GridRezultatSolSColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolSColumn12.Width = 60
        '
        'RichTextBoxSolS
        '
        Me.RichTextBoxSolS.Location = New System.Drawing.Point(825, 15)
        Me.RichTextBoxSolS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxSolS.Name = "RichTextBoxSolS"
        Me.RichTextBoxSolS.Size = New System.Drawing.Size(140, 306)
        Me.RichTextBoxSolS.TabIndex = 18
        Me.RichTextBoxSolS.Text = ""
        '
        'DataGridViewSolS
        '
        Me.DataGridViewSolS.AllowUserToAddRows = False
        Me.DataGridViewSolS.AllowUserToDeleteRows = False
        Me.DataGridViewSolS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridSolSColumnNum, Me.GridSolSColumn1, Me.GridSolSColumn2, Me.GridSolSColumn3, Me.GridSolSColumn4, Me.GridSolSColumn5, Me.GridSolSColumn6, Me.GridSolSColumn7, Me.GridSolSColumn8, Me.GridSolSColumn9, Me.GridSolSColumn10, Me.GridSolSColumn11, Me.GridSolSColumn12})
        Me.DataGridViewSolS.Location = New System.Drawing.Point(8, 25)
        Me.DataGridViewSolS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewSolS.Name = "DataGridViewSolS"
        Me.DataGridViewSolS.RowHeadersWidth = 11
        Me.DataGridViewSolS.Size = New System.Drawing.Size(808, 210)
        Me.DataGridViewSolS.TabIndex = 2
        '
        'GridSolSColumnNum
        '
        Me.GridSolSColumnNum.HeaderText = "num"
        Me.GridSolSColumnNum.Name = "GridSolSColumnNum"
        Me.GridSolSColumnNum.ReadOnly = True
        Me.GridSolSColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumnNum.Width = 50
        '
        'GridSolSColumn1
        '
        Me.GridSolSColumn1.HeaderText = "I"
        Me.GridSolSColumn1.Name = "GridSolSColumn1"
        Me.GridSolSColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn1.Width = 60
        '
        'GridSolSColumn2
        '
        Me.GridSolSColumn2.HeaderText = "II"
        Me.GridSolSColumn2.Name = "GridSolSColumn2"
        Me.GridSolSColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn2.Width = 60
        '
        'GridSolSColumn3
        '
        Me.GridSolSColumn3.HeaderText = "III"
        Me.GridSolSColumn3.Name = "GridSolSColumn3"
        Me.GridSolSColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn3.Width = 60
        '
        'GridSolSColumn4
        '
        Me.GridSolSColumn4.HeaderText = "IV"
        Me.GridSolSColumn4.Name = "GridSolSColumn4"
        Me.GridSolSColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn4.Width = 60
        '
        'GridSolSColumn5
        '
        Me.GridSolSColumn5.HeaderText = "V"
        Me.GridSolSColumn5.Name = "GridSolSColumn5"
        Me.GridSolSColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn5.Width = 60
        '
        'GridSolSColumn6
        '
        Me.GridSolSColumn6.HeaderText = "VI"
        Me.GridSolSColumn6.Name = "GridSolSColumn6"
        Me.GridSolSColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn6.Width = 60
        '
        'GridSolSColumn7
        '
        Me.GridSolSColumn7.HeaderText = "VII"
        Me.GridSolSColumn7.Name = "GridSolSColumn7"
        Me.GridSolSColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn7.Width = 60
        '
        'GridSolSColumn8
        '
        Me.GridSolSColumn8.HeaderText = "VIII"
        Me.GridSolSColumn8.Name = "GridSolSColumn8"
        Me.GridSolSColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn8.Width = 60
        '
        'GridSolSColumn9
        '
        Me.GridSolSColumn9.HeaderText = "IX"
        Me.GridSolSColumn9.Name = "GridSolSColumn9"
        Me.GridSolSColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn9.Width = 60
        '
        'GridSolSColumn10
        '
        Me.GridSolSColumn10.HeaderText = "X"
        Me.GridSolSColumn10.Name = "GridSolSColumn10"
        Me.GridSolSColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn10.Width = 60
        '
        'GridSolSColumn11
        '
        Me.GridSolSColumn11.HeaderText = "XI"
        Me.GridSolSColumn11.Name = "GridSolSColumn11"
        Me.GridSolSColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn11.Width = 60
        '
        'GridSolSColumn12
        '
        Me.GridSolSColumn12.HeaderText = "XII"
        Me.GridSolSColumn12.Name = "GridSolSColumn12"
        Me.GridSolSColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolSColumn12.Width = 60
        '
        'TabPageSolW
        '
        Me.TabPageSolW.Controls.Add(Me.LabelSumaSolW)
        Me.TabPageSolW.Controls.Add(Me.LabelPicSolW)
        Me.TabPageSolW.Controls.Add(Me.LabelSolWm)
        Me.TabPageSolW.Controls.Add(Me.LabelSolW)
        Me.TabPageSolW.Controls.Add(Me.PictureBoxSolW)
        Me.TabPageSolW.Controls.Add(Me.DataGridViewRezultatSolW)
        Me.TabPageSolW.Controls.Add(Me.RichTextBoxSolW)
        Me.TabPageSolW.Controls.Add(Me.DataGridViewSolW)
        Me.TabPageSolW.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSolW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSolW.Name = "TabPageSolW"
        Me.TabPageSolW.Size = New System.Drawing.Size(973, 531)
        Me.TabPageSolW.TabIndex = 4
        Me.TabPageSolW.Text = "SolW"
        Me.TabPageSolW.UseVisualStyleBackColor = True
        '
        'LabelSumaSolW
        '
        Me.LabelSumaSolW.AutoSize = True
        Me.LabelSumaSolW.Location = New System.Drawing.Point(17, 331)
        Me.LabelSumaSolW.Name = "LabelSumaSolW"
        Me.LabelSumaSolW.Size = New System.Drawing.Size(11, 16)
        Me.LabelSumaSolW.TabIndex = 32
        Me.LabelSumaSolW.Text = "/"
        '
        'LabelPicSolW
        '
        Me.LabelPicSolW.AutoSize = True
        Me.LabelPicSolW.Location = New System.Drawing.Point(17, 513)
        Me.LabelPicSolW.Name = "LabelPicSolW"
        Me.LabelPicSolW.Size = New System.Drawing.Size(11, 16)
        Me.LabelPicSolW.TabIndex = 31
        Me.LabelPicSolW.Text = "/"
        '
        'LabelSolWm
        '
        Me.LabelSolWm.AutoSize = True
        Me.LabelSolWm.Location = New System.Drawing.Point(8, 245)
        Me.LabelSolWm.Name = "LabelSolWm"
        Me.LabelSolWm.Size = New System.Drawing.Size(361, 16)
        Me.LabelSolWm.TabIndex = 24
        Me.LabelSolWm.Text = "MONTHLY SOLAR RADIATION ON VERTICAL WEST SURFACE  [kWh/m²/d]"
        '
        'LabelSolW
        '
        Me.LabelSolW.AutoSize = True
        Me.LabelSolW.Location = New System.Drawing.Point(8, 5)
        Me.LabelSolW.Name = "LabelSolW"
        Me.LabelSolW.Size = New System.Drawing.Size(340, 16)
        Me.LabelSolW.TabIndex = 23
        Me.LabelSolW.Text = "DAILY SOLAR RADIATION ON VERTICAL WEST SURFACE  [kWh/m²/d]"
        '
        'PictureBoxSolW
        '
        Me.PictureBoxSolW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSolW.Location = New System.Drawing.Point(10, 350)
        Me.PictureBoxSolW.Name = "PictureBoxSolW"
        Me.PictureBoxSolW.Size = New System.Drawing.Size(800, 160)
        Me.PictureBoxSolW.TabIndex = 22
        Me.PictureBoxSolW.TabStop = False
        '
        'DataGridViewRezultatSolW
        '
        Me.DataGridViewRezultatSolW.AllowUserToAddRows = False
        Me.DataGridViewRezultatSolW.AllowUserToDeleteRows = False
        Me.DataGridViewRezultatSolW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultatSolW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridRezultatSolWColumnNum, Me.GridRezultatSolWColumn1, Me.GridRezultatSolWColumn2, Me.GridRezultatSolWColumn3, Me.GridRezultatSolWColumn4, Me.GridRezultatSolWColumn5, Me.GridRezultatSolWColumn6, Me.GridRezultatSolWColumn7, Me.GridRezultatSolWColumn8, Me.GridRezultatSolWColumn9, Me.GridRezultatSolWColumn10, Me.GridRezultatSolWColumn11, Me.GridRezultatSolWColumn12})
        Me.DataGridViewRezultatSolW.Location = New System.Drawing.Point(8, 265)
        Me.DataGridViewRezultatSolW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultatSolW.Name = "DataGridViewRezultatSolW"
        Me.DataGridViewRezultatSolW.RowHeadersWidth = 11
        Me.DataGridViewRezultatSolW.Size = New System.Drawing.Size(807, 56)
        Me.DataGridViewRezultatSolW.TabIndex = 19
        '
        'GridRezultatSolWColumnNum
        '
        Me.GridRezultatSolWColumnNum.HeaderText = "num"
        Me.GridRezultatSolWColumnNum.Name = "GridRezultatSolWColumnNum"
        Me.GridRezultatSolWColumnNum.ReadOnly = True
        Me.GridRezultatSolWColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumnNum.Width = 50
        '
        'GridRezultatSolWColumn1
        '
        Me.GridRezultatSolWColumn1.HeaderText = "I"
        Me.GridRezultatSolWColumn1.Name = "GridRezultatSolWColumn1"
        Me.GridRezultatSolWColumn1.ReadOnly = True
        Me.GridRezultatSolWColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn1.Width = 60
        '
        'GridRezultatSolWColumn2
        '
        Me.GridRezultatSolWColumn2.HeaderText = "II"
        Me.GridRezultatSolWColumn2.Name = "GridRezultatSolWColumn2"
        Me.GridRezultatSolWColumn2.ReadOnly = True
        Me.GridRezultatSolWColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn2.Width = 60
        '
        'GridRezultatSolWColumn3
        '
        Me.GridRezultatSolWColumn3.HeaderText = "III"
        Me.GridRezultatSolWColumn3.Name = "GridRezultatSolWColumn3"
        Me.GridRezultatSolWColumn3.ReadOnly = True
        Me.GridRezultatSolWColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn3.Width = 60
        '
        'GridRezultatSolWColumn4
        '
        Me.GridRezultatSolWColumn4.HeaderText = "IV"
        Me.GridRezultatSolWColumn4.Name = "GridRezultatSolWColumn4"
        Me.GridRezultatSolWColumn4.ReadOnly = True
        Me.GridRezultatSolWColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn4.Width = 60
        '
        'GridRezultatSolWColumn5
        '
        Me.GridRezultatSolWColumn5.HeaderText = "V"
        Me.GridRezultatSolWColumn5.Name = "GridRezultatSolWColumn5"
        Me.GridRezultatSolWColumn5.ReadOnly = True
        Me.GridRezultatSolWColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn5.Width = 60
        '
        'GridRezultatSolWColumn6
        '
        Me.GridRezultatSolWColumn6.HeaderText = "VI"
        Me.GridRezultatSolWColumn6.Name = "GridRezultatSolWColumn6"
        Me.GridRezultatSolWColumn6.ReadOnly = True
        Me.GridRezultatSolWColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn6.Width = 60
        '
        'GridRezultatSolWColumn7
        '
        Me.GridRezultatSolWColumn7.HeaderText = "VII"
        Me.GridRezultatSolWColumn7.Name = "GridRezultatSolWColumn7"
        Me.GridRezultatSolWColumn7.ReadOnly = True
        Me.GridRezultatSolWColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn7.Width = 60
        '
        'GridRezultatSolWColumn8
        '
        Me.GridRezultatSolWColumn8.HeaderText = "VIII"
        Me.GridRezultatSolWColumn8.Name = "GridRezultatSolWColumn8"
        Me.GridRezultatSolWColumn8.ReadOnly = True
        Me.GridRezultatSolWColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn8.Width = 60
        '
        'GridRezultatSolWColumn9
        '
        Me.GridRezultatSolWColumn9.HeaderText = "IX"
        Me.GridRezultatSolWColumn9.Name = "GridRezultatSolWColumn9"
        Me.GridRezultatSolWColumn9.ReadOnly = True
        Me.GridRezultatSolWColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn9.Width = 60
        '
        'GridRezultatSolWColumn10
        '
        Me.GridRezultatSolWColumn10.HeaderText = "X"
        Me.GridRezultatSolWColumn10.Name = "GridRezultatSolWColumn10"
        Me.GridRezultatSolWColumn10.ReadOnly = True
        Me.GridRezultatSolWColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn10.Width = 60
        '
        'GridRezultatSolWColumn11
        '
        Me.GridRezultatSolWColumn11.HeaderText = "XI"
        Me.GridRezultatSolWColumn11.Name = "GridRezultatSolWColumn11"
        Me.GridRezultatSolWColumn11.ReadOnly = True
        Me.GridRezultatSolWColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn11.Width = 60
        '
        'GridRezultatSolWColumn12
        '
        Me.GridRezultatSolWColumn12.HeaderText = "XII"
        Me.GridRezultatSolWColumn12.Name = "GridRezultatSolWColumn12"
        Me.GridRezultatSolWColumn12.ReadOnly = True
        Me.GridRezultatSolWColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolWColumn12.Width = 60
        '
        'RichTextBoxSolW
        '
        Me.RichTextBoxSolW.Location = New System.Drawing.Point(825, 15)
        Me.RichTextBoxSolW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxSolW.Name = "RichTextBoxSolW"
        Me.RichTextBoxSolW.Size = New System.Drawing.Size(140, 306)
        Me.RichTextBoxSolW.TabIndex = 18
        Me.RichTextBoxSolW.Text = ""
        '
        'DataGridViewSolW
        '
        Me.DataGridViewSolW.AllowUserToAddRows = False
        Me.DataGridViewSolW.AllowUserToDeleteRows = False
        Me.DataGridViewSolW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridSolWColumnNum, Me.GridSolWColumn1, Me.GridSolWColumn2, Me.GridSolWColumn3, Me.GridSolWColumn4, Me.GridSolWColumn5, Me.GridSolWColumn6, Me.GridSolWColumn7, Me.GridSolWColumn8, Me.GridSolWColumn9, Me.GridSolWColumn10, Me.GridSolWColumn11, Me.GridSolWColumn12})
        Me.DataGridViewSolW.Location = New System.Drawing.Point(8, 25)
        Me.DataGridViewSolW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewSolW.Name = "DataGridViewSolW"
        Me.DataGridViewSolW.RowHeadersWidth = 11
        Me.DataGridViewSolW.Size = New System.Drawing.Size(808, 210)
        Me.DataGridViewSolW.TabIndex = 2
        '
        'GridSolWColumnNum
        '
        Me.GridSolWColumnNum.HeaderText = "num"
        Me.GridSolWColumnNum.Name = "GridSolWColumnNum"
        Me.GridSolWColumnNum.ReadOnly = True
        Me.GridSolWColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumnNum.Width = 50
        '
        'GridSolWColumn1
        '
        Me.GridSolWColumn1.HeaderText = "I"
        Me.GridSolWColumn1.Name = "GridSolWColumn1"
        Me.GridSolWColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn1.Width = 60
        '
        'GridSolWColumn2
        '
        Me.GridSolWColumn2.HeaderText = "II"
        Me.GridSolWColumn2.Name = "GridSolWColumn2"
        Me.GridSolWColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn2.Width = 60
        '
        'GridSolWColumn3
        '
        Me.GridSolWColumn3.HeaderText = "III"
        Me.GridSolWColumn3.Name = "GridSolWColumn3"
        Me.GridSolWColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn3.Width = 60
        '
        'GridSolWColumn4
        '
        Me.GridSolWColumn4.HeaderText = "IV"
        Me.GridSolWColumn4.Name = "GridSolWColumn4"
        Me.GridSolWColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn4.Width = 60
        '
        'GridSolWColumn5
        '
        Me.GridSolWColumn5.HeaderText = "V"
        Me.GridSolWColumn5.Name = "GridSolWColumn5"
        Me.GridSolWColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn5.Width = 60
        '
        'GridSolWColumn6
        '
        Me.GridSolWColumn6.HeaderText = "VI"
        Me.GridSolWColumn6.Name = "GridSolWColumn6"
        Me.GridSolWColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn6.Width = 60
        '
        'GridSolWColumn7
        '
        Me.GridSolWColumn7.HeaderText = "VII"
        Me.GridSolWColumn7.Name = "GridSolWColumn7"
        Me.GridSolWColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn7.Width = 60
        '
        'GridSolWColumn8
        '
        Me.GridSolWColumn8.HeaderText = "VIII"
        Me.GridSolWColumn8.Name = "GridSolWColumn8"
        Me.GridSolWColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn8.Width = 60
        '
        'GridSolWColumn9
        '
        Me.GridSolWColumn9.HeaderText = "IX"
        Me.GridSolWColumn9.Name = "GridSolWColumn9"
        Me.GridSolWColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn9.Width = 60
        '
        'GridSolWColumn10
        '
        Me.GridSolWColumn10.HeaderText = "X"
        Me.GridSolWColumn10.Name = "GridSolWColumn10"
        Me.GridSolWColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn10.Width = 60
        '
        'GridSolWColumn11
        '
        Me.GridSolWColumn11.HeaderText = "XI"
        Me.GridSolWColumn11.Name = "GridSolWColumn11"
        Me.GridSolWColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn11.Width = 60
        '
        'GridSolWColumn12
        '
        Me.GridSolWColumn12.HeaderText = "XII"
        Me.GridSolWColumn12.Name = "GridSolWColumn12"
        Me.GridSolWColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolWColumn12.Width = 60
        '
        'TabPageSolN
        '
        Me.TabPageSolN.Controls.Add(Me.LabelSumaSolN)
        Me.TabPageSolN.Controls.Add(Me.LabelPicSolN)
        Me.TabPageSolN.Controls.Add(Me.LabelSolNm)
        Me.TabPageSolN.Controls.Add(Me.LabelSolN)
        Me.TabPageSolN.Controls.Add(Me.PictureBoxSolN)
        Me.TabPageSolN.Controls.Add(Me.DataGridViewRezultatSolN)
        Me.TabPageSolN.Controls.Add(Me.RichTextBoxSolN)
        Me.TabPageSolN.Controls.Add(Me.DataGridViewSolN)
        Me.TabPageSolN.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSolN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSolN.Name = "TabPageSolN"
        Me.TabPageSolN.Size = New System.Drawing.Size(973, 531)
        Me.TabPageSolN.TabIndex = 5
        Me.TabPageSolN.Text = "SolN"
        Me.TabPageSolN.UseVisualStyleBackColor = True
        '
        'LabelSumaSolN
        '
        Me.LabelSumaSolN.AutoSize = True
        Me.LabelSumaSolN.Location = New System.Drawing.Point(21, 331)
        Me.LabelSumaSolN.Name = "LabelSumaSolN"
        Me.LabelSumaSolN.Size = New System.Drawing.Size(11, 16)
        Me.LabelSumaSolN.TabIndex = 33
        Me.LabelSumaSolN.Text = "/"
        '
        'LabelPicSolN
        '
        Me.LabelPicSolN.AutoSize = True
        Me.LabelPicSolN.Location = New System.Drawing.Point(21, 513)
        Me.LabelPicSolN.Name = "LabelPicSolN"
        Me.LabelPicSolN.Size = New System.Drawing.Size(11, 16)
        Me.LabelPicSolN.TabIndex = 32
        Me.LabelPicSolN.Text = "/"
        '
        'LabelSolNm
        '
        Me.LabelSolNm.AutoSize = True
        Me.LabelSolNm.Location = New System.Drawing.Point(8, 245)
        Me.LabelSolNm.Name = "LabelSolNm"
        Me.LabelSolNm.Size = New System.Drawing.Size(369, 16)
        Me.LabelSolNm.TabIndex = 25
        Me.LabelSolNm.Text = "MONTHLY SOLAR RADIATION ON VERTICAL NORTH SURFACE  [kWh/m²/d]"
        '
        'LabelSolN
        '
        Me.LabelSolN.AutoSize = True
        Me.LabelSolN.Location = New System.Drawing.Point(8, 5)
        Me.LabelSolN.Name = "LabelSolN"
        Me.LabelSolN.Size = New System.Drawing.Size(348, 16)
        Me.LabelSolN.TabIndex = 24
        Me.LabelSolN.Text = "DAILY SOLAR RADIATION ON VERTICAL NORTH SURFACE  [kWh/m²/d]"
        '
        'PictureBoxSolN
        '
        Me.PictureBoxSolN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSolN.Location = New System.Drawing.Point(10, 350)
        Me.PictureBoxSolN.Name = "PictureBoxSolN"
        Me.PictureBoxSolN.Size = New System.Drawing.Size(800, 160)
        Me.PictureBoxSolN.TabIndex = 23
        Me.PictureBoxSolN.TabStop = False
        '
        'DataGridViewRezultatSolN
        '
        Me.DataGridViewRezultatSolN.AllowUserToAddRows = False
        Me.DataGridViewRezultatSolN.AllowUserToDeleteRows = False
        Me.DataGridViewRezultatSolN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultatSolN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridRezultatSolNColumnNum, Me.GridRezultatSolNColumn1, Me.GridRezultatSolNColumn2, Me.GridRezultatSolNColumn3, Me.GridRezultatSolNColumn4, Me.GridRezultatSolNColumn5, Me.GridRezultatSolNColumn6, Me.GridRezultatSolNColumn7, Me.GridRezultatSolNColumn8, Me.GridRezultatSolNColumn9, Me.GridRezultatSolNColumn10, Me.GridRezultatSolNColumn11, Me.GridRezultatSolNColumn12})
        Me.DataGridViewRezultatSolN.Location = New System.Drawing.Point(8, 265)
        Me.DataGridViewRezultatSolN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultatSolN.Name = "DataGridViewRezultatSolN"
        Me.DataGridViewRezultatSolN.RowHeadersWidth = 11
        Me.DataGridViewRezultatSolN.Size = New System.Drawing.Size(807, 56)
        Me.DataGridViewRezultatSolN.TabIndex = 19
        '
        'GridRezultatSolNColumnNum
        '
        Me.GridRezultatSolNColumnNum.HeaderText = "num"
        Me.GridRezultatSolNColumnNum.Name = "GridRezultatSolNColumnNum"
        Me.GridRezultatSolNColumnNum.ReadOnly = True
        Me.GridRezultatSolNColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumnNum.Width = 50
        '
        'GridRezultatSolNColumn1
        '
        Me.GridRezultatSolNColumn1.HeaderText = "I"
        Me.GridRezultatSolNColumn1.Name = "GridRezultatSolNColumn1"
        Me.GridRezultatSolNColumn1.ReadOnly = True
        Me.GridRezultatSolNColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn1.Width = 60
        '
        'GridRezultatSolNColumn2
        '
        Me.GridRezultatSolNColumn2.HeaderText = "II"
        Me.GridRezultatSolNColumn2.Name = "GridRezultatSolNColumn2"
        Me.GridRezultatSolNColumn2.ReadOnly = True
        Me.GridRezultatSolNColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn2.Width = 60
        '
        'GridRezultatSolNColumn3
        '
        Me.GridRezultatSolNColumn3.HeaderText = "III"
        Me.GridRezultatSolNColumn3.Name = "GridRezultatSolNColumn3"
        Me.GridRezultatSolNColumn3.ReadOnly = True
        Me.GridRezultatSolNColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn3.Width = 60
        '
        'GridRezultatSolNColumn4
        '
        Me.GridRezultatSolNColumn4.HeaderText = "IV"
        Me.GridRezultatSolNColumn4.Name = "GridRezultatSolNColumn4"
        Me.GridRezultatSolNColumn4.ReadOnly = True
        Me.GridRezultatSolNColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn4.Width = 60
        '
        'GridRezultatSolNColumn5
        '
        Me.GridRezultatSolNColumn5.HeaderText = "V"
        Me.GridRezultatSolNColumn5.Name = "GridRezultatSolNColumn5"
        Me.GridRezultatSolNColumn5.ReadOnly = True
        Me.GridRezultatSolNColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn5.Width = 60
        '
        'GridRezultatSolNColumn6
        '
        Me.GridRezultatSolNColumn6.HeaderText = "VI"
        Me.GridRezultatSolNColumn6.Name = "GridRezultatSolNColumn6"
        Me.GridRezultatSolNColumn6.ReadOnly = True
        Me.GridRezultatSolNColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn6.Width = 60
        '
        'GridRezultatSolNColumn7
        '
        Me.GridRezultatSolNColumn7.HeaderText = "VII"
        Me.GridRezultatSolNColumn7.Name = "GridRezultatSolNColumn7"
        Me.GridRezultatSolNColumn7.ReadOnly = True
        Me.GridRezultatSolNColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn7.Width = 60
        '
        'GridRezultatSolNColumn8
        '
        Me.GridRezultatSolNColumn8.HeaderText = "VIII"
        Me.GridRezultatSolNColumn8.Name = "GridRezultatSolNColumn8"
        Me.GridRezultatSolNColumn8.ReadOnly = True
        Me.GridRezultatSolNColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn8.Width = 60
        '
        'GridRezultatSolNColumn9
        '
        Me.GridRezultatSolNColumn9.HeaderText = "IX"
        Me.GridRezultatSolNColumn9.Name = "GridRezultatSolNColumn9"
        Me.GridRezultatSolNColumn9.ReadOnly = True
        Me.GridRezultatSolNColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn9.Width = 60
        '
        'GridRezultatSolNColumn10
        '
        Me.GridRezultatSolNColumn10.HeaderText = "X"
        Me.GridRezultatSolNColumn10.Name = "GridRezultatSolNColumn10"
        Me.GridRezultatSolNColumn10.ReadOnly = True
        Me.GridRezultatSolNColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn10.Width = 60
        '
        'GridRezultatSolNColumn11
        '
        Me.GridRezultatSolNColumn11.HeaderText = "XI"
        Me.GridRezultatSolNColumn11.Name = "GridRezultatSolNColumn11"
        Me.GridRezultatSolNColumn11.ReadOnly = True
        Me.GridRezultatSolNColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn11.Width = 60
        '
        'GridRezultatSolNColumn12
        '
        Me.GridRezultatSolNColumn12.HeaderText = "XII"
        Me.GridRezultatSolNColumn12.Name = "GridRezultatSolNColumn12"
        Me.GridRezultatSolNColumn12.ReadOnly = True
        Me.GridRezultatSolNColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatSolNColumn12.Width = 60
        '
        'RichTextBoxSolN
        '
        Me.RichTextBoxSolN.Location = New System.Drawing.Point(825, 15)
        Me.RichTextBoxSolN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxSolN.Name = "RichTextBoxSolN"
        Me.RichTextBoxSolN.Size = New System.Drawing.Size(140, 306)
        Me.RichTextBoxSolN.TabIndex = 18
        Me.RichTextBoxSolN.Text = ""
        '
        'DataGridViewSolN
        '
        Me.DataGridViewSolN.AllowUserToAddRows = False
        Me.DataGridViewSolN.AllowUserToDeleteRows = False
        Me.DataGridViewSolN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSolN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridSolNColumnNum, Me.GridSolNColumn1, Me.GridSolNColumn2, Me.GridSolNColumn3, Me.GridSolNColumn4, Me.GridSolNColumn5, Me.GridSolNColumn6, Me.GridSolNColumn7, Me.GridSolNColumn8, Me.GridSolNColumn9, Me.GridSolNColumn10, Me.GridSolNColumn11, Me.GridSolNColumn12})
        Me.DataGridViewSolN.Location = New System.Drawing.Point(8, 25)
        Me.DataGridViewSolN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewSolN.Name = "DataGridViewSolN"
        Me.DataGridViewSolN.RowHeadersWidth = 11
        Me.DataGridViewSolN.Size = New System.Drawing.Size(808, 210)
        Me.DataGridViewSolN.TabIndex = 2
        '
        'GridSolNColumnNum
        '
        Me.GridSolNColumnNum.HeaderText = "num"
        Me.GridSolNColumnNum.Name = "GridSolNColumnNum"
        Me.GridSolNColumnNum.ReadOnly = True
        Me.GridSolNColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumnNum.Width = 50
        '
        'GridSolNColumn1
        '
        Me.GridSolNColumn1.HeaderText = "I"
        Me.GridSolNColumn1.Name = "GridSolNColumn1"
        Me.GridSolNColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn1.Width = 60
        '
        'GridSolNColumn2
        '
        Me.GridSolNColumn2.HeaderText = "II"
        Me.GridSolNColumn2.Name = "GridSolNColumn2"
        Me.GridSolNColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn2.Width = 60
        '
        'GridSolNColumn3
        '
        Me.GridSolNColumn3.HeaderText = "III"
        Me.GridSolNColumn3.Name = "GridSolNColumn3"
        Me.GridSolNColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn3.Width = 60
        '
        'GridSolNColumn4
        '
        Me.GridSolNColumn4.HeaderText = "IV"
        Me.GridSolNColumn4.Name = "GridSolNColumn4"
        Me.GridSolNColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn4.Width = 60
        '
        'GridSolNColumn5
        '
        Me.GridSolNColumn5.HeaderText = "V"
        Me.GridSolNColumn5.Name = "GridSolNColumn5"
        Me.GridSolNColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn5.Width = 60
        '
        'GridSolNColumn6
        '
        Me.GridSolNColumn6.HeaderText = "VI"
        Me.GridSolNColumn6.Name = "GridSolNColumn6"
        Me.GridSolNColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn6.Width = 60
        '
        'GridSolNColumn7
        '
        Me.GridSolNColumn7.HeaderText = "VII"
        Me.GridSolNColumn7.Name = "GridSolNColumn7"
        Me.GridSolNColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn7.Width = 60
        '
        'GridSolNColumn8
        '
        Me.GridSolNColumn8.HeaderText = "VIII"
        Me.GridSolNColumn8.Name = "GridSolNColumn8"
        Me.GridSolNColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn8.Width = 60
        '
        'GridSolNColumn9
        '
        Me.GridSolNColumn9.HeaderText = "IX"
        Me.GridSolNColumn9.Name = "GridSolNColumn9"
        Me.GridSolNColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn9.Width = 60
        '
        'GridSolNColumn10
        '
        Me.GridSolNColumn10.HeaderText = "X"
        Me.GridSolNColumn10.Name = "GridSolNColumn10"
        Me.GridSolNColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn10.Width = 60
        '
        'GridSolNColumn11
        '
        Me.GridSolNColumn11.HeaderText = "XI"
        Me.GridSolNColumn11.Name = "GridSolNColumn11"
        Me.GridSolNColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn11.Width = 60
        '
        'GridSolNColumn12
        '
        Me.GridSolNColumn12.HeaderText = "XII"
        Me.GridSolNColumn12.Name = "GridSolNColumn12"
        Me.GridSolNColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridSolNColumn12.Width = 60
        '
        'TabPageTa
        '
        Me.TabPageTa.Controls.Add(Me.LabelPicTa)
        Me.TabPageTa.Controls.Add(Me.LabelTaM)
        Me.TabPageTa.Controls.Add(Me.LabelTa)
        Me.TabPageTa.Controls.Add(Me.PictureBoxTa)
        Me.TabPageTa.Controls.Add(Me.DataGridViewRezultatTa)
        Me.TabPageTa.Controls.Add(Me.RichTextBoxTe2)
        Me.TabPageTa.Controls.Add(Me.RichTextBoxTe)
        Me.TabPageTa.Controls.Add(Me.DataGridViewTa)
        Me.TabPageTa.Location = New System.Drawing.Point(4, 25)
        Me.TabPageTa.Name = "TabPageTa"
        Me.TabPageTa.Size = New System.Drawing.Size(973, 531)
        Me.TabPageTa.TabIndex = 6
        Me.TabPageTa.Text = "Ta"
        Me.TabPageTa.UseVisualStyleBackColor = True
        '
        'LabelPicTa
        '
        Me.LabelPicTa.AutoSize = True
        Me.LabelPicTa.Location = New System.Drawing.Point(18, 515)
        Me.LabelPicTa.Name = "LabelPicTa"
        Me.LabelPicTa.Size = New System.Drawing.Size(11, 16)
        Me.LabelPicTa.TabIndex = 27
        Me.LabelPicTa.Text = "/"
        '
        'LabelTaM
        '
        Me.LabelTaM.AutoSize = True
        Me.LabelTaM.Location = New System.Drawing.Point(8, 245)
        Me.LabelTaM.Name = "LabelTaM"
        Me.LabelTaM.Size = New System.Drawing.Size(289, 16)
        Me.LabelTaM.TabIndex = 26
        Me.LabelTaM.Text = "MONTHLY AVERAGE EXTERNAL AIR TEMPERATURE  [ºC]"
        '
        'LabelTa
        '
        Me.LabelTa.AutoSize = True
        Me.LabelTa.Location = New System.Drawing.Point(7, 5)
        Me.LabelTa.Name = "LabelTa"
        Me.LabelTa.Size = New System.Drawing.Size(268, 16)
        Me.LabelTa.TabIndex = 25
        Me.LabelTa.Text = "DAILY AVERAGE EXTERNAL AIR TEMPERATURE  [ºC]"
        '
        'PictureBoxTa
        '
        Me.PictureBoxTa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxTa.Location = New System.Drawing.Point(10, 350)
        Me.PictureBoxTa.Name = "PictureBoxTa"
        Me.PictureBoxTa.Size = New System.Drawing.Size(800, 160)
        Me.PictureBoxTa.TabIndex = 24
        Me.PictureBoxTa.TabStop = False
        '
        'DataGridViewRezultatTa
        '
        Me.DataGridViewRezultatTa.AllowUserToAddRows = False
        Me.DataGridViewRezultatTa.AllowUserToDeleteRows = False
        Me.DataGridViewRezultatTa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewRezultatTa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridRezultatTaColumnNum, Me.GridRezultatTaColumn1, Me.GridRezultatTaColumn2, Me.GridRezultatTaColumn3, Me.GridRezultatTaColumn4, Me.GridRezultatTaColumn5, Me.GridRezultatTaColumn6, Me.GridRezultatTaColumn7, Me.GridRezultatTaColumn8, Me.GridRezultatTaColumn9, Me.GridRezultatTaColumn10, Me.GridRezultatTaColumn11, Me.GridRezultatTaColumn12})
        Me.DataGridViewRezultatTa.Location = New System.Drawing.Point(8, 265)
        Me.DataGridViewRezultatTa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewRezultatTa.Name = "DataGridViewRezultatTa"
        Me.DataGridViewRezultatTa.RowHeadersWidth = 11
        Me.DataGridViewRezultatTa.Size = New System.Drawing.Size(807, 56)
        Me.DataGridViewRezultatTa.TabIndex = 21
        '
        'GridRezultatTaColumnNum
        '
        Me.GridRezultatTaColumnNum.HeaderText = "num"
        Me.GridRezultatTaColumnNum.Name = "GridRezultatTaColumnNum"
        Me.GridRezultatTaColumnNum.ReadOnly = True
        Me.GridRezultatTaColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumnNum.Width = 50
        '
        'GridRezultatTaColumn1
        '
        Me.GridRezultatTaColumn1.HeaderText = "I"
        Me.GridRezultatTaColumn1.Name = "GridRezultatTaColumn1"
        Me.GridRezultatTaColumn1.ReadOnly = True
        Me.GridRezultatTaColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn1.Width = 60
        '
        'GridRezultatTaColumn2
        '
        Me.GridRezultatTaColumn2.HeaderText = "II"
        Me.GridRezultatTaColumn2.Name = "GridRezultatTaColumn2"
        Me.GridRezultatTaColumn2.ReadOnly = True
        Me.GridRezultatTaColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn2.Width = 60
        '
        'GridRezultatTaColumn3
        '
        Me.GridRezultatTaColumn3.HeaderText = "III"
        Me.GridRezultatTaColumn3.Name = "GridRezultatTaColumn3"
        Me.GridRezultatTaColumn3.ReadOnly = True
        Me.GridRezultatTaColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn3.Width = 60
        '
        'GridRezultatTaColumn4
        '
        Me.GridRezultatTaColumn4.HeaderText = "IV"
        Me.GridRezultatTaColumn4.Name = "GridRezultatTaColumn4"
        Me.GridRezultatTaColumn4.ReadOnly = True
        Me.GridRezultatTaColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn4.Width = 60
        '
        'GridRezultatTaColumn5
        '
        Me.GridRezultatTaColumn5.HeaderText = "V"
        Me.GridRezultatTaColumn5.Name = "GridRezultatTaColumn5"
        Me.GridRezultatTaColumn5.ReadOnly = True
        Me.GridRezultatTaColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn5.Width = 60
        '
        'GridRezultatTaColumn6
        '
        Me.GridRezultatTaColumn6.HeaderText = "VI"
        Me.GridRezultatTaColumn6.Name = "GridRezultatTaColumn6"
        Me.GridRezultatTaColumn6.ReadOnly = True
        Me.GridRezultatTaColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn6.Width = 60
        '
        'GridRezultatTaColumn7
        '
        Me.GridRezultatTaColumn7.HeaderText = "VII"
        Me.GridRezultatTaColumn7.Name = "GridRezultatTaColumn7"
        Me.GridRezultatTaColumn7.ReadOnly = True
        Me.GridRezultatTaColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn7.Width = 60
        '
        'GridRezultatTaColumn8
        '
        Me.GridRezultatTaColumn8.HeaderText = "VIII"
        Me.GridRezultatTaColumn8.Name = "GridRezultatTaColumn8"
        Me.GridRezultatTaColumn8.ReadOnly = True
        Me.GridRezultatTaColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn8.Width = 60
        '
        'GridRezultatTaColumn9
        '
        Me.GridRezultatTaColumn9.HeaderText = "IX"
        Me.GridRezultatTaColumn9.Name = "GridRezultatTaColumn9"
        Me.GridRezultatTaColumn9.ReadOnly = True
        Me.GridRezultatTaColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn9.Width = 60
        '
        'GridRezultatTaColumn10
        '
        Me.GridRezultatTaColumn10.HeaderText = "X"
        Me.GridRezultatTaColumn10.Name = "GridRezultatTaColumn10"
        Me.GridRezultatTaColumn10.ReadOnly = True
        Me.GridRezultatTaColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn10.Width = 60
        '
        'GridRezultatTaColumn11
        '
        Me.GridRezultatTaColumn11.HeaderText = "XI"
        Me.GridRezultatTaColumn11.Name = "GridRezultatTaColumn11"
        Me.GridRezultatTaColumn11.ReadOnly = True
        Me.GridRezultatTaColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn11.Width = 60
        '
        'GridRezultatTaColumn12
        '
        Me.GridRezultatTaColumn12.HeaderText = "XII"
        Me.GridRezultatTaColumn12.Name = "GridRezultatTaColumn12"
        Me.GridRezultatTaColumn12.ReadOnly = True
        Me.GridRezultatTaColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridRezultatTaColumn12.Width = 60
        '
        'RichTextBoxTe2
        '
        Me.RichTextBoxTe2.Location = New System.Drawing.Point(825, 335)
        Me.RichTextBoxTe2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxTe2.Name = "RichTextBoxTe2"
        Me.RichTextBoxTe2.Size = New System.Drawing.Size(140, 160)
        Me.RichTextBoxTe2.TabIndex = 20
        Me.RichTextBoxTe2.Text = ""
        '
        'RichTextBoxTe
        '
        Me.RichTextBoxTe.Location = New System.Drawing.Point(825, 15)
        Me.RichTextBoxTe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RichTextBoxTe.Name = "RichTextBoxTe"
        Me.RichTextBoxTe.Size = New System.Drawing.Size(140, 306)
        Me.RichTextBoxTe.TabIndex = 19
        Me.RichTextBoxTe.Text = ""
        '
        'DataGridViewTa
        '
        Me.DataGridViewTa.AllowUserToAddRows = False
        Me.DataGridViewTa.AllowUserToDeleteRows = False
        Me.DataGridViewTa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridTaColumnNum, Me.GridTaColumn1, Me.GridTaColumn2, Me.GridTaColumn3, Me.GridTaColumn4, Me.GridTaColumn5, Me.GridTaColumn6, Me.GridTaColumn7, Me.GridTaColumn8, Me.GridTaColumn9, Me.GridTaColumn10, Me.GridTaColumn11, Me.GridTaColumn12})
        Me.DataGridViewTa.Location = New System.Drawing.Point(8, 25)
        Me.DataGridViewTa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridViewTa.Name = "DataGridViewTa"
        Me.DataGridViewTa.RowHeadersWidth = 11
        Me.DataGridViewTa.Size = New System.Drawing.Size(808, 210)
        Me.DataGridViewTa.TabIndex = 3
        '
        'GridTaColumnNum
        '
        Me.GridTaColumnNum.HeaderText = "num"
        Me.GridTaColumnNum.Name = "GridTaColumnNum"
        Me.GridTaColumnNum.ReadOnly = True
        Me.GridTaColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumnNum.Width = 50
        '
        'GridTaColumn1
        '
        Me.GridTaColumn1.HeaderText = "I"
        Me.GridTaColumn1.Name = "GridTaColumn1"
        Me.GridTaColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn1.Width = 60
        '
        'GridTaColumn2
        '
        Me.GridTaColumn2.HeaderText = "II"
        Me.GridTaColumn2.Name = "GridTaColumn2"
        Me.GridTaColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn2.Width = 60
        '
        'GridTaColumn3
        '
        Me.GridTaColumn3.HeaderText = "III"
        Me.GridTaColumn3.Name = "GridTaColumn3"
        Me.GridTaColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn3.Width = 60
        '
        'GridTaColumn4
        '
        Me.GridTaColumn4.HeaderText = "IV"
        Me.GridTaColumn4.Name = "GridTaColumn4"
        Me.GridTaColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn4.Width = 60
        '
        'GridTaColumn5
        '
        Me.GridTaColumn5.HeaderText = "V"
        Me.GridTaColumn5.Name = "GridTaColumn5"
        Me.GridTaColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn5.Width = 60
        '
        'GridTaColumn6
        '
        Me.GridTaColumn6.HeaderText = "VI"
        Me.GridTaColumn6.Name = "GridTaColumn6"
        Me.GridTaColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn6.Width = 60
        '
        'GridTaColumn7
        '
        Me.GridTaColumn7.HeaderText = "VII"
        Me.GridTaColumn7.Name = "GridTaColumn7"
        Me.GridTaColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn7.Width = 60
        '
        'GridTaColumn8
        '
        Me.GridTaColumn8.HeaderText = "VIII"
        Me.GridTaColumn8.Name = "GridTaColumn8"
        Me.GridTaColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn8.Width = 60
        '
        'GridTaColumn9
        '
        Me.GridTaColumn9.HeaderText = "IX"
        Me.GridTaColumn9.Name = "GridTaColumn9"
        Me.GridTaColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn9.Width = 60
        '
        'GridTaColumn10
        '
        Me.GridTaColumn10.HeaderText = "X"
        Me.GridTaColumn10.Name = "GridTaColumn10"
        Me.GridTaColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn10.Width = 60
        '
        'GridTaColumn11
        '
        Me.GridTaColumn11.HeaderText = "XI"
        Me.GridTaColumn11.Name = "GridTaColumn11"
        Me.GridTaColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn11.Width = 60
        '
        'GridTaColumn12
        '
        Me.GridTaColumn12.HeaderText = "XII"
        Me.GridTaColumn12.Name = "GridTaColumn12"
        Me.GridTaColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GridTaColumn12.Width = 60
        '
        'TabPageInput
        '
        Me.TabPageInput.Controls.Add(Me.CheckBoxVisible)
        Me.TabPageInput.Controls.Add(Me.GroupBoxInput)
        Me.TabPageInput.Location = New System.Drawing.Point(4, 25)
        Me.TabPageInput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageInput.Name = "TabPageInput"
        Me.TabPageInput.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageInput.Size = New System.Drawing.Size(973, 531)
        Me.TabPageInput.TabIndex = 0
        Me.TabPageInput.Text = "Input"
        Me.TabPageInput.UseVisualStyleBackColor = True
        '
        'GroupBoxInput
        '
        Me.GroupBoxInput.Controls.Add(Me.DataGridViewClimateData)
        Me.GroupBoxInput.Controls.Add(Me.ComboBox1)
        Me.GroupBoxInput.Controls.Add(Me.DataGridView1)
        Me.GroupBoxInput.Controls.Add(Me.LabelMidleMonthValue)
        Me.GroupBoxInput.Controls.Add(Me.Button2)
        Me.GroupBoxInput.Controls.Add(Me.LabelCol)
        Me.GroupBoxInput.Controls.Add(Me.LabelRow)
        Me.GroupBoxInput.Controls.Add(Me.DataGridViewRezultat)
        Me.GroupBoxInput.Controls.Add(Me.Button1)
        Me.GroupBoxInput.Controls.Add(Me.LabelClimateDataCol)
        Me.GroupBoxInput.Controls.Add(Me.LabelClimateDataValue)
        Me.GroupBoxInput.Controls.Add(Me.Button3)
        Me.GroupBoxInput.Location = New System.Drawing.Point(23, 23)
        Me.GroupBoxInput.Name = "GroupBoxInput"
        Me.GroupBoxInput.Size = New System.Drawing.Size(931, 470)
        Me.GroupBoxInput.TabIndex = 15
        Me.GroupBoxInput.TabStop = False
        Me.GroupBoxInput.Visible = False
        '
        'ButtonGraf
        '
        Me.ButtonGraf.Location = New System.Drawing.Point(838, 582)
        Me.ButtonGraf.Name = "ButtonGraf"
        Me.ButtonGraf.Size = New System.Drawing.Size(132, 25)
        Me.ButtonGraf.TabIndex = 21
        Me.ButtonGraf.Text = "graph"
        Me.ButtonGraf.UseVisualStyleBackColor = True
        '
        'FormSolMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 612)
        Me.Controls.Add(Me.ComboBoxSrbijaLocation)
        Me.Controls.Add(Me.ComboBoxAlbaniaSolType)
        Me.Controls.Add(Me.ComboBoxDrzava)
        Me.Controls.Add(Me.ButtonGraf)
        Me.Controls.Add(Me.ComboBoxAlbaniaTeType)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CheckBoxDay)
        Me.Controls.Add(Me.ComboBoxAlbaniaLocation)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormSolMatrix"
        Me.Text = "Solar data"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewClimateData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageSolH.ResumeLayout(False)
        Me.TabPageSolH.PerformLayout()
        CType(Me.PictureBoxSolH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultatSolH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSolE.ResumeLayout(False)
        Me.TabPageSolE.PerformLayout()
        CType(Me.PictureBoxSolE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultatSolE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSolS.ResumeLayout(False)
        Me.TabPageSolS.PerformLayout()
        CType(Me.PictureBoxSolS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultatSolS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSolW.ResumeLayout(False)
        Me.TabPageSolW.PerformLayout()
        CType(Me.PictureBoxSolW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultatSolW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSolN.ResumeLayout(False)
        Me.TabPageSolN.PerformLayout()
        CType(Me.PictureBoxSolN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultatSolN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSolN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTa.ResumeLayout(False)
        Me.TabPageTa.PerformLayout()
        CType(Me.PictureBoxTa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewRezultatTa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewTa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageInput.ResumeLayout(False)
        Me.TabPageInput.PerformLayout()
        Me.GroupBoxInput.ResumeLayout(False)
        Me.GroupBoxInput.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
