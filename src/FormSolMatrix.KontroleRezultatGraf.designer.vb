Partial Class FormSolMatrix
    Inherits System.Windows.Forms.Form

    Friend WithEvents GridRezultatSolWColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolWColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatSolNColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumnNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRezultatTaColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBoxSolH As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSolE As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSolS As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSolW As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSolN As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxTa As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSolH As System.Windows.Forms.Label
    Friend WithEvents LabelSolE As System.Windows.Forms.Label
    Friend WithEvents LabelSolS As System.Windows.Forms.Label
    Friend WithEvents LabelSolW As System.Windows.Forms.Label
    Friend WithEvents LabelSolN As System.Windows.Forms.Label
    Friend WithEvents LabelSolHm As System.Windows.Forms.Label
    Friend WithEvents LabelSolEm As System.Windows.Forms.Label
    Friend WithEvents LabelSolSm As System.Windows.Forms.Label
    Friend WithEvents LabelSolWm As System.Windows.Forms.Label
    Friend WithEvents LabelSolNm As System.Windows.Forms.Label
    Friend WithEvents LabelTaM As System.Windows.Forms.Label
    Friend WithEvents LabelTa As System.Windows.Forms.Label
    Friend WithEvents ButtonGraf As System.Windows.Forms.Button
    Friend WithEvents LabelPicTa As System.Windows.Forms.Label

    Friend WithEvents LabelPicSolH As System.Windows.Forms.Label
    Friend WithEvents LabelPicSolE As System.Windows.Forms.Label
    Friend WithEvents LabelPicSolS As System.Windows.Forms.Label
    Friend WithEvents LabelPicSolW As System.Windows.Forms.Label
    Friend WithEvents LabelPicSolN As System.Windows.Forms.Label

    Friend WithEvents GroupBoxInput As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxVisible As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxDrzava As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxAlbaniaSolType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSumaSolH As System.Windows.Forms.Label
    Friend WithEvents LabelSumaSolE As System.Windows.Forms.Label
End Class
