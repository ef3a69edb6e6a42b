Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        'lnklbl3123
        '
        Me.lnklbl3123.Text = "I 3.1.2.3 on input services received directly"
        Me.lnklbl3123.UseCompatibleTextRendering = True
        '
        'lnklbl3122
        '
        Me.lnklbl3122.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3122.AutoSize = True
        Me.lnklbl3122.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3122, 2)
        Me.lnklbl3122.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3122.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3122.Location = New System.Drawing.Point(3, 1181)
        Me.lnklbl3122.Name = "lnklbl3122"
        Me.lnklbl3122.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3122.TabIndex = 65
        Me.lnklbl3122.Text = "I 3.1.2.2 on capital goods"
        Me.lnklbl3122.UseCompatibleTextRendering = True
        '
        'lnklbl3121
        '
        Me.lnklbl3121.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3121.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3121, 2)
        Me.lnklbl3121.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3121.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3121.Location = New System.Drawing.Point(3, 1154)
        Me.lnklbl3121.Name = "lnklbl3121"
        Me.lnklbl3121.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3121.TabIndex = 58
        Me.lnklbl3121.Text = "I 3.1.2.1 on inputs"
        Me.lnklbl3121.UseCompatibleTextRendering = True
        '
        'ntb2_3_2
        '
        Me.ntb2_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_3_2.Location = New System.Drawing.Point(623, 1206)
        Me.ntb2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_2.Name = "ntb2_3_2"
        Me.ntb2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_3_2.TabIndex = 75
        Me.ntb2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_5_1
        '
        Me.ntb2_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_5_1.Location = New System.Drawing.Point(520, 1260)
        Me.ntb2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_1.Name = "ntb2_5_1"
        Me.ntb2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_5_1.TabIndex = 88
        Me.ntb2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_6_4
        '
        Me.ntb2_6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_6_4.Location = New System.Drawing.Point(829, 1288)
        Me.ntb2_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_4.Name = "ntb2_6_4"
        Me.ntb2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_4.TabIndex = 98
        Me.ntb2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_2
        '
        Me.ntb3_6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb3_6_2.Location = New System.Drawing.Point(623, 1517)
        Me.ntb3_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_2.Name = "ntb3_6_2"
        Me.ntb3_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_2.TabIndex = 146
        Me.ntb3_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_4
        '
        Me.ntbi1_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi1_1_4.Location = New System.Drawing.Point(829, 1716)
        Me.ntbi1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_4.Name = "ntbi1_1_4"
        Me.ntbi1_1_4.ReadOnly = True
        Me.ntbi1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_4.TabIndex = 185
        Me.ntbi1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_3
        '
        Me.ntbi2_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_5_3.Location = New System.Drawing.Point(726, 1868)
        Me.ntbi2_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_3.Name = "ntbi2_5_3"
        Me.ntbi2_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_3.TabIndex = 220
        Me.ntbi2_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl322
        '
        Me.lnklbl322.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl322.AutoSize = True
        Me.lnklbl322.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl322, 8)
        Me.lnklbl322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl322.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl322.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl322.Location = New System.Drawing.Point(3, 1740)
        Me.lnklbl322.Name = "lnklbl322"
        Me.lnklbl322.Size = New System.Drawing.Size(1035, 17)
        Me.lnklbl322.TabIndex = 187
        Me.lnklbl322.Text = "I 3.2.2 Credit of Education Cess taken"
        Me.lnklbl322.UseCompatibleTextRendering = True
        '
        'lnklbl3221
        '
        Me.lnklbl3221.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3221.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3221, 2)
        Me.lnklbl3221.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3221.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3221.Location = New System.Drawing.Point(3, 1762)
        Me.lnklbl3221.Name = "lnklbl3221"
        Me.lnklbl3221.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3221.TabIndex = 188
        Me.lnklbl3221.Text = "I 3.2.2.1 on inputs"
        Me.lnklbl3221.UseCompatibleTextRendering = True
        '
        'lnklbl3222
        '
        Me.lnklbl3222.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3222.AutoSize = True
        Me.lnklbl3222.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3222, 2)
        Me.lnklbl3222.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3222.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3222.Location = New System.Drawing.Point(3, 1789)
        Me.lnklbl3222.Name = "lnklbl3222"
        Me.lnklbl3222.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3222.TabIndex = 195
        Me.lnklbl3222.Text = "I 3.2.2.2 on capital goods  "
        Me.lnklbl3222.UseCompatibleTextRendering = True
        '
        'lnklbl3223
        '
        Me.lnklbl3223.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3223.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3223, 2)
        Me.lnklbl3223.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3223.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3223.Location = New System.Drawing.Point(3, 1816)
        Me.lnklbl3223.Name = "lnklbl3223"
        Me.lnklbl3223.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3223.TabIndex = 202
        Me.lnklbl3223.Text = "I 3.2.2.3 on input services received directly"
        Me.lnklbl3223.UseCompatibleTextRendering = True
        '
        'lnklbl3224
        '
        Me.lnklbl3224.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3224.AutoSize = True
        Me.lnklbl3224.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3224, 2)
        Me.lnklbl3224.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3224.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3224.Location = New System.Drawing.Point(3, 1843)
        Me.lnklbl3224.Name = "lnklbl3224"
        Me.lnklbl3224.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3224.TabIndex = 209
        Me.lnklbl3224.Text = "I 3.2.2.4 as received from Input Service Distributor"
        Me.lnklbl3224.UseCompatibleTextRendering = True
        '
        'lnklbl3225
        '
        Me.lnklbl3225.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3225.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3225, 2)
        Me.lnklbl3225.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3225.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3225.Location = New System.Drawing.Point(3, 1870)
        Me.lnklbl3225.Name = "lnklbl3225"
        Me.lnklbl3225.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3225.TabIndex = 216
        Me.lnklbl3225.Text = "I 3.2.2.5 from inter unit transfer by a LTU"
        Me.lnklbl3225.UseCompatibleTextRendering = True
        '
        'ntbi2_6_2
        '
        Me.ntbi2_6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_6_2.Location = New System.Drawing.Point(623, 1896)
        Me.ntbi2_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_2.Name = "ntbi2_6_2"
        Me.ntbi2_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_2.TabIndex = 226
        Me.ntbi2_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_3
        '
        Me.ntbi2_7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_3.Location = New System.Drawing.Point(726, 1926)
        Me.ntbi2_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_3.Name = "ntbi2_7_3"
        Me.ntbi2_7_3.ReadOnly = True
        Me.ntbi2_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_3.TabIndex = 234
        Me.ntbi2_7_3.TabStop = False
        Me.ntbi2_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_5
        '
        Me.ntbi3_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_2_5.Location = New System.Drawing.Point(932, 2000)
        Me.ntbi3_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_5.Name = "ntbi3_2_5"
        Me.ntbi3_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_5.TabIndex = 251
        Me.ntbi3_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_1
        '
        Me.ntbi3_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_2_1.Location = New System.Drawing.Point(520, 2000)
        Me.ntbi3_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_1.Name = "ntbi3_2_1"
        Me.ntbi3_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_1.TabIndex = 247
        Me.ntbi3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_1
        '
        Me.ntbi3_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_4_1.Location = New System.Drawing.Point(520, 2057)
        Me.ntbi3_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_1.Name = "ntbi3_4_1"
        Me.ntbi3_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_1.TabIndex = 261
        Me.ntbi3_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl324
        '
        Me.lnklbl324.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl324.AutoSize = True
        Me.lnklbl324.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl324, 2)
        Me.lnklbl324.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl324.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl324.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl324.Location = New System.Drawing.Point(3, 2113)
        Me.lnklbl324.Name = "lnklbl324"
        Me.lnklbl324.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl324.TabIndex = 273
        Me.lnklbl324.Text = "I 3.2.4 Closing Balance of Education Cess" & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.2.4 = [( I 3.2.1 + I 3.2.2.7 ) - I 3.2.3.5]"
        Me.lnklbl324.UseCompatibleTextRendering = True
        '
        'lnklbl3235
        '
        Me.lnklbl3235.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3235.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3235, 2)
        Me.lnklbl3235.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3235.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3235.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3235.Location = New System.Drawing.Point(3, 2083)
        Me.lnklbl3235.Name = "lnklbl3235"
        Me.lnklbl3235.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3235.TabIndex = 266
        Me.lnklbl3235.Text = "I 3.2.3.5 Total credit of Education Cess utilised " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.2.3.5 = (I 3.2.3.1 + I 3.2.3.2 + I 3.2.3.3 + I 3.2.3.4)"
        Me.lnklbl3235.UseCompatibleTextRendering = True
        '
        'ntbi3_5_2
        '
        Me.ntbi3_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_5_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_2.Location = New System.Drawing.Point(623, 2087)
        Me.ntbi3_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_2.Name = "ntbi3_5_2"
        Me.ntbi3_5_2.ReadOnly = True
        Me.ntbi3_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_2.TabIndex = 269
        Me.ntbi3_5_2.TabStop = False
        Me.ntbi3_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_2_4
        '
        Me.ntbj2_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_2_4.Location = New System.Drawing.Point(829, 2257)
        Me.ntbj2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_4.Name = "ntbj2_2_4"
        Me.ntbj2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_4.TabIndex = 302
        Me.ntbj2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_3
        '
        Me.ntbj2_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_4_3.Location = New System.Drawing.Point(726, 2311)
        Me.ntbj2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_3.Name = "ntbj2_4_3"
        Me.ntbj2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_3.TabIndex = 315
        Me.ntbj2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_5
        '
        Me.ntbj2_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_4_5.Location = New System.Drawing.Point(932, 2311)
        Me.ntbj2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_5.Name = "ntbj2_4_5"
        Me.ntbj2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_5.TabIndex = 317
        Me.ntbj2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_0
        '
        Me.ntbj2_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_5_0.Location = New System.Drawing.Point(417, 2338)
        Me.ntbj2_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_0.Name = "ntbj2_5_0"
        Me.ntbj2_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_0.TabIndex = 319
        Me.ntbj2_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3331
        '
        Me.lnklbl3331.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3331.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3331, 2)
        Me.lnklbl3331.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3331.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3331.Location = New System.Drawing.Point(3, 2446)
        Me.lnklbl3331.Name = "lnklbl3331"
        Me.lnklbl3331.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3331.TabIndex = 340
        Me.lnklbl3331.Text = "I 3.3.3.1 for payment of SHEC on goods && services"
        Me.lnklbl3331.UseCompatibleTextRendering = True
        '
        'ntbj3_1_0
        '
        Me.ntbj3_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_1_0.Location = New System.Drawing.Point(417, 2444)
        Me.ntbj3_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_0.Name = "ntbj3_1_0"
        Me.ntbj3_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_0.TabIndex = 341
        Me.ntbj3_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_1
        '
        Me.ntbj3_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_1_1.Location = New System.Drawing.Point(520, 2444)
        Me.ntbj3_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_1.Name = "ntbj3_1_1"
        Me.ntbj3_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_1.TabIndex = 342
        Me.ntbj3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_2
        '
        Me.ntbj3_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_1_2.Location = New System.Drawing.Point(623, 2444)
        Me.ntbj3_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_2.Name = "ntbj3_1_2"
        Me.ntbj3_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_2.TabIndex = 343
        Me.ntbj3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_3
        '
        Me.ntbj3_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_1_3.Location = New System.Drawing.Point(726, 2444)
        Me.ntbj3_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_3.Name = "ntbj3_1_3"
        Me.ntbj3_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_3.TabIndex = 344
        Me.ntbj3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_4
        '
        Me.ntbj3_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_1_4.Location = New System.Drawing.Point(829, 2444)
        Me.ntbj3_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_4.Name = "ntbj3_1_4"
        Me.ntbj3_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_4.TabIndex = 345
        Me.ntbj3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_5
        '
        Me.ntbj3_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_1_5.Location = New System.Drawing.Point(932, 2444)
        Me.ntbj3_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_5.Name = "ntbj3_1_5"
        Me.ntbj3_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_5.TabIndex = 346
        Me.ntbj3_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_5
        '
        Me.ntbj3_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_2_5.Location = New System.Drawing.Point(932, 2472)
        Me.ntbj3_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_5.Name = "ntbj3_2_5"
        Me.ntbj3_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_5.TabIndex = 353
        Me.ntbj3_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_4
        '
        Me.ntbj3_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_2_4.Location = New System.Drawing.Point(829, 2472)
        Me.ntbj3_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_4.Name = "ntbj3_2_4"
        Me.ntbj3_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_4.TabIndex = 352
        Me.ntbj3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_3
        '
        Me.ntbj3_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_2_3.Location = New System.Drawing.Point(726, 2472)
        Me.ntbj3_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_3.Name = "ntbj3_2_3"
        Me.ntbj3_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_3.TabIndex = 351
        Me.ntbj3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_2
        '
        Me.ntbj3_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_2_2.Location = New System.Drawing.Point(623, 2472)
        Me.ntbj3_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_2.Name = "ntbj3_2_2"
        Me.ntbj3_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_2.TabIndex = 350
        Me.ntbj3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_1
        '
        Me.ntbj3_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_2_1.Location = New System.Drawing.Point(520, 2472)
        Me.ntbj3_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_1.Name = "ntbj3_2_1"
        Me.ntbj3_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_1.TabIndex = 349
        Me.ntbj3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_0
        '
        Me.ntbj3_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_2_0.Location = New System.Drawing.Point(417, 2472)
        Me.ntbj3_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_0.Name = "ntbj3_2_0"
        Me.ntbj3_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_0.TabIndex = 348
        Me.ntbj3_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_0
        '
        Me.ntbj3_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_3_0.Location = New System.Drawing.Point(417, 2501)
        Me.ntbj3_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_0.Name = "ntbj3_3_0"
        Me.ntbj3_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_0.TabIndex = 355
        Me.ntbj3_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_1
        '
        Me.ntbj3_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_3_1.Location = New System.Drawing.Point(520, 2501)
        Me.ntbj3_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_1.Name = "ntbj3_3_1"
        Me.ntbj3_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_1.TabIndex = 356
        Me.ntbj3_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_2
        '
        Me.ntbj3_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_3_2.Location = New System.Drawing.Point(623, 2501)
        Me.ntbj3_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_2.Name = "ntbj3_3_2"
        Me.ntbj3_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_2.TabIndex = 357
        Me.ntbj3_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_3
        '
        Me.ntbj3_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_3_3.Location = New System.Drawing.Point(726, 2501)
        Me.ntbj3_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_3.Name = "ntbj3_3_3"
        Me.ntbj3_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_3.TabIndex = 358
        Me.ntbj3_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_4
        '
        Me.ntbj3_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_3_4.Location = New System.Drawing.Point(829, 2501)
        Me.ntbj3_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_4.Name = "ntbj3_3_4"
        Me.ntbj3_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_4.TabIndex = 359
        Me.ntbj3_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_5
        '
        Me.ntbj3_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_3_5.Location = New System.Drawing.Point(932, 2501)
        Me.ntbj3_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_5.Name = "ntbj3_3_5"
        Me.ntbj3_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_5.TabIndex = 360
        Me.ntbj3_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_0
        '
        Me.ntbj3_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_4_0.Location = New System.Drawing.Point(417, 2529)
        Me.ntbj3_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_0.Name = "ntbj3_4_0"
        Me.ntbj3_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_0.TabIndex = 362
        Me.ntbj3_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_1
        '
        Me.ntbj3_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_4_1.Location = New System.Drawing.Point(520, 2529)
        Me.ntbj3_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_1.Name = "ntbj3_4_1"
        Me.ntbj3_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_1.TabIndex = 363
        Me.ntbj3_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_2
        '
        Me.ntbj3_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_4_2.Location = New System.Drawing.Point(623, 2529)
        Me.ntbj3_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_2.Name = "ntbj3_4_2"
        Me.ntbj3_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_2.TabIndex = 364
        Me.ntbj3_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_3
        '
        Me.ntbj3_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_4_3.Location = New System.Drawing.Point(726, 2529)
        Me.ntbj3_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_3.Name = "ntbj3_4_3"
        Me.ntbj3_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_3.TabIndex = 365
        Me.ntbj3_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_4
        '
        Me.ntbj3_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_4_4.Location = New System.Drawing.Point(829, 2529)
        Me.ntbj3_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_4.Name = "ntbj3_4_4"
        Me.ntbj3_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_4.TabIndex = 366
        Me.ntbj3_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_5
        '
        Me.ntbj3_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_4_5.Location = New System.Drawing.Point(932, 2529)
        Me.ntbj3_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_5.Name = "ntbj3_4_5"
        Me.ntbj3_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_5.TabIndex = 367
        Me.ntbj3_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_0
        '
        Me.ntbj3_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_5_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_0.Location = New System.Drawing.Point(417, 2559)
        Me.ntbj3_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_0.Name = "ntbj3_5_0"
        Me.ntbj3_5_0.ReadOnly = True
        Me.ntbj3_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_0.TabIndex = 369
        Me.ntbj3_5_0.TabStop = False
        Me.ntbj3_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_1
        '
        Me.ntbj3_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_5_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_1.Location = New System.Drawing.Point(520, 2559)
        Me.ntbj3_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_1.Name = "ntbj3_5_1"
        Me.ntbj3_5_1.ReadOnly = True
        Me.ntbj3_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_1.TabIndex = 370
        Me.ntbj3_5_1.TabStop = False
        Me.ntbj3_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_2
        '
        Me.ntbj3_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_5_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_2.Location = New System.Drawing.Point(623, 2559)
        Me.ntbj3_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_2.Name = "ntbj3_5_2"
        Me.ntbj3_5_2.ReadOnly = True
        Me.ntbj3_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_2.TabIndex = 371
        Me.ntbj3_5_2.TabStop = False
        Me.ntbj3_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_3
        '
        Me.ntbj3_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_5_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_3.Location = New System.Drawing.Point(726, 2559)
        Me.ntbj3_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_3.Name = "ntbj3_5_3"
        Me.ntbj3_5_3.ReadOnly = True
        Me.ntbj3_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_3.TabIndex = 372
        Me.ntbj3_5_3.TabStop = False
        Me.ntbj3_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_4
        '
        Me.ntbj3_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_5_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_4.Location = New System.Drawing.Point(829, 2559)
        Me.ntbj3_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_4.Name = "ntbj3_5_4"
        Me.ntbj3_5_4.ReadOnly = True
        Me.ntbj3_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_4.TabIndex = 373
        Me.ntbj3_5_4.TabStop = False
        Me.ntbj3_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_5
        '
        Me.ntbj3_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj3_5_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_5.Location = New System.Drawing.Point(932, 2559)
        Me.ntbj3_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_5.Name = "ntbj3_5_5"
        Me.ntbj3_5_5.ReadOnly = True
        Me.ntbj3_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_5.TabIndex = 374
        Me.ntbj3_5_5.TabStop = False
        Me.ntbj3_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_5
        '
        Me.ntbj4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj4_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_5.Location = New System.Drawing.Point(932, 2589)
        Me.ntbj4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_5.Name = "ntbj4_5"
        Me.ntbj4_5.ReadOnly = True
        Me.ntbj4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_5.TabIndex = 381
        Me.ntbj4_5.TabStop = False
        Me.ntbj4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_4
        '
        Me.ntbj4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_4.Location = New System.Drawing.Point(829, 2589)
        Me.ntbj4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_4.Name = "ntbj4_4"
        Me.ntbj4_4.ReadOnly = True
        Me.ntbj4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_4.TabIndex = 380
        Me.ntbj4_4.TabStop = False
        Me.ntbj4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_3
        '
        Me.ntbj4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj4_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_3.Location = New System.Drawing.Point(726, 2589)
        Me.ntbj4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_3.Name = "ntbj4_3"
        Me.ntbj4_3.ReadOnly = True
        Me.ntbj4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_3.TabIndex = 379
        Me.ntbj4_3.TabStop = False
    End Sub

End Class
