Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

#Region "windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterijaliToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrenosToplotePrekoTlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.FxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlfaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasošToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProzorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SistemiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StaklenikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnergijaCGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GmapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlbaniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SklopoviToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplicateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyOnClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteFromClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoToPreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToNextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HalfSreenWidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportUsefuleAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportUsefulVolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportAsebliesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegulativaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SrbijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PravilnikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasosprilogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MakedonijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrnaGoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RazredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QhndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PauseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LokacijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PregledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SklopoviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterijaliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeometrijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProzoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSrpski = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSrpskiCir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEnglish = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonMax = New System.Windows.Forms.Button()
        Me.ButtonNormal = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.LabelHead = New System.Windows.Forms.Label()
        Me.ButtonListOfID = New System.Windows.Forms.Button()
        Me.ButtonHalfWidth = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonMinimized = New System.Windows.Forms.Button()
        Me.ButtonErrorCheck = New System.Windows.Forms.Button()
        Me.ButtonNavigator = New System.Windows.Forms.Button()
        Me.OkviriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZastakljenjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LokacijaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DiffussionEN13788ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EN13788ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GNToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CorrectionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout
        Me.ToolStrip.SuspendLayout
        Me.StatusStrip.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.SuspendLayout
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.HelpToolStripButton, Me.EditMenu, Me.ToolsMenu, Me.WindowsMenu, Me.CommandsToolStripMenuItem, Me.RegulativaToolStripMenuItem, Me.HelpMenu, Me.RazredToolStripMenuItem, Me.QhndToolStripMenuItem, Me.PauseToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 20)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1270, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 23)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"),System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N),System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        Me.NewToolStripMenuItem.Visible = false
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"),System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O),System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(173, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"),System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S),System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Enabled = false
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ExportToolStripMenuItem.Text = "&Export"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(173, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"),System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        Me.PrintToolStripMenuItem.Visible = false
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"),System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P),System.Windows.Forms.Keys)
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        Me.PrintSetupToolStripMenuItem.Visible = false
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(173, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntroToolStripMenuItem, Me.MaterijaliToolStripMenuItem1, Me.PrenosToplotePrekoTlaToolStripMenuItem, Me.LinToolStripMenuItem, Me.ToolStripMenuItemOptions, Me.FxToolStripMenuItem, Me.AlfaToolStripMenuItem, Me.PasošToolStripMenuItem, Me.ProzorToolStripMenuItem, Me.SistemiToolStripMenuItem, Me.StaklenikToolStripMenuItem, Me.FsToolStripMenuItem, Me.ToolStripMenuItem3, Me.EnergijaCGToolStripMenuItem, Me.CopyToolStripMenuItem1, Me.ToolStripMenuItem4, Me.NavigatorToolStripMenuItem, Me.GmapToolStripMenuItem, Me.ZoneToolStripMenuItem, Me.PosToolStripMenuItem, Me.GridToolStripMenuItem, Me.ToolStripMenuItem5, Me.RoToolStripMenuItem, Me.ToolStripSeparator10, Me.AlbaniaToolStripMenuItem})
        Me.ViewMenu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(43, 20)
        Me.ViewMenu.Text = "View"
        '
        'IntroToolStripMenuItem
        '
        Me.IntroToolStripMenuItem.Name = "IntroToolStripMenuItem"
        Me.IntroToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.IntroToolStripMenuItem.Text = "Intro"
        '
        'MaterijaliToolStripMenuItem1
        '
        Me.MaterijaliToolStripMenuItem1.Name = "MaterijaliToolStripMenuItem1"
        Me.MaterijaliToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.MaterijaliToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.MaterijaliToolStripMenuItem1.Text = "Materijali"
        '
        'PrenosToplotePrekoTlaToolStripMenuItem
        '
        Me.PrenosToplotePrekoTlaToolStripMenuItem.Name = "PrenosToplotePrekoTlaToolStripMenuItem"
        Me.PrenosToplotePrekoTlaToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrenosToplotePrekoTlaToolStripMenuItem.Text = "Prenos toplote preko tla"
        '
        'LinToolStripMenuItem
        '
        Me.LinToolStripMenuItem.Enabled = false
        Me.LinToolStripMenuItem.Name = "LinToolStripMenuItem"
        Me.LinToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.LinToolStripMenuItem.Text = "Linijski gubici"
        '
        'ToolStripMenuItemOptions
        '
        Me.ToolStripMenuItemOptions.Name = "ToolStripMenuItemOptions"
        Me.ToolStripMenuItemOptions.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItemOptions.Text = "Options"
        '
        'FxToolStripMenuItem
        '
        Me.FxToolStripMenuItem.Name = "FxToolStripMenuItem"
        Me.FxToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FxToolStripMenuItem.Text = "Fx calculator"
        '
        'AlfaToolStripMenuItem
        '
        Me.AlfaToolStripMenuItem.Name = "AlfaToolStripMenuItem"
        Me.AlfaToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AlfaToolStripMenuItem.Text = "Alfa calculator"
        '
        'PasošToolStripMenuItem
        '
        Me.PasošToolStripMenuItem.Name = "PasošToolStripMenuItem"
        Me.PasošToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.PasošToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PasošToolStripMenuItem.Text = "Pasoš"
        '
        'ProzorToolStripMenuItem
        '
        Me.ProzorToolStripMenuItem.Name = "ProzorToolStripMenuItem"
        Me.ProzorToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ProzorToolStripMenuItem.Text = "Prozor"
        '
        'SistemiToolStripMenuItem
        '
        Me.SistemiToolStripMenuItem.Name = "SistemiToolStripMenuItem"
        Me.SistemiToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SistemiToolStripMenuItem.Text = "Sistemi"
        '
        'StaklenikToolStripMenuItem
        '
        Me.StaklenikToolStripMenuItem.Name = "StaklenikToolStripMenuItem"
        Me.StaklenikToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.StaklenikToolStripMenuItem.Text = "Staklenik"
        '
        'FsToolStripMenuItem
        '
        Me.FsToolStripMenuItem.Enabled = false
        Me.FsToolStripMenuItem.Name = "FsToolStripMenuItem"
        Me.FsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FsToolStripMenuItem.Text = "Fs"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(183, 6)
        '
        'EnergijaCGToolStripMenuItem
        '
        Me.EnergijaCGToolStripMenuItem.Name = "EnergijaCGToolStripMenuItem"
        Me.EnergijaCGToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.EnergijaCGToolStripMenuItem.Text = "Tehnicki opis zone CG"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy/Paste"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(183, 6)
        '
        'NavigatorToolStripMenuItem
        '
        Me.NavigatorToolStripMenuItem.CheckOnClick = true
        Me.NavigatorToolStripMenuItem.Name = "NavigatorToolStripMenuItem"
        Me.NavigatorToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.NavigatorToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.NavigatorToolStripMenuItem.Text = "Navigator"
        '
        'GmapToolStripMenuItem
        '
        Me.GmapToolStripMenuItem.Enabled = false
        Me.GmapToolStripMenuItem.Name = "GmapToolStripMenuItem"
        Me.GmapToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.GmapToolStripMenuItem.Text = "Maps"
        '
        'ZoneToolStripMenuItem
        '
        Me.ZoneToolStripMenuItem.Enabled = false
        Me.ZoneToolStripMenuItem.Name = "ZoneToolStripMenuItem"
        Me.ZoneToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ZoneToolStripMenuItem.Text = "Zone"
        '
        'PosToolStripMenuItem
        '
        Me.PosToolStripMenuItem.Enabled = false
        Me.PosToolStripMenuItem.Name = "PosToolStripMenuItem"
        Me.PosToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PosToolStripMenuItem.Text = "Pos"
        '
        'GridToolStripMenuItem
        '
        Me.GridToolStripMenuItem.Enabled = false
        Me.GridToolStripMenuItem.Name = "GridToolStripMenuItem"
        Me.GridToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.GridToolStripMenuItem.Text = "Grid"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(183, 6)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(183, 6)
        '
        'AlbaniaToolStripMenuItem
        '
        Me.AlbaniaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GvToolStripMenuItem, Me.DiffussionEN13788ToolStripMenuItem})
        Me.AlbaniaToolStripMenuItem.Name = "AlbaniaToolStripMenuItem"
        Me.AlbaniaToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AlbaniaToolStripMenuItem.Text = "Albania"
        '
        'GvToolStripMenuItem
        '
        Me.GvToolStripMenuItem.Name = "GvToolStripMenuItem"
        Me.GvToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.GvToolStripMenuItem.Text = "Gv"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"),System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.NewToolStripButton.Text = "New"
        Me.NewToolStripButton.Visible = false
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"),System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.OpenToolStripButton.Text = "Open"
        Me.OpenToolStripButton.Visible = false
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"),System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.SaveToolStripButton.Text = "Save"
        Me.SaveToolStripButton.Visible = false
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"),System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.PrintToolStripButton.Text = "Print"
        Me.PrintToolStripButton.Visible = false
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"),System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        Me.PrintPreviewToolStripButton.Visible = false
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"),System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.HelpToolStripButton.Text = "Help"
        Me.HelpToolStripButton.Visible = false
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(39, 23)
        Me.EditMenu.Text = "&Edit"
        Me.EditMenu.Visible = false
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"),System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z),System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"),System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y),System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(161, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"),System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X),System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"),System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C),System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"),System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V),System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(161, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A),System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(48, 23)
        Me.ToolsMenu.Text = "&Tools"
        Me.ToolsMenu.Visible = false
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(68, 23)
        Me.WindowsMenu.Text = "&Windows"
        Me.WindowsMenu.Visible = false
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.NewWindowToolStripMenuItem.Text = "&New Window"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Arrange Icons"
        '
        'CommandsToolStripMenuItem
        '
        Me.CommandsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SklopoviToolStripMenuItem1, Me.ToolStripMenuItem6, Me.DToolStripMenuItem})
        Me.CommandsToolStripMenuItem.Name = "CommandsToolStripMenuItem"
        Me.CommandsToolStripMenuItem.Size = New System.Drawing.Size(81, 23)
        Me.CommandsToolStripMenuItem.Text = "Commands"
        '
        'SklopoviToolStripMenuItem1
        '
        Me.SklopoviToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.DuplicateToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.ToolStripMenuItem2, Me.CopyOnClipboardToolStripMenuItem, Me.PasteFromClipboardToolStripMenuItem, Me.ToolStripMenuItem1, Me.GoToPreviousToolStripMenuItem, Me.GoToNextToolStripMenuItem, Me.MoveUpToolStripMenuItem, Me.MoveDownToolStripMenuItem})
        Me.SklopoviToolStripMenuItem1.Name = "SklopoviToolStripMenuItem1"
        Me.SklopoviToolStripMenuItem1.Size = New System.Drawing.Size(119, 22)
        Me.SklopoviToolStripMenuItem1.Text = "Sklopovi"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(186, 22)
        Me.NewToolStripMenuItem1.Text = "New"
        '
        'DuplicateToolStripMenuItem
        '
        Me.DuplicateToolStripMenuItem.Name = "DuplicateToolStripMenuItem"
        Me.DuplicateToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.DuplicateToolStripMenuItem.Text = "Duplicate"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(183, 6)
        '
        'CopyOnClipboardToolStripMenuItem
        '
        Me.CopyOnClipboardToolStripMenuItem.Name = "CopyOnClipboardToolStripMenuItem"
        Me.CopyOnClipboardToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CopyOnClipboardToolStripMenuItem.Text = "Copy on Clipboard"
        '
        'PasteFromClipboardToolStripMenuItem
        '
        Me.PasteFromClipboardToolStripMenuItem.Name = "PasteFromClipboardToolStripMenuItem"
        Me.PasteFromClipboardToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PasteFromClipboardToolStripMenuItem.Text = "Paste from Clipboard"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(183, 6)
        '
        'GoToPreviousToolStripMenuItem
        '
        Me.GoToPreviousToolStripMenuItem.Name = "GoToPreviousToolStripMenuItem"
        Me.GoToPreviousToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.GoToPreviousToolStripMenuItem.Text = "Go to Previous"
        '
        'GoToNextToolStripMenuItem
        '
        Me.GoToNextToolStripMenuItem.Name = "GoToNextToolStripMenuItem"
        Me.GoToNextToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.GoToNextToolStripMenuItem.Text = "Go to Next"
        '
        'MoveUpToolStripMenuItem
        '
        Me.MoveUpToolStripMenuItem.Name = "MoveUpToolStripMenuItem"
        Me.MoveUpToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MoveUpToolStripMenuItem.Text = "Move Up"
        '
        'MoveDownToolStripMenuItem
        '
        Me.MoveDownToolStripMenuItem.Name = "MoveDownToolStripMenuItem"
        Me.MoveDownToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.MoveDownToolStripMenuItem.Text = "Move Down"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(116, 6)
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectIDToolStripMenuItem, Me.HalfSreenWidthToolStripMenuItem, Me.ImportUsefuleAreaToolStripMenuItem, Me.ImportUsefulVolumeToolStripMenuItem, Me.ImportAsebliesToolStripMenuItem})
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.DToolStripMenuItem.Text = "3D"
        Me.DToolStripMenuItem.Visible = false
        '
        'SelectIDToolStripMenuItem
        '
        Me.SelectIDToolStripMenuItem.Name = "SelectIDToolStripMenuItem"
        Me.SelectIDToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1),System.Windows.Forms.Keys)
        Me.SelectIDToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SelectIDToolStripMenuItem.Text = "Select ID"
        '
        'HalfSreenWidthToolStripMenuItem
        '
        Me.HalfSreenWidthToolStripMenuItem.Name = "HalfSreenWidthToolStripMenuItem"
        Me.HalfSreenWidthToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2),System.Windows.Forms.Keys)
        Me.HalfSreenWidthToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.HalfSreenWidthToolStripMenuItem.Text = "Half Screen Width"
        '
        'ImportUsefuleAreaToolStripMenuItem
        '
        Me.ImportUsefuleAreaToolStripMenuItem.Name = "ImportUsefuleAreaToolStripMenuItem"
        Me.ImportUsefuleAreaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3),System.Windows.Forms.Keys)
        Me.ImportUsefuleAreaToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ImportUsefuleAreaToolStripMenuItem.Text = "Import usefull Area"
        '
        'ImportUsefulVolumeToolStripMenuItem
        '
        Me.ImportUsefulVolumeToolStripMenuItem.Name = "ImportUsefulVolumeToolStripMenuItem"
        Me.ImportUsefulVolumeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4),System.Windows.Forms.Keys)
        Me.ImportUsefulVolumeToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ImportUsefulVolumeToolStripMenuItem.Text = "Import useful Volume"
        '
        'ImportAsebliesToolStripMenuItem
        '
        Me.ImportAsebliesToolStripMenuItem.Name = "ImportAsebliesToolStripMenuItem"
        Me.ImportAsebliesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5),System.Windows.Forms.Keys)
        Me.ImportAsebliesToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ImportAsebliesToolStripMenuItem.Text = "Import asemblies"
        '
        'RegulativaToolStripMenuItem
        '
        Me.RegulativaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SrbijaToolStripMenuItem, Me.MakedonijaToolStripMenuItem, Me.CrnaGoraToolStripMenuItem})
        Me.RegulativaToolStripMenuItem.Name = "RegulativaToolStripMenuItem"
        Me.RegulativaToolStripMenuItem.Size = New System.Drawing.Size(74, 23)
        Me.RegulativaToolStripMenuItem.Text = "&Regulativa"
        '
        'SrbijaToolStripMenuItem
        '
        Me.SrbijaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PravilnikToolStripMenuItem, Me.PasosToolStripMenuItem, Me.PasosprilogToolStripMenuItem})
        Me.SrbijaToolStripMenuItem.Name = "SrbijaToolStripMenuItem"
        Me.SrbijaToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SrbijaToolStripMenuItem.Text = "Srbija"
        '
        'PravilnikToolStripMenuItem
        '
        Me.PravilnikToolStripMenuItem.Name = "PravilnikToolStripMenuItem"
        Me.PravilnikToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.PravilnikToolStripMenuItem.Text = "Pravilnik"
        '
        'PasosToolStripMenuItem
        '
        Me.PasosToolStripMenuItem.Name = "PasosToolStripMenuItem"
        Me.PasosToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.PasosToolStripMenuItem.Text = "Sertifikat"
        '
        'PasosprilogToolStripMenuItem
        '
        Me.PasosprilogToolStripMenuItem.Name = "PasosprilogToolStripMenuItem"
        Me.PasosprilogToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.PasosprilogToolStripMenuItem.Text = "Sertifikat-prilog"
        '
        'MakedonijaToolStripMenuItem
        '
        Me.MakedonijaToolStripMenuItem.Name = "MakedonijaToolStripMenuItem"
        Me.MakedonijaToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.MakedonijaToolStripMenuItem.Text = "Makedonija"
        '
        'CrnaGoraToolStripMenuItem
        '
        Me.CrnaGoraToolStripMenuItem.Name = "CrnaGoraToolStripMenuItem"
        Me.CrnaGoraToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.CrnaGoraToolStripMenuItem.Text = "Crna Gora"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(42, 23)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1),System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"),System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        Me.IndexToolStripMenuItem.Visible = false
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"),System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        Me.SearchToolStripMenuItem.Visible = false
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(157, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'RazredToolStripMenuItem
        '
        Me.RazredToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.RazredToolStripMenuItem.Name = "RazredToolStripMenuItem"
        Me.RazredToolStripMenuItem.Size = New System.Drawing.Size(54, 23)
        Me.RazredToolStripMenuItem.Text = "Razred"
        Me.RazredToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.RazredToolStripMenuItem.ToolTipText = "Energy class"
        '
        'QhndToolStripMenuItem
        '
        Me.QhndToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.QhndToolStripMenuItem.Name = "QhndToolStripMenuItem"
        Me.QhndToolStripMenuItem.Size = New System.Drawing.Size(52, 23)
        Me.QhndToolStripMenuItem.Text = "Qh.nd"
        Me.QhndToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.QhndToolStripMenuItem.ToolTipText = "Qh.nd"
        '
        'PauseToolStripMenuItem
        '
        Me.PauseToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.PauseToolStripMenuItem.Name = "PauseToolStripMenuItem"
        Me.PauseToolStripMenuItem.Size = New System.Drawing.Size(43, 23)
        Me.PauseToolStripMenuItem.Text = "        "
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = true
        Me.StatusBarToolStripMenuItem.CheckOnClick = true
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Status Bar"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = true
        Me.ToolBarToolStripMenuItem.CheckOnClick = true
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ToolBarToolStripMenuItem.Text = "ToolBar"
        '
        'LokacijaToolStripMenuItem
        '
        Me.LokacijaToolStripMenuItem.Name = "LokacijaToolStripMenuItem"
        Me.LokacijaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LokacijaToolStripMenuItem.Text = "Lokacija"
        '
        'PregledToolStripMenuItem
        '
        Me.PregledToolStripMenuItem.Name = "PregledToolStripMenuItem"
        Me.PregledToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PregledToolStripMenuItem.Text = "Pregled"
        '
        'SklopoviToolStripMenuItem
        '
        Me.SklopoviToolStripMenuItem.Name = "SklopoviToolStripMenuItem"
        Me.SklopoviToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SklopoviToolStripMenuItem.Text = "Sklopovi"
        '
        'MaterijaliToolStripMenuItem
        '
        Me.MaterijaliToolStripMenuItem.Name = "MaterijaliToolStripMenuItem"
        Me.MaterijaliToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MaterijaliToolStripMenuItem.Text = "Materijali"
        '
        'GeometrijaToolStripMenuItem
        '
        Me.GeometrijaToolStripMenuItem.Name = "GeometrijaToolStripMenuItem"
        Me.GeometrijaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GeometrijaToolStripMenuItem.Text = "Geometrija"
        '
        'ProzoriToolStripMenuItem
        '
        Me.ProzoriToolStripMenuItem.Name = "ProzoriToolStripMenuItem"
        Me.ProzoriToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ProzoriToolStripMenuItem.Text = "Prozori"
        '
        'ENToolStripMenuItem
        '
        Me.ENToolStripMenuItem.Name = "ENToolStripMenuItem"
        Me.ENToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ENToolStripMenuItem.Text = "EN veze"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton1, Me.OpenToolStripButton1, Me.SaveToolStripButton1, Me.PrintToolStripButton1, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator9, Me.HelpToolStripButton1, Me.ToolStripButtonSrpski, Me.ToolStripButtonSrpskiCir, Me.ToolStripButtonEnglish})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1270, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        Me.ToolStrip.Visible = false
        '
        'NewToolStripButton1
        '
        Me.NewToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton1.Image = CType(resources.GetObject("NewToolStripButton1.Image"),System.Drawing.Image)
        Me.NewToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton1.Name = "NewToolStripButton1"
        Me.NewToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton1.Text = "&New"
        Me.NewToolStripButton1.Visible = false
        '
        'OpenToolStripButton1
        '
        Me.OpenToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton1.Image = CType(resources.GetObject("OpenToolStripButton1.Image"),System.Drawing.Image)
        Me.OpenToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton1.Name = "OpenToolStripButton1"
        Me.OpenToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton1.Text = "&Open"
        '
        'SaveToolStripButton1
        '
        Me.SaveToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton1.Image = CType(resources.GetObject("SaveToolStripButton1.Image"),System.Drawing.Image)
        Me.SaveToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton1.Name = "SaveToolStripButton1"
        Me.SaveToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton1.Text = "&Save"
        '
        'PrintToolStripButton1
        '
        Me.PrintToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton1.Image = CType(resources.GetObject("PrintToolStripButton1.Image"),System.Drawing.Image)
        Me.PrintToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton1.Name = "PrintToolStripButton1"
        Me.PrintToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton1.Text = "&Print"
        Me.PrintToolStripButton1.Visible = false
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"),System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        Me.CutToolStripButton.Visible = false
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"),System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        Me.CopyToolStripButton.Visible = false
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"),System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        Me.PasteToolStripButton.Visible = false
        '
        'toolStripSeparator9
        '
        Me.toolStripSeparator9.Name = "toolStripSeparator9"
        Me.toolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton1
        '
        Me.HelpToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton1.Image = CType(resources.GetObject("HelpToolStripButton1.Image"),System.Drawing.Image)
        Me.HelpToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton1.Name = "HelpToolStripButton1"
        Me.HelpToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton1.Text = "He&lp"
        Me.HelpToolStripButton1.Visible = false
        '
        'ToolStripButtonSrpski
        '
        Me.ToolStripButtonSrpski.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSrpski.Image = CType(resources.GetObject("ToolStripButtonSrpski.Image"),System.Drawing.Image)
        Me.ToolStripButtonSrpski.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSrpski.Name = "ToolStripButtonSrpski"
        Me.ToolStripButtonSrpski.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripButtonSrpski.Text = "Srpski"
        Me.ToolStripButtonSrpski.Visible = false
        '
        'ToolStripButtonSrpskiCir
        '
        Me.ToolStripButtonSrpskiCir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSrpskiCir.Image = CType(resources.GetObject("ToolStripButtonSrpskiCir.Image"),System.Drawing.Image)
        Me.ToolStripButtonSrpskiCir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSrpskiCir.Name = "ToolStripButtonSrpskiCir"
        Me.ToolStripButtonSrpskiCir.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButtonSrpskiCir.Text = "Српски"
        Me.ToolStripButtonSrpskiCir.Visible = false
        '
        'ToolStripButtonEnglish
        '
        Me.ToolStripButtonEnglish.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEnglish.Image = CType(resources.GetObject("ToolStripButtonEnglish.Image"),System.Drawing.Image)
        Me.ToolStripButtonEnglish.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEnglish.Name = "ToolStripButtonEnglish"
        Me.ToolStripButtonEnglish.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButtonEnglish.Text = "English"
        Me.ToolStripButtonEnglish.Visible = false
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 733)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1270, 25)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 20)
        Me.ToolStripStatusLabel1.Text = "Status"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripStatusLabel2.Text = "Info"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'ButtonMax
        '
        Me.ButtonMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonMax.BackColor = System.Drawing.Color.Gray
        Me.ButtonMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMax.Location = New System.Drawing.Point(1197, 0)
        Me.ButtonMax.Name = "ButtonMax"
        Me.ButtonMax.Size = New System.Drawing.Size(37, 20)
        Me.ButtonMax.TabIndex = 10
        Me.ButtonMax.Text = "+"
        Me.ToolTip.SetToolTip(Me.ButtonMax, "Maximize window")
        Me.ButtonMax.UseVisualStyleBackColor = false
        '
        'ButtonNormal
        '
        Me.ButtonNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonNormal.BackColor = System.Drawing.Color.Silver
        Me.ButtonNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormal.Location = New System.Drawing.Point(1161, 0)
        Me.ButtonNormal.Name = "ButtonNormal"
        Me.ButtonNormal.Size = New System.Drawing.Size(37, 20)
        Me.ButtonNormal.TabIndex = 11
        Me.ButtonNormal.Text = "--"
        Me.ToolTip.SetToolTip(Me.ButtonNormal, "Normal window size")
        Me.ButtonNormal.UseVisualStyleBackColor = false
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.BackColor = System.Drawing.Color.Black
        Me.ButtonClose.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.ForeColor = System.Drawing.Color.White
        Me.ButtonClose.Location = New System.Drawing.Point(1233, 0)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(37, 20)
        Me.ButtonClose.TabIndex = 12
        Me.ButtonClose.Text = "X"
        Me.ToolTip.SetToolTip(Me.ButtonClose, "Close all")
        Me.ButtonClose.UseVisualStyleBackColor = false
        '
        'LabelHead
        '
        Me.LabelHead.AutoSize = true
        Me.LabelHead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelHead.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LabelHead.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.LabelHead.Location = New System.Drawing.Point(6, 1)
        Me.LabelHead.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHead.Name = "LabelHead"
        Me.LabelHead.Size = New System.Drawing.Size(109, 15)
        Me.LabelHead.TabIndex = 9
        Me.LabelHead.Text = "                                  "
        Me.ToolTip.SetToolTip(Me.LabelHead, "File Name")
        '
        'ButtonListOfID
        '
        Me.ButtonListOfID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonListOfID.BackColor = System.Drawing.Color.White
        Me.ButtonListOfID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonListOfID.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonListOfID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonListOfID.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonListOfID.Location = New System.Drawing.Point(941, 0)
        Me.ButtonListOfID.Name = "ButtonListOfID"
        Me.ButtonListOfID.Size = New System.Drawing.Size(30, 20)
        Me.ButtonListOfID.TabIndex = 13
        Me.ButtonListOfID.Text = "ID"
        Me.ToolTip.SetToolTip(Me.ButtonListOfID, "ID's to clipoard")
        Me.ButtonListOfID.UseVisualStyleBackColor = false
        Me.ButtonListOfID.Visible = false
        '
        'ButtonHalfWidth
        '
        Me.ButtonHalfWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonHalfWidth.BackColor = System.Drawing.Color.White
        Me.ButtonHalfWidth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHalfWidth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonHalfWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHalfWidth.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHalfWidth.Location = New System.Drawing.Point(975, 0)
        Me.ButtonHalfWidth.Name = "ButtonHalfWidth"
        Me.ButtonHalfWidth.Size = New System.Drawing.Size(30, 20)
        Me.ButtonHalfWidth.TabIndex = 16
        Me.ButtonHalfWidth.Text = "><"
        Me.ToolTip.SetToolTip(Me.ButtonHalfWidth, "Half width")
        Me.ButtonHalfWidth.UseVisualStyleBackColor = false
        Me.ButtonHalfWidth.Visible = false
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.BackColor = System.Drawing.Color.White
        Me.ButtonPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.Image = Global.EvdaRen.My.Resources.Resources.PrintHS
        Me.ButtonPrint.Location = New System.Drawing.Point(1009, 0)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(37, 20)
        Me.ButtonPrint.TabIndex = 17
        Me.ButtonPrint.Text = "-"
        Me.ToolTip.SetToolTip(Me.ButtonPrint, "Print")
        Me.ButtonPrint.UseVisualStyleBackColor = true
        '
        'ButtonMinimized
        '
        Me.ButtonMinimized.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonMinimized.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonMinimized.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMinimized.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonMinimized.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMinimized.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMinimized.Location = New System.Drawing.Point(1125, 0)
        Me.ButtonMinimized.Name = "ButtonMinimized"
        Me.ButtonMinimized.Size = New System.Drawing.Size(37, 20)
        Me.ButtonMinimized.TabIndex = 18
        Me.ButtonMinimized.Text = "-"
        Me.ToolTip.SetToolTip(Me.ButtonMinimized, "Minimized window size")
        Me.ButtonMinimized.UseVisualStyleBackColor = false
        '
        'ButtonErrorCheck
        '
        Me.ButtonErrorCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonErrorCheck.BackColor = System.Drawing.Color.Red
        Me.ButtonErrorCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonErrorCheck.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonErrorCheck.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.ButtonErrorCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonErrorCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonErrorCheck.ForeColor = System.Drawing.Color.White
        Me.ButtonErrorCheck.Location = New System.Drawing.Point(1082, 0)
        Me.ButtonErrorCheck.Name = "ButtonErrorCheck"
        Me.ButtonErrorCheck.Size = New System.Drawing.Size(37, 20)
        Me.ButtonErrorCheck.TabIndex = 19
        Me.ButtonErrorCheck.Text = "!"
        Me.ToolTip.SetToolTip(Me.ButtonErrorCheck, "Error check")
        Me.ButtonErrorCheck.UseVisualStyleBackColor = false
        '
        'ButtonNavigator
        '
        Me.ButtonNavigator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonNavigator.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonNavigator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNavigator.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonNavigator.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.ButtonNavigator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNavigator.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNavigator.ForeColor = System.Drawing.Color.White
        Me.ButtonNavigator.Location = New System.Drawing.Point(1045, 0)
        Me.ButtonNavigator.Name = "ButtonNavigator"
        Me.ButtonNavigator.Size = New System.Drawing.Size(37, 20)
        Me.ButtonNavigator.TabIndex = 20
        Me.ButtonNavigator.Text = "N"
        Me.ToolTip.SetToolTip(Me.ButtonNavigator, "Navigator")
        Me.ButtonNavigator.UseVisualStyleBackColor = false
        '
        'OkviriToolStripMenuItem
        '
        Me.OkviriToolStripMenuItem.Name = "OkviriToolStripMenuItem"
        Me.OkviriToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OkviriToolStripMenuItem.Text = "Okviri"
        '
        'ZastakljenjeToolStripMenuItem
        '
        Me.ZastakljenjeToolStripMenuItem.Name = "ZastakljenjeToolStripMenuItem"
        Me.ZastakljenjeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZastakljenjeToolStripMenuItem.Text = "Zastakljenje"
        '
        'LokacijaToolStripMenuItem1
        '
        Me.LokacijaToolStripMenuItem1.Name = "LokacijaToolStripMenuItem1"
        Me.LokacijaToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.LokacijaToolStripMenuItem1.Text = "Lokacija"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.ButtonNavigator)
        Me.Panel1.Controls.Add(Me.ButtonErrorCheck)
        Me.Panel1.Controls.Add(Me.ButtonMinimized)
        Me.Panel1.Controls.Add(Me.ButtonPrint)
        Me.Panel1.Controls.Add(Me.ButtonHalfWidth)
        Me.Panel1.Controls.Add(Me.ButtonListOfID)
        Me.Panel1.Controls.Add(Me.ButtonClose)
        Me.Panel1.Controls.Add(Me.ButtonNormal)
        Me.Panel1.Controls.Add(Me.LabelHead)
        Me.Panel1.Controls.Add(Me.ButtonMax)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1270, 20)
        Me.Panel1.TabIndex = 14
        '
        'DiffussionEN13788ToolStripMenuItem
        '
        Me.DiffussionEN13788ToolStripMenuItem.Name = "DiffussionEN13788ToolStripMenuItem"
        Me.DiffussionEN13788ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.DiffussionEN13788ToolStripMenuItem.Text = "Diffussion (EN13788)"
        '
        'RoToolStripMenuItem
        '
        Me.RoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.EN13788ToolStripMenuItem1, Me.GNToolStripMenuItem1, Me.CorrectionsToolStripMenuItem1, Me.LayersToolStripMenuItem, Me.ListToolStripMenuItem})
        Me.RoToolStripMenuItem.Name = "RoToolStripMenuItem"
        Me.RoToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.RoToolStripMenuItem.Text = "Romania"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'EN13788ToolStripMenuItem1
        '
        Me.EN13788ToolStripMenuItem1.Name = "EN13788ToolStripMenuItem1"
        Me.EN13788ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.EN13788ToolStripMenuItem1.Text = "EN13788"
        '
        'GNToolStripMenuItem1
        '
        Me.GNToolStripMenuItem1.Name = "GNToolStripMenuItem1"
        Me.GNToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.GNToolStripMenuItem1.Text = "GN"
        '
        'CorrectionsToolStripMenuItem1
        '
        Me.CorrectionsToolStripMenuItem1.Name = "CorrectionsToolStripMenuItem1"
        Me.CorrectionsToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CorrectionsToolStripMenuItem1.Text = "Corrections"
        '
        'LayersToolStripMenuItem
        '
        Me.LayersToolStripMenuItem.Name = "LayersToolStripMenuItem"
        Me.LayersToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LayersToolStripMenuItem.Text = "Layers"
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ListToolStripMenuItem.Text = "List"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1270, 758)
        Me.ControlBox = false
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip)
        Me.DoubleBuffered = true
        Me.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.IsMdiContainer = true
        Me.MainMenuStrip = Me.MenuStrip
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "MDIParent1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " kt2"
        Me.MenuStrip.ResumeLayout(false)
        Me.MenuStrip.PerformLayout
        Me.ToolStrip.ResumeLayout(false)
        Me.ToolStrip.PerformLayout
        Me.StatusStrip.ResumeLayout(false)
        Me.StatusStrip.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
#End Region

End Class
