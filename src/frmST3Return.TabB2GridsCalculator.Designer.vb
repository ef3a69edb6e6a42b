Partial Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'ntbB2_3_3
        '
        Me.ntbB2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_3.Name = "ntbB2_3_3"
        Me.ntbB2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_3.TabIndex = 31
        Me.ntbB2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_1_0
        '
        Me.ntbB2_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_1_0.Location = New System.Drawing.Point(316, 96)
        Me.ntbB2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_0.Name = "ntbB2_1_0"
        Me.ntbB2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_1_0.TabIndex = 12
        Me.ntbB2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_4_3
        '
        Me.ntbB2_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_4_3.Location = New System.Drawing.Point(626, 223)
        Me.ntbB2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_3.Name = "ntbB2_4_3"
        Me.ntbB2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_3.TabIndex = 39
        Me.ntbB2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_2
        '
        Me.lnklblB2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_2.AutoSize = True
        Me.lnklblB2_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_2.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_2.Location = New System.Drawing.Point(3, 121)
        Me.lnklblB2_2.Name = "lnklblB2_2"
        Me.lnklblB2_2.Size = New System.Drawing.Size(310, 42)
        Me.lnklblB2_2.TabIndex = 19
        Me.lnklblB2_2.Text = "B2.2 Amount paid in advance for services for which bills/invoices/challans or any" & _
            " other documents have not been issued"
        Me.lnklblB2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_2.UseCompatibleTextRendering = True
        '
        'chkPartB2
        '
        Me.chkPartB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartB2.AutoCheck = False
        Me.chkPartB2.BackColor = System.Drawing.Color.SteelBlue
        Me.TlbB2.SetColumnSpan(Me.chkPartB2, 9)
        Me.chkPartB2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartB2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartB2.Location = New System.Drawing.Point(0, 0)
        Me.chkPartB2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartB2.Name = "chkPartB2"
        Me.chkPartB2.Size = New System.Drawing.Size(1041, 25)
        Me.chkPartB2.TabIndex = 0
        Me.chkPartB2.TabStop = False
        Me.chkPartB2.Text = "PART B2 : VALUE OF TAXABLE SERVICE AND SERVICE TAX PAYABLE"
        Me.chkPartB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartB2.UseVisualStyleBackColor = False
        '
        'ntbB2_2_2
        '
        Me.ntbB2_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_2_2.Location = New System.Drawing.Point(523, 132)
        Me.ntbB2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_2.Name = "ntbB2_2_2"
        Me.ntbB2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_2.TabIndex = 22
        Me.ntbB2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkReceiver
        '
        Me.chkReceiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkReceiver.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkReceiver.AutoCheck = False
        Me.chkReceiver.BackColor = System.Drawing.Color.SteelBlue
        Me.TlbB2.SetColumnSpan(Me.chkReceiver, 9)
        Me.chkReceiver.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReceiver.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkReceiver.Location = New System.Drawing.Point(0, 52)
        Me.chkReceiver.Margin = New System.Windows.Forms.Padding(0)
        Me.chkReceiver.Name = "chkReceiver"
        Me.chkReceiver.Size = New System.Drawing.Size(1041, 25)
        Me.chkReceiver.TabIndex = 2
        Me.chkReceiver.TabStop = False
        Me.chkReceiver.Text = "FOR SERVICE RECEIVER"
        Me.chkReceiver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkReceiver.UseVisualStyleBackColor = False
        '
        'lblPeriodB2
        '
        Me.lblPeriodB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodB2.Location = New System.Drawing.Point(0, 77)
        Me.lblPeriodB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodB2.Name = "lblPeriodB2"
        Me.lblPeriodB2.Size = New System.Drawing.Size(316, 15)
        Me.lblPeriodB2.TabIndex = 3
        Me.lblPeriodB2.Text = "Quarter"
        Me.lblPeriodB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalB2
        '
        Me.lblTotalB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalB2.Location = New System.Drawing.Point(935, 77)
        Me.lblTotalB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalB2.Name = "lblTotalB2"
        Me.lblTotalB2.Size = New System.Drawing.Size(106, 15)
        Me.lblTotalB2.TabIndex = 10
        Me.lblTotalB2.Text = "Total"
        Me.lblTotalB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbB2_4_2
        '
        Me.ntbB2_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_4_2.Location = New System.Drawing.Point(523, 223)
        Me.ntbB2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_2.Name = "ntbB2_4_2"
        Me.ntbB2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_4_2.TabIndex = 38
        Me.ntbB2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSecondB2
        '
        Me.lblSecondB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondB2.Location = New System.Drawing.Point(420, 77)
        Me.lblSecondB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondB2.Name = "lblSecondB2"
        Me.lblSecondB2.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondB2.TabIndex = 5
        Me.lblSecondB2.Text = "May/Nov"
        Me.lblSecondB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThirdB2
        '
        Me.lblThirdB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdB2.Location = New System.Drawing.Point(523, 77)
        Me.lblThirdB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdB2.Name = "lblThirdB2"
        Me.lblThirdB2.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdB2.TabIndex = 6
        Me.lblThirdB2.Text = "Jun/Dec"
        Me.lblThirdB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthB2
        '
        Me.lblSixthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthB2.Location = New System.Drawing.Point(832, 77)
        Me.lblSixthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthB2.Name = "lblSixthB2"
        Me.lblSixthB2.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthB2.TabIndex = 9
        Me.lblSixthB2.Text = "Sep/Mar"
        Me.lblSixthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthB2
        '
        Me.lblFifthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthB2.Location = New System.Drawing.Point(729, 77)
        Me.lblFifthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthB2.Name = "lblFifthB2"
        Me.lblFifthB2.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthB2.TabIndex = 8
        Me.lblFifthB2.Text = "Aug/Feb"
        Me.lblFifthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthB2
        '
        Me.lblFourthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthB2.Location = New System.Drawing.Point(626, 77)
        Me.lblFourthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthB2.Name = "lblFourthB2"
        Me.lblFourthB2.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthB2.TabIndex = 7
        Me.lblFourthB2.Text = "Jul/Jan"
        Me.lblFourthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstB2
        '
        Me.lblFirstB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstB2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstB2.Location = New System.Drawing.Point(316, 77)
        Me.lblFirstB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstB2.Name = "lblFirstB2"
        Me.lblFirstB2.Size = New System.Drawing.Size(104, 15)
        Me.lblFirstB2.TabIndex = 4
        Me.lblFirstB2.Text = "Apr/Oct"
        Me.lblFirstB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnklblB2_3
        '
        Me.lnklblB2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_3.AutoSize = True
        Me.lnklblB2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_3.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_3.Location = New System.Drawing.Point(3, 163)
        Me.lnklblB2_3.Name = "lnklblB2_3"
        Me.lnklblB2_3.Size = New System.Drawing.Size(310, 55)
        Me.lnklblB2_3.TabIndex = 27
        Me.lnklblB2_3.Text = "B2.3 Amount taxable on receipt basis under third proviso to Rule 6(1) of Service" & _
            " Tax Rules, 1994 for which bills/invoices/challans or any other documents have n" & _
            "ot been issued"
        Me.lnklblB2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_3.UseCompatibleTextRendering = True
        '
        'ntbB2_3_1
        '
        Me.ntbB2_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_3_1.Location = New System.Drawing.Point(420, 180)
        Me.ntbB2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_1.Name = "ntbB2_3_1"
        Me.ntbB2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_1.TabIndex = 29
        Me.ntbB2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_2
        '
        Me.ntbB2_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_3_2.Location = New System.Drawing.Point(523, 180)
        Me.ntbB2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_2.Name = "ntbB2_3_2"
        Me.ntbB2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_2.TabIndex = 30
        Me.ntbB2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_4
        '
        Me.ntbB2_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_2_4.Location = New System.Drawing.Point(729, 132)
        Me.ntbB2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_4.Name = "ntbB2_2_4"
        Me.ntbB2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_4.TabIndex = 24
        Me.ntbB2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_1
        '
        Me.ntbB2_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_5_1.Location = New System.Drawing.Point(420, 253)
        Me.ntbB2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_1.Name = "ntbB2_5_1"
        Me.ntbB2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_1.TabIndex = 45
        Me.ntbB2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_14
        '
        Me.lnklblB2_14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_14.AutoSize = True
        Me.lnklblB2_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_14.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_14.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_14.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_14.Location = New System.Drawing.Point(3, 524)
        Me.lnklblB2_14.Name = "lnklblB2_14"
        Me.lnklblB2_14.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_14.TabIndex = 115
        Me.lnklblB2_14.Text = "B2.14 NET TAXABLE VALUE " & Global.Microsoft.VisualBasic.ChrW(10) & "B2.14 = ( B2.7 - B2.13 )"
        Me.lnklblB2_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_14.UseCompatibleTextRendering = True
        '
        'lnklblB2_13
        '
        Me.lnklblB2_13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_13.AutoSize = True
        Me.lnklblB2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_13.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_13.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_13.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_13.Location = New System.Drawing.Point(3, 494)
        Me.lnklblB2_13.Name = "lnklblB2_13"
        Me.lnklblB2_13.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_13.TabIndex = 107
        Me.lnklblB2_13.Text = "B2.13 Total Amount claimed as Deduction  " & Global.Microsoft.VisualBasic.ChrW(10) & "B2.13 = ( B2.8 + B2.9 + B2.10 + B2.11 + B2.12 )"
        Me.lnklblB2_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_13.UseCompatibleTextRendering = True
        '
        'B2ServiceMouseWheelLessCombo
        '
        Me.B2ServiceMouseWheelLessCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B2ServiceMouseWheelLessCombo.BackColor = System.Drawing.Color.Cyan
        Me.TlbB2.SetColumnSpan(Me.B2ServiceMouseWheelLessCombo, 8)
        Me.B2ServiceMouseWheelLessCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B2ServiceMouseWheelLessCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B2ServiceMouseWheelLessCombo.ForeColor = System.Drawing.Color.Blue
        Me.B2ServiceMouseWheelLessCombo.FormattingEnabled = True
        Me.B2ServiceMouseWheelLessCombo.Location = New System.Drawing.Point(3, 28)
        Me.B2ServiceMouseWheelLessCombo.Name = "B2ServiceMouseWheelLessCombo"
        Me.B2ServiceMouseWheelLessCombo.Size = New System.Drawing.Size(1035, 21)
        Me.B2ServiceMouseWheelLessCombo.TabIndex = 1
        '
        'dgvSpecificRateB2
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvSpecificRateB2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.dgvSpecificRateB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSpecificRateB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSpecificRateB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TlbB2.SetColumnSpan(Me.dgvSpecificRateB2, 9)
        Me.dgvSpecificRateB2.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvSpecificRateB2.Location = New System.Drawing.Point(0, 661)
        Me.dgvSpecificRateB2.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvSpecificRateB2.Name = "dgvSpecificRateB2"
        Me.dgvSpecificRateB2.Size = New System.Drawing.Size(1041, 22)
        Me.dgvSpecificRateB2.TabIndex = 129
        '
        'dgvAdvaloremRateB2
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAdvaloremRateB2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgvAdvaloremRateB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdvaloremRateB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAdvaloremRateB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TlbB2.SetColumnSpan(Me.dgvAdvaloremRateB2, 9)
        Me.dgvAdvaloremRateB2.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvAdvaloremRateB2.Location = New System.Drawing.Point(0, 599)
        Me.dgvAdvaloremRateB2.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvAdvaloremRateB2.Name = "dgvAdvaloremRateB2"
        Me.dgvAdvaloremRateB2.Size = New System.Drawing.Size(1041, 17)
        Me.dgvAdvaloremRateB2.TabIndex = 125
        '
        'tlpReciverCalc
        '
        Me.tlpReciverCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpReciverCalc.AutoSize = True
        Me.tlpReciverCalc.ColumnCount = 2
        Me.tlpReciverCalc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpReciverCalc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpReciverCalc.Controls.Add(Me.CheckBoxCalcReveiver, 0, 0)
        Me.tlpReciverCalc.Controls.Add(Me.lnklblB2_1, 0, 0)
        Me.tlpReciverCalc.Location = New System.Drawing.Point(0, 92)
        Me.tlpReciverCalc.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpReciverCalc.Name = "tlpReciverCalc"
        Me.tlpReciverCalc.RowCount = 1
        Me.tlpReciverCalc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpReciverCalc.Size = New System.Drawing.Size(316, 29)
        Me.tlpReciverCalc.TabIndex = 11
        '
        'CheckBoxCalcReveiver
        '
        Me.CheckBoxCalcReveiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxCalcReveiver.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxCalcReveiver.AutoSize = True
        Me.CheckBoxCalcReveiver.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBoxCalcReveiver.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.CheckBoxCalcReveiver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxCalcReveiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCalcReveiver.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxCalcReveiver.Location = New System.Drawing.Point(109, 3)
        Me.CheckBoxCalcReveiver.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.CheckBoxCalcReveiver.Name = "CheckBoxCalcReveiver"
        Me.CheckBoxCalcReveiver.Size = New System.Drawing.Size(207, 23)
        Me.CheckBoxCalcReveiver.TabIndex = 0
        Me.CheckBoxCalcReveiver.Text = "Computation Abatement && Reversecharge"
        Me.CheckBoxCalcReveiver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxCalcReveiver.UseVisualStyleBackColor = False
        '
        'lnklblB2_1
        '
        Me.lnklblB2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_1.AutoSize = True
        Me.lnklblB2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_1.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklblB2_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_1.Location = New System.Drawing.Point(3, 6)
        Me.lnklblB2_1.Name = "lnklblB2_1"
        Me.lnklblB2_1.Size = New System.Drawing.Size(103, 17)
        Me.lnklblB2_1.TabIndex = 1
        Me.lnklblB2_1.Text = "B2.1 Gross Amount"
        Me.lnklblB2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_1.UseCompatibleTextRendering = True
        '
        'ToolStripB2Adv1
        '
        Me.ToolStripB2Adv1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ToolStripB2Adv1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB2Adv1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB2Adv1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB2AdvAdd1, Me.tsbB2AdvDel1})
        Me.ToolStripB2Adv1.Location = New System.Drawing.Point(0, 579)
        Me.ToolStripB2Adv1.Name = "ToolStripB2Adv1"
        Me.ToolStripB2Adv1.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB2Adv1.TabIndex = 124
        Me.ToolStripB2Adv1.Text = "ToolStrip5"
        '
        'tsbB2AdvAdd1
        '
        Me.tsbB2AdvAdd1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2AdvAdd1.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB2AdvAdd1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2AdvAdd1.Name = "tsbB2AdvAdd1"
        Me.tsbB2AdvAdd1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2AdvAdd1.Text = "ToolStripButton1"
        Me.tsbB2AdvAdd1.ToolTipText = "Add New Row"
        '
        'tsbB2AdvDel1
        '
        Me.tsbB2AdvDel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2AdvDel1.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB2AdvDel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2AdvDel1.Name = "tsbB2AdvDel1"
        Me.tsbB2AdvDel1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2AdvDel1.Text = "ToolStripButton2"
        Me.tsbB2AdvDel1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripB2Spc1
        '
        Me.ToolStripB2Spc1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ToolStripB2Spc1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB2Spc1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB2Spc1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB2SpcAdd1, Me.tsbB2SpcDel1})
        Me.ToolStripB2Spc1.Location = New System.Drawing.Point(0, 641)
        Me.ToolStripB2Spc1.Name = "ToolStripB2Spc1"
        Me.ToolStripB2Spc1.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB2Spc1.TabIndex = 128
        Me.ToolStripB2Spc1.Text = "ToolStrip6"
        '
        'tsbB2SpcAdd1
        '
        Me.tsbB2SpcAdd1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2SpcAdd1.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB2SpcAdd1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2SpcAdd1.Name = "tsbB2SpcAdd1"
        Me.tsbB2SpcAdd1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2SpcAdd1.Text = "ToolStripButton3"
        Me.tsbB2SpcAdd1.ToolTipText = "Add New Row"
        '
        'tsbB2SpcDel1
        '
        Me.tsbB2SpcDel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2SpcDel1.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB2SpcDel1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2SpcDel1.Name = "tsbB2SpcDel1"
        Me.tsbB2SpcDel1.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2SpcDel1.Text = "ToolStripButton4"
        Me.tsbB2SpcDel1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripB2Adv2
        '
        Me.ToolStripB2Adv2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TlbB2.SetColumnSpan(Me.ToolStripB2Adv2, 6)
        Me.ToolStripB2Adv2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB2Adv2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB2Adv2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB2AdvAdd2, Me.tsbB2AdvDel2})
        Me.ToolStripB2Adv2.Location = New System.Drawing.Point(992, 579)
        Me.ToolStripB2Adv2.Name = "ToolStripB2Adv2"
        Me.ToolStripB2Adv2.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB2Adv2.TabIndex = 126
        Me.ToolStripB2Adv2.Text = "ToolStrip7"
        '
        'tsbB2AdvAdd2
        '
        Me.tsbB2AdvAdd2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2AdvAdd2.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB2AdvAdd2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2AdvAdd2.Name = "tsbB2AdvAdd2"
        Me.tsbB2AdvAdd2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2AdvAdd2.Text = "ToolStripButton5"
        Me.tsbB2AdvAdd2.ToolTipText = "Add New Row"
        '
        'tsbB2AdvDel2
        '
        Me.tsbB2AdvDel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2AdvDel2.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB2AdvDel2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2AdvDel2.Name = "tsbB2AdvDel2"
        Me.tsbB2AdvDel2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2AdvDel2.Text = "ToolStripButton6"
        Me.tsbB2AdvDel2.ToolTipText = "Delete Selected Row"
        '
        'ToolStripB2Spc2
        '
        Me.ToolStripB2Spc2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TlbB2.SetColumnSpan(Me.ToolStripB2Spc2, 6)
        Me.ToolStripB2Spc2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripB2Spc2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripB2Spc2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbB2SpcAdd2, Me.tsbB2SpcDel2})
        Me.ToolStripB2Spc2.Location = New System.Drawing.Point(992, 641)
        Me.ToolStripB2Spc2.Name = "ToolStripB2Spc2"
        Me.ToolStripB2Spc2.Size = New System.Drawing.Size(49, 20)
        Me.ToolStripB2Spc2.TabIndex = 130
        Me.ToolStripB2Spc2.Text = "ToolStrip8"
        '
        'tsbB2SpcAdd2
        '
        Me.tsbB2SpcAdd2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2SpcAdd2.Image = Global.EvsaTia.My.Resources.Resources._PlusBlue
        Me.tsbB2SpcAdd2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2SpcAdd2.Name = "tsbB2SpcAdd2"
        Me.tsbB2SpcAdd2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2SpcAdd2.Text = "ToolStripButton7"
        Me.tsbB2SpcAdd2.ToolTipText = "Add New Row"
        '
        'tsbB2SpcDel2
        '
        Me.tsbB2SpcDel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbB2SpcDel2.Image = Global.EvsaTia.My.Resources.Resources.Close16x16
        Me.tsbB2SpcDel2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbB2SpcDel2.Name = "tsbB2SpcDel2"
        Me.tsbB2SpcDel2.Size = New System.Drawing.Size(23, 17)
        Me.tsbB2SpcDel2.Text = "ToolStripButton8"
        Me.tsbB2SpcDel2.ToolTipText = "Delete Selected Row"
        '
        'lnklblB2_22
        '
        Me.lnklblB2_22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_22.AutoSize = True
        Me.lnklblB2_22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_22.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_22.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_22.Location = New System.Drawing.Point(3, 821)
        Me.lnklblB2_22.Name = "lnklblB2_22"
        Me.lnklblB2_22.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_22.TabIndex = 171
        Me.lnklblB2_22.Text = "B2.22 Swachh Bharat Cess payable based on entries in slno B2.15"
        Me.lnklblB2_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_22.UseCompatibleTextRendering = True
        '
        'lnklblB2_23
        '
        Me.lnklblB2_23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_23.AutoSize = True
        Me.lnklblB2_23.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_23.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_23.Location = New System.Drawing.Point(3, 851)
        Me.lnklblB2_23.Name = "lnklblB2_23"
        Me.lnklblB2_23.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_23.TabIndex = 179
        Me.lnklblB2_23.Text = "B2.23 Swachh Bharat Cess payable based on entries in slno B2.16"
        Me.lnklblB2_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_23.UseCompatibleTextRendering = True
        '
        'lnklblB2_24
        '
        Me.lnklblB2_24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_24.AutoSize = True
        Me.lnklblB2_24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_24.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_24.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_24.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_24.Location = New System.Drawing.Point(3, 881)
        Me.lnklblB2_24.Name = "lnklblB2_24"
        Me.lnklblB2_24.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_24.TabIndex = 187
        Me.lnklblB2_24.Text = "B2.24 Swachh Bharat Cess payable" & Global.Microsoft.VisualBasic.ChrW(10) & "B2.24 = ( B2.22 + B2.23 ) "
        Me.lnklblB2_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_24.UseCompatibleTextRendering = True
        '
        'ntbB2_22_0
        '
        Me.ntbB2_22_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_0.Location = New System.Drawing.Point(316, 825)
        Me.ntbB2_22_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_22_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_0.Name = "ntbB2_22_0"
        Me.ntbB2_22_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_0.TabIndex = 172
        Me.ntbB2_22_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_22_1
        '
        Me.ntbB2_22_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_1.Location = New System.Drawing.Point(420, 825)
        Me.ntbB2_22_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_22_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_1.Name = "ntbB2_22_1"
        Me.ntbB2_22_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_1.TabIndex = 173
        Me.ntbB2_22_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_22_2
        '
        Me.ntbB2_22_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_2.Location = New System.Drawing.Point(523, 825)
        Me.ntbB2_22_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_22_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_2.Name = "ntbB2_22_2"
        Me.ntbB2_22_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_2.TabIndex = 174
        Me.ntbB2_22_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_22_3
        '
        Me.ntbB2_22_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_3.Location = New System.Drawing.Point(626, 825)
        Me.ntbB2_22_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_22_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_3.Name = "ntbB2_22_3"
        Me.ntbB2_22_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_3.TabIndex = 175
        Me.ntbB2_22_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_22_4
        '
        Me.ntbB2_22_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_4.Location = New System.Drawing.Point(729, 825)
        Me.ntbB2_22_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_22_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_4.Name = "ntbB2_22_4"
        Me.ntbB2_22_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_4.TabIndex = 176
        Me.ntbB2_22_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_22_5
        '
        Me.ntbB2_22_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_5.Location = New System.Drawing.Point(832, 825)
        Me.ntbB2_22_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_22_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_5.Name = "ntbB2_22_5"
        Me.ntbB2_22_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_5.TabIndex = 177
        Me.ntbB2_22_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_22_total
        '
        Me.ntbB2_22_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_22_total.Location = New System.Drawing.Point(935, 825)
        Me.ntbB2_22_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_22_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_total.Name = "ntbB2_22_total"
        Me.ntbB2_22_total.ReadOnly = True
        Me.ntbB2_22_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_22_total.TabIndex = 178
        Me.ntbB2_22_total.TabStop = False
        Me.ntbB2_22_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_0
        '
        Me.ntbB2_23_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_0.Location = New System.Drawing.Point(316, 855)
        Me.ntbB2_23_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_23_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_0.Name = "ntbB2_23_0"
        Me.ntbB2_23_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_0.TabIndex = 180
        Me.ntbB2_23_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_1
        '
        Me.ntbB2_23_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_1.Location = New System.Drawing.Point(420, 855)
        Me.ntbB2_23_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_23_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_1.Name = "ntbB2_23_1"
        Me.ntbB2_23_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_1.TabIndex = 181
        Me.ntbB2_23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_2
        '
        Me.ntbB2_23_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_2.Location = New System.Drawing.Point(523, 855)
        Me.ntbB2_23_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_23_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_2.Name = "ntbB2_23_2"
        Me.ntbB2_23_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_2.TabIndex = 182
        Me.ntbB2_23_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_3
        '
        Me.ntbB2_23_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_3.Location = New System.Drawing.Point(626, 855)
        Me.ntbB2_23_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_23_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_3.Name = "ntbB2_23_3"
        Me.ntbB2_23_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_3.TabIndex = 183
        Me.ntbB2_23_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_4
        '
        Me.ntbB2_23_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_4.Location = New System.Drawing.Point(729, 855)
        Me.ntbB2_23_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_23_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_4.Name = "ntbB2_23_4"
        Me.ntbB2_23_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_4.TabIndex = 184
        Me.ntbB2_23_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_5
        '
        Me.ntbB2_23_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_5.Location = New System.Drawing.Point(832, 855)
        Me.ntbB2_23_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_23_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_5.Name = "ntbB2_23_5"
        Me.ntbB2_23_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_5.TabIndex = 185
        Me.ntbB2_23_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_23_total
        '
        Me.ntbB2_23_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_23_total.Location = New System.Drawing.Point(935, 855)
        Me.ntbB2_23_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_23_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_total.Name = "ntbB2_23_total"
        Me.ntbB2_23_total.ReadOnly = True
        Me.ntbB2_23_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_23_total.TabIndex = 186
        Me.ntbB2_23_total.TabStop = False
        Me.ntbB2_23_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_0
        '
        Me.ntbB2_24_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_0.Location = New System.Drawing.Point(316, 885)
        Me.ntbB2_24_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_24_0.MaximumSize = New System.Drawing.Size(103, 21)
    End Sub
End Class
