Partial Class FormL1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxLokacija As System.Windows.Forms.ComboBox
    Friend WithEvents LabelIndex As System.Windows.Forms.Label
    Friend WithEvents ComboBoxIzlozenostVetru As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipZgradeVetar As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ComboBoxBrojFasadaIzlozenihVetru As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBrojFasadaIzlozenihVetru As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageProjekat As System.Windows.Forms.TabPage
    Friend WithEvents TabPageIzlozenostVetru As System.Windows.Forms.TabPage
    Friend WithEvents LabTipZgrade As System.Windows.Forms.Label
    Friend WithEvents TabPageKonstrukcija As System.Windows.Forms.TabPage
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents LabelFx As System.Windows.Forms.Label
    Friend WithEvents LabelRse As System.Windows.Forms.Label
    Friend WithEvents LabelRsi As System.Windows.Forms.Label
    Friend WithEvents LabelTipVentilisanosti As System.Windows.Forms.Label
    Friend WithEvents LabelUmax As System.Windows.Forms.Label
    Friend WithEvents LabelTipKonstrukcije As System.Windows.Forms.Label
    Friend WithEvents LabelTipZgrade As System.Windows.Forms.Label
    Friend WithEvents LabelNamenaZgrade As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNamenaZgrade As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxZgradaPostojecaNova As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxNamenaZgradeZaEnergetskiRazred As System.Windows.Forms.ComboBox
    Friend WithEvents LabVrstaZgrade As System.Windows.Forms.Label
    Friend WithEvents LabNamenaZgrade As System.Windows.Forms.Label
    Friend WithEvents LabelNamenaZgradeZaEnergetskiRazred As System.Windows.Forms.Label
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LabelOrijentacija As System.Windows.Forms.Label
    Friend WithEvents TabPageGeometrija As System.Windows.Forms.TabPage
    Friend WithEvents TabPageLokacijaTemperature As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxHladnjaca As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSlika1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxSlika1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSlika2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSlika2 As System.Windows.Forms.Button
    Friend WithEvents ButtonBrowse1 As System.Windows.Forms.Button
End Class
