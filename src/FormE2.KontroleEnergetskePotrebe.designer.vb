Partial Class FormE2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents BtQlj6 As System.Windows.Forms.Button
    Friend WithEvents BtQlj7 As System.Windows.Forms.Button
    Friend WithEvents BtQlj8 As System.Windows.Forms.Button
    Friend WithEvents BtQlj9 As System.Windows.Forms.Button
    Friend WithEvents BtQlj10 As System.Windows.Forms.Button
    Friend WithEvents BtQlj11 As System.Windows.Forms.Button
    Friend WithEvents BtQlj12 As System.Windows.Forms.Button
    Friend WithEvents BtQel1 As System.Windows.Forms.Button
    Friend WithEvents BtQel2 As System.Windows.Forms.Button
    Friend WithEvents BtQel3 As System.Windows.Forms.Button
    Friend WithEvents BtQel4 As System.Windows.Forms.Button
    Friend WithEvents BtQel5 As System.Windows.Forms.Button
    Friend WithEvents BtQel6 As System.Windows.Forms.Button
    Friend WithEvents BtQel7 As System.Windows.Forms.Button
    Friend WithEvents BtQel8 As System.Windows.Forms.Button
    Friend WithEvents BtQel9 As System.Windows.Forms.Button
    Friend WithEvents BtQel10 As System.Windows.Forms.Button
    Friend WithEvents BtQel11 As System.Windows.Forms.Button
    Friend WithEvents BtQel12 As System.Windows.Forms.Button
    Friend WithEvents BtQh1 As System.Windows.Forms.Button
    Friend WithEvents BtQh2 As System.Windows.Forms.Button
    Friend WithEvents BtQh3 As System.Windows.Forms.Button
    Friend WithEvents BtQh4 As System.Windows.Forms.Button
    Friend WithEvents BtQh5 As System.Windows.Forms.Button
    Friend WithEvents BtQh6 As System.Windows.Forms.Button
    Friend WithEvents BtQh7 As System.Windows.Forms.Button
    Friend WithEvents BtQh8 As System.Windows.Forms.Button
    Friend WithEvents BtQh12 As System.Windows.Forms.Button
    Friend WithEvents BtQh11 As System.Windows.Forms.Button
    Friend WithEvents BtQh10 As System.Windows.Forms.Button
    Friend WithEvents BtQh9 As System.Windows.Forms.Button
    Friend WithEvents BtQtv1 As System.Windows.Forms.Button
    Friend WithEvents BtQtv7 As System.Windows.Forms.Button
    Friend WithEvents BtQtv6 As System.Windows.Forms.Button
    Friend WithEvents BtQtv5 As System.Windows.Forms.Button
    Friend WithEvents BtQtv4 As System.Windows.Forms.Button
    Friend WithEvents BtQtv3 As System.Windows.Forms.Button
    Friend WithEvents BtQtv2 As System.Windows.Forms.Button
    Friend WithEvents BtQtv12 As System.Windows.Forms.Button
    Friend WithEvents BtQtv11 As System.Windows.Forms.Button
    Friend WithEvents BtQtv10 As System.Windows.Forms.Button
    Friend WithEvents BtQtv9 As System.Windows.Forms.Button
    Friend WithEvents BtQtv8 As System.Windows.Forms.Button
    Friend WithEvents ButtonQgn As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBoxSistemi As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSistemiQh As System.Windows.Forms.Button
    Friend WithEvents ButtonSistemiQhPrim As System.Windows.Forms.Button
#End Region

End Class
