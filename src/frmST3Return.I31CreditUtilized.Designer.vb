Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        'lnklbl321
        '
        Me.lnklbl321.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl321, 2)
        Me.lnklbl321.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl321.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl321.Location = New System.Drawing.Point(3, 1718)
        Me.lnklbl321.Name = "lnklbl321"
        Me.lnklbl321.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl321.TabIndex = 180
        Me.lnklbl321.Text = "I 3.2.1 Opening Balance of Education Cess"
        Me.lnklbl321.UseCompatibleTextRendering = True
        '
        'ntbi2_1_2
        '
        Me.ntbi2_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_1_2.Location = New System.Drawing.Point(623, 1760)
        Me.ntbi2_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_2.Name = "ntbi2_1_2"
        Me.ntbi2_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_2.TabIndex = 191
        Me.ntbi2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_0
        '
        Me.ntbi1_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi1_1_0.Location = New System.Drawing.Point(417, 1716)
        Me.ntbi1_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_0.Name = "ntbi1_1_0"
        Me.ntbi1_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_0.TabIndex = 181
        Me.ntbi1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkI32Desc
        '
        Me.chkI32Desc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI32Desc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI32Desc.AutoCheck = False
        Me.chkI32Desc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI32Desc, 8)
        Me.chkI32Desc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI32Desc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI32Desc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI32Desc.Location = New System.Drawing.Point(0, 1693)
        Me.chkI32Desc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI32Desc.Name = "chkI32Desc"
        Me.chkI32Desc.Size = New System.Drawing.Size(1041, 20)
        Me.chkI32Desc.TabIndex = 179
        Me.chkI32Desc.TabStop = False
        Me.chkI32Desc.Text = "DETAILS OF CENVAT CREDIT OF EDUCATION CESS TAKEN & UTILISATION THEREOF"
        Me.chkI32Desc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI32Desc.UseVisualStyleBackColor = False
        '
        'chkI32
        '
        Me.chkI32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI32.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI32.AutoCheck = False
        Me.chkI32.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI32, 8)
        Me.chkI32.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI32.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI32.Location = New System.Drawing.Point(0, 1673)
        Me.chkI32.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI32.Name = "chkI32"
        Me.chkI32.Size = New System.Drawing.Size(1041, 20)
        Me.chkI32.TabIndex = 178
        Me.chkI32.TabStop = False
        Me.chkI32.Text = "I 3.2 CENVAT CREDIT TAKEN AND UTILIZED"
        Me.chkI32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI32.UseVisualStyleBackColor = False
        '
        'ntb4_0
        '
        Me.ntb4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb4_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_0.Location = New System.Drawing.Point(417, 1647)
        Me.ntb4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_0.Name = "ntb4_0"
        Me.ntb4_0.ReadOnly = True
        Me.ntb4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_0.TabIndex = 172
        Me.ntb4_0.TabStop = False
        Me.ntb4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_0
        '
        Me.ntb3_9_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_9_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_0.Location = New System.Drawing.Point(417, 1611)
        Me.ntb3_9_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_0.Name = "ntb3_9_0"
        Me.ntb3_9_0.ReadOnly = True
        Me.ntb3_9_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_0.TabIndex = 165
        Me.ntb3_9_0.TabStop = False
        Me.ntb3_9_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_1
        '
        Me.ntb4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb4_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_1.Location = New System.Drawing.Point(520, 1647)
        Me.ntb4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_1.Name = "ntb4_1"
        Me.ntb4_1.ReadOnly = True
        Me.ntb4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_1.TabIndex = 173
        Me.ntb4_1.TabStop = False
        Me.ntb4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_2
        '
        Me.ntb4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb4_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_2.Location = New System.Drawing.Point(623, 1647)
        Me.ntb4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_2.Name = "ntb4_2"
        Me.ntb4_2.ReadOnly = True
        Me.ntb4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_2.TabIndex = 174
        Me.ntb4_2.TabStop = False
        Me.ntb4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_3
        '
        Me.ntb4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb4_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_3.Location = New System.Drawing.Point(726, 1647)
        Me.ntb4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_3.Name = "ntb4_3"
        Me.ntb4_3.ReadOnly = True
        Me.ntb4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_3.TabIndex = 175
        Me.ntb4_3.TabStop = False
        Me.ntb4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_4
        '
        Me.ntb4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_4.Location = New System.Drawing.Point(829, 1647)
        Me.ntb4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_4.Name = "ntb4_4"
        Me.ntb4_4.ReadOnly = True
        Me.ntb4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_4.TabIndex = 176
        Me.ntb4_4.TabStop = False
        Me.ntb4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_4
        '
        Me.ntb3_9_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_9_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_4.Location = New System.Drawing.Point(829, 1611)
        Me.ntb3_9_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_4.Name = "ntb3_9_4"
        Me.ntb3_9_4.ReadOnly = True
        Me.ntb3_9_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_4.TabIndex = 169
        Me.ntb3_9_4.TabStop = False
        Me.ntb3_9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_3
        '
        Me.ntb3_9_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_9_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_3.Location = New System.Drawing.Point(726, 1611)
        Me.ntb3_9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_3.Name = "ntb3_9_3"
        Me.ntb3_9_3.ReadOnly = True
        Me.ntb3_9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_3.TabIndex = 168
        Me.ntb3_9_3.TabStop = False
        Me.ntb3_9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_2
        '
        Me.ntb3_9_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_9_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_2.Location = New System.Drawing.Point(623, 1611)
        Me.ntb3_9_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_2.Name = "ntb3_9_2"
        Me.ntb3_9_2.ReadOnly = True
        Me.ntb3_9_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_2.TabIndex = 167
        Me.ntb3_9_2.TabStop = False
        Me.ntb3_9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_5
        '
        Me.ntb3_9_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_9_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_5.Location = New System.Drawing.Point(932, 1611)
        Me.ntb3_9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_5.Name = "ntb3_9_5"
        Me.ntb3_9_5.ReadOnly = True
        Me.ntb3_9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_5.TabIndex = 170
        Me.ntb3_9_5.TabStop = False
        Me.ntb3_9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_5
        '
        Me.ntb4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb4_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_5.Location = New System.Drawing.Point(932, 1647)
        Me.ntb4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_5.Name = "ntb4_5"
        Me.ntb4_5.ReadOnly = True
        Me.ntb4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_5.TabIndex = 177
        Me.ntb4_5.TabStop = False
        Me.ntb4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlp3_1_3_8
        '
        Me.tlp3_1_3_8.AutoSize = True
        Me.tlp3_1_3_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlp3_1_3_8.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3_1_3_8, 2)
        Me.tlp3_1_3_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_3_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_3_8.Controls.Add(Me.lnklbl38, 0, 0)
        Me.tlp3_1_3_8.Controls.Add(Me.txtI31OtherCreditUtilized, 1, 0)
        Me.tlp3_1_3_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3_1_3_8.Location = New System.Drawing.Point(0, 1571)
        Me.tlp3_1_3_8.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3_1_3_8.Name = "tlp3_1_3_8"
        Me.tlp3_1_3_8.RowCount = 1
        Me.tlp3_1_3_8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_3_8.Size = New System.Drawing.Size(417, 30)
        Me.tlp3_1_3_8.TabIndex = 157
        '
        'lnklbl38
        '
        Me.lnklbl38.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl38.AutoSize = True
        Me.lnklbl38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl38.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl38.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl38.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl38.Name = "lnklbl38"
        Me.lnklbl38.Size = New System.Drawing.Size(202, 30)
        Me.lnklbl38.TabIndex = 0
        Me.lnklbl38.Text = "I 3.1.3.8 for any other payments/ adjustments/ reversal (please specify)"
        Me.lnklbl38.UseCompatibleTextRendering = True
        '
        'txtI31OtherCreditUtilized
        '
        Me.txtI31OtherCreditUtilized.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI31OtherCreditUtilized.Location = New System.Drawing.Point(211, 5)
        Me.txtI31OtherCreditUtilized.Name = "txtI31OtherCreditUtilized"
        Me.txtI31OtherCreditUtilized.Size = New System.Drawing.Size(203, 20)
        Me.txtI31OtherCreditUtilized.TabIndex = 1
        '
        'ntb3_8_5
        '
        Me.ntb3_8_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_8_5.Location = New System.Drawing.Point(932, 1575)
        Me.ntb3_8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_5.Name = "ntb3_8_5"
        Me.ntb3_8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_5.TabIndex = 163
        Me.ntb3_8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl40
        '
        Me.lnklbl40.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl40.AutoSize = True
        Me.lnklbl40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl40, 2)
        Me.lnklbl40.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl40.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl40.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl40.Location = New System.Drawing.Point(3, 1643)
        Me.lnklbl40.Name = "lnklbl40"
        Me.lnklbl40.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl40.TabIndex = 171
        Me.lnklbl40.Text = "I 3.1.4 Closing Balance of CENVAT credit " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1" & _
            ".4 = { (I 3.1.1 + I 3.1.2.7) - I 3.1.3.9 }"
        Me.lnklbl40.UseCompatibleTextRendering = True
        '
        'lnklbl39
        '
        Me.lnklbl39.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl39.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl39, 2)
        Me.lnklbl39.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl39.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl39.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl39.Location = New System.Drawing.Point(3, 1601)
        Me.lnklbl39.Name = "lnklbl39"
        Me.lnklbl39.Size = New System.Drawing.Size(411, 42)
        Me.lnklbl39.TabIndex = 164
        Me.lnklbl39.Text = "I 3.1.3.9 TOTAL CREDIT UTILISED " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1.3.9 = (I 3.1.3" & _
            ".1 + I 3.1.3.2 + I 3.1.3.3 + I 3.1.3.4 + " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1.3.5 + I 3" & _
            ".1.3.6 + I 3.1.3.7 + I 3.1.3.8)"
        Me.lnklbl39.UseCompatibleTextRendering = True
        '
        'ntb3_8_4
        '
        Me.ntb3_8_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_8_4.Location = New System.Drawing.Point(829, 1575)
        Me.ntb3_8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_4.Name = "ntb3_8_4"
        Me.ntb3_8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_4.TabIndex = 162
        Me.ntb3_8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_0
        '
        Me.ntb3_8_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_8_0.Location = New System.Drawing.Point(417, 1575)
        Me.ntb3_8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_0.Name = "ntb3_8_0"
        Me.ntb3_8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_0.TabIndex = 158
        Me.ntb3_8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_1
        '
        Me.ntb3_9_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_9_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_1.Location = New System.Drawing.Point(520, 1611)
        Me.ntb3_9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_1.Name = "ntb3_9_1"
        Me.ntb3_9_1.ReadOnly = True
        Me.ntb3_9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_1.TabIndex = 166
        Me.ntb3_9_1.TabStop = False
        Me.ntb3_9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_3
        '
        Me.ntb3_8_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_8_3.Location = New System.Drawing.Point(726, 1575)
        Me.ntb3_8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_3.Name = "ntb3_8_3"
        Me.ntb3_8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_3.TabIndex = 161
        Me.ntb3_8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_0
        '
        Me.ntb3_7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_7_0.Location = New System.Drawing.Point(417, 1545)
        Me.ntb3_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_0.Name = "ntb3_7_0"
        Me.ntb3_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_0.TabIndex = 151
        Me.ntb3_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_2
        '
        Me.ntb3_8_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_8_2.Location = New System.Drawing.Point(623, 1575)
        Me.ntb3_8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_2.Name = "ntb3_8_2"
        Me.ntb3_8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_2.TabIndex = 160
        Me.ntb3_8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_0
        '
        Me.ntb3_6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_6_0.Location = New System.Drawing.Point(417, 1517)
        Me.ntb3_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_0.Name = "ntb3_6_0"
        Me.ntb3_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_0.TabIndex = 144
        Me.ntb3_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_1
        '
        Me.ntb3_8_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_8_1.Location = New System.Drawing.Point(520, 1575)
        Me.ntb3_8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_1.Name = "ntb3_8_1"
        Me.ntb3_8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_1.TabIndex = 159
        Me.ntb3_8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_1
        '
        Me.ntb3_7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_7_1.Location = New System.Drawing.Point(520, 1545)
        Me.ntb3_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_1.Name = "ntb3_7_1"
        Me.ntb3_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_1.TabIndex = 152
        Me.ntb3_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_2
        '
        Me.ntb3_7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_7_2.Location = New System.Drawing.Point(623, 1545)
        Me.ntb3_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_2.Name = "ntb3_7_2"
        Me.ntb3_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_2.TabIndex = 153
        Me.ntb3_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_4
        '
        Me.ntb3_6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_6_4.Location = New System.Drawing.Point(829, 1517)
        Me.ntb3_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_4.Name = "ntb3_6_4"
        Me.ntb3_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_4.TabIndex = 148
        Me.ntb3_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_3
        '
        Me.ntb3_7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_7_3.Location = New System.Drawing.Point(726, 1545)
        Me.ntb3_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_3.Name = "ntb3_7_3"
        Me.ntb3_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_3.TabIndex = 154
        Me.ntb3_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_0
        '
        Me.ntb3_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_5_0.Location = New System.Drawing.Point(417, 1488)
        Me.ntb3_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_0.Name = "ntb3_5_0"
        Me.ntb3_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_0.TabIndex = 137
        Me.ntb3_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_4
        '
        Me.ntb3_7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_7_4.Location = New System.Drawing.Point(829, 1545)
        Me.ntb3_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_4.Name = "ntb3_7_4"
        Me.ntb3_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_4.TabIndex = 155
        Me.ntb3_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_3
        '
        Me.ntb3_6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_6_3.Location = New System.Drawing.Point(726, 1517)
        Me.ntb3_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_3.Name = "ntb3_6_3"
        Me.ntb3_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_3.TabIndex = 147
        Me.ntb3_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_0
        '
        Me.ntb3_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_4_0.Location = New System.Drawing.Point(417, 1460)
        Me.ntb3_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_0.Name = "ntb3_4_0"
        Me.ntb3_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_0.TabIndex = 130
        Me.ntb3_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_5
        '
        Me.ntb3_7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_7_5.Location = New System.Drawing.Point(932, 1545)
        Me.ntb3_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_5.Name = "ntb3_7_5"
        Me.ntb3_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_5.TabIndex = 156
        Me.ntb3_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_5
        '
        Me.ntb3_6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_6_5.Location = New System.Drawing.Point(932, 1517)
        Me.ntb3_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_5.Name = "ntb3_6_5"
        Me.ntb3_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_5.TabIndex = 149
        Me.ntb3_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_5
        '
        Me.ntb3_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_3_5.Location = New System.Drawing.Point(932, 1431)
        Me.ntb3_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_5.Name = "ntb3_3_5"
        Me.ntb3_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_5.TabIndex = 128
        Me.ntb3_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_4
        '
        Me.ntb3_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_3_4.Location = New System.Drawing.Point(829, 1431)
        Me.ntb3_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_4.Name = "ntb3_3_4"
        Me.ntb3_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_4.TabIndex = 127
        Me.ntb3_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_2
        '
        Me.ntb3_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_5_2.Location = New System.Drawing.Point(623, 1488)
        Me.ntb3_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_2.Name = "ntb3_5_2"
        Me.ntb3_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_2.TabIndex = 139
        Me.ntb3_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_4
        '
        Me.ntb3_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_4_4.Location = New System.Drawing.Point(829, 1460)
        Me.ntb3_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_4.Name = "ntb3_4_4"
        Me.ntb3_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_4.TabIndex = 134
        Me.ntb3_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_3
        '
        Me.ntb3_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_5_3.Location = New System.Drawing.Point(726, 1488)
        Me.ntb3_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_3.Name = "ntb3_5_3"
        Me.ntb3_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_3.TabIndex = 140
        Me.ntb3_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_1
        '
        Me.ntb3_6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_6_1.Location = New System.Drawing.Point(520, 1517)
        Me.ntb3_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_1.Name = "ntb3_6_1"
        Me.ntb3_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_1.TabIndex = 145
        Me.ntb3_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_3
        '
        Me.ntb3_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_3_3.Location = New System.Drawing.Point(726, 1431)
        Me.ntb3_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_3.Name = "ntb3_3_3"
        Me.ntb3_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_3.TabIndex = 126
        Me.ntb3_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_4
        '
        Me.ntb3_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_5_4.Location = New System.Drawing.Point(829, 1488)
        Me.ntb3_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_4.Name = "ntb3_5_4"
        Me.ntb3_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_4.TabIndex = 141
        Me.ntb3_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_3
        '
        Me.ntb3_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_4_3.Location = New System.Drawing.Point(726, 1460)
        Me.ntb3_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_3.Name = "ntb3_4_3"
        Me.ntb3_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_3.TabIndex = 133
        Me.ntb3_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_2
        '
        Me.ntb3_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_3_2.Location = New System.Drawing.Point(623, 1431)
        Me.ntb3_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_2.Name = "ntb3_3_2"
        Me.ntb3_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_2.TabIndex = 125
        Me.ntb3_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_2
        '
        Me.ntb3_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_4_2.Location = New System.Drawing.Point(623, 1460)
        Me.ntb3_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_2.Name = "ntb3_4_2"
        Me.ntb3_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_2.TabIndex = 132
        Me.ntb3_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_1
        '
        Me.ntb3_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_5_1.Location = New System.Drawing.Point(520, 1488)
        Me.ntb3_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_1.Name = "ntb3_5_1"
        Me.ntb3_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_1.TabIndex = 138
        Me.ntb3_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl37
        '
        Me.lnklbl37.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl37.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl37, 2)
        Me.lnklbl37.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl37.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl37.Location = New System.Drawing.Point(3, 1541)
        Me.lnklbl37.Name = "lnklbl37"
        Me.lnklbl37.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl37.TabIndex = 150
        Me.lnklbl37.Text = "I 3.1.3.7 for Payment of an amount under Rule 6(3) of the CENVAT Credit Rules, 20" & _
            "04"
        Me.lnklbl37.UseCompatibleTextRendering = True
        '
        'lnklbl36
        '
        Me.lnklbl36.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl36.AutoSize = True
        Me.lnklbl36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl36, 2)
        Me.lnklbl36.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl36.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl36.Location = New System.Drawing.Point(3, 1519)
        Me.lnklbl36.Name = "lnklbl36"
        Me.lnklbl36.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl36.TabIndex = 143
        Me.lnklbl36.Text = "I 3.1.3.6 towards inter unit transfer to LTU"
        Me.lnklbl36.UseCompatibleTextRendering = True
        '
        'lnklbl35
        '
        Me.lnklbl35.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl35.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl35, 2)
        Me.lnklbl35.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl35.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl35.Location = New System.Drawing.Point(3, 1484)
        Me.lnklbl35.Name = "lnklbl35"
        Me.lnklbl35.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl35.TabIndex = 136
        Me.lnklbl35.Text = "I 3.1.3.5 towards clearance of input goods and capital goods removed as such or a" & _
            "fter use"
        Me.lnklbl35.UseCompatibleTextRendering = True
        '
        'lnklbl34
        '
        Me.lnklbl34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl34.AutoSize = True
        Me.lnklbl34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl34, 2)
        Me.lnklbl34.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl34.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl34.Location = New System.Drawing.Point(3, 1462)
        Me.lnklbl34.Name = "lnklbl34"
        Me.lnklbl34.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl34.TabIndex = 129
        Me.lnklbl34.Text = "I 3.1.3.4 for payment of excise duty or any other duty"
        Me.lnklbl34.UseCompatibleTextRendering = True
        '
        'ntb3_3_0
        '
        Me.ntb3_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_3_0.Location = New System.Drawing.Point(417, 1431)
        Me.ntb3_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_0.Name = "ntb3_3_0"
        Me.ntb3_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_0.TabIndex = 123
        Me.ntb3_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_2_0
        '
        Me.ntb3_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_2_0.Location = New System.Drawing.Point(417, 1403)
        Me.ntb3_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_0.Name = "ntb3_2_0"
        Me.ntb3_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_0.TabIndex = 116
        Me.ntb3_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_0
        '
        Me.ntb3_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_1_0.Location = New System.Drawing.Point(417, 1376)
        Me.ntb3_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_0.Name = "ntb3_1_0"
        Me.ntb3_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_0.TabIndex = 109
        Me.ntb3_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_5
        '
        Me.ntb3_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_5_5.Location = New System.Drawing.Point(932, 1488)
        Me.ntb3_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_5.MinimumSize = New System.Drawing.Size(103, 21)
    End Sub

End Class
