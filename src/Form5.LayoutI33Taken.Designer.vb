Partial Class Form5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.Size = New System.Drawing.Size(913, 2154)
        Me.TableLayoutPanelI.TabIndex = 3

        'lnklbl3335
        Me.lnklbl3335.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3335.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3335, 2)
        Me.lnklbl3335.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3335.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl3335.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3335.Location = New System.Drawing.Point(3, 2094)
        Me.lnklbl3335.Name = "lnklbl3335"
        Me.lnklbl3335.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl3335.TabIndex = 354
        Me.lnklbl3335.Text = "I 3.3.4 Closing Balance of SHEC " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.3.4 = [(" &
    " I 3.3.1 + I 3.3.2.7 ) - I 3.3.3.5]"
        Me.lnklbl3335.UseCompatibleTextRendering = True

        'tlp3334

        Me.tlp3334.AutoSize = True
        Me.tlp3334.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3334, 2)
        Me.tlp3334.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3334.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3334.Controls.Add(Me.lnklbl3334, 0, 0)
        Me.tlp3334.Controls.Add(Me.txtI33OtherCreditUtilized, 1, 0)
        Me.tlp3334.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3334.Location = New System.Drawing.Point(0, 2052)
        Me.tlp3334.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3334.Name = "tlp3334"
        Me.tlp3334.RowCount = 1
        Me.tlp3334.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3334.Size = New System.Drawing.Size(289, 42)
        Me.tlp3334.TabIndex = 353

        'lnklbl3334
        Me.lnklbl3334.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3334.AutoSize = True
        Me.lnklbl3334.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3334.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3334.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3334.Name = "lnklbl3334"
        Me.lnklbl3334.Size = New System.Drawing.Size(138, 42)
        Me.lnklbl3334.TabIndex = 0
        Me.lnklbl3334.Text = "I 3.3.3.4 for any other payments/ adjustments/ reversal (please specify)"
        Me.lnklbl3334.UseCompatibleTextRendering = True

        'txtI33OtherCreditUtilized
        Me.txtI33OtherCreditUtilized.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI33OtherCreditUtilized.Location = New System.Drawing.Point(147, 11)
        Me.txtI33OtherCreditUtilized.Name = "txtI33OtherCreditUtilized"
        Me.txtI33OtherCreditUtilized.Size = New System.Drawing.Size(139, 20)
        Me.txtI33OtherCreditUtilized.TabIndex = 1

        'lnklbl3333

        Me.lnklbl3333.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3333.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3333, 2)
        Me.lnklbl3333.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3333.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3333.Location = New System.Drawing.Point(3, 2030)
        Me.lnklbl3333.Name = "lnklbl3333"
        Me.lnklbl3333.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3333.TabIndex = 352
        Me.lnklbl3333.Text = "I 3.3.3.3 towards inter unit transfer to LTU"
        Me.lnklbl3333.UseCompatibleTextRendering = True

        'lnklbl3332
        Me.lnklbl3332.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3332.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3332, 2)
        Me.lnklbl3332.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3332.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3332.Location = New System.Drawing.Point(3, 1984)
        Me.lnklbl3332.Name = "lnklbl3332"
        Me.lnklbl3332.Size = New System.Drawing.Size(283, 42)
        Me.lnklbl3332.TabIndex = 351
        Me.lnklbl3332.Text = "I 3.3.3.2 towards payment of SHEC on clearance of input goods and capital goods re" &
    "moved as such or after use"
        Me.lnklbl3332.UseCompatibleTextRendering = True

        'tlp3326

        Me.tlp3326.AutoSize = True
        Me.tlp3326.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3326, 2)
        Me.tlp3326.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3326.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3326.Controls.Add(Me.lnklbl3326, 0, 0)
        Me.tlp3326.Controls.Add(Me.txtI33OtherCreditTaken, 1, 0)
        Me.tlp3326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3326.Location = New System.Drawing.Point(0, 1864)
        Me.tlp3326.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3326.Name = "tlp3326"
        Me.tlp3326.RowCount = 1
        Me.tlp3326.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3326.Size = New System.Drawing.Size(289, 42)
        Me.tlp3326.TabIndex = 299

        'lnklbl3326
        Me.lnklbl3326.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3326.AutoSize = True
        Me.lnklbl3326.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3326.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3326.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3326.Name = "lnklbl3326"
        Me.lnklbl3326.Size = New System.Drawing.Size(138, 42)
        Me.lnklbl3326.TabIndex = 0
        Me.lnklbl3326.Text = "I 3.3.2.6 for any other credit taken (please specify)"
        Me.lnklbl3326.UseCompatibleTextRendering = True

        'txtI33OtherCreditTaken
        Me.txtI33OtherCreditTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI33OtherCreditTaken.Location = New System.Drawing.Point(147, 11)
        Me.txtI33OtherCreditTaken.Name = "txtI33OtherCreditTaken"
        Me.txtI33OtherCreditTaken.Size = New System.Drawing.Size(139, 20)
        Me.txtI33OtherCreditTaken.TabIndex = 1

        'lnklbl333
        Me.lnklbl333.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl333.AutoSize = True
        Me.lnklbl333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl333, 8)
        Me.lnklbl333.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl333.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl333.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl333.Location = New System.Drawing.Point(3, 1936)
        Me.lnklbl333.Name = "lnklbl333"
        Me.lnklbl333.Size = New System.Drawing.Size(907, 22)
        Me.lnklbl333.TabIndex = 349
        Me.lnklbl333.Text = "I 3.3.3 Credit of SHEC utilised"
        Me.lnklbl333.UseCompatibleTextRendering = True

        'ntbj2_7_0
        Me.ntbj2_7_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_7_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_0.Location = New System.Drawing.Point(289, 1911)
        Me.ntbj2_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_0.Name = "ntbj2_7_0"
        Me.ntbj2_7_0.ReadOnly = True
        Me.ntbj2_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_0.TabIndex = 308
        Me.ntbj2_7_0.TabStop = False
        Me.ntbj2_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_6_0
        Me.ntbj2_6_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_6_0.Location = New System.Drawing.Point(289, 1875)
        Me.ntbj2_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_0.Name = "ntbj2_6_0"
        Me.ntbj2_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_0.TabIndex = 307
        Me.ntbj2_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_7_1
        Me.ntbj2_7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_7_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_1.Location = New System.Drawing.Point(392, 1911)
        Me.ntbj2_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_1.Name = "ntbj2_7_1"
        Me.ntbj2_7_1.ReadOnly = True
        Me.ntbj2_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_1.TabIndex = 316
        Me.ntbj2_7_1.TabStop = False
        Me.ntbj2_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_4_1
        Me.ntbj2_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_4_1.Location = New System.Drawing.Point(392, 1815)
        Me.ntbj2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_1.Name = "ntbj2_4_1"
        Me.ntbj2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_1.TabIndex = 313
        Me.ntbj2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_7_2
        Me.ntbj2_7_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_7_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_2.Location = New System.Drawing.Point(495, 1911)
        Me.ntbj2_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_2.Name = "ntbj2_7_2"
        Me.ntbj2_7_2.ReadOnly = True
        Me.ntbj2_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_2.TabIndex = 324
        Me.ntbj2_7_2.TabStop = False
        Me.ntbj2_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'lnklbl3327

        Me.lnklbl3327.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3327.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3327, 2)
        Me.lnklbl3327.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3327.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3327.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3327.Location = New System.Drawing.Point(3, 1906)
        Me.lnklbl3327.Name = "lnklbl3327"
        Me.lnklbl3327.Size = New System.Drawing.Size(283, 30)
        Me.lnklbl3327.TabIndex = 300
        Me.lnklbl3327.Text = "I 3.3.2.7 Total credit of SHEC taken I 3.3.2.7 = (I 3.3.2.1 + I 3.3.2.2 + I 3.3.2.3" &
    " + I 3.3.2.4 + I 3.3.2.5 + I 3.3.2.6)"
        Me.lnklbl3327.UseCompatibleTextRendering = True

        'ntbj2_7_3
        Me.ntbj2_7_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_3.Location = New System.Drawing.Point(598, 1911)
        Me.ntbj2_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_3.Name = "ntbj2_7_3"
        Me.ntbj2_7_3.ReadOnly = True
        Me.ntbj2_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_3.TabIndex = 332
        Me.ntbj2_7_3.TabStop = False
        Me.ntbj2_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_6_1
        Me.ntbj2_6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_6_1.Location = New System.Drawing.Point(392, 1875)
        Me.ntbj2_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_1.Name = "ntbj2_6_1"
        Me.ntbj2_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_1.TabIndex = 315
        Me.ntbj2_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_7_4
        Me.ntbj2_7_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_7_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_4.Location = New System.Drawing.Point(701, 1911)
        Me.ntbj2_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_4.Name = "ntbj2_7_4"
        Me.ntbj2_7_4.ReadOnly = True
        Me.ntbj2_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_4.TabIndex = 340
        Me.ntbj2_7_4.TabStop = False
        Me.ntbj2_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_6_5
        Me.ntbj2_6_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_6_5.Location = New System.Drawing.Point(804, 1875)
        Me.ntbj2_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_5.Name = "ntbj2_6_5"
        Me.ntbj2_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_5.TabIndex = 347
        Me.ntbj2_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_6_4
        Me.ntbj2_6_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_6_4.Location = New System.Drawing.Point(701, 1875)
        Me.ntbj2_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_4.Name = "ntbj2_6_4"
        Me.ntbj2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_4.TabIndex = 339
        Me.ntbj2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_6_3
        Me.ntbj2_6_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_6_3.Location = New System.Drawing.Point(598, 1875)
        Me.ntbj2_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_3.Name = "ntbj2_6_3"
        Me.ntbj2_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_3.TabIndex = 331
        Me.ntbj2_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_7_5
        Me.ntbj2_7_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_5.Location = New System.Drawing.Point(804, 1911)
        Me.ntbj2_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_5.Name = "ntbj2_7_5"
        Me.ntbj2_7_5.ReadOnly = True
        Me.ntbj2_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_5.TabIndex = 348
        Me.ntbj2_7_5.TabStop = False
        Me.ntbj2_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_6_2
        Me.ntbj2_6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_6_2.Location = New System.Drawing.Point(495, 1875)
        Me.ntbj2_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_2.Name = "ntbj2_6_2"
        Me.ntbj2_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_2.TabIndex = 323
        Me.ntbj2_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_5_1
        Me.ntbj2_5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj2_5_1.Location = New System.Drawing.Point(392, 1841)
        Me.ntbj2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_1.Name = "ntbj2_5_1"
        Me.ntbj2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_1.TabIndex = 314
        Me.ntbj2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_4_0
        Me.ntbj2_4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_4_0.Location = New System.Drawing.Point(289, 1815)
        Me.ntbj2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_0.Name = "ntbj2_4_0"
        Me.ntbj2_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_0.TabIndex = 305
        Me.ntbj2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_5_2
        Me.ntbj2_5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj2_5_2.Location = New System.Drawing.Point(495, 1841)
        Me.ntbj2_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_2.Name = "ntbj2_5_2"
        Me.ntbj2_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_2.TabIndex = 322
        Me.ntbj2_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_4_4
        Me.ntbj2_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_4_4.Location = New System.Drawing.Point(701, 1815)
        Me.ntbj2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_4.Name = "ntbj2_4_4"
        Me.ntbj2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_4.TabIndex = 337
        Me.ntbj2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_5_3
        Me.ntbj2_5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj2_5_3.Location = New System.Drawing.Point(598, 1841)
        Me.ntbj2_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_3.Name = "ntbj2_5_3"
        Me.ntbj2_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_3.TabIndex = 330
        Me.ntbj2_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_4_2
        Me.ntbj2_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_4_2.Location = New System.Drawing.Point(495, 1815)
        Me.ntbj2_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_2.Name = "ntbj2_4_2"
        Me.ntbj2_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_2.TabIndex = 321
        Me.ntbj2_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_5_4
        Me.ntbj2_5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_5_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj2_5_4.Location = New System.Drawing.Point(701, 1841)
        Me.ntbj2_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_4.Name = "ntbj2_5_4"
        Me.ntbj2_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_4.TabIndex = 338
        Me.ntbj2_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_3_0
        Me.ntbj2_3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_3_0.Location = New System.Drawing.Point(289, 1789)
        Me.ntbj2_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_0.Name = "ntbj2_3_0"
        Me.ntbj2_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_0.TabIndex = 304
        Me.ntbj2_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_5_5
        Me.ntbj2_5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ntbj2_5_5.Location = New System.Drawing.Point(804, 1841)
        Me.ntbj2_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_5.Name = "ntbj2_5_5"
        Me.ntbj2_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_5.TabIndex = 346
        Me.ntbj2_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_2_0
        Me.ntbj2_2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_2_0.Location = New System.Drawing.Point(289, 1763)
        Me.ntbj2_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_0.Name = "ntbj2_2_0"
        Me.ntbj2_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_0.TabIndex = 303
        Me.ntbj2_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_3_1
        Me.ntbj2_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_3_1.Location = New System.Drawing.Point(392, 1789)
        Me.ntbj2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_1.Name = "ntbj2_3_1"
        Me.ntbj2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_1.TabIndex = 312
        Me.ntbj2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_2_1
        Me.ntbj2_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_2_1.Location = New System.Drawing.Point(392, 1763)
        Me.ntbj2_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_1.Name = "ntbj2_2_1"
        Me.ntbj2_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_1.TabIndex = 311
        Me.ntbj2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_1_0
        Me.ntbj2_1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_1_0.Location = New System.Drawing.Point(289, 1737)
        Me.ntbj2_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_0.Name = "ntbj2_1_0"
        Me.ntbj2_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_0.TabIndex = 302
        Me.ntbj2_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right


        'lnklbl3323
        Me.lnklbl3323.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3323.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3323, 2)
        Me.lnklbl3323.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3323.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3323.Location = New System.Drawing.Point(3, 1790)
        Me.lnklbl3323.Name = "lnklbl3323"
        Me.lnklbl3323.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3323.TabIndex = 296
        Me.lnklbl3323.Text = "I 3.3.2.3 on input services received directly"
        Me.lnklbl3323.UseCompatibleTextRendering = True

        'ntbj2_1_1
        Me.ntbj2_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_1_1.Location = New System.Drawing.Point(392, 1737)
        Me.ntbj2_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_1.Name = "ntbj2_1_1"
        Me.ntbj2_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_1.TabIndex = 310
        Me.ntbj2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'lnklbl3322
        Me.lnklbl3322.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3322.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3322, 2)
        Me.lnklbl3322.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3322.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3322.Location = New System.Drawing.Point(3, 1764)
        Me.lnklbl3322.Name = "lnklbl3322"
        Me.lnklbl3322.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3322.TabIndex = 295
        Me.lnklbl3322.Text = "I 3.3.2.2 on capital goods "
        Me.lnklbl3322.UseCompatibleTextRendering = True

        'ntbj2_3_2
        Me.ntbj2_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_3_2.Location = New System.Drawing.Point(495, 1789)
        Me.ntbj2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_2.Name = "ntbj2_3_2"
        Me.ntbj2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_2.TabIndex = 320
        Me.ntbj2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_3_3
        Me.ntbj2_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_3_3.Location = New System.Drawing.Point(598, 1789)
        Me.ntbj2_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_3.Name = "ntbj2_3_3"
        Me.ntbj2_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_3.TabIndex = 328
        Me.ntbj2_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_3_4
        Me.ntbj2_3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_3_4.Location = New System.Drawing.Point(701, 1789)
        Me.ntbj2_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_4.Name = "ntbj2_3_4"
        Me.ntbj2_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_4.TabIndex = 336
        Me.ntbj2_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_3_5
        Me.ntbj2_3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_3_5.Location = New System.Drawing.Point(804, 1789)
        Me.ntbj2_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_5.Name = "ntbj2_3_5"
        Me.ntbj2_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_3_5.TabIndex = 344
        Me.ntbj2_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'lnklbl3321
        Me.lnklbl3321.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3321.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3321, 2)
        Me.lnklbl3321.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3321.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3321.Location = New System.Drawing.Point(3, 1738)
        Me.lnklbl3321.Name = "lnklbl3321"
        Me.lnklbl3321.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3321.TabIndex = 294
        Me.lnklbl3321.Text = "I 3.3.2.1 on inputs "
        Me.lnklbl3321.UseCompatibleTextRendering = True

        'ntbj2_2_5
        Me.ntbj2_2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_2_5.Location = New System.Drawing.Point(804, 1763)
        Me.ntbj2_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_5.Name = "ntbj2_2_5"
        Me.ntbj2_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_5.TabIndex = 343
        Me.ntbj2_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'lnklbl332
        Me.lnklbl332.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl332.AutoSize = True
        Me.lnklbl332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl332, 8)
        Me.lnklbl332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl332.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl332.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl332.Location = New System.Drawing.Point(3, 1714)
        Me.lnklbl332.Name = "lnklbl332"
        Me.lnklbl332.Size = New System.Drawing.Size(907, 20)
        Me.lnklbl332.TabIndex = 293
        Me.lnklbl332.Text = "I 3.3.2 Credit of SHEC taken"
        Me.lnklbl332.UseCompatibleTextRendering = True

        'ntbj2_2_3
        Me.ntbj2_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_2_3.Location = New System.Drawing.Point(598, 1763)
        Me.ntbj2_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_3.Name = "ntbj2_2_3"
        Me.ntbj2_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_3.TabIndex = 327
        Me.ntbj2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_2_2
        Me.ntbj2_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_2_2.Location = New System.Drawing.Point(495, 1763)
        Me.ntbj2_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_2.Name = "ntbj2_2_2"
        Me.ntbj2_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_2_2.TabIndex = 319
        Me.ntbj2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj1_1_5
        Me.ntbj1_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj1_1_5.Location = New System.Drawing.Point(804, 1691)
        Me.ntbj1_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_5.Name = "ntbj1_1_5"
        Me.ntbj1_1_5.ReadOnly = True
        Me.ntbj1_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_5.TabIndex = 341
        Me.ntbj1_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right


        'ntbj1_1_4
        Me.ntbj1_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj1_1_4.Location = New System.Drawing.Point(701, 1691)
        Me.ntbj1_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_4.Name = "ntbj1_1_4"
        Me.ntbj1_1_4.ReadOnly = True
        Me.ntbj1_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_4.TabIndex = 333
        Me.ntbj1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_1_3
        Me.ntbj2_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_1_3.Location = New System.Drawing.Point(598, 1737)
        Me.ntbj2_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_3.Name = "ntbj2_1_3"
        Me.ntbj2_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_3.TabIndex = 326
        Me.ntbj2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'lnklbl3324
        Me.lnklbl3324.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3324.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3324, 2)
        Me.lnklbl3324.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3324.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3324.Location = New System.Drawing.Point(3, 1816)
        Me.lnklbl3324.Name = "lnklbl3324"
        Me.lnklbl3324.Size = New System.Drawing.Size(283, 17)
        Me.lnklbl3324.TabIndex = 297
        Me.lnklbl3324.Text = "I 3.3.2.4 as received from Input Service Distributor"
        Me.lnklbl3324.UseCompatibleTextRendering = True

        'ntbj2_1_5
        Me.ntbj2_1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_1_5.Location = New System.Drawing.Point(804, 1737)
        Me.ntbj2_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_5.Name = "ntbj2_1_5"
        Me.ntbj2_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_5.TabIndex = 342
        Me.ntbj2_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj1_1_3
        Me.ntbj1_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj1_1_3.Location = New System.Drawing.Point(598, 1691)
        Me.ntbj1_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj1_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_3.Name = "ntbj1_1_3"
        Me.ntbj1_1_3.ReadOnly = True
        Me.ntbj1_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj1_1_3.TabIndex = 325
        Me.ntbj1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

        'ntbj2_1_4
        Me.ntbj2_1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbj2_1_4.Location = New System.Drawing.Point(701, 1737)
        Me.ntbj2_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_1_4.Name = "ntbj2_1_4"

    End Sub


End Class
