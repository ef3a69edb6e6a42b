Partial Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'ntbB2_21_3
        '
        Me.ntbB2_21_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_3.Name = "ntbB2_21_3"
        Me.ntbB2_21_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_3.TabIndex = 167
        Me.ntbB2_21_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_3
        '
        Me.ntbB2_20_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_3.Location = New System.Drawing.Point(626, 770)
        Me.ntbB2_20_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_3.Name = "ntbB2_20_3"
        Me.ntbB2_20_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_3.TabIndex = 159
        Me.ntbB2_20_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_2
        '
        Me.ntbB2_18_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_2.Location = New System.Drawing.Point(523, 713)
        Me.ntbB2_18_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_2.Name = "ntbB2_18_2"
        Me.ntbB2_18_2.ReadOnly = True
        Me.ntbB2_18_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_2.TabIndex = 142
        Me.ntbB2_18_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_21
        '
        Me.lnklblB2_21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_21.AutoSize = True
        Me.lnklblB2_21.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_21.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_21.Location = New System.Drawing.Point(3, 799)
        Me.lnklblB2_21.Name = "lnklblB2_21"
        Me.lnklblB2_21.Size = New System.Drawing.Size(310, 17)
        Me.lnklblB2_21.TabIndex = 163
        Me.lnklblB2_21.Text = "B2.21 Secondary && Higher Education Cess payable"
        Me.lnklblB2_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_21.UseCompatibleTextRendering = True
        '
        'lnklblB2_20
        '
        Me.lnklblB2_20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_20.AutoSize = True
        Me.lnklblB2_20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblB2_20.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_20.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_20.Location = New System.Drawing.Point(3, 772)
        Me.lnklblB2_20.Name = "lnklblB2_20"
        Me.lnklblB2_20.Size = New System.Drawing.Size(310, 17)
        Me.lnklblB2_20.TabIndex = 155
        Me.lnklblB2_20.Text = "B2.20 Education Cess payable"
        Me.lnklblB2_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_20.UseCompatibleTextRendering = True
        '
        'ntbB2_19_2
        '
        Me.ntbB2_19_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_2.Location = New System.Drawing.Point(523, 741)
        Me.ntbB2_19_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_2.Name = "ntbB2_19_2"
        Me.ntbB2_19_2.ReadOnly = True
        Me.ntbB2_19_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_2.TabIndex = 150
        Me.ntbB2_19_2.TabStop = False
        Me.ntbB2_19_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_19
        '
        Me.lnklblB2_19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_19.AutoSize = True
        Me.lnklblB2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_19.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_19.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_19.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_19.Location = New System.Drawing.Point(3, 737)
        Me.lnklblB2_19.Name = "lnklblB2_19"
        Me.lnklblB2_19.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_19.TabIndex = 147
        Me.lnklblB2_19.Text = "B2.19 Net Service Tax payable" & Global.Microsoft.VisualBasic.ChrW(10) & "B2.19 = ( B2.17" & _
            " - B2.18 ) "
        Me.lnklblB2_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_19.UseCompatibleTextRendering = True
        '
        'lnklblB2_18
        '
        Me.lnklblB2_18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_18.AutoSize = True
        Me.lnklblB2_18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_18.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_18.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_18.Location = New System.Drawing.Point(3, 715)
        Me.lnklblB2_18.Name = "lnklblB2_18"
        Me.lnklblB2_18.Size = New System.Drawing.Size(310, 17)
        Me.lnklblB2_18.TabIndex = 139
        Me.lnklblB2_18.Text = "B2.18 Less R&&D Cess payable"
        Me.lnklblB2_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_18.UseCompatibleTextRendering = True
        '
        'ntbB2_20_2
        '
        Me.ntbB2_20_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_2.Location = New System.Drawing.Point(523, 770)
        Me.ntbB2_20_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_2.Name = "ntbB2_20_2"
        Me.ntbB2_20_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_2.TabIndex = 158
        Me.ntbB2_20_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_17
        '
        Me.lnklblB2_17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_17.AutoSize = True
        Me.lnklblB2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_17.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_17.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_17.Location = New System.Drawing.Point(3, 688)
        Me.lnklblB2_17.Name = "lnklblB2_17"
        Me.lnklblB2_17.Size = New System.Drawing.Size(310, 17)
        Me.lnklblB2_17.TabIndex = 131
        Me.lnklblB2_17.Text = "B2.17 Service Tax payable"
        Me.lnklblB2_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_17.UseCompatibleTextRendering = True
        '
        'ntbB2_21_2
        '
        Me.ntbB2_21_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_2.Location = New System.Drawing.Point(523, 797)
        Me.ntbB2_21_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_2.Name = "ntbB2_21_2"
        Me.ntbB2_21_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_2.TabIndex = 166
        Me.ntbB2_21_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSpecificRateB2
        '
        Me.chkSpecificRateB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSpecificRateB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSpecificRateB2.AutoCheck = False
        Me.chkSpecificRateB2.BackColor = System.Drawing.Color.SteelBlue
        Me.TlbB2.SetColumnSpan(Me.chkSpecificRateB2, 9)
        Me.chkSpecificRateB2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkSpecificRateB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpecificRateB2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkSpecificRateB2.Location = New System.Drawing.Point(0, 616)
        Me.chkSpecificRateB2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkSpecificRateB2.Name = "chkSpecificRateB2"
        Me.chkSpecificRateB2.Size = New System.Drawing.Size(1041, 25)
        Me.chkSpecificRateB2.TabIndex = 127
        Me.chkSpecificRateB2.TabStop = False
        Me.chkSpecificRateB2.Text = "B2.16 Specific Rate (applicable as per Rule 6 of ST Rules)"
        Me.chkSpecificRateB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSpecificRateB2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanelB212
        '
        Me.TableLayoutPanelB212.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelB212.AutoSize = True
        Me.TableLayoutPanelB212.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelB212.ColumnCount = 2
        Me.TableLayoutPanelB212.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelB212.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelB212.Controls.Add(Me.txtOtherDeductionB2, 1, 0)
        Me.TableLayoutPanelB212.Controls.Add(Me.lnklblB2_12, 0, 0)
        Me.TableLayoutPanelB212.Location = New System.Drawing.Point(0, 452)
        Me.TableLayoutPanelB212.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelB212.Name = "TableLayoutPanelB212"
        Me.TableLayoutPanelB212.RowCount = 1
        Me.TableLayoutPanelB212.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB212.Size = New System.Drawing.Size(316, 42)
        Me.TableLayoutPanelB212.TabIndex = 99
        '
        'txtOtherDeductionB2
        '
        Me.txtOtherDeductionB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOtherDeductionB2.Location = New System.Drawing.Point(161, 11)
        Me.txtOtherDeductionB2.MinimumSize = New System.Drawing.Size(119, 22)
        Me.txtOtherDeductionB2.Name = "txtOtherDeductionB2"
        Me.txtOtherDeductionB2.Size = New System.Drawing.Size(152, 22)
        Me.txtOtherDeductionB2.TabIndex = 1
        '
        'lnklblB2_12
        '
        Me.lnklblB2_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_12.AutoSize = True
        Me.lnklblB2_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_12.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_12.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_12.Location = New System.Drawing.Point(3, 0)
        Me.lnklblB2_12.Name = "lnklblB2_12"
        Me.lnklblB2_12.Size = New System.Drawing.Size(152, 42)
        Me.lnklblB2_12.TabIndex = 0
        Me.lnklblB2_12.Text = "B2.12 Any other amount claimed as deduction, please specify"
        Me.lnklblB2_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_12.UseCompatibleTextRendering = True
        '
        'chkAdvaloremB2
        '
        Me.chkAdvaloremB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdvaloremB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAdvaloremB2.AutoCheck = False
        Me.chkAdvaloremB2.BackColor = System.Drawing.Color.SteelBlue
        Me.TlbB2.SetColumnSpan(Me.chkAdvaloremB2, 9)
        Me.chkAdvaloremB2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkAdvaloremB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvaloremB2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkAdvaloremB2.Location = New System.Drawing.Point(0, 554)
        Me.chkAdvaloremB2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdvaloremB2.Name = "chkAdvaloremB2"
        Me.chkAdvaloremB2.Size = New System.Drawing.Size(1041, 25)
        Me.chkAdvaloremB2.TabIndex = 123
        Me.chkAdvaloremB2.TabStop = False
        Me.chkAdvaloremB2.Text = "B2.15 Service Tax Rate-wise break up of NET TAXABLE VALUE (B2.14): Advalorem Rate"
        Me.chkAdvaloremB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvaloremB2.UseVisualStyleBackColor = False
        '
        'ntbB2_14_total
        '
        Me.ntbB2_14_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_total.Location = New System.Drawing.Point(935, 528)
        Me.ntbB2_14_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_14_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_total.Name = "ntbB2_14_total"
        Me.ntbB2_14_total.ReadOnly = True
        Me.ntbB2_14_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_total.TabIndex = 122
        Me.ntbB2_14_total.TabStop = False
        Me.ntbB2_14_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_total
        '
        Me.ntbB2_13_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_total.Location = New System.Drawing.Point(935, 498)
        Me.ntbB2_13_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_13_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_total.Name = "ntbB2_13_total"
        Me.ntbB2_13_total.ReadOnly = True
        Me.ntbB2_13_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_total.TabIndex = 114
        Me.ntbB2_13_total.TabStop = False
        Me.ntbB2_13_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_total
        '
        Me.ntbB2_12_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_total.Location = New System.Drawing.Point(935, 462)
        Me.ntbB2_12_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_12_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_total.Name = "ntbB2_12_total"
        Me.ntbB2_12_total.ReadOnly = True
        Me.ntbB2_12_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_total.TabIndex = 106
        Me.ntbB2_12_total.TabStop = False
        Me.ntbB2_12_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_total
        '
        Me.ntbB2_11_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_total.Location = New System.Drawing.Point(935, 428)
        Me.ntbB2_11_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_11_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_total.Name = "ntbB2_11_total"
        Me.ntbB2_11_total.ReadOnly = True
        Me.ntbB2_11_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_total.TabIndex = 98
        Me.ntbB2_11_total.TabStop = False
        Me.ntbB2_11_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_1
        '
        Me.ntbB2_14_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_1.Location = New System.Drawing.Point(420, 528)
        Me.ntbB2_14_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_1.Name = "ntbB2_14_1"
        Me.ntbB2_14_1.ReadOnly = True
        Me.ntbB2_14_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_1.TabIndex = 117
        Me.ntbB2_14_1.TabStop = False
        Me.ntbB2_14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_1
        '
        Me.ntbB2_13_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_1.Location = New System.Drawing.Point(420, 498)
        Me.ntbB2_13_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_1.Name = "ntbB2_13_1"
        Me.ntbB2_13_1.ReadOnly = True
        Me.ntbB2_13_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_1.TabIndex = 109
        Me.ntbB2_13_1.TabStop = False
        Me.ntbB2_13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_1
        '
        Me.ntbB2_12_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_1.Location = New System.Drawing.Point(420, 462)
        Me.ntbB2_12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_1.Name = "ntbB2_12_1"
        Me.ntbB2_12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_1.TabIndex = 101
        Me.ntbB2_12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_1
        '
        Me.ntbB2_11_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_1.Location = New System.Drawing.Point(420, 428)
        Me.ntbB2_11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_1.Name = "ntbB2_11_1"
        Me.ntbB2_11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_1.TabIndex = 93
        Me.ntbB2_11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_5
        '
        Me.ntbB2_14_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_5.Location = New System.Drawing.Point(832, 528)
        Me.ntbB2_14_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_5.Name = "ntbB2_14_5"
        Me.ntbB2_14_5.ReadOnly = True
        Me.ntbB2_14_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_5.TabIndex = 121
        Me.ntbB2_14_5.TabStop = False
        Me.ntbB2_14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_5
        '
        Me.ntbB2_13_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_5.Location = New System.Drawing.Point(832, 498)
        Me.ntbB2_13_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_5.Name = "ntbB2_13_5"
        Me.ntbB2_13_5.ReadOnly = True
        Me.ntbB2_13_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_5.TabIndex = 113
        Me.ntbB2_13_5.TabStop = False
        Me.ntbB2_13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_5
        '
        Me.ntbB2_12_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_5.Location = New System.Drawing.Point(832, 462)
        Me.ntbB2_12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_5.Name = "ntbB2_12_5"
        Me.ntbB2_12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_5.TabIndex = 105
        Me.ntbB2_12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_5
        '
        Me.ntbB2_11_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_5.Location = New System.Drawing.Point(832, 428)
        Me.ntbB2_11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_5.Name = "ntbB2_11_5"
        Me.ntbB2_11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_5.TabIndex = 97
        Me.ntbB2_11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_4
        '
        Me.ntbB2_11_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_4.Location = New System.Drawing.Point(729, 428)
        Me.ntbB2_11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_4.Name = "ntbB2_11_4"
        Me.ntbB2_11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_4.TabIndex = 96
        Me.ntbB2_11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_4
        '
        Me.ntbB2_12_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_4.Location = New System.Drawing.Point(729, 462)
        Me.ntbB2_12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_4.Name = "ntbB2_12_4"
        Me.ntbB2_12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_4.TabIndex = 104
        Me.ntbB2_12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_4
        '
        Me.ntbB2_13_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_4.Location = New System.Drawing.Point(729, 498)
        Me.ntbB2_13_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_4.Name = "ntbB2_13_4"
        Me.ntbB2_13_4.ReadOnly = True
        Me.ntbB2_13_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_4.TabIndex = 112
        Me.ntbB2_13_4.TabStop = False
        Me.ntbB2_13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_3
        '
        Me.ntbB2_11_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_3.Location = New System.Drawing.Point(626, 428)
        Me.ntbB2_11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_3.Name = "ntbB2_11_3"
        Me.ntbB2_11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_3.TabIndex = 95
        Me.ntbB2_11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_4
        '
        Me.ntbB2_14_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_4.Location = New System.Drawing.Point(729, 528)
        Me.ntbB2_14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_4.Name = "ntbB2_14_4"
        Me.ntbB2_14_4.ReadOnly = True
        Me.ntbB2_14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_4.TabIndex = 120
        Me.ntbB2_14_4.TabStop = False
        Me.ntbB2_14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_2
        '
        Me.ntbB2_11_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_2.Location = New System.Drawing.Point(523, 428)
        Me.ntbB2_11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_2.Name = "ntbB2_11_2"
        Me.ntbB2_11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_2.TabIndex = 94
        Me.ntbB2_11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_3
        '
        Me.ntbB2_12_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_3.Location = New System.Drawing.Point(626, 462)
        Me.ntbB2_12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_3.Name = "ntbB2_12_3"
        Me.ntbB2_12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_3.TabIndex = 103
        Me.ntbB2_12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_0
        '
        Me.ntbB2_14_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_0.Location = New System.Drawing.Point(316, 528)
        Me.ntbB2_14_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_0.Name = "ntbB2_14_0"
        Me.ntbB2_14_0.ReadOnly = True
        Me.ntbB2_14_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_0.TabIndex = 116
        Me.ntbB2_14_0.TabStop = False
        Me.ntbB2_14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_3
        '
        Me.ntbB2_13_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_3.Location = New System.Drawing.Point(626, 498)
        Me.ntbB2_13_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_3.Name = "ntbB2_13_3"
        Me.ntbB2_13_3.ReadOnly = True
        Me.ntbB2_13_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_3.TabIndex = 111
        Me.ntbB2_13_3.TabStop = False
        Me.ntbB2_13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_0
        '
        Me.ntbB2_13_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_0.Location = New System.Drawing.Point(316, 498)
        Me.ntbB2_13_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_0.Name = "ntbB2_13_0"
        Me.ntbB2_13_0.ReadOnly = True
        Me.ntbB2_13_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_0.TabIndex = 108
        Me.ntbB2_13_0.TabStop = False
        Me.ntbB2_13_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_2
        '
        Me.ntbB2_12_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_2.Location = New System.Drawing.Point(523, 462)
        Me.ntbB2_12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_2.Name = "ntbB2_12_2"
        Me.ntbB2_12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_2.TabIndex = 102
        Me.ntbB2_12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_0
        '
        Me.ntbB2_12_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_12_0.Location = New System.Drawing.Point(316, 462)
        Me.ntbB2_12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_0.Name = "ntbB2_12_0"
        Me.ntbB2_12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_0.TabIndex = 100
        Me.ntbB2_12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_3
        '
        Me.ntbB2_14_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_3.Location = New System.Drawing.Point(626, 528)
        Me.ntbB2_14_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_3.Name = "ntbB2_14_3"
        Me.ntbB2_14_3.ReadOnly = True
        Me.ntbB2_14_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_3.TabIndex = 119
        Me.ntbB2_14_3.TabStop = False
        Me.ntbB2_14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_0
        '
        Me.ntbB2_11_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_11_0.Location = New System.Drawing.Point(316, 428)
        Me.ntbB2_11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_0.Name = "ntbB2_11_0"
        Me.ntbB2_11_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_0.TabIndex = 92
        Me.ntbB2_11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_2
        '
        Me.ntbB2_13_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_13_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_2.Location = New System.Drawing.Point(523, 498)
        Me.ntbB2_13_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_13_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_2.Name = "ntbB2_13_2"
        Me.ntbB2_13_2.ReadOnly = True
        Me.ntbB2_13_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_2.TabIndex = 110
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
        Me.lnklblB2_11.Location = New System.Drawing.Point(3, 430)
        Me.lnklblB2_11.Name = "lnklblB2_11"
        Me.lnklblB2_11.Size = New System.Drawing.Size(310, 17)
        Me.lnklblB2_11.TabIndex = 91
        Me.lnklblB2_11.Text = "B2.11 Amount claimed as abatement"
        Me.lnklblB2_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_11.UseCompatibleTextRendering = True
        '
        'ntbB2_10_total
        '
        Me.ntbB2_10_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_10_total.Location = New System.Drawing.Point(935, 401)
        Me.ntbB2_10_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_10_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_total.Name = "ntbB2_10_total"
        Me.ntbB2_10_total.ReadOnly = True
        Me.ntbB2_10_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_total.TabIndex = 90
        Me.ntbB2_10_total.TabStop = False
        Me.ntbB2_10_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_total
        '
        Me.ntbB2_9_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_9_total.Location = New System.Drawing.Point(935, 373)
        Me.ntbB2_9_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_9_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_total.Name = "ntbB2_9_total"
        Me.ntbB2_9_total.ReadOnly = True
        Me.ntbB2_9_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_total.TabIndex = 82
        Me.ntbB2_9_total.TabStop = False
        Me.ntbB2_9_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_total
        '
        Me.ntbB2_8_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_8_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_total.Location = New System.Drawing.Point(935, 343)
        Me.ntbB2_8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_total.Name = "ntbB2_8_total"
        Me.ntbB2_8_total.ReadOnly = True
        Me.ntbB2_8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_total.TabIndex = 74
        Me.ntbB2_8_total.TabStop = False
        Me.ntbB2_8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_total
        '
        Me.ntbB2_7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_7_total.Location = New System.Drawing.Point(935, 313)
        Me.ntbB2_7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_total.Name = "ntbB2_7_total"
        Me.ntbB2_7_total.ReadOnly = True
        Me.ntbB2_7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_total.TabIndex = 66
        Me.ntbB2_7_total.TabStop = False
        Me.ntbB2_7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_2
        '
        Me.ntbB2_14_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_14_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_2.Location = New System.Drawing.Point(523, 528)
        Me.ntbB2_14_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_2.Name = "ntbB2_14_2"
        Me.ntbB2_14_2.ReadOnly = True
        Me.ntbB2_14_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_2.TabIndex = 118
        Me.ntbB2_14_2.TabStop = False
        Me.ntbB2_14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_total
        '
        Me.ntbB2_6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_6_total.Location = New System.Drawing.Point(935, 283)
        Me.ntbB2_6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_total.Name = "ntbB2_6_total"
        Me.ntbB2_6_total.ReadOnly = True
        Me.ntbB2_6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_total.TabIndex = 58
        Me.ntbB2_6_total.TabStop = False
        Me.ntbB2_6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_10_1
        '
        Me.ntbB2_10_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_10_1.Location = New System.Drawing.Point(420, 401)
        Me.ntbB2_10_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_10_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_1.Name = "ntbB2_10_1"
        Me.ntbB2_10_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_10_1.TabIndex = 85
        Me.ntbB2_10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_9_1
        '
        Me.ntbB2_9_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_9_1.Location = New System.Drawing.Point(420, 373)
        Me.ntbB2_9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_9_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_1.Name = "ntbB2_9_1"
        Me.ntbB2_9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_9_1.TabIndex = 77
        Me.ntbB2_9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_8_1
        '
        Me.ntbB2_8_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_8_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_8_1.Location = New System.Drawing.Point(420, 343)
        Me.ntbB2_8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_1.Name = "ntbB2_8_1"
        Me.ntbB2_8_1.ReadOnly = True
        Me.ntbB2_8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_8_1.TabIndex = 69
        Me.ntbB2_8_1.TabStop = False
        Me.ntbB2_8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_7_1
        '
        Me.ntbB2_7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB2_7_1.Location = New System.Drawing.Point(420, 313)
        Me.ntbB2_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_1.Name = "ntbB2_7_1"
        Me.ntbB2_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_7_1.TabIndex = 61
        Me.ntbB2_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_6_1
        '
        Me.ntbB2_6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_6_1.Location = New System.Drawing.Point(420, 283)
        Me.ntbB2_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_6_1.Name = "ntbB2_6_1"
        Me.ntbB2_6_1.Size = New System.Drawing.Size(103, 21)
    End Sub
End Class
