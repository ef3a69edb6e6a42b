Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        '
        'ntb2_6_4
        '
        Me.ntb2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb2_6_4.Name = "ntb2_6_4"
        Me.ntb2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb2_6_4.TabIndex = 107
        Me.ntb2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb3_6_2
        '
        Me.ntb3_6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb3_6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntb3_6_2.Location = New System.Drawing.Point(495, 961)
        Me.ntb3_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb3_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb3_6_2.Name = "ntb3_6_2"
        Me.ntb3_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb3_6_2.TabIndex = 153
        Me.ntb3_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi1_1_4
        '
        Me.ntbi1_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi1_1_4.Location = New System.Drawing.Point(701, 1171)
        Me.ntbi1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_4.Name = "ntbi1_1_4"
        Me.ntbi1_1_4.ReadOnly = True
        Me.ntbi1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi1_1_4.TabIndex = 231
        Me.ntbi1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_5_3
        '
        Me.ntbi2_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbi2_5_3.Location = New System.Drawing.Point(598, 1321)
        Me.ntbi2_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_3.Name = "ntbi2_5_3"
        Me.ntbi2_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_5_3.TabIndex = 228
        Me.ntbi2_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl322
        '
        Me.lnklbl322.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl322.AutoSize = True
        Me.lnklbl322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl322, 8)
        Me.lnklbl322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl322.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl322.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl322.Location = New System.Drawing.Point(3, 1194)
        Me.lnklbl322.Name = "lnklbl322"
        Me.lnklbl322.Size = New System.Drawing.Size(907, 20)
        Me.lnklbl322.TabIndex = 191
        Me.lnklbl322.Text = "I 3.2.2 Credit of Education Cess taken"
        Me.lnklbl322.UseCompatibleTextRendering = True
        '
        'lnklbl3221
        '
        Me.lnklbl3221.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3221.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3221, 2)
        Me.lnklbl3221.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3221.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3221.Location = New System.Drawing.Point(3, 1218)
        Me.lnklbl3221.Name = "lnklbl3221"
        Me.lnklbl3221.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3221.TabIndex = 192
        Me.lnklbl3221.Text = "I 3.2.2.1 on inputs"
        Me.lnklbl3221.UseCompatibleTextRendering = True
        '
        'lnklbl3222
        '
        Me.lnklbl3222.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3222.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3222, 2)
        Me.lnklbl3222.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3222.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3222.Location = New System.Drawing.Point(3, 1244)
        Me.lnklbl3222.Name = "lnklbl3222"
        Me.lnklbl3222.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3222.TabIndex = 193
        Me.lnklbl3222.Text = "I 3.2.2.2 on capital goods  "
        Me.lnklbl3222.UseCompatibleTextRendering = True
        '
        'lnklbl3223
        '
        Me.lnklbl3223.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3223.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3223, 2)
        Me.lnklbl3223.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3223.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3223.Location = New System.Drawing.Point(3, 1270)
        Me.lnklbl3223.Name = "lnklbl3223"
        Me.lnklbl3223.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3223.TabIndex = 194
        Me.lnklbl3223.Text = "I 3.2.2.3 on input services received directly"
        Me.lnklbl3223.UseCompatibleTextRendering = True
        '
        'lnklbl3224
        '
        Me.lnklbl3224.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3224.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3224, 2)
        Me.lnklbl3224.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3224.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3224.Location = New System.Drawing.Point(3, 1296)
        Me.lnklbl3224.Name = "lnklbl3224"
        Me.lnklbl3224.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3224.TabIndex = 195
        Me.lnklbl3224.Text = "I 3.2.2.4 as received from Input Service Distributor"
        Me.lnklbl3224.UseCompatibleTextRendering = True
        '
        'lnklbl3225
        '
        Me.lnklbl3225.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3225.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3225, 2)
        Me.lnklbl3225.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3225.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3225.Location = New System.Drawing.Point(3, 1322)
        Me.lnklbl3225.Name = "lnklbl3225"
        Me.lnklbl3225.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3225.TabIndex = 196
        Me.lnklbl3225.Text = "I 3.2.2.5 from inter unit transfer by a LTU"
        Me.lnklbl3225.UseCompatibleTextRendering = True
        '
        'ntbi2_6_2
        '
        Me.ntbi2_6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_6_2.Location = New System.Drawing.Point(495, 1355)
        Me.ntbi2_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_2.Name = "ntbi2_6_2"
        Me.ntbi2_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_6_2.TabIndex = 221
        Me.ntbi2_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi2_7_3
        '
        Me.ntbi2_7_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi2_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi2_7_3.Location = New System.Drawing.Point(598, 1397)
        Me.ntbi2_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi2_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_3.Name = "ntbi2_7_3"
        Me.ntbi2_7_3.ReadOnly = True
        Me.ntbi2_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbi2_7_3.TabIndex = 230
        Me.ntbi2_7_3.TabStop = False
        Me.ntbi2_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_5
        '
        Me.ntbi3_2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi3_2_5.Location = New System.Drawing.Point(804, 1489)
        Me.ntbi3_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_5.Name = "ntbi3_2_5"
        Me.ntbi3_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_5.TabIndex = 285
        Me.ntbi3_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_2_1
        '
        Me.ntbi3_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi3_2_1.Location = New System.Drawing.Point(392, 1489)
        Me.ntbi3_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_1.Name = "ntbi3_2_1"
        Me.ntbi3_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_2_1.TabIndex = 261
        Me.ntbi3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbi3_4_1
        '
        Me.ntbi3_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi3_4_1.Location = New System.Drawing.Point(392, 1557)
        Me.ntbi3_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_1.Name = "ntbi3_4_1"
        Me.ntbi3_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_4_1.TabIndex = 263
        Me.ntbi3_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl324
        '
        Me.lnklbl324.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl324.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl324, 2)
        Me.lnklbl324.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl324.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl324.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl324.Location = New System.Drawing.Point(3, 1618)
        Me.lnklbl324.Name = "lnklbl324"
        Me.lnklbl324.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl324.TabIndex = 253
        Me.lnklbl324.Text = "I 3.2.4 Closing Balance of Education Cess" & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.2.4 = [( I 3.2.1 + I 3.2.2.7 )" & _
            " - I 3.2.3.5]"
        Me.lnklbl324.UseCompatibleTextRendering = True
        '
        'lnklbl3235
        '
        Me.lnklbl3235.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3235.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3235, 2)
        Me.lnklbl3235.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3235.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3235.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3235.Location = New System.Drawing.Point(3, 1588)
        Me.lnklbl3235.Name = "lnklbl3235"
        Me.lnklbl3235.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl3235.TabIndex = 252
        Me.lnklbl3235.Text = "I 3.2.3.5 Total credit of Education Cess utilised " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.2.3.5 = (I 3.2.3.1 +" & _
            " I 3.2.3.2 + I 3.2.3.3 + I 3.2.3.4)"
        Me.lnklbl3235.UseCompatibleTextRendering = True
        '
        'ntbi3_5_2
        '
        Me.ntbi3_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbi3_5_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi3_5_2.Location = New System.Drawing.Point(495, 1593)
        Me.ntbi3_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi3_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_2.Name = "ntbi3_5_2"
        Me.ntbi3_5_2.ReadOnly = True
        Me.ntbi3_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbi3_5_2.TabIndex = 270
        Me.ntbi3_5_2.TabStop = False
        Me.ntbi3_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_2_4
        '
        Me.ntbj2_2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_2_4.Location = New System.Drawing.Point(701, 1763)
        Me.ntbj2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_4.Name = "ntbj2_2_4"
        Me.ntbj2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_4.TabIndex = 335
        Me.ntbj2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_3
        '
        Me.ntbj2_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_4_3.Location = New System.Drawing.Point(598, 1815)
        Me.ntbj2_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_3.Name = "ntbj2_4_3"
        Me.ntbj2_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_3.TabIndex = 329
        Me.ntbj2_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_5
        '
        Me.ntbj2_4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_4_5.Location = New System.Drawing.Point(804, 1815)
        Me.ntbj2_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_5.Name = "ntbj2_4_5"
        Me.ntbj2_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_5.TabIndex = 345
        Me.ntbj2_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_0
        '
        Me.ntbj2_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_5_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj2_5_0.Location = New System.Drawing.Point(289, 1841)
        Me.ntbj2_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_0.Name = "ntbj2_5_0"
        Me.ntbj2_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_0.TabIndex = 306
        Me.ntbj2_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3331
        '
        Me.lnklbl3331.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3331.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3331, 2)
        Me.lnklbl3331.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3331.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3331.Location = New System.Drawing.Point(3, 1962)
        Me.lnklbl3331.Name = "lnklbl3331"
        Me.lnklbl3331.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3331.TabIndex = 350
        Me.lnklbl3331.Text = "I 3.3.3.1 for payment of SHEC on goods && services"
        Me.lnklbl3331.UseCompatibleTextRendering = True
        '
        'lnklbl3336
        '
        Me.lnklbl3336.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3336.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3336, 2)
        Me.lnklbl3336.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3336.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3336.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3336.Location = New System.Drawing.Point(3, 2124)
        Me.lnklbl3336.Name = "lnklbl3336"
        Me.lnklbl3336.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl3336.TabIndex = 355
        Me.lnklbl3336.Text = "I 3.3.3.5 Total credit of SHEC utilised " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.3.3.5 = (I 3.3.3.1 + I 3.3.3.2" & _
            " + I 3.3.3.3 + I 3.3.3.4)"
        Me.lnklbl3336.UseCompatibleTextRendering = True
        '
        'ntbj3_1_0
        '
        Me.ntbj3_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_1_0.Location = New System.Drawing.Point(289, 1961)
        Me.ntbj3_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_0.Name = "ntbj3_1_0"
        Me.ntbj3_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_0.TabIndex = 356
        Me.ntbj3_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_1
        '
        Me.ntbj3_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_1_1.Location = New System.Drawing.Point(392, 1961)
        Me.ntbj3_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_1.Name = "ntbj3_1_1"
        Me.ntbj3_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_1.TabIndex = 362
        Me.ntbj3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_2
        '
        Me.ntbj3_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_1_2.Location = New System.Drawing.Point(495, 1961)
        Me.ntbj3_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_2.Name = "ntbj3_1_2"
        Me.ntbj3_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_2.TabIndex = 368
        Me.ntbj3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_3
        '
        Me.ntbj3_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_1_3.Location = New System.Drawing.Point(598, 1961)
        Me.ntbj3_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_3.Name = "ntbj3_1_3"
        Me.ntbj3_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_3.TabIndex = 374
        Me.ntbj3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_4
        '
        Me.ntbj3_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_1_4.Location = New System.Drawing.Point(701, 1961)
        Me.ntbj3_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_4.Name = "ntbj3_1_4"
        Me.ntbj3_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_4.TabIndex = 380
        Me.ntbj3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_1_5
        '
        Me.ntbj3_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_1_5.Location = New System.Drawing.Point(804, 1961)
        Me.ntbj3_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_5.Name = "ntbj3_1_5"
        Me.ntbj3_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_1_5.TabIndex = 386
        Me.ntbj3_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_5
        '
        Me.ntbj3_2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_2_5.Location = New System.Drawing.Point(804, 1995)
        Me.ntbj3_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_5.Name = "ntbj3_2_5"
        Me.ntbj3_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_5.TabIndex = 387
        Me.ntbj3_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_4
        '
        Me.ntbj3_2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_2_4.Location = New System.Drawing.Point(701, 1995)
        Me.ntbj3_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_4.Name = "ntbj3_2_4"
        Me.ntbj3_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_4.TabIndex = 381
        Me.ntbj3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_3
        '
        Me.ntbj3_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_2_3.Location = New System.Drawing.Point(598, 1995)
        Me.ntbj3_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_3.Name = "ntbj3_2_3"
        Me.ntbj3_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_3.TabIndex = 375
        Me.ntbj3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_2
        '
        Me.ntbj3_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_2_2.Location = New System.Drawing.Point(495, 1995)
        Me.ntbj3_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_2.Name = "ntbj3_2_2"
        Me.ntbj3_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_2.TabIndex = 369
        Me.ntbj3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_1
        '
        Me.ntbj3_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_2_1.Location = New System.Drawing.Point(392, 1995)
        Me.ntbj3_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_1.Name = "ntbj3_2_1"
        Me.ntbj3_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_1.TabIndex = 363
        Me.ntbj3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_2_0
        '
        Me.ntbj3_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_2_0.Location = New System.Drawing.Point(289, 1995)
        Me.ntbj3_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_0.Name = "ntbj3_2_0"
        Me.ntbj3_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_2_0.TabIndex = 357
        Me.ntbj3_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_0
        '
        Me.ntbj3_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj3_3_0.Location = New System.Drawing.Point(289, 2029)
        Me.ntbj3_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_0.Name = "ntbj3_3_0"
        Me.ntbj3_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_0.TabIndex = 358
        Me.ntbj3_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_1
        '
        Me.ntbj3_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj3_3_1.Location = New System.Drawing.Point(392, 2029)
        Me.ntbj3_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_1.Name = "ntbj3_3_1"
        Me.ntbj3_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_1.TabIndex = 364
        Me.ntbj3_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_2
        '
        Me.ntbj3_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj3_3_2.Location = New System.Drawing.Point(495, 2029)
        Me.ntbj3_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_2.Name = "ntbj3_3_2"
        Me.ntbj3_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_2.TabIndex = 370
        Me.ntbj3_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_3
        '
        Me.ntbj3_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj3_3_3.Location = New System.Drawing.Point(598, 2029)
        Me.ntbj3_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_3.Name = "ntbj3_3_3"
        Me.ntbj3_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_3.TabIndex = 376
        Me.ntbj3_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_4
        '
        Me.ntbj3_3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj3_3_4.Location = New System.Drawing.Point(701, 2029)
        Me.ntbj3_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_4.Name = "ntbj3_3_4"
        Me.ntbj3_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_4.TabIndex = 382
        Me.ntbj3_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_3_5
        '
        Me.ntbj3_3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj3_3_5.Location = New System.Drawing.Point(804, 2029)
        Me.ntbj3_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_5.Name = "ntbj3_3_5"
        Me.ntbj3_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_3_5.TabIndex = 388
        Me.ntbj3_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_0
        '
        Me.ntbj3_4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_4_0.Location = New System.Drawing.Point(289, 2063)
        Me.ntbj3_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_0.Name = "ntbj3_4_0"
        Me.ntbj3_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_0.TabIndex = 359
        Me.ntbj3_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_1
        '
        Me.ntbj3_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_4_1.Location = New System.Drawing.Point(392, 2063)
        Me.ntbj3_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_1.Name = "ntbj3_4_1"
        Me.ntbj3_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_1.TabIndex = 365
        Me.ntbj3_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_2
        '
        Me.ntbj3_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_4_2.Location = New System.Drawing.Point(495, 2063)
        Me.ntbj3_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_2.Name = "ntbj3_4_2"
        Me.ntbj3_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_2.TabIndex = 371
        Me.ntbj3_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_3
        '
        Me.ntbj3_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_4_3.Location = New System.Drawing.Point(598, 2063)
        Me.ntbj3_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_3.Name = "ntbj3_4_3"
        Me.ntbj3_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_3.TabIndex = 377
        Me.ntbj3_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_4
        '
        Me.ntbj3_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_4_4.Location = New System.Drawing.Point(701, 2063)
        Me.ntbj3_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_4.Name = "ntbj3_4_4"
        Me.ntbj3_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_4.TabIndex = 383
        Me.ntbj3_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_4_5
        '
        Me.ntbj3_4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_4_5.Location = New System.Drawing.Point(804, 2063)
        Me.ntbj3_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_5.Name = "ntbj3_4_5"
        Me.ntbj3_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_4_5.TabIndex = 389
        Me.ntbj3_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_0
        '
        Me.ntbj3_5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_5_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_0.Location = New System.Drawing.Point(289, 2099)
        Me.ntbj3_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_0.Name = "ntbj3_5_0"
        Me.ntbj3_5_0.ReadOnly = True
        Me.ntbj3_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_0.TabIndex = 360
        Me.ntbj3_5_0.TabStop = False
        Me.ntbj3_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_1
        '
        Me.ntbj3_5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_5_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_1.Location = New System.Drawing.Point(392, 2099)
        Me.ntbj3_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_1.Name = "ntbj3_5_1"
        Me.ntbj3_5_1.ReadOnly = True
        Me.ntbj3_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_1.TabIndex = 366
        Me.ntbj3_5_1.TabStop = False
        Me.ntbj3_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_2
        '
        Me.ntbj3_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_5_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_2.Location = New System.Drawing.Point(495, 2099)
        Me.ntbj3_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_2.Name = "ntbj3_5_2"
        Me.ntbj3_5_2.ReadOnly = True
        Me.ntbj3_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_2.TabIndex = 372
        Me.ntbj3_5_2.TabStop = False
        Me.ntbj3_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_3
        '
        Me.ntbj3_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_5_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_3.Location = New System.Drawing.Point(598, 2099)
        Me.ntbj3_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_3.Name = "ntbj3_5_3"
        Me.ntbj3_5_3.ReadOnly = True
        Me.ntbj3_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_3.TabIndex = 378
        Me.ntbj3_5_3.TabStop = False
        Me.ntbj3_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_4
        '
        Me.ntbj3_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_5_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_4.Location = New System.Drawing.Point(701, 2099)
        Me.ntbj3_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_4.Name = "ntbj3_5_4"
        Me.ntbj3_5_4.ReadOnly = True
        Me.ntbj3_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_4.TabIndex = 384
        Me.ntbj3_5_4.TabStop = False
        Me.ntbj3_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj3_5_5
        '
        Me.ntbj3_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj3_5_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj3_5_5.Location = New System.Drawing.Point(804, 2099)
        Me.ntbj3_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj3_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_5.Name = "ntbj3_5_5"
        Me.ntbj3_5_5.ReadOnly = True
        Me.ntbj3_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj3_5_5.TabIndex = 390
        Me.ntbj3_5_5.TabStop = False
        Me.ntbj3_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_5
        '
        Me.ntbj4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj4_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_5.Location = New System.Drawing.Point(804, 2129)
        Me.ntbj4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_5.Name = "ntbj4_5"
        Me.ntbj4_5.ReadOnly = True
        Me.ntbj4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_5.TabIndex = 391
        Me.ntbj4_5.TabStop = False
        Me.ntbj4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_4
        '
        Me.ntbj4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_4.Location = New System.Drawing.Point(701, 2129)
        Me.ntbj4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_4.Name = "ntbj4_4"
        Me.ntbj4_4.ReadOnly = True
        Me.ntbj4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_4.TabIndex = 385
        Me.ntbj4_4.TabStop = False
        Me.ntbj4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_3
        '
        Me.ntbj4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj4_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_3.Location = New System.Drawing.Point(598, 2129)
        Me.ntbj4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_3.Name = "ntbj4_3"
        Me.ntbj4_3.ReadOnly = True
        Me.ntbj4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_3.TabIndex = 379
        Me.ntbj4_3.TabStop = False
        Me.ntbj4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj4_2
        '
        Me.ntbj4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj4_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_2.Location = New System.Drawing.Point(495, 2129)
        Me.ntbj4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_2.Name = "ntbj4_2"
        Me.ntbj4_2.ReadOnly = True
        Me.ntbj4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_2.TabIndex = 373
        Me.ntbj4_2.TabStop = False
    End Sub
End Class
