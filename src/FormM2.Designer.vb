<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormM2
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kontaktna fasada-zid opeka 25 cm")
    Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kontaktna fasada-zid blok 19 cm")
    Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sendvič zid 25+10+12")
    Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neventilisana fasada")
    Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aquapanel nevent.")
    Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aquapanel vent.")
    Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("neizolovana")
    Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("izolovana sa 10cm")
    Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opeka puna 25", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8})
    Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("neizolovana")
    Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("izolovana sa 10cm")
    Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opeka puna 38", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11})
    Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("neizolovan")
    Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("izolovan sa 10cm")
    Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opekarski blok 19", New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode14})
    Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("neizolovan")
    Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("izolovan sa 10cm")
    Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opekarski blok 25", New System.Windows.Forms.TreeNode() {TreeNode16, TreeNode17})
    Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("neizolovan")
    Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("izolovan sa 10cm")
    Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Betonski blok 19cm", New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20})
    Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Izolovan sa 15cm")
    Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Izolovan sa 15cm, obzidan opekom 12cm")
    Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Armirani beton", New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23})
    Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zidovi fasadni", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode9, TreeNode12, TreeNode15, TreeNode18, TreeNode21, TreeNode24})
    Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kontaktna fasada")
    Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dilatacioni zid", New System.Windows.Forms.TreeNode() {TreeNode26})
    Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opeka suplja izolovana")
    Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W 115a")
    Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W 115b")
    Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid prema negrejanom stepenistu", New System.Windows.Forms.TreeNode() {TreeNode28, TreeNode29, TreeNode30})
    Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Izolovan blok")
    Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Izolovan blok GK")
    Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W 112")
    Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W 113")
    Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W 115a")
    Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("W 115b")
    Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zid izmedju grejanih prostora razlicitih korisnika", New System.Windows.Forms.TreeNode() {TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37})
    Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov - laka krovna konstrukcija")
    Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov neprohodan - LMT tavanica")
    Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov - AB ploča")
    Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov - AB ploča - Urbanscape Zeleni krov")
    Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ravan krov", New System.Windows.Forms.TreeNode() {TreeNode39, TreeNode40, TreeNode41, TreeNode42})
    Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("kosi krov LDS sistem standard")
    Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("kosi krov LDS sistem sanacija spolja DDP")
    Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("puna ploca")
    Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LMT ")
    Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kos krov", New System.Windows.Forms.TreeNode() {TreeNode44, TreeNode45, TreeNode46, TreeNode47})
    Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ploca izolovana")
    Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LMT izolovana")
    Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna k. iznad spoljnog vazduha", New System.Windows.Forms.TreeNode() {TreeNode49, TreeNode50})
    Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("puna ploca 10, izolovana sa 12cm")
    Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Romania pod 1")
    Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Podovi na tlu", New System.Windows.Forms.TreeNode() {TreeNode52, TreeNode53})
    Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Betonski zid , unutrasnja termoizolacija")
    Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Betonski zid, spoljasnja termoizolacija")
    Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zidovi u tlu", New System.Windows.Forms.TreeNode() {TreeNode55, TreeNode56})
    Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa razdvojenim krilima")
    Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa spojenim krilima")
    Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni jednostruki sa jednostrukim staklom")
    Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni jednostruki sa dvostrukim staklom")
    Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa dvoslojnim staklo paketom 4+12+4")
    Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa dvoslojnim staklo paketom 6+12+6")
    Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa troslojnim staklo paketom 6+12+6+12+6")
    Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa niskoemieionim dvoslojnim staklo paketom 4+12+4")
    Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("drveni sa niskoemisionim dvoslojnim staklo paketom 4+12+4 sa kriptonom")
    Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drveni", New System.Windows.Forms.TreeNode() {TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63, TreeNode64, TreeNode65, TreeNode66})
    Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PVC petokomorni sa dvoslojnim staklo paketom 4+12+4")
    Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PVC petokomorni sa dvoslojnim staklo paketom 6+12+6")
    Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PVC šestokomorni sa niskoemisionim dvoslojnim staklo paketom 4+12+4")
    Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PVC šestokomorni sa niskoemisionim dvoslojnim staklo paketom 4+12+4 sa kriptonom")
    Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PVC šestokomorni sa niskoemisionim troslojnim staklo paketom 4+8+4+8+4 sa kriptonom")
    Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PVC", New System.Windows.Forms.TreeNode() {TreeNode68, TreeNode69, TreeNode70, TreeNode71, TreeNode72})
    Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski ram sa termičkim prekidom, dvoslojni staklo paket 4+12+4")
    Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski ram sa termičkim prekidom, dvoslojni staklo paket 6+16+6")
    Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski ram sa termičkim prekidom, troslojni staklo paket 6+12+6+12+6")
    Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski ram sa termičkim prekidom, niskoemisioni dvoslojni staklo paket 4+12+4")
    Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski ram sa poboljšanim termičkim prekidom, niskoemisioni dvoslojni staklo paket 4+12+4, sa kriptonom")
    Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski ram sa poboljšanim termičkim prekidom, niskoemisioni troslojni staklo paket 6+16+6+16+6, sa kriptonom")
    Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aluminijumski", New System.Windows.Forms.TreeNode() {TreeNode74, TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79})
    Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prozor - Opšti slučaj")
    Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prozori i balkonska vrata", New System.Windows.Forms.TreeNode() {TreeNode67, TreeNode73, TreeNode80, TreeNode81})
    Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drvena puna")
    Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drvena izolovana")
    Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Metalna neizolovana")
    Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Metalna izolovana")
    Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Spoljašnja", New System.Windows.Forms.TreeNode() {TreeNode83, TreeNode84, TreeNode85, TreeNode86})
    Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drvena, duplošperovana")
    Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Metalna neizolovana")
    Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Metalna izolovana")
    Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unutrašnja (prema negrejnom prostoru)", New System.Windows.Forms.TreeNode() {TreeNode88, TreeNode89, TreeNode90})
    Dim TreeNode92 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vrata", New System.Windows.Forms.TreeNode() {TreeNode87, TreeNode91})
    Dim TreeNode93 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("neprohodan tavan")
    Dim TreeNode94 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ploca izolovana sa 12cm")
    Dim TreeNode95 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LMT izolovana sa 12cm")
    Dim TreeNode96 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna k. ispod negrejanog prostora (tavana)", New System.Windows.Forms.TreeNode() {TreeNode93, TreeNode94, TreeNode95})
    Dim TreeNode97 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ploca izolovana")
    Dim TreeNode98 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ploca izolovana lamelama")
    Dim TreeNode99 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LMT izolovana")
    Dim TreeNode100 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna k. iznad negrejanog prostora", New System.Windows.Forms.TreeNode() {TreeNode97, TreeNode98, TreeNode99})
    Dim TreeNode101 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AB ploca")
    Dim TreeNode102 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LMT")
    Dim TreeNode103 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Medjuspratna izmedju grejanih prostora razlicitih korisnika", New System.Windows.Forms.TreeNode() {TreeNode101, TreeNode102})
    Me.TreeView1 = New System.Windows.Forms.TreeView
    Me.LabelTag = New System.Windows.Forms.Label
    Me.ButtonOK = New System.Windows.Forms.Button
    Me.LabelLevel = New System.Windows.Forms.Label
    Me.LabelOpis = New System.Windows.Forms.Label
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.LabelMyCode = New System.Windows.Forms.Label
    Me.PictureBoxSklop = New System.Windows.Forms.PictureBox
    Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
    Me.PropertyGridProzor = New System.Windows.Forms.PropertyGrid
    Me.Panel1 = New System.Windows.Forms.Panel
    CType(Me.PictureBoxSklop, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'TreeView1
    '
    Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TreeView1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TreeView1.Location = New System.Drawing.Point(5, 27)
    Me.TreeView1.Name = "TreeView1"
    TreeNode1.ForeColor = System.Drawing.Color.Blue
    TreeNode1.Name = "Node15"
    TreeNode1.Tag = "401"
    TreeNode1.Text = "Kontaktna fasada-zid opeka 25 cm"
    TreeNode2.ForeColor = System.Drawing.Color.Blue
    TreeNode2.Name = "Node16"
    TreeNode2.Tag = "402"
    TreeNode2.Text = "Kontaktna fasada-zid blok 19 cm"
    TreeNode3.ForeColor = System.Drawing.Color.Blue
    TreeNode3.Name = "Node17"
    TreeNode3.Tag = "403"
    TreeNode3.Text = "Sendvič zid 25+10+12"
    TreeNode4.ForeColor = System.Drawing.Color.Blue
    TreeNode4.Name = "Node18"
    TreeNode4.Tag = "404"
    TreeNode4.Text = "Neventilisana fasada"
    TreeNode5.ForeColor = System.Drawing.Color.Blue
    TreeNode5.Name = "Node19"
    TreeNode5.Tag = "410"
    TreeNode5.Text = "Aquapanel nevent."
    TreeNode6.ForeColor = System.Drawing.Color.Blue
    TreeNode6.Name = "Node20"
    TreeNode6.Tag = "411"
    TreeNode6.Text = "Aquapanel vent."
    TreeNode7.Name = "Node0"
    TreeNode7.Tag = "110"
    TreeNode7.Text = "neizolovana"
    TreeNode8.Name = "Node1"
    TreeNode8.Tag = "113"
    TreeNode8.Text = "izolovana sa 10cm"
    TreeNode9.Name = "Node1"
    TreeNode9.Tag = "0"
    TreeNode9.Text = "Opeka puna 25"
    TreeNode10.Name = "Node8"
    TreeNode10.Tag = "120"
    TreeNode10.Text = "neizolovana"
    TreeNode11.Name = "Node9"
    TreeNode11.Tag = "123"
    TreeNode11.Text = "izolovana sa 10cm"
    TreeNode12.Name = "Node2"
    TreeNode12.Tag = "0"
    TreeNode12.Text = "Opeka puna 38"
    TreeNode13.Name = "Node15"
    TreeNode13.Tag = "130"
    TreeNode13.Text = "neizolovan"
    TreeNode14.Name = "Node16"
    TreeNode14.Tag = "133"
    TreeNode14.Text = "izolovan sa 10cm"
    TreeNode15.Name = "Node14"
    TreeNode15.Tag = "0"
    TreeNode15.Text = "Opekarski blok 19"
    TreeNode16.Name = "Node23"
    TreeNode16.Tag = "140"
    TreeNode16.Text = "neizolovan"
    TreeNode17.Name = "Node24"
    TreeNode17.Tag = "143"
    TreeNode17.Text = "izolovan sa 10cm"
    TreeNode18.Name = "Node22"
    TreeNode18.Tag = "0"
    TreeNode18.Text = "Opekarski blok 25"
    TreeNode19.Name = "Node8"
    TreeNode19.Tag = "150"
    TreeNode19.Text = "neizolovan"
    TreeNode20.Name = "Node9"
    TreeNode20.Tag = "153"
    TreeNode20.Text = "izolovan sa 10cm"
    TreeNode21.Name = "Node7"
    TreeNode21.Tag = "0"
    TreeNode21.Text = "Betonski blok 19cm"
    TreeNode22.Name = "Node1"
    TreeNode22.Tag = "1025"
    TreeNode22.Text = "Izolovan sa 15cm"
    TreeNode23.Name = "Node2"
    TreeNode23.Tag = "1035"
    TreeNode23.Text = "Izolovan sa 15cm, obzidan opekom 12cm"
    TreeNode24.Name = "Node0"
    TreeNode24.Tag = "0"
    TreeNode24.Text = "Armirani beton"
    TreeNode25.Name = "Node0"
    TreeNode25.Tag = "1"
    TreeNode25.Text = "Zidovi fasadni"
    TreeNode26.Name = "Node3"
    TreeNode26.Tag = "234"
    TreeNode26.Text = "Kontaktna fasada"
    TreeNode27.Name = "Node2"
    TreeNode27.Tag = "2"
    TreeNode27.Text = "Dilatacioni zid"
    TreeNode28.Name = "Node6"
    TreeNode28.Tag = "238"
    TreeNode28.Text = "Opeka suplja izolovana"
    TreeNode29.ForeColor = System.Drawing.Color.Blue
    TreeNode29.Name = "Node4"
    TreeNode29.Tag = "502"
    TreeNode29.Text = "W 115a"
    TreeNode30.ForeColor = System.Drawing.Color.Blue
    TreeNode30.Name = "Node5"
    TreeNode30.Tag = "503"
    TreeNode30.Text = "W 115b"
    TreeNode31.Name = "Node5"
    TreeNode31.Tag = "17"
    TreeNode31.Text = "Zid prema negrejanom stepenistu"
    TreeNode32.Name = "Node1"
    TreeNode32.Tag = "236"
    TreeNode32.Text = "Izolovan blok"
    TreeNode33.Name = "Node0"
    TreeNode33.Tag = "237"
    TreeNode33.Text = "Izolovan blok GK"
    TreeNode34.ForeColor = System.Drawing.Color.Blue
    TreeNode34.Name = "Node0"
    TreeNode34.Tag = "500"
    TreeNode34.Text = "W 112"
    TreeNode35.ForeColor = System.Drawing.Color.Blue
    TreeNode35.Name = "Node1"
    TreeNode35.Tag = "501"
    TreeNode35.Text = "W 113"
    TreeNode36.ForeColor = System.Drawing.Color.Blue
    TreeNode36.Name = "Node2"
    TreeNode36.Tag = "502"
    TreeNode36.Text = "W 115a"
    TreeNode37.ForeColor = System.Drawing.Color.Blue
    TreeNode37.Name = "Node3"
    TreeNode37.Tag = "503"
    TreeNode37.Text = "W 115b"
    TreeNode38.Name = "Node0"
    TreeNode38.Tag = "3"
    TreeNode38.Text = "Zid izmedju grejanih prostora razlicitih korisnika"
    TreeNode39.ForeColor = System.Drawing.Color.Blue
    TreeNode39.Name = "Node12"
    TreeNode39.Tag = "5101"
    TreeNode39.Text = "Ravan krov - laka krovna konstrukcija"
    TreeNode40.ForeColor = System.Drawing.Color.Blue
    TreeNode40.Name = "Node13"
    TreeNode40.Tag = "5102"
    TreeNode40.Text = "Ravan krov neprohodan - LMT tavanica"
    TreeNode41.ForeColor = System.Drawing.Color.Blue
    TreeNode41.Name = "Node14"
    TreeNode41.Tag = "5103"
    TreeNode41.Text = "Ravan krov - AB ploča"
    TreeNode42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    TreeNode42.Name = "Node0"
    TreeNode42.Tag = "5104"
    TreeNode42.Text = "Ravan krov - AB ploča - Urbanscape Zeleni krov"
    TreeNode43.Name = "Node0"
    TreeNode43.Tag = "5"
    TreeNode43.Text = "Ravan krov"
    TreeNode44.ForeColor = System.Drawing.Color.Blue
    TreeNode44.Name = "Node10"
    TreeNode44.Tag = "751"
    TreeNode44.Text = "kosi krov LDS sistem standard"
    TreeNode45.ForeColor = System.Drawing.Color.Blue
    TreeNode45.Name = "Node11"
    TreeNode45.Tag = "752"
    TreeNode45.Text = "kosi krov LDS sistem sanacija spolja DDP"
    TreeNode46.Name = "Node4"
    TreeNode46.Tag = "718"
    TreeNode46.Text = "puna ploca"
    TreeNode47.Name = "Node5"
    TreeNode47.Tag = "728"
    TreeNode47.Text = "LMT "
    TreeNode48.Name = "Node1"
    TreeNode48.Tag = "7"
    TreeNode48.Text = "Kos krov"
    TreeNode49.ForeColor = System.Drawing.Color.Blue
    TreeNode49.Name = "Node9"
    TreeNode49.Tag = "9101"
    TreeNode49.Text = "Ploca izolovana"
    TreeNode50.ForeColor = System.Drawing.Color.Blue
    TreeNode50.Name = "Node2"
    TreeNode50.Tag = "9028"
    TreeNode50.Text = "LMT izolovana"
    TreeNode51.Name = "Node0"
    TreeNode51.Tag = "9"
    TreeNode51.Text = "Medjuspratna k. iznad spoljnog vazduha"
    TreeNode52.ForeColor = System.Drawing.Color.Blue
    TreeNode52.Name = "Node7"
    TreeNode52.Tag = "21050"
    TreeNode52.Text = "puna ploca 10, izolovana sa 12cm"
    TreeNode53.ForeColor = System.Drawing.Color.Red
    TreeNode53.Name = "Node0"
    TreeNode53.Tag = "21055"
    TreeNode53.Text = "Romania pod 1"
    TreeNode54.Name = "Node0"
    TreeNode54.Tag = "21"
    TreeNode54.Text = "Podovi na tlu"
    TreeNode55.Name = "Node2"
    TreeNode55.Tag = "20052"
    TreeNode55.Text = "Betonski zid , unutrasnja termoizolacija"
    TreeNode56.Name = "Node1"
    TreeNode56.Tag = "20072"
    TreeNode56.Text = "Betonski zid, spoljasnja termoizolacija"
    TreeNode57.Name = "Node1"
    TreeNode57.Tag = "20"
    TreeNode57.Text = "Zidovi u tlu"
    TreeNode58.Name = "Node5"
    TreeNode58.Tag = "100001"
    TreeNode58.Text = "drveni sa razdvojenim krilima"
    TreeNode59.Name = "Node6"
    TreeNode59.Tag = "100002"
    TreeNode59.Text = "drveni sa spojenim krilima"
    TreeNode60.Name = "Node7"
    TreeNode60.Tag = "100003"
    TreeNode60.Text = "drveni jednostruki sa jednostrukim staklom"
    TreeNode61.Name = "Node9"
    TreeNode61.Tag = "100004"
    TreeNode61.Text = "drveni jednostruki sa dvostrukim staklom"
    TreeNode62.Name = "Node11"
    TreeNode62.Tag = "100005"
    TreeNode62.Text = "drveni sa dvoslojnim staklo paketom 4+12+4"
    TreeNode63.Name = "Node12"
    TreeNode63.Tag = "100006"
    TreeNode63.Text = "drveni sa dvoslojnim staklo paketom 6+12+6"
    TreeNode64.Name = "Node14"
    TreeNode64.Tag = "100007"
    TreeNode64.Text = "drveni sa troslojnim staklo paketom 6+12+6+12+6"
    TreeNode65.Name = "Node15"
    TreeNode65.Tag = "100008"
    TreeNode65.Text = "drveni sa niskoemieionim dvoslojnim staklo paketom 4+12+4"
    TreeNode66.Name = "Node16"
    TreeNode66.Tag = "100009"
    TreeNode66.Text = "drveni sa niskoemisionim dvoslojnim staklo paketom 4+12+4 sa kriptonom"
    TreeNode67.Name = "Node2"
    TreeNode67.Tag = "0"
    TreeNode67.Text = "Drveni"
    TreeNode68.Name = "Node17"
    TreeNode68.Tag = "100010"
    TreeNode68.Text = "PVC petokomorni sa dvoslojnim staklo paketom 4+12+4"
    TreeNode69.Name = "Node18"
    TreeNode69.Tag = "100011"
    TreeNode69.Text = "PVC petokomorni sa dvoslojnim staklo paketom 6+12+6"
    TreeNode70.Name = "Node19"
    TreeNode70.Tag = "100012"
    TreeNode70.Text = "PVC šestokomorni sa niskoemisionim dvoslojnim staklo paketom 4+12+4"
    TreeNode71.Name = "Node20"
    TreeNode71.Tag = "100013"
    TreeNode71.Text = "PVC šestokomorni sa niskoemisionim dvoslojnim staklo paketom 4+12+4 sa kriptonom"
    TreeNode72.Name = "Node21"
    TreeNode72.Tag = "100014"
    TreeNode72.Text = "PVC šestokomorni sa niskoemisionim troslojnim staklo paketom 4+8+4+8+4 sa kriptonom"
    TreeNode73.Name = "Node3"
    TreeNode73.Tag = "0"
    TreeNode73.Text = "PVC"
    TreeNode74.Name = "Node0"
    TreeNode74.Tag = "100015"
    TreeNode74.Text = "Aluminijumski ram sa termičkim prekidom, dvoslojni staklo paket 4+12+4"
    TreeNode75.Name = "Node1"
    TreeNode75.Tag = "100016"
    TreeNode75.Text = "Aluminijumski ram sa termičkim prekidom, dvoslojni staklo paket 6+16+6"
    TreeNode76.Name = "Node2"
    TreeNode76.Tag = "100017"
    TreeNode76.Text = "Aluminijumski ram sa termičkim prekidom, troslojni staklo paket 6+12+6+12+6"
    TreeNode77.Name = "Node3"
    TreeNode77.Tag = "100018"
    TreeNode77.Text = "Aluminijumski ram sa termičkim prekidom, niskoemisioni dvoslojni staklo paket 4+12+4"
    TreeNode78.Name = "Node4"
    TreeNode78.Tag = "100019"
    TreeNode78.Text = "Aluminijumski ram sa poboljšanim termičkim prekidom, niskoemisioni dvoslojni sta" & _
        "klo paket 4+12+4, sa kriptonom"
    TreeNode79.Name = "Node5"
    TreeNode79.Tag = "100020"
    TreeNode79.Text = "Aluminijumski ram sa poboljšanim termičkim prekidom, niskoemisioni troslojni staklo" & _
        " paket 6+16+6+16+6, sa kriptonom"
    TreeNode80.Name = "Node4"
    TreeNode80.Tag = "0"
    TreeNode80.Text = "Aluminijumski"
    TreeNode81.Name = "Node0"
    TreeNode81.Tag = "100100"
    TreeNode81.Text = "Prozor - Opšti slučaj"
    TreeNode82.Name = "Node1"
    TreeNode82.Tag = "10"
    TreeNode82.Text = "Prozori i balkonska vrata"
    TreeNode83.Name = "Node1"
    TreeNode83.Tag = "101010"
    TreeNode83.Text = "Drvena puna"
    TreeNode84.Name = "Node8"
    TreeNode84.Tag = "101020"
    TreeNode84.Text = "Drvena izolovana"
    TreeNode85.Name = "Node9"
    TreeNode85.Tag = "101030"
    TreeNode85.Text = "Metalna neizolovana"
    TreeNode86.Name = "Node5"
    TreeNode86.Tag = "101040"
    TreeNode86.Text = "Metalna izolovana"
    TreeNode87.Name = "Node2"
    TreeNode87.Tag = "0"
    TreeNode87.Text = "Spoljašnja"
    TreeNode88.Name = "Node4"
    TreeNode88.Tag = "101110"
    TreeNode88.Text = "Drvena, duplošperovana"
    TreeNode89.Name = "Node6"
    TreeNode89.Tag = "101120"
    TreeNode89.Text = "Metalna neizolovana"
    TreeNode90.Name = "Node7"
    TreeNode90.Tag = "101130"
    TreeNode90.Text = "Metalna izolovana"
    TreeNode91.Name = "Node3"
    TreeNode91.Tag = "0"
    TreeNode91.Text = "Unutrašnja (prema negrejnom prostoru)"
    TreeNode92.Name = "Node0"
    TreeNode92.Tag = "13"
    TreeNode92.Text = "Vrata"
    TreeNode93.ForeColor = System.Drawing.Color.Blue
    TreeNode93.Name = "Node8"
    TreeNode93.Tag = "18101"
    TreeNode93.Text = "neprohodan tavan"
    TreeNode94.Name = "Node7"
    TreeNode94.Tag = "18014"
    TreeNode94.Text = "Ploca izolovana sa 12cm"
    TreeNode95.Name = "Node8"
    TreeNode95.Tag = "18024"
    TreeNode95.Text = "LMT izolovana sa 12cm"
    TreeNode96.Name = "Node6"
    TreeNode96.Tag = "18"
    TreeNode96.Text = "Medjuspratna k. ispod negrejanog prostora (tavana)"
    TreeNode97.ForeColor = System.Drawing.Color.Blue
    TreeNode97.Name = "Node4"
    TreeNode97.Tag = "19017"
    TreeNode97.Text = "Ploca izolovana"
    TreeNode98.Name = "Node0"
    TreeNode98.Tag = "19015"
    TreeNode98.Text = "Ploca izolovana lamelama"
    TreeNode99.ForeColor = System.Drawing.Color.Blue
    TreeNode99.Name = "Node5"
    TreeNode99.Tag = "19024"
    TreeNode99.Text = "LMT izolovana"
    TreeNode100.Name = "Node3"
    TreeNode100.Tag = "19"
    TreeNode100.Text = "Medjuspratna k. iznad negrejanog prostora"
    TreeNode101.Name = "Node3"
    TreeNode101.Tag = "9201"
    TreeNode101.Text = "AB ploca"
    TreeNode102.Name = "Node4"
    TreeNode102.Tag = "9211"
    TreeNode102.Text = "LMT"
    TreeNode103.Name = "Node2"
    TreeNode103.Tag = "4"
    TreeNode103.Text = "Medjuspratna izmedju grejanih prostora razlicitih korisnika"
    Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode25, TreeNode27, TreeNode31, TreeNode38, TreeNode43, TreeNode48, TreeNode51, TreeNode54, TreeNode57, TreeNode82, TreeNode92, TreeNode96, TreeNode100, TreeNode103})
    Me.TreeView1.Size = New System.Drawing.Size(519, 489)
    Me.TreeView1.TabIndex = 0
    Me.ToolTip1.SetToolTip(Me.TreeView1, "Select...")
    '
    'LabelTag
    '
    Me.LabelTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelTag.AutoSize = True
    Me.LabelTag.Font = New System.Drawing.Font("Arial Narrow", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelTag.Location = New System.Drawing.Point(3, 27)
    Me.LabelTag.Name = "LabelTag"
    Me.LabelTag.Size = New System.Drawing.Size(14, 7)
    Me.LabelTag.TabIndex = 1
    Me.LabelTag.Text = "Tag"
    '
    'ButtonOK
    '
    Me.ButtonOK.BackColor = System.Drawing.Color.DodgerBlue
    Me.ButtonOK.Cursor = System.Windows.Forms.Cursors.Hand
    Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.ButtonOK.FlatAppearance.BorderColor = System.Drawing.Color.Black
    Me.ButtonOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
    Me.ButtonOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonOK.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonOK.ForeColor = System.Drawing.Color.White
    Me.ButtonOK.Location = New System.Drawing.Point(5, 516)
    Me.ButtonOK.Name = "ButtonOK"
    Me.ButtonOK.Padding = New System.Windows.Forms.Padding(5)
    Me.ButtonOK.Size = New System.Drawing.Size(519, 39)
    Me.ButtonOK.TabIndex = 2
    Me.ButtonOK.Text = "OK import"
    Me.ToolTip1.SetToolTip(Me.ButtonOK, "Click for import")
    Me.ButtonOK.UseVisualStyleBackColor = False
    Me.ButtonOK.Visible = False
    '
    'LabelLevel
    '
    Me.LabelLevel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelLevel.AutoSize = True
    Me.LabelLevel.Font = New System.Drawing.Font("Arial Narrow", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelLevel.Location = New System.Drawing.Point(53, 27)
    Me.LabelLevel.Name = "LabelLevel"
    Me.LabelLevel.Size = New System.Drawing.Size(15, 7)
    Me.LabelLevel.TabIndex = 3
    Me.LabelLevel.Text = "level"
    '
    'LabelOpis
    '
    Me.LabelOpis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LabelOpis.Dock = System.Windows.Forms.DockStyle.Top
    Me.LabelOpis.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelOpis.Location = New System.Drawing.Point(5, 5)
    Me.LabelOpis.Name = "LabelOpis"
    Me.LabelOpis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.LabelOpis.Size = New System.Drawing.Size(519, 22)
    Me.LabelOpis.TabIndex = 4
    Me.LabelOpis.Text = "opis"
    Me.LabelOpis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ToolTip1.SetToolTip(Me.LabelOpis, "Type")
    '
    'LabelMyCode
    '
    Me.LabelMyCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelMyCode.AutoSize = True
    Me.LabelMyCode.Font = New System.Drawing.Font("Arial Narrow", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelMyCode.Location = New System.Drawing.Point(107, 27)
    Me.LabelMyCode.Name = "LabelMyCode"
    Me.LabelMyCode.Size = New System.Drawing.Size(25, 7)
    Me.LabelMyCode.TabIndex = 10
    Me.LabelMyCode.Text = "MyCode"
    Me.ToolTip1.SetToolTip(Me.LabelMyCode, "Code")
    '
    'PictureBoxSklop
    '
    Me.PictureBoxSklop.BackColor = System.Drawing.Color.White
    Me.PictureBoxSklop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBoxSklop.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.PictureBoxSklop.Location = New System.Drawing.Point(5, 252)
    Me.PictureBoxSklop.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.PictureBoxSklop.Name = "PictureBoxSklop"
    Me.PictureBoxSklop.Padding = New System.Windows.Forms.Padding(5)
    Me.PictureBoxSklop.Size = New System.Drawing.Size(519, 142)
    Me.PictureBoxSklop.TabIndex = 130
    Me.PictureBoxSklop.TabStop = False
    Me.ToolTip1.SetToolTip(Me.PictureBoxSklop, "Ilustration")
    Me.PictureBoxSklop.Visible = False
    '
    'LinkLabel1
    '
    Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.LinkLabel1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel1.Location = New System.Drawing.Point(0, 0)
    Me.LinkLabel1.Name = "LinkLabel1"
    Me.LinkLabel1.Size = New System.Drawing.Size(519, 16)
    Me.LinkLabel1.TabIndex = 135
    Me.ToolTip1.SetToolTip(Me.LinkLabel1, "Click for internet link")
    '
    'PropertyGridProzor
    '
    Me.PropertyGridProzor.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.PropertyGridProzor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PropertyGridProzor.HelpVisible = False
    Me.PropertyGridProzor.Location = New System.Drawing.Point(5, 394)
    Me.PropertyGridProzor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.PropertyGridProzor.Name = "PropertyGridProzor"
    Me.PropertyGridProzor.PropertySort = System.Windows.Forms.PropertySort.Categorized
    Me.PropertyGridProzor.Size = New System.Drawing.Size(519, 122)
    Me.PropertyGridProzor.TabIndex = 341
    Me.PropertyGridProzor.ToolbarVisible = False
    Me.PropertyGridProzor.ViewBackColor = System.Drawing.Color.White
    Me.PropertyGridProzor.Visible = False
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.LinkLabel1)
    Me.Panel1.Controls.Add(Me.LabelTag)
    Me.Panel1.Controls.Add(Me.LabelLevel)
    Me.Panel1.Controls.Add(Me.LabelMyCode)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(5, 555)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(519, 34)
    Me.Panel1.TabIndex = 342
    '
    'FormM2
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(529, 594)
    Me.Controls.Add(Me.PictureBoxSklop)
    Me.Controls.Add(Me.PropertyGridProzor)
    Me.Controls.Add(Me.TreeView1)
    Me.Controls.Add(Me.ButtonOK)
    Me.Controls.Add(Me.LabelOpis)
    Me.Controls.Add(Me.Panel1)
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "FormM2"
    Me.Padding = New System.Windows.Forms.Padding(5)
    Me.Text = "Biblioteka sklopova"
    CType(Me.PictureBoxSklop, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents LabelTag As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents LabelLevel As System.Windows.Forms.Label
    Friend WithEvents LabelOpis As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelMyCode As System.Windows.Forms.Label
    Friend WithEvents PictureBoxSklop As System.Windows.Forms.PictureBox
    Friend WithEvents PropertyGridProzor As System.Windows.Forms.PropertyGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
