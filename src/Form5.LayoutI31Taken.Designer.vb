Partial Class Form5
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart22()
        '
        'tlp3_1_2_6
        '
        Me.tlp3_1_2_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3_1_2_6.Location = New System.Drawing.Point(0, 724)
        Me.tlp3_1_2_6.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3_1_2_6.Name = "tlp3_1_2_6"
        Me.tlp3_1_2_6.RowCount = 1
        Me.tlp3_1_2_6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_2_6.Size = New System.Drawing.Size(289, 30)
        Me.tlp3_1_2_6.TabIndex = 67
        '
        'lnklbl3126
        '
        Me.lnklbl3126.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3126.AutoSize = True
        Me.lnklbl3126.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3126.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3126.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3126.Name = "lnklbl3126"
        Me.lnklbl3126.Size = New System.Drawing.Size(138, 30)
        Me.lnklbl3126.TabIndex = 0
        Me.lnklbl3126.Text = "I 3.1.2.6 Any other credit taken (please specify)"
        Me.lnklbl3126.UseCompatibleTextRendering = True
        '
        'txtI31OtherCreditTaken
        '
        Me.txtI31OtherCreditTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI31OtherCreditTaken.Location = New System.Drawing.Point(147, 5)
        Me.txtI31OtherCreditTaken.Name = "txtI31OtherCreditTaken"
        Me.txtI31OtherCreditTaken.Size = New System.Drawing.Size(139, 20)
        Me.txtI31OtherCreditTaken.TabIndex = 1
        '
        'ntb2_7_2
        '
        Me.ntb2_7_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_7_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb2_7_2.Location = New System.Drawing.Point(495, 765)
        Me.ntb2_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_2.Name = "ntb2_7_2"
        Me.ntb2_7_2.ReadOnly = True
        Me.ntb2_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_7_2.TabIndex = 92
        Me.ntb2_7_2.TabStop = False
        Me.ntb2_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl27
        '
        Me.lnklbl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl27.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl27, 2)
        Me.lnklbl27.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl27.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl27.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl27.Location = New System.Drawing.Point(3, 754)
        Me.lnklbl27.Name = "lnklbl27"
        Me.lnklbl27.Size = New System.Drawing.Size(283, 42)
        Me.lnklbl27.TabIndex = 68
        Me.lnklbl27.Text = "I 3.1.2.7 TOTAL CREDIT TAKEN " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1.2.7 " & _
            "= (I 3.1.2.1 + I 3.1.2.2 + I 3.1.2.3 + I 3.1.2.4 + " & Global.Microsoft.VisualBasic.ChrW(10) & "I" & _
            " 3.1.2.5 + I 3.1.2.6)"
        Me.lnklbl27.UseCompatibleTextRendering = True
        '
        'ntb2_7_1
        '
        Me.ntb2_7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_7_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb2_7_1.Location = New System.Drawing.Point(392, 765)
        Me.ntb2_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_1.Name = "ntb2_7_1"
        Me.ntb2_7_1.ReadOnly = True
        Me.ntb2_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_7_1.TabIndex = 84
        Me.ntb2_7_1.TabStop = False
        Me.ntb2_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_1
        '
        Me.ntb3_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_1_1.Location = New System.Drawing.Point(392, 819)
        Me.ntb3_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_1.Name = "ntb3_1_1"
        Me.ntb3_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_1.TabIndex = 138
        Me.ntb3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_6_5
        '
        Me.ntb2_6_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_6_5.Location = New System.Drawing.Point(804, 729)
        Me.ntb2_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_5.Name = "ntb2_6_5"
        Me.ntb2_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_5.TabIndex = 115
        Me.ntb2_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_6_3
        '
        Me.ntb2_6_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_6_3.Location = New System.Drawing.Point(598, 729)
        Me.ntb2_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_3.Name = "ntb2_6_3"
        Me.ntb2_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_3.TabIndex = 99
        Me.ntb2_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_6_2
        '
        Me.ntb2_6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_6_2.Location = New System.Drawing.Point(495, 729)
        Me.ntb2_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_2.Name = "ntb2_6_2"
        Me.ntb2_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_2.TabIndex = 91
        Me.ntb2_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_6_0
        '
        Me.ntb2_6_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_6_0.Location = New System.Drawing.Point(289, 729)
        Me.ntb2_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_0.Name = "ntb2_6_0"
        Me.ntb2_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_0.TabIndex = 75
        Me.ntb2_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_5_0
        '
        Me.ntb2_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb2_5_0.Location = New System.Drawing.Point(289, 701)
        Me.ntb2_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_0.Name = "ntb2_5_0"
        Me.ntb2_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_5_0.TabIndex = 74
        Me.ntb2_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_4_0
        '
        Me.ntb2_4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_4_0.Location = New System.Drawing.Point(289, 675)
        Me.ntb2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_0.Name = "ntb2_4_0"
        Me.ntb2_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_4_0.TabIndex = 73
        Me.ntb2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_6_1
        '
        Me.ntb2_6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_6_1.Location = New System.Drawing.Point(392, 729)
        Me.ntb2_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_1.Name = "ntb2_6_1"
        Me.ntb2_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_1.TabIndex = 83
        Me.ntb2_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3124
        '
        Me.lnklbl3124.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3124.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3124, 2)
        Me.lnklbl3124.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3124.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3124.Location = New System.Drawing.Point(3, 676)
        Me.lnklbl3124.Name = "lnklbl3124"
        Me.lnklbl3124.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3124.TabIndex = 65
        Me.lnklbl3124.Text = "I 3.1.2.4 as received from Input Service Distributor"
        Me.lnklbl3124.UseCompatibleTextRendering = True
        '
        'ntb2_5_2
        '
        Me.ntb2_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb2_5_2.Location = New System.Drawing.Point(495, 701)
        Me.ntb2_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_2.Name = "ntb2_5_2"
        Me.ntb2_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_5_2.TabIndex = 90
        Me.ntb2_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_5_3
        '
        Me.ntb2_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb2_5_3.Location = New System.Drawing.Point(598, 701)
        Me.ntb2_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_3.Name = "ntb2_5_3"
        Me.ntb2_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_5_3.TabIndex = 98
        Me.ntb2_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_5_4
        '
        Me.ntb2_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb2_5_4.Location = New System.Drawing.Point(701, 701)
        Me.ntb2_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_4.Name = "ntb2_5_4"
        Me.ntb2_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_5_4.TabIndex = 106
        Me.ntb2_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_4_4
        '
        Me.ntb2_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_4_4.Location = New System.Drawing.Point(701, 675)
        Me.ntb2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_4.Name = "ntb2_4_4"
        Me.ntb2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_4_4.TabIndex = 105
        Me.ntb2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_4_3
        '
        Me.ntb2_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_4_3.Location = New System.Drawing.Point(598, 675)
        Me.ntb2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_3.Name = "ntb2_4_3"
        Me.ntb2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_4_3.TabIndex = 97
        Me.ntb2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_4_2
        '
        Me.ntb2_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_4_2.Location = New System.Drawing.Point(495, 675)
        Me.ntb2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_2.Name = "ntb2_4_2"
        Me.ntb2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_4_2.TabIndex = 89
        Me.ntb2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_3_5
        '
        Me.ntb2_3_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_3_5.Location = New System.Drawing.Point(804, 649)
        Me.ntb2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_5.Name = "ntb2_3_5"
        Me.ntb2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_3_5.TabIndex = 112
        Me.ntb2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_3_4
        '
        Me.ntb2_3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_3_4.Location = New System.Drawing.Point(701, 649)
        Me.ntb2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_4.Name = "ntb2_3_4"
        Me.ntb2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_3_4.TabIndex = 104
        Me.ntb2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3125
        '
        Me.lnklbl3125.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3125.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3125, 2)
        Me.lnklbl3125.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3125.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3125.Location = New System.Drawing.Point(3, 702)
        Me.lnklbl3125.Name = "lnklbl3125"
        Me.lnklbl3125.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3125.TabIndex = 66
        Me.lnklbl3125.Text = "I 3.1.2.5 from inter unit transfer by a LTU"
        Me.lnklbl3125.UseCompatibleTextRendering = True
        '
        'ntb2_3_0
        '
        Me.ntb2_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_3_0.Location = New System.Drawing.Point(289, 649)
        Me.ntb2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_0.Name = "ntb2_3_0"
        Me.ntb2_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_3_0.TabIndex = 72
        Me.ntb2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_3_3
        '
        Me.ntb2_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_3_3.Location = New System.Drawing.Point(598, 649)
        Me.ntb2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_3.Name = "ntb2_3_3"
        Me.ntb2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_3_3.TabIndex = 96
        Me.ntb2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_4_5
        '
        Me.ntb2_4_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_4_5.Location = New System.Drawing.Point(804, 675)
        Me.ntb2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_5.Name = "ntb2_4_5"
        Me.ntb2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_4_5.TabIndex = 113
        Me.ntb2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_5_5
        '
        Me.ntb2_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb2_5_5.Location = New System.Drawing.Point(804, 701)
        Me.ntb2_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_5_5.Name = "ntb2_5_5"
        Me.ntb2_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_5_5.TabIndex = 114
        Me.ntb2_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_2_0
        '
        Me.ntb2_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_2_0.Location = New System.Drawing.Point(289, 623)
        Me.ntb2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_0.Name = "ntb2_2_0"
        Me.ntb2_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_0.TabIndex = 71
        Me.ntb2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_0
        '
        Me.ntb2_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_1_0.Location = New System.Drawing.Point(289, 597)
        Me.ntb2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_0.Name = "ntb2_1_0"
        Me.ntb2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_0.TabIndex = 70
        Me.ntb2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_3_1
        '
        Me.ntb2_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_3_1.Location = New System.Drawing.Point(392, 649)
        Me.ntb2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_3_1.Name = "ntb2_3_1"
        Me.ntb2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_3_1.TabIndex = 80
        Me.ntb2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_5
        '
        Me.ntb1_1_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb1_1_5.Location = New System.Drawing.Point(804, 551)
        Me.ntb1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_5.Name = "ntb1_1_5"
        Me.ntb1_1_5.ReadOnly = True
        Me.ntb1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_5.TabIndex = 109
        Me.ntb1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_2_3
        '
        Me.ntb2_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_2_3.Location = New System.Drawing.Point(598, 623)
        Me.ntb2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_3.Name = "ntb2_2_3"
        Me.ntb2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_3.TabIndex = 95
        Me.ntb2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_2_2
        '
        Me.ntb2_2_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_2_2.Location = New System.Drawing.Point(495, 623)
        Me.ntb2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_2.Name = "ntb2_2_2"
        Me.ntb2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_2.TabIndex = 87
        Me.ntb2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_4_1
        '
        Me.ntb2_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_4_1.Location = New System.Drawing.Point(392, 675)
        Me.ntb2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_4_1.Name = "ntb2_4_1"
        Me.ntb2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_4_1.TabIndex = 81
        Me.ntb2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_2
        '
        Me.ntb2_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_1_2.Location = New System.Drawing.Point(495, 597)
        Me.ntb2_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_2.Name = "ntb2_1_2"
        Me.ntb2_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_2.TabIndex = 86
        Me.ntb2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_4
        '
        Me.ntb1_1_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb1_1_4.Location = New System.Drawing.Point(701, 551)
        Me.ntb1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_4.Name = "ntb1_1_4"
        Me.ntb1_1_4.ReadOnly = True
        Me.ntb1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_4.TabIndex = 101
        Me.ntb1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_2_1
        '
        Me.ntb2_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_2_1.Location = New System.Drawing.Point(392, 623)
        Me.ntb2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_1.Name = "ntb2_2_1"
        Me.ntb2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_1.TabIndex = 79
        Me.ntb2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_4
        '
        Me.ntb2_1_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_1_4.Location = New System.Drawing.Point(701, 597)
        Me.ntb2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_4.Name = "ntb2_1_4"
        Me.ntb2_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_4.TabIndex = 102
        Me.ntb2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_2_4
        '
        Me.ntb2_2_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_2_4.Location = New System.Drawing.Point(701, 623)
        Me.ntb2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_4.Name = "ntb2_2_4"
        Me.ntb2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_4.TabIndex = 103
        Me.ntb2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_3
        '
        Me.ntb1_1_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb1_1_3.Location = New System.Drawing.Point(598, 551)
        Me.ntb1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_3.Name = "ntb1_1_3"
        Me.ntb1_1_3.ReadOnly = True
        Me.ntb1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_3.TabIndex = 93
        Me.ntb1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_3
        '
        Me.ntb2_1_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_1_3.Location = New System.Drawing.Point(598, 597)
        Me.ntb2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_3.Name = "ntb2_1_3"
        Me.ntb2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_3.TabIndex = 94
        Me.ntb2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_2
        '
        Me.ntb1_1_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb1_1_2.Location = New System.Drawing.Point(495, 551)
        Me.ntb1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_2.Name = "ntb1_1_2"
        Me.ntb1_1_2.ReadOnly = True
        Me.ntb1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_2.TabIndex = 85
        Me.ntb1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl10
        '
        Me.lnklbl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl10.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl10, 2)
        Me.lnklbl10.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl10.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl10.Location = New System.Drawing.Point(3, 552)
        Me.lnklbl10.Name = "lnklbl10"
        Me.lnklbl10.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl10.TabIndex = 60
        Me.lnklbl10.Text = "I 3.1.1 Opening Balance"
        Me.lnklbl10.UseCompatibleTextRendering = True
        '
        'chkI3
        '
        Me.chkI3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI3.AutoCheck = False
        Me.chkI3.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI3, 8)
        Me.chkI3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI3.Location = New System.Drawing.Point(0, 508)
        Me.chkI3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI3.Name = "chkI3"
        Me.chkI3.Size = New System.Drawing.Size(913, 20)
        Me.chkI3.TabIndex = 58
        Me.chkI3.TabStop = False
        Me.chkI3.Text = "I 3.1 CENVAT CREDIT TAKEN AND UTILIZED"
        Me.chkI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI3.UseVisualStyleBackColor = False
        '
        'ntb2_2_5
        '
        Me.ntb2_2_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_2_5.Location = New System.Drawing.Point(804, 623)
        Me.ntb2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_5.Name = "ntb2_2_5"
        Me.ntb2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_5.TabIndex = 111
        Me.ntb2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_5
        '
        Me.ntb2_1_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_1_5.Location = New System.Drawing.Point(804, 597)
        Me.ntb2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_5.Name = "ntb2_1_5"
        Me.ntb2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_5.TabIndex = 110
        Me.ntb2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_5
        '
        Me.ntb12_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_5.Location = New System.Drawing.Point(804, 477)
        Me.ntb12_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_5.Name = "ntb12_5_5"
        Me.ntb12_5_5.ReadOnly = True
        Me.ntb12_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_5.TabIndex = 57
        Me.ntb12_5_5.TabStop = False
        Me.ntb12_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_1
        '
        Me.ntb1_1_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb1_1_1.Location = New System.Drawing.Point(392, 551)
        Me.ntb1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_1.Name = "ntb1_1_1"
        Me.ntb1_1_1.ReadOnly = True
        Me.ntb1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_1.TabIndex = 77
        Me.ntb1_1_1.TabStop = False
        Me.ntb1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_4
        '
        Me.ntb12_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_4.Location = New System.Drawing.Point(701, 477)
        Me.ntb12_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_4.Name = "ntb12_5_4"
        Me.ntb12_5_4.ReadOnly = True
        Me.ntb12_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_4.TabIndex = 52
        Me.ntb12_5_4.TabStop = False
        Me.ntb12_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_3
        '
        Me.ntb12_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_3.Location = New System.Drawing.Point(598, 477)
        Me.ntb12_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_3.Name = "ntb12_5_3"
        Me.ntb12_5_3.ReadOnly = True
        Me.ntb12_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_3.TabIndex = 47
        Me.ntb12_5_3.TabStop = False
        Me.ntb12_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_2
        '
        Me.ntb12_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_2.Location = New System.Drawing.Point(495, 477)
        Me.ntb12_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_2.Name = "ntb12_5_2"
        Me.ntb12_5_2.ReadOnly = True
        Me.ntb12_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_2.TabIndex = 42
        Me.ntb12_5_2.TabStop = False
        Me.ntb12_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_0
        '
        Me.ntb12_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_0.Location = New System.Drawing.Point(289, 477)
        Me.ntb12_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_0.Name = "ntb12_5_0"
        Me.ntb12_5_0.ReadOnly = True
        Me.ntb12_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_0.TabIndex = 32
        Me.ntb12_5_0.TabStop = False
        Me.ntb12_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_1
        '
        Me.ntb2_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_1_1.Location = New System.Drawing.Point(392, 597)
        Me.ntb2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_1.Name = "ntb2_1_1"
        Me.ntb2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_1.TabIndex = 78
        Me.ntb2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_3_0
        '
        Me.ntb12_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_3_0.Location = New System.Drawing.Point(289, 411)
        Me.ntb12_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_0.Name = "ntb12_3_0"
        Me.ntb12_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_0.TabIndex = 30
        Me.ntb12_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_2_0
        '
        Me.ntb12_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_2_0.Location = New System.Drawing.Point(289, 383)
        Me.ntb12_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_0.Name = "ntb12_2_0"
        Me.ntb12_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_0.TabIndex = 29
        Me.ntb12_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_1
        '
        Me.ntb12_5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_1.Location = New System.Drawing.Point(392, 477)
        Me.ntb12_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_1.Name = "ntb12_5_1"
        Me.ntb12_5_1.ReadOnly = True
        Me.ntb12_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_1.TabIndex = 37
        Me.ntb12_5_1.TabStop = False
        Me.ntb12_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_2
        '
        Me.ntb12_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_4_2.Location = New System.Drawing.Point(495, 441)
        Me.ntb12_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_2.Name = "ntb12_4_2"

    End Sub

End Class
