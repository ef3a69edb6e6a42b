Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'ntbB2_13_1
        '
        Me.ntbB2_13_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_1.Location = New System.Drawing.Point(292, 628)
        Me.ntbB2_13_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_1.Name = "ntbB2_13_1"
        Me.ntbB2_13_1.ReadOnly = True
        Me.ntbB2_13_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_1.TabIndex = 64
        Me.ntbB2_13_1.TabStop = False
        Me.ntbB2_13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_1
        '
        Me.ntbB2_12_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_1.Location = New System.Drawing.Point(292, 573)
        Me.ntbB2_12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_1.Name = "ntbB2_12_1"
        Me.ntbB2_12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_1.TabIndex = 63
        Me.ntbB2_12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_1
        '
        Me.ntbB2_11_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_1.Location = New System.Drawing.Point(292, 531)
        Me.ntbB2_11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_1.Name = "ntbB2_11_1"
        Me.ntbB2_11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_1.TabIndex = 62
        Me.ntbB2_11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_5
        '
        Me.ntbB2_14_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_5.Location = New System.Drawing.Point(704, 671)
        Me.ntbB2_14_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_5.Name = "ntbB2_14_5"
        Me.ntbB2_14_5.ReadOnly = True
        Me.ntbB2_14_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_5.TabIndex = 141
        Me.ntbB2_14_5.TabStop = False
        Me.ntbB2_14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_5
        '
        Me.ntbB2_13_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_5.Location = New System.Drawing.Point(704, 628)
        Me.ntbB2_13_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_5.Name = "ntbB2_13_5"
        Me.ntbB2_13_5.ReadOnly = True
        Me.ntbB2_13_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_5.TabIndex = 140
        Me.ntbB2_13_5.TabStop = False
        Me.ntbB2_13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_5
        '
        Me.ntbB2_12_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_5.Location = New System.Drawing.Point(704, 573)
        Me.ntbB2_12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_5.Name = "ntbB2_12_5"
        Me.ntbB2_12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_5.TabIndex = 139
        Me.ntbB2_12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_5
        '
        Me.ntbB2_11_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_5.Location = New System.Drawing.Point(704, 531)
        Me.ntbB2_11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_5.Name = "ntbB2_11_5"
        Me.ntbB2_11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_5.TabIndex = 138
        Me.ntbB2_11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_4
        '
        Me.ntbB2_11_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_4.Location = New System.Drawing.Point(601, 531)
        Me.ntbB2_11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_4.Name = "ntbB2_11_4"
        Me.ntbB2_11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_4.TabIndex = 119
        Me.ntbB2_11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_4
        '
        Me.ntbB2_12_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_4.Location = New System.Drawing.Point(601, 573)
        Me.ntbB2_12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_4.Name = "ntbB2_12_4"
        Me.ntbB2_12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_4.TabIndex = 120
        Me.ntbB2_12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_4
        '
        Me.ntbB2_13_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_4.Location = New System.Drawing.Point(601, 628)
        Me.ntbB2_13_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_4.Name = "ntbB2_13_4"
        Me.ntbB2_13_4.ReadOnly = True
        Me.ntbB2_13_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_4.TabIndex = 121
        Me.ntbB2_13_4.TabStop = False
        Me.ntbB2_13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_3
        '
        Me.ntbB2_11_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_3.Location = New System.Drawing.Point(498, 531)
        Me.ntbB2_11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_3.Name = "ntbB2_11_3"
        Me.ntbB2_11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_3.TabIndex = 100
        Me.ntbB2_11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_4
        '
        Me.ntbB2_14_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_4.Location = New System.Drawing.Point(601, 671)
        Me.ntbB2_14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_4.Name = "ntbB2_14_4"
        Me.ntbB2_14_4.ReadOnly = True
        Me.ntbB2_14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_4.TabIndex = 122
        Me.ntbB2_14_4.TabStop = False
        Me.ntbB2_14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_2
        '
        Me.ntbB2_11_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_2.Location = New System.Drawing.Point(395, 531)
        Me.ntbB2_11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_2.Name = "ntbB2_11_2"
        Me.ntbB2_11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_2.TabIndex = 81
        Me.ntbB2_11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_3
        '
        Me.ntbB2_12_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_3.Location = New System.Drawing.Point(498, 573)
        Me.ntbB2_12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_3.Name = "ntbB2_12_3"
        Me.ntbB2_12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_3.TabIndex = 101
        Me.ntbB2_12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_0
        '
        Me.ntbB2_14_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_0.Location = New System.Drawing.Point(188, 671)
        Me.ntbB2_14_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_0.Name = "ntbB2_14_0"
        Me.ntbB2_14_0.ReadOnly = True
        Me.ntbB2_14_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_14_0.TabIndex = 37
        Me.ntbB2_14_0.TabStop = False
        Me.ntbB2_14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_3
        '
        Me.ntbB2_13_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_3.Location = New System.Drawing.Point(498, 628)
        Me.ntbB2_13_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_3.Name = "ntbB2_13_3"
        Me.ntbB2_13_3.ReadOnly = True
        Me.ntbB2_13_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_3.TabIndex = 102
        Me.ntbB2_13_3.TabStop = False
        Me.ntbB2_13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_0
        '
        Me.ntbB2_13_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_0.Location = New System.Drawing.Point(188, 628)
        Me.ntbB2_13_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_0.Name = "ntbB2_13_0"
        Me.ntbB2_13_0.ReadOnly = True
        Me.ntbB2_13_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_13_0.TabIndex = 35
        Me.ntbB2_13_0.TabStop = False
        Me.ntbB2_13_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_2
        '
        Me.ntbB2_12_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_2.Location = New System.Drawing.Point(395, 573)
        Me.ntbB2_12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_2.Name = "ntbB2_12_2"
        Me.ntbB2_12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_2.TabIndex = 82
        Me.ntbB2_12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_0
        '
        Me.ntbB2_12_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_0.Location = New System.Drawing.Point(188, 573)
        Me.ntbB2_12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_0.Name = "ntbB2_12_0"
        Me.ntbB2_12_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_12_0.TabIndex = 33
        Me.ntbB2_12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_3
        '
        Me.ntbB2_14_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_3.Location = New System.Drawing.Point(498, 671)
        Me.ntbB2_14_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_3.Name = "ntbB2_14_3"
        Me.ntbB2_14_3.ReadOnly = True
        Me.ntbB2_14_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_3.TabIndex = 103
        Me.ntbB2_14_3.TabStop = False
        Me.ntbB2_14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_0
        '
        Me.ntbB2_11_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_0.Location = New System.Drawing.Point(188, 531)
        Me.ntbB2_11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_0.Name = "ntbB2_11_0"
        Me.ntbB2_11_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_11_0.TabIndex = 31
        Me.ntbB2_11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_2
        '
        Me.ntbB2_13_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_2.Location = New System.Drawing.Point(395, 628)
        Me.ntbB2_13_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_2.Name = "ntbB2_13_2"
        Me.ntbB2_13_2.ReadOnly = True
        Me.ntbB2_13_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_2.TabIndex = 83
        Me.ntbB2_13_2.TabStop = False
        Me.ntbB2_13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_11
        '
        Me.lnklblB2_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_11.AutoSize = True
        Me.lnklblB2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_11.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_11.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_11.Location = New System.Drawing.Point(3, 526)
        Me.lnklblB2_11.Name = "lnklblB2_11"
        Me.lnklblB2_11.Size = New System.Drawing.Size(182, 30)
        Me.lnklblB2_11.TabIndex = 30
        Me.lnklblB2_11.Text = "B2.11 Amount claimed as abatement"
        Me.lnklblB2_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_11.UseCompatibleTextRendering = True
        '
        'ntbB2_10_total
        '
        Me.ntbB2_10_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_total.Location = New System.Drawing.Point(807, 501)
        Me.ntbB2_10_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_10_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_total.Name = "ntbB2_10_total"
        Me.ntbB2_10_total.ReadOnly = True
        Me.ntbB2_10_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_total.TabIndex = 156
        Me.ntbB2_10_total.TabStop = False
        Me.ntbB2_10_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_total
        '
        Me.ntbB2_9_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_total.Location = New System.Drawing.Point(807, 471)
        Me.ntbB2_9_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_9_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_total.Name = "ntbB2_9_total"
        Me.ntbB2_9_total.ReadOnly = True
        Me.ntbB2_9_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_total.TabIndex = 155
        Me.ntbB2_9_total.TabStop = False
        Me.ntbB2_9_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_total
        '
        Me.ntbB2_8_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_total.Location = New System.Drawing.Point(807, 435)
        Me.ntbB2_8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_8_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_total.Name = "ntbB2_8_total"
        Me.ntbB2_8_total.ReadOnly = True
        Me.ntbB2_8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_total.TabIndex = 154
        Me.ntbB2_8_total.TabStop = False
        Me.ntbB2_8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_total
        '
        Me.ntbB2_7_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_total.Location = New System.Drawing.Point(807, 393)
        Me.ntbB2_7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_7_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_total.Name = "ntbB2_7_total"
        Me.ntbB2_7_total.ReadOnly = True
        Me.ntbB2_7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_total.TabIndex = 153
        Me.ntbB2_7_total.TabStop = False
        Me.ntbB2_7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_2
        '
        Me.ntbB2_14_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_2.Location = New System.Drawing.Point(395, 671)
        Me.ntbB2_14_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_2.Name = "ntbB2_14_2"
        Me.ntbB2_14_2.ReadOnly = True
        Me.ntbB2_14_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_2.TabIndex = 84
        Me.ntbB2_14_2.TabStop = False
        Me.ntbB2_14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_total
        '
        Me.ntbB2_6_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_total.Location = New System.Drawing.Point(807, 351)
        Me.ntbB2_6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_6_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_total.Name = "ntbB2_6_total"
        Me.ntbB2_6_total.ReadOnly = True
        Me.ntbB2_6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_total.TabIndex = 152
        Me.ntbB2_6_total.TabStop = False
        Me.ntbB2_6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_1
        '
        Me.ntbB2_10_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_1.Location = New System.Drawing.Point(292, 501)
        Me.ntbB2_10_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_1.Name = "ntbB2_10_1"
        Me.ntbB2_10_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_1.TabIndex = 61
        Me.ntbB2_10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_1
        '
        Me.ntbB2_9_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_1.Location = New System.Drawing.Point(292, 471)
        Me.ntbB2_9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_1.Name = "ntbB2_9_1"
        Me.ntbB2_9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_1.TabIndex = 60
        Me.ntbB2_9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_1
        '
        Me.ntbB2_8_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_1.Location = New System.Drawing.Point(292, 435)
        Me.ntbB2_8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_1.Name = "ntbB2_8_1"
        Me.ntbB2_8_1.ReadOnly = True
        Me.ntbB2_8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_1.TabIndex = 59
        Me.ntbB2_8_1.TabStop = False
        Me.ntbB2_8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_1
        '
        Me.ntbB2_7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_1.Location = New System.Drawing.Point(292, 393)
        Me.ntbB2_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_1.Name = "ntbB2_7_1"
        Me.ntbB2_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_1.TabIndex = 58
        Me.ntbB2_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_1
        '
        Me.ntbB2_6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_1.Location = New System.Drawing.Point(292, 351)
        Me.ntbB2_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_1.Name = "ntbB2_6_1"
        Me.ntbB2_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_1.TabIndex = 57
        Me.ntbB2_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_total
        '
        Me.ntbB2_5_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_total.Location = New System.Drawing.Point(807, 309)
        Me.ntbB2_5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_5_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_total.Name = "ntbB2_5_total"
        Me.ntbB2_5_total.ReadOnly = True
        Me.ntbB2_5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_total.TabIndex = 151
        Me.ntbB2_5_total.TabStop = False
        Me.ntbB2_5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_0
        '
        Me.ntbB2_10_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_0.Location = New System.Drawing.Point(188, 501)
        Me.ntbB2_10_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_0.Name = "ntbB2_10_0"
        Me.ntbB2_10_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_10_0.TabIndex = 29
        Me.ntbB2_10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_5
        '
        Me.ntbB2_10_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_5.Location = New System.Drawing.Point(704, 501)
        Me.ntbB2_10_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_5.Name = "ntbB2_10_5"
        Me.ntbB2_10_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_5.TabIndex = 137
        Me.ntbB2_10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_5
        '
        Me.ntbB2_7_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_5.Location = New System.Drawing.Point(704, 393)
        Me.ntbB2_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_5.Name = "ntbB2_7_5"
        Me.ntbB2_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_5.TabIndex = 134
        Me.ntbB2_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_5
        '
        Me.ntbB2_9_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_5.Location = New System.Drawing.Point(704, 471)
        Me.ntbB2_9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_5.Name = "ntbB2_9_5"
        Me.ntbB2_9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_5.TabIndex = 136
        Me.ntbB2_9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_5
        '
        Me.ntbB2_6_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_5.Location = New System.Drawing.Point(704, 351)
        Me.ntbB2_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_5.Name = "ntbB2_6_5"
        Me.ntbB2_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_5.TabIndex = 133
        Me.ntbB2_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_5
        '
        Me.ntbB2_8_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_5.Location = New System.Drawing.Point(704, 435)
        Me.ntbB2_8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_5.Name = "ntbB2_8_5"
        Me.ntbB2_8_5.ReadOnly = True
        Me.ntbB2_8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_5.TabIndex = 135
        Me.ntbB2_8_5.TabStop = False
        Me.ntbB2_8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_5
        '
        Me.ntbB2_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_5.Location = New System.Drawing.Point(704, 309)
        Me.ntbB2_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_5.Name = "ntbB2_5_5"
        Me.ntbB2_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_5.TabIndex = 132
        Me.ntbB2_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_4
        '
        Me.ntbB2_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_4.Location = New System.Drawing.Point(601, 309)
        Me.ntbB2_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_4.Name = "ntbB2_5_4"
        Me.ntbB2_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_4.TabIndex = 113
        Me.ntbB2_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_3
        '
        Me.ntbB2_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_3.Location = New System.Drawing.Point(498, 309)
        Me.ntbB2_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_3.Name = "ntbB2_5_3"
        Me.ntbB2_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_3.TabIndex = 94
        Me.ntbB2_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_4
        '
        Me.ntbB2_7_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_4.Location = New System.Drawing.Point(601, 393)
        Me.ntbB2_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_4.Name = "ntbB2_7_4"
        Me.ntbB2_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_4.TabIndex = 115
        Me.ntbB2_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_4
        '
        Me.ntbB2_10_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_4.Location = New System.Drawing.Point(601, 501)
        Me.ntbB2_10_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_4.Name = "ntbB2_10_4"
        Me.ntbB2_10_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_4.TabIndex = 118
        Me.ntbB2_10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_4
        '
        Me.ntbB2_6_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_4.Location = New System.Drawing.Point(601, 351)
        Me.ntbB2_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_4.Name = "ntbB2_6_4"
        Me.ntbB2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_4.TabIndex = 114
        Me.ntbB2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_2
        '
        Me.ntbB2_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_2.Location = New System.Drawing.Point(395, 309)
        Me.ntbB2_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_2.Name = "ntbB2_5_2"
        Me.ntbB2_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_2.TabIndex = 75
        Me.ntbB2_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_10
        '
        Me.lnklblB2_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_10.AutoSize = True
        Me.lnklblB2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_10.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_10.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_10.Location = New System.Drawing.Point(3, 496)
        Me.lnklblB2_10.Name = "lnklblB2_10"
        Me.lnklblB2_10.Size = New System.Drawing.Size(182, 30)
        Me.lnklblB2_10.TabIndex = 28
        Me.lnklblB2_10.Text = "B2.10 Amount charged as Pure Agent"
        Me.lnklblB2_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_10.UseCompatibleTextRendering = True
        '
        'ntbB2_9_4
        '
        Me.ntbB2_9_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_4.Location = New System.Drawing.Point(601, 471)
        Me.ntbB2_9_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_4.Name = "ntbB2_9_4"
        Me.ntbB2_9_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_4.TabIndex = 117
        Me.ntbB2_9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_9
        '
        Me.lnklblB2_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_9.AutoSize = True
        Me.lnklblB2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_9.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_9.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_9.Location = New System.Drawing.Point(3, 466)
        Me.lnklblB2_9.Name = "lnklblB2_9"
        Me.lnklblB2_9.Size = New System.Drawing.Size(182, 30)
        Me.lnklblB2_9.TabIndex = 26
        Me.lnklblB2_9.Text = "B2.9 Amount paid for exempted services received or to be received"
        Me.lnklblB2_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_9.UseCompatibleTextRendering = True
        '
        'ntbB2_8_4
        '
        Me.ntbB2_8_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_4.Location = New System.Drawing.Point(601, 435)
        Me.ntbB2_8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_4.Name = "ntbB2_8_4"
        Me.ntbB2_8_4.ReadOnly = True
        Me.ntbB2_8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_4.TabIndex = 116
        Me.ntbB2_8_4.TabStop = False
        Me.ntbB2_8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_3
        '
        Me.ntbB2_7_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_3.Location = New System.Drawing.Point(498, 393)
        Me.ntbB2_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_3.Name = "ntbB2_7_3"
        Me.ntbB2_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_3.TabIndex = 96
        Me.ntbB2_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_3
        '
        Me.ntbB2_6_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_3.Location = New System.Drawing.Point(498, 351)
        Me.ntbB2_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_3.Name = "ntbB2_6_3"
        Me.ntbB2_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_3.TabIndex = 95
        Me.ntbB2_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_3
        '
        Me.ntbB2_10_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_3.Location = New System.Drawing.Point(498, 501)
        Me.ntbB2_10_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_3.Name = "ntbB2_10_3"
        Me.ntbB2_10_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_3.TabIndex = 99
        Me.ntbB2_10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_0
        '
        Me.ntbB2_9_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_0.Location = New System.Drawing.Point(188, 471)
    End Sub
End Class
