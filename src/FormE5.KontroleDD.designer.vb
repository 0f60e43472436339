Partial Class FormE5
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripStatusLabelTabela As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LabelQHnd As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabelPrimarnaEnergija As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CheckBoxUseSolarniDobiciStakleniKrov As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxPodelaNaZone As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSolarTabela As System.Windows.Forms.ComboBox
    Friend WithEvents TabPageHD As System.Windows.Forms.TabPage
    Friend WithEvents DataGridDD As System.Windows.Forms.DataGridView
    Friend WithEvents LabelDD_Te As System.Windows.Forms.Label
    Friend WithEvents TextBoxDD_Te As System.Windows.Forms.TextBox
    Friend WithEvents LabelDD_Ti As System.Windows.Forms.Label
    Friend WithEvents TextBoxDD_Ti As System.Windows.Forms.TextBox
    Friend WithEvents LabelDD_Qgub As System.Windows.Forms.Label
    Friend WithEvents TextBoxDD_Qgub As System.Windows.Forms.TextBox
    Friend WithEvents LabelDD_y As System.Windows.Forms.Label
    Friend WithEvents TextBoxDD_y As System.Windows.Forms.TextBox
    Friend WithEvents LabelDD_et As System.Windows.Forms.Label
    Friend WithEvents TextBoxDD_et As System.Windows.Forms.TextBox
    Friend WithEvents LabelDD_eb As System.Windows.Forms.Label
    Friend WithEvents TextBoxDD_eb As System.Windows.Forms.TextBox
    Friend WithEvents LabelQh_nd_rel As System.Windows.Forms.Label
    Friend WithEvents CheckBoxUseT As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUseKorekciju As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUseRucniUnosQ As System.Windows.Forms.CheckBox
    Friend WithEvents LabelQtQv As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusDD As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonCalcHDD As System.Windows.Forms.Button
    Friend WithEvents TextBoxDD_Tkor As System.Windows.Forms.TextBox
    Friend WithEvents LabelDD_Tkor As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDD As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnNaziv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVrednost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnInput As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUseInput As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnJedinica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripStatusKomentarTransmisioni As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripStatusKomentarVentilacioni As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonCopyToClipboard1 As System.Windows.Forms.Button
    Friend WithEvents ButtonDDgraph As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIskljuciNegativneVrednosti As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDDenergijaPoM2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxHvFormula As System.Windows.Forms.ComboBox
    Friend WithEvents LabelHvFormula As System.Windows.Forms.Label
    Friend WithEvents DataGridViewVentilacioniGubici As System.Windows.Forms.DataGridView
    Friend WithEvents LabelSumaQv As System.Windows.Forms.Label
    Friend WithEvents TextBoxVentCode As System.Windows.Forms.TextBox
    Friend WithEvents ButtonVentCodeRead As System.Windows.Forms.Button
    Friend WithEvents LabelSumaV As System.Windows.Forms.Label
    Friend WithEvents LabelSelectedSklopID As System.Windows.Forms.Label
    Friend WithEvents LabelSelectedSklopU As System.Windows.Forms.Label

End Class
