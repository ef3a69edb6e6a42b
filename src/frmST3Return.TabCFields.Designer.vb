Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'ntbC3_4
        '
        Me.ntbC3_4.TabIndex = 47
        Me.ntbC3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_2
        '
        Me.lnklblC_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_2.AutoSize = True
        Me.lnklblC_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblC_2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblC_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_2.Location = New System.Drawing.Point(3, 151)
        Me.lnklblC_2.Name = "lnklblC_2"
        Me.lnklblC_2.Size = New System.Drawing.Size(331, 17)
        Me.lnklblC_2.TabIndex = 34
        Me.lnklblC_2.Text = "C2 Amount of Education Cess deposited in advance"
        Me.lnklblC_2.UseCompatibleTextRendering = True
        '
        'ntbC3_3
        '
        Me.ntbC3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_3.Location = New System.Drawing.Point(646, 177)
        Me.ntbC3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_3.Name = "ntbC3_3"
        Me.ntbC3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_3.TabIndex = 46
        Me.ntbC3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_1
        '
        Me.lnklblC_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_1.AutoSize = True
        Me.lnklblC_1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblC_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_1.Location = New System.Drawing.Point(3, 70)
        Me.lnklblC_1.Name = "lnklblC_1"
        Me.lnklblC_1.Size = New System.Drawing.Size(331, 17)
        Me.lnklblC_1.TabIndex = 10
        Me.lnklblC_1.Text = "C1 Amount of Service Tax deposited in advance"
        Me.lnklblC_1.UseCompatibleTextRendering = True
        '
        'ntbC3_2
        '
        Me.ntbC3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_2.Location = New System.Drawing.Point(543, 177)
        Me.ntbC3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_2.Name = "ntbC3_2"
        Me.ntbC3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_2.TabIndex = 45
        Me.ntbC3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalC
        '
        Me.lblTotalC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalC.Location = New System.Drawing.Point(955, 50)
        Me.lblTotalC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalC.Name = "lblTotalC"
        Me.lblTotalC.Size = New System.Drawing.Size(103, 15)
        Me.lblTotalC.TabIndex = 9
        Me.lblTotalC.Text = "Total"
        Me.lblTotalC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbC3_1
        '
        Me.ntbC3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_1.Location = New System.Drawing.Point(440, 177)
        Me.ntbC3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_1.Name = "ntbC3_1"
        Me.ntbC3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_1.TabIndex = 44
        Me.ntbC3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPeriodC
        '
        Me.lblPeriodC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodC.Location = New System.Drawing.Point(0, 50)
        Me.lblPeriodC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodC.Name = "lblPeriodC"
        Me.lblPeriodC.Size = New System.Drawing.Size(337, 15)
        Me.lblPeriodC.TabIndex = 2
        Me.lblPeriodC.Text = "Quarter"
        Me.lblPeriodC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbC3_0
        '
        Me.ntbC3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_0.Location = New System.Drawing.Point(337, 177)
        Me.ntbC3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_0.Name = "ntbC3_0"
        Me.ntbC3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_0.TabIndex = 43
        Me.ntbC3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSixthC
        '
        Me.lblSixthC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthC.Location = New System.Drawing.Point(852, 50)
        Me.lblSixthC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthC.Name = "lblSixthC"
        Me.lblSixthC.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthC.TabIndex = 8
        Me.lblSixthC.Text = "Sep/Mar"
        Me.lblSixthC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondC
        '
        Me.lblSecondC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondC.Location = New System.Drawing.Point(440, 50)
        Me.lblSecondC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondC.Name = "lblSecondC"
        Me.lblSecondC.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondC.TabIndex = 4
        Me.lblSecondC.Text = "May/Nov"
        Me.lblSecondC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthC
        '
        Me.lblFifthC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthC.Location = New System.Drawing.Point(749, 50)
        Me.lblFifthC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthC.Name = "lblFifthC"
        Me.lblFifthC.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthC.TabIndex = 7
        Me.lblFifthC.Text = "Aug/Feb"
        Me.lblFifthC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstC
        '
        Me.lblFirstC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstC.Location = New System.Drawing.Point(337, 50)
        Me.lblFirstC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstC.Name = "lblFirstC"
        Me.lblFirstC.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstC.TabIndex = 3
        Me.lblFirstC.Text = "Apr/Oct"
        Me.lblFirstC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthC
        '
        Me.lblFourthC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthC.Location = New System.Drawing.Point(646, 50)
        Me.lblFourthC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthC.Name = "lblFourthC"
        Me.lblFourthC.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthC.TabIndex = 6
        Me.lblFourthC.Text = "Jul/Jan"
        Me.lblFourthC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdvanceSTax
        '
        Me.chkAdvanceSTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdvanceSTax.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAdvanceSTax.AutoCheck = False
        Me.chkAdvanceSTax.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelC.SetColumnSpan(Me.chkAdvanceSTax, 8)
        Me.chkAdvanceSTax.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkAdvanceSTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvanceSTax.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkAdvanceSTax.Location = New System.Drawing.Point(0, 25)
        Me.chkAdvanceSTax.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdvanceSTax.Name = "chkAdvanceSTax"
        Me.chkAdvanceSTax.Size = New System.Drawing.Size(1058, 25)
        Me.chkAdvanceSTax.TabIndex = 1
        Me.chkAdvanceSTax.TabStop = False
        Me.chkAdvanceSTax.Text = "Amount of Service Tax paid in advance under sub-rule (1A) of Rule 6 of ST Rules" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.chkAdvanceSTax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvanceSTax.UseVisualStyleBackColor = False
        '
        'lblThirdC
        '
        Me.lblThirdC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdC.Location = New System.Drawing.Point(543, 50)
        Me.lblThirdC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdC.Name = "lblThirdC"
        Me.lblThirdC.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdC.TabIndex = 5
        Me.lblThirdC.Text = "Jun/Dec"
        Me.lblThirdC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPartC
        '
        Me.chkPartC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartC.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartC.AutoCheck = False
        Me.chkPartC.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelC.SetColumnSpan(Me.chkPartC, 8)
        Me.chkPartC.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartC.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartC.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartC.Location = New System.Drawing.Point(0, 0)
        Me.chkPartC.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartC.Name = "chkPartC"
        Me.chkPartC.Size = New System.Drawing.Size(1058, 25)
        Me.chkPartC.TabIndex = 0
        Me.chkPartC.TabStop = False
        Me.chkPartC.Text = "PART C : SERVICE TAX PAID IN ADVANCE"
        Me.chkPartC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartC.UseVisualStyleBackColor = False
        '
        'ToolStripC1
        '
        Me.ToolStripC1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanelC.SetColumnSpan(Me.ToolStripC1, 2)
        Me.ToolStripC1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripC1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripC1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCAdd1, Me.tsbCDel1})
        Me.ToolStripC1.Location = New System.Drawing.Point(0, 232)
        Me.ToolStripC1.Name = "ToolStripC1"
        Me.ToolStripC1.Size = New System.Drawing.Size(49, 25)
        Me.ToolStripC1.TabIndex = 51
        Me.ToolStripC1.Text = "ToolStrip5"
        '
        'tsbCAdd1
        '
        Me.tsbCAdd1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCAdd1.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbCAdd1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCAdd1.Name = "tsbCAdd1"
        Me.tsbCAdd1.Size = New System.Drawing.Size(23, 22)
        Me.tsbCAdd1.Text = "ToolStripButton1"
        Me.tsbCAdd1.ToolTipText = "Add New Row"
        '
        'tsbCDel1
        '
        Me.tsbCDel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCDel1.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbCDel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCDel1.Name = "tsbCDel1"
        Me.tsbCDel1.Size = New System.Drawing.Size(23, 22)
        Me.tsbCDel1.Text = "ToolStripButton2"
        Me.tsbCDel1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripC2
        '
        Me.ToolStripC2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TableLayoutPanelC.SetColumnSpan(Me.ToolStripC2, 6)
        Me.ToolStripC2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripC2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripC2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCAdd2, Me.tsbCDel2})
        Me.ToolStripC2.Location = New System.Drawing.Point(1009, 232)
        Me.ToolStripC2.Name = "ToolStripC2"
        Me.ToolStripC2.Size = New System.Drawing.Size(49, 25)
        Me.ToolStripC2.TabIndex = 53
        Me.ToolStripC2.Text = "ToolStrip1"
        '
        'tsbCAdd2
        '
        Me.tsbCAdd2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCAdd2.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbCAdd2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCAdd2.Name = "tsbCAdd2"
        Me.tsbCAdd2.Size = New System.Drawing.Size(23, 22)
        Me.tsbCAdd2.Text = "ToolStripButton1"
        Me.tsbCAdd2.ToolTipText = "Add New Row"
        '
        'tsbCDel2
        '
        Me.tsbCDel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCDel2.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbCDel2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCDel2.Name = "tsbCDel2"
        Me.tsbCDel2.Size = New System.Drawing.Size(23, 22)
        Me.tsbCDel2.Text = "ToolStripButton2"
        Me.tsbCDel2.ToolTipText = "Delete Selected Row"
        '
        'lnklblC_1_1
        '
        Me.lnklblC_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_1_1.AutoSize = True
        Me.lnklblC_1_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblC_1_1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblC_1_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_1_1.Location = New System.Drawing.Point(3, 97)
        Me.lnklblC_1_1.Name = "lnklblC_1_1"
        Me.lnklblC_1_1.Size = New System.Drawing.Size(331, 17)
        Me.lnklblC_1_1.TabIndex = 18
        Me.lnklblC_1_1.Text = "C1.1 Swachh Bharat Cess deposited in advance"
        Me.lnklblC_1_1.UseCompatibleTextRendering = True
        '
        'ntbC1_1_0
        '
        Me.ntbC1_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_0.Location = New System.Drawing.Point(337, 95)
        Me.ntbC1_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_0.Name = "ntbC1_1_0"
        Me.ntbC1_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_0.TabIndex = 19
        Me.ntbC1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1_1
        '
        Me.ntbC1_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_1.Location = New System.Drawing.Point(440, 95)
        Me.ntbC1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_1.Name = "ntbC1_1_1"
        Me.ntbC1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_1.TabIndex = 20
        Me.ntbC1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1_2
        '
        Me.ntbC1_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_2.Location = New System.Drawing.Point(543, 95)
        Me.ntbC1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_2.Name = "ntbC1_1_2"
        Me.ntbC1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_2.TabIndex = 21
        Me.ntbC1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1_3
        '
        Me.ntbC1_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_3.Location = New System.Drawing.Point(646, 95)
        Me.ntbC1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_3.Name = "ntbC1_1_3"
        Me.ntbC1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_3.TabIndex = 22
        Me.ntbC1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1_4
        '
        Me.ntbC1_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_4.Location = New System.Drawing.Point(749, 95)
        Me.ntbC1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_4.Name = "ntbC1_1_4"
        Me.ntbC1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_4.TabIndex = 23
        Me.ntbC1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1_5
        '
        Me.ntbC1_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_5.Location = New System.Drawing.Point(852, 95)
        Me.ntbC1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_5.Name = "ntbC1_1_5"
        Me.ntbC1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_5.TabIndex = 24
        Me.ntbC1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1_total
        '
        Me.ntbC1_1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1_total.Location = New System.Drawing.Point(955, 95)
        Me.ntbC1_1_total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_total.Name = "ntbC1_1_total"
        Me.ntbC1_1_total.ReadOnly = True
        Me.ntbC1_1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1_total.TabIndex = 25
        Me.ntbC1_1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_1_2
        '
        Me.lnklblC_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_1_2.AutoSize = True
        Me.lnklblC_1_2.BackColor = System.Drawing.SystemColors.Control
        Me.lnklblC_1_2.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblC_1_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_1_2.Location = New System.Drawing.Point(3, 124)
        Me.lnklblC_1_2.Name = "lnklblC_1_2"
        Me.lnklblC_1_2.Size = New System.Drawing.Size(331, 17)
        Me.lnklblC_1_2.TabIndex = 26
        Me.lnklblC_1_2.Text = "C1.2 Krishi Kalyan Cess deposited in advance"
        Me.lnklblC_1_2.UseCompatibleTextRendering = True
        '
        'ntbC1_2_0
        '
        Me.ntbC1_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_0.Location = New System.Drawing.Point(337, 122)
        Me.ntbC1_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_0.Name = "ntbC1_2_0"
        Me.ntbC1_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_0.TabIndex = 27
        Me.ntbC1_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2_1
        '
        Me.ntbC1_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_1.Location = New System.Drawing.Point(440, 122)
        Me.ntbC1_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_1.Name = "ntbC1_2_1"
        Me.ntbC1_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_1.TabIndex = 28
        Me.ntbC1_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2_2
        '
        Me.ntbC1_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_2.Location = New System.Drawing.Point(543, 122)
        Me.ntbC1_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_2.Name = "ntbC1_2_2"
        Me.ntbC1_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_2.TabIndex = 29
        Me.ntbC1_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2_3
        '
        Me.ntbC1_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_3.Location = New System.Drawing.Point(646, 122)
        Me.ntbC1_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_3.Name = "ntbC1_2_3"
        Me.ntbC1_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_3.TabIndex = 30
        Me.ntbC1_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2_4
        '
        Me.ntbC1_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_4.Location = New System.Drawing.Point(749, 122)
        Me.ntbC1_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_4.Name = "ntbC1_2_4"
        Me.ntbC1_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_4.TabIndex = 31
        Me.ntbC1_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2_5
        '
        Me.ntbC1_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_5.Location = New System.Drawing.Point(852, 122)
        Me.ntbC1_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_5.Name = "ntbC1_2_5"
        Me.ntbC1_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_5.TabIndex = 32
        Me.ntbC1_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2_total
        '
        Me.ntbC1_2_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2_total.Location = New System.Drawing.Point(955, 122)
        Me.ntbC1_2_total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_total.Name = "ntbC1_2_total"
        Me.ntbC1_2_total.ReadOnly = True
        Me.ntbC1_2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2_total.TabIndex = 33
        Me.ntbC1_2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageDEF
        '
        Me.TabPageDEF.AutoScroll = True
        Me.TabPageDEF.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageDEF.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageDEF.Controls.Add(Me.TableLayoutPanelDEF)
        Me.TabPageDEF.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDEF.Name = "TabPageDEF"
        Me.TabPageDEF.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDEF.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageDEF.TabIndex = 5
        Me.TabPageDEF.Text = "D E F"
        '
        'TableLayoutPanelDEF
        '
        Me.TableLayoutPanelDEF.AutoSize = True
        Me.TableLayoutPanelDEF.ColumnCount = 8
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelDEF.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_0, 1, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_0, 1, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_0, 1, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_3, 4, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_4, 5, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_5, 6, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_total, 7, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_3, 4, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_3, 4, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_total, 7, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_1, 2, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF8, 0, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_4, 5, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_3, 4, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_2, 3, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF7, 0, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF6, 0, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF5, 0, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_1, 2, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_1, 2, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_total, 7, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_total, 7, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_2, 3, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_3, 4, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_4, 5, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_5, 6, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_1, 2, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_5, 6, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_0, 1, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_4, 5, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_5, 6, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_4, 5, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_3, 4, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_2, 3, 48)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_total, 7, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_3, 4, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_total, 7, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_2, 3, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_1, 2, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_0, 1, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_0, 1, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_4, 5, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_5, 6, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_1, 2, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF2, 0, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_3, 4, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF1, 0, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF3, 0, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_1, 2, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_0, 1, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartFDetails, 0, 43)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartF, 0, 42)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_3, 4, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_0, 1, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_2, 3, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_0, 1, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_1, 2, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_4, 5, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_2, 3, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE8, 0, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF4, 0, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_5, 6, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_4, 5, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_3, 4, 44)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_2, 3, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_3, 4, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_4, 5, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_5, 6, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_total, 7, 40)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_total, 7, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_1, 2, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE7, 0, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_5, 6, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_4, 5, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_3, 4, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_2, 3, 39)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_total, 7, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_1, 2, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_5, 6, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_0, 1, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_4, 5, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_0, 1, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_3, 4, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_0, 1, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE6, 0, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE5, 0, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_1, 2, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE4, 0, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_total, 7, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_2, 3, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_3, 4, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_4, 5, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_total, 7, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_1, 2, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_total, 7, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_5, 6, 37)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_total, 7, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_5, 6, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_5, 6, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_4, 5, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_3, 4, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_2, 3, 36)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_3, 4, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_4, 5, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_1, 2, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_0, 1, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_0, 1, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_2, 3, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_1, 2, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_total, 7, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE2, 0, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE1, 0, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE3, 0, 35)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_4, 5, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_2, 3, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_3, 4, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_1, 2, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_0, 1, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartEDesc, 0, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartE, 0, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_5, 6, 34)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_2, 3, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_0, 1, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_0, 1, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_0, 1, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_5, 6, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_4, 5, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_3, 4, 33)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_2, 3, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_total, 7, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_3, 4, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_total, 7, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_4, 5, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_1, 2, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_5, 6, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_0, 1, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_5, 6, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD8, 0, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_4, 5, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD7, 0, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_3, 4, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD6, 0, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_2, 3, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD5, 0, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_total, 7, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_total, 7, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_total, 7, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_2, 3, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_1, 2, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_3, 4, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_1, 2, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_4, 5, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_5, 6, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_5, 6, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_0, 1, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_2, 3, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_5, 6, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_4, 5, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_3, 4, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_4, 5, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_2, 3, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_3, 4, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_total, 7, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_1, 2, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_total, 7, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_total, 7, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD2, 0, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_1, 2, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_4, 5, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_2, 3, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblTotalD, 7, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_0, 1, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD3, 0, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_1, 2, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_3, 4, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_3, 4, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_0, 1, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblPeriodD, 0, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_5, 6, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblSixthD, 6, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_2, 3, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblSecondD, 2, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblFifthD, 5, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblFirstD, 1, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_5, 6, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_2, 3, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_4, 5, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblFourthD, 4, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD4, 0, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartDesc, 0, 1)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblThirdD, 3, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartD, 0, 0)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD1, 0, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_3, 4, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_4, 5, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_5, 6, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_0, 1, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_1, 2, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_1, 2, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_2, 3, 38)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_total, 7, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_5, 6, 45)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_2, 3, 46)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_total, 7, 47)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_0, 1, 49)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_5, 6, 50)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_2, 3, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_1, 2, 51)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartDA, 0, 12)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA5, 0, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA3, 0, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA1, 0, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA2, 0, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA4, 0, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA6, 0, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_0, 1, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_1, 2, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_2, 3, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_3, 4, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_4, 5, 14)
    End Sub

End Class
