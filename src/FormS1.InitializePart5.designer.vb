Partial Class FormS1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormS1))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ToolStripStatusLabelSklopovi
        '
        Me.ToolStripStatusLabelSklopovi.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelSklopovi.Name = "ToolStripStatusLabelSklopovi"
        Me.ToolStripStatusLabelSklopovi.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabelSklopovi.Text = "Status"
        '
        'ToolStripStatusLabelDif
        '
        Me.ToolStripStatusLabelDif.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabelDif.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelDif.Name = "ToolStripStatusLabelDif"
        Me.ToolStripStatusLabelDif.Size = New System.Drawing.Size(48, 17)
        Me.ToolStripStatusLabelDif.Text = "Komentar"
        '
        'ToolStripStatusLabelDirektiva
        '
        Me.ToolStripStatusLabelDirektiva.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelDirektiva.Name = "ToolStripStatusLabelDirektiva"
        Me.ToolStripStatusLabelDirektiva.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabelDirektiva.Text = "..."
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "sklopovi.png")
        '
        'ToolStripStatusLabelTransmisioni
        '
        Me.ToolStripStatusLabelTransmisioni.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelTransmisioni.Name = "ToolStripStatusLabelTransmisioni"
        Me.ToolStripStatusLabelTransmisioni.Size = New System.Drawing.Size(202, 17)
        Me.ToolStripStatusLabelTransmisioni.Text = "Na osnovu Tabele 3.4.2.3.1 Pravilnika za EEZ"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(202, 17)
        Me.ToolStripStatusLabel1.Text = "Na osnovu Tabele 3.4.2.3.1 Pravilnika za EEZ"
        '
        'PanelControls
        '
        Me.PanelControls.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelControls.Controls.Add(Me.ButtonHelp)
        Me.PanelControls.Controls.Add(Me.ButtonNormalHeight)
        Me.PanelControls.Controls.Add(Me.ButtonMaxHeight)
        Me.PanelControls.Controls.Add(Me.ButtonNormal)
        Me.PanelControls.Controls.Add(Me.LabelHead)
        Me.PanelControls.Controls.Add(Me.ButtonMax)
        Me.PanelControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControls.Location = New System.Drawing.Point(0, 0)
        Me.PanelControls.Name = "PanelControls"
        Me.PanelControls.Size = New System.Drawing.Size(776, 20)
        Me.PanelControls.TabIndex = 190
        '
        'LabelHead
        '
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
        '
        'PanelSpone
        '
        Me.PanelSpone.Controls.Add(Me.LabelSponeOpis2)
        Me.PanelSpone.Controls.Add(Me.LabSponeAlfa)
        Me.PanelSpone.Controls.Add(Me.LabSponeLa)
        Me.PanelSpone.Controls.Add(Me.RtbSpone)
        Me.PanelSpone.Controls.Add(Me.LabSponeN)
        Me.PanelSpone.Controls.Add(Me.ComboBoxSponeAlfa)
        Me.PanelSpone.Controls.Add(Me.LabSponeA)
        Me.PanelSpone.Controls.Add(Me.ComboBoxSponeD)
        Me.PanelSpone.Controls.Add(Me.ComboBoxSponeN)
        Me.PanelSpone.Controls.Add(Me.TextBoxSponeA)
        Me.PanelSpone.Controls.Add(Me.ComboBoxSponeLa)
        Me.PanelSpone.Controls.Add(Me.TextBoxSponeN)
        Me.PanelSpone.Controls.Add(Me.TextBoxSponeAlfa)
        Me.PanelSpone.Controls.Add(Me.TextBoxSponeLambda)
        Me.PanelSpone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSpone.Location = New System.Drawing.Point(0, 0)
        Me.PanelSpone.Name = "PanelSpone"
        Me.PanelSpone.Size = New System.Drawing.Size(431, 246)
        Me.PanelSpone.TabIndex = 264
        '
        'PanelProcepi
        '
        Me.PanelProcepi.Controls.Add(Me.LabelAirGapDescription)
        Me.PanelProcepi.Controls.Add(Me.LabelKorekcijaAirGap)
        Me.PanelProcepi.Controls.Add(Me.ComboBoxAirGapLevel0Images)
        Me.PanelProcepi.Controls.Add(Me.RtbAirGap)
        Me.PanelProcepi.Controls.Add(Me.ComboBoxAirGapLevel1Images)
        Me.PanelProcepi.Controls.Add(Me.PictureBoxAirGapImage)
        Me.PanelProcepi.Controls.Add(Me.ComboBoxAirGapLevel2Images)
        Me.PanelProcepi.Controls.Add(Me.ComboBoxKorekcijaAirGap)
        Me.PanelProcepi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelProcepi.Location = New System.Drawing.Point(0, 0)
        Me.PanelProcepi.Name = "PanelProcepi"
        Me.PanelProcepi.Size = New System.Drawing.Size(431, 246)
        Me.PanelProcepi.TabIndex = 258
        '
        'PanelCommands
        '
        Me.PanelCommands.AutoScroll = True
        Me.PanelCommands.Controls.Add(Me.BNew)
        Me.PanelCommands.Controls.Add(Me.ButtonProp)
        Me.PanelCommands.Controls.Add(Me.ButtonBiblioteka)
        Me.PanelCommands.Controls.Add(Me.ButtonMoveDown)
        Me.PanelCommands.Controls.Add(Me.LabelSelectedSklopID)
        Me.PanelCommands.Controls.Add(Me.LabelSelCol)
        Me.PanelCommands.Controls.Add(Me.LabelTipKonstrukcije)
        Me.PanelCommands.Controls.Add(Me.CheckBoxAutoSlika)
        Me.PanelCommands.Controls.Add(Me.ButtonDuplicate)
        Me.PanelCommands.Controls.Add(Me.ButtonMoveUp)
        Me.PanelCommands.Controls.Add(Me.LabelSelRow)
        Me.PanelCommands.Controls.Add(Me.ButtonPrevious)
        Me.PanelCommands.Controls.Add(Me.ButtonNext)
        Me.PanelCommands.Controls.Add(Me.PictureBoxTipK)
        Me.PanelCommands.Controls.Add(Me.ButtonDeleteSklop)
        Me.PanelCommands.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelCommands.Location = New System.Drawing.Point(3, 3)
        Me.PanelCommands.Name = "PanelCommands"
        Me.PanelCommands.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelCommands.Size = New System.Drawing.Size(81, 528)
        Me.PanelCommands.TabIndex = 275
        '
        'PanelImages
        '
        Me.PanelImages.AutoScroll = True
        Me.PanelImages.Controls.Add(Me.PictureBoxSlika)
        Me.PanelImages.Controls.Add(Me.PictureBoxSlika_E)
        Me.PanelImages.Controls.Add(Me.PictureBoxSlika_S)
        Me.PanelImages.Controls.Add(Me.PictureBoxSlika_W)
        Me.PanelImages.Controls.Add(Me.PictureBoxSlika_N)
        Me.PanelImages.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelImages.Location = New System.Drawing.Point(240, 3)
        Me.PanelImages.Name = "PanelImages"
        Me.PanelImages.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelImages.Size = New System.Drawing.Size(521, 83)
        Me.PanelImages.TabIndex = 276
        '
        'ColNum
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.ColNum.DefaultCellStyle = DataGridViewCellStyle17
        Me.ColNum.HeaderText = "Num"
        Me.ColNum.Name = "ColNum"
        Me.ColNum.ReadOnly = True
        Me.ColNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNum.Width = 30
        '
        'ColID
        '
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.ColID.DefaultCellStyle = DataGridViewCellStyle18
        Me.ColID.HeaderText = "ID"
        Me.ColID.Name = "ColID"
        Me.ColID.ReadOnly = True
        Me.ColID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColID.Width = 90
        '
        'FormS1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(776, 596)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.PanelControls)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormS1"
        Me.Text = "Sklop"
        CType(Me.DataGridViewSklopovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBarDifScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTempScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTempXstart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTempXend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarDifXstart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarDifXend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarDeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlika_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlika_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlika_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlika_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSlika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTipK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAirGapImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKorekcije.ResumeLayout(False)
        Me.TabPageKorekcijeSpone.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPageSklopovi.ResumeLayout(False)
        Me.TabPageSlojevi.ResumeLayout(False)
        Me.PanelSlojevi.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageSkicaSklopa.ResumeLayout(False)
        CType(Me.PictureBoxSklop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageData.ResumeLayout(False)
        Me.GroupBoxData.ResumeLayout(False)
        Me.GroupBoxData.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBoxOsobineSloja.ResumeLayout(False)
        Me.GroupBoxOsobineSloja.PerformLayout()
        Me.GroupBoxKoeficijenatProlazaToplote.ResumeLayout(False)
        Me.GroupBoxKoeficijenatProlazaToplote.PerformLayout()
        Me.GroupBoxUc.ResumeLayout(False)
        Me.GroupBoxUc.PerformLayout()
        Me.GroupBoxOperacijeSaSlojevima.ResumeLayout(False)
        Me.TabPageTabela.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTemperature.ResumeLayout(False)
        Me.PanelTemperature.ResumeLayout(False)
        CType(Me.PictureBoxTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTemp.ResumeLayout(False)
        Me.GroupBoxTemp.PerformLayout()
        Me.TabPageDifuzija.ResumeLayout(False)
        Me.PanelDifuzija.ResumeLayout(False)
        CType(Me.PictureBoxDif, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDif.ResumeLayout(False)
        Me.GroupBoxDif.PerformLayout()
        Me.TabPageLetnjiRezim.ResumeLayout(False)
        Me.PanelLetnjiRezim.ResumeLayout(False)
        Me.GroupBoxLeto.ResumeLayout(False)
        Me.GroupBoxLeto.PerformLayout()
        Me.GroupBoxLetoZakljucak.ResumeLayout(False)
        Me.PanelControls.ResumeLayout(False)
        Me.PanelControls.PerformLayout()
        Me.PanelSpone.ResumeLayout(False)
        Me.PanelSpone.PerformLayout()
        Me.PanelProcepi.ResumeLayout(False)
        Me.PanelProcepi.PerformLayout()
        Me.PanelCommands.ResumeLayout(False)
        Me.PanelCommands.PerformLayout()
        Me.PanelImages.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
