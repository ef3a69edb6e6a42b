Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tsbAddProAss1.Text = "ToolStripButton1"
        Me.tsbAddProAss1.ToolTipText = "Add New Row"
        'tsbDelProAss1
        Me.tsbDelProAss1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelProAss1.Enabled = False
        Me.tsbDelProAss1.Image = My.Resources.Resources.Close16x16
        Me.tsbDelProAss1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelProAss1.Name = "tsbDelProAss1"
        Me.tsbDelProAss1.Size = New System.Drawing.Size(18, 20)
        Me.tsbDelProAss1.Text = "ToolStripButton2"
        Me.tsbDelProAss1.ToolTipText = "Delete Selected Row"
        'ToolStripAbate2
        Me.ToolStripAbate2.AllowMerge = False
        Me.ToolStripAbate2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAbate2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAddAbate2, Me.tsbDelAbate2})
        Me.ToolStripAbate2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripAbate2.Location = New System.Drawing.Point(1038, 263)
        Me.ToolStripAbate2.Name = "ToolStripAbate2"
        Me.TableLayoutPanelA2.SetRowSpan(Me.ToolStripAbate2, 2)
        Me.ToolStripAbate2.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripAbate2.TabIndex = 29
        Me.ToolStripAbate2.Text = "ToolStrip1"
        'tsbAddAbate2
        Me.tsbAddAbate2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddAbate2.Image = My.Resources.Resources._PlusBlue
        Me.tsbAddAbate2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddAbate2.Name = "tsbAddAbate2"
        Me.tsbAddAbate2.Size = New System.Drawing.Size(18, 20)
        Me.tsbAddAbate2.Text = "ToolStripButton1"
        Me.tsbAddAbate2.ToolTipText = "Add New Row"
        'tsbDelAbate2
        Me.tsbDelAbate2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelAbate2.Image = My.Resources.Resources.Close16x16
        Me.tsbDelAbate2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelAbate2.Name = "tsbDelAbate2"
        Me.tsbDelAbate2.Size = New System.Drawing.Size(18, 20)
        Me.tsbDelAbate2.Text = "ToolStripButton2"
        Me.tsbDelAbate2.ToolTipText = "Delete Selected Row"
        'ToolStripAbate1
        Me.ToolStripAbate1.AllowMerge = False
        Me.ToolStripAbate1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripAbate1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAddAbate1, Me.tsbDelAbate1})
        Me.ToolStripAbate1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripAbate1.Location = New System.Drawing.Point(0, 263)
        Me.ToolStripAbate1.Name = "ToolStripAbate1"
        Me.TableLayoutPanelA2.SetRowSpan(Me.ToolStripAbate1, 2)
        Me.ToolStripAbate1.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripAbate1.TabIndex = 28
        Me.ToolStripAbate1.Text = "ToolStrip1"
        'tsbAddAbate1
        Me.tsbAddAbate1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddAbate1.Image = My.Resources.Resources._PlusBlue
        Me.tsbAddAbate1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddAbate1.Name = "tsbAddAbate1"
        Me.tsbAddAbate1.Size = New System.Drawing.Size(18, 20)
        Me.tsbAddAbate1.Text = "ToolStripButton1"
        Me.tsbAddAbate1.ToolTipText = "Add New Row"
        'tsbDelAbate1
        Me.tsbDelAbate1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelAbate1.Image = My.Resources.Resources.Close16x16
        Me.tsbDelAbate1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelAbate1.Name = "tsbDelAbate1"
        Me.tsbDelAbate1.Size = New System.Drawing.Size(18, 20)
        Me.tsbDelAbate1.Text = "ToolStripButton2"
        Me.tsbDelAbate1.ToolTipText = "Delete Selected Row"
        'ToolStripExcemp1
        Me.ToolStripExcemp1.AllowMerge = False
        Me.ToolStripExcemp1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripExcemp1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAddExcemp1, Me.tsbDelEcxemp1})
        Me.ToolStripExcemp1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripExcemp1.Location = New System.Drawing.Point(0, 163)
        Me.ToolStripExcemp1.Name = "ToolStripExcemp1"
        Me.TableLayoutPanelA2.SetRowSpan(Me.ToolStripExcemp1, 2)
        Me.ToolStripExcemp1.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripExcemp1.TabIndex = 27
        Me.ToolStripExcemp1.Text = "ToolStrip1"
        'tsbAddExcemp1
        Me.tsbAddExcemp1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddExcemp1.Image = My.Resources.Resources._PlusBlue
        Me.tsbAddExcemp1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddExcemp1.Name = "tsbAddExcemp1"
        Me.tsbAddExcemp1.Size = New System.Drawing.Size(18, 20)
        Me.tsbAddExcemp1.Text = "ToolStripButton1"
        Me.tsbAddExcemp1.ToolTipText = "Add New Row"
        'tsbDelEcxemp1
        Me.tsbDelEcxemp1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelEcxemp1.Image = My.Resources.Resources.Close16x16
        Me.tsbDelEcxemp1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelEcxemp1.Name = "tsbDelEcxemp1"
        Me.tsbDelEcxemp1.Size = New System.Drawing.Size(18, 20)
        Me.tsbDelEcxemp1.Text = "ToolStripButton2"
        Me.tsbDelEcxemp1.ToolTipText = "Delete Selected Row"
        'dgvProvisionalAssessment
        Me.dgvProvisionalAssessment.AllowUserToAddRows = False
        Me.dgvProvisionalAssessment.AllowUserToResizeColumns = False
        Me.dgvProvisionalAssessment.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvProvisionalAssessment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvProvisionalAssessment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvProvisionalAssessment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA2.SetColumnSpan(Me.dgvProvisionalAssessment, 5)
        Me.dgvProvisionalAssessment.ContextMenuStrip = Me.GridContextMenuStrip2
        Me.dgvProvisionalAssessment.Location = New System.Drawing.Point(23, 363)
        Me.dgvProvisionalAssessment.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvProvisionalAssessment.Name = "dgvProvisionalAssessment"
        Me.dgvProvisionalAssessment.Size = New System.Drawing.Size(1012, 45)
        Me.dgvProvisionalAssessment.TabIndex = 25
        'GridContextMenuStrip2
        Me.GridContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearAllRowsToolStripMenuItem})
        Me.GridContextMenuStrip2.Name = "GridContextMenuStrip2"
        Me.GridContextMenuStrip2.Size = New System.Drawing.Size(120, 26)
        'ClearAllRowsToolStripMenuItem
        Me.ClearAllRowsToolStripMenuItem.Image = CType(resources.GetObject("ClearAllRowsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearAllRowsToolStripMenuItem.Name = "ClearAllRowsToolStripMenuItem"
        Me.ClearAllRowsToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.ClearAllRowsToolStripMenuItem.Text = "&Reset All"
        Me.ClearAllRowsToolStripMenuItem.ToolTipText = "Reset all rows"
        'cmbProvisionallyAssessed
        Me.cmbProvisionallyAssessed.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.cmbProvisionallyAssessed, 1)
        Me.cmbProvisionallyAssessed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProvisionallyAssessed.FormattingEnabled = True
        Me.cmbProvisionallyAssessed.Location = New System.Drawing.Point(928, 339)
        Me.cmbProvisionallyAssessed.Name = "cmbProvisionallyAssessed"
        Me.cmbProvisionallyAssessed.Size = New System.Drawing.Size(127, 21)
        Me.cmbProvisionallyAssessed.TabIndex = 24
        'lnklblProvAssessment
        Me.lnklblProvAssessment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblProvAssessment.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblProvAssessment, 4)
        Me.lnklblProvAssessment.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblProvAssessment.LinkColor = System.Drawing.Color.Blue
        Me.lnklblProvAssessment.Location = New System.Drawing.Point(3, 341)
        Me.lnklblProvAssessment.Name = "lnklblProvAssessment"
        Me.lnklblProvAssessment.Size = New System.Drawing.Size(531, 17)
        Me.lnklblProvAssessment.TabIndex = 23
        Me.lnklblProvAssessment.Text = "A13.1 Whether provisionally assessed"
        Me.lnklblProvAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblProvAssessment.UseCompatibleTextRendering = True
        'dgvAbatementNotifications
        Me.dgvAbatementNotifications.AllowUserToResizeColumns = False
        Me.dgvAbatementNotifications.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAbatementNotifications.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvAbatementNotifications.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvAbatementNotifications.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA2.SetColumnSpan(Me.dgvAbatementNotifications, 5)
        Me.dgvAbatementNotifications.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvAbatementNotifications.Location = New System.Drawing.Point(23, 263)
        Me.dgvAbatementNotifications.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvAbatementNotifications.Name = "dgvAbatementNotifications"
        Me.dgvAbatementNotifications.Size = New System.Drawing.Size(1012, 45)
        Me.dgvAbatementNotifications.TabIndex = 21
        'cmbAbatement
        Me.cmbAbatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.cmbAbatement, 1)
        Me.cmbAbatement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAbatement.FormattingEnabled = True
        Me.cmbAbatement.Location = New System.Drawing.Point(928, 239)
        Me.cmbAbatement.Name = "cmbAbatement"
        Me.cmbAbatement.Size = New System.Drawing.Size(127, 21)
        Me.cmbAbatement.TabIndex = 20
        'lnklblAbatement
        Me.lnklblAbatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblAbatement.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblAbatement, 4)
        Me.lnklblAbatement.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblAbatement.LinkColor = System.Drawing.Color.Blue
        Me.lnklblAbatement.Location = New System.Drawing.Point(3, 241)
        Me.lnklblAbatement.Name = "lnklblAbatement"
        Me.lnklblAbatement.Size = New System.Drawing.Size(531, 17)
        Me.lnklblAbatement.TabIndex = 19
        Me.lnklblAbatement.Text = "A12.1 Has any abatement from the value of services been claimed"
        Me.lnklblAbatement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblAbatement.UseCompatibleTextRendering = True
        'dgvExcemptionNotifications
        Me.dgvExcemptionNotifications.AllowUserToResizeColumns = False
        Me.dgvExcemptionNotifications.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvExcemptionNotifications.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvExcemptionNotifications.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvExcemptionNotifications.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA2.SetColumnSpan(Me.dgvExcemptionNotifications, 5)
        Me.dgvExcemptionNotifications.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvExcemptionNotifications.Location = New System.Drawing.Point(23, 163)
        Me.dgvExcemptionNotifications.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvExcemptionNotifications.Name = "dgvExcemptionNotifications"
        Me.dgvExcemptionNotifications.Size = New System.Drawing.Size(1012, 45)
        Me.dgvExcemptionNotifications.TabIndex = 17
        'lnklblExcemption
        Me.lnklblExcemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblExcemption.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblExcemption, 4)
        Me.lnklblExcemption.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblExcemption.LinkColor = System.Drawing.Color.Blue
        Me.lnklblExcemption.Location = New System.Drawing.Point(3, 141)
        Me.lnklblExcemption.Name = "lnklblExcemption"
        Me.lnklblExcemption.Size = New System.Drawing.Size(531, 17)
        Me.lnklblExcemption.TabIndex = 15
        Me.lnklblExcemption.Text = "A11.1 Has the assessee availed benefit of any exemption Notification"
        Me.lnklblExcemption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblExcemption.UseCompatibleTextRendering = True
        'cmbPercRecipientReverseCharge
        Me.cmbPercRecipientReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.cmbPercRecipientReverseCharge, 1)
        Me.cmbPercRecipientReverseCharge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPercRecipientReverseCharge.FormattingEnabled = True
        Me.cmbPercRecipientReverseCharge.Location = New System.Drawing.Point(928, 87)
        Me.cmbPercRecipientReverseCharge.Name = "cmbPercRecipientReverseCharge"
        Me.cmbPercRecipientReverseCharge.Size = New System.Drawing.Size(127, 21)
        Me.cmbPercRecipientReverseCharge.TabIndex = 13
        'cmbReceiverPartialReverse
        Me.cmbReceiverPartialReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.cmbReceiverPartialReverse, 1)
        Me.cmbReceiverPartialReverse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReceiverPartialReverse.FormattingEnabled = True
        Me.cmbReceiverPartialReverse.Location = New System.Drawing.Point(928, 58)
        Me.cmbReceiverPartialReverse.Name = "cmbReceiverPartialReverse"
        Me.cmbReceiverPartialReverse.Size = New System.Drawing.Size(127, 21)
        Me.cmbReceiverPartialReverse.TabIndex = 11
        'cmbProviderPartialReverse
        Me.cmbProviderPartialReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProviderPartialReverse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProviderPartialReverse.FormattingEnabled = True
        Me.cmbProviderPartialReverse.Location = New System.Drawing.Point(411, 58)
        Me.cmbProviderPartialReverse.Name = "cmbProviderPartialReverse"
        Me.cmbProviderPartialReverse.Size = New System.Drawing.Size(121, 21)
        Me.cmbProviderPartialReverse.TabIndex = 5
        'cmbReceiverUnder68
        Me.cmbReceiverUnder68.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.cmbReceiverUnder68, 1)
        Me.cmbReceiverUnder68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReceiverUnder68.FormattingEnabled = True
        Me.cmbReceiverUnder68.Location = New System.Drawing.Point(928, 30)
        Me.cmbReceiverUnder68.Name = "cmbReceiverUnder68"
        Me.cmbReceiverUnder68.Size = New System.Drawing.Size(127, 21)
        Me.cmbReceiverUnder68.TabIndex = 9
        'cmbProviderUnder68
        Me.cmbProviderUnder68.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProviderUnder68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProviderUnder68.FormattingEnabled = True
        Me.cmbProviderUnder68.Location = New System.Drawing.Point(411, 30)
        Me.cmbProviderUnder68.Name = "cmbProviderUnder68"
        Me.cmbProviderUnder68.Size = New System.Drawing.Size(121, 21)
        Me.cmbProviderUnder68.TabIndex = 3
        'cmbPercProviderReverseCharge
        Me.cmbPercProviderReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPercProviderReverseCharge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPercProviderReverseCharge.FormattingEnabled = True
        Me.cmbPercProviderReverseCharge.Location = New System.Drawing.Point(411, 87)
        Me.cmbPercProviderReverseCharge.Name = "cmbPercProviderReverseCharge"
        Me.cmbPercProviderReverseCharge.Size = New System.Drawing.Size(121, 21)
        Me.cmbPercProviderReverseCharge.TabIndex = 7
        'lnklblPercRecipientReverseCharge
        Me.lnklblPercRecipientReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblPercRecipientReverseCharge.AutoSize = True
        Me.lnklblPercRecipientReverseCharge.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblPercRecipientReverseCharge.LinkColor = System.Drawing.Color.Blue
        Me.lnklblPercRecipientReverseCharge.Location = New System.Drawing.Point(540, 89)
        Me.lnklblPercRecipientReverseCharge.Name = "lnklblPercRecipientReverseCharge"
        Me.lnklblPercRecipientReverseCharge.Size = New System.Drawing.Size(382, 17)
        Me.lnklblPercRecipientReverseCharge.TabIndex = 12
        Me.lnklblPercRecipientReverseCharge.Text = "A10.6 Percentage of Service Tax Payable  as Recipient of Service"
        Me.lnklblPercRecipientReverseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblPercRecipientReverseCharge.UseCompatibleTextRendering = True
        'cmbServRecPartRevCharge
        Me.cmbServRecPartRevCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbServRecPartRevCharge.AutoSize = True
        Me.cmbServRecPartRevCharge.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbServRecPartRevCharge.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.cmbServRecPartRevCharge.LinkColor = System.Drawing.Color.Blue
        Me.cmbServRecPartRevCharge.Location = New System.Drawing.Point(540, 54)
        Me.cmbServRecPartRevCharge.Name = "cmbServRecPartRevCharge"
        Me.cmbServRecPartRevCharge.Size = New System.Drawing.Size(382, 30)
        Me.cmbServRecPartRevCharge.TabIndex = 10
        Me.cmbServRecPartRevCharge.Text = "A10.4 A Service Receiver under partial reverse charge under proviso to Section 6" & _
            "8(2)"
        Me.cmbServRecPartRevCharge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmbServRecPartRevCharge.UseCompatibleTextRendering = True
        'lnklbl102
        Me.lnklbl102.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl102.AutoSize = True
        Me.lnklbl102.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl102.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklbl102.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl102.Location = New System.Drawing.Point(540, 32)
        Me.lnklbl102.Name = "lnklbl102"
        Me.lnklbl102.Size = New System.Drawing.Size(382, 17)
        Me.lnklbl102.TabIndex = 8
        Me.lnklbl102.Text = "A10.2 A Service Receiver under Section 68(2)"
        Me.lnklbl102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl102.UseCompatibleTextRendering = True
        'lnklblPercProviderReverseCharge
        Me.lnklblPercProviderReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblPercProviderReverseCharge.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblPercProviderReverseCharge, 2)
        Me.lnklblPercProviderReverseCharge.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblPercProviderReverseCharge.LinkColor = System.Drawing.Color.Blue
        Me.lnklblPercProviderReverseCharge.Location = New System.Drawing.Point(3, 89)
        Me.lnklblPercProviderReverseCharge.Name = "lnklblPercProviderReverseCharge"
        Me.lnklblPercProviderReverseCharge.Size = New System.Drawing.Size(402, 17)
        Me.lnklblPercProviderReverseCharge.TabIndex = 6
        Me.lnklblPercProviderReverseCharge.Text = "A10.5 Percentage of Service Tax Payable  as Provider of Service"
        Me.lnklblPercProviderReverseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblPercProviderReverseCharge.UseCompatibleTextRendering = True
        'lnklbl103
        Me.lnklbl103.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl103.AutoSize = True
        Me.lnklbl103.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklbl103, 2)
        Me.lnklbl103.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl103.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl103.Location = New System.Drawing.Point(3, 54)
        Me.lnklbl103.Name = "lnklbl103"
        Me.lnklbl103.Size = New System.Drawing.Size(402, 30)
        Me.lnklbl103.TabIndex = 4
        Me.lnklbl103.Text = "A10.3 A Service Provider under partial reverse charge under proviso to Section 68" & _
            "(2)"
        Me.lnklbl103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl103.UseCompatibleTextRendering = True
        'lnklbl101
        Me.lnklbl101.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl101.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklbl101, 2)
        Me.lnklbl101.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl101.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl101.Location = New System.Drawing.Point(3, 32)
        Me.lnklbl101.Name = "lnklbl101"
        Me.lnklbl101.Size = New System.Drawing.Size(402, 17)
        Me.lnklbl101.TabIndex = 2
        Me.lnklbl101.Text = "A10.1 A Service Provider under Section 68(1)"
        Me.lnklbl101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl101.UseCompatibleTextRendering = True
        'chkHeaderExcemption
        Me.chkHeaderExcemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHeaderExcemption.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHeaderExcemption.AutoCheck = False
        Me.chkHeaderExcemption.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA2.SetColumnSpan(Me.chkHeaderExcemption, 7)
        Me.chkHeaderExcemption.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkHeaderExcemption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaderExcemption.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkHeaderExcemption.Location = New System.Drawing.Point(0, 111)
        Me.chkHeaderExcemption.Margin = New System.Windows.Forms.Padding(0)
        Me.chkHeaderExcemption.Name = "chkHeaderExcemption"
        Me.chkHeaderExcemption.Size = New System.Drawing.Size(1058, 25)
        Me.chkHeaderExcemption.TabIndex = 14
        Me.chkHeaderExcemption.TabStop = False
        Me.chkHeaderExcemption.Text = "A11 EXEMPTIONS"
        Me.chkHeaderExcemption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHeaderExcemption.UseVisualStyleBackColor = False
        'cmbExcemption
        Me.cmbExcemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.cmbExcemption, 1)
        Me.cmbExcemption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExcemption.FormattingEnabled = True
        Me.cmbExcemption.Location = New System.Drawing.Point(928, 139)
        Me.cmbExcemption.Name = "cmbExcemption"
        Me.cmbExcemption.Size = New System.Drawing.Size(127, 21)
        Me.cmbExcemption.TabIndex = 16
        'chkHeaderAbatements
        Me.chkHeaderAbatements.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHeaderAbatements.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHeaderAbatements.AutoCheck = False
        Me.chkHeaderAbatements.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA2.SetColumnSpan(Me.chkHeaderAbatements, 7)
        Me.chkHeaderAbatements.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkHeaderAbatements.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaderAbatements.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkHeaderAbatements.Location = New System.Drawing.Point(0, 211)
        Me.chkHeaderAbatements.Margin = New System.Windows.Forms.Padding(0)
        Me.chkHeaderAbatements.Name = "chkHeaderAbatements"
        Me.chkHeaderAbatements.Size = New System.Drawing.Size(1058, 25)
        Me.chkHeaderAbatements.TabIndex = 18
        Me.chkHeaderAbatements.TabStop = False
        Me.chkHeaderAbatements.Text = "A12 ABATEMENTS"
        Me.chkHeaderAbatements.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHeaderAbatements.UseVisualStyleBackColor = False
        'chkHeaderProvisionalAssessment
        Me.chkHeaderProvisionalAssessment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHeaderProvisionalAssessment.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHeaderProvisionalAssessment.AutoCheck = False
        Me.chkHeaderProvisionalAssessment.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA2.SetColumnSpan(Me.chkHeaderProvisionalAssessment, 7)
        Me.chkHeaderProvisionalAssessment.ContextMenuStrip = Me.ContextMenuStripPrivate
        Me.chkHeaderProvisionalAssessment.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkHeaderProvisionalAssessment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaderProvisionalAssessment.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkHeaderProvisionalAssessment.Location = New System.Drawing.Point(0, 311)
        Me.chkHeaderProvisionalAssessment.Margin = New System.Windows.Forms.Padding(0)
        Me.chkHeaderProvisionalAssessment.Name = "chkHeaderProvisionalAssessment"
        Me.chkHeaderProvisionalAssessment.Size = New System.Drawing.Size(1058, 25)
        Me.chkHeaderProvisionalAssessment.TabIndex = 22
        Me.chkHeaderProvisionalAssessment.Text = " A13 PROVISIONAL ASSESSMENT"
        Me.chkHeaderProvisionalAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHeaderProvisionalAssessment.UseVisualStyleBackColor = False
        'ContextMenuStripPrivate
        Me.ContextMenuStripPrivate.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenerateXmlWithoutValidationToolStripMenuItem})
        Me.ContextMenuStripPrivate.Name = "ContextMenuStripPrivate"
        Me.ContextMenuStripPrivate.Size = New System.Drawing.Size(250, 26)
        'GenerateXmlWithoutValidationToolStripMenuItem
        Me.GenerateXmlWithoutValidationToolStripMenuItem.Image = CType(resources.GetObject("GenerateXmlWithoutValidationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GenerateXmlWithoutValidationToolStripMenuItem.Name = "GenerateXmlWithoutValidationToolStripMenuItem"
        Me.GenerateXmlWithoutValidationToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.GenerateXmlWithoutValidationToolStripMenuItem.Text = "Ignore Error(s) and Generate Xml "
        'AServiceMyLinkLabel
        Me.AServiceMyLinkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AServiceMyLinkLabel.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.AServiceMyLinkLabel, 2)
        Me.AServiceMyLinkLabel.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.AServiceMyLinkLabel.LinkColor = System.Drawing.Color.Blue
        Me.AServiceMyLinkLabel.Location = New System.Drawing.Point(23, 5)
        Me.AServiceMyLinkLabel.Name = "AServiceMyLinkLabel"
        Me.AServiceMyLinkLabel.Size = New System.Drawing.Size(509, 17)
        Me.AServiceMyLinkLabel.TabIndex = 0
        Me.AServiceMyLinkLabel.Text = "Taxable Service for which tax is being paid"
        Me.AServiceMyLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AServiceMyLinkLabel.UseCompatibleTextRendering = True
        'AServiceMouseWheelLessCombo
        Me.AServiceMouseWheelLessCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.AServiceMouseWheelLessCombo, 3)
        Me.AServiceMouseWheelLessCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AServiceMouseWheelLessCombo.FormattingEnabled = True
        Me.AServiceMouseWheelLessCombo.Location = New System.Drawing.Point(540, 3)
        Me.AServiceMouseWheelLessCombo.Name = "AServiceMouseWheelLessCombo"
        Me.AServiceMouseWheelLessCombo.Size = New System.Drawing.Size(515, 21)
        Me.AServiceMouseWheelLessCombo.TabIndex = 1
        'ToolStripExcemp2
        Me.ToolStripExcemp2.AllowMerge = False
        Me.ToolStripExcemp2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripExcemp2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAddExcemp2, Me.tsbDelExcemp2})
        Me.ToolStripExcemp2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripExcemp2.Location = New System.Drawing.Point(1038, 163)
        Me.ToolStripExcemp2.Name = "ToolStripExcemp2"
        Me.TableLayoutPanelA2.SetRowSpan(Me.ToolStripExcemp2, 2)
        Me.ToolStripExcemp2.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripExcemp2.TabIndex = 26
        Me.ToolStripExcemp2.Text = "ToolStrip1"
        'tsbAddExcemp2
        Me.tsbAddExcemp2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddExcemp2.Image = My.Resources.Resources._PlusBlue
        Me.tsbAddExcemp2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddExcemp2.Name = "tsbAddExcemp2"
        Me.tsbAddExcemp2.Size = New System.Drawing.Size(18, 20)
        Me.tsbAddExcemp2.Text = "ToolStripButton1"
        Me.tsbAddExcemp2.ToolTipText = "Add New Row"
        'tsbDelExcemp2
        Me.tsbDelExcemp2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelExcemp2.Image = My.Resources.Resources.Close16x16
        Me.tsbDelExcemp2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelExcemp2.Name = "tsbDelExcemp2"
        Me.tsbDelExcemp2.Size = New System.Drawing.Size(18, 20)
        Me.tsbDelExcemp2.Text = "ToolStripButton2"
        Me.tsbDelExcemp2.ToolTipText = "Delete Selected Row"
        'TabPageB1
        Me.TabPageB1.AutoScroll = True
        Me.TabPageB1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageB1.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageB1.Controls.Add(Me.TableLayoutPanelB1)
        Me.TabPageB1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB1.Name = "TabPageB1"
        Me.TabPageB1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB1.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageB1.TabIndex = 2
        Me.TabPageB1.Text = "B1"
        'TableLayoutPanelB1
        Me.TableLayoutPanelB1.AutoSize = True
        Me.TableLayoutPanelB1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelB1.ColumnCount = 8
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelB1.Controls.Add(Me.chkPartB1, 0, 0)
        Me.TableLayoutPanelB1.Controls.Add(Me.chkProvider, 0, 2)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_total, 7, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblSecond, 2, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblTotal, 7, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblFirst, 1, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblSixth, 6, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblFifth, 5, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblFourth, 4, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblThird, 3, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblPeriod, 0, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_total, 7, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_total, 7, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_total, 7, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_total, 7, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_1, 2, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_1, 2, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_1, 2, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_1, 2, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_1, 2, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_5, 6, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_5, 6, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_4, 5, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_5, 6, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_5, 6, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_5, 6, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_3, 4, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_2, 3, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_4, 5, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_4, 5, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_4, 5, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_4, 5, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_0, 1, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_0, 1, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_3, 4, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_0, 1, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_3, 4, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_0, 1, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_3, 4, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_3, 4, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_0, 1, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_2, 3, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_21, 0, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_20, 0, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_2, 3, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_19, 0, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_18, 0, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_2, 3, 28)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_2, 3, 27)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_17, 0, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.dgvSpecificRateB1, 0, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.chkSpecificRateB1, 0, 21)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_total, 7, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.chkAdvaloremB1, 0, 18)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_1, 2, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_total, 7, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_1, 2, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_total, 7, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_1, 2, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_5, 6, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_5, 6, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_5, 6, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_4, 5, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_4, 5, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_4, 5, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_3, 4, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_3, 4, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_3, 4, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_2, 3, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_0, 1, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_2, 3, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_13_0, 1, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_12_0, 1, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_14_2, 3, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_14, 0, 17)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_13, 0, 16)
        Me.TableLayoutPanelB1.Controls.Add(Me.TableLayoutPanelB112, 0, 15)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_total, 7, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_total, 7, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_total, 7, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_total, 7, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_1, 2, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_0, 1, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_1, 2, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_0, 1, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_5, 6, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_5, 6, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_5, 6, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_4, 5, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_4, 5, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_4, 5, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_4, 5, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_1, 2, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_3, 4, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_0, 1, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_3, 4, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_2, 3, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_2, 3, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_2, 3, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_1, 2, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_11_2, 3, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_8_0, 1, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_11, 0, 14)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_10, 0, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_9, 0, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_8, 0, 11)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_0, 1, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_0, 1, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_1, 2, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_1, 2, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_1, 2, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_1, 2, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_1, 2, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_1, 2, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_0, 1, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_0, 1, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_0, 1, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_0, 1, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_0, 1, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_7, 0, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_6, 0, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_2, 3, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_total, 7, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_2, 3, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_3, 4, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_2, 3, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_total, 7, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_2, 3, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_3, 4, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_2, 3, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_3, 4, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_2, 3, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_3, 4, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_2, 3, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_3, 4, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_3, 4, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_4, 5, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_total, 7, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_total, 7, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_4, 5, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_4, 5, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_total, 7, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_4, 5, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_4, 5, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_total, 7, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_total, 7, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_4, 5, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_5, 0, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_4, 5, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_4, 0, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_3, 0, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_2, 0, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_5, 6, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_2_5, 6, 5)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_3_5, 6, 6)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_4_5, 6, 7)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_5_5, 6, 8)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_6_5, 6, 9)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_7_5, 6, 10)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_3, 4, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_1_1, 2, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_3, 4, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_10_3, 4, 13)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_9_5, 6, 12)
        Me.TableLayoutPanelB1.Controls.Add(Me.dgvAdvaloremRateB1, 0, 20)
        Me.TableLayoutPanelB1.Controls.Add(Me.B1ServiceMouseWheelLessCombo, 0, 1)
        Me.TableLayoutPanelB1.Controls.Add(Me.tlpProviderCalc, 0, 4)
        Me.TableLayoutPanelB1.Controls.Add(Me.ToolStripB1Spc1, 0, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ToolStripB1Adv1, 0, 19)
        Me.TableLayoutPanelB1.Controls.Add(Me.ToolStripB1Spc2, 7, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ToolStripB1Adv2, 7, 19)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_22, 0, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_23, 0, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_24, 0, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_0, 1, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_0, 1, 30)
    End Sub

End Class
