Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxGodisnjaPotrebnaToplotaZaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjiToplotniGubiciSistemaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaEmisijaCO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaPrimarnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaIsporucenaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaPotrebnaToplotnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKWh2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKWh1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaIsporucenaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaPotrebnaToplotnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaPotrebnaToplotnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjiToplotniGubiciSistemaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjiToplotniGubiciSistemaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjiToplotniGubiciSistemaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjiToplotniGubiciSistemaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaPotrebnaToplotaZaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaPotrebnaToplotaZaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaEmisijaCO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaEmisijaCO2 As System.Windows.Forms.TextBox
End Class
