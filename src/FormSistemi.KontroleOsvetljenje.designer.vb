Partial Class FormSistemi
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPageVetrenje As TabPage
    Friend WithEvents TabPageGrejanje As TabPage
    Friend WithEvents TabPageToplaVoda As TabPage
    Friend WithEvents TabPageHladjenje As TabPage
    Friend WithEvents TabPageOsvetljenje As TabPage
    Friend WithEvents TabPageFotonaponski As TabPage
    Friend WithEvents ComboBoxOsvetljenjeNamena As ComboBox
    Friend WithEvents DataGridViewOsvetljenje As DataGridView
    Friend WithEvents ButtonOK As Button
    Friend WithEvents LabelOsvetljenjeSelectedRow As Label
    Friend WithEvents ButtonDeleteSelectedOsvetljenjeRow As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ButtonMoveSelectedOsvetljenjeRowUp As Button
    Friend WithEvents ButtonMoveOsvetljenjeSelectedRowDown As Button
    Friend WithEvents ComboBoxOsvetljenjeFd As ComboBox
    Friend WithEvents TrackBarInstalisanaSnaga As TrackBar
    Friend WithEvents LabelOsvetljenjeInstalisanaSnaga As Label
    Friend WithEvents LabelOsvetljenjeCasovaDanju As Label
    Friend WithEvents TrackBarOsvetljenjeCasovaDanju As TrackBar
    Friend WithEvents LabelOsvetljenjeCasovaNocu As Label
    Friend WithEvents TrackBarOsvetljenjeCasovaNocu As TrackBar
    Friend WithEvents LabelOsvetljenjeFd As Label
    Friend WithEvents TrackBarOsvetljenjeFd As TrackBar
    Friend WithEvents ComboBoxFotonaponskiTipCelije As ComboBox
    Friend WithEvents DataGridViewFotonaponski As DataGridView
    Friend WithEvents LabelFotonaponskiSelectedRow As Label
    Friend WithEvents ButtonFotonaponskiOK As Button
    Friend WithEvents ComboBoxFotonaponskiNacinUgradnje As ComboBox
    Friend WithEvents ComboBoxFotonaponskiOrijentacija As ComboBox
    Friend WithEvents ComboBoxFotonaponskiNagib As ComboBox
    Friend WithEvents PictureBoxFotonaponski As PictureBox
    Friend WithEvents TabPageBilans As TabPage
    Friend WithEvents DataGridViewBilans As DataGridView
    Friend WithEvents DataGridViewGrejanje As DataGridView
    Friend WithEvents LabelGrejanje1Procenat As Label
    Friend WithEvents TrackBarGrejanje1 As TrackBar
    Friend WithEvents LabelGrejanje2Procenat As Label
    Friend WithEvents TrackBarGrejanje2 As TrackBar
    Friend WithEvents LabelGrejanje3Procenat As Label
End Class
