Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CopyOnClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteFromClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GoToNextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToPreviousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GmapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonListOfID As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonHalfWidth As System.Windows.Forms.Button
    Friend WithEvents FsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalfSreenWidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportUsefuleAreaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportUsefulVolumeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportAsebliesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonMinimized As System.Windows.Forms.Button
    Friend WithEvents ButtonErrorCheck As System.Windows.Forms.Button
    Friend WithEvents NavigatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonNavigator As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlbaniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiffussionEN13788ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EN13788ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GNToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorrectionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
