Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormS1))
        Me.ButtonDecimalaPlus.UseVisualStyleBackColor = false
        Me.PictureBoxSlika_N.BackColor = System.Drawing.Color.White
        Me.PictureBoxSlika_N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxSlika_N.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSlika_N.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBoxSlika_N.Location = New System.Drawing.Point(216, 4)
        Me.PictureBoxSlika_N.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxSlika_N.Name = "PictureBoxSlika_N"
        Me.PictureBoxSlika_N.Size = New System.Drawing.Size(50, 52)
        Me.PictureBoxSlika_N.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSlika_N.TabIndex = 259
        Me.PictureBoxSlika_N.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxSlika_N, "NORTH ilustration (click for large image)")
        Me.PictureBoxSlika_N.Visible = false
        '
        'PictureBoxSlika_W
        '
        Me.PictureBoxSlika_W.BackColor = System.Drawing.Color.White
        Me.PictureBoxSlika_W.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxSlika_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSlika_W.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBoxSlika_W.Location = New System.Drawing.Point(164, 4)
        Me.PictureBoxSlika_W.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxSlika_W.Name = "PictureBoxSlika_W"
        Me.PictureBoxSlika_W.Size = New System.Drawing.Size(50, 52)
        Me.PictureBoxSlika_W.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSlika_W.TabIndex = 258
        Me.PictureBoxSlika_W.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxSlika_W, "WEST ilustration  (click for large image)")
        Me.PictureBoxSlika_W.Visible = false
        '
        'PictureBoxSlika_S
        '
        Me.PictureBoxSlika_S.BackColor = System.Drawing.Color.White
        Me.PictureBoxSlika_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxSlika_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSlika_S.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBoxSlika_S.Location = New System.Drawing.Point(112, 4)
        Me.PictureBoxSlika_S.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxSlika_S.Name = "PictureBoxSlika_S"
        Me.PictureBoxSlika_S.Size = New System.Drawing.Size(50, 52)
        Me.PictureBoxSlika_S.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSlika_S.TabIndex = 257
        Me.PictureBoxSlika_S.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxSlika_S, "SOUTH ilustration  (click for large image)")
        Me.PictureBoxSlika_S.Visible = false
        '
        'PictureBoxSlika_E
        '
        Me.PictureBoxSlika_E.BackColor = System.Drawing.Color.White
        Me.PictureBoxSlika_E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxSlika_E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSlika_E.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBoxSlika_E.Location = New System.Drawing.Point(60, 4)
        Me.PictureBoxSlika_E.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxSlika_E.Name = "PictureBoxSlika_E"
        Me.PictureBoxSlika_E.Size = New System.Drawing.Size(50, 52)
        Me.PictureBoxSlika_E.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSlika_E.TabIndex = 256
        Me.PictureBoxSlika_E.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxSlika_E, "EAST ilustration  (click for large image)")
        Me.PictureBoxSlika_E.Visible = false
        '
        'PictureBoxSlika
        '
        Me.PictureBoxSlika.BackColor = System.Drawing.Color.White
        Me.PictureBoxSlika.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxSlika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSlika.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBoxSlika.Location = New System.Drawing.Point(8, 4)
        Me.PictureBoxSlika.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxSlika.Name = "PictureBoxSlika"
        Me.PictureBoxSlika.Size = New System.Drawing.Size(50, 52)
        Me.PictureBoxSlika.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSlika.TabIndex = 255
        Me.PictureBoxSlika.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxSlika, "GLOBAL ilustration (click for large image)")
        Me.PictureBoxSlika.Visible = false
        '
        'PictureBoxTipK
        '
        Me.PictureBoxTipK.BackColor = System.Drawing.Color.White
        Me.PictureBoxTipK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxTipK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxTipK.Image = My.Resources.Resources.Tip1
        Me.PictureBoxTipK.Location = New System.Drawing.Point(8, 8)
        Me.PictureBoxTipK.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxTipK.Name = "PictureBoxTipK"
        Me.PictureBoxTipK.Size = New System.Drawing.Size(50, 52)
        Me.PictureBoxTipK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxTipK.TabIndex = 251
        Me.PictureBoxTipK.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxTipK, "Ilustration of construction type")
        Me.PictureBoxTipK.Visible = false
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(240, 86)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(521, 445)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 248
        Me.PictureBox1.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Click for full size image")
        Me.PictureBox1.Visible = false
        '
        'ButtonCopyToClipboard1
        '
        Me.ButtonCopyToClipboard1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopyToClipboard1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopyToClipboard1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonCopyToClipboard1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopyToClipboard1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyToClipboard1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonCopyToClipboard1.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopyToClipboard1.Location = New System.Drawing.Point(2, 501)
        Me.ButtonCopyToClipboard1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonCopyToClipboard1.Name = "ButtonCopyToClipboard1"
        Me.ButtonCopyToClipboard1.Size = New System.Drawing.Size(760, 30)
        Me.ButtonCopyToClipboard1.TabIndex = 150
        Me.ButtonCopyToClipboard1.Text = "Copy selected to clipboard"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyToClipboard1, "Kopiraj selektovane podatke iz tabele na klipboard")
        Me.ButtonCopyToClipboard1.UseVisualStyleBackColor = false
        '
        'ComboBoxNulaSezdeset
        '
        Me.ComboBoxNulaSezdeset.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBoxNulaSezdeset.FormattingEnabled = true
        Me.ComboBoxNulaSezdeset.Location = New System.Drawing.Point(4, 357)
        Me.ComboBoxNulaSezdeset.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxNulaSezdeset.Name = "ComboBoxNulaSezdeset"
        Me.ComboBoxNulaSezdeset.Size = New System.Drawing.Size(133, 24)
        Me.ComboBoxNulaSezdeset.TabIndex = 303
        Me.ToolTip1.SetToolTip(Me.ComboBoxNulaSezdeset, "" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Diffusion constant")
        '
        'LabelKorekcijaAirGap
        '
        Me.LabelKorekcijaAirGap.AutoSize = true
        Me.LabelKorekcijaAirGap.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelKorekcijaAirGap.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelKorekcijaAirGap.ForeColor = System.Drawing.Color.Black
        Me.LabelKorekcijaAirGap.Location = New System.Drawing.Point(0, 0)
        Me.LabelKorekcijaAirGap.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelKorekcijaAirGap.Name = "LabelKorekcijaAirGap"
        Me.LabelKorekcijaAirGap.Size = New System.Drawing.Size(154, 16)
        Me.LabelKorekcijaAirGap.TabIndex = 154
        Me.LabelKorekcijaAirGap.Text = "korekcije za vazdušne procepe"
        Me.ToolTip1.SetToolTip(Me.LabelKorekcijaAirGap, "Correction for air gaps")
        '
        'ComboBoxKorekcijaAirGap
        '
        Me.ComboBoxKorekcijaAirGap.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ComboBoxKorekcijaAirGap.FormattingEnabled = true
        Me.ComboBoxKorekcijaAirGap.Items.AddRange(New Object() {"Level 0 - ΔU=0.00 W/m²K", "Level 1 - ΔU=0.01 W/m²K", "Level 2 - ΔU=0.04 W/m²K"})
        Me.ComboBoxKorekcijaAirGap.Location = New System.Drawing.Point(3, 56)
        Me.ComboBoxKorekcijaAirGap.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboBoxKorekcijaAirGap.Name = "ComboBoxKorekcijaAirGap"
        Me.ComboBoxKorekcijaAirGap.Size = New System.Drawing.Size(151, 24)
        Me.ComboBoxKorekcijaAirGap.TabIndex = 155
        Me.ComboBoxKorekcijaAirGap.Text = "Level 0 - ΔU=0.00 W/m²K"
        Me.ToolTip1.SetToolTip(Me.ComboBoxKorekcijaAirGap, "Select option...")
        '
        'LabelAirGapDescription
        '
        Me.LabelAirGapDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelAirGapDescription.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelAirGapDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.LabelAirGapDescription.Location = New System.Drawing.Point(0, 16)
        Me.LabelAirGapDescription.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelAirGapDescription.Name = "LabelAirGapDescription"
        Me.LabelAirGapDescription.Size = New System.Drawing.Size(431, 37)
        Me.LabelAirGapDescription.TabIndex = 156
        Me.LabelAirGapDescription.Text = "Izolacija je postavljena tako da cirkulacija vazduha na toploj strani izolacije ni"& _ 
            "je moguća. Vazdušni procepi ne prodiru kroz ceo izolacioni sloj."
        Me.ToolTip1.SetToolTip(Me.LabelAirGapDescription, "EN ISO 6946")
        '
        'ComboBoxAirGapLevel0Images
        '
        Me.ComboBoxAirGapLevel0Images.FormattingEnabled = true
        Me.ComboBoxAirGapLevel0Images.Items.AddRange(New Object() {"0A1", "0A2", "0B", "0C", "0D", "0E"})
        Me.ComboBoxAirGapLevel0Images.Location = New System.Drawing.Point(3, 88)
        Me.ComboBoxAirGapLevel0Images.Name = "ComboBoxAirGapLevel0Images"
        Me.ComboBoxAirGapLevel0Images.Size = New System.Drawing.Size(74, 24)
        Me.ComboBoxAirGapLevel0Images.TabIndex = 123
        Me.ComboBoxAirGapLevel0Images.Text = "0A1"
        Me.ToolTip1.SetToolTip(Me.ComboBoxAirGapLevel0Images, "AirGaps Level0 images")
        '
        'PictureBoxAirGapImage
        '
        Me.PictureBoxAirGapImage.BackColor = System.Drawing.Color.White
        Me.PictureBoxAirGapImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxAirGapImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxAirGapImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxAirGapImage.Image = My.Resources.Resources._0A1
        Me.PictureBoxAirGapImage.Location = New System.Drawing.Point(90, 84)
        Me.PictureBoxAirGapImage.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxAirGapImage.Name = "PictureBoxAirGapImage"
        Me.PictureBoxAirGapImage.Size = New System.Drawing.Size(179, 137)
        Me.PictureBoxAirGapImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAirGapImage.TabIndex = 252
        Me.PictureBoxAirGapImage.TabStop = false
        Me.ToolTip1.SetToolTip(Me.PictureBoxAirGapImage, "Ilustration")
        '
        'ComboBoxAirGapLevel1Images
        '
        Me.ComboBoxAirGapLevel1Images.FormattingEnabled = true
        Me.ComboBoxAirGapLevel1Images.Items.AddRange(New Object() {"1F", "1G"})
        Me.ComboBoxAirGapLevel1Images.Location = New System.Drawing.Point(3, 118)
        Me.ComboBoxAirGapLevel1Images.Name = "ComboBoxAirGapLevel1Images"
        Me.ComboBoxAirGapLevel1Images.Size = New System.Drawing.Size(74, 24)
        Me.ComboBoxAirGapLevel1Images.TabIndex = 253
        Me.ComboBoxAirGapLevel1Images.Text = "1F"
        Me.ToolTip1.SetToolTip(Me.ComboBoxAirGapLevel1Images, "AirGaps Level1 images")
        Me.ComboBoxAirGapLevel1Images.Visible = false
        '
        'ComboBoxAirGapLevel2Images
        '
        Me.ComboBoxAirGapLevel2Images.FormattingEnabled = true
        Me.ComboBoxAirGapLevel2Images.Items.AddRange(New Object() {"2H"})
        Me.ComboBoxAirGapLevel2Images.Location = New System.Drawing.Point(3, 148)
        Me.ComboBoxAirGapLevel2Images.Name = "ComboBoxAirGapLevel2Images"
        Me.ComboBoxAirGapLevel2Images.Size = New System.Drawing.Size(74, 24)
        Me.ComboBoxAirGapLevel2Images.TabIndex = 254
        Me.ComboBoxAirGapLevel2Images.Text = "2H"
        Me.ToolTip1.SetToolTip(Me.ComboBoxAirGapLevel2Images, "AirGaps Level2 images")
        Me.ComboBoxAirGapLevel2Images.Visible = false
        '
        'TextBoxSponeA
        '
        Me.TextBoxSponeA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSponeA.Location = New System.Drawing.Point(81, 98)
        Me.TextBoxSponeA.Name = "TextBoxSponeA"
        Me.TextBoxSponeA.Size = New System.Drawing.Size(56, 22)
        Me.TextBoxSponeA.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxSponeA, "Area of the fastener   [mm²]")
        '
        'ComboBoxSponeD
        '
        Me.ComboBoxSponeD.FormattingEnabled = true
        Me.ComboBoxSponeD.Location = New System.Drawing.Point(143, 98)
        Me.ComboBoxSponeD.Name = "ComboBoxSponeD"
        Me.ComboBoxSponeD.Size = New System.Drawing.Size(79, 24)
        Me.ComboBoxSponeD.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ComboBoxSponeD, "Select the Diametar of the fastener (Ø anchor)  [mm]")
        '
        'ComboBoxSponeN
        '
        Me.ComboBoxSponeN.FormattingEnabled = true
        Me.ComboBoxSponeN.Location = New System.Drawing.Point(143, 68)
        Me.ComboBoxSponeN.Name = "ComboBoxSponeN"
        Me.ComboBoxSponeN.Size = New System.Drawing.Size(79, 24)
        Me.ComboBoxSponeN.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBoxSponeN, "Select number of fasterers (anchors) per sqm [num/m²]")
        '
        'ComboBoxSponeLa
        '
        Me.ComboBoxSponeLa.FormattingEnabled = true
        Me.ComboBoxSponeLa.Items.AddRange(New Object() {"celik", "beton"})
        Me.ComboBoxSponeLa.Location = New System.Drawing.Point(143, 42)
        Me.ComboBoxSponeLa.Name = "ComboBoxSponeLa"
        Me.ComboBoxSponeLa.Size = New System.Drawing.Size(79, 24)
        Me.ComboBoxSponeLa.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ComboBoxSponeLa, "Select thermal conductivity of the fastener (anchor)   λ  [W/mK]")
        '
        'ComboBoxSponeAlfa
        '
        Me.ComboBoxSponeAlfa.FormattingEnabled = true
        Me.ComboBoxSponeAlfa.Items.AddRange(New Object() {"zidne", "krovne"})
        Me.ComboBoxSponeAlfa.Location = New System.Drawing.Point(143, 13)
        Me.ComboBoxSponeAlfa.Name = "ComboBoxSponeAlfa"
        Me.ComboBoxSponeAlfa.Size = New System.Drawing.Size(79, 24)
        Me.ComboBoxSponeAlfa.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ComboBoxSponeAlfa, "Select mechanical fastener type")
        '
        'LabelSponeOpis2
        '
        Me.LabelSponeOpis2.AutoSize = true
        Me.LabelSponeOpis2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelSponeOpis2.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelSponeOpis2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.LabelSponeOpis2.Location = New System.Drawing.Point(0, 166)
        Me.LabelSponeOpis2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSponeOpis2.Name = "LabelSponeOpis2"
        Me.LabelSponeOpis2.Size = New System.Drawing.Size(387, 80)
        Me.LabelSponeOpis2.TabIndex = 259
        Me.LabelSponeOpis2.Text = resources.GetString("LabelSponeOpis2.Text")
        Me.ToolTip1.SetToolTip(Me.LabelSponeOpis2, "Description according EN ISO 6946")
        '
        'LabelDeltaUg
        '
        Me.LabelDeltaUg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelDeltaUg.AutoSize = true
        Me.LabelDeltaUg.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeltaUg.ForeColor = System.Drawing.Color.Black
        Me.LabelDeltaUg.Location = New System.Drawing.Point(203, 16)
        Me.LabelDeltaUg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDeltaUg.Name = "LabelDeltaUg"
        Me.LabelDeltaUg.Size = New System.Drawing.Size(93, 16)
        Me.LabelDeltaUg.TabIndex = 157
        Me.LabelDeltaUg.Text = "ΔUg= 0.000 W/m²K"
        Me.ToolTip1.SetToolTip(Me.LabelDeltaUg, "Heat transfer coeficient correction, for air gaps ΔUg [W/m²K]")
        '
        'LabelDeltaUf
        '
        Me.LabelDeltaUf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelDeltaUf.AutoSize = true
        Me.LabelDeltaUf.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeltaUf.ForeColor = System.Drawing.Color.Black
        Me.LabelDeltaUf.Location = New System.Drawing.Point(204, 35)
        Me.LabelDeltaUf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDeltaUf.Name = "LabelDeltaUf"
        Me.LabelDeltaUf.Size = New System.Drawing.Size(93, 16)
        Me.LabelDeltaUf.TabIndex = 158
        Me.LabelDeltaUf.Text = "ΔUf = 0.000 W/m²K"
        Me.ToolTip1.SetToolTip(Me.LabelDeltaUf, "Heat transfer coefficient correction for mechanical fasteners ΔUf [W/m²K]")
        '
        'LabelUc
        '
        Me.LabelUc.AutoSize = true
        Me.LabelUc.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelUc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.LabelUc.Location = New System.Drawing.Point(7, 18)
        Me.LabelUc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUc.Name = "LabelUc"
        Me.LabelUc.Size = New System.Drawing.Size(30, 23)
        Me.LabelUc.TabIndex = 159
        Me.LabelUc.Text = "Uc"
        Me.ToolTip1.SetToolTip(Me.LabelUc, "Corrected coefficient of heat transfer (Uc) is the sum of the calculated coeffici"& _ 
                "ent of heat transfer (U) with corrections (ΔU) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Uc = U + "& _ 
                "ΔU   [W/m²K]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TabPageKorekcije
        '
        Me.TabPageKorekcije.Controls.Add(Me.PanelProcepi)
        Me.TabPageKorekcije.Location = New System.Drawing.Point(4, 25)
        Me.TabPageKorekcije.Name = "TabPageKorekcije"
        Me.TabPageKorekcije.Size = New System.Drawing.Size(431, 246)
        Me.TabPageKorekcije.TabIndex = 2
        Me.TabPageKorekcije.Text = "Korekcije-procepi"
        Me.ToolTip1.SetToolTip(Me.TabPageKorekcije, "EN ISO 6946")
        Me.TabPageKorekcije.UseVisualStyleBackColor = true
        '
        'RtbAirGap
        '
        Me.RtbAirGap.Location = New System.Drawing.Point(273, 82)
        Me.RtbAirGap.Name = "RtbAirGap"
        Me.RtbAirGap.ReadOnly = true
        Me.RtbAirGap.Size = New System.Drawing.Size(140, 139)
        Me.RtbAirGap.TabIndex = 257
        Me.RtbAirGap.Text = ""
        '
        'TabPageKorekcijeSpone
        '
        Me.TabPageKorekcijeSpone.Controls.Add(Me.PanelSpone)
        Me.TabPageKorekcijeSpone.Location = New System.Drawing.Point(4, 25)
        Me.TabPageKorekcijeSpone.Name = "TabPageKorekcijeSpone"
        Me.TabPageKorekcijeSpone.Size = New System.Drawing.Size(431, 246)
        Me.TabPageKorekcijeSpone.TabIndex = 3
        Me.TabPageKorekcijeSpone.Text = "Korekcije-spone"
        Me.ToolTip1.SetToolTip(Me.TabPageKorekcijeSpone, "EN ISO 6946")
        Me.TabPageKorekcijeSpone.UseVisualStyleBackColor = true
        '
        'LabSponeAlfa
        '
        Me.LabSponeAlfa.AutoSize = true
        Me.LabSponeAlfa.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabSponeAlfa.ForeColor = System.Drawing.Color.Black
        Me.LabSponeAlfa.Location = New System.Drawing.Point(12, 13)
        Me.LabSponeAlfa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabSponeAlfa.Name = "LabSponeAlfa"
        Me.LabSponeAlfa.Size = New System.Drawing.Size(32, 15)
        Me.LabSponeAlfa.TabIndex = 263
        Me.LabSponeAlfa.Text = "α  [m]"
        '
        'LabSponeLa
        '
        Me.LabSponeLa.AutoSize = true
        Me.LabSponeLa.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabSponeLa.ForeColor = System.Drawing.Color.Black
        Me.LabSponeLa.Location = New System.Drawing.Point(12, 45)
        Me.LabSponeLa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabSponeLa.Name = "LabSponeLa"
        Me.LabSponeLa.Size = New System.Drawing.Size(49, 15)
        Me.LabSponeLa.TabIndex = 262
        Me.LabSponeLa.Text = "λ  [W/mK]"
        '
        'LabSponeN
        '
        Me.LabSponeN.AutoSize = true
        Me.LabSponeN.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabSponeN.ForeColor = System.Drawing.Color.Black
        Me.LabSponeN.Location = New System.Drawing.Point(12, 73)
        Me.LabSponeN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabSponeN.Name = "LabSponeN"
        Me.LabSponeN.Size = New System.Drawing.Size(66, 15)
        Me.LabSponeN.TabIndex = 261
        Me.LabSponeN.Text = "num [num/m²]"
        '
        'LabSponeA
        '
        Me.LabSponeA.AutoSize = true
        Me.LabSponeA.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabSponeA.ForeColor = System.Drawing.Color.Black
        Me.LabSponeA.Location = New System.Drawing.Point(12, 102)
        Me.LabSponeA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabSponeA.Name = "LabSponeA"
        Me.LabSponeA.Size = New System.Drawing.Size(44, 15)
        Me.LabSponeA.TabIndex = 260
        Me.LabSponeA.Text = "A  [mm²]"
        '
        'RtbSpone
        '
        Me.RtbSpone.Location = New System.Drawing.Point(228, 12)
        Me.RtbSpone.Name = "RtbSpone"
        Me.RtbSpone.ReadOnly = true
        Me.RtbSpone.Size = New System.Drawing.Size(159, 114)
        Me.RtbSpone.TabIndex = 258
        Me.RtbSpone.Text = ""
        '
        'TextBoxSponeN
        '
        Me.TextBoxSponeN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSponeN.Location = New System.Drawing.Point(81, 70)
        Me.TextBoxSponeN.Name = "TextBoxSponeN"
        Me.TextBoxSponeN.Size = New System.Drawing.Size(56, 22)
        Me.TextBoxSponeN.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxSponeN, "number of fasterers (anchors) per sqm [num/m²]")
        '
        'TextBoxSponeLambda
        '
        Me.TextBoxSponeLambda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSponeLambda.Location = New System.Drawing.Point(81, 42)
        Me.TextBoxSponeLambda.Name = "TextBoxSponeLambda"
        Me.TextBoxSponeLambda.Size = New System.Drawing.Size(56, 22)
        Me.TextBoxSponeLambda.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxSponeLambda, "thermal conductivity of the fastener (anchor)   λ  [W/mK]")
        '
        'TextBoxSponeAlfa
        '
        Me.TextBoxSponeAlfa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSponeAlfa.Enabled = false
        Me.TextBoxSponeAlfa.Location = New System.Drawing.Point(81, 14)
        Me.TextBoxSponeAlfa.Name = "TextBoxSponeAlfa"
        Me.TextBoxSponeAlfa.Size = New System.Drawing.Size(56, 22)
        Me.TextBoxSponeAlfa.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxSponeAlfa, "mechanical fastener type")
        '
        'LabelDeltaU
        '
        Me.LabelDeltaU.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelDeltaU.AutoSize = true
        Me.LabelDeltaU.Font = New System.Drawing.Font("Arial Narrow", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelDeltaU.ForeColor = System.Drawing.Color.Black
        Me.LabelDeltaU.Location = New System.Drawing.Point(204, 53)
        Me.LabelDeltaU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDeltaU.Name = "LabelDeltaU"
        Me.LabelDeltaU.Size = New System.Drawing.Size(88, 16)
        Me.LabelDeltaU.TabIndex = 160
        Me.LabelDeltaU.Text = "ΔU= 0.000 W/m²K"
        Me.ToolTip1.SetToolTip(Me.LabelDeltaU, "Heat transfer coefficient correction ΔU = ΔUg+ΔUf  [W/m²K]")
        '
        'ButtonCopyToClipborad2
        '
        Me.ButtonCopyToClipborad2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopyToClipborad2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopyToClipborad2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonCopyToClipborad2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopyToClipborad2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyToClipborad2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonCopyToClipborad2.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopyToClipborad2.Location = New System.Drawing.Point(4, 381)
        Me.ButtonCopyToClipborad2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopyToClipborad2.Name = "ButtonCopyToClipborad2"
        Me.ButtonCopyToClipborad2.Size = New System.Drawing.Size(133, 47)
        Me.ButtonCopyToClipborad2.TabIndex = 304
        Me.ButtonCopyToClipborad2.Text = "Copy selected to clipboard"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyToClipborad2, "Copy selected text to clipboard")
        Me.ButtonCopyToClipborad2.UseVisualStyleBackColor = false
        Me.ButtonCopyToClipborad2.Visible = false
        '
        'ButtonCopyToClipborad3
        '
        Me.ButtonCopyToClipborad3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonCopyToClipborad3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCopyToClipborad3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonCopyToClipborad3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonCopyToClipborad3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyToClipborad3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonCopyToClipborad3.ForeColor = System.Drawing.Color.Black
        Me.ButtonCopyToClipborad3.Location = New System.Drawing.Point(5, 313)
        Me.ButtonCopyToClipborad3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonCopyToClipborad3.Name = "ButtonCopyToClipborad3"
        Me.ButtonCopyToClipborad3.Size = New System.Drawing.Size(112, 50)
        Me.ButtonCopyToClipborad3.TabIndex = 305
        Me.ButtonCopyToClipborad3.Text = "Copy selected to clipboard"
        Me.ToolTip1.SetToolTip(Me.ButtonCopyToClipborad3, "Kopiraj selektovan tekst na klipboard")
        Me.ButtonCopyToClipborad3.UseVisualStyleBackColor = false
        Me.ButtonCopyToClipborad3.Visible = false
        '
        'LabelSelectedSklopID
        '
        Me.LabelSelectedSklopID.AutoSize = true
        Me.LabelSelectedSklopID.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelSelectedSklopID.Location = New System.Drawing.Point(6, 68)
        Me.LabelSelectedSklopID.Name = "LabelSelectedSklopID"
        Me.LabelSelectedSklopID.Size = New System.Drawing.Size(10, 15)
        Me.LabelSelectedSklopID.TabIndex = 272
        Me.LabelSelectedSklopID.Text = "."
        Me.ToolTip1.SetToolTip(Me.LabelSelectedSklopID, "ID of selected")
        '
        'ButtonMaxHeight
        '
        Me.ButtonMaxHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonMaxHeight.BackColor = System.Drawing.Color.White
        Me.ButtonMaxHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMaxHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonMaxHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMaxHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonMaxHeight.Location = New System.Drawing.Point(691, 0)
        Me.ButtonMaxHeight.Name = "ButtonMaxHeight"
        Me.ButtonMaxHeight.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMaxHeight.TabIndex = 14
        Me.ButtonMaxHeight.Text = "v"
        Me.ToolTip1.SetToolTip(Me.ButtonMaxHeight, "Maximum height")
        Me.ButtonMaxHeight.UseVisualStyleBackColor = false
        '
        'ButtonHelp
        '
        Me.ButtonHelp.BackColor = System.Drawing.Color.White
        Me.ButtonHelp.Cursor = System.Windows.Forms.Cursors.Help
        Me.ButtonHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonHelp.ForeColor = System.Drawing.Color.Blue
        Me.ButtonHelp.Location = New System.Drawing.Point(0, 0)
        Me.ButtonHelp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(20, 20)
        Me.ButtonHelp.TabIndex = 220
        Me.ButtonHelp.Text = "?"
        Me.ToolTip1.SetToolTip(Me.ButtonHelp, "Help")
        Me.ButtonHelp.UseVisualStyleBackColor = false
        '
        'ButtonNormalHeight
        '
        Me.ButtonNormalHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonNormalHeight.BackColor = System.Drawing.Color.White
        Me.ButtonNormalHeight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormalHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonNormalHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonNormalHeight.Location = New System.Drawing.Point(672, 0)
        Me.ButtonNormalHeight.Name = "ButtonNormalHeight"
        Me.ButtonNormalHeight.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormalHeight.TabIndex = 15
        Me.ButtonNormalHeight.Text = "^"
        Me.ToolTip1.SetToolTip(Me.ButtonNormalHeight, "Normal height")
        Me.ButtonNormalHeight.UseVisualStyleBackColor = false
        '
        'ButtonNormal
        '
        Me.ButtonNormal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonNormal.BackColor = System.Drawing.Color.White
        Me.ButtonNormal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonNormal.Location = New System.Drawing.Point(727, 0)
        Me.ButtonNormal.Name = "ButtonNormal"
        Me.ButtonNormal.Size = New System.Drawing.Size(20, 20)
        Me.ButtonNormal.TabIndex = 11
        Me.ButtonNormal.Text = "-"
        Me.ToolTip1.SetToolTip(Me.ButtonNormal, "Normal size")
        Me.ButtonNormal.UseVisualStyleBackColor = false
        '
        'ButtonMax
        '
        Me.ButtonMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonMax.BackColor = System.Drawing.Color.White
        Me.ButtonMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ButtonMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonMax.Location = New System.Drawing.Point(746, 0)
        Me.ButtonMax.Name = "ButtonMax"
        Me.ButtonMax.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMax.TabIndex = 10
        Me.ButtonMax.Text = "+"
        Me.ToolTip1.SetToolTip(Me.ButtonMax, "Maximum size")
        Me.ButtonMax.UseVisualStyleBackColor = false
        '
        'RTBdif
        '
        Me.RTBdif.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RTBdif.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RTBdif.Location = New System.Drawing.Point(0, 428)
        Me.RTBdif.Name = "RTBdif"
        Me.RTBdif.ReadOnly = true
        Me.RTBdif.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBdif.ShowSelectionMargin = true
        Me.RTBdif.Size = New System.Drawing.Size(627, 110)
        Me.RTBdif.TabIndex = 274
        Me.RTBdif.Text = ""
        Me.ToolTip1.SetToolTip(Me.RTBdif, "Calculation")
        Me.RTBdif.WordWrap = false
        '
        'CheckBoxColorDif
        '
        Me.CheckBoxColorDif.AutoSize = true
        Me.CheckBoxColorDif.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBoxColorDif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxColorDif.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxColorDif.Location = New System.Drawing.Point(4, 59)
        Me.CheckBoxColorDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBoxColorDif.Name = "CheckBoxColorDif"
        Me.CheckBoxColorDif.Size = New System.Drawing.Size(133, 20)
        Me.CheckBoxColorDif.TabIndex = 143
        Me.CheckBoxColorDif.Text = "Color"
        Me.ToolTip1.SetToolTip(Me.CheckBoxColorDif, "Coloring")
        Me.CheckBoxColorDif.UseVisualStyleBackColor = true
        '
        'LabelKomentarUc
        '
        Me.LabelKomentarUc.AutoSize = true
        Me.LabelKomentarUc.BackColor = System.Drawing.Color.Transparent
        Me.LabelKomentarUc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelKomentarUc.ForeColor = System.Drawing.Color.Black
        Me.LabelKomentarUc.Location = New System.Drawing.Point(8, 53)
        Me.LabelKomentarUc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelKomentarUc.Name = "LabelKomentarUc"
        Me.LabelKomentarUc.Size = New System.Drawing.Size(66, 16)
        Me.LabelKomentarUc.TabIndex = 161
        Me.LabelKomentarUc.Text = "KomentarUc"
        Me.ToolTip1.SetToolTip(Me.LabelKomentarUc, "Comment U corrected")
        '
        'ButtonText
        '
        Me.ButtonText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonText.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonText.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonText.ForeColor = System.Drawing.Color.Black
        Me.ButtonText.Location = New System.Drawing.Point(4, 428)
        Me.ButtonText.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonText.Name = "ButtonText"
        Me.ButtonText.Size = New System.Drawing.Size(133, 106)
        Me.ButtonText.TabIndex = 305
        Me.ButtonText.Text = "Text"
        Me.ToolTip1.SetToolTip(Me.ButtonText, "View text")
        Me.ButtonText.UseVisualStyleBackColor = false
        '
        'ButtonTextLeto
        '
        Me.ButtonTextLeto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonTextLeto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTextLeto.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonTextLeto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonTextLeto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTextLeto.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonTextLeto.ForeColor = System.Drawing.Color.Black
        Me.ButtonTextLeto.Location = New System.Drawing.Point(5, 363)
        Me.ButtonTextLeto.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonTextLeto.Name = "ButtonTextLeto"
        Me.ButtonTextLeto.Size = New System.Drawing.Size(112, 52)
        Me.ButtonTextLeto.TabIndex = 306
        Me.ButtonTextLeto.Text = "Text"
        Me.ToolTip1.SetToolTip(Me.ButtonTextLeto, "View text")
        Me.ButtonTextLeto.UseVisualStyleBackColor = false
        '
        'ButtonWriteCode4
        '
        Me.ButtonWriteCode4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonWriteCode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonWriteCode4.Location = New System.Drawing.Point(154, 188)
        Me.ButtonWriteCode4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonWriteCode4.Name = "ButtonWriteCode4"
        Me.ButtonWriteCode4.Size = New System.Drawing.Size(89, 30)
        Me.ButtonWriteCode4.TabIndex = 163
        Me.ButtonWriteCode4.Text = "write code 4"
        Me.ToolTip1.SetToolTip(Me.ButtonWriteCode4, "write code 4")
        Me.ButtonWriteCode4.UseVisualStyleBackColor = true
        '
        'ButtonReadCode4
        '
        Me.ButtonReadCode4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonReadCode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonReadCode4.Location = New System.Drawing.Point(589, 49)
        Me.ButtonReadCode4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonReadCode4.Name = "ButtonReadCode4"
        Me.ButtonReadCode4.Size = New System.Drawing.Size(89, 30)
        Me.ButtonReadCode4.TabIndex = 164
        Me.ButtonReadCode4.Text = "read code 4"
        Me.ToolTip1.SetToolTip(Me.ButtonReadCode4, "read code 4")
        Me.ButtonReadCode4.UseVisualStyleBackColor = true
        '
        'LabelRm
        '
        Me.LabelRm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelRm.AutoSize = true
        Me.LabelRm.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelRm.ForeColor = System.Drawing.Color.Black
        Me.LabelRm.Location = New System.Drawing.Point(239, 35)
        Me.LabelRm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRm.Name = "LabelRm"
        Me.LabelRm.Size = New System.Drawing.Size(22, 15)
        Me.LabelRm.TabIndex = 158
        Me.LabelRm.Text = "Rm"
        Me.ToolTip1.SetToolTip(Me.LabelRm, "Resistance of Material Layers corrected due to thermal condustivity correction")
        '
        'LabelRprimM
        '
        Me.LabelRprimM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelRprimM.AutoSize = true
        Me.LabelRprimM.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelRprimM.ForeColor = System.Drawing.Color.Black
        Me.LabelRprimM.Location = New System.Drawing.Point(239, 52)
        Me.LabelRprimM.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRprimM.Name = "LabelRprimM"
        Me.LabelRprimM.Size = New System.Drawing.Size(24, 15)
        Me.LabelRprimM.TabIndex = 157
        Me.LabelRprimM.Text = "R'm"
        Me.ToolTip1.SetToolTip(Me.LabelRprimM, "Resistance Total, corrected due to thermal condustivity correction")
        '
        'LabelSumaR
        '
        Me.LabelSumaR.AutoSize = true
        Me.LabelSumaR.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelSumaR.ForeColor = System.Drawing.Color.Black
        Me.LabelSumaR.Location = New System.Drawing.Point(6, 62)
        Me.LabelSumaR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSumaR.Name = "LabelSumaR"
        Me.LabelSumaR.Size = New System.Drawing.Size(37, 15)
        Me.LabelSumaR.TabIndex = 154
        Me.LabelSumaR.Text = "sumaR"
        Me.ToolTip1.SetToolTip(Me.LabelSumaR, "Resistance Total")
        '
        'LabelMatSumaR
        '
        Me.LabelMatSumaR.AutoSize = true
        Me.LabelMatSumaR.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelMatSumaR.ForeColor = System.Drawing.Color.Black
        Me.LabelMatSumaR.Location = New System.Drawing.Point(4, 47)
        Me.LabelMatSumaR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMatSumaR.Name = "LabelMatSumaR"
        Me.LabelMatSumaR.Size = New System.Drawing.Size(53, 15)
        Me.LabelMatSumaR.TabIndex = 153
        Me.LabelMatSumaR.Text = "matSumaR"
        Me.ToolTip1.SetToolTip(Me.LabelMatSumaR, "Resistance of Material layers")
        '
        'ButtonRomaniaCalc
        '
        Me.ButtonRomaniaCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top OR System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ButtonRomaniaCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonRomaniaCalc.Location = New System.Drawing.Point(242, 9)
        Me.ButtonRomaniaCalc.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonRomaniaCalc.Name = "ButtonRomaniaCalc"
        Me.ButtonRomaniaCalc.Size = New System.Drawing.Size(50, 23)
        Me.ButtonRomaniaCalc.TabIndex = 159
        Me.ButtonRomaniaCalc.Text = "Calc"
        Me.ToolTip1.SetToolTip(Me.ButtonRomaniaCalc, "Calc")
        Me.ButtonRomaniaCalc.UseVisualStyleBackColor = true
        '
        'ButtonProp
        '
        Me.ButtonProp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonProp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonProp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonProp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonProp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ButtonProp.ForeColor = System.Drawing.Color.Black
        Me.ButtonProp.Location = New System.Drawing.Point(8, 145)
        Me.ButtonProp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonProp.Name = "ButtonProp"
        Me.ButtonProp.Size = New System.Drawing.Size(49, 25)
        Me.ButtonProp.TabIndex = 274
        Me.ButtonProp.Text = "Prop"
        Me.ToolTip1.SetToolTip(Me.ButtonProp, "Structure Properties")
        Me.ButtonProp.UseVisualStyleBackColor = false
        Me.ButtonProp.Visible = false
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPageSklopovi)
        Me.TabControl2.Controls.Add(Me.TabPageSlojevi)
        Me.TabControl2.Controls.Add(Me.TabPageTabela)
        Me.TabControl2.Controls.Add(Me.TabPageTemperature)
        Me.TabControl2.Controls.Add(Me.TabPageDifuzija)
        Me.TabControl2.Controls.Add(Me.TabPageLetnjiRezim)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TabControl2.ImageList = Me.ImageList2
        Me.TabControl2.ItemSize = New System.Drawing.Size(60, 30)
        Me.TabControl2.Location = New System.Drawing.Point(0, 20)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(4, 4)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(776, 576)
        Me.TabControl2.TabIndex = 151
        '
        'TabPageSklopovi
        '
        Me.TabPageSklopovi.BackColor = System.Drawing.Color.White
        Me.TabPageSklopovi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPageSklopovi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSklopovi.Controls.Add(Me.PictureBox1)
        Me.TabPageSklopovi.Controls.Add(Me.PanelImages)
        Me.TabPageSklopovi.Controls.Add(Me.DataGridViewSklopovi)
        Me.TabPageSklopovi.Controls.Add(Me.PanelCommands)
        Me.TabPageSklopovi.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSklopovi.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageSklopovi.Name = "TabPageSklopovi"
        Me.TabPageSklopovi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSklopovi.Size = New System.Drawing.Size(768, 538)
        Me.TabPageSklopovi.TabIndex = 5
        Me.TabPageSklopovi.Text = "  Sklopovi  "
        Me.TabPageSklopovi.UseVisualStyleBackColor = true
        '
        'TabPageSlojevi
        '
        Me.TabPageSlojevi.AutoScroll = true
        Me.TabPageSlojevi.Controls.Add(Me.PanelSlojevi)
        Me.TabPageSlojevi.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSlojevi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageSlojevi.Name = "TabPageSlojevi"
    End Sub

End Class
