Partial Class FormEnPasos
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEnPasos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.Name = "TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje"
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal2GodisnjaPotrebnaToplotaZaGrejanje.TabIndex = 67
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Location = New System.Drawing.Point(410, 48)
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Name = "TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje"
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.Size = New System.Drawing.Size(137, 25)
        Me.TextBoxVal1GodisnjaPotrebnaToplotaZaGrejanje.TabIndex = 66
        Me.TextBoxGodisnjaEmisijaCO2.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaEmisijaCO2.Enabled = False
        Me.TextBoxGodisnjaEmisijaCO2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaEmisijaCO2.Location = New System.Drawing.Point(9, 291)
        Me.TextBoxGodisnjaEmisijaCO2.Name = "TextBoxGodisnjaEmisijaCO2"
        Me.TextBoxGodisnjaEmisijaCO2.ReadOnly = True
        Me.TextBoxGodisnjaEmisijaCO2.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaEmisijaCO2.TabIndex = 65
        Me.TextBoxGodisnjaEmisijaCO2.Text = "Godišnja emisija CO2   [kg/a]; [kg/m²a]"
        Me.TextBoxGodisnjaPrimarnaEnergija.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaPrimarnaEnergija.Enabled = False
        Me.TextBoxGodisnjaPrimarnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaPrimarnaEnergija.Location = New System.Drawing.Point(9, 256)
        Me.TextBoxGodisnjaPrimarnaEnergija.Name = "TextBoxGodisnjaPrimarnaEnergija"
        Me.TextBoxGodisnjaPrimarnaEnergija.ReadOnly = True
        Me.TextBoxGodisnjaPrimarnaEnergija.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaPrimarnaEnergija.TabIndex = 64
        Me.TextBoxGodisnjaPrimarnaEnergija.Text = "Godišnja primarna energija    Eprim"
        Me.TextBoxGodisnjaIsporucenaEnergija.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaIsporucenaEnergija.Enabled = False
        Me.TextBoxGodisnjaIsporucenaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaIsporucenaEnergija.Location = New System.Drawing.Point(9, 222)
        Me.TextBoxGodisnjaIsporucenaEnergija.Name = "TextBoxGodisnjaIsporucenaEnergija"
        Me.TextBoxGodisnjaIsporucenaEnergija.ReadOnly = True
        Me.TextBoxGodisnjaIsporucenaEnergija.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaIsporucenaEnergija.TabIndex = 63
        Me.TextBoxGodisnjaIsporucenaEnergija.Text = "Godišnja isporucena energija    Edel"
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.Enabled = False
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.Location = New System.Drawing.Point(9, 187)
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.Name = "TextBoxGodisnjaPotrebnaToplotnaEnergija"
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.ReadOnly = True
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.TabIndex = 62
        Me.TextBoxGodisnjaPotrebnaToplotnaEnergija.Text = "Godišnja potrebna toplotna energija    QH"
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.Enabled = False
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.Location = New System.Drawing.Point(9, 152)
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.Name = "TextBoxGodisnjiToplotniGubiciSistemaSTV"
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.ReadOnly = True
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.TabIndex = 61
        Me.TextBoxGodisnjiToplotniGubiciSistemaSTV.Text = "Godišnji toplotni gubici sistema za pripremu STV      Qw,ls"
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Enabled = False
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Location = New System.Drawing.Point(9, 118)
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Name = "TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje"
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.ReadOnly = True
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.TabIndex = 60
        Me.TextBoxGodisnjiToplotniGubiciSistemaZaGrejanje.Text = "Godišnji toplotni gubici sistema za grejanje      QH,ls"
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.Enabled = False
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.Location = New System.Drawing.Point(9, 83)
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.Name = "TextBoxGodisnjaPotrebnaToplotaZaSTV"
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.ReadOnly = True
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.TabIndex = 59
        Me.TextBoxGodisnjaPotrebnaToplotaZaSTV.Text = "Godišnja potrebna toplota za pripremu STV      Qw"
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.BackColor = System.Drawing.Color.White
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Enabled = False
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Location = New System.Drawing.Point(9, 48)
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Name = "TextBoxGodisnjaPotrebnaToplotaZaGrejanje"
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.ReadOnly = True
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Size = New System.Drawing.Size(395, 22)
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.TabIndex = 58
        Me.TextBoxGodisnjaPotrebnaToplotaZaGrejanje.Text = "Godišnja potrebna toplota za grejanje        QH,nd"
        Me.TextBoxEnergetskePotrebeZgrade.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxEnergetskePotrebeZgrade.Enabled = False
        Me.TextBoxEnergetskePotrebeZgrade.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnergetskePotrebeZgrade.Location = New System.Drawing.Point(9, 14)
        Me.TextBoxEnergetskePotrebeZgrade.Name = "TextBoxEnergetskePotrebeZgrade"
        Me.TextBoxEnergetskePotrebeZgrade.ReadOnly = True
        Me.TextBoxEnergetskePotrebeZgrade.Size = New System.Drawing.Size(395, 25)
        Me.TextBoxEnergetskePotrebeZgrade.TabIndex = 2
        Me.TextBoxEnergetskePotrebeZgrade.Text = "Energetske potrebe zgrade"
        Me.TabPage4a.BackColor = System.Drawing.Color.White
        Me.TabPage4a.Controls.Add(Me.GroupBox4_1)
        Me.TabPage4a.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4a.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4a.Name = "TabPage4a"
        Me.TabPage4a.Size = New System.Drawing.Size(816, 614)
        Me.TabPage4a.TabIndex = 4
        Me.TabPage4a.Text = "str.4/1"
        Me.GroupBox4_1.Controls.Add(Me.TextBoxPredlogMeraZaUnapredjenje)
        Me.GroupBox4_1.Controls.Add(Me.DataGridPredlogMera)
        Me.GroupBox4_1.Location = New System.Drawing.Point(13, 10)
        Me.GroupBox4_1.Name = "GroupBox4_1"
        Me.GroupBox4_1.Size = New System.Drawing.Size(789, 590)
        Me.GroupBox4_1.TabIndex = 6
        Me.GroupBox4_1.TabStop = False
        Me.TextBoxPredlogMeraZaUnapredjenje.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxPredlogMeraZaUnapredjenje.Enabled = False
        Me.TextBoxPredlogMeraZaUnapredjenje.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPredlogMeraZaUnapredjenje.Location = New System.Drawing.Point(6, 21)
        Me.TextBoxPredlogMeraZaUnapredjenje.Name = "TextBoxPredlogMeraZaUnapredjenje"
        Me.TextBoxPredlogMeraZaUnapredjenje.Size = New System.Drawing.Size(760, 25)
        Me.TextBoxPredlogMeraZaUnapredjenje.TabIndex = 4
        Me.TextBoxPredlogMeraZaUnapredjenje.Text = "Predlog mera za unapredjenje energetske efikasnоsti zgrade"
        Me.DataGridPredlogMera.AllowUserToAddRows = False
        Me.DataGridPredlogMera.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridPredlogMera.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnBr, Me.ColumnOpisMere})
        Me.DataGridPredlogMera.Location = New System.Drawing.Point(6, 52)
        Me.DataGridPredlogMera.Name = "DataGridPredlogMera"
        Me.DataGridPredlogMera.Size = New System.Drawing.Size(760, 524)
        Me.DataGridPredlogMera.TabIndex = 5
        Me.ColumnBr.HeaderText = "br."
        Me.ColumnBr.Name = "ColumnBr"
        Me.ColumnBr.ReadOnly = True
        Me.ColumnBr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBr.Width = 60
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnOpisMere.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColumnOpisMere.HeaderText = "Opis mere"
        Me.ColumnOpisMere.Name = "ColumnOpisMere"
        Me.ColumnOpisMere.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOpisMere.Width = 600
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.TextBoxObjasnjenjeTehnickihPojmova)
        Me.TabPage5.Controls.Add(Me.DataGridView1)
        Me.TabPage5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(816, 614)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "str.5"
        Me.TextBoxObjasnjenjeTehnickihPojmova.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxObjasnjenjeTehnickihPojmova.Enabled = False
        Me.TextBoxObjasnjenjeTehnickihPojmova.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxObjasnjenjeTehnickihPojmova.Location = New System.Drawing.Point(19, 14)
        Me.TextBoxObjasnjenjeTehnickihPojmova.Name = "TextBoxObjasnjenjeTehnickihPojmova"
        Me.TextBoxObjasnjenjeTehnickihPojmova.Size = New System.Drawing.Size(760, 25)
        Me.TextBoxObjasnjenjeTehnickihPojmova.TabIndex = 3
        Me.TextBoxObjasnjenjeTehnickihPojmova.Text = "Objašnjenje tehničkih pojmova"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPojam, Me.ColumnOznaka, Me.ColumnTumacenje})
        Me.DataGridView1.Location = New System.Drawing.Point(19, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(760, 524)
        Me.DataGridView1.TabIndex = 0
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnPojam.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnPojam.HeaderText = "Pojam"
        Me.ColumnPojam.Name = "ColumnPojam"
        Me.ColumnPojam.ReadOnly = True
        Me.ColumnPojam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPojam.Width = 250
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnOznaka.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnOznaka.HeaderText = "Oznaka [jedinice]"
        Me.ColumnOznaka.Name = "ColumnOznaka"
        Me.ColumnOznaka.ReadOnly = True
        Me.ColumnOznaka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnOznaka.Width = 110
        Me.ColumnTumacenje.HeaderText = "Tumačenje"
        Me.ColumnTumacenje.Name = "ColumnTumacenje"
        Me.ColumnTumacenje.ReadOnly = True
        Me.ColumnTumacenje.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTumacenje.Width = 600
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(120, 391)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(572, 24)
        Me.TextBox1.TabIndex = 54
        Me.TextBox1.Text = "Sezonski prekid u radu sistema (dana u sezoni)"
        Me.TextBox2.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(698, 363)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(161, 24)
        Me.TextBox2.TabIndex = 53
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(120, 365)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(572, 24)
        Me.TextBox3.TabIndex = 52
        Me.TextBox3.Text = "Nedeljni prekid u radu sistema (dana u nedelji)"
        Me.TextBox4.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(698, 338)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(161, 24)
        Me.TextBox4.TabIndex = 51
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(120, 340)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(572, 24)
        Me.TextBox5.TabIndex = 50
        Me.TextBox5.Text = "Dnevni prekid u radu sistema (sati u danu)"
        Me.TextBox6.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(698, 312)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(161, 24)
        Me.TextBox6.TabIndex = 49
        Me.TextBox6.Text = "ne"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(547, 314)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox1.TabIndex = 48
        Me.CheckBox1.Text = "Ne"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(120, 314)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(421, 24)
        Me.TextBox7.TabIndex = 47
        Me.TextBox7.Text = "Lokalna regulacija toplotnog učinka   (da/ne)"
        Me.TextBox8.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(698, 287)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(161, 24)
        Me.TextBox8.TabIndex = 46
        Me.TextBox8.Text = "ne"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(547, 289)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox2.TabIndex = 45
        Me.CheckBox2.Text = "Ne"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(120, 288)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(421, 24)
        Me.TextBox9.TabIndex = 44
        Me.TextBox9.Text = "Centralna regulacija toplotnog učinka   (da/ne)"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(547, 266)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox3.TabIndex = 43
        Me.CheckBox3.Text = "Ne"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.TextBox10.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(698, 262)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(161, 24)
        Me.TextBox10.TabIndex = 42
        Me.TextBox10.Text = "ne"
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(120, 262)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(421, 24)
        Me.TextBox11.TabIndex = 41
        Me.TextBox11.Text = "Automatska regulacija rada kotla-izvora   (da/ne)"
        Me.TextBox12.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox12.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(120, 232)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(739, 24)
        Me.TextBox12.TabIndex = 40
        Me.TextBox12.Text = "Podaci o načinu regulacije"
        Me.TextBox13.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(698, 202)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(161, 24)
        Me.TextBox13.TabIndex = 39
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(120, 202)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(572, 24)
        Me.TextBox14.TabIndex = 38
        Me.TextBox14.Text = "Emisija CO₂   [kg/m²a]"
        Me.TextBox15.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(698, 176)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(161, 24)
        Me.TextBox15.TabIndex = 37
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(120, 176)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(572, 24)
        Me.TextBox16.TabIndex = 36
        Me.TextBox16.Text = "Donja toplotna moć     [kWh/kg] [kWh/m3]"
        Me.TextBox17.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(557, 150)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(302, 24)
        Me.TextBox17.TabIndex = 35
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(120, 150)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(431, 24)
        Me.TextBox18.TabIndex = 34
        Me.TextBox18.Text = "Energent"
        Me.TextBox19.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(698, 124)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(161, 24)
        Me.TextBox19.TabIndex = 33
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(120, 124)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(572, 24)
        Me.TextBox20.TabIndex = 32
        Me.TextBox20.Text = "Godina ugradnje"
        Me.TextBox21.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(698, 98)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(161, 24)
        Me.TextBox21.TabIndex = 31
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(120, 98)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(572, 24)
        Me.TextBox22.TabIndex = 30
        Me.TextBox22.Text = "Efikasnost, stepen korisnosti  [%]"
        Me.TextBox23.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(698, 73)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(161, 24)
        Me.TextBox23.TabIndex = 29
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(120, 72)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(572, 24)
        Me.TextBox24.TabIndex = 28
        Me.TextBox24.Text = "Instalisani kapacitet   [kW]"
        Me.TextBox25.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(698, 47)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(161, 24)
        Me.TextBox25.TabIndex = 27
        Me.ComboBox1.BackColor = System.Drawing.Color.Aqua
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"-", "Kotao", "Toplotna podstanica", "Toplotna pumpa"})
        Me.ComboBox1.Location = New System.Drawing.Point(547, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(145, 23)
        Me.ComboBox1.TabIndex = 26
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(120, 46)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(421, 24)
        Me.TextBox26.TabIndex = 24
        Me.TextBox26.Text = "Uredjaj koji se koristi kao izvor (kotao, toplotna podstanica, toplotna pumpa)"
        Me.TextBox27.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox27.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(120, 16)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(739, 24)
        Me.TextBox27.TabIndex = 1
        Me.TextBox27.Text = "Podaci o sistemu grejanja"
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 648)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(928, 22)
        Me.StatusStrip1.TabIndex = 277
        Me.StatusStrip1.Text = "StatusStrip6"
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(27, 17)
        Me.ToolStripStatusLabel1.Text = "opis"
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonStr_4)
        Me.Panel1.Controls.Add(Me.ButtonStr_3)
        Me.Panel1.Controls.Add(Me.LabelStrane)
        Me.Panel1.Controls.Add(Me.ButtonStr_8)
        Me.Panel1.Controls.Add(Me.ButtonStr_7)
        Me.Panel1.Controls.Add(Me.ButtonStr_6)
        Me.Panel1.Controls.Add(Me.ButtonStr_2)
        Me.Panel1.Controls.Add(Me.ButtonStr_1)
        Me.Panel1.Controls.Add(Me.ButtonStr_5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(102, 648)
        Me.Panel1.TabIndex = 278
        Me.ButtonStr_4.BackColor = System.Drawing.Color.White
        Me.ButtonStr_4.BackgroundImage = My.Resources.Resources.pasos2_2_dole
        Me.ButtonStr_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonStr_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_4.Location = New System.Drawing.Point(12, 197)
        Me.ButtonStr_4.Name = "ButtonStr_4"
        Me.ButtonStr_4.Size = New System.Drawing.Size(74, 53)
        Me.ButtonStr_4.TabIndex = 3
        Me.ButtonStr_4.Text = "2/2"
        Me.ButtonStr_4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonStr_4.UseVisualStyleBackColor = False
        Me.ButtonStr_3.BackColor = System.Drawing.Color.White
        Me.ButtonStr_3.BackgroundImage = My.Resources.Resources.pasos2_2_gore
        Me.ButtonStr_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonStr_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_3.Location = New System.Drawing.Point(12, 153)
        Me.ButtonStr_3.Name = "ButtonStr_3"
        Me.ButtonStr_3.Size = New System.Drawing.Size(74, 48)
        Me.ButtonStr_3.TabIndex = 2
        Me.ButtonStr_3.Text = "2/1"
        Me.ButtonStr_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonStr_3.UseVisualStyleBackColor = False
        Me.LabelStrane.AutoSize = True
        Me.LabelStrane.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStrane.ForeColor = System.Drawing.Color.Turquoise
        Me.LabelStrane.Location = New System.Drawing.Point(11, 8)
        Me.LabelStrane.Name = "LabelStrane"
        Me.LabelStrane.Size = New System.Drawing.Size(60, 20)
        Me.LabelStrane.TabIndex = 8
        Me.LabelStrane.Text = "Stranice"
        Me.ButtonStr_8.BackColor = System.Drawing.Color.White
        Me.ButtonStr_8.BackgroundImage = My.Resources.Resources.pasos2_5
        Me.ButtonStr_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonStr_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_8.Location = New System.Drawing.Point(11, 499)
        Me.ButtonStr_8.Name = "ButtonStr_8"
        Me.ButtonStr_8.Size = New System.Drawing.Size(74, 94)
        Me.ButtonStr_8.TabIndex = 7
        Me.ButtonStr_8.Text = "5"
        Me.ButtonStr_8.UseVisualStyleBackColor = False
        Me.ButtonStr_7.BackColor = System.Drawing.Color.White
        Me.ButtonStr_7.BackgroundImage = My.Resources.Resources.pasos2_4
        Me.ButtonStr_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonStr_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_7.Location = New System.Drawing.Point(11, 387)
        Me.ButtonStr_7.Name = "ButtonStr_7"
        Me.ButtonStr_7.Size = New System.Drawing.Size(74, 94)
        Me.ButtonStr_7.TabIndex = 6
        Me.ButtonStr_7.Text = "4"
        Me.ButtonStr_7.UseVisualStyleBackColor = False
        Me.ButtonStr_6.BackColor = System.Drawing.Color.White
        Me.ButtonStr_6.BackgroundImage = My.Resources.Resources.pasos2_3_dole
        Me.ButtonStr_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonStr_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_6.Location = New System.Drawing.Point(12, 311)
        Me.ButtonStr_6.Name = "ButtonStr_6"
        Me.ButtonStr_6.Size = New System.Drawing.Size(74, 56)
        Me.ButtonStr_6.TabIndex = 5
        Me.ButtonStr_6.Text = "3/2"
        Me.ButtonStr_6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonStr_6.UseVisualStyleBackColor = False
        Me.ButtonStr_2.BackColor = System.Drawing.Color.White
        Me.ButtonStr_2.BackgroundImage = My.Resources.Resources.pasos2_1_dole
        Me.ButtonStr_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonStr_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_2.Location = New System.Drawing.Point(12, 97)
        Me.ButtonStr_2.Name = "ButtonStr_2"
        Me.ButtonStr_2.Size = New System.Drawing.Size(74, 42)
        Me.ButtonStr_2.TabIndex = 1
        Me.ButtonStr_2.Text = "1/2"
        Me.ButtonStr_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonStr_2.UseVisualStyleBackColor = False
        Me.ButtonStr_1.BackColor = System.Drawing.Color.White
        Me.ButtonStr_1.BackgroundImage = My.Resources.Resources.pasos2_1
        Me.ButtonStr_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonStr_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_1.ForeColor = System.Drawing.Color.Red
        Me.ButtonStr_1.Location = New System.Drawing.Point(12, 45)
        Me.ButtonStr_1.Name = "ButtonStr_1"
        Me.ButtonStr_1.Size = New System.Drawing.Size(74, 93)
        Me.ButtonStr_1.TabIndex = 0
        Me.ButtonStr_1.Text = "1/1"
        Me.ButtonStr_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonStr_1.UseVisualStyleBackColor = False
        Me.ButtonStr_5.BackColor = System.Drawing.Color.White
        Me.ButtonStr_5.BackgroundImage = My.Resources.Resources.pasos2_3
        Me.ButtonStr_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonStr_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonStr_5.Location = New System.Drawing.Point(12, 267)
        Me.ButtonStr_5.Name = "ButtonStr_5"
        Me.ButtonStr_5.Size = New System.Drawing.Size(74, 100)
        Me.ButtonStr_5.TabIndex = 4
        Me.ButtonStr_5.Text = "3/1"
        Me.ButtonStr_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonStr_5.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(944, 667)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEnPasos"
        Me.Text = "Energetski pasoš"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1a.ResumeLayout(False)
        Me.TabPage1a.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewEnergetskiRazred, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1b.ResumeLayout(False)
        Me.TabPage1b.PerformLayout()
        Me.TabPage2a.ResumeLayout(False)
        Me.TabPage2a.PerformLayout()
        Me.GroupBoxIzvorEnergijeZaVentilaciju.ResumeLayout(False)
        Me.GroupBoxIzvorEnergijeZaVentilaciju.PerformLayout()
        Me.GroupBoxIzvorEnergijeZaHladjenje.ResumeLayout(False)
        Me.GroupBoxIzvorEnergijeZaHladjenje.PerformLayout()
        Me.GroupBoxToplotniIzvorSTV.ResumeLayout(False)
        Me.GroupBoxToplotniIzvorSTV.PerformLayout()
        Me.GroupBoxToplotniIzvor.ResumeLayout(False)
        Me.GroupBoxToplotniIzvor.PerformLayout()
        Me.TabPage2b.ResumeLayout(False)
        Me.TabPage2b.PerformLayout()
        CType(Me.DataGridPozicije, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3a.ResumeLayout(False)
        Me.GroupBox3_1.ResumeLayout(False)
        Me.GroupBox3_1.PerformLayout()
        Me.TabPage3b.ResumeLayout(False)
        Me.GroupBox3_2.ResumeLayout(False)
        Me.GroupBox3_2.PerformLayout()
        Me.TabPage4a.ResumeLayout(False)
        Me.GroupBox4_1.ResumeLayout(False)
        Me.GroupBox4_1.PerformLayout()
        CType(Me.DataGridPredlogMera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
