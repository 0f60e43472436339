<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGodisnjeTemperature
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
        Me.LabelMesto = New System.Windows.Forms.Label()
        Me.LabelBrojDanaGrejanja = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelProsecnaTemperaturaGrejnogPerioda = New System.Windows.Forms.Label()
        Me.LabelBrojStepenDana = New System.Windows.Forms.Label()
        Me.LabelKomentar = New System.Windows.Forms.Label()
        Me.TextBoxKrajGrejanja = New System.Windows.Forms.TextBox()
        Me.TextBoxPocetakGrejanja = New System.Windows.Forms.TextBox()
        Me.TextBoxTkor = New System.Windows.Forms.TextBox()
        Me.LabelTkor = New System.Windows.Forms.Label()
        Me.LabelDaySelected = New System.Windows.Forms.Label()
        Me.LabelMonthSelected = New System.Windows.Forms.Label()
        Me.ButtonMinimize = New System.Windows.Forms.Button()
        Me.ButtonCopyToClipboard3 = New System.Windows.Forms.Button()
        Me.ComboBoxDraw = New System.Windows.Forms.ComboBox()
        Me.TrackBarScale = New System.Windows.Forms.TrackBar()
        Me.TrackBar2Scale = New System.Windows.Forms.TrackBar()
        Me.LabelDnevniPodaci = New System.Windows.Forms.Label()
        Me.LabelMesecniPodaci = New System.Windows.Forms.Label()
        Me.DataGridDayTemperatures = New System.Windows.Forms.DataGridView()
        Me.ColumnDanUgodini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDanUmesecu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMesec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnHDD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridMonthTemperatures = New System.Windows.Forms.DataGridView()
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
        Me.PictureBoxDayTemperatures = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBoxMonthTemperatures = New System.Windows.Forms.PictureBox()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2Scale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDayTemperatures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridMonthTemperatures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDayTemperatures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBoxMonthTemperatures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelMesto
        '
        Me.LabelMesto.AutoSize = True
        Me.LabelMesto.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMesto.Location = New System.Drawing.Point(12, 9)
        Me.LabelMesto.Name = "LabelMesto"
        Me.LabelMesto.Size = New System.Drawing.Size(40, 16)
        Me.LabelMesto.TabIndex = 0
        Me.LabelMesto.Text = "Mesto"
        Me.ToolTip1.SetToolTip(Me.LabelMesto, "Location")
        '
        'LabelBrojDanaGrejanja
        '
        Me.LabelBrojDanaGrejanja.AutoSize = True
        Me.LabelBrojDanaGrejanja.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrojDanaGrejanja.Location = New System.Drawing.Point(12, 34)
        Me.LabelBrojDanaGrejanja.Name = "LabelBrojDanaGrejanja"
        Me.LabelBrojDanaGrejanja.Size = New System.Drawing.Size(23, 16)
        Me.LabelBrojDanaGrejanja.TabIndex = 1
        Me.LabelBrojDanaGrejanja.Text = "HD"
        Me.ToolTip1.SetToolTip(Me.LabelBrojDanaGrejanja, "Heating Days (HD)")
        '
        'LabelProsecnaTemperaturaGrejnogPerioda
        '
        Me.LabelProsecnaTemperaturaGrejnogPerioda.AutoSize = True
        Me.LabelProsecnaTemperaturaGrejnogPerioda.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProsecnaTemperaturaGrejnogPerioda.Location = New System.Drawing.Point(12, 60)
        Me.LabelProsecnaTemperaturaGrejnogPerioda.Name = "LabelProsecnaTemperaturaGrejnogPerioda"
        Me.LabelProsecnaTemperaturaGrejnogPerioda.Size = New System.Drawing.Size(18, 16)
        Me.LabelProsecnaTemperaturaGrejnogPerioda.TabIndex = 2
        Me.LabelProsecnaTemperaturaGrejnogPerioda.Text = "Te"
        Me.ToolTip1.SetToolTip(Me.LabelProsecnaTemperaturaGrejnogPerioda, "External average temperature ih heating period (T.av)")
        '
        'LabelBrojStepenDana
        '
        Me.LabelBrojStepenDana.AutoSize = True
        Me.LabelBrojStepenDana.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrojStepenDana.Location = New System.Drawing.Point(12, 86)
        Me.LabelBrojStepenDana.Name = "LabelBrojStepenDana"
        Me.LabelBrojStepenDana.Size = New System.Drawing.Size(30, 16)
        Me.LabelBrojStepenDana.TabIndex = 3
        Me.LabelBrojStepenDana.Text = "HDD"
        Me.ToolTip1.SetToolTip(Me.LabelBrojStepenDana, "Heating Days Degrees (HDD)")
        '
        'LabelKomentar
        '
        Me.LabelKomentar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelKomentar.AutoSize = True
        Me.LabelKomentar.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKomentar.Location = New System.Drawing.Point(12, 391)
        Me.LabelKomentar.Name = "LabelKomentar"
        Me.LabelKomentar.Size = New System.Drawing.Size(48, 16)
        Me.LabelKomentar.TabIndex = 7
        Me.LabelKomentar.Text = "Komentar"
        Me.ToolTip1.SetToolTip(Me.LabelKomentar, "Comment")
        '
        'TextBoxKrajGrejanja
        '
        Me.TextBoxKrajGrejanja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxKrajGrejanja.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKrajGrejanja.Location = New System.Drawing.Point(15, 115)
        Me.TextBoxKrajGrejanja.Name = "TextBoxKrajGrejanja"
        Me.TextBoxKrajGrejanja.Size = New System.Drawing.Size(50, 21)
        Me.TextBoxKrajGrejanja.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.TextBoxKrajGrejanja, "Heating ends on day num.")
        '
        'TextBoxPocetakGrejanja
        '
        Me.TextBoxPocetakGrejanja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPocetakGrejanja.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPocetakGrejanja.Location = New System.Drawing.Point(15, 143)
        Me.TextBoxPocetakGrejanja.Name = "TextBoxPocetakGrejanja"
        Me.TextBoxPocetakGrejanja.Size = New System.Drawing.Size(50, 21)
        Me.TextBoxPocetakGrejanja.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TextBoxPocetakGrejanja, "Heating starts on day num.")
        '
        'TextBoxTkor
        '
        Me.TextBoxTkor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTkor.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTkor.Location = New System.Drawing.Point(15, 193)
        Me.TextBoxTkor.Name = "TextBoxTkor"
        Me.TextBoxTkor.Size = New System.Drawing.Size(50, 21)
        Me.TextBoxTkor.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.TextBoxTkor, "Temperature correction")
        '
        'LabelTkor
        '
        Me.LabelTkor.AutoSize = True
        Me.LabelTkor.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTkor.Location = New System.Drawing.Point(12, 174)
        Me.LabelTkor.Name = "LabelTkor"
        Me.LabelTkor.Size = New System.Drawing.Size(26, 16)
        Me.LabelTkor.TabIndex = 11
        Me.LabelTkor.Text = "Tkor"
        Me.ToolTip1.SetToolTip(Me.LabelTkor, "Temperature correction")
        '
        'LabelDaySelected
        '
        Me.LabelDaySelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelDaySelected.AutoSize = True
        Me.LabelDaySelected.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDaySelected.Location = New System.Drawing.Point(12, 373)
        Me.LabelDaySelected.Name = "LabelDaySelected"
        Me.LabelDaySelected.Size = New System.Drawing.Size(26, 16)
        Me.LabelDaySelected.TabIndex = 16
        Me.LabelDaySelected.Text = "Day"
        Me.ToolTip1.SetToolTip(Me.LabelDaySelected, "Day selected")
        '
        'LabelMonthSelected
        '
        Me.LabelMonthSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMonthSelected.AutoSize = True
        Me.LabelMonthSelected.Location = New System.Drawing.Point(691, 386)
        Me.LabelMonthSelected.Name = "LabelMonthSelected"
        Me.LabelMonthSelected.Size = New System.Drawing.Size(37, 16)
        Me.LabelMonthSelected.TabIndex = 17
        Me.LabelMonthSelected.Text = "Month"
        Me.ToolTip1.SetToolTip(Me.LabelMonthSelected, "Month selected")
        '
        'ButtonMinimize
        '
        Me.ButtonMinimize.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ButtonMinimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMinimize.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMinimize.ForeColor = System.Drawing.Color.White
        Me.ButtonMinimize.Location = New System.Drawing.Point(1189, -2)
        Me.ButtonMinimize.Name = "ButtonMinimize"
        Me.ButtonMinimize.Size = New System.Drawing.Size(29, 30)
        Me.ButtonMinimize.TabIndex = 19
        Me.ButtonMinimize.Text = "_"
        Me.ToolTip1.SetToolTip(Me.ButtonMinimize, "Minimize me")
        Me.ButtonMinimize.UseVisualStyleBackColor = False
        '
        'ButtonCopyToClipboard3
        '
        Me.ButtonCopyToClipboard3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCopyToClipboard3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopyToClipboard3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopyToClipboard3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopyToClipboard3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyToClipboard3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopyToClipboard3.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopyToClipboard3.Location = New System.Drawing.Point(225, 3)
        Me.ButtonCopyToClipboard3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCopyToClipboard3.Name = "ButtonCopyToClipboard3"
        Me.ButtonCopyToClipboard3.Size = New System.Drawing.Size(147, 25)
        Me.ButtonCopyToClipboard3.TabIndex = 282
        Me.ButtonCopyToClipboard3.Text = "Copy selected to clipboard"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyToClipboard3, "Copy selected data on clipboard")
        Me.ButtonCopyToClipboard3.UseVisualStyleBackColor = False
        Me.ButtonCopyToClipboard3.Visible = False
        '
        'ComboBoxDraw
        '
        Me.ComboBoxDraw.FormattingEnabled = True
        Me.ComboBoxDraw.Items.AddRange(New Object() {"Te", "SolH", "SolE", "SolS", "SolW", "SolN"})
        Me.ComboBoxDraw.Location = New System.Drawing.Point(393, 4)
        Me.ComboBoxDraw.Name = "ComboBoxDraw"
        Me.ComboBoxDraw.Size = New System.Drawing.Size(66, 24)
        Me.ComboBoxDraw.TabIndex = 283
        Me.ComboBoxDraw.Text = "Te"
        Me.ToolTip1.SetToolTip(Me.ComboBoxDraw, "Select do draw...")
        '
        'TrackBarScale
        '
        Me.TrackBarScale.LargeChange = 2
        Me.TrackBarScale.Location = New System.Drawing.Point(514, 4)
        Me.TrackBarScale.Maximum = 20
        Me.TrackBarScale.Minimum = 1
        Me.TrackBarScale.Name = "TrackBarScale"
        Me.TrackBarScale.Size = New System.Drawing.Size(102, 45)
        Me.TrackBarScale.TabIndex = 303
        Me.ToolTip1.SetToolTip(Me.TrackBarScale, "Scale")
        Me.TrackBarScale.Value = 10
        '
        'TrackBar2Scale
        '
        Me.TrackBar2Scale.LargeChange = 2
        Me.TrackBar2Scale.Location = New System.Drawing.Point(1016, 3)
        Me.TrackBar2Scale.Maximum = 20
        Me.TrackBar2Scale.Minimum = 1
        Me.TrackBar2Scale.Name = "TrackBar2Scale"
        Me.TrackBar2Scale.Size = New System.Drawing.Size(102, 45)
        Me.TrackBar2Scale.TabIndex = 304
        Me.ToolTip1.SetToolTip(Me.TrackBar2Scale, "Scale")
        Me.TrackBar2Scale.Value = 10
        '
        'LabelDnevniPodaci
        '
        Me.LabelDnevniPodaci.AutoSize = True
        Me.LabelDnevniPodaci.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDnevniPodaci.Location = New System.Drawing.Point(136, 9)
        Me.LabelDnevniPodaci.Name = "LabelDnevniPodaci"
        Me.LabelDnevniPodaci.Size = New System.Drawing.Size(84, 16)
        Me.LabelDnevniPodaci.TabIndex = 305
        Me.LabelDnevniPodaci.Text = "Dnevni podaci"
        Me.ToolTip1.SetToolTip(Me.LabelDnevniPodaci, "Data on daily basis")
        '
        'LabelMesecniPodaci
        '
        Me.LabelMesecniPodaci.AutoSize = True
        Me.LabelMesecniPodaci.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMesecniPodaci.Location = New System.Drawing.Point(676, 9)
        Me.LabelMesecniPodaci.Name = "LabelMesecniPodaci"
        Me.LabelMesecniPodaci.Size = New System.Drawing.Size(90, 16)
        Me.LabelMesecniPodaci.TabIndex = 306
        Me.LabelMesecniPodaci.Text = "Mesečni podaci"
        Me.ToolTip1.SetToolTip(Me.LabelMesecniPodaci, "Data on monthly basis")
        '
        'DataGridDayTemperatures
        '
        Me.DataGridDayTemperatures.AllowUserToAddRows = False
        Me.DataGridDayTemperatures.AllowUserToDeleteRows = False
        Me.DataGridDayTemperatures.AllowUserToResizeColumns = False
        Me.DataGridDayTemperatures.AllowUserToResizeRows = False
        Me.DataGridDayTemperatures.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridDayTemperatures.BackgroundColor = System.Drawing.Color.White
        Me.DataGridDayTemperatures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDayTemperatures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnDanUgodini, Me.ColumnDanUmesecu, Me.ColumnMesec, Me.ColumnTe, Me.ColumnHDD, Me.ColumnSolH, Me.ColumnSolE, Me.ColumnSolS, Me.ColumnSolW, Me.ColumnSolN})
        Me.DataGridDayTemperatures.EnableHeadersVisualStyles = False
        Me.DataGridDayTemperatures.Location = New System.Drawing.Point(71, 34)
        Me.DataGridDayTemperatures.Name = "DataGridDayTemperatures"
        Me.DataGridDayTemperatures.RowHeadersWidth = 15
        Me.DataGridDayTemperatures.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridDayTemperatures.Size = New System.Drawing.Size(301, 347)
        Me.DataGridDayTemperatures.TabIndex = 4
        '
        'ColumnDanUgodini
        '
        Me.ColumnDanUgodini.HeaderText = "dan u god."
        Me.ColumnDanUgodini.Name = "ColumnDanUgodini"
        Me.ColumnDanUgodini.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDanUgodini.Width = 50
        '
        'ColumnDanUmesecu
        '
        Me.ColumnDanUmesecu.HeaderText = "dan u mes."
        Me.ColumnDanUmesecu.Name = "ColumnDanUmesecu"
        Me.ColumnDanUmesecu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDanUmesecu.Width = 50
        '
        'ColumnMesec
        '
        Me.ColumnMesec.HeaderText = "Mesec"
        Me.ColumnMesec.Name = "ColumnMesec"
        Me.ColumnMesec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnMesec.Width = 45
        '
        'ColumnTe
        '
        Me.ColumnTe.HeaderText = "Te"
        Me.ColumnTe.Name = "ColumnTe"
        Me.ColumnTe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTe.Width = 50
        '
        'ColumnHDD
        '
        Me.ColumnHDD.HeaderText = "HDD"
        Me.ColumnHDD.Name = "ColumnHDD"
        Me.ColumnHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnHDD.Width = 60
        '
        'ColumnSolH
        '
        Me.ColumnSolH.HeaderText = "SolH"
        Me.ColumnSolH.Name = "ColumnSolH"
        Me.ColumnSolH.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolH.Width = 60
        '
        'ColumnSolE
        '
        Me.ColumnSolE.HeaderText = "SolE"
        Me.ColumnSolE.Name = "ColumnSolE"
        Me.ColumnSolE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolE.Width = 60
        '
        'ColumnSolS
        '
        Me.ColumnSolS.HeaderText = "SolS"
        Me.ColumnSolS.Name = "ColumnSolS"
        Me.ColumnSolS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolS.Width = 60
        '
        'ColumnSolW
        '
        Me.ColumnSolW.HeaderText = "SolW"
        Me.ColumnSolW.Name = "ColumnSolW"
        Me.ColumnSolW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolW.Width = 60
        '
        'ColumnSolN
        '
        Me.ColumnSolN.HeaderText = "SolN"
        Me.ColumnSolN.Name = "ColumnSolN"
        Me.ColumnSolN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolN.Width = 60
        '
        'DataGridMonthTemperatures
        '
        Me.DataGridMonthTemperatures.AllowUserToAddRows = False
        Me.DataGridMonthTemperatures.AllowUserToDeleteRows = False
        Me.DataGridMonthTemperatures.AllowUserToResizeColumns = False
        Me.DataGridMonthTemperatures.AllowUserToResizeRows = False
        Me.DataGridMonthTemperatures.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridMonthTemperatures.BackgroundColor = System.Drawing.Color.White
        Me.DataGridMonthTemperatures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridMonthTemperatures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColMesec, Me.ColDanaGrejanja, Me.ColTe, Me.ColTeHDD, Me.ColHDD, Me.ColSolHhdd, Me.ColSolEhdd, Me.ColSolShdd, Me.ColSolWhdd, Me.ColSolNhdd})
        Me.DataGridMonthTemperatures.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridMonthTemperatures.EnableHeadersVisualStyles = False
        Me.DataGridMonthTemperatures.Location = New System.Drawing.Point(654, 36)
        Me.DataGridMonthTemperatures.Name = "DataGridMonthTemperatures"
        Me.DataGridMonthTemperatures.RowHeadersWidth = 15
        Me.DataGridMonthTemperatures.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridMonthTemperatures.Size = New System.Drawing.Size(291, 347)
        Me.DataGridMonthTemperatures.TabIndex = 12
        '
        'ColMesec
        '
        Me.ColMesec.HeaderText = "Mesec"
        Me.ColMesec.Name = "ColMesec"
        Me.ColMesec.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColMesec.Width = 45
        '
        'ColDanaGrejanja
        '
        Me.ColDanaGrejanja.HeaderText = "dana grejanja"
        Me.ColDanaGrejanja.Name = "ColDanaGrejanja"
        Me.ColDanaGrejanja.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColDanaGrejanja.Width = 50
        '
        'ColTe
        '
        Me.ColTe.HeaderText = "Te"
        Me.ColTe.Name = "ColTe"
        Me.ColTe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTe.Width = 45
        '
        'ColTeHDD
        '
        Me.ColTeHDD.HeaderText = "Te.hdd"
        Me.ColTeHDD.Name = "ColTeHDD"
        Me.ColTeHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColTeHDD.Width = 45
        '
        'ColHDD
        '
        Me.ColHDD.HeaderText = "HDD"
        Me.ColHDD.Name = "ColHDD"
        Me.ColHDD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColHDD.Width = 50
        '
        'ColSolHhdd
        '
        Me.ColSolHhdd.HeaderText = "SolH.hdd"
        Me.ColSolHhdd.Name = "ColSolHhdd"
        Me.ColSolHhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolHhdd.Width = 50
        '
        'ColSolEhdd
        '
        Me.ColSolEhdd.HeaderText = "SolE.hdd"
        Me.ColSolEhdd.Name = "ColSolEhdd"
        Me.ColSolEhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolEhdd.Width = 50
        '
        'ColSolShdd
        '
        Me.ColSolShdd.HeaderText = "SolS.hdd"
        Me.ColSolShdd.Name = "ColSolShdd"
        Me.ColSolShdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolShdd.Width = 50
        '
        'ColSolWhdd
        '
        Me.ColSolWhdd.HeaderText = "SolW.hdd"
        Me.ColSolWhdd.Name = "ColSolWhdd"
        Me.ColSolWhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolWhdd.Width = 50
        '
        'ColSolNhdd
        '
        Me.ColSolNhdd.HeaderText = "SolN.hdd"
        Me.ColSolNhdd.Name = "ColSolNhdd"
        Me.ColSolNhdd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColSolNhdd.Width = 50
        '
        'PictureBoxDayTemperatures
        '
        Me.PictureBoxDayTemperatures.BackColor = System.Drawing.Color.White
        Me.PictureBoxDayTemperatures.Location = New System.Drawing.Point(3, 3)
        Me.PictureBoxDayTemperatures.Name = "PictureBoxDayTemperatures"
        Me.PictureBoxDayTemperatures.Size = New System.Drawing.Size(247, 778)
        Me.PictureBoxDayTemperatures.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxDayTemperatures.TabIndex = 14
        Me.PictureBoxDayTemperatures.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBoxDayTemperatures)
        Me.Panel1.Location = New System.Drawing.Point(378, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 349)
        Me.Panel1.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.PictureBoxMonthTemperatures)
        Me.Panel2.Location = New System.Drawing.Point(951, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(267, 346)
        Me.Panel2.TabIndex = 18
        '
        'PictureBoxMonthTemperatures
        '
        Me.PictureBoxMonthTemperatures.BackColor = System.Drawing.Color.White
        Me.PictureBoxMonthTemperatures.Location = New System.Drawing.Point(3, 3)
        Me.PictureBoxMonthTemperatures.Name = "PictureBoxMonthTemperatures"
        Me.PictureBoxMonthTemperatures.Size = New System.Drawing.Size(247, 336)
        Me.PictureBoxMonthTemperatures.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxMonthTemperatures.TabIndex = 14
        Me.PictureBoxMonthTemperatures.TabStop = False
        '
        'FormGodisnjeTemperature
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1235, 411)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelMesecniPodaci)
        Me.Controls.Add(Me.LabelDnevniPodaci)
        Me.Controls.Add(Me.TrackBar2Scale)
        Me.Controls.Add(Me.TrackBarScale)
        Me.Controls.Add(Me.ComboBoxDraw)
        Me.Controls.Add(Me.ButtonCopyToClipboard3)
        Me.Controls.Add(Me.ButtonMinimize)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LabelMonthSelected)
        Me.Controls.Add(Me.LabelDaySelected)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridMonthTemperatures)
        Me.Controls.Add(Me.LabelTkor)
        Me.Controls.Add(Me.TextBoxTkor)
        Me.Controls.Add(Me.TextBoxPocetakGrejanja)
        Me.Controls.Add(Me.TextBoxKrajGrejanja)
        Me.Controls.Add(Me.LabelKomentar)
        Me.Controls.Add(Me.DataGridDayTemperatures)
        Me.Controls.Add(Me.LabelBrojStepenDana)
        Me.Controls.Add(Me.LabelProsecnaTemperaturaGrejnogPerioda)
        Me.Controls.Add(Me.LabelBrojDanaGrejanja)
        Me.Controls.Add(Me.LabelMesto)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormGodisnjeTemperature"
        Me.Text = "GodisnjeTemperature"
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2Scale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDayTemperatures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridMonthTemperatures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDayTemperatures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBoxMonthTemperatures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelMesto As System.Windows.Forms.Label
    Friend WithEvents LabelBrojDanaGrejanja As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelProsecnaTemperaturaGrejnogPerioda As System.Windows.Forms.Label
    Friend WithEvents LabelBrojStepenDana As System.Windows.Forms.Label
    Friend WithEvents DataGridDayTemperatures As System.Windows.Forms.DataGridView
    Friend WithEvents LabelKomentar As System.Windows.Forms.Label
    Friend WithEvents TextBoxKrajGrejanja As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPocetakGrejanja As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTkor As System.Windows.Forms.TextBox
    Friend WithEvents LabelTkor As System.Windows.Forms.Label
    Friend WithEvents DataGridMonthTemperatures As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBoxDayTemperatures As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelDaySelected As System.Windows.Forms.Label
    Friend WithEvents LabelMonthSelected As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxMonthTemperatures As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonMinimize As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyToClipboard3 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxDraw As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBarScale As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2Scale As System.Windows.Forms.TrackBar
    Friend WithEvents LabelDnevniPodaci As System.Windows.Forms.Label
    Friend WithEvents LabelMesecniPodaci As System.Windows.Forms.Label
    Friend WithEvents ColumnDanUgodini As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDanUmesecu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMesec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnHDD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColMesec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDanaGrejanja As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTeHDD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColHDD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSolHhdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSolEhdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSolShdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSolWhdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSolNhdd As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
