Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        '
        'ntbG7_total
        '
        Me.ntbG7_total.Name = "ntbG7_total"
        Me.ntbG7_total.ReadOnly = True
        Me.ntbG7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_total.TabIndex = 65
        Me.ntbG7_total.TabStop = False
        Me.ntbG7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_3
        '
        Me.ntbG8_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_3.Location = New System.Drawing.Point(617, 284)
        Me.ntbG8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_3.Name = "ntbG8_3"
        Me.ntbG8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_3.TabIndex = 70
        Me.ntbG8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_total
        '
        Me.ntbG6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG6_total.Location = New System.Drawing.Point(935, 219)
        Me.ntbG6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_total.Name = "ntbG6_total"
        Me.ntbG6_total.ReadOnly = True
        Me.ntbG6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_total.TabIndex = 57
        Me.ntbG6_total.TabStop = False
        Me.ntbG6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_2
        '
        Me.ntbG8_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_2.Location = New System.Drawing.Point(511, 284)
        Me.ntbG8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_2.Name = "ntbG8_2"
        Me.ntbG8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_2.TabIndex = 69
        Me.ntbG8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG5_5
        '
        Me.ntbG5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_5.Location = New System.Drawing.Point(829, 183)
        Me.ntbG5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_5.Name = "ntbG5_5"
        Me.ntbG5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_5.TabIndex = 48
        Me.ntbG5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG5_4
        '
        Me.ntbG5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_4.Location = New System.Drawing.Point(723, 183)
        Me.ntbG5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_4.Name = "ntbG5_4"
        Me.ntbG5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_4.TabIndex = 47
        Me.ntbG5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG5_3
        '
        Me.ntbG5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_3.Location = New System.Drawing.Point(617, 183)
        Me.ntbG5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_3.Name = "ntbG5_3"
        Me.ntbG5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_3.TabIndex = 46
        Me.ntbG5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG5_2
        '
        Me.ntbG5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_2.Location = New System.Drawing.Point(511, 183)
        Me.ntbG5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_2.Name = "ntbG5_2"
        Me.ntbG5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_2.TabIndex = 45
        Me.ntbG5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG5_0
        '
        Me.ntbG5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_0.Location = New System.Drawing.Point(299, 183)
        Me.ntbG5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_0.Name = "ntbG5_0"
        Me.ntbG5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_0.TabIndex = 43
        Me.ntbG5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_2
        '
        Me.ntbG7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_2.Location = New System.Drawing.Point(511, 255)
        Me.ntbG7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_2.Name = "ntbG7_2"
        Me.ntbG7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_2.TabIndex = 61
        Me.ntbG7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_0
        '
        Me.ntbG4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG4_0.Location = New System.Drawing.Point(299, 153)
        Me.ntbG4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_0.Name = "ntbG4_0"
        Me.ntbG4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_0.TabIndex = 35
        Me.ntbG4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_3
        '
        Me.ntbG7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_3.Location = New System.Drawing.Point(617, 255)
        Me.ntbG7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_3.Name = "ntbG7_3"
        Me.ntbG7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_3.TabIndex = 62
        Me.ntbG7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_total
        '
        Me.ntbG3_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_total.Location = New System.Drawing.Point(935, 125)
        Me.ntbG3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_total.Name = "ntbG3_total"
        Me.ntbG3_total.ReadOnly = True
        Me.ntbG3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_total.TabIndex = 33
        Me.ntbG3_total.TabStop = False
        Me.ntbG3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_4
        '
        Me.ntbG7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_4.Location = New System.Drawing.Point(723, 255)
        Me.ntbG7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_4.Name = "ntbG7_4"
        Me.ntbG7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_4.TabIndex = 63
        Me.ntbG7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG2_total
        '
        Me.ntbG2_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_total.Location = New System.Drawing.Point(935, 96)
        Me.ntbG2_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_total.Name = "ntbG2_total"
        Me.ntbG2_total.ReadOnly = True
        Me.ntbG2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_total.TabIndex = 25
        Me.ntbG2_total.TabStop = False
        Me.ntbG2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_5
        '
        Me.ntbG7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_5.Location = New System.Drawing.Point(829, 255)
        Me.ntbG7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_5.Name = "ntbG7_5"
        Me.ntbG7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_5.TabIndex = 64
        Me.ntbG7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_0
        '
        Me.ntbG3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_0.Location = New System.Drawing.Point(299, 125)
        Me.ntbG3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_0.Name = "ntbG3_0"
        Me.ntbG3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_0.TabIndex = 27
        Me.ntbG3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_5
        '
        Me.ntbG6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG6_5.Location = New System.Drawing.Point(829, 219)
        Me.ntbG6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_5.Name = "ntbG6_5"
        Me.ntbG6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_5.TabIndex = 56
        Me.ntbG6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_1
        '
        Me.ntbG4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG4_1.Location = New System.Drawing.Point(405, 153)
        Me.ntbG4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_1.Name = "ntbG4_1"
        Me.ntbG4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_1.TabIndex = 36
        Me.ntbG4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_4
        '
        Me.ntbG6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG6_4.Location = New System.Drawing.Point(723, 219)
        Me.ntbG6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_4.Name = "ntbG6_4"
        Me.ntbG6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_4.TabIndex = 55
        Me.ntbG6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG2_0
        '
        Me.ntbG2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_0.Location = New System.Drawing.Point(299, 96)
        Me.ntbG2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_0.Name = "ntbG2_0"
        Me.ntbG2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_0.TabIndex = 19
        Me.ntbG2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_3
        '
        Me.ntbG6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG6_3.Location = New System.Drawing.Point(617, 219)
        Me.ntbG6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_3.Name = "ntbG6_3"
        Me.ntbG6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_3.TabIndex = 54
        Me.ntbG6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_total
        '
        Me.ntbG4_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG4_total.Location = New System.Drawing.Point(935, 153)
        Me.ntbG4_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG4_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_total.Name = "ntbG4_total"
        Me.ntbG4_total.ReadOnly = True
        Me.ntbG4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_total.TabIndex = 41
        Me.ntbG4_total.TabStop = False
        Me.ntbG4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_2
        '
        Me.ntbG6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG6_2.Location = New System.Drawing.Point(511, 219)
        Me.ntbG6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_2.Name = "ntbG6_2"
        Me.ntbG6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_2.TabIndex = 53
        Me.ntbG6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_2
        '
        Me.ntbG4_2.Anchor = System.windows.Forms.AnchorStyles.Left
        Me.ntbG4_2.Location = New System.Drawing.Point(511, 153)
        Me.ntbG4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_2.Name = "ntbG4_2"
        Me.ntbG4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_2.TabIndex = 37
        Me.ntbG4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_3
        '
        Me.ntbG4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG4_3.Location = New System.Drawing.Point(617, 153)
        Me.ntbG4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_3.Name = "ntbG4_3"
        Me.ntbG4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_3.TabIndex = 38
        Me.ntbG4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_4
        '
        Me.ntbG4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG4_4.Location = New System.Drawing.Point(723, 153)
        Me.ntbG4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_4.Name = "ntbG4_4"
        Me.ntbG4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_4.TabIndex = 39
        Me.ntbG4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG4_5
        '
        Me.ntbG4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG4_5.Location = New System.Drawing.Point(829, 153)
        Me.ntbG4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG4_5.Name = "ntbG4_5"
        Me.ntbG4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG4_5.TabIndex = 40
        Me.ntbG4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG2_1
        '
        Me.ntbG2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_1.Location = New System.Drawing.Point(405, 96)
        Me.ntbG2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_1.Name = "ntbG2_1"
        Me.ntbG2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_1.TabIndex = 20
        Me.ntbG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG1_total
        '
        Me.ntbG1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_total.Location = New System.Drawing.Point(935, 68)
        Me.ntbG1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_total.Name = "ntbG1_total"
        Me.ntbG1_total.ReadOnly = True
        Me.ntbG1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_total.TabIndex = 17
        Me.ntbG1_total.TabStop = False
        Me.ntbG1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG2
        '
        Me.lnklblG2.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lnklblG2.AutoSize = True
        Me.lnklblG2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG2.Location = New System.Drawing.Point(3, 92)
        Me.lnklblG2.Name = "lnklblG2"
        Me.lnklblG2.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG2.TabIndex = 18
        Me.lnklblG2.Text = "G2 Arrears of Revenue (Tax amount) paid by utilising CENVAT credit"
        Me.lnklblG2.UseCompatibleTextRendering = True
        '
        'lnklblG1
        '
        Me.lnklblG1.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lnklblG1.AutoSize = True
        Me.lnklblG1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG1.Location = New System.Drawing.Point(3, 70)
        Me.lnklblG1.Name = "lnklblG1"
        Me.lnklblG1.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG1.TabIndex = 10
        Me.lnklblG1.Text = "G1 Arrears of Revenue (Tax amount) paid in cash"
        Me.lnklblG1.UseCompatibleTextRendering = True
        '
        'ntbG3_4
        '
        Me.ntbG3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_4.Location = New System.Drawing.Point(723, 125)
        Me.ntbG3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_4.Name = "ntbG3_4"
        Me.ntbG3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_4.TabIndex = 31
        Me.ntbG3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_5
        '
        Me.ntbG3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_5.Location = New System.Drawing.Point(829, 125)
        Me.ntbG3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_5.Name = "ntbG3_5"
        Me.ntbG3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_5.TabIndex = 32
        Me.ntbG3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG3
        '
        Me.lnklblG3.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lnklblG3.AutoSize = True
        Me.lnklblG3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG3.Location = New System.Drawing.Point(3, 127)
        Me.lnklblG3.Name = "lnklblG3"
        Me.lnklblG3.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG3.TabIndex = 26
        Me.lnklblG3.Text = "G3 Arrears of Education Cess paid in cash"
        Me.lnklblG3.UseCompatibleTextRendering = True
        '
        'ntbG1_1
        '
        Me.ntbG1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_1.Location = New System.Drawing.Point(405, 68)
        Me.ntbG1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_1.Name = "ntbG1_1"
        Me.ntbG1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_1.TabIndex = 12
        Me.ntbG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_3
        '
        Me.ntbG3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_3.Location = New System.Drawing.Point(617, 125)
        Me.ntbG3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_3.Name = "ntbG3_3"
        Me.ntbG3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_3.TabIndex = 30
        Me.ntbG3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_2
        '
        Me.ntbG3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_2.Location = New System.Drawing.Point(511, 125)
        Me.ntbG3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_2.Name = "ntbG3_2"
        Me.ntbG3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_2.TabIndex = 29
        Me.ntbG3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG1_0
        '
        Me.ntbG1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_0.Location = New System.Drawing.Point(299, 68)
        Me.ntbG1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_0.Name = "ntbG1_0"
        Me.ntbG1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_0.TabIndex = 11
        Me.ntbG1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalG
        '
        Me.lblTotalG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblTotalG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalG.Location = New System.Drawing.Point(935, 50)
        Me.lblTotalG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalG.Name = "lblTotalG"
        Me.lblTotalG.Size = New System.Drawing.Size(106, 15)
        Me.lblTotalG.TabIndex = 9
        Me.lblTotalG.Text = "Total"
        Me.lblTotalG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeriodG
        '
        Me.lblPeriodG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblPeriodG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodG.Location = New System.Drawing.Point(0, 50)
        Me.lblPeriodG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodG.Name = "lblPeriodG"
        Me.lblPeriodG.Size = New System.Drawing.Size(299, 15)
        Me.lblPeriodG.TabIndex = 2
        Me.lblPeriodG.Text = "Quarter"
        Me.lblPeriodG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthG
        '
        Me.lblSixthG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblSixthG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthG.Location = New System.Drawing.Point(829, 50)
        Me.lblSixthG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthG.Name = "lblSixthG"
        Me.lblSixthG.Size = New System.Drawing.Size(106, 15)
        Me.lblSixthG.TabIndex = 8
        Me.lblSixthG.Text = "Sep/Mar"
        Me.lblSixthG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondG
        '
        Me.lblSecondG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblSecondG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondG.Location = New System.Drawing.Point(405, 50)
        Me.lblSecondG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondG.Name = "lblSecondG"
        Me.lblSecondG.Size = New System.Drawing.Size(106, 15)
        Me.lblSecondG.TabIndex = 4
        Me.lblSecondG.Text = "May/Nov"
        Me.lblSecondG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbG2_3
        '
        Me.ntbG2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_3.Location = New System.Drawing.Point(617, 96)
        Me.ntbG2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_3.Name = "ntbG2_3"
        Me.ntbG2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_3.TabIndex = 22
        Me.ntbG2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFifthG
        '
        Me.lblFifthG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblFifthG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthG.Location = New System.Drawing.Point(723, 50)
        Me.lblFifthG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthG.Name = "lblFifthG"
        Me.lblFifthG.Size = New System.Drawing.Size(106, 15)
        Me.lblFifthG.TabIndex = 7
        Me.lblFifthG.Text = "Aug/Feb"
        Me.lblFifthG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbG2_2
        '
        Me.ntbG2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_2.Location = New System.Drawing.Point(511, 96)
        Me.ntbG2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_2.Name = "ntbG2_2"
        Me.ntbG2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_2.TabIndex = 21
        Me.ntbG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFirstG
        '
        Me.lblFirstG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblFirstG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstG.Location = New System.Drawing.Point(299, 50)
        Me.lblFirstG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstG.Name = "lblFirstG"
        Me.lblFirstG.Size = New System.Drawing.Size(106, 15)
        Me.lblFirstG.TabIndex = 3
        Me.lblFirstG.Text = "Apr/Oct"
        Me.lblFirstG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnklblG4
        '
        Me.lnklblG4.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lnklblG4.AutoSize = True
        Me.lnklblG4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG4.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG4.Location = New System.Drawing.Point(3, 149)
        Me.lnklblG4.Name = "lnklblG4"
        Me.lnklblG4.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG4.TabIndex = 34
        Me.lnklblG4.Text = "G4 Arrears of Education Cess paid by utilising CENVAT credit"
        Me.lnklblG4.UseCompatibleTextRendering = True
        '
        'ntbG2_4
        '
        Me.ntbG2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_4.Location = New System.Drawing.Point(723, 96)
        Me.ntbG2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_4.Name = "ntbG2_4"
        Me.ntbG2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_4.TabIndex = 23
        Me.ntbG2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFourthG
        '
        Me.lblFourthG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblFourthG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthG.Location = New System.Drawing.Point(617, 50)
        Me.lblFourthG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthG.Name = "lblFourthG"
        Me.lblFourthG.Size = New System.Drawing.Size(106, 15)
        Me.lblFourthG.TabIndex = 6
        Me.lblFourthG.Text = "Jul/Jan"
        Me.lblFourthG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbG1_2
        '
        Me.ntbG1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_2.Location = New System.Drawing.Point(511, 68)
        Me.ntbG1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_2.Name = "ntbG1_2"
        Me.ntbG1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_2.TabIndex = 13
        Me.ntbG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartGDesc
        '
        Me.chkPartGDesc.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.chkPartGDesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartGDesc.AutoCheck = False
        Me.chkPartGDesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelG.SetColumnSpan(Me.chkPartGDesc, 8)
        Me.chkPartGDesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartGDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartGDesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartGDesc.Location = New System.Drawing.Point(0, 25)
        Me.chkPartGDesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartGDesc.Name = "chkPartGDesc"
        Me.chkPartGDesc.Size = New System.Drawing.Size(1041, 25)
        Me.chkPartGDesc.TabIndex = 1
        Me.chkPartGDesc.TabStop = False
        Me.chkPartGDesc.Text = "(To be filled by a person liable to pay Service Tax and not to be filled by an In" & _
    "put Service Distributor)"
        Me.chkPartGDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartGDesc.UseVisualStyleBackColor = False
        '
        'lblThirdG
        '
        Me.lblThirdG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblThirdG.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdG.Location = New System.Drawing.Point(511, 50)
        Me.lblThirdG.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdG.Name = "lblThirdG"
        Me.lblThirdG.Size = New System.Drawing.Size(106, 15)
        Me.lblThirdG.TabIndex = 5
        Me.lblThirdG.Text = "Jun/Dec"
        Me.lblThirdG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbG1_5
        '
        Me.ntbG1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_5.Location = New System.Drawing.Point(829, 68)
        Me.ntbG1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_5.Name = "ntbG1_5"
        Me.ntbG1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_5.TabIndex = 16
        Me.ntbG1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG1_4
        '
        Me.ntbG1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_4.Location = New System.Drawing.Point(723, 68)
        Me.ntbG1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_4.Name = "ntbG1_4"
        Me.ntbG1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_4.TabIndex = 15
        Me.ntbG1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG1_3
        '
        Me.ntbG1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG1_3.Location = New System.Drawing.Point(617, 68)
        Me.ntbG1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_3.Name = "ntbG1_3"
        Me.ntbG1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_3.TabIndex = 14
        Me.ntbG1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartG
        '
        Me.chkPartG.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.chkPartG.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartG.AutoCheck = False
        Me.chkPartG.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelG.SetColumnSpan(Me.chkPartG, 8)
        Me.chkPartG.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartG.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartG.Location = New System.Drawing.Point(0, 0)
        Me.chkPartG.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartG.Name = "chkPartG"
        Me.chkPartG.Size = New System.Drawing.Size(1041, 25)
        Me.chkPartG.TabIndex = 0
        Me.chkPartG.TabStop = False
        Me.chkPartG.Text = "PART G : ARREARS, INTEREST, PENALTY, ANY OTHER AMOUNT ETC., PAID"
        Me.chkPartG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartG.UseVisualStyleBackColor = False
        '
        'lnklblG5
        '
        Me.lnklblG5.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lnklblG5.AutoSize = True
        Me.lnklblG5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG5.Location = New System.Drawing.Point(3, 179)
        Me.lnklblG5.Name = "lnklblG5"
        Me.lnklblG5.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG5.TabIndex = 42
        Me.lnklblG5.Text = "G5 Arrears of Secondary && Higher Education Cess paid in cash"
        Me.lnklblG5.UseCompatibleTextRendering = True
        '
        'ntbG2_5
        '
        Me.ntbG2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG2_5.Location = New System.Drawing.Point(829, 96)
        Me.ntbG2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_5.Name = "ntbG2_5"
        Me.ntbG2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_5.TabIndex = 24
        Me.ntbG2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_1
        '
        Me.ntbG3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG3_1.Location = New System.Drawing.Point(405, 125)
        Me.ntbG3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_1.Name = "ntbG3_1"
        Me.ntbG3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_1.TabIndex = 28
        Me.ntbG3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG7
        '
        Me.lnklblG7.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lnklblG7.AutoSize = True
        Me.lnklblG7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG7.Location = New System.Drawing.Point(3, 251)
        Me.lnklblG7.Name = "lnklblG7"
        Me.lnklblG7.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG7.TabIndex = 58
        Me.lnklblG7.Text = "G7 Amount paid in terms of Section 73A of Finance Act,1994"
        Me.lnklblG7.UseCompatibleTextRendering = True
        '
        'ntbG6_1
        '
        Me.ntbG6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
    End Sub
End Class
