Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        '
        'ntb24_0
        '
        Me.ntb24_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_1
        '
        Me.ntb23_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb23_1.Location = New System.Drawing.Point(526, 300)
        Me.ntb23_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_1.Name = "ntb23_1"
        Me.ntb23_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_1.TabIndex = 61
        Me.ntb23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_1
        '
        Me.ntb24_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb24_1.Location = New System.Drawing.Point(526, 328)
        Me.ntb24_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_1.Name = "ntb24_1"
        Me.ntb24_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_1.TabIndex = 68
        Me.ntb24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_0
        '
        Me.ntb23_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb23_0.Location = New System.Drawing.Point(423, 300)
        Me.ntb23_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_0.Name = "ntb23_0"
        Me.ntb23_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_0.TabIndex = 60
        Me.ntb23_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl1023
        '
        Me.lnklbl1023.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1023.AutoSize = True
        Me.lnklbl1023.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1023.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1023.Location = New System.Drawing.Point(3, 302)
        Me.lnklbl1023.Name = "lnklbl1023"
        Me.lnklbl1023.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl1023.TabIndex = 59
        Me.lnklbl1023.Text = "J2.3 Credit of Education Cess distributed"
        Me.lnklbl1023.UseCompatibleTextRendering = True
        '
        'lnklbl1022
        '
        Me.lnklbl1022.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1022.AutoSize = True
        Me.lnklbl1022.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl1022.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1022.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1022.Location = New System.Drawing.Point(3, 275)
        Me.lnklbl1022.Name = "lnklbl1022"
        Me.lnklbl1022.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl1022.TabIndex = 52
        Me.lnklbl1022.Text = "J2.2 Credit of Education Cess taken (for distribution) on input services"
        Me.lnklbl1022.UseCompatibleTextRendering = True
        '
        'lnklbl1021
        '
        Me.lnklbl1021.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1021.AutoSize = True
        Me.lnklbl1021.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1021.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1021.Location = New System.Drawing.Point(3, 248)
        Me.lnklbl1021.Name = "lnklbl1021"
        Me.lnklbl1021.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl1021.TabIndex = 45
        Me.lnklbl1021.Text = "J2.1 Opening Balance of CENVAT credit of Education Cess"
        Me.lnklbl1021.UseCompatibleTextRendering = True
        '
        'ntb32_4
        '
        Me.ntb32_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb32_4.Location = New System.Drawing.Point(835, 439)
        Me.ntb32_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_4.Name = "ntb32_4"
        Me.ntb32_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_4.TabIndex = 93
        Me.ntb32_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_5
        '
        Me.ntb31_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb31_5.Location = New System.Drawing.Point(938, 412)
        Me.ntb31_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_5.Name = "ntb31_5"
        Me.ntb31_5.ReadOnly = True
        Me.ntb31_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_5.TabIndex = 87
        Me.ntb31_5.TabStop = False
        Me.ntb31_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_2
        '
        Me.ntb32_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb32_2.Location = New System.Drawing.Point(629, 439)
        Me.ntb32_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_2.Name = "ntb32_2"
        Me.ntb32_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_2.TabIndex = 91
        Me.ntb32_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_0
        '
        Me.ntb22_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb22_0.Location = New System.Drawing.Point(423, 273)
        Me.ntb22_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_0.Name = "ntb22_0"
        Me.ntb22_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_0.TabIndex = 53
        Me.ntb22_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_3
        '
        Me.ntb32_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb32_3.Location = New System.Drawing.Point(732, 439)
        Me.ntb32_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_3.Name = "ntb32_3"
        Me.ntb32_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_3.TabIndex = 92
        Me.ntb32_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_2
        '
        Me.ntb24_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb24_2.Location = New System.Drawing.Point(629, 328)
        Me.ntb24_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_2.Name = "ntb24_2"
        Me.ntb24_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_2.TabIndex = 69
        Me.ntb24_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_3
        '
        Me.ntb23_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb23_3.Location = New System.Drawing.Point(732, 300)
        Me.ntb23_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_3.Name = "ntb23_3"
        Me.ntb23_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_3.TabIndex = 63
        Me.ntb23_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_3
        '
        Me.ntb24_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb24_3.Location = New System.Drawing.Point(732, 328)
        Me.ntb24_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_3.Name = "ntb24_3"
        Me.ntb24_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_3.TabIndex = 70
        Me.ntb24_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_4
        '
        Me.ntb31_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb31_4.Location = New System.Drawing.Point(835, 412)
        Me.ntb31_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_4.Name = "ntb31_4"
        Me.ntb31_4.ReadOnly = True
        Me.ntb31_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_4.TabIndex = 86
        Me.ntb31_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_0
        '
        Me.ntb21_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb21_0.Location = New System.Drawing.Point(423, 246)
        Me.ntb21_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_0.Name = "ntb21_0"
        Me.ntb21_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_0.TabIndex = 46
        Me.ntb21_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_3
        '
        Me.ntb31_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb31_3.Location = New System.Drawing.Point(732, 412)
        Me.ntb31_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_3.Name = "ntb31_3"
        Me.ntb31_3.ReadOnly = True
        Me.ntb31_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_3.TabIndex = 85
        Me.ntb31_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_5
        '
        Me.ntb32_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb32_5.Location = New System.Drawing.Point(938, 439)
        Me.ntb32_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_5.Name = "ntb32_5"
        Me.ntb32_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_5.TabIndex = 94
        Me.ntb32_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_4
        '
        Me.ntb24_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb24_4.Location = New System.Drawing.Point(835, 328)
        Me.ntb24_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_4.Name = "ntb24_4"
        Me.ntb24_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_4.TabIndex = 71
        Me.ntb24_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_2
        '
        Me.ntb31_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb31_2.Location = New System.Drawing.Point(629, 412)
        Me.ntb31_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_2.Name = "ntb31_2"
        Me.ntb31_2.ReadOnly = True
        Me.ntb31_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_2.TabIndex = 84
        Me.ntb31_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_1
        '
        Me.ntb22_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb22_1.Location = New System.Drawing.Point(526, 273)
        Me.ntb22_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_1.Name = "ntb22_1"
        Me.ntb22_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_1.TabIndex = 54
        Me.ntb22_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_5
        '
        Me.ntb24_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb24_5.Location = New System.Drawing.Point(938, 328)
        Me.ntb24_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_5.Name = "ntb24_5"
        Me.ntb24_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_5.TabIndex = 72
        Me.ntb24_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_2
        '
        Me.ntb23_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb23_2.Location = New System.Drawing.Point(629, 300)
        Me.ntb23_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_2.Name = "ntb23_2"
        Me.ntb23_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_2.TabIndex = 62
        Me.ntb23_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_5
        '
        Me.ntb23_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb23_5.Location = New System.Drawing.Point(938, 300)
        Me.ntb23_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_5.Name = "ntb23_5"
        Me.ntb23_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_5.TabIndex = 65
        Me.ntb23_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_1
        '
        Me.ntb21_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb21_1.Location = New System.Drawing.Point(526, 246)
        Me.ntb21_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_1.Name = "ntb21_1"
        Me.ntb21_1.ReadOnly = True
        Me.ntb21_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_1.TabIndex = 47
        Me.ntb21_1.TabStop = False
        Me.ntb21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_4
        '
        Me.ntb23_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb23_4.Location = New System.Drawing.Point(835, 300)
        Me.ntb23_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_4.Name = "ntb23_4"
        Me.ntb23_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_4.TabIndex = 64
        Me.ntb23_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkJ2
        '
        Me.chkJ2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkJ2.AutoCheck = False
        Me.chkJ2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkJ2, 7)
        Me.chkJ2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkJ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJ2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkJ2.Location = New System.Drawing.Point(0, 218)
        Me.chkJ2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkJ2.Name = "chkJ2"
        Me.chkJ2.Size = New System.Drawing.Size(1041, 25)
        Me.chkJ2.TabIndex = 44
        Me.chkJ2.TabStop = False
        Me.chkJ2.Text = "J2 DETAILS OF CENVAT CREDIT OF EDUCATION CESS TAKEN AND DISTRIBUTION THEREOF"
        Me.chkJ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJ2.UseVisualStyleBackColor = False
        '
        'ntb15_5
        '
        Me.ntb15_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb15_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_5.Location = New System.Drawing.Point(938, 194)
        Me.ntb15_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_5.Name = "ntb15_5"
        Me.ntb15_5.ReadOnly = True
        Me.ntb15_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_5.TabIndex = 43
        Me.ntb15_5.TabStop = False
        Me.ntb15_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_4
        '
        Me.ntb15_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb15_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_4.Location = New System.Drawing.Point(835, 194)
        Me.ntb15_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_4.Name = "ntb15_4"
        Me.ntb15_4.ReadOnly = True
        Me.ntb15_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_4.TabIndex = 42
        Me.ntb15_4.TabStop = False
        Me.ntb15_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_3
        '
        Me.ntb15_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb15_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_3.Location = New System.Drawing.Point(732, 194)
        Me.ntb15_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_3.Name = "ntb15_3"
        Me.ntb15_3.ReadOnly = True
        Me.ntb15_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_3.TabIndex = 41
        Me.ntb15_3.TabStop = False
        Me.ntb15_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_2
        '
        Me.ntb15_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb15_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_2.Location = New System.Drawing.Point(629, 194)
        Me.ntb15_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_2.Name = "ntb15_2"
        Me.ntb15_2.ReadOnly = True
        Me.ntb15_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_2.TabIndex = 40
        Me.ntb15_2.TabStop = False
        Me.ntb15_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_1
        '
        Me.ntb15_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb15_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_1.Location = New System.Drawing.Point(526, 194)
        Me.ntb15_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_1.Name = "ntb15_1"
        Me.ntb15_1.ReadOnly = True
        Me.ntb15_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_1.TabIndex = 39
        Me.ntb15_1.TabStop = False
        Me.ntb15_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_0
        '
        Me.ntb15_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb15_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_0.Location = New System.Drawing.Point(423, 194)
        Me.ntb15_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_0.Name = "ntb15_0"
        Me.ntb15_0.ReadOnly = True
        Me.ntb15_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_0.TabIndex = 38
        Me.ntb15_0.TabStop = False
        Me.ntb15_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl15
        '
        Me.lnklbl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl15.AutoSize = True
        Me.lnklbl15.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl15.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl15.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl15.Location = New System.Drawing.Point(3, 196)
        Me.lnklbl15.Name = "lnklbl15"
        Me.lnklbl15.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl15.TabIndex = 37
        Me.lnklbl15.Text = "J1.5 Closing Balance of CENVAT credit J1.5 = [(J1.1 + J1.2 ) - ( J1.3 + J1.4 )]"
        Me.lnklbl15.UseCompatibleTextRendering = True
        '
        'ntb14_5
        '
        Me.ntb14_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb14_5.Location = New System.Drawing.Point(938, 165)
        Me.ntb14_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_5.Name = "ntb14_5"
        Me.ntb14_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_5.TabIndex = 36
        Me.ntb14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_4
        '
        Me.ntb22_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb22_4.Location = New System.Drawing.Point(835, 273)
        Me.ntb22_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_4.Name = "ntb22_4"
        Me.ntb22_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_4.TabIndex = 57
        Me.ntb22_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_5
        '
        Me.ntb21_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb21_5.Location = New System.Drawing.Point(938, 246)
        Me.ntb21_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_5.Name = "ntb21_5"
        Me.ntb21_5.ReadOnly = True
        Me.ntb21_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_5.TabIndex = 51
        Me.ntb21_5.TabStop = False
        Me.ntb21_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_2
        '
        Me.ntb22_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb22_2.Location = New System.Drawing.Point(629, 273)
        Me.ntb22_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_2.Name = "ntb22_2"
        Me.ntb22_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_2.TabIndex = 55
        Me.ntb22_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_3
        '
        Me.ntb22_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb22_3.Location = New System.Drawing.Point(732, 273)
        Me.ntb22_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_3.Name = "ntb22_3"
        Me.ntb22_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_3.TabIndex = 56
        Me.ntb22_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_2
        '
        Me.ntb14_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb14_2.Location = New System.Drawing.Point(629, 165)
        Me.ntb14_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_2.Name = "ntb14_2"
        Me.ntb14_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_2.TabIndex = 33
        Me.ntb14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_1
        '
        Me.ntb14_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb14_1.Location = New System.Drawing.Point(526, 165)
        Me.ntb14_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_1.Name = "ntb14_1"
        Me.ntb14_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_1.TabIndex = 32
        Me.ntb14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_5
        '
        Me.ntb22_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb22_5.Location = New System.Drawing.Point(938, 273)
        Me.ntb22_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_5.Name = "ntb22_5"
        Me.ntb22_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_5.TabIndex = 58
        Me.ntb22_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_3
        '
        Me.ntb14_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb14_3.Location = New System.Drawing.Point(732, 165)
        Me.ntb14_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_3.Name = "ntb14_3"
        Me.ntb14_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_3.TabIndex = 34
        Me.ntb14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_0
        '
        Me.ntb14_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb14_0.Location = New System.Drawing.Point(423, 165)
        Me.ntb14_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_0.Name = "ntb14_0"
        Me.ntb14_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_0.TabIndex = 31
        Me.ntb14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_4
        '
        Me.ntb21_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb21_4.Location = New System.Drawing.Point(835, 246)
        Me.ntb21_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_4.Name = "ntb21_4"
        Me.ntb21_4.ReadOnly = True
        Me.ntb21_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_4.TabIndex = 50
        Me.ntb21_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_1
        '
        Me.ntb13_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb13_1.Location = New System.Drawing.Point(526, 137)
        Me.ntb13_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_1.Name = "ntb13_1"
        Me.ntb13_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_1.TabIndex = 25
        Me.ntb13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_0
        '
        Me.ntb13_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb13_0.Location = New System.Drawing.Point(423, 137)
        Me.ntb13_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_0.Name = "ntb13_0"
        Me.ntb13_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_0.TabIndex = 24
        Me.ntb13_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_3
        '
        Me.ntb21_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb21_3.Location = New System.Drawing.Point(732, 246)
        Me.ntb21_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_3.Name = "ntb21_3"
        Me.ntb21_3.ReadOnly = True
        Me.ntb21_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_3.TabIndex = 49
        Me.ntb21_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl14
        '
        Me.lnklbl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl14.AutoSize = True
        Me.lnklbl14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl14.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl14.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl14.Location = New System.Drawing.Point(3, 161)
        Me.lnklbl14.Name = "lnklbl14"
        Me.lnklbl14.Size = New System.Drawing.Size(417, 30)
        Me.lnklbl14.TabIndex = 30
        Me.lnklbl14.Text = "J1.4 Credit not eligible for distribution in terms of Rule 7(b) of the CENVAT Cred" & _
    "it Rules, 2004"
        Me.lnklbl14.UseCompatibleTextRendering = True
        '
        'lnklbl13
        '
        Me.lnklbl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl13.AutoSize = True
        Me.lnklbl13.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl13.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl13.Location = New System.Drawing.Point(3, 139)
        Me.lnklbl13.Name = "lnklbl13"
        Me.lnklbl13.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl13.TabIndex = 23
        Me.lnklbl13.Text = "J1.3 Credit distributed"
        Me.lnklbl13.UseCompatibleTextRendering = True
        '
        'ntb13_3
        '
        Me.ntb13_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb13_3.Location = New System.Drawing.Point(732, 137)
        Me.ntb13_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_3.Name = "ntb13_3"
        Me.ntb13_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_3.TabIndex = 27
        Me.ntb13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_2
        '
        Me.ntb21_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb21_2.Location = New System.Drawing.Point(629, 246)
        Me.ntb21_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_2.Name = "ntb21_2"
        Me.ntb21_2.ReadOnly = True
        Me.ntb21_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_2.TabIndex = 48
        Me.ntb21_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_5
        '
        Me.ntb13_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb13_5.Location = New System.Drawing.Point(938, 137)
        Me.ntb13_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_5.Name = "ntb13_5"
        Me.ntb13_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_5.TabIndex = 29
        Me.ntb13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_4
        '
        Me.ntb13_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb13_4.Location = New System.Drawing.Point(835, 137)
        Me.ntb13_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_4.Name = "ntb13_4"
        Me.ntb13_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_4.TabIndex = 28
        Me.ntb13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl12
        '
        Me.lnklbl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl12.AutoSize = True
        Me.lnklbl12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl12.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl12.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl12.Location = New System.Drawing.Point(3, 112)
        Me.lnklbl12.Name = "lnklbl12"
        Me.lnklbl12.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl12.TabIndex = 16
        Me.lnklbl12.Text = "J1.2 Credit taken (for distribution) on input services"
        Me.lnklbl12.UseCompatibleTextRendering = True
        '
        'lnklbl11
        '
        Me.lnklbl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl11.AutoSize = True
        Me.lnklbl11.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl11.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl11.Location = New System.Drawing.Point(3, 85)
        Me.lnklbl11.Name = "lnklbl11"
        Me.lnklbl11.Size = New System.Drawing.Size(417, 17)
        Me.lnklbl11.TabIndex = 9
        Me.lnklbl11.Text = "J1.1 Opening Balance of CENVAT credit"
        Me.lnklbl11.UseCompatibleTextRendering = True
        '
        'ntb13_2
        '
        Me.ntb13_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb13_2.Location = New System.Drawing.Point(629, 137)
        Me.ntb13_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_2.Name = "ntb13_2"
        Me.ntb13_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_2.TabIndex = 26
        Me.ntb13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_0
        '
        Me.ntb12_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_0.Location = New System.Drawing.Point(423, 110)
        Me.ntb12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_0.Name = "ntb12_0"
        Me.ntb12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_0.TabIndex = 17
        Me.ntb12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_0
        '
        Me.ntb11_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb11_0.Location = New System.Drawing.Point(423, 83)
        Me.ntb11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_0.Name = "ntb11_0"
        Me.ntb11_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_0.TabIndex = 10
        Me.ntb11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_1
        '
        Me.ntb12_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_1.Location = New System.Drawing.Point(526, 110)
        Me.ntb12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1.Name = "ntb12_1"
        Me.ntb12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1.TabIndex = 18
        Me.ntb12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_1
        '
        Me.ntb11_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb11_1.Location = New System.Drawing.Point(526, 83)
        Me.ntb11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_1.Name = "ntb11_1"
        Me.ntb11_1.ReadOnly = True
        Me.ntb11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_1.TabIndex = 11
        Me.ntb11_1.TabStop = False
        Me.ntb11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPeriodJ
        '
        Me.lblPeriodJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodJ.Location = New System.Drawing.Point(0, 65)
        Me.lblPeriodJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodJ.Name = "lblPeriodJ"

    End Sub
End Class
