Partial Class FormS1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxAutoOK As CheckBox
    Friend WithEvents CheckBoxAutoSlika As CheckBox
    Friend WithEvents PictureBoxSlika As PictureBox
    Friend WithEvents PictureBoxSlika_E As PictureBox
    Friend WithEvents PictureBoxSlika_N As PictureBox
    Friend WithEvents PictureBoxSlika_W As PictureBox
    Friend WithEvents PictureBoxSlika_S As PictureBox
    Friend WithEvents ButtonSloj1 As Button
    Friend WithEvents ButtonSloj2 As Button
    Friend WithEvents ButtonSloj9 As Button
    Friend WithEvents ButtonSloj8 As Button
    Friend WithEvents ButtonSloj7 As Button
    Friend WithEvents ButtonSloj6 As Button
    Friend WithEvents ButtonSloj5 As Button
    Friend WithEvents ButtonSloj4 As Button
    Friend WithEvents ButtonSloj3 As Button
    Friend WithEvents ButtonPasteCodeFromClipboard As Button
    Friend WithEvents ButtonCopyCodeToClipboard As Button
    Friend WithEvents ButtonDuplicate As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ButtonDebljina As Button
    Friend WithEvents ButtonSirinaMaterijalaA As Button
    Friend WithEvents ButtonSirinaMaterijalaB As Button
    Friend WithEvents LabelMatID As Label
    Friend WithEvents LabelVazduhR As Label
    Friend WithEvents CheckBoxAntene As CheckBox
    Friend WithEvents CheckBoxPrikazDif As CheckBox
    Friend WithEvents ButtonNext As Button
    Friend WithEvents ButtonPrevious As Button
    Friend WithEvents ButtonMoveUp As Button
    Friend WithEvents ButtonMoveDown As Button
    Friend WithEvents ToolStripStatusLabelDirektiva As ToolStripStatusLabel
    Friend WithEvents CheckBoxDataVisible As CheckBox
    Friend WithEvents TrackBarDifScale As TrackBar
    Friend WithEvents TrackBarTempScale As TrackBar
    Friend WithEvents TrackBarTempXstart As TrackBar
    Friend WithEvents TrackBarTempXend As TrackBar
    Friend WithEvents ToolStripStatusLabelTransmisioni As ToolStripStatusLabel
End Class
