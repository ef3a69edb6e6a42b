Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.ntbi2_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_5.Name = "ntbi2_6_5"
        Me.ntbi2_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_5.TabIndex = 245
        Me.ntbi2_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_6_4
        '
        Me.ntbi2_6_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_6_4.Location = New System.Drawing.Point(701, 1355)
        Me.ntbi2_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_4.Name = "ntbi2_6_4"
        Me.ntbi2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_4.TabIndex = 237
        Me.ntbi2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_6_3
        '
        Me.ntbi2_6_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_6_3.Location = New System.Drawing.Point(598, 1355)
        Me.ntbi2_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_3.Name = "ntbi2_6_3"
        Me.ntbi2_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_3.TabIndex = 229
        Me.ntbi2_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_5
        '
        Me.ntbi2_7_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_5.Location = New System.Drawing.Point(804, 1397)
        Me.ntbi2_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_5.Name = "ntbi2_7_5"
        Me.ntbi2_7_5.ReadOnly = True
        Me.ntbi2_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_5.TabIndex = 246
        Me.ntbi2_7_5.TabStop = False
        Me.ntbi2_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_5
        '
        Me.ntbi2_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbi2_5_5.Location = New System.Drawing.Point(804, 1321)
        Me.ntbi2_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_5.Name = "ntbi2_5_5"
        Me.ntbi2_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_5.TabIndex = 244
        Me.ntbi2_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_4
        '
        Me.ntbi2_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbi2_5_4.Location = New System.Drawing.Point(701, 1321)
        Me.ntbi2_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_4.Name = "ntbi2_5_4"
        Me.ntbi2_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_4.TabIndex = 236
        Me.ntbi2_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_2
        '
        Me.ntbi2_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbi2_5_2.Location = New System.Drawing.Point(495, 1321)
        Me.ntbi2_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_2.Name = "ntbi2_5_2"
        Me.ntbi2_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_2.TabIndex = 220
        Me.ntbi2_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_1
        '
        Me.ntbi2_5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbi2_5_1.Location = New System.Drawing.Point(392, 1321)
        Me.ntbi2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_1.Name = "ntbi2_5_1"
        Me.ntbi2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_1.TabIndex = 212
        Me.ntbi2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_0
        '
        Me.ntbi2_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbi2_5_0.Location = New System.Drawing.Point(289, 1321)
        Me.ntbi2_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_0.Name = "ntbi2_5_0"
        Me.ntbi2_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_0.TabIndex = 204
        Me.ntbi2_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_0
        '
        Me.ntbi2_4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_4_0.Location = New System.Drawing.Point(289, 1295)
        Me.ntbi2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_0.Name = "ntbi2_4_0"
        Me.ntbi2_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_0.TabIndex = 203
        Me.ntbi2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_1
        '
        Me.ntbi2_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_3_1.Location = New System.Drawing.Point(392, 1269)
        Me.ntbi2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_1.Name = "ntbi2_3_1"
        Me.ntbi2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_1.TabIndex = 210
        Me.ntbi2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_1
        '
        Me.ntbi2_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_4_1.Location = New System.Drawing.Point(392, 1295)
        Me.ntbi2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_1.Name = "ntbi2_4_1"
        Me.ntbi2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_1.TabIndex = 211
        Me.ntbi2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_0
        '
        Me.ntbi2_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_3_0.Location = New System.Drawing.Point(289, 1269)
        Me.ntbi2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_0.Name = "ntbi2_3_0"
        Me.ntbi2_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_0.TabIndex = 202
        Me.ntbi2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_0
        '
        Me.ntbi2_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_2_0.Location = New System.Drawing.Point(289, 1243)
        Me.ntbi2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_0.Name = "ntbi2_2_0"
        Me.ntbi2_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_0.TabIndex = 201
        Me.ntbi2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_0
        '
        Me.ntbi2_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_1_0.Location = New System.Drawing.Point(289, 1217)
        Me.ntbi2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_0.Name = "ntbi2_1_0"
        Me.ntbi2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_0.TabIndex = 200
        Me.ntbi2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_2
        '
        Me.ntbi2_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_4_2.Location = New System.Drawing.Point(495, 1295)
        Me.ntbi2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_2.Name = "ntbi2_4_2"
        Me.ntbi2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_2.TabIndex = 219
        Me.ntbi2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_5
        '
        Me.ntbi2_3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_3_5.Location = New System.Drawing.Point(804, 1269)
        Me.ntbi2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_5.Name = "ntbi2_3_5"
        Me.ntbi2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_5.TabIndex = 242
        Me.ntbi2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_3
        '
        Me.ntbi2_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_4_3.Location = New System.Drawing.Point(598, 1295)
        Me.ntbi2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_3.Name = "ntbi2_4_3"
        Me.ntbi2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_3.TabIndex = 227
        Me.ntbi2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_4
        '
        Me.ntbi2_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_4_4.Location = New System.Drawing.Point(701, 1295)
        Me.ntbi2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_4.Name = "ntbi2_4_4"
        Me.ntbi2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_4.TabIndex = 235
        Me.ntbi2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_4
        '
        Me.ntbi2_3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_3_4.Location = New System.Drawing.Point(701, 1269)
        Me.ntbi2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_4.Name = "ntbi2_3_4"
        Me.ntbi2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_4.TabIndex = 234
        Me.ntbi2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_4_5
        '
        Me.ntbi2_4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_4_5.Location = New System.Drawing.Point(804, 1295)
        Me.ntbi2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_5.Name = "ntbi2_4_5"
        Me.ntbi2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_4_5.TabIndex = 243
        Me.ntbi2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_1
        '
        Me.ntbi2_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_2_1.Location = New System.Drawing.Point(392, 1243)
        Me.ntbi2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_1.Name = "ntbi2_2_1"
        Me.ntbi2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_1.TabIndex = 209
        Me.ntbi2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_3
        '
        Me.ntbi2_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_3_3.Location = New System.Drawing.Point(598, 1269)
        Me.ntbi2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_3.Name = "ntbi2_3_3"
        Me.ntbi2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_3.TabIndex = 226
        Me.ntbi2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_1
        '
        Me.ntbi2_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_1_1.Location = New System.Drawing.Point(392, 1217)
        Me.ntbi2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_1.Name = "ntbi2_1_1"
        Me.ntbi2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_1.TabIndex = 208
        Me.ntbi2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_3_2
        '
        Me.ntbi2_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_3_2.Location = New System.Drawing.Point(495, 1269)
        Me.ntbi2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_2.Name = "ntbi2_3_2"
        Me.ntbi2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_3_2.TabIndex = 218
        Me.ntbi2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_5
        '
        Me.ntbi1_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi1_1_5.Location = New System.Drawing.Point(804, 1171)
        Me.ntbi1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_5.Name = "ntbi1_1_5"
        Me.ntbi1_1_5.ReadOnly = True
        Me.ntbi1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_5.TabIndex = 239
        Me.ntbi1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_3
        '
        Me.ntbi1_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi1_1_3.Location = New System.Drawing.Point(598, 1171)
        Me.ntbi1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_3.Name = "ntbi1_1_3"
        Me.ntbi1_1_3.ReadOnly = True
        Me.ntbi1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_3.TabIndex = 223
        Me.ntbi1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_4
        '
        Me.ntbi2_2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_2_4.Location = New System.Drawing.Point(701, 1243)
        Me.ntbi2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_4.Name = "ntbi2_2_4"
        Me.ntbi2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_4.TabIndex = 233
        Me.ntbi2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_2
        '
        Me.ntbi2_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_2_2.Location = New System.Drawing.Point(495, 1243)
        Me.ntbi2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_2.Name = "ntbi2_2_2"
        Me.ntbi2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_2.TabIndex = 217
        Me.ntbi2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_3
        '
        Me.ntbi2_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_1_3.Location = New System.Drawing.Point(598, 1217)
        Me.ntbi2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_3.Name = "ntbi2_1_3"
        Me.ntbi2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_3.TabIndex = 224
        Me.ntbi2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_3
        '
        Me.ntbi2_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_2_3.Location = New System.Drawing.Point(598, 1243)
        Me.ntbi2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_3.Name = "ntbi2_2_3"
        Me.ntbi2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_3.TabIndex = 225
        Me.ntbi2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_5
        '
        Me.ntbi2_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_1_5.Location = New System.Drawing.Point(804, 1217)
        Me.ntbi2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_5.Name = "ntbi2_1_5"
        Me.ntbi2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_5.TabIndex = 240
        Me.ntbi2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_2
        '
        Me.ntbi1_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi1_1_2.Location = New System.Drawing.Point(495, 1171)
        Me.ntbi1_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_2.Name = "ntbi1_1_2"
        Me.ntbi1_1_2.ReadOnly = True
        Me.ntbi1_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_2.TabIndex = 215
        Me.ntbi1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_2_5
        '
        Me.ntbi2_2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_2_5.Location = New System.Drawing.Point(804, 1243)
        Me.ntbi2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_5.Name = "ntbi2_2_5"
        Me.ntbi2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_2_5.TabIndex = 241
        Me.ntbi2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_1_4
        '
        Me.ntbi2_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_1_4.Location = New System.Drawing.Point(701, 1217)
        Me.ntbi2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_4.Name = "ntbi2_1_4"
        Me.ntbi2_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_4.TabIndex = 232
        Me.ntbi2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_1
        '
        Me.ntbi1_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi1_1_1.Location = New System.Drawing.Point(392, 1171)
        Me.ntbi1_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_1.Name = "ntbi1_1_1"
        Me.ntbi1_1_1.ReadOnly = True
        Me.ntbi1_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_1.TabIndex = 207
        Me.ntbi1_1_1.TabStop = False
        Me.ntbi1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl321
        '
        Me.lnklbl321.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl321.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl321, 2)
        Me.lnklbl321.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl321.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl321.Location = New System.Drawing.Point(3, 1172)
        Me.lnklbl321.Name = "lnklbl321"
        Me.lnklbl321.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl321.TabIndex = 190
        Me.lnklbl321.Text = "I 3.2.1 Opening Balance of Education Cess"
        Me.lnklbl321.UseCompatibleTextRendering = True
        '
        'ntbi2_1_2
        '
        Me.ntbi2_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_1_2.Location = New System.Drawing.Point(495, 1217)
        Me.ntbi2_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_2.Name = "ntbi2_1_2"
        Me.ntbi2_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_1_2.TabIndex = 216
        Me.ntbi2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_0
        '
        Me.ntbi1_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi1_1_0.Location = New System.Drawing.Point(289, 1171)
        Me.ntbi1_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_0.Name = "ntbi1_1_0"
        Me.ntbi1_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_0.TabIndex = 199
        Me.ntbi1_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkI32Desc
        '
        Me.chkI32Desc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI32Desc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI32Desc.AutoCheck = False
        Me.chkI32Desc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI32Desc, 8)
        Me.chkI32Desc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI32Desc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI32Desc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI32Desc.Location = New System.Drawing.Point(0, 1148)
        Me.chkI32Desc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI32Desc.Name = "chkI32Desc"
        Me.chkI32Desc.Size = New System.Drawing.Size(913, 20)
        Me.chkI32Desc.TabIndex = 189
        Me.chkI32Desc.TabStop = False
        Me.chkI32Desc.Text = "DETAILS OF CENVAT CREDIT OF EDUCATION CESS TAKEN & UTILISATION THEREOF"
        Me.chkI32Desc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI32Desc.UseVisualStyleBackColor = False
        '
        'chkI32
        '
        Me.chkI32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI32.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI32.AutoCheck = False
        Me.chkI32.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI32, 8)
        Me.chkI32.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI32.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI32.Location = New System.Drawing.Point(0, 1128)
        Me.chkI32.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI32.Name = "chkI32"
        Me.chkI32.Size = New System.Drawing.Size(913, 20)
        Me.chkI32.TabIndex = 188
        Me.chkI32.TabStop = False
        Me.chkI32.Text = "I 3.2 CENVAT CREDIT TAKEN AND UTILIZED"
        Me.chkI32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI32.UseVisualStyleBackColor = False
        '
        'ntb4_0
        '
        Me.ntb4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb4_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_0.Location = New System.Drawing.Point(289, 1103)
        Me.ntb4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_0.Name = "ntb4_0"
        Me.ntb4_0.ReadOnly = True
        Me.ntb4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_0.TabIndex = 137
        Me.ntb4_0.TabStop = False
        Me.ntb4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_0
        '
        Me.ntb3_9_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_9_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_0.Location = New System.Drawing.Point(289, 1067)
        Me.ntb3_9_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_0.Name = "ntb3_9_0"
        Me.ntb3_9_0.ReadOnly = True
        Me.ntb3_9_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_0.TabIndex = 136
        Me.ntb3_9_0.TabStop = False
        Me.ntb3_9_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_1
        '
        Me.ntb4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb4_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_1.Location = New System.Drawing.Point(392, 1103)
        Me.ntb4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_1.Name = "ntb4_1"
        Me.ntb4_1.ReadOnly = True
        Me.ntb4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_1.TabIndex = 147
        Me.ntb4_1.TabStop = False
        Me.ntb4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_2
        '
        Me.ntb4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb4_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_2.Location = New System.Drawing.Point(495, 1103)
        Me.ntb4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_2.Name = "ntb4_2"
        Me.ntb4_2.ReadOnly = True
        Me.ntb4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_2.TabIndex = 157
        Me.ntb4_2.TabStop = False
        Me.ntb4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_3
        '
        Me.ntb4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb4_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_3.Location = New System.Drawing.Point(598, 1103)
        Me.ntb4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_3.Name = "ntb4_3"
        Me.ntb4_3.ReadOnly = True
        Me.ntb4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_3.TabIndex = 167
        Me.ntb4_3.TabStop = False
        Me.ntb4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_4
        '
        Me.ntb4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_4.Location = New System.Drawing.Point(701, 1103)
        Me.ntb4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_4.Name = "ntb4_4"
        Me.ntb4_4.ReadOnly = True
        Me.ntb4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_4.TabIndex = 177
        Me.ntb4_4.TabStop = False
        Me.ntb4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_4
        '
        Me.ntb3_9_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_9_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_4.Location = New System.Drawing.Point(701, 1067)
        Me.ntb3_9_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_4.Name = "ntb3_9_4"
        Me.ntb3_9_4.ReadOnly = True
        Me.ntb3_9_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_4.TabIndex = 176
        Me.ntb3_9_4.TabStop = False
        Me.ntb3_9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_3
        '
        Me.ntb3_9_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_9_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_3.Location = New System.Drawing.Point(598, 1067)
        Me.ntb3_9_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_3.Name = "ntb3_9_3"
        Me.ntb3_9_3.ReadOnly = True
        Me.ntb3_9_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_3.TabIndex = 166
        Me.ntb3_9_3.TabStop = False
        Me.ntb3_9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_2
        '
        Me.ntb3_9_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_9_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_2.Location = New System.Drawing.Point(495, 1067)
        Me.ntb3_9_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_2.Name = "ntb3_9_2"
        Me.ntb3_9_2.ReadOnly = True
        Me.ntb3_9_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_2.TabIndex = 156
        Me.ntb3_9_2.TabStop = False
        Me.ntb3_9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_9_5
        '
        Me.ntb3_9_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_9_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb3_9_5.Location = New System.Drawing.Point(804, 1067)
        Me.ntb3_9_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_9_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_9_5.Name = "ntb3_9_5"
        Me.ntb3_9_5.ReadOnly = True
        Me.ntb3_9_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_9_5.TabIndex = 186
        Me.ntb3_9_5.TabStop = False
        Me.ntb3_9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb4_5
        '
        Me.ntb4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb4_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb4_5.Location = New System.Drawing.Point(804, 1103)
        Me.ntb4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb4_5.Name = "ntb4_5"
        Me.ntb4_5.ReadOnly = True
        Me.ntb4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb4_5.TabIndex = 187
        Me.ntb4_5.TabStop = False
        Me.ntb4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tlp3_1_3_8
        '
        Me.tlp3_1_3_8.AutoSize = True
        Me.tlp3_1_3_8.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3_1_3_8, 2)
        Me.tlp3_1_3_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_3_8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_3_8.Controls.Add(Me.lnklbl38, 0, 0)
        Me.tlp3_1_3_8.Controls.Add(Me.txtI31OtherCreditUtilized, 1, 0)
        Me.tlp3_1_3_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3_1_3_8.Location = New System.Drawing.Point(0, 1014)
        Me.tlp3_1_3_8.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3_1_3_8.Name = "tlp3_1_3_8"
        Me.tlp3_1_3_8.RowCount = 1
        Me.tlp3_1_3_8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3_1_3_8.Size = New System.Drawing.Size(289, 42)
        Me.tlp3_1_3_8.TabIndex = 125
        '
        'lnklbl38
        '
        Me.lnklbl38.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl38.AutoSize = True
        Me.lnklbl38.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl38.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl38.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl38.Name = "lnklbl38"
        Me.lnklbl38.Size = New System.Drawing.Size(138, 42)
        Me.lnklbl38.TabIndex = 0
        Me.lnklbl38.Text = "I 3.1.3.8 for any other payments/ adjustments/ reversal (please specify)"
        Me.lnklbl38.UseCompatibleTextRendering = True
        '
        'txtI31OtherCreditUtilized
        '
        Me.txtI31OtherCreditUtilized.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI31OtherCreditUtilized.Location = New System.Drawing.Point(147, 11)
        Me.txtI31OtherCreditUtilized.Name = "txtI31OtherCreditUtilized"
        Me.txtI31OtherCreditUtilized.Size = New System.Drawing.Size(139, 20)
        Me.txtI31OtherCreditUtilized.TabIndex = 1
        '
        'ntb3_8_5
        '
        Me.ntb3_8_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_8_5.Location = New System.Drawing.Point(804, 1025)
        Me.ntb3_8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_8_5.Name = "ntb3_8_5"
        Me.ntb3_8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_8_5.TabIndex = 185
        Me.ntb3_8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl40
        '
        Me.lnklbl40.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl40.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl40, 2)
        Me.lnklbl40.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl40.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl40.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl40.Location = New System.Drawing.Point(3, 1098)
        Me.lnklbl40.Name = "lnklbl40"
        Me.lnklbl40.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl40.TabIndex = 127
        Me.lnklbl40.Text = "I 3.1.4 Closing Balance of CENVAT credit " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.1.4 = { (I 3.1.1 + I 3.1.2.7) - I 3.1.3.9 }"
        Me.lnklbl40.UseCompatibleTextRendering = True
        '
        'lnklbl39
        '
        Me.lnklbl39.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl39.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl39, 2)
        Me.lnklbl39.ForeColor = System.Drawing.Color.DarkRed

    End Sub

End Class
