Partial Class FormE5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormE5))
        Me.GroupBox1.Size = New System.Drawing.Size(435, 98)
        Me.GroupBox1.TabIndex = 230
        Me.GroupBox1.TabStop = False
        Me.LabelFactorNeupravno.AutoSize = True
        Me.LabelFactorNeupravno.Location = New System.Drawing.Point(132, 45)
        Me.LabelFactorNeupravno.Name = "LabelFactorNeupravno"
        Me.LabelFactorNeupravno.Size = New System.Drawing.Size(219, 16)
        Me.LabelFactorNeupravno.TabIndex = 227
        Me.LabelFactorNeupravno.Text = "Faktor umanjenja zbog neupravnog zračenja"
        Me.LabelFactorShade.AutoSize = True
        Me.LabelFactorShade.Location = New System.Drawing.Point(307, 19)
        Me.LabelFactorShade.Name = "LabelFactorShade"
        Me.LabelFactorShade.Size = New System.Drawing.Size(101, 16)
        Me.LabelFactorShade.TabIndex = 226
        Me.LabelFactorShade.Text = "Faktor zasenčenosti"
        Me.PanelSol1.Controls.Add(Me.LabelUkupniSolarniDobiciZaGrejnuSezonu)
        Me.PanelSol1.Controls.Add(Me.LabelDanaGrejanja)
        Me.PanelSol1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelSol1.Location = New System.Drawing.Point(4, 414)
        Me.PanelSol1.Name = "PanelSol1"
        Me.PanelSol1.Size = New System.Drawing.Size(697, 28)
        Me.PanelSol1.TabIndex = 283
        Me.ButtonCopyToClipboard1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopyToClipboard1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopyToClipboard1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopyToClipboard1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyToClipboard1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopyToClipboard1.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopyToClipboard1.Location = New System.Drawing.Point(2, 3)
        Me.ButtonCopyToClipboard1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCopyToClipboard1.Name = "ButtonCopyToClipboard1"
        Me.ButtonCopyToClipboard1.Size = New System.Drawing.Size(148, 30)
        Me.ButtonCopyToClipboard1.TabIndex = 280
        Me.ButtonCopyToClipboard1.Text = "Copy selected to clipboard"
        Me.ButtonCopyToClipboard1.UseVisualStyleBackColor = False
        Me.ButtonDDgraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDDgraph.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDDgraph.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDDgraph.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDDgraph.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDDgraph.ForeColor = System.Drawing.Color.Black
        Me.ButtonDDgraph.Location = New System.Drawing.Point(164, 3)
        Me.ButtonDDgraph.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDDgraph.Name = "ButtonDDgraph"
        Me.ButtonDDgraph.Size = New System.Drawing.Size(70, 30)
        Me.ButtonDDgraph.TabIndex = 281
        Me.ButtonDDgraph.Text = "Graph"
        Me.ButtonDDgraph.UseVisualStyleBackColor = False
        Me.CheckBoxIskljuciNegativneVrednosti.AutoSize = True
        Me.CheckBoxIskljuciNegativneVrednosti.Location = New System.Drawing.Point(277, 13)
        Me.CheckBoxIskljuciNegativneVrednosti.Name = "CheckBoxIskljuciNegativneVrednosti"
        Me.CheckBoxIskljuciNegativneVrednosti.Size = New System.Drawing.Size(151, 20)
        Me.CheckBoxIskljuciNegativneVrednosti.TabIndex = 282
        Me.CheckBoxIskljuciNegativneVrednosti.Text = "iskljuci negativne vrednosti"
        Me.CheckBoxIskljuciNegativneVrednosti.UseVisualStyleBackColor = True
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(639, 22)
        Me.ToolStripStatusLabel6.Text = "Na osnovu Tabele 6.12 - Faktori pretvaranja , i Tabele 6.13 - Specifične emisije " & _
                                        "CO2 za pojedine vrste energenata, iz Pravilnika o EEZ"
        Me.ToolStripStatusLabelTransmisioni.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelTransmisioni.Name = "ToolStripStatusLabelTransmisioni"
        Me.ToolStripStatusLabelTransmisioni.Size = New System.Drawing.Size(202, 17)
        Me.ToolStripStatusLabelTransmisioni.Text = "Na osnovu Tabele 3.4.2.3.1 Pravilnika za EEZ"
        Me.ToolStripStatusKomentarTransmisioni.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusKomentarTransmisioni.Name = "ToolStripStatusKomentarTransmisioni"
        Me.ToolStripStatusKomentarTransmisioni.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusKomentarTransmisioni.Text = "-"
        Me.ToolStripStatusLabelVentilacioniGubici.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelVentilacioniGubici.Name = "ToolStripStatusLabelVentilacioniGubici"
        Me.ToolStripStatusLabelVentilacioniGubici.Size = New System.Drawing.Size(262, 17)
        Me.ToolStripStatusLabelVentilacioniGubici.Text = "Na osnovu Tabele 3.4.2.1 i Tabele 3.4.2.2 Pravilnika za EEZ"
        Me.ToolStripStatusKomentarVentilacioni.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusKomentarVentilacioni.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusKomentarVentilacioni.Name = "ToolStripStatusKomentarVentilacioni"
        Me.ToolStripStatusKomentarVentilacioni.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusKomentarVentilacioni.Text = "-"
        Me.ToolStripStatusLabelInterniDobici.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelInterniDobici.Name = "ToolStripStatusLabelInterniDobici"
        Me.ToolStripStatusLabelInterniDobici.Size = New System.Drawing.Size(432, 17)
        Me.ToolStripStatusLabelInterniDobici.Text = "Na osnovu Tabele 6.5 - Dobici od ljudi i električnih uredjaja (SRPS EN ISO 13790)" & _
                                                    ", iz Pravilnika o EEZ"
        Me.ToolStripStatusLabelEnergetskiRazred.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelEnergetskiRazred.Name = "ToolStripStatusLabelEnergetskiRazred"
        Me.ToolStripStatusLabelEnergetskiRazred.Size = New System.Drawing.Size(444, 17)
        Me.ToolStripStatusLabelEnergetskiRazred.Text = "Na osnovu Pravilnika o uslovima, sadržini i načinu izdavanja sertifikata o energet" & _
                                                       "skim svojstvima zgrada"
        Me.ToolStripStatusLabelPrimarnaEnergija.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelPrimarnaEnergija.Name = "ToolStripStatusLabelPrimarnaEnergija"
        Me.ToolStripStatusLabelPrimarnaEnergija.Size = New System.Drawing.Size(220, 17)
        Me.ToolStripStatusLabelPrimarnaEnergija.Text = "Na osnovu Tabele 6.12 i 6.13 - iz Pravilnika o EEZ"
        Me.ToolStripStatusLabelTabela.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelTabela.Name = "ToolStripStatusLabelTabela"
        Me.ToolStripStatusLabelTabela.Size = New System.Drawing.Size(217, 17)
        Me.ToolStripStatusLabelTabela.Text = "Pregled izracunatih vrednosti za definisane pozicije"
        Me.ToolStripStatusLabelSolarniDobici.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelSolarniDobici.Name = "ToolStripStatusLabelSolarniDobici"
        Me.ToolStripStatusLabelSolarniDobici.Size = New System.Drawing.Size(262, 17)
        Me.ToolStripStatusLabelSolarniDobici.Text = "Na osnovu Tabele 3.4.2.1 i Tabele 3.4.2.2 Pravilnika za EEZ"
        Me.TabControl1.Controls.Add(Me.TabPageTransmisioniGubici)
        Me.TabControl1.Controls.Add(Me.TabPageVentilacioniGubici)
        Me.TabControl1.Controls.Add(Me.TabPageSuncevoZracenje)
        Me.TabControl1.Controls.Add(Me.TabPageDobiciOdLjudiIopreme)
        Me.TabControl1.Controls.Add(Me.TabPageSTV)
        Me.TabControl1.Controls.Add(Me.TabPageGubiciSistemaZaGrejanje)
        Me.TabControl1.Controls.Add(Me.TabPageEnergetskiRazred)
        Me.TabControl1.Controls.Add(Me.TabPagePrimarnaEnergija)
        Me.TabControl1.Controls.Add(Me.TabPageTabelaTransmisionihGubitaka)
        Me.TabControl1.Controls.Add(Me.TabPageHD)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImageList2
        Me.TabControl1.ItemSize = New System.Drawing.Size(67, 30)
        Me.TabControl1.Location = New System.Drawing.Point(0, 20)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(4, 2)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(713, 484)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 188
        Me.TabPageSTV.AutoScroll = True
        Me.TabPageSTV.BackColor = System.Drawing.Color.White
        Me.TabPageSTV.Controls.Add(Me.PropertyGridSTV1)
        Me.TabPageSTV.Controls.Add(Me.ButtonSTV)
        Me.TabPageSTV.Controls.Add(Me.PanelSTVenergent)
        Me.TabPageSTV.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSTV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageSTV.Name = "TabPageSTV"
        Me.TabPageSTV.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageSTV.Size = New System.Drawing.Size(705, 446)
        Me.TabPageSTV.TabIndex = 7
        Me.TabPageSTV.Text = "San. topla voda"
        Me.TabPageSTV.UseVisualStyleBackColor = True
        Me.PropertyGridSTV1.BackColor = System.Drawing.Color.White
        Me.PropertyGridSTV1.CategoryForeColor = System.Drawing.Color.Black
        Me.PropertyGridSTV1.CommandsDisabledLinkColor = System.Drawing.Color.White
        Me.PropertyGridSTV1.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PropertyGridSTV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridSTV1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridSTV1.HelpBackColor = System.Drawing.SystemColors.ControlLight
        Me.PropertyGridSTV1.HelpVisible = False
        Me.PropertyGridSTV1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PropertyGridSTV1.Location = New System.Drawing.Point(5, 46)
        Me.PropertyGridSTV1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PropertyGridSTV1.Name = "PropertyGridSTV1"
        Me.PropertyGridSTV1.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridSTV1.Size = New System.Drawing.Size(695, 361)
        Me.PropertyGridSTV1.TabIndex = 290
        Me.PropertyGridSTV1.ToolbarVisible = False
        Me.PropertyGridSTV1.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridSTV1.ViewForeColor = System.Drawing.Color.Black
        Me.PanelSTVenergent.Controls.Add(Me.Label1)
        Me.PanelSTVenergent.Controls.Add(Me.ComboBoxEnergentSTV)
        Me.PanelSTVenergent.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSTVenergent.Location = New System.Drawing.Point(5, 5)
        Me.PanelSTVenergent.Name = "PanelSTVenergent"
        Me.PanelSTVenergent.Size = New System.Drawing.Size(695, 41)
        Me.PanelSTVenergent.TabIndex = 299
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 23)
        Me.Label1.TabIndex = 281
        Me.Label1.Text = "Energent"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPageGubiciSistemaZaGrejanje.AutoScroll = True
        Me.TabPageGubiciSistemaZaGrejanje.BackColor = System.Drawing.Color.White
        Me.TabPageGubiciSistemaZaGrejanje.Controls.Add(Me.TabControlGrejanje)
        Me.TabPageGubiciSistemaZaGrejanje.Location = New System.Drawing.Point(4, 34)
        Me.TabPageGubiciSistemaZaGrejanje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageGubiciSistemaZaGrejanje.Name = "TabPageGubiciSistemaZaGrejanje"
        Me.TabPageGubiciSistemaZaGrejanje.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageGubiciSistemaZaGrejanje.Size = New System.Drawing.Size(705, 446)
        Me.TabPageGubiciSistemaZaGrejanje.TabIndex = 8
        Me.TabPageGubiciSistemaZaGrejanje.Text = "Grejanje"
        Me.TabPageGubiciSistemaZaGrejanje.UseVisualStyleBackColor = True
        Me.TabControlGrejanje.Controls.Add(Me.TabPageEnergent)
        Me.TabControlGrejanje.Controls.Add(Me.TabPageSistemGrejanja)
        Me.TabControlGrejanje.Controls.Add(Me.TabPageEnergijaZaGrejanje)
        Me.TabControlGrejanje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlGrejanje.Location = New System.Drawing.Point(5, 5)
        Me.TabControlGrejanje.Name = "TabControlGrejanje"
        Me.TabControlGrejanje.SelectedIndex = 0
        Me.TabControlGrejanje.Size = New System.Drawing.Size(695, 436)
        Me.TabControlGrejanje.TabIndex = 297
        Me.TabPageEnergent.Controls.Add(Me.LabelEnergent)
        Me.TabPageEnergent.Controls.Add(Me.LabelKoef)
        Me.TabPageEnergent.Controls.Add(Me.LabFaktorPretvaranja)
        Me.TabPageEnergent.Controls.Add(Me.LabEnergent)
        Me.TabPageEnergent.Controls.Add(Me.ComboBoxEnergent)
        Me.TabPageEnergent.Location = New System.Drawing.Point(4, 25)
        Me.TabPageEnergent.Name = "TabPageEnergent"
        Me.TabPageEnergent.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEnergent.Size = New System.Drawing.Size(687, 407)
        Me.TabPageEnergent.TabIndex = 0
        Me.TabPageEnergent.Text = "Energent"
        Me.TabPageEnergent.UseVisualStyleBackColor = True
        Me.LabelEnergent.AutoSize = True
        Me.LabelEnergent.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEnergent.Location = New System.Drawing.Point(512, 41)
        Me.LabelEnergent.Name = "LabelEnergent"
        Me.LabelEnergent.Size = New System.Drawing.Size(17, 15)
        Me.LabelEnergent.TabIndex = 283
        Me.LabelEnergent.Text = "no"
        Me.LabelEnergent.Visible = False
        Me.LabFaktorPretvaranja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabFaktorPretvaranja.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabFaktorPretvaranja.ForeColor = System.Drawing.Color.Black
        Me.LabFaktorPretvaranja.Location = New System.Drawing.Point(69, 69)
        Me.LabFaktorPretvaranja.Name = "LabFaktorPretvaranja"
        Me.LabFaktorPretvaranja.Size = New System.Drawing.Size(162, 23)
        Me.LabFaktorPretvaranja.TabIndex = 281
        Me.LabFaktorPretvaranja.Text = "Faktor pretvaranja"
        Me.LabFaktorPretvaranja.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabEnergent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabEnergent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabEnergent.ForeColor = System.Drawing.Color.Black
        Me.LabEnergent.Location = New System.Drawing.Point(69, 37)
        Me.LabEnergent.Name = "LabEnergent"
        Me.LabEnergent.Size = New System.Drawing.Size(162, 23)
        Me.LabEnergent.TabIndex = 280
        Me.LabEnergent.Text = "Energent"
        Me.LabEnergent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TabPageSistemGrejanja.AutoScroll = True
        Me.TabPageSistemGrejanja.Controls.Add(Me.GroupBoxCevnaMreza)
        Me.TabPageSistemGrejanja.Controls.Add(Me.GroupBoxSistemRegulacije)
        Me.TabPageSistemGrejanja.Controls.Add(Me.GroupBoxKotlovi)
        Me.TabPageSistemGrejanja.Controls.Add(Me.LabelGubiciSistema)
        Me.TabPageSistemGrejanja.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSistemGrejanja.Name = "TabPageSistemGrejanja"
        Me.TabPageSistemGrejanja.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSistemGrejanja.Size = New System.Drawing.Size(687, 410)
        Me.TabPageSistemGrejanja.TabIndex = 1
        Me.TabPageSistemGrejanja.Text = "Sistem grejanja"
        Me.TabPageSistemGrejanja.UseVisualStyleBackColor = True
        Me.GroupBoxCevnaMreza.Controls.Add(Me.LabelEtaC)
        Me.GroupBoxCevnaMreza.Controls.Add(Me.ComboBoxCevnaMrezaOptions)
        Me.GroupBoxCevnaMreza.Controls.Add(Me.TextBoxEtaCevneMreze)
        Me.GroupBoxCevnaMreza.Controls.Add(Me.LabelCevnaMreza)
        Me.GroupBoxCevnaMreza.Controls.Add(Me.ComboBoxCevnaMreza)
        Me.GroupBoxCevnaMreza.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxCevnaMreza.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCevnaMreza.Location = New System.Drawing.Point(3, 140)
        Me.GroupBoxCevnaMreza.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxCevnaMreza.Name = "GroupBoxCevnaMreza"
        Me.GroupBoxCevnaMreza.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxCevnaMreza.Size = New System.Drawing.Size(681, 44)
        Me.GroupBoxCevnaMreza.TabIndex = 294
        Me.GroupBoxCevnaMreza.TabStop = False
        Me.GroupBoxCevnaMreza.Text = "Cevna mreža"
        Me.GroupBoxSistemRegulacije.Controls.Add(Me.ComboBoxPodelaNaZone)
        Me.GroupBoxSistemRegulacije.Controls.Add(Me.LabelEtaR)
        Me.GroupBoxSistemRegulacije.Controls.Add(Me.TextBoxEtaSistemaRegulacije)
        Me.GroupBoxSistemRegulacije.Controls.Add(Me.LabelNacinRegulacije)
        Me.GroupBoxSistemRegulacije.Controls.Add(Me.ComboBoxNacinRegulacije)
        Me.GroupBoxSistemRegulacije.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxSistemRegulacije.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSistemRegulacije.Location = New System.Drawing.Point(3, 75)
        Me.GroupBoxSistemRegulacije.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxSistemRegulacije.Name = "GroupBoxSistemRegulacije"
        Me.GroupBoxSistemRegulacije.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxSistemRegulacije.Size = New System.Drawing.Size(681, 65)
        Me.GroupBoxSistemRegulacije.TabIndex = 295
        Me.GroupBoxSistemRegulacije.TabStop = False
        Me.GroupBoxSistemRegulacije.Text = "Sistem regulacije"
        Me.GroupBoxKotlovi.Controls.Add(Me.LabelEtaK)
        Me.GroupBoxKotlovi.Controls.Add(Me.ComboBoxKotloviOptions)
        Me.GroupBoxKotlovi.Controls.Add(Me.TextBoxEtaKotla)
        Me.GroupBoxKotlovi.Controls.Add(Me.LabelVrstaKotla)
        Me.GroupBoxKotlovi.Controls.Add(Me.LabelGorivoKotla)
        Me.GroupBoxKotlovi.Controls.Add(Me.ComboBoxKotloviGorivo)
        Me.GroupBoxKotlovi.Controls.Add(Me.ComboBoxKotloviNaGasovitoGorivo)
        Me.GroupBoxKotlovi.Controls.Add(Me.ComboBoxKotloviNaTecnoGorivo)
        Me.GroupBoxKotlovi.Controls.Add(Me.ComboBoxKotloviNaCvrstoGorivo)
        Me.GroupBoxKotlovi.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxKotlovi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxKotlovi.Location = New System.Drawing.Point(3, 3)
        Me.GroupBoxKotlovi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxKotlovi.Name = "GroupBoxKotlovi"
        Me.GroupBoxKotlovi.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxKotlovi.Size = New System.Drawing.Size(681, 72)
        Me.GroupBoxKotlovi.TabIndex = 293
        Me.GroupBoxKotlovi.TabStop = False
        Me.GroupBoxKotlovi.Text = "Kotlovi"
        Me.TabPageEnergijaZaGrejanje.Controls.Add(Me.PropertyGridEnergijaZaGrejanje)
        Me.TabPageEnergijaZaGrejanje.Controls.Add(Me.PictureBoxEnergijaZaGrejanje)
        Me.TabPageEnergijaZaGrejanje.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnergijaZaGrejanje.Name = "TabPageEnergijaZaGrejanje"
        Me.TabPageEnergijaZaGrejanje.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPageEnergijaZaGrejanje.Size = New System.Drawing.Size(687, 410)
        Me.TabPageEnergijaZaGrejanje.TabIndex = 2
        Me.TabPageEnergijaZaGrejanje.Text = "Energija"
        Me.TabPageEnergijaZaGrejanje.UseVisualStyleBackColor = True
        Me.PropertyGridEnergijaZaGrejanje.BackColor = System.Drawing.Color.White
        Me.PropertyGridEnergijaZaGrejanje.CategoryForeColor = System.Drawing.Color.Black
        Me.PropertyGridEnergijaZaGrejanje.CommandsDisabledLinkColor = System.Drawing.Color.White
        Me.PropertyGridEnergijaZaGrejanje.CommandsForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PropertyGridEnergijaZaGrejanje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridEnergijaZaGrejanje.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridEnergijaZaGrejanje.HelpBackColor = System.Drawing.SystemColors.ControlLight
        Me.PropertyGridEnergijaZaGrejanje.HelpVisible = False
        Me.PropertyGridEnergijaZaGrejanje.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PropertyGridEnergijaZaGrejanje.Location = New System.Drawing.Point(5, 5)
        Me.PropertyGridEnergijaZaGrejanje.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PropertyGridEnergijaZaGrejanje.Name = "PropertyGridEnergijaZaGrejanje"
        Me.PropertyGridEnergijaZaGrejanje.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridEnergijaZaGrejanje.Size = New System.Drawing.Size(521, 400)
        Me.PropertyGridEnergijaZaGrejanje.TabIndex = 291
        Me.PropertyGridEnergijaZaGrejanje.ToolbarVisible = False
        Me.PropertyGridEnergijaZaGrejanje.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridEnergijaZaGrejanje.ViewForeColor = System.Drawing.Color.Black
        Me.PictureBoxEnergijaZaGrejanje.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBoxEnergijaZaGrejanje.Location = New System.Drawing.Point(526, 5)
        Me.PictureBoxEnergijaZaGrejanje.Name = "PictureBoxEnergijaZaGrejanje"
        Me.PictureBoxEnergijaZaGrejanje.Size = New System.Drawing.Size(156, 400)
        Me.PictureBoxEnergijaZaGrejanje.TabIndex = 292
        Me.PictureBoxEnergijaZaGrejanje.TabStop = False
        Me.TabPageHD.Controls.Add(Me.GroupBoxDD)
        Me.TabPageHD.Controls.Add(Me.DataGridDD)
        Me.TabPageHD.Controls.Add(Me.PanelDD)
        Me.TabPageHD.Location = New System.Drawing.Point(4, 34)
        Me.TabPageHD.Name = "TabPageHD"
        Me.TabPageHD.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageHD.Size = New System.Drawing.Size(705, 446)
        Me.TabPageHD.TabIndex = 9
        Me.TabPageHD.Text = "DD"
        Me.TabPageHD.ToolTipText = "Proračun godišnje potrebne toplote za grejanje metodom stepen dana"
        Me.TabPageHD.UseVisualStyleBackColor = True
        Me.GroupBoxDD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_Tkor)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_Tkor)
        Me.GroupBoxDD.Controls.Add(Me.ButtonCalcHDD)
        Me.GroupBoxDD.Controls.Add(Me.CheckBoxUseRucniUnosQ)
        Me.GroupBoxDD.Controls.Add(Me.CheckBoxUseKorekciju)
        Me.GroupBoxDD.Controls.Add(Me.CheckBoxUseT)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_eb)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_eb)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_et)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_et)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_y)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_y)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_Qgub)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_Qgub)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_Te)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_Te)
        Me.GroupBoxDD.Controls.Add(Me.LabelDD_Ti)
        Me.GroupBoxDD.Controls.Add(Me.TextBoxDD_Ti)
        Me.GroupBoxDD.Location = New System.Drawing.Point(185, 92)
        Me.GroupBoxDD.Name = "GroupBoxDD"
        Me.GroupBoxDD.Size = New System.Drawing.Size(432, 95)
        Me.GroupBoxDD.TabIndex = 279
        Me.GroupBoxDD.TabStop = False
        Me.GroupBoxDD.Visible = False
        Me.LabelDD_Tkor.AutoSize = True
        Me.LabelDD_Tkor.Location = New System.Drawing.Point(83, 36)
        Me.LabelDD_Tkor.Name = "LabelDD_Tkor"
        Me.LabelDD_Tkor.Size = New System.Drawing.Size(30, 16)
        Me.LabelDD_Tkor.TabIndex = 278
        Me.LabelDD_Tkor.Text = "Tkor"
        Me.TextBoxDD_Tkor.Location = New System.Drawing.Point(119, 35)
        Me.TextBoxDD_Tkor.Name = "TextBoxDD_Tkor"
        Me.TextBoxDD_Tkor.Size = New System.Drawing.Size(51, 22)
        Me.TextBoxDD_Tkor.TabIndex = 277
        Me.CheckBoxUseRucniUnosQ.AutoSize = True
        Me.CheckBoxUseRucniUnosQ.Location = New System.Drawing.Point(202, 39)
        Me.CheckBoxUseRucniUnosQ.Name = "CheckBoxUseRucniUnosQ"
        Me.CheckBoxUseRucniUnosQ.Size = New System.Drawing.Size(148, 20)
        Me.CheckBoxUseRucniUnosQ.TabIndex = 17
        Me.CheckBoxUseRucniUnosQ.Text = "koristi rucni unos za Qgub"
        Me.CheckBoxUseRucniUnosQ.UseVisualStyleBackColor = True
        Me.CheckBoxUseKorekciju.AutoSize = True
        Me.CheckBoxUseKorekciju.Location = New System.Drawing.Point(253, 67)
        Me.CheckBoxUseKorekciju.Name = "CheckBoxUseKorekciju"
        Me.CheckBoxUseKorekciju.Size = New System.Drawing.Size(97, 20)
        Me.CheckBoxUseKorekciju.TabIndex = 16
        Me.CheckBoxUseKorekciju.Text = "koristi korekciju"
        Me.CheckBoxUseKorekciju.UseVisualStyleBackColor = True
        Me.CheckBoxUseT.AutoSize = True
        Me.CheckBoxUseT.Location = New System.Drawing.Point(6, 38)
        Me.CheckBoxUseT.Name = "CheckBoxUseT"
        Me.CheckBoxUseT.Size = New System.Drawing.Size(63, 20)
        Me.CheckBoxUseT.TabIndex = 15
        Me.CheckBoxUseT.Text = "koristi T"
        Me.CheckBoxUseT.UseVisualStyleBackColor = True
        Me.LabelDD_eb.AutoSize = True
        Me.LabelDD_eb.Location = New System.Drawing.Point(174, 67)
        Me.LabelDD_eb.Name = "LabelDD_eb"
        Me.LabelDD_eb.Size = New System.Drawing.Size(20, 16)
        Me.LabelDD_eb.TabIndex = 14
        Me.LabelDD_eb.Text = "eb"
        Me.LabelDD_et.AutoSize = True
        Me.LabelDD_et.Location = New System.Drawing.Point(92, 64)
        Me.LabelDD_et.Name = "LabelDD_et"
        Me.LabelDD_et.Size = New System.Drawing.Size(16, 16)
        Me.LabelDD_et.TabIndex = 12
        Me.LabelDD_et.Text = "et"
        Me.LabelDD_y.AutoSize = True
        Me.LabelDD_y.Location = New System.Drawing.Point(1, 64)
        Me.LabelDD_y.Name = "LabelDD_y"
        Me.LabelDD_y.Size = New System.Drawing.Size(14, 16)
        Me.LabelDD_y.TabIndex = 10
        Me.LabelDD_y.Text = "y"
        Me.LabelDD_Qgub.AutoSize = True
        Me.LabelDD_Qgub.Location = New System.Drawing.Point(193, 10)
        Me.LabelDD_Qgub.Name = "LabelDD_Qgub"
        Me.LabelDD_Qgub.Size = New System.Drawing.Size(67, 16)
        Me.LabelDD_Qgub.TabIndex = 8
        Me.LabelDD_Qgub.Text = "Qgub [kW/K]"
        Me.TextBoxDD_Qgub.Enabled = False
        Me.TextBoxDD_Qgub.Location = New System.Drawing.Point(270, 9)
        Me.TextBoxDD_Qgub.Name = "TextBoxDD_Qgub"
        Me.TextBoxDD_Qgub.Size = New System.Drawing.Size(80, 22)
        Me.TextBoxDD_Qgub.TabIndex = 7
        Me.LabelDD_Te.AutoSize = True
        Me.LabelDD_Te.Location = New System.Drawing.Point(92, 13)
        Me.LabelDD_Te.Name = "LabelDD_Te"
        Me.LabelDD_Te.Size = New System.Drawing.Size(21, 16)
        Me.LabelDD_Te.TabIndex = 6
        Me.LabelDD_Te.Text = "Te"
        Me.TextBoxDD_Te.Enabled = False
        Me.TextBoxDD_Te.Location = New System.Drawing.Point(119, 10)
        Me.TextBoxDD_Te.Name = "TextBoxDD_Te"
        Me.TextBoxDD_Te.Size = New System.Drawing.Size(51, 22)
        Me.TextBoxDD_Te.TabIndex = 5
        Me.LabelDD_Ti.AutoSize = True
        Me.LabelDD_Ti.Location = New System.Drawing.Point(1, 13)
        Me.LabelDD_Ti.Name = "LabelDD_Ti"
        Me.LabelDD_Ti.Size = New System.Drawing.Size(17, 16)
        Me.LabelDD_Ti.TabIndex = 4
        Me.LabelDD_Ti.Text = "Ti"
        Me.TextBoxDD_Ti.Enabled = False
        Me.TextBoxDD_Ti.Location = New System.Drawing.Point(24, 10)
        Me.TextBoxDD_Ti.Name = "TextBoxDD_Ti"
        Me.TextBoxDD_Ti.Size = New System.Drawing.Size(51, 22)
        Me.TextBoxDD_Ti.TabIndex = 3
        Me.DataGridDD.AllowUserToAddRows = False
        Me.DataGridDD.AllowUserToDeleteRows = False
        Me.DataGridDD.AllowUserToResizeRows = False
        Me.DataGridDD.BackgroundColor = System.Drawing.Color.White
        Me.DataGridDD.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridDD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridDD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridDD.EnableHeadersVisualStyles = False
        Me.DataGridDD.Location = New System.Drawing.Point(3, 3)
        Me.DataGridDD.Name = "DataGridDD"
        Me.DataGridDD.ReadOnly = True
        Me.DataGridDD.RowHeadersWidth = 30
        Me.DataGridDD.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridDD.Size = New System.Drawing.Size(699, 400)
        Me.DataGridDD.TabIndex = 2
        Me.PanelDD.Controls.Add(Me.LabelDDenergijaPoM2)
        Me.PanelDD.Controls.Add(Me.ButtonCopyToClipboard1)
        Me.PanelDD.Controls.Add(Me.ButtonDDgraph)
        Me.PanelDD.Controls.Add(Me.CheckBoxIskljuciNegativneVrednosti)
        Me.PanelDD.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelDD.Location = New System.Drawing.Point(3, 403)
        Me.PanelDD.Name = "PanelDD"
        Me.PanelDD.Size = New System.Drawing.Size(699, 40)
        Me.PanelDD.TabIndex = 284
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Stop.ICO")
        Me.ImageList2.Images.SetKeyName(1, "EvdaRen_logo2.ico")
        Me.ToolStripStatusLabelSTV.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelSTV.Name = "ToolStripStatusLabelSTV"
        Me.ToolStripStatusLabelSTV.Size = New System.Drawing.Size(460, 17)
        Me.ToolStripStatusLabelSTV.Text = "Na osnovu Tabele 6.1a - Metodologija za odredjivanje ukupne godišnje potrebne ene" & _
                                          "rgije, iz Pravilnika o EEZ"
        Me.ToolStripStatusLabelGubiciSistema.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelGubiciSistema.Name = "ToolStripStatusLabelGubiciSistema"
        Me.ToolStripStatusLabelGubiciSistema.Size = New System.Drawing.Size(360, 17)
        Me.ToolStripStatusLabelGubiciSistema.Text = "Na osnovu Tabele 6.2 - Stepen korisnosti postrojenja za grejanje, iz Pravilnika o " & _
                                                    "EEZ"
        Me.ToolStripStatusDD.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusDD.Name = "ToolStripStatusDD"
        Me.ToolStripStatusDD.Size = New System.Drawing.Size(382, 17)
        Me.ToolStripStatusDD.Text = "Napomena: Proračun je baziran na izračunatim a ne na izmerenim spoljnim temperatu" & _
                                    "rama"
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "EvdaRen_logo2.ico")
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(523, 17)
        Me.ToolStripStatusLabel8.Text = "Na osnovu Tabele 6.1a - Metodologija za odredjivanje ukupne godišnje potrebne ene" & _
                                        "rgije, iz Pravilnika o EEZ"
        Me.PanelControls.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelControls.Controls.Add(Me.ButtonHelp)
        Me.PanelControls.Controls.Add(Me.ButtonNormalHeight)
        Me.PanelControls.Controls.Add(Me.ButtonMaxHeight)
        Me.PanelControls.Controls.Add(Me.ButtonMaxWidth)
        Me.PanelControls.Controls.Add(Me.ButtonNormalWidth)
        Me.PanelControls.Controls.Add(Me.ButtonNormal)
        Me.PanelControls.Controls.Add(Me.LabelHead)
        Me.PanelControls.Controls.Add(Me.ButtonMax)
        Me.PanelControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControls.Location = New System.Drawing.Point(0, 0)
        Me.PanelControls.Name = "PanelControls"
        Me.PanelControls.Size = New System.Drawing.Size(713, 20)
        Me.PanelControls.TabIndex = 189
        Me.LabelHead.AutoSize = True
        Me.LabelHead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelHead.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LabelHead.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelHead.Location = New System.Drawing.Point(6, 1)
        Me.LabelHead.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHead.Name = "LabelHead"
        Me.LabelHead.Size = New System.Drawing.Size(109, 15)
        Me.LabelHead.TabIndex = 9
        Me.LabelHead.Text = "                                  "
        Me.ButtonAlbaniaGv.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonAlbaniaGv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAlbaniaGv.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonAlbaniaGv.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonAlbaniaGv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonAlbaniaGv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAlbaniaGv.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAlbaniaGv.ForeColor = System.Drawing.Color.White
        Me.ButtonAlbaniaGv.Location = New System.Drawing.Point(5, 320)
        Me.ButtonAlbaniaGv.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonAlbaniaGv.Name = "ButtonAlbaniaGv"
        Me.ButtonAlbaniaGv.Size = New System.Drawing.Size(523, 36)
        Me.ButtonAlbaniaGv.TabIndex = 287
        Me.ButtonAlbaniaGv.Text = "Albania Gv"
        Me.ToolTip1.SetToolTip(Me.ButtonAlbaniaGv, "Albania Gv")
        Me.ButtonAlbaniaGv.UseVisualStyleBackColor = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(713, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelControls)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormE5"
        Me.Text = "Toplotni gubici i dobici"
        Me.TabPageTransmisioniGubici.ResumeLayout(False)
        Me.TabControlTransmisoni.ResumeLayout(False)
        Me.TabPageTransmisioniRezultat.ResumeLayout(False)
        CType(Me.PictureBoxTransmisioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTransmisioniPodesavanja.ResumeLayout(False)
        Me.TabPageVentilacioniGubici.ResumeLayout(False)
        Me.TabControlVentilacioni.ResumeLayout(False)
        Me.TabPageVentilacioniPodesavanja.ResumeLayout(False)
        Me.TabPageVentilacioniSingleZone.ResumeLayout(False)
        Me.GroupBoxJedinstvenaZona.ResumeLayout(False)
        Me.GroupBoxJedinstvenaZona.PerformLayout()
        Me.TabPageVentilacioniMultyZone.ResumeLayout(False)
        Me.TabPageVentilacioniMultyZone.PerformLayout()
        CType(Me.DataGridViewVentilacioniGubici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxViseZona.ResumeLayout(False)
        Me.GroupBoxViseZona.PerformLayout()
        Me.TabPageDobiciOdLjudiIopreme.ResumeLayout(False)
        CType(Me.DataGridViewInterniDobici, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInterni1.ResumeLayout(False)
        Me.TabPageEnergetskiRazred.ResumeLayout(False)
        Me.PanelEnergetskiRazred.ResumeLayout(False)
        Me.PanelEnergetskiRazred.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridViewEnergetskiRazred, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEnRazred1.ResumeLayout(False)
        Me.PanelEnRazred1.PerformLayout()
        Me.TabPagePrimarnaEnergija.ResumeLayout(False)
        Me.TabPagePrimarnaEnergija.PerformLayout()
        Me.TabControlPrimarnaEnergija.ResumeLayout(False)
        Me.TabPagePrimarnaEnergijaGrejanje.ResumeLayout(False)
        CType(Me.PictureBoxPrimarnaEnergijaGrejanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePrimarnaEnergijaSTV.ResumeLayout(False)
        CType(Me.PictureBoxPrimarnaEnergijaSTV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPagePrimarnaEnergijaSuma.ResumeLayout(False)
        CType(Me.PictureBoxPrimarnaEnergijaSuma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPrimarnaSrbija.ResumeLayout(False)
        Me.TabPageTabelaTransmisionihGubitaka.ResumeLayout(False)
        Me.TabPageTabelaTransmisionihGubitaka.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTabela11.ResumeLayout(False)
        Me.PanelTabela11.PerformLayout()
        Me.GroupBoxLin.ResumeLayout(False)
        Me.GroupBoxLin.PerformLayout()
        CType(Me.DataGridViewLV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTStudio.ResumeLayout(False)
        Me.TabPageSuncevoZracenje.ResumeLayout(False)
        Me.TabControlSolar.ResumeLayout(False)
        Me.TabPageSolarniTabela.ResumeLayout(False)
        CType(Me.DataGridViewSolarniDobiciNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSolarniPodesavanja.ResumeLayout(False)
        Me.TabPageSolarniPodesavanja.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelSol1.ResumeLayout(False)
        Me.PanelSol1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageSTV.ResumeLayout(False)
        Me.PanelSTVenergent.ResumeLayout(False)
        Me.TabPageGubiciSistemaZaGrejanje.ResumeLayout(False)
        Me.TabControlGrejanje.ResumeLayout(False)
        Me.TabPageEnergent.ResumeLayout(False)
        Me.TabPageEnergent.PerformLayout()
        Me.TabPageSistemGrejanja.ResumeLayout(False)
        Me.GroupBoxCevnaMreza.ResumeLayout(False)
        Me.GroupBoxCevnaMreza.PerformLayout()
        Me.GroupBoxSistemRegulacije.ResumeLayout(False)
        Me.GroupBoxSistemRegulacije.PerformLayout()
        Me.GroupBoxKotlovi.ResumeLayout(False)
        Me.GroupBoxKotlovi.PerformLayout()
        Me.TabPageEnergijaZaGrejanje.ResumeLayout(False)
        CType(Me.PictureBoxEnergijaZaGrejanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHD.ResumeLayout(False)
        Me.GroupBoxDD.ResumeLayout(False)
        Me.GroupBoxDD.PerformLayout()
        CType(Me.DataGridDD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDD.ResumeLayout(False)
        Me.PanelDD.PerformLayout()
        Me.PanelControls.ResumeLayout(False)
        Me.PanelControls.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
