Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_4, 5, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_3, 4, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_2, 3, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_0, 1, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_total, 7, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_1, 2, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_5, 6, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_0, 1, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_4, 5, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.tlpInterest, 0, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_3, 4, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.tlpPenalty, 0, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG12_2, 3, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.tlpLateFee, 0, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG12, 0, 14)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_total, 7, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_1, 2, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_5, 6, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_0, 1, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_4, 5, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_0, 1, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_3, 4, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_total, 7, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG10_2, 3, 12)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_1, 2, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_0, 1, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_1, 2, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_0, 1, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_total, 7, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_2, 3, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_0, 1, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_3, 4, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG6, 0, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_total, 7, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_5, 6, 11)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_1, 2, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_5, 6, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_1, 2, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_4, 5, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_total, 7, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_3, 4, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_total, 7, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG8_2, 3, 10)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_5, 6, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_4, 5, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_3, 4, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_2, 3, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG5_0, 1, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_2, 3, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_0, 1, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_3, 4, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_total, 7, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_4, 5, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_total, 7, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG7_5, 6, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_0, 1, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_5, 6, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_1, 2, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_4, 5, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_0, 1, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_3, 4, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_total, 7, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_2, 3, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_2, 3, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_3, 4, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_4, 5, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG4_5, 6, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_1, 2, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_total, 7, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG2, 0, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG1, 0, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_4, 5, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_5, 6, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG3, 0, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_1, 2, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_3, 4, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_2, 3, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_0, 1, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.lblTotalG, 7, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.lblPeriodG, 0, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.lblSixthG, 6, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.lblSecondG, 2, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_3, 4, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.lblFifthG, 5, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_2, 3, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.lblFirstG, 1, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG4, 0, 6)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_4, 5, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.lblFourthG, 4, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_2, 3, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.chkPartGDesc, 0, 1)
        Me.TableLayoutPanelG.Controls.Add(Me.lblThirdG, 3, 2)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_5, 6, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_4, 5, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG1_3, 4, 3)
        Me.TableLayoutPanelG.Controls.Add(Me.chkPartG, 0, 0)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG5, 0, 7)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG2_5, 6, 4)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG3_1, 2, 5)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG7, 0, 9)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG6_1, 2, 8)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG9_4, 5, 11)
        Me.TableLayoutPanelG.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelG.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelG.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelG.Name = "TableLayoutPanelG"
        Me.TableLayoutPanelG.RowCount = 16
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelG.Size = New System.Drawing.Size(913, 535)
        Me.TableLayoutPanelG.TabIndex = 0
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
        Me.tlpPartGOtherAmounts.Location = New System.Drawing.Point(0, 426)
        Me.tlpPartGOtherAmounts.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpPartGOtherAmounts.Name = "tlpPartGOtherAmounts"
        Me.tlpPartGOtherAmounts.RowCount = 1
        Me.tlpPartGOtherAmounts.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpPartGOtherAmounts.Size = New System.Drawing.Size(177, 42)
        Me.tlpPartGOtherAmounts.TabIndex = 21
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
        Me.lnklblG11.Size = New System.Drawing.Size(82, 55)
        Me.lnklblG11.TabIndex = 0
        Me.lnklblG11.Text = "G11 Any Other Amount paid (please specify)"
        Me.lnklblG11.UseCompatibleTextRendering = True
        '
        'txtOtherAmountDetailsG
        '
        Me.txtOtherAmountDetailsG.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOtherAmountDetailsG.Location = New System.Drawing.Point(91, 17)
        Me.txtOtherAmountDetailsG.Name = "txtOtherAmountDetailsG"
        Me.txtOtherAmountDetailsG.Size = New System.Drawing.Size(83, 20)
        Me.txtOtherAmountDetailsG.TabIndex = 1
        '
        'ntbG11_total
        '
        Me.ntbG11_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_total.Location = New System.Drawing.Point(807, 437)
        Me.ntbG11_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG11_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_total.Name = "ntbG11_total"
        Me.ntbG11_total.ReadOnly = True
        Me.ntbG11_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_total.TabIndex = 105
        Me.ntbG11_total.TabStop = False
        Me.ntbG11_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_1
        '
        Me.ntbG11_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_1.Location = New System.Drawing.Point(280, 437)
        Me.ntbG11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_1.Name = "ntbG11_1"
        Me.ntbG11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_1.TabIndex = 45
        Me.ntbG11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_5
        '
        Me.ntbG11_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_5.Location = New System.Drawing.Point(701, 437)
        Me.ntbG11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_5.Name = "ntbG11_5"
        Me.ntbG11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_5.TabIndex = 93
        Me.ntbG11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_4
        '
        Me.ntbG11_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_4.Location = New System.Drawing.Point(595, 437)
        Me.ntbG11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_4.Name = "ntbG11_4"
        Me.ntbG11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_4.TabIndex = 81
        Me.ntbG11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_3
        '
        Me.ntbG11_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_3.Location = New System.Drawing.Point(489, 437)
        Me.ntbG11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_3.Name = "ntbG11_3"
        Me.ntbG11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_3.TabIndex = 69
        Me.ntbG11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_2
        '
        Me.ntbG11_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_2.Location = New System.Drawing.Point(383, 437)
        Me.ntbG11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_2.Name = "ntbG11_2"
        Me.ntbG11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_2.TabIndex = 57
        Me.ntbG11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG11_0
        '
        Me.ntbG11_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG11_0.Location = New System.Drawing.Point(177, 437)
        Me.ntbG11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG11_0.Name = "ntbG11_0"
        Me.ntbG11_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG11_0.TabIndex = 33
        Me.ntbG11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_total
        '
        Me.ntbG12_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_total.Location = New System.Drawing.Point(807, 491)
        Me.ntbG12_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_total.Name = "ntbG12_total"
        Me.ntbG12_total.ReadOnly = True
        Me.ntbG12_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_total.TabIndex = 0
        Me.ntbG12_total.TabStop = False
        Me.ntbG12_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_1
        '
        Me.ntbG12_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_1.Location = New System.Drawing.Point(280, 491)
        Me.ntbG12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_1.Name = "ntbG12_1"
        Me.ntbG12_1.ReadOnly = True
        Me.ntbG12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_1.TabIndex = 46
        Me.ntbG12_1.TabStop = False
        Me.ntbG12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_5
        '
        Me.ntbG12_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_5.Location = New System.Drawing.Point(701, 491)
        Me.ntbG12_5.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_5.Name = "ntbG12_5"
        Me.ntbG12_5.ReadOnly = True
        Me.ntbG12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_5.TabIndex = 94
        Me.ntbG12_5.TabStop = False
        Me.ntbG12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_0
        '
        Me.ntbG12_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_0.Location = New System.Drawing.Point(177, 491)
        Me.ntbG12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_0.Name = "ntbG12_0"
        Me.ntbG12_0.ReadOnly = True
        Me.ntbG12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_0.TabIndex = 34
        Me.ntbG12_0.TabStop = False
        Me.ntbG12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG12_4
        '
        Me.ntbG12_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_4.Location = New System.Drawing.Point(595, 491)
        Me.ntbG12_4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_4.Name = "ntbG12_4"
        Me.ntbG12_4.ReadOnly = True
        Me.ntbG12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_4.TabIndex = 82
        Me.ntbG12_4.TabStop = False
        Me.ntbG12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpInterest
        '
        Me.tlpInterest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpInterest.AutoSize = True
        Me.tlpInterest.ColumnCount = 2
        Me.tlpInterest.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInterest.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpInterest.Controls.Add(Me.lnklblG8, 0, 0)
        Me.tlpInterest.Controls.Add(Me.chkInterest, 1, 0)
        Me.tlpInterest.Location = New System.Drawing.Point(0, 324)
        Me.tlpInterest.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpInterest.Name = "tlpInterest"
        Me.tlpInterest.RowCount = 1
        Me.tlpInterest.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInterest.Size = New System.Drawing.Size(177, 30)
        Me.tlpInterest.TabIndex = 18
        '
        'lnklblG8
        '
        Me.lnklblG8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG8.AutoSize = True
        Me.lnklblG8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG8.Location = New System.Drawing.Point(3, 0)
        Me.lnklblG8.Name = "lnklblG8"
        Me.lnklblG8.Size = New System.Drawing.Size(85, 30)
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
        Me.chkInterest.Location = New System.Drawing.Point(94, 4)
        Me.chkInterest.Name = "chkInterest"
        Me.chkInterest.Size = New System.Drawing.Size(80, 21)
        Me.chkInterest.TabIndex = 1
        Me.chkInterest.Text = "&Interest"
        Me.chkInterest.UseVisualStyleBackColor = True
        '
        'ntbG12_3
        '
        Me.ntbG12_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_3.Location = New System.Drawing.Point(489, 491)
        Me.ntbG12_3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_3.Name = "ntbG12_3"
        Me.ntbG12_3.ReadOnly = True
        Me.ntbG12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_3.TabIndex = 70
        Me.ntbG12_3.TabStop = False
        Me.ntbG12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpPenalty
        '
        Me.tlpPenalty.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpPenalty.AutoSize = True
        Me.tlpPenalty.ColumnCount = 2
        Me.tlpPenalty.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPenalty.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpPenalty.Controls.Add(Me.lnklblG9, 0, 0)
        Me.tlpPenalty.Controls.Add(Me.chkPenalty, 1, 0)
        Me.tlpPenalty.Location = New System.Drawing.Point(0, 354)
        Me.tlpPenalty.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpPenalty.Name = "tlpPenalty"
        Me.tlpPenalty.RowCount = 1
        Me.tlpPenalty.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPenalty.Size = New System.Drawing.Size(177, 30)
        Me.tlpPenalty.TabIndex = 19
        '
        'lnklblG9
        '
        Me.lnklblG9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG9.AutoSize = True
        Me.lnklblG9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG9.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG9.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG9.Location = New System.Drawing.Point(3, 0)
        Me.lnklblG9.Name = "lnklblG9"
        Me.lnklblG9.Size = New System.Drawing.Size(85, 30)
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
        Me.chkPenalty.Location = New System.Drawing.Point(94, 4)
        Me.chkPenalty.Name = "chkPenalty"
        Me.chkPenalty.Size = New System.Drawing.Size(80, 21)
        Me.chkPenalty.TabIndex = 1
        Me.chkPenalty.Text = "&Penalty"
        Me.chkPenalty.UseVisualStyleBackColor = True
        '
        'ntbG12_2
        '
        Me.ntbG12_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG12_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG12_2.Location = New System.Drawing.Point(383, 491)
        Me.ntbG12_2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG12_2.Name = "ntbG12_2"
        Me.ntbG12_2.ReadOnly = True
        Me.ntbG12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG12_2.TabIndex = 58
        Me.ntbG12_2.TabStop = False
        Me.ntbG12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpLateFee
        '
        Me.tlpLateFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpLateFee.AutoSize = True
        Me.tlpLateFee.ColumnCount = 2
        Me.tlpLateFee.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLateFee.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpLateFee.Controls.Add(Me.lnklblG10, 0, 0)
        Me.tlpLateFee.Controls.Add(Me.chkLateFee, 1, 0)
        Me.tlpLateFee.Location = New System.Drawing.Point(0, 384)
        Me.tlpLateFee.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpLateFee.Name = "tlpLateFee"
        Me.tlpLateFee.RowCount = 1
        Me.tlpLateFee.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLateFee.Size = New System.Drawing.Size(177, 42)
        Me.tlpLateFee.TabIndex = 20
        '
        'lnklblG10
        '
        Me.lnklblG10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG10.AutoSize = True
        Me.lnklblG10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG10.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG10.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG10.Location = New System.Drawing.Point(3, 0)
        Me.lnklblG10.Name = "lnklblG10"
        Me.lnklblG10.Size = New System.Drawing.Size(85, 42)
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
        Me.chkLateFee.Location = New System.Drawing.Point(94, 10)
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
        Me.lnklblG12.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblG12.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG12.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG12.Location = New System.Drawing.Point(3, 468)
        Me.lnklblG12.Name = "lnklblG12"
        Me.lnklblG12.Size = New System.Drawing.Size(171, 67)
        Me.lnklblG12.TabIndex = 22
        Me.lnklblG12.Text = "G12 Total payment of Arrears, Interest, Penalty and any other amount, etc. made G" & _
            "12 = (G1 + G2 + G3 + G4 + G5 + G6 + G7 + G8 + G9 + G10 + G11)"
        Me.lnklblG12.UseCompatibleTextRendering = True
        '
        'ntbG10_total
        '
        Me.ntbG10_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_total.Location = New System.Drawing.Point(807, 395)
        Me.ntbG10_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG10_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_total.Name = "ntbG10_total"
        Me.ntbG10_total.ReadOnly = True
        Me.ntbG10_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_total.TabIndex = 104
        Me.ntbG10_total.TabStop = False
        Me.ntbG10_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_1
        '
        Me.ntbG10_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_1.Location = New System.Drawing.Point(280, 395)
        Me.ntbG10_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_1.Name = "ntbG10_1"
        Me.ntbG10_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_1.TabIndex = 44
        Me.ntbG10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_5
        '
        Me.ntbG10_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_5.Location = New System.Drawing.Point(701, 395)
        Me.ntbG10_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_5.Name = "ntbG10_5"
        Me.ntbG10_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_5.TabIndex = 92
        Me.ntbG10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_0
        '
        Me.ntbG10_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_0.Location = New System.Drawing.Point(177, 395)
        Me.ntbG10_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_0.Name = "ntbG10_0"
        Me.ntbG10_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_0.TabIndex = 32
        Me.ntbG10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_4
        '
        Me.ntbG10_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_4.Location = New System.Drawing.Point(595, 395)
        Me.ntbG10_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_4.Name = "ntbG10_4"
        Me.ntbG10_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_4.TabIndex = 80
        Me.ntbG10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_0
        '
        Me.ntbG9_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_0.Location = New System.Drawing.Point(177, 359)
        Me.ntbG9_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_0.Name = "ntbG9_0"
        Me.ntbG9_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_0.TabIndex = 31
        Me.ntbG9_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_3
        '
        Me.ntbG10_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_3.Location = New System.Drawing.Point(489, 395)
        Me.ntbG10_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_3.Name = "ntbG10_3"
        Me.ntbG10_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_3.TabIndex = 68
        Me.ntbG10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_total
        '
        Me.ntbG8_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG8_total.Location = New System.Drawing.Point(807, 329)
        Me.ntbG8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_total.Name = "ntbG8_total"
        Me.ntbG8_total.ReadOnly = True
        Me.ntbG8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_total.TabIndex = 102
        Me.ntbG8_total.TabStop = False
        Me.ntbG8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG10_2
        '
        Me.ntbG10_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG10_2.Location = New System.Drawing.Point(383, 395)
        Me.ntbG10_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG10_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG10_2.Name = "ntbG10_2"
        Me.ntbG10_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG10_2.TabIndex = 56
        Me.ntbG10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_1
        '
        Me.ntbG8_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG8_1.Location = New System.Drawing.Point(280, 329)
        Me.ntbG8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_1.Name = "ntbG8_1"
        Me.ntbG8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_1.TabIndex = 42
        Me.ntbG8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG8_0
        '
        Me.ntbG8_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG8_0.Location = New System.Drawing.Point(177, 329)
        Me.ntbG8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG8_0.Name = "ntbG8_0"
        Me.ntbG8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG8_0.TabIndex = 30
        Me.ntbG8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_1
        '
        Me.ntbG9_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_1.Location = New System.Drawing.Point(280, 359)
        Me.ntbG9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_1.Name = "ntbG9_1"
        Me.ntbG9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_1.TabIndex = 43
        Me.ntbG9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_0
        '
        Me.ntbG7_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG7_0.Location = New System.Drawing.Point(177, 299)
        Me.ntbG7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_0.Name = "ntbG7_0"
        Me.ntbG7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG7_0.TabIndex = 29
        Me.ntbG7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_total
        '
        Me.ntbG9_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_total.Location = New System.Drawing.Point(807, 359)
        Me.ntbG9_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG9_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_total.Name = "ntbG9_total"
        Me.ntbG9_total.ReadOnly = True
        Me.ntbG9_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_total.TabIndex = 103
        Me.ntbG9_total.TabStop = False
        Me.ntbG9_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_2
        '
        Me.ntbG9_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_2.Location = New System.Drawing.Point(383, 359)
        Me.ntbG9_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_2.Name = "ntbG9_2"
        Me.ntbG9_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_2.TabIndex = 55
        Me.ntbG9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG6_0
        '
        Me.ntbG6_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG6_0.Location = New System.Drawing.Point(177, 256)
        Me.ntbG6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_0.Name = "ntbG6_0"
        Me.ntbG6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_0.TabIndex = 28
        Me.ntbG6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_3
        '
        Me.ntbG9_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_3.Location = New System.Drawing.Point(489, 359)
        Me.ntbG9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_3.Name = "ntbG9_3"
        Me.ntbG9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_3.TabIndex = 67
        Me.ntbG9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG6
        '
        Me.lnklblG6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG6.AutoSize = True
        Me.lnklblG6.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG6.Location = New System.Drawing.Point(3, 239)
        Me.lnklblG6.Name = "lnklblG6"
        Me.lnklblG6.Size = New System.Drawing.Size(171, 55)
        Me.lnklblG6.TabIndex = 16
        Me.lnklblG6.Text = "G6 Arrears of Secondary && Higher Education Cess paid by utilising " & Global.Microsoft.VisualBasic.ChrW(10) & "CENVAT credit"
        Me.lnklblG6.UseCompatibleTextRendering = True
        '
        'ntbG5_total
        '
        Me.ntbG5_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG5_total.Location = New System.Drawing.Point(807, 208)
        Me.ntbG5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG5_total.Name = "ntbG5_total"
        Me.ntbG5_total.ReadOnly = True
        Me.ntbG5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG5_total.TabIndex = 99
        Me.ntbG5_total.TabStop = False
        Me.ntbG5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_5
        '
        Me.ntbG9_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_5.Location = New System.Drawing.Point(701, 359)
        Me.ntbG9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_5.Name = "ntbG9_5"
        Me.ntbG9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_5.TabIndex = 91
        Me.ntbG9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG7_1
        '
        Me.ntbG7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG7_1.Location = New System.Drawing.Point(280, 299)
        Me.ntbG7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG7_1.MinimumSize = New System.Drawing.Size(103, 21)
    End Sub

End Class
