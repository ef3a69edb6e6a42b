Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'ntbB1_26_1
        '
        Me.ntbB1_26_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_1.Name = "ntbB1_26_1"
        Me.ntbB1_26_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_1.TabIndex = 205
        Me.ntbB1_26_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_2
        '
        Me.ntbB1_26_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_2.Location = New System.Drawing.Point(523, 1008)
        Me.ntbB1_26_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_26_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_2.Name = "ntbB1_26_2"
        Me.ntbB1_26_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_2.TabIndex = 206
        Me.ntbB1_26_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_3
        '
        Me.ntbB1_26_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_3.Location = New System.Drawing.Point(626, 1008)
        Me.ntbB1_26_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_26_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_3.Name = "ntbB1_26_3"
        Me.ntbB1_26_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_3.TabIndex = 207
        Me.ntbB1_26_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_4
        '
        Me.ntbB1_26_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_4.Location = New System.Drawing.Point(729, 1008)
        Me.ntbB1_26_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_26_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_4.Name = "ntbB1_26_4"
        Me.ntbB1_26_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_4.TabIndex = 208
        Me.ntbB1_26_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_5
        '
        Me.ntbB1_26_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_5.Location = New System.Drawing.Point(832, 1008)
        Me.ntbB1_26_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_26_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_5.Name = "ntbB1_26_5"
        Me.ntbB1_26_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_5.TabIndex = 209
        Me.ntbB1_26_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_25_total
        '
        Me.ntbB1_25_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_25_total.Location = New System.Drawing.Point(935, 978)
        Me.ntbB1_25_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_25_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_total.Name = "ntbB1_25_total"
        Me.ntbB1_25_total.ReadOnly = True
        Me.ntbB1_25_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_25_total.TabIndex = 202
        Me.ntbB1_25_total.TabStop = False
        Me.ntbB1_25_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_26_total
        '
        Me.ntbB1_26_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_26_total.Location = New System.Drawing.Point(935, 1008)
        Me.ntbB1_26_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_26_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_total.Name = "ntbB1_26_total"
        Me.ntbB1_26_total.ReadOnly = True
        Me.ntbB1_26_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_26_total.TabIndex = 210
        Me.ntbB1_26_total.TabStop = False
        Me.ntbB1_26_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageB2
        '
        Me.TabPageB2.AutoScroll = True
        Me.TabPageB2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageB2.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageB2.Controls.Add(Me.TlbB2)
        Me.TabPageB2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB2.Name = "TabPageB2"
        Me.TabPageB2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB2.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageB2.TabIndex = 3
        Me.TabPageB2.Text = "B2"
        '
        'TlbB2
        '
        Me.TlbB2.AutoSize = True
        Me.TlbB2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TlbB2.BackColor = System.Drawing.SystemColors.Control
        Me.TlbB2.ColumnCount = 8
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TlbB2.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TlbB2.Controls.Add(Me.ntbB2_21_total, 7, 28)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_total, 7, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_total, 7, 26)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_total, 7, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_total, 7, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_21_1, 2, 28)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_1, 2, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_1, 2, 26)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_1, 2, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_1, 2, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_21_5, 6, 28)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_5, 6, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_4, 5, 26)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_5, 6, 26)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_5, 6, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_5, 6, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_3, 4, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_2, 3, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_4, 5, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_21_4, 5, 28)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_4, 5, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_4, 5, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_21_0, 1, 28)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_0, 1, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_3, 4, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_0, 1, 26)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_3, 4, 26)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_0, 1, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_17_0, 1, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_21_3, 4, 28)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_3, 4, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_18_2, 3, 25)
        Me.TlbB2.Controls.Add(Me.lnklblB2_21, 0, 28)
        Me.TlbB2.Controls.Add(Me.lnklblB2_20, 0, 27)
        Me.TlbB2.Controls.Add(Me.ntbB2_19_2, 3, 26)
        Me.TlbB2.Controls.Add(Me.lnklblB2_19, 0, 26)
        Me.TlbB2.Controls.Add(Me.lnklblB2_18, 0, 25)
        Me.TlbB2.Controls.Add(Me.ntbB2_20_2, 3, 27)
        Me.TlbB2.Controls.Add(Me.lnklblB2_17, 0, 24)
        Me.TlbB2.Controls.Add(Me.ntbB2_21_2, 3, 28)
        Me.TlbB2.Controls.Add(Me.chkSpecificRateB2, 0, 21)
        Me.TlbB2.Controls.Add(Me.TableLayoutPanelB212, 0, 15)
        Me.TlbB2.Controls.Add(Me.chkAdvaloremB2, 0, 18)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_total, 7, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_total, 7, 16)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_total, 7, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_total, 7, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_1, 2, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_1, 2, 16)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_1, 2, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_1, 2, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_5, 6, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_5, 6, 16)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_5, 6, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_5, 6, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_4, 5, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_4, 5, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_4, 5, 16)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_3, 4, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_4, 5, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_2, 3, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_3, 4, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_0, 1, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_3, 4, 16)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_0, 1, 16)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_2, 3, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_12_0, 1, 15)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_3, 4, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_11_0, 1, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_13_2, 3, 16)
        Me.TlbB2.Controls.Add(Me.lnklblB2_11, 0, 14)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_total, 7, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_total, 7, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_total, 7, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_total, 7, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_14_2, 3, 17)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_total, 7, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_1, 2, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_1, 2, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_1, 2, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_1, 2, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_1, 2, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_total, 7, 8)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_0, 1, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_5, 6, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_5, 6, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_5, 6, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_5, 6, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_5, 6, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_5, 6, 8)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_4, 5, 8)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_3, 4, 8)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_4, 5, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_4, 5, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_4, 5, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_2, 3, 8)
        Me.TlbB2.Controls.Add(Me.lnklblB2_10, 0, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_4, 5, 12)
        Me.TlbB2.Controls.Add(Me.lnklblB2_9, 0, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_4, 5, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_3, 4, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_3, 4, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_3, 4, 13)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_0, 1, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_0, 1, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_0, 1, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_7_2, 3, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_2, 3, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_3, 4, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_6_0, 1, 9)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_3, 4, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_10_2, 3, 13)
        Me.TlbB2.Controls.Add(Me.lnklblB2_8, 0, 11)
        Me.TlbB2.Controls.Add(Me.lnklblB2_7, 0, 10)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_total, 7, 7)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_total, 7, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_total, 7, 5)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_total, 7, 4)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_1, 2, 7)
        Me.TlbB2.Controls.Add(Me.ntbB2_9_2, 3, 12)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_1, 2, 5)
        Me.TlbB2.Controls.Add(Me.ntbB2_8_2, 3, 11)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_1, 2, 4)
        Me.TlbB2.Controls.Add(Me.lnklblB2_4, 0, 7)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_5, 6, 7)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_4, 5, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_5, 6, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_5, 6, 5)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_5, 6, 4)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_0, 1, 8)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_3, 4, 5)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_2, 3, 4)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_4, 5, 4)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_4, 5, 7)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_0, 1, 7)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_0, 1, 6)
        Me.TlbB2.Controls.Add(Me.lnklblB2_6, 0, 9)
        Me.TlbB2.Controls.Add(Me.lnklblB2_5, 0, 8)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_3, 4, 4)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_0, 1, 5)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_3, 4, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_1_0, 1, 4)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_3, 4, 7)
        Me.TlbB2.Controls.Add(Me.lnklblB2_2, 0, 5)
        Me.TlbB2.Controls.Add(Me.chkPartB2, 0, 0)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_2, 3, 5)
        Me.TlbB2.Controls.Add(Me.chkReceiver, 0, 2)
        Me.TlbB2.Controls.Add(Me.lblPeriodB2, 0, 3)
        Me.TlbB2.Controls.Add(Me.lblTotalB2, 7, 3)
        Me.TlbB2.Controls.Add(Me.ntbB2_4_2, 3, 7)
        Me.TlbB2.Controls.Add(Me.lblSecondB2, 2, 3)
        Me.TlbB2.Controls.Add(Me.lblThirdB2, 3, 3)
        Me.TlbB2.Controls.Add(Me.lblSixthB2, 6, 3)
        Me.TlbB2.Controls.Add(Me.lblFifthB2, 5, 3)
        Me.TlbB2.Controls.Add(Me.lblFourthB2, 4, 3)
        Me.TlbB2.Controls.Add(Me.lblFirstB2, 1, 3)
        Me.TlbB2.Controls.Add(Me.lnklblB2_3, 0, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_1, 2, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_3_2, 3, 6)
        Me.TlbB2.Controls.Add(Me.ntbB2_2_4, 5, 5)
        Me.TlbB2.Controls.Add(Me.ntbB2_5_1, 2, 8)
        Me.TlbB2.Controls.Add(Me.lnklblB2_14, 0, 17)
        Me.TlbB2.Controls.Add(Me.lnklblB2_13, 0, 16)
        Me.TlbB2.Controls.Add(Me.B2ServiceMouseWheelLessCombo, 0, 1)
        Me.TlbB2.Controls.Add(Me.dgvSpecificRateB2, 0, 23)
        Me.TlbB2.Controls.Add(Me.dgvAdvaloremRateB2, 0, 20)
        Me.TlbB2.Controls.Add(Me.tlpReciverCalc, 0, 4)
        Me.TlbB2.Controls.Add(Me.ToolStripB2Adv1, 0, 19)
        Me.TlbB2.Controls.Add(Me.ToolStripB2Spc1, 0, 22)
        Me.TlbB2.Controls.Add(Me.ToolStripB2Adv2, 2, 19)
        Me.TlbB2.Controls.Add(Me.ToolStripB2Spc2, 2, 22)
        Me.TlbB2.Controls.Add(Me.lnklblB2_22, 0, 29)
        Me.TlbB2.Controls.Add(Me.lnklblB2_23, 0, 30)
        Me.TlbB2.Controls.Add(Me.lnklblB2_24, 0, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_0, 1, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_1, 2, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_2, 3, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_3, 4, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_4, 5, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_5, 6, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_22_total, 7, 29)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_0, 1, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_1, 2, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_2, 3, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_3, 4, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_4, 5, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_5, 6, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_23_total, 7, 30)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_0, 1, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_1, 2, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_2, 3, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_3, 4, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_4, 5, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_5, 6, 31)
        Me.TlbB2.Controls.Add(Me.ntbB2_24_total, 7, 31)
        Me.TlbB2.Controls.Add(Me.lnklblB2_25, 0, 32)
        Me.TlbB2.Controls.Add(Me.lnklblB2_26, 0, 33)
        Me.TlbB2.Controls.Add(Me.lnklblB2_27, 0, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_0, 1, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_1, 2, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_2, 3, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_3, 4, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_4, 5, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_5, 6, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_25_total, 7, 32)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_0, 1, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_1, 2, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_2, 3, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_3, 4, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_4, 5, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_5, 6, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_26_total, 7, 33)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_0, 1, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_1, 2, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_2, 3, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_3, 4, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_4, 5, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_5, 6, 34)
        Me.TlbB2.Controls.Add(Me.ntbB2_27_total, 7, 34)
        Me.TlbB2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TlbB2.Location = New System.Drawing.Point(3, 3)
        Me.TlbB2.Name = "TlbB2"
        Me.TlbB2.RowCount = 37
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TlbB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlbB2.Size = New System.Drawing.Size(1041, 1021)
        Me.TlbB2.TabIndex = 0
        '
        'ntbB2_21_total
        '
        Me.ntbB2_21_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_total.Location = New System.Drawing.Point(935, 797)
        Me.ntbB2_21_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_21_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_total.Name = "ntbB2_21_total"
        Me.ntbB2_21_total.ReadOnly = True
        Me.ntbB2_21_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_total.TabIndex = 170
        Me.ntbB2_21_total.TabStop = False
        Me.ntbB2_21_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_total
        '
        Me.ntbB2_20_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_total.Location = New System.Drawing.Point(935, 770)
        Me.ntbB2_20_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_20_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_total.Name = "ntbB2_20_total"
        Me.ntbB2_20_total.ReadOnly = True
        Me.ntbB2_20_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_total.TabIndex = 162
        Me.ntbB2_20_total.TabStop = False
        Me.ntbB2_20_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_total
        '
        Me.ntbB2_19_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_total.Location = New System.Drawing.Point(935, 741)
        Me.ntbB2_19_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_19_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_total.Name = "ntbB2_19_total"
        Me.ntbB2_19_total.ReadOnly = True
        Me.ntbB2_19_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_total.TabIndex = 154
        Me.ntbB2_19_total.TabStop = False
        Me.ntbB2_19_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_total
        '
        Me.ntbB2_18_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_total.Location = New System.Drawing.Point(935, 713)
        Me.ntbB2_18_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_18_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_total.Name = "ntbB2_18_total"
        Me.ntbB2_18_total.ReadOnly = True
        Me.ntbB2_18_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_total.TabIndex = 146
        Me.ntbB2_18_total.TabStop = False
        Me.ntbB2_18_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_total
        '
        Me.ntbB2_17_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_total.Location = New System.Drawing.Point(935, 686)
        Me.ntbB2_17_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_17_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_total.Name = "ntbB2_17_total"
        Me.ntbB2_17_total.ReadOnly = True
        Me.ntbB2_17_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_total.TabIndex = 138
        Me.ntbB2_17_total.TabStop = False
        Me.ntbB2_17_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_1
        '
        Me.ntbB2_21_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_1.Location = New System.Drawing.Point(420, 797)
        Me.ntbB2_21_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_1.Name = "ntbB2_21_1"
        Me.ntbB2_21_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_1.TabIndex = 165
        Me.ntbB2_21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_1
        '
        Me.ntbB2_20_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_1.Location = New System.Drawing.Point(420, 770)
        Me.ntbB2_20_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_1.Name = "ntbB2_20_1"
        Me.ntbB2_20_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_1.TabIndex = 157
        Me.ntbB2_20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_1
        '
        Me.ntbB2_19_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_1.Location = New System.Drawing.Point(420, 741)
        Me.ntbB2_19_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_1.Name = "ntbB2_19_1"
        Me.ntbB2_19_1.ReadOnly = True
        Me.ntbB2_19_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_1.TabIndex = 149
        Me.ntbB2_19_1.TabStop = False
        Me.ntbB2_19_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_1
        '
        Me.ntbB2_18_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_1.Location = New System.Drawing.Point(420, 713)
        Me.ntbB2_18_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_1.Name = "ntbB2_18_1"
        Me.ntbB2_18_1.ReadOnly = True
        Me.ntbB2_18_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_1.TabIndex = 141
        Me.ntbB2_18_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_1
        '
        Me.ntbB2_17_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_1.Location = New System.Drawing.Point(420, 686)
        Me.ntbB2_17_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_1.Name = "ntbB2_17_1"
        Me.ntbB2_17_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_1.TabIndex = 133
        Me.ntbB2_17_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_5
        '
        Me.ntbB2_21_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_5.Location = New System.Drawing.Point(832, 797)
        Me.ntbB2_21_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_5.Name = "ntbB2_21_5"
        Me.ntbB2_21_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_5.TabIndex = 169
        Me.ntbB2_21_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_5
        '
        Me.ntbB2_20_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_5.Location = New System.Drawing.Point(832, 770)
        Me.ntbB2_20_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_5.Name = "ntbB2_20_5"
        Me.ntbB2_20_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_5.TabIndex = 161
        Me.ntbB2_20_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_4
        '
        Me.ntbB2_19_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_4.Location = New System.Drawing.Point(729, 741)
        Me.ntbB2_19_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_4.Name = "ntbB2_19_4"
        Me.ntbB2_19_4.ReadOnly = True
        Me.ntbB2_19_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_4.TabIndex = 152
        Me.ntbB2_19_4.TabStop = False
        Me.ntbB2_19_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_5
        '
        Me.ntbB2_19_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_5.Location = New System.Drawing.Point(832, 741)
        Me.ntbB2_19_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_5.Name = "ntbB2_19_5"
        Me.ntbB2_19_5.ReadOnly = True
        Me.ntbB2_19_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_5.TabIndex = 153
        Me.ntbB2_19_5.TabStop = False
        Me.ntbB2_19_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_5
        '
        Me.ntbB2_18_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_5.Location = New System.Drawing.Point(832, 713)
        Me.ntbB2_18_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_5.Name = "ntbB2_18_5"
        Me.ntbB2_18_5.ReadOnly = True
        Me.ntbB2_18_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_5.TabIndex = 145
        Me.ntbB2_18_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_5
        '
        Me.ntbB2_17_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_5.Location = New System.Drawing.Point(832, 686)
        Me.ntbB2_17_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_5.Name = "ntbB2_17_5"
        Me.ntbB2_17_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_5.TabIndex = 137
        Me.ntbB2_17_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_3
        '
        Me.ntbB2_18_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_3.Location = New System.Drawing.Point(626, 713)
        Me.ntbB2_18_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_3.Name = "ntbB2_18_3"
        Me.ntbB2_18_3.ReadOnly = True
        Me.ntbB2_18_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_3.TabIndex = 143
        Me.ntbB2_18_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_2
        '
        Me.ntbB2_17_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_2.Location = New System.Drawing.Point(523, 686)
        Me.ntbB2_17_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_2.Name = "ntbB2_17_2"
        Me.ntbB2_17_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_2.TabIndex = 134
        Me.ntbB2_17_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_4
        '
        Me.ntbB2_17_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_4.Location = New System.Drawing.Point(729, 686)
        Me.ntbB2_17_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_4.Name = "ntbB2_17_4"
        Me.ntbB2_17_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_4.TabIndex = 136
        Me.ntbB2_17_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_4
        '
        Me.ntbB2_21_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_4.Location = New System.Drawing.Point(729, 797)
        Me.ntbB2_21_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_4.Name = "ntbB2_21_4"
        Me.ntbB2_21_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_4.TabIndex = 168
        Me.ntbB2_21_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_4
        '
        Me.ntbB2_18_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_4.Location = New System.Drawing.Point(729, 713)
        Me.ntbB2_18_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_4.Name = "ntbB2_18_4"
        Me.ntbB2_18_4.ReadOnly = True
        Me.ntbB2_18_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_4.TabIndex = 144
        Me.ntbB2_18_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_4
        '
        Me.ntbB2_20_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_4.Location = New System.Drawing.Point(729, 770)
        Me.ntbB2_20_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_4.Name = "ntbB2_20_4"
        Me.ntbB2_20_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_4.TabIndex = 160
        Me.ntbB2_20_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_0
        '
        Me.ntbB2_21_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_0.Location = New System.Drawing.Point(316, 797)
        Me.ntbB2_21_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_0.Name = "ntbB2_21_0"
        Me.ntbB2_21_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_0.TabIndex = 164
        Me.ntbB2_21_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_0
        '
        Me.ntbB2_20_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_20_0.Location = New System.Drawing.Point(316, 770)
        Me.ntbB2_20_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_0.Name = "ntbB2_20_0"
        Me.ntbB2_20_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_0.TabIndex = 156
        Me.ntbB2_20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_3
        '
        Me.ntbB2_17_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_3.Location = New System.Drawing.Point(626, 686)
        Me.ntbB2_17_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_3.Name = "ntbB2_17_3"
        Me.ntbB2_17_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_3.TabIndex = 135
        Me.ntbB2_17_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_0
        '
        Me.ntbB2_19_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_0.Location = New System.Drawing.Point(316, 741)
        Me.ntbB2_19_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_0.Name = "ntbB2_19_0"
        Me.ntbB2_19_0.ReadOnly = True
        Me.ntbB2_19_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_0.TabIndex = 148
        Me.ntbB2_19_0.TabStop = False
        Me.ntbB2_19_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_3
        '
        Me.ntbB2_19_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_19_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_3.Location = New System.Drawing.Point(626, 741)
        Me.ntbB2_19_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_3.Name = "ntbB2_19_3"
        Me.ntbB2_19_3.ReadOnly = True
        Me.ntbB2_19_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_3.TabIndex = 151
        Me.ntbB2_19_3.TabStop = False
        Me.ntbB2_19_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_0
        '
        Me.ntbB2_18_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_18_0.Location = New System.Drawing.Point(316, 713)
        Me.ntbB2_18_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_0.Name = "ntbB2_18_0"
        Me.ntbB2_18_0.ReadOnly = True
        Me.ntbB2_18_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_0.TabIndex = 140
        Me.ntbB2_18_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_0
        '
        Me.ntbB2_17_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_17_0.Location = New System.Drawing.Point(316, 686)
        Me.ntbB2_17_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_0.Name = "ntbB2_17_0"
        Me.ntbB2_17_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_0.TabIndex = 132
        Me.ntbB2_17_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_3
        '
        Me.ntbB2_21_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_21_3.Location = New System.Drawing.Point(626, 797)
    End Sub

End Class
