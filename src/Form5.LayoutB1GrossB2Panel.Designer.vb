Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ntbB1_2_2
        '
        Me.ntbB1_2_2.TabIndex = 74
        Me.ntbB1_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_3
        '
        Me.ntbB1_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_3.Location = New System.Drawing.Point(498, 138)
        Me.ntbB1_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_3.Name = "ntbB1_2_3"
        Me.ntbB1_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_3.TabIndex = 93
        Me.ntbB1_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_2
        '
        Me.ntbB1_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_2.Location = New System.Drawing.Point(395, 206)
        Me.ntbB1_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_2.Name = "ntbB1_3_2"
        Me.ntbB1_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_2.TabIndex = 75
        Me.ntbB1_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_total
        '
        Me.ntbB1_6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_total.Location = New System.Drawing.Point(807, 364)
        Me.ntbB1_6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_6_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_total.Name = "ntbB1_6_total"
        Me.ntbB1_6_total.ReadOnly = True
        Me.ntbB1_6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_total.TabIndex = 154
        Me.ntbB1_6_total.TabStop = False
        Me.ntbB1_6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_2
        '
        Me.ntbB1_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_2.Location = New System.Drawing.Point(395, 273)
        Me.ntbB1_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_2.Name = "ntbB1_4_2"
        Me.ntbB1_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_2.TabIndex = 76
        Me.ntbB1_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_3
        '
        Me.ntbB1_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_3.Location = New System.Drawing.Point(498, 273)
        Me.ntbB1_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_3.Name = "ntbB1_4_3"
        Me.ntbB1_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_3.TabIndex = 95
        Me.ntbB1_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_2
        '
        Me.ntbB1_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_2.Location = New System.Drawing.Point(395, 322)
        Me.ntbB1_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_2.Name = "ntbB1_5_2"
        Me.ntbB1_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_2.TabIndex = 77
        Me.ntbB1_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_3
        '
        Me.ntbB1_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_3.Location = New System.Drawing.Point(498, 322)
        Me.ntbB1_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_3.Name = "ntbB1_5_3"
        Me.ntbB1_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_3.TabIndex = 96
        Me.ntbB1_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_2
        '
        Me.ntbB1_6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_2.Location = New System.Drawing.Point(395, 364)
        Me.ntbB1_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_2.Name = "ntbB1_6_2"
        Me.ntbB1_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_2.TabIndex = 78
        Me.ntbB1_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_3
        '
        Me.ntbB1_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_3.Location = New System.Drawing.Point(498, 206)
        Me.ntbB1_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_3.Name = "ntbB1_3_3"
        Me.ntbB1_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_3.TabIndex = 94
        Me.ntbB1_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_2
        '
        Me.ntbB1_7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_2.Location = New System.Drawing.Point(395, 406)
        Me.ntbB1_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_2.Name = "ntbB1_7_2"
        Me.ntbB1_7_2.ReadOnly = True
        Me.ntbB1_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_2.TabIndex = 79
        Me.ntbB1_7_2.TabStop = False
        Me.ntbB1_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_3
        '
        Me.ntbB1_6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_3.Location = New System.Drawing.Point(498, 364)
        Me.ntbB1_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_3.Name = "ntbB1_6_3"
        Me.ntbB1_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_3.TabIndex = 97
        Me.ntbB1_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_3
        '
        Me.ntbB1_7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_3.Location = New System.Drawing.Point(498, 406)
        Me.ntbB1_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_3.Name = "ntbB1_7_3"
        Me.ntbB1_7_3.ReadOnly = True
        Me.ntbB1_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_3.TabIndex = 98
        Me.ntbB1_7_3.TabStop = False
        Me.ntbB1_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_4
        '
        Me.ntbB1_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_4.Location = New System.Drawing.Point(601, 206)
        Me.ntbB1_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_4.Name = "ntbB1_3_4"
        Me.ntbB1_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_4.TabIndex = 113
        Me.ntbB1_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_total
        '
        Me.ntbB1_5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_total.Location = New System.Drawing.Point(807, 322)
        Me.ntbB1_5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_5_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_total.Name = "ntbB1_5_total"
        Me.ntbB1_5_total.ReadOnly = True
        Me.ntbB1_5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_total.TabIndex = 153
        Me.ntbB1_5_total.TabStop = False
        Me.ntbB1_5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_total
        '
        Me.ntbB1_4_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_total.Location = New System.Drawing.Point(807, 273)
        Me.ntbB1_4_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_4_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_total.Name = "ntbB1_4_total"
        Me.ntbB1_4_total.ReadOnly = True
        Me.ntbB1_4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_total.TabIndex = 152
        Me.ntbB1_4_total.TabStop = False
        Me.ntbB1_4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_4
        '
        Me.ntbB1_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_4.Location = New System.Drawing.Point(601, 138)
        Me.ntbB1_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_4.Name = "ntbB1_2_4"
        Me.ntbB1_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_4.TabIndex = 112
        Me.ntbB1_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_4
        '
        Me.ntbB1_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_4.Location = New System.Drawing.Point(601, 98)
        Me.ntbB1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_4.Name = "ntbB1_1_4"
        Me.ntbB1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_4.TabIndex = 111
        Me.ntbB1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_total
        '
        Me.ntbB1_3_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_total.Location = New System.Drawing.Point(807, 206)
        Me.ntbB1_3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_3_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_total.Name = "ntbB1_3_total"
        Me.ntbB1_3_total.ReadOnly = True
        Me.ntbB1_3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_total.TabIndex = 151
        Me.ntbB1_3_total.TabStop = False
        Me.ntbB1_3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_4
        '
        Me.ntbB1_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_4.Location = New System.Drawing.Point(601, 322)
        Me.ntbB1_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_4.Name = "ntbB1_5_4"
        Me.ntbB1_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_4.TabIndex = 115
        Me.ntbB1_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_4
        '
        Me.ntbB1_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_4.Location = New System.Drawing.Point(601, 273)
        Me.ntbB1_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_4.Name = "ntbB1_4_4"
        Me.ntbB1_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_4.TabIndex = 114
        Me.ntbB1_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_total
        '
        Me.ntbB1_2_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_total.Location = New System.Drawing.Point(807, 138)
        Me.ntbB1_2_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_2_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_total.Name = "ntbB1_2_total"
        Me.ntbB1_2_total.ReadOnly = True
        Me.ntbB1_2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_total.TabIndex = 150
        Me.ntbB1_2_total.TabStop = False
        Me.ntbB1_2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_total
        '
        Me.ntbB1_1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_total.Location = New System.Drawing.Point(807, 98)
        Me.ntbB1_1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_1_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_total.Name = "ntbB1_1_total"
        Me.ntbB1_1_total.ReadOnly = True
        Me.ntbB1_1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_total.TabIndex = 149
        Me.ntbB1_1_total.TabStop = False
        Me.ntbB1_1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_4
        '
        Me.ntbB1_6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_4.Location = New System.Drawing.Point(601, 364)
        Me.ntbB1_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_4.Name = "ntbB1_6_4"
        Me.ntbB1_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_4.TabIndex = 116
        Me.ntbB1_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_5
        '
        Me.lnklblB1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_5.AutoSize = True
        Me.lnklblB1_5.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_5.Location = New System.Drawing.Point(3, 311)
        Me.lnklblB1_5.Name = "lnklblB1_5"
        Me.lnklblB1_5.Size = New System.Drawing.Size(183, 42)
        Me.lnklblB1_5.TabIndex = 20
        Me.lnklblB1_5.Text = "B1.5 Money equivalent of other considerations charged, if any, in a form other th" & _
    "an money"
        Me.lnklblB1_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_5.UseCompatibleTextRendering = True
        '
        'ntbB1_7_4
        '
        Me.ntbB1_7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_4.Location = New System.Drawing.Point(601, 406)
        Me.ntbB1_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_4.Name = "ntbB1_7_4"
        Me.ntbB1_7_4.ReadOnly = True
        Me.ntbB1_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_4.TabIndex = 117
        Me.ntbB1_7_4.TabStop = False
        Me.ntbB1_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_4
        '
        Me.lnklblB1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_4.AutoSize = True
        Me.lnklblB1_4.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_4.Location = New System.Drawing.Point(3, 256)
        Me.lnklblB1_4.Name = "lnklblB1_4"
        Me.lnklblB1_4.Size = New System.Drawing.Size(183, 55)
        Me.lnklblB1_4.TabIndex = 18
        Me.lnklblB1_4.Text = "B1.4 Amount taxable for services provided for which bills/invoices/challans or any" & _
    " other documents have not been issued"
        Me.lnklblB1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_4.UseCompatibleTextRendering = True
        '
        'lnklblB1_3
        '
        Me.lnklblB1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_3.AutoSize = True
        Me.lnklblB1_3.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_3.Location = New System.Drawing.Point(3, 176)
        Me.lnklblB1_3.Name = "lnklblB1_3"
        Me.lnklblB1_3.Size = New System.Drawing.Size(183, 80)
        Me.lnklblB1_3.TabIndex = 16
        Me.lnklblB1_3.Text = "B1.3 Amount taxable on receipt basis under third proviso to Rule 6(1) of Service T" & _
    "ax Rules, 1994 for which bills/invoices/challans or any other documents have not" & _
    " been issued"
        Me.lnklblB1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_3.UseCompatibleTextRendering = True
        '
        'lnklblB1_2
        '
        Me.lnklblB1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_2.AutoSize = True
        Me.lnklblB1_2.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_2.Location = New System.Drawing.Point(3, 121)
        Me.lnklblB1_2.Name = "lnklblB1_2"
        Me.lnklblB1_2.Size = New System.Drawing.Size(183, 55)
        Me.lnklblB1_2.TabIndex = 14
        Me.lnklblB1_2.Text = "B1.2 Amount received in advance for services for which bills/invoices/challans or " & _
    "any other documents have not been issued"
        Me.lnklblB1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_2.UseCompatibleTextRendering = True
        '
        'ntbB1_1_5
        '
        Me.ntbB1_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_5.Location = New System.Drawing.Point(704, 98)
        Me.ntbB1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_5.Name = "ntbB1_1_5"
        Me.ntbB1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_5.TabIndex = 130
        Me.ntbB1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_5
        '
        Me.ntbB1_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_5.Location = New System.Drawing.Point(704, 138)
        Me.ntbB1_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_5.Name = "ntbB1_2_5"
        Me.ntbB1_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_5.TabIndex = 131
        Me.ntbB1_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_5
        '
        Me.ntbB1_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_5.Location = New System.Drawing.Point(704, 206)
        Me.ntbB1_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_5.Name = "ntbB1_3_5"
        Me.ntbB1_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_5.TabIndex = 132
        Me.ntbB1_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_5
        '
        Me.ntbB1_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_5.Location = New System.Drawing.Point(704, 273)
        Me.ntbB1_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_5.Name = "ntbB1_4_5"
        Me.ntbB1_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_5.TabIndex = 133
        Me.ntbB1_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_5
        '
        Me.ntbB1_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_5.Location = New System.Drawing.Point(704, 322)
        Me.ntbB1_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_5.Name = "ntbB1_5_5"
        Me.ntbB1_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_5.TabIndex = 134
        Me.ntbB1_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_5
        '
        Me.ntbB1_6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_5.Location = New System.Drawing.Point(704, 364)
        Me.ntbB1_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_5.Name = "ntbB1_6_5"
        Me.ntbB1_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_5.TabIndex = 135
        Me.ntbB1_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_5
        '
        Me.ntbB1_7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_5.Location = New System.Drawing.Point(704, 406)
        Me.ntbB1_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_5.Name = "ntbB1_7_5"
        Me.ntbB1_7_5.ReadOnly = True
        Me.ntbB1_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_5.TabIndex = 136
        Me.ntbB1_7_5.TabStop = False
        Me.ntbB1_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_3
        '
        Me.ntbB1_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_3.Location = New System.Drawing.Point(498, 98)
        Me.ntbB1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_3.Name = "ntbB1_1_3"
        Me.ntbB1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_3.TabIndex = 92
        Me.ntbB1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_1
        '
        Me.ntbB1_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_1.Location = New System.Drawing.Point(292, 98)
        Me.ntbB1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_1.Name = "ntbB1_1_1"
        Me.ntbB1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_1.TabIndex = 54
        Me.ntbB1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_3
        '
        Me.ntbB1_9_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_3.Location = New System.Drawing.Point(498, 496)
        Me.ntbB1_9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_3.Name = "ntbB1_9_3"
        Me.ntbB1_9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_3.TabIndex = 100
        Me.ntbB1_9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_3
        '
        Me.ntbB1_10_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_3.Location = New System.Drawing.Point(498, 539)
        Me.ntbB1_10_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_10_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_3.Name = "ntbB1_10_3"
        Me.ntbB1_10_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_3.TabIndex = 101
        Me.ntbB1_10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_5
        '
        Me.ntbB1_9_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_5.Location = New System.Drawing.Point(704, 496)
        Me.ntbB1_9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB1_9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_5.Name = "ntbB1_9_5"
        Me.ntbB1_9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_5.TabIndex = 138
        Me.ntbB1_9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvAdvaloremRateB1
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAdvaloremRateB1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvAdvaloremRateB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdvaloremRateB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAdvaloremRateB1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1.SetColumnSpan(Me.dgvAdvaloremRateB1, 9)
        Me.dgvAdvaloremRateB1.Location = New System.Drawing.Point(3, 759)
        Me.dgvAdvaloremRateB1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvAdvaloremRateB1.Name = "dgvAdvaloremRateB1"
        Me.dgvAdvaloremRateB1.Size = New System.Drawing.Size(907, 22)
        Me.dgvAdvaloremRateB1.TabIndex = 41
        '
        'B1ServiceMouseWheelLessCombo
        '
        Me.B1ServiceMouseWheelLessCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelB1.SetColumnSpan(Me.B1ServiceMouseWheelLessCombo, 7)
        Me.B1ServiceMouseWheelLessCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B1ServiceMouseWheelLessCombo.FormattingEnabled = True
        Me.B1ServiceMouseWheelLessCombo.Location = New System.Drawing.Point(192, 29)
        Me.B1ServiceMouseWheelLessCombo.Name = "B1ServiceMouseWheelLessCombo"
        Me.B1ServiceMouseWheelLessCombo.Size = New System.Drawing.Size(718, 21)
        Me.B1ServiceMouseWheelLessCombo.TabIndex = 166
        '
        'B1ServiceMyLinkLabel
        '
        Me.B1ServiceMyLinkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B1ServiceMyLinkLabel.AutoSize = True
        Me.B1ServiceMyLinkLabel.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.B1ServiceMyLinkLabel.Location = New System.Drawing.Point(3, 25)
        Me.B1ServiceMyLinkLabel.Name = "B1ServiceMyLinkLabel"
        Me.B1ServiceMyLinkLabel.Size = New System.Drawing.Size(183, 30)
        Me.B1ServiceMyLinkLabel.TabIndex = 167
        Me.B1ServiceMyLinkLabel.Text = "Taxable Service for which tax is being paid"
        Me.B1ServiceMyLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B1ServiceMyLinkLabel.UseCompatibleTextRendering = True
        '
        'TabPageB2
        '
        Me.TabPageB2.AutoScroll = True
        Me.TabPageB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageB2.Controls.Add(Me.TableLayoutPanelB2)
        Me.TabPageB2.Location = New System.Drawing.Point(4, 25)
        Me.TabPageB2.Name = "TabPageB2"
        Me.TabPageB2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB2.Size = New System.Drawing.Size(938, 409)
        Me.TabPageB2.TabIndex = 3
        Me.TabPageB2.Text = "TabPage4"
        Me.TabPageB2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelB2
        '
        Me.TableLayoutPanelB2.AutoSize = True
        Me.TableLayoutPanelB2.ColumnCount = 8
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_total, 7, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_total, 7, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_total, 7, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_total, 7, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_total, 7, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_1, 2, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_1, 2, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_1, 2, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_1, 2, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_1, 2, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_5, 6, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_5, 6, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_4, 5, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_5, 6, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_5, 6, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_5, 6, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_3, 4, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_2, 3, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_4, 5, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_4, 5, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_4, 5, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_4, 5, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_0, 1, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_0, 1, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_3, 4, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_0, 1, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_3, 4, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_0, 1, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_17_0, 1, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_3, 4, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_3, 4, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_18_2, 3, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_21, 0, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_20, 0, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_19_2, 3, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_19, 0, 24)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_18, 0, 23)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_20_2, 3, 25)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_17, 0, 22)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_21_2, 3, 26)
        Me.TableLayoutPanelB2.Controls.Add(Me.chkSpecificRateB2, 0, 20)
        Me.TableLayoutPanelB2.Controls.Add(Me.TableLayoutPanelB212, 0, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.chkAdvaloremB2, 0, 18)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_total, 7, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_total, 7, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_total, 7, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_total, 7, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_1, 2, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_1, 2, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_1, 2, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_1, 2, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_5, 6, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_5, 6, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_5, 6, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_5, 6, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_4, 5, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_4, 5, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_4, 5, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_3, 4, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_4, 5, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_2, 3, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_3, 4, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_0, 1, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_3, 4, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_0, 1, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_2, 3, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_12_0, 1, 15)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_3, 4, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_11_0, 1, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_13_2, 3, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_11, 0, 14)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_total, 7, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_total, 7, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_total, 7, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_total, 7, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_14_2, 3, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_total, 7, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_1, 2, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_1, 2, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_1, 2, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_1, 2, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_1, 2, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_total, 7, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_0, 1, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_5, 6, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_5, 6, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_5, 6, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_5, 6, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_5, 6, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_5, 6, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_4, 5, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_3, 4, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_4, 5, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_4, 5, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_4, 5, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_2, 3, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_10, 0, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_4, 5, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_9, 0, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_4, 5, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_3, 4, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_3, 4, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_3, 4, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_0, 1, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_0, 1, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_0, 1, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_7_2, 3, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_2, 3, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_3, 4, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_6_0, 1, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_3, 4, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_10_2, 3, 13)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_8, 0, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_7, 0, 10)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_total, 7, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_total, 7, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_total, 7, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_total, 7, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_1, 2, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_9_2, 3, 12)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_1, 2, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_8_2, 3, 11)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_1, 2, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_4, 0, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_5, 6, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_4, 5, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_5, 6, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_5, 6, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_5, 6, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_0, 1, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_3, 4, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_2, 3, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_4, 5, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_4, 5, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_0, 1, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_0, 1, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_6, 0, 9)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_5, 0, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_3, 4, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_0, 1, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_3, 4, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_1_0, 1, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_3, 4, 7)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_2, 0, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_1, 0, 4)
        Me.TableLayoutPanelB2.Controls.Add(Me.chkPartB2, 0, 0)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_2, 3, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.chkReceiver, 0, 2)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblPeriodB2, 0, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblTotalB2, 7, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_4_2, 3, 7)
    End Sub

End Class
