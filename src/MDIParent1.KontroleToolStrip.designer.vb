Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProzoriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OkviriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZastakljenjeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterijaliToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents NewToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton1 As System.Windows.Forms.ToolStripButton

    Friend WithEvents ToolStripButtonSrpski As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSrpskiCir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEnglish As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrenosToplotePrekoTlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LokacijaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RazredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasošToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProzorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QhndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StaklenikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlfaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegulativaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SrbijaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PravilnikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasosprilogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakedonijaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrnaGoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnergijaCGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PauseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelHead As System.Windows.Forms.Label
    Friend WithEvents ButtonMax As System.Windows.Forms.Button
    Friend WithEvents ButtonNormal As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommandsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SklopoviToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
