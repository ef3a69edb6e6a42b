Imports System.Data.SqlServerCe
Imports EvsaTia.CommUtil

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'ntbG6_1
        '
        Me.ntbG6_1.Location = New System.Drawing.Point(405, 219)
        Me.ntbG6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_1.Name = "ntbG6_1"
        Me.ntbG6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_1.TabIndex = 52
        Me.ntbG6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_4
        '
        Me.ntbG9_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG9_4.Location = New System.Drawing.Point(723, 311)
        Me.ntbG9_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_4.Name = "ntbG9_4"
        Me.ntbG9_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_4.TabIndex = 79
        Me.ntbG9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnChallan
        '
        Me.btnChallan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnChallan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanelG.SetColumnSpan(Me.btnChallan, 8)
        Me.btnChallan.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnChallan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChallan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChallan.ForeColor = System.Drawing.Color.Red
        Me.btnChallan.Location = New System.Drawing.Point(445, 689)
        Me.btnChallan.Name = "btnChallan"
        Me.btnChallan.Size = New System.Drawing.Size(150, 23)
        Me.btnChallan.TabIndex = 178
        Me.btnChallan.Text = "&Generate Challan"
        Me.btnChallan.UseVisualStyleBackColor = False
        '
        'btnEChallan
        '
        Me.btnEChallan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnEChallan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanelG.SetColumnSpan(Me.btnEChallan, 8)
        Me.btnEChallan.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnEChallan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEChallan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEChallan.ForeColor = System.Drawing.Color.Red
        Me.btnEChallan.Location = New System.Drawing.Point(446, 718)
        Me.btnEChallan.Name = "btnEChallan"
        Me.btnEChallan.Size = New System.Drawing.Size(149, 23)
        Me.btnEChallan.TabIndex = 179
        Me.btnEChallan.Text = "Generate &e-Challan"
        Me.btnEChallan.UseVisualStyleBackColor = False
        '
        'lnklblG15
        '
        Me.lnklblG15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG15.AutoSize = True
        Me.lnklblG15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG15.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG15.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG15.Location = New System.Drawing.Point(3, 493)
        Me.lnklblG15.Name = "lnklblG15"
        Me.lnklblG15.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG15.TabIndex = 122
        Me.lnklblG15.Text = "G15 Penalty on SBC paid in cash"
        Me.lnklblG15.UseCompatibleTextRendering = True
        '
        'lnklblG16
        '
        Me.lnklblG16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG16.AutoSize = True
        Me.lnklblG16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG16.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblG16.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG16.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG16.Location = New System.Drawing.Point(3, 515)
        Me.lnklblG16.Name = "lnklblG16"
        Me.lnklblG16.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG16.TabIndex = 130
        Me.lnklblG16.Text = "G16 Total payment of Arrears, Interest, Penalty on Swachh Bharat Cess G16 = (G13 " & _
            "+ G14 + G15)"
        Me.lnklblG16.UseCompatibleTextRendering = True
        '
        'ntbG13_0
        '
        Me.ntbG13_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_0.Location = New System.Drawing.Point(299, 437)
        Me.ntbG13_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG13_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_0.Name = "ntbG13_0"
        Me.ntbG13_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_0.TabIndex = 107
        Me.ntbG13_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG13_1
        '
        Me.ntbG13_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_1.Location = New System.Drawing.Point(405, 437)
        Me.ntbG13_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG13_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_1.Name = "ntbG13_1"
        Me.ntbG13_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_1.TabIndex = 108
        Me.ntbG13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG13_2
        '
        Me.ntbG13_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_2.Location = New System.Drawing.Point(511, 437)
        Me.ntbG13_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG13_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_2.Name = "ntbG13_2"
        Me.ntbG13_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_2.TabIndex = 109
        Me.ntbG13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG13_3
        '
        Me.ntbG13_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_3.Location = New System.Drawing.Point(617, 437)
        Me.ntbG13_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG13_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_3.Name = "ntbG13_3"
        Me.ntbG13_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_3.TabIndex = 110
        Me.ntbG13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG13_4
        '
        Me.ntbG13_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_4.Location = New System.Drawing.Point(723, 437)
        Me.ntbG13_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG13_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_4.Name = "ntbG13_4"
        Me.ntbG13_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_4.TabIndex = 111
        Me.ntbG13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG13_5
        '
        Me.ntbG13_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_5.Location = New System.Drawing.Point(829, 437)
        Me.ntbG13_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG13_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_5.Name = "ntbG13_5"
        Me.ntbG13_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_5.TabIndex = 112
        Me.ntbG13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG13_total
        '
        Me.ntbG13_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG13_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG13_total.Location = New System.Drawing.Point(935, 437)
        Me.ntbG13_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG13_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG13_total.Name = "ntbG13_total"
        Me.ntbG13_total.ReadOnly = True
        Me.ntbG13_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG13_total.TabIndex = 113
        Me.ntbG13_total.TabStop = False
        Me.ntbG13_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_0
        '
        Me.ntbG14_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_0.Location = New System.Drawing.Point(299, 464)
        Me.ntbG14_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG14_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_0.Name = "ntbG14_0"
        Me.ntbG14_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_0.TabIndex = 115
        Me.ntbG14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_1
        '
        Me.ntbG14_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_1.Location = New System.Drawing.Point(405, 464)
        Me.ntbG14_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG14_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_1.Name = "ntbG14_1"
        Me.ntbG14_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_1.TabIndex = 116
        Me.ntbG14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_2
        '
        Me.ntbG14_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_2.Location = New System.Drawing.Point(511, 464)
        Me.ntbG14_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG14_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_2.Name = "ntbG14_2"
        Me.ntbG14_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_2.TabIndex = 117
        Me.ntbG14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_3
        '
        Me.ntbG14_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_3.Location = New System.Drawing.Point(617, 464)
        Me.ntbG14_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG14_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_3.Name = "ntbG14_3"
        Me.ntbG14_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_3.TabIndex = 118
        Me.ntbG14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_4
        '
        Me.ntbG14_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_4.Location = New System.Drawing.Point(723, 464)
        Me.ntbG14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG14_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_4.Name = "ntbG14_4"
        Me.ntbG14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_4.TabIndex = 119
        Me.ntbG14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_5
        '
        Me.ntbG14_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_5.Location = New System.Drawing.Point(829, 464)
        Me.ntbG14_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG14_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_5.Name = "ntbG14_5"
        Me.ntbG14_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_5.TabIndex = 120
        Me.ntbG14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG14_total
        '
        Me.ntbG14_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG14_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG14_total.Location = New System.Drawing.Point(935, 464)
        Me.ntbG14_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG14_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG14_total.Name = "ntbG14_total"
        Me.ntbG14_total.ReadOnly = True
        Me.ntbG14_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG14_total.TabIndex = 121
        Me.ntbG14_total.TabStop = False
        Me.ntbG14_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_0
        '
        Me.ntbG15_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_0.Location = New System.Drawing.Point(299, 491)
        Me.ntbG15_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG15_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_0.Name = "ntbG15_0"
        Me.ntbG15_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_0.TabIndex = 123
        Me.ntbG15_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_1
        '
        Me.ntbG15_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_1.Location = New System.Drawing.Point(405, 491)
        Me.ntbG15_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG15_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_1.Name = "ntbG15_1"
        Me.ntbG15_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_1.TabIndex = 124
        Me.ntbG15_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_2
        '
        Me.ntbG15_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_2.Location = New System.Drawing.Point(511, 491)
        Me.ntbG15_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG15_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_2.Name = "ntbG15_2"
        Me.ntbG15_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_2.TabIndex = 125
        Me.ntbG15_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_3
        '
        Me.ntbG15_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_3.Location = New System.Drawing.Point(617, 491)
        Me.ntbG15_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG15_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_3.Name = "ntbG15_3"
        Me.ntbG15_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_3.TabIndex = 126
        Me.ntbG15_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_4
        '
        Me.ntbG15_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_4.Location = New System.Drawing.Point(723, 491)
        Me.ntbG15_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG15_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_4.Name = "ntbG15_4"
        Me.ntbG15_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_4.TabIndex = 127
        Me.ntbG15_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_5
        '
        Me.ntbG15_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_5.Location = New System.Drawing.Point(829, 491)
        Me.ntbG15_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG15_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_5.Name = "ntbG15_5"
        Me.ntbG15_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_5.TabIndex = 128
        Me.ntbG15_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG15_total
        '
        Me.ntbG15_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG15_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG15_total.Location = New System.Drawing.Point(935, 491)
        Me.ntbG15_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG15_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG15_total.Name = "ntbG15_total"
        Me.ntbG15_total.ReadOnly = True
        Me.ntbG15_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG15_total.TabIndex = 129
        Me.ntbG15_total.TabStop = False
        Me.ntbG15_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_0
        '
        Me.ntbG16_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_0.Location = New System.Drawing.Point(299, 519)
        Me.ntbG16_0.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_0.Name = "ntbG16_0"
        Me.ntbG16_0.ReadOnly = True
        Me.ntbG16_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_0.TabIndex = 131
        Me.ntbG16_0.TabStop = False
        Me.ntbG16_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_1
        '
        Me.ntbG16_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_1.Location = New System.Drawing.Point(405, 519)
        Me.ntbG16_1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_1.Name = "ntbG16_1"
        Me.ntbG16_1.ReadOnly = True
        Me.ntbG16_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_1.TabIndex = 132
        Me.ntbG16_1.TabStop = False
        Me.ntbG16_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_2
        '
        Me.ntbG16_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_2.Location = New System.Drawing.Point(511, 519)
        Me.ntbG16_2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_2.Name = "ntbG16_2"
        Me.ntbG16_2.ReadOnly = True
        Me.ntbG16_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_2.TabIndex = 133
        Me.ntbG16_2.TabStop = False
        Me.ntbG16_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_3
        '
        Me.ntbG16_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_3.Location = New System.Drawing.Point(617, 519)
        Me.ntbG16_3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_3.Name = "ntbG16_3"
        Me.ntbG16_3.ReadOnly = True
        Me.ntbG16_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_3.TabIndex = 134
        Me.ntbG16_3.TabStop = False
        Me.ntbG16_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_4
        '
        Me.ntbG16_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_4.Location = New System.Drawing.Point(723, 519)
        Me.ntbG16_4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_4.Name = "ntbG16_4"
        Me.ntbG16_4.ReadOnly = True
        Me.ntbG16_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_4.TabIndex = 135
        Me.ntbG16_4.TabStop = False
        Me.ntbG16_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_5
        '
        Me.ntbG16_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_5.Location = New System.Drawing.Point(829, 519)
        Me.ntbG16_5.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_5.Name = "ntbG16_5"
        Me.ntbG16_5.ReadOnly = True
        Me.ntbG16_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_5.TabIndex = 136
        Me.ntbG16_5.TabStop = False
        Me.ntbG16_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG16_total
        '
        Me.ntbG16_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG16_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG16_total.Location = New System.Drawing.Point(935, 519)
        Me.ntbG16_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG16_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG16_total.Name = "ntbG16_total"
        Me.ntbG16_total.ReadOnly = True
        Me.ntbG16_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG16_total.TabIndex = 137
        Me.ntbG16_total.TabStop = False
        Me.ntbG16_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG21
        '
        Me.lnklblG21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG21.AutoSize = True
        Me.lnklblG21.BackColor = System.Drawing.SystemColors.Control
        Me.lnklblG21.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblG21.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG21.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG21.Location = New System.Drawing.Point(3, 656)
        Me.lnklblG21.Name = "lnklblG21"
        Me.lnklblG21.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG21.TabIndex = 170
        Me.lnklblG21.Text = "G21 Total payment of arrears, interest, penalty on Krishi Kalyan Cess G21=(G17+G1" & _
            "8+G19+G20)"
        Me.lnklblG21.UseCompatibleTextRendering = True
        '
        'lnklblG17
        '
        Me.lnklblG17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG17.AutoSize = True
        Me.lnklblG17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG17.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG17.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG17.Location = New System.Drawing.Point(3, 550)
        Me.lnklblG17.Name = "lnklblG17"
        Me.lnklblG17.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG17.TabIndex = 138
        Me.lnklblG17.Text = "G17 Arrears of Krishi Kalyan Cess paid in cash"
        Me.lnklblG17.UseCompatibleTextRendering = True
        '
        'lnklblG19
        '
        Me.lnklblG19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG19.AutoSize = True
        Me.lnklblG19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG19.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG19.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG19.Location = New System.Drawing.Point(3, 607)
        Me.lnklblG19.Name = "lnklblG19"
        Me.lnklblG19.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG19.TabIndex = 154
        Me.lnklblG19.Text = "G19 Interest on Krishi Kalyan Cess paid in cash"
        Me.lnklblG19.UseCompatibleTextRendering = True
        '
        'lnklblG18
        '
        Me.lnklblG18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG18.AutoSize = True
        Me.lnklblG18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG18.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG18.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG18.Location = New System.Drawing.Point(3, 572)
        Me.lnklblG18.Name = "lnklblG18"
        Me.lnklblG18.Size = New System.Drawing.Size(293, 30)
        Me.lnklblG18.TabIndex = 146
        Me.lnklblG18.Text = "G18 Arrears of Krishi Kalyan Cess paid by utilising Cenvat Credit"
        Me.lnklblG18.UseCompatibleTextRendering = True
        '
        'lnklblG20
        '
        Me.lnklblG20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG20.AutoSize = True
        Me.lnklblG20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblG20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblG20.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblG20.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG20.Location = New System.Drawing.Point(3, 634)
        Me.lnklblG20.Name = "lnklblG20"
        Me.lnklblG20.Size = New System.Drawing.Size(293, 17)
        Me.lnklblG20.TabIndex = 162
        Me.lnklblG20.Text = "G20 Penalty on Krishi Kalyan Cess paid in cash"
        Me.lnklblG20.UseCompatibleTextRendering = True
        '
        'ntbG17_0
        '
        Me.ntbG17_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_0.Location = New System.Drawing.Point(299, 548)
        Me.ntbG17_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG17_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_0.Name = "ntbG17_0"
        Me.ntbG17_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_0.TabIndex = 139
        Me.ntbG17_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_0
        '
        Me.ntbG18_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_0.Location = New System.Drawing.Point(299, 576)
        Me.ntbG18_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG18_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_0.Name = "ntbG18_0"
        Me.ntbG18_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_0.TabIndex = 147
        Me.ntbG18_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_0
        '
        Me.ntbG19_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_0.Location = New System.Drawing.Point(299, 605)
        Me.ntbG19_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG19_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_0.Name = "ntbG19_0"
        Me.ntbG19_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_0.TabIndex = 155
        Me.ntbG19_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_0
        '
        Me.ntbG20_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_0.Location = New System.Drawing.Point(299, 632)
        Me.ntbG20_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG20_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_0.Name = "ntbG20_0"
        Me.ntbG20_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_0.TabIndex = 163
        Me.ntbG20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_1
        '
        Me.ntbG20_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_1.Location = New System.Drawing.Point(405, 632)
        Me.ntbG20_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG20_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_1.Name = "ntbG20_1"
        Me.ntbG20_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_1.TabIndex = 164
        Me.ntbG20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_2
        '
        Me.ntbG20_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_2.Location = New System.Drawing.Point(511, 632)
        Me.ntbG20_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG20_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_2.Name = "ntbG20_2"
        Me.ntbG20_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_2.TabIndex = 165
        Me.ntbG20_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_3
        '
        Me.ntbG20_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_3.Location = New System.Drawing.Point(617, 632)
        Me.ntbG20_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG20_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_3.Name = "ntbG20_3"
        Me.ntbG20_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_3.TabIndex = 166
        Me.ntbG20_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_4
        '
        Me.ntbG20_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_4.Location = New System.Drawing.Point(723, 632)
        Me.ntbG20_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG20_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_4.Name = "ntbG20_4"
        Me.ntbG20_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_4.TabIndex = 167
        Me.ntbG20_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_5
        '
        Me.ntbG20_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_5.Location = New System.Drawing.Point(829, 632)
        Me.ntbG20_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG20_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_5.Name = "ntbG20_5"
        Me.ntbG20_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_5.TabIndex = 168
        Me.ntbG20_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_5
        '
        Me.ntbG19_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_5.Location = New System.Drawing.Point(829, 605)
        Me.ntbG19_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG19_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_5.Name = "ntbG19_5"
        Me.ntbG19_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_5.TabIndex = 160
        Me.ntbG19_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_5
        '
        Me.ntbG18_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_5.Location = New System.Drawing.Point(829, 576)
        Me.ntbG18_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG18_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_5.Name = "ntbG18_5"
        Me.ntbG18_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_5.TabIndex = 152
        Me.ntbG18_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG17_5
        '
        Me.ntbG17_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_5.Location = New System.Drawing.Point(829, 548)
        Me.ntbG17_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG17_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_5.Name = "ntbG17_5"
        Me.ntbG17_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_5.TabIndex = 144
        Me.ntbG17_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG17_4
        '
        Me.ntbG17_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_4.Location = New System.Drawing.Point(723, 548)
        Me.ntbG17_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG17_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_4.Name = "ntbG17_4"
        Me.ntbG17_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_4.TabIndex = 143
        Me.ntbG17_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_4
        '
        Me.ntbG18_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_4.Location = New System.Drawing.Point(723, 576)
        Me.ntbG18_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG18_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_4.Name = "ntbG18_4"
        Me.ntbG18_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_4.TabIndex = 151
        Me.ntbG18_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_4
        '
        Me.ntbG19_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_4.Location = New System.Drawing.Point(723, 605)
        Me.ntbG19_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG19_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_4.Name = "ntbG19_4"
        Me.ntbG19_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_4.TabIndex = 159
        Me.ntbG19_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_3
        '
        Me.ntbG19_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_3.Location = New System.Drawing.Point(617, 605)
        Me.ntbG19_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG19_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_3.Name = "ntbG19_3"
        Me.ntbG19_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_3.TabIndex = 158
        Me.ntbG19_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_3
        '
        Me.ntbG18_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_3.Location = New System.Drawing.Point(617, 576)
        Me.ntbG18_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG18_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_3.Name = "ntbG18_3"
        Me.ntbG18_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_3.TabIndex = 150
        Me.ntbG18_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG17_3
        '
        Me.ntbG17_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_3.Location = New System.Drawing.Point(617, 548)
        Me.ntbG17_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG17_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_3.Name = "ntbG17_3"
        Me.ntbG17_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_3.TabIndex = 142
        Me.ntbG17_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG17_2
        '
        Me.ntbG17_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_2.Location = New System.Drawing.Point(511, 548)
        Me.ntbG17_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG17_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_2.Name = "ntbG17_2"
        Me.ntbG17_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_2.TabIndex = 141
        Me.ntbG17_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_2
        '
        Me.ntbG18_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_2.Location = New System.Drawing.Point(511, 576)
        Me.ntbG18_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG18_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_2.Name = "ntbG18_2"
        Me.ntbG18_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_2.TabIndex = 149
        Me.ntbG18_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_2
        '
        Me.ntbG19_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_2.Location = New System.Drawing.Point(511, 605)
        Me.ntbG19_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG19_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_2.Name = "ntbG19_2"
        Me.ntbG19_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_2.TabIndex = 157
        Me.ntbG19_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_1
        '
        Me.ntbG19_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_1.Location = New System.Drawing.Point(405, 605)
        Me.ntbG19_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG19_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_1.MinimumSize = New System.Drawing.Size(103, 21)
    End Sub

End Class
