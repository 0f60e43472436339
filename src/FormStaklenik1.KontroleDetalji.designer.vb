Imports System.Windows.Forms
Partial Class FormStaklenik1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxAi_H As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAi_E As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAi_S As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAi_W As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAi_N As System.Windows.Forms.TextBox
    Friend WithEvents LabelAi_H As System.Windows.Forms.Label
    Friend WithEvents LabelAi_E As System.Windows.Forms.Label
    Friend WithEvents LabelAi_S As System.Windows.Forms.Label
    Friend WithEvents LabelAi_W As System.Windows.Forms.Label
    Friend WithEvents LabelAi_N As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDataljno As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxStaklenik As System.Windows.Forms.GroupBox
    Friend WithEvents LabelParcijalnePovrsineStaklenika As System.Windows.Forms.Label

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxPregrada As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFiSd As System.Windows.Forms.Label
    Friend WithEvents LabelFiSi As System.Windows.Forms.Label
    Friend WithEvents TextBoxFiS As System.Windows.Forms.TextBox
    Friend WithEvents LabelFiS As System.Windows.Forms.Label
    Friend WithEvents GroupBoxFi As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewFi As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAlfaSi As System.Windows.Forms.Button
    Friend WithEvents ButtonAlfaSp As System.Windows.Forms.Button
    Friend WithEvents PictureBoxStaklenik As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxKompas As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFu As System.Windows.Forms.Button
    Friend WithEvents ButtonFs As System.Windows.Forms.Button
    Friend WithEvents LabelFo As System.Windows.Forms.Label
    Friend WithEvents LabelFf As System.Windows.Forms.Label
    Friend WithEvents LabelFh As System.Windows.Forms.Label
    Friend WithEvents LabelUgaoFf As System.Windows.Forms.Label
    Friend WithEvents LabelUgaoFo As System.Windows.Forms.Label
    Friend WithEvents LabelUgaoFh As System.Windows.Forms.Label
    Friend WithEvents TextBoxUgaoFo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUgaoFf As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUgaoFh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFf As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStaklenik1Code As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFfR As System.Windows.Forms.TextBox
    Friend WithEvents LabelUgaoFfR As System.Windows.Forms.Label
    Friend WithEvents LabelFfR As System.Windows.Forms.Label
    Friend WithEvents TextBoxUgaoFfR As System.Windows.Forms.TextBox
    Friend WithEvents PropertyGridStaklenik1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents DataGridViewSolarniDobiciNew As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnOpis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
