Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()

        '
        'ntb2_1_3
        '
        Me.ntb2_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_1_3.Location = New System.Drawing.Point(726, 1152)
        Me.ntb2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_3.Name = "ntb2_1_3"
        Me.ntb2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_3.TabIndex = 62
        Me.ntb2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_2
        '
        Me.ntb1_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb1_1_2.Location = New System.Drawing.Point(623, 1108)
        Me.ntb1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_2.Name = "ntb1_1_2"
        Me.ntb1_1_2.ReadOnly = True
        Me.ntb1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_2.TabIndex = 53
        Me.ntb1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl10
        '
        Me.lnklbl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl10.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl10, 2)
        Me.lnklbl10.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl10.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl10.Location = New System.Drawing.Point(3, 1110)
        Me.lnklbl10.Name = "lnklbl10"
        Me.lnklbl10.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl10.TabIndex = 50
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
        Me.chkI3.Location = New System.Drawing.Point(0, 1065)
        Me.chkI3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI3.Name = "chkI3"
        Me.chkI3.Size = New System.Drawing.Size(1041, 20)
        Me.chkI3.TabIndex = 48
        Me.chkI3.TabStop = False
        Me.chkI3.Text = "I 3.1 CENVAT CREDIT TAKEN AND UTILIZED"
        Me.chkI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI3.UseVisualStyleBackColor = False
        '
        'ntb2_2_5
        '
        Me.ntb2_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_2_5.Location = New System.Drawing.Point(932, 1179)
        Me.ntb2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_2_5.Name = "ntb2_2_5"
        Me.ntb2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_2_5.TabIndex = 71
        Me.ntb2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_5
        '
        Me.ntb2_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_1_5.Location = New System.Drawing.Point(932, 1152)
        Me.ntb2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_5.Name = "ntb2_1_5"
        Me.ntb2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_5.TabIndex = 64
        Me.ntb2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_5
        '
        Me.ntb12_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_5.Location = New System.Drawing.Point(932, 1039)
        Me.ntb12_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_5.Name = "ntb12_5_5"
        Me.ntb12_5_5.ReadOnly = True
        Me.ntb12_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_5.TabIndex = 47
        Me.ntb12_5_5.TabStop = False
        Me.ntb12_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb1_1_1
        '
        Me.ntb1_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb1_1_1.Location = New System.Drawing.Point(520, 1108)
        Me.ntb1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_1.Name = "ntb1_1_1"
        Me.ntb1_1_1.ReadOnly = True
        Me.ntb1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_1.TabIndex = 52
        Me.ntb1_1_1.TabStop = False
        Me.ntb1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_4
        '
        Me.ntb12_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_4.Location = New System.Drawing.Point(829, 1039)
        Me.ntb12_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_4.Name = "ntb12_5_4"
        Me.ntb12_5_4.ReadOnly = True
        Me.ntb12_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_4.TabIndex = 46
        Me.ntb12_5_4.TabStop = False
        Me.ntb12_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_3
        '
        Me.ntb12_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_3.Location = New System.Drawing.Point(726, 1039)
        Me.ntb12_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_3.Name = "ntb12_5_3"
        Me.ntb12_5_3.ReadOnly = True
        Me.ntb12_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_3.TabIndex = 45
        Me.ntb12_5_3.TabStop = False
        Me.ntb12_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_2
        '
        Me.ntb12_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_2.Location = New System.Drawing.Point(623, 1039)
        Me.ntb12_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_2.Name = "ntb12_5_2"
        Me.ntb12_5_2.ReadOnly = True
        Me.ntb12_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_2.TabIndex = 44
        Me.ntb12_5_2.TabStop = False
        Me.ntb12_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_0
        '
        Me.ntb12_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_0.Location = New System.Drawing.Point(417, 1039)
        Me.ntb12_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_0.Name = "ntb12_5_0"
        Me.ntb12_5_0.ReadOnly = True
        Me.ntb12_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_0.TabIndex = 42
        Me.ntb12_5_0.TabStop = False
        Me.ntb12_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb2_1_1
        '
        Me.ntb2_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb2_1_1.Location = New System.Drawing.Point(520, 1152)
        Me.ntb2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_1_1.Name = "ntb2_1_1"
        Me.ntb2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_1_1.TabIndex = 60
        Me.ntb2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_3_0
        '
        Me.ntb12_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3_0.Location = New System.Drawing.Point(417, 982)
        Me.ntb12_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_0.Name = "ntb12_3_0"
        Me.ntb12_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_0.TabIndex = 28
        Me.ntb12_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_2_0
        '
        Me.ntb12_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2_0.Location = New System.Drawing.Point(417, 954)
        Me.ntb12_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_0.Name = "ntb12_2_0"
        Me.ntb12_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_0.TabIndex = 21
        Me.ntb12_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5_1
        '
        Me.ntb12_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb12_5_1.Location = New System.Drawing.Point(520, 1039)
        Me.ntb12_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5_1.Name = "ntb12_5_1"
        Me.ntb12_5_1.ReadOnly = True
        Me.ntb12_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5_1.TabIndex = 43
        Me.ntb12_5_1.TabStop = False
        Me.ntb12_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_2
        '
        Me.ntb12_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4_2.Location = New System.Drawing.Point(623, 1011)
        Me.ntb12_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_2.Name = "ntb12_4_2"
        Me.ntb12_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4_2.TabIndex = 37
        Me.ntb12_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_4
        '
        Me.ntb12_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4_4.Location = New System.Drawing.Point(829, 1011)
        Me.ntb12_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_4.Name = "ntb12_4_4"
        Me.ntb12_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4_4.TabIndex = 39
        Me.ntb12_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_3
        '
        Me.ntb12_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4_3.Location = New System.Drawing.Point(726, 1011)
        Me.ntb12_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_3.Name = "ntb12_4_3"
        Me.ntb12_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4_3.TabIndex = 38
        Me.ntb12_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_1
        '
        Me.ntb12_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4_1.Location = New System.Drawing.Point(520, 1011)
        Me.ntb12_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_1.Name = "ntb12_4_1"
        Me.ntb12_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4_1.TabIndex = 36
        Me.ntb12_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_3_3
        '
        Me.ntb12_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3_3.Location = New System.Drawing.Point(726, 982)
        Me.ntb12_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_3.Name = "ntb12_3_3"
        Me.ntb12_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_3.TabIndex = 31
        Me.ntb12_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_1_0
        '
        Me.ntb12_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1_0.Location = New System.Drawing.Point(417, 927)
        Me.ntb12_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_0.Name = "ntb12_1_0"
        Me.ntb12_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1_0.TabIndex = 14
        Me.ntb12_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl23
        '
        Me.lnklbl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl23.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl23, 2)
        Me.lnklbl23.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl23.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl23.Location = New System.Drawing.Point(3, 978)
        Me.lnklbl23.Name = "lnklbl23"
        Me.lnklbl23.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl23.TabIndex = 27
        Me.lnklbl23.Text = "I 2.3 Amount paid under Rule 6(3) of CENVAT Credit Rules, 2004, by debiting CENVA" & _
            "T Credit account"
        Me.lnklbl23.UseCompatibleTextRendering = True
        '
        'ntb12_3_4
        '
        Me.ntb12_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3_4.Location = New System.Drawing.Point(829, 982)
        Me.ntb12_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_4.Name = "ntb12_3_4"
        Me.ntb12_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_4.TabIndex = 32
        Me.ntb12_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_3_2
        '
        Me.ntb12_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3_2.Location = New System.Drawing.Point(623, 982)
        Me.ntb12_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_2.Name = "ntb12_3_2"
        Me.ntb12_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_2.TabIndex = 30
        Me.ntb12_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl21
        '
        Me.lnklbl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl21.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl21, 2)
        Me.lnklbl21.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl21.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl21.Location = New System.Drawing.Point(3, 929)
        Me.lnklbl21.Name = "lnklbl21"
        Me.lnklbl21.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl21.TabIndex = 13
        Me.lnklbl21.Text = "I 2.1 Value of exempted goods cleared"
        Me.lnklbl21.UseCompatibleTextRendering = True
        '
        'ntb12_3_5
        '
        Me.ntb12_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3_5.Location = New System.Drawing.Point(932, 982)
        Me.ntb12_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_5.Name = "ntb12_3_5"
        Me.ntb12_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_5.TabIndex = 33
        Me.ntb12_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkI2
        '
        Me.chkI2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI2.AutoCheck = False
        Me.chkI2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI2, 8)
        Me.chkI2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI2.Location = New System.Drawing.Point(0, 884)
        Me.chkI2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI2.Name = "chkI2"
        Me.chkI2.Size = New System.Drawing.Size(1041, 25)
        Me.chkI2.TabIndex = 5
        Me.chkI2.TabStop = False
        Me.chkI2.Text = "I 2 AMOUNT PAYABLE UNDER RULE 6(3) OF THE CENVAT CREDIT RULES, 2004"
        Me.chkI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI2.UseVisualStyleBackColor = False
        '
        'ntb12_2_2
        '
        Me.ntb12_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2_2.Location = New System.Drawing.Point(623, 954)
        Me.ntb12_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_2.Name = "ntb12_2_2"
        Me.ntb12_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_2.TabIndex = 23
        Me.ntb12_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_5
        '
        Me.ntb12_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4_5.Location = New System.Drawing.Point(932, 1011)
        Me.ntb12_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_5.Name = "ntb12_4_5"
        Me.ntb12_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4_5.TabIndex = 40
        Me.ntb12_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl25
        '
        Me.lnklbl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl25.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl25, 2)
        Me.lnklbl25.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl25.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl25.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl25.Location = New System.Drawing.Point(3, 1035)
        Me.lnklbl25.Name = "lnklbl25"
        Me.lnklbl25.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl25.TabIndex = 41
        Me.lnklbl25.Text = "I 2.5 Total amount paid under Rule 6(3) of CENVAT Credit Rules, 2004 " & Global.Microsoft.VisualBasic.ChrW(10) & "I 2.5 = (I " & _
            "2.3 + I 2.4)"
        Me.lnklbl25.UseCompatibleTextRendering = True
        '
        'ntb12_1_4
        '
        Me.ntb12_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1_4.Location = New System.Drawing.Point(829, 927)
        Me.ntb12_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_4.Name = "ntb12_1_4"
        Me.ntb12_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1_4.TabIndex = 18
        Me.ntb12_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_3_1
        '
        Me.ntb12_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3_1.Location = New System.Drawing.Point(520, 982)
        Me.ntb12_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3_1.Name = "ntb12_3_1"
        Me.ntb12_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3_1.TabIndex = 29
        Me.ntb12_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_1_3
        '
        Me.ntb12_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1_3.Location = New System.Drawing.Point(726, 927)
        Me.ntb12_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_3.Name = "ntb12_1_3"
        Me.ntb12_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1_3.TabIndex = 17
        Me.ntb12_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_2_3
        '
        Me.ntb12_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2_3.Location = New System.Drawing.Point(726, 954)
        Me.ntb12_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_3.Name = "ntb12_2_3"
        Me.ntb12_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_3.TabIndex = 24
        Me.ntb12_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_2_4
        '
        Me.ntb12_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2_4.Location = New System.Drawing.Point(829, 954)
        Me.ntb12_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_4.Name = "ntb12_2_4"
        Me.ntb12_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_4.TabIndex = 25
        Me.ntb12_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPeriodI
        '
        Me.lblPeriodI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelI.SetColumnSpan(Me.lblPeriodI, 2)
        Me.lblPeriodI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodI.Location = New System.Drawing.Point(0, 909)
        Me.lblPeriodI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodI.Name = "lblPeriodI"
        Me.lblPeriodI.Size = New System.Drawing.Size(417, 15)
        Me.lblPeriodI.TabIndex = 6
        Me.lblPeriodI.Text = "Quarter"
        Me.lblPeriodI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthI
        '
        Me.lblSixthI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthI.Location = New System.Drawing.Point(932, 909)
        Me.lblSixthI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthI.Name = "lblSixthI"
        Me.lblSixthI.Size = New System.Drawing.Size(109, 15)
        Me.lblSixthI.TabIndex = 12
        Me.lblSixthI.Text = "Sep/Mar"
        Me.lblSixthI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondI
        '
        Me.lblSecondI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondI.Location = New System.Drawing.Point(520, 909)
        Me.lblSecondI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondI.Name = "lblSecondI"
        Me.lblSecondI.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondI.TabIndex = 8
        Me.lblSecondI.Text = "May/Nov"
        Me.lblSecondI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthI
        '
        Me.lblFifthI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthI.Location = New System.Drawing.Point(829, 909)
        Me.lblFifthI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthI.Name = "lblFifthI"
        Me.lblFifthI.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthI.TabIndex = 11
        Me.lblFifthI.Text = "Aug/Feb"
        Me.lblFifthI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstI
        '
        Me.lblFirstI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstI.Location = New System.Drawing.Point(417, 909)
        Me.lblFirstI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstI.Name = "lblFirstI"
        Me.lblFirstI.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstI.TabIndex = 7
        Me.lblFirstI.Text = "Apr/Oct"
        Me.lblFirstI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_2_5
        '
        Me.ntb12_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2_5.Location = New System.Drawing.Point(932, 954)
        Me.ntb12_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_5.Name = "ntb12_2_5"
        Me.ntb12_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_5.TabIndex = 26
        Me.ntb12_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFourthI
        '
        Me.lblFourthI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthI.Location = New System.Drawing.Point(726, 909)
        Me.lblFourthI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthI.Name = "lblFourthI"
        Me.lblFourthI.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthI.TabIndex = 10
        Me.lblFourthI.Text = "Jul/Jan"
        Me.lblFourthI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_1_5
        '
        Me.ntb12_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1_5.Location = New System.Drawing.Point(932, 927)
        Me.ntb12_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_5.Name = "ntb12_1_5"
        Me.ntb12_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1_5.TabIndex = 19
        Me.ntb12_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartIDesc
        '
        Me.chkPartIDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartIDesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartIDesc.AutoCheck = False
        Me.chkPartIDesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkPartIDesc, 8)
        Me.chkPartIDesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartIDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartIDesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartIDesc.Location = New System.Drawing.Point(0, 39)
        Me.chkPartIDesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartIDesc.Name = "chkPartIDesc"
        Me.chkPartIDesc.Size = New System.Drawing.Size(1041, 25)
        Me.chkPartIDesc.TabIndex = 1
        Me.chkPartIDesc.TabStop = False
        Me.chkPartIDesc.Text = "DETAILS ABOUT THE ASSESSEE PROVIDING EXEMPTED AND NON-TAXABLE SERVICE OR MANUFACT" & _
            "URING EXEMPTED EXCISABLE GOODS"
        Me.chkPartIDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartIDesc.UseVisualStyleBackColor = False
        '
        'ntb12_1_1
        '
        Me.ntb12_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1_1.Location = New System.Drawing.Point(520, 927)
        Me.ntb12_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_1.Name = "ntb12_1_1"
        Me.ntb12_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1_1.TabIndex = 15
        Me.ntb12_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThirdI
        '
        Me.lblThirdI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdI.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdI.Location = New System.Drawing.Point(623, 909)
        Me.lblThirdI.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdI.Name = "lblThirdI"
        Me.lblThirdI.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdI.TabIndex = 9
        Me.lblThirdI.Text = "Jun/Dec"
        Me.lblThirdI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPartI
        '
        Me.chkPartI.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartI.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartI.AutoCheck = False
        Me.chkPartI.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkPartI, 8)
        Me.chkPartI.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartI.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartI.Location = New System.Drawing.Point(0, 0)
        Me.chkPartI.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartI.Name = "chkPartI"
        Me.chkPartI.Size = New System.Drawing.Size(1041, 39)
        Me.chkPartI.TabIndex = 0
        Me.chkPartI.TabStop = False
        Me.chkPartI.Text = "DETAILS OF INPUT STAGE CENVAT CREDIT " & Global.Microsoft.VisualBasic.ChrW(10) & "(To be filled by a taxable Service " & _
            "Provider only and not to be filled by Service Receiver liable to pay Service Tax " & _
            "or Input Service Distributor)"
        Me.chkPartI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartI.UseVisualStyleBackColor = False
        '
        'lnklbl22
        '
        Me.lnklbl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl22.AutoSize = True
        Me.lnklbl22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl22, 2)
        Me.lnklbl22.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl22.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl22.Location = New System.Drawing.Point(3, 956)
        Me.lnklbl22.Name = "lnklbl22"
        Me.lnklbl22.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl22.TabIndex = 20
        Me.lnklbl22.Text = "I 2.2 Value of exempted services provided"
        Me.lnklbl22.UseCompatibleTextRendering = True
        '
        'lnklbl24
        '
        Me.lnklbl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl24.AutoSize = True
        Me.lnklbl24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl24, 2)
        Me.lnklbl24.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl24.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl24.Location = New System.Drawing.Point(3, 1013)
        Me.lnklbl24.Name = "lnklbl24"
        Me.lnklbl24.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl24.TabIndex = 34
        Me.lnklbl24.Text = "I 2.4 Amount paid under Rule 6(3) of CENVAT Credit Rules, 2004, by cash"
        Me.lnklbl24.UseCompatibleTextRendering = True
        '
        'ntb12_1_2
        '
        Me.ntb12_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1_2.Location = New System.Drawing.Point(623, 927)
        Me.ntb12_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1_2.Name = "ntb12_1_2"
        Me.ntb12_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1_2.TabIndex = 16
        Me.ntb12_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_2_1
        '
        Me.ntb12_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2_1.Location = New System.Drawing.Point(520, 954)
        Me.ntb12_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2_1.Name = "ntb12_2_1"
        Me.ntb12_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2_1.TabIndex = 22
        Me.ntb12_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_4_0
        '
        Me.ntb12_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4_0.Location = New System.Drawing.Point(417, 1011)
        Me.ntb12_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4_0.Name = "ntb12_4_0"
        Me.ntb12_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4_0.TabIndex = 35
        Me.ntb12_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkI3Details
        '
        Me.chkI3Details.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI3Details.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI3Details.AutoCheck = False
        Me.chkI3Details.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI3Details, 8)
        Me.chkI3Details.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI3Details.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI3Details.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI3Details.Location = New System.Drawing.Point(0, 1085)
        Me.chkI3Details.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI3Details.Name = "chkI3Details"
        Me.chkI3Details.Size = New System.Drawing.Size(1041, 20)
        Me.chkI3Details.TabIndex = 49
        Me.chkI3Details.TabStop = False
        Me.chkI3Details.Text = "DETAILS OF CENVAT CREDIT OF SERVICE TAX AND CENTRAL EXCISE DUTY TAKEN AND UTILISA" & _
            "TION THEREOF"
        Me.chkI3Details.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI3Details.UseVisualStyleBackColor = False
        '
        'ntb1_1_0
        '
        Me.ntb1_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb1_1_0.Location = New System.Drawing.Point(417, 1108)
        Me.ntb1_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb1_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb1_1_0.Name = "ntb1_1_0"
        Me.ntb1_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb1_1_0.TabIndex = 51
        Me.ntb1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl20
        '
        Me.lnklbl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl20.AutoSize = True
        Me.lnklbl20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl20, 8)
        Me.lnklbl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl20.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl20.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl20.Location = New System.Drawing.Point(3, 1132)
        Me.lnklbl20.Name = "lnklbl20"
        Me.lnklbl20.Size = New System.Drawing.Size(1035, 17)
        Me.lnklbl20.TabIndex = 57
        Me.lnklbl20.Text = "I 3.1.2 Credit taken"
        Me.lnklbl20.UseCompatibleTextRendering = True
        '
        'lnklbl3123
        '
        Me.lnklbl3123.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3123.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3123, 2)
        Me.lnklbl3123.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3123.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3123.Location = New System.Drawing.Point(3, 1208)
        Me.lnklbl3123.Name = "lnklbl3123"
        Me.lnklbl3123.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3123.TabIndex = 72
    End Sub

End Class
