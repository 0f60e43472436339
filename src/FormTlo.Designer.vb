Partial Class FormTlo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PanelPodNaTlu1 = New System.Windows.Forms.Panel
        Me.PropertyGridPodNaTlu = New System.Windows.Forms.PropertyGrid
        Me.GroupBoxRacunicaZaPod = New System.Windows.Forms.GroupBox
        Me.LabelBprim = New System.Windows.Forms.Label
        Me.LabelFormulaBprim = New System.Windows.Forms.Label
        Me.LabelFormulaU = New System.Windows.Forms.Label
        Me.LabelFormulaDt = New System.Windows.Forms.Label
        Me.LabelFormulaUo = New System.Windows.Forms.Label
        Me.LabelUo = New System.Windows.Forms.Label
        Me.LabelDt = New System.Windows.Forms.Label
        Me.LabelLambdaTla = New System.Windows.Forms.Label
        Me.LabelLs = New System.Windows.Forms.Label
        Me.ButtonText1 = New System.Windows.Forms.Button
        Me.LabelVrstaTla = New System.Windows.Forms.Label
        Me.ComboBoxVrsteTla = New System.Windows.Forms.ComboBox
        Me.GroupBoxRezultat = New System.Windows.Forms.GroupBox
        Me.LabelU = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.PropertyGridPodnaIzolacija = New System.Windows.Forms.PropertyGrid
        Me.TextBoxPTcode = New System.Windows.Forms.TextBox
        Me.LabelPodnaIzolacijaCase = New System.Windows.Forms.Label
        Me.ComboBoxPodnaIzolacijaCase = New System.Windows.Forms.ComboBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.PropertyGridIvicnaIzolacija = New System.Windows.Forms.PropertyGrid
        Me.PictureBoxIvicna = New System.Windows.Forms.PictureBox
        Me.LabelFormulaDeltaPsi = New System.Windows.Forms.Label
        Me.ComboBoxIvicnaIzolacijaCase = New System.Windows.Forms.ComboBox
        Me.LabelDeltaPsiIvicneIzolacije = New System.Windows.Forms.Label
        Me.LabelIvicnaIzolacijaCase = New System.Windows.Forms.Label
        Me.StatusStripPodNaTlu = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusPodNaTlu = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.PanelZT = New System.Windows.Forms.Panel
        Me.GroupBoxRezultat2 = New System.Windows.Forms.GroupBox
        Me.LabelUbw = New System.Windows.Forms.Label
        Me.ButtonOK2 = New System.Windows.Forms.Button
        Me.GroupBoxPodaciZaPodUpodrumu = New System.Windows.Forms.GroupBox
        Me.PropertyGridPNT2 = New System.Windows.Forms.PropertyGrid
        Me.LabelFormulaUbf = New System.Windows.Forms.Label
        Me.LabelUbf = New System.Windows.Forms.Label
        Me.LabelKomentarDt2 = New System.Windows.Forms.Label
        Me.LabelBprim2 = New System.Windows.Forms.Label
        Me.LabelDt2 = New System.Windows.Forms.Label
        Me.TextBoxZTcode = New System.Windows.Forms.TextBox
        Me.GroupBoxPodaciZaZidUpodrumu = New System.Windows.Forms.GroupBox
        Me.PropertyGridZT = New System.Windows.Forms.PropertyGrid
        Me.LabelDw = New System.Windows.Forms.Label
        Me.ButtonText2 = New System.Windows.Forms.Button
        Me.LabelLambdaTla2 = New System.Windows.Forms.Label
        Me.LabelVrstaTla2 = New System.Windows.Forms.Label
        Me.ComboBoxVrsteTla2 = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.PanelPodNaTlu1.SuspendLayout()
        Me.GroupBoxRacunicaZaPod.SuspendLayout()
        Me.GroupBoxRezultat.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBoxIvicna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripPodNaTlu.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.PanelZT.SuspendLayout()
        Me.GroupBoxRezultat2.SuspendLayout()
        Me.GroupBoxPodaciZaPodUpodrumu.SuspendLayout()
        Me.GroupBoxPodaciZaZidUpodrumu.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(477, 626)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PanelPodNaTlu1)
        Me.TabPage1.Controls.Add(Me.GroupBoxRezultat)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.StatusStripPodNaTlu)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage1.Size = New System.Drawing.Size(469, 597)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Podovi na tlu"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PanelPodNaTlu1
        '
        Me.PanelPodNaTlu1.Controls.Add(Me.PropertyGridPodNaTlu)
        Me.PanelPodNaTlu1.Controls.Add(Me.GroupBoxRacunicaZaPod)
        Me.PanelPodNaTlu1.Controls.Add(Me.ButtonText1)
        Me.PanelPodNaTlu1.Controls.Add(Me.LabelVrstaTla)
        Me.PanelPodNaTlu1.Controls.Add(Me.ComboBoxVrsteTla)
        Me.PanelPodNaTlu1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPodNaTlu1.Location = New System.Drawing.Point(2, 3)
        Me.PanelPodNaTlu1.Name = "PanelPodNaTlu1"
        Me.PanelPodNaTlu1.Size = New System.Drawing.Size(465, 260)
        Me.PanelPodNaTlu1.TabIndex = 276
        '
        'PropertyGridPodNaTlu
        '
        Me.PropertyGridPodNaTlu.HelpVisible = False
        Me.PropertyGridPodNaTlu.Location = New System.Drawing.Point(7, 33)
        Me.PropertyGridPodNaTlu.Name = "PropertyGridPodNaTlu"
        Me.PropertyGridPodNaTlu.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPodNaTlu.Size = New System.Drawing.Size(215, 225)
        Me.PropertyGridPodNaTlu.TabIndex = 275
        Me.PropertyGridPodNaTlu.ToolbarVisible = False
        '
        'GroupBoxRacunicaZaPod
        '
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelBprim)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelFormulaBprim)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelFormulaU)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelFormulaDt)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelFormulaUo)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelUo)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelDt)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelLambdaTla)
        Me.GroupBoxRacunicaZaPod.Controls.Add(Me.LabelLs)
        Me.GroupBoxRacunicaZaPod.Location = New System.Drawing.Point(228, 31)
        Me.GroupBoxRacunicaZaPod.Name = "GroupBoxRacunicaZaPod"
        Me.GroupBoxRacunicaZaPod.Size = New System.Drawing.Size(230, 227)
        Me.GroupBoxRacunicaZaPod.TabIndex = 36
        Me.GroupBoxRacunicaZaPod.TabStop = False
        Me.GroupBoxRacunicaZaPod.Text = "Racunica"
        '
        'LabelBprim
        '
        Me.LabelBprim.AutoSize = True
        Me.LabelBprim.Location = New System.Drawing.Point(6, 39)
        Me.LabelBprim.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBprim.Name = "LabelBprim"
        Me.LabelBprim.Size = New System.Drawing.Size(17, 16)
        Me.LabelBprim.TabIndex = 2
        Me.LabelBprim.Text = "B'"
        Me.ToolTip1.SetToolTip(Me.LabelBprim, "Karateristicna dimenzija poda")
        '
        'LabelFormulaBprim
        '
        Me.LabelFormulaBprim.AutoSize = True
        Me.LabelFormulaBprim.Location = New System.Drawing.Point(8, 17)
        Me.LabelFormulaBprim.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFormulaBprim.Name = "LabelFormulaBprim"
        Me.LabelFormulaBprim.Size = New System.Drawing.Size(54, 16)
        Me.LabelFormulaBprim.TabIndex = 33
        Me.LabelFormulaBprim.Text = "Formula B'"
        Me.ToolTip1.SetToolTip(Me.LabelFormulaBprim, "Karateristicna dimenzija poda")
        '
        'LabelFormulaU
        '
        Me.LabelFormulaU.AutoSize = True
        Me.LabelFormulaU.Location = New System.Drawing.Point(5, 175)
        Me.LabelFormulaU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFormulaU.Name = "LabelFormulaU"
        Me.LabelFormulaU.Size = New System.Drawing.Size(50, 16)
        Me.LabelFormulaU.TabIndex = 34
        Me.LabelFormulaU.Text = "FormulaU"
        Me.ToolTip1.SetToolTip(Me.LabelFormulaU, "U -  koeficijenat prolaza toplote {W/m2K)")
        '
        'LabelFormulaDt
        '
        Me.LabelFormulaDt.AutoSize = True
        Me.LabelFormulaDt.Location = New System.Drawing.Point(5, 94)
        Me.LabelFormulaDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFormulaDt.Name = "LabelFormulaDt"
        Me.LabelFormulaDt.Size = New System.Drawing.Size(52, 16)
        Me.LabelFormulaDt.TabIndex = 32
        Me.LabelFormulaDt.Text = "Formula dt"
        Me.ToolTip1.SetToolTip(Me.LabelFormulaDt, "formula dt")
        '
        'LabelFormulaUo
        '
        Me.LabelFormulaUo.AutoSize = True
        Me.LabelFormulaUo.Location = New System.Drawing.Point(5, 130)
        Me.LabelFormulaUo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFormulaUo.Name = "LabelFormulaUo"
        Me.LabelFormulaUo.Size = New System.Drawing.Size(58, 16)
        Me.LabelFormulaUo.TabIndex = 31
        Me.LabelFormulaUo.Text = "Formula Uo"
        Me.ToolTip1.SetToolTip(Me.LabelFormulaUo, "Uo - Osnovni koeficijenat prolaza toplote {W/m2K)")
        '
        'LabelUo
        '
        Me.LabelUo.AutoSize = True
        Me.LabelUo.Location = New System.Drawing.Point(5, 152)
        Me.LabelUo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUo.Name = "LabelUo"
        Me.LabelUo.Size = New System.Drawing.Size(21, 16)
        Me.LabelUo.TabIndex = 10
        Me.LabelUo.Text = "Uo"
        Me.ToolTip1.SetToolTip(Me.LabelUo, "Uo - Osnovni koeficijenat prolaza toplote {W/m2K)")
        '
        'LabelDt
        '
        Me.LabelDt.AutoSize = True
        Me.LabelDt.Location = New System.Drawing.Point(5, 111)
        Me.LabelDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDt.Name = "LabelDt"
        Me.LabelDt.Size = New System.Drawing.Size(15, 16)
        Me.LabelDt.TabIndex = 9
        Me.LabelDt.Text = "dt"
        Me.ToolTip1.SetToolTip(Me.LabelDt, "dt")
        '
        'LabelLambdaTla
        '
        Me.LabelLambdaTla.AutoSize = True
        Me.LabelLambdaTla.Location = New System.Drawing.Point(5, 72)
        Me.LabelLambdaTla.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelLambdaTla.Name = "LabelLambdaTla"
        Me.LabelLambdaTla.Size = New System.Drawing.Size(18, 16)
        Me.LabelLambdaTla.TabIndex = 5
        Me.LabelLambdaTla.Text = "La"
        Me.ToolTip1.SetToolTip(Me.LabelLambdaTla, "Toplotna provodljivost tla (W/mK)")
        '
        'LabelLs
        '
        Me.LabelLs.AutoSize = True
        Me.LabelLs.Location = New System.Drawing.Point(8, 192)
        Me.LabelLs.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelLs.Name = "LabelLs"
        Me.LabelLs.Size = New System.Drawing.Size(18, 16)
        Me.LabelLs.TabIndex = 11
        Me.LabelLs.Text = "Ls"
        Me.ToolTip1.SetToolTip(Me.LabelLs, "Ls - koef.stacionarnog stanja toplotne spojnice (W/K)")
        '
        'ButtonText1
        '
        Me.ButtonText1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonText1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonText1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonText1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonText1.Location = New System.Drawing.Point(406, 4)
        Me.ButtonText1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonText1.Name = "ButtonText1"
        Me.ButtonText1.Size = New System.Drawing.Size(55, 23)
        Me.ButtonText1.TabIndex = 29
        Me.ButtonText1.Text = "Text"
        Me.ButtonText1.UseVisualStyleBackColor = True
        '
        'LabelVrstaTla
        '
        Me.LabelVrstaTla.AutoSize = True
        Me.LabelVrstaTla.Location = New System.Drawing.Point(15, 6)
        Me.LabelVrstaTla.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVrstaTla.Name = "LabelVrstaTla"
        Me.LabelVrstaTla.Size = New System.Drawing.Size(42, 16)
        Me.LabelVrstaTla.TabIndex = 18
        Me.LabelVrstaTla.Text = "Vrsta tla"
        '
        'ComboBoxVrsteTla
        '
        Me.ComboBoxVrsteTla.AutoCompleteCustomSource.AddRange(New String() {"Glina, nasip", "Pesak, sljunak", "Homogene stene", "Ostale vrste tla"})
        Me.ComboBoxVrsteTla.FormattingEnabled = True
        Me.ComboBoxVrsteTla.Items.AddRange(New Object() {"Glina, nasip", "Pesak, sljunak", "Homogena stena"})
        Me.ComboBoxVrsteTla.Location = New System.Drawing.Point(111, 3)
        Me.ComboBoxVrsteTla.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxVrsteTla.Name = "ComboBoxVrsteTla"
        Me.ComboBoxVrsteTla.Size = New System.Drawing.Size(97, 24)
        Me.ComboBoxVrsteTla.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ComboBoxVrsteTla, "Odaberite vrstu tla")
        '
        'GroupBoxRezultat
        '
        Me.GroupBoxRezultat.Controls.Add(Me.LabelU)
        Me.GroupBoxRezultat.Controls.Add(Me.ButtonOK)
        Me.GroupBoxRezultat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxRezultat.Location = New System.Drawing.Point(2, 263)
        Me.GroupBoxRezultat.Name = "GroupBoxRezultat"
        Me.GroupBoxRezultat.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBoxRezultat.Size = New System.Drawing.Size(465, 73)
        Me.GroupBoxRezultat.TabIndex = 37
        Me.GroupBoxRezultat.TabStop = False
        Me.GroupBoxRezultat.Text = "Rezultat"
        '
        'LabelU
        '
        Me.LabelU.AutoSize = True
        Me.LabelU.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelU.Location = New System.Drawing.Point(77, 11)
        Me.LabelU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelU.Name = "LabelU"
        Me.LabelU.Size = New System.Drawing.Size(18, 20)
        Me.LabelU.TabIndex = 30
        Me.LabelU.Text = "U"
        Me.ToolTip1.SetToolTip(Me.LabelU, "U - koeficijenat prolaza toplote {W/m2K)")
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonOK.FlatAppearance.BorderSize = 2
        Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.ForeColor = System.Drawing.Color.Black
        Me.ButtonOK.Location = New System.Drawing.Point(6, 37)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(453, 30)
        Me.ButtonOK.TabIndex = 28
        Me.ButtonOK.Text = "OK transfer"
        Me.ToolTip1.SetToolTip(Me.ButtonOK, "Kliknite / potvrdite da se izracunata vrednost prenese u osobine sklopa")
        Me.ButtonOK.UseVisualStyleBackColor = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl2.Location = New System.Drawing.Point(2, 336)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(465, 236)
        Me.TabControl2.TabIndex = 27
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PropertyGridPodnaIzolacija)
        Me.TabPage5.Controls.Add(Me.TextBoxPTcode)
        Me.TabPage5.Controls.Add(Me.LabelPodnaIzolacijaCase)
        Me.TabPage5.Controls.Add(Me.ComboBoxPodnaIzolacijaCase)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage5.Size = New System.Drawing.Size(457, 207)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "bez dopunskih uticaja"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PropertyGridPodnaIzolacija
        '
        Me.PropertyGridPodnaIzolacija.HelpVisible = False
        Me.PropertyGridPodnaIzolacija.Location = New System.Drawing.Point(14, 58)
        Me.PropertyGridPodnaIzolacija.Name = "PropertyGridPodnaIzolacija"
        Me.PropertyGridPodnaIzolacija.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPodnaIzolacija.Size = New System.Drawing.Size(425, 104)
        Me.PropertyGridPodnaIzolacija.TabIndex = 276
        Me.PropertyGridPodnaIzolacija.ToolbarVisible = False
        '
        'TextBoxPTcode
        '
        Me.TextBoxPTcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxPTcode.Enabled = False
        Me.TextBoxPTcode.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPTcode.Location = New System.Drawing.Point(2, 187)
        Me.TextBoxPTcode.Name = "TextBoxPTcode"
        Me.TextBoxPTcode.Size = New System.Drawing.Size(453, 17)
        Me.TextBoxPTcode.TabIndex = 37
        '
        'LabelPodnaIzolacijaCase
        '
        Me.LabelPodnaIzolacijaCase.AutoSize = True
        Me.LabelPodnaIzolacijaCase.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPodnaIzolacijaCase.Location = New System.Drawing.Point(296, 18)
        Me.LabelPodnaIzolacijaCase.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPodnaIzolacijaCase.Name = "LabelPodnaIzolacijaCase"
        Me.LabelPodnaIzolacijaCase.Size = New System.Drawing.Size(32, 15)
        Me.LabelPodnaIzolacijaCase.TabIndex = 34
        Me.LabelPodnaIzolacijaCase.Text = "Ivicna"
        Me.ToolTip1.SetToolTip(Me.LabelPodnaIzolacijaCase, "Ivicna izolacija case")
        '
        'ComboBoxPodnaIzolacijaCase
        '
        Me.ComboBoxPodnaIzolacijaCase.AutoCompleteCustomSource.AddRange(New String() {"Glina, nasip", "Pesak, sljunak", "Homogene stene", "Ostale vrste tla"})
        Me.ComboBoxPodnaIzolacijaCase.FormattingEnabled = True
        Me.ComboBoxPodnaIzolacijaCase.Items.AddRange(New Object() {"Bez uticaja", "sa uticajem kontinualne podne izolacije"})
        Me.ComboBoxPodnaIzolacijaCase.Location = New System.Drawing.Point(19, 15)
        Me.ComboBoxPodnaIzolacijaCase.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxPodnaIzolacijaCase.Name = "ComboBoxPodnaIzolacijaCase"
        Me.ComboBoxPodnaIzolacijaCase.Size = New System.Drawing.Size(273, 24)
        Me.ComboBoxPodnaIzolacijaCase.TabIndex = 33
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.PropertyGridIvicnaIzolacija)
        Me.TabPage6.Controls.Add(Me.PictureBoxIvicna)
        Me.TabPage6.Controls.Add(Me.LabelFormulaDeltaPsi)
        Me.TabPage6.Controls.Add(Me.ComboBoxIvicnaIzolacijaCase)
        Me.TabPage6.Controls.Add(Me.LabelDeltaPsiIvicneIzolacije)
        Me.TabPage6.Controls.Add(Me.LabelIvicnaIzolacijaCase)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage6.Size = New System.Drawing.Size(457, 207)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "ivicna izolacija"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'PropertyGridIvicnaIzolacija
        '
        Me.PropertyGridIvicnaIzolacija.HelpVisible = False
        Me.PropertyGridIvicnaIzolacija.Location = New System.Drawing.Point(11, 39)
        Me.PropertyGridIvicnaIzolacija.Name = "PropertyGridIvicnaIzolacija"
        Me.PropertyGridIvicnaIzolacija.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridIvicnaIzolacija.Size = New System.Drawing.Size(230, 104)
        Me.PropertyGridIvicnaIzolacija.TabIndex = 276
        Me.PropertyGridIvicnaIzolacija.ToolbarVisible = False
        '
        'PictureBoxIvicna
        '
        Me.PictureBoxIvicna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxIvicna.Location = New System.Drawing.Point(255, 12)
        Me.PictureBoxIvicna.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBoxIvicna.Name = "PictureBoxIvicna"
        Me.PictureBoxIvicna.Size = New System.Drawing.Size(194, 189)
        Me.PictureBoxIvicna.TabIndex = 32
        Me.PictureBoxIvicna.TabStop = False
        '
        'LabelFormulaDeltaPsi
        '
        Me.LabelFormulaDeltaPsi.AutoSize = True
        Me.LabelFormulaDeltaPsi.Location = New System.Drawing.Point(8, 146)
        Me.LabelFormulaDeltaPsi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFormulaDeltaPsi.Name = "LabelFormulaDeltaPsi"
        Me.LabelFormulaDeltaPsi.Size = New System.Drawing.Size(59, 16)
        Me.LabelFormulaDeltaPsi.TabIndex = 31
        Me.LabelFormulaDeltaPsi.Text = "Formula Δψ"
        Me.ToolTip1.SetToolTip(Me.LabelFormulaDeltaPsi, "formula delta psi")
        '
        'ComboBoxIvicnaIzolacijaCase
        '
        Me.ComboBoxIvicnaIzolacijaCase.AutoCompleteCustomSource.AddRange(New String() {"Glina, nasip", "Pesak, sljunak", "Homogene stene", "Ostale vrste tla"})
        Me.ComboBoxIvicnaIzolacijaCase.FormattingEnabled = True
        Me.ComboBoxIvicnaIzolacijaCase.Items.AddRange(New Object() {"Bez uticaja", "Horizontalna izolacija", "Vertikalna izolacija", "Temelj male gustine"})
        Me.ComboBoxIvicnaIzolacijaCase.Location = New System.Drawing.Point(64, 9)
        Me.ComboBoxIvicnaIzolacijaCase.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxIvicnaIzolacijaCase.Name = "ComboBoxIvicnaIzolacijaCase"
        Me.ComboBoxIvicnaIzolacijaCase.Size = New System.Drawing.Size(177, 24)
        Me.ComboBoxIvicnaIzolacijaCase.TabIndex = 20
        '
        'LabelDeltaPsiIvicneIzolacije
        '
        Me.LabelDeltaPsiIvicneIzolacije.AutoSize = True
        Me.LabelDeltaPsiIvicneIzolacije.Location = New System.Drawing.Point(10, 169)
        Me.LabelDeltaPsiIvicneIzolacije.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDeltaPsiIvicneIzolacije.Name = "LabelDeltaPsiIvicneIzolacije"
        Me.LabelDeltaPsiIvicneIzolacije.Size = New System.Drawing.Size(24, 16)
        Me.LabelDeltaPsiIvicneIzolacije.TabIndex = 22
        Me.LabelDeltaPsiIvicneIzolacije.Text = "ΔΨ"
        Me.ToolTip1.SetToolTip(Me.LabelDeltaPsiIvicneIzolacije, "delta psi")
        '
        'LabelIvicnaIzolacijaCase
        '
        Me.LabelIvicnaIzolacijaCase.AutoSize = True
        Me.LabelIvicnaIzolacijaCase.Location = New System.Drawing.Point(9, 12)
        Me.LabelIvicnaIzolacijaCase.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelIvicnaIzolacijaCase.Name = "LabelIvicnaIzolacijaCase"
        Me.LabelIvicnaIzolacijaCase.Size = New System.Drawing.Size(34, 16)
        Me.LabelIvicnaIzolacijaCase.TabIndex = 21
        Me.LabelIvicnaIzolacijaCase.Text = "Ivicna"
        Me.ToolTip1.SetToolTip(Me.LabelIvicnaIzolacijaCase, "Ivicna izolacija case")
        '
        'StatusStripPodNaTlu
        '
        Me.StatusStripPodNaTlu.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStripPodNaTlu.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStripPodNaTlu.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStripPodNaTlu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusPodNaTlu})
        Me.StatusStripPodNaTlu.Location = New System.Drawing.Point(2, 572)
        Me.StatusStripPodNaTlu.Name = "StatusStripPodNaTlu"
        Me.StatusStripPodNaTlu.Size = New System.Drawing.Size(465, 22)
        Me.StatusStripPodNaTlu.TabIndex = 274
        Me.StatusStripPodNaTlu.Text = "StatusStrip2"
        '
        'ToolStripStatusPodNaTlu
        '
        Me.ToolStripStatusPodNaTlu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusPodNaTlu.Name = "ToolStripStatusPodNaTlu"
        Me.ToolStripStatusPodNaTlu.Size = New System.Drawing.Size(12, 17)
        Me.ToolStripStatusPodNaTlu.Text = "-"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage2.Size = New System.Drawing.Size(469, 597)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Uzdignuti podovi"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PanelZT)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPage3.Size = New System.Drawing.Size(469, 597)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Grejani i negrejani podrumi"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PanelZT
        '
        Me.PanelZT.Controls.Add(Me.GroupBoxRezultat2)
        Me.PanelZT.Controls.Add(Me.GroupBoxPodaciZaPodUpodrumu)
        Me.PanelZT.Controls.Add(Me.TextBoxZTcode)
        Me.PanelZT.Controls.Add(Me.GroupBoxPodaciZaZidUpodrumu)
        Me.PanelZT.Controls.Add(Me.ButtonText2)
        Me.PanelZT.Controls.Add(Me.LabelLambdaTla2)
        Me.PanelZT.Controls.Add(Me.LabelVrstaTla2)
        Me.PanelZT.Controls.Add(Me.ComboBoxVrsteTla2)
        Me.PanelZT.Location = New System.Drawing.Point(3, 4)
        Me.PanelZT.Name = "PanelZT"
        Me.PanelZT.Size = New System.Drawing.Size(463, 587)
        Me.PanelZT.TabIndex = 46
        '
        'GroupBoxRezultat2
        '
        Me.GroupBoxRezultat2.Controls.Add(Me.LabelUbw)
        Me.GroupBoxRezultat2.Controls.Add(Me.ButtonOK2)
        Me.GroupBoxRezultat2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxRezultat2.Location = New System.Drawing.Point(0, 498)
        Me.GroupBoxRezultat2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxRezultat2.Name = "GroupBoxRezultat2"
        Me.GroupBoxRezultat2.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBoxRezultat2.Size = New System.Drawing.Size(463, 72)
        Me.GroupBoxRezultat2.TabIndex = 43
        Me.GroupBoxRezultat2.TabStop = False
        Me.GroupBoxRezultat2.Text = "Rezultat"
        '
        'LabelUbw
        '
        Me.LabelUbw.AutoSize = True
        Me.LabelUbw.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUbw.Location = New System.Drawing.Point(58, 14)
        Me.LabelUbw.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUbw.Name = "LabelUbw"
        Me.LabelUbw.Size = New System.Drawing.Size(35, 20)
        Me.LabelUbw.TabIndex = 39
        Me.LabelUbw.Text = "Ubw"
        Me.ToolTip1.SetToolTip(Me.LabelUbw, "Ubw - U basement wall")
        '
        'ButtonOK2
        '
        Me.ButtonOK2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonOK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonOK2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonOK2.FlatAppearance.BorderSize = 2
        Me.ButtonOK2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonOK2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOK2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK2.Location = New System.Drawing.Point(5, 37)
        Me.ButtonOK2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonOK2.Name = "ButtonOK2"
        Me.ButtonOK2.Size = New System.Drawing.Size(453, 30)
        Me.ButtonOK2.TabIndex = 40
        Me.ButtonOK2.Text = "OK transfer"
        Me.ToolTip1.SetToolTip(Me.ButtonOK2, "Kliknite / potvrdite da se izracunata vrednost prenese u osobine sklopa")
        Me.ButtonOK2.UseVisualStyleBackColor = False
        '
        'GroupBoxPodaciZaPodUpodrumu
        '
        Me.GroupBoxPodaciZaPodUpodrumu.Controls.Add(Me.PropertyGridPNT2)
        Me.GroupBoxPodaciZaPodUpodrumu.Controls.Add(Me.LabelFormulaUbf)
        Me.GroupBoxPodaciZaPodUpodrumu.Controls.Add(Me.LabelUbf)
        Me.GroupBoxPodaciZaPodUpodrumu.Controls.Add(Me.LabelKomentarDt2)
        Me.GroupBoxPodaciZaPodUpodrumu.Controls.Add(Me.LabelBprim2)
        Me.GroupBoxPodaciZaPodUpodrumu.Controls.Add(Me.LabelDt2)
        Me.GroupBoxPodaciZaPodUpodrumu.Location = New System.Drawing.Point(5, 32)
        Me.GroupBoxPodaciZaPodUpodrumu.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxPodaciZaPodUpodrumu.Name = "GroupBoxPodaciZaPodUpodrumu"
        Me.GroupBoxPodaciZaPodUpodrumu.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxPodaciZaPodUpodrumu.Size = New System.Drawing.Size(227, 319)
        Me.GroupBoxPodaciZaPodUpodrumu.TabIndex = 44
        Me.GroupBoxPodaciZaPodUpodrumu.TabStop = False
        Me.GroupBoxPodaciZaPodUpodrumu.Text = "Podaci za pod u podrumu"
        '
        'PropertyGridPNT2
        '
        Me.PropertyGridPNT2.HelpVisible = False
        Me.PropertyGridPNT2.Location = New System.Drawing.Point(5, 20)
        Me.PropertyGridPNT2.Name = "PropertyGridPNT2"
        Me.PropertyGridPNT2.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridPNT2.Size = New System.Drawing.Size(215, 174)
        Me.PropertyGridPNT2.TabIndex = 276
        Me.PropertyGridPNT2.ToolbarVisible = False
        '
        'LabelFormulaUbf
        '
        Me.LabelFormulaUbf.AutoSize = True
        Me.LabelFormulaUbf.Location = New System.Drawing.Point(4, 293)
        Me.LabelFormulaUbf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFormulaUbf.Name = "LabelFormulaUbf"
        Me.LabelFormulaUbf.Size = New System.Drawing.Size(60, 16)
        Me.LabelFormulaUbf.TabIndex = 41
        Me.LabelFormulaUbf.Text = "Formula Ubf"
        Me.ToolTip1.SetToolTip(Me.LabelFormulaUbf, "Ubf formula")
        '
        'LabelUbf
        '
        Me.LabelUbf.AutoSize = True
        Me.LabelUbf.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUbf.Location = New System.Drawing.Point(3, 273)
        Me.LabelUbf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUbf.Name = "LabelUbf"
        Me.LabelUbf.Size = New System.Drawing.Size(30, 20)
        Me.LabelUbf.TabIndex = 40
        Me.LabelUbf.Text = "Ubf"
        Me.ToolTip1.SetToolTip(Me.LabelUbf, "Ubf - U basement floor")
        '
        'LabelKomentarDt2
        '
        Me.LabelKomentarDt2.AutoSize = True
        Me.LabelKomentarDt2.Location = New System.Drawing.Point(4, 247)
        Me.LabelKomentarDt2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelKomentarDt2.Name = "LabelKomentarDt2"
        Me.LabelKomentarDt2.Size = New System.Drawing.Size(48, 16)
        Me.LabelKomentarDt2.TabIndex = 38
        Me.LabelKomentarDt2.Text = "Komentar"
        Me.ToolTip1.SetToolTip(Me.LabelKomentarDt2, "Komentar dt")
        '
        'LabelBprim2
        '
        Me.LabelBprim2.AutoSize = True
        Me.LabelBprim2.Location = New System.Drawing.Point(4, 211)
        Me.LabelBprim2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelBprim2.Name = "LabelBprim2"
        Me.LabelBprim2.Size = New System.Drawing.Size(17, 16)
        Me.LabelBprim2.TabIndex = 16
        Me.LabelBprim2.Text = "B'"
        Me.ToolTip1.SetToolTip(Me.LabelBprim2, "Karateristicna dimenzija poda")
        '
        'LabelDt2
        '
        Me.LabelDt2.AutoSize = True
        Me.LabelDt2.Location = New System.Drawing.Point(4, 227)
        Me.LabelDt2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDt2.Name = "LabelDt2"
        Me.LabelDt2.Size = New System.Drawing.Size(15, 16)
        Me.LabelDt2.TabIndex = 31
        Me.LabelDt2.Text = "dt"
        Me.ToolTip1.SetToolTip(Me.LabelDt2, "dt")
        '
        'TextBoxZTcode
        '
        Me.TextBoxZTcode.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxZTcode.Enabled = False
        Me.TextBoxZTcode.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZTcode.Location = New System.Drawing.Point(0, 570)
        Me.TextBoxZTcode.Name = "TextBoxZTcode"
        Me.TextBoxZTcode.Size = New System.Drawing.Size(463, 17)
        Me.TextBoxZTcode.TabIndex = 45
        '
        'GroupBoxPodaciZaZidUpodrumu
        '
        Me.GroupBoxPodaciZaZidUpodrumu.Controls.Add(Me.PropertyGridZT)
        Me.GroupBoxPodaciZaZidUpodrumu.Controls.Add(Me.LabelDw)
        Me.GroupBoxPodaciZaZidUpodrumu.Location = New System.Drawing.Point(241, 32)
        Me.GroupBoxPodaciZaZidUpodrumu.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxPodaciZaZidUpodrumu.Name = "GroupBoxPodaciZaZidUpodrumu"
        Me.GroupBoxPodaciZaZidUpodrumu.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxPodaciZaZidUpodrumu.Size = New System.Drawing.Size(218, 317)
        Me.GroupBoxPodaciZaZidUpodrumu.TabIndex = 42
        Me.GroupBoxPodaciZaZidUpodrumu.TabStop = False
        Me.GroupBoxPodaciZaZidUpodrumu.Text = "Podaci za zid (podrumski)"
        '
        'PropertyGridZT
        '
        Me.PropertyGridZT.HelpVisible = False
        Me.PropertyGridZT.Location = New System.Drawing.Point(5, 20)
        Me.PropertyGridZT.Name = "PropertyGridZT"
        Me.PropertyGridZT.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridZT.Size = New System.Drawing.Size(208, 174)
        Me.PropertyGridZT.TabIndex = 277
        Me.PropertyGridZT.ToolbarVisible = False
        '
        'LabelDw
        '
        Me.LabelDw.AutoSize = True
        Me.LabelDw.Location = New System.Drawing.Point(4, 211)
        Me.LabelDw.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDw.Name = "LabelDw"
        Me.LabelDw.Size = New System.Drawing.Size(21, 16)
        Me.LabelDw.TabIndex = 37
        Me.LabelDw.Text = "dw"
        Me.ToolTip1.SetToolTip(Me.LabelDw, "dw")
        '
        'ButtonText2
        '
        Me.ButtonText2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonText2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonText2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonText2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonText2.Location = New System.Drawing.Point(395, 5)
        Me.ButtonText2.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonText2.Name = "ButtonText2"
        Me.ButtonText2.Size = New System.Drawing.Size(52, 23)
        Me.ButtonText2.TabIndex = 41
        Me.ButtonText2.Text = "Text"
        Me.ButtonText2.UseVisualStyleBackColor = True
        '
        'LabelLambdaTla2
        '
        Me.LabelLambdaTla2.AutoSize = True
        Me.LabelLambdaTla2.Location = New System.Drawing.Point(216, 2)
        Me.LabelLambdaTla2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelLambdaTla2.Name = "LabelLambdaTla2"
        Me.LabelLambdaTla2.Size = New System.Drawing.Size(18, 16)
        Me.LabelLambdaTla2.TabIndex = 34
        Me.LabelLambdaTla2.Text = "La"
        Me.ToolTip1.SetToolTip(Me.LabelLambdaTla2, "Toplotna provodljivost tla (W/mK)")
        '
        'LabelVrstaTla2
        '
        Me.LabelVrstaTla2.AutoSize = True
        Me.LabelVrstaTla2.Location = New System.Drawing.Point(9, 5)
        Me.LabelVrstaTla2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVrstaTla2.Name = "LabelVrstaTla2"
        Me.LabelVrstaTla2.Size = New System.Drawing.Size(42, 16)
        Me.LabelVrstaTla2.TabIndex = 33
        Me.LabelVrstaTla2.Text = "Vrsta tla"
        '
        'ComboBoxVrsteTla2
        '
        Me.ComboBoxVrsteTla2.AutoCompleteCustomSource.AddRange(New String() {"Glina, nasip", "Pesak, sljunak", "Homogene stene", "Ostale vrste tla"})
        Me.ComboBoxVrsteTla2.FormattingEnabled = True
        Me.ComboBoxVrsteTla2.Items.AddRange(New Object() {"Glina, nasip", "Pesak, sljunak", "Homogena stena"})
        Me.ComboBoxVrsteTla2.Location = New System.Drawing.Point(87, 2)
        Me.ComboBoxVrsteTla2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxVrsteTla2.Name = "ComboBoxVrsteTla2"
        Me.ComboBoxVrsteTla2.Size = New System.Drawing.Size(125, 24)
        Me.ComboBoxVrsteTla2.TabIndex = 32
        '
        'FormTlo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(477, 626)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "FormTlo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Prenos toplote preko tla"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.PanelPodNaTlu1.ResumeLayout(False)
        Me.PanelPodNaTlu1.PerformLayout()
        Me.GroupBoxRacunicaZaPod.ResumeLayout(False)
        Me.GroupBoxRacunicaZaPod.PerformLayout()
        Me.GroupBoxRezultat.ResumeLayout(False)
        Me.GroupBoxRezultat.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBoxIvicna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripPodNaTlu.ResumeLayout(False)
        Me.StatusStripPodNaTlu.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.PanelZT.ResumeLayout(False)
        Me.PanelZT.PerformLayout()
        Me.GroupBoxRezultat2.ResumeLayout(False)
        Me.GroupBoxRezultat2.PerformLayout()
        Me.GroupBoxPodaciZaPodUpodrumu.ResumeLayout(False)
        Me.GroupBoxPodaciZaPodUpodrumu.PerformLayout()
        Me.GroupBoxPodaciZaZidUpodrumu.ResumeLayout(False)
        Me.GroupBoxPodaciZaZidUpodrumu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
