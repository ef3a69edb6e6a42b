Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'lnklblB1_11
        '
        Me.lnklblB1_11.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_11.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_11.Location = New System.Drawing.Point(3, 442)
        Me.lnklblB1_11.Name = "lnklblB1_11"
        Me.lnklblB1_11.Size = New System.Drawing.Size(311, 17)
        Me.lnklblB1_11.TabIndex = 91
        Me.lnklblB1_11.Text = "B1.11 Amount claimed as abatement"
        Me.lnklblB1_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_11.UseCompatibleTextRendering = True
        '
        'lnklblB1_10
        '
        Me.lnklblB1_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_10.AutoSize = True
        Me.lnklblB1_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_10.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB1_10.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_10.Location = New System.Drawing.Point(3, 415)
        Me.lnklblB1_10.Name = "lnklblB1_10"
        Me.lnklblB1_10.Size = New System.Drawing.Size(311, 17)
        Me.lnklblB1_10.TabIndex = 83
        Me.lnklblB1_10.Text = "B1.10 Amount charged as Pure Agent"
        Me.lnklblB1_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_10.UseCompatibleTextRendering = True
        '
        'lnklblB1_9
        '
        Me.lnklblB1_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_9.AutoSize = True
        Me.lnklblB1_9.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_9.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_9.Location = New System.Drawing.Point(3, 380)
        Me.lnklblB1_9.Name = "lnklblB1_9"
        Me.lnklblB1_9.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_9.TabIndex = 75
        Me.lnklblB1_9.Text = "B1.9 Amount charged for exempted service provided or to be provided (other than ex" & _
            "port of service given at B1.8 above)"
        Me.lnklblB1_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_9.UseCompatibleTextRendering = True
        '
        'lnklblB1_8
        '
        Me.lnklblB1_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_8.AutoSize = True
        Me.lnklblB1_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_8.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_8.Location = New System.Drawing.Point(3, 350)
        Me.lnklblB1_8.Name = "lnklblB1_8"
        Me.lnklblB1_8.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_8.TabIndex = 67
        Me.lnklblB1_8.Text = "B1.8 Amount charged against export of service provided or to be provided"
        Me.lnklblB1_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_8.UseCompatibleTextRendering = True
        '
        'ntbB1_4_0
        '
        Me.ntbB1_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_0.Location = New System.Drawing.Point(317, 229)
        Me.ntbB1_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_0.Name = "ntbB1_4_0"
        Me.ntbB1_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_0.TabIndex = 36
        Me.ntbB1_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_0
        '
        Me.ntbB1_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_0.Location = New System.Drawing.Point(317, 180)
        Me.ntbB1_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_0.Name = "ntbB1_3_0"
        Me.ntbB1_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_0.TabIndex = 28
        Me.ntbB1_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_1
        '
        Me.ntbB1_7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_1.Location = New System.Drawing.Point(420, 325)
        Me.ntbB1_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_1.Name = "ntbB1_7_1"
        Me.ntbB1_7_1.ReadOnly = True
        Me.ntbB1_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_1.TabIndex = 61
        Me.ntbB1_7_1.TabStop = False
        Me.ntbB1_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_1
        '
        Me.ntbB1_6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_1.Location = New System.Drawing.Point(420, 295)
        Me.ntbB1_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_1.Name = "ntbB1_6_1"
        Me.ntbB1_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_1.TabIndex = 53
        Me.ntbB1_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_1
        '
        Me.ntbB1_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_1.Location = New System.Drawing.Point(420, 265)
        Me.ntbB1_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_1.Name = "ntbB1_5_1"
        Me.ntbB1_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_1.TabIndex = 45
        Me.ntbB1_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_1
        '
        Me.ntbB1_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_1.Location = New System.Drawing.Point(420, 229)
        Me.ntbB1_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_1.Name = "ntbB1_4_1"
        Me.ntbB1_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_1.TabIndex = 37
        Me.ntbB1_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_1
        '
        Me.ntbB1_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_1.Location = New System.Drawing.Point(420, 180)
        Me.ntbB1_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_1.Name = "ntbB1_3_1"
        Me.ntbB1_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_1.TabIndex = 29
        Me.ntbB1_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_1
        '
        Me.ntbB1_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_1.Location = New System.Drawing.Point(420, 132)
        Me.ntbB1_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_1.Name = "ntbB1_2_1"
        Me.ntbB1_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_1.TabIndex = 21
        Me.ntbB1_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_0
        '
        Me.ntbB1_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_0.Location = New System.Drawing.Point(317, 132)
        Me.ntbB1_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_0.Name = "ntbB1_2_0"
        Me.ntbB1_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_0.TabIndex = 20
        Me.ntbB1_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_0
        '
        Me.ntbB1_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_0.Location = New System.Drawing.Point(317, 96)
        Me.ntbB1_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_0.Name = "ntbB1_1_0"
        Me.ntbB1_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_0.TabIndex = 12
        Me.ntbB1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_0
        '
        Me.ntbB1_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_0.Location = New System.Drawing.Point(317, 265)
        Me.ntbB1_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_0.Name = "ntbB1_5_0"
        Me.ntbB1_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_0.TabIndex = 44
        Me.ntbB1_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_0
        '
        Me.ntbB1_6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_0.Location = New System.Drawing.Point(317, 295)
        Me.ntbB1_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_0.Name = "ntbB1_6_0"
        Me.ntbB1_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_0.TabIndex = 52
        Me.ntbB1_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_0
        '
        Me.ntbB1_7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_0.Location = New System.Drawing.Point(317, 325)
        Me.ntbB1_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_0.Name = "ntbB1_7_0"
        Me.ntbB1_7_0.ReadOnly = True
        Me.ntbB1_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_0.TabIndex = 60
        Me.ntbB1_7_0.TabStop = False
        Me.ntbB1_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_7
        '
        Me.lnklblB1_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_7.AutoSize = True
        Me.lnklblB1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB1_7.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB1_7.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_7.Location = New System.Drawing.Point(3, 320)
        Me.lnklblB1_7.Name = "lnklblB1_7"
        Me.lnklblB1_7.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_7.TabIndex = 59
        Me.lnklblB1_7.Text = "B1.7 Gross Taxable Amount  " & Global.Microsoft.VisualBasic.ChrW(10) & "B1.7 = ( B1.1 + B1.2 + B1.3 + B1.4 + B1.5 + B1.6 )"
        Me.lnklblB1_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_7.UseCompatibleTextRendering = True
        '
        'lnklblB1_6
        '
        Me.lnklblB1_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_6.AutoSize = True
        Me.lnklblB1_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_6.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_6.Location = New System.Drawing.Point(3, 290)
        Me.lnklblB1_6.Name = "lnklblB1_6"
        Me.lnklblB1_6.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_6.TabIndex = 51
        Me.lnklblB1_6.Text = "B1.6 Amount on which Service Tax is payable under partial reverse charge"
        Me.lnklblB1_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_6.UseCompatibleTextRendering = True
        '
        'ntbB1_1_2
        '
        Me.ntbB1_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_2.Location = New System.Drawing.Point(523, 96)
        Me.ntbB1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_2.Name = "ntbB1_1_2"
        Me.ntbB1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_2.TabIndex = 14
        Me.ntbB1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_total
        '
        Me.ntbB1_7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_total.Location = New System.Drawing.Point(935, 325)
        Me.ntbB1_7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_total.Name = "ntbB1_7_total"
        Me.ntbB1_7_total.ReadOnly = True
        Me.ntbB1_7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_total.TabIndex = 66
        Me.ntbB1_7_total.TabStop = False
        Me.ntbB1_7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_2
        '
        Me.ntbB1_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_2.Location = New System.Drawing.Point(523, 132)
        Me.ntbB1_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_2.Name = "ntbB1_2_2"
        Me.ntbB1_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_2.TabIndex = 22
        Me.ntbB1_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_3
        '
        Me.ntbB1_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_3.Location = New System.Drawing.Point(626, 132)
        Me.ntbB1_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_3.Name = "ntbB1_2_3"
        Me.ntbB1_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_3.TabIndex = 23
        Me.ntbB1_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_2
        '
        Me.ntbB1_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_2.Location = New System.Drawing.Point(523, 180)
        Me.ntbB1_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_2.Name = "ntbB1_3_2"
        Me.ntbB1_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_2.TabIndex = 30
        Me.ntbB1_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_total
        '
        Me.ntbB1_6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_total.Location = New System.Drawing.Point(935, 295)
        Me.ntbB1_6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_total.Name = "ntbB1_6_total"
        Me.ntbB1_6_total.ReadOnly = True
        Me.ntbB1_6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_total.TabIndex = 58
        Me.ntbB1_6_total.TabStop = False
        Me.ntbB1_6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_2
        '
        Me.ntbB1_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_2.Location = New System.Drawing.Point(523, 229)
        Me.ntbB1_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_2.Name = "ntbB1_4_2"
        Me.ntbB1_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_2.TabIndex = 38
        Me.ntbB1_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_3
        '
        Me.ntbB1_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_3.Location = New System.Drawing.Point(626, 229)
        Me.ntbB1_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_3.Name = "ntbB1_4_3"
        Me.ntbB1_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_3.TabIndex = 39
        Me.ntbB1_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_2
        '
        Me.ntbB1_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_2.Location = New System.Drawing.Point(523, 265)
        Me.ntbB1_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_2.Name = "ntbB1_5_2"
        Me.ntbB1_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_2.TabIndex = 46
        Me.ntbB1_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_3
        '
        Me.ntbB1_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_3.Location = New System.Drawing.Point(626, 265)
        Me.ntbB1_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_3.Name = "ntbB1_5_3"
        Me.ntbB1_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_3.TabIndex = 47
        Me.ntbB1_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_2
        '
        Me.ntbB1_6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_2.Location = New System.Drawing.Point(523, 295)
        Me.ntbB1_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_2.Name = "ntbB1_6_2"
        Me.ntbB1_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_2.TabIndex = 54
        Me.ntbB1_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_3
        '
        Me.ntbB1_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_3.Location = New System.Drawing.Point(626, 180)
        Me.ntbB1_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_3.Name = "ntbB1_3_3"
        Me.ntbB1_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_3.TabIndex = 31
        Me.ntbB1_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_2
        '
        Me.ntbB1_7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_2.Location = New System.Drawing.Point(523, 325)
        Me.ntbB1_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_2.Name = "ntbB1_7_2"
        Me.ntbB1_7_2.ReadOnly = True
        Me.ntbB1_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_2.TabIndex = 62
        Me.ntbB1_7_2.TabStop = False
        Me.ntbB1_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_3
        '
        Me.ntbB1_6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_3.Location = New System.Drawing.Point(626, 295)
        Me.ntbB1_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_3.Name = "ntbB1_6_3"
        Me.ntbB1_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_3.TabIndex = 55
        Me.ntbB1_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_3
        '
        Me.ntbB1_7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_3.Location = New System.Drawing.Point(626, 325)
        Me.ntbB1_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_3.Name = "ntbB1_7_3"
        Me.ntbB1_7_3.ReadOnly = True
        Me.ntbB1_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_3.TabIndex = 63
        Me.ntbB1_7_3.TabStop = False
        Me.ntbB1_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_4
        '
        Me.ntbB1_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_4.Location = New System.Drawing.Point(729, 180)
        Me.ntbB1_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_4.Name = "ntbB1_3_4"
        Me.ntbB1_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_4.TabIndex = 32
        Me.ntbB1_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_total
        '
        Me.ntbB1_5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_total.Location = New System.Drawing.Point(935, 265)
        Me.ntbB1_5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_total.Name = "ntbB1_5_total"
        Me.ntbB1_5_total.ReadOnly = True
        Me.ntbB1_5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_total.TabIndex = 50
        Me.ntbB1_5_total.TabStop = False
        Me.ntbB1_5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_total
        '
        Me.ntbB1_4_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_total.Location = New System.Drawing.Point(935, 229)
        Me.ntbB1_4_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_4_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_total.Name = "ntbB1_4_total"
        Me.ntbB1_4_total.ReadOnly = True
        Me.ntbB1_4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_total.TabIndex = 42
        Me.ntbB1_4_total.TabStop = False
        Me.ntbB1_4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_4
        '
        Me.ntbB1_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_4.Location = New System.Drawing.Point(729, 132)
        Me.ntbB1_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_4.Name = "ntbB1_2_4"
        Me.ntbB1_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_4.TabIndex = 24
        Me.ntbB1_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_4
        '
        Me.ntbB1_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_4.Location = New System.Drawing.Point(729, 96)
        Me.ntbB1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_4.Name = "ntbB1_1_4"
        Me.ntbB1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_4.TabIndex = 16
        Me.ntbB1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_total
        '
        Me.ntbB1_3_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_total.Location = New System.Drawing.Point(935, 180)
        Me.ntbB1_3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_total.Name = "ntbB1_3_total"
        Me.ntbB1_3_total.ReadOnly = True
        Me.ntbB1_3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_total.TabIndex = 34
        Me.ntbB1_3_total.TabStop = False
        Me.ntbB1_3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_4
        '
        Me.ntbB1_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_4.Location = New System.Drawing.Point(729, 265)
        Me.ntbB1_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_4.Name = "ntbB1_5_4"
        Me.ntbB1_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_4.TabIndex = 48
        Me.ntbB1_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_4
        '
        Me.ntbB1_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_4.Location = New System.Drawing.Point(729, 229)
        Me.ntbB1_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_4.Name = "ntbB1_4_4"
        Me.ntbB1_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_4.TabIndex = 40
        Me.ntbB1_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_total
        '
        Me.ntbB1_2_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_total.Location = New System.Drawing.Point(935, 132)
        Me.ntbB1_2_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_total.Name = "ntbB1_2_total"
        Me.ntbB1_2_total.ReadOnly = True
        Me.ntbB1_2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_total.TabIndex = 26
        Me.ntbB1_2_total.TabStop = False
        Me.ntbB1_2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_total
        '
        Me.ntbB1_1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_total.Location = New System.Drawing.Point(935, 96)
        Me.ntbB1_1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB1_1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_total.Name = "ntbB1_1_total"
        Me.ntbB1_1_total.ReadOnly = True
        Me.ntbB1_1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_total.TabIndex = 18
        Me.ntbB1_1_total.TabStop = False
        Me.ntbB1_1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_4
        '
        Me.ntbB1_6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_4.Location = New System.Drawing.Point(729, 295)
        Me.ntbB1_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_4.Name = "ntbB1_6_4"
        Me.ntbB1_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_4.TabIndex = 56
        Me.ntbB1_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_5
        '
        Me.lnklblB1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_5.AutoSize = True
        Me.lnklblB1_5.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_5.Location = New System.Drawing.Point(3, 260)
        Me.lnklblB1_5.Name = "lnklblB1_5"
        Me.lnklblB1_5.Size = New System.Drawing.Size(311, 30)
        Me.lnklblB1_5.TabIndex = 43
        Me.lnklblB1_5.Text = "B1.5 Money equivalent of other considerations charged, if any, in a form other tha" & _
            "n money"
        Me.lnklblB1_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_5.UseCompatibleTextRendering = True
        '
        'ntbB1_7_4
        '
        Me.ntbB1_7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_4.Location = New System.Drawing.Point(729, 325)
        Me.ntbB1_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_4.Name = "ntbB1_7_4"
        Me.ntbB1_7_4.ReadOnly = True
        Me.ntbB1_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_4.TabIndex = 64
        Me.ntbB1_7_4.TabStop = False
        Me.ntbB1_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB1_4
        '
        Me.lnklblB1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_4.AutoSize = True
        Me.lnklblB1_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_4.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_4.Location = New System.Drawing.Point(3, 218)
        Me.lnklblB1_4.Name = "lnklblB1_4"
        Me.lnklblB1_4.Size = New System.Drawing.Size(311, 42)
        Me.lnklblB1_4.TabIndex = 35
        Me.lnklblB1_4.Text = "B1.4 Amount taxable for services provided for which bills/invoices/challans or an" & _
            "y other documents have not been issued"
        Me.lnklblB1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_4.UseCompatibleTextRendering = True
        '
        'lnklblB1_3
        '
        Me.lnklblB1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_3.AutoSize = True
        Me.lnklblB1_3.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_3.Location = New System.Drawing.Point(3, 163)
        Me.lnklblB1_3.Name = "lnklblB1_3"
        Me.lnklblB1_3.Size = New System.Drawing.Size(311, 55)
        Me.lnklblB1_3.TabIndex = 27
        Me.lnklblB1_3.Text = "B1.3 Amount taxable on receipt basis under third proviso to Rule 6(1) of Service " & _
            "Tax Rules, 1994 for which bills/invoices/challans or any other documents have no" & _
            "t been issued"
        Me.lnklblB1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_3.UseCompatibleTextRendering = True
        '
        'lnklblB1_2
        '
        Me.lnklblB1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB1_2.AutoSize = True
        Me.lnklblB1_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB1_2.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB1_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB1_2.Location = New System.Drawing.Point(3, 121)
        Me.lnklblB1_2.Name = "lnklblB1_2"
        Me.lnklblB1_2.Size = New System.Drawing.Size(311, 42)
        Me.lnklblB1_2.TabIndex = 19
        Me.lnklblB1_2.Text = "B1.2 Amount received in advance for services for which bills/invoices/challans or" & _
            " any other documents have not been issued"
        Me.lnklblB1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB1_2.UseCompatibleTextRendering = True
        '
        'ntbB1_1_5
        '
        Me.ntbB1_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_5.Location = New System.Drawing.Point(832, 96)
        Me.ntbB1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_5.Name = "ntbB1_1_5"
        Me.ntbB1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_5.TabIndex = 17
        Me.ntbB1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_2_5
        '
        Me.ntbB1_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_2_5.Location = New System.Drawing.Point(832, 132)
        Me.ntbB1_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_5.Name = "ntbB1_2_5"
        Me.ntbB1_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_2_5.TabIndex = 25
        Me.ntbB1_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_3_5
        '
        Me.ntbB1_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_3_5.Location = New System.Drawing.Point(832, 180)
        Me.ntbB1_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_5.Name = "ntbB1_3_5"
        Me.ntbB1_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_3_5.TabIndex = 33
        Me.ntbB1_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_4_5
        '
        Me.ntbB1_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_4_5.Location = New System.Drawing.Point(832, 229)
        Me.ntbB1_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_5.Name = "ntbB1_4_5"
        Me.ntbB1_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_4_5.TabIndex = 41
        Me.ntbB1_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_5_5
        '
        Me.ntbB1_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_5_5.Location = New System.Drawing.Point(832, 265)
        Me.ntbB1_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_5.Name = "ntbB1_5_5"
        Me.ntbB1_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_5_5.TabIndex = 49
        Me.ntbB1_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_6_5
        '
        Me.ntbB1_6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_6_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbB1_6_5.Location = New System.Drawing.Point(832, 295)
        Me.ntbB1_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_5.Name = "ntbB1_6_5"
        Me.ntbB1_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_6_5.TabIndex = 57
        Me.ntbB1_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_7_5
        '
        Me.ntbB1_7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB1_7_5.Location = New System.Drawing.Point(832, 325)
        Me.ntbB1_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_5.Name = "ntbB1_7_5"
        Me.ntbB1_7_5.ReadOnly = True
        Me.ntbB1_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_7_5.TabIndex = 65
        Me.ntbB1_7_5.TabStop = False
        Me.ntbB1_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_3
        '
        Me.ntbB1_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_3.Location = New System.Drawing.Point(626, 96)
        Me.ntbB1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_3.Name = "ntbB1_1_3"
        Me.ntbB1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_3.TabIndex = 15
        Me.ntbB1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_1_1
        '
        Me.ntbB1_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB1_1_1.Location = New System.Drawing.Point(420, 96)
        Me.ntbB1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_1.Name = "ntbB1_1_1"
        Me.ntbB1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB1_1_1.TabIndex = 13
        Me.ntbB1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB1_9_3
        '
        Me.ntbB1_9_3.Anchor = System.Windows.Forms.AnchorStyles.Left

    End Sub


End Class
