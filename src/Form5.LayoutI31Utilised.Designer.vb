Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'lnklbl39
        '
        Me.lnklbl39.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl39.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl39.Location = New System.Drawing.Point(3, 1056)
        Me.lnklbl39.Name = "lnklbl39"
        Me.lnklbl39.Size = New System.Drawing.Size(283, 42)
        Me.lnklbl39.TabIndex = 126
        Me.lnklbl39.Text = "I 3.1.3.9 TOTAL CREDIT UTILISED " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1.3.9 = (I 3.1" & _
            ".3.1 + I 3.1.3.2 + I 3.1.3.3 + I 3.1.3.4 + " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1.3.5 + I 3.1.3.6 + I 3.1.3" & _
            ".7 + I 3.1.3.8)"
        Me.lnklbl39.UseCompatibleTextRendering = True
        '
        'ntb3_8_4
        '
        Me.ntb3_8_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_8_4.Location = New System.Drawing.Point(701, 1025)
        Me.ntb3_8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_4.Name = "ntb3_8_4"
        Me.ntb3_8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_4.TabIndex = 175
        Me.ntb3_8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_0
        '
        Me.ntb3_8_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_8_0.Location = New System.Drawing.Point(289, 1025)
        Me.ntb3_8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_0.Name = "ntb3_8_0"
        Me.ntb3_8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_0.TabIndex = 135
        Me.ntb3_8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_1
        '
        Me.ntb3_9_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_9_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_1.Location = New System.Drawing.Point(392, 1067)
        Me.ntb3_9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_1.Name = "ntb3_9_1"
        Me.ntb3_9_1.ReadOnly = True
        Me.ntb3_9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_1.TabIndex = 146
        Me.ntb3_9_1.TabStop = False
        Me.ntb3_9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_3
        '
        Me.ntb3_8_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_8_3.Location = New System.Drawing.Point(598, 1025)
        Me.ntb3_8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_3.Name = "ntb3_8_3"
        Me.ntb3_8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_3.TabIndex = 165
        Me.ntb3_8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_0
        '
        Me.ntb3_7_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_7_0.Location = New System.Drawing.Point(289, 989)
        Me.ntb3_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_0.Name = "ntb3_7_0"
        Me.ntb3_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_0.TabIndex = 134
        Me.ntb3_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_2
        '
        Me.ntb3_8_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_8_2.Location = New System.Drawing.Point(495, 1025)
        Me.ntb3_8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_2.Name = "ntb3_8_2"
        Me.ntb3_8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_2.TabIndex = 155
        Me.ntb3_8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_0
        '
        Me.ntb3_6_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_6_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb3_6_0.Location = New System.Drawing.Point(289, 961)
        Me.ntb3_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_0.Name = "ntb3_6_0"
        Me.ntb3_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_0.TabIndex = 133
        Me.ntb3_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_8_1
        '
        Me.ntb3_8_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_8_1.Location = New System.Drawing.Point(392, 1025)
        Me.ntb3_8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_1.Name = "ntb3_8_1"
        Me.ntb3_8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_1.TabIndex = 145
        Me.ntb3_8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_1
        '
        Me.ntb3_7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_7_1.Location = New System.Drawing.Point(392, 989)
        Me.ntb3_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_1.Name = "ntb3_7_1"
        Me.ntb3_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_1.TabIndex = 144
        Me.ntb3_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_2
        '
        Me.ntb3_7_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_7_2.Location = New System.Drawing.Point(495, 989)
        Me.ntb3_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_2.Name = "ntb3_7_2"
        Me.ntb3_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_2.TabIndex = 154
        Me.ntb3_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_4
        '
        Me.ntb3_6_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb3_6_4.Location = New System.Drawing.Point(701, 961)
        Me.ntb3_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_4.Name = "ntb3_6_4"
        Me.ntb3_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_4.TabIndex = 173
        Me.ntb3_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_3
        '
        Me.ntb3_7_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_7_3.Location = New System.Drawing.Point(598, 989)
        Me.ntb3_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_3.Name = "ntb3_7_3"
        Me.ntb3_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_3.TabIndex = 164
        Me.ntb3_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_0
        '
        Me.ntb3_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_5_0.Location = New System.Drawing.Point(289, 933)
        Me.ntb3_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_0.Name = "ntb3_5_0"
        Me.ntb3_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_0.TabIndex = 132
        Me.ntb3_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_4
        '
        Me.ntb3_7_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_7_4.Location = New System.Drawing.Point(701, 989)
        Me.ntb3_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_4.Name = "ntb3_7_4"
        Me.ntb3_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_4.TabIndex = 174
        Me.ntb3_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_3
        '
        Me.ntb3_6_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb3_6_3.Location = New System.Drawing.Point(598, 961)
        Me.ntb3_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_3.Name = "ntb3_6_3"
        Me.ntb3_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_3.TabIndex = 163
        Me.ntb3_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_0
        '
        Me.ntb3_4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_4_0.Location = New System.Drawing.Point(289, 905)
        Me.ntb3_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_0.Name = "ntb3_4_0"
        Me.ntb3_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_0.TabIndex = 131
        Me.ntb3_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_7_5
        '
        Me.ntb3_7_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_7_5.Location = New System.Drawing.Point(804, 989)
        Me.ntb3_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_7_5.Name = "ntb3_7_5"
        Me.ntb3_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_7_5.TabIndex = 184
        Me.ntb3_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_5
        '
        Me.ntb3_6_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb3_6_5.Location = New System.Drawing.Point(804, 961)
        Me.ntb3_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_5.Name = "ntb3_6_5"
        Me.ntb3_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_5.TabIndex = 183
        Me.ntb3_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_5
        '
        Me.ntb3_3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_3_5.Location = New System.Drawing.Point(804, 877)
        Me.ntb3_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_5.Name = "ntb3_3_5"
        Me.ntb3_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_5.TabIndex = 180
        Me.ntb3_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_4
        '
        Me.ntb3_3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_3_4.Location = New System.Drawing.Point(701, 877)
        Me.ntb3_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_4.Name = "ntb3_3_4"
        Me.ntb3_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_4.TabIndex = 170
        Me.ntb3_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_2
        '
        Me.ntb3_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_5_2.Location = New System.Drawing.Point(495, 933)
        Me.ntb3_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_2.Name = "ntb3_5_2"
        Me.ntb3_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_2.TabIndex = 152
        Me.ntb3_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_4
        '
        Me.ntb3_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_4_4.Location = New System.Drawing.Point(701, 905)
        Me.ntb3_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_4.Name = "ntb3_4_4"
        Me.ntb3_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_4.TabIndex = 171
        Me.ntb3_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_3
        '
        Me.ntb3_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_5_3.Location = New System.Drawing.Point(598, 933)
        Me.ntb3_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_3.Name = "ntb3_5_3"
        Me.ntb3_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_3.TabIndex = 162
        Me.ntb3_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_1
        '
        Me.ntb3_6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb3_6_1.Location = New System.Drawing.Point(392, 961)
        Me.ntb3_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_1.Name = "ntb3_6_1"
        Me.ntb3_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_1.TabIndex = 143
        Me.ntb3_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_3
        '
        Me.ntb3_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_3_3.Location = New System.Drawing.Point(598, 877)
        Me.ntb3_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_3.Name = "ntb3_3_3"
        Me.ntb3_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_3.TabIndex = 160
        Me.ntb3_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_4
        '
        Me.ntb3_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_5_4.Location = New System.Drawing.Point(701, 933)
        Me.ntb3_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_4.Name = "ntb3_5_4"
        Me.ntb3_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_4.TabIndex = 172
        Me.ntb3_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_3
        '
        Me.ntb3_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_4_3.Location = New System.Drawing.Point(598, 905)
        Me.ntb3_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_3.Name = "ntb3_4_3"
        Me.ntb3_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_3.TabIndex = 161
        Me.ntb3_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_2
        '
        Me.ntb3_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_3_2.Location = New System.Drawing.Point(495, 877)
        Me.ntb3_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_2.Name = "ntb3_3_2"
        Me.ntb3_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_2.TabIndex = 150
        Me.ntb3_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_2
        '
        Me.ntb3_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_4_2.Location = New System.Drawing.Point(495, 905)
        Me.ntb3_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_2.Name = "ntb3_4_2"
        Me.ntb3_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_2.TabIndex = 151
        Me.ntb3_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_1
        '
        Me.ntb3_5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_5_1.Location = New System.Drawing.Point(392, 933)
        Me.ntb3_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_1.Name = "ntb3_5_1"
        Me.ntb3_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_1.TabIndex = 142
        Me.ntb3_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl37
        '
        Me.lnklbl37.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl37.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl37, 2)
        Me.lnklbl37.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl37.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl37.Location = New System.Drawing.Point(3, 984)
        Me.lnklbl37.Name = "lnklbl37"
        Me.lnklbl37.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl37.TabIndex = 124
        Me.lnklbl37.Text = "I 3.1.3.7 for Payment of an amount under Rule 6(3) of the CENVAT Credit Rules, 200" & _
            "4"
        Me.lnklbl37.UseCompatibleTextRendering = True
        '
        'lnklbl36
        '
        Me.lnklbl36.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl36.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl36, 2)
        Me.lnklbl36.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl36.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl36.Location = New System.Drawing.Point(3, 962)
        Me.lnklbl36.Name = "lnklbl36"
        Me.lnklbl36.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl36.TabIndex = 123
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
        Me.lnklbl35.Location = New System.Drawing.Point(3, 928)
        Me.lnklbl35.Name = "lnklbl35"
        Me.lnklbl35.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl35.TabIndex = 122
        Me.lnklbl35.Text = "I 3.1.3.5 towards clearance of input goods and capital goods removed as such or af" & _
            "ter use"
        Me.lnklbl35.UseCompatibleTextRendering = True
        '
        'lnklbl34
        '
        Me.lnklbl34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl34.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl34, 2)
        Me.lnklbl34.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl34.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl34.Location = New System.Drawing.Point(3, 906)
        Me.lnklbl34.Name = "lnklbl34"
        Me.lnklbl34.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl34.TabIndex = 121
        Me.lnklbl34.Text = "I 3.1.3.4 for payment of excise duty or any other duty"
        Me.lnklbl34.UseCompatibleTextRendering = True
        '
        'ntb3_3_0
        '
        Me.ntb3_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_3_0.Location = New System.Drawing.Point(289, 877)
        Me.ntb3_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_0.Name = "ntb3_3_0"
        Me.ntb3_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_0.TabIndex = 130
        Me.ntb3_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_2_0
        '
        Me.ntb3_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_2_0.Location = New System.Drawing.Point(289, 847)
        Me.ntb3_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_0.Name = "ntb3_2_0"
        Me.ntb3_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_0.TabIndex = 129
        Me.ntb3_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_0
        '
        Me.ntb3_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_1_0.Location = New System.Drawing.Point(289, 819)
        Me.ntb3_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_0.Name = "ntb3_1_0"
        Me.ntb3_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_0.TabIndex = 128
        Me.ntb3_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_5_5
        '
        Me.ntb3_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_5_5.Location = New System.Drawing.Point(804, 933)
        Me.ntb3_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_5_5.Name = "ntb3_5_5"
        Me.ntb3_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_5_5.TabIndex = 182
        Me.ntb3_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_5
        '
        Me.ntb3_4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_4_5.Location = New System.Drawing.Point(804, 905)
        Me.ntb3_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_5.Name = "ntb3_4_5"
        Me.ntb3_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_5.TabIndex = 181
        Me.ntb3_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_3_1
        '
        Me.ntb3_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_3_1.Location = New System.Drawing.Point(392, 877)
        Me.ntb3_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_3_1.Name = "ntb3_3_1"
        Me.ntb3_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_3_1.TabIndex = 140
        Me.ntb3_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl30
        '
        Me.lnklbl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl30.AutoSize = True
        Me.lnklbl30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl30, 8)
        Me.lnklbl30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl30.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl30.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl30.Location = New System.Drawing.Point(3, 796)
        Me.lnklbl30.Name = "lnklbl30"
        Me.lnklbl30.Size = New System.Drawing.Size(907, 20)
        Me.lnklbl30.TabIndex = 117
        Me.lnklbl30.Text = "I 3.1.3 Credit Utilised"
        Me.lnklbl30.UseCompatibleTextRendering = True
        '
        'ntb3_2_2
        '
        Me.ntb3_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_2_2.Location = New System.Drawing.Point(495, 847)
        Me.ntb3_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_2.Name = "ntb3_2_2"
        Me.ntb3_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_2.TabIndex = 149
        Me.ntb3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_2_3
        '
        Me.ntb3_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_2_3.Location = New System.Drawing.Point(598, 847)
        Me.ntb3_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_3.Name = "ntb3_2_3"
        Me.ntb3_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_3.TabIndex = 159
        Me.ntb3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_2_4
        '
        Me.ntb3_2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_2_4.Location = New System.Drawing.Point(701, 847)
        Me.ntb3_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_4.Name = "ntb3_2_4"
        Me.ntb3_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_4.TabIndex = 169
        Me.ntb3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_4
        '
        Me.ntb3_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_1_4.Location = New System.Drawing.Point(701, 819)
        Me.ntb3_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_4.Name = "ntb3_1_4"
        Me.ntb3_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_4.TabIndex = 168
        Me.ntb3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_4_1
        '
        Me.ntb3_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_4_1.Location = New System.Drawing.Point(392, 905)
        Me.ntb3_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_4_1.Name = "ntb3_4_1"
        Me.ntb3_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_4_1.TabIndex = 141
        Me.ntb3_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_2_1
        '
        Me.ntb3_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_2_1.Location = New System.Drawing.Point(392, 847)
        Me.ntb3_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_1.Name = "ntb3_2_1"
        Me.ntb3_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_1.TabIndex = 139
        Me.ntb3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_3
        '
        Me.ntb3_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_1_3.Location = New System.Drawing.Point(598, 819)
        Me.ntb3_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_3.Name = "ntb3_1_3"
        Me.ntb3_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_3.TabIndex = 158
        Me.ntb3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_2
        '
        Me.ntb3_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_1_2.Location = New System.Drawing.Point(495, 819)
        Me.ntb3_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_2.Name = "ntb3_1_2"
        Me.ntb3_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_2.TabIndex = 148
        Me.ntb3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_7_5
        '
        Me.ntb2_7_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb2_7_5.Location = New System.Drawing.Point(804, 765)
        Me.ntb2_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_5.Name = "ntb2_7_5"
        Me.ntb2_7_5.ReadOnly = True
        Me.ntb2_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_7_5.TabIndex = 116
        Me.ntb2_7_5.TabStop = False
        Me.ntb2_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_7_4
        '
        Me.ntb2_7_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_7_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb2_7_4.Location = New System.Drawing.Point(701, 765)
        Me.ntb2_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_4.Name = "ntb2_7_4"
        Me.ntb2_7_4.ReadOnly = True
        Me.ntb2_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_7_4.TabIndex = 108
        Me.ntb2_7_4.TabStop = False
        Me.ntb2_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl33
        '
        Me.lnklbl33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl33.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl33, 2)
        Me.lnklbl33.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl33.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl33.Location = New System.Drawing.Point(3, 872)
        Me.lnklbl33.Name = "lnklbl33"
        Me.lnklbl33.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl33.TabIndex = 120
        Me.lnklbl33.Text = "I 3.1.3.3 for payment of Secondary and Higher Education Cess on taxable services"
        Me.lnklbl33.UseCompatibleTextRendering = True
        '
        'lnklbl32
        '
        Me.lnklbl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl32.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl32, 2)
        Me.lnklbl32.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl32.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl32.Location = New System.Drawing.Point(3, 842)
        Me.lnklbl32.Name = "lnklbl32"
        Me.lnklbl32.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl32.TabIndex = 119
        Me.lnklbl32.Text = "I 3.1.3.2 for payment of Education Cess on taxable services"
        Me.lnklbl32.UseCompatibleTextRendering = True
        '
        'lnklbl31
        '
        Me.lnklbl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl31.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl31, 2)
        Me.lnklbl31.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl31.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl31.Location = New System.Drawing.Point(3, 820)
        Me.lnklbl31.Name = "lnklbl31"
        Me.lnklbl31.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl31.TabIndex = 118
        Me.lnklbl31.Text = "I 3.1.3.1 for payment of Service Tax"
        Me.lnklbl31.UseCompatibleTextRendering = True
        '
        'ntb3_2_5
        '
        Me.ntb3_2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_2_5.Location = New System.Drawing.Point(804, 847)
        Me.ntb3_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_2_5.Name = "ntb3_2_5"
        Me.ntb3_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_2_5.TabIndex = 179
        Me.ntb3_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_1_5
        '
        Me.ntb3_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_1_5.Location = New System.Drawing.Point(804, 819)
        Me.ntb3_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_1_5.Name = "ntb3_1_5"
        Me.ntb3_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_1_5.TabIndex = 178
        Me.ntb3_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_7_0
        '
        Me.ntb2_7_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_7_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb2_7_0.Location = New System.Drawing.Point(289, 765)
        Me.ntb2_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_0.Name = "ntb2_7_0"
        Me.ntb2_7_0.ReadOnly = True
        Me.ntb2_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_7_0.TabIndex = 76
        Me.ntb2_7_0.TabStop = False
        Me.ntb2_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_7_3
        '
        Me.ntb2_7_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb2_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb2_7_3.Location = New System.Drawing.Point(598, 765)
        Me.ntb2_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_7_3.Name = "ntb2_7_3"
        Me.ntb2_7_3.ReadOnly = True
        Me.ntb2_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_7_3.TabIndex = 100
        Me.ntb2_7_3.TabStop = False
        Me.ntb2_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlp3_1_2_6
        '
        Me.tlp3_1_2_6.AutoSize = True
        Me.tlp3_1_2_6.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3_1_2_6, 2)
        Me.tlp3_1_2_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_2_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_2_6.Controls.Add(Me.lnklbl3126, 0, 0)
        Me.tlp3_1_2_6.Controls.Add(Me.txtI31OtherCreditTaken, 1, 0)
    End Sub

End Class
