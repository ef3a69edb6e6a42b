Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'lnklblProvAssessment
        '
        Me.lnklblProvAssessment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblProvAssessment.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblProvAssessment, 4)
        Me.lnklblProvAssessment.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblProvAssessment.LinkColor = System.Drawing.Color.Blue
        Me.lnklblProvAssessment.Location = New System.Drawing.Point(3, 310)
        Me.lnklblProvAssessment.Name = "lnklblProvAssessment"
        Me.lnklblProvAssessment.Size = New System.Drawing.Size(791, 17)
        Me.lnklblProvAssessment.TabIndex = 21
        Me.lnklblProvAssessment.Text = "A13.1 Whether provisionally assessed"
        Me.lnklblProvAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblProvAssessment.UseCompatibleTextRendering = True
        '
        'dgvAbatementNotifications
        '
        Me.dgvAbatementNotifications.AllowUserToResizeColumns = False
        Me.dgvAbatementNotifications.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAbatementNotifications.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAbatementNotifications.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAbatementNotifications.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA2.SetColumnSpan(Me.dgvAbatementNotifications, 6)
        Me.dgvAbatementNotifications.Location = New System.Drawing.Point(3, 249)
        Me.dgvAbatementNotifications.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvAbatementNotifications.Name = "dgvAbatementNotifications"
        Me.dgvAbatementNotifications.Size = New System.Drawing.Size(924, 28)
        Me.dgvAbatementNotifications.TabIndex = 19
        '
        'cmbAbatement
        '
        Me.cmbAbatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAbatement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAbatement.FormattingEnabled = True
        Me.cmbAbatement.Location = New System.Drawing.Point(800, 225)
        Me.cmbAbatement.Name = "cmbAbatement"
        Me.cmbAbatement.Size = New System.Drawing.Size(127, 21)
        Me.cmbAbatement.TabIndex = 18
        '
        'lnklblAbatement
        '
        Me.lnklblAbatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblAbatement.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblAbatement, 4)
        Me.lnklblAbatement.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblAbatement.LinkColor = System.Drawing.Color.Blue
        Me.lnklblAbatement.Location = New System.Drawing.Point(3, 227)
        Me.lnklblAbatement.Name = "lnklblAbatement"
        Me.lnklblAbatement.Size = New System.Drawing.Size(791, 17)
        Me.lnklblAbatement.TabIndex = 17
        Me.lnklblAbatement.Text = "A12.1 Has any abatement from the value of services been claimed"
        Me.lnklblAbatement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblAbatement.UseCompatibleTextRendering = True
        '
        'dgvExcemptionNotifications
        '
        Me.dgvExcemptionNotifications.AllowUserToResizeColumns = False
        Me.dgvExcemptionNotifications.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvExcemptionNotifications.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvExcemptionNotifications.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvExcemptionNotifications.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA2.SetColumnSpan(Me.dgvExcemptionNotifications, 5)
        Me.dgvExcemptionNotifications.Location = New System.Drawing.Point(3, 166)
        Me.dgvExcemptionNotifications.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvExcemptionNotifications.Name = "dgvExcemptionNotifications"
        Me.dgvExcemptionNotifications.Size = New System.Drawing.Size(924, 28)
        Me.dgvExcemptionNotifications.TabIndex = 15
        '
        'lnklblExcemption
        '
        Me.lnklblExcemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblExcemption.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.lnklblExcemption, 4)
        Me.lnklblExcemption.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblExcemption.LinkColor = System.Drawing.Color.Blue
        Me.lnklblExcemption.Location = New System.Drawing.Point(3, 144)
        Me.lnklblExcemption.Name = "lnklblExcemption"
        Me.lnklblExcemption.Size = New System.Drawing.Size(791, 17)
        Me.lnklblExcemption.TabIndex = 13
        Me.lnklblExcemption.Text = "A11.1 Has the assessee availed benefit of any exemption Notification"
        Me.lnklblExcemption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblExcemption.UseCompatibleTextRendering = True
        '
        'cmbPercRecipientReverseCharge
        '
        Me.cmbPercRecipientReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPercRecipientReverseCharge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPercRecipientReverseCharge.FormattingEnabled = True
        Me.cmbPercRecipientReverseCharge.Location = New System.Drawing.Point(800, 88)
        Me.cmbPercRecipientReverseCharge.Name = "cmbPercRecipientReverseCharge"
        Me.cmbPercRecipientReverseCharge.Size = New System.Drawing.Size(127, 21)
        Me.cmbPercRecipientReverseCharge.TabIndex = 11
        '
        'cmbReceiverPartialReverse
        '
        Me.cmbReceiverPartialReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReceiverPartialReverse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReceiverPartialReverse.FormattingEnabled = True
        Me.cmbReceiverPartialReverse.Location = New System.Drawing.Point(800, 58)
        Me.cmbReceiverPartialReverse.Name = "cmbReceiverPartialReverse"
        Me.cmbReceiverPartialReverse.Size = New System.Drawing.Size(127, 21)
        Me.cmbReceiverPartialReverse.TabIndex = 9
        '
        'cmbProviderPartialReverse
        '
        Me.cmbProviderPartialReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProviderPartialReverse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProviderPartialReverse.FormattingEnabled = True
        Me.cmbProviderPartialReverse.Location = New System.Drawing.Point(337, 58)
        Me.cmbProviderPartialReverse.Name = "cmbProviderPartialReverse"
        Me.cmbProviderPartialReverse.Size = New System.Drawing.Size(121, 21)
        Me.cmbProviderPartialReverse.TabIndex = 3
        '
        'cmbReceiverUnder68
        '
        Me.cmbReceiverUnder68.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReceiverUnder68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReceiverUnder68.FormattingEnabled = True
        Me.cmbReceiverUnder68.Location = New System.Drawing.Point(800, 30)
        Me.cmbReceiverUnder68.Name = "cmbReceiverUnder68"
        Me.cmbReceiverUnder68.Size = New System.Drawing.Size(127, 21)
        Me.cmbReceiverUnder68.TabIndex = 7
        '
        'cmbProviderUnder68
        '
        Me.cmbProviderUnder68.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProviderUnder68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProviderUnder68.FormattingEnabled = True
        Me.cmbProviderUnder68.Location = New System.Drawing.Point(337, 30)
        Me.cmbProviderUnder68.Name = "cmbProviderUnder68"
        Me.cmbProviderUnder68.Size = New System.Drawing.Size(121, 21)
        Me.cmbProviderUnder68.TabIndex = 1
        '
        'cmbPercProviderReverseCharge
        '
        Me.cmbPercProviderReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPercProviderReverseCharge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPercProviderReverseCharge.FormattingEnabled = True
        Me.cmbPercProviderReverseCharge.Location = New System.Drawing.Point(337, 88)
        Me.cmbPercProviderReverseCharge.Name = "cmbPercProviderReverseCharge"
        Me.cmbPercProviderReverseCharge.Size = New System.Drawing.Size(121, 21)
        Me.cmbPercProviderReverseCharge.TabIndex = 5
        '
        'lnklblPercRecipientReverseCharge
        '
        Me.lnklblPercRecipientReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblPercRecipientReverseCharge.AutoSize = True
        Me.lnklblPercRecipientReverseCharge.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblPercRecipientReverseCharge.LinkColor = System.Drawing.Color.Blue
        Me.lnklblPercRecipientReverseCharge.Location = New System.Drawing.Point(466, 84)
        Me.lnklblPercRecipientReverseCharge.Name = "lnklblPercRecipientReverseCharge"
        Me.lnklblPercRecipientReverseCharge.Size = New System.Drawing.Size(328, 30)
        Me.lnklblPercRecipientReverseCharge.TabIndex = 10
        Me.lnklblPercRecipientReverseCharge.Text = "A10.6 Percentage of Service Tax Payable  as Recipient of Service"
        Me.lnklblPercRecipientReverseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblPercRecipientReverseCharge.UseCompatibleTextRendering = True
        '
        'cmbServRecPartRevCharge
        '
        Me.cmbServRecPartRevCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbServRecPartRevCharge.AutoSize = True
        Me.cmbServRecPartRevCharge.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.cmbServRecPartRevCharge.LinkColor = System.Drawing.Color.Blue
        Me.cmbServRecPartRevCharge.Location = New System.Drawing.Point(466, 54)
        Me.cmbServRecPartRevCharge.Name = "cmbServRecPartRevCharge"
        Me.cmbServRecPartRevCharge.Size = New System.Drawing.Size(328, 30)
        Me.cmbServRecPartRevCharge.TabIndex = 8
        Me.cmbServRecPartRevCharge.Text = "A10.4 A Service Receiver under partial reverse charge under proviso to Section 68" & _
            "(2)"
        Me.cmbServRecPartRevCharge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmbServRecPartRevCharge.UseCompatibleTextRendering = True
        '
        'lnklbl102
        '
        Me.lnklbl102.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl102.AutoSize = True
        Me.lnklbl102.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl102.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklbl102.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl102.Location = New System.Drawing.Point(466, 32)
        Me.lnklbl102.Name = "lnklbl102"
        Me.lnklbl102.Size = New System.Drawing.Size(328, 17)
        Me.lnklbl102.TabIndex = 6
        Me.lnklbl102.Text = "A10.2 A Service Receiver under Section 68(2)"
        Me.lnklbl102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl102.UseCompatibleTextRendering = True
        '
        'lnklblPercProviderReverseCharge
        '
        Me.lnklblPercProviderReverseCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblPercProviderReverseCharge.AutoSize = True
        Me.lnklblPercProviderReverseCharge.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblPercProviderReverseCharge.LinkColor = System.Drawing.Color.Blue
        Me.lnklblPercProviderReverseCharge.Location = New System.Drawing.Point(3, 84)
        Me.lnklblPercProviderReverseCharge.Name = "lnklblPercProviderReverseCharge"
        Me.lnklblPercProviderReverseCharge.Size = New System.Drawing.Size(328, 30)
        Me.lnklblPercProviderReverseCharge.TabIndex = 4
        Me.lnklblPercProviderReverseCharge.Text = "A10.5 Percentage of Service Tax Payable  as Provider of Service"
        Me.lnklblPercProviderReverseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblPercProviderReverseCharge.UseCompatibleTextRendering = True
        '
        'lnklbl103
        '
        Me.lnklbl103.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl103.AutoSize = True
        Me.lnklbl103.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl103.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl103.Location = New System.Drawing.Point(3, 54)
        Me.lnklbl103.Name = "lnklbl103"
        Me.lnklbl103.Size = New System.Drawing.Size(328, 30)
        Me.lnklbl103.TabIndex = 2
        Me.lnklbl103.Text = "A10.3 A Service Provider under partial reverse charge under proviso to Section 68" & _
            "(2)"
        Me.lnklbl103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl103.UseCompatibleTextRendering = True
        '
        'lnklbl101
        '
        Me.lnklbl101.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl101.AutoSize = True
        Me.lnklbl101.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl101.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl101.Location = New System.Drawing.Point(3, 32)
        Me.lnklbl101.Name = "lnklbl101"
        Me.lnklbl101.Size = New System.Drawing.Size(328, 17)
        Me.lnklbl101.TabIndex = 0
        Me.lnklbl101.Text = "A10.1 A Service Provider under Section 68(1)"
        Me.lnklbl101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl101.UseCompatibleTextRendering = True
        '
        'chkHeaderExcemption
        '
        Me.chkHeaderExcemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHeaderExcemption.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHeaderExcemption.AutoCheck = False
        Me.chkHeaderExcemption.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA2.SetColumnSpan(Me.chkHeaderExcemption, 5)
        Me.chkHeaderExcemption.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkHeaderExcemption.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaderExcemption.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkHeaderExcemption.Location = New System.Drawing.Point(0, 114)
        Me.chkHeaderExcemption.Margin = New System.Windows.Forms.Padding(0)
        Me.chkHeaderExcemption.Name = "chkHeaderExcemption"
        Me.chkHeaderExcemption.Size = New System.Drawing.Size(930, 25)
        Me.chkHeaderExcemption.TabIndex = 12
        Me.chkHeaderExcemption.TabStop = False
        Me.chkHeaderExcemption.Text = "EXEMPTIONS"
        Me.chkHeaderExcemption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHeaderExcemption.UseVisualStyleBackColor = False
        '
        'cmbExcemption
        '
        Me.cmbExcemption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbExcemption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExcemption.FormattingEnabled = True
        Me.cmbExcemption.Location = New System.Drawing.Point(800, 142)
        Me.cmbExcemption.Name = "cmbExcemption"
        Me.cmbExcemption.Size = New System.Drawing.Size(127, 21)
        Me.cmbExcemption.TabIndex = 14
        '
        'chkHeaderAbatements
        '
        Me.chkHeaderAbatements.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHeaderAbatements.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHeaderAbatements.AutoCheck = False
        Me.chkHeaderAbatements.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA2.SetColumnSpan(Me.chkHeaderAbatements, 5)
        Me.chkHeaderAbatements.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkHeaderAbatements.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaderAbatements.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkHeaderAbatements.Location = New System.Drawing.Point(0, 197)
        Me.chkHeaderAbatements.Margin = New System.Windows.Forms.Padding(0)
        Me.chkHeaderAbatements.Name = "chkHeaderAbatements"
        Me.chkHeaderAbatements.Size = New System.Drawing.Size(930, 25)
        Me.chkHeaderAbatements.TabIndex = 16
        Me.chkHeaderAbatements.TabStop = False
        Me.chkHeaderAbatements.Text = "ABATEMENTS"
        Me.chkHeaderAbatements.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHeaderAbatements.UseVisualStyleBackColor = False
        '
        'chkHeaderProvisionalAssessment
        '
        Me.chkHeaderProvisionalAssessment.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHeaderProvisionalAssessment.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkHeaderProvisionalAssessment.AutoCheck = False
        Me.chkHeaderProvisionalAssessment.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA2.SetColumnSpan(Me.chkHeaderProvisionalAssessment, 5)
        Me.chkHeaderProvisionalAssessment.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkHeaderProvisionalAssessment.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaderProvisionalAssessment.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkHeaderProvisionalAssessment.Location = New System.Drawing.Point(0, 280)
        Me.chkHeaderProvisionalAssessment.Margin = New System.Windows.Forms.Padding(0)
        Me.chkHeaderProvisionalAssessment.Name = "chkHeaderProvisionalAssessment"
        Me.chkHeaderProvisionalAssessment.Size = New System.Drawing.Size(930, 25)
        Me.chkHeaderProvisionalAssessment.TabIndex = 20
        Me.chkHeaderProvisionalAssessment.TabStop = False
        Me.chkHeaderProvisionalAssessment.Text = " PROVISIONAL ASSESSMENT"
        Me.chkHeaderProvisionalAssessment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHeaderProvisionalAssessment.UseVisualStyleBackColor = False
        '
        'AServiceMyLinkLabel
        '
        Me.AServiceMyLinkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AServiceMyLinkLabel.AutoSize = True
        Me.TableLayoutPanelA2.SetColumnSpan(Me.AServiceMyLinkLabel, 2)
        Me.AServiceMyLinkLabel.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.AServiceMyLinkLabel.LinkColor = System.Drawing.Color.Blue
        Me.AServiceMyLinkLabel.Location = New System.Drawing.Point(3, 5)
        Me.AServiceMyLinkLabel.Name = "AServiceMyLinkLabel"
        Me.AServiceMyLinkLabel.Size = New System.Drawing.Size(455, 17)
        Me.AServiceMyLinkLabel.TabIndex = 0
        Me.AServiceMyLinkLabel.Text = "Taxable Service for which tax is being paid"
        Me.AServiceMyLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AServiceMyLinkLabel.UseCompatibleTextRendering = True
        '
        'AServiceMouseWheelLessCombo
        '
        Me.AServiceMouseWheelLessCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA2.SetColumnSpan(Me.AServiceMouseWheelLessCombo, 2)
        Me.AServiceMouseWheelLessCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AServiceMouseWheelLessCombo.FormattingEnabled = True
        Me.AServiceMouseWheelLessCombo.Location = New System.Drawing.Point(466, 3)
        Me.AServiceMouseWheelLessCombo.Name = "AServiceMouseWheelLessCombo"
        Me.AServiceMouseWheelLessCombo.Size = New System.Drawing.Size(461, 21)
        Me.AServiceMouseWheelLessCombo.TabIndex = 25
        '
        'TabPageB1
        '
        Me.TabPageB1.AutoScroll = True
        Me.TabPageB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageB1.Controls.Add(Me.TableLayoutPanelB1)
        Me.TabPageB1.Location = New System.Drawing.Point(4, 25)
        Me.TabPageB1.Name = "TabPageB1"
        Me.TabPageB1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB1.Size = New System.Drawing.Size(938, 409)
        Me.TabPageB1.TabIndex = 2
        Me.TabPageB1.Text = "TabPage3"
        Me.TabPageB1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelB1
        '
        Me.TableLayoutPanelB1.AutoSize = True
        Me.TableLayoutPanelB1.ColumnCount = 8
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelB1.Controls.Add(Me.chkPartB1, 0, 0)
        Me.TableLayoutPanelB1.Controls.Add(Me.chkProvider, 0, 2)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_total, 7, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblSecond, 2, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblTotal, 7, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblFirst, 1, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblSixth, 6, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblFifth, 5, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblFourth, 4, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblThird, 3, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.lblPeriod, 0, 3)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_total, 7, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_total, 7, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_total, 7, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_total, 7, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_1, 2, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_1, 2, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_1, 2, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_1, 2, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_1, 2, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_5, 6, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_5, 6, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_4, 5, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_5, 6, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_5, 6, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_5, 6, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_3, 4, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_2, 3, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_4, 5, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_4, 5, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_4, 5, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_4, 5, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_0, 1, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_0, 1, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_3, 4, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_0, 1, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_3, 4, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_0, 1, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_3, 4, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_3, 4, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_17_0, 1, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_18_2, 3, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_21, 0, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_20, 0, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_19_2, 3, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_19, 0, 24)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_18, 0, 23)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_21_2, 3, 26)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_20_2, 3, 25)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_17, 0, 22)
        Me.TableLayoutPanelB1.Controls.Add(Me.dgvSpecificRateB1, 0, 21)
        Me.TableLayoutPanelB1.Controls.Add(Me.chkSpecificRateB1, 0, 20)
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
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_1, 0, 4)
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
        Me.TableLayoutPanelB1.Controls.Add(Me.dgvAdvaloremRateB1, 0, 19)
        Me.TableLayoutPanelB1.Controls.Add(Me.B1ServiceMouseWheelLessCombo, 1, 1)
        Me.TableLayoutPanelB1.Controls.Add(Me.B1ServiceMyLinkLabel, 0, 1)
        Me.TableLayoutPanelB1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelB1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelB1.Name = "TableLayoutPanelB1"
        Me.TableLayoutPanelB1.RowCount = 28
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB1.Size = New System.Drawing.Size(913, 972)
        Me.TableLayoutPanelB1.TabIndex = 172
        '
        'chkPartB1
        '
        Me.chkPartB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartB1.AutoCheck = False
        Me.chkPartB1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB1.SetColumnSpan(Me.chkPartB1, 9)
        Me.chkPartB1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartB1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartB1.Location = New System.Drawing.Point(0, 0)
        Me.chkPartB1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartB1.Name = "chkPartB1"
        Me.chkPartB1.Size = New System.Drawing.Size(913, 25)
        Me.chkPartB1.TabIndex = 2
        Me.chkPartB1.TabStop = False
        Me.chkPartB1.Text = "PART B1 : VALUE OF TAXABLE SERVICE AND SERVICE TAX PAYABLE"
        Me.chkPartB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartB1.UseVisualStyleBackColor = False
        '
        'chkProvider
        '
        Me.chkProvider.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkProvider.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkProvider.AutoCheck = False
        Me.chkProvider.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB1.SetColumnSpan(Me.chkProvider, 9)
        Me.chkProvider.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkProvider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProvider.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkProvider.Location = New System.Drawing.Point(0, 55)
        Me.chkProvider.Margin = New System.Windows.Forms.Padding(0)
        Me.chkProvider.Name = "chkProvider"
        Me.chkProvider.Size = New System.Drawing.Size(913, 25)
        Me.chkProvider.TabIndex = 3
        Me.chkProvider.TabStop = False
        Me.chkProvider.Text = "FOR SERVICE PROVIDER"
        Me.chkProvider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkProvider.UseVisualStyleBackColor = False
        '
        'ntbB1_21_total
        '
        Me.ntbB1_21_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_total.Location = New System.Drawing.Point(807, 947)
        Me.ntbB1_21_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_21_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_21_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_total.Name = "ntbB1_21_total"
        Me.ntbB1_21_total.ReadOnly = True
        Me.ntbB1_21_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_total.TabIndex = 1
        Me.ntbB1_21_total.TabStop = False
        Me.ntbB1_21_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSecond
        '
        Me.lblSecond.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecond.AutoSize = True
        Me.lblSecond.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecond.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecond.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecond.Location = New System.Drawing.Point(292, 80)
        Me.lblSecond.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(103, 15)
        Me.lblSecond.TabIndex = 6
        Me.lblSecond.Text = "May/Nov"
        Me.lblSecond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(807, 80)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(106, 15)
        Me.lblTotal.TabIndex = 11
        Me.lblTotal.Text = "Total"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirst
        '
        Me.lblFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirst.AutoSize = True
        Me.lblFirst.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirst.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirst.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirst.Location = New System.Drawing.Point(189, 80)
        Me.lblFirst.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(103, 15)
        Me.lblFirst.TabIndex = 5
        Me.lblFirst.Text = "Apr/Oct"
        Me.lblFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixth
        '
        Me.lblSixth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixth.AutoSize = True
        Me.lblSixth.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixth.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixth.Location = New System.Drawing.Point(704, 80)
        Me.lblSixth.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixth.Name = "lblSixth"
        Me.lblSixth.Size = New System.Drawing.Size(103, 15)
        Me.lblSixth.TabIndex = 10
        Me.lblSixth.Text = "Sep/Mar"
        Me.lblSixth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifth
        '
        Me.lblFifth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifth.AutoSize = True
        Me.lblFifth.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifth.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifth.Location = New System.Drawing.Point(601, 80)
        Me.lblFifth.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifth.Name = "lblFifth"
        Me.lblFifth.Size = New System.Drawing.Size(103, 15)
        Me.lblFifth.TabIndex = 9
        Me.lblFifth.Text = "Aug/Feb"
        Me.lblFifth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourth
        '
        Me.lblFourth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourth.AutoSize = True
        Me.lblFourth.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourth.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourth.Location = New System.Drawing.Point(498, 80)
        Me.lblFourth.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourth.Name = "lblFourth"
        Me.lblFourth.Size = New System.Drawing.Size(103, 15)
        Me.lblFourth.TabIndex = 8
        Me.lblFourth.Text = "Jul/Jan"
        Me.lblFourth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThird
        '
        Me.lblThird.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThird.AutoSize = True
        Me.lblThird.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThird.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThird.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThird.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThird.Location = New System.Drawing.Point(395, 80)
        Me.lblThird.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThird.Name = "lblThird"
        Me.lblThird.Size = New System.Drawing.Size(103, 15)
        Me.lblThird.TabIndex = 7
        Me.lblThird.Text = "Jun/Dec"
        Me.lblThird.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeriod
        '
        Me.lblPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriod.AutoSize = True
        Me.lblPeriod.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriod.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(0, 80)
        Me.lblPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(189, 15)
        Me.lblPeriod.TabIndex = 4
        Me.lblPeriod.Text = "Month"
        Me.lblPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbB1_20_total
        '
        Me.ntbB1_20_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_total.Location = New System.Drawing.Point(807, 919)
        Me.ntbB1_20_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_20_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_20_total.MinimumSize = New System.Drawing.Size(103, 21)
    End Sub

End Class
