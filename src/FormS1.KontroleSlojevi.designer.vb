Partial Class FormS1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelSlojSelected As System.Windows.Forms.Label
    Friend WithEvents TextBoxMat1Col1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1Xm As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1Xr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1Mi As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1La As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1Ce As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1Ro As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat1ID As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents ButtonDown As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents ButtonPaste As System.Windows.Forms.Button
    Friend WithEvents TextBoxMatDeb As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxKoeficijenatProlazaToplote As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOsobineSloja As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxSklop As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxMat1Sir As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxHet As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxMat2ID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Sir As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Col1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Xm As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Xr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Mi As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2La As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Ce As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMat2Ro As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxHighlightSelected As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxOrijentacija As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxMat As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCodeWrite As System.Windows.Forms.Button
    Friend WithEvents TextBoxCode As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCodeRead As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAutoCodeWrite As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSkicaSklopa As System.Windows.Forms.TabPage
    Friend WithEvents TabPageData As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMaterB As System.Windows.Forms.Label
    Friend WithEvents LabelMaterA As System.Windows.Forms.Label
    Friend WithEvents ButtonMat1Opis As System.Windows.Forms.Button
    Friend WithEvents ButtonMat2Opis As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents GroupBoxData As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDraw As System.Windows.Forms.TextBox

End Class
