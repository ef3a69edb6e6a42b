Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()

        '
        'ntbDB4_total
        '
        Me.ntbDB4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_total.Name = "ntbDB4_total"
        Me.ntbDB4_total.ReadOnly = True
        Me.ntbDB4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB4_total.TabIndex = 164
        Me.ntbDB4_total.TabStop = False
        Me.ntbDB4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB5_total
        '
        Me.ntbDB5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB5_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbDB5_total.Location = New System.Drawing.Point(935, 866)
        Me.ntbDB5_total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_total.Name = "ntbDB5_total"
        Me.ntbDB5_total.ReadOnly = True
        Me.ntbDB5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB5_total.TabIndex = 172
        Me.ntbDB5_total.TabStop = False
        Me.ntbDB5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB6_total
        '
        Me.ntbDB6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB6_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbDB6_total.Location = New System.Drawing.Point(935, 921)
        Me.ntbDB6_total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_total.Name = "ntbDB6_total"
        Me.ntbDB6_total.ReadOnly = True
        Me.ntbDB6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB6_total.TabIndex = 180
        Me.ntbDB6_total.TabStop = False
        Me.ntbDB6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB7_total
        '
        Me.ntbDB7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB7_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbDB7_total.Location = New System.Drawing.Point(935, 969)
        Me.ntbDB7_total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_total.Name = "ntbDB7_total"
        Me.ntbDB7_total.ReadOnly = True
        Me.ntbDB7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB7_total.TabIndex = 188
        Me.ntbDB7_total.TabStop = False
        Me.ntbDB7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB1_1
        '
        Me.ntbDB1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB1_1.Location = New System.Drawing.Point(420, 717)
        Me.ntbDB1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_1.Name = "ntbDB1_1"
        Me.ntbDB1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB1_1.TabIndex = 135
        Me.ntbDB1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB1_2
        '
        Me.ntbDB1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB1_2.Location = New System.Drawing.Point(523, 717)
        Me.ntbDB1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_2.Name = "ntbDB1_2"
        Me.ntbDB1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB1_2.TabIndex = 136
        Me.ntbDB1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB1_3
        '
        Me.ntbDB1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB1_3.Location = New System.Drawing.Point(626, 717)
        Me.ntbDB1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_3.Name = "ntbDB1_3"
        Me.ntbDB1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB1_3.TabIndex = 137
        Me.ntbDB1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB1_4
        '
        Me.ntbDB1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB1_4.Location = New System.Drawing.Point(729, 717)
        Me.ntbDB1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_4.Name = "ntbDB1_4"
        Me.ntbDB1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB1_4.TabIndex = 138
        Me.ntbDB1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB1_5
        '
        Me.ntbDB1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB1_5.Location = New System.Drawing.Point(832, 717)
        Me.ntbDB1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB1_5.Name = "ntbDB1_5"
        Me.ntbDB1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB1_5.TabIndex = 139
        Me.ntbDB1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB2_5
        '
        Me.ntbDB2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB2_5.Location = New System.Drawing.Point(832, 745)
        Me.ntbDB2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_5.Name = "ntbDB2_5"
        Me.ntbDB2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB2_5.TabIndex = 147
        Me.ntbDB2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB3_5
        '
        Me.ntbDB3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB3_5.Location = New System.Drawing.Point(832, 775)
        Me.ntbDB3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_5.Name = "ntbDB3_5"
        Me.ntbDB3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB3_5.TabIndex = 155
        Me.ntbDB3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB4_5
        '
        Me.ntbDB4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB4_5.Location = New System.Drawing.Point(832, 818)
        Me.ntbDB4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_5.Name = "ntbDB4_5"
        Me.ntbDB4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB4_5.TabIndex = 163
        Me.ntbDB4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB5_5
        '
        Me.ntbDB5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB5_5.Location = New System.Drawing.Point(832, 866)
        Me.ntbDB5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_5.Name = "ntbDB5_5"
        Me.ntbDB5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB5_5.TabIndex = 171
        Me.ntbDB5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB6_5
        '
        Me.ntbDB6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB6_5.Location = New System.Drawing.Point(832, 921)
        Me.ntbDB6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_5.Name = "ntbDB6_5"
        Me.ntbDB6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB6_5.TabIndex = 179
        Me.ntbDB6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB7_5
        '
        Me.ntbDB7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB7_5.Location = New System.Drawing.Point(832, 969)
        Me.ntbDB7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_5.Name = "ntbDB7_5"
        Me.ntbDB7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB7_5.TabIndex = 187
        Me.ntbDB7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB7_4
        '
        Me.ntbDB7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB7_4.Location = New System.Drawing.Point(729, 969)
        Me.ntbDB7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_4.Name = "ntbDB7_4"
        Me.ntbDB7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB7_4.TabIndex = 186
        Me.ntbDB7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB6_4
        '
        Me.ntbDB6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB6_4.Location = New System.Drawing.Point(729, 921)
        Me.ntbDB6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_4.Name = "ntbDB6_4"
        Me.ntbDB6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB6_4.TabIndex = 178
        Me.ntbDB6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB5_4
        '
        Me.ntbDB5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB5_4.Location = New System.Drawing.Point(729, 866)
        Me.ntbDB5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_4.Name = "ntbDB5_4"
        Me.ntbDB5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB5_4.TabIndex = 170
        Me.ntbDB5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB4_4
        '
        Me.ntbDB4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB4_4.Location = New System.Drawing.Point(729, 818)
        Me.ntbDB4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_4.Name = "ntbDB4_4"
        Me.ntbDB4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB4_4.TabIndex = 162
        Me.ntbDB4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB3_4
        '
        Me.ntbDB3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB3_4.Location = New System.Drawing.Point(729, 775)
        Me.ntbDB3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_4.Name = "ntbDB3_4"
        Me.ntbDB3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB3_4.TabIndex = 154
        Me.ntbDB3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB2_4
        '
        Me.ntbDB2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB2_4.Location = New System.Drawing.Point(729, 745)
        Me.ntbDB2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_4.Name = "ntbDB2_4"
        Me.ntbDB2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB2_4.TabIndex = 146
        Me.ntbDB2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB2_3
        '
        Me.ntbDB2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB2_3.Location = New System.Drawing.Point(626, 745)
        Me.ntbDB2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_3.Name = "ntbDB2_3"
        Me.ntbDB2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB2_3.TabIndex = 145
        Me.ntbDB2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB3_3
        '
        Me.ntbDB3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB3_3.Location = New System.Drawing.Point(626, 775)
        Me.ntbDB3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_3.Name = "ntbDB3_3"
        Me.ntbDB3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB3_3.TabIndex = 153
        Me.ntbDB3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB4_3
        '
        Me.ntbDB4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB4_3.Location = New System.Drawing.Point(626, 818)
        Me.ntbDB4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_3.Name = "ntbDB4_3"
        Me.ntbDB4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB4_3.TabIndex = 161
        Me.ntbDB4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB5_3
        '
        Me.ntbDB5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB5_3.Location = New System.Drawing.Point(626, 866)
        Me.ntbDB5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_3.Name = "ntbDB5_3"
        Me.ntbDB5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB5_3.TabIndex = 169
        Me.ntbDB5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB6_3
        '
        Me.ntbDB6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB6_3.Location = New System.Drawing.Point(626, 921)
        Me.ntbDB6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_3.Name = "ntbDB6_3"
        Me.ntbDB6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB6_3.TabIndex = 177
        Me.ntbDB6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB7_3
        '
        Me.ntbDB7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB7_3.Location = New System.Drawing.Point(626, 969)
        Me.ntbDB7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_3.Name = "ntbDB7_3"
        Me.ntbDB7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB7_3.TabIndex = 185
        Me.ntbDB7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB7_2
        '
        Me.ntbDB7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB7_2.Location = New System.Drawing.Point(523, 969)
        Me.ntbDB7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_2.Name = "ntbDB7_2"
        Me.ntbDB7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB7_2.TabIndex = 184
        Me.ntbDB7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB6_2
        '
        Me.ntbDB6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB6_2.Location = New System.Drawing.Point(523, 921)
        Me.ntbDB6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_2.Name = "ntbDB6_2"
        Me.ntbDB6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB6_2.TabIndex = 176
        Me.ntbDB6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB5_2
        '
        Me.ntbDB5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB5_2.Location = New System.Drawing.Point(523, 866)
        Me.ntbDB5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_2.Name = "ntbDB5_2"
        Me.ntbDB5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB5_2.TabIndex = 168
        Me.ntbDB5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB4_2
        '
        Me.ntbDB4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB4_2.Location = New System.Drawing.Point(523, 818)
        Me.ntbDB4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_2.Name = "ntbDB4_2"
        Me.ntbDB4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB4_2.TabIndex = 160
        Me.ntbDB4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB3_2
        '
        Me.ntbDB3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB3_2.Location = New System.Drawing.Point(523, 775)
        Me.ntbDB3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_2.Name = "ntbDB3_2"
        Me.ntbDB3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB3_2.TabIndex = 152
        Me.ntbDB3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB2_2
        '
        Me.ntbDB2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB2_2.Location = New System.Drawing.Point(523, 745)
        Me.ntbDB2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_2.Name = "ntbDB2_2"
        Me.ntbDB2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB2_2.TabIndex = 144
        Me.ntbDB2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB2_1
        '
        Me.ntbDB2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB2_1.Location = New System.Drawing.Point(420, 745)
        Me.ntbDB2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB2_1.Name = "ntbDB2_1"
        Me.ntbDB2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB2_1.TabIndex = 143
        Me.ntbDB2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB3_1
        '
        Me.ntbDB3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB3_1.Location = New System.Drawing.Point(420, 775)
        Me.ntbDB3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB3_1.Name = "ntbDB3_1"
        Me.ntbDB3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB3_1.TabIndex = 151
        Me.ntbDB3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB4_1
        '
        Me.ntbDB4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB4_1.Location = New System.Drawing.Point(420, 818)
        Me.ntbDB4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB4_1.Name = "ntbDB4_1"
        Me.ntbDB4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB4_1.TabIndex = 159
        Me.ntbDB4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB5_1
        '
        Me.ntbDB5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB5_1.Location = New System.Drawing.Point(420, 866)
        Me.ntbDB5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB5_1.Name = "ntbDB5_1"
        Me.ntbDB5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB5_1.TabIndex = 167
        Me.ntbDB5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB6_1
        '
        Me.ntbDB6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB6_1.Location = New System.Drawing.Point(420, 921)
        Me.ntbDB6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB6_1.Name = "ntbDB6_1"
        Me.ntbDB6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB6_1.TabIndex = 175
        Me.ntbDB6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDB7_1
        '
        Me.ntbDB7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDB7_1.Location = New System.Drawing.Point(420, 969)
        Me.ntbDB7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDB7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDB7_1.Name = "ntbDB7_1"
        Me.ntbDB7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDB7_1.TabIndex = 183
        Me.ntbDB7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_0
        '
        Me.ntbDA4_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_0.Location = New System.Drawing.Point(317, 590)
        Me.ntbDA4_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_0.Name = "ntbDA4_1_0"
        Me.ntbDA4_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_0.TabIndex = 109
        Me.ntbDA4_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_1
        '
        Me.ntbDA4_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_1.Location = New System.Drawing.Point(420, 590)
        Me.ntbDA4_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_1.Name = "ntbDA4_1_1"
        Me.ntbDA4_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_1.TabIndex = 110
        Me.ntbDA4_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_2
        '
        Me.ntbDA4_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_2.Location = New System.Drawing.Point(523, 590)
        Me.ntbDA4_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_2.Name = "ntbDA4_1_2"
        Me.ntbDA4_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_2.TabIndex = 111
        Me.ntbDA4_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_3
        '
        Me.ntbDA4_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_3.Location = New System.Drawing.Point(626, 590)
        Me.ntbDA4_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_3.Name = "ntbDA4_1_3"
        Me.ntbDA4_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_3.TabIndex = 112
        Me.ntbDA4_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_4
        '
        Me.ntbDA4_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_4.Location = New System.Drawing.Point(729, 590)
        Me.ntbDA4_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_4.Name = "ntbDA4_1_4"
        Me.ntbDA4_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_4.TabIndex = 113
        Me.ntbDA4_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_5
        '
        Me.ntbDA4_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_5.Location = New System.Drawing.Point(832, 590)
        Me.ntbDA4_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_5.Name = "ntbDA4_1_5"
        Me.ntbDA4_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_5.TabIndex = 114
        Me.ntbDA4_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA4_1_total
        '
        Me.ntbDA4_1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA4_1_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbDA4_1_total.Location = New System.Drawing.Point(935, 590)
        Me.ntbDA4_1_total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA4_1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_total.Name = "ntbDA4_1_total"
        Me.ntbDA4_1_total.ReadOnly = True
        Me.ntbDA4_1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA4_1_total.TabIndex = 115
        Me.ntbDA4_1_total.TabStop = False
        Me.ntbDA4_1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageG
        '
        Me.TabPageG.AutoScroll = True
        Me.TabPageG.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageG.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageG.Controls.Add(Me.TableLayoutPanelG)
        Me.TabPageG.Controls.Add(Me.LateFeeControl1)
        Me.TabPageG.Controls.Add(Me.PenaltyCalculatorControl1)
        Me.TabPageG.Controls.Add(Me.InterestCalculatorControl1)
        Me.TabPageG.Location = New System.Drawing.Point(4, 22)
        Me.TabPageG.Name = "TabPageG"
        Me.TabPageG.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageG.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageG.TabIndex = 6
        Me.TabPageG.Text = "G"
        '
        'TableLayoutPanelG
        '
        Me.TableLayoutPanelG.AutoSize = True
        Me.TableLayoutPanelG.ColumnCount = 8
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelG.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG14, 0, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG13, 0, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.tlpPartGOtherAmounts, 0, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_total, 7, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_1, 2, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_5, 6, 13)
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
        Me.TableLayoutPanelG.Controls.Add(Me.btnChallan, 0, 25)
        Me.TableLayoutPanelG.Controls.Add(Me.btnEChallan, 0, 26)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG15, 0, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG16, 0, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_0, 1, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_1, 2, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_2, 3, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_3, 4, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_4, 5, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_5, 6, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG13_total, 7, 15)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_0, 1, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_1, 2, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_2, 3, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_3, 4, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_4, 5, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_5, 6, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG14_total, 7, 16)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_0, 1, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_1, 2, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_2, 3, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_3, 4, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_4, 5, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_5, 6, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG15_total, 7, 17)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_0, 1, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_1, 2, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_2, 3, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_3, 4, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_4, 5, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_5, 6, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG16_total, 7, 18)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG21, 0, 23)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG17, 0, 19)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG19, 0, 21)
        Me.TableLayoutPanelG.Controls.Add(Me.lnklblG18, 0, 20)

    End Sub


End Class
