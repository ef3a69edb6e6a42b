Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'ntbB1_9_3
        '
        Me.ntbB1_9_3.Location = New System.Drawing.Point(626, 385)
        Me.ntbB1_9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_3.Name = "ntbB1_9_3"
        Me.ntbB1_9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_3.TabIndex = 79
        Me.ntbB1_9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_3
        '
        Me.ntbB1_10_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_3.Location = New System.Drawing.Point(626, 413)
        Me.ntbB1_10_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_3.Name = "ntbB1_10_3"
        Me.ntbB1_10_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_3.TabIndex = 87
        Me.ntbB1_10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_5
        '
        Me.ntbB1_9_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_5.Location = New System.Drawing.Point(832, 385)
        Me.ntbB1_9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_5.Name = "ntbB1_9_5"
        Me.ntbB1_9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_5.TabIndex = 81
        Me.ntbB1_9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvAdvaloremRateB1
        '
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAdvaloremRateB1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgvAdvaloremRateB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdvaloremRateB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAdvaloremRateB1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1.SetColumnSpan(Me.dgvAdvaloremRateB1, 9)
        Me.dgvAdvaloremRateB1.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvAdvaloremRateB1.Location = New System.Drawing.Point(0, 611)
        Me.dgvAdvaloremRateB1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvAdvaloremRateB1.Name = "dgvAdvaloremRateB1"
        Me.dgvAdvaloremRateB1.Size = New System.Drawing.Size(1041, 45)
        Me.dgvAdvaloremRateB1.TabIndex = 125
        '
        'B1ServiceMouseWheelLessCombo
        '
        Me.B1ServiceMouseWheelLessCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B1ServiceMouseWheelLessCombo.BackColor = System.Drawing.Color.Cyan
        Me.TableLayoutPanelB1.SetColumnSpan(Me.B1ServiceMouseWheelLessCombo, 8)
        Me.B1ServiceMouseWheelLessCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B1ServiceMouseWheelLessCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B1ServiceMouseWheelLessCombo.ForeColor = System.Drawing.Color.Blue
        Me.B1ServiceMouseWheelLessCombo.FormattingEnabled = True
        Me.B1ServiceMouseWheelLessCombo.Location = New System.Drawing.Point(3, 28)
        Me.B1ServiceMouseWheelLessCombo.Name = "B1ServiceMouseWheelLessCombo"
        Me.B1ServiceMouseWheelLessCombo.Size = New System.Drawing.Size(1035, 21)
        Me.B1ServiceMouseWheelLessCombo.TabIndex = 1
        '
        'tlpProviderCalc
        '
        Me.tlpProviderCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpProviderCalc.AutoSize = True
        Me.tlpProviderCalc.ColumnCount = 2
        Me.tlpProviderCalc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpProviderCalc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpProviderCalc.Controls.Add(Me.lnklblB1_1, 0, 0)
        Me.tlpProviderCalc.Controls.Add(Me.CheckBoxCalcProvider, 1, 0)
        Me.tlpProviderCalc.Location = New System.Drawing.Point(0, 92)
        Me.tlpProviderCalc.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpProviderCalc.Name = "tlpProviderCalc"
        Me.tlpProviderCalc.RowCount = 1
        Me.tlpProviderCalc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpProviderCalc.Size = New System.Drawing.Size(317, 29)
        Me.tlpProviderCalc.TabIndex = 11
        '
        'lnklblB1_1
        '
        Me.lnklblB1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_1.AutoSize = True
        Me.lnklblB1_1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_1.Location = New System.Drawing.Point(3, 6)
        Me.lnklblB1_1.Name = "lnklblB1_1"
        Me.lnklblB1_1.Size = New System.Drawing.Size(103, 17)
        Me.lnklblB1_1.TabIndex = 0
        Me.lnklblB1_1.Text = "B1.1 Gross Amount"
        Me.lnklblB1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_1.UseCompatibleTextRendering = True
        '
        'CheckBoxCalcProvider
        '
        Me.CheckBoxCalcProvider.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxCalcProvider.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxCalcProvider.AutoSize = True
        Me.CheckBoxCalcProvider.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBoxCalcProvider.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.CheckBoxCalcProvider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxCalcProvider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCalcProvider.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxCalcProvider.Location = New System.Drawing.Point(109, 3)
        Me.CheckBoxCalcProvider.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.CheckBoxCalcProvider.Name = "CheckBoxCalcProvider"
        Me.CheckBoxCalcProvider.Size = New System.Drawing.Size(208, 23)
        Me.CheckBoxCalcProvider.TabIndex = 1
        Me.CheckBoxCalcProvider.Text = "Computation Abatement && Reversecharge"
        Me.CheckBoxCalcProvider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxCalcProvider.UseVisualStyleBackColor = False
        '
        'ToolStripB1Spc1
        '
        Me.ToolStripB1Spc1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ToolStripB1Spc1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB1Spc1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB1Spc1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB1SpcAdd1, Me.tsbB1SpcDel1})
        Me.ToolStripB1Spc1.Location = New System.Drawing.Point(0, 681)
        Me.ToolStripB1Spc1.Name = "ToolStripB1Spc1"
        Me.ToolStripB1Spc1.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB1Spc1.TabIndex = 128
        Me.ToolStripB1Spc1.Text = "ToolStrip1"
        '
        'tsbB1SpcAdd1
        '
        Me.tsbB1SpcAdd1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1SpcAdd1.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB1SpcAdd1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1SpcAdd1.Name = "tsbB1SpcAdd1"
        Me.tsbB1SpcAdd1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1SpcAdd1.Text = "ToolStripButton5"
        Me.tsbB1SpcAdd1.ToolTipText = "Add New Row"
        '
        'tsbB1SpcDel1
        '
        Me.tsbB1SpcDel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1SpcDel1.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB1SpcDel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1SpcDel1.Name = "tsbB1SpcDel1"
        Me.tsbB1SpcDel1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1SpcDel1.Text = "ToolStripButton6"
        Me.tsbB1SpcDel1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripB1Adv1
        '
        Me.ToolStripB1Adv1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ToolStripB1Adv1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB1Adv1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB1Adv1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB1AdvAdd1, Me.tsbB1AdvDel1})
        Me.ToolStripB1Adv1.Location = New System.Drawing.Point(0, 591)
        Me.ToolStripB1Adv1.Name = "ToolStripB1Adv1"
        Me.ToolStripB1Adv1.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB1Adv1.TabIndex = 124
        Me.ToolStripB1Adv1.Text = "ToolStrip2"
        '
        'tsbB1AdvAdd1
        '
        Me.tsbB1AdvAdd1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1AdvAdd1.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB1AdvAdd1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1AdvAdd1.Name = "tsbB1AdvAdd1"
        Me.tsbB1AdvAdd1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1AdvAdd1.Text = "ToolStripButton3"
        Me.tsbB1AdvAdd1.ToolTipText = "Add New Row"
        '
        'tsbB1AdvDel1
        '
        Me.tsbB1AdvDel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1AdvDel1.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB1AdvDel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1AdvDel1.Name = "tsbB1AdvDel1"
        Me.tsbB1AdvDel1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1AdvDel1.Text = "ToolStripButton4"
        Me.tsbB1AdvDel1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripB1Spc2
        '
        Me.ToolStripB1Spc2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ToolStripB1Spc2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB1Spc2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB1Spc2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB1SpcAdd2, Me.tsbB1SpcDel2})
        Me.ToolStripB1Spc2.Location = New System.Drawing.Point(992, 681)
        Me.ToolStripB1Spc2.Name = "ToolStripB1Spc2"
        Me.ToolStripB1Spc2.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB1Spc2.TabIndex = 130
        Me.ToolStripB1Spc2.Text = "ToolStrip3"
        '
        'tsbB1SpcAdd2
        '
        Me.tsbB1SpcAdd2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1SpcAdd2.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB1SpcAdd2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1SpcAdd2.Name = "tsbB1SpcAdd2"
        Me.tsbB1SpcAdd2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1SpcAdd2.Text = "ToolStripButton7"
        Me.tsbB1SpcAdd2.ToolTipText = "Add New Row"
        '
        'tsbB1SpcDel2
        '
        Me.tsbB1SpcDel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1SpcDel2.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB1SpcDel2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1SpcDel2.Name = "tsbB1SpcDel2"
        Me.tsbB1SpcDel2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1SpcDel2.Text = "ToolStripButton8"
        Me.tsbB1SpcDel2.ToolTipText = "Delete Selected Row"
        '
        'ToolStripB1Adv2
        '
        Me.ToolStripB1Adv2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ToolStripB1Adv2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB1Adv2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB1Adv2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB1AdvAdd2, Me.tsbB1AdvDel2})
        Me.ToolStripB1Adv2.Location = New System.Drawing.Point(992, 591)
        Me.ToolStripB1Adv2.Name = "ToolStripB1Adv2"
        Me.ToolStripB1Adv2.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB1Adv2.TabIndex = 126
        Me.ToolStripB1Adv2.Text = "ToolStrip4"
        '
        'tsbB1AdvAdd2
        '
        Me.tsbB1AdvAdd2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1AdvAdd2.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB1AdvAdd2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1AdvAdd2.Name = "tsbB1AdvAdd2"
        Me.tsbB1AdvAdd2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1AdvAdd2.Text = "ToolStripButton1"
        Me.tsbB1AdvAdd2.ToolTipText = "Add New Row"
        '
        'tsbB1AdvDel2
        '
        Me.tsbB1AdvDel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB1AdvDel2.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB1AdvDel2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB1AdvDel2.Name = "tsbB1AdvDel2"
        Me.tsbB1AdvDel2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB1AdvDel2.Text = "ToolStripButton2"
        Me.tsbB1AdvDel2.ToolTipText = "Delete Selected Row"
        '
        'lnklblB1_22
        '
        Me.lnklblB1_22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_22.AutoSize = True
        Me.lnklblB1_22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_22.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_22.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_22.Location = New System.Drawing.Point(3, 884)
        Me.lnklblB1_22.Name = "lnklblB1_22"
        Me.lnklblB1_22.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_22.TabIndex = 171
        Me.lnklblB1_22.Text = "B1.22 Swachh Bharat Cess payable based on entries in slno B1.15"
        Me.lnklblB1_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_22.UseCompatibleTextRendering = True
        '
        'lnklblB1_23
        '
        Me.lnklblB1_23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_23.AutoSize = True
        Me.lnklblB1_23.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_23.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_23.Location = New System.Drawing.Point(3, 914)
        Me.lnklblB1_23.Name = "lnklblB1_23"
        Me.lnklblB1_23.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_23.TabIndex = 179
        Me.lnklblB1_23.Text = "B1.23 Swachh Bharat Cess payable based on entries in slno B1.16"
        Me.lnklblB1_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_23.UseCompatibleTextRendering = True
        '
        'lnklblB1_24
        '
        Me.lnklblB1_24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_24.AutoSize = True
        Me.lnklblB1_24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_24.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB1_24.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_24.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_24.Location = New System.Drawing.Point(3, 944)
        Me.lnklblB1_24.Name = "lnklblB1_24"
        Me.lnklblB1_24.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_24.TabIndex = 187
        Me.lnklblB1_24.Text = "B1.24 Total Swachh Bharat Cess payable B1.24 = B1.22+B1.23"
        Me.lnklblB1_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_24.UseCompatibleTextRendering = True
        '
        'ntbB1_22_0
        '
        Me.ntbB1_22_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_0.Location = New System.Drawing.Point(317, 888)
        Me.ntbB1_22_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_22_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_0.Name = "ntbB1_22_0"
        Me.ntbB1_22_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_0.TabIndex = 172
        Me.ntbB1_22_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_0
        '
        Me.ntbB1_23_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_0.Location = New System.Drawing.Point(317, 918)
        Me.ntbB1_23_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_23_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_0.Name = "ntbB1_23_0"
        Me.ntbB1_23_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_0.TabIndex = 180
        Me.ntbB1_23_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_0
        '
        Me.ntbB1_24_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_0.Location = New System.Drawing.Point(317, 948)
        Me.ntbB1_24_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_24_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_0.Name = "ntbB1_24_0"
        Me.ntbB1_24_0.ReadOnly = True
        Me.ntbB1_24_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_0.TabIndex = 188
        Me.ntbB1_24_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_22_1
        '
        Me.ntbB1_22_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_1.Location = New System.Drawing.Point(420, 888)
        Me.ntbB1_22_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_22_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_1.Name = "ntbB1_22_1"
        Me.ntbB1_22_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_1.TabIndex = 173
        Me.ntbB1_22_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_1
        '
        Me.ntbB1_23_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_1.Location = New System.Drawing.Point(420, 918)
        Me.ntbB1_23_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_23_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_1.Name = "ntbB1_23_1"
        Me.ntbB1_23_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_1.TabIndex = 181
        Me.ntbB1_23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_1
        '
        Me.ntbB1_24_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_1.Location = New System.Drawing.Point(420, 948)
        Me.ntbB1_24_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_24_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_1.Name = "ntbB1_24_1"
        Me.ntbB1_24_1.ReadOnly = True
        Me.ntbB1_24_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_1.TabIndex = 189
        Me.ntbB1_24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_22_2
        '
        Me.ntbB1_22_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_2.Location = New System.Drawing.Point(523, 888)
        Me.ntbB1_22_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_22_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_2.Name = "ntbB1_22_2"
        Me.ntbB1_22_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_2.TabIndex = 174
        Me.ntbB1_22_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_2
        '
        Me.ntbB1_23_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_2.Location = New System.Drawing.Point(523, 918)
        Me.ntbB1_23_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_23_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_2.Name = "ntbB1_23_2"
        Me.ntbB1_23_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_2.TabIndex = 182
        Me.ntbB1_23_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_22_3
        '
        Me.ntbB1_22_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_3.Location = New System.Drawing.Point(626, 888)
        Me.ntbB1_22_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_22_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_3.Name = "ntbB1_22_3"
        Me.ntbB1_22_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_3.TabIndex = 175
        Me.ntbB1_22_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_2
        '
        Me.ntbB1_24_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_2.Location = New System.Drawing.Point(523, 948)
        Me.ntbB1_24_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_24_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_2.Name = "ntbB1_24_2"
        Me.ntbB1_24_2.ReadOnly = True
        Me.ntbB1_24_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_2.TabIndex = 190
        Me.ntbB1_24_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_3
        '
        Me.ntbB1_23_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_3.Location = New System.Drawing.Point(626, 918)
        Me.ntbB1_23_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_23_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_3.Name = "ntbB1_23_3"
        Me.ntbB1_23_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_3.TabIndex = 183
        Me.ntbB1_23_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_3
        '
        Me.ntbB1_24_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_3.Location = New System.Drawing.Point(626, 948)
        Me.ntbB1_24_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_24_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_3.Name = "ntbB1_24_3"
        Me.ntbB1_24_3.ReadOnly = True
        Me.ntbB1_24_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_3.TabIndex = 191
        Me.ntbB1_24_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_4
        '
        Me.ntbB1_24_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_4.Location = New System.Drawing.Point(729, 948)
        Me.ntbB1_24_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_24_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_4.Name = "ntbB1_24_4"
        Me.ntbB1_24_4.ReadOnly = True
        Me.ntbB1_24_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_4.TabIndex = 192
        Me.ntbB1_24_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_5
        '
        Me.ntbB1_24_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_5.Location = New System.Drawing.Point(832, 948)
        Me.ntbB1_24_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_24_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_5.Name = "ntbB1_24_5"
        Me.ntbB1_24_5.ReadOnly = True
        Me.ntbB1_24_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_5.TabIndex = 193
        Me.ntbB1_24_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_5
        '
        Me.ntbB1_23_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_5.Location = New System.Drawing.Point(832, 918)
        Me.ntbB1_23_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_23_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_5.Name = "ntbB1_23_5"
        Me.ntbB1_23_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_5.TabIndex = 185
        Me.ntbB1_23_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_22_5
        '
        Me.ntbB1_22_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_5.Location = New System.Drawing.Point(832, 888)
        Me.ntbB1_22_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_22_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_5.Name = "ntbB1_22_5"
        Me.ntbB1_22_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_5.TabIndex = 177
        Me.ntbB1_22_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_22_4
        '
        Me.ntbB1_22_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_4.Location = New System.Drawing.Point(729, 888)
        Me.ntbB1_22_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_22_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_4.Name = "ntbB1_22_4"
        Me.ntbB1_22_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_4.TabIndex = 176
        Me.ntbB1_22_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_4
        '
        Me.ntbB1_23_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_4.Location = New System.Drawing.Point(729, 918)
        Me.ntbB1_23_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_23_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_4.Name = "ntbB1_23_4"
        Me.ntbB1_23_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_4.TabIndex = 184
        Me.ntbB1_23_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_22_total
        '
        Me.ntbB1_22_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_22_total.Location = New System.Drawing.Point(935, 888)
        Me.ntbB1_22_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_22_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_total.Name = "ntbB1_22_total"
        Me.ntbB1_22_total.ReadOnly = True
        Me.ntbB1_22_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_22_total.TabIndex = 178
        Me.ntbB1_22_total.TabStop = False
        Me.ntbB1_22_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_23_total
        '
        Me.ntbB1_23_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_23_total.Location = New System.Drawing.Point(935, 918)
        Me.ntbB1_23_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_23_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_total.Name = "ntbB1_23_total"
        Me.ntbB1_23_total.ReadOnly = True
        Me.ntbB1_23_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_23_total.TabIndex = 186
        Me.ntbB1_23_total.TabStop = False
        Me.ntbB1_23_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_24_total
        '
        Me.ntbB1_24_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_24_total.Location = New System.Drawing.Point(935, 948)
        Me.ntbB1_24_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_24_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_total.Name = "ntbB1_24_total"
        Me.ntbB1_24_total.ReadOnly = True
        Me.ntbB1_24_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_24_total.TabIndex = 194
        Me.ntbB1_24_total.TabStop = False
        Me.ntbB1_24_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_25
        '
        Me.lnklblB1_25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_25.AutoSize = True
        Me.lnklblB1_25.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_25.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_25.Location = New System.Drawing.Point(3, 974)
        Me.lnklblB1_25.Name = "lnklblB1_25"
        Me.lnklblB1_25.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_25.TabIndex = 195
        Me.lnklblB1_25.Text = "B1.25 Krishi Kalyan Cess payable based on entries in slno B1.15"
        Me.lnklblB1_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_25.UseCompatibleTextRendering = True
        '
        'lnklblB1_26
        '
        Me.lnklblB1_26.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_26.AutoSize = True
        Me.lnklblB1_26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_26.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_26.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_26.Location = New System.Drawing.Point(3, 1004)
        Me.lnklblB1_26.Name = "lnklblB1_26"
        Me.lnklblB1_26.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_26.TabIndex = 203
        Me.lnklblB1_26.Text = "B1.26 Krishi Kalyan Cess payable based on entries in slno B1.16"
        Me.lnklblB1_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_26.UseCompatibleTextRendering = True
        '
        'lnklblB1_27
        '
        Me.lnklblB1_27.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_27.AutoSize = True
        Me.lnklblB1_27.BackColor = System.Drawing.SystemColors.Control
        Me.lnklblB1_27.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB1_27.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_27.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_27.Location = New System.Drawing.Point(3, 1034)
        Me.lnklblB1_27.Name = "lnklblB1_27"
        Me.lnklblB1_27.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_27.TabIndex = 211
        Me.lnklblB1_27.Text = "B1.27 Total Krishi Kalyan Cess payable B1.27 = (B1.25+B1.26)"
        Me.lnklblB1_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_27.UseCompatibleTextRendering = True
        '
        'ntbB1_27_0
        '
        Me.ntbB1_27_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_0.Location = New System.Drawing.Point(317, 1038)
        Me.ntbB1_27_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_27_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_0.Name = "ntbB1_27_0"
        Me.ntbB1_27_0.ReadOnly = True
        Me.ntbB1_27_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_0.TabIndex = 212
        Me.ntbB1_27_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_27_1
        '
        Me.ntbB1_27_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_1.Location = New System.Drawing.Point(420, 1038)
        Me.ntbB1_27_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_27_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_1.Name = "ntbB1_27_1"
        Me.ntbB1_27_1.ReadOnly = True
        Me.ntbB1_27_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_1.TabIndex = 213
        Me.ntbB1_27_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_27_2
        '
        Me.ntbB1_27_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_2.Location = New System.Drawing.Point(523, 1038)
        Me.ntbB1_27_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_27_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_2.Name = "ntbB1_27_2"
        Me.ntbB1_27_2.ReadOnly = True
        Me.ntbB1_27_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_2.TabIndex = 214
        Me.ntbB1_27_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_27_3
        '
        Me.ntbB1_27_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_3.Location = New System.Drawing.Point(626, 1038)
        Me.ntbB1_27_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_27_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_3.Name = "ntbB1_27_3"
        Me.ntbB1_27_3.ReadOnly = True
        Me.ntbB1_27_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_3.TabIndex = 215
        Me.ntbB1_27_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_27_4
        '
        Me.ntbB1_27_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_4.Location = New System.Drawing.Point(729, 1038)
        Me.ntbB1_27_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_27_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_4.Name = "ntbB1_27_4"
        Me.ntbB1_27_4.ReadOnly = True
        Me.ntbB1_27_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_4.TabIndex = 216
        Me.ntbB1_27_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_27_5
        '
        Me.ntbB1_27_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_5.Location = New System.Drawing.Point(832, 1038)
        Me.ntbB1_27_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_27_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_5.Name = "ntbB1_27_5"
        Me.ntbB1_27_5.ReadOnly = True
        Me.ntbB1_27_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_5.TabIndex = 217
        Me.ntbB1_27_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_27_total
        '
        Me.ntbB1_27_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_27_total.Location = New System.Drawing.Point(935, 1038)
        Me.ntbB1_27_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_27_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_total.Name = "ntbB1_27_total"
        Me.ntbB1_27_total.ReadOnly = True
        Me.ntbB1_27_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_27_total.TabIndex = 218
        Me.ntbB1_27_total.TabStop = False
        Me.ntbB1_27_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_0
        '
        Me.ntbB1_25_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_0.Location = New System.Drawing.Point(317, 978)
        Me.ntbB1_25_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_25_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_0.Name = "ntbB1_25_0"
        Me.ntbB1_25_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_0.TabIndex = 196
        Me.ntbB1_25_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_2
        '
        Me.ntbB1_25_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_2.Location = New System.Drawing.Point(523, 978)
        Me.ntbB1_25_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_25_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_2.Name = "ntbB1_25_2"
        Me.ntbB1_25_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_2.TabIndex = 198
        Me.ntbB1_25_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_1
        '
        Me.ntbB1_25_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_1.Location = New System.Drawing.Point(420, 978)
        Me.ntbB1_25_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_25_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_1.Name = "ntbB1_25_1"
        Me.ntbB1_25_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_1.TabIndex = 197
        Me.ntbB1_25_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_3
        '
        Me.ntbB1_25_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_3.Location = New System.Drawing.Point(626, 978)
        Me.ntbB1_25_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_25_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_3.Name = "ntbB1_25_3"
        Me.ntbB1_25_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_3.TabIndex = 199
        Me.ntbB1_25_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_4
        '
        Me.ntbB1_25_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_4.Location = New System.Drawing.Point(729, 978)
        Me.ntbB1_25_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_25_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_4.Name = "ntbB1_25_4"
        Me.ntbB1_25_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_4.TabIndex = 200
        Me.ntbB1_25_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_5
        '
        Me.ntbB1_25_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_5.Location = New System.Drawing.Point(832, 978)
        Me.ntbB1_25_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_25_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_5.Name = "ntbB1_25_5"
        Me.ntbB1_25_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_5.TabIndex = 201
        Me.ntbB1_25_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_0
        '
        Me.ntbB1_26_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_0.Location = New System.Drawing.Point(317, 1008)
        Me.ntbB1_26_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_26_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_0.Name = "ntbB1_26_0"
        Me.ntbB1_26_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_0.TabIndex = 204
        Me.ntbB1_26_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_1
        '
        Me.ntbB1_26_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_1.Location = New System.Drawing.Point(420, 1008)
        Me.ntbB1_26_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_26_1.MaximumSize = New System.Drawing.Size(103, 21)
    End Sub

End Class
