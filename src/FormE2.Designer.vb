Partial Class FormE2
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusUdeoProzora As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonColapse As System.Windows.Forms.Button
    Friend WithEvents ButtonExpand As System.Windows.Forms.Button
    Friend WithEvents ButtonColapse2 As System.Windows.Forms.Button
    Friend WithEvents ButtonExpand2 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonQtv As System.Windows.Forms.Button
    Friend WithEvents ButtonQLj As System.Windows.Forms.Button
    Friend WithEvents ButtonQsol As System.Windows.Forms.Button
    Friend WithEvents ButtonQh As System.Windows.Forms.Button
    Friend WithEvents ButtonQel As System.Windows.Forms.Button
    Friend WithEvents BtMesec1 As System.Windows.Forms.Button
    Friend WithEvents BtMesec2 As System.Windows.Forms.Button
    Friend WithEvents BtMesec3 As System.Windows.Forms.Button
    Friend WithEvents BtMesec4 As System.Windows.Forms.Button
    Friend WithEvents BtMesec6 As System.Windows.Forms.Button
    Friend WithEvents BtMesec5 As System.Windows.Forms.Button
    Friend WithEvents BtMesec12 As System.Windows.Forms.Button
    Friend WithEvents BtMesec11 As System.Windows.Forms.Button
    Friend WithEvents BtMesec10 As System.Windows.Forms.Button
    Friend WithEvents BtMesec9 As System.Windows.Forms.Button
    Friend WithEvents BtMesec8 As System.Windows.Forms.Button
    Friend WithEvents BtMesec7 As System.Windows.Forms.Button
    Friend WithEvents BtQsol1 As System.Windows.Forms.Button
    Friend WithEvents BtQsol2 As System.Windows.Forms.Button
    Friend WithEvents BtQsol3 As System.Windows.Forms.Button
    Friend WithEvents BtQsol4 As System.Windows.Forms.Button
    Friend WithEvents BtQsol5 As System.Windows.Forms.Button
    Friend WithEvents BtQsol6 As System.Windows.Forms.Button
    Friend WithEvents BtQsol7 As System.Windows.Forms.Button
    Friend WithEvents BtQsol8 As System.Windows.Forms.Button
    Friend WithEvents BtQsol9 As System.Windows.Forms.Button
    Friend WithEvents BtQsol10 As System.Windows.Forms.Button
    Friend WithEvents BtQsol11 As System.Windows.Forms.Button
    Friend WithEvents BtQsol12 As System.Windows.Forms.Button
    Friend WithEvents BtQlj1 As System.Windows.Forms.Button
    Friend WithEvents BtQlj2 As System.Windows.Forms.Button
    Friend WithEvents BtQlj3 As System.Windows.Forms.Button
    Friend WithEvents BtQlj4 As System.Windows.Forms.Button
    Friend WithEvents BtQlj5 As System.Windows.Forms.Button

End Class
