Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim clsPenaltyFinder1 As EvsaTia.clsPenaltyFinder = New EvsaTia.clsPenaltyFinder
        Me.ntbD4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD4_2.Location = New System.Drawing.Point(398, 202)
        Me.ntbD4_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_2.Name = "ntbD4_2"
        Me.ntbD4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_2.TabIndex = 37
        Me.ntbD4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_3
        '
        Me.ntbD4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD4_3.Location = New System.Drawing.Point(501, 202)
        Me.ntbD4_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_3.Name = "ntbD4_3"
        Me.ntbD4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_3.TabIndex = 45
        Me.ntbD4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_total
        '
        Me.ntbD3_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD3_total.Location = New System.Drawing.Point(810, 141)
        Me.ntbD3_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_total.Name = "ntbD3_total"
        Me.ntbD3_total.ReadOnly = True
        Me.ntbD3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_total.TabIndex = 68
        Me.ntbD3_total.TabStop = False
        Me.ntbD3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_1
        '
        Me.ntbD3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD3_1.Location = New System.Drawing.Point(295, 141)
        Me.ntbD3_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_1.Name = "ntbD3_1"
        Me.ntbD3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_1.TabIndex = 28
        Me.ntbD3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD2_total
        '
        Me.ntbD2_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_total.Location = New System.Drawing.Point(810, 92)
        Me.ntbD2_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_total.Name = "ntbD2_total"
        Me.ntbD2_total.ReadOnly = True
        Me.ntbD2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_total.TabIndex = 67
        Me.ntbD2_total.TabStop = False
        Me.ntbD2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD1_total
        '
        Me.ntbD1_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_total.Location = New System.Drawing.Point(810, 55)
        Me.ntbD1_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_total.Name = "ntbD1_total"
        Me.ntbD1_total.ReadOnly = True
        Me.ntbD1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_total.TabIndex = 66
        Me.ntbD1_total.TabStop = False
        Me.ntbD1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD2
        '
        Me.lnklblD2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD2.AutoSize = True
        Me.lnklblD2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD2.Location = New System.Drawing.Point(3, 75)
        Me.lnklblD2.Name = "lnklblD2"
        Me.lnklblD2.Size = New System.Drawing.Size(186, 55)
        Me.lnklblD2.TabIndex = 11
        Me.lnklblD2.Text = "D2 By CENVAT credit " & Global.Microsoft.VisualBasic.ChrW(10) & "(not applicable where the Service Tax is liab" & _
            "le to be paid by the recipient of service)"
        Me.lnklblD2.UseCompatibleTextRendering = True
        '
        'ntbD2_1
        '
        Me.ntbD2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_1.Location = New System.Drawing.Point(295, 92)
        Me.ntbD2_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_1.Name = "ntbD2_1"
        Me.ntbD2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_1.TabIndex = 27
        Me.ntbD2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_4
        '
        Me.ntbD3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD3_4.Location = New System.Drawing.Point(604, 141)
        Me.ntbD3_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_4.Name = "ntbD3_4"
        Me.ntbD3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_4.TabIndex = 52
        Me.ntbD3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_2
        '
        Me.ntbD3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD3_2.Location = New System.Drawing.Point(398, 141)
        Me.ntbD3_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_2.Name = "ntbD3_2"
        Me.ntbD3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_2.TabIndex = 36
        Me.ntbD3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalD
        '
        Me.lblTotalD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalD.AutoSize = True
        Me.lblTotalD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalD.Location = New System.Drawing.Point(810, 40)
        Me.lblTotalD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalD.Name = "lblTotalD"
        Me.lblTotalD.Size = New System.Drawing.Size(103, 15)
        Me.lblTotalD.TabIndex = 9
        Me.lblTotalD.Text = "Total"
        Me.lblTotalD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbD2_0
        '
        Me.ntbD2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_0.Location = New System.Drawing.Point(192, 92)
        Me.ntbD2_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_0.Name = "ntbD2_0"
        Me.ntbD2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_0.TabIndex = 19
        Me.ntbD2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD3
        '
        Me.lnklblD3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD3.AutoSize = True
        Me.lnklblD3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD3.Location = New System.Drawing.Point(3, 130)
        Me.lnklblD3.Name = "lnklblD3"
        Me.lnklblD3.Size = New System.Drawing.Size(186, 42)
        Me.lnklblD3.TabIndex = 12
        Me.lnklblD3.Text = "D3 By adjustment of amount paid as Service Tax in advance under Rule 6(1A) of the" & _
            " ST Rules"
        Me.lnklblD3.UseCompatibleTextRendering = True
        '
        'ntbD1_1
        '
        Me.ntbD1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_1.Location = New System.Drawing.Point(295, 55)
        Me.ntbD1_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_1.Name = "ntbD1_1"
        Me.ntbD1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_1.TabIndex = 26
        Me.ntbD1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_3
        '
        Me.ntbD3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD3_3.Location = New System.Drawing.Point(501, 141)
        Me.ntbD3_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_3.Name = "ntbD3_3"
        Me.ntbD3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_3.TabIndex = 44
        Me.ntbD3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD2_3
        '
        Me.ntbD2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_3.Location = New System.Drawing.Point(501, 92)
        Me.ntbD2_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_3.Name = "ntbD2_3"
        Me.ntbD2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_3.TabIndex = 43
        Me.ntbD2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD1_0
        '
        Me.ntbD1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_0.Location = New System.Drawing.Point(192, 55)
        Me.ntbD1_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_0.Name = "ntbD1_0"
        Me.ntbD1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_0.TabIndex = 18
        Me.ntbD1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPeriodD
        '
        Me.lblPeriodD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodD.AutoSize = True
        Me.lblPeriodD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodD.Location = New System.Drawing.Point(0, 40)
        Me.lblPeriodD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodD.Name = "lblPeriodD"
        Me.lblPeriodD.Size = New System.Drawing.Size(192, 15)
        Me.lblPeriodD.TabIndex = 2
        Me.lblPeriodD.Text = "Quarter"
        Me.lblPeriodD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbD3_5
        '
        Me.ntbD3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD3_5.Location = New System.Drawing.Point(707, 141)
        Me.ntbD3_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_5.Name = "ntbD3_5"
        Me.ntbD3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_5.TabIndex = 60
        Me.ntbD3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSixthD
        '
        Me.lblSixthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthD.AutoSize = True
        Me.lblSixthD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthD.Location = New System.Drawing.Point(707, 40)
        Me.lblSixthD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthD.Name = "lblSixthD"
        Me.lblSixthD.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthD.TabIndex = 8
        Me.lblSixthD.Text = "Sep/Mar"
        Me.lblSixthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbD2_2
        '
        Me.ntbD2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_2.Location = New System.Drawing.Point(398, 92)
        Me.ntbD2_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_2.Name = "ntbD2_2"
        Me.ntbD2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_2.TabIndex = 35
        Me.ntbD2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSecondD
        '
        Me.lblSecondD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondD.AutoSize = True
        Me.lblSecondD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondD.Location = New System.Drawing.Point(295, 40)
        Me.lblSecondD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondD.Name = "lblSecondD"
        Me.lblSecondD.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondD.TabIndex = 4
        Me.lblSecondD.Text = "May/Nov"
        Me.lblSecondD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthD
        '
        Me.lblFifthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthD.AutoSize = True
        Me.lblFifthD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthD.Location = New System.Drawing.Point(604, 40)
        Me.lblFifthD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthD.Name = "lblFifthD"
        Me.lblFifthD.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthD.TabIndex = 7
        Me.lblFifthD.Text = "Aug/Feb"
        Me.lblFifthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstD
        '
        Me.lblFirstD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstD.AutoSize = True
        Me.lblFirstD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstD.Location = New System.Drawing.Point(192, 40)
        Me.lblFirstD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstD.Name = "lblFirstD"
        Me.lblFirstD.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstD.TabIndex = 3
        Me.lblFirstD.Text = "Apr/Oct"
        Me.lblFirstD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbD2_5
        '
        Me.ntbD2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_5.Location = New System.Drawing.Point(707, 92)
        Me.ntbD2_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_5.Name = "ntbD2_5"
        Me.ntbD2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_5.TabIndex = 59
        Me.ntbD2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD1_2
        '
        Me.ntbD1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_2.Location = New System.Drawing.Point(398, 55)
        Me.ntbD1_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_2.Name = "ntbD1_2"
        Me.ntbD1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_2.TabIndex = 34
        Me.ntbD1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD2_4
        '
        Me.ntbD2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD2_4.Location = New System.Drawing.Point(604, 92)
        Me.ntbD2_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_4.Name = "ntbD2_4"
        Me.ntbD2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_4.TabIndex = 51
        Me.ntbD2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFourthD
        '
        Me.lblFourthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthD.AutoSize = True
        Me.lblFourthD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthD.Location = New System.Drawing.Point(501, 40)
        Me.lblFourthD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthD.Name = "lblFourthD"
        Me.lblFourthD.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthD.TabIndex = 6
        Me.lblFourthD.Text = "Jul/Jan"
        Me.lblFourthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnklblD4
        '
        Me.lnklblD4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD4.AutoSize = True
        Me.lnklblD4.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD4.Location = New System.Drawing.Point(3, 172)
        Me.lnklblD4.Name = "lnklblD4"
        Me.lnklblD4.Size = New System.Drawing.Size(186, 80)
        Me.lnklblD4.TabIndex = 13
        Me.lnklblD4.Text = "D4 By adjustment of excess amount paid earlier as Service Tax and adjusted, by ta" & _
            "king credit of such excess Service Tax paid, in this period under Rule 6(3) of th" & _
            "e ST Rules"
        Me.lnklblD4.UseCompatibleTextRendering = True
        '
        'chkPartDesc
        '
        Me.chkPartDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartDesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartDesc.AutoCheck = False
        Me.chkPartDesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelDEF.SetColumnSpan(Me.chkPartDesc, 8)
        Me.chkPartDesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartDesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartDesc.Location = New System.Drawing.Point(0, 20)
        Me.chkPartDesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartDesc.Name = "chkPartDesc"
        Me.chkPartDesc.Size = New System.Drawing.Size(913, 20)
        Me.chkPartDesc.TabIndex = 1
        Me.chkPartDesc.TabStop = False
        Me.chkPartDesc.Text = "(To be filled by a person liable to pay Service Tax and not to be filled by an In" & _
            "put Service Distributor)"
        Me.chkPartDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartDesc.UseVisualStyleBackColor = False
        '
        'lblThirdD
        '
        Me.lblThirdD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdD.AutoSize = True
        Me.lblThirdD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdD.Location = New System.Drawing.Point(398, 40)
        Me.lblThirdD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdD.Name = "lblThirdD"
        Me.lblThirdD.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdD.TabIndex = 5
        Me.lblThirdD.Text = "Jun/Dec"
        Me.lblThirdD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPartD
        '
        Me.chkPartD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartD.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartD.AutoCheck = False
        Me.chkPartD.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelDEF.SetColumnSpan(Me.chkPartD, 8)
        Me.chkPartD.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartD.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartD.Location = New System.Drawing.Point(0, 0)
        Me.chkPartD.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartD.Name = "chkPartD"
        Me.chkPartD.Size = New System.Drawing.Size(913, 20)
        Me.chkPartD.TabIndex = 0
        Me.chkPartD.TabStop = False
        Me.chkPartD.Text = "PART D : SERVICE TAX PAID IN CASH AND THROUGH CENVAT CREDIT"
        Me.chkPartD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartD.UseVisualStyleBackColor = False
        '
        'lnklblD1
        '
        Me.lnklblD1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD1.AutoSize = True
        Me.lnklblD1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD1.Location = New System.Drawing.Point(3, 56)
        Me.lnklblD1.Name = "lnklblD1"
        Me.lnklblD1.Size = New System.Drawing.Size(186, 17)
        Me.lnklblD1.TabIndex = 10
        Me.lnklblD1.Text = "D1 In cash"
        Me.lnklblD1.UseCompatibleTextRendering = True
        '
        'ntbD1_3
        '
        Me.ntbD1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_3.Location = New System.Drawing.Point(501, 55)
        Me.ntbD1_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_3.Name = "ntbD1_3"
        Me.ntbD1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_3.TabIndex = 42
        Me.ntbD1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD1_4
        '
        Me.ntbD1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_4.Location = New System.Drawing.Point(604, 55)
        Me.ntbD1_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_4.Name = "ntbD1_4"
        Me.ntbD1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_4.TabIndex = 50
        Me.ntbD1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD1_5
        '
        Me.ntbD1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD1_5.Location = New System.Drawing.Point(707, 55)
        Me.ntbD1_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_5.Name = "ntbD1_5"
        Me.ntbD1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_5.TabIndex = 58
        Me.ntbD1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_0
        '
        Me.ntbD4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD4_0.Location = New System.Drawing.Point(192, 202)
        Me.ntbD4_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_0.Name = "ntbD4_0"
        Me.ntbD4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_0.TabIndex = 21
        Me.ntbD4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_1
        '
        Me.ntbD6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD6_1.Location = New System.Drawing.Point(295, 349)
        Me.ntbD6_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_1.Name = "ntbD6_1"
        Me.ntbD6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_1.TabIndex = 31
        Me.ntbD6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_1
        '
        Me.ntbD8_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbD8_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_1.Location = New System.Drawing.Point(295, 452)
        Me.ntbD8_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbD8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_1.Name = "ntbD8_1"
        Me.ntbD8_1.ReadOnly = True
        Me.ntbD8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_1.TabIndex = 33
        Me.ntbD8_1.TabStop = False
        Me.ntbD8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE6_2
        '
        Me.ntbE6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbE6_2.Location = New System.Drawing.Point(398, 817)
        Me.ntbE6_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbE6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE6_2.Name = "ntbE6_2"
        Me.ntbE6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE6_2.TabIndex = 105
        Me.ntbE6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_total
        '
        Me.ntbF2_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF2_total.Location = New System.Drawing.Point(810, 1016)
        Me.ntbF2_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_total.Name = "ntbF2_total"
        Me.ntbF2_total.ReadOnly = True
        Me.ntbF2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_total.TabIndex = 199
        Me.ntbF2_total.TabStop = False
        Me.ntbF2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_5
        '
        Me.ntbF2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF2_5.Location = New System.Drawing.Point(707, 1016)
        Me.ntbF2_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_5.Name = "ntbF2_5"
        Me.ntbF2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_5.TabIndex = 191
        Me.ntbF2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_2
        '
        Me.ntbF3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF3_2.Location = New System.Drawing.Point(398, 1065)
        Me.ntbF3_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_2.Name = "ntbF3_2"
        Me.ntbF3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_2.TabIndex = 168
        Me.ntbF3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_total
        '
        Me.ntbF4_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_total.Location = New System.Drawing.Point(810, 1126)
        Me.ntbF4_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_total.Name = "ntbF4_total"
        Me.ntbF4_total.ReadOnly = True
        Me.ntbF4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_total.TabIndex = 201
        Me.ntbF4_total.TabStop = False
        Me.ntbF4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_0
        '
        Me.ntbF6_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_0.Location = New System.Drawing.Point(192, 1273)
        Me.ntbF6_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_0.Name = "ntbF6_0"
        Me.ntbF6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_0.TabIndex = 155
        Me.ntbF6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_5
        '
        Me.ntbF7_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_5.Location = New System.Drawing.Point(707, 1340)
        Me.ntbF7_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_5.Name = "ntbF7_5"
        Me.ntbF7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_5.TabIndex = 196
        Me.ntbF7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_2
        '
        Me.ntbF8_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_2.Location = New System.Drawing.Point(398, 1376)
        Me.ntbF8_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_2.Name = "ntbF8_2"
        Me.ntbF8_2.ReadOnly = True
        Me.ntbF8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_2.TabIndex = 173
        Me.ntbF8_2.TabStop = False
        Me.ntbF8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_1
        '
        Me.ntbF8_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_1.Location = New System.Drawing.Point(295, 1376)
        Me.ntbF8_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_1.Name = "ntbF8_1"
        Me.ntbF8_1.ReadOnly = True
        Me.ntbF8_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_1.TabIndex = 165
        Me.ntbF8_1.TabStop = False
        Me.ntbF8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageG
        '
        Me.TabPageG.AutoScroll = True
        Me.TabPageG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageG.Controls.Add(Me.LateFeeControl1)
        Me.TabPageG.Controls.Add(Me.PenaltyCalculatorControl1)
        Me.TabPageG.Controls.Add(Me.InterestCalculatorControl1)
        Me.TabPageG.Controls.Add(Me.TableLayoutPanelG)
        Me.TabPageG.Location = New System.Drawing.Point(4, 25)
        Me.TabPageG.Name = "TabPageG"
        Me.TabPageG.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageG.Size = New System.Drawing.Size(938, 409)
        Me.TabPageG.TabIndex = 6
        Me.TabPageG.Text = "G"
        Me.TabPageG.UseVisualStyleBackColor = True
        '
        'LateFeeControl1
        '
        Me.LateFeeControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateFeeControl1.Location = New System.Drawing.Point(250, 30)
        Me.LateFeeControl1.MinimumSize = New System.Drawing.Size(300, 150)
        Me.LateFeeControl1.Name = "LateFeeControl1"
        Me.LateFeeControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.LateFeeControl1.Size = New System.Drawing.Size(300, 150)
        Me.LateFeeControl1.TabIndex = 1
        '
        'PenaltyCalculatorControl1
        '
        Me.PenaltyCalculatorControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PenaltyCalculatorControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PenaltyCalculatorControl1.Location = New System.Drawing.Point(99, 50)
        Me.PenaltyCalculatorControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.PenaltyCalculatorControl1.MinimumSize = New System.Drawing.Size(400, 300)
        Me.PenaltyCalculatorControl1.Name = "PenaltyCalculatorControl1"
        Me.PenaltyCalculatorControl1.Padding = New System.Windows.Forms.Padding(3)
        clsPenaltyFinder1.AprilTaxPayable = 0.0R
        clsPenaltyFinder1.AprJunTaxPayable = 0.0R
        clsPenaltyFinder1.AugustTaxPayable = 0.0R
        clsPenaltyFinder1.DecemberTaxPayable = 0.0R
        clsPenaltyFinder1.DefaultPenaltyLimitPercent = New Decimal(New Integer() {50, 0, 0, 0})
        clsPenaltyFinder1.DefaultPenaltyPerDayAmount = New Decimal(New Integer() {100, 0, 0, 0})
        clsPenaltyFinder1.DefualtAprilDueDay = New Date(2012, 5, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtAprJunDueDay = New Date(2012, 7, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtAugustDueDay = New Date(2012, 9, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtDecemberDueDay = New Date(2013, 1, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtFebruaryDueDay = New Date(2013, 3, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtJanMarDueDay = New Date(2013, 3, 31, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtJanuaryDueDay = New Date(2013, 2, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtJulSepDueDay = New Date(2012, 10, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtJulyDueDay = New Date(2012, 8, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtJuneDueDay = New Date(2012, 7, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtMarchDueDay = New Date(2013, 3, 31, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtMayDueDay = New Date(2012, 6, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtNovemberDueDay = New Date(2012, 12, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtOctDecDueDay = New Date(2013, 1, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtOctoberDueDay = New Date(2012, 11, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.DefualtPenaltyRate = New Decimal(New Integer() {1, 0, 0, 0})
        clsPenaltyFinder1.DefualtSeptemberDueDay = New Date(2012, 10, 6, 23, 59, 59, 0)
        clsPenaltyFinder1.FebruaryTaxPayable = 0.0R
        clsPenaltyFinder1.FinancialYear = 2012
        clsPenaltyFinder1.JanMarTaxPayable = 0.0R
        clsPenaltyFinder1.JanuaryTaxPayable = 0.0R
        clsPenaltyFinder1.JulSepTaxPayable = 0.0R
        clsPenaltyFinder1.JulyTaxPayable = 0.0R
        clsPenaltyFinder1.JuneTaxPayable = 0.0R
        clsPenaltyFinder1.MarchTaxPayable = 0.0R
        clsPenaltyFinder1.MayTaxPayable = 0.0R
        clsPenaltyFinder1.NovemberTaxPayable = 0.0R
        clsPenaltyFinder1.OctDecTaxPayable = 0.0R
        clsPenaltyFinder1.OctoberTaxPayable = 0.0R
        clsPenaltyFinder1.PaymentMode = EvsaTia.enmST_Remittance.ePayment
        clsPenaltyFinder1.PenaltyGrandTotal = 0.0R
        clsPenaltyFinder1.PenaltyLimitPercent = New Decimal(New Integer() {50, 0, 0, 0})
        clsPenaltyFinder1.PenaltyPerDayAmount = New Decimal(New Integer() {100, 0, 0, 0})
        clsPenaltyFinder1.PenaltyRate = New Decimal(New Integer() {1, 0, 0, 0})
        clsPenaltyFinder1.Return_Period = EvsaTia.enmST_Return_Period.Select
        clsPenaltyFinder1.ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly
        clsPenaltyFinder1.SeptemberTaxPayable = 0.0R
        Me.PenaltyCalculatorControl1.PenaltyFinder = clsPenaltyFinder1
        Me.PenaltyCalculatorControl1.Size = New System.Drawing.Size(400, 300)
        Me.PenaltyCalculatorControl1.TabIndex = 3
        '
        'InterestCalculatorControl1
        '
        Me.InterestCalculatorControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterestCalculatorControl1.InterestFinder = Nothing
        Me.InterestCalculatorControl1.Location = New System.Drawing.Point(10, 10)
        Me.InterestCalculatorControl1.MinimumSize = New System.Drawing.Size(400, 275)
        Me.InterestCalculatorControl1.Name = "InterestCalculatorControl1"
        Me.InterestCalculatorControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.InterestCalculatorControl1.Size = New System.Drawing.Size(400, 276)
        Me.InterestCalculatorControl1.TabIndex = 2
        '
        'TableLayoutPanelG
        '
        Me.TableLayoutPanelG.AutoSize = True
        Me.TableLayoutPanelG.ColumnCount = 8
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelG.Controls.Add(Me.tlpPartGOtherAmounts, 0, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_total, 7, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_1, 2, 13)
        Me.TableLayoutPanelG.Controls.Add(Me.ntbG11_5, 6, 13)
    End Sub

End Class
