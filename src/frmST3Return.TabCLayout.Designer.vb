Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        '
        'ntbB2_24_0
        '
        Me.ntbB2_24_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_0.Name = "ntbB2_24_0"
        Me.ntbB2_24_0.ReadOnly = True
        Me.ntbB2_24_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_0.TabIndex = 188
        Me.ntbB2_24_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_1
        '
        Me.ntbB2_24_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_1.Location = New System.Drawing.Point(420, 885)
        Me.ntbB2_24_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_24_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_1.Name = "ntbB2_24_1"
        Me.ntbB2_24_1.ReadOnly = True
        Me.ntbB2_24_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_1.TabIndex = 189
        Me.ntbB2_24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_2
        '
        Me.ntbB2_24_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_2.Location = New System.Drawing.Point(523, 885)
        Me.ntbB2_24_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_24_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_2.Name = "ntbB2_24_2"
        Me.ntbB2_24_2.ReadOnly = True
        Me.ntbB2_24_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_2.TabIndex = 190
        Me.ntbB2_24_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_3
        '
        Me.ntbB2_24_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_3.Location = New System.Drawing.Point(626, 885)
        Me.ntbB2_24_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_24_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_3.Name = "ntbB2_24_3"
        Me.ntbB2_24_3.ReadOnly = True
        Me.ntbB2_24_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_3.TabIndex = 191
        Me.ntbB2_24_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_4
        '
        Me.ntbB2_24_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_4.Location = New System.Drawing.Point(729, 885)
        Me.ntbB2_24_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_24_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_4.Name = "ntbB2_24_4"
        Me.ntbB2_24_4.ReadOnly = True
        Me.ntbB2_24_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_4.TabIndex = 192
        Me.ntbB2_24_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_5
        '
        Me.ntbB2_24_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_5.Location = New System.Drawing.Point(832, 885)
        Me.ntbB2_24_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_24_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_5.Name = "ntbB2_24_5"
        Me.ntbB2_24_5.ReadOnly = True
        Me.ntbB2_24_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_5.TabIndex = 193
        Me.ntbB2_24_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_24_total
        '
        Me.ntbB2_24_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_24_total.Location = New System.Drawing.Point(935, 885)
        Me.ntbB2_24_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_24_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_total.Name = "ntbB2_24_total"
        Me.ntbB2_24_total.ReadOnly = True
        Me.ntbB2_24_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_24_total.TabIndex = 194
        Me.ntbB2_24_total.TabStop = False
        Me.ntbB2_24_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_25
        '
        Me.lnklblB2_25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_25.AutoSize = True
        Me.lnklblB2_25.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_25.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_25.Location = New System.Drawing.Point(3, 911)
        Me.lnklblB2_25.Name = "lnklblB2_25"
        Me.lnklblB2_25.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_25.TabIndex = 195
        Me.lnklblB2_25.Text = "B2.25 Krishi Kalyan Cess payable based on entries in slno B2.15"
        Me.lnklblB2_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_25.UseCompatibleTextRendering = True
        '
        'lnklblB2_26
        '
        Me.lnklblB2_26.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_26.AutoSize = True
        Me.lnklblB2_26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblB2_26.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_26.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_26.Location = New System.Drawing.Point(3, 941)
        Me.lnklblB2_26.Name = "lnklblB2_26"
        Me.lnklblB2_26.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_26.TabIndex = 203
        Me.lnklblB2_26.Text = "B2.26 Krishi Kalyan Cess payable based on entries in slno B2.16"
        Me.lnklblB2_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_26.UseCompatibleTextRendering = True
        '
        'lnklblB2_27
        '
        Me.lnklblB2_27.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_27.AutoSize = True
        Me.lnklblB2_27.BackColor = System.Drawing.SystemColors.Control
        Me.lnklblB2_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_27.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_27.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_27.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_27.Location = New System.Drawing.Point(3, 971)
        Me.lnklblB2_27.Name = "lnklblB2_27"
        Me.lnklblB2_27.Size = New System.Drawing.Size(310, 30)
        Me.lnklblB2_27.TabIndex = 211
        Me.lnklblB2_27.Text = "B2.27 Total Krishi Kalyan Cess payable" & Global.Microsoft.VisualBasic.ChrW(10) & "B2.27" & _
            " = ( B2.25 + B2.26 ) "
        Me.lnklblB2_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_27.UseCompatibleTextRendering = True
        '
        'ntbB2_25_0
        '
        Me.ntbB2_25_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_0.Location = New System.Drawing.Point(316, 915)
        Me.ntbB2_25_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_25_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_0.Name = "ntbB2_25_0"
        Me.ntbB2_25_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_0.TabIndex = 196
        Me.ntbB2_25_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_25_1
        '
        Me.ntbB2_25_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_1.Location = New System.Drawing.Point(420, 915)
        Me.ntbB2_25_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_25_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_1.Name = "ntbB2_25_1"
        Me.ntbB2_25_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_1.TabIndex = 197
        Me.ntbB2_25_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_25_2
        '
        Me.ntbB2_25_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_2.Location = New System.Drawing.Point(523, 915)
        Me.ntbB2_25_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_25_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_2.Name = "ntbB2_25_2"
        Me.ntbB2_25_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_2.TabIndex = 198
        Me.ntbB2_25_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_25_3
        '
        Me.ntbB2_25_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_3.Location = New System.Drawing.Point(626, 915)
        Me.ntbB2_25_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_25_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_3.Name = "ntbB2_25_3"
        Me.ntbB2_25_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_3.TabIndex = 199
        Me.ntbB2_25_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_25_4
        '
        Me.ntbB2_25_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_4.Location = New System.Drawing.Point(729, 915)
        Me.ntbB2_25_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_25_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_4.Name = "ntbB2_25_4"
        Me.ntbB2_25_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_4.TabIndex = 200
        Me.ntbB2_25_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_25_5
        '
        Me.ntbB2_25_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_5.Location = New System.Drawing.Point(832, 915)
        Me.ntbB2_25_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_25_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_5.Name = "ntbB2_25_5"
        Me.ntbB2_25_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_5.TabIndex = 201
        Me.ntbB2_25_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_25_total
        '
        Me.ntbB2_25_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_25_total.Location = New System.Drawing.Point(935, 915)
        Me.ntbB2_25_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_25_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_total.Name = "ntbB2_25_total"
        Me.ntbB2_25_total.ReadOnly = True
        Me.ntbB2_25_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_25_total.TabIndex = 202
        Me.ntbB2_25_total.TabStop = False
        Me.ntbB2_25_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_0
        '
        Me.ntbB2_26_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_0.Location = New System.Drawing.Point(316, 945)
        Me.ntbB2_26_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_26_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_0.Name = "ntbB2_26_0"
        Me.ntbB2_26_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_0.TabIndex = 204
        Me.ntbB2_26_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_1
        '
        Me.ntbB2_26_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_1.Location = New System.Drawing.Point(420, 945)
        Me.ntbB2_26_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_26_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_1.Name = "ntbB2_26_1"
        Me.ntbB2_26_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_1.TabIndex = 205
        Me.ntbB2_26_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_2
        '
        Me.ntbB2_26_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_2.Location = New System.Drawing.Point(523, 945)
        Me.ntbB2_26_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_26_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_2.Name = "ntbB2_26_2"
        Me.ntbB2_26_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_2.TabIndex = 206
        Me.ntbB2_26_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_3
        '
        Me.ntbB2_26_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_3.Location = New System.Drawing.Point(626, 945)
        Me.ntbB2_26_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_26_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_3.Name = "ntbB2_26_3"
        Me.ntbB2_26_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_3.TabIndex = 207
        Me.ntbB2_26_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_4
        '
        Me.ntbB2_26_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_4.Location = New System.Drawing.Point(729, 945)
        Me.ntbB2_26_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_26_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_4.Name = "ntbB2_26_4"
        Me.ntbB2_26_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_4.TabIndex = 208
        Me.ntbB2_26_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_5
        '
        Me.ntbB2_26_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_5.Location = New System.Drawing.Point(832, 945)
        Me.ntbB2_26_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_26_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_5.Name = "ntbB2_26_5"
        Me.ntbB2_26_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_5.TabIndex = 209
        Me.ntbB2_26_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_26_total
        '
        Me.ntbB2_26_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_26_total.Location = New System.Drawing.Point(935, 945)
        Me.ntbB2_26_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_26_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_total.Name = "ntbB2_26_total"
        Me.ntbB2_26_total.ReadOnly = True
        Me.ntbB2_26_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_26_total.TabIndex = 210
        Me.ntbB2_26_total.TabStop = False
        Me.ntbB2_26_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_0
        '
        Me.ntbB2_27_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_0.Location = New System.Drawing.Point(316, 975)
        Me.ntbB2_27_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_27_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_0.Name = "ntbB2_27_0"
        Me.ntbB2_27_0.ReadOnly = True
        Me.ntbB2_27_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_0.TabIndex = 212
        Me.ntbB2_27_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_1
        '
        Me.ntbB2_27_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_1.Location = New System.Drawing.Point(420, 975)
        Me.ntbB2_27_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_27_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_1.Name = "ntbB2_27_1"
        Me.ntbB2_27_1.ReadOnly = True
        Me.ntbB2_27_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_1.TabIndex = 213
        Me.ntbB2_27_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_2
        '
        Me.ntbB2_27_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_2.Location = New System.Drawing.Point(523, 975)
        Me.ntbB2_27_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_27_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_2.Name = "ntbB2_27_2"
        Me.ntbB2_27_2.ReadOnly = True
        Me.ntbB2_27_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_2.TabIndex = 214
        Me.ntbB2_27_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_3
        '
        Me.ntbB2_27_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_3.Location = New System.Drawing.Point(626, 975)
        Me.ntbB2_27_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_27_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_3.Name = "ntbB2_27_3"
        Me.ntbB2_27_3.ReadOnly = True
        Me.ntbB2_27_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_3.TabIndex = 215
        Me.ntbB2_27_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_4
        '
        Me.ntbB2_27_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_4.Location = New System.Drawing.Point(729, 975)
        Me.ntbB2_27_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_27_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_4.Name = "ntbB2_27_4"
        Me.ntbB2_27_4.ReadOnly = True
        Me.ntbB2_27_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_4.TabIndex = 216
        Me.ntbB2_27_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_5
        '
        Me.ntbB2_27_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_5.Location = New System.Drawing.Point(832, 975)
        Me.ntbB2_27_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_27_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_5.Name = "ntbB2_27_5"
        Me.ntbB2_27_5.ReadOnly = True
        Me.ntbB2_27_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_5.TabIndex = 217
        Me.ntbB2_27_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_27_total
        '
        Me.ntbB2_27_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbB2_27_total.Location = New System.Drawing.Point(935, 975)
        Me.ntbB2_27_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_27_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_total.Name = "ntbB2_27_total"
        Me.ntbB2_27_total.ReadOnly = True
        Me.ntbB2_27_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_27_total.TabIndex = 218
        Me.ntbB2_27_total.TabStop = False
        Me.ntbB2_27_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageC
        '
        Me.TabPageC.AutoScroll = True
        Me.TabPageC.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageC.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageC.Controls.Add(Me.TableLayoutPanelC)
        Me.TabPageC.Location = New System.Drawing.Point(4, 22)
        Me.TabPageC.Name = "TabPageC"
        Me.TabPageC.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageC.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageC.TabIndex = 4
        Me.TabPageC.Text = "C"
        '
        'TableLayoutPanelC
        '
        Me.TableLayoutPanelC.AutoSize = True
        Me.TableLayoutPanelC.ColumnCount = 8
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelC.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelC.Controls.Add(Me.dgvC4Challans, 0, 11)
        Me.TableLayoutPanelC.Controls.Add(Me.chkChallanC, 0, 9)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_0, 1, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_1, 2, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_2, 3, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_3, 4, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_4, 5, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_5, 6, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_Total, 7, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1, 2, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2, 3, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_3, 4, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_4, 5, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_5, 6, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_Total, 7, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_Total, 7, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_3, 0, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_5, 6, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_0, 1, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_4, 5, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_2, 0, 6)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_3, 4, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_1, 0, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_2, 3, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.lblTotalC, 7, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_1, 2, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.lblPeriodC, 0, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_0, 1, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.lblSixthC, 6, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblSecondC, 2, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblFifthC, 5, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblFirstC, 1, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblFourthC, 4, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.chkAdvanceSTax, 0, 1)
        Me.TableLayoutPanelC.Controls.Add(Me.lblThirdC, 3, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.chkPartC, 0, 0)
        Me.TableLayoutPanelC.Controls.Add(Me.ToolStripC1, 0, 10)
        Me.TableLayoutPanelC.Controls.Add(Me.ToolStripC2, 2, 10)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_1_1, 0, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_0, 1, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_1, 2, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_2, 3, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_3, 4, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_4, 5, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_5, 6, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1_total, 7, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_1_2, 0, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_0, 1, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_1, 2, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_2, 3, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_3, 4, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_4, 5, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_5, 6, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2_total, 7, 5)
        Me.TableLayoutPanelC.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelC.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelC.Name = "TableLayoutPanelC"
        Me.TableLayoutPanelC.RowCount = 14
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelC.Size = New System.Drawing.Size(1058, 308)
        Me.TableLayoutPanelC.TabIndex = 0
        '
        'dgvC4Challans
        '
        Me.dgvC4Challans.AllowUserToResizeColumns = False
        Me.dgvC4Challans.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvC4Challans.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvC4Challans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvC4Challans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvC4Challans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelC.SetColumnSpan(Me.dgvC4Challans, 8)
        Me.dgvC4Challans.ContextMenuStrip = Me.GridContextMenuStrip1
        Me.dgvC4Challans.Location = New System.Drawing.Point(0, 257)
        Me.dgvC4Challans.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.dgvC4Challans.Name = "dgvC4Challans"
        Me.dgvC4Challans.Size = New System.Drawing.Size(1058, 28)
        Me.dgvC4Challans.TabIndex = 52
        '
        'chkChallanC
        '
        Me.chkChallanC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkChallanC.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkChallanC.AutoCheck = False
        Me.chkChallanC.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelC.SetColumnSpan(Me.chkChallanC, 8)
        Me.chkChallanC.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkChallanC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChallanC.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkChallanC.Location = New System.Drawing.Point(0, 207)
        Me.chkChallanC.Margin = New System.Windows.Forms.Padding(0)
        Me.chkChallanC.Name = "chkChallanC"
        Me.chkChallanC.Size = New System.Drawing.Size(1058, 25)
        Me.chkChallanC.TabIndex = 50
        Me.chkChallanC.TabStop = False
        Me.chkChallanC.Text = "C4 Challan Nos. && Amount"
        Me.chkChallanC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkChallanC.UseVisualStyleBackColor = False
        '
        'ntbC2_0
        '
        Me.ntbC2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_0.Location = New System.Drawing.Point(337, 149)
        Me.ntbC2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_0.Name = "ntbC2_0"
        Me.ntbC2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_0.TabIndex = 35
        Me.ntbC2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_1
        '
        Me.ntbC2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_1.Location = New System.Drawing.Point(440, 149)
        Me.ntbC2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_1.Name = "ntbC2_1"
        Me.ntbC2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_1.TabIndex = 36
        Me.ntbC2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_2
        '
        Me.ntbC2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_2.Location = New System.Drawing.Point(543, 149)
        Me.ntbC2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_2.Name = "ntbC2_2"
        Me.ntbC2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_2.TabIndex = 37
        Me.ntbC2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_3
        '
        Me.ntbC2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_3.Location = New System.Drawing.Point(646, 149)
        Me.ntbC2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_3.Name = "ntbC2_3"
        Me.ntbC2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_3.TabIndex = 38
        Me.ntbC2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_4
        '
        Me.ntbC2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_4.Location = New System.Drawing.Point(749, 149)
        Me.ntbC2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_4.Name = "ntbC2_4"
        Me.ntbC2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_4.TabIndex = 39
        Me.ntbC2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_5
        '
        Me.ntbC2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_5.Location = New System.Drawing.Point(852, 149)
        Me.ntbC2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_5.Name = "ntbC2_5"
        Me.ntbC2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_5.TabIndex = 40
        Me.ntbC2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_Total
        '
        Me.ntbC2_Total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC2_Total.Location = New System.Drawing.Point(955, 149)
        Me.ntbC2_Total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_Total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_Total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_Total.Name = "ntbC2_Total"
        Me.ntbC2_Total.ReadOnly = True
        Me.ntbC2_Total.Size = New System.Drawing.Size(103, 21)
        Me.ntbC2_Total.TabIndex = 41
        Me.ntbC2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1
        '
        Me.ntbC1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_1.Location = New System.Drawing.Point(440, 68)
        Me.ntbC1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1.Name = "ntbC1_1"
        Me.ntbC1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_1.TabIndex = 12
        Me.ntbC1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2
        '
        Me.ntbC1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_2.Location = New System.Drawing.Point(543, 68)
        Me.ntbC1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2.Name = "ntbC1_2"
        Me.ntbC1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_2.TabIndex = 13
        Me.ntbC1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_3
        '
        Me.ntbC1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_3.Location = New System.Drawing.Point(646, 68)
        Me.ntbC1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_3.Name = "ntbC1_3"
        Me.ntbC1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_3.TabIndex = 14
        Me.ntbC1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_4
        '
        Me.ntbC1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_4.Location = New System.Drawing.Point(749, 68)
        Me.ntbC1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_4.Name = "ntbC1_4"
        Me.ntbC1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_4.TabIndex = 15
        Me.ntbC1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_5
        '
        Me.ntbC1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_5.Location = New System.Drawing.Point(852, 68)
        Me.ntbC1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_5.Name = "ntbC1_5"
        Me.ntbC1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_5.TabIndex = 16
        Me.ntbC1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_Total
        '
        Me.ntbC1_Total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_Total.Location = New System.Drawing.Point(955, 68)
        Me.ntbC1_Total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_Total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_Total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_Total.Name = "ntbC1_Total"
        Me.ntbC1_Total.ReadOnly = True
        Me.ntbC1_Total.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_Total.TabIndex = 17
        Me.ntbC1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC3_Total
        '
        Me.ntbC3_Total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_Total.Location = New System.Drawing.Point(955, 177)
        Me.ntbC3_Total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_Total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_Total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_Total.Name = "ntbC3_Total"
        Me.ntbC3_Total.ReadOnly = True
        Me.ntbC3_Total.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_Total.TabIndex = 49
        Me.ntbC3_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_3
        '
        Me.lnklblC_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_3.AutoSize = True
        Me.lnklblC_3.BackColor = System.Drawing.SystemColors.Control
        Me.lnklblC_3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblC_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_3.Location = New System.Drawing.Point(3, 173)
        Me.lnklblC_3.Name = "lnklblC_3"
        Me.lnklblC_3.Size = New System.Drawing.Size(331, 30)
        Me.lnklblC_3.TabIndex = 42
        Me.lnklblC_3.Text = "C3 Amount of Secondary && Higher Education Cess deposited in advance"
        Me.lnklblC_3.UseCompatibleTextRendering = True
        '
        'ntbC3_5
        '
        Me.ntbC3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_5.Location = New System.Drawing.Point(852, 177)
        Me.ntbC3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_5.Name = "ntbC3_5"
        Me.ntbC3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_5.TabIndex = 48
        Me.ntbC3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_0
        '
        Me.ntbC1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC1_0.Location = New System.Drawing.Point(337, 68)
        Me.ntbC1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_0.Name = "ntbC1_0"
        Me.ntbC1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbC1_0.TabIndex = 11
        Me.ntbC1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC3_4
        '
        Me.ntbC3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbC3_4.Location = New System.Drawing.Point(749, 177)
        Me.ntbC3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_4.Name = "ntbC3_4"
        Me.ntbC3_4.Size = New System.Drawing.Size(103, 21)
    End Sub

End Class
