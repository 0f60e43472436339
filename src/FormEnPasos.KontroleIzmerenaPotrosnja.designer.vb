Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxVal2GodisnjaPrimarnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaPrimarnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaIsporucenaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPodaciOizmerenojPotrosnjiEnergije As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaIzmerenaToplotaZaPripremuSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaIzmerenaToplotaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaIzmerenaElektricnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGodisnjaIzmerenaToplotnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaIzmerenaElektricnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaIzmerenaElektricnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaIzmerenaToplotnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaIzmerenaToplotnaEnergija As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaIzmerenaToplotaZaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaIzmerenaToplotaZaSTV As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal2GodisnjaIzmerenaToplotaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVal1GodisnjaIzmerenaToplotaZaGrejanje As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKWh4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKWh3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxGodisnjaEmisijaCO2 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxObjasnjenjeTehnickihPojmova As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPredlogMeraZaUnapredjenje As System.Windows.Forms.TextBox
    Friend WithEvents DataGridPredlogMera As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CheckBoxZgradaPostojeca As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZgradaNova As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxZgrada As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMestoAdresa As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKategorijaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValMestoAdresa As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValKategorijaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValNamenaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNamenaZgrade As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValZgrada As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxValKatastarskaParcela As System.Windows.Forms.TextBox
End Class
