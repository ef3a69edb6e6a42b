Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()

        '
        'ntbj4_2
        '
        Me.ntbj4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_1
        '
        Me.ntbj4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj4_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_1.Location = New System.Drawing.Point(392, 2129)
        Me.ntbj4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_1.Name = "ntbj4_1"
        Me.ntbj4_1.ReadOnly = True
        Me.ntbj4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_1.TabIndex = 367
        Me.ntbj4_1.TabStop = False
        Me.ntbj4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_0
        '
        Me.ntbj4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj4_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_0.Location = New System.Drawing.Point(289, 2129)
        Me.ntbj4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_0.Name = "ntbj4_0"
        Me.ntbj4_0.ReadOnly = True
        Me.ntbj4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_0.TabIndex = 361
        Me.ntbj4_0.TabStop = False
        Me.ntbj4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi4_4
        '
        Me.ntbi4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_4.Location = New System.Drawing.Point(701, 1623)
        Me.ntbi4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_4.Name = "ntbi4_4"
        Me.ntbi4_4.ReadOnly = True
        Me.ntbi4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_4.TabIndex = 283
        Me.ntbi4_4.TabStop = False
        Me.ntbi4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageJ
        '
        Me.TabPageJ.AutoScroll = True
        Me.TabPageJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageJ.Controls.Add(Me.TableLayoutPanelJ)
        Me.TabPageJ.Location = New System.Drawing.Point(4, 25)
        Me.TabPageJ.Name = "TabPageJ"
        Me.TabPageJ.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageJ.Size = New System.Drawing.Size(938, 409)
        Me.TabPageJ.TabIndex = 9
        Me.TabPageJ.Text = "J"
        Me.TabPageJ.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanelJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelJ.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelJ.Name = "TableLayoutPanelJ"
        Me.TableLayoutPanelJ.RowCount = 23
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
        Me.TableLayoutPanelJ.Size = New System.Drawing.Size(913, 541)
        Me.TableLayoutPanelJ.TabIndex = 1
        '
        'ntb25_5
        '
        Me.ntb25_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_5.Location = New System.Drawing.Point(810, 349)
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
        Me.ntb25_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_4.Location = New System.Drawing.Point(707, 349)
        Me.ntb25_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_4.Name = "ntb25_4"
        Me.ntb25_4.ReadOnly = True
        Me.ntb25_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_4.TabIndex = 74
        Me.ntb25_4.TabStop = False
        Me.ntb25_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_3
        '
        Me.ntb25_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_3.Location = New System.Drawing.Point(604, 349)
        Me.ntb25_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_3.Name = "ntb25_3"
        Me.ntb25_3.ReadOnly = True
        Me.ntb25_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_3.TabIndex = 69
        Me.ntb25_3.TabStop = False
        Me.ntb25_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_2
        '
        Me.ntb25_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_2.Location = New System.Drawing.Point(501, 349)
        Me.ntb25_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_2.Name = "ntb25_2"
        Me.ntb25_2.ReadOnly = True
        Me.ntb25_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_2.TabIndex = 64
        Me.ntb25_2.TabStop = False
        Me.ntb25_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_1
        '
        Me.ntb25_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_1.Location = New System.Drawing.Point(398, 349)
        Me.ntb25_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_1.Name = "ntb25_1"
        Me.ntb25_1.ReadOnly = True
        Me.ntb25_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_1.TabIndex = 59
        Me.ntb25_1.TabStop = False
        Me.ntb25_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_0
        '
        Me.ntb25_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_0.Location = New System.Drawing.Point(295, 349)
        Me.ntb25_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_0.Name = "ntb25_0"
        Me.ntb25_0.ReadOnly = True
        Me.ntb25_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_0.TabIndex = 54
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
        Me.lnklbl1025.Location = New System.Drawing.Point(3, 344)
        Me.lnklbl1025.Name = "lnklbl1025"
        Me.lnklbl1025.Size = New System.Drawing.Size(289, 30)
        Me.lnklbl1025.TabIndex = 49
        Me.lnklbl1025.Text = "J2.5 Closing Balance of CENVAT credits of Education Cess J2.5 = [( J2.1 + J2.2 ) " &
    "- ( J2.3 + J2.4 )]"
        Me.lnklbl1025.UseCompatibleTextRendering = true
        '
        'ntb35_5
        '
        Me.ntb35_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_5.Location = New System.Drawing.Point(810, 516)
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
        Me.ntb35_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_4.Location = New System.Drawing.Point(707, 516)
        Me.ntb35_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_4.Name = "ntb35_4"
        Me.ntb35_4.ReadOnly = True
        Me.ntb35_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_4.TabIndex = 110
        Me.ntb35_4.TabStop = False
        Me.ntb35_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_3
        '
        Me.ntb35_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_3.Location = New System.Drawing.Point(604, 516)
        Me.ntb35_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_3.Name = "ntb35_3"
        Me.ntb35_3.ReadOnly = True
        Me.ntb35_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_3.TabIndex = 105
        Me.ntb35_3.TabStop = False
        Me.ntb35_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_2
        '
        Me.ntb35_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_2.Location = New System.Drawing.Point(501, 516)
        Me.ntb35_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_2.Name = "ntb35_2"
        Me.ntb35_2.ReadOnly = True
        Me.ntb35_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_2.TabIndex = 100
        Me.ntb35_2.TabStop = False
        Me.ntb35_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_1
        '
        Me.ntb35_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_1.Location = New System.Drawing.Point(398, 516)
        Me.ntb35_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_1.Name = "ntb35_1"
        Me.ntb35_1.ReadOnly = True
        Me.ntb35_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_1.TabIndex = 95
        Me.ntb35_1.TabStop = False
        Me.ntb35_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_0
        '
        Me.ntb35_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_0.Location = New System.Drawing.Point(295, 516)
        Me.ntb35_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_0.Name = "ntb35_0"
        Me.ntb35_0.ReadOnly = True
        Me.ntb35_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_0.TabIndex = 90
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
        Me.lnklblJ35.Location = New System.Drawing.Point(3, 511)
        Me.lnklblJ35.Name = "lnklblJ35"
        Me.lnklblJ35.Size = New System.Drawing.Size(289, 30)
        Me.lnklblJ35.TabIndex = 85
        Me.lnklblJ35.Text = "J3.5 Closing Balance of CENVAT credit of SHEC J3.5 = [( J3.1 + J3.2 ) - ( J3.3 + J" &
    "3.4 )]"
        Me.lnklblJ35.UseCompatibleTextRendering = true
        '
        'ntb34_1
        '
        Me.ntb34_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_1.Location = New System.Drawing.Point(398, 486)
        Me.ntb34_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_1.Name = "ntb34_1"
        Me.ntb34_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_1.TabIndex = 94
        Me.ntb34_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_0
        '
        Me.ntb34_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_0.Location = New System.Drawing.Point(295, 486)
        Me.ntb34_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_0.Name = "ntb34_0"
        Me.ntb34_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_0.TabIndex = 89
        Me.ntb34_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_1
        '
        Me.ntb33_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_1.Location = New System.Drawing.Point(398, 458)
        Me.ntb33_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_1.Name = "ntb33_1"
        Me.ntb33_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_1.TabIndex = 93
        Me.ntb33_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_5
        '
        Me.ntb34_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_5.Location = New System.Drawing.Point(810, 486)
        Me.ntb34_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_5.Name = "ntb34_5"
        Me.ntb34_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_5.TabIndex = 114
        Me.ntb34_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_4
        '
        Me.ntb34_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_4.Location = New System.Drawing.Point(707, 486)
        Me.ntb34_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_4.Name = "ntb34_4"
        Me.ntb34_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_4.TabIndex = 109
        Me.ntb34_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_2
        '
        Me.ntb34_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_2.Location = New System.Drawing.Point(501, 486)
        Me.ntb34_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_2.Name = "ntb34_2"
        Me.ntb34_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_2.TabIndex = 99
        Me.ntb34_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_3
        '
        Me.ntb34_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_3.Location = New System.Drawing.Point(604, 486)
        Me.ntb34_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_3.Name = "ntb34_3"
        Me.ntb34_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_3.TabIndex = 104
        Me.ntb34_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_0
        '
        Me.ntb33_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_0.Location = New System.Drawing.Point(295, 458)
        Me.ntb33_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_0.Name = "ntb33_0"
        Me.ntb33_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_0.TabIndex = 88
        Me.ntb33_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblJ34
        '
        Me.lnklblJ34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ34.AutoSize = True
        Me.lnklblJ34.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ34.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ34.Location = New System.Drawing.Point(3, 481)
        Me.lnklblJ34.Name = "lnklblJ34"
        Me.lnklblJ34.Size = New System.Drawing.Size(289, 30)
        Me.lnklblJ34.TabIndex = 84
        Me.lnklblJ34.Text = "J3.4 Credit of SHEC not eligible for distribution in terms of Rule 7(b) of the CEN" &
    "VAT Credit Rules, 2004"
        Me.lnklblJ34.UseCompatibleTextRendering = true
        '
        'lnklblJ33
        '
        Me.lnklblJ33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ33.AutoSize = True
        Me.lnklblJ33.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ33.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ33.Location = New System.Drawing.Point(3, 459)
        Me.lnklblJ33.Name = "lnklblJ33"
        Me.lnklblJ33.Size = New System.Drawing.Size(289, 17)
        Me.lnklblJ33.TabIndex = 83
        Me.lnklblJ33.Text = "J3.3 Credit of SHEC distributed"
        Me.lnklblJ33.UseCompatibleTextRendering = true
        '
        'lnklblJ32
        '
        Me.lnklblJ32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ32.AutoSize = True
        Me.lnklblJ32.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ32.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ32.Location = New System.Drawing.Point(3, 425)
        Me.lnklblJ32.Name = "lnklblJ32"
        Me.lnklblJ32.Size = New System.Drawing.Size(289, 30)
        Me.lnklblJ32.TabIndex = 82
        Me.lnklblJ32.Text = "J3.2 Credit of SHEC taken (for distribution) on input services"
        Me.lnklblJ32.UseCompatibleTextRendering = true
        '
        'lnklblJ31
        '
        Me.lnklblJ31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ31.AutoSize = True
        Me.lnklblJ31.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblJ31.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ31.Location = New System.Drawing.Point(3, 403)
        Me.lnklblJ31.Name = "lnklblJ31"
        Me.lnklblJ31.Size = New System.Drawing.Size(289, 17)
        Me.lnklblJ31.TabIndex = 81
        Me.lnklblJ31.Text = "J3.1 Opening Balance of CENVAT credit of SHEC"
        Me.lnklblJ31.UseCompatibleTextRendering = true
        '
        'ntb32_0
        '
        Me.ntb32_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_0.Location = New System.Drawing.Point(295, 430)
        Me.ntb32_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_0.Name = "ntb32_0"
        Me.ntb32_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_0.TabIndex = 87
        Me.ntb32_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_3
        '
        Me.ntb33_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_3.Location = New System.Drawing.Point(604, 458)
        Me.ntb33_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_3.Name = "ntb33_3"
        Me.ntb33_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_3.TabIndex = 103
        Me.ntb33_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_0
        '
        Me.ntb31_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_0.Location = New System.Drawing.Point(295, 402)
        Me.ntb31_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_0.Name = "ntb31_0"
        Me.ntb31_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_0.TabIndex = 86
        Me.ntb31_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_5
        '
        Me.ntb33_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_5.Location = New System.Drawing.Point(810, 458)
        Me.ntb33_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_5.Name = "ntb33_5"
        Me.ntb33_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_5.TabIndex = 113
        Me.ntb33_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_4
        '
        Me.ntb33_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_4.Location = New System.Drawing.Point(707, 458)
        Me.ntb33_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_4.Name = "ntb33_4"
        Me.ntb33_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_4.TabIndex = 108
        Me.ntb33_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_1
        '
        Me.ntb32_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_1.Location = New System.Drawing.Point(398, 430)
        Me.ntb32_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_1.Name = "ntb32_1"
        Me.ntb32_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_1.TabIndex = 92
        Me.ntb32_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_1
        '
        Me.ntb31_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_1.Location = New System.Drawing.Point(398, 402)
        Me.ntb31_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_1.Name = "ntb31_1"
        Me.ntb31_1.ReadOnly = True
        Me.ntb31_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_1.TabIndex = 91
        Me.ntb31_1.TabStop = False
        Me.ntb31_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkJ3
        '
        Me.chkJ3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkJ3.AutoCheck = false
        Me.chkJ3.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkJ3, 7)
        Me.chkJ3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkJ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJ3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkJ3.Location = New System.Drawing.Point(0, 374)
        Me.chkJ3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkJ3.Name = "chkJ3"
        Me.chkJ3.Size = New System.Drawing.Size(913, 25)
        Me.chkJ3.TabIndex = 80
        Me.chkJ3.TabStop = false
        Me.chkJ3.Text = "J3 DETAILS OF CENVAT CREDIT OF SECONDARY && HIGHER EDUCATION CESS (SHEC) TAKEN AN" &
    "D DISTRIBUTION THEREOF"
        Me.chkJ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJ3.UseVisualStyleBackColor = false
        '
        'lnklbl1024
        '
        Me.lnklbl1024.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1024.AutoSize = True
        Me.lnklbl1024.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1024.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1024.Location = New System.Drawing.Point(3, 314)
        Me.lnklbl1024.Name = "lnklbl1024"
        Me.lnklbl1024.Size = New System.Drawing.Size(289, 30)
        Me.lnklbl1024.TabIndex = 48
        Me.lnklbl1024.Text = "J2.4 Credit of Education Cess not eligible for distribution in terms of Rule 7(b)" &
    " of the CENVAT Credit Rules, 2004"
        Me.lnklbl1024.UseCompatibleTextRendering = true
        '
        'ntb33_2
        '
        Me.ntb33_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_2.Location = New System.Drawing.Point(501, 458)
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
        Me.ntb24_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_0.Location = New System.Drawing.Point(295, 319)
        Me.ntb24_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_0.Name = "ntb24_0"
        Me.ntb24_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_0.TabIndex = 53
        Me.ntb24_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_1
        '
        Me.ntb23_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_1.Location = New System.Drawing.Point(398, 291)
        Me.ntb23_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_1.Name = "ntb23_1"
        Me.ntb23_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_1.TabIndex = 57
        Me.ntb23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_1
        '
        Me.ntb24_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_1.Location = New System.Drawing.Point(398, 319)
        Me.ntb24_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_1.Name = "ntb24_1"
        Me.ntb24_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_1.TabIndex = 58
        Me.ntb24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_0
        '
        Me.ntb23_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_0.Location = New System.Drawing.Point(295, 291)
        Me.ntb23_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_0.Name = "ntb23_0"
        Me.ntb23_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_0.TabIndex = 52
        Me.ntb23_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl1023
        '
        Me.lnklbl1023.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1023.AutoSize = True
        Me.lnklbl1023.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl1023.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl1023.Location = New System.Drawing.Point(3, 292)
        Me.lnklbl1023.Name = "lnklbl1023"
        Me.lnklbl1023.Size = New System.Drawing.Size(289, 17)
        Me.lnklbl1023.TabIndex = 47
        Me.lnklbl1023.Text = "J2.3 Credit of Education Cess distributed"
        Me.lnklbl1023.UseCompatibleTextRendering = true
        '
        'lnklbl1022
        '
        Me.lnklbl1022.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1022.AutoSize = True
    End Sub
End Class
