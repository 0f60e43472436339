Partial Public Class FormE5
    Inherits System.Windows.Forms.Form
#Region " Component Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'LabelEnergijaUkupna
        '
        Me.LabelEnergijaUkupna.Text = "Energija ukupna"
        Me.ToolTip1.SetToolTip(Me.LabelEnergijaUkupna, "Godišnja potrebna energija za GREJANJE")
        '
        'LabelEnergijaVentilacije
        '
        Me.LabelEnergijaVentilacije.AutoSize = True
        Me.LabelEnergijaVentilacije.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergijaVentilacije.ForeColor = System.Drawing.Color.Black
        Me.LabelEnergijaVentilacije.Location = New System.Drawing.Point(31, 30)
        Me.LabelEnergijaVentilacije.Name = "LabelEnergijaVentilacije"
        Me.LabelEnergijaVentilacije.Size = New System.Drawing.Size(96, 16)
        Me.LabelEnergijaVentilacije.TabIndex = 4
        Me.LabelEnergijaVentilacije.Text = "Energija Ventilacije"
        Me.ToolTip1.SetToolTip(Me.LabelEnergijaVentilacije, "Energija za nadoknadjivanje ventilacionih gubitaka")
        '
        'LabelCO2old
        '
        Me.LabelCO2old.BackColor = System.Drawing.Color.Silver
        Me.LabelCO2old.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCO2old.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCO2old.ForeColor = System.Drawing.Color.Red
        Me.LabelCO2old.Location = New System.Drawing.Point(376, 11)
        Me.LabelCO2old.Name = "LabelCO2old"
        Me.LabelCO2old.Size = New System.Drawing.Size(90, 25)
        Me.LabelCO2old.TabIndex = 185
        Me.ToolTip1.SetToolTip(Me.LabelCO2old, "Emisija CO2")
        '
        'LabelSumaLputaPsi
        '
        Me.LabelSumaLputaPsi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSumaLputaPsi.AutoSize = True
        Me.LabelSumaLputaPsi.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSumaLputaPsi.Location = New System.Drawing.Point(321, 23)
        Me.LabelSumaLputaPsi.Name = "LabelSumaLputaPsi"
        Me.LabelSumaLputaPsi.Size = New System.Drawing.Size(37, 15)
        Me.LabelSumaLputaPsi.TabIndex = 289
        Me.LabelSumaLputaPsi.Text = "Σ(l * ψ)"
        Me.ToolTip1.SetToolTip(Me.LabelSumaLputaPsi, "Σ(l * ψ) [W/K]")
        '
        'LabelSelectedLVid
        '
        Me.LabelSelectedLVid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSelectedLVid.AutoSize = True
        Me.LabelSelectedLVid.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedLVid.Location = New System.Drawing.Point(-304, 121)
        Me.LabelSelectedLVid.Name = "LabelSelectedLVid"
        Me.LabelSelectedLVid.Size = New System.Drawing.Size(38, 15)
        Me.LabelSelectedLVid.TabIndex = 288
        Me.LabelSelectedLVid.Text = "SelLVid"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedLVid, "Selektovana linijska veza")
        '
        'LabelSelectedSklopUprirast
        '
        Me.LabelSelectedSklopUprirast.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSelectedSklopUprirast.AutoSize = True
        Me.LabelSelectedSklopUprirast.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedSklopUprirast.Location = New System.Drawing.Point(245, 23)
        Me.LabelSelectedSklopUprirast.Name = "LabelSelectedSklopUprirast"
        Me.LabelSelectedSklopUprirast.Size = New System.Drawing.Size(32, 15)
        Me.LabelSelectedSklopUprirast.TabIndex = 292
        Me.LabelSelectedSklopUprirast.Text = "prirast"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedSklopUprirast, "procentualno povecanje koeficijenta U selektovanog sklopa")
        '
        'LabelSelectedSklopID
        '
        Me.LabelSelectedSklopID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSelectedSklopID.AutoSize = True
        Me.LabelSelectedSklopID.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedSklopID.Location = New System.Drawing.Point(174, 7)
        Me.LabelSelectedSklopID.Name = "LabelSelectedSklopID"
        Me.LabelSelectedSklopID.Size = New System.Drawing.Size(15, 15)
        Me.LabelSelectedSklopID.TabIndex = 283
        Me.LabelSelectedSklopID.Text = "ID"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedSklopID, "ID selektovanog sklopa")
        '
        'LabelSelectedSklopU
        '
        Me.LabelSelectedSklopU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSelectedSklopU.AutoSize = True
        Me.LabelSelectedSklopU.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedSklopU.Location = New System.Drawing.Point(77, 23)
        Me.LabelSelectedSklopU.Name = "LabelSelectedSklopU"
        Me.LabelSelectedSklopU.Size = New System.Drawing.Size(14, 15)
        Me.LabelSelectedSklopU.TabIndex = 284
        Me.LabelSelectedSklopU.Text = "U"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedSklopU, "Osnovni koeficijenat U selektovanog sklopa")
        '
        'LabelSelectedSklopA
        '
        Me.LabelSelectedSklopA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelSelectedSklopA.AutoSize = True
        Me.LabelSelectedSklopA.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectedSklopA.Location = New System.Drawing.Point(7, 23)
        Me.LabelSelectedSklopA.Name = "LabelSelectedSklopA"
        Me.LabelSelectedSklopA.Size = New System.Drawing.Size(13, 15)
        Me.LabelSelectedSklopA.TabIndex = 290
        Me.LabelSelectedSklopA.Text = "A"
        Me.ToolTip1.SetToolTip(Me.LabelSelectedSklopA, "povrsina A, selektovanog sklopa")
        '
        'LabelAUFplusTransparentnih
        '
        Me.LabelAUFplusTransparentnih.AutoSize = True
        Me.LabelAUFplusTransparentnih.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUFplusTransparentnih.Location = New System.Drawing.Point(191, 5)
        Me.LabelAUFplusTransparentnih.Name = "LabelAUFplusTransparentnih"
        Me.LabelAUFplusTransparentnih.Size = New System.Drawing.Size(20, 13)
        Me.LabelAUFplusTransparentnih.TabIndex = 228
        Me.LabelAUFplusTransparentnih.Text = "AUF"
        Me.ToolTip1.SetToolTip(Me.LabelAUFplusTransparentnih, "A*Uplus*F Transparentnih pozicija")
        '
        'LabelAUFtransparentnih
        '
        Me.LabelAUFtransparentnih.AutoSize = True
        Me.LabelAUFtransparentnih.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUFtransparentnih.Location = New System.Drawing.Point(60, 5)
        Me.LabelAUFtransparentnih.Name = "LabelAUFtransparentnih"
        Me.LabelAUFtransparentnih.Size = New System.Drawing.Size(20, 13)
        Me.LabelAUFtransparentnih.TabIndex = 227
        Me.LabelAUFtransparentnih.Text = "AUF"
        Me.ToolTip1.SetToolTip(Me.LabelAUFtransparentnih, "A*U*F Transparentnih pozicija")
        '
        'LabelAUFplus
        '
        Me.LabelAUFplus.AutoSize = True
        Me.LabelAUFplus.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUFplus.Location = New System.Drawing.Point(121, 5)
        Me.LabelAUFplus.Name = "LabelAUFplus"
        Me.LabelAUFplus.Size = New System.Drawing.Size(24, 13)
        Me.LabelAUFplus.TabIndex = 226
        Me.LabelAUFplus.Text = "AUF+"
        Me.ToolTip1.SetToolTip(Me.LabelAUFplus, "A*Uplus*F")
        '
        'LabelAUF
        '
        Me.LabelAUF.AutoSize = True
        Me.LabelAUF.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUF.Location = New System.Drawing.Point(3, 5)
        Me.LabelAUF.Name = "LabelAUF"
        Me.LabelAUF.Size = New System.Drawing.Size(20, 13)
        Me.LabelAUF.TabIndex = 225
        Me.LabelAUF.Text = "AUF"
        Me.ToolTip1.SetToolTip(Me.LabelAUF, "A*U*F")
        '
        'ComboBoxKotloviGorivo
        '
        Me.ComboBoxKotloviGorivo.FormattingEnabled = True
        Me.ComboBoxKotloviGorivo.Items.AddRange(New Object() {"-", "kotlovi na čvrsto gorivo", "kotlovi na tečno gorivo", "kotlovi na gasovito gorivo"})
        Me.ComboBoxKotloviGorivo.Location = New System.Drawing.Point(126, 8)
        Me.ComboBoxKotloviGorivo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKotloviGorivo.Name = "ComboBoxKotloviGorivo"
        Me.ComboBoxKotloviGorivo.Size = New System.Drawing.Size(383, 24)
        Me.ComboBoxKotloviGorivo.TabIndex = 278
        Me.ComboBoxKotloviGorivo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxKotloviGorivo, "Select type...")
        '
        'ComboBoxKotloviNaCvrstoGorivo
        '
        Me.ComboBoxKotloviNaCvrstoGorivo.FormattingEnabled = True
        Me.ComboBoxKotloviNaCvrstoGorivo.Items.AddRange(New Object() {"-", "kotlovi bez regulacije", "kotlovi do 50 kW sa ručnom regulacijom", "kotlovi preko 50 kW sa dobrom ručnom regulacijom", "kotlovi do 175 kW sa mehaničkom regulacijom", "kotlovi preko 175 kW sa dobrom mehaničkom regulacijom"})
        Me.ComboBoxKotloviNaCvrstoGorivo.Location = New System.Drawing.Point(126, 35)
        Me.ComboBoxKotloviNaCvrstoGorivo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKotloviNaCvrstoGorivo.Name = "ComboBoxKotloviNaCvrstoGorivo"
        Me.ComboBoxKotloviNaCvrstoGorivo.Size = New System.Drawing.Size(383, 24)
        Me.ComboBoxKotloviNaCvrstoGorivo.TabIndex = 279
        Me.ComboBoxKotloviNaCvrstoGorivo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxKotloviNaCvrstoGorivo, "Izaberite vrstu kotla")
        Me.ComboBoxKotloviNaCvrstoGorivo.Visible = False
        '
        'ComboBoxKotloviNaTecnoGorivo
        '
        Me.ComboBoxKotloviNaTecnoGorivo.FormattingEnabled = True
        Me.ComboBoxKotloviNaTecnoGorivo.Items.AddRange(New Object() {"-", "kotlovi do 50 kW sa ručnom regulacijom", "kotlovi preko 50 kW sa automatskom regulacijom"})
        Me.ComboBoxKotloviNaTecnoGorivo.Location = New System.Drawing.Point(126, 36)
        Me.ComboBoxKotloviNaTecnoGorivo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKotloviNaTecnoGorivo.Name = "ComboBoxKotloviNaTecnoGorivo"
        Me.ComboBoxKotloviNaTecnoGorivo.Size = New System.Drawing.Size(383, 24)
        Me.ComboBoxKotloviNaTecnoGorivo.TabIndex = 280
        Me.ComboBoxKotloviNaTecnoGorivo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxKotloviNaTecnoGorivo, "Select type...")
        Me.ComboBoxKotloviNaTecnoGorivo.Visible = False
        '
        'ComboBoxKotloviNaGasovitoGorivo
        '
        Me.ComboBoxKotloviNaGasovitoGorivo.FormattingEnabled = True
        Me.ComboBoxKotloviNaGasovitoGorivo.Items.AddRange(New Object() {"-", "kotlovi do 100 kW sa prirodnom promajom", "kotlovi preko 100 kW sa prinudnom promajom"})
        Me.ComboBoxKotloviNaGasovitoGorivo.Location = New System.Drawing.Point(126, 40)
        Me.ComboBoxKotloviNaGasovitoGorivo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKotloviNaGasovitoGorivo.Name = "ComboBoxKotloviNaGasovitoGorivo"
        Me.ComboBoxKotloviNaGasovitoGorivo.Size = New System.Drawing.Size(383, 24)
        Me.ComboBoxKotloviNaGasovitoGorivo.TabIndex = 282
        Me.ComboBoxKotloviNaGasovitoGorivo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxKotloviNaGasovitoGorivo, "Select type...")
        Me.ComboBoxKotloviNaGasovitoGorivo.Visible = False
        '
        'TextBoxEtaKotla
        '
        Me.TextBoxEtaKotla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEtaKotla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEtaKotla.Location = New System.Drawing.Point(631, 38)
        Me.TextBoxEtaKotla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxEtaKotla.Name = "TextBoxEtaKotla"
        Me.TextBoxEtaKotla.Size = New System.Drawing.Size(49, 22)
        Me.TextBoxEtaKotla.TabIndex = 284
        Me.ToolTip1.SetToolTip(Me.TextBoxEtaKotla, "Stepene korisnosti kotla")
        '
        'ComboBoxCevnaMreza
        '
        Me.ComboBoxCevnaMreza.FormattingEnabled = True
        Me.ComboBoxCevnaMreza.Items.AddRange(New Object() {"-", "Neizolovana cevna mreža unutar termičkog omotača zgrade", "Izolovana cevna mreža u delu negrejanog prostora zgrade", "Predizolovane cevi toplovodne mreže daljinskog grejanja"})
        Me.ComboBoxCevnaMreza.Location = New System.Drawing.Point(126, 8)
        Me.ComboBoxCevnaMreza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxCevnaMreza.Name = "ComboBoxCevnaMreza"
        Me.ComboBoxCevnaMreza.Size = New System.Drawing.Size(383, 24)
        Me.ComboBoxCevnaMreza.TabIndex = 285
        Me.ComboBoxCevnaMreza.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxCevnaMreza, "Select type...")
        '
        'TextBoxEtaCevneMreze
        '
        Me.TextBoxEtaCevneMreze.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEtaCevneMreze.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEtaCevneMreze.Location = New System.Drawing.Point(631, 10)
        Me.TextBoxEtaCevneMreze.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxEtaCevneMreze.Name = "TextBoxEtaCevneMreze"
        Me.TextBoxEtaCevneMreze.Size = New System.Drawing.Size(49, 22)
        Me.TextBoxEtaCevneMreze.TabIndex = 287
        Me.ToolTip1.SetToolTip(Me.TextBoxEtaCevneMreze, "Stepen korisnosti cevne mreže")
        '
        'ComboBoxNacinRegulacije
        '
        Me.ComboBoxNacinRegulacije.FormattingEnabled = True
        Me.ComboBoxNacinRegulacije.Items.AddRange(New Object() {"-", "Automatska centralna i lokalna regulacija", "Automatska centralna regulacija", "Ručna centralna regulacija"})
        Me.ComboBoxNacinRegulacije.Location = New System.Drawing.Point(126, 8)
        Me.ComboBoxNacinRegulacije.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxNacinRegulacije.Name = "ComboBoxNacinRegulacije"
        Me.ComboBoxNacinRegulacije.Size = New System.Drawing.Size(383, 24)
        Me.ComboBoxNacinRegulacije.TabIndex = 288
        Me.ComboBoxNacinRegulacije.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxNacinRegulacije, "Select type...")
        '
        'TextBoxEtaSistemaRegulacije
        '
        Me.TextBoxEtaSistemaRegulacije.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEtaSistemaRegulacije.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEtaSistemaRegulacije.Location = New System.Drawing.Point(631, 11)
        Me.TextBoxEtaSistemaRegulacije.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxEtaSistemaRegulacije.Name = "TextBoxEtaSistemaRegulacije"
        Me.TextBoxEtaSistemaRegulacije.Size = New System.Drawing.Size(49, 22)
        Me.TextBoxEtaSistemaRegulacije.TabIndex = 292
        Me.ToolTip1.SetToolTip(Me.TextBoxEtaSistemaRegulacije, "Stepen korisnosti sistema regulacije")
        '
        'ComboBoxCevnaMrezaOptions
        '
        Me.ComboBoxCevnaMrezaOptions.FormattingEnabled = True
        Me.ComboBoxCevnaMrezaOptions.Items.AddRange(New Object() {"-", "0.88", "0.89", "0.90", "0.91", "0.92"})
        Me.ComboBoxCevnaMrezaOptions.Location = New System.Drawing.Point(526, 7)
        Me.ComboBoxCevnaMrezaOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxCevnaMrezaOptions.Name = "ComboBoxCevnaMrezaOptions"
        Me.ComboBoxCevnaMrezaOptions.Size = New System.Drawing.Size(65, 24)
        Me.ComboBoxCevnaMrezaOptions.TabIndex = 288
        Me.ToolTip1.SetToolTip(Me.ComboBoxCevnaMrezaOptions, "Select range...")
        Me.ComboBoxCevnaMrezaOptions.Visible = False
        '
        'ComboBoxKotloviOptions
        '
        Me.ComboBoxKotloviOptions.FormattingEnabled = True
        Me.ComboBoxKotloviOptions.Location = New System.Drawing.Point(526, 40)
        Me.ComboBoxKotloviOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxKotloviOptions.Name = "ComboBoxKotloviOptions"
        Me.ComboBoxKotloviOptions.Size = New System.Drawing.Size(65, 24)
        Me.ComboBoxKotloviOptions.TabIndex = 289
        Me.ToolTip1.SetToolTip(Me.ComboBoxKotloviOptions, "Select range...")
        Me.ComboBoxKotloviOptions.Visible = False
        '
        'LabelEtaC
        '
        Me.LabelEtaC.AutoSize = True
        Me.LabelEtaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEtaC.Location = New System.Drawing.Point(597, 16)
        Me.LabelEtaC.Name = "LabelEtaC"
        Me.LabelEtaC.Size = New System.Drawing.Size(32, 16)
        Me.LabelEtaC.TabIndex = 289
        Me.LabelEtaC.Text = "η.c="
        Me.ToolTip1.SetToolTip(Me.LabelEtaC, "Stepen korisnosti cevne mreže")
        '
        'LabelEtaR
        '
        Me.LabelEtaR.AutoSize = True
        Me.LabelEtaR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEtaR.Location = New System.Drawing.Point(597, 15)
        Me.LabelEtaR.Name = "LabelEtaR"
        Me.LabelEtaR.Size = New System.Drawing.Size(29, 16)
        Me.LabelEtaR.TabIndex = 293
        Me.LabelEtaR.Text = "η.r="
        Me.ToolTip1.SetToolTip(Me.LabelEtaR, "Stepen korisnosti sistema regulacije")
        '
        'LabelEtaK
        '
        Me.LabelEtaK.AutoSize = True
        Me.LabelEtaK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEtaK.Location = New System.Drawing.Point(597, 44)
        Me.LabelEtaK.Name = "LabelEtaK"
        Me.LabelEtaK.Size = New System.Drawing.Size(32, 16)
        Me.LabelEtaK.TabIndex = 290
        Me.LabelEtaK.Text = "η.k="
        Me.ToolTip1.SetToolTip(Me.LabelEtaK, "Stepen korisnosti kotla")
        '
        'LabelGubiciSistema
        '
        Me.LabelGubiciSistema.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGubiciSistema.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelGubiciSistema.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGubiciSistema.Location = New System.Drawing.Point(3, 363)
        Me.LabelGubiciSistema.Name = "LabelGubiciSistema"
        Me.LabelGubiciSistema.Size = New System.Drawing.Size(681, 44)
        Me.LabelGubiciSistema.TabIndex = 296
        Me.LabelGubiciSistema.Text = "Gubici sistema za grejanje"
        Me.ToolTip1.SetToolTip(Me.LabelGubiciSistema, "Gubici sistema za grejanje")
        '
        'CheckBoxUseSolarniDobiciZidZavesaNetransparentni
        '
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.AutoSize = True
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Checked = True
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Location = New System.Drawing.Point(482, 153)
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Name = "CheckBoxUseSolarniDobiciZidZavesaNetransparentni"
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Size = New System.Drawing.Size(165, 20)
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.TabIndex = 279
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.Text = "ZID ZAVESE netransparentni deo"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni, "Koristi solarne dobitke preko ZID ZAVESE TRANSPARENTNI  u obracunu")
        Me.CheckBoxUseSolarniDobiciZidZavesaNetransparentni.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSolarniDobiciZidZavesaTransparentni
        '
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.AutoSize = True
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Checked = True
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Location = New System.Drawing.Point(482, 135)
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Name = "CheckBoxUseSolarniDobiciZidZavesaTransparentni"
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Size = New System.Drawing.Size(161, 20)
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.TabIndex = 278
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.Text = "ZID ZAVESE - transparentni deo"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni, "Koristi solarne dobitke preko ZID ZAVESE TRANSPARENTNI u obracunu")
        Me.CheckBoxUseSolarniDobiciZidZavesaTransparentni.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSolarniDobiciIzlog
        '
        Me.CheckBoxUseSolarniDobiciIzlog.AutoSize = True
        Me.CheckBoxUseSolarniDobiciIzlog.Checked = True
        Me.CheckBoxUseSolarniDobiciIzlog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciIzlog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciIzlog.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciIzlog.Location = New System.Drawing.Point(482, 40)
        Me.CheckBoxUseSolarniDobiciIzlog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciIzlog.Name = "CheckBoxUseSolarniDobiciIzlog"
        Me.CheckBoxUseSolarniDobiciIzlog.Size = New System.Drawing.Size(60, 20)
        Me.CheckBoxUseSolarniDobiciIzlog.TabIndex = 277
        Me.CheckBoxUseSolarniDobiciIzlog.Text = "IZLOGA"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciIzlog, "Koristi solarne dobitke preko IZLOGA u obracunu")
        Me.CheckBoxUseSolarniDobiciIzlog.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSolarniDobiciStakleniKrov
        '
        Me.CheckBoxUseSolarniDobiciStakleniKrov.AutoSize = True
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Checked = True
        Me.CheckBoxUseSolarniDobiciStakleniKrov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciStakleniKrov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Location = New System.Drawing.Point(482, 58)
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Name = "CheckBoxUseSolarniDobiciStakleniKrov"
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Size = New System.Drawing.Size(128, 20)
        Me.CheckBoxUseSolarniDobiciStakleniKrov.TabIndex = 275
        Me.CheckBoxUseSolarniDobiciStakleniKrov.Text = "STAKLENOG KROVA "
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciStakleniKrov, "Koristi solarne dobitke preko STAKALENOG KROVA u obracunu")
        Me.CheckBoxUseSolarniDobiciStakleniKrov.UseVisualStyleBackColor = True
        '
        'ButtonFc
        '
        Me.ButtonFc.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonFc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonFc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFc.ForeColor = System.Drawing.Color.Blue
        Me.ButtonFc.Location = New System.Drawing.Point(135, 65)
        Me.ButtonFc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFc.Name = "ButtonFc"
        Me.ButtonFc.Size = New System.Drawing.Size(287, 26)
        Me.ButtonFc.TabIndex = 229
        Me.ButtonFc.Text = "Faktor umanjenja zbog opreme za zaštitu od Sunca?"
        Me.ToolTip1.SetToolTip(Me.ButtonFc, "Naprave za zaštitu od Sunca")
        Me.ButtonFc.UseVisualStyleBackColor = True
        '
        'TextBoxFactorShade
        '
        Me.TextBoxFactorShade.Enabled = False
        Me.TextBoxFactorShade.Location = New System.Drawing.Point(6, 14)
        Me.TextBoxFactorShade.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxFactorShade.Name = "TextBoxFactorShade"
        Me.TextBoxFactorShade.Size = New System.Drawing.Size(38, 22)
        Me.TextBoxFactorShade.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxFactorShade, "Fs : Factor Shade - Faktor umanjenja zbog eventualono prisutne zasenčenosti " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Fs = 0.9 za uobičajene slučajeve primene)")
        '
        'TextBoxFactorNeupravno
        '
        Me.TextBoxFactorNeupravno.Enabled = False
        Me.TextBoxFactorNeupravno.Location = New System.Drawing.Point(6, 41)
        Me.TextBoxFactorNeupravno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxFactorNeupravno.Name = "TextBoxFactorNeupravno"
        Me.TextBoxFactorNeupravno.Size = New System.Drawing.Size(38, 22)
        Me.TextBoxFactorNeupravno.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxFactorNeupravno, "Fw - faktor umanjnja zbog neupravnog zračenja" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Fw = 0.9)")
        '
        'TextBoxFactorZastite
        '
        Me.TextBoxFactorZastite.Enabled = False
        Me.TextBoxFactorZastite.Location = New System.Drawing.Point(6, 69)
        Me.TextBoxFactorZastite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxFactorZastite.Name = "TextBoxFactorZastite"
        Me.TextBoxFactorZastite.Size = New System.Drawing.Size(38, 22)
        Me.TextBoxFactorZastite.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBoxFactorZastite, "Fc - Faktor umanjenja za opremu za zaštitu od sunca" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(uzima se samo kada je u upotrebi STALNA zaštita od sunca nezavisno od sunčevog" & _
                " zračenja)")
        '
        'ComboBoxFactorShade
        '
        Me.ComboBoxFactorShade.FormattingEnabled = True
        Me.ComboBoxFactorShade.Items.AddRange(New Object() {"Nezasenčeni položaj (Fs=0.9)", "Umereno zasenčeni položaj (Fs=0.75)", "Zasenčeni položaj (Fs=0.6)"})
        Me.ComboBoxFactorShade.Location = New System.Drawing.Point(50, 14)
        Me.ComboBoxFactorShade.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxFactorShade.Name = "ComboBoxFactorShade"
        Me.ComboBoxFactorShade.Size = New System.Drawing.Size(250, 24)
        Me.ComboBoxFactorShade.TabIndex = 8
        Me.ComboBoxFactorShade.Text = "... Factor shade"
        Me.ToolTip1.SetToolTip(Me.ComboBoxFactorShade, "Select Fs...")
        '
        'ComboBoxFactorNeupravno
        '
        Me.ComboBoxFactorNeupravno.FormattingEnabled = True
        Me.ComboBoxFactorNeupravno.Location = New System.Drawing.Point(50, 41)
        Me.ComboBoxFactorNeupravno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxFactorNeupravno.Name = "ComboBoxFactorNeupravno"
        Me.ComboBoxFactorNeupravno.Size = New System.Drawing.Size(76, 24)
        Me.ComboBoxFactorNeupravno.TabIndex = 224
        Me.ToolTip1.SetToolTip(Me.ComboBoxFactorNeupravno, "Select Fw...")
        '
        'ComboBoxFactorZastite
        '
        Me.ComboBoxFactorZastite.FormattingEnabled = True
        Me.ComboBoxFactorZastite.Location = New System.Drawing.Point(50, 67)
        Me.ComboBoxFactorZastite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxFactorZastite.Name = "ComboBoxFactorZastite"
        Me.ComboBoxFactorZastite.Size = New System.Drawing.Size(76, 24)
        Me.ComboBoxFactorZastite.TabIndex = 225
        Me.ToolTip1.SetToolTip(Me.ComboBoxFactorZastite, "Select Fc...")
        '
        'ComboBoxNacinProracunaZasencenja
        '
        Me.ComboBoxNacinProracunaZasencenja.FormattingEnabled = True
        Me.ComboBoxNacinProracunaZasencenja.Items.AddRange(New Object() {"Globalno - uprošćena računica", "Parcijalno - zasenčenje parcijalnih pozicija u odnosu na orijentaciju", "Precizan proračun - preko GIC (Geometrical Insolated Coefficient)"})
        Me.ComboBoxNacinProracunaZasencenja.Location = New System.Drawing.Point(13, 16)
        Me.ComboBoxNacinProracunaZasencenja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxNacinProracunaZasencenja.Name = "ComboBoxNacinProracunaZasencenja"
        Me.ComboBoxNacinProracunaZasencenja.Size = New System.Drawing.Size(356, 24)
        Me.ComboBoxNacinProracunaZasencenja.TabIndex = 229
        Me.ComboBoxNacinProracunaZasencenja.Text = "... Način proračuna"
        Me.ToolTip1.SetToolTip(Me.ComboBoxNacinProracunaZasencenja, "Select...")
        '
        'CheckBoxUseSolarniDobiciKosKrov
        '
        Me.CheckBoxUseSolarniDobiciKosKrov.AutoSize = True
        Me.CheckBoxUseSolarniDobiciKosKrov.Checked = True
        Me.CheckBoxUseSolarniDobiciKosKrov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciKosKrov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciKosKrov.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciKosKrov.Location = New System.Drawing.Point(482, 116)
        Me.CheckBoxUseSolarniDobiciKosKrov.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciKosKrov.Name = "CheckBoxUseSolarniDobiciKosKrov"
        Me.CheckBoxUseSolarniDobiciKosKrov.Size = New System.Drawing.Size(101, 20)
        Me.CheckBoxUseSolarniDobiciKosKrov.TabIndex = 31
        Me.CheckBoxUseSolarniDobiciKosKrov.Text = "KOSOG KROVA"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciKosKrov, "Koristi solarne dobitke preko KOSOG KROVA u obracunu")
        Me.CheckBoxUseSolarniDobiciKosKrov.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSolarniDobiciRavanKrov
        '
        Me.CheckBoxUseSolarniDobiciRavanKrov.AutoSize = True
        Me.CheckBoxUseSolarniDobiciRavanKrov.Checked = True
        Me.CheckBoxUseSolarniDobiciRavanKrov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciRavanKrov.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciRavanKrov.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciRavanKrov.Location = New System.Drawing.Point(482, 96)
        Me.CheckBoxUseSolarniDobiciRavanKrov.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciRavanKrov.Name = "CheckBoxUseSolarniDobiciRavanKrov"
        Me.CheckBoxUseSolarniDobiciRavanKrov.Size = New System.Drawing.Size(108, 20)
        Me.CheckBoxUseSolarniDobiciRavanKrov.TabIndex = 30
        Me.CheckBoxUseSolarniDobiciRavanKrov.Text = "RAVNOG KROVA"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciRavanKrov, "Koristi solarne dobitke preko RAVNOG KROVA u obracunu")
        Me.CheckBoxUseSolarniDobiciRavanKrov.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSolarniDobiciFasada
        '
        Me.CheckBoxUseSolarniDobiciFasada.AutoSize = True
        Me.CheckBoxUseSolarniDobiciFasada.Checked = True
        Me.CheckBoxUseSolarniDobiciFasada.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciFasada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciFasada.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciFasada.Location = New System.Drawing.Point(482, 77)
        Me.CheckBoxUseSolarniDobiciFasada.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciFasada.Name = "CheckBoxUseSolarniDobiciFasada"
        Me.CheckBoxUseSolarniDobiciFasada.Size = New System.Drawing.Size(65, 20)
        Me.CheckBoxUseSolarniDobiciFasada.TabIndex = 29
        Me.CheckBoxUseSolarniDobiciFasada.Text = "FASADE"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciFasada, "Koristi solarne dobitke preko FASADE u obracunu")
        Me.CheckBoxUseSolarniDobiciFasada.UseVisualStyleBackColor = True
        '
        'CheckBoxUseSolarniDobiciStaklo
        '
        Me.CheckBoxUseSolarniDobiciStaklo.AutoSize = True
        Me.CheckBoxUseSolarniDobiciStaklo.Checked = True
        Me.CheckBoxUseSolarniDobiciStaklo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciStaklo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciStaklo.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciStaklo.Location = New System.Drawing.Point(482, 23)
        Me.CheckBoxUseSolarniDobiciStaklo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciStaklo.Name = "CheckBoxUseSolarniDobiciStaklo"
        Me.CheckBoxUseSolarniDobiciStaklo.Size = New System.Drawing.Size(126, 20)
        Me.CheckBoxUseSolarniDobiciStaklo.TabIndex = 28
        Me.CheckBoxUseSolarniDobiciStaklo.Text = "STAKALA na prozorima"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciStaklo, "Koristi solarne dobitke preko STAKALA na prozorima u obracunu")
        Me.CheckBoxUseSolarniDobiciStaklo.UseVisualStyleBackColor = True
        '
        'LabelUkupniSolarniDobiciZaGrejnuSezonu
        '
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.AutoSize = True
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.Location = New System.Drawing.Point(37, 1)
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.Name = "LabelUkupniSolarniDobiciZaGrejnuSezonu"
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.Size = New System.Drawing.Size(56, 20)
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.TabIndex = 13
        Me.LabelUkupniSolarniDobiciZaGrejnuSezonu.Text = "ukupno"
        Me.ToolTip1.SetToolTip(Me.LabelUkupniSolarniDobiciZaGrejnuSezonu, "UKPNI Solarni dobici za grejnu sezonu")
        '
        'LabelDanaGrejanja
        '
        Me.LabelDanaGrejanja.AutoSize = True
        Me.LabelDanaGrejanja.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDanaGrejanja.Location = New System.Drawing.Point(483, 6)
        Me.LabelDanaGrejanja.Name = "LabelDanaGrejanja"
        Me.LabelDanaGrejanja.Size = New System.Drawing.Size(19, 15)
        Me.LabelDanaGrejanja.TabIndex = 9
        Me.LabelDanaGrejanja.Text = "HD"
        Me.ToolTip1.SetToolTip(Me.LabelDanaGrejanja, "HD - dana grejanja")
        '
        'ComboBoxPodelaNaZone
        '
        Me.ComboBoxPodelaNaZone.FormattingEnabled = True
        Me.ComboBoxPodelaNaZone.Items.AddRange(New Object() {"bez podele na zone", "sa podelom na zone"})
        Me.ComboBoxPodelaNaZone.Location = New System.Drawing.Point(309, 36)
        Me.ComboBoxPodelaNaZone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxPodelaNaZone.Name = "ComboBoxPodelaNaZone"
        Me.ComboBoxPodelaNaZone.Size = New System.Drawing.Size(200, 24)
        Me.ComboBoxPodelaNaZone.TabIndex = 294
        Me.ToolTip1.SetToolTip(Me.ComboBoxPodelaNaZone, "Select range...")
        '
        'TextBoxDD_y
        '
        Me.TextBoxDD_y.Location = New System.Drawing.Point(24, 64)
        Me.TextBoxDD_y.Name = "TextBoxDD_y"
        Me.TextBoxDD_y.Size = New System.Drawing.Size(51, 22)
        Me.TextBoxDD_y.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TextBoxDD_y, "Koeficijenat za vetar")
        '
        'TextBoxDD_et
        '
        Me.TextBoxDD_et.Location = New System.Drawing.Point(112, 64)
        Me.TextBoxDD_et.Name = "TextBoxDD_et"
        Me.TextBoxDD_et.Size = New System.Drawing.Size(51, 22)
        Me.TextBoxDD_et.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.TextBoxDD_et, "Koeficijenat za akumulativnost")
        '
        'TextBoxDD_eb
        '
        Me.TextBoxDD_eb.Location = New System.Drawing.Point(196, 64)
        Me.TextBoxDD_eb.Name = "TextBoxDD_eb"
        Me.TextBoxDD_eb.Size = New System.Drawing.Size(51, 22)
        Me.TextBoxDD_eb.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.TextBoxDD_eb, "Koeficijenat za vrstu zgrade")
        '
        'ButtonCalcHDD
        '
        Me.ButtonCalcHDD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCalcHDD.Location = New System.Drawing.Point(344, 60)
        Me.ButtonCalcHDD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonCalcHDD.Name = "ButtonCalcHDD"
        Me.ButtonCalcHDD.Size = New System.Drawing.Size(73, 24)
        Me.ButtonCalcHDD.TabIndex = 276
        Me.ButtonCalcHDD.Text = "calc HDD"
        Me.ToolTip1.SetToolTip(Me.ButtonCalcHDD, "calc HDD")
        Me.ButtonCalcHDD.UseVisualStyleBackColor = True
        '
        'LabelDDenergijaPoM2
        '
        Me.LabelDDenergijaPoM2.AutoSize = True
        Me.LabelDDenergijaPoM2.Location = New System.Drawing.Point(537, 13)
        Me.LabelDDenergijaPoM2.Name = "LabelDDenergijaPoM2"
        Me.LabelDDenergijaPoM2.Size = New System.Drawing.Size(45, 16)
        Me.LabelDDenergijaPoM2.TabIndex = 283
        Me.LabelDDenergijaPoM2.Text = "kWh/m2"
        Me.ToolTip1.SetToolTip(Me.LabelDDenergijaPoM2, "Energija potrebna za grejanje")
        '
        'ComboBoxMakUsePublicBuildingsQxMatrix
        '
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.FormattingEnabled = True
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Items.AddRange(New Object() {"0 - Qh,nd,max  за нестамбени згради као за стамбени", "1 - Qh,nd,max  за нестамбени згради по српски прописи", "2 - Qh,nd,max = 150 kWh/m2 (ПРАВИЛНИК ЗА ИЗМЕНУВАЊЕ)"})
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Location = New System.Drawing.Point(5, 388)
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Name = "ComboBoxMakUsePublicBuildingsQxMatrix"
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Size = New System.Drawing.Size(362, 24)
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.TabIndex = 38
        Me.ComboBoxMakUsePublicBuildingsQxMatrix.Text = "... Qh.max  за нестамбени згради ?"
        Me.ToolTip1.SetToolTip(Me.ComboBoxMakUsePublicBuildingsQxMatrix, "Select case...")
        '
        'CheckBoxUseSolarniDobiciStaklenik
        '
        Me.CheckBoxUseSolarniDobiciStaklenik.AutoSize = True
        Me.CheckBoxUseSolarniDobiciStaklenik.Checked = True
        Me.CheckBoxUseSolarniDobiciStaklenik.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseSolarniDobiciStaklenik.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxUseSolarniDobiciStaklenik.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUseSolarniDobiciStaklenik.Location = New System.Drawing.Point(482, 173)
        Me.CheckBoxUseSolarniDobiciStaklenik.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxUseSolarniDobiciStaklenik.Name = "CheckBoxUseSolarniDobiciStaklenik"
        Me.CheckBoxUseSolarniDobiciStaklenik.Size = New System.Drawing.Size(87, 20)
        Me.CheckBoxUseSolarniDobiciStaklenik.TabIndex = 281
        Me.CheckBoxUseSolarniDobiciStaklenik.Text = "STAKLENIKA"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseSolarniDobiciStaklenik, "Koristi solarne dobitke preko STAKLENIKA u obracunu")
        Me.CheckBoxUseSolarniDobiciStaklenik.UseVisualStyleBackColor = True
        '
        'LabelPrimarnaOld
        '
        Me.LabelPrimarnaOld.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelPrimarnaOld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPrimarnaOld.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrimarnaOld.ForeColor = System.Drawing.Color.Black
        Me.LabelPrimarnaOld.Location = New System.Drawing.Point(156, 11)
        Me.LabelPrimarnaOld.Name = "LabelPrimarnaOld"
        Me.LabelPrimarnaOld.Size = New System.Drawing.Size(90, 26)
        Me.LabelPrimarnaOld.TabIndex = 183
        Me.ToolTip1.SetToolTip(Me.LabelPrimarnaOld, "Primarna energija")
        '
        'ComboBoxEnergent
        '
        Me.ComboBoxEnergent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEnergent.FormattingEnabled = True
        Me.ComboBoxEnergent.Location = New System.Drawing.Point(237, 37)
        Me.ComboBoxEnergent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEnergent.Name = "ComboBoxEnergent"
        Me.ComboBoxEnergent.Size = New System.Drawing.Size(240, 24)
        Me.ComboBoxEnergent.TabIndex = 181
        Me.ComboBoxEnergent.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxEnergent, "Select type...")
        '
        'ComboBoxEnergentSTV
        '
        Me.ComboBoxEnergentSTV.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEnergentSTV.FormattingEnabled = True
        Me.ComboBoxEnergentSTV.Location = New System.Drawing.Point(320, 10)
        Me.ComboBoxEnergentSTV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEnergentSTV.Name = "ComboBoxEnergentSTV"
        Me.ComboBoxEnergentSTV.Size = New System.Drawing.Size(280, 24)
        Me.ComboBoxEnergentSTV.TabIndex = 182
        Me.ComboBoxEnergentSTV.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ComboBoxEnergentSTV, "Select type...")
        '
        'ButtonMaxWidth
        '
        Me.ButtonMaxWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMaxWidth.BackColor = System.Drawing.Color.White
        Me.ButtonMaxWidth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMaxWidth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMaxWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMaxWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMaxWidth.Location = New System.Drawing.Point(638, 0)
        Me.ButtonMaxWidth.Name = "ButtonMaxWidth"
        Me.ButtonMaxWidth.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMaxWidth.TabIndex = 13
        Me.ButtonMaxWidth.Text = "<"
        Me.ToolTip1.SetToolTip(Me.ButtonMaxWidth, "Maximum width")
        Me.ButtonMaxWidth.UseVisualStyleBackColor = False
        '
        'ButtonNormalWidth
        '
        Me.ButtonNormalWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormalWidth.BackColor = System.Drawing.Color.White
        Me.ButtonNormalWidth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormalWidth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormalWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormalWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormalWidth.Location = New System.Drawing.Point(619, 0)
        Me.ButtonNormalWidth.Name = "ButtonNormalWidth"
        Me.ButtonNormalWidth.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormalWidth.TabIndex = 12
        Me.ButtonNormalWidth.Text = ">"
        Me.ToolTip1.SetToolTip(Me.ButtonNormalWidth, "Normal width")
        Me.ButtonNormalWidth.UseVisualStyleBackColor = False
        '
        'ButtonNormal
        '
        Me.ButtonNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNormal.BackColor = System.Drawing.Color.White
        Me.ButtonNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNormal.Location = New System.Drawing.Point(664, 0)
        Me.ButtonNormal.Name = "ButtonNormal"
        Me.ButtonNormal.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormal.TabIndex = 11
        Me.ButtonNormal.Text = "-"
        Me.ToolTip1.SetToolTip(Me.ButtonNormal, "Normal size")
        Me.ButtonNormal.UseVisualStyleBackColor = False
        '
        'ButtonMax
        '
        Me.ButtonMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMax.BackColor = System.Drawing.Color.White
        Me.ButtonMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
#End Region
End Class
