Partial Class Form5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        'ntbB2_9_0
        '
        Me.ntbB2_9_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_0.Name = "ntbB2_9_0"
        Me.ntbB2_9_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_9_0.TabIndex = 27
        Me.ntbB2_9_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_0
        '
        Me.ntbB2_8_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_0.Location = New System.Drawing.Point(188, 435)
        Me.ntbB2_8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_0.Name = "ntbB2_8_0"
        Me.ntbB2_8_0.ReadOnly = True
        Me.ntbB2_8_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_8_0.TabIndex = 25
        Me.ntbB2_8_0.TabStop = False
        Me.ntbB2_8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_0
        '
        Me.ntbB2_7_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_0.Location = New System.Drawing.Point(188, 393)
        Me.ntbB2_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_0.Name = "ntbB2_7_0"
        Me.ntbB2_7_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_7_0.TabIndex = 23
        Me.ntbB2_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_2
        '
        Me.ntbB2_7_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_2.Location = New System.Drawing.Point(395, 393)
        Me.ntbB2_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_2.Name = "ntbB2_7_2"
        Me.ntbB2_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_2.TabIndex = 77
        Me.ntbB2_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_2
        '
        Me.ntbB2_6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_2.Location = New System.Drawing.Point(395, 351)
        Me.ntbB2_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_2.Name = "ntbB2_6_2"
        Me.ntbB2_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_2.TabIndex = 76
        Me.ntbB2_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_3
        '
        Me.ntbB2_9_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_3.Location = New System.Drawing.Point(498, 471)
        Me.ntbB2_9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_3.Name = "ntbB2_9_3"
        Me.ntbB2_9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_3.TabIndex = 98
        Me.ntbB2_9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_0
        '
        Me.ntbB2_6_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_6_0.Location = New System.Drawing.Point(188, 351)
        Me.ntbB2_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_0.Name = "ntbB2_6_0"
        Me.ntbB2_6_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_6_0.TabIndex = 21
        Me.ntbB2_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_3
        '
        Me.ntbB2_8_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_3.Location = New System.Drawing.Point(498, 435)
        Me.ntbB2_8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_3.Name = "ntbB2_8_3"
        Me.ntbB2_8_3.ReadOnly = True
        Me.ntbB2_8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_3.TabIndex = 97
        Me.ntbB2_8_3.TabStop = False
        Me.ntbB2_8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_2
        '
        Me.ntbB2_10_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_10_2.Location = New System.Drawing.Point(395, 501)
        Me.ntbB2_10_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_10_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_2.Name = "ntbB2_10_2"
        Me.ntbB2_10_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_2.TabIndex = 80
        Me.ntbB2_10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_8
        '
        Me.lnklblB2_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_8.AutoSize = True
        Me.lnklblB2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_8.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_8.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_8.Location = New System.Drawing.Point(3, 424)
        Me.lnklblB2_8.Name = "lnklblB2_8"
        Me.lnklblB2_8.Size = New System.Drawing.Size(182, 42)
        Me.lnklblB2_8.TabIndex = 24
        Me.lnklblB2_8.Text = "B2.8 Gross Taxable Amount  " & Global.Microsoft.VisualBasic.ChrW(10) & "B2.8 = ( B2.1 + B2.2 + B2." & _
    "3 + B2.4 + B2.5 + B2.6 + B2.7)"
        Me.lnklblB2_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_8.UseCompatibleTextRendering = True
        '
        'lnklblB2_7
        '
        Me.lnklblB2_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_7.AutoSize = True
        Me.lnklblB2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_7.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_7.Location = New System.Drawing.Point(3, 382)
        Me.lnklblB2_7.Name = "lnklblB2_7"
        Me.lnklblB2_7.Size = New System.Drawing.Size(182, 42)
        Me.lnklblB2_7.TabIndex = 22
        Me.lnklblB2_7.Text = "B2.7 Amount on which Service Tax is payable under partial reverse charge"
        Me.lnklblB2_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_7.UseCompatibleTextRendering = True
        '
        'ntbB2_4_total
        '
        Me.ntbB2_4_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_total.Location = New System.Drawing.Point(807, 267)
        Me.ntbB2_4_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_4_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_total.Name = "ntbB2_4_total"
        Me.ntbB2_4_total.ReadOnly = True
        Me.ntbB2_4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_total.TabIndex = 150
        Me.ntbB2_4_total.TabStop = False
        Me.ntbB2_4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_total
        '
        Me.ntbB2_3_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_total.Location = New System.Drawing.Point(807, 206)
        Me.ntbB2_3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_3_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_total.Name = "ntbB2_3_total"
        Me.ntbB2_3_total.ReadOnly = True
        Me.ntbB2_3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_total.TabIndex = 149
        Me.ntbB2_3_total.TabStop = False
        Me.ntbB2_3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_total
        '
        Me.ntbB2_2_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_total.Location = New System.Drawing.Point(807, 138)
        Me.ntbB2_2_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_2_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_total.Name = "ntbB2_2_total"
        Me.ntbB2_2_total.ReadOnly = True
        Me.ntbB2_2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_total.TabIndex = 148
        Me.ntbB2_2_total.TabStop = False
        Me.ntbB2_2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_total
        '
        Me.ntbB2_1_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_total.Location = New System.Drawing.Point(807, 98)
        Me.ntbB2_1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_1_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_total.Name = "ntbB2_1_total"
        Me.ntbB2_1_total.ReadOnly = True
        Me.ntbB2_1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_total.TabIndex = 147
        Me.ntbB2_1_total.TabStop = False
        Me.ntbB2_1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_4_1
        '
        Me.ntbB2_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_1.Location = New System.Drawing.Point(292, 267)
        Me.ntbB2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_1.Name = "ntbB2_4_1"
        Me.ntbB2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_1.TabIndex = 55
        Me.ntbB2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_2
        '
        Me.ntbB2_9_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_9_2.Location = New System.Drawing.Point(395, 471)
        Me.ntbB2_9_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_9_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_2.Name = "ntbB2_9_2"
        Me.ntbB2_9_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_2.TabIndex = 79
        Me.ntbB2_9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_1
        '
        Me.ntbB2_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_1.Location = New System.Drawing.Point(292, 138)
        Me.ntbB2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_1.Name = "ntbB2_2_1"
        Me.ntbB2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_1.TabIndex = 53
        Me.ntbB2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_2
        '
        Me.ntbB2_8_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_8_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_2.Location = New System.Drawing.Point(395, 435)
        Me.ntbB2_8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_2.Name = "ntbB2_8_2"
        Me.ntbB2_8_2.ReadOnly = True
        Me.ntbB2_8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_2.TabIndex = 78
        Me.ntbB2_8_2.TabStop = False
        Me.ntbB2_8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_1
        '
        Me.ntbB2_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_1.Location = New System.Drawing.Point(292, 98)
        Me.ntbB2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_1.Name = "ntbB2_1_1"
        Me.ntbB2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_1.TabIndex = 52
        Me.ntbB2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_4
        '
        Me.lnklblB2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_4.AutoSize = True
        Me.lnklblB2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_4.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_4.Location = New System.Drawing.Point(3, 256)
        Me.lnklblB2_4.Name = "lnklblB2_4"
        Me.lnklblB2_4.Size = New System.Drawing.Size(182, 42)
        Me.lnklblB2_4.TabIndex = 16
        Me.lnklblB2_4.Text = "B2.4 Money equivalent of other considerations paid, if any, in a form other than m" & _
    "oney"
        Me.lnklblB2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_4.UseCompatibleTextRendering = True
        '
        'ntbB2_4_5
        '
        Me.ntbB2_4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_5.Location = New System.Drawing.Point(704, 267)
        Me.ntbB2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_5.Name = "ntbB2_4_5"
        Me.ntbB2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_5.TabIndex = 131
        Me.ntbB2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_4
        '
        Me.ntbB2_3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_4.Location = New System.Drawing.Point(601, 206)
        Me.ntbB2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_4.Name = "ntbB2_3_4"
        Me.ntbB2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_4.TabIndex = 111
        Me.ntbB2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_5
        '
        Me.ntbB2_3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_5.Location = New System.Drawing.Point(704, 206)
        Me.ntbB2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_5.Name = "ntbB2_3_5"
        Me.ntbB2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_5.TabIndex = 130
        Me.ntbB2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_5
        '
        Me.ntbB2_2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_5.Location = New System.Drawing.Point(704, 138)
        Me.ntbB2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_5.Name = "ntbB2_2_5"
        Me.ntbB2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_5.TabIndex = 129
        Me.ntbB2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_5
        '
        Me.ntbB2_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_5.Location = New System.Drawing.Point(704, 98)
        Me.ntbB2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_5.Name = "ntbB2_1_5"
        Me.ntbB2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_5.TabIndex = 128
        Me.ntbB2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_0
        '
        Me.ntbB2_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_0.Location = New System.Drawing.Point(188, 309)
        Me.ntbB2_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_0.Name = "ntbB2_5_0"
        Me.ntbB2_5_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_5_0.TabIndex = 19
        Me.ntbB2_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_3
        '
        Me.ntbB2_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_3.Location = New System.Drawing.Point(498, 138)
        Me.ntbB2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_3.Name = "ntbB2_2_3"
        Me.ntbB2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_3.TabIndex = 91
        Me.ntbB2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_2
        '
        Me.ntbB2_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_2.Location = New System.Drawing.Point(395, 98)
        Me.ntbB2_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_2.Name = "ntbB2_1_2"
        Me.ntbB2_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_2.TabIndex = 71
        Me.ntbB2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_4
        '
        Me.ntbB2_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_4.Location = New System.Drawing.Point(601, 98)
        Me.ntbB2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_4.Name = "ntbB2_1_4"
        Me.ntbB2_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_4.TabIndex = 109
        Me.ntbB2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_4_4
        '
        Me.ntbB2_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_4.Location = New System.Drawing.Point(601, 267)
        Me.ntbB2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_4.Name = "ntbB2_4_4"
        Me.ntbB2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_4.TabIndex = 112
        Me.ntbB2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_4_0
        '
        Me.ntbB2_4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_0.Location = New System.Drawing.Point(188, 267)
        Me.ntbB2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_0.Name = "ntbB2_4_0"
        Me.ntbB2_4_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_4_0.TabIndex = 17
        Me.ntbB2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_0
        '
        Me.ntbB2_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_0.Location = New System.Drawing.Point(188, 206)
        Me.ntbB2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_0.Name = "ntbB2_3_0"
        Me.ntbB2_3_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_3_0.TabIndex = 15
        Me.ntbB2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_6
        '
        Me.lnklblB2_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_6.AutoSize = True
        Me.lnklblB2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_6.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_6.Location = New System.Drawing.Point(3, 340)
        Me.lnklblB2_6.Name = "lnklblB2_6"
        Me.lnklblB2_6.Size = New System.Drawing.Size(182, 42)
        Me.lnklblB2_6.TabIndex = 20
        Me.lnklblB2_6.Text = "B2.6 Amount paid for services received from Non-Taxable Territory - Other than Imp" & _
    "orts"
        Me.lnklblB2_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_6.UseCompatibleTextRendering = True
        '
        'lnklblB2_5
        '
        Me.lnklblB2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_5.AutoSize = True
        Me.lnklblB2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_5.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_5.Location = New System.Drawing.Point(3, 298)
        Me.lnklblB2_5.Name = "lnklblB2_5"
        Me.lnklblB2_5.Size = New System.Drawing.Size(182, 42)
        Me.lnklblB2_5.TabIndex = 18
        Me.lnklblB2_5.Text = "B2.5 Amount paid for services received from Non-Taxable Territory - Imports"
        Me.lnklblB2_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_5.UseCompatibleTextRendering = True
        '
        'ntbB2_1_3
        '
        Me.ntbB2_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_3.Location = New System.Drawing.Point(498, 98)
        Me.ntbB2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_3.Name = "ntbB2_1_3"
        Me.ntbB2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_3.TabIndex = 90
        Me.ntbB2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_0
        '
        Me.ntbB2_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_0.Location = New System.Drawing.Point(188, 138)
        Me.ntbB2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_0.Name = "ntbB2_2_0"
        Me.ntbB2_2_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_2_0.TabIndex = 13
        Me.ntbB2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_3
        '
        Me.ntbB2_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_3.Location = New System.Drawing.Point(498, 206)
        Me.ntbB2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_3.Name = "ntbB2_3_3"
        Me.ntbB2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_3.TabIndex = 92
        Me.ntbB2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_0
        '
        Me.ntbB2_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_1_0.Location = New System.Drawing.Point(188, 98)
        Me.ntbB2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_0.Name = "ntbB2_1_0"
        Me.ntbB2_1_0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ntbB2_1_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_1_0.TabIndex = 11
        Me.ntbB2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_4_3
        '
        Me.ntbB2_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_3.Location = New System.Drawing.Point(498, 267)
        Me.ntbB2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_3.Name = "ntbB2_4_3"
        Me.ntbB2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_3.TabIndex = 93
        Me.ntbB2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_2
        '
        Me.lnklblB2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_2.AutoSize = True
        Me.lnklblB2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_2.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_2.Location = New System.Drawing.Point(3, 121)
        Me.lnklblB2_2.Name = "lnklblB2_2"
        Me.lnklblB2_2.Size = New System.Drawing.Size(182, 55)
        Me.lnklblB2_2.TabIndex = 12
        Me.lnklblB2_2.Text = "B2.2 Amount paid in advance for services for which bills/invoices/challans or any " & _
    "other documents have not been issued"
        Me.lnklblB2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_2.UseCompatibleTextRendering = True
        '
        'lnklblB2_1
        '
        Me.lnklblB2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_1.AutoSize = True
        Me.lnklblB2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_1.Location = New System.Drawing.Point(3, 99)
        Me.lnklblB2_1.Name = "lnklblB2_1"
        Me.lnklblB2_1.Size = New System.Drawing.Size(182, 17)
        Me.lnklblB2_1.TabIndex = 10
        Me.lnklblB2_1.Text = "B2.1 Gross Amount"
        Me.lnklblB2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_1.UseCompatibleTextRendering = True
        '
        'chkPartB2
        '
        Me.chkPartB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartB2.AutoCheck = False
        Me.chkPartB2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB2.SetColumnSpan(Me.chkPartB2, 9)
        Me.chkPartB2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartB2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartB2.Location = New System.Drawing.Point(0, 0)
        Me.chkPartB2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartB2.Name = "chkPartB2"
        Me.chkPartB2.Size = New System.Drawing.Size(913, 25)
        Me.chkPartB2.TabIndex = 0
        Me.chkPartB2.TabStop = False
        Me.chkPartB2.Text = "PART B2 : VALUE OF TAXABLE SERVICE AND SERVICE TAX PAYABLE"
        Me.chkPartB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartB2.UseVisualStyleBackColor = False
        '
        'ntbB2_2_2
        '
        Me.ntbB2_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_2.Location = New System.Drawing.Point(395, 138)
        Me.ntbB2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_2.Name = "ntbB2_2_2"
        Me.ntbB2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_2.TabIndex = 72
        Me.ntbB2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkReceiver
        '
        Me.chkReceiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkReceiver.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkReceiver.AutoCheck = False
        Me.chkReceiver.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB2.SetColumnSpan(Me.chkReceiver, 9)
        Me.chkReceiver.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReceiver.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkReceiver.Location = New System.Drawing.Point(0, 55)
        Me.chkReceiver.Margin = New System.Windows.Forms.Padding(0)
        Me.chkReceiver.Name = "chkReceiver"
        Me.chkReceiver.Size = New System.Drawing.Size(913, 25)
        Me.chkReceiver.TabIndex = 1
        Me.chkReceiver.TabStop = False
        Me.chkReceiver.Text = "FOR SERVICE RECEIVER"
        Me.chkReceiver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkReceiver.UseVisualStyleBackColor = False
        '
        'lblPeriodB2
        '
        Me.lblPeriodB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodB2.AutoSize = True
        Me.lblPeriodB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodB2.Location = New System.Drawing.Point(0, 80)
        Me.lblPeriodB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodB2.Name = "lblPeriodB2"
        Me.lblPeriodB2.Size = New System.Drawing.Size(188, 15)
        Me.lblPeriodB2.TabIndex = 2
        Me.lblPeriodB2.Text = "Quarter"
        Me.lblPeriodB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalB2
        '
        Me.lblTotalB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalB2.AutoSize = True
        Me.lblTotalB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalB2.Location = New System.Drawing.Point(807, 80)
        Me.lblTotalB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalB2.Name = "lblTotalB2"
        Me.lblTotalB2.Size = New System.Drawing.Size(106, 15)
        Me.lblTotalB2.TabIndex = 9
        Me.lblTotalB2.Text = "Total"
        Me.lblTotalB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbB2_4_2
        '
        Me.ntbB2_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_4_2.Location = New System.Drawing.Point(395, 267)
        Me.ntbB2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_2.Name = "ntbB2_4_2"
        Me.ntbB2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_2.TabIndex = 74
        Me.ntbB2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSecondB2
        '
        Me.lblSecondB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondB2.AutoSize = True
        Me.lblSecondB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondB2.Location = New System.Drawing.Point(292, 80)
        Me.lblSecondB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondB2.Name = "lblSecondB2"
        Me.lblSecondB2.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondB2.TabIndex = 4
        Me.lblSecondB2.Text = "May/Nov"
        Me.lblSecondB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThirdB2
        '
        Me.lblThirdB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdB2.AutoSize = True
        Me.lblThirdB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdB2.Location = New System.Drawing.Point(395, 80)
        Me.lblThirdB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdB2.Name = "lblThirdB2"
        Me.lblThirdB2.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdB2.TabIndex = 5
        Me.lblThirdB2.Text = "Jun/Dec"
        Me.lblThirdB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthB2
        '
        Me.lblSixthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthB2.AutoSize = True
        Me.lblSixthB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthB2.Location = New System.Drawing.Point(704, 80)
        Me.lblSixthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthB2.Name = "lblSixthB2"
        Me.lblSixthB2.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthB2.TabIndex = 8
        Me.lblSixthB2.Text = "Sep/Mar"
        Me.lblSixthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthB2
        '
        Me.lblFifthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthB2.AutoSize = True
        Me.lblFifthB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthB2.Location = New System.Drawing.Point(601, 80)
        Me.lblFifthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthB2.Name = "lblFifthB2"
        Me.lblFifthB2.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthB2.TabIndex = 7
        Me.lblFifthB2.Text = "Aug/Feb"
        Me.lblFifthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthB2
        '
        Me.lblFourthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthB2.AutoSize = True
        Me.lblFourthB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthB2.Location = New System.Drawing.Point(498, 80)
        Me.lblFourthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthB2.Name = "lblFourthB2"
        Me.lblFourthB2.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthB2.TabIndex = 6
        Me.lblFourthB2.Text = "Jul/Jan"
        Me.lblFourthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstB2
        '
        Me.lblFirstB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstB2.AutoSize = True
        Me.lblFirstB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstB2.Location = New System.Drawing.Point(188, 80)
        Me.lblFirstB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstB2.Name = "lblFirstB2"
        Me.lblFirstB2.Size = New System.Drawing.Size(104, 15)
        Me.lblFirstB2.TabIndex = 3
        Me.lblFirstB2.Text = "Apr/Oct"
        Me.lblFirstB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnklblB2_3
        '
        Me.lnklblB2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_3.AutoSize = True
        Me.lnklblB2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_3.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_3.Location = New System.Drawing.Point(3, 176)
        Me.lnklblB2_3.Name = "lnklblB2_3"
        Me.lnklblB2_3.Size = New System.Drawing.Size(182, 80)
        Me.lnklblB2_3.TabIndex = 14
        Me.lnklblB2_3.Text = "B2.3 Amount taxable on receipt basis under third proviso to Rule 6(1) of Service T" & _
    "ax Rules, 1994 for which bills/invoices/challans or any other documents have not" & _
    " been issued"
        Me.lnklblB2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_3.UseCompatibleTextRendering = True
        '
        'ntbB2_3_1
        '
        Me.ntbB2_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_1.Location = New System.Drawing.Point(292, 206)
    End Sub

End Class
