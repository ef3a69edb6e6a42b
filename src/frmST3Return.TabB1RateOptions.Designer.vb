Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ntbB1_20_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_20_2.TabIndex = 158
        Me.ntbB1_20_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_17
        '
        Me.lnklblB1_17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_17.AutoSize = True
        Me.lnklblB1_17.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_17.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_17.Location = New System.Drawing.Point(3, 751)
        Me.lnklblB1_17.Name = "lnklblB1_17"
        Me.lnklblB1_17.Size = New System.Drawing.Size(311, 17)
        Me.lnklblB1_17.TabIndex = 131
        Me.lnklblB1_17.Text = "B1.17 Service Tax payable"
        Me.lnklblB1_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_17.UseCompatibleTextRendering = True
        '
        'dgvSpecificRateB1
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvSpecificRateB1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvSpecificRateB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSpecificRateB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSpecificRateB1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1.SetColumnSpan(Me.dgvSpecificRateB1, 9)
        Me.dgvSpecificRateB1.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvSpecificRateB1.Location = New System.Drawing.Point(0, 701)
        Me.dgvSpecificRateB1.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvSpecificRateB1.Name = "dgvSpecificRateB1"
        Me.dgvSpecificRateB1.Size = New System.Drawing.Size(1041, 45)
        Me.dgvSpecificRateB1.TabIndex = 129
        '
        'chkSpecificRateB1
        '
        Me.chkSpecificRateB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSpecificRateB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSpecificRateB1.AutoCheck = False
        Me.chkSpecificRateB1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB1.SetColumnSpan(Me.chkSpecificRateB1, 9)
        Me.chkSpecificRateB1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkSpecificRateB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpecificRateB1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkSpecificRateB1.Location = New System.Drawing.Point(0, 656)
        Me.chkSpecificRateB1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkSpecificRateB1.Name = "chkSpecificRateB1"
        Me.chkSpecificRateB1.Size = New System.Drawing.Size(1041, 25)
        Me.chkSpecificRateB1.TabIndex = 127
        Me.chkSpecificRateB1.TabStop = False
        Me.chkSpecificRateB1.Text = "B1.16 Specific Rate (applicable as per Rule 6 of ST Rules)"
        Me.chkSpecificRateB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSpecificRateB1.UseVisualStyleBackColor = False
        '
        'ntbB1_12_total
        '
        Me.ntbB1_12_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_total.Location = New System.Drawing.Point(935, 474)
        Me.ntbB1_12_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_12_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_total.Name = "ntbB1_12_total"
        Me.ntbB1_12_total.ReadOnly = True
        Me.ntbB1_12_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_total.TabIndex = 106
        Me.ntbB1_12_total.TabStop = False
        Me.ntbB1_12_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkAdvaloremB1
        '
        Me.chkAdvaloremB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdvaloremB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAdvaloremB1.AutoCheck = False
        Me.chkAdvaloremB1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB1.SetColumnSpan(Me.chkAdvaloremB1, 9)
        Me.chkAdvaloremB1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkAdvaloremB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvaloremB1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkAdvaloremB1.Location = New System.Drawing.Point(0, 566)
        Me.chkAdvaloremB1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdvaloremB1.Name = "chkAdvaloremB1"
        Me.chkAdvaloremB1.Size = New System.Drawing.Size(1041, 25)
        Me.chkAdvaloremB1.TabIndex = 123
        Me.chkAdvaloremB1.TabStop = False
        Me.chkAdvaloremB1.Text = "B1.15 Service Tax Rate-wise break up of NET TAXABLE VALUE (B1.14): Advalorem Rate"
        Me.chkAdvaloremB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvaloremB1.UseVisualStyleBackColor = False
        '
        'ntbB1_14_1
        '
        Me.ntbB1_14_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_1.Location = New System.Drawing.Point(420, 540)
        Me.ntbB1_14_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_14_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_1.Name = "ntbB1_14_1"
        Me.ntbB1_14_1.ReadOnly = True
        Me.ntbB1_14_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_1.TabIndex = 117
        Me.ntbB1_14_1.TabStop = False
        Me.ntbB1_14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_total
        '
        Me.ntbB1_13_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_total.Location = New System.Drawing.Point(935, 510)
        Me.ntbB1_13_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_13_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_total.Name = "ntbB1_13_total"
        Me.ntbB1_13_total.ReadOnly = True
        Me.ntbB1_13_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_total.TabIndex = 114
        Me.ntbB1_13_total.TabStop = False
        Me.ntbB1_13_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_1
        '
        Me.ntbB1_13_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_1.Location = New System.Drawing.Point(420, 510)
        Me.ntbB1_13_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_13_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_1.Name = "ntbB1_13_1"
        Me.ntbB1_13_1.ReadOnly = True
        Me.ntbB1_13_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_1.TabIndex = 109
        Me.ntbB1_13_1.TabStop = False
        Me.ntbB1_13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_14_total
        '
        Me.ntbB1_14_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_total.Location = New System.Drawing.Point(935, 540)
        Me.ntbB1_14_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_14_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_total.Name = "ntbB1_14_total"
        Me.ntbB1_14_total.ReadOnly = True
        Me.ntbB1_14_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_total.TabIndex = 122
        Me.ntbB1_14_total.TabStop = False
        Me.ntbB1_14_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_12_1
        '
        Me.ntbB1_12_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_1.Location = New System.Drawing.Point(420, 474)
        Me.ntbB1_12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_1.Name = "ntbB1_12_1"
        Me.ntbB1_12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_1.TabIndex = 101
        Me.ntbB1_12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_14_5
        '
        Me.ntbB1_14_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_5.Location = New System.Drawing.Point(832, 540)
        Me.ntbB1_14_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_14_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_5.Name = "ntbB1_14_5"
        Me.ntbB1_14_5.ReadOnly = True
        Me.ntbB1_14_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_5.TabIndex = 121
        Me.ntbB1_14_5.TabStop = False
        Me.ntbB1_14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_5
        '
        Me.ntbB1_13_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_5.Location = New System.Drawing.Point(832, 510)
        Me.ntbB1_13_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_13_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_5.Name = "ntbB1_13_5"
        Me.ntbB1_13_5.ReadOnly = True
        Me.ntbB1_13_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_5.TabIndex = 113
        Me.ntbB1_13_5.TabStop = False
        Me.ntbB1_13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_12_5
        '
        Me.ntbB1_12_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_5.Location = New System.Drawing.Point(832, 474)
        Me.ntbB1_12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_5.Name = "ntbB1_12_5"
        Me.ntbB1_12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_5.TabIndex = 105
        Me.ntbB1_12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_14_4
        '
        Me.ntbB1_14_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_4.Location = New System.Drawing.Point(729, 540)
        Me.ntbB1_14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_14_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_4.Name = "ntbB1_14_4"
        Me.ntbB1_14_4.ReadOnly = True
        Me.ntbB1_14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_4.TabIndex = 120
        Me.ntbB1_14_4.TabStop = False
        Me.ntbB1_14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_4
        '
        Me.ntbB1_13_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_4.Location = New System.Drawing.Point(729, 510)
        Me.ntbB1_13_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_13_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_4.Name = "ntbB1_13_4"
        Me.ntbB1_13_4.ReadOnly = True
        Me.ntbB1_13_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_4.TabIndex = 112
        Me.ntbB1_13_4.TabStop = False
        Me.ntbB1_13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_12_4
        '
        Me.ntbB1_12_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_4.Location = New System.Drawing.Point(729, 474)
        Me.ntbB1_12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_4.Name = "ntbB1_12_4"
        Me.ntbB1_12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_4.TabIndex = 104
        Me.ntbB1_12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_12_3
        '
        Me.ntbB1_12_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_3.Location = New System.Drawing.Point(626, 474)
        Me.ntbB1_12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_3.Name = "ntbB1_12_3"
        Me.ntbB1_12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_3.TabIndex = 103
        Me.ntbB1_12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_3
        '
        Me.ntbB1_13_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_3.Location = New System.Drawing.Point(626, 510)
        Me.ntbB1_13_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_13_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_3.Name = "ntbB1_13_3"
        Me.ntbB1_13_3.ReadOnly = True
        Me.ntbB1_13_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_3.TabIndex = 111
        Me.ntbB1_13_3.TabStop = False
        Me.ntbB1_13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_14_3
        '
        Me.ntbB1_14_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_3.Location = New System.Drawing.Point(626, 540)
        Me.ntbB1_14_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_14_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_3.Name = "ntbB1_14_3"
        Me.ntbB1_14_3.ReadOnly = True
        Me.ntbB1_14_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_3.TabIndex = 119
        Me.ntbB1_14_3.TabStop = False
        Me.ntbB1_14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_12_2
        '
        Me.ntbB1_12_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_2.Location = New System.Drawing.Point(523, 474)
        Me.ntbB1_12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_2.Name = "ntbB1_12_2"
        Me.ntbB1_12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_2.TabIndex = 102
        Me.ntbB1_12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_14_0
        '
        Me.ntbB1_14_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_0.Location = New System.Drawing.Point(317, 540)
        Me.ntbB1_14_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_14_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_0.Name = "ntbB1_14_0"
        Me.ntbB1_14_0.ReadOnly = True
        Me.ntbB1_14_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_0.TabIndex = 116
        Me.ntbB1_14_0.TabStop = False
        Me.ntbB1_14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_2
        '
        Me.ntbB1_13_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_2.Location = New System.Drawing.Point(523, 510)
        Me.ntbB1_13_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_13_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_2.Name = "ntbB1_13_2"
        Me.ntbB1_13_2.ReadOnly = True
        Me.ntbB1_13_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_2.TabIndex = 110
        Me.ntbB1_13_2.TabStop = False
        Me.ntbB1_13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_13_0
        '
        Me.ntbB1_13_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_13_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_13_0.Location = New System.Drawing.Point(317, 510)
        Me.ntbB1_13_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_13_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_0.Name = "ntbB1_13_0"
        Me.ntbB1_13_0.ReadOnly = True
        Me.ntbB1_13_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_13_0.TabIndex = 108
        Me.ntbB1_13_0.TabStop = False
        Me.ntbB1_13_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_12_0
        '
        Me.ntbB1_12_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_12_0.Location = New System.Drawing.Point(317, 474)
        Me.ntbB1_12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_0.Name = "ntbB1_12_0"
        Me.ntbB1_12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_12_0.TabIndex = 100
        Me.ntbB1_12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_14_2
        '
        Me.ntbB1_14_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_14_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_14_2.Location = New System.Drawing.Point(523, 540)
        Me.ntbB1_14_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_14_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_2.Name = "ntbB1_14_2"
        Me.ntbB1_14_2.ReadOnly = True
        Me.ntbB1_14_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_14_2.TabIndex = 118
        Me.ntbB1_14_2.TabStop = False
        Me.ntbB1_14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_14
        '
        Me.lnklblB1_14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_14.AutoSize = True
        Me.lnklblB1_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB1_14.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB1_14.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_14.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_14.Location = New System.Drawing.Point(3, 536)
        Me.lnklblB1_14.Name = "lnklblB1_14"
        Me.lnklblB1_14.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_14.TabIndex = 115
        Me.lnklblB1_14.Text = "B1.14 NET TAXABLE VALUE " & Global.Microsoft.VisualBasic.ChrW(10) & "B1.14 = ( B1.7 - B1.13 )"
        Me.lnklblB1_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_14.UseCompatibleTextRendering = True
        '
        'lnklblB1_13
        '
        Me.lnklblB1_13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_13.AutoSize = True
        Me.lnklblB1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB1_13.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB1_13.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_13.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_13.Location = New System.Drawing.Point(3, 506)
        Me.lnklblB1_13.Name = "lnklblB1_13"
        Me.lnklblB1_13.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_13.TabIndex = 107
        Me.lnklblB1_13.Text = "B1.13 Total Amount claimed as Deduction  " & Global.Microsoft.VisualBasic.ChrW(10) & "B1.13 = ( B1.8 + B1.9 + B1.1" & _
        "0 + B1.11 + B1.12 )"
        Me.lnklblB1_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_13.UseCompatibleTextRendering = True
        '
        'TableLayoutPanelB112
        '
        Me.TableLayoutPanelB112.AutoSize = True
        Me.TableLayoutPanelB112.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelB112.ColumnCount = 2
        Me.TableLayoutPanelB112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelB112.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelB112.Controls.Add(Me.txtOtherDeductionB1, 1, 0)
        Me.TableLayoutPanelB112.Controls.Add(Me.lnklblB1_12, 0, 0)
        Me.TableLayoutPanelB112.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelB112.Location = New System.Drawing.Point(0, 464)
        Me.TableLayoutPanelB112.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelB112.Name = "TableLayoutPanelB112"
        Me.TableLayoutPanelB112.RowCount = 1
        Me.TableLayoutPanelB112.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB112.Size = New System.Drawing.Size(317, 42)
        Me.TableLayoutPanelB112.TabIndex = 99
        '
        'txtOtherDeductionB1
        '
        Me.txtOtherDeductionB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOtherDeductionB1.Location = New System.Drawing.Point(161, 11)
        Me.txtOtherDeductionB1.Name = "txtOtherDeductionB1"
        Me.txtOtherDeductionB1.Size = New System.Drawing.Size(153, 20)
        Me.txtOtherDeductionB1.TabIndex = 1
        '
        'lnklblB1_12
        '
        Me.lnklblB1_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_12.AutoSize = True
        Me.lnklblB1_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_12.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_12.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_12.Location = New System.Drawing.Point(3, 0)
        Me.lnklblB1_12.Name = "lnklblB1_12"
        Me.lnklblB1_12.Size = New System.Drawing.Size(152, 42)
        Me.lnklblB1_12.TabIndex = 0
        Me.lnklblB1_12.Text = "B1.12 Any other amount claimed as deduction, please specify"
        Me.lnklblB1_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_12.UseCompatibleTextRendering = True
        '
        'ntbB1_11_total
        '
        Me.ntbB1_11_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_total.Location = New System.Drawing.Point(935, 440)
        Me.ntbB1_11_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_11_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_total.Name = "ntbB1_11_total"
        Me.ntbB1_11_total.ReadOnly = True
        Me.ntbB1_11_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_total.TabIndex = 98
        Me.ntbB1_11_total.TabStop = False
        Me.ntbB1_11_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_total
        '
        Me.ntbB1_10_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_total.Location = New System.Drawing.Point(935, 413)
        Me.ntbB1_10_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_10_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_total.Name = "ntbB1_10_total"
        Me.ntbB1_10_total.ReadOnly = True
        Me.ntbB1_10_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_total.TabIndex = 90
        Me.ntbB1_10_total.TabStop = False
        Me.ntbB1_10_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_total
        '
        Me.ntbB1_9_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_total.Location = New System.Drawing.Point(935, 385)
        Me.ntbB1_9_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_9_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_total.Name = "ntbB1_9_total"
        Me.ntbB1_9_total.ReadOnly = True
        Me.ntbB1_9_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_total.TabIndex = 82
        Me.ntbB1_9_total.TabStop = False
        Me.ntbB1_9_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_total
        '
        Me.ntbB1_8_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_total.Location = New System.Drawing.Point(935, 355)
        Me.ntbB1_8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_total.Name = "ntbB1_8_total"
        Me.ntbB1_8_total.ReadOnly = True
        Me.ntbB1_8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_total.TabIndex = 74
        Me.ntbB1_8_total.TabStop = False
        Me.ntbB1_8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_1
        '
        Me.ntbB1_8_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_1.Location = New System.Drawing.Point(420, 355)
        Me.ntbB1_8_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_1.Name = "ntbB1_8_1"
        Me.ntbB1_8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_1.TabIndex = 69
        Me.ntbB1_8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_11_0
        '
        Me.ntbB1_11_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_11_0.Location = New System.Drawing.Point(317, 440)
        Me.ntbB1_11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_0.Name = "ntbB1_11_0"
        Me.ntbB1_11_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_0.TabIndex = 92
        Me.ntbB1_11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_1
        '
        Me.ntbB1_9_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_1.Location = New System.Drawing.Point(420, 385)
        Me.ntbB1_9_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_1.Name = "ntbB1_9_1"
        Me.ntbB1_9_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_1.TabIndex = 77
        Me.ntbB1_9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_0
        '
        Me.ntbB1_10_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_0.Location = New System.Drawing.Point(317, 413)
        Me.ntbB1_10_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_0.Name = "ntbB1_10_0"
        Me.ntbB1_10_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_0.TabIndex = 84
        Me.ntbB1_10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_11_5
        '
        Me.ntbB1_11_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_11_5.Location = New System.Drawing.Point(832, 440)
        Me.ntbB1_11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_5.Name = "ntbB1_11_5"
        Me.ntbB1_11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_5.TabIndex = 97
        Me.ntbB1_11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_5
        '
        Me.ntbB1_10_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_5.Location = New System.Drawing.Point(832, 413)
        Me.ntbB1_10_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_5.Name = "ntbB1_10_5"
        Me.ntbB1_10_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_5.TabIndex = 89
        Me.ntbB1_10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_5
        '
        Me.ntbB1_8_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_5.Location = New System.Drawing.Point(832, 355)
        Me.ntbB1_8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_5.Name = "ntbB1_8_5"
        Me.ntbB1_8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_5.TabIndex = 73
        Me.ntbB1_8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_11_4
        '
        Me.ntbB1_11_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_11_4.Location = New System.Drawing.Point(729, 440)
        Me.ntbB1_11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_4.Name = "ntbB1_11_4"
        Me.ntbB1_11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_4.TabIndex = 96
        Me.ntbB1_11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_4
        '
        Me.ntbB1_10_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_4.Location = New System.Drawing.Point(729, 413)
        Me.ntbB1_10_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_4.Name = "ntbB1_10_4"
        Me.ntbB1_10_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_4.TabIndex = 88
        Me.ntbB1_10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_4
        '
        Me.ntbB1_9_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_4.Location = New System.Drawing.Point(729, 385)
        Me.ntbB1_9_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_4.Name = "ntbB1_9_4"
        Me.ntbB1_9_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_4.TabIndex = 80
        Me.ntbB1_9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_4
        '
        Me.ntbB1_8_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_4.Location = New System.Drawing.Point(729, 355)
        Me.ntbB1_8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_4.Name = "ntbB1_8_4"
        Me.ntbB1_8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_4.TabIndex = 72
        Me.ntbB1_8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_1
        '
        Me.ntbB1_10_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_1.Location = New System.Drawing.Point(420, 413)
        Me.ntbB1_10_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_1.Name = "ntbB1_10_1"
        Me.ntbB1_10_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_1.TabIndex = 85
        Me.ntbB1_10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_3
        '
        Me.ntbB1_8_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_3.Location = New System.Drawing.Point(626, 355)
        Me.ntbB1_8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_3.Name = "ntbB1_8_3"
        Me.ntbB1_8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_3.TabIndex = 71
        Me.ntbB1_8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_0
        '
        Me.ntbB1_9_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_0.Location = New System.Drawing.Point(317, 385)
        Me.ntbB1_9_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_0.Name = "ntbB1_9_0"
        Me.ntbB1_9_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_0.TabIndex = 76
        Me.ntbB1_9_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_11_3
        '
        Me.ntbB1_11_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_11_3.Location = New System.Drawing.Point(626, 440)
        Me.ntbB1_11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_3.Name = "ntbB1_11_3"
        Me.ntbB1_11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_3.TabIndex = 95
        Me.ntbB1_11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_2
        '
        Me.ntbB1_9_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_9_2.Location = New System.Drawing.Point(523, 385)
        Me.ntbB1_9_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_9_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_2.Name = "ntbB1_9_2"
        Me.ntbB1_9_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_9_2.TabIndex = 78
        Me.ntbB1_9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_2
        '
        Me.ntbB1_8_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_2.Location = New System.Drawing.Point(523, 355)
        Me.ntbB1_8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_2.Name = "ntbB1_8_2"
        Me.ntbB1_8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_2.TabIndex = 70
        Me.ntbB1_8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_10_2
        '
        Me.ntbB1_10_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_10_2.Location = New System.Drawing.Point(523, 413)
        Me.ntbB1_10_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_10_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_2.Name = "ntbB1_10_2"
        Me.ntbB1_10_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_10_2.TabIndex = 86
        Me.ntbB1_10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_11_1
        '
        Me.ntbB1_11_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_11_1.Location = New System.Drawing.Point(420, 440)
        Me.ntbB1_11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_1.Name = "ntbB1_11_1"
        Me.ntbB1_11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_1.TabIndex = 93
        Me.ntbB1_11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_11_2
        '
        Me.ntbB1_11_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_11_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_11_2.Location = New System.Drawing.Point(523, 440)
        Me.ntbB1_11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_2.Name = "ntbB1_11_2"
        Me.ntbB1_11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_11_2.TabIndex = 94
        Me.ntbB1_11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_8_0
        '
        Me.ntbB1_8_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_8_0.Location = New System.Drawing.Point(317, 355)
        Me.ntbB1_8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_0.Name = "ntbB1_8_0"
        Me.ntbB1_8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_8_0.TabIndex = 68
        Me.ntbB1_8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_11
        '
        Me.lnklblB1_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_11.AutoSize = True
    End Sub

End Class
