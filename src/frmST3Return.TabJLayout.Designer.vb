Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        '
        'ntbI3_4_4_4
        '
        Me.ntbI3_4_4_4.Location = New System.Drawing.Point(829, 2909)
        Me.ntbI3_4_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_4.Name = "ntbI3_4_4_4"
        Me.ntbI3_4_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_4.TabIndex = 446
        Me.ntbI3_4_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI3_4_4_5
        '
        Me.ntbI3_4_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI3_4_4_5.Location = New System.Drawing.Point(932, 2909)
        Me.ntbI3_4_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI3_4_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_5.Name = "ntbI3_4_4_5"
        Me.ntbI3_4_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI3_4_4_5.TabIndex = 447
        Me.ntbI3_4_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlpI3462
        '
        Me.tlpI3462.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.tlpI3462.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpI3462.AutoSize = True
        Me.tlpI3462.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlpI3462, 2)
        Me.tlpI3462.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpI3462.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpI3462.Controls.Add(Me.lnklblI3_4_3_2, 0, 0)
        Me.tlpI3462.Controls.Add(Me.txtI3_4_3_2_Details, 1, 0)
        Me.tlpI3462.Location = New System.Drawing.Point(0, 2837)
        Me.tlpI3462.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpI3462.Name = "tlpI3462"
        Me.tlpI3462.RowCount = 1
        Me.tlpI3462.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpI3462.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpI3462.Size = New System.Drawing.Size(417, 42)
        Me.tlpI3462.TabIndex = 427
        '
        'lnklblI3_4_3_2
        '
        Me.lnklblI3_4_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_3_2.AutoSize = True
        Me.lnklblI3_4_3_2.LinkArea = New System.Windows.Forms.LinkArea(0, 8)
        Me.lnklblI3_4_3_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_3_2.Location = New System.Drawing.Point(3, 0)
        Me.lnklblI3_4_3_2.Name = "lnklblI3_4_3_2"
        Me.lnklblI3_4_3_2.Size = New System.Drawing.Size(202, 42)
        Me.lnklblI3_4_3_2.TabIndex = 0
        Me.lnklblI3_4_3_2.Text = "I3.4.3.2 for any other payments/adjustments/ reversal (please specify)"
        Me.lnklblI3_4_3_2.UseCompatibleTextRendering = True
        '
        'txtI3_4_3_2_Details
        '
        Me.txtI3_4_3_2_Details.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI3_4_3_2_Details.Location = New System.Drawing.Point(211, 11)
        Me.txtI3_4_3_2_Details.MaxLength = 255
        Me.txtI3_4_3_2_Details.Name = "txtI3_4_3_2_Details"
        Me.txtI3_4_3_2_Details.Size = New System.Drawing.Size(203, 20)
        Me.txtI3_4_3_2_Details.TabIndex = 1
        '
        'TabPageJ
        '
        Me.TabPageJ.AutoScroll = True
        Me.TabPageJ.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageJ.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageJ.Controls.Add(Me.TableLayoutPanelJ)
        Me.TabPageJ.Location = New System.Drawing.Point(4, 22)
        Me.TabPageJ.Name = "TabPageJ"
        Me.TabPageJ.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageJ.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageJ.TabIndex = 9
        Me.TabPageJ.Text = "J"
        '
        'TableLayoutPanelJ
        '
        Me.TableLayoutPanelJ.AutoSize = True
        Me.TableLayoutPanelJ.ColumnCount = 7
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelJ.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_5, 6, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_4, 5, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_3, 4, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_2, 3, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_1, 2, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_0, 1, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl1025, 0, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_5, 6, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_4, 5, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_3, 4, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_2, 3, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_1, 2, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_0, 1, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ35, 0, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_1, 2, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_0, 1, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_1, 2, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_5, 6, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_4, 5, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_2, 3, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_3, 4, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_0, 1, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ34, 0, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ33, 0, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ32, 0, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ31, 0, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_0, 1, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_3, 4, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_0, 1, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_5, 6, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_4, 5, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_1, 2, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_1, 2, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkJ3, 0, 16)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl1024, 0, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_2, 3, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_0, 1, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_1, 2, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_1, 2, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_0, 1, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl1023, 0, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl1022, 0, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl1021, 0, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_4, 5, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_5, 6, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_2, 3, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_0, 1, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_3, 4, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_2, 3, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_3, 4, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_3, 4, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_4, 5, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_0, 1, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_3, 4, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_5, 6, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_4, 5, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_2, 3, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_1, 2, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_5, 6, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_2, 3, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_5, 6, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_1, 2, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_4, 5, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkJ2, 0, 9)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_5, 6, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_4, 5, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_3, 4, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_2, 3, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_1, 2, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_0, 1, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl15, 0, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_5, 6, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_4, 5, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_5, 6, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_2, 3, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_3, 4, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_2, 3, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_1, 2, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_5, 6, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_3, 4, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_0, 1, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_4, 5, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_1, 2, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_0, 1, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_3, 4, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl14, 0, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl13, 0, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_3, 4, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_2, 3, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_5, 6, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_4, 5, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl12, 0, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl11, 0, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_2, 3, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_0, 1, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_0, 1, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_1, 2, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_1, 2, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblPeriodJ, 0, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblSixthJ, 6, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblSecondJ, 2, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblFifthJ, 5, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblFirstJ, 1, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblFourthJ, 4, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_4, 5, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_5, 6, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkPartJesc, 0, 1)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_2, 3, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblThirdJ, 3, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_3, 4, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.CheckBox1, 0, 0)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_2, 3, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_3, 4, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_4, 5, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_5, 6, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_4, 5, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.CheckBox3, 0, 22)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ4_1, 0, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ4_3, 0, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ4_2, 0, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklblJ4_4, 0, 26)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_1_1, 2, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_1_2, 3, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_1_3, 4, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_1_4, 5, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_1_5, 6, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_1_0, 1, 23)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_2_0, 1, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_2_1, 2, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_2_2, 3, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_2_3, 4, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_2_4, 5, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_2_5, 6, 24)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_3_0, 1, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_3_1, 2, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_3_2, 3, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_3_3, 4, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_3_4, 5, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_3_5, 6, 25)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_4_5, 6, 26)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_4_4, 5, 26)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_4_3, 4, 26)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_4_2, 3, 26)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_4_1, 2, 26)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntbJ4_4_0, 1, 26)
        Me.TableLayoutPanelJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelJ.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelJ.Name = "TableLayoutPanelJ"
        Me.TableLayoutPanelJ.RowCount = 29
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelJ.Size = New System.Drawing.Size(1041, 706)
        Me.TableLayoutPanelJ.TabIndex = 0
        '
        'ntb25_5
        '
        Me.ntb25_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb25_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_5.Location = New System.Drawing.Point(938, 358)
        Me.ntb25_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_5.Name = "ntb25_5"
        Me.ntb25_5.ReadOnly = True
        Me.ntb25_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_5.TabIndex = 79
        Me.ntb25_5.TabStop = False
        Me.ntb25_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_4
        '
        Me.ntb25_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb25_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_4.Location = New System.Drawing.Point(835, 358)
        Me.ntb25_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_4.Name = "ntb25_4"
        Me.ntb25_4.ReadOnly = True
        Me.ntb25_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_4.TabIndex = 78
        Me.ntb25_4.TabStop = False
        Me.ntb25_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_3
        '
        Me.ntb25_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb25_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_3.Location = New System.Drawing.Point(732, 358)
        Me.ntb25_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_3.Name = "ntb25_3"
        Me.ntb25_3.ReadOnly = True
        Me.ntb25_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_3.TabIndex = 77
        Me.ntb25_3.TabStop = False
        Me.ntb25_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_2
        '
        Me.ntb25_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb25_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_2.Location = New System.Drawing.Point(629, 358)
        Me.ntb25_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_2.Name = "ntb25_2"
        Me.ntb25_2.ReadOnly = True
        Me.ntb25_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_2.TabIndex = 76
        Me.ntb25_2.TabStop = False
        Me.ntb25_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_1
        '
        Me.ntb25_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb25_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_1.Location = New System.Drawing.Point(526, 358)
        Me.ntb25_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_1.Name = "ntb25_1"
        Me.ntb25_1.ReadOnly = True
        Me.ntb25_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_1.TabIndex = 75
        Me.ntb25_1.TabStop = False
        Me.ntb25_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_0
        '
        Me.ntb25_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb25_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_0.Location = New System.Drawing.Point(423, 358)
        Me.ntb25_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_0.Name = "ntb25_0"
        Me.ntb25_0.ReadOnly = True
        Me.ntb25_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_0.TabIndex = 74
        Me.ntb25_0.TabStop = False
        Me.ntb25_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl1025
        '
        Me.lnklbl1025.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1025.AutoSize = True
        Me.lnklbl1025.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl1025.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1025.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1025.Location = New System.Drawing.Point(3, 354)
        Me.lnklbl1025.Name = "lnklbl1025"
        Me.lnklbl1025.Size = New System.Drawing.Size(417, 30)
        Me.lnklbl1025.TabIndex = 73
        Me.lnklbl1025.Text = "J2.5 Closing Balance of CENVAT credits of Education Cess J2.5 = [( J2.1 + J2.2 ) " & _
            "- ( J2.3 + J2.4 )]"
        Me.lnklbl1025.UseCompatibleTextRendering = True
        '
        'ntb35_5
        '
        Me.ntb35_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb35_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_5.Location = New System.Drawing.Point(938, 524)
        Me.ntb35_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_5.Name = "ntb35_5"
        Me.ntb35_5.ReadOnly = True
        Me.ntb35_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_5.TabIndex = 115
        Me.ntb35_5.TabStop = False
        Me.ntb35_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_4
        '
        Me.ntb35_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb35_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_4.Location = New System.Drawing.Point(835, 524)
        Me.ntb35_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_4.Name = "ntb35_4"
        Me.ntb35_4.ReadOnly = True
        Me.ntb35_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_4.TabIndex = 114
        Me.ntb35_4.TabStop = False
        Me.ntb35_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_3
        '
        Me.ntb35_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb35_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_3.Location = New System.Drawing.Point(732, 524)
        Me.ntb35_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_3.Name = "ntb35_3"
        Me.ntb35_3.ReadOnly = True
        Me.ntb35_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_3.TabIndex = 113
        Me.ntb35_3.TabStop = False
        Me.ntb35_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_2
        '
        Me.ntb35_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb35_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_2.Location = New System.Drawing.Point(629, 524)
        Me.ntb35_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_2.Name = "ntb35_2"
        Me.ntb35_2.ReadOnly = True
        Me.ntb35_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_2.TabIndex = 112
        Me.ntb35_2.TabStop = False
        Me.ntb35_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_1
        '
        Me.ntb35_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb35_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_1.Location = New System.Drawing.Point(526, 524)
        Me.ntb35_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_1.Name = "ntb35_1"
        Me.ntb35_1.ReadOnly = True
        Me.ntb35_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_1.TabIndex = 111
        Me.ntb35_1.TabStop = False
        Me.ntb35_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_0
        '
        Me.ntb35_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb35_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_0.Location = New System.Drawing.Point(423, 524)
        Me.ntb35_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_0.Name = "ntb35_0"
        Me.ntb35_0.ReadOnly = True
        Me.ntb35_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_0.TabIndex = 110
        Me.ntb35_0.TabStop = False
        Me.ntb35_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblJ35
        '
        Me.lnklblJ35.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ35.AutoSize = True
        Me.lnklblJ35.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblJ35.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ35.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ35.Location = New System.Drawing.Point(3, 520)
        Me.lnklblJ35.Name = "lnklblJ35"
        Me.lnklblJ35.Size = New System.Drawing.Size(417, 30)
        Me.lnklblJ35.TabIndex = 109
        Me.lnklblJ35.Text = "J3.5 Closing Balance of CENVAT credit of SHEC J3.5 = [( J3.1 + J3.2 ) - ( J3.3 + " & _
            "J3.4 )]"
        Me.lnklblJ35.UseCompatibleTextRendering = True
        '
        'ntb34_1
        '
        Me.ntb34_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb34_1.Location = New System.Drawing.Point(526, 494)
        Me.ntb34_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_1.Name = "ntb34_1"
        Me.ntb34_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_1.TabIndex = 104
        Me.ntb34_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_0
        '
        Me.ntb34_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb34_0.Location = New System.Drawing.Point(423, 494)
        Me.ntb34_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_0.Name = "ntb34_0"
        Me.ntb34_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_0.TabIndex = 103
        Me.ntb34_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_1
        '
        Me.ntb33_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb33_1.Location = New System.Drawing.Point(526, 466)
        Me.ntb33_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_1.Name = "ntb33_1"
        Me.ntb33_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_1.TabIndex = 97
        Me.ntb33_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_5
        '
        Me.ntb34_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb34_5.Location = New System.Drawing.Point(938, 494)
        Me.ntb34_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_5.Name = "ntb34_5"
        Me.ntb34_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_5.TabIndex = 108
        Me.ntb34_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_4
        '
        Me.ntb34_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb34_4.Location = New System.Drawing.Point(835, 494)
        Me.ntb34_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_4.Name = "ntb34_4"
        Me.ntb34_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_4.TabIndex = 107
        Me.ntb34_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_2
        '
        Me.ntb34_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb34_2.Location = New System.Drawing.Point(629, 494)
        Me.ntb34_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_2.Name = "ntb34_2"
        Me.ntb34_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_2.TabIndex = 105
        Me.ntb34_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_3
        '
        Me.ntb34_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb34_3.Location = New System.Drawing.Point(732, 494)
        Me.ntb34_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_3.Name = "ntb34_3"
        Me.ntb34_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_3.TabIndex = 106
        Me.ntb34_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_0
        '
        Me.ntb33_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb33_0.Location = New System.Drawing.Point(423, 466)
        Me.ntb33_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_0.Name = "ntb33_0"
        Me.ntb33_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_0.TabIndex = 96
        Me.ntb33_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblJ34
        '
        Me.lnklblJ34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ34.AutoSize = True
        Me.lnklblJ34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblJ34.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ34.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ34.Location = New System.Drawing.Point(3, 490)
        Me.lnklblJ34.Name = "lnklblJ34"
        Me.lnklblJ34.Size = New System.Drawing.Size(417, 30)
        Me.lnklblJ34.TabIndex = 102
        Me.lnklblJ34.Text = "J3.4 Credit of SHEC not eligible for distribution in terms of Rule 7(b) of the CE" & _
            "NVAT Credit Rules, 2004"
        Me.lnklblJ34.UseCompatibleTextRendering = True
        '
        'lnklblJ33
        '
        Me.lnklblJ33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ33.AutoSize = True
        Me.lnklblJ33.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ33.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ33.Location = New System.Drawing.Point(3, 468)
        Me.lnklblJ33.Name = "lnklblJ33"
        Me.lnklblJ33.Size = New System.Drawing.Size(417, 17)
        Me.lnklblJ33.TabIndex = 95
        Me.lnklblJ33.Text = "J3.3 Credit of SHEC distributed"
        Me.lnklblJ33.UseCompatibleTextRendering = True
        '
        'lnklblJ32
        '
        Me.lnklblJ32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ32.AutoSize = True
        Me.lnklblJ32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblJ32.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ32.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ32.Location = New System.Drawing.Point(3, 441)
        Me.lnklblJ32.Name = "lnklblJ32"
        Me.lnklblJ32.Size = New System.Drawing.Size(417, 17)
        Me.lnklblJ32.TabIndex = 88
        Me.lnklblJ32.Text = "J3.2 Credit of SHEC taken (for distribution) on input services"
        Me.lnklblJ32.UseCompatibleTextRendering = True
        '
        'lnklblJ31
        '
        Me.lnklblJ31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ31.AutoSize = True
        Me.lnklblJ31.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ31.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ31.Location = New System.Drawing.Point(3, 414)
        Me.lnklblJ31.Name = "lnklblJ31"
        Me.lnklblJ31.Size = New System.Drawing.Size(417, 17)
        Me.lnklblJ31.TabIndex = 81
        Me.lnklblJ31.Text = "J3.1 Opening Balance of CENVAT credit of SHEC"
        Me.lnklblJ31.UseCompatibleTextRendering = True
        '
        'ntb32_0
        '
        Me.ntb32_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb32_0.Location = New System.Drawing.Point(423, 439)
        Me.ntb32_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_0.Name = "ntb32_0"
        Me.ntb32_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_0.TabIndex = 89
        Me.ntb32_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_3
        '
        Me.ntb33_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb33_3.Location = New System.Drawing.Point(732, 466)
        Me.ntb33_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_3.Name = "ntb33_3"
        Me.ntb33_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_3.TabIndex = 99
        Me.ntb33_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_0
        '
        Me.ntb31_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb31_0.Location = New System.Drawing.Point(423, 412)
        Me.ntb31_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_0.Name = "ntb31_0"
        Me.ntb31_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_0.TabIndex = 82
        Me.ntb31_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_5
        '
        Me.ntb33_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb33_5.Location = New System.Drawing.Point(938, 466)
        Me.ntb33_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_5.Name = "ntb33_5"
        Me.ntb33_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_5.TabIndex = 101
        Me.ntb33_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_4
        '
        Me.ntb33_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb33_4.Location = New System.Drawing.Point(835, 466)
        Me.ntb33_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_4.Name = "ntb33_4"
        Me.ntb33_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_4.TabIndex = 100
        Me.ntb33_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_1
        '
        Me.ntb32_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb32_1.Location = New System.Drawing.Point(526, 439)
        Me.ntb32_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_1.Name = "ntb32_1"
        Me.ntb32_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_1.TabIndex = 90
        Me.ntb32_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_1
        '
        Me.ntb31_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb31_1.Location = New System.Drawing.Point(526, 412)
        Me.ntb31_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_1.Name = "ntb31_1"
        Me.ntb31_1.ReadOnly = True
        Me.ntb31_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_1.TabIndex = 83
        Me.ntb31_1.TabStop = False
        Me.ntb31_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkJ3
        '
        Me.chkJ3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkJ3.AutoCheck = False
        Me.chkJ3.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkJ3, 7)
        Me.chkJ3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkJ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJ3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkJ3.Location = New System.Drawing.Point(0, 384)
        Me.chkJ3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkJ3.Name = "chkJ3"
        Me.chkJ3.Size = New System.Drawing.Size(1041, 25)
        Me.chkJ3.TabIndex = 80
        Me.chkJ3.TabStop = False
        Me.chkJ3.Text = "J3 DETAILS OF CENVAT CREDIT OF SECONDARY && HIGHER EDUCATION CESS (SHEC) TAKEN AN" & _
            "D DISTRIBUTION THEREOF"
        Me.chkJ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJ3.UseVisualStyleBackColor = False
        '
        'lnklbl1024
        '
        Me.lnklbl1024.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1024.AutoSize = True
        Me.lnklbl1024.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl1024.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1024.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1024.Location = New System.Drawing.Point(3, 324)
        Me.lnklbl1024.Name = "lnklbl1024"
        Me.lnklbl1024.Size = New System.Drawing.Size(417, 30)
        Me.lnklbl1024.TabIndex = 66
        Me.lnklbl1024.Text = "J2.4 Credit of Education Cess not eligible for distribution in terms of Rule 7(b)" & _
            " of the CENVAT Credit Rules, 2004"
        Me.lnklbl1024.UseCompatibleTextRendering = True
        '
        'ntb33_2
        '
        Me.ntb33_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb33_2.Location = New System.Drawing.Point(629, 466)
        Me.ntb33_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_2.Name = "ntb33_2"
        Me.ntb33_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_2.TabIndex = 98
        Me.ntb33_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_0
        '
        Me.ntb24_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntb24_0.Location = New System.Drawing.Point(423, 328)
        Me.ntb24_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_0.Name = "ntb24_0"
        Me.ntb24_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_0.TabIndex = 67
    End Sub

End Class
