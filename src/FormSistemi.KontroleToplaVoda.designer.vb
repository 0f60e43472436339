Partial Class FormSistemi
    Inherits System.Windows.Forms.Form

    Friend WithEvents TrackBarGrejanje3 As TrackBar
    Friend WithEvents ComboBoxEnergent As ComboBox
    Friend WithEvents ButtonImportEta As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSTVtipSistema As ComboBox
    Friend WithEvents LabelSTVtipSistema As Label
    Friend WithEvents ComboBoxSTVenergent As ComboBox
    Friend WithEvents LabelSTVenergent As Label

    Friend WithEvents TabPagePomocna As TabPage
    Friend WithEvents DataGridViewVentilacija As DataGridView
    Friend WithEvents ButtonMoveOsvetljenjeVentilacijaRowDown As Button
    Friend WithEvents ButtonMoveSelectedVentilacijaRowUp As Button
    Friend WithEvents ButtonDeleteSelectedVentilacijaRow As Button
    Friend WithEvents LabelVentilacijaSelectedRow As Label
    Friend WithEvents ButtonMoveOsvetljenjeFotonaponskiRowDown As Button
    Friend WithEvents ButtonMoveSelectedFotonaponskiRowUp As Button
    Friend WithEvents ButtonDeleteSelectedFotonaponskiRow As Button
    Friend WithEvents LabelEnergijaZaOsvetljenje As Label
    Friend WithEvents TextBoxEnergijaZaOsvetljenje As TextBox
    Friend WithEvents LabelEnergijaZaPanicnoOsvetljenje As Label
    Friend WithEvents TextBoxEnergijaZaPanicnoOsvetljenje As TextBox
    Friend WithEvents DataGridViewSTV As DataGridView
    Friend WithEvents LabelSTVselectedRow As Label
    Friend WithEvents ButtonSTVok As Button
    Friend WithEvents ButtonMoveSelectedSTVRowDown As Button
    Friend WithEvents ButtonMoveSelectedSTVRowUp As Button
    Friend WithEvents ButtonDeleteSelectedSTVRow As Button
    Friend WithEvents ComboBoxSTVnacinProracuna As ComboBox
    Friend WithEvents LabelSTVnacinProracuna As Label
    Friend WithEvents ComboBoxSTVnamenaProstora As ComboBox
    Friend WithEvents LabelSTVnamenaProstora As Label
    Friend WithEvents LabelSTVpotrosnjaPremaNameniProstora As Label
    Friend WithEvents LabelSTVfaktorKonverzije As Label
    Friend WithEvents TextBoxHladjenjeQtr As TextBox
    Friend WithEvents TextBoxHladjenjeHtr As TextBox
    Friend WithEvents GroupBoxHladjenjeQtr As GroupBox
    Friend WithEvents TextBoxHladjenjet As TextBox
    Friend WithEvents TextBoxHladjenjeTetaE As TextBox
    Friend WithEvents TextBoxHladjenjeTetaC As TextBox
    Friend WithEvents GroupBoxHladjenjeQint As GroupBox
    Friend WithEvents TextBoxHladjenjeTv As TextBox
    Friend WithEvents TextBoxHladjenjeFv As TextBox
End Class
