<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sfHelp))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("O programu")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Novi projekat")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Snimanje projekta")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Otvaranje projekta")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tip zgrade")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Namena zgrade")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Namena zgrade za odredjivanje Energetskog razreda")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Linkovanje raster slika")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("O projektu...", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lokacija")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrsta zgrade")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Položaj zgrade")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Broj izloženih fasada")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Uticaj Vetra", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12, TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projekat", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode9, TreeNode10, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrste konstrukcija")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kreiranje novog sklopa")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Imenovanje novog sklopa")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Osobine novog sklopa")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Biblioteka sklopova")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sklop preuzet iz biblioteke")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Površina sklopa")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Brisanje sklopa")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Slika koja reprezentuje sklop")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Slike prema orijentaciji")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Linkovanje slika", New System.Windows.Forms.TreeNode() {TreeNode24, TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Slojevi")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Promene sloja")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Materijali")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Heterogen sloj")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Homogen sloj")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rad sa strukturom sklopa", New System.Windows.Forms.TreeNode() {TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31})
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dijagram temperatura")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Difuzija, kondezacija, isušivanje")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Letnji režim")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sklopovi", New System.Windows.Forms.TreeNode() {TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode26, TreeNode32, TreeNode33, TreeNode34, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Struktura površina omotača")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Struktura transmisionih gubitaka kroz omotač")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Omotač", New System.Windows.Forms.TreeNode() {TreeNode37, TreeNode38})
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transmisioni gubici")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ventilacioni gubici")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Toplotni gubici", New System.Windows.Forms.TreeNode() {TreeNode40, TreeNode41})
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Solarni dobici")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Interni dobici (od ljudi i el.opreme)")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Toplotni dobici", New System.Windows.Forms.TreeNode() {TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Energetski razred")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Primarna energija")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Toplotni bilans", New System.Windows.Forms.TreeNode() {TreeNode42, TreeNode45, TreeNode46, TreeNode47})
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.WebBrowser1 = New ClassHelpBrowser
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(804, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Početna strana"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Predhodna strana"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Sledeća strana"
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(3, 3)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Oprogramu"
        TreeNode1.Text = "O programu"
        TreeNode2.Name = "NoviProjekat"
        TreeNode2.Text = "Novi projekat"
        TreeNode3.Name = "SnimanjeProjekta"
        TreeNode3.Text = "Snimanje projekta"
        TreeNode4.Name = "OtvaranjeProjekta"
        TreeNode4.Text = "Otvaranje projekta"
        TreeNode5.Name = "TipZgrade"
        TreeNode5.Text = "Tip zgrade"
        TreeNode6.Name = "NamenaZgrade"
        TreeNode6.Text = "Namena zgrade"
        TreeNode7.Name = "NamenaZgradeZaEnRazred"
        TreeNode7.Text = "Namena zgrade za odredjivanje Energetskog razreda"
        TreeNode8.Name = "Link1"
        TreeNode8.Text = "Linkovanje raster slika"
        TreeNode9.Name = "Oprojektu"
        TreeNode9.Text = "O projektu..."
        TreeNode10.Name = "Lokacija"
        TreeNode10.Text = "Lokacija"
        TreeNode11.Name = "Vetar1"
        TreeNode11.Text = "Vrsta zgrade"
        TreeNode12.Name = "Vetar2"
        TreeNode12.Text = "Položaj zgrade"
        TreeNode13.Name = "Vetar3"
        TreeNode13.Text = "Broj izloženih fasada"
        TreeNode14.Name = "Vetar"
        TreeNode14.Text = "Uticaj Vetra"
        TreeNode15.Name = "Projekat"
        TreeNode15.Text = "Projekat"
        TreeNode16.Name = "VrsteKonstrukcija"
        TreeNode16.Text = "Vrste konstrukcija"
        TreeNode17.Name = "NoviSklop1"
        TreeNode17.Text = "Kreiranje novog sklopa"
        TreeNode18.Name = "NoviSklop2"
        TreeNode18.Text = "Imenovanje novog sklopa"
        TreeNode19.Name = "NoviSklop3"
        TreeNode19.Text = "Osobine novog sklopa"
        TreeNode20.Name = "NoviSklop5"
        TreeNode20.Text = "Biblioteka sklopova"
        TreeNode21.Name = "NoviSklop6"
        TreeNode21.Text = "Sklop preuzet iz biblioteke"
        TreeNode22.Name = "NoviSklop7"
        TreeNode22.Text = "Površina sklopa"
        TreeNode23.Name = "deleteSklop"
        TreeNode23.Text = "Brisanje sklopa"
        TreeNode24.Name = "NoviSklop8"
        TreeNode24.Text = "Slika koja reprezentuje sklop"
        TreeNode25.Name = "NoviSklop9"
        TreeNode25.Text = "Slike prema orijentaciji"
        TreeNode26.Name = "Node2"
        TreeNode26.Text = "Linkovanje slika"
        TreeNode27.Name = "Slojevi"
        TreeNode27.Text = "Slojevi"
        TreeNode28.Name = "EditSloja"
        TreeNode28.Text = "Promene sloja"
        TreeNode29.Name = "Materijali"
        TreeNode29.Text = "Materijali"
        TreeNode30.Name = "HeterogenSloj"
        TreeNode30.Text = "Heterogen sloj"
        TreeNode31.Name = "HomogenSloj"
        TreeNode31.Text = "Homogen sloj"
        TreeNode32.Name = "struktura"
        TreeNode32.Text = "Rad sa strukturom sklopa"
        TreeNode33.Name = "DijagramTemperatura"
        TreeNode33.Text = "Dijagram temperatura"
        TreeNode34.Name = "DijagramDifuzije"
        TreeNode34.Text = "Difuzija, kondezacija, isušivanje"
        TreeNode35.Name = "LetnjiRezim"
        TreeNode35.Text = "Letnji režim"
        TreeNode36.Name = "Sklopovi"
        TreeNode36.Text = "Sklopovi"
        TreeNode37.Name = "Omotac1"
        TreeNode37.Text = "Struktura površina omotača"
        TreeNode38.Name = "Omotac2"
        TreeNode38.Text = "Struktura transmisionih gubitaka kroz omotač"
        TreeNode39.Name = "Omotac"
        TreeNode39.Text = "Omotač"
        TreeNode40.Name = "TransmisioniGubici"
        TreeNode40.Text = "Transmisioni gubici"
        TreeNode41.Name = "VentilacioniGubici"
        TreeNode41.Text = "Ventilacioni gubici"
        TreeNode42.Name = "ToplotniGubici"
        TreeNode42.Text = "Toplotni gubici"
        TreeNode43.Name = "SolarniDobici"
        TreeNode43.Text = "Solarni dobici"
        TreeNode44.Name = "InterniDobici"
        TreeNode44.Text = "Interni dobici (od ljudi i el.opreme)"
        TreeNode45.Name = "ToplotniDobici"
        TreeNode45.Text = "Toplotni dobici"
        TreeNode46.Name = "EnergetskiRazred"
        TreeNode46.Text = "Energetski razred"
        TreeNode47.Name = "PrimarnaEnergija"
        TreeNode47.Text = "Primarna energija"
        TreeNode48.Name = "ToplotniBilans"
        TreeNode48.Text = "Toplotni bilans"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode15, TreeNode16, TreeNode36, TreeNode39, TreeNode48})
        Me.TreeView1.Size = New System.Drawing.Size(210, 547)
        Me.TreeView1.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(224, 580)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TreeView1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(216, 553)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Teme"
        Me.TabPage1.ToolTipText = "Teme"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Book_openHS.png")
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(224, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(580, 580)
        Me.WebBrowser1.TabIndex = 3
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.Black
        Me.Splitter1.Location = New System.Drawing.Point(224, 25)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(5, 580)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'sfHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(804, 605)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "sfHelp"
        Me.Text = "Help"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents WebBrowser1 As ClassHelpBrowser
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
End Class
