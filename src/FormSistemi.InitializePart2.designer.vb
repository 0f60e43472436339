Partial Class FormSistemi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TextBoxHladjenjeQgn
        '
        Me.TextBoxHladjenjeQgn.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeQgn, "Qsol   [kWh]    Топлинските добивки од зрачење")
        '
        'GroupBoxHladjenjeQsol
        '
        Me.GroupBoxHladjenjeQsol.Controls.Add(Me.TextBoxHladjenjeQsol)
        Me.GroupBoxHladjenjeQsol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxHladjenjeQsol.Location = New System.Drawing.Point(8, 63)
        Me.GroupBoxHladjenjeQsol.Name = "GroupBoxHladjenjeQsol"
        Me.GroupBoxHladjenjeQsol.Size = New System.Drawing.Size(408, 53)
        Me.GroupBoxHladjenjeQsol.TabIndex = 17
        Me.GroupBoxHladjenjeQsol.TabStop = False
        Me.GroupBoxHladjenjeQsol.Text = "Qsol   [kWh]"
        Me.ToolTip1.SetToolTip(Me.GroupBoxHladjenjeQsol, "Топлински добивики од зрачење")
        '
        'TextBoxHladjenjeQsol
        '
        Me.TextBoxHladjenjeQsol.Location = New System.Drawing.Point(6, 21)
        Me.TextBoxHladjenjeQsol.Name = "TextBoxHladjenjeQsol"
        Me.TextBoxHladjenjeQsol.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxHladjenjeQsol.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeQsol, "Qsol   [kWh]    Топлинските добивки од зрачење")
        '
        'GroupBoxHladjenjeQint
        '
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeTm)
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeFm)
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeTv)
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeFv)
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeTl)
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeQint)
        Me.GroupBoxHladjenjeQint.Controls.Add(Me.TextBoxHladjenjeFl)
        Me.GroupBoxHladjenjeQint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxHladjenjeQint.Location = New System.Drawing.Point(8, 210)
        Me.GroupBoxHladjenjeQint.Name = "GroupBoxHladjenjeQint"
        Me.GroupBoxHladjenjeQint.Size = New System.Drawing.Size(536, 53)
        Me.GroupBoxHladjenjeQint.TabIndex = 16
        Me.GroupBoxHladjenjeQint.TabStop = False
        Me.GroupBoxHladjenjeQint.Text = "        Qint         =       ( Φl          *       tl  )        +      ( Φv        *       " & _
            "tv )       +     ( Φm        *         tm  )         [kWh]"
        Me.ToolTip1.SetToolTip(Me.GroupBoxHladjenjeQint, "Внатрашени добивики  Qint  се делат на добивики од уреди (осветление и различна опрем" & _
                "а) и хумана метаболитична топлинска дисипација")
        '
        'TextBoxHladjenjeTm
        '
        Me.TextBoxHladjenjeTm.Location = New System.Drawing.Point(430, 21)
        Me.TextBoxHladjenjeTm.Name = "TextBoxHladjenjeTm"
        Me.TextBoxHladjenjeTm.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjeTm.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeTm, "tm  [h]   Период на присуство на луге  во згградата")
        '
        'TextBoxHladjenjeFm
        '
        Me.TextBoxHladjenjeFm.Location = New System.Drawing.Point(362, 21)
        Me.TextBoxHladjenjeFm.Name = "TextBoxHladjenjeFm"
        Me.TextBoxHladjenjeFm.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxHladjenjeFm.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeFm, "Φm  [W] Метабилична топлина од лугето во зградата")
        '
        'TextBoxHladjenjeTv
        '
        Me.TextBoxHladjenjeTv.Location = New System.Drawing.Point(292, 21)
        Me.TextBoxHladjenjeTv.Name = "TextBoxHladjenjeTv"
        Me.TextBoxHladjenjeTv.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjeTv.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeTv, "tv  [h]   Период на работа на различната опрема")
        '
        'TextBoxHladjenjeFv
        '
        Me.TextBoxHladjenjeFv.Location = New System.Drawing.Point(224, 21)
        Me.TextBoxHladjenjeFv.Name = "TextBoxHladjenjeFv"
        Me.TextBoxHladjenjeFv.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxHladjenjeFv.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeFv, "Φv  [W]    Просечна снага на различна опрема")
        '
        'TextBoxHladjenjeTl
        '
        Me.TextBoxHladjenjeTl.Location = New System.Drawing.Point(160, 21)
        Me.TextBoxHladjenjeTl.Name = "TextBoxHladjenjeTl"
        Me.TextBoxHladjenjeTl.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjeTl.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeTl, "tl  [h]   Период на работа на осветлениото")
        '
        'TextBoxHladjenjeQint
        '
        Me.TextBoxHladjenjeQint.Location = New System.Drawing.Point(6, 21)
        Me.TextBoxHladjenjeQint.Name = "TextBoxHladjenjeQint"
        Me.TextBoxHladjenjeQint.ReadOnly = True
        Me.TextBoxHladjenjeQint.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxHladjenjeQint.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeQint, "Внатрашени добивики  Qint  се делат на добивики од уреди (осветление и различна опрем" & _
                "а) и хумана метаболитична топлинска дисипација")
        '
        'TextBoxHladjenjeFl
        '
        Me.TextBoxHladjenjeFl.Location = New System.Drawing.Point(90, 21)
        Me.TextBoxHladjenjeFl.Name = "TextBoxHladjenjeFl"
        Me.TextBoxHladjenjeFl.Size = New System.Drawing.Size(64, 22)
        Me.TextBoxHladjenjeFl.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeFl, "Φl  [W]    Просечна снага на осветление")
        '
        'GroupBoxHladjenjeQtr
        '
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.LabelHladjenjeCDD)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.RadioButtonHladjenjeQtr1)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.RadioButtonHladjenjeQtr)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.Label1)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.LabelHladjenjeHtr)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.TextBoxHladjenjeCDD)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.TextBoxHladjenjet)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.TextBoxHladjenjeTetaE)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.TextBoxHladjenjeTetaC)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.TextBoxHladjenjeQtr)
        Me.GroupBoxHladjenjeQtr.Controls.Add(Me.TextBoxHladjenjeHtr)
        Me.GroupBoxHladjenjeQtr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxHladjenjeQtr.Location = New System.Drawing.Point(8, 117)
        Me.GroupBoxHladjenjeQtr.Name = "GroupBoxHladjenjeQtr"
        Me.GroupBoxHladjenjeQtr.Size = New System.Drawing.Size(543, 89)
        Me.GroupBoxHladjenjeQtr.TabIndex = 15
        Me.GroupBoxHladjenjeQtr.TabStop = False
        Me.GroupBoxHladjenjeQtr.Text = "Qtr   [kWh]"
        Me.ToolTip1.SetToolTip(Me.GroupBoxHladjenjeQtr, "Топлински добивики од пренос на топлина")
        '
        'LabelHladjenjeCDD
        '
        Me.LabelHladjenjeCDD.AutoSize = True
        Me.LabelHladjenjeCDD.Location = New System.Drawing.Point(180, 45)
        Me.LabelHladjenjeCDD.Name = "LabelHladjenjeCDD"
        Me.LabelHladjenjeCDD.Size = New System.Drawing.Size(32, 16)
        Me.LabelHladjenjeCDD.TabIndex = 14
        Me.LabelHladjenjeCDD.Text = "CDD"
        '
        'RadioButtonHladjenjeQtr1
        '
        Me.RadioButtonHladjenjeQtr1.AutoSize = True
        Me.RadioButtonHladjenjeQtr1.Location = New System.Drawing.Point(355, 61)
        Me.RadioButtonHladjenjeQtr1.Name = "RadioButtonHladjenjeQtr1"
        Me.RadioButtonHladjenjeQtr1.Size = New System.Drawing.Size(143, 20)
        Me.RadioButtonHladjenjeQtr1.TabIndex = 13
        Me.RadioButtonHladjenjeQtr1.Text = "Qtr=Htr * CDD * 24/1000"
        Me.ToolTip1.SetToolTip(Me.RadioButtonHladjenjeQtr1, "Опција 2")
        Me.RadioButtonHladjenjeQtr1.UseVisualStyleBackColor = True
        '
        'RadioButtonHladjenjeQtr
        '
        Me.RadioButtonHladjenjeQtr.AutoSize = True
        Me.RadioButtonHladjenjeQtr.Checked = True
        Me.RadioButtonHladjenjeQtr.Location = New System.Drawing.Point(355, 18)
        Me.RadioButtonHladjenjeQtr.Name = "RadioButtonHladjenjeQtr"
        Me.RadioButtonHladjenjeQtr.Size = New System.Drawing.Size(146, 20)
        Me.RadioButtonHladjenjeQtr.TabIndex = 12
        Me.RadioButtonHladjenjeQtr.TabStop = True
        Me.RadioButtonHladjenjeQtr.Text = "Qtr= Htr * ( Θc - ΘTe ) * t "
        Me.ToolTip1.SetToolTip(Me.RadioButtonHladjenjeQtr, "Опција 1")
        Me.RadioButtonHladjenjeQtr.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(184, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "( Θc    -   ΘTe )      *       t "
        '
        'LabelHladjenjeHtr
        '
        Me.LabelHladjenjeHtr.AutoSize = True
        Me.LabelHladjenjeHtr.Location = New System.Drawing.Point(102, 18)
        Me.LabelHladjenjeHtr.Name = "LabelHladjenjeHtr"
        Me.LabelHladjenjeHtr.Size = New System.Drawing.Size(22, 16)
        Me.LabelHladjenjeHtr.TabIndex = 8
        Me.LabelHladjenjeHtr.Text = "Htr"
        '
        'TextBoxHladjenjeCDD
        '
        Me.TextBoxHladjenjeCDD.Location = New System.Drawing.Point(171, 61)
        Me.TextBoxHladjenjeCDD.Name = "TextBoxHladjenjeCDD"
        Me.TextBoxHladjenjeCDD.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjeCDD.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeCDD, "CDD (Cooling Days Degree) ")
        '
        'TextBoxHladjenjet
        '
        Me.TextBoxHladjenjet.Location = New System.Drawing.Point(292, 21)
        Me.TextBoxHladjenjet.Name = "TextBoxHladjenjet"
        Me.TextBoxHladjenjet.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjet.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjet, "t  [h]   Време траење на пресмековниот период")
        '
        'TextBoxHladjenjeTetaE
        '
        Me.TextBoxHladjenjeTetaE.Location = New System.Drawing.Point(224, 21)
        Me.TextBoxHladjenjeTetaE.Name = "TextBoxHladjenjeTetaE"
        Me.TextBoxHladjenjeTetaE.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjeTetaE.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeTetaE, "Θe     [C]     Надворешна температура во пресметковниот период")
        '
        'TextBoxHladjenjeTetaC
        '
        Me.TextBoxHladjenjeTetaC.Location = New System.Drawing.Point(171, 21)
        Me.TextBoxHladjenjeTetaC.Name = "TextBoxHladjenjeTetaC"
        Me.TextBoxHladjenjeTetaC.Size = New System.Drawing.Size(47, 22)
        Me.TextBoxHladjenjeTetaC.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeTetaC, "Θc     [C]     Просечнита внатрешна температура")
        '
        'TextBoxHladjenjeQtr
        '
        Me.TextBoxHladjenjeQtr.Location = New System.Drawing.Point(6, 36)
        Me.TextBoxHladjenjeQtr.Name = "TextBoxHladjenjeQtr"
        Me.TextBoxHladjenjeQtr.ReadOnly = True
        Me.TextBoxHladjenjeQtr.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxHladjenjeQtr.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeQtr, "Qtr   [kWh]    Топлинските добивки од пренос")
        '
        'TextBoxHladjenjeHtr
        '
        Me.TextBoxHladjenjeHtr.Location = New System.Drawing.Point(90, 36)
        Me.TextBoxHladjenjeHtr.Name = "TextBoxHladjenjeHtr"
        Me.TextBoxHladjenjeHtr.ReadOnly = True
        Me.TextBoxHladjenjeHtr.Size = New System.Drawing.Size(64, 22)
        Me.TextBoxHladjenjeHtr.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxHladjenjeHtr, "Htr  [W/K]    Специфичен коефицијенат на пренос на топлина")
        '
        'TabPageVetrenje
        '
        Me.TabPageVetrenje.AutoScroll = True
        Me.TabPageVetrenje.Controls.Add(Me.DataGridViewVentilacija)
        Me.TabPageVetrenje.Controls.Add(Me.LabelClickOnTableVentilacija)
        Me.TabPageVetrenje.Controls.Add(Me.GroupBoxVetrenjeOsobine)
        Me.TabPageVetrenje.Location = New System.Drawing.Point(4, 34)
        Me.TabPageVetrenje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageVetrenje.Name = "TabPageVetrenje"
        Me.TabPageVetrenje.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageVetrenje.Size = New System.Drawing.Size(706, 424)
        Me.TabPageVetrenje.TabIndex = 0
        Me.TabPageVetrenje.Text = "Vetrenje"
        Me.TabPageVetrenje.UseVisualStyleBackColor = True
        '
        'DataGridViewVentilacija
        '
        Me.DataGridViewVentilacija.AllowUserToAddRows = False
        Me.DataGridViewVentilacija.AllowUserToDeleteRows = False
        Me.DataGridViewVentilacija.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewVentilacija.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewVentilacija.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnVentNum, Me.ColumnVentZona, Me.ColumnVentPovrsinaZone, Me.ColumnVentProtok, Me.ColumnVentTetaVe, Me.ColumnVentTetaE, Me.ColumnVentVreme, Me.ColumnVentHve, Me.ColumnVentQveNd, Me.ColumnVentEta, Me.ColumnVentQveSys, Me.ColumnVentQve, Me.ColumnVentEnergentID, Me.ColumnVentEnergent, Me.ColumnVentFc, Me.ColumnVentSpecificnaEmisijaCO2, Me.ColumnVentQvePrim, Me.ColumnVentEmisijaCO2, Me.ColumnVent5})
        Me.DataGridViewVentilacija.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewVentilacija.Location = New System.Drawing.Point(3, 23)
        Me.DataGridViewVentilacija.Name = "DataGridViewVentilacija"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewVentilacija.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewVentilacija.RowHeadersWidth = 10
        Me.DataGridViewVentilacija.Size = New System.Drawing.Size(700, 156)
        Me.DataGridViewVentilacija.TabIndex = 1
        '
        'ColumnVentNum
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentNum.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnVentNum.HeaderText = "бр."
        Me.ColumnVentNum.Name = "ColumnVentNum"
        Me.ColumnVentNum.ReadOnly = True
        Me.ColumnVentNum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentNum.Width = 30
        '
        'ColumnVentZona
        '
        Me.ColumnVentZona.HeaderText = "Зона"
        Me.ColumnVentZona.Name = "ColumnVentZona"
        Me.ColumnVentZona.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentZona.Width = 50
        '
        'ColumnVentPovrsinaZone
        '
        Me.ColumnVentPovrsinaZone.HeaderText = "A [m2]"
        Me.ColumnVentPovrsinaZone.Name = "ColumnVentPovrsinaZone"
        Me.ColumnVentPovrsinaZone.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentPovrsinaZone.Width = 70
        '
        'ColumnVentProtok
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.ColumnVentProtok.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnVentProtok.HeaderText = "q.ve"
        Me.ColumnVentProtok.Name = "ColumnVentProtok"
        Me.ColumnVentProtok.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentProtok.ToolTipText = "Проток на воздух низ системот за механичка вентилација [m³/h]"
        Me.ColumnVentProtok.Width = 50
        '
        'ColumnVentTetaVe
        '
        Me.ColumnVentTetaVe.HeaderText = "Θve"
        Me.ColumnVentTetaVe.Name = "ColumnVentTetaVe"
        Me.ColumnVentTetaVe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentTetaVe.ToolTipText = "Проектна температура на уфрлување на доводниот воздух  [ºC]"
        Me.ColumnVentTetaVe.Width = 50
        '
        'ColumnVentTetaE
        '
        Me.ColumnVentTetaE.HeaderText = "Θe"
        Me.ColumnVentTetaE.Name = "ColumnVentTetaE"
        Me.ColumnVentTetaE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentTetaE.ToolTipText = "Проектна надворшена температура за време на пресметковниот период  [ºC]"
        Me.ColumnVentTetaE.Width = 50
        '
        'ColumnVentVreme
        '
        Me.ColumnVentVreme.HeaderText = "t.ve"
        Me.ColumnVentVreme.Name = "ColumnVentVreme"
        Me.ColumnVentVreme.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentVreme.ToolTipText = "времетраења на работата на вентилационит систем [h]"
        Me.ColumnVentVreme.Width = 50
        '
        'ColumnVentHve
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentHve.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnVentHve.HeaderText = "Hve [W/K]"
        Me.ColumnVentHve.Name = "ColumnVentHve"
        Me.ColumnVentHve.ReadOnly = True
        Me.ColumnVentHve.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentHve.ToolTipText = "Специфичен коефициент за вештачка вентилација [W/K]"
        Me.ColumnVentHve.Width = 70
        '
        'ColumnVentQveNd
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentQveNd.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColumnVentQveNd.HeaderText = "Qve.nd [kWh]"
        Me.ColumnVentQveNd.Name = "ColumnVentQveNd"
        Me.ColumnVentQveNd.ReadOnly = True
        Me.ColumnVentQveNd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentQveNd.ToolTipText = "Потребна енергија за механичку вентилацију (без губитака система)  [kWh]"
        Me.ColumnVentQveNd.Width = 70
        '
        'ColumnVentEta
        '
        Me.ColumnVentEta.HeaderText = "η"
        Me.ColumnVentEta.Name = "ColumnVentEta"
        Me.ColumnVentEta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentEta.ToolTipText = "Температурна ефикасност на уредот [max 1]"
        Me.ColumnVentEta.Width = 50
        '
        'ColumnVentQveSys
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentQveSys.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColumnVentQveSys.HeaderText = "Sys.ve [kWh]"
        Me.ColumnVentQveSys.Name = "ColumnVentQveSys"
        Me.ColumnVentQveSys.ReadOnly = True
        Me.ColumnVentQveSys.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentQveSys.ToolTipText = "Губици на системот [kWh]"
        Me.ColumnVentQveSys.Width = 70
        '
        'ColumnVentQve
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentQve.DefaultCellStyle = DataGridViewCellStyle7
        Me.ColumnVentQve.HeaderText = "Qve [kWh]"
        Me.ColumnVentQve.Name = "ColumnVentQve"
        Me.ColumnVentQve.ReadOnly = True
        Me.ColumnVentQve.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentQve.ToolTipText = "Потребна енергија за механичку вентилацију (са губицима система)  [kWh]"
        Me.ColumnVentQve.Width = 70
        '
        'ColumnVentEnergentID
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentEnergentID.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnVentEnergentID.HeaderText = "Energent ID"
        Me.ColumnVentEnergentID.Name = "ColumnVentEnergentID"
        Me.ColumnVentEnergentID.ReadOnly = True
        Me.ColumnVentEnergentID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentEnergentID.Width = 40
        '
        'ColumnVentEnergent
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentEnergent.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColumnVentEnergent.HeaderText = "Energent"
        Me.ColumnVentEnergent.Name = "ColumnVentEnergent"
        Me.ColumnVentEnergent.ReadOnly = True
        Me.ColumnVentEnergent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentEnergent.Width = 40
        '
        'ColumnVentFc
        '
        Me.ColumnVentFc.HeaderText = "Fc"
        Me.ColumnVentFc.Name = "ColumnVentFc"
        Me.ColumnVentFc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentFc.ToolTipText = "Фактор на конверзија "
        Me.ColumnVentFc.Width = 60
        '
        'ColumnVentSpecificnaEmisijaCO2
        '
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentSpecificnaEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle10
        Me.ColumnVentSpecificnaEmisijaCO2.HeaderText = "CO2 [kg/KWh]"
        Me.ColumnVentSpecificnaEmisijaCO2.Name = "ColumnVentSpecificnaEmisijaCO2"
        Me.ColumnVentSpecificnaEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentSpecificnaEmisijaCO2.Width = 40
        '
        'ColumnVentQvePrim
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentQvePrim.DefaultCellStyle = DataGridViewCellStyle11
        Me.ColumnVentQvePrim.HeaderText = "Qve.prim [kWh]"
        Me.ColumnVentQvePrim.Name = "ColumnVentQvePrim"
        Me.ColumnVentQvePrim.ReadOnly = True
        Me.ColumnVentQvePrim.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentQvePrim.ToolTipText = "Примарна енергија"
        Me.ColumnVentQvePrim.Width = 80
        '
        'ColumnVentEmisijaCO2
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnVentEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColumnVentEmisijaCO2.HeaderText = "CO2 [kg/y]"
        Me.ColumnVentEmisijaCO2.Name = "ColumnVentEmisijaCO2"
        Me.ColumnVentEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVentEmisijaCO2.Width = 80
        '
        'ColumnVent5
        '
        Me.ColumnVent5.HeaderText = "v5"
        Me.ColumnVent5.Name = "ColumnVent5"
        Me.ColumnVent5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVent5.Width = 5
        '
        'LabelClickOnTableVentilacija
        '
        Me.LabelClickOnTableVentilacija.AutoSize = True
        Me.LabelClickOnTableVentilacija.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelClickOnTableVentilacija.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClickOnTableVentilacija.ForeColor = System.Drawing.Color.Red
        Me.LabelClickOnTableVentilacija.Location = New System.Drawing.Point(3, 3)
        Me.LabelClickOnTableVentilacija.Name = "LabelClickOnTableVentilacija"
        Me.LabelClickOnTableVentilacija.Size = New System.Drawing.Size(161, 20)
        Me.LabelClickOnTableVentilacija.TabIndex = 335
        Me.LabelClickOnTableVentilacija.Text = "Click on the table bellow"
        '
        'GroupBoxVetrenjeOsobine
        '
        Me.GroupBoxVetrenjeOsobine.AutoSize = True
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.PropertyGridVentilacija)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.LabelVentEnergent)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.ButtonDeleteSelectedVentilacijaRow)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.ButtonVentilacijaOK)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.ButtonMoveSelectedVentilacijaRowUp)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.ComboBoxVentEnergent)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.ButtonMoveOsvetljenjeVentilacijaRowDown)
        Me.GroupBoxVetrenjeOsobine.Controls.Add(Me.LabelVentilacijaSelectedRow)
        Me.GroupBoxVetrenjeOsobine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxVetrenjeOsobine.Location = New System.Drawing.Point(3, 179)
        Me.GroupBoxVetrenjeOsobine.Name = "GroupBoxVetrenjeOsobine"
        Me.GroupBoxVetrenjeOsobine.Size = New System.Drawing.Size(700, 242)
        Me.GroupBoxVetrenjeOsobine.TabIndex = 334
        Me.GroupBoxVetrenjeOsobine.TabStop = False
        Me.GroupBoxVetrenjeOsobine.Text = "Особине"
        Me.GroupBoxVetrenjeOsobine.Visible = False
        '
        'PropertyGridVentilacija
        '
        Me.PropertyGridVentilacija.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PropertyGridVentilacija.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGridVentilacija.HelpVisible = False
        Me.PropertyGridVentilacija.Location = New System.Drawing.Point(23, 51)
        Me.PropertyGridVentilacija.Name = "PropertyGridVentilacija"
        Me.PropertyGridVentilacija.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGridVentilacija.Size = New System.Drawing.Size(442, 170)
        Me.PropertyGridVentilacija.TabIndex = 336
        Me.PropertyGridVentilacija.ToolbarVisible = False
        Me.ToolTip1.SetToolTip(Me.PropertyGridVentilacija, "Properties")
        Me.PropertyGridVentilacija.ViewBackColor = System.Drawing.Color.White
        Me.PropertyGridVentilacija.Visible = False
        '
        'LabelVentEnergent
        '
        Me.LabelVentEnergent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelVentEnergent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelVentEnergent.Location = New System.Drawing.Point(23, 18)
        Me.LabelVentEnergent.Name = "LabelVentEnergent"
        Me.LabelVentEnergent.Size = New System.Drawing.Size(163, 24)
        Me.LabelVentEnergent.TabIndex = 333
        Me.LabelVentEnergent.Text = "Енергенс"
        Me.LabelVentEnergent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonDeleteSelectedVentilacijaRow
        '
        Me.ButtonDeleteSelectedVentilacijaRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteSelectedVentilacijaRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonDeleteSelectedVentilacijaRow.Cursor = System.Windows.Forms.Cursors.No
        Me.ButtonDeleteSelectedVentilacijaRow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonDeleteSelectedVentilacijaRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteSelectedVentilacijaRow.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteSelectedVentilacijaRow.ForeColor = System.Drawing.Color.Black
        Me.ButtonDeleteSelectedVentilacijaRow.Location = New System.Drawing.Point(607, 80)
        Me.ButtonDeleteSelectedVentilacijaRow.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonDeleteSelectedVentilacijaRow.Name = "ButtonDeleteSelectedVentilacijaRow"
        Me.ButtonDeleteSelectedVentilacijaRow.Size = New System.Drawing.Size(51, 25)
        Me.ButtonDeleteSelectedVentilacijaRow.TabIndex = 311
        Me.ButtonDeleteSelectedVentilacijaRow.Text = "Del"
        Me.ToolTip1.SetToolTip(Me.ButtonDeleteSelectedVentilacijaRow, "Delete selected row")
        Me.ButtonDeleteSelectedVentilacijaRow.UseVisualStyleBackColor = False
        '
        'ButtonVentilacijaOK
        '
        Me.ButtonVentilacijaOK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonVentilacijaOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVentilacijaOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonVentilacijaOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVentilacijaOK.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVentilacijaOK.Location = New System.Drawing.Point(471, 18)
        Me.ButtonVentilacijaOK.Name = "ButtonVentilacijaOK"
        Me.ButtonVentilacijaOK.Size = New System.Drawing.Size(54, 25)
        Me.ButtonVentilacijaOK.TabIndex = 316
        Me.ButtonVentilacijaOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.ButtonVentilacijaOK, "OK")
        Me.ButtonVentilacijaOK.UseVisualStyleBackColor = False
        '
        'ButtonMoveSelectedVentilacijaRowUp
        '
        Me.ButtonMoveSelectedVentilacijaRowUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMoveSelectedVentilacijaRowUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveSelectedVentilacijaRowUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveSelectedVentilacijaRowUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveSelectedVentilacijaRowUp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveSelectedVentilacijaRowUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveSelectedVentilacijaRowUp.Location = New System.Drawing.Point(607, 18)
        Me.ButtonMoveSelectedVentilacijaRowUp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveSelectedVentilacijaRowUp.Name = "ButtonMoveSelectedVentilacijaRowUp"
        Me.ButtonMoveSelectedVentilacijaRowUp.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveSelectedVentilacijaRowUp.TabIndex = 312
        Me.ButtonMoveSelectedVentilacijaRowUp.Text = "up"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveSelectedVentilacijaRowUp, "Move selected row UP")
        Me.ButtonMoveSelectedVentilacijaRowUp.UseVisualStyleBackColor = True
        '
        'ComboBoxVentEnergent
        '
        Me.ComboBoxVentEnergent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxVentEnergent.FormattingEnabled = True
        Me.ComboBoxVentEnergent.Location = New System.Drawing.Point(192, 18)
        Me.ComboBoxVentEnergent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxVentEnergent.Name = "ComboBoxVentEnergent"
        Me.ComboBoxVentEnergent.Size = New System.Drawing.Size(273, 24)
        Me.ComboBoxVentEnergent.TabIndex = 315
        Me.ComboBoxVentEnergent.Text = "..."
        '
        'ButtonMoveOsvetljenjeVentilacijaRowDown
        '
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Location = New System.Drawing.Point(607, 49)
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Name = "ButtonMoveOsvetljenjeVentilacijaRowDown"
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Size = New System.Drawing.Size(51, 25)
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.TabIndex = 313
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.Text = "down"
        Me.ToolTip1.SetToolTip(Me.ButtonMoveOsvetljenjeVentilacijaRowDown, "Move selected row DOWN")
        Me.ButtonMoveOsvetljenjeVentilacijaRowDown.UseVisualStyleBackColor = True
        '
        'LabelVentilacijaSelectedRow
        '
        Me.LabelVentilacijaSelectedRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelVentilacijaSelectedRow.AutoSize = True
        Me.LabelVentilacijaSelectedRow.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVentilacijaSelectedRow.Location = New System.Drawing.Point(673, 18)
        Me.LabelVentilacijaSelectedRow.Name = "LabelVentilacijaSelectedRow"
        Me.LabelVentilacijaSelectedRow.Size = New System.Drawing.Size(21, 13)
        Me.LabelVentilacijaSelectedRow.TabIndex = 314
        Me.LabelVentilacijaSelectedRow.Text = "Row"
        Me.ToolTip1.SetToolTip(Me.LabelVentilacijaSelectedRow, "SelectedRow")
        '
        'TabPageToplaVoda
        '
        Me.TabPageToplaVoda.AllowDrop = True
        Me.TabPageToplaVoda.Controls.Add(Me.DataGridViewSTV)
        Me.TabPageToplaVoda.Controls.Add(Me.LabelClickOnTableSTV)
        Me.TabPageToplaVoda.Controls.Add(Me.LabelSTVspecificnaEmisijaCO2)
        Me.TabPageToplaVoda.Controls.Add(Me.LabelSTVfaktorKonverzije)
        Me.TabPageToplaVoda.Controls.Add(Me.GroupBoxSTVosobine)
        Me.TabPageToplaVoda.Location = New System.Drawing.Point(4, 34)
        Me.TabPageToplaVoda.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPageToplaVoda.Name = "TabPageToplaVoda"
        Me.TabPageToplaVoda.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageToplaVoda.Size = New System.Drawing.Size(706, 424)
        Me.TabPageToplaVoda.TabIndex = 2
        Me.TabPageToplaVoda.Text = "ToplaVoda"
        Me.TabPageToplaVoda.UseVisualStyleBackColor = True
        '
        'DataGridViewSTV
        '
        Me.DataGridViewSTV.AllowUserToAddRows = False
        Me.DataGridViewSTV.AllowUserToDeleteRows = False
        Me.DataGridViewSTV.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewSTV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSTV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSTVnum, Me.ColumnSTVzona, Me.ColumnSTVpovrsina, Me.ColumnSTVpotrebnaKolicina, Me.ColumnSTVtetaOut, Me.ColumnSTVtetaIn, Me.ColumnSTVQwNd, Me.ColumnSTVinputPotrosnjaPom2, Me.ColumnSTVtipSistemaCase, Me.ColumnSTVsistem, Me.ColumnSTVtipEnergentaCase, Me.ColumnSTVenergent, Me.ColumnSTVfaktorKonverzije, Me.ColumnSTVetaW, Me.ColumnSTVsysW, Me.ColumnSTVQw, Me.ColumnSTVnacinProracunaCase, Me.ColumnSTVNacinProracuna, Me.ColumnSTVnamenaProstoraCase, Me.ColumnSTVnamenaProstora, Me.ColumnSTVprimarnaEnergija, Me.ColumnSTVSpecificnaEmisijaCO2, Me.ColumnSTVEmisijaCO2, Me.ColumnSTV2, Me.ColumnSTV3, Me.ColumnSTV4})
        Me.DataGridViewSTV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSTV.Location = New System.Drawing.Point(3, 23)
        Me.DataGridViewSTV.Name = "DataGridViewSTV"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewSTV.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewSTV.RowHeadersWidth = 10
        Me.DataGridViewSTV.Size = New System.Drawing.Size(700, 174)
        Me.DataGridViewSTV.TabIndex = 4
        '
        'ColumnSTVnum
        '
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVnum.DefaultCellStyle = DataGridViewCellStyle14
        Me.ColumnSTVnum.HeaderText = "бр."
        Me.ColumnSTVnum.Name = "ColumnSTVnum"
        Me.ColumnSTVnum.ReadOnly = True
        Me.ColumnSTVnum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVnum.Width = 30
        '
        'ColumnSTVzona
        '
        Me.ColumnSTVzona.HeaderText = "Зона"
        Me.ColumnSTVzona.Name = "ColumnSTVzona"
        Me.ColumnSTVzona.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVzona.Width = 50
        '
        'ColumnSTVpovrsina
        '
        Me.ColumnSTVpovrsina.HeaderText = "A [m2]"
        Me.ColumnSTVpovrsina.Name = "ColumnSTVpovrsina"
        Me.ColumnSTVpovrsina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVpovrsina.Width = 70
        '
        'ColumnSTVpotrebnaKolicina
        '
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.ColumnSTVpotrebnaKolicina.DefaultCellStyle = DataGridViewCellStyle15
        Me.ColumnSTVpotrebnaKolicina.HeaderText = "V.w,a"
        Me.ColumnSTVpotrebnaKolicina.Name = "ColumnSTVpotrebnaKolicina"
        Me.ColumnSTVpotrebnaKolicina.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVpotrebnaKolicina.ToolTipText = "Годино потребно количенство на санитарна топла вода  [m3]"
        Me.ColumnSTVpotrebnaKolicina.Width = 50
        '
        'ColumnSTVtetaOut
        '
        Me.ColumnSTVtetaOut.HeaderText = "Θv.del"
        Me.ColumnSTVtetaOut.Name = "ColumnSTVtetaOut"
        Me.ColumnSTVtetaOut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVtetaOut.ToolTipText = "Температура на испоручена топла вода  [ºC]"
        Me.ColumnSTVtetaOut.Width = 50
        '
        'ColumnSTVtetaIn
        '
        Me.ColumnSTVtetaIn.HeaderText = "Θw.o"
        Me.ColumnSTVtetaIn.Name = "ColumnSTVtetaIn"
        Me.ColumnSTVtetaIn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVtetaIn.ToolTipText = "Температура на доводната ладна вода  [ºC]"
        Me.ColumnSTVtetaIn.Width = 50
        '
        'ColumnSTVQwNd
        '
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVQwNd.DefaultCellStyle = DataGridViewCellStyle16
        Me.ColumnSTVQwNd.HeaderText = "Qw.nd"
        Me.ColumnSTVQwNd.Name = "ColumnSTVQwNd"
        Me.ColumnSTVQwNd.ReadOnly = True
        Me.ColumnSTVQwNd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVQwNd.ToolTipText = "Енергетско барање за санитарна топла вода [kWh]"
        Me.ColumnSTVQwNd.Width = 70
        '
        'ColumnSTVinputPotrosnjaPom2
        '
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Red
        Me.ColumnSTVinputPotrosnjaPom2.DefaultCellStyle = DataGridViewCellStyle17
        Me.ColumnSTVinputPotrosnjaPom2.HeaderText = "Input Q/m2"
        Me.ColumnSTVinputPotrosnjaPom2.Name = "ColumnSTVinputPotrosnjaPom2"
        Me.ColumnSTVinputPotrosnjaPom2.Width = 80
        '
        'ColumnSTVtipSistemaCase
        '
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVtipSistemaCase.DefaultCellStyle = DataGridViewCellStyle18
        Me.ColumnSTVtipSistemaCase.HeaderText = "C1"
        Me.ColumnSTVtipSistemaCase.Name = "ColumnSTVtipSistemaCase"
        Me.ColumnSTVtipSistemaCase.ReadOnly = True
        Me.ColumnSTVtipSistemaCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVtipSistemaCase.Width = 30
        '
        'ColumnSTVsistem
        '
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVsistem.DefaultCellStyle = DataGridViewCellStyle19
        Me.ColumnSTVsistem.HeaderText = "sistem"
        Me.ColumnSTVsistem.Name = "ColumnSTVsistem"
        Me.ColumnSTVsistem.ReadOnly = True
        Me.ColumnSTVsistem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSTVtipEnergentaCase
        '
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVtipEnergentaCase.DefaultCellStyle = DataGridViewCellStyle20
        Me.ColumnSTVtipEnergentaCase.HeaderText = "C2"
        Me.ColumnSTVtipEnergentaCase.Name = "ColumnSTVtipEnergentaCase"
        Me.ColumnSTVtipEnergentaCase.ReadOnly = True
        Me.ColumnSTVtipEnergentaCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVtipEnergentaCase.Width = 30
        '
        'ColumnSTVenergent
        '
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVenergent.DefaultCellStyle = DataGridViewCellStyle21
        Me.ColumnSTVenergent.HeaderText = "energent"
        Me.ColumnSTVenergent.Name = "ColumnSTVenergent"
        Me.ColumnSTVenergent.ReadOnly = True
        Me.ColumnSTVenergent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSTVfaktorKonverzije
        '
        Me.ColumnSTVfaktorKonverzije.HeaderText = "Fc"
        Me.ColumnSTVfaktorKonverzije.Name = "ColumnSTVfaktorKonverzije"
        Me.ColumnSTVfaktorKonverzije.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVfaktorKonverzije.ToolTipText = "Фактор на конверзија"
        Me.ColumnSTVfaktorKonverzije.Width = 40
        '
        'ColumnSTVetaW
        '
        Me.ColumnSTVetaW.HeaderText = "η.w"
        Me.ColumnSTVetaW.Name = "ColumnSTVetaW"
        Me.ColumnSTVetaW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVetaW.ToolTipText = "Темературна ефикасност [max 1]"
        Me.ColumnSTVetaW.Width = 50
        '
        'ColumnSTVsysW
        '
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVsysW.DefaultCellStyle = DataGridViewCellStyle22
        Me.ColumnSTVsysW.HeaderText = "Sys.w [kWh]"
        Me.ColumnSTVsysW.Name = "ColumnSTVsysW"
        Me.ColumnSTVsysW.ReadOnly = True
        Me.ColumnSTVsysW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVsysW.ToolTipText = "Губици на системот"
        Me.ColumnSTVsysW.Width = 70
        '
        'ColumnSTVQw
        '
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVQw.DefaultCellStyle = DataGridViewCellStyle23
        Me.ColumnSTVQw.HeaderText = "Qw [kWh]"
        Me.ColumnSTVQw.Name = "ColumnSTVQw"
        Me.ColumnSTVQw.ReadOnly = True
        Me.ColumnSTVQw.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVQw.ToolTipText = "Енергетско барање за санитарна топла вода со губици на системот [kWh]"
        Me.ColumnSTVQw.Width = 70
        '
        'ColumnSTVnacinProracunaCase
        '
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVnacinProracunaCase.DefaultCellStyle = DataGridViewCellStyle24
        Me.ColumnSTVnacinProracunaCase.HeaderText = "C3"
        Me.ColumnSTVnacinProracunaCase.Name = "ColumnSTVnacinProracunaCase"
        Me.ColumnSTVnacinProracunaCase.ReadOnly = True
        Me.ColumnSTVnacinProracunaCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVnacinProracunaCase.Width = 50
        '
        'ColumnSTVNacinProracuna
        '
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVNacinProracuna.DefaultCellStyle = DataGridViewCellStyle25
        Me.ColumnSTVNacinProracuna.HeaderText = "Метод"
        Me.ColumnSTVNacinProracuna.Name = "ColumnSTVNacinProracuna"
        Me.ColumnSTVNacinProracuna.ReadOnly = True
        Me.ColumnSTVNacinProracuna.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVNacinProracuna.ToolTipText = "Метод на пресметка"
        '
        'ColumnSTVnamenaProstoraCase
        '
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVnamenaProstoraCase.DefaultCellStyle = DataGridViewCellStyle26
        Me.ColumnSTVnamenaProstoraCase.HeaderText = "C4"
        Me.ColumnSTVnamenaProstoraCase.Name = "ColumnSTVnamenaProstoraCase"
        Me.ColumnSTVnamenaProstoraCase.ReadOnly = True
        Me.ColumnSTVnamenaProstoraCase.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVnamenaProstoraCase.Width = 40
        '
        'ColumnSTVnamenaProstora
        '
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVnamenaProstora.DefaultCellStyle = DataGridViewCellStyle27
        Me.ColumnSTVnamenaProstora.HeaderText = "Namena"
        Me.ColumnSTVnamenaProstora.Name = "ColumnSTVnamenaProstora"
        Me.ColumnSTVnamenaProstora.ReadOnly = True
        Me.ColumnSTVnamenaProstora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnSTVprimarnaEnergija
        '
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVprimarnaEnergija.DefaultCellStyle = DataGridViewCellStyle28
        Me.ColumnSTVprimarnaEnergija.HeaderText = "Qw.prim [kWh]"
        Me.ColumnSTVprimarnaEnergija.Name = "ColumnSTVprimarnaEnergija"
        Me.ColumnSTVprimarnaEnergija.ReadOnly = True
        Me.ColumnSTVprimarnaEnergija.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVprimarnaEnergija.ToolTipText = "Примарна енергија"
        '
        'ColumnSTVSpecificnaEmisijaCO2
        '
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVSpecificnaEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle29
        Me.ColumnSTVSpecificnaEmisijaCO2.HeaderText = "CO2 [kg/kWh]"
        Me.ColumnSTVSpecificnaEmisijaCO2.Name = "ColumnSTVSpecificnaEmisijaCO2"
        Me.ColumnSTVSpecificnaEmisijaCO2.ReadOnly = True
        Me.ColumnSTVSpecificnaEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVSpecificnaEmisijaCO2.Width = 60
        '
        'ColumnSTVEmisijaCO2
        '
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.DarkGray
        Me.ColumnSTVEmisijaCO2.DefaultCellStyle = DataGridViewCellStyle30
        Me.ColumnSTVEmisijaCO2.HeaderText = "CO2 [kg/y]"
        Me.ColumnSTVEmisijaCO2.Name = "ColumnSTVEmisijaCO2"
        Me.ColumnSTVEmisijaCO2.ReadOnly = True
        Me.ColumnSTVEmisijaCO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTVEmisijaCO2.Width = 80
        '
        'ColumnSTV2
        '
        Me.ColumnSTV2.HeaderText = "s2"
        Me.ColumnSTV2.Name = "ColumnSTV2"
        Me.ColumnSTV2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTV2.Width = 40
        '
        'ColumnSTV3
        '
        Me.ColumnSTV3.HeaderText = "s3"
        Me.ColumnSTV3.Name = "ColumnSTV3"
        Me.ColumnSTV3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTV3.Width = 40
        '
        'ColumnSTV4
        '
        Me.ColumnSTV4.HeaderText = "s4"
        Me.ColumnSTV4.Name = "ColumnSTV4"
        Me.ColumnSTV4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSTV4.Width = 40
        '
        'LabelClickOnTableSTV
        '
        Me.LabelClickOnTableSTV.AutoSize = True
        Me.LabelClickOnTableSTV.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelClickOnTableSTV.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClickOnTableSTV.ForeColor = System.Drawing.Color.Red
        Me.LabelClickOnTableSTV.Location = New System.Drawing.Point(3, 3)
        Me.LabelClickOnTableSTV.Name = "LabelClickOnTableSTV"
        Me.LabelClickOnTableSTV.Size = New System.Drawing.Size(161, 20)
        Me.LabelClickOnTableSTV.TabIndex = 335
        Me.LabelClickOnTableSTV.Text = "Click on the table bellow"
        '
        'GroupBoxSTVosobine
        '
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVnacin)
        Me.GroupBoxSTVosobine.Controls.Add(Me.PropertyGridSTV)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVenerg)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ComboBoxSTVtipSistema)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVpotrosnjaPremaNameniProstora)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVnamenaProstora)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVselectedRow)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVenergent)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVtip)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ComboBoxSTVenergent)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVnacinProracuna)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVnamena)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ComboBoxSTVnacinProracuna)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ButtonMoveSelectedSTVRowDown)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ComboBoxSTVnamenaProstora)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ButtonMoveSelectedSTVRowUp)
        Me.GroupBoxSTVosobine.Controls.Add(Me.LabelSTVtipSistema)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ButtonSTVok)
        Me.GroupBoxSTVosobine.Controls.Add(Me.ButtonDeleteSelectedSTVRow)
        Me.GroupBoxSTVosobine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxSTVosobine.Location = New System.Drawing.Point(3, 197)
    End Sub
End Class
