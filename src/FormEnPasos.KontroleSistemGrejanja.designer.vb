Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxValVentilacija As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxIzvorEnergijeZaVentilaciju As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIzvorEnergijeZaVentilacijuFosilnaGoriva As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaVentilacijuGeotermalnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaVentilacijuElektricnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaVentilacijuSolarnaEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaVentilacijuEnergijaVetra As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIzvorEnergijeZaVentilacijuHidroEnergija As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxValIzvorEnergijeZaVentilaciju As System.Windows.Forms.TextBox
    Friend WithEvents ButtonIzvorEnergijeZaVentilaciju As System.Windows.Forms.Button
    Friend WithEvents TextBoxVrstaInacinKoriscenjaSistemaSaOIE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValVrstaInacinKoriscenjaSistemaSaOIE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUdeoOIE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValUdeoOIE As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPodaciOsistemuGrejanja As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxUredjajKojiSeKoristiKaoIzvor As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxUredjajKojiSeKoristiKaoIzvor As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValUredjajKojiSeKoristiKaoIzvor As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInstalisaniKapacitet As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValInstalisaniKapacitet As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEfikasnost As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValEfikasnost As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValGodinaUgradnje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodinaUgradnje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEnergent As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValEnergent As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDonjaToplotnaMoc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValDonjaToplotnaMoc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEmisijaCO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValEmisijaCO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPodaciOnacinuRegulacije As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAutomatskaRegulacijaRadaKotlaIliIzvora As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValAutomatskaRegulacijaRadaKotlaIliIzvora As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAutomatskaRegulacijaRadaKotlaIliIzvora As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCentralnaRegulacijaToplotnogUcinka As System.Windows.Forms.TextBox
End Class
