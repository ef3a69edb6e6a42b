Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        '
        'TableLayoutPanelG
        '
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG20, 0, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_0, 1, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_0, 1, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_0, 1, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_0, 1, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_1, 2, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_2, 3, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_3, 4, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_4, 5, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_5, 6, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_5, 6, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_5, 6, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_5, 6, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_4, 5, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_4, 5, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_4, 5, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_3, 4, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_3, 4, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_3, 4, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_2, 3, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_2, 3, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_2, 3, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_1, 2, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_1, 2, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_1, 2, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG17_total, 7, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG18_total, 7, 20)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG19_total, 7, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG20_total, 7, 22)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_total, 7, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_5, 6, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_4, 5, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_3, 4, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_2, 3, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_1, 2, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG21_0, 1, 23)
        Me.TableLayoutPanelG.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelG.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelG.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelG.Name = "TableLayoutPanelG"
        Me.TableLayoutPanelG.RowCount = 29
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelG.Size = New System.Drawing.Size(1041, 764)
        Me.TableLayoutPanelG.TabIndex = 2
        '
        'lnklblG14
        '
        Me.lnklblG14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG14.AutoSize = True
        Me.lnklblG14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG14.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG14.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG14.Location = New System.Drawing.Point(3, 466)
        Me.lnklblG14.Name = "lnklblG14"
        Me.lnklblG14.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG14.TabIndex = 114
        Me.lnklblG14.Text = "G14 Interest on SBC paid in cash"
        Me.lnklblG14.UseCompatibleTextRendering = True
        '
        'lnklblG13
        '
        Me.lnklblG13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG13.AutoSize = True
        Me.lnklblG13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG13.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG13.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG13.Location = New System.Drawing.Point(3, 439)
        Me.lnklblG13.Name = "lnklblG13"
        Me.lnklblG13.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG13.TabIndex = 106
        Me.lnklblG13.Text = "G13 Arrears of Swachh Bharat Cess paid in cash"
        Me.lnklblG13.UseCompatibleTextRendering = True
        '
        'tlpPartGOtherAmounts
        '
        Me.tlpPartGOtherAmounts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpPartGOtherAmounts.AutoSize = True
        Me.tlpPartGOtherAmounts.ColumnCount = 2
        Me.tlpPartGOtherAmounts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpPartGOtherAmounts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpPartGOtherAmounts.Controls.Add(Me.lnklblG11, 0, 0)
        Me.tlpPartGOtherAmounts.Controls.Add(Me.txtOtherAmountDetailsG, 1, 0)
        Me.tlpPartGOtherAmounts.Location = New System.Drawing.Point(0, 362)
        Me.tlpPartGOtherAmounts.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpPartGOtherAmounts.Name = "tlpPartGOtherAmounts"
        Me.tlpPartGOtherAmounts.RowCount = 1
        Me.tlpPartGOtherAmounts.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpPartGOtherAmounts.Size = New System.Drawing.Size(299, 30)
        Me.tlpPartGOtherAmounts.TabIndex = 90
        '
        'lnklblG11
        '
        Me.lnklblG11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG11.AutoSize = True
        Me.lnklblG11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG11.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG11.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG11.Location = New System.Drawing.Point(3, 0)
        Me.lnklblG11.Name = "lnklblG11"
        Me.lnklblG11.Size = New System.Drawing.Size(143, 30)
        Me.lnklblG11.TabIndex = 0
        Me.lnklblG11.Text = "G11 Any Other Amount paid (please specify)"
        Me.lnklblG11.UseCompatibleTextRendering = True
        '
        'txtOtherAmountDetailsG
        '
        Me.txtOtherAmountDetailsG.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOtherAmountDetailsG.Location = New System.Drawing.Point(152, 5)
        Me.txtOtherAmountDetailsG.Name = "txtOtherAmountDetailsG"
        Me.txtOtherAmountDetailsG.Size = New System.Drawing.Size(144, 20)
        Me.txtOtherAmountDetailsG.TabIndex = 1
        '
        'ntbG11_total
        '
        Me.ntbG11_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_total.Location = New System.Drawing.Point(935, 366)
        Me.ntbG11_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG11_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_total.Name = "ntbG11_total"
        Me.ntbG11_total.ReadOnly = True
        Me.ntbG11_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_total.TabIndex = 97
        Me.ntbG11_total.TabStop = False
        Me.ntbG11_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_1
        '
        Me.ntbG11_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_1.Location = New System.Drawing.Point(405, 366)
        Me.ntbG11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_1.Name = "ntbG11_1"
        Me.ntbG11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_1.TabIndex = 92
        Me.ntbG11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_5
        '
        Me.ntbG11_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_5.Location = New System.Drawing.Point(829, 366)
        Me.ntbG11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_5.Name = "ntbG11_5"
        Me.ntbG11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_5.TabIndex = 96
        Me.ntbG11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_4
        '
        Me.ntbG11_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_4.Location = New System.Drawing.Point(723, 366)
        Me.ntbG11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_4.Name = "ntbG11_4"
        Me.ntbG11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_4.TabIndex = 95
        Me.ntbG11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_3
        '
        Me.ntbG11_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_3.Location = New System.Drawing.Point(617, 366)
        Me.ntbG11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_3.Name = "ntbG11_3"
        Me.ntbG11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_3.TabIndex = 94
        Me.ntbG11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_2
        '
        Me.ntbG11_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_2.Location = New System.Drawing.Point(511, 366)
        Me.ntbG11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_2.Name = "ntbG11_2"
        Me.ntbG11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_2.TabIndex = 93
        Me.ntbG11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_0
        '
        Me.ntbG11_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG11_0.Location = New System.Drawing.Point(299, 366)
        Me.ntbG11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_0.Name = "ntbG11_0"
        Me.ntbG11_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_0.TabIndex = 91
        Me.ntbG11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_total
        '
        Me.ntbG12_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_total.Location = New System.Drawing.Point(935, 402)
        Me.ntbG12_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_total.Name = "ntbG12_total"
        Me.ntbG12_total.ReadOnly = True
        Me.ntbG12_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_total.TabIndex = 105
        Me.ntbG12_total.TabStop = False
        Me.ntbG12_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_1
        '
        Me.ntbG12_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_1.Location = New System.Drawing.Point(405, 402)
        Me.ntbG12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_1.Name = "ntbG12_1"
        Me.ntbG12_1.ReadOnly = True
        Me.ntbG12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_1.TabIndex = 100
        Me.ntbG12_1.TabStop = False
        Me.ntbG12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_5
        '
        Me.ntbG12_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_5.Location = New System.Drawing.Point(829, 402)
        Me.ntbG12_5.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_5.Name = "ntbG12_5"
        Me.ntbG12_5.ReadOnly = True
        Me.ntbG12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_5.TabIndex = 104
        Me.ntbG12_5.TabStop = False
        Me.ntbG12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_0
        '
        Me.ntbG12_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_0.Location = New System.Drawing.Point(299, 402)
        Me.ntbG12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_0.Name = "ntbG12_0"
        Me.ntbG12_0.ReadOnly = True
        Me.ntbG12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_0.TabIndex = 99
        Me.ntbG12_0.TabStop = False
        Me.ntbG12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_4
        '
        Me.ntbG12_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_4.Location = New System.Drawing.Point(723, 402)
        Me.ntbG12_4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_4.Name = "ntbG12_4"
        Me.ntbG12_4.ReadOnly = True
        Me.ntbG12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_4.TabIndex = 103
        Me.ntbG12_4.TabStop = False
        Me.ntbG12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpInterest
        '
        Me.tlpInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpInterest.AutoSize = True
        Me.tlpInterest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlpInterest.ColumnCount = 2
        Me.tlpInterest.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInterest.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpInterest.Controls.Add(Me.lnklblG8, 0, 0)
        Me.tlpInterest.Controls.Add(Me.chkInterest, 1, 0)
        Me.tlpInterest.Location = New System.Drawing.Point(0, 281)
        Me.tlpInterest.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpInterest.Name = "tlpInterest"
        Me.tlpInterest.RowCount = 1
        Me.tlpInterest.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInterest.Size = New System.Drawing.Size(299, 27)
        Me.tlpInterest.TabIndex = 66
        '
        'lnklblG8
        '
        Me.lnklblG8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG8.AutoSize = True
        Me.lnklblG8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG8.Location = New System.Drawing.Point(3, 5)
        Me.lnklblG8.Name = "lnklblG8"
        Me.lnklblG8.Size = New System.Drawing.Size(207, 17)
        Me.lnklblG8.TabIndex = 0
        Me.lnklblG8.Text = "G8 Interest paid (in cash only)"
        Me.lnklblG8.UseCompatibleTextRendering = True
        '
        'chkInterest
        '
        Me.chkInterest.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.chkInterest.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkInterest.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkInterest.ImageKey = "_Calc.png"
        Me.chkInterest.Location = New System.Drawing.Point(216, 3)
        Me.chkInterest.Name = "chkInterest"
        Me.chkInterest.Size = New System.Drawing.Size(80, 21)
        Me.chkInterest.TabIndex = 1
        Me.chkInterest.Text = "&Interest"
        Me.chkInterest.UseVisualStyleBackColor = True
        '
        'ntbG12_3
        '
        Me.ntbG12_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_3.Location = New System.Drawing.Point(617, 402)
        Me.ntbG12_3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_3.Name = "ntbG12_3"
        Me.ntbG12_3.ReadOnly = True
        Me.ntbG12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_3.TabIndex = 102
        Me.ntbG12_3.TabStop = False
        Me.ntbG12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpPenalty
        '
        Me.tlpPenalty.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpPenalty.AutoSize = True
        Me.tlpPenalty.ColumnCount = 2
        Me.tlpPenalty.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPenalty.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpPenalty.Controls.Add(Me.lnklblG9, 0, 0)
        Me.tlpPenalty.Controls.Add(Me.chkPenalty, 1, 0)
        Me.tlpPenalty.Location = New System.Drawing.Point(0, 308)
        Me.tlpPenalty.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpPenalty.Name = "tlpPenalty"
        Me.tlpPenalty.RowCount = 1
        Me.tlpPenalty.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPenalty.Size = New System.Drawing.Size(299, 27)
        Me.tlpPenalty.TabIndex = 74
        '
        'lnklblG9
        '
        Me.lnklblG9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG9.AutoSize = True
        Me.lnklblG9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG9.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG9.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG9.Location = New System.Drawing.Point(3, 5)
        Me.lnklblG9.Name = "lnklblG9"
        Me.lnklblG9.Size = New System.Drawing.Size(207, 17)
        Me.lnklblG9.TabIndex = 0
        Me.lnklblG9.Text = "G9 Penalty paid (in cash only)"
        Me.lnklblG9.UseCompatibleTextRendering = True
        '
        'chkPenalty
        '
        Me.chkPenalty.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.chkPenalty.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPenalty.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPenalty.ImageKey = "_Calc.png"
        Me.chkPenalty.Location = New System.Drawing.Point(216, 3)
        Me.chkPenalty.Name = "chkPenalty"
        Me.chkPenalty.Size = New System.Drawing.Size(80, 21)
        Me.chkPenalty.TabIndex = 1
        Me.chkPenalty.Text = "&Penalty"
        Me.chkPenalty.UseVisualStyleBackColor = True
        '
        'ntbG12_2
        '
        Me.ntbG12_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG12_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_2.Location = New System.Drawing.Point(511, 402)
        Me.ntbG12_2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_2.Name = "ntbG12_2"
        Me.ntbG12_2.ReadOnly = True
        Me.ntbG12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_2.TabIndex = 101
        Me.ntbG12_2.TabStop = False
        Me.ntbG12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpLateFee
        '
        Me.tlpLateFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpLateFee.AutoSize = True
        Me.tlpLateFee.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlpLateFee.ColumnCount = 2
        Me.tlpLateFee.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLateFee.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpLateFee.Controls.Add(Me.lnklblG10, 0, 0)
        Me.tlpLateFee.Controls.Add(Me.chkLateFee, 1, 0)
        Me.tlpLateFee.Location = New System.Drawing.Point(0, 335)
        Me.tlpLateFee.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpLateFee.Name = "tlpLateFee"
        Me.tlpLateFee.RowCount = 1
        Me.tlpLateFee.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLateFee.Size = New System.Drawing.Size(299, 27)
        Me.tlpLateFee.TabIndex = 82
        '
        'lnklblG10
        '
        Me.lnklblG10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG10.AutoSize = True
        Me.lnklblG10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG10.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG10.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG10.Location = New System.Drawing.Point(3, 5)
        Me.lnklblG10.Name = "lnklblG10"
        Me.lnklblG10.Size = New System.Drawing.Size(207, 17)
        Me.lnklblG10.TabIndex = 0
        Me.lnklblG10.Text = "G10 Amount of Late Fee paid, if any"
        Me.lnklblG10.UseCompatibleTextRendering = True
        '
        'chkLateFee
        '
        Me.chkLateFee.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.chkLateFee.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkLateFee.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLateFee.ImageKey = "_Calc.png"
        Me.chkLateFee.Location = New System.Drawing.Point(216, 3)
        Me.chkLateFee.Name = "chkLateFee"
        Me.chkLateFee.Size = New System.Drawing.Size(80, 21)
        Me.chkLateFee.TabIndex = 1
        Me.chkLateFee.Text = "Late Fee"
        Me.chkLateFee.UseVisualStyleBackColor = True
        '
        'lnklblG12
        '
        Me.lnklblG12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG12.AutoSize = True
        Me.lnklblG12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG12.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblG12.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG12.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG12.Location = New System.Drawing.Point(3, 392)
        Me.lnklblG12.Name = "lnklblG12"
        Me.lnklblG12.Size = New System.Drawing.Size(293, 42)
        Me.lnklblG12.TabIndex = 98
        Me.lnklblG12.Text = "G12 Total payment of Arrears, Interest, Penalty and any other amount, etc. made G" & _
    "12 = (G1 + G2 + G3 + G4 + G5 + G6 + G7 + G8 + G9 + G10 + G11)"
        Me.lnklblG12.UseCompatibleTextRendering = True
        '
        'ntbG10_total
        '
        Me.ntbG10_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_total.Location = New System.Drawing.Point(935, 338)
        Me.ntbG10_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG10_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_total.Name = "ntbG10_total"
        Me.ntbG10_total.ReadOnly = True
        Me.ntbG10_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_total.TabIndex = 89
        Me.ntbG10_total.TabStop = False
        Me.ntbG10_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_1
        '
        Me.ntbG10_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_1.Location = New System.Drawing.Point(405, 338)
        Me.ntbG10_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_1.Name = "ntbG10_1"
        Me.ntbG10_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_1.TabIndex = 84
        Me.ntbG10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_5
        '
        Me.ntbG10_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_5.Location = New System.Drawing.Point(829, 338)
        Me.ntbG10_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_5.Name = "ntbG10_5"
        Me.ntbG10_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_5.TabIndex = 88
        Me.ntbG10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_0
        '
        Me.ntbG10_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_0.Location = New System.Drawing.Point(299, 338)
        Me.ntbG10_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_0.Name = "ntbG10_0"
        Me.ntbG10_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_0.TabIndex = 83
        Me.ntbG10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_4
        '
        Me.ntbG10_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_4.Location = New System.Drawing.Point(723, 338)
        Me.ntbG10_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_4.Name = "ntbG10_4"
        Me.ntbG10_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_4.TabIndex = 87
        Me.ntbG10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_0
        '
        Me.ntbG9_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_0.Location = New System.Drawing.Point(299, 311)
        Me.ntbG9_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_0.Name = "ntbG9_0"
        Me.ntbG9_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_0.TabIndex = 75
        Me.ntbG9_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_3
        '
        Me.ntbG10_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_3.Location = New System.Drawing.Point(617, 338)
        Me.ntbG10_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_3.Name = "ntbG10_3"
        Me.ntbG10_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_3.TabIndex = 86
        Me.ntbG10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_total
        '
        Me.ntbG8_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_total.Location = New System.Drawing.Point(935, 284)
        Me.ntbG8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_total.Name = "ntbG8_total"
        Me.ntbG8_total.ReadOnly = True
        Me.ntbG8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_total.TabIndex = 73
        Me.ntbG8_total.TabStop = False
        Me.ntbG8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_2
        '
        Me.ntbG10_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG10_2.Location = New System.Drawing.Point(511, 338)
        Me.ntbG10_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_2.Name = "ntbG10_2"
        Me.ntbG10_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_2.TabIndex = 85
        Me.ntbG10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_1
        '
        Me.ntbG8_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_1.Location = New System.Drawing.Point(405, 284)
        Me.ntbG8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_1.Name = "ntbG8_1"
        Me.ntbG8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_1.TabIndex = 68
        Me.ntbG8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_0
        '
        Me.ntbG8_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_0.Location = New System.Drawing.Point(299, 284)
        Me.ntbG8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_0.Name = "ntbG8_0"
        Me.ntbG8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_0.TabIndex = 67
        Me.ntbG8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_1
        '
        Me.ntbG9_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_1.Location = New System.Drawing.Point(405, 311)
        Me.ntbG9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_1.Name = "ntbG9_1"
        Me.ntbG9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_1.TabIndex = 76
        Me.ntbG9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_0
        '
        Me.ntbG7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_0.Location = New System.Drawing.Point(299, 255)
        Me.ntbG7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_0.Name = "ntbG7_0"
        Me.ntbG7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_0.TabIndex = 59
        Me.ntbG7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_total
        '
        Me.ntbG9_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_total.Location = New System.Drawing.Point(935, 311)
        Me.ntbG9_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG9_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_total.Name = "ntbG9_total"
        Me.ntbG9_total.ReadOnly = True
        Me.ntbG9_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_total.TabIndex = 81
        Me.ntbG9_total.TabStop = False
        Me.ntbG9_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_2
        '
        Me.ntbG9_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_2.Location = New System.Drawing.Point(511, 311)
        Me.ntbG9_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_2.Name = "ntbG9_2"
        Me.ntbG9_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_2.TabIndex = 77
        Me.ntbG9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_0
        '
        Me.ntbG6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG6_0.Location = New System.Drawing.Point(299, 219)
        Me.ntbG6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_0.Name = "ntbG6_0"
        Me.ntbG6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_0.TabIndex = 51
        Me.ntbG6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_3
        '
        Me.ntbG9_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_3.Location = New System.Drawing.Point(617, 311)
        Me.ntbG9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_3.Name = "ntbG9_3"
        Me.ntbG9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_3.TabIndex = 78
        Me.ntbG9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG6
        '
        Me.lnklblG6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG6.AutoSize = True
        Me.lnklblG6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG6.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG6.Location = New System.Drawing.Point(3, 209)
        Me.lnklblG6.Name = "lnklblG6"
        Me.lnklblG6.Size = New System.Drawing.Size(293, 42)
        Me.lnklblG6.TabIndex = 50
        Me.lnklblG6.Text = "G6 Arrears of Secondary && Higher Education Cess paid by utilising " & Global.Microsoft.VisualBasic.ChrW(10) & "CENVAT credit"
        Me.lnklblG6.UseCompatibleTextRendering = True
        '
        'ntbG5_total
        '
        Me.ntbG5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_total.Location = New System.Drawing.Point(935, 183)
        Me.ntbG5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_total.Name = "ntbG5_total"
        Me.ntbG5_total.ReadOnly = True
        Me.ntbG5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_total.TabIndex = 49
        Me.ntbG5_total.TabStop = False
        Me.ntbG5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_5
        '
        Me.ntbG9_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_5.Location = New System.Drawing.Point(829, 311)
        Me.ntbG9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_5.Name = "ntbG9_5"
        Me.ntbG9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_5.TabIndex = 80
        Me.ntbG9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_1
        '
        Me.ntbG7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_1.Location = New System.Drawing.Point(405, 255)
        Me.ntbG7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_1.Name = "ntbG7_1"
        Me.ntbG7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_1.TabIndex = 60
        Me.ntbG7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_5
        '
        Me.ntbG8_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_5.Location = New System.Drawing.Point(829, 284)
        Me.ntbG8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_5.Name = "ntbG8_5"
        Me.ntbG8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_5.TabIndex = 72
        Me.ntbG8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG5_1
        '
        Me.ntbG5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG5_1.Location = New System.Drawing.Point(405, 183)
        Me.ntbG5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_1.Name = "ntbG5_1"
        Me.ntbG5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_1.TabIndex = 44
        Me.ntbG5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_4
        '
        Me.ntbG8_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG8_4.Location = New System.Drawing.Point(723, 284)
        Me.ntbG8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_4.Name = "ntbG8_4"
        Me.ntbG8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_4.TabIndex = 71
        Me.ntbG8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_total
        '
        Me.ntbG7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG7_total.Location = New System.Drawing.Point(935, 255)
        Me.ntbG7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_total.MinimumSize = New System.Drawing.Size(103, 21)
    End Sub
End Class
