Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart37()
        '
        'lblPeriodJ
        '
        Me.lblPeriodJ.Size = New System.Drawing.Size(423, 15)
        Me.lblPeriodJ.TabIndex = 2
        Me.lblPeriodJ.Text = "Quarter"
        Me.lblPeriodJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthJ
        '
        Me.lblSixthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthJ.Location = New System.Drawing.Point(938, 65)
        Me.lblSixthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthJ.Name = "lblSixthJ"
        Me.lblSixthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthJ.TabIndex = 8
        Me.lblSixthJ.Text = "Sep/Mar"
        Me.lblSixthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondJ
        '
        Me.lblSecondJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondJ.Location = New System.Drawing.Point(526, 65)
        Me.lblSecondJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondJ.Name = "lblSecondJ"
        Me.lblSecondJ.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondJ.TabIndex = 4
        Me.lblSecondJ.Text = "May/Nov"
        Me.lblSecondJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthJ
        '
        Me.lblFifthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthJ.Location = New System.Drawing.Point(835, 65)
        Me.lblFifthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthJ.Name = "lblFifthJ"
        Me.lblFifthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthJ.TabIndex = 7
        Me.lblFifthJ.Text = "Aug/Feb"
        Me.lblFifthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstJ
        '
        Me.lblFirstJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstJ.Location = New System.Drawing.Point(423, 65)
        Me.lblFirstJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstJ.Name = "lblFirstJ"
        Me.lblFirstJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstJ.TabIndex = 3
        Me.lblFirstJ.Text = "Apr/Oct"
        Me.lblFirstJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthJ
        '
        Me.lblFourthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthJ.Location = New System.Drawing.Point(732, 65)
        Me.lblFourthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthJ.Name = "lblFourthJ"
        Me.lblFourthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthJ.TabIndex = 6
        Me.lblFourthJ.Text = "Jul/Jan"
        Me.lblFourthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_4
        '
        Me.ntb12_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_4.Location = New System.Drawing.Point(835, 110)
        Me.ntb12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4.Name = "ntb12_4"
        Me.ntb12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4.TabIndex = 21
        Me.ntb12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_5
        '
        Me.ntb11_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb11_5.Location = New System.Drawing.Point(938, 83)
        Me.ntb11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_5.Name = "ntb11_5"
        Me.ntb11_5.ReadOnly = True
        Me.ntb11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_5.TabIndex = 15
        Me.ntb11_5.TabStop = False
        Me.ntb11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartJesc
        '
        Me.chkPartJesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartJesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartJesc.AutoCheck = False
        Me.chkPartJesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkPartJesc, 7)
        Me.chkPartJesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartJesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartJesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartJesc.Location = New System.Drawing.Point(0, 40)
        Me.chkPartJesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartJesc.Name = "chkPartJesc"
        Me.chkPartJesc.Size = New System.Drawing.Size(1041, 25)
        Me.chkPartJesc.TabIndex = 1
        Me.chkPartJesc.TabStop = False
        Me.chkPartJesc.Text = "J1 DETAILS OF CENVAT CREDIT OF SERVICE TAX && CENTRAL EXCISE DUTY TAKEN AND DISTRIB" & _
            "UTION THEREOF"
        Me.chkPartJesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartJesc.UseVisualStyleBackColor = False
        '
        'ntb12_2
        '
        Me.ntb12_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_2.Location = New System.Drawing.Point(629, 110)
        Me.ntb12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2.Name = "ntb12_2"
        Me.ntb12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2.TabIndex = 19
        Me.ntb12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThirdJ
        '
        Me.lblThirdJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdJ.Location = New System.Drawing.Point(629, 65)
        Me.lblThirdJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdJ.Name = "lblThirdJ"
        Me.lblThirdJ.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdJ.TabIndex = 5
        Me.lblThirdJ.Text = "Jun/Dec"
        Me.lblThirdJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_3
        '
        Me.ntb12_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_3.Location = New System.Drawing.Point(732, 110)
        Me.ntb12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3.Name = "ntb12_3"
        Me.ntb12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3.TabIndex = 20
        Me.ntb12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.AutoCheck = False
        Me.CheckBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.CheckBox1, 7)
        Me.CheckBox1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(1041, 40)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "PART-J CREDIT DETAILS FOR INPUT SERVICE DISTRIBUTOR " & Global.Microsoft.VisualBasic.ChrW(10) & "(TO BE FILLED ONLY BY AN" & _
            " INPUT SERVICE DISTRIBUTOR)"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'ntb11_2
        '
        Me.ntb11_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb11_2.Location = New System.Drawing.Point(629, 83)
        Me.ntb11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_2.Name = "ntb11_2"
        Me.ntb11_2.ReadOnly = True
        Me.ntb11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_2.TabIndex = 12
        Me.ntb11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_3
        '
        Me.ntb11_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb11_3.Location = New System.Drawing.Point(732, 83)
        Me.ntb11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_3.Name = "ntb11_3"
        Me.ntb11_3.ReadOnly = True
        Me.ntb11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_3.TabIndex = 13
        Me.ntb11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_4
        '
        Me.ntb11_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb11_4.Location = New System.Drawing.Point(835, 83)
        Me.ntb11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_4.Name = "ntb11_4"
        Me.ntb11_4.ReadOnly = True
        Me.ntb11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_4.TabIndex = 14
        Me.ntb11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5
        '
        Me.ntb12_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb12_5.Location = New System.Drawing.Point(938, 110)
        Me.ntb12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5.Name = "ntb12_5"
        Me.ntb12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5.TabIndex = 22
        Me.ntb12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_4
        '
        Me.ntb14_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb14_4.Location = New System.Drawing.Point(835, 165)
        Me.ntb14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_4.Name = "ntb14_4"
        Me.ntb14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_4.TabIndex = 35
        Me.ntb14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.AutoCheck = False
        Me.CheckBox3.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.CheckBox3, 8)
        Me.CheckBox3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox3.Location = New System.Drawing.Point(0, 550)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(1041, 25)
        Me.CheckBox3.TabIndex = 116
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.Text = "J4 DETAILS OF CENVAT CREDIT OF KRISHI KALYAN CESS TAKEN AND DISTRIBUTION THEREOF " & _
            "–"
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'lnklblJ4_1
        '
        Me.lnklblJ4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ4_1.AutoSize = True
        Me.lnklblJ4_1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ4_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ4_1.Location = New System.Drawing.Point(3, 580)
        Me.lnklblJ4_1.Name = "lnklblJ4_1"
        Me.lnklblJ4_1.Size = New System.Drawing.Size(417, 17)
        Me.lnklblJ4_1.TabIndex = 117
        Me.lnklblJ4_1.Text = "J4.1 Opening balance of CENVAT credit of Krishi Kalyan Cess"
        Me.lnklblJ4_1.UseCompatibleTextRendering = True
        '
        'lnklblJ4_3
        '
        Me.lnklblJ4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ4_3.AutoSize = True
        Me.lnklblJ4_3.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ4_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ4_3.Location = New System.Drawing.Point(3, 634)
        Me.lnklblJ4_3.Name = "lnklblJ4_3"
        Me.lnklblJ4_3.Size = New System.Drawing.Size(417, 17)
        Me.lnklblJ4_3.TabIndex = 131
        Me.lnklblJ4_3.Text = "J4.3 Credit of Krishi Kalyan Cess distributed"
        Me.lnklblJ4_3.UseCompatibleTextRendering = True
        '
        'lnklblJ4_2
        '
        Me.lnklblJ4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ4_2.AutoSize = True
        Me.lnklblJ4_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblJ4_2.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ4_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ4_2.Location = New System.Drawing.Point(3, 607)
        Me.lnklblJ4_2.Name = "lnklblJ4_2"
        Me.lnklblJ4_2.Size = New System.Drawing.Size(417, 17)
        Me.lnklblJ4_2.TabIndex = 124
        Me.lnklblJ4_2.Text = "J4.2 Credit of Krishi Kalyan Cess taken (for distribution) on input services"
        Me.lnklblJ4_2.UseCompatibleTextRendering = True
        '
        'lnklblJ4_4
        '
        Me.lnklblJ4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ4_4.AutoSize = True
        Me.lnklblJ4_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblJ4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblJ4_4.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ4_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ4_4.Location = New System.Drawing.Point(3, 656)
        Me.lnklblJ4_4.Name = "lnklblJ4_4"
        Me.lnklblJ4_4.Size = New System.Drawing.Size(417, 30)
        Me.lnklblJ4_4.TabIndex = 138
        Me.lnklblJ4_4.Text = "J4.4 Closing Balance of CENVAT credit of KKC Closing Balance of CENVAT credit of K" & _
            "KC J4.4={(J4.1+J4.2) – (J4.3}"
        Me.lnklblJ4_4.UseCompatibleTextRendering = True
        '
        'ntbJ4_1_1
        '
        Me.ntbJ4_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_1_1.Location = New System.Drawing.Point(526, 578)
        Me.ntbJ4_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_1.Name = "ntbJ4_1_1"
        Me.ntbJ4_1_1.ReadOnly = True
        Me.ntbJ4_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_1.TabIndex = 119
        Me.ntbJ4_1_1.TabStop = False
        Me.ntbJ4_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_1_2
        '
        Me.ntbJ4_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_1_2.Location = New System.Drawing.Point(629, 578)
        Me.ntbJ4_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_2.Name = "ntbJ4_1_2"
        Me.ntbJ4_1_2.ReadOnly = True
        Me.ntbJ4_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_2.TabIndex = 120
        Me.ntbJ4_1_2.TabStop = False
        Me.ntbJ4_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_1_3
        '
        Me.ntbJ4_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_1_3.Location = New System.Drawing.Point(732, 578)
        Me.ntbJ4_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_3.Name = "ntbJ4_1_3"
        Me.ntbJ4_1_3.ReadOnly = True
        Me.ntbJ4_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_3.TabIndex = 121
        Me.ntbJ4_1_3.TabStop = False
        Me.ntbJ4_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_1_4
        '
        Me.ntbJ4_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_1_4.Location = New System.Drawing.Point(835, 578)
        Me.ntbJ4_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_4.Name = "ntbJ4_1_4"
        Me.ntbJ4_1_4.ReadOnly = True
        Me.ntbJ4_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_4.TabIndex = 122
        Me.ntbJ4_1_4.TabStop = False
        Me.ntbJ4_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_1_5
        '
        Me.ntbJ4_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_1_5.Location = New System.Drawing.Point(938, 578)
        Me.ntbJ4_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_5.Name = "ntbJ4_1_5"
        Me.ntbJ4_1_5.ReadOnly = True
        Me.ntbJ4_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_5.TabIndex = 123
        Me.ntbJ4_1_5.TabStop = False
        Me.ntbJ4_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_1_0
        '
        Me.ntbJ4_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_1_0.Location = New System.Drawing.Point(423, 578)
        Me.ntbJ4_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_0.Name = "ntbJ4_1_0"
        Me.ntbJ4_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_1_0.TabIndex = 118
        Me.ntbJ4_1_0.TabStop = False
        Me.ntbJ4_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_2_0
        '
        Me.ntbJ4_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_2_0.Location = New System.Drawing.Point(423, 605)
        Me.ntbJ4_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_0.Name = "ntbJ4_2_0"
        Me.ntbJ4_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_0.TabIndex = 125
        Me.ntbJ4_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_2_1
        '
        Me.ntbJ4_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_2_1.Location = New System.Drawing.Point(526, 605)
        Me.ntbJ4_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_1.Name = "ntbJ4_2_1"
        Me.ntbJ4_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_1.TabIndex = 126
        Me.ntbJ4_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_2_2
        '
        Me.ntbJ4_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_2_2.Location = New System.Drawing.Point(629, 605)
        Me.ntbJ4_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_2.Name = "ntbJ4_2_2"
        Me.ntbJ4_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_2.TabIndex = 127
        Me.ntbJ4_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_2_3
        '
        Me.ntbJ4_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_2_3.Location = New System.Drawing.Point(732, 605)
        Me.ntbJ4_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_3.Name = "ntbJ4_2_3"
        Me.ntbJ4_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_3.TabIndex = 128
        Me.ntbJ4_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_2_4
        '
        Me.ntbJ4_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_2_4.Location = New System.Drawing.Point(835, 605)
        Me.ntbJ4_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_4.Name = "ntbJ4_2_4"
        Me.ntbJ4_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_4.TabIndex = 129
        Me.ntbJ4_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_2_5
        '
        Me.ntbJ4_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_2_5.Location = New System.Drawing.Point(938, 605)
        Me.ntbJ4_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_5.Name = "ntbJ4_2_5"
        Me.ntbJ4_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_2_5.TabIndex = 130
        Me.ntbJ4_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_3_0
        '
        Me.ntbJ4_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_3_0.Location = New System.Drawing.Point(423, 632)
        Me.ntbJ4_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_0.Name = "ntbJ4_3_0"
        Me.ntbJ4_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_0.TabIndex = 132
        Me.ntbJ4_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_3_1
        '
        Me.ntbJ4_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_3_1.Location = New System.Drawing.Point(526, 632)
        Me.ntbJ4_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_1.Name = "ntbJ4_3_1"
        Me.ntbJ4_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_1.TabIndex = 133
        Me.ntbJ4_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_3_2
        '
        Me.ntbJ4_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_3_2.Location = New System.Drawing.Point(629, 632)
        Me.ntbJ4_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_2.Name = "ntbJ4_3_2"
        Me.ntbJ4_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_2.TabIndex = 134
        Me.ntbJ4_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_3_3
        '
        Me.ntbJ4_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_3_3.Location = New System.Drawing.Point(732, 632)
        Me.ntbJ4_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_3.Name = "ntbJ4_3_3"
        Me.ntbJ4_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_3.TabIndex = 135
        Me.ntbJ4_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_3_4
        '
        Me.ntbJ4_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_3_4.Location = New System.Drawing.Point(835, 632)
        Me.ntbJ4_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_4.Name = "ntbJ4_3_4"
        Me.ntbJ4_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_4.TabIndex = 136
        Me.ntbJ4_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_3_5
        '
        Me.ntbJ4_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_3_5.Location = New System.Drawing.Point(938, 632)
        Me.ntbJ4_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_5.Name = "ntbJ4_3_5"
        Me.ntbJ4_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_3_5.TabIndex = 137
        Me.ntbJ4_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_4_5
        '
        Me.ntbJ4_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_4_5.Location = New System.Drawing.Point(938, 660)
        Me.ntbJ4_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_5.Name = "ntbJ4_4_5"
        Me.ntbJ4_4_5.ReadOnly = True
        Me.ntbJ4_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_5.TabIndex = 144
        Me.ntbJ4_4_5.TabStop = False
        Me.ntbJ4_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_4_4
        '
        Me.ntbJ4_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_4_4.Location = New System.Drawing.Point(835, 660)
        Me.ntbJ4_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_4.Name = "ntbJ4_4_4"
        Me.ntbJ4_4_4.ReadOnly = True
        Me.ntbJ4_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_4.TabIndex = 143
        Me.ntbJ4_4_4.TabStop = False
        Me.ntbJ4_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_4_3
        '
        Me.ntbJ4_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_4_3.Location = New System.Drawing.Point(732, 660)
        Me.ntbJ4_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_3.Name = "ntbJ4_4_3"
        Me.ntbJ4_4_3.ReadOnly = True
        Me.ntbJ4_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_3.TabIndex = 142
        Me.ntbJ4_4_3.TabStop = False
        Me.ntbJ4_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_4_2
        '
        Me.ntbJ4_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_4_2.Location = New System.Drawing.Point(629, 660)
        Me.ntbJ4_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_2.Name = "ntbJ4_4_2"
        Me.ntbJ4_4_2.ReadOnly = True
        Me.ntbJ4_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_2.TabIndex = 141
        Me.ntbJ4_4_2.TabStop = False
        Me.ntbJ4_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_4_1
        '
        Me.ntbJ4_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_4_1.Location = New System.Drawing.Point(526, 660)
        Me.ntbJ4_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_1.Name = "ntbJ4_4_1"
        Me.ntbJ4_4_1.ReadOnly = True
        Me.ntbJ4_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_1.TabIndex = 140
        Me.ntbJ4_4_1.TabStop = False
        Me.ntbJ4_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbJ4_4_0
        '
        Me.ntbJ4_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbJ4_4_0.Location = New System.Drawing.Point(423, 660)
        Me.ntbJ4_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbJ4_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_0.Name = "ntbJ4_4_0"
        Me.ntbJ4_4_0.ReadOnly = True
        Me.ntbJ4_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbJ4_4_0.TabIndex = 139
        Me.ntbJ4_4_0.TabStop = False
        Me.ntbJ4_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageK
        '
        Me.TabPageK.AutoScroll = True
        Me.TabPageK.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageK.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageK.Controls.Add(Me.TableLayoutPanelK)
        Me.TabPageK.Location = New System.Drawing.Point(4, 22)
        Me.TabPageK.Name = "TabPageK"
        Me.TabPageK.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageK.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageK.TabIndex = 10
        Me.TabPageK.Text = "K"
        '
        'TableLayoutPanelK
        '
        Me.TableLayoutPanelK.AutoSize = True
        Me.TableLayoutPanelK.ColumnCount = 4
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelK.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelK.Controls.Add(Me.lnklblSTRP, 0, 13)
        Me.TableLayoutPanelK.Controls.Add(Me.lnklblA, 0, 12)
        Me.TableLayoutPanelK.Controls.Add(Me.CheckBox6, 0, 11)
        Me.TableLayoutPanelK.Controls.Add(Me.dtpDate, 3, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.LinkLabel3, 2, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.LinkLabel1, 0, 8)
        Me.TableLayoutPanelK.Controls.Add(Me.txtPlace, 1, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.chkE, 0, 5)
        Me.TableLayoutPanelK.Controls.Add(Me.txtName, 1, 8)
        Me.TableLayoutPanelK.Controls.Add(Me.chkD, 0, 4)
        Me.TableLayoutPanelK.Controls.Add(Me.chkC, 0, 3)
        Me.TableLayoutPanelK.Controls.Add(Me.chkB, 0, 2)
        Me.TableLayoutPanelK.Controls.Add(Me.CheckBox2, 0, 0)
        Me.TableLayoutPanelK.Controls.Add(Me.chkA, 0, 1)
        Me.TableLayoutPanelK.Controls.Add(Me.LinkLabel2, 0, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.txtIDNo, 2, 12)
        Me.TableLayoutPanelK.Controls.Add(Me.txtNameSTRP, 2, 13)
        Me.TableLayoutPanelK.Controls.Add(Me.btnReturnValidate, 0, 15)
        Me.TableLayoutPanelK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelK.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelK.Name = "TableLayoutPanelK"
        Me.TableLayoutPanelK.RowCount = 16
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelK.Size = New System.Drawing.Size(1058, 627)
        Me.TableLayoutPanelK.TabIndex = 0
        '
        'lnklblSTRP
        '
        Me.lnklblSTRP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblSTRP.AutoSize = True
        Me.lnklblSTRP.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelK.SetColumnSpan(Me.lnklblSTRP, 2)
        Me.lnklblSTRP.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblSTRP.Location = New System.Drawing.Point(3, 259)
        Me.lnklblSTRP.Name = "lnklblSTRP"
        Me.lnklblSTRP.Size = New System.Drawing.Size(525, 17)
        Me.lnklblSTRP.TabIndex = 15
        Me.lnklblSTRP.Text = "(b) Name of STRP/CFC"
        Me.lnklblSTRP.UseCompatibleTextRendering = True
        '
        'lnklblA
        '
        Me.lnklblA.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblA.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.lnklblA, 2)
        Me.lnklblA.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblA.Location = New System.Drawing.Point(3, 233)
        Me.lnklblA.Name = "lnklblA"
        Me.lnklblA.Size = New System.Drawing.Size(525, 17)
        Me.lnklblA.TabIndex = 13
        Me.lnklblA.Text = "(a) Identification No. of STRP/CFC"
        Me.lnklblA.UseCompatibleTextRendering = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.AutoCheck = False
        Me.CheckBox6.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelK.SetColumnSpan(Me.CheckBox6, 4)
        Me.CheckBox6.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox6.Location = New System.Drawing.Point(0, 204)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(1058, 25)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.TabStop = False
        Me.CheckBox6.Text = "PART-L If the return has been prepared by Service Tax Return Preparer or Certifie" & _
            "d Facilitation Centre (hereinafter referred to as 'STRP/CFC'), furnish further de" & _
            "tails as below"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'dtpDate
        '
        Me.dtpDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(570, 175)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(485, 20)
        Me.dtpDate.TabIndex = 11
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel3.Location = New System.Drawing.Point(534, 178)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(30, 13)
        Me.LinkLabel3.TabIndex = 10
        Me.LinkLabel3.Text = "Date"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(3, 152)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(35, 13)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.Text = "Name"
        '
        'txtPlace
        '
        Me.txtPlace.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlace.Location = New System.Drawing.Point(44, 175)
        Me.txtPlace.MaxLength = 30
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(484, 20)
        Me.txtPlace.TabIndex = 9
        '
        'chkE
        '
        Me.chkE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkE.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkE, 4)
        Me.chkE.Location = New System.Drawing.Point(3, 120)
        Me.chkE.Name = "chkE"
        Me.chkE.Size = New System.Drawing.Size(1052, 17)
        Me.chkE.TabIndex = 5
        Me.chkE.Text = "(e) I have been authorised as the person to file the return on behalf of the Serv" & _
            "ice Provider/Service Receiver/Input Service Distributor, as the case may be."
        Me.chkE.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelK.SetColumnSpan(Me.txtName, 3)
    End Sub

End Class
