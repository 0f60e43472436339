Imports EvdaRen.modBaza
Imports EvdaRen.modBaza2
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class FormS1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormS1))
        Me.TabPageSlojevi.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageSlojevi.Size = New System.Drawing.Size(768, 538)
        Me.TabPageSlojevi.TabIndex = 0
        Me.TabPageSlojevi.Text = "   Slojevi   "
        Me.TabPageSlojevi.UseVisualStyleBackColor = True
        '
        'PanelSlojevi
        '
        Me.PanelSlojevi.AutoScroll = True
        Me.PanelSlojevi.BackColor = System.Drawing.Color.White
        Me.PanelSlojevi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelSlojevi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSlojevi.Controls.Add(Me.Panel2)
        Me.PanelSlojevi.Controls.Add(Me.Panel1)
        Me.PanelSlojevi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSlojevi.Location = New System.Drawing.Point(2, 3)
        Me.PanelSlojevi.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelSlojevi.Name = "PanelSlojevi"
        Me.PanelSlojevi.Size = New System.Drawing.Size(764, 532)
        Me.PanelSlojevi.TabIndex = 151
        Me.PanelSlojevi.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(449, 528)
        Me.Panel2.TabIndex = 164
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageSkicaSklopa)
        Me.TabControl1.Controls.Add(Me.TabPageData)
        Me.TabControl1.Controls.Add(Me.TabPageKorekcije)
        Me.TabControl1.Controls.Add(Me.TabPageKorekcijeSpone)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(5, 248)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(3, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(439, 275)
        Me.TabControl1.TabIndex = 133
        '
        'TabPageSkicaSklopa
        '
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj9)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj8)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj7)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj6)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj5)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj4)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj3)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj2)
        Me.TabPageSkicaSklopa.Controls.Add(Me.ButtonSloj1)
        Me.TabPageSkicaSklopa.Controls.Add(Me.PictureBoxSklop)
        Me.TabPageSkicaSklopa.Controls.Add(Me.GroupBox3)
        Me.TabPageSkicaSklopa.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSkicaSklopa.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageSkicaSklopa.Name = "TabPageSkicaSklopa"
        Me.TabPageSkicaSklopa.Size = New System.Drawing.Size(431, 246)
        Me.TabPageSkicaSklopa.TabIndex = 0
        Me.TabPageSkicaSklopa.Text = "Skica sklopa"
        Me.TabPageSkicaSklopa.UseVisualStyleBackColor = True
        '
        'PictureBoxSklop
        '
        Me.PictureBoxSklop.BackColor = System.Drawing.Color.White
        Me.PictureBoxSklop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxSklop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxSklop.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxSklop.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBoxSklop.Name = "PictureBoxSklop"
        Me.PictureBoxSklop.Size = New System.Drawing.Size(431, 145)
        Me.PictureBoxSklop.TabIndex = 129
        Me.PictureBoxSklop.TabStop = False
        '
        'TabPageData
        '
        Me.TabPageData.Controls.Add(Me.GroupBoxData)
        Me.TabPageData.Location = New System.Drawing.Point(4, 25)
        Me.TabPageData.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageData.Name = "TabPageData"
        Me.TabPageData.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageData.Size = New System.Drawing.Size(431, 246)
        Me.TabPageData.TabIndex = 1
        Me.TabPageData.Text = "Data"
        Me.TabPageData.UseVisualStyleBackColor = True
        '
        'GroupBoxData
        '
        Me.GroupBoxData.Controls.Add(Me.ButtonReadCode4)
        Me.GroupBoxData.Controls.Add(Me.ButtonWriteCode4)
        Me.GroupBoxData.Controls.Add(Me.TextBoxCode4)
        Me.GroupBoxData.Controls.Add(Me.RtbKorekcijeCode)
        Me.GroupBoxData.Controls.Add(Me.CheckBoxDataVisible)
        Me.GroupBoxData.Controls.Add(Me.TextBoxDraw)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1Col1)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1Xm)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1Xr)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1Mi)
        Me.GroupBoxData.Controls.Add(Me.CheckBoxAutoOK)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1La)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1Ce)
        Me.GroupBoxData.Controls.Add(Me.Button3)
        Me.GroupBoxData.Controls.Add(Me.ButtonOK)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1Ro)
        Me.GroupBoxData.Controls.Add(Me.Button2)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat1ID)
        Me.GroupBoxData.Controls.Add(Me.LabelSlojSelected)
        Me.GroupBoxData.Controls.Add(Me.ButtonCodeRead)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2ID)
        Me.GroupBoxData.Controls.Add(Me.ButtonCodeWrite)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2Ro)
        Me.GroupBoxData.Controls.Add(Me.TextBoxCode)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2Ce)
        Me.GroupBoxData.Controls.Add(Me.Button1)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2La)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2Mi)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2Col1)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2Xr)
        Me.GroupBoxData.Controls.Add(Me.TextBoxMat2Xm)
        Me.GroupBoxData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxData.Location = New System.Drawing.Point(2, 3)
        Me.GroupBoxData.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxData.Name = "GroupBoxData"
        Me.GroupBoxData.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxData.Size = New System.Drawing.Size(427, 240)
        Me.GroupBoxData.TabIndex = 149
        Me.GroupBoxData.TabStop = False
        '
        'TextBoxCode4
        '
        Me.TextBoxCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxCode4.Location = New System.Drawing.Point(7, 192)
        Me.TextBoxCode4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxCode4.Name = "TextBoxCode4"
        Me.TextBoxCode4.Size = New System.Drawing.Size(137, 22)
        Me.TextBoxCode4.TabIndex = 162
        '
        'RtbKorekcijeCode
        '
        Me.RtbKorekcijeCode.Location = New System.Drawing.Point(6, 129)
        Me.RtbKorekcijeCode.Name = "RtbKorekcijeCode"
        Me.RtbKorekcijeCode.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RtbKorekcijeCode.Size = New System.Drawing.Size(240, 57)
        Me.RtbKorekcijeCode.TabIndex = 150
        Me.RtbKorekcijeCode.Text = ""
        '
        'TextBoxMat
        '
        Me.TextBoxMat.Location = New System.Drawing.Point(6, 19)
        Me.TextBoxMat.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat.Name = "TextBoxMat"
        Me.TextBoxMat.Size = New System.Drawing.Size(50, 22)
        Me.TextBoxMat.TabIndex = 142
        '
        'TextBoxMat1Col1
        '
        Me.TextBoxMat1Col1.Location = New System.Drawing.Point(305, 48)
        Me.TextBoxMat1Col1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Col1.Name = "TextBoxMat1Col1"
        Me.TextBoxMat1Col1.Size = New System.Drawing.Size(29, 22)
        Me.TextBoxMat1Col1.TabIndex = 115
        '
        'TextBoxMat1Xm
        '
        Me.TextBoxMat1Xm.Enabled = False
        Me.TextBoxMat1Xm.Location = New System.Drawing.Point(268, 48)
        Me.TextBoxMat1Xm.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Xm.Name = "TextBoxMat1Xm"
        Me.TextBoxMat1Xm.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxMat1Xm.TabIndex = 114
        '
        'TextBoxMat1Xr
        '
        Me.TextBoxMat1Xr.Enabled = False
        Me.TextBoxMat1Xr.Location = New System.Drawing.Point(235, 48)
        Me.TextBoxMat1Xr.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Xr.Name = "TextBoxMat1Xr"
        Me.TextBoxMat1Xr.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxMat1Xr.TabIndex = 113
        '
        'TextBoxMat1Mi
        '
        Me.TextBoxMat1Mi.Enabled = False
        Me.TextBoxMat1Mi.Location = New System.Drawing.Point(188, 48)
        Me.TextBoxMat1Mi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Mi.Name = "TextBoxMat1Mi"
        Me.TextBoxMat1Mi.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxMat1Mi.TabIndex = 112
        '
        'TextBoxMat1La
        '
        Me.TextBoxMat1La.Enabled = False
        Me.TextBoxMat1La.Location = New System.Drawing.Point(143, 48)
        Me.TextBoxMat1La.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1La.Name = "TextBoxMat1La"
        Me.TextBoxMat1La.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxMat1La.TabIndex = 111
        '
        'TextBoxMat1Ce
        '
        Me.TextBoxMat1Ce.Enabled = False
        Me.TextBoxMat1Ce.Location = New System.Drawing.Point(106, 48)
        Me.TextBoxMat1Ce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Ce.Name = "TextBoxMat1Ce"
        Me.TextBoxMat1Ce.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxMat1Ce.TabIndex = 110
        '
        'TextBoxMat1Ro
        '
        Me.TextBoxMat1Ro.Enabled = False
        Me.TextBoxMat1Ro.Location = New System.Drawing.Point(62, 48)
        Me.TextBoxMat1Ro.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1Ro.Name = "TextBoxMat1Ro"
        Me.TextBoxMat1Ro.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxMat1Ro.TabIndex = 109
        '
        'TextBoxMat1ID
        '
        Me.TextBoxMat1ID.Enabled = False
        Me.TextBoxMat1ID.Location = New System.Drawing.Point(7, 47)
        Me.TextBoxMat1ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat1ID.Name = "TextBoxMat1ID"
        Me.TextBoxMat1ID.Size = New System.Drawing.Size(50, 22)
        Me.TextBoxMat1ID.TabIndex = 107
        '
        'LabelSlojSelected
        '
        Me.LabelSlojSelected.AutoSize = True
        Me.LabelSlojSelected.Location = New System.Drawing.Point(314, 20)
        Me.LabelSlojSelected.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSlojSelected.Name = "LabelSlojSelected"
        Me.LabelSlojSelected.Size = New System.Drawing.Size(40, 16)
        Me.LabelSlojSelected.TabIndex = 1
        Me.LabelSlojSelected.Text = "Label1"
        '
        'TextBoxMat2ID
        '
        Me.TextBoxMat2ID.Enabled = False
        Me.TextBoxMat2ID.Location = New System.Drawing.Point(6, 76)
        Me.TextBoxMat2ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2ID.Name = "TextBoxMat2ID"
        Me.TextBoxMat2ID.Size = New System.Drawing.Size(50, 22)
        Me.TextBoxMat2ID.TabIndex = 132
        '
        'TextBoxMat2Ro
        '
        Me.TextBoxMat2Ro.Enabled = False
        Me.TextBoxMat2Ro.Location = New System.Drawing.Point(62, 76)
        Me.TextBoxMat2Ro.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Ro.Name = "TextBoxMat2Ro"
        Me.TextBoxMat2Ro.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxMat2Ro.TabIndex = 135
        '
        'TextBoxCode
        '
        Me.TextBoxCode.Location = New System.Drawing.Point(62, 104)
        Me.TextBoxCode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxCode.Name = "TextBoxCode"
        Me.TextBoxCode.Size = New System.Drawing.Size(175, 22)
        Me.TextBoxCode.TabIndex = 144
        '
        'TextBoxMat2Ce
        '
        Me.TextBoxMat2Ce.Enabled = False
        Me.TextBoxMat2Ce.Location = New System.Drawing.Point(106, 76)
        Me.TextBoxMat2Ce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Ce.Name = "TextBoxMat2Ce"
        Me.TextBoxMat2Ce.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxMat2Ce.TabIndex = 136
        '
        'TextBoxMat2La
        '
        Me.TextBoxMat2La.Enabled = False
        Me.TextBoxMat2La.Location = New System.Drawing.Point(143, 76)
        Me.TextBoxMat2La.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2La.Name = "TextBoxMat2La"
        Me.TextBoxMat2La.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxMat2La.TabIndex = 137
        '
        'TextBoxMat2Mi
        '
        Me.TextBoxMat2Mi.Enabled = False
        Me.TextBoxMat2Mi.Location = New System.Drawing.Point(188, 76)
        Me.TextBoxMat2Mi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Mi.Name = "TextBoxMat2Mi"
        Me.TextBoxMat2Mi.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxMat2Mi.TabIndex = 138
        '
        'TextBoxMat2Col1
        '
        Me.TextBoxMat2Col1.Location = New System.Drawing.Point(305, 76)
        Me.TextBoxMat2Col1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Col1.Name = "TextBoxMat2Col1"
        Me.TextBoxMat2Col1.Size = New System.Drawing.Size(29, 22)
        Me.TextBoxMat2Col1.TabIndex = 141
        '
        'TextBoxMat2Xr
        '
        Me.TextBoxMat2Xr.Enabled = False
        Me.TextBoxMat2Xr.Location = New System.Drawing.Point(235, 76)
        Me.TextBoxMat2Xr.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Xr.Name = "TextBoxMat2Xr"
        Me.TextBoxMat2Xr.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxMat2Xr.TabIndex = 139
        '
        'TextBoxMat2Xm
        '
        Me.TextBoxMat2Xm.Enabled = False
        Me.TextBoxMat2Xm.Location = New System.Drawing.Point(268, 76)
        Me.TextBoxMat2Xm.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBoxMat2Xm.Name = "TextBoxMat2Xm"
        Me.TextBoxMat2Xm.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxMat2Xm.TabIndex = 140
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBoxOsobineSloja)
        Me.Panel1.Controls.Add(Me.GroupBoxKoeficijenatProlazaToplote)
        Me.Panel1.Controls.Add(Me.GroupBoxUc)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.GroupBoxOperacijeSaSlojevima)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(449, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(311, 528)
        Me.Panel1.TabIndex = 163
        '
        'GroupBoxOsobineSloja
        '
        Me.GroupBoxOsobineSloja.BackColor = System.Drawing.Color.White
        Me.GroupBoxOsobineSloja.Controls.Add(Me.TextBoxMatDeb)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonDebljina)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonDecimalaPlus)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonDecimalaMinus)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.LabelVazduhR)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.TrackBarDeb)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.LabelMatID)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonSirinaMaterijalaB)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonSirinaMaterijalaA)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.Label4)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonMat2Opis)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ComboBoxDraw)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.ButtonMat1Opis)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.LabelMaterB)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.LabelMaterA)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.TextBoxMat2Sir)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.CheckBoxHet)
        Me.GroupBoxOsobineSloja.Controls.Add(Me.TextBoxMat1Sir)
        Me.GroupBoxOsobineSloja.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxOsobineSloja.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxOsobineSloja.Location = New System.Drawing.Point(5, 64)
        Me.GroupBoxOsobineSloja.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxOsobineSloja.Name = "GroupBoxOsobineSloja"
        Me.GroupBoxOsobineSloja.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxOsobineSloja.Size = New System.Drawing.Size(301, 188)
        Me.GroupBoxOsobineSloja.TabIndex = 130
        Me.GroupBoxOsobineSloja.TabStop = False
        Me.GroupBoxOsobineSloja.Text = "Osobine sloja"
        '
        'LabelMaterB
        '
        Me.LabelMaterB.AutoSize = True
        Me.LabelMaterB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaterB.ForeColor = System.Drawing.Color.Black
        Me.LabelMaterB.Location = New System.Drawing.Point(7, 133)
        Me.LabelMaterB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMaterB.Name = "LabelMaterB"
        Me.LabelMaterB.Size = New System.Drawing.Size(47, 16)
        Me.LabelMaterB.TabIndex = 154
        Me.LabelMaterB.Text = "mater. B"
        Me.LabelMaterB.Visible = False
        '
        'LabelMaterA
        '
        Me.LabelMaterA.AutoSize = True
        Me.LabelMaterA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaterA.ForeColor = System.Drawing.Color.Black
        Me.LabelMaterA.Location = New System.Drawing.Point(5, 106)
        Me.LabelMaterA.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMaterA.Name = "LabelMaterA"
        Me.LabelMaterA.Size = New System.Drawing.Size(47, 16)
        Me.LabelMaterA.TabIndex = 153
        Me.LabelMaterA.Text = "mater. A"
        Me.LabelMaterA.Visible = False
        '
        'GroupBoxKoeficijenatProlazaToplote
        '
        Me.GroupBoxKoeficijenatProlazaToplote.BackColor = System.Drawing.Color.White
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.ButtonRomaniaCalc)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelRm)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelRprimM)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelU)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelSumaR)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelMatSumaR)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelRse)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelRsi)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.ButtonCalc)
        Me.GroupBoxKoeficijenatProlazaToplote.Controls.Add(Me.LabelKomentar)
        Me.GroupBoxKoeficijenatProlazaToplote.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxKoeficijenatProlazaToplote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxKoeficijenatProlazaToplote.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxKoeficijenatProlazaToplote.Location = New System.Drawing.Point(5, 302)
        Me.GroupBoxKoeficijenatProlazaToplote.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxKoeficijenatProlazaToplote.Name = "GroupBoxKoeficijenatProlazaToplote"
        Me.GroupBoxKoeficijenatProlazaToplote.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxKoeficijenatProlazaToplote.Size = New System.Drawing.Size(301, 106)
        Me.GroupBoxKoeficijenatProlazaToplote.TabIndex = 128
        Me.GroupBoxKoeficijenatProlazaToplote.TabStop = False
        Me.GroupBoxKoeficijenatProlazaToplote.Text = "Koeficijenat prolaza toplote"
        '
        'GroupBoxUc
        '
        Me.GroupBoxUc.Controls.Add(Me.LabelKomentarUc)
        Me.GroupBoxUc.Controls.Add(Me.LabelDeltaU)
        Me.GroupBoxUc.Controls.Add(Me.LabelUc)
        Me.GroupBoxUc.Controls.Add(Me.LabelDeltaUg)
        Me.GroupBoxUc.Controls.Add(Me.LabelDeltaUf)
        Me.GroupBoxUc.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxUc.Location = New System.Drawing.Point(5, 408)
        Me.GroupBoxUc.Name = "GroupBoxUc"
        Me.GroupBoxUc.Size = New System.Drawing.Size(301, 80)
        Me.GroupBoxUc.TabIndex = 158
        Me.GroupBoxUc.TabStop = False
        Me.GroupBoxUc.Text = "Uc"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(5, 488)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(301, 35)
        Me.Button4.TabIndex = 162
        Me.Button4.Text = "OK"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBoxOperacijeSaSlojevima
        '
        Me.GroupBoxOperacijeSaSlojevima.BackColor = System.Drawing.Color.White
        Me.GroupBoxOperacijeSaSlojevima.Controls.Add(Me.ButtonUp)
        Me.GroupBoxOperacijeSaSlojevima.Controls.Add(Me.ButtonDown)
        Me.GroupBoxOperacijeSaSlojevima.Controls.Add(Me.ButtonCopy)
        Me.GroupBoxOperacijeSaSlojevima.Controls.Add(Me.ButtonPaste)
        Me.GroupBoxOperacijeSaSlojevima.Controls.Add(Me.ButtonDelete)
        Me.GroupBoxOperacijeSaSlojevima.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxOperacijeSaSlojevima.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxOperacijeSaSlojevima.Location = New System.Drawing.Point(5, 5)
        Me.GroupBoxOperacijeSaSlojevima.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxOperacijeSaSlojevima.Name = "GroupBoxOperacijeSaSlojevima"
        Me.GroupBoxOperacijeSaSlojevima.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxOperacijeSaSlojevima.Size = New System.Drawing.Size(301, 59)
        Me.GroupBoxOperacijeSaSlojevima.TabIndex = 157
        Me.GroupBoxOperacijeSaSlojevima.TabStop = False
        Me.GroupBoxOperacijeSaSlojevima.Text = "Operacije sa slojevima"
        '
        'TabPageTabela
        '
        Me.TabPageTabela.AutoScroll = True
        Me.TabPageTabela.BackColor = System.Drawing.Color.Transparent
        Me.TabPageTabela.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageTabela.Controls.Add(Me.DataGridView2)
        Me.TabPageTabela.Controls.Add(Me.ButtonCopyToClipboard1)
        Me.TabPageTabela.Location = New System.Drawing.Point(4, 34)
        Me.TabPageTabela.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTabela.Name = "TabPageTabela"
        Me.TabPageTabela.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTabela.Size = New System.Drawing.Size(768, 538)
        Me.TabPageTabela.TabIndex = 1
        Me.TabPageTabela.Text = "  Tabela  "
        Me.TabPageTabela.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.TabelaColumnOpis, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.ColumnR, Me.ColumndT, Me.ColumnT, Me.ColumndTdif, Me.ColumnTdif, Me.ColumndPprim, Me.ColumnPprim, Me.ColumnPie, Me.ColumnDifR, Me.ColumnKoefS, Me.ColumnKoefD, Me.ColumnKoefU})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.EnableHeadersVisualStyles = False
        Me.DataGridView2.Location = New System.Drawing.Point(2, 3)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.Size = New System.Drawing.Size(760, 498)
        Me.DataGridView2.TabIndex = 119
        Me.DataGridView2.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Sifra"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "d(cm)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'TabelaColumnOpis
        '
        Me.TabelaColumnOpis.HeaderText = "Opis"
        Me.TabelaColumnOpis.Name = "TabelaColumnOpis"
        Me.TabelaColumnOpis.ReadOnly = True
        Me.TabelaColumnOpis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "ro"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "ce"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "La"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "mi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'ColumnR
        '
        Me.ColumnR.HeaderText = "R"
        Me.ColumnR.Name = "ColumnR"
        Me.ColumnR.ReadOnly = True
        Me.ColumnR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnR.Width = 50
        '
        'ColumndT
        '
        Me.ColumndT.HeaderText = "dT"
        Me.ColumndT.Name = "ColumndT"
        Me.ColumndT.ReadOnly = True
        Me.ColumndT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumndT.Width = 50
        '
        'ColumnT
        '
        Me.ColumnT.HeaderText = "T"
        Me.ColumnT.Name = "ColumnT"
        Me.ColumnT.ReadOnly = True
        Me.ColumnT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnT.Width = 50
        '
        'ColumndTdif
        '
        Me.ColumndTdif.HeaderText = "dT,dif"
        Me.ColumndTdif.Name = "ColumndTdif"
        Me.ColumndTdif.ReadOnly = True
        Me.ColumndTdif.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumndTdif.Width = 50
        '
        'ColumnTdif
        '
        Me.ColumnTdif.HeaderText = "T,dif"
        Me.ColumnTdif.Name = "ColumnTdif"
        Me.ColumnTdif.ReadOnly = True
        Me.ColumnTdif.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTdif.Width = 50
        '
        'ColumndPprim
        '
        Me.ColumndPprim.HeaderText = "d,p'"
        Me.ColumndPprim.Name = "ColumndPprim"
        Me.ColumndPprim.ReadOnly = True
        Me.ColumndPprim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumndPprim.Width = 50
        '
        'ColumnPprim
        '
        Me.ColumnPprim.HeaderText = "p'"
        Me.ColumnPprim.Name = "ColumnPprim"
        Me.ColumnPprim.ReadOnly = True
        Me.ColumnPprim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPprim.Width = 50
        '
        'ColumnPie
        '
        Me.ColumnPie.HeaderText = "p i/e"
        Me.ColumnPie.Name = "ColumnPie"
        Me.ColumnPie.ReadOnly = True
        Me.ColumnPie.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPie.Width = 50
        '
        'ColumnDifR
        '
        Me.ColumnDifR.HeaderText = "r"
        Me.ColumnDifR.Name = "ColumnDifR"
        Me.ColumnDifR.ReadOnly = True
        Me.ColumnDifR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDifR.Width = 50
        '
        'ColumnKoefS
        '
        Me.ColumnKoefS.HeaderText = "S24"
        Me.ColumnKoefS.Name = "ColumnKoefS"
        Me.ColumnKoefS.ReadOnly = True
        Me.ColumnKoefS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKoefS.Width = 50
        '
        'ColumnKoefD
        '
        Me.ColumnKoefD.HeaderText = "D"
        Me.ColumnKoefD.Name = "ColumnKoefD"
        Me.ColumnKoefD.ReadOnly = True
        Me.ColumnKoefD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKoefD.Width = 50
        '
        'ColumnKoefU
        '
        Me.ColumnKoefU.HeaderText = "u"
        Me.ColumnKoefU.Name = "ColumnKoefU"
        Me.ColumnKoefU.ReadOnly = True
        Me.ColumnKoefU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKoefU.Width = 50
        '
        'TabPageTemperature
        '
        Me.TabPageTemperature.AutoScroll = True
        Me.TabPageTemperature.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageTemperature.Controls.Add(Me.PanelTemperature)
        Me.TabPageTemperature.Location = New System.Drawing.Point(4, 34)
        Me.TabPageTemperature.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTemperature.Name = "TabPageTemperature"
        Me.TabPageTemperature.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageTemperature.Size = New System.Drawing.Size(768, 538)
        Me.TabPageTemperature.TabIndex = 2
        Me.TabPageTemperature.Text = " Temperature "
        Me.TabPageTemperature.UseVisualStyleBackColor = True
        '
        'PanelTemperature
        '
        Me.PanelTemperature.AutoScroll = True
        Me.PanelTemperature.Controls.Add(Me.PictureBoxTemp)
        Me.PanelTemperature.Controls.Add(Me.GroupBoxTemp)
        Me.PanelTemperature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTemperature.Location = New System.Drawing.Point(2, 3)
        Me.PanelTemperature.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelTemperature.Name = "PanelTemperature"
        Me.PanelTemperature.Size = New System.Drawing.Size(764, 532)
        Me.PanelTemperature.TabIndex = 143
        Me.PanelTemperature.Visible = False
        '
        'PictureBoxTemp
        '
        Me.PictureBoxTemp.BackColor = System.Drawing.Color.White
        Me.PictureBoxTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxTemp.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxTemp.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxTemp.Name = "PictureBoxTemp"
        Me.PictureBoxTemp.Size = New System.Drawing.Size(764, 410)
        Me.PictureBoxTemp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxTemp.TabIndex = 133
        Me.PictureBoxTemp.TabStop = False
        '
        'GroupBoxTemp
        '
        Me.GroupBoxTemp.BackColor = System.Drawing.Color.White
        Me.GroupBoxTemp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxTemp.Controls.Add(Me.TrackBarTempXend)
        Me.GroupBoxTemp.Controls.Add(Me.TrackBarTempXstart)
        Me.GroupBoxTemp.Controls.Add(Me.TrackBarTempScale)
        Me.GroupBoxTemp.Controls.Add(Me.LabelTempScale)
        Me.GroupBoxTemp.Controls.Add(Me.ComboBoxXendTemp)
        Me.GroupBoxTemp.Controls.Add(Me.ComboBoxXstartTemp)
        Me.GroupBoxTemp.Controls.Add(Me.ComboBoxScaleTemp)
        Me.GroupBoxTemp.Controls.Add(Me.ComboBoxOrijentacijaTemp)
        Me.GroupBoxTemp.Controls.Add(Me.CheckBoxOpis)
        Me.GroupBoxTemp.Controls.Add(Me.CheckBoxColor)
        Me.GroupBoxTemp.Controls.Add(Me.CheckBoxT)
        Me.GroupBoxTemp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxTemp.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxTemp.Location = New System.Drawing.Point(0, 410)
        Me.GroupBoxTemp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxTemp.Name = "GroupBoxTemp"
        Me.GroupBoxTemp.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxTemp.Size = New System.Drawing.Size(764, 122)
        Me.GroupBoxTemp.TabIndex = 142
        Me.GroupBoxTemp.TabStop = False
        Me.GroupBoxTemp.Text = "Draw options"
        '
        'LabelTempScale
        '
        Me.LabelTempScale.AutoSize = True
        Me.LabelTempScale.Location = New System.Drawing.Point(168, 15)
        Me.LabelTempScale.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTempScale.Name = "LabelTempScale"
        Me.LabelTempScale.Size = New System.Drawing.Size(34, 16)
        Me.LabelTempScale.TabIndex = 145
        Me.LabelTempScale.Text = "Scale"
        '
        'TabPageDifuzija
        '
        Me.TabPageDifuzija.AutoScroll = True
        Me.TabPageDifuzija.BackColor = System.Drawing.Color.White
        Me.TabPageDifuzija.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageDifuzija.Controls.Add(Me.PanelDifuzija)
        Me.TabPageDifuzija.ImageKey = "Stop.ICO"
        Me.TabPageDifuzija.Location = New System.Drawing.Point(4, 34)
        Me.TabPageDifuzija.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPageDifuzija.Name = "TabPageDifuzija"
        Me.TabPageDifuzija.Size = New System.Drawing.Size(768, 538)
        Me.TabPageDifuzija.TabIndex = 3
        Me.TabPageDifuzija.Text = "    Difuzija    "
        Me.TabPageDifuzija.UseVisualStyleBackColor = True
        '
        'PanelDifuzija
        '
        Me.PanelDifuzija.AutoScroll = True
        Me.PanelDifuzija.Controls.Add(Me.PictureBoxDif)
        Me.PanelDifuzija.Controls.Add(Me.RTBdif)
        Me.PanelDifuzija.Controls.Add(Me.GroupBoxDif)
        Me.PanelDifuzija.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDifuzija.Location = New System.Drawing.Point(0, 0)
        Me.PanelDifuzija.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelDifuzija.Name = "PanelDifuzija"
        Me.PanelDifuzija.Size = New System.Drawing.Size(768, 538)
        Me.PanelDifuzija.TabIndex = 145
        Me.PanelDifuzija.Visible = False
        '
        'PictureBoxDif
        '
        Me.PictureBoxDif.BackColor = System.Drawing.Color.White
        Me.PictureBoxDif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxDif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxDif.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxDif.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBoxDif.Name = "PictureBoxDif"
        Me.PictureBoxDif.Size = New System.Drawing.Size(627, 428)
        Me.PictureBoxDif.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDif.TabIndex = 134
        Me.PictureBoxDif.TabStop = False
        '
        'GroupBoxDif
        '
        Me.GroupBoxDif.BackColor = System.Drawing.Color.White
        Me.GroupBoxDif.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxDif.Controls.Add(Me.TrackBarDifXend)
        Me.GroupBoxDif.Controls.Add(Me.TrackBarDifXstart)
        Me.GroupBoxDif.Controls.Add(Me.TrackBarDifScale)
        Me.GroupBoxDif.Controls.Add(Me.LabelDifScale)
        Me.GroupBoxDif.Controls.Add(Me.CheckBoxColorDif)
        Me.GroupBoxDif.Controls.Add(Me.CheckBoxOpisDif)
        Me.GroupBoxDif.Controls.Add(Me.ComboBoxScaleDif)
        Me.GroupBoxDif.Controls.Add(Me.ComboBoxOrijentacijaDif)
        Me.GroupBoxDif.Controls.Add(Me.CheckBoxPrikazDif)
        Me.GroupBoxDif.Controls.Add(Me.ComboBoxNulaSezdeset)
        Me.GroupBoxDif.Controls.Add(Me.ButtonCopyToClipborad2)
        Me.GroupBoxDif.Controls.Add(Me.CheckBoxDif)
        Me.GroupBoxDif.Controls.Add(Me.ButtonText)
        Me.GroupBoxDif.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBoxDif.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxDif.Location = New System.Drawing.Point(627, 0)
        Me.GroupBoxDif.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBoxDif.Name = "GroupBoxDif"
        Me.GroupBoxDif.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxDif.Size = New System.Drawing.Size(141, 538)
        Me.GroupBoxDif.TabIndex = 144
        Me.GroupBoxDif.TabStop = False
        Me.GroupBoxDif.Text = "Draw options"
        '
        'LabelDifScale
        '
        Me.LabelDifScale.AutoSize = True
        Me.LabelDifScale.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelDifScale.Location = New System.Drawing.Point(4, 79)
        Me.LabelDifScale.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelDifScale.Name = "LabelDifScale"
        Me.LabelDifScale.Size = New System.Drawing.Size(34, 16)
        Me.LabelDifScale.TabIndex = 144
        Me.LabelDifScale.Text = "Scale"
        '
        'TabPageLetnjiRezim
        '
        Me.TabPageLetnjiRezim.AutoScroll = True
        Me.TabPageLetnjiRezim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageLetnjiRezim.Controls.Add(Me.PanelLetnjiRezim)
        Me.TabPageLetnjiRezim.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLetnjiRezim.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TabPageLetnjiRezim.Name = "TabPageLetnjiRezim"
        Me.TabPageLetnjiRezim.Size = New System.Drawing.Size(768, 538)
        Me.TabPageLetnjiRezim.TabIndex = 4
        Me.TabPageLetnjiRezim.Text = " Letnji režim "
        Me.TabPageLetnjiRezim.UseVisualStyleBackColor = True
        '
        'PanelLetnjiRezim
        '
        Me.PanelLetnjiRezim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelLetnjiRezim.Controls.Add(Me.RTBleto)
        Me.PanelLetnjiRezim.Controls.Add(Me.GroupBoxLeto)
        Me.PanelLetnjiRezim.Controls.Add(Me.GroupBoxLetoZakljucak)
        Me.PanelLetnjiRezim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLetnjiRezim.Location = New System.Drawing.Point(0, 0)
        Me.PanelLetnjiRezim.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelLetnjiRezim.Name = "PanelLetnjiRezim"
        Me.PanelLetnjiRezim.Size = New System.Drawing.Size(764, 534)
        Me.PanelLetnjiRezim.TabIndex = 0
        '
        'RTBleto
        '
        Me.RTBleto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTBleto.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTBleto.Location = New System.Drawing.Point(0, 114)
        Me.RTBleto.Name = "RTBleto"
        Me.RTBleto.ReadOnly = True
        Me.RTBleto.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTBleto.Size = New System.Drawing.Size(642, 420)
        Me.RTBleto.TabIndex = 267
        Me.RTBleto.Text = ""
        Me.RTBleto.WordWrap = False
        '
        'GroupBoxLeto
        '
        Me.GroupBoxLeto.Controls.Add(Me.LabelATAN)
        Me.GroupBoxLeto.Controls.Add(Me.TextBoxATANinput)
        Me.GroupBoxLeto.Controls.Add(Me.ButtonCopyToClipborad3)
        Me.GroupBoxLeto.Controls.Add(Me.ButtonTextLeto)
        Me.GroupBoxLeto.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBoxLeto.Location = New System.Drawing.Point(642, 114)
        Me.GroupBoxLeto.Name = "GroupBoxLeto"
        Me.GroupBoxLeto.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBoxLeto.Size = New System.Drawing.Size(122, 420)
        Me.GroupBoxLeto.TabIndex = 307
        Me.GroupBoxLeto.TabStop = False
        '
        'LabelATAN
        '
        Me.LabelATAN.AutoSize = True
        Me.LabelATAN.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelATAN.Location = New System.Drawing.Point(5, 275)
        Me.LabelATAN.Name = "LabelATAN"
        Me.LabelATAN.Size = New System.Drawing.Size(37, 16)
        Me.LabelATAN.TabIndex = 269
        Me.LabelATAN.Text = "ATAN"
        Me.LabelATAN.Visible = False
        '
        'TextBoxATANinput
        '
        Me.TextBoxATANinput.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxATANinput.Location = New System.Drawing.Point(5, 291)
        Me.TextBoxATANinput.Name = "TextBoxATANinput"
        Me.TextBoxATANinput.Size = New System.Drawing.Size(112, 22)
        Me.TextBoxATANinput.TabIndex = 268
        Me.TextBoxATANinput.Visible = False
        '
        'GroupBoxLetoZakljucak
        '
        Me.GroupBoxLetoZakljucak.Controls.Add(Me.LabelNi)
        Me.GroupBoxLetoZakljucak.Controls.Add(Me.LabelEta)
        Me.GroupBoxLetoZakljucak.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxLetoZakljucak.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxLetoZakljucak.Name = "GroupBoxLetoZakljucak"
        Me.GroupBoxLetoZakljucak.Size = New System.Drawing.Size(764, 114)
        Me.GroupBoxLetoZakljucak.TabIndex = 308
        Me.GroupBoxLetoZakljucak.TabStop = False
        '
        'LabelNi
        '
        Me.LabelNi.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelNi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNi.ForeColor = System.Drawing.Color.Black
        Me.LabelNi.Location = New System.Drawing.Point(3, 18)
        Me.LabelNi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelNi.Name = "LabelNi"
        Me.LabelNi.Size = New System.Drawing.Size(758, 38)
        Me.LabelNi.TabIndex = 154
        Me.LabelNi.Text = "Ni"
        '
        'LabelEta
        '
        Me.LabelEta.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelEta.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEta.ForeColor = System.Drawing.Color.Black
        Me.LabelEta.Location = New System.Drawing.Point(3, 69)
        Me.LabelEta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelEta.Name = "LabelEta"
        Me.LabelEta.Size = New System.Drawing.Size(758, 42)
        Me.LabelEta.TabIndex = 155
        Me.LabelEta.Text = "Eta"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Stop.ICO")
        '
        'ToolStripStatusLabelSklopovi
        '
        Me.ToolStripStatusLabelSklopovi.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
