Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TableLayoutPanelB1
        '
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_0, 1, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_1, 2, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_1, 2, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_1, 2, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_2, 3, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_2, 3, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_3, 4, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_2, 3, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_3, 4, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_3, 4, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_4, 5, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_5, 6, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_5, 6, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_5, 6, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_4, 5, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_4, 5, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_22_total, 7, 29)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_23_total, 7, 30)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_24_total, 7, 31)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_25, 0, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_26, 0, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.lnklblB1_27, 0, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_0, 1, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_1, 2, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_2, 3, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_3, 4, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_4, 5, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_5, 6, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_27_total, 7, 34)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_0, 1, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_2, 3, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_1, 2, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_3, 4, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_4, 5, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_5, 6, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_0, 1, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_1, 2, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_2, 3, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_3, 4, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_4, 5, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_5, 6, 33)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_25_total, 7, 32)
        Me.TableLayoutPanelB1.Controls.Add(Me.ntbB1_26_total, 7, 33)
        Me.TableLayoutPanelB1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelB1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelB1.Name = "TableLayoutPanelB1"
        Me.TableLayoutPanelB1.RowCount = 37
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelB1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB1.Size = New System.Drawing.Size(1041, 1084)
        Me.TableLayoutPanelB1.TabIndex = 172
        '
        'chkPartB1
        '
        Me.chkPartB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartB1.AutoCheck = False
        Me.chkPartB1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB1.SetColumnSpan(Me.chkPartB1, 9)
        Me.chkPartB1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartB1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartB1.Location = New System.Drawing.Point(0, 0)
        Me.chkPartB1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartB1.Name = "chkPartB1"
        Me.chkPartB1.Size = New System.Drawing.Size(1041, 25)
        Me.chkPartB1.TabIndex = 0
        Me.chkPartB1.TabStop = False
        Me.chkPartB1.Text = "PART B1 : VALUE OF TAXABLE SERVICE AND SERVICE TAX PAYABLE"
        Me.chkPartB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartB1.UseVisualStyleBackColor = False
        '
        'chkProvider
        '
        Me.chkProvider.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkProvider.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkProvider.AutoCheck = False
        Me.chkProvider.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB1.SetColumnSpan(Me.chkProvider, 9)
        Me.chkProvider.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkProvider.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProvider.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkProvider.Location = New System.Drawing.Point(0, 52)
        Me.chkProvider.Margin = New System.Windows.Forms.Padding(0)
        Me.chkProvider.Name = "chkProvider"
        Me.chkProvider.Size = New System.Drawing.Size(1041, 25)
        Me.chkProvider.TabIndex = 2
        Me.chkProvider.TabStop = False
        Me.chkProvider.Text = "FOR SERVICE PROVIDER"
        Me.chkProvider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkProvider.UseVisualStyleBackColor = False
        '
        'ntbB1_21_total
        '
        Me.ntbB1_21_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_total.Location = New System.Drawing.Point(935, 860)
        Me.ntbB1_21_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_21_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_total.Name = "ntbB1_21_total"
        Me.ntbB1_21_total.ReadOnly = True
        Me.ntbB1_21_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_total.TabIndex = 170
        Me.ntbB1_21_total.TabStop = False
        Me.ntbB1_21_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSecond
        '
        Me.lblSecond.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecond.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecond.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecond.Location = New System.Drawing.Point(420, 77)
        Me.lblSecond.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(103, 15)
        Me.lblSecond.TabIndex = 5
        Me.lblSecond.Text = "May/Nov"
        Me.lblSecond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(935, 77)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(106, 15)
        Me.lblTotal.TabIndex = 10
        Me.lblTotal.Text = "Total"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirst
        '
        Me.lblFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirst.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirst.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirst.Location = New System.Drawing.Point(317, 77)
        Me.lblFirst.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(103, 15)
        Me.lblFirst.TabIndex = 4
        Me.lblFirst.Text = "Apr/Oct"
        Me.lblFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixth
        '
        Me.lblSixth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixth.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixth.Location = New System.Drawing.Point(832, 77)
        Me.lblSixth.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixth.Name = "lblSixth"
        Me.lblSixth.Size = New System.Drawing.Size(103, 15)
        Me.lblSixth.TabIndex = 9
        Me.lblSixth.Text = "Sep/Mar"
        Me.lblSixth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifth
        '
        Me.lblFifth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifth.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifth.Location = New System.Drawing.Point(729, 77)
        Me.lblFifth.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifth.Name = "lblFifth"
        Me.lblFifth.Size = New System.Drawing.Size(103, 15)
        Me.lblFifth.TabIndex = 8
        Me.lblFifth.Text = "Aug/Feb"
        Me.lblFifth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourth
        '
        Me.lblFourth.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourth.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourth.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourth.Location = New System.Drawing.Point(626, 77)
        Me.lblFourth.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourth.Name = "lblFourth"
        Me.lblFourth.Size = New System.Drawing.Size(103, 15)
        Me.lblFourth.TabIndex = 7
        Me.lblFourth.Text = "Jul/Jan"
        Me.lblFourth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThird
        '
        Me.lblThird.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThird.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThird.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThird.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThird.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThird.Location = New System.Drawing.Point(523, 77)
        Me.lblThird.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThird.Name = "lblThird"
        Me.lblThird.Size = New System.Drawing.Size(103, 15)
        Me.lblThird.TabIndex = 6
        Me.lblThird.Text = "Jun/Dec"
        Me.lblThird.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeriod
        '
        Me.lblPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriod.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(0, 77)
        Me.lblPeriod.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(317, 15)
        Me.lblPeriod.TabIndex = 3
        Me.lblPeriod.Text = "Month"
        Me.lblPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbB1_20_total
        '
        Me.ntbB1_20_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_total.Location = New System.Drawing.Point(935, 833)
        Me.ntbB1_20_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_20_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_total.Name = "ntbB1_20_total"
        Me.ntbB1_20_total.ReadOnly = True
        Me.ntbB1_20_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_total.TabIndex = 162
        Me.ntbB1_20_total.TabStop = False
        Me.ntbB1_20_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_19_total
        '
        Me.ntbB1_19_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_total.Location = New System.Drawing.Point(935, 804)
        Me.ntbB1_19_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_19_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_total.Name = "ntbB1_19_total"
        Me.ntbB1_19_total.ReadOnly = True
        Me.ntbB1_19_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_total.TabIndex = 154
        Me.ntbB1_19_total.TabStop = False
        Me.ntbB1_19_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_total
        '
        Me.ntbB1_18_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_total.Location = New System.Drawing.Point(935, 776)
        Me.ntbB1_18_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_18_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_total.Name = "ntbB1_18_total"
        Me.ntbB1_18_total.ReadOnly = True
        Me.ntbB1_18_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_total.TabIndex = 146
        Me.ntbB1_18_total.TabStop = False
        Me.ntbB1_18_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_total
        '
        Me.ntbB1_17_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_total.Location = New System.Drawing.Point(935, 749)
        Me.ntbB1_17_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_17_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_total.Name = "ntbB1_17_total"
        Me.ntbB1_17_total.ReadOnly = True
        Me.ntbB1_17_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_total.TabIndex = 138
        Me.ntbB1_17_total.TabStop = False
        Me.ntbB1_17_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_21_1
        '
        Me.ntbB1_21_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_1.Location = New System.Drawing.Point(420, 860)
        Me.ntbB1_21_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_21_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_1.Name = "ntbB1_21_1"
        Me.ntbB1_21_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_1.TabIndex = 165
        Me.ntbB1_21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_20_1
        '
        Me.ntbB1_20_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_1.Location = New System.Drawing.Point(420, 833)
        Me.ntbB1_20_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_20_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_1.Name = "ntbB1_20_1"
        Me.ntbB1_20_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_1.TabIndex = 157
        Me.ntbB1_20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_19_1
        '
        Me.ntbB1_19_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_1.Location = New System.Drawing.Point(420, 804)
        Me.ntbB1_19_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_19_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_1.Name = "ntbB1_19_1"
        Me.ntbB1_19_1.ReadOnly = True
        Me.ntbB1_19_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_1.TabIndex = 149
        Me.ntbB1_19_1.TabStop = False
        Me.ntbB1_19_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_1
        '
        Me.ntbB1_18_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_1.Location = New System.Drawing.Point(420, 776)
        Me.ntbB1_18_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_18_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_1.Name = "ntbB1_18_1"
        Me.ntbB1_18_1.ReadOnly = True
        Me.ntbB1_18_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_1.TabIndex = 141
        Me.ntbB1_18_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_1
        '
        Me.ntbB1_17_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_1.Location = New System.Drawing.Point(420, 749)
        Me.ntbB1_17_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_17_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_1.Name = "ntbB1_17_1"
        Me.ntbB1_17_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_1.TabIndex = 133
        Me.ntbB1_17_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_21_5
        '
        Me.ntbB1_21_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_5.Location = New System.Drawing.Point(832, 860)
        Me.ntbB1_21_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_21_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_5.Name = "ntbB1_21_5"
        Me.ntbB1_21_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_5.TabIndex = 169
        Me.ntbB1_21_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_20_5
        '
        Me.ntbB1_20_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_5.Location = New System.Drawing.Point(832, 833)
        Me.ntbB1_20_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_20_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_5.Name = "ntbB1_20_5"
        Me.ntbB1_20_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_5.TabIndex = 161
        Me.ntbB1_20_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_19_4
        '
        Me.ntbB1_19_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_4.Location = New System.Drawing.Point(729, 804)
        Me.ntbB1_19_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_19_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_4.Name = "ntbB1_19_4"
        Me.ntbB1_19_4.ReadOnly = True
        Me.ntbB1_19_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_4.TabIndex = 152
        Me.ntbB1_19_4.TabStop = False
        Me.ntbB1_19_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_19_5
        '
        Me.ntbB1_19_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_5.Location = New System.Drawing.Point(832, 804)
        Me.ntbB1_19_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_19_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_5.Name = "ntbB1_19_5"
        Me.ntbB1_19_5.ReadOnly = True
        Me.ntbB1_19_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_5.TabIndex = 153
        Me.ntbB1_19_5.TabStop = False
        Me.ntbB1_19_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_5
        '
        Me.ntbB1_18_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_5.Location = New System.Drawing.Point(832, 776)
        Me.ntbB1_18_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_18_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_5.Name = "ntbB1_18_5"
        Me.ntbB1_18_5.ReadOnly = True
        Me.ntbB1_18_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_5.TabIndex = 145
        Me.ntbB1_18_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_5
        '
        Me.ntbB1_17_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_5.Location = New System.Drawing.Point(832, 749)
        Me.ntbB1_17_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_17_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_5.Name = "ntbB1_17_5"
        Me.ntbB1_17_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_5.TabIndex = 137
        Me.ntbB1_17_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_3
        '
        Me.ntbB1_18_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_3.Location = New System.Drawing.Point(626, 776)
        Me.ntbB1_18_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_18_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_3.Name = "ntbB1_18_3"
        Me.ntbB1_18_3.ReadOnly = True
        Me.ntbB1_18_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_3.TabIndex = 143
        Me.ntbB1_18_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_2
        '
        Me.ntbB1_17_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_2.Location = New System.Drawing.Point(523, 749)
        Me.ntbB1_17_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_17_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_2.Name = "ntbB1_17_2"
        Me.ntbB1_17_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_2.TabIndex = 134
        Me.ntbB1_17_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_4
        '
        Me.ntbB1_17_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_4.Location = New System.Drawing.Point(729, 749)
        Me.ntbB1_17_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_17_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_4.Name = "ntbB1_17_4"
        Me.ntbB1_17_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_4.TabIndex = 136
        Me.ntbB1_17_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_21_4
        '
        Me.ntbB1_21_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_4.Location = New System.Drawing.Point(729, 860)
        Me.ntbB1_21_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_21_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_4.Name = "ntbB1_21_4"
        Me.ntbB1_21_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_4.TabIndex = 168
        Me.ntbB1_21_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_20_4
        '
        Me.ntbB1_20_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_4.Location = New System.Drawing.Point(729, 833)
        Me.ntbB1_20_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_20_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_4.Name = "ntbB1_20_4"
        Me.ntbB1_20_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_4.TabIndex = 160
        Me.ntbB1_20_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_4
        '
        Me.ntbB1_18_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_4.Location = New System.Drawing.Point(729, 776)
        Me.ntbB1_18_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_18_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_4.Name = "ntbB1_18_4"
        Me.ntbB1_18_4.ReadOnly = True
        Me.ntbB1_18_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_4.TabIndex = 144
        Me.ntbB1_18_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_21_0
        '
        Me.ntbB1_21_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_0.Location = New System.Drawing.Point(317, 860)
        Me.ntbB1_21_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_21_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_0.Name = "ntbB1_21_0"
        Me.ntbB1_21_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_0.TabIndex = 164
        Me.ntbB1_21_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_20_0
        '
        Me.ntbB1_20_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_0.Location = New System.Drawing.Point(317, 833)
        Me.ntbB1_20_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_20_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_0.Name = "ntbB1_20_0"
        Me.ntbB1_20_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_0.TabIndex = 156
        Me.ntbB1_20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_3
        '
        Me.ntbB1_17_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_3.Location = New System.Drawing.Point(626, 749)
        Me.ntbB1_17_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_17_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_3.Name = "ntbB1_17_3"
        Me.ntbB1_17_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_3.TabIndex = 135
        Me.ntbB1_17_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_19_0
        '
        Me.ntbB1_19_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_0.Location = New System.Drawing.Point(317, 804)
        Me.ntbB1_19_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_19_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_0.Name = "ntbB1_19_0"
        Me.ntbB1_19_0.ReadOnly = True
        Me.ntbB1_19_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_0.TabIndex = 148
        Me.ntbB1_19_0.TabStop = False
        Me.ntbB1_19_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_19_3
        '
        Me.ntbB1_19_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_3.Location = New System.Drawing.Point(626, 804)
        Me.ntbB1_19_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_19_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_3.Name = "ntbB1_19_3"
        Me.ntbB1_19_3.ReadOnly = True
        Me.ntbB1_19_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_3.TabIndex = 151
        Me.ntbB1_19_3.TabStop = False
        Me.ntbB1_19_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_0
        '
        Me.ntbB1_18_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_0.Location = New System.Drawing.Point(317, 776)
        Me.ntbB1_18_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_18_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_0.Name = "ntbB1_18_0"
        Me.ntbB1_18_0.ReadOnly = True
        Me.ntbB1_18_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_0.TabIndex = 140
        Me.ntbB1_18_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_21_3
        '
        Me.ntbB1_21_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_21_3.Location = New System.Drawing.Point(626, 860)
        Me.ntbB1_21_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_21_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_3.Name = "ntbB1_21_3"
        Me.ntbB1_21_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_3.TabIndex = 167
        Me.ntbB1_21_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_20_3
        '
        Me.ntbB1_20_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_3.Location = New System.Drawing.Point(626, 833)
        Me.ntbB1_20_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_20_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_3.Name = "ntbB1_20_3"
        Me.ntbB1_20_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_3.TabIndex = 159
        Me.ntbB1_20_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_17_0
        '
        Me.ntbB1_17_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_17_0.Location = New System.Drawing.Point(317, 749)
        Me.ntbB1_17_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_17_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_0.Name = "ntbB1_17_0"
        Me.ntbB1_17_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_17_0.TabIndex = 132
        Me.ntbB1_17_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_18_2
        '
        Me.ntbB1_18_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_18_2.Location = New System.Drawing.Point(523, 776)
        Me.ntbB1_18_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_18_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_2.Name = "ntbB1_18_2"
        Me.ntbB1_18_2.ReadOnly = True
        Me.ntbB1_18_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_18_2.TabIndex = 142
        Me.ntbB1_18_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_21
        '
        Me.lnklblB1_21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_21.AutoSize = True
        Me.lnklblB1_21.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_21.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_21.Location = New System.Drawing.Point(3, 862)
        Me.lnklblB1_21.Name = "lnklblB1_21"
        Me.lnklblB1_21.Size = New System.Drawing.Size(311, 17)
        Me.lnklblB1_21.TabIndex = 163
        Me.lnklblB1_21.Text = "B1.21 Secondary && Higher Education Cess payable"
        Me.lnklblB1_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_21.UseCompatibleTextRendering = True
        '
        'lnklblB1_20
        '
        Me.lnklblB1_20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_20.AutoSize = True
        Me.lnklblB1_20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblB1_20.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_20.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_20.Location = New System.Drawing.Point(3, 835)
        Me.lnklblB1_20.Name = "lnklblB1_20"
        Me.lnklblB1_20.Size = New System.Drawing.Size(311, 17)
        Me.lnklblB1_20.TabIndex = 155
        Me.lnklblB1_20.Text = "B1.20 Education Cess payable"
        Me.lnklblB1_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_20.UseCompatibleTextRendering = True
        '
        'ntbB1_19_2
        '
        Me.ntbB1_19_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_19_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_19_2.Location = New System.Drawing.Point(523, 804)
        Me.ntbB1_19_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_19_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_2.Name = "ntbB1_19_2"
        Me.ntbB1_19_2.ReadOnly = True
        Me.ntbB1_19_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_19_2.TabIndex = 150
        Me.ntbB1_19_2.TabStop = False
        Me.ntbB1_19_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_19
        '
        Me.lnklblB1_19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_19.AutoSize = True
        Me.lnklblB1_19.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB1_19.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_19.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_19.Location = New System.Drawing.Point(3, 800)
        Me.lnklblB1_19.Name = "lnklblB1_19"
        Me.lnklblB1_19.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_19.TabIndex = 147
        Me.lnklblB1_19.Text = "B1.19 Net Service Tax payable" & Global.Microsoft.VisualBasic.ChrW(10) & "B1.19 = ( B1." & _
            "17 - B1.18 )"
        Me.lnklblB1_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_19.UseCompatibleTextRendering = True
        '
        'lnklblB1_18
        '
        Me.lnklblB1_18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_18.AutoSize = True
        Me.lnklblB1_18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_18.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_18.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_18.Location = New System.Drawing.Point(3, 778)
        Me.lnklblB1_18.Name = "lnklblB1_18"
        Me.lnklblB1_18.Size = New System.Drawing.Size(311, 17)
        Me.lnklblB1_18.TabIndex = 139
        Me.lnklblB1_18.Text = "B1.18 Less R&&D Cess payable"
        Me.lnklblB1_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_18.UseCompatibleTextRendering = True
        '
        'ntbB1_21_2
        '
        Me.ntbB1_21_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ntbB1_21_2.Location = New System.Drawing.Point(523, 860)
        Me.ntbB1_21_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_21_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_2.Name = "ntbB1_21_2"
        Me.ntbB1_21_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_21_2.TabIndex = 166
        Me.ntbB1_21_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_20_2
        '
        Me.ntbB1_20_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_20_2.Location = New System.Drawing.Point(523, 833)
        Me.ntbB1_20_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_20_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_2.Name = "ntbB1_20_2"

    End Sub

End Class
