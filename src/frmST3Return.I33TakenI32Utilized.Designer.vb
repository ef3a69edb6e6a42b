Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'ntbj2_5_3
        '
        Me.ntbj2_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_3.Name = "ntbj2_5_3"
        Me.ntbj2_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_3.TabIndex = 322
        Me.ntbj2_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_2
        '
        Me.ntbj2_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_4_2.Location = New System.Drawing.Point(623, 2311)
        Me.ntbj2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_2.Name = "ntbj2_4_2"
        Me.ntbj2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_2.TabIndex = 314
        Me.ntbj2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_4
        '
        Me.ntbj2_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_5_4.Location = New System.Drawing.Point(829, 2338)
        Me.ntbj2_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_4.Name = "ntbj2_5_4"
        Me.ntbj2_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_4.TabIndex = 323
        Me.ntbj2_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_3_0
        '
        Me.ntbj2_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_3_0.Location = New System.Drawing.Point(417, 2284)
        Me.ntbj2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_0.Name = "ntbj2_3_0"
        Me.ntbj2_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_0.TabIndex = 305
        Me.ntbj2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_5
        '
        Me.ntbj2_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_5_5.Location = New System.Drawing.Point(932, 2338)
        Me.ntbj2_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_5.Name = "ntbj2_5_5"
        Me.ntbj2_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_5.TabIndex = 324
        Me.ntbj2_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_2_0
        '
        Me.ntbj2_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_2_0.Location = New System.Drawing.Point(417, 2257)
        Me.ntbj2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_0.Name = "ntbj2_2_0"
        Me.ntbj2_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_0.TabIndex = 298
        Me.ntbj2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_3_1
        '
        Me.ntbj2_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_3_1.Location = New System.Drawing.Point(520, 2284)
        Me.ntbj2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_1.Name = "ntbj2_3_1"
        Me.ntbj2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_1.TabIndex = 306
        Me.ntbj2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_2_1
        '
        Me.ntbj2_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_2_1.Location = New System.Drawing.Point(520, 2257)
        Me.ntbj2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_1.Name = "ntbj2_2_1"
        Me.ntbj2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_1.TabIndex = 299
        Me.ntbj2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_1_0
        '
        Me.ntbj2_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_1_0.Location = New System.Drawing.Point(417, 2230)
        Me.ntbj2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_0.Name = "ntbj2_1_0"
        Me.ntbj2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_0.TabIndex = 291
        Me.ntbj2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3323
        '
        Me.lnklbl3323.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3323.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3323, 2)
        Me.lnklbl3323.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3323.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3323.Location = New System.Drawing.Point(3, 2286)
        Me.lnklbl3323.Name = "lnklbl3323"
        Me.lnklbl3323.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3323.TabIndex = 304
        Me.lnklbl3323.Text = "I 3.3.2.3 on input services received directly"
        Me.lnklbl3323.UseCompatibleTextRendering = True
        '
        'ntbj2_1_1
        '
        Me.ntbj2_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_1_1.Location = New System.Drawing.Point(520, 2230)
        Me.ntbj2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_1.Name = "ntbj2_1_1"
        Me.ntbj2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_1.TabIndex = 292
        Me.ntbj2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3322
        '
        Me.lnklbl3322.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3322.AutoSize = True
        Me.lnklbl3322.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3322, 2)
        Me.lnklbl3322.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3322.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3322.Location = New System.Drawing.Point(3, 2259)
        Me.lnklbl3322.Name = "lnklbl3322"
        Me.lnklbl3322.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3322.TabIndex = 297
        Me.lnklbl3322.Text = "I 3.3.2.2 on capital goods "
        Me.lnklbl3322.UseCompatibleTextRendering = True
        '
        'ntbj2_3_2
        '
        Me.ntbj2_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_3_2.Location = New System.Drawing.Point(623, 2284)
        Me.ntbj2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_2.Name = "ntbj2_3_2"
        Me.ntbj2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_2.TabIndex = 307
        Me.ntbj2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_3_3
        '
        Me.ntbj2_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_3_3.Location = New System.Drawing.Point(726, 2284)
        Me.ntbj2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_3.Name = "ntbj2_3_3"
        Me.ntbj2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_3.TabIndex = 308
        Me.ntbj2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_3_4
        '
        Me.ntbj2_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_3_4.Location = New System.Drawing.Point(829, 2284)
        Me.ntbj2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_4.Name = "ntbj2_3_4"
        Me.ntbj2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_4.TabIndex = 309
        Me.ntbj2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_3_5
        '
        Me.ntbj2_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_3_5.Location = New System.Drawing.Point(932, 2284)
        Me.ntbj2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_5.Name = "ntbj2_3_5"
        Me.ntbj2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_5.TabIndex = 310
        Me.ntbj2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3321
        '
        Me.lnklbl3321.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3321.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3321, 2)
        Me.lnklbl3321.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3321.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3321.Location = New System.Drawing.Point(3, 2232)
        Me.lnklbl3321.Name = "lnklbl3321"
        Me.lnklbl3321.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3321.TabIndex = 290
        Me.lnklbl3321.Text = "I 3.3.2.1 on inputs "
        Me.lnklbl3321.UseCompatibleTextRendering = True
        '
        'ntbj2_2_5
        '
        Me.ntbj2_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_2_5.Location = New System.Drawing.Point(932, 2257)
        Me.ntbj2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_5.Name = "ntbj2_2_5"
        Me.ntbj2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_5.TabIndex = 303
        Me.ntbj2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl332
        '
        Me.lnklbl332.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl332.AutoSize = True
        Me.lnklbl332.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl332, 8)
        Me.lnklbl332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl332.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl332.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl332.Location = New System.Drawing.Point(3, 2210)
        Me.lnklbl332.Name = "lnklbl332"
        Me.lnklbl332.Size = New System.Drawing.Size(1035, 17)
        Me.lnklbl332.TabIndex = 289
        Me.lnklbl332.Text = "I 3.3.2 Credit of SHEC taken"
        Me.lnklbl332.UseCompatibleTextRendering = True
        '
        'ntbj2_2_3
        '
        Me.ntbj2_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_2_3.Location = New System.Drawing.Point(726, 2257)
        Me.ntbj2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_3.Name = "ntbj2_2_3"
        Me.ntbj2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_3.TabIndex = 301
        Me.ntbj2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_2_2
        '
        Me.ntbj2_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_2_2.Location = New System.Drawing.Point(623, 2257)
        Me.ntbj2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_2.Name = "ntbj2_2_2"
        Me.ntbj2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_2.TabIndex = 300
        Me.ntbj2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj1_1_5
        '
        Me.ntbj1_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj1_1_5.Location = New System.Drawing.Point(932, 2186)
        Me.ntbj1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_5.Name = "ntbj1_1_5"
        Me.ntbj1_1_5.ReadOnly = True
        Me.ntbj1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_5.TabIndex = 288
        Me.ntbj1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj1_1_4
        '
        Me.ntbj1_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj1_1_4.Location = New System.Drawing.Point(829, 2186)
        Me.ntbj1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_4.Name = "ntbj1_1_4"
        Me.ntbj1_1_4.ReadOnly = True
        Me.ntbj1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_4.TabIndex = 287
        Me.ntbj1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_1_3
        '
        Me.ntbj2_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_1_3.Location = New System.Drawing.Point(726, 2230)
        Me.ntbj2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_3.Name = "ntbj2_1_3"
        Me.ntbj2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_3.TabIndex = 294
        Me.ntbj2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3324
        '
        Me.lnklbl3324.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3324.AutoSize = True
        Me.lnklbl3324.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3324, 2)
        Me.lnklbl3324.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3324.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3324.Location = New System.Drawing.Point(3, 2313)
        Me.lnklbl3324.Name = "lnklbl3324"
        Me.lnklbl3324.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3324.TabIndex = 311
        Me.lnklbl3324.Text = "I 3.3.2.4 as received from Input Service Distributor"
        Me.lnklbl3324.UseCompatibleTextRendering = True
        '
        'ntbj2_1_5
        '
        Me.ntbj2_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_1_5.Location = New System.Drawing.Point(932, 2230)
        Me.ntbj2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_5.Name = "ntbj2_1_5"
        Me.ntbj2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_5.TabIndex = 296
        Me.ntbj2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj1_1_3
        '
        Me.ntbj1_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj1_1_3.Location = New System.Drawing.Point(726, 2186)
        Me.ntbj1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_3.Name = "ntbj1_1_3"
        Me.ntbj1_1_3.ReadOnly = True
        Me.ntbj1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_3.TabIndex = 286
        Me.ntbj1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_1_4
        '
        Me.ntbj2_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_1_4.Location = New System.Drawing.Point(829, 2230)
        Me.ntbj2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_4.Name = "ntbj2_1_4"
        Me.ntbj2_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_4.TabIndex = 295
        Me.ntbj2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj1_1_2
        '
        Me.ntbj1_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj1_1_2.Location = New System.Drawing.Point(623, 2186)
        Me.ntbj1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_2.Name = "ntbj1_1_2"
        Me.ntbj1_1_2.ReadOnly = True
        Me.ntbj1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_2.TabIndex = 285
        Me.ntbj1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj1_1_1
        '
        Me.ntbj1_1_1.AllowDrop = True
        Me.ntbj1_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj1_1_1.Location = New System.Drawing.Point(520, 2186)
        Me.ntbj1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_1.Name = "ntbj1_1_1"
        Me.ntbj1_1_1.ReadOnly = True
        Me.ntbj1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_1.TabIndex = 284
        Me.ntbj1_1_1.TabStop = False
        Me.ntbj1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3325
        '
        Me.lnklbl3325.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3325.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3325, 2)
        Me.lnklbl3325.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3325.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3325.Location = New System.Drawing.Point(3, 2340)
        Me.lnklbl3325.Name = "lnklbl3325"
        Me.lnklbl3325.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3325.TabIndex = 318
        Me.lnklbl3325.Text = "I 3.3.2.5 from inter unit transfer by a LTU"
        Me.lnklbl3325.UseCompatibleTextRendering = True
        '
        'ntbj2_1_2
        '
        Me.ntbj2_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_1_2.Location = New System.Drawing.Point(623, 2230)
        Me.ntbj2_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_2.Name = "ntbj2_1_2"
        Me.ntbj2_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_2.TabIndex = 293
        Me.ntbj2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl331
        '
        Me.lnklbl331.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl331.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl331, 2)
        Me.lnklbl331.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl331.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl331.Location = New System.Drawing.Point(3, 2188)
        Me.lnklbl331.Name = "lnklbl331"
        Me.lnklbl331.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl331.TabIndex = 282
        Me.lnklbl331.Text = "I 3.3.1 Opening Balance of SHEC"
        Me.lnklbl331.UseCompatibleTextRendering = True
        '
        'ntbj1_1_0
        '
        Me.ntbj1_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj1_1_0.Location = New System.Drawing.Point(417, 2186)
        Me.ntbj1_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_0.Name = "ntbj1_1_0"
        Me.ntbj1_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_0.TabIndex = 283
        Me.ntbj1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkI33Desc
        '
        Me.chkI33Desc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI33Desc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI33Desc.AutoCheck = False
        Me.chkI33Desc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI33Desc, 8)
        Me.chkI33Desc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI33Desc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI33Desc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI33Desc.Location = New System.Drawing.Point(0, 2163)
        Me.chkI33Desc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI33Desc.Name = "chkI33Desc"
        Me.chkI33Desc.Size = New System.Drawing.Size(1041, 20)
        Me.chkI33Desc.TabIndex = 281
        Me.chkI33Desc.TabStop = False
        Me.chkI33Desc.Text = "DETAILS OF CENVAT CREDIT OF SECONDARY AND HIGHER EDUCATION CESS (SHEC) TAKEN && U" & _
            "TILISATION THEREOF"
        Me.chkI33Desc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI33Desc.UseVisualStyleBackColor = False
        '
        'chkI33
        '
        Me.chkI33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI33.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI33.AutoCheck = False
        Me.chkI33.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI33, 8)
        Me.chkI33.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI33.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI33.Location = New System.Drawing.Point(0, 2143)
        Me.chkI33.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI33.Name = "chkI33"
        Me.chkI33.Size = New System.Drawing.Size(1041, 20)
        Me.chkI33.TabIndex = 280
        Me.chkI33.TabStop = False
        Me.chkI33.Text = "I 3.3 CENVAT CREDIT TAKEN AND UTILIZED"
        Me.chkI33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI33.UseVisualStyleBackColor = False
        '
        'ntbi4_0
        '
        Me.ntbi4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi4_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_0.Location = New System.Drawing.Point(417, 2117)
        Me.ntbi4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_0.Name = "ntbi4_0"
        Me.ntbi4_0.ReadOnly = True
        Me.ntbi4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_0.TabIndex = 274
        Me.ntbi4_0.TabStop = False
        Me.ntbi4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlp3234
        '
        Me.tlp3234.AutoSize = True
        Me.tlp3234.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlp3234.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3234, 2)
        Me.tlp3234.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3234.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3234.Controls.Add(Me.lnklbl3234, 0, 0)
        Me.tlp3234.Controls.Add(Me.txtI32OtherCreditUtilized, 1, 0)
        Me.tlp3234.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3234.Location = New System.Drawing.Point(0, 2053)
        Me.tlp3234.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3234.Name = "tlp3234"
        Me.tlp3234.RowCount = 1
        Me.tlp3234.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3234.Size = New System.Drawing.Size(417, 30)
        Me.tlp3234.TabIndex = 259
        '
        'lnklbl3234
        '
        Me.lnklbl3234.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3234.AutoSize = True
        Me.lnklbl3234.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl3234.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3234.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3234.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3234.Name = "lnklbl3234"
        Me.lnklbl3234.Size = New System.Drawing.Size(202, 30)
        Me.lnklbl3234.TabIndex = 0
        Me.lnklbl3234.Text = "I 3.2.3.4 for any other payments/ adjustments/ reversal (please specify)"
        Me.lnklbl3234.UseCompatibleTextRendering = True
        '
        'txtI32OtherCreditUtilized
        '
        Me.txtI32OtherCreditUtilized.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI32OtherCreditUtilized.Location = New System.Drawing.Point(211, 5)
        Me.txtI32OtherCreditUtilized.Name = "txtI32OtherCreditUtilized"
        Me.txtI32OtherCreditUtilized.Size = New System.Drawing.Size(203, 20)
        Me.txtI32OtherCreditUtilized.TabIndex = 1
        '
        'ntbi4_1
        '
        Me.ntbi4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi4_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_1.Location = New System.Drawing.Point(520, 2117)
        Me.ntbi4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_1.Name = "ntbi4_1"
        Me.ntbi4_1.ReadOnly = True
        Me.ntbi4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_1.TabIndex = 275
        Me.ntbi4_1.TabStop = False
        Me.ntbi4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_5_1
        '
        Me.ntbi3_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_5_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_1.Location = New System.Drawing.Point(520, 2087)
        Me.ntbi3_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_1.Name = "ntbi3_5_1"
        Me.ntbi3_5_1.ReadOnly = True
        Me.ntbi3_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_1.TabIndex = 268
        Me.ntbi3_5_1.TabStop = False
        Me.ntbi3_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi4_2
        '
        Me.ntbi4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi4_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_2.Location = New System.Drawing.Point(623, 2117)
        Me.ntbi4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_2.Name = "ntbi4_2"
        Me.ntbi4_2.ReadOnly = True
        Me.ntbi4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_2.TabIndex = 276
        Me.ntbi4_2.TabStop = False
        Me.ntbi4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_5_5
        '
        Me.ntbi3_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_5_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_5.Location = New System.Drawing.Point(932, 2087)
        Me.ntbi3_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_5.Name = "ntbi3_5_5"
        Me.ntbi3_5_5.ReadOnly = True
        Me.ntbi3_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_5.TabIndex = 272
        Me.ntbi3_5_5.TabStop = False
        Me.ntbi3_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi4_3
        '
        Me.ntbi4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi4_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_3.Location = New System.Drawing.Point(726, 2117)
        Me.ntbi4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_3.Name = "ntbi4_3"
        Me.ntbi4_3.ReadOnly = True
        Me.ntbi4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_3.TabIndex = 277
        Me.ntbi4_3.TabStop = False
        Me.ntbi4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_5_4
        '
        Me.ntbi3_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_5_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_4.Location = New System.Drawing.Point(829, 2087)
        Me.ntbi3_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_4.Name = "ntbi3_5_4"
        Me.ntbi3_5_4.ReadOnly = True
        Me.ntbi3_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_4.TabIndex = 271
        Me.ntbi3_5_4.TabStop = False
        Me.ntbi3_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_5_3
        '
        Me.ntbi3_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_5_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_3.Location = New System.Drawing.Point(726, 2087)
        Me.ntbi3_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_3.Name = "ntbi3_5_3"
        Me.ntbi3_5_3.ReadOnly = True
        Me.ntbi3_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_3.TabIndex = 270
        Me.ntbi3_5_3.TabStop = False
        Me.ntbi3_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi4_5
        '
        Me.ntbi4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi4_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_5.Location = New System.Drawing.Point(932, 2117)
        Me.ntbi4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_5.Name = "ntbi4_5"
        Me.ntbi4_5.ReadOnly = True
        Me.ntbi4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_5.TabIndex = 279
        Me.ntbi4_5.TabStop = False
        Me.ntbi4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_5_0
        '
        Me.ntbi3_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_5_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_0.Location = New System.Drawing.Point(417, 2087)
        Me.ntbi3_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_0.Name = "ntbi3_5_0"
        Me.ntbi3_5_0.ReadOnly = True
        Me.ntbi3_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_0.TabIndex = 267
        Me.ntbi3_5_0.TabStop = False
        Me.ntbi3_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_0
        '
        Me.ntbi3_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_4_0.Location = New System.Drawing.Point(417, 2057)
        Me.ntbi3_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_0.Name = "ntbi3_4_0"
        Me.ntbi3_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_0.TabIndex = 260
        Me.ntbi3_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_3_5
        '
        Me.ntbi3_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_3_5.Location = New System.Drawing.Point(932, 2029)
        Me.ntbi3_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_5.Name = "ntbi3_3_5"
        Me.ntbi3_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_5.TabIndex = 258
        Me.ntbi3_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_3_4
        '
        Me.ntbi3_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_3_4.Location = New System.Drawing.Point(829, 2029)
        Me.ntbi3_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_4.Name = "ntbi3_3_4"
        Me.ntbi3_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_4.TabIndex = 257
        Me.ntbi3_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_3_3
        '
        Me.ntbi3_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_3_3.Location = New System.Drawing.Point(726, 2029)
        Me.ntbi3_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_3.Name = "ntbi3_3_3"
        Me.ntbi3_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_3.TabIndex = 256
        Me.ntbi3_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_3_2
        '
        Me.ntbi3_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_3_2.Location = New System.Drawing.Point(623, 2029)
        Me.ntbi3_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_2.Name = "ntbi3_3_2"
        Me.ntbi3_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_2.TabIndex = 255
        Me.ntbi3_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_3_1
        '
        Me.ntbi3_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_3_1.Location = New System.Drawing.Point(520, 2029)
        Me.ntbi3_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_1.Name = "ntbi3_3_1"
        Me.ntbi3_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_3_1.TabIndex = 254
        Me.ntbi3_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_5
        '
        Me.ntbi3_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_4_5.Location = New System.Drawing.Point(932, 2057)
        Me.ntbi3_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_5.Name = "ntbi3_4_5"
        Me.ntbi3_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_5.TabIndex = 265
        Me.ntbi3_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_4
        '
        Me.ntbi3_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_4_4.Location = New System.Drawing.Point(829, 2057)
        Me.ntbi3_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_4.Name = "ntbi3_4_4"
        Me.ntbi3_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_4.TabIndex = 264
        Me.ntbi3_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_3
        '
        Me.ntbi3_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_4_3.Location = New System.Drawing.Point(726, 2057)
        Me.ntbi3_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_3.Name = "ntbi3_4_3"
        Me.ntbi3_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_3.TabIndex = 263
        Me.ntbi3_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_2
        '
        Me.ntbi3_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_4_2.Location = New System.Drawing.Point(623, 2057)
        Me.ntbi3_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_2.Name = "ntbi3_4_2"
        Me.ntbi3_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_2.TabIndex = 262
        Me.ntbi3_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_3_0
        '
        Me.ntbi3_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi3_3_0.Location = New System.Drawing.Point(417, 2029)
        Me.ntbi3_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_3_0.MaximumSize = New System.Drawing.Size(103, 21)
    End Sub

End Class
