Partial Class FormE5
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxPotrosnja As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxKorekcijaLinijskihGubitaka As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabPovecanjeNaImeLinijskihGubitaka As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLin As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageTransmisioniGubici As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTabelaTransmisionihGubitaka As TabPage
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents LabelAUFplus As Label
    Friend WithEvents LabelAUF As Label
    Friend WithEvents TabPageVentilacioniGubici As TabPage
    Friend WithEvents ComboBoxZaptivenostProzora As ComboBox
    Friend WithEvents LabZaptivenostProzora As Label
    Friend WithEvents TabPagePrimarnaEnergija As TabPage
    Friend WithEvents LabelCO2old As Label
    Friend WithEvents TabPageEnergetskiRazred As TabPage
    Friend WithEvents DataGridViewEnergetskiRazred As DataGridView
    Friend WithEvents LabelEnergetskiRazredTabela As Label
    Friend WithEvents LabelEnergijaTransmisije As Label
    Friend WithEvents LabelEnergijaVentilacije As Label
    Friend WithEvents LabelEnergijaUkupna As Label
    Friend WithEvents LabelEnergijaUkupnaPoM2 As Label
    Friend WithEvents LabelEnergetskiRazred As Label
    Friend WithEvents PanelEnergetskiRazred As Panel
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents TabPageDobiciOdLjudiIopreme As TabPage
    Friend WithEvents LabelOdavanjeToploteLjudiZaZadatuPovrsinu As Label
    Friend WithEvents LabelOdavanjeToploteElektricnihUredjajaZaZadatuPovrsinu As Label
    Friend WithEvents TabPageSuncevoZracenje As TabPage
    Friend WithEvents ButtonUdeoProzora As Button
    Friend WithEvents TextBoxFactorShade As TextBox
    Friend WithEvents TextBoxFactorNeupravno As TextBox
    Friend WithEvents TextBoxFactorZastite As TextBox
    Friend WithEvents ComboBoxFactorShade As ComboBox
    Friend WithEvents LabelDanaGrejanja As Label
    Friend WithEvents LabelUkupniSolarniDobiciZaGrejnuSezonu As Label
    Friend WithEvents CheckBoxSuncevoZracenjeOpste As CheckBox
    Friend WithEvents CheckBoxUseSolarniDobici As CheckBox
    Friend WithEvents CheckBoxUseDobiciOdLjudi As CheckBox
    Friend WithEvents CheckBoxUseDobiciOdElektricnihUredjaja As CheckBox
    Friend WithEvents CheckBoxUseSolarniDobiciKosKrov As CheckBox
    Friend WithEvents CheckBoxUseSolarniDobiciRavanKrov As CheckBox
    Friend WithEvents CheckBoxUseSolarniDobiciFasada As CheckBox
End Class
