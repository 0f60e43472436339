Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxToplotniIzvorElektricnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxToplotniIzvor As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonToplotniIzvor As System.Windows.Forms.Button
    Friend WithEvents ButtonHideGroupToplotniIzvor As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TextBoxValSistemSTV As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxSistemSTV As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSistemSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValToplotniIzvorSTV As System.Windows.Forms.TextBox
    Friend WithEvents ButtonToplotniIzvorSTV As System.Windows.Forms.Button
    Friend WithEvents GroupBoxToplotniIzvorSTV As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonHideGroupToplotniIzvorSTV As System.Windows.Forms.Button
    Friend WithEvents CheckBoxToplotniIzvorSTVFosilnaGoriva As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorSTVgeotermalnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorSTVelektricnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorSTVsolarnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorSTVenergijaVetra As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxToplotniIzvorSTVhidroEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxSistemZaHladjenje As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxSistemZaHladjenje As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxValSistemZaHladjenje As System.Windows.Forms.TextBox
    Friend WithEvents ButtonIzvorEnergijeZaHladjenje As System.Windows.Forms.Button
    Friend WithEvents GroupBoxIzvorEnergijeZaHladjenje As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIzvorEnergijeZaHladjenjeFosilnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaHladjenjeGeotermalnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaHladjenjeElektricnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaHladjenjeSolarnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaHladjenjeEnergijaVetra As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaHladjenjeHidroEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxValIzvorEnergijeZaHladjenje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVentilacija As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxVentilacija As System.Windows.Forms.ComboBox

End Class
