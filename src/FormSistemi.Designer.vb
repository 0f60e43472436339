Partial Class FormSistemi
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageBilans = New System.Windows.Forms.TabPage
        Me.DataGridViewBilans = New System.Windows.Forms.DataGridView
        Me.ColumnOznaka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOpis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnZnak = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAutoNd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAutoSys = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAutoSum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnAutoPrim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnBilansAutoCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelIP = New System.Windows.Forms.Label
        Me.TabPageGrejanje = New System.Windows.Forms.TabPage
        Me.DataGridViewGrejanje = New System.Windows.Forms.DataGridView
        Me.ColumnNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnProc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQhNd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEnergent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEnergentID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFaktorKonverzije = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQhSys = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnQhPrim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSpecificnaEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnCodeEta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEtaK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEtaC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnEtaR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxGrejanjeDozator = New System.Windows.Forms.GroupBox
        Me.LabelGrejanje2Procenat = New System.Windows.Forms.Label
        Me.LabelGrejanje3Procenat = New System.Windows.Forms.Label
        Me.TrackBarGrejanje3 = New System.Windows.Forms.TrackBar
        Me.TrackBarGrejanje2 = New System.Windows.Forms.TrackBar
        Me.TrackBarGrejanje1 = New System.Windows.Forms.TrackBar
        Me.LabelGrejanje1Procenat = New System.Windows.Forms.Label
        Me.PanelGrejanje1 = New System.Windows.Forms.Panel
        Me.LabelNacinProracunaGrejanje = New System.Windows.Forms.Label
        Me.ComboBoxNacinProracunaZapremina = New System.Windows.Forms.ComboBox
        Me.LabelGrejanjeSelectedRow = New System.Windows.Forms.Label
        Me.ComboBoxEnergent = New System.Windows.Forms.ComboBox
        Me.ButtonImportEta = New System.Windows.Forms.Button
        Me.TabPageHladjenje = New System.Windows.Forms.TabPage
        Me.GroupBoxHladjenjeQgn = New System.Windows.Forms.GroupBox
        Me.TextBoxHladjenjeQgn = New System.Windows.Forms.TextBox
        Me.GroupBoxHladjenjeQsol = New System.Windows.Forms.GroupBox
        Me.TextBoxHladjenjeQsol = New System.Windows.Forms.TextBox
        Me.GroupBoxHladjenjeQint = New System.Windows.Forms.GroupBox
        Me.TextBoxHladjenjeTm = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeFm = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeTv = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeFv = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeTl = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeQint = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeFl = New System.Windows.Forms.TextBox
        Me.GroupBoxHladjenjeQtr = New System.Windows.Forms.GroupBox
        Me.LabelHladjenjeCDD = New System.Windows.Forms.Label
        Me.RadioButtonHladjenjeQtr1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonHladjenjeQtr = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelHladjenjeHtr = New System.Windows.Forms.Label
        Me.TextBoxHladjenjeCDD = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjet = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeTetaE = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeTetaC = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeQtr = New System.Windows.Forms.TextBox
        Me.TextBoxHladjenjeHtr = New System.Windows.Forms.TextBox
        Me.TabPageVetrenje = New System.Windows.Forms.TabPage
        Me.DataGridViewVentilacija = New System.Windows.Forms.DataGridView
        Me.ColumnVentNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentZona = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentPovrsinaZone = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentProtok = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentTetaVe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentTetaE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentVreme = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentHve = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentQveNd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentEta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentQveSys = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentQve = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentEnergentID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentEnergent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentFc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentSpecificnaEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentQvePrim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVentEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnVent5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelClickOnTableVentilacija = New System.Windows.Forms.Label
        Me.GroupBoxVetrenjeOsobine = New System.Windows.Forms.GroupBox
        Me.PropertyGridVentilacija = New System.Windows.Forms.PropertyGrid
        Me.LabelVentEnergent = New System.Windows.Forms.Label
        Me.ButtonDeleteSelectedVentilacijaRow = New System.Windows.Forms.Button
        Me.ButtonVentilacijaOK = New System.Windows.Forms.Button
        Me.ButtonMoveSelectedVentilacijaRowUp = New System.Windows.Forms.Button
        Me.ComboBoxVentEnergent = New System.Windows.Forms.ComboBox
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown = New System.Windows.Forms.Button
        Me.LabelVentilacijaSelectedRow = New System.Windows.Forms.Label
        Me.TabPageToplaVoda = New System.Windows.Forms.TabPage
        Me.DataGridViewSTV = New System.Windows.Forms.DataGridView
        Me.ColumnSTVnum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVzona = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVpovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVpotrebnaKolicina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVtetaOut = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVtetaIn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVQwNd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVinputPotrosnjaPom2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVtipSistemaCase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVsistem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVtipEnergentaCase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVenergent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVfaktorKonverzije = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVetaW = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVsysW = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVQw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVnacinProracunaCase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVNacinProracuna = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVnamenaProstoraCase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVnamenaProstora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVprimarnaEnergija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVSpecificnaEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTVEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTV2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTV3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnSTV4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelClickOnTableSTV = New System.Windows.Forms.Label
        Me.GroupBoxSTVosobine = New System.Windows.Forms.GroupBox
        Me.LabelSTVnacin = New System.Windows.Forms.Label
        Me.PropertyGridSTV = New System.Windows.Forms.PropertyGrid
        Me.LabelSTVenerg = New System.Windows.Forms.Label
        Me.ComboBoxSTVtipSistema = New System.Windows.Forms.ComboBox
        Me.LabelSTVpotrosnjaPremaNameniProstora = New System.Windows.Forms.Label
        Me.LabelSTVnamenaProstora = New System.Windows.Forms.Label
        Me.LabelSTVselectedRow = New System.Windows.Forms.Label
        Me.LabelSTVenergent = New System.Windows.Forms.Label
        Me.LabelSTVtip = New System.Windows.Forms.Label
        Me.ComboBoxSTVenergent = New System.Windows.Forms.ComboBox
        Me.LabelSTVnacinProracuna = New System.Windows.Forms.Label
        Me.LabelSTVnamena = New System.Windows.Forms.Label
        Me.ComboBoxSTVnacinProracuna = New System.Windows.Forms.ComboBox
        Me.ButtonMoveSelectedSTVRowDown = New System.Windows.Forms.Button
        Me.ComboBoxSTVnamenaProstora = New System.Windows.Forms.ComboBox
        Me.ButtonMoveSelectedSTVRowUp = New System.Windows.Forms.Button
        Me.LabelSTVtipSistema = New System.Windows.Forms.Label
        Me.ButtonSTVok = New System.Windows.Forms.Button
        Me.ButtonDeleteSelectedSTVRow = New System.Windows.Forms.Button
        Me.LabelSTVspecificnaEmisijaCO2 = New System.Windows.Forms.Label
        Me.LabelSTVfaktorKonverzije = New System.Windows.Forms.Label
        Me.TabPageOsvetljenje = New System.Windows.Forms.TabPage
        Me.LabelClickOnTableOsvetljenje = New System.Windows.Forms.Label
        Me.GroupBoxOsvetljenjeOsobine = New System.Windows.Forms.GroupBox
        Me.CheckBoxOsvetljenjeAutoSlide = New System.Windows.Forms.CheckBox
        Me.LabelOsvetljenjeFaktorDnevnogSvetla = New System.Windows.Forms.Label
        Me.TrackBarOsvetljenjeFd = New System.Windows.Forms.TrackBar
        Me.TrackBarOsvetljenjeCasovaNocu = New System.Windows.Forms.TrackBar
        Me.LabelOsvetljenjeCasovaN = New System.Windows.Forms.Label
        Me.LabelOsvetljenjeCasovaD = New System.Windows.Forms.Label
        Me.TrackBarOsvetljenjeCasovaDanju = New System.Windows.Forms.TrackBar
        Me.LabelOsvetljenjeInstSnaga = New System.Windows.Forms.Label
        Me.LabelOsvetljenje = New System.Windows.Forms.Label
        Me.LabelOsvetljenjeFd = New System.Windows.Forms.Label
        Me.LabelOsvetljenjeNamena = New System.Windows.Forms.Label
        Me.ButtonDeleteSelectedOsvetljenjeRow = New System.Windows.Forms.Button
        Me.ButtonMoveSelectedOsvetljenjeRowUp = New System.Windows.Forms.Button
        Me.LabelOsvetljenjeCasovaNocu = New System.Windows.Forms.Label
        Me.ButtonMoveOsvetljenjeSelectedRowDown = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.LabelOsvetljenjeSelectedRow = New System.Windows.Forms.Label
        Me.ComboBoxOsvetljenjeNamena = New System.Windows.Forms.ComboBox
        Me.ComboBoxOsvetljenjeFd = New System.Windows.Forms.ComboBox
        Me.LabelOsvetljenjeCasovaDanju = New System.Windows.Forms.Label
        Me.TrackBarInstalisanaSnaga = New System.Windows.Forms.TrackBar
        Me.LabelOsvetljenjeInstalisanaSnaga = New System.Windows.Forms.Label
        Me.LabelEnergijaZaPanicnoOsvetljenje = New System.Windows.Forms.Label
        Me.DataGridViewOsvetljenje = New System.Windows.Forms.DataGridView
        Me.ColNumZone = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColZona = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPovrsina = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNamena = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDozvoljenaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColInstalisanaSnaga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCasovaDanjuGodisnje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCasovaNocuGodisnje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFdCase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFaktorDnevnogSvetla = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColFaktorOpterecenjaProstora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjePotrebnaEnergija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjeEta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjeGubiciSistema = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjeFinalaEnergija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjeFaktorKonverzije = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjePrimarnaEnergija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjeSpecificnaEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnOsvetljenjeEmisijaCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBoxEnergijaZaPanicnoOsvetljenje = New System.Windows.Forms.TextBox
        Me.TextBoxEnergijaZaOsvetljenje = New System.Windows.Forms.TextBox
        Me.LabelEnergijaZaOsvetljenje = New System.Windows.Forms.Label
        Me.TabPagePomocna = New System.Windows.Forms.TabPage
        Me.PropertyGridPomocnaEnergija = New System.Windows.Forms.PropertyGrid
        Me.PanelPomocnaEnergija = New System.Windows.Forms.Panel
        Me.TabPageFotonaponski = New System.Windows.Forms.TabPage
        Me.PictureBoxFotonaponski = New System.Windows.Forms.PictureBox
        Me.DataGridViewFotonaponski = New System.Windows.Forms.DataGridView
        Me.FotonaponskiColNum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColZona = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColCaseTipCelije = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColTipCelije = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColCaseNacinUgradnje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColNacinUgradnje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColCaseOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColOrijentacija = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColCaseNagib = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColNagib = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FotonaponskiColE12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiNd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiEta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiSys = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiFin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiFc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiPrim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiSpecCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnFotonaponskiCO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelClickOnTableFotonaponski = New System.Windows.Forms.Label
        Me.GroupBoxFotonaponskiOsobine = New System.Windows.Forms.GroupBox
        Me.LabelFotonaponskiNagib = New System.Windows.Forms.Label
        Me.ButtonMoveOsvetljenjeFotonaponskiRowDown = New System.Windows.Forms.Button
        Me.ComboBoxFotonaponskiTipCelije = New System.Windows.Forms.ComboBox
        Me.LabelFotonaponskiSelectedRow = New System.Windows.Forms.Label
        Me.ButtonMoveSelectedFotonaponskiRowUp = New System.Windows.Forms.Button
        Me.LabelFotonaponskiOrijentacija = New System.Windows.Forms.Label
        Me.ButtonDeleteSelectedFotonaponskiRow = New System.Windows.Forms.Button
        Me.ButtonFotonaponskiOK = New System.Windows.Forms.Button
        Me.LabelFotonaponskiNacinUgradnje = New System.Windows.Forms.Label
        Me.ComboBoxFotonaponskiNacinUgradnje = New System.Windows.Forms.ComboBox
        Me.LabelFotonaponskiTipCelije = New System.Windows.Forms.Label
        Me.ComboBoxFotonaponskiOrijentacija = New System.Windows.Forms.ComboBox
        Me.ComboBoxFotonaponskiNagib = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonNormal = New System.Windows.Forms.Button
        Me.ButtonMax = New System.Windows.Forms.Button
        Me.ButtonNormalWidth = New System.Windows.Forms.Button
        Me.ButtonMaxWidth = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonMin = New System.Windows.Forms.Button
        Me.PanelControls = New System.Windows.Forms.Panel
        Me.ButtonMinimized = New System.Windows.Forms.Button
        Me.LabelHead = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TabControl1.SuspendLayout()
        Me.TabPageBilans.SuspendLayout()
        CType(Me.DataGridViewBilans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageGrejanje.SuspendLayout()
        CType(Me.DataGridViewGrejanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxGrejanjeDozator.SuspendLayout()
        CType(Me.TrackBarGrejanje3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarGrejanje2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarGrejanje1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGrejanje1.SuspendLayout()
        Me.TabPageHladjenje.SuspendLayout()
        Me.GroupBoxHladjenjeQgn.SuspendLayout()
        Me.GroupBoxHladjenjeQsol.SuspendLayout()
        Me.GroupBoxHladjenjeQint.SuspendLayout()
        Me.GroupBoxHladjenjeQtr.SuspendLayout()
        Me.TabPageVetrenje.SuspendLayout()
        CType(Me.DataGridViewVentilacija, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVetrenjeOsobine.SuspendLayout()
        Me.TabPageToplaVoda.SuspendLayout()
        CType(Me.DataGridViewSTV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSTVosobine.SuspendLayout()
        Me.TabPageOsvetljenje.SuspendLayout()
        Me.GroupBoxOsvetljenjeOsobine.SuspendLayout()
        CType(Me.TrackBarOsvetljenjeFd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarOsvetljenjeCasovaNocu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarOsvetljenjeCasovaDanju, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarInstalisanaSnaga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewOsvetljenje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePomocna.SuspendLayout()
        Me.TabPageFotonaponski.SuspendLayout()
        CType(Me.PictureBoxFotonaponski, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFotonaponski, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFotonaponskiOsobine.SuspendLayout()
        Me.PanelControls.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageBilans)
        Me.TabControl1.Controls.Add(Me.TabPageGrejanje)
        Me.TabControl1.Controls.Add(Me.TabPageHladjenje)
        Me.TabControl1.Controls.Add(Me.TabPageVetrenje)
        Me.TabControl1.Controls.Add(Me.TabPageToplaVoda)
        Me.TabControl1.Controls.Add(Me.TabPageOsvetljenje)
        Me.TabControl1.Controls.Add(Me.TabPagePomocna)
        Me.TabControl1.Controls.Add(Me.TabPageFotonaponski)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(42, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 20)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(6, 5)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(714, 462)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageBilans
        '
        Me.TabPageBilans.AutoScroll = True
        Me.TabPageBilans.Controls.Add(Me.DataGridViewBilans)
        Me.TabPageBilans.Controls.Add(Me.LabelIP)
        Me.TabPageBilans.Location = New System.Drawing.Point(4, 34)
        Me.TabPageBilans.Name = "TabPageBilans"
        Me.TabPageBilans.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageBilans.Size = New System.Drawing.Size(706, 424)
        Me.TabPageBilans.TabIndex = 6
        Me.TabPageBilans.Text = "Bilans"
        Me.TabPageBilans.UseVisualStyleBackColor = True
        '
        'DataGridViewBilans
        '
        Me.DataGridViewBilans.AllowUserToAddRows = False
        Me.DataGridViewBilans.AllowUserToDeleteRows = False
        Me.DataGridViewBilans.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewBilans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBilans.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnOznaka, Me.ColumnOpis, Me.ColumnZnak, Me.ColumnAutoNd, Me.ColumnAutoSys, Me.ColumnAutoSum, Me.ColumnAutoPrim, Me.ColumnBilansAutoCO2})
        Me.DataGridViewBilans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewBilans.Location = New System.Drawing.Point(5, 5)
        Me.DataGridViewBilans.Name = "DataGridViewBilans"
        Me.DataGridViewBilans.RowHeadersWidth = 15
        Me.DataGridViewBilans.Size = New System.Drawing.Size(696, 394)
        Me.DataGridViewBilans.TabIndex = 0
        '
        'ColumnOznaka
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnOznaka.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnOznaka.HeaderText = "Ознака"
        Me.ColumnOznaka.Name = "ColumnOznaka"
        Me.ColumnOznaka.ReadOnly = True
        Me.ColumnOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOznaka.Width = 50
        '
        'ColumnOpis
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnOpis.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnOpis.HeaderText = "Опис"
        Me.ColumnOpis.Name = "ColumnOpis"
        Me.ColumnOpis.ReadOnly = True
        Me.ColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpis.Width = 250
        '
        'ColumnZnak
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnZnak.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnZnak.HeaderText = "+/-"
        Me.ColumnZnak.Name = "ColumnZnak"
        Me.ColumnZnak.ReadOnly = True
        Me.ColumnZnak.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnZnak.Width = 30
        '
        'ColumnAutoNd
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnAutoNd.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnAutoNd.HeaderText = "Auto E.nd [KWh]"
        Me.ColumnAutoNd.Name = "ColumnAutoNd"
        Me.ColumnAutoNd.ReadOnly = True
        Me.ColumnAutoNd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAutoNd.ToolTipText = "Аутоматски пренесена основна вредност, без губитака система"
        Me.ColumnAutoNd.Width = 70
        '
        'ColumnAutoSys
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnAutoSys.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnAutoSys.HeaderText = "Auto E.sys [KWh]"
        Me.ColumnAutoSys.Name = "ColumnAutoSys"
        Me.ColumnAutoSys.ReadOnly = True
        Me.ColumnAutoSys.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAutoSys.ToolTipText = "Аутоматски пренесена вредност губитака система"
        Me.ColumnAutoSys.Width = 70
        '
        'ColumnAutoSum
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnAutoSum.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnAutoSum.HeaderText = "Auto E.fin [KWh]"
        Me.ColumnAutoSum.Name = "ColumnAutoSum"
        Me.ColumnAutoSum.ReadOnly = True
        Me.ColumnAutoSum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAutoSum.ToolTipText = "Аутоматски пренесена вредност на финална енергија"
        Me.ColumnAutoSum.Width = 70
        '
        'ColumnAutoPrim
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnAutoPrim.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnAutoPrim.HeaderText = "Auto E.prim [KWh]"
        Me.ColumnAutoPrim.Name = "ColumnAutoPrim"
        Me.ColumnAutoPrim.ReadOnly = True
        Me.ColumnAutoPrim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAutoPrim.ToolTipText = "Аутоматски пренесена примарна енергија, укупна"
        Me.ColumnAutoPrim.Width = 70
        '
        'ColumnBilansAutoCO2
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnBilansAutoCO2.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnBilansAutoCO2.HeaderText = "Auto CO2     [kg]"
        Me.ColumnBilansAutoCO2.Name = "ColumnBilansAutoCO2"
        Me.ColumnBilansAutoCO2.ReadOnly = True
        Me.ColumnBilansAutoCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBilansAutoCO2.ToolTipText = "Аутоматски пренесена емисија CO2"
        Me.ColumnBilansAutoCO2.Width = 70
        '
        'LabelIP
        '
        Me.LabelIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelIP.Cursor = System.Windows.Forms.Cursors.Help
        Me.LabelIP.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelIP.Location = New System.Drawing.Point(5, 399)
        Me.LabelIP.Name = "LabelIP"
        Me.LabelIP.Size = New System.Drawing.Size(696, 20)
        Me.LabelIP.TabIndex = 1
        Me.LabelIP.Text = "IP"
        Me.ToolTip1.SetToolTip(Me.LabelIP, "Indikator energetske efikasnosti")
        '
        'TabPageGrejanje
        '
        Me.TabPageGrejanje.AutoScroll = True
        Me.TabPageGrejanje.Controls.Add(Me.DataGridViewGrejanje)
        Me.TabPageGrejanje.Controls.Add(Me.GroupBoxGrejanjeDozator)
        Me.TabPageGrejanje.Controls.Add(Me.PanelGrejanje1)
        Me.TabPageGrejanje.Location = New System.Drawing.Point(4, 34)
        Me.TabPageGrejanje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageGrejanje.Name = "TabPageGrejanje"
        Me.TabPageGrejanje.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageGrejanje.Size = New System.Drawing.Size(706, 424)
        Me.TabPageGrejanje.TabIndex = 1
        Me.TabPageGrejanje.Text = "Grejanje"
        Me.TabPageGrejanje.UseVisualStyleBackColor = True
        '
        'DataGridViewGrejanje
        '
        Me.DataGridViewGrejanje.AllowUserToAddRows = False
        Me.DataGridViewGrejanje.AllowUserToDeleteRows = False
        Me.DataGridViewGrejanje.AllowUserToResizeColumns = False
        Me.DataGridViewGrejanje.AllowUserToResizeRows = False
        Me.DataGridViewGrejanje.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewGrejanje.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGrejanje.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNum, Me.ColumnProc, Me.ColumnQhNd, Me.ColumnEnergent, Me.ColumnEnergentID, Me.ColumnFaktorKonverzije, Me.ColumnEta, Me.ColumnQhSys, Me.ColumnQh, Me.ColumnQhPrim, Me.ColumnSpecificnaEmisijaCO2, Me.ColumnEmisijaCO2, Me.ColumnCodeEta, Me.ColumnEtaK, Me.ColumnEtaC, Me.ColumnEtaR})
        Me.DataGridViewGrejanje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewGrejanje.Location = New System.Drawing.Point(144, 42)
        Me.DataGridViewGrejanje.Name = "DataGridViewGrejanje"
        Me.DataGridViewGrejanje.RowHeadersWidth = 10
        Me.DataGridViewGrejanje.Size = New System.Drawing.Size(559, 378)
        Me.DataGridViewGrejanje.TabIndex = 1
        '
        'ColumnNum
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnNum.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColumnNum.HeaderText = "Num"
        Me.ColumnNum.Name = "ColumnNum"
        Me.ColumnNum.ReadOnly = True
        Me.ColumnNum.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnNum.Width = 40
        '
        'ColumnProc
        '
        Me.ColumnProc.HeaderText = "%"
        Me.ColumnProc.Name = "ColumnProc"
        Me.ColumnProc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnProc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnProc.ToolTipText = "Прецентуални удео енергента-система"
        Me.ColumnProc.Width = 40
        '
        'ColumnQhNd
        '
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnQhNd.DefaultCellStyle = DataGridViewCellStyle10
        Me.ColumnQhNd.HeaderText = "(1)           Qh.nd [KWh]"
        Me.ColumnQhNd.Name = "ColumnQhNd"
        Me.ColumnQhNd.ReadOnly = True
        Me.ColumnQhNd.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnQhNd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQhNd.ToolTipText = "Енергија потребна за грејање"
        Me.ColumnQhNd.Width = 80
        '
        'ColumnEnergent
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnEnergent.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColumnEnergent.HeaderText = "Енергент"
        Me.ColumnEnergent.Name = "ColumnEnergent"
        Me.ColumnEnergent.ReadOnly = True
        Me.ColumnEnergent.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEnergent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEnergent.ToolTipText = "Енергент који користи систем"
        Me.ColumnEnergent.Width = 200
        '
        'ColumnEnergentID
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnEnergentID.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColumnEnergentID.HeaderText = "ID"
        Me.ColumnEnergentID.Name = "ColumnEnergentID"
        Me.ColumnEnergentID.ReadOnly = True
        Me.ColumnEnergentID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEnergentID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEnergentID.Width = 30
        '
        'ColumnFaktorKonverzije
        '
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnFaktorKonverzije.DefaultCellStyle = DataGridViewCellStyle13
        Me.ColumnFaktorKonverzije.HeaderText = "(2)  Fc"
        Me.ColumnFaktorKonverzije.Name = "ColumnFaktorKonverzije"
        Me.ColumnFaktorKonverzije.ReadOnly = True
        Me.ColumnFaktorKonverzije.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnFaktorKonverzije.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFaktorKonverzije.ToolTipText = "Фактор конверзије (енергента)"
        Me.ColumnFaktorKonverzije.Width = 40
        '
        'ColumnEta
        '
        Me.ColumnEta.HeaderText = "(3)      η"
        Me.ColumnEta.Name = "ColumnEta"
        Me.ColumnEta.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEta.ToolTipText = "Степен корисности система"
        Me.ColumnEta.Width = 50
        '
        'ColumnQhSys
        '
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnQhSys.DefaultCellStyle = DataGridViewCellStyle14
        Me.ColumnQhSys.HeaderText = "(4)         QH.sys [KWh]"
        Me.ColumnQhSys.Name = "ColumnQhSys"
        Me.ColumnQhSys.ReadOnly = True
        Me.ColumnQhSys.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnQhSys.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQhSys.ToolTipText = "Губици система"
        Me.ColumnQhSys.Width = 80
        '
        'ColumnQh
        '
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnQh.DefaultCellStyle = DataGridViewCellStyle15
        Me.ColumnQh.HeaderText = "(5)=(1)+(4)  Qh [KWh]"
        Me.ColumnQh.Name = "ColumnQh"
        Me.ColumnQh.ReadOnly = True
        Me.ColumnQh.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnQh.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQh.ToolTipText = "Енергија за грејање (потребна + губици система)"
        Me.ColumnQh.Width = 80
        '
        'ColumnQhPrim
        '
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnQhPrim.DefaultCellStyle = DataGridViewCellStyle16
        Me.ColumnQhPrim.HeaderText = "(6)=(5)*(2) Qh.prim [KWh]"
        Me.ColumnQhPrim.Name = "ColumnQhPrim"
        Me.ColumnQhPrim.ReadOnly = True
        Me.ColumnQhPrim.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnQhPrim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnQhPrim.ToolTipText = "Примарна енергија"
        '
        'ColumnSpecificnaEmisijaCO2
        '
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSpecificnaEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle17
        Me.ColumnSpecificnaEmisijaCO2.HeaderText = "(7)  CO2 [kg/KWh]"
        Me.ColumnSpecificnaEmisijaCO2.Name = "ColumnSpecificnaEmisijaCO2"
        Me.ColumnSpecificnaEmisijaCO2.ReadOnly = True
        Me.ColumnSpecificnaEmisijaCO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSpecificnaEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSpecificnaEmisijaCO2.ToolTipText = "Специфична емисија CO2 по јединици енергије"
        Me.ColumnSpecificnaEmisijaCO2.Width = 70
        '
        'ColumnEmisijaCO2
        '
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle18
        Me.ColumnEmisijaCO2.HeaderText = "(8)=(6)*(7)  CO2 [kg]"
        Me.ColumnEmisijaCO2.Name = "ColumnEmisijaCO2"
        Me.ColumnEmisijaCO2.ReadOnly = True
        Me.ColumnEmisijaCO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEmisijaCO2.ToolTipText = "Емисија CO2"
        Me.ColumnEmisijaCO2.Width = 70
        '
        'ColumnCodeEta
        '
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnCodeEta.DefaultCellStyle = DataGridViewCellStyle19
        Me.ColumnCodeEta.HeaderText = "Code η"
        Me.ColumnCodeEta.Name = "ColumnCodeEta"
        Me.ColumnCodeEta.ReadOnly = True
        Me.ColumnCodeEta.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnCodeEta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnCodeEta.Width = 50
        '
        'ColumnEtaK
        '
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnEtaK.DefaultCellStyle = DataGridViewCellStyle20
        Me.ColumnEtaK.HeaderText = "η.k"
        Me.ColumnEtaK.Name = "ColumnEtaK"
        Me.ColumnEtaK.ReadOnly = True
        Me.ColumnEtaK.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEtaK.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEtaK.ToolTipText = "Степен корисности котла"
        Me.ColumnEtaK.Width = 40
        '
        'ColumnEtaC
        '
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnEtaC.DefaultCellStyle = DataGridViewCellStyle21
        Me.ColumnEtaC.HeaderText = "η.c"
        Me.ColumnEtaC.Name = "ColumnEtaC"
        Me.ColumnEtaC.ReadOnly = True
        Me.ColumnEtaC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEtaC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEtaC.ToolTipText = "Степен корисности цевне мреже"
        Me.ColumnEtaC.Width = 40
        '
        'ColumnEtaR
        '
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnEtaR.DefaultCellStyle = DataGridViewCellStyle22
        Me.ColumnEtaR.HeaderText = "η.r"
        Me.ColumnEtaR.Name = "ColumnEtaR"
        Me.ColumnEtaR.ReadOnly = True
        Me.ColumnEtaR.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnEtaR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnEtaR.ToolTipText = "Степен корисности система регулације"
        Me.ColumnEtaR.Width = 40
        '
        'GroupBoxGrejanjeDozator
        '
        Me.GroupBoxGrejanjeDozator.Controls.Add(Me.LabelGrejanje2Procenat)
        Me.GroupBoxGrejanjeDozator.Controls.Add(Me.LabelGrejanje3Procenat)
        Me.GroupBoxGrejanjeDozator.Controls.Add(Me.TrackBarGrejanje3)
        Me.GroupBoxGrejanjeDozator.Controls.Add(Me.TrackBarGrejanje2)
        Me.GroupBoxGrejanjeDozator.Controls.Add(Me.TrackBarGrejanje1)
        Me.GroupBoxGrejanjeDozator.Controls.Add(Me.LabelGrejanje1Procenat)
        Me.GroupBoxGrejanjeDozator.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBoxGrejanjeDozator.Location = New System.Drawing.Point(3, 42)
        Me.GroupBoxGrejanjeDozator.Name = "GroupBoxGrejanjeDozator"
        Me.GroupBoxGrejanjeDozator.Size = New System.Drawing.Size(141, 378)
        Me.GroupBoxGrejanjeDozator.TabIndex = 320
        Me.GroupBoxGrejanjeDozator.TabStop = False
        Me.GroupBoxGrejanjeDozator.Text = "Дозатор"
        '
        'LabelGrejanje2Procenat
        '
        Me.LabelGrejanje2Procenat.AutoSize = True
        Me.LabelGrejanje2Procenat.Location = New System.Drawing.Point(113, 66)
        Me.LabelGrejanje2Procenat.Name = "LabelGrejanje2Procenat"
        Me.LabelGrejanje2Procenat.Size = New System.Drawing.Size(14, 16)
        Me.LabelGrejanje2Procenat.TabIndex = 305
        Me.LabelGrejanje2Procenat.Text = "0"
        Me.ToolTip1.SetToolTip(Me.LabelGrejanje2Procenat, "%")
        '
        'LabelGrejanje3Procenat
        '
        Me.LabelGrejanje3Procenat.AutoSize = True
        Me.LabelGrejanje3Procenat.Location = New System.Drawing.Point(113, 92)
        Me.LabelGrejanje3Procenat.Name = "LabelGrejanje3Procenat"
        Me.LabelGrejanje3Procenat.Size = New System.Drawing.Size(14, 16)
        Me.LabelGrejanje3Procenat.TabIndex = 307
        Me.LabelGrejanje3Procenat.Text = "0"
        Me.ToolTip1.SetToolTip(Me.LabelGrejanje3Procenat, "%")
        '
        'TrackBarGrejanje3
        '
        Me.TrackBarGrejanje3.BackColor = System.Drawing.Color.White
        Me.TrackBarGrejanje3.LargeChange = 10
        Me.TrackBarGrejanje3.Location = New System.Drawing.Point(6, 88)
        Me.TrackBarGrejanje3.Maximum = 100
        Me.TrackBarGrejanje3.Name = "TrackBarGrejanje3"
        Me.TrackBarGrejanje3.RightToLeftLayout = True
        Me.TrackBarGrejanje3.Size = New System.Drawing.Size(110, 45)
        Me.TrackBarGrejanje3.TabIndex = 306
        Me.TrackBarGrejanje3.TickFrequency = 10
        Me.TrackBarGrejanje3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBarGrejanje3, "Енергент - систем 3, %")
        '
        'TrackBarGrejanje2
        '
        Me.TrackBarGrejanje2.BackColor = System.Drawing.Color.White
        Me.TrackBarGrejanje2.LargeChange = 10
        Me.TrackBarGrejanje2.Location = New System.Drawing.Point(6, 62)
        Me.TrackBarGrejanje2.Maximum = 100
        Me.TrackBarGrejanje2.Name = "TrackBarGrejanje2"
        Me.TrackBarGrejanje2.RightToLeftLayout = True
        Me.TrackBarGrejanje2.Size = New System.Drawing.Size(110, 45)
        Me.TrackBarGrejanje2.TabIndex = 304
        Me.TrackBarGrejanje2.TickFrequency = 10
        Me.TrackBarGrejanje2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBarGrejanje2, "Енергент - систем 2, %")
        '
        'TrackBarGrejanje1
        '
        Me.TrackBarGrejanje1.BackColor = System.Drawing.Color.White
        Me.TrackBarGrejanje1.LargeChange = 10
        Me.TrackBarGrejanje1.Location = New System.Drawing.Point(6, 39)
        Me.TrackBarGrejanje1.Maximum = 100
        Me.TrackBarGrejanje1.Name = "TrackBarGrejanje1"
        Me.TrackBarGrejanje1.RightToLeftLayout = True
        Me.TrackBarGrejanje1.Size = New System.Drawing.Size(110, 45)
        Me.TrackBarGrejanje1.TabIndex = 302
        Me.TrackBarGrejanje1.TickFrequency = 10
        Me.TrackBarGrejanje1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBarGrejanje1, "Енергент - систем 1, %")
        Me.TrackBarGrejanje1.Value = 100
        '
        'LabelGrejanje1Procenat
        '
        Me.LabelGrejanje1Procenat.AutoSize = True
        Me.LabelGrejanje1Procenat.Location = New System.Drawing.Point(113, 44)
        Me.LabelGrejanje1Procenat.Name = "LabelGrejanje1Procenat"
        Me.LabelGrejanje1Procenat.Size = New System.Drawing.Size(26, 16)
        Me.LabelGrejanje1Procenat.TabIndex = 303
        Me.LabelGrejanje1Procenat.Text = "100"
        Me.ToolTip1.SetToolTip(Me.LabelGrejanje1Procenat, "%")
        '
        'PanelGrejanje1
        '
        Me.PanelGrejanje1.Controls.Add(Me.LabelNacinProracunaGrejanje)
        Me.PanelGrejanje1.Controls.Add(Me.ComboBoxNacinProracunaZapremina)
        Me.PanelGrejanje1.Controls.Add(Me.LabelGrejanjeSelectedRow)
        Me.PanelGrejanje1.Controls.Add(Me.ComboBoxEnergent)
        Me.PanelGrejanje1.Controls.Add(Me.ButtonImportEta)
        Me.PanelGrejanje1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelGrejanje1.Location = New System.Drawing.Point(3, 4)
        Me.PanelGrejanje1.Name = "PanelGrejanje1"
        Me.PanelGrejanje1.Size = New System.Drawing.Size(700, 38)
        Me.PanelGrejanje1.TabIndex = 323
        '
        'LabelNacinProracunaGrejanje
        '
        Me.LabelNacinProracunaGrejanje.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelNacinProracunaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNacinProracunaGrejanje.ForeColor = System.Drawing.Color.Black
        Me.LabelNacinProracunaGrejanje.Location = New System.Drawing.Point(3, 4)
        Me.LabelNacinProracunaGrejanje.Name = "LabelNacinProracunaGrejanje"
        Me.LabelNacinProracunaGrejanje.Size = New System.Drawing.Size(134, 25)
        Me.LabelNacinProracunaGrejanje.TabIndex = 322
        Me.LabelNacinProracunaGrejanje.Text = "Начин на пресметка"
        Me.LabelNacinProracunaGrejanje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxNacinProracunaZapremina
        '
        Me.ComboBoxNacinProracunaZapremina.Enabled = False
        Me.ComboBoxNacinProracunaZapremina.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNacinProracunaZapremina.FormattingEnabled = True
        Me.ComboBoxNacinProracunaZapremina.Items.AddRange(New Object() {"единствена зона", "повеке зона"})
        Me.ComboBoxNacinProracunaZapremina.Location = New System.Drawing.Point(143, 4)
        Me.ComboBoxNacinProracunaZapremina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxNacinProracunaZapremina.Name = "ComboBoxNacinProracunaZapremina"
        Me.ComboBoxNacinProracunaZapremina.Size = New System.Drawing.Size(176, 24)
        Me.ComboBoxNacinProracunaZapremina.TabIndex = 321
        Me.ComboBoxNacinProracunaZapremina.Text = "единствена зона"
        Me.ToolTip1.SetToolTip(Me.ComboBoxNacinProracunaZapremina, "Odabrati nacin proracuna")
        '
        'LabelGrejanjeSelectedRow
        '
        Me.LabelGrejanjeSelectedRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelGrejanjeSelectedRow.AutoSize = True
        Me.LabelGrejanjeSelectedRow.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrejanjeSelectedRow.Location = New System.Drawing.Point(662, 5)
        Me.LabelGrejanjeSelectedRow.Name = "LabelGrejanjeSelectedRow"
        Me.LabelGrejanjeSelectedRow.Size = New System.Drawing.Size(21, 13)
        Me.LabelGrejanjeSelectedRow.TabIndex = 319
        Me.LabelGrejanjeSelectedRow.Text = "Row"
        Me.ToolTip1.SetToolTip(Me.LabelGrejanjeSelectedRow, "SelectedRow")
        '
        'ComboBoxEnergent
        '
        Me.ComboBoxEnergent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEnergent.FormattingEnabled = True
        Me.ComboBoxEnergent.Location = New System.Drawing.Point(325, 5)
        Me.ComboBoxEnergent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEnergent.Name = "ComboBoxEnergent"
        Me.ComboBoxEnergent.Size = New System.Drawing.Size(232, 24)
        Me.ComboBoxEnergent.TabIndex = 310
        Me.ComboBoxEnergent.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxEnergent, "Одабрати енергент...")
        '
        'ButtonImportEta
        '
        Me.ButtonImportEta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonImportEta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonImportEta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonImportEta.Location = New System.Drawing.Point(563, 4)
        Me.ButtonImportEta.Name = "ButtonImportEta"
        Me.ButtonImportEta.Size = New System.Drawing.Size(66, 24)
        Me.ButtonImportEta.TabIndex = 311
        Me.ButtonImportEta.Text = "Import  η"
        Me.ToolTip1.SetToolTip(Me.ButtonImportEta, "Import ефикасност система за грејање")
        Me.ButtonImportEta.UseVisualStyleBackColor = True
        '
        'TabPageHladjenje
        '
        Me.TabPageHladjenje.AutoScroll = True
        Me.TabPageHladjenje.Controls.Add(Me.GroupBoxHladjenjeQgn)
        Me.TabPageHladjenje.Controls.Add(Me.GroupBoxHladjenjeQsol)
        Me.TabPageHladjenje.Controls.Add(Me.GroupBoxHladjenjeQint)
        Me.TabPageHladjenje.Controls.Add(Me.GroupBoxHladjenjeQtr)
        Me.TabPageHladjenje.Location = New System.Drawing.Point(4, 34)
        Me.TabPageHladjenje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageHladjenje.Name = "TabPageHladjenje"
        Me.TabPageHladjenje.Size = New System.Drawing.Size(706, 424)
        Me.TabPageHladjenje.TabIndex = 3
        Me.TabPageHladjenje.Text = "Hladjenje"
        Me.TabPageHladjenje.UseVisualStyleBackColor = True
        '
        'GroupBoxHladjenjeQgn
        '
        Me.GroupBoxHladjenjeQgn.Controls.Add(Me.TextBoxHladjenjeQgn)
        Me.GroupBoxHladjenjeQgn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxHladjenjeQgn.Location = New System.Drawing.Point(8, 9)
        Me.GroupBoxHladjenjeQgn.Name = "GroupBoxHladjenjeQgn"
        Me.GroupBoxHladjenjeQgn.Size = New System.Drawing.Size(191, 53)
        Me.GroupBoxHladjenjeQgn.TabIndex = 18
        Me.GroupBoxHladjenjeQgn.TabStop = False
        Me.GroupBoxHladjenjeQgn.Text = "Qgn  =  Qsol +Qtr +Qint        [kWh]"
        Me.ToolTip1.SetToolTip(Me.GroupBoxHladjenjeQgn, "Вкупните топлински добивики")
        '
        'TextBoxHladjenjeQgn
        '
        Me.TextBoxHladjenjeQgn.Location = New System.Drawing.Point(6, 21)
        Me.TextBoxHladjenjeQgn.Name = "TextBoxHladjenjeQgn"
        Me.TextBoxHladjenjeQgn.ReadOnly = True
        Me.TextBoxHladjenjeQgn.Size = New System.Drawing.Size(62, 22)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
