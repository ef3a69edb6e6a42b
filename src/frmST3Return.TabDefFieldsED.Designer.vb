Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        '
        'ntbE3_0
        '
        Me.ntbE3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_0.TabIndex = 216
        Me.ntbE3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE2_0
        '
        Me.ntbE2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_0.Location = New System.Drawing.Point(317, 1102)
        Me.ntbE2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_0.Name = "ntbE2_0"
        Me.ntbE2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_0.TabIndex = 208
        Me.ntbE2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE3_2
        '
        Me.ntbE3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE3_2.Location = New System.Drawing.Point(523, 1138)
        Me.ntbE3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE3_2.Name = "ntbE3_2"
        Me.ntbE3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE3_2.TabIndex = 218
        Me.ntbE3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE2_1
        '
        Me.ntbE2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_1.Location = New System.Drawing.Point(420, 1102)
        Me.ntbE2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_1.Name = "ntbE2_1"
        Me.ntbE2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_1.TabIndex = 209
        Me.ntbE2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_total
        '
        Me.ntbE1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_total.Location = New System.Drawing.Point(935, 1068)
        Me.ntbE1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbE1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_total.Name = "ntbE1_total"
        Me.ntbE1_total.ReadOnly = True
        Me.ntbE1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_total.TabIndex = 206
        Me.ntbE1_total.TabStop = False
        Me.ntbE1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblE2
        '
        Me.lnklblE2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE2.AutoSize = True
        Me.lnklblE2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblE2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE2.Location = New System.Drawing.Point(3, 1092)
        Me.lnklblE2.Name = "lnklblE2"
        Me.lnklblE2.Size = New System.Drawing.Size(311, 42)
        Me.lnklblE2.TabIndex = 207
        Me.lnklblE2.Text = "E2 By CENVAT credit " & Global.Microsoft.VisualBasic.ChrW(10) & "(not applicable" & _
            " where the Service Tax is liable to be paid by the recipient of service)"
        Me.lnklblE2.UseCompatibleTextRendering = True
        '
        'lnklblE1
        '
        Me.lnklblE1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE1.AutoSize = True
        Me.lnklblE1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE1.Location = New System.Drawing.Point(3, 1070)
        Me.lnklblE1.Name = "lnklblE1"
        Me.lnklblE1.Size = New System.Drawing.Size(311, 17)
        Me.lnklblE1.TabIndex = 199
        Me.lnklblE1.Text = "E1 In cash"
        Me.lnklblE1.UseCompatibleTextRendering = True
        '
        'lnklblE3
        '
        Me.lnklblE3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblE3.AutoSize = True
        Me.lnklblE3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblE3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblE3.Location = New System.Drawing.Point(3, 1134)
        Me.lnklblE3.Name = "lnklblE3"
        Me.lnklblE3.Size = New System.Drawing.Size(311, 30)
        Me.lnklblE3.TabIndex = 215
        Me.lnklblE3.Text = "E3 By adjustment of amount paid as Service Tax in advance under Rule 6(1A) of th" & _
            "e ST Rules"
        Me.lnklblE3.UseCompatibleTextRendering = True
        '
        'ntbE2_4
        '
        Me.ntbE2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_4.Location = New System.Drawing.Point(729, 1102)
        Me.ntbE2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_4.Name = "ntbE2_4"
        Me.ntbE2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_4.TabIndex = 212
        Me.ntbE2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE2_2
        '
        Me.ntbE2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_2.Location = New System.Drawing.Point(523, 1102)
        Me.ntbE2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_2.Name = "ntbE2_2"
        Me.ntbE2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_2.TabIndex = 210
        Me.ntbE2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE2_3
        '
        Me.ntbE2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_3.Location = New System.Drawing.Point(626, 1102)
        Me.ntbE2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_3.Name = "ntbE2_3"
        Me.ntbE2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_3.TabIndex = 211
        Me.ntbE2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_1
        '
        Me.ntbE1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_1.Location = New System.Drawing.Point(420, 1068)
        Me.ntbE1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_1.Name = "ntbE1_1"
        Me.ntbE1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_1.TabIndex = 201
        Me.ntbE1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_0
        '
        Me.ntbE1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_0.Location = New System.Drawing.Point(317, 1068)
        Me.ntbE1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_0.Name = "ntbE1_0"
        Me.ntbE1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_0.TabIndex = 200
        Me.ntbE1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartEDesc
        '
        Me.chkPartEDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartEDesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartEDesc.AutoCheck = False
        Me.chkPartEDesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelDEF.SetColumnSpan(Me.chkPartEDesc, 8)
        Me.chkPartEDesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartEDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartEDesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartEDesc.Location = New System.Drawing.Point(0, 1045)
        Me.chkPartEDesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartEDesc.Name = "chkPartEDesc"
        Me.chkPartEDesc.Size = New System.Drawing.Size(1041, 20)
        Me.chkPartEDesc.TabIndex = 198
        Me.chkPartEDesc.TabStop = False
        Me.chkPartEDesc.Text = "(To be filled by a person liable to pay Service Tax and not to be filled by an In" & _
            "put Service Distributor)"
        Me.chkPartEDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartEDesc.UseVisualStyleBackColor = False
        '
        'chkPartE
        '
        Me.chkPartE.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartE.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartE.AutoCheck = False
        Me.chkPartE.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelDEF.SetColumnSpan(Me.chkPartE, 8)
        Me.chkPartE.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartE.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartE.Location = New System.Drawing.Point(0, 1025)
        Me.chkPartE.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartE.Name = "chkPartE"
        Me.chkPartE.Size = New System.Drawing.Size(1041, 20)
        Me.chkPartE.TabIndex = 197
        Me.chkPartE.TabStop = False
        Me.chkPartE.Text = "PART E : EDUCATION CESS PAID IN CASH AND THROUGH CENVAT CREDIT "
        Me.chkPartE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartE.UseVisualStyleBackColor = False
        '
        'ntbE2_5
        '
        Me.ntbE2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE2_5.Location = New System.Drawing.Point(832, 1102)
        Me.ntbE2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE2_5.Name = "ntbE2_5"
        Me.ntbE2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE2_5.TabIndex = 213
        Me.ntbE2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_2
        '
        Me.ntbE1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_2.Location = New System.Drawing.Point(523, 1068)
        Me.ntbE1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_2.Name = "ntbE1_2"
        Me.ntbE1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_2.TabIndex = 202
        Me.ntbE1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_0
        '
        Me.ntbD8_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD8_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_0.Location = New System.Drawing.Point(317, 360)
        Me.ntbD8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_0.Name = "ntbD8_0"
        Me.ntbD8_0.ReadOnly = True
        Me.ntbD8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_0.TabIndex = 67
        Me.ntbD8_0.TabStop = False
        Me.ntbD8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD7_0
        '
        Me.ntbD7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_0.Location = New System.Drawing.Point(317, 330)
        Me.ntbD7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_0.Name = "ntbD7_0"
        Me.ntbD7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_0.TabIndex = 59
        Me.ntbD7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_0
        '
        Me.ntbD6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD6_0.Location = New System.Drawing.Point(317, 282)
        Me.ntbD6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_0.Name = "ntbD6_0"
        Me.ntbD6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_0.TabIndex = 51
        Me.ntbD6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_5
        '
        Me.ntbE1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_5.Location = New System.Drawing.Point(832, 1068)
        Me.ntbE1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_5.Name = "ntbE1_5"
        Me.ntbE1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_5.TabIndex = 205
        Me.ntbE1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_4
        '
        Me.ntbE1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_4.Location = New System.Drawing.Point(729, 1068)
        Me.ntbE1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_4.Name = "ntbE1_4"
        Me.ntbE1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_4.TabIndex = 204
        Me.ntbE1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbE1_3
        '
        Me.ntbE1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbE1_3.Location = New System.Drawing.Point(626, 1068)
        Me.ntbE1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbE1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbE1_3.Name = "ntbE1_3"
        Me.ntbE1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbE1_3.TabIndex = 203
        Me.ntbE1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_2
        '
        Me.ntbD8_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD8_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_2.Location = New System.Drawing.Point(523, 360)
        Me.ntbD8_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD8_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_2.Name = "ntbD8_2"
        Me.ntbD8_2.ReadOnly = True
        Me.ntbD8_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_2.TabIndex = 69
        Me.ntbD8_2.TabStop = False
        Me.ntbD8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_total
        '
        Me.ntbD8_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD8_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_total.Location = New System.Drawing.Point(935, 360)
        Me.ntbD8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_total.Name = "ntbD8_total"
        Me.ntbD8_total.ReadOnly = True
        Me.ntbD8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_total.TabIndex = 73
        Me.ntbD8_total.TabStop = False
        Me.ntbD8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_3
        '
        Me.ntbD8_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD8_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_3.Location = New System.Drawing.Point(626, 360)
        Me.ntbD8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_3.Name = "ntbD8_3"
        Me.ntbD8_3.ReadOnly = True
        Me.ntbD8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_3.TabIndex = 70
        Me.ntbD8_3.TabStop = False
        Me.ntbD8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD7_total
        '
        Me.ntbD7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_total.Location = New System.Drawing.Point(935, 330)
        Me.ntbD7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_total.Name = "ntbD7_total"
        Me.ntbD7_total.ReadOnly = True
        Me.ntbD7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_total.TabIndex = 65
        Me.ntbD7_total.TabStop = False
        Me.ntbD7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_4
        '
        Me.ntbD8_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD8_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_4.Location = New System.Drawing.Point(729, 360)
        Me.ntbD8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_4.Name = "ntbD8_4"
        Me.ntbD8_4.ReadOnly = True
        Me.ntbD8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_4.TabIndex = 71
        Me.ntbD8_4.TabStop = False
        Me.ntbD8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD7_1
        '
        Me.ntbD7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_1.Location = New System.Drawing.Point(420, 330)
        Me.ntbD7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_1.Name = "ntbD7_1"
        Me.ntbD7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_1.TabIndex = 60
        Me.ntbD7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD8_5
        '
        Me.ntbD8_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD8_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbD8_5.Location = New System.Drawing.Point(832, 360)
        Me.ntbD8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD8_5.Name = "ntbD8_5"
        Me.ntbD8_5.ReadOnly = True
        Me.ntbD8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD8_5.TabIndex = 72
        Me.ntbD8_5.TabStop = False
        Me.ntbD8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_0
        '
        Me.ntbD5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_0.Location = New System.Drawing.Point(317, 227)
        Me.ntbD5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_0.Name = "ntbD5_0"
        Me.ntbD5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_0.TabIndex = 43
        Me.ntbD5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD7_5
        '
        Me.ntbD7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_5.Location = New System.Drawing.Point(832, 330)
        Me.ntbD7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_5.Name = "ntbD7_5"
        Me.ntbD7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_5.TabIndex = 64
        Me.ntbD7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD8
        '
        Me.lnklblD8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD8.AutoSize = True
        Me.lnklblD8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblD8.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblD8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD8.Location = New System.Drawing.Point(3, 356)
        Me.lnklblD8.Name = "lnklblD8"
        Me.lnklblD8.Size = New System.Drawing.Size(311, 30)
        Me.lnklblD8.TabIndex = 66
        Me.lnklblD8.Text = "D8 Total Tax paid " & Global.Microsoft.VisualBasic.ChrW(10) & "D8 = (D1 + D2 + D3 + D4 + D5 + D6 + D7)"
        Me.lnklblD8.UseCompatibleTextRendering = True
        '
        'ntbD7_4
        '
        Me.ntbD7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_4.Location = New System.Drawing.Point(729, 330)
        Me.ntbD7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_4.Name = "ntbD7_4"
        Me.ntbD7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_4.TabIndex = 63
        Me.ntbD7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD7
        '
        Me.lnklblD7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD7.AutoSize = True
        Me.lnklblD7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD7.Location = New System.Drawing.Point(3, 326)
        Me.lnklblD7.Name = "lnklblD7"
        Me.lnklblD7.Size = New System.Drawing.Size(311, 30)
        Me.lnklblD7.TabIndex = 58
        Me.lnklblD7.Text = "D7 By Book Adjustment in the case of specified Govt Departments"
        Me.lnklblD7.UseCompatibleTextRendering = True
        '
        'ntbD7_3
        '
        Me.ntbD7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_3.Location = New System.Drawing.Point(626, 330)
        Me.ntbD7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_3.Name = "ntbD7_3"
        Me.ntbD7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_3.TabIndex = 62
        Me.ntbD7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD6
        '
        Me.lnklblD6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD6.AutoSize = True
        Me.lnklblD6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblD6.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD6.Location = New System.Drawing.Point(3, 259)
        Me.lnklblD6.Name = "lnklblD6"
        Me.lnklblD6.Size = New System.Drawing.Size(311, 67)
        Me.lnklblD6.TabIndex = 50
        Me.lnklblD6.Text = resources.GetString("lnklblD6.Text")
        Me.lnklblD6.UseCompatibleTextRendering = True
        '
        'ntbD7_2
        '
        Me.ntbD7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD7_2.Location = New System.Drawing.Point(523, 330)
        Me.ntbD7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD7_2.Name = "ntbD7_2"
        Me.ntbD7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD7_2.TabIndex = 61
        Me.ntbD7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD5
        '
        Me.lnklblD5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD5.AutoSize = True
        Me.lnklblD5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblD5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblD5.Location = New System.Drawing.Point(3, 217)
        Me.lnklblD5.Name = "lnklblD5"
        Me.lnklblD5.Size = New System.Drawing.Size(311, 42)
        Me.lnklblD5.TabIndex = 42
        Me.lnklblD5.Text = "D5 By adjustment of excess amount paid earlier as Service Tax and adjusted in thi" & _
            "s period under Rule 6(4A) of the ST Rules"
        Me.lnklblD5.UseCompatibleTextRendering = True
        '
        'ntbD4_total
        '
        Me.ntbD4_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD4_total.Location = New System.Drawing.Point(935, 185)
        Me.ntbD4_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD4_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_total.Name = "ntbD4_total"
        Me.ntbD4_total.ReadOnly = True
        Me.ntbD4_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_total.TabIndex = 41
        Me.ntbD4_total.TabStop = False
        Me.ntbD4_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_total
        '
        Me.ntbD6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD6_total.Location = New System.Drawing.Point(935, 282)
        Me.ntbD6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_total.Name = "ntbD6_total"
        Me.ntbD6_total.ReadOnly = True
        Me.ntbD6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_total.TabIndex = 57
        Me.ntbD6_total.TabStop = False
        Me.ntbD6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_total
        '
        Me.ntbD5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_total.Location = New System.Drawing.Point(935, 227)
        Me.ntbD5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_total.Name = "ntbD5_total"
        Me.ntbD5_total.ReadOnly = True
        Me.ntbD5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_total.TabIndex = 49
        Me.ntbD5_total.TabStop = False
        Me.ntbD5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_2
        '
        Me.ntbD6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD6_2.Location = New System.Drawing.Point(523, 282)
        Me.ntbD6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_2.Name = "ntbD6_2"
        Me.ntbD6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_2.TabIndex = 53
        Me.ntbD6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_1
        '
        Me.ntbD5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_1.Location = New System.Drawing.Point(420, 227)
        Me.ntbD5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_1.Name = "ntbD5_1"
        Me.ntbD5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_1.TabIndex = 44
        Me.ntbD5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_3
        '
        Me.ntbD6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD6_3.Location = New System.Drawing.Point(626, 282)
        Me.ntbD6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_3.Name = "ntbD6_3"
        Me.ntbD6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_3.TabIndex = 54
        Me.ntbD6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_1
        '
        Me.ntbD4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD4_1.Location = New System.Drawing.Point(420, 185)
        Me.ntbD4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_1.Name = "ntbD4_1"
        Me.ntbD4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_1.TabIndex = 36
        Me.ntbD4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_4
        '
        Me.ntbD6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD6_4.Location = New System.Drawing.Point(729, 282)
        Me.ntbD6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_4.Name = "ntbD6_4"
        Me.ntbD6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_4.TabIndex = 55
        Me.ntbD6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_5
        '
        Me.ntbD4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD4_5.Location = New System.Drawing.Point(832, 185)
        Me.ntbD4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_5.Name = "ntbD4_5"
        Me.ntbD4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_5.TabIndex = 40
        Me.ntbD4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD6_5
        '
        Me.ntbD6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD6_5.Location = New System.Drawing.Point(832, 282)
        Me.ntbD6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD6_5.Name = "ntbD6_5"
        Me.ntbD6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD6_5.TabIndex = 56
        Me.ntbD6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_0
        '
        Me.ntbD3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD3_0.Location = New System.Drawing.Point(317, 149)
        Me.ntbD3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_0.Name = "ntbD3_0"
        Me.ntbD3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_0.TabIndex = 27
        Me.ntbD3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_2
        '
        Me.ntbD5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_2.Location = New System.Drawing.Point(523, 227)
        Me.ntbD5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_2.Name = "ntbD5_2"
        Me.ntbD5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_2.TabIndex = 45
        Me.ntbD5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_5
        '
        Me.ntbD5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_5.Location = New System.Drawing.Point(832, 227)
        Me.ntbD5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_5.Name = "ntbD5_5"
        Me.ntbD5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_5.TabIndex = 48
        Me.ntbD5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_4
        '
        Me.ntbD5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_4.Location = New System.Drawing.Point(729, 227)
        Me.ntbD5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_4.Name = "ntbD5_4"
        Me.ntbD5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_4.TabIndex = 47
        Me.ntbD5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD5_3
        '
        Me.ntbD5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD5_3.Location = New System.Drawing.Point(626, 227)
        Me.ntbD5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD5_3.Name = "ntbD5_3"
        Me.ntbD5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD5_3.TabIndex = 46
        Me.ntbD5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_4
        '
        Me.ntbD4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD4_4.Location = New System.Drawing.Point(729, 185)
        Me.ntbD4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_4.Name = "ntbD4_4"
        Me.ntbD4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_4.TabIndex = 39
        Me.ntbD4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_2
        '
        Me.ntbD4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD4_2.Location = New System.Drawing.Point(523, 185)
        Me.ntbD4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_2.Name = "ntbD4_2"
        Me.ntbD4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_2.TabIndex = 37
        Me.ntbD4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD4_3
        '
        Me.ntbD4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD4_3.Location = New System.Drawing.Point(626, 185)
        Me.ntbD4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD4_3.Name = "ntbD4_3"
        Me.ntbD4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbD4_3.TabIndex = 38
        Me.ntbD4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_total
        '
        Me.ntbD3_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD3_total.Location = New System.Drawing.Point(935, 149)
        Me.ntbD3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_total.Name = "ntbD3_total"
        Me.ntbD3_total.ReadOnly = True
        Me.ntbD3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_total.TabIndex = 33
        Me.ntbD3_total.TabStop = False
        Me.ntbD3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD3_1
        '
        Me.ntbD3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD3_1.Location = New System.Drawing.Point(420, 149)
        Me.ntbD3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbD3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD3_1.Name = "ntbD3_1"
        Me.ntbD3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbD3_1.TabIndex = 28
        Me.ntbD3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD2_total
        '
        Me.ntbD2_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD2_total.Location = New System.Drawing.Point(935, 113)
        Me.ntbD2_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD2_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD2_total.Name = "ntbD2_total"
        Me.ntbD2_total.ReadOnly = True
        Me.ntbD2_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD2_total.TabIndex = 25
        Me.ntbD2_total.TabStop = False
        Me.ntbD2_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbD1_total
        '
        Me.ntbD1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbD1_total.Location = New System.Drawing.Point(935, 79)
        Me.ntbD1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbD1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbD1_total.Name = "ntbD1_total"
        Me.ntbD1_total.ReadOnly = True
        Me.ntbD1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbD1_total.TabIndex = 17
        Me.ntbD1_total.TabStop = False
        Me.ntbD1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblD2
        '
        Me.lnklblD2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblD2.AutoSize = True
        Me.lnklblD2.BackColor = System.Drawing.SystemColors.ControlLight
    End Sub
End Class
