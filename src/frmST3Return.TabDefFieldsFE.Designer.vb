Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        '
        'ntbF3_3
        '
        Me.ntbF3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_3.Name = "ntbF3_3"
        Me.ntbF3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_3.TabIndex = 285
        Me.ntbF3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblF1
        '
        Me.lnklblF1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF1.AutoSize = True
        Me.lnklblF1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF1.Location = New System.Drawing.Point(3, 1417)
        Me.lnklblF1.Name = "lnklblF1"
        Me.lnklblF1.Size = New System.Drawing.Size(311, 17)
        Me.lnklblF1.TabIndex = 265
        Me.lnklblF1.Text = "F1 In cash"
        Me.lnklblF1.UseCompatibleTextRendering = True
        '
        'lnklblF3
        '
        Me.lnklblF3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF3.AutoSize = True
        Me.lnklblF3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF3.Location = New System.Drawing.Point(3, 1481)
        Me.lnklblF3.Name = "lnklblF3"
        Me.lnklblF3.Size = New System.Drawing.Size(311, 30)
        Me.lnklblF3.TabIndex = 281
        Me.lnklblF3.Text = "F3 By adjustment of amount paid as Service Tax in advance under Rule 6(1A) of the " & _
            "ST Rules"
        Me.lnklblF3.UseCompatibleTextRendering = True
        '
        'ntbF1_1
        '
        Me.ntbF1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_1.Location = New System.Drawing.Point(420, 1415)
        Me.ntbF1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_1.Name = "ntbF1_1"
        Me.ntbF1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_1.TabIndex = 267
        Me.ntbF1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF1_0
        '
        Me.ntbF1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_0.Location = New System.Drawing.Point(317, 1415)
        Me.ntbF1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_0.Name = "ntbF1_0"
        Me.ntbF1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_0.TabIndex = 266
        Me.ntbF1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartFDetails
        '
        Me.chkPartFDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartFDetails.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartFDetails.AutoCheck = False
        Me.chkPartFDetails.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelDEF.SetColumnSpan(Me.chkPartFDetails, 8)
        Me.chkPartFDetails.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartFDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartFDetails.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartFDetails.Location = New System.Drawing.Point(0, 1392)
        Me.chkPartFDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartFDetails.Name = "chkPartFDetails"
        Me.chkPartFDetails.Size = New System.Drawing.Size(1041, 20)
        Me.chkPartFDetails.TabIndex = 264
        Me.chkPartFDetails.TabStop = False
        Me.chkPartFDetails.Text = "(To be filled by a person liable to pay Service Tax and not to be filled by an In" & _
            "put Service Distributor)"
        Me.chkPartFDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartFDetails.UseVisualStyleBackColor = False
        '
        'chkPartF
        '
        Me.chkPartF.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartF.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartF.AutoCheck = False
        Me.chkPartF.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelDEF.SetColumnSpan(Me.chkPartF, 8)
        Me.chkPartF.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartF.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartF.Location = New System.Drawing.Point(0, 1372)
        Me.chkPartF.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartF.Name = "chkPartF"
        Me.chkPartF.Size = New System.Drawing.Size(1041, 20)
        Me.chkPartF.TabIndex = 263
        Me.chkPartF.TabStop = False
        Me.chkPartF.Text = "PART F : SECONDARY && HIGHER EDUCATION CESS PAID IN CASH AND THROUGH CENVAT CREDI" & _
            "T"
        Me.chkPartF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartF.UseVisualStyleBackColor = False
        '
        'ntbF2_3
        '
        Me.ntbF2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF2_3.Location = New System.Drawing.Point(626, 1449)
        Me.ntbF2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_3.Name = "ntbF2_3"
        Me.ntbF2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_3.TabIndex = 277
        Me.ntbF2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_0
        '
        Me.ntbE8_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_0.Location = New System.Drawing.Point(317, 1348)
        Me.ntbE8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_0.Name = "ntbE8_0"
        Me.ntbE8_0.ReadOnly = True
        Me.ntbE8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_0.TabIndex = 256
        Me.ntbE8_0.TabStop = False
        Me.ntbE8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_2
        '
        Me.ntbF2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF2_2.Location = New System.Drawing.Point(523, 1449)
        Me.ntbF2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_2.Name = "ntbF2_2"
        Me.ntbF2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_2.TabIndex = 276
        Me.ntbF2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE7_0
        '
        Me.ntbE7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_0.Location = New System.Drawing.Point(317, 1319)
        Me.ntbE7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_0.Name = "ntbE7_0"
        Me.ntbE7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_0.TabIndex = 248
        Me.ntbE7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_1
        '
        Me.ntbE8_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_1.Location = New System.Drawing.Point(420, 1348)
        Me.ntbE8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_1.Name = "ntbE8_1"
        Me.ntbE8_1.ReadOnly = True
        Me.ntbE8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_1.TabIndex = 257
        Me.ntbE8_1.TabStop = False
        Me.ntbE8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_4
        '
        Me.ntbF2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF2_4.Location = New System.Drawing.Point(729, 1449)
        Me.ntbF2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_4.Name = "ntbF2_4"
        Me.ntbF2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_4.TabIndex = 278
        Me.ntbF2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF1_2
        '
        Me.ntbF1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_2.Location = New System.Drawing.Point(523, 1415)
        Me.ntbF1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_2.Name = "ntbF1_2"
        Me.ntbF1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_2.TabIndex = 268
        Me.ntbF1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblE8
        '
        Me.lnklblE8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE8.AutoSize = True
        Me.lnklblE8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblE8.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblE8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE8.Location = New System.Drawing.Point(3, 1350)
        Me.lnklblE8.Name = "lnklblE8"
        Me.lnklblE8.Size = New System.Drawing.Size(311, 17)
        Me.lnklblE8.TabIndex = 255
        Me.lnklblE8.Text = "E8 Total Tax paid E8 = (E1 + E2 + E3 + E4 + E5 + E6 + E7)"
        Me.lnklblE8.UseCompatibleTextRendering = True
        '
        'lnklblF4
        '
        Me.lnklblF4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF4.AutoSize = True
        Me.lnklblF4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblF4.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF4.Location = New System.Drawing.Point(3, 1511)
        Me.lnklblF4.Name = "lnklblF4"
        Me.lnklblF4.Size = New System.Drawing.Size(311, 42)
        Me.lnklblF4.TabIndex = 289
        Me.lnklblF4.Text = "F4 By adjustment of excess amount paid earlier as Service Tax and adjusted, by ta" & _
            "king credit of such excess Service Tax paid, in this period under Rule 6(3) of t" & _
            "he ST Rules"
        Me.lnklblF4.UseCompatibleTextRendering = True
        '
        'ntbF1_5
        '
        Me.ntbF1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_5.Location = New System.Drawing.Point(832, 1415)
        Me.ntbF1_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_5.Name = "ntbF1_5"
        Me.ntbF1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_5.TabIndex = 271
        Me.ntbF1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF1_4
        '
        Me.ntbF1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_4.Location = New System.Drawing.Point(729, 1415)
        Me.ntbF1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_4.Name = "ntbF1_4"
        Me.ntbF1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_4.TabIndex = 270
        Me.ntbF1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF1_3
        '
        Me.ntbF1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_3.Location = New System.Drawing.Point(626, 1415)
        Me.ntbF1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_3.Name = "ntbF1_3"
        Me.ntbF1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_3.TabIndex = 269
        Me.ntbF1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_2
        '
        Me.ntbE8_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_2.Location = New System.Drawing.Point(523, 1348)
        Me.ntbE8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_2.Name = "ntbE8_2"
        Me.ntbE8_2.ReadOnly = True
        Me.ntbE8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_2.TabIndex = 258
        Me.ntbE8_2.TabStop = False
        Me.ntbE8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_3
        '
        Me.ntbE8_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_3.Location = New System.Drawing.Point(626, 1348)
        Me.ntbE8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_3.Name = "ntbE8_3"
        Me.ntbE8_3.ReadOnly = True
        Me.ntbE8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_3.TabIndex = 259
        Me.ntbE8_3.TabStop = False
        Me.ntbE8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_4
        '
        Me.ntbE8_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_4.Location = New System.Drawing.Point(729, 1348)
        Me.ntbE8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_4.Name = "ntbE8_4"
        Me.ntbE8_4.ReadOnly = True
        Me.ntbE8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_4.TabIndex = 260
        Me.ntbE8_4.TabStop = False
        Me.ntbE8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_5
        '
        Me.ntbE8_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_5.Location = New System.Drawing.Point(832, 1348)
        Me.ntbE8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_5.Name = "ntbE8_5"
        Me.ntbE8_5.ReadOnly = True
        Me.ntbE8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_5.TabIndex = 261
        Me.ntbE8_5.TabStop = False
        Me.ntbE8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE8_total
        '
        Me.ntbE8_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE8_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbE8_total.Location = New System.Drawing.Point(935, 1348)
        Me.ntbE8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE8_total.Name = "ntbE8_total"
        Me.ntbE8_total.ReadOnly = True
        Me.ntbE8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE8_total.TabIndex = 262
        Me.ntbE8_total.TabStop = False
        Me.ntbE8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE7_total
        '
        Me.ntbE7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_total.Location = New System.Drawing.Point(935, 1319)
        Me.ntbE7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_total.Name = "ntbE7_total"
        Me.ntbE7_total.ReadOnly = True
        Me.ntbE7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_total.TabIndex = 254
        Me.ntbE7_total.TabStop = False
        Me.ntbE7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE7_1
        '
        Me.ntbE7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_1.Location = New System.Drawing.Point(420, 1319)
        Me.ntbE7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_1.Name = "ntbE7_1"
        Me.ntbE7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_1.TabIndex = 249
        Me.ntbE7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblE7
        '
        Me.lnklblE7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE7.AutoSize = True
        Me.lnklblE7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE7.Location = New System.Drawing.Point(3, 1315)
        Me.lnklblE7.Name = "lnklblE7"
        Me.lnklblE7.Size = New System.Drawing.Size(311, 30)
        Me.lnklblE7.TabIndex = 247
        Me.lnklblE7.Text = "E7 By Book Adjustment in the case of specified Govt Departments"
        Me.lnklblE7.UseCompatibleTextRendering = True
        '
        'ntbE7_5
        '
        Me.ntbE7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_5.Location = New System.Drawing.Point(832, 1319)
        Me.ntbE7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_5.Name = "ntbE7_5"
        Me.ntbE7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_5.TabIndex = 253
        Me.ntbE7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE7_4
        '
        Me.ntbE7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_4.Location = New System.Drawing.Point(729, 1319)
        Me.ntbE7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_4.Name = "ntbE7_4"
        Me.ntbE7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_4.TabIndex = 252
        Me.ntbE7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE7_3
        '
        Me.ntbE7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_3.Location = New System.Drawing.Point(626, 1319)
        Me.ntbE7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_3.Name = "ntbE7_3"
        Me.ntbE7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_3.TabIndex = 251
        Me.ntbE7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE7_2
        '
        Me.ntbE7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE7_2.Location = New System.Drawing.Point(523, 1319)
        Me.ntbE7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE7_2.Name = "ntbE7_2"
        Me.ntbE7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE7_2.TabIndex = 250
        Me.ntbE7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_total
        '
        Me.ntbE6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE6_total.Location = New System.Drawing.Point(935, 1271)
        Me.ntbE6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_total.Name = "ntbE6_total"
        Me.ntbE6_total.ReadOnly = True
        Me.ntbE6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_total.TabIndex = 246
        Me.ntbE6_total.TabStop = False
        Me.ntbE6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_1
        '
        Me.ntbE6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE6_1.Location = New System.Drawing.Point(420, 1271)
        Me.ntbE6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_1.Name = "ntbE6_1"
        Me.ntbE6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_1.TabIndex = 241
        Me.ntbE6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_5
        '
        Me.ntbE6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE6_5.Location = New System.Drawing.Point(832, 1271)
        Me.ntbE6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_5.Name = "ntbE6_5"
        Me.ntbE6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_5.TabIndex = 245
        Me.ntbE6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_0
        '
        Me.ntbE6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE6_0.Location = New System.Drawing.Point(317, 1271)
        Me.ntbE6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_0.Name = "ntbE6_0"
        Me.ntbE6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_0.TabIndex = 240
        Me.ntbE6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_4
        '
        Me.ntbE6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE6_4.Location = New System.Drawing.Point(729, 1271)
        Me.ntbE6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_4.Name = "ntbE6_4"
        Me.ntbE6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_4.TabIndex = 244
        Me.ntbE6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE5_0
        '
        Me.ntbE5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_0.Location = New System.Drawing.Point(317, 1216)
        Me.ntbE5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_0.Name = "ntbE5_0"
        Me.ntbE5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_0.TabIndex = 232
        Me.ntbE5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_3
        '
        Me.ntbE6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE6_3.Location = New System.Drawing.Point(626, 1271)
        Me.ntbE6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_3.Name = "ntbE6_3"
        Me.ntbE6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_3.TabIndex = 243
        Me.ntbE6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_0
        '
        Me.ntbE4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_0.Location = New System.Drawing.Point(317, 1174)
        Me.ntbE4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_0.Name = "ntbE4_0"
        Me.ntbE4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_0.TabIndex = 224
        Me.ntbE4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblE6
        '
        Me.lnklblE6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE6.AutoSize = True
        Me.lnklblE6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblE6.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE6.Location = New System.Drawing.Point(3, 1248)
        Me.lnklblE6.Name = "lnklblE6"
        Me.lnklblE6.Size = New System.Drawing.Size(311, 67)
        Me.lnklblE6.TabIndex = 239
        Me.lnklblE6.Text = resources.GetString("lnklblE6.Text")
        Me.lnklblE6.UseCompatibleTextRendering = True
        '
        'lnklblE5
        '
        Me.lnklblE5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE5.AutoSize = True
        Me.lnklblE5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE5.Location = New System.Drawing.Point(3, 1206)
        Me.lnklblE5.Name = "lnklblE5"
        Me.lnklblE5.Size = New System.Drawing.Size(311, 42)
        Me.lnklblE5.TabIndex = 231
        Me.lnklblE5.Text = "E5 By adjustment of excess amount paid earlier as Service Tax and adjusted in thi" & _
            "s period under Rule 6(4A) of the ST Rules"
        Me.lnklblE5.UseCompatibleTextRendering = True
        '
        'ntbE5_1
        '
        Me.ntbE5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_1.Location = New System.Drawing.Point(420, 1216)
        Me.ntbE5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_1.Name = "ntbE5_1"
        Me.ntbE5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_1.TabIndex = 233
        Me.ntbE5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblE4
        '
        Me.lnklblE4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE4.AutoSize = True
        Me.lnklblE4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblE4.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE4.Location = New System.Drawing.Point(3, 1164)
        Me.lnklblE4.Name = "lnklblE4"
        Me.lnklblE4.Size = New System.Drawing.Size(311, 42)
        Me.lnklblE4.TabIndex = 223
        Me.lnklblE4.Text = "E4 By adjustment of excess amount paid earlier as Service Tax and adjusted, by ta" & _
            "king credit of such excess Service Tax paid, in this period under Rule 6(3) of t" & _
            "he ST Rules"
        Me.lnklblE4.UseCompatibleTextRendering = True
        '
        'ntbE5_total
        '
        Me.ntbE5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_total.Location = New System.Drawing.Point(935, 1216)
        Me.ntbE5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_total.Name = "ntbE5_total"
        Me.ntbE5_total.ReadOnly = True
        Me.ntbE5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_total.TabIndex = 238
        Me.ntbE5_total.TabStop = False
        Me.ntbE5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE5_2
        '
        Me.ntbE5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_2.Location = New System.Drawing.Point(523, 1216)
        Me.ntbE5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_2.Name = "ntbE5_2"
        Me.ntbE5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_2.TabIndex = 234
        Me.ntbE5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE5_3
        '
        Me.ntbE5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_3.Location = New System.Drawing.Point(626, 1216)
        Me.ntbE5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_3.Name = "ntbE5_3"
        Me.ntbE5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_3.TabIndex = 235
        Me.ntbE5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE5_4
        '
        Me.ntbE5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_4.Location = New System.Drawing.Point(729, 1216)
        Me.ntbE5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_4.Name = "ntbE5_4"
        Me.ntbE5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_4.TabIndex = 236
        Me.ntbE5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_total
        '
        Me.ntbE4_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_total.Location = New System.Drawing.Point(935, 1174)
        Me.ntbE4_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE4_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_total.Name = "ntbE4_total"
        Me.ntbE4_total.ReadOnly = True
        Me.ntbE4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_total.TabIndex = 230
        Me.ntbE4_total.TabStop = False
        Me.ntbE4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_1
        '
        Me.ntbE4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_1.Location = New System.Drawing.Point(420, 1174)
        Me.ntbE4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_1.Name = "ntbE4_1"
        Me.ntbE4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_1.TabIndex = 225
        Me.ntbE4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_total
        '
        Me.ntbE3_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_total.Location = New System.Drawing.Point(935, 1138)
        Me.ntbE3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_total.Name = "ntbE3_total"
        Me.ntbE3_total.ReadOnly = True
        Me.ntbE3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_total.TabIndex = 222
        Me.ntbE3_total.TabStop = False
        Me.ntbE3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE5_5
        '
        Me.ntbE5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE5_5.Location = New System.Drawing.Point(832, 1216)
        Me.ntbE5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE5_5.Name = "ntbE5_5"
        Me.ntbE5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE5_5.TabIndex = 237
        Me.ntbE5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE2_total
        '
        Me.ntbE2_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_total.Location = New System.Drawing.Point(935, 1102)
        Me.ntbE2_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_total.Name = "ntbE2_total"
        Me.ntbE2_total.ReadOnly = True
        Me.ntbE2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_total.TabIndex = 214
        Me.ntbE2_total.TabStop = False
        Me.ntbE2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_5
        '
        Me.ntbE4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_5.Location = New System.Drawing.Point(832, 1174)
        Me.ntbE4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_5.Name = "ntbE4_5"
        Me.ntbE4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_5.TabIndex = 229
        Me.ntbE4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_5
        '
        Me.ntbE3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_5.Location = New System.Drawing.Point(832, 1138)
        Me.ntbE3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_5.Name = "ntbE3_5"
        Me.ntbE3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_5.TabIndex = 221
        Me.ntbE3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_4
        '
        Me.ntbE4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_4.Location = New System.Drawing.Point(729, 1174)
        Me.ntbE4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_4.Name = "ntbE4_4"
        Me.ntbE4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_4.TabIndex = 228
        Me.ntbE4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_3
        '
        Me.ntbE4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_3.Location = New System.Drawing.Point(626, 1174)
        Me.ntbE4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_3.Name = "ntbE4_3"
        Me.ntbE4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_3.TabIndex = 227
        Me.ntbE4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE4_2
        '
        Me.ntbE4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE4_2.Location = New System.Drawing.Point(523, 1174)
        Me.ntbE4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE4_2.Name = "ntbE4_2"
        Me.ntbE4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE4_2.TabIndex = 226
        Me.ntbE4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_3
        '
        Me.ntbE3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_3.Location = New System.Drawing.Point(626, 1138)
        Me.ntbE3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_3.Name = "ntbE3_3"
        Me.ntbE3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_3.TabIndex = 219
        Me.ntbE3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_4
        '
        Me.ntbE3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_4.Location = New System.Drawing.Point(729, 1138)
        Me.ntbE3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_4.Name = "ntbE3_4"
        Me.ntbE3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_4.TabIndex = 220
        Me.ntbE3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_1
        '
        Me.ntbE3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_1.Location = New System.Drawing.Point(420, 1138)
        Me.ntbE3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_1.Name = "ntbE3_1"
        Me.ntbE3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_1.TabIndex = 217
        Me.ntbE3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_0
        '
        Me.ntbE3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_0.Location = New System.Drawing.Point(317, 1138)
        Me.ntbE3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_0.Name = "ntbE3_0"
    End Sub
End Class
