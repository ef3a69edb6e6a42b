Partial Class frmST3Return
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'ntbi3_3_0
        '
        Me.ntbi3_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_0.Name = "ntbi3_3_0"
        Me.ntbi3_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_0.TabIndex = 253
        Me.ntbi3_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_0
        '
        Me.ntbi3_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_2_0.Location = New System.Drawing.Point(417, 2000)
        Me.ntbi3_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_0.Name = "ntbi3_2_0"
        Me.ntbi3_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_0.TabIndex = 246
        Me.ntbi3_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_1_0
        '
        Me.ntbi3_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_1_0.Location = New System.Drawing.Point(417, 1972)
        Me.ntbi3_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_0.Name = "ntbi3_1_0"
        Me.ntbi3_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_0.TabIndex = 239
        Me.ntbi3_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl323
        '
        Me.lnklbl323.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl323.AutoSize = True
        Me.lnklbl323.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl323, 8)
        Me.lnklbl323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl323.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl323.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl323.Location = New System.Drawing.Point(3, 1952)
        Me.lnklbl323.Name = "lnklbl323"
        Me.lnklbl323.Size = New System.Drawing.Size(1035, 17)
        Me.lnklbl323.TabIndex = 237
        Me.lnklbl323.Text = "I 3.2.3 Credit of Education Cess utilised "
        Me.lnklbl323.UseCompatibleTextRendering = True
        '
        'ntbi3_1_1
        '
        Me.ntbi3_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_1_1.Location = New System.Drawing.Point(520, 1972)
        Me.ntbi3_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_1.Name = "ntbi3_1_1"
        Me.ntbi3_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_1.TabIndex = 240
        Me.ntbi3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_4
        '
        Me.ntbi2_7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_7_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_4.Location = New System.Drawing.Point(829, 1926)
        Me.ntbi2_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_4.Name = "ntbi2_7_4"
        Me.ntbi2_7_4.ReadOnly = True
        Me.ntbi2_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_4.TabIndex = 235
        Me.ntbi2_7_4.TabStop = False
        Me.ntbi2_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_2
        '
        Me.ntbi3_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_2_2.Location = New System.Drawing.Point(623, 2000)
        Me.ntbi3_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_2.Name = "ntbi3_2_2"
        Me.ntbi3_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_2.TabIndex = 248
        Me.ntbi3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_3
        '
        Me.ntbi3_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_2_3.Location = New System.Drawing.Point(726, 2000)
        Me.ntbi3_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_3.Name = "ntbi3_2_3"
        Me.ntbi3_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_3.TabIndex = 249
        Me.ntbi3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_4
        '
        Me.ntbi3_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_2_4.Location = New System.Drawing.Point(829, 2000)
        Me.ntbi3_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_4.Name = "ntbi3_2_4"
        Me.ntbi3_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_4.TabIndex = 250
        Me.ntbi3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_1_5
        '
        Me.ntbi3_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_1_5.Location = New System.Drawing.Point(932, 1972)
        Me.ntbi3_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_5.Name = "ntbi3_1_5"
        Me.ntbi3_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_5.TabIndex = 244
        Me.ntbi3_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_1_4
        '
        Me.ntbi3_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_1_4.Location = New System.Drawing.Point(829, 1972)
        Me.ntbi3_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_4.Name = "ntbi3_1_4"
        Me.ntbi3_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_4.TabIndex = 243
        Me.ntbi3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_1_3
        '
        Me.ntbi3_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_1_3.Location = New System.Drawing.Point(726, 1972)
        Me.ntbi3_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_3.Name = "ntbi3_1_3"
        Me.ntbi3_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_3.TabIndex = 242
        Me.ntbi3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_1_2
        '
        Me.ntbi3_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_1_2.Location = New System.Drawing.Point(623, 1972)
        Me.ntbi3_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_2.Name = "ntbi3_1_2"
        Me.ntbi3_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_1_2.TabIndex = 241
        Me.ntbi3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_2
        '
        Me.ntbi2_7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_7_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_2.Location = New System.Drawing.Point(623, 1926)
        Me.ntbi2_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_2.Name = "ntbi2_7_2"
        Me.ntbi2_7_2.ReadOnly = True
        Me.ntbi2_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_2.TabIndex = 233
        Me.ntbi2_7_2.TabStop = False
        Me.ntbi2_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_1
        '
        Me.ntbi2_7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_7_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_1.Location = New System.Drawing.Point(520, 1926)
        Me.ntbi2_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_1.Name = "ntbi2_7_1"
        Me.ntbi2_7_1.ReadOnly = True
        Me.ntbi2_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_1.TabIndex = 232
        Me.ntbi2_7_1.TabStop = False
        Me.ntbi2_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_0
        '
        Me.ntbi2_7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_7_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_0.Location = New System.Drawing.Point(417, 1926)
        Me.ntbi2_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_0.Name = "ntbi2_7_0"
        Me.ntbi2_7_0.ReadOnly = True
        Me.ntbi2_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_0.TabIndex = 231
        Me.ntbi2_7_0.TabStop = False
        Me.ntbi2_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_6_0
        '
        Me.ntbi2_6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_6_0.Location = New System.Drawing.Point(417, 1896)
        Me.ntbi2_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_0.Name = "ntbi2_6_0"
        Me.ntbi2_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_0.TabIndex = 224
        Me.ntbi2_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3233
        '
        Me.lnklbl3233.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3233.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3233, 2)
        Me.lnklbl3233.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3233.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3233.Location = New System.Drawing.Point(3, 2031)
        Me.lnklbl3233.Name = "lnklbl3233"
        Me.lnklbl3233.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3233.TabIndex = 252
        Me.lnklbl3233.Text = "I 3.2.3.3 towards inter unit transfer to LTU"
        Me.lnklbl3233.UseCompatibleTextRendering = True
        '
        'lnklbl3232
        '
        Me.lnklbl3232.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3232.AutoSize = True
        Me.lnklbl3232.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3232, 2)
        Me.lnklbl3232.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3232.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3232.Location = New System.Drawing.Point(3, 1996)
        Me.lnklbl3232.Name = "lnklbl3232"
        Me.lnklbl3232.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3232.TabIndex = 245
        Me.lnklbl3232.Text = "I 3.2.3.2 towards payment of Education Cess on clearance of input goods and capit" & _
    "al goods removed as such or after use"
        Me.lnklbl3232.UseCompatibleTextRendering = True
        '
        'lnklbl3231
        '
        Me.lnklbl3231.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3231.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3231, 2)
        Me.lnklbl3231.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3231.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3231.Location = New System.Drawing.Point(3, 1974)
        Me.lnklbl3231.Name = "lnklbl3231"
        Me.lnklbl3231.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3231.TabIndex = 238
        Me.lnklbl3231.Text = "I 3.2.3.1 for payment of Education Cess on goods && services"
        Me.lnklbl3231.UseCompatibleTextRendering = True
        '
        'tlp3226
        '
        Me.tlp3226.AutoSize = True
        Me.tlp3226.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlp3226.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3226, 2)
        Me.tlp3226.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3226.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3226.Controls.Add(Me.lnklbl3226, 0, 0)
        Me.tlp3226.Controls.Add(Me.txtI32OtherCreditTaken, 1, 0)
        Me.tlp3226.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3226.Location = New System.Drawing.Point(0, 1892)
        Me.tlp3226.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3226.Name = "tlp3226"
        Me.tlp3226.RowCount = 1
        Me.tlp3226.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3226.Size = New System.Drawing.Size(417, 30)
        Me.tlp3226.TabIndex = 223
        '
        'lnklbl3226
        '
        Me.lnklbl3226.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3226.AutoSize = True
        Me.lnklbl3226.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl3226.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3226.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3226.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3226.Name = "lnklbl3226"
        Me.lnklbl3226.Size = New System.Drawing.Size(202, 30)
        Me.lnklbl3226.TabIndex = 0
        Me.lnklbl3226.Text = "I 3.2.2.6 for any other credit taken (please specify)"
        Me.lnklbl3226.UseCompatibleTextRendering = True
        '
        'txtI32OtherCreditTaken
        '
        Me.txtI32OtherCreditTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI32OtherCreditTaken.Location = New System.Drawing.Point(211, 5)
        Me.txtI32OtherCreditTaken.Name = "txtI32OtherCreditTaken"
        Me.txtI32OtherCreditTaken.Size = New System.Drawing.Size(203, 20)
        Me.txtI32OtherCreditTaken.TabIndex = 1
        '
        'lnklbl3227
        '
        Me.lnklbl3227.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3227.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3227, 2)
        Me.lnklbl3227.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3227.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3227.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3227.Location = New System.Drawing.Point(3, 1922)
        Me.lnklbl3227.Name = "lnklbl3227"
        Me.lnklbl3227.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3227.TabIndex = 230
        Me.lnklbl3227.Text = "I 3.2.2.7 Total credit of Education Cess taken I 3.2.2.7 = (I 3.2.2.1 + I 3.2.2.2 " & _
    "+ I 3.2.2.3 + I 3.2.2.4 + I 3.2.2.5 + I 3.2.2.6)"
        Me.lnklbl3227.UseCompatibleTextRendering = True
        '
        'ntbi2_6_1
        '
        Me.ntbi2_6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_6_1.Location = New System.Drawing.Point(520, 1896)
        Me.ntbi2_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_1.Name = "ntbi2_6_1"
        Me.ntbi2_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_1.TabIndex = 225
        Me.ntbi2_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_6_5
        '
        Me.ntbi2_6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_6_5.Location = New System.Drawing.Point(932, 1896)
        Me.ntbi2_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_5.Name = "ntbi2_6_5"
        Me.ntbi2_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_5.TabIndex = 229
        Me.ntbi2_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_6_4
        '
        Me.ntbi2_6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_6_4.Location = New System.Drawing.Point(829, 1896)
        Me.ntbi2_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_4.Name = "ntbi2_6_4"
        Me.ntbi2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_4.TabIndex = 228
        Me.ntbi2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_6_3
        '
        Me.ntbi2_6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_6_3.Location = New System.Drawing.Point(726, 1896)
        Me.ntbi2_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_3.Name = "ntbi2_6_3"
        Me.ntbi2_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_3.TabIndex = 227
        Me.ntbi2_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_5
        '
        Me.ntbi2_7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_5.Location = New System.Drawing.Point(932, 1926)
        Me.ntbi2_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_5.Name = "ntbi2_7_5"
        Me.ntbi2_7_5.ReadOnly = True
        Me.ntbi2_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_5.TabIndex = 236
        Me.ntbi2_7_5.TabStop = False
        Me.ntbi2_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_5
        '
        Me.ntbi2_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_5_5.Location = New System.Drawing.Point(932, 1868)
        Me.ntbi2_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_5.Name = "ntbi2_5_5"
        Me.ntbi2_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_5.TabIndex = 222
        Me.ntbi2_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_4
        '
        Me.ntbi2_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_5_4.Location = New System.Drawing.Point(829, 1868)
        Me.ntbi2_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_4.Name = "ntbi2_5_4"
        Me.ntbi2_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_4.TabIndex = 221
        Me.ntbi2_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_2
        '
        Me.ntbi2_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_5_2.Location = New System.Drawing.Point(623, 1868)
        Me.ntbi2_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_2.Name = "ntbi2_5_2"
        Me.ntbi2_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_2.TabIndex = 219
        Me.ntbi2_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_1
        '
        Me.ntbi2_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_5_1.Location = New System.Drawing.Point(520, 1868)
        Me.ntbi2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_1.Name = "ntbi2_5_1"
        Me.ntbi2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_1.TabIndex = 218
        Me.ntbi2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_0
        '
        Me.ntbi2_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_5_0.Location = New System.Drawing.Point(417, 1868)
        Me.ntbi2_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_0.Name = "ntbi2_5_0"
        Me.ntbi2_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_0.TabIndex = 217
        Me.ntbi2_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_0
        '
        Me.ntbi2_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_4_0.Location = New System.Drawing.Point(417, 1841)
        Me.ntbi2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_0.Name = "ntbi2_4_0"
        Me.ntbi2_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_0.TabIndex = 210
        Me.ntbi2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_1
        '
        Me.ntbi2_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_3_1.Location = New System.Drawing.Point(520, 1814)
        Me.ntbi2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_1.Name = "ntbi2_3_1"
        Me.ntbi2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_1.TabIndex = 204
        Me.ntbi2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_1
        '
        Me.ntbi2_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_4_1.Location = New System.Drawing.Point(520, 1841)
        Me.ntbi2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_1.Name = "ntbi2_4_1"
        Me.ntbi2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_1.TabIndex = 211
        Me.ntbi2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_0
        '
        Me.ntbi2_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_3_0.Location = New System.Drawing.Point(417, 1814)
        Me.ntbi2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_0.Name = "ntbi2_3_0"
        Me.ntbi2_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_0.TabIndex = 203
        Me.ntbi2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_0
        '
        Me.ntbi2_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_2_0.Location = New System.Drawing.Point(417, 1787)
        Me.ntbi2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_0.Name = "ntbi2_2_0"
        Me.ntbi2_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_0.TabIndex = 196
        Me.ntbi2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_0
        '
        Me.ntbi2_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_1_0.Location = New System.Drawing.Point(417, 1760)
        Me.ntbi2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_0.Name = "ntbi2_1_0"
        Me.ntbi2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_0.TabIndex = 189
        Me.ntbi2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_2
        '
        Me.ntbi2_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_4_2.Location = New System.Drawing.Point(623, 1841)
        Me.ntbi2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_2.Name = "ntbi2_4_2"
        Me.ntbi2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_2.TabIndex = 212
        Me.ntbi2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_5
        '
        Me.ntbi2_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_3_5.Location = New System.Drawing.Point(932, 1814)
        Me.ntbi2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_5.Name = "ntbi2_3_5"
        Me.ntbi2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_5.TabIndex = 208
        Me.ntbi2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_3
        '
        Me.ntbi2_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_4_3.Location = New System.Drawing.Point(726, 1841)
        Me.ntbi2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_3.Name = "ntbi2_4_3"
        Me.ntbi2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_3.TabIndex = 213
        Me.ntbi2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_4
        '
        Me.ntbi2_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_4_4.Location = New System.Drawing.Point(829, 1841)
        Me.ntbi2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_4.Name = "ntbi2_4_4"
        Me.ntbi2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_4.TabIndex = 214
        Me.ntbi2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_4
        '
        Me.ntbi2_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_3_4.Location = New System.Drawing.Point(829, 1814)
        Me.ntbi2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_4.Name = "ntbi2_3_4"
        Me.ntbi2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_4.TabIndex = 207
        Me.ntbi2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_5
        '
        Me.ntbi2_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_4_5.Location = New System.Drawing.Point(932, 1841)
        Me.ntbi2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_5.Name = "ntbi2_4_5"
        Me.ntbi2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_5.TabIndex = 215
        Me.ntbi2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_1
        '
        Me.ntbi2_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_2_1.Location = New System.Drawing.Point(520, 1787)
        Me.ntbi2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_1.Name = "ntbi2_2_1"
        Me.ntbi2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_1.TabIndex = 197
        Me.ntbi2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_3
        '
        Me.ntbi2_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_3_3.Location = New System.Drawing.Point(726, 1814)
        Me.ntbi2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_3.Name = "ntbi2_3_3"
        Me.ntbi2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_3.TabIndex = 206
        Me.ntbi2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_1
        '
        Me.ntbi2_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_1_1.Location = New System.Drawing.Point(520, 1760)
        Me.ntbi2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_1.Name = "ntbi2_1_1"
        Me.ntbi2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_1.TabIndex = 190
        Me.ntbi2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_2
        '
        Me.ntbi2_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_3_2.Location = New System.Drawing.Point(623, 1814)
        Me.ntbi2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_2.Name = "ntbi2_3_2"
        Me.ntbi2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_2.TabIndex = 205
        Me.ntbi2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_5
        '
        Me.ntbi1_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi1_1_5.Location = New System.Drawing.Point(932, 1716)
        Me.ntbi1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_5.Name = "ntbi1_1_5"
        Me.ntbi1_1_5.ReadOnly = True
        Me.ntbi1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_5.TabIndex = 186
        Me.ntbi1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_3
        '
        Me.ntbi1_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi1_1_3.Location = New System.Drawing.Point(726, 1716)
        Me.ntbi1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_3.Name = "ntbi1_1_3"
        Me.ntbi1_1_3.ReadOnly = True
        Me.ntbi1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_3.TabIndex = 184
        Me.ntbi1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_4
        '
        Me.ntbi2_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_2_4.Location = New System.Drawing.Point(829, 1787)
        Me.ntbi2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_4.Name = "ntbi2_2_4"
        Me.ntbi2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_4.TabIndex = 200
        Me.ntbi2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_2
        '
        Me.ntbi2_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_2_2.Location = New System.Drawing.Point(623, 1787)
        Me.ntbi2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_2.Name = "ntbi2_2_2"
        Me.ntbi2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_2.TabIndex = 198
        Me.ntbi2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_3
        '
        Me.ntbi2_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_1_3.Location = New System.Drawing.Point(726, 1760)
        Me.ntbi2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_3.Name = "ntbi2_1_3"
        Me.ntbi2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_3.TabIndex = 192
        Me.ntbi2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_3
        '
        Me.ntbi2_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_2_3.Location = New System.Drawing.Point(726, 1787)
        Me.ntbi2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_3.Name = "ntbi2_2_3"
        Me.ntbi2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_3.TabIndex = 199
        Me.ntbi2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_5
        '
        Me.ntbi2_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_1_5.Location = New System.Drawing.Point(932, 1760)
        Me.ntbi2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_5.Name = "ntbi2_1_5"
        Me.ntbi2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_5.TabIndex = 194
        Me.ntbi2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_2
        '
        Me.ntbi1_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi1_1_2.Location = New System.Drawing.Point(623, 1716)
        Me.ntbi1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_2.Name = "ntbi1_1_2"
        Me.ntbi1_1_2.ReadOnly = True
        Me.ntbi1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_2.TabIndex = 183
        Me.ntbi1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_5
        '
        Me.ntbi2_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_2_5.Location = New System.Drawing.Point(932, 1787)
        Me.ntbi2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_5.Name = "ntbi2_2_5"
        Me.ntbi2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_5.TabIndex = 201
        Me.ntbi2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_4
        '
        Me.ntbi2_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi2_1_4.Location = New System.Drawing.Point(829, 1760)
        Me.ntbi2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_4.Name = "ntbi2_1_4"
        Me.ntbi2_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_4.TabIndex = 193
        Me.ntbi2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_1
        '
        Me.ntbi1_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi1_1_1.Location = New System.Drawing.Point(520, 1716)
        Me.ntbi1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_1.Name = "ntbi1_1_1"
        Me.ntbi1_1_1.ReadOnly = True
        Me.ntbi1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_1.TabIndex = 182
        Me.ntbi1_1_1.TabStop = False
        Me.ntbi1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl321
        '
        Me.lnklbl321.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)

    End Sub
End Class
