Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        '
        'lnklblI3_4_2_4
        '
        Me.lnklblI3_4_2_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_2_4, 2)
        Me.lnklblI3_4_2_4.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI3_4_2_4.LinkArea = New System.Windows.Forms.LinkArea(0, 8)
        Me.lnklblI3_4_2_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_2_4.Location = New System.Drawing.Point(3, 2763)
        Me.lnklblI3_4_2_4.Name = "lnklblI3_4_2_4"
        Me.lnklblI3_4_2_4.Size = New System.Drawing.Size(411, 30)
        Me.lnklblI3_4_2_4.TabIndex = 412
        Me.lnklblI3_4_2_4.Text = "I3.4.2.4 Total credit of Krishi Kalyan Cess taken I3.4.2.4= (I3.4.2.1+I3.4.2.2+I3" & _
    ".4.2.3)"
        Me.lnklblI3_4_2_4.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_3_1
        '
        Me.lnklblI3_4_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_3_1.AutoSize = True
        Me.lnklblI3_4_3_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_3_1, 2)
        Me.lnklblI3_4_3_1.LinkArea = New System.Windows.Forms.LinkArea(0, 8)
        Me.lnklblI3_4_3_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_3_1.Location = New System.Drawing.Point(3, 2815)
        Me.lnklblI3_4_3_1.Name = "lnklblI3_4_3_1"
        Me.lnklblI3_4_3_1.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_3_1.TabIndex = 420
        Me.lnklblI3_4_3_1.Text = "I3.4.3.1 for payment of Krishi Kalyan Cess on  services"
        Me.lnklblI3_4_3_1.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_3_3
        '
        Me.lnklblI3_4_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_3_3.AutoSize = True
        Me.lnklblI3_4_3_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_3_3, 2)
        Me.lnklblI3_4_3_3.LinkArea = New System.Windows.Forms.LinkArea(0, 8)
        Me.lnklblI3_4_3_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_3_3.Location = New System.Drawing.Point(3, 2884)
        Me.lnklblI3_4_3_3.Name = "lnklblI3_4_3_3"
        Me.lnklblI3_4_3_3.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_3_3.TabIndex = 434
        Me.lnklblI3_4_3_3.Text = "I3.4.3.3 Total credit of Krishi Kalyan Cess  utilised I3.4.3.3= (I3.4.3.1+I3.4.3.2" & _
    ")"
        Me.lnklblI3_4_3_3.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_2_2
        '
        Me.lnklblI3_4_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_2_2.AutoSize = True
        Me.lnklblI3_4_2_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_2_2, 2)
        Me.lnklblI3_4_2_2.LinkArea = New System.Windows.Forms.LinkArea(0, 8)
        Me.lnklblI3_4_2_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_2_2.Location = New System.Drawing.Point(3, 2711)
        Me.lnklblI3_4_2_2.Name = "lnklblI3_4_2_2"
        Me.lnklblI3_4_2_2.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_2_2.TabIndex = 398
        Me.lnklblI3_4_2_2.Text = "I3.4.2.2 as received from Input Service Distributor"
        Me.lnklblI3_4_2_2.UseCompatibleTextRendering = True
        '
        'tlp3423
        '
        Me.tlp3423.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlp3423.AutoSize = True
        Me.tlp3423.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3423, 2)
        Me.tlp3423.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3423.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3423.Controls.Add(Me.lnklblI3_4_2_3, 0, 0)
        Me.tlp3423.Controls.Add(Me.txtI3_4_2_3_Details, 1, 0)
        Me.tlp3423.Location = New System.Drawing.Point(0, 2733)
        Me.tlp3423.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3423.Name = "tlp3423"
        Me.tlp3423.RowCount = 1
        Me.tlp3423.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp3423.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlp3423.Size = New System.Drawing.Size(417, 30)
        Me.tlp3423.TabIndex = 405
        '
        'lnklblI3_4_2_3
        '
        Me.lnklblI3_4_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_2_3.AutoSize = True
        Me.lnklblI3_4_2_3.BackColor = System.Drawing.SystemColors.Control
        Me.lnklblI3_4_2_3.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklblI3_4_2_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_2_3.Location = New System.Drawing.Point(3, 0)
        Me.lnklblI3_4_2_3.Name = "lnklblI3_4_2_3"
        Me.lnklblI3_4_2_3.Size = New System.Drawing.Size(202, 30)
        Me.lnklblI3_4_2_3.TabIndex = 0
        Me.lnklblI3_4_2_3.Text = "I3.4.2.3 Any other credit taken (please specify)"
        Me.lnklblI3_4_2_3.UseCompatibleTextRendering = True
        '
        'txtI3_4_2_3_Details
        '
        Me.txtI3_4_2_3_Details.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI3_4_2_3_Details.Location = New System.Drawing.Point(211, 5)
        Me.txtI3_4_2_3_Details.MaxLength = 255
        Me.txtI3_4_2_3_Details.Name = "txtI3_4_2_3_Details"
        Me.txtI3_4_2_3_Details.Size = New System.Drawing.Size(203, 20)
        Me.txtI3_4_2_3_Details.TabIndex = 1
        '
        'ntbI3_4_1_0
        '
        Me.ntbI3_4_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_1_0.Location = New System.Drawing.Point(417, 2638)
        Me.ntbI3_4_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_0.Name = "ntbI3_4_1_0"
        Me.ntbI3_4_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_0.TabIndex = 384
        Me.ntbI3_4_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_1_1
        '
        Me.ntbI3_4_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_1_1.Location = New System.Drawing.Point(520, 2638)
        Me.ntbI3_4_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_1.Name = "ntbI3_4_1_1"
        Me.ntbI3_4_1_1.ReadOnly = True
        Me.ntbI3_4_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_1.TabIndex = 385
        Me.ntbI3_4_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_1_2
        '
        Me.ntbI3_4_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_1_2.Location = New System.Drawing.Point(623, 2638)
        Me.ntbI3_4_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_2.Name = "ntbI3_4_1_2"
        Me.ntbI3_4_1_2.ReadOnly = True
        Me.ntbI3_4_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_2.TabIndex = 386
        Me.ntbI3_4_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_1_3
        '
        Me.ntbI3_4_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_1_3.Location = New System.Drawing.Point(726, 2638)
        Me.ntbI3_4_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_3.Name = "ntbI3_4_1_3"
        Me.ntbI3_4_1_3.ReadOnly = True
        Me.ntbI3_4_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_3.TabIndex = 387
        Me.ntbI3_4_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_1_4
        '
        Me.ntbI3_4_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_1_4.Location = New System.Drawing.Point(829, 2638)
        Me.ntbI3_4_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_4.Name = "ntbI3_4_1_4"
        Me.ntbI3_4_1_4.ReadOnly = True
        Me.ntbI3_4_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_4.TabIndex = 388
        Me.ntbI3_4_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_1_5
        '
        Me.ntbI3_4_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_1_5.Location = New System.Drawing.Point(932, 2638)
        Me.ntbI3_4_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_5.Name = "ntbI3_4_1_5"
        Me.ntbI3_4_1_5.ReadOnly = True
        Me.ntbI3_4_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_1_5.TabIndex = 389
        Me.ntbI3_4_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_1_5
        '
        Me.ntbI3_4_2_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_1_5.Location = New System.Drawing.Point(932, 2682)
        Me.ntbI3_4_2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_5.Name = "ntbI3_4_2_1_5"
        Me.ntbI3_4_2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_5.TabIndex = 397
        Me.ntbI3_4_2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_1_4
        '
        Me.ntbI3_4_2_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_1_4.Location = New System.Drawing.Point(829, 2682)
        Me.ntbI3_4_2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_4.Name = "ntbI3_4_2_1_4"
        Me.ntbI3_4_2_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_4.TabIndex = 396
        Me.ntbI3_4_2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_1_3
        '
        Me.ntbI3_4_2_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_1_3.Location = New System.Drawing.Point(726, 2682)
        Me.ntbI3_4_2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_3.Name = "ntbI3_4_2_1_3"
        Me.ntbI3_4_2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_3.TabIndex = 395
        Me.ntbI3_4_2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_1_2
        '
        Me.ntbI3_4_2_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_1_2.Location = New System.Drawing.Point(623, 2682)
        Me.ntbI3_4_2_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_2.Name = "ntbI3_4_2_1_2"
        Me.ntbI3_4_2_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_2.TabIndex = 394
        Me.ntbI3_4_2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_1_1
        '
        Me.ntbI3_4_2_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_1_1.Location = New System.Drawing.Point(520, 2682)
        Me.ntbI3_4_2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_1.Name = "ntbI3_4_2_1_1"
        Me.ntbI3_4_2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_1.TabIndex = 393
        Me.ntbI3_4_2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_1_0
        '
        Me.ntbI3_4_2_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_1_0.Location = New System.Drawing.Point(417, 2682)
        Me.ntbI3_4_2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_0.Name = "ntbI3_4_2_1_0"
        Me.ntbI3_4_2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_1_0.TabIndex = 392
        Me.ntbI3_4_2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_2_0
        '
        Me.ntbI3_4_2_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_2_0.Location = New System.Drawing.Point(417, 2709)
        Me.ntbI3_4_2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_0.Name = "ntbI3_4_2_2_0"
        Me.ntbI3_4_2_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_0.TabIndex = 399
        Me.ntbI3_4_2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_2_1
        '
        Me.ntbI3_4_2_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_2_1.Location = New System.Drawing.Point(520, 2709)
        Me.ntbI3_4_2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_1.Name = "ntbI3_4_2_2_1"
        Me.ntbI3_4_2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_1.TabIndex = 400
        Me.ntbI3_4_2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_2_2
        '
        Me.ntbI3_4_2_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_2_2.Location = New System.Drawing.Point(623, 2709)
        Me.ntbI3_4_2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_2.Name = "ntbI3_4_2_2_2"
        Me.ntbI3_4_2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_2.TabIndex = 401
        Me.ntbI3_4_2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_2_3
        '
        Me.ntbI3_4_2_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_2_3.Location = New System.Drawing.Point(726, 2709)
        Me.ntbI3_4_2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_3.Name = "ntbI3_4_2_2_3"
        Me.ntbI3_4_2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_3.TabIndex = 402
        Me.ntbI3_4_2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_2_4
        '
        Me.ntbI3_4_2_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_2_4.Location = New System.Drawing.Point(829, 2709)
        Me.ntbI3_4_2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_4.Name = "ntbI3_4_2_2_4"
        Me.ntbI3_4_2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_4.TabIndex = 403
        Me.ntbI3_4_2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_2_5
        '
        Me.ntbI3_4_2_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_2_5.Location = New System.Drawing.Point(932, 2709)
        Me.ntbI3_4_2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_5.Name = "ntbI3_4_2_2_5"
        Me.ntbI3_4_2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_2_5.TabIndex = 404
        Me.ntbI3_4_2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_3_5
        '
        Me.ntbI3_4_2_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_3_5.Location = New System.Drawing.Point(932, 2737)
        Me.ntbI3_4_2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_5.Name = "ntbI3_4_2_3_5"
        Me.ntbI3_4_2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_5.TabIndex = 411
        Me.ntbI3_4_2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_3_4
        '
        Me.ntbI3_4_2_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_3_4.Location = New System.Drawing.Point(829, 2737)
        Me.ntbI3_4_2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_4.Name = "ntbI3_4_2_3_4"
        Me.ntbI3_4_2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_4.TabIndex = 410
        Me.ntbI3_4_2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_3_3
        '
        Me.ntbI3_4_2_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_3_3.Location = New System.Drawing.Point(726, 2737)
        Me.ntbI3_4_2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_3.Name = "ntbI3_4_2_3_3"
        Me.ntbI3_4_2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_3.TabIndex = 409
        Me.ntbI3_4_2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_3_2
        '
        Me.ntbI3_4_2_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_3_2.Location = New System.Drawing.Point(623, 2737)
        Me.ntbI3_4_2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_2.Name = "ntbI3_4_2_3_2"
        Me.ntbI3_4_2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_2.TabIndex = 408
        Me.ntbI3_4_2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_3_1
        '
        Me.ntbI3_4_2_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_3_1.Location = New System.Drawing.Point(520, 2737)
        Me.ntbI3_4_2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_1.Name = "ntbI3_4_2_3_1"
        Me.ntbI3_4_2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_1.TabIndex = 407
        Me.ntbI3_4_2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_3_0
        '
        Me.ntbI3_4_2_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_3_0.Location = New System.Drawing.Point(417, 2737)
        Me.ntbI3_4_2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_0.Name = "ntbI3_4_2_3_0"
        Me.ntbI3_4_2_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_3_0.TabIndex = 406
        Me.ntbI3_4_2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_4_0
        '
        Me.ntbI3_4_2_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_4_0.Location = New System.Drawing.Point(417, 2767)
        Me.ntbI3_4_2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_0.Name = "ntbI3_4_2_4_0"
        Me.ntbI3_4_2_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_0.TabIndex = 413
        Me.ntbI3_4_2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_4_1
        '
        Me.ntbI3_4_2_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_4_1.Location = New System.Drawing.Point(520, 2767)
        Me.ntbI3_4_2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_1.Name = "ntbI3_4_2_4_1"
        Me.ntbI3_4_2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_1.TabIndex = 414
        Me.ntbI3_4_2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_4_2
        '
        Me.ntbI3_4_2_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_4_2.Location = New System.Drawing.Point(623, 2767)
        Me.ntbI3_4_2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_2.Name = "ntbI3_4_2_4_2"
        Me.ntbI3_4_2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_2.TabIndex = 415
        Me.ntbI3_4_2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_4_3
        '
        Me.ntbI3_4_2_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_4_3.Location = New System.Drawing.Point(726, 2767)
        Me.ntbI3_4_2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_3.Name = "ntbI3_4_2_4_3"
        Me.ntbI3_4_2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_3.TabIndex = 416
        Me.ntbI3_4_2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_4_4
        '
        Me.ntbI3_4_2_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_4_4.Location = New System.Drawing.Point(829, 2767)
        Me.ntbI3_4_2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_4.Name = "ntbI3_4_2_4_4"
        Me.ntbI3_4_2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_4.TabIndex = 417
        Me.ntbI3_4_2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_2_4_5
        '
        Me.ntbI3_4_2_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_2_4_5.Location = New System.Drawing.Point(932, 2767)
        Me.ntbI3_4_2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_2_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_5.Name = "ntbI3_4_2_4_5"
        Me.ntbI3_4_2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_2_4_5.TabIndex = 418
        Me.ntbI3_4_2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_1_5
        '
        Me.ntbI3_4_3_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_1_5.Location = New System.Drawing.Point(932, 2813)
        Me.ntbI3_4_3_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_5.Name = "ntbI3_4_3_1_5"
        Me.ntbI3_4_3_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_5.TabIndex = 426
        Me.ntbI3_4_3_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_1_4
        '
        Me.ntbI3_4_3_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_1_4.Location = New System.Drawing.Point(829, 2813)
        Me.ntbI3_4_3_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_4.Name = "ntbI3_4_3_1_4"
        Me.ntbI3_4_3_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_4.TabIndex = 425
        Me.ntbI3_4_3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_1_3
        '
        Me.ntbI3_4_3_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_1_3.Location = New System.Drawing.Point(726, 2813)
        Me.ntbI3_4_3_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_3.Name = "ntbI3_4_3_1_3"
        Me.ntbI3_4_3_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_3.TabIndex = 424
        Me.ntbI3_4_3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_1_2
        '
        Me.ntbI3_4_3_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_1_2.Location = New System.Drawing.Point(623, 2813)
        Me.ntbI3_4_3_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_2.Name = "ntbI3_4_3_1_2"
        Me.ntbI3_4_3_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_2.TabIndex = 423
        Me.ntbI3_4_3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_1_1
        '
        Me.ntbI3_4_3_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_1_1.Location = New System.Drawing.Point(520, 2813)
        Me.ntbI3_4_3_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_1.Name = "ntbI3_4_3_1_1"
        Me.ntbI3_4_3_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_1.TabIndex = 422
        Me.ntbI3_4_3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_1_0
        '
        Me.ntbI3_4_3_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_1_0.Location = New System.Drawing.Point(417, 2813)
        Me.ntbI3_4_3_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_0.Name = "ntbI3_4_3_1_0"
        Me.ntbI3_4_3_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_1_0.TabIndex = 421
        Me.ntbI3_4_3_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_2_0
        '
        Me.ntbI3_4_3_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_2_0.Location = New System.Drawing.Point(417, 2847)
        Me.ntbI3_4_3_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_0.Name = "ntbI3_4_3_2_0"
        Me.ntbI3_4_3_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_0.TabIndex = 428
        Me.ntbI3_4_3_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_2_1
        '
        Me.ntbI3_4_3_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_2_1.Location = New System.Drawing.Point(520, 2847)
        Me.ntbI3_4_3_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_1.Name = "ntbI3_4_3_2_1"
        Me.ntbI3_4_3_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_1.TabIndex = 429
        Me.ntbI3_4_3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_2_2
        '
        Me.ntbI3_4_3_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_2_2.Location = New System.Drawing.Point(623, 2847)
        Me.ntbI3_4_3_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_2.Name = "ntbI3_4_3_2_2"
        Me.ntbI3_4_3_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_2.TabIndex = 430
        Me.ntbI3_4_3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_2_3
        '
        Me.ntbI3_4_3_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_2_3.Location = New System.Drawing.Point(726, 2847)
        Me.ntbI3_4_3_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_3.Name = "ntbI3_4_3_2_3"
        Me.ntbI3_4_3_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_3.TabIndex = 431
        Me.ntbI3_4_3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_2_4
        '
        Me.ntbI3_4_3_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_2_4.Location = New System.Drawing.Point(829, 2847)
        Me.ntbI3_4_3_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_4.Name = "ntbI3_4_3_2_4"
        Me.ntbI3_4_3_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_4.TabIndex = 432
        Me.ntbI3_4_3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_2_5
        '
        Me.ntbI3_4_3_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_2_5.Location = New System.Drawing.Point(932, 2847)
        Me.ntbI3_4_3_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_5.Name = "ntbI3_4_3_2_5"
        Me.ntbI3_4_3_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_2_5.TabIndex = 433
        Me.ntbI3_4_3_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_3_5
        '
        Me.ntbI3_4_3_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_3_5.Location = New System.Drawing.Point(932, 2882)
        Me.ntbI3_4_3_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_5.Name = "ntbI3_4_3_3_5"
        Me.ntbI3_4_3_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_5.TabIndex = 440
        Me.ntbI3_4_3_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_3_4
        '
        Me.ntbI3_4_3_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_3_4.Location = New System.Drawing.Point(829, 2882)
        Me.ntbI3_4_3_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_4.Name = "ntbI3_4_3_3_4"
        Me.ntbI3_4_3_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_4.TabIndex = 439
        Me.ntbI3_4_3_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_3_3
        '
        Me.ntbI3_4_3_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_3_3.Location = New System.Drawing.Point(726, 2882)
        Me.ntbI3_4_3_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_3.Name = "ntbI3_4_3_3_3"
        Me.ntbI3_4_3_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_3.TabIndex = 438
        Me.ntbI3_4_3_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_3_2
        '
        Me.ntbI3_4_3_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_3_2.Location = New System.Drawing.Point(623, 2882)
        Me.ntbI3_4_3_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_2.Name = "ntbI3_4_3_3_2"
        Me.ntbI3_4_3_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_2.TabIndex = 437
        Me.ntbI3_4_3_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_3_1
        '
        Me.ntbI3_4_3_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_3_1.Location = New System.Drawing.Point(520, 2882)
        Me.ntbI3_4_3_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_1.Name = "ntbI3_4_3_3_1"
        Me.ntbI3_4_3_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_1.TabIndex = 436
        Me.ntbI3_4_3_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_3_3_0
        '
        Me.ntbI3_4_3_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_3_3_0.Location = New System.Drawing.Point(417, 2882)
        Me.ntbI3_4_3_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_3_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_0.Name = "ntbI3_4_3_3_0"
        Me.ntbI3_4_3_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_3_3_0.TabIndex = 435
        Me.ntbI3_4_3_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_4_0
        '
        Me.ntbI3_4_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_4_0.Location = New System.Drawing.Point(417, 2909)
        Me.ntbI3_4_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_0.Name = "ntbI3_4_4_0"
        Me.ntbI3_4_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_0.TabIndex = 442
        Me.ntbI3_4_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_4_1
        '
        Me.ntbI3_4_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_4_1.Location = New System.Drawing.Point(520, 2909)
        Me.ntbI3_4_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_1.Name = "ntbI3_4_4_1"
        Me.ntbI3_4_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_1.TabIndex = 443
        Me.ntbI3_4_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_4_2
        '
        Me.ntbI3_4_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_4_2.Location = New System.Drawing.Point(623, 2909)
        Me.ntbI3_4_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_2.Name = "ntbI3_4_4_2"
        Me.ntbI3_4_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_2.TabIndex = 444
        Me.ntbI3_4_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_4_3
        '
        Me.ntbI3_4_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_4_3.Location = New System.Drawing.Point(726, 2909)
        Me.ntbI3_4_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_3.Name = "ntbI3_4_4_3"
        Me.ntbI3_4_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_3.TabIndex = 445
        Me.ntbI3_4_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_4_4
        '
        Me.ntbI3_4_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
    End Sub
End Class
