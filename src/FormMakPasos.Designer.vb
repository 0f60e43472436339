<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMakPasos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.PanelDugmad = New System.Windows.Forms.Panel()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ComboBoxColorMode = New System.Windows.Forms.ComboBox()
        Me.CheckBoxManualEfin = New System.Windows.Forms.CheckBox()
        Me.CheckBoxManualEnergenti = New System.Windows.Forms.CheckBox()
        Me.CheckBoxManualEprim = New System.Windows.Forms.CheckBox()
        Me.CheckBoxManualCO2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxPredlogMera = New System.Windows.Forms.TextBox()
        Me.LabelBilans1 = New System.Windows.Forms.Label()
        Me.LabelBilans2 = New System.Windows.Forms.Label()
        Me.LabelBilans3 = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.TabPageOpstiPodaci = New System.Windows.Forms.TabPage()
        Me.TabPageSklopovi = New System.Windows.Forms.TabPage()
        Me.TabPageBilans = New System.Windows.Forms.TabPage()
        Me.TabPagePredlogMera = New System.Windows.Forms.TabPage()
        Me.DataGridViewOpstiPodaci = New System.Windows.Forms.DataGridView()
        Me.ColumnBr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnVrednost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewSklopovi = New System.Windows.Forms.DataGridView()
        Me.ColNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTipOpis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColUmax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColZadovoljava = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAeast = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAsouth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAwest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAnorth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewBilans1 = New System.Windows.Forms.DataGridView()
        Me.ColumnBilans1Oznaka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans1Opis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans1AutoEfin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans1ManualEfin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans1AutoEnergenti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans1ManualEnergenti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewBilans2 = New System.Windows.Forms.DataGridView()
        Me.ColumnBilans2Oznaka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans2Opis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans2AutoEPrim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans2ManualEprim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans2AutoCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans2ManualCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewBilans3 = New System.Windows.Forms.DataGridView()
        Me.ColumnBilans3Oznaka = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans3Opis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans3AutoSpecEprim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans3ManualSpecEprim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans3AutoSpecCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBilans3ManualSpecCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridViewOpstiPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewSklopovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewBilans1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewBilans2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewBilans3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageOpstiPodaci.SuspendLayout()
        Me.TabPageSklopovi.SuspendLayout()
        Me.TabPageBilans.SuspendLayout()
        Me.TabPagePredlogMera.SuspendLayout()
        Me.PanelDugmad.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageOpstiPodaci)
        Me.TabControl1.Controls.Add(Me.TabPageSklopovi)
        Me.TabControl1.Controls.Add(Me.TabPageBilans)
        Me.TabControl1.Controls.Add(Me.TabPagePredlogMera)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPageOpstiPodaci
        '
        Me.TabPageOpstiPodaci.Name = "TabPageOpstiPodaci"
        Me.TabPageOpstiPodaci.Text = "1"
        Me.TabPageOpstiPodaci.UseVisualStyleBackColor = True
        '
        'TabPageSklopovi
        '
        Me.TabPageSklopovi.Name = "TabPageSklopovi"
        Me.TabPageSklopovi.Text = "2"
        Me.TabPageSklopovi.UseVisualStyleBackColor = True
        '
        'TabPageBilans
        '
        Me.TabPageBilans.Name = "TabPageBilans"
        Me.TabPageBilans.Text = "3"
        Me.TabPageBilans.UseVisualStyleBackColor = True
        '
        'TabPagePredlogMera
        '
        Me.TabPagePredlogMera.Name = "TabPagePredlogMera"
        Me.TabPagePredlogMera.Text = "4"
        Me.TabPagePredlogMera.UseVisualStyleBackColor = True
        '
        'DataGridViewOpstiPodaci
        '
        Me.DataGridViewOpstiPodaci.AllowUserToAddRows = False
        Me.DataGridViewOpstiPodaci.AllowUserToDeleteRows = False
        Me.DataGridViewOpstiPodaci.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOpstiPodaci.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBr, Me.ColumnOpis, Me.ColumnVrednost})
        Me.DataGridViewOpstiPodaci.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewOpstiPodaci.Name = "DataGridViewOpstiPodaci"
        Me.DataGridViewOpstiPodaci.RowHeadersVisible = False
        Me.DataGridViewOpstiPodaci.TabIndex = 0
        Me.ColumnBr.HeaderText = "Br."
        Me.ColumnBr.Name = "ColumnBr"
        Me.ColumnBr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBr.Width = 40
        Me.ColumnOpis.HeaderText = "Opis"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 300
        Me.ColumnVrednost.HeaderText = "Vrednost"
        Me.ColumnVrednost.Name = "ColumnVrednost"
        Me.ColumnVrednost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVrednost.Width = 300
        Me.TabPageOpstiPodaci.Controls.Add(Me.DataGridViewOpstiPodaci)
        '
        'DataGridViewSklopovi
        '
        Me.DataGridViewSklopovi.AllowUserToAddRows = False
        Me.DataGridViewSklopovi.AllowUserToDeleteRows = False
        Me.DataGridViewSklopovi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSklopovi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNum, Me.ColTipOpis, Me.ColID, Me.ColU, Me.ColUmax, Me.ColZadovoljava, Me.ColA, Me.ColAeast, Me.ColAsouth, Me.ColAwest, Me.ColAnorth, Me.ColG})
        Me.DataGridViewSklopovi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSklopovi.Name = "DataGridViewSklopovi"
        Me.DataGridViewSklopovi.RowHeadersVisible = False
        Me.DataGridViewSklopovi.TabIndex = 1
        Me.ColNum.HeaderText = "Num"
        Me.ColNum.Name = "ColNum"
        Me.ColNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNum.Width = 40
        Me.ColTipOpis.HeaderText = "Tip"
        Me.ColTipOpis.Name = "ColTipOpis"
        Me.ColTipOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTipOpis.Width = 200
        Me.ColID.HeaderText = "ID"
        Me.ColID.Name = "ColID"
        Me.ColID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColID.Width = 80
        Me.ColU.HeaderText = "U"
        Me.ColU.Name = "ColU"
        Me.ColU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColU.Width = 60
        Me.ColUmax.HeaderText = "Umax"
        Me.ColUmax.Name = "ColUmax"
        Me.ColUmax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColUmax.Width = 60
        Me.ColZadovoljava.HeaderText = "Zadovoljava"
        Me.ColZadovoljava.Name = "ColZadovoljava"
        Me.ColZadovoljava.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColZadovoljava.Width = 70
        Me.ColA.HeaderText = "A"
        Me.ColA.Name = "ColA"
        Me.ColA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColA.Width = 60
        Me.ColAeast.HeaderText = "A(East)"
        Me.ColAeast.Name = "ColAeast"
        Me.ColAeast.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAeast.Width = 60
        Me.ColAsouth.HeaderText = "A(South)"
        Me.ColAsouth.Name = "ColAsouth"
        Me.ColAsouth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAsouth.Width = 60
        Me.ColAwest.HeaderText = "A(West)"
        Me.ColAwest.Name = "ColAwest"
        Me.ColAwest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAwest.Width = 60
        Me.ColAnorth.HeaderText = "A(North)"
        Me.ColAnorth.Name = "ColAnorth"
        Me.ColAnorth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColAnorth.Width = 60
        Me.ColG.HeaderText = "g"
        Me.ColG.Name = "ColG"
        Me.ColG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColG.Width = 50
        Me.TabPageSklopovi.Controls.Add(Me.DataGridViewSklopovi)
        '
        'DataGridViewBilans1
        '
        Me.DataGridViewBilans1.AllowUserToAddRows = False
        Me.DataGridViewBilans1.AllowUserToDeleteRows = False
        Me.DataGridViewBilans1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBilans1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBilans1Oznaka, Me.ColumnBilans1Opis, Me.ColumnBilans1AutoEfin, Me.ColumnBilans1ManualEfin, Me.ColumnBilans1AutoEnergenti, Me.ColumnBilans1ManualEnergenti})
        Me.DataGridViewBilans1.Location = New System.Drawing.Point(6, 30)
        Me.DataGridViewBilans1.Size = New System.Drawing.Size(900, 170)
        Me.DataGridViewBilans1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridViewBilans1.Name = "DataGridViewBilans1"
        Me.DataGridViewBilans1.RowHeadersVisible = False
        Me.DataGridViewBilans1.TabIndex = 2
        Me.ColumnBilans1Oznaka.HeaderText = "Oznaka"
        Me.ColumnBilans1Oznaka.Name = "ColumnBilans1Oznaka"
        Me.ColumnBilans1Oznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans1Oznaka.Width = 70
        Me.ColumnBilans1Opis.HeaderText = "Opis"
        Me.ColumnBilans1Opis.Name = "ColumnBilans1Opis"
        Me.ColumnBilans1Opis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans1Opis.Width = 250
        Me.ColumnBilans1AutoEfin.HeaderText = "E.fin auto [kWh]"
        Me.ColumnBilans1AutoEfin.Name = "ColumnBilans1AutoEfin"
        Me.ColumnBilans1AutoEfin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans1AutoEfin.Width = 100
        Me.ColumnBilans1ManualEfin.HeaderText = "E.fin manual [kWh]"
        Me.ColumnBilans1ManualEfin.Name = "ColumnBilans1ManualEfin"
        Me.ColumnBilans1ManualEfin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans1ManualEfin.Width = 100
        Me.ColumnBilans1AutoEnergenti.HeaderText = "Energenti auto"
        Me.ColumnBilans1AutoEnergenti.Name = "ColumnBilans1AutoEnergenti"
        Me.ColumnBilans1AutoEnergenti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans1AutoEnergenti.Width = 150
        Me.ColumnBilans1ManualEnergenti.HeaderText = "Energenti manual"
        Me.ColumnBilans1ManualEnergenti.Name = "ColumnBilans1ManualEnergenti"
        Me.ColumnBilans1ManualEnergenti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans1ManualEnergenti.Width = 150
        '
        'LabelBilans1
        '
        Me.LabelBilans1.AutoSize = True
        Me.LabelBilans1.Location = New System.Drawing.Point(6, 10)
        Me.LabelBilans1.Name = "LabelBilans1"
        Me.LabelBilans1.Text = "LabelBilans1"
        Me.TabPageBilans.Controls.Add(Me.DataGridViewBilans1)
        Me.TabPageBilans.Controls.Add(Me.LabelBilans1)
        '
        'DataGridViewBilans2
        '
        Me.DataGridViewBilans2.AllowUserToAddRows = False
        Me.DataGridViewBilans2.AllowUserToDeleteRows = False
        Me.DataGridViewBilans2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBilans2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBilans2Oznaka, Me.ColumnBilans2Opis, Me.ColumnBilans2AutoEPrim, Me.ColumnBilans2ManualEprim, Me.ColumnBilans2AutoCO2, Me.ColumnBilans2ManualCO2})
        Me.DataGridViewBilans2.Location = New System.Drawing.Point(6, 230)
        Me.DataGridViewBilans2.Size = New System.Drawing.Size(900, 170)
        Me.DataGridViewBilans2.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridViewBilans2.Name = "DataGridViewBilans2"
        Me.DataGridViewBilans2.RowHeadersVisible = False
        Me.DataGridViewBilans2.TabIndex = 3
        Me.ColumnBilans2Oznaka.HeaderText = "Oznaka"
        Me.ColumnBilans2Oznaka.Name = "ColumnBilans2Oznaka"
        Me.ColumnBilans2Oznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans2Oznaka.Width = 70
        Me.ColumnBilans2Opis.HeaderText = "Opis"
        Me.ColumnBilans2Opis.Name = "ColumnBilans2Opis"
        Me.ColumnBilans2Opis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans2Opis.Width = 250
        Me.ColumnBilans2AutoEPrim.HeaderText = "E.prim auto [kWh]"
        Me.ColumnBilans2AutoEPrim.Name = "ColumnBilans2AutoEPrim"
        Me.ColumnBilans2AutoEPrim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans2AutoEPrim.Width = 100
        Me.ColumnBilans2ManualEprim.HeaderText = "E.prim manual [kWh]"
        Me.ColumnBilans2ManualEprim.Name = "ColumnBilans2ManualEprim"
        Me.ColumnBilans2ManualEprim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans2ManualEprim.Width = 100
        Me.ColumnBilans2AutoCO2.HeaderText = "CO2 auto [kg]"
        Me.ColumnBilans2AutoCO2.Name = "ColumnBilans2AutoCO2"
        Me.ColumnBilans2AutoCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans2AutoCO2.Width = 100
        Me.ColumnBilans2ManualCO2.HeaderText = "CO2 manual [kg]"
        Me.ColumnBilans2ManualCO2.Name = "ColumnBilans2ManualCO2"
        Me.ColumnBilans2ManualCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans2ManualCO2.Width = 100
        '
        'LabelBilans2
        '
        Me.LabelBilans2.AutoSize = True
        Me.LabelBilans2.Location = New System.Drawing.Point(6, 210)
        Me.LabelBilans2.Name = "LabelBilans2"
        Me.LabelBilans2.Text = "LabelBilans2"
        Me.TabPageBilans.Controls.Add(Me.DataGridViewBilans2)
        Me.TabPageBilans.Controls.Add(Me.LabelBilans2)
        '
        'DataGridViewBilans3
        '
        Me.DataGridViewBilans3.AllowUserToAddRows = False
        Me.DataGridViewBilans3.AllowUserToDeleteRows = False
        Me.DataGridViewBilans3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBilans3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBilans3Oznaka, Me.ColumnBilans3Opis, Me.ColumnBilans3AutoSpecEprim, Me.ColumnBilans3ManualSpecEprim, Me.ColumnBilans3AutoSpecCO2, Me.ColumnBilans3ManualSpecCO2})
        Me.DataGridViewBilans3.Location = New System.Drawing.Point(6, 430)
        Me.DataGridViewBilans3.Size = New System.Drawing.Size(900, 170)
        Me.DataGridViewBilans3.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridViewBilans3.Name = "DataGridViewBilans3"
        Me.DataGridViewBilans3.RowHeadersVisible = False
        Me.DataGridViewBilans3.TabIndex = 4
        Me.ColumnBilans3Oznaka.HeaderText = "Oznaka"
        Me.ColumnBilans3Oznaka.Name = "ColumnBilans3Oznaka"
        Me.ColumnBilans3Oznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans3Oznaka.Width = 70
        Me.ColumnBilans3Opis.HeaderText = "Opis"
        Me.ColumnBilans3Opis.Name = "ColumnBilans3Opis"
        Me.ColumnBilans3Opis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans3Opis.Width = 250
        Me.ColumnBilans3AutoSpecEprim.HeaderText = "E.prim auto [kWh/m²]"
        Me.ColumnBilans3AutoSpecEprim.Name = "ColumnBilans3AutoSpecEprim"
        Me.ColumnBilans3AutoSpecEprim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans3AutoSpecEprim.Width = 100
        Me.ColumnBilans3ManualSpecEprim.HeaderText = "E.prim manual [kWh/m²]"
        Me.ColumnBilans3ManualSpecEprim.Name = "ColumnBilans3ManualSpecEprim"
        Me.ColumnBilans3ManualSpecEprim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans3ManualSpecEprim.Width = 100
        Me.ColumnBilans3AutoSpecCO2.HeaderText = "CO2 auto [kg/m²]"
        Me.ColumnBilans3AutoSpecCO2.Name = "ColumnBilans3AutoSpecCO2"
        Me.ColumnBilans3AutoSpecCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans3AutoSpecCO2.Width = 100
        Me.ColumnBilans3ManualSpecCO2.HeaderText = "CO2 manual [kg/m²]"
        Me.ColumnBilans3ManualSpecCO2.Name = "ColumnBilans3ManualSpecCO2"
        Me.ColumnBilans3ManualSpecCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilans3ManualSpecCO2.Width = 100
        '
        'LabelBilans3
        '
        Me.LabelBilans3.AutoSize = True
        Me.LabelBilans3.Location = New System.Drawing.Point(6, 410)
        Me.LabelBilans3.Name = "LabelBilans3"
        Me.LabelBilans3.Text = "LabelBilans3"
        Me.TabPageBilans.Controls.Add(Me.DataGridViewBilans3)
        Me.TabPageBilans.Controls.Add(Me.LabelBilans3)
        Me.ColumnBr.ReadOnly = True
        Me.ColumnOpis.ReadOnly = True
        Me.ColNum.ReadOnly = True
        Me.ColTipOpis.ReadOnly = True
        Me.ColID.ReadOnly = True
        Me.ColU.ReadOnly = True
        Me.ColUmax.ReadOnly = True
        Me.ColZadovoljava.ReadOnly = True
        Me.ColA.ReadOnly = True
        Me.ColAeast.ReadOnly = True
        Me.ColAsouth.ReadOnly = True
        Me.ColAwest.ReadOnly = True
        Me.ColAnorth.ReadOnly = True
        Me.ColG.ReadOnly = True
        Me.ColumnBilans1Oznaka.ReadOnly = True
        Me.ColumnBilans1Opis.ReadOnly = True
        Me.ColumnBilans1AutoEfin.ReadOnly = True
        Me.ColumnBilans1AutoEnergenti.ReadOnly = True
        Me.ColumnBilans2Oznaka.ReadOnly = True
        Me.ColumnBilans2Opis.ReadOnly = True
        Me.ColumnBilans2AutoEPrim.ReadOnly = True
        Me.ColumnBilans2AutoCO2.ReadOnly = True
        Me.ColumnBilans3Oznaka.ReadOnly = True
        Me.ColumnBilans3Opis.ReadOnly = True
        Me.ColumnBilans3AutoSpecEprim.ReadOnly = True
        Me.ColumnBilans3AutoSpecCO2.ReadOnly = True
        '
        'TextBoxPredlogMera
        '
        Me.TextBoxPredlogMera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxPredlogMera.Multiline = True
        Me.TextBoxPredlogMera.Name = "TextBoxPredlogMera"
        Me.TextBoxPredlogMera.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxPredlogMera.TabIndex = 0
        Me.TabPagePredlogMera.Controls.Add(Me.TextBoxPredlogMera)
        '
        'PanelDugmad
        '
        Me.PanelDugmad.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelDugmad.Name = "PanelDugmad"
        Me.PanelDugmad.Size = New System.Drawing.Size(920, 40)
        Me.PanelDugmad.Controls.Add(Me.ButtonPrint)
        Me.PanelDugmad.Controls.Add(Me.ComboBoxColorMode)
        Me.PanelDugmad.Controls.Add(Me.CheckBoxManualEfin)
        Me.PanelDugmad.Controls.Add(Me.CheckBoxManualEnergenti)
        Me.PanelDugmad.Controls.Add(Me.CheckBoxManualEprim)
        Me.PanelDugmad.Controls.Add(Me.CheckBoxManualCO2)
        Me.ButtonPrint.Location = New System.Drawing.Point(8, 8)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(80, 24)
        Me.ButtonPrint.Text = "Print"
        Me.ComboBoxColorMode.Location = New System.Drawing.Point(96, 8)
        Me.ComboBoxColorMode.Name = "ComboBoxColorMode"
        Me.ComboBoxColorMode.Size = New System.Drawing.Size(110, 24)
        Me.CheckBoxManualEfin.Location = New System.Drawing.Point(214, 8)
        Me.CheckBoxManualEfin.Name = "CheckBoxManualEfin"
        Me.CheckBoxManualEfin.Size = New System.Drawing.Size(120, 24)
        Me.CheckBoxManualEfin.Text = "Manual E.fin"
        Me.CheckBoxManualEnergenti.Location = New System.Drawing.Point(342, 8)
        Me.CheckBoxManualEnergenti.Name = "CheckBoxManualEnergenti"
        Me.CheckBoxManualEnergenti.Size = New System.Drawing.Size(140, 24)
        Me.CheckBoxManualEnergenti.Text = "Manual energenti"
        Me.CheckBoxManualEprim.Location = New System.Drawing.Point(490, 8)
        Me.CheckBoxManualEprim.Name = "CheckBoxManualEprim"
        Me.CheckBoxManualEprim.Size = New System.Drawing.Size(120, 24)
        Me.CheckBoxManualEprim.Text = "Manual E.prim"
        Me.CheckBoxManualCO2.Location = New System.Drawing.Point(618, 8)
        Me.CheckBoxManualCO2.Name = "CheckBoxManualCO2"
        Me.CheckBoxManualCO2.Size = New System.Drawing.Size(110, 24)
        Me.CheckBoxManualCO2.Text = "Manual CO2"
        Me.ComboBoxColorMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxColorMode.Items.AddRange(New Object() {"Gray", "Green"})
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'FormMakPasos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 640)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelDugmad)
        Me.Name = "FormMakPasos"
        Me.Text = "FormMakPasos"
        CType(Me.DataGridViewOpstiPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewSklopovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewBilans1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewBilans2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewBilans3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageOpstiPodaci.ResumeLayout(False)
        Me.TabPageOpstiPodaci.PerformLayout()
        Me.TabPageSklopovi.ResumeLayout(False)
        Me.TabPageSklopovi.PerformLayout()
        Me.TabPageBilans.ResumeLayout(False)
        Me.TabPageBilans.PerformLayout()
        Me.TabPagePredlogMera.ResumeLayout(False)
        Me.TabPagePredlogMera.PerformLayout()
        Me.PanelDugmad.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents PanelDugmad As System.Windows.Forms.Panel
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ComboBoxColorMode As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxManualEfin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxManualEnergenti As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxManualEprim As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxManualCO2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxPredlogMera As System.Windows.Forms.TextBox
    Friend WithEvents LabelBilans1 As System.Windows.Forms.Label
    Friend WithEvents LabelBilans2 As System.Windows.Forms.Label
    Friend WithEvents LabelBilans3 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TabPageOpstiPodaci As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSklopovi As System.Windows.Forms.TabPage
    Friend WithEvents TabPageBilans As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePredlogMera As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewOpstiPodaci As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnBr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVrednost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewSklopovi As System.Windows.Forms.DataGridView
    Friend WithEvents ColNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTipOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColUmax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColZadovoljava As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAeast As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAsouth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAwest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAnorth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewBilans1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnBilans1Oznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans1Opis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans1AutoEfin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans1ManualEfin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans1AutoEnergenti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans1ManualEnergenti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewBilans2 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnBilans2Oznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans2Opis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans2AutoEPrim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans2ManualEprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans2AutoCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans2ManualCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewBilans3 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnBilans3Oznaka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans3Opis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans3AutoSpecEprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans3ManualSpecEprim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans3AutoSpecCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBilans3ManualSpecCO2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
