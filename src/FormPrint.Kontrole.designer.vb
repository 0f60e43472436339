Partial Class FormPrint
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ButtonPrinterSetup As System.Windows.Forms.Button
    Friend WithEvents PrintDocument5 As System.Drawing.Printing.PrintDocument
    Friend WithEvents RadioButtonPrintOprojektu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSelektovanSklop As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGrupaSklopova As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSveSklopove As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBilans As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonElaborat As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDocument6 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CheckBoxPageNumber As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonLinijskeVeze As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDocument7 As System.Drawing.Printing.PrintDocument
    Friend WithEvents LabelPrintStyle As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStyle As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PrintDocument8 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DataGridViewPrint As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnBr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrint As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PrintDocument9 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DataGridViewNetransparentniKontaktSaVazduhom As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewNetransparentniKontaktSaTlom As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBoxAllSklopovi3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAllSklopovi2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAllSklopovi1 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTransparentni As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBoxPoglavlje As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPoglavlje As System.Windows.Forms.Label
    Friend WithEvents TabControlKomoraSklopovi As System.Windows.Forms.TabControl

End Class
