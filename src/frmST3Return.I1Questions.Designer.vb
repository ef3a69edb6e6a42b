Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        Me.ntbj4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ntbj4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj4_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_2.Location = New System.Drawing.Point(623, 2589)
        Me.ntbj4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_2.Name = "ntbj4_2"
        Me.ntbj4_2.ReadOnly = True
        Me.ntbj4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_2.TabIndex = 378
        Me.ntbj4_2.TabStop = False
        Me.ntbj4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ntbj4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj4_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_1.Location = New System.Drawing.Point(520, 2589)
        Me.ntbj4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_1.Name = "ntbj4_1"
        Me.ntbj4_1.ReadOnly = True
        Me.ntbj4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_1.TabIndex = 377
        Me.ntbj4_1.TabStop = False
        Me.ntbj4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ntbj4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj4_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj4_0.Location = New System.Drawing.Point(417, 2589)
        Me.ntbj4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj4_0.Name = "ntbj4_0"
        Me.ntbj4_0.ReadOnly = True
        Me.ntbj4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj4_0.TabIndex = 376
        Me.ntbj4_0.TabStop = False
        Me.ntbj4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ntbi4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbi4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbi4_4.Location = New System.Drawing.Point(829, 2117)
        Me.ntbi4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbi4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbi4_4.Name = "ntbi4_4"
        Me.ntbi4_4.ReadOnly = True
        Me.ntbi4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbi4_4.TabIndex = 278
        Me.ntbi4_4.TabStop = False
        Me.ntbi4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lnklbl3336.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3336.AutoSize = True
        Me.lnklbl3336.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3336, 2)
        Me.lnklbl3336.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3336.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3336.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3336.Location = New System.Drawing.Point(3, 2555)
        Me.lnklbl3336.Name = "lnklbl3336"
        Me.lnklbl3336.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3336.TabIndex = 368
        Me.lnklbl3336.Text = "I 3.3.3.5 Total credit of SHEC utilised " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.3.3.5 = (I 3.3.3.1 + I 3.3.3.2 + I 3.3.3.3 + I 3.3.3.4)"
        Me.lnklbl3336.UseCompatibleTextRendering = True
        Me.TableLayoutPanelIChild1.AutoSize = True
        Me.TableLayoutPanelIChild1.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.TableLayoutPanelIChild1, 8)
        Me.TableLayoutPanelIChild1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelIChild1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild1.Controls.Add(Me.cmbExcemptedOrNonTaxable, 1, 0)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklblJ11, 0, 0)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.cmbExcemptedExcisableGoods, 1, 1)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklblJ12, 0, 1)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.cmbMaintainingSepAcc, 1, 2)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklblJ13, 0, 2)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklblJ14, 0, 3)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.cmbPayingAmntEqualTo6Perc, 1, 4)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklbl41, 0, 4)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.cmbPayingAmntEqualToCenvat, 1, 5)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklbl42, 0, 5)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.cmbCenvatMainainSepAcc, 1, 6)
        Me.TableLayoutPanelIChild1.Controls.Add(Me.lnklbl43, 0, 6)
        Me.TableLayoutPanelIChild1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelIChild1.Location = New System.Drawing.Point(3, 67)
        Me.TableLayoutPanelIChild1.Name = "TableLayoutPanelIChild1"
        Me.TableLayoutPanelIChild1.RowCount = 8
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanelIChild1.Size = New System.Drawing.Size(1035, 240)
        Me.TableLayoutPanelIChild1.TabIndex = 2
        Me.cmbExcemptedOrNonTaxable.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbExcemptedOrNonTaxable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExcemptedOrNonTaxable.FormattingEnabled = True
        Me.cmbExcemptedOrNonTaxable.Location = New System.Drawing.Point(929, 3)
        Me.cmbExcemptedOrNonTaxable.Name = "cmbExcemptedOrNonTaxable"
        Me.cmbExcemptedOrNonTaxable.Size = New System.Drawing.Size(103, 21)
        Me.cmbExcemptedOrNonTaxable.TabIndex = 1
        Me.lnklblJ11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ11.AutoSize = True
        Me.lnklblJ11.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblJ11.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblJ11.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ11.Location = New System.Drawing.Point(3, 5)
        Me.lnklblJ11.Name = "lnklblJ11"
        Me.lnklblJ11.Size = New System.Drawing.Size(920, 17)
        Me.lnklblJ11.TabIndex = 0
        Me.lnklblJ11.Text = "I 1.1 Whether providing any exempted service or non-taxable service"
        Me.lnklblJ11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblJ11.UseCompatibleTextRendering = True
        Me.cmbExcemptedExcisableGoods.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbExcemptedExcisableGoods.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExcemptedExcisableGoods.FormattingEnabled = True
        Me.cmbExcemptedExcisableGoods.Location = New System.Drawing.Point(929, 30)
        Me.cmbExcemptedExcisableGoods.Name = "cmbExcemptedExcisableGoods"
        Me.cmbExcemptedExcisableGoods.Size = New System.Drawing.Size(103, 21)
        Me.cmbExcemptedExcisableGoods.TabIndex = 3
        Me.lnklblJ12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ12.AutoSize = True
        Me.lnklblJ12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblJ12.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblJ12.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ12.Location = New System.Drawing.Point(3, 32)
        Me.lnklblJ12.Name = "lnklblJ12"
        Me.lnklblJ12.Size = New System.Drawing.Size(920, 17)
        Me.lnklblJ12.TabIndex = 2
        Me.lnklblJ12.Text = "I 1.2 Whether manufacturing any exempted excisable goods"
        Me.lnklblJ12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblJ12.UseCompatibleTextRendering = True
        Me.cmbMaintainingSepAcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMaintainingSepAcc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMaintainingSepAcc.FormattingEnabled = True
        Me.cmbMaintainingSepAcc.Location = New System.Drawing.Point(929, 58)
        Me.cmbMaintainingSepAcc.Name = "cmbMaintainingSepAcc"
        Me.cmbMaintainingSepAcc.Size = New System.Drawing.Size(103, 21)
        Me.cmbMaintainingSepAcc.TabIndex = 5
        Me.lnklblJ13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ13.AutoSize = True
        Me.lnklblJ13.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblJ13.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ13.Location = New System.Drawing.Point(3, 54)
        Me.lnklblJ13.Name = "lnklblJ13"
        Me.lnklblJ13.Size = New System.Drawing.Size(920, 30)
        Me.lnklblJ13.TabIndex = 4
        Me.lnklblJ13.Text = "I 1.3 If reply to anyone of the above is 'Y', whether maintaining separate account" & _
            " for receipt or consumption of input service and input goods" & Global.Microsoft.VisualBasic.ChrW(10) & " [refer to Rule 6(2) of" & _
            " CENVAT Credit Rules, 2004]"
        Me.lnklblJ13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblJ13.UseCompatibleTextRendering = True
        Me.lnklblJ14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblJ14.AutoSize = True
        Me.lnklblJ14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblJ14.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblJ14.LinkColor = System.Drawing.Color.Blue
        Me.lnklblJ14.Location = New System.Drawing.Point(3, 84)
        Me.lnklblJ14.Name = "lnklblJ14"
        Me.lnklblJ14.Size = New System.Drawing.Size(920, 30)
        Me.lnklblJ14.TabIndex = 6
        Me.lnklblJ14.Text = resources.GetString("lnklblJ14.Text")
        Me.lnklblJ14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblJ14.UseCompatibleTextRendering = True
        Me.cmbPayingAmntEqualTo6Perc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPayingAmntEqualTo6Perc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPayingAmntEqualTo6Perc.FormattingEnabled = True
        Me.cmbPayingAmntEqualTo6Perc.Location = New System.Drawing.Point(929, 117)
        Me.cmbPayingAmntEqualTo6Perc.Name = "cmbPayingAmntEqualTo6Perc"
        Me.cmbPayingAmntEqualTo6Perc.Size = New System.Drawing.Size(103, 21)
        Me.cmbPayingAmntEqualTo6Perc.TabIndex = 8
        Me.lnklbl41.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl41.AutoSize = True
        Me.lnklbl41.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl41.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl41.Location = New System.Drawing.Point(3, 119)
        Me.lnklbl41.Name = "lnklbl41"
        Me.lnklbl41.Size = New System.Drawing.Size(920, 17)
        Me.lnklbl41.TabIndex = 7
        Me.lnklbl41.Text = "I 1.4.1 Whether paying an amount equal to 6% of the value of exempted goods and e" & _
            "xempted services [refer to Rule 6(3)(i) of CENVAT Credit Rules, 2004] ('Yes'/'No" & _
            "'); or"
        Me.lnklbl41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl41.UseCompatibleTextRendering = True
        Me.cmbPayingAmntEqualToCenvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPayingAmntEqualToCenvat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPayingAmntEqualToCenvat.FormattingEnabled = True
        Me.cmbPayingAmntEqualToCenvat.Location = New System.Drawing.Point(929, 151)
        Me.cmbPayingAmntEqualToCenvat.Name = "cmbPayingAmntEqualToCenvat"
        Me.cmbPayingAmntEqualToCenvat.Size = New System.Drawing.Size(103, 21)
        Me.cmbPayingAmntEqualToCenvat.TabIndex = 10
        Me.lnklbl42.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl42.AutoSize = True
        Me.lnklbl42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl42.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl42.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl42.Location = New System.Drawing.Point(3, 141)
        Me.lnklbl42.Name = "lnklbl42"
        Me.lnklbl42.Size = New System.Drawing.Size(920, 42)
        Me.lnklbl42.TabIndex = 9
        Me.lnklbl42.Text = resources.GetString("lnklbl42.Text")
        Me.lnklbl42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl42.UseCompatibleTextRendering = True
        Me.cmbCenvatMainainSepAcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCenvatMainainSepAcc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCenvatMainainSepAcc.FormattingEnabled = True
        Me.cmbCenvatMainainSepAcc.Location = New System.Drawing.Point(929, 200)
        Me.cmbCenvatMainainSepAcc.Name = "cmbCenvatMainainSepAcc"
        Me.cmbCenvatMainainSepAcc.Size = New System.Drawing.Size(103, 21)
        Me.cmbCenvatMainainSepAcc.TabIndex = 12
        Me.lnklbl43.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl43.AutoSize = True
        Me.lnklbl43.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl43.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl43.Location = New System.Drawing.Point(3, 183)
        Me.lnklbl43.Name = "lnklbl43"
        Me.lnklbl43.Size = New System.Drawing.Size(920, 55)
        Me.lnklbl43.TabIndex = 11
        Me.lnklbl43.Text = resources.GetString("lnklbl43.Text")
        Me.lnklbl43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl43.UseCompatibleTextRendering = True
        Me.TableLayoutPanelIChild2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelIChild2.AutoSize = True
        Me.TableLayoutPanelIChild2.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.TableLayoutPanelIChild2, 8)
        Me.TableLayoutPanelIChild2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelIChild2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2.Controls.Add(Me.cmbI1_1, 1, 0)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_1, 0, 0)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_2, 0, 1)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.cmbI1_2, 1, 1)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_3, 0, 2)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_3_1, 0, 3)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.cmbI1_3, 1, 2)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.cmbI1_3_1, 1, 3)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI_4Q, 0, 4)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_4, 0, 5)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_6, 0, 7)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_8, 0, 9)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_10, 0, 11)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_5, 0, 6)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_7, 0, 8)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.lnklblI1_9, 0, 10)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_4, 1, 5)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_5, 1, 6)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_6, 1, 7)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_7, 1, 8)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_8, 1, 9)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_9, 1, 10)
        Me.TableLayoutPanelIChild2.Controls.Add(Me.txtI1_10, 1, 11)
        Me.TableLayoutPanelIChild2.Location = New System.Drawing.Point(3, 313)
        Me.TableLayoutPanelIChild2.Name = "TableLayoutPanelIChild2"
        Me.TableLayoutPanelIChild2.RowCount = 13
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanelIChild2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelIChild2.Size = New System.Drawing.Size(1035, 322)
        Me.TableLayoutPanelIChild2.TabIndex = 3
        Me.cmbI1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbI1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbI1_1.FormattingEnabled = True
        Me.cmbI1_1.Location = New System.Drawing.Point(929, 3)
        Me.cmbI1_1.Name = "cmbI1_1"
        Me.cmbI1_1.Size = New System.Drawing.Size(103, 21)
        Me.cmbI1_1.TabIndex = 1
        Me.lnklblI1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_1.AutoSize = True
        Me.lnklblI1_1.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_1.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblI1_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_1.Location = New System.Drawing.Point(3, 5)
        Me.lnklblI1_1.Name = "lnklblI1_1"
        Me.lnklblI1_1.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_1.TabIndex = 0
        Me.lnklblI1_1.Text = "I 1.1 Whether providing any exempted service or non-taxable service ('Y'/'N')"
        Me.lnklblI1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_1.UseCompatibleTextRendering = True
        Me.lnklblI1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_2.AutoSize = True
        Me.lnklblI1_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblI1_2.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_2.Location = New System.Drawing.Point(3, 32)
        Me.lnklblI1_2.Name = "lnklblI1_2"
        Me.lnklblI1_2.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_2.TabIndex = 2
        Me.lnklblI1_2.Text = "I 1.2 Whether manufacturing any exempted excisable goods ('Y'/'N')"
        Me.lnklblI1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_2.UseCompatibleTextRendering = True
        Me.cmbI1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbI1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbI1_2.FormattingEnabled = True
        Me.cmbI1_2.Location = New System.Drawing.Point(929, 30)
        Me.cmbI1_2.Name = "cmbI1_2"
        Me.cmbI1_2.Size = New System.Drawing.Size(103, 21)
        Me.cmbI1_2.TabIndex = 3
        Me.lnklblI1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_3.AutoSize = True
        Me.lnklblI1_3.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_3.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblI1_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_3.Location = New System.Drawing.Point(3, 54)
        Me.lnklblI1_3.Name = "lnklblI1_3"
        Me.lnklblI1_3.Size = New System.Drawing.Size(920, 30)
        Me.lnklblI1_3.TabIndex = 4
        Me.lnklblI1_3.Text = resources.GetString("lnklblI1_3.Text")
        Me.lnklblI1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_3.UseCompatibleTextRendering = True
        Me.lnklblI1_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_3_1.AutoSize = True
        Me.lnklblI1_3_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblI1_3_1.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI1_3_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_3_1.Location = New System.Drawing.Point(3, 84)
        Me.lnklblI1_3_1.Name = "lnklblI1_3_1"
        Me.lnklblI1_3_1.Size = New System.Drawing.Size(920, 30)
        Me.lnklblI1_3_1.TabIndex = 6
        Me.lnklblI1_3_1.Text = resources.GetString("lnklblI1_3_1.Text")
        Me.lnklblI1_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_3_1.UseCompatibleTextRendering = True
        Me.cmbI1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbI1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbI1_3.FormattingEnabled = True
        Me.cmbI1_3.Location = New System.Drawing.Point(929, 58)
        Me.cmbI1_3.Name = "cmbI1_3"
        Me.cmbI1_3.Size = New System.Drawing.Size(103, 21)
        Me.cmbI1_3.TabIndex = 5
        Me.cmbI1_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbI1_3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbI1_3_1.FormattingEnabled = True
        Me.cmbI1_3_1.Location = New System.Drawing.Point(929, 88)
        Me.cmbI1_3_1.Name = "cmbI1_3_1"
        Me.cmbI1_3_1.Size = New System.Drawing.Size(103, 21)
        Me.cmbI1_3_1.TabIndex = 7
        Me.lnklblI_4Q.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI_4Q.AutoSize = True
        Me.TableLayoutPanelIChild2.SetColumnSpan(Me.lnklblI_4Q, 2)
        Me.lnklblI_4Q.LinkArea = New System.Windows.Forms.LinkArea(12, 8)
        Me.lnklblI_4Q.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblI_4Q.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI_4Q.Location = New System.Drawing.Point(3, 114)
        Me.lnklblI_4Q.Name = "lnklblI_4Q"
        Me.lnklblI_4Q.Size = New System.Drawing.Size(1029, 17)
        Me.lnklblI_4Q.TabIndex = 8
        Me.lnklblI_4Q.Text = "If answer to I 1.3.1 is ‘N’ (i.e., opting to pay under Rule 6(3)(ii) read with Rule " & _
            "6(3A) of CENVAT Credit Rules, 2004), then -"
        Me.lnklblI_4Q.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI_4Q.UseCompatibleTextRendering = True
        Me.lnklblI1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_4.AutoSize = True
        Me.lnklblI1_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblI1_4.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_4.Location = New System.Drawing.Point(3, 136)
        Me.lnklblI1_4.Name = "lnklblI1_4"
        Me.lnklblI1_4.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_4.TabIndex = 9
        Me.lnklblI1_4.Text = "I 1.4 Value of exempted goods manufactured during the preceding financial year"
        Me.lnklblI1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_4.UseCompatibleTextRendering = True
        Me.lnklblI1_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_6.AutoSize = True
        Me.lnklblI1_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblI1_6.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI1_6.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_6.Location = New System.Drawing.Point(3, 190)
        Me.lnklblI1_6.Name = "lnklblI1_6"
        Me.lnklblI1_6.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_6.TabIndex = 13
        Me.lnklblI1_6.Text = "I 1.6 Total value of exempted goods manufactured and services provided during the " & _
            "preceding financial year [refer to E in rule 6(3A)(b)(iv)] I1.6=(I1.4+I1.5) "
        Me.lnklblI1_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_6.UseCompatibleTextRendering = True
        Me.lnklblI1_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_8.AutoSize = True
        Me.lnklblI1_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblI1_8.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_8.Location = New System.Drawing.Point(3, 244)
        Me.lnklblI1_8.Name = "lnklblI1_8"
        Me.lnklblI1_8.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_8.TabIndex = 17
        Me.lnklblI1_8.Text = "I 1.8 Value of non-exempted services provided during the preceding financial year"
        Me.lnklblI1_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_8.UseCompatibleTextRendering = True
        Me.lnklblI1_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_10.AutoSize = True
        Me.lnklblI1_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblI1_10.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI1_10.LinkArea = New System.Windows.Forms.LinkArea(0, 6)
        Me.lnklblI1_10.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_10.Location = New System.Drawing.Point(3, 298)
        Me.lnklblI1_10.Name = "lnklblI1_10"
        Me.lnklblI1_10.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_10.TabIndex = 21
        Me.lnklblI1_10.Text = "I 1.10 Total value of goods manufactured and services provided during the preceding" & _
            " financial year [refer to F in rule 6(3A)(b)(iv)] I1.10=(I1.6+I1.9)"
        Me.lnklblI1_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_10.UseCompatibleTextRendering = True
        Me.lnklblI1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_5.AutoSize = True
        Me.lnklblI1_5.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_5.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblI1_5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_5.Location = New System.Drawing.Point(3, 163)
        Me.lnklblI1_5.Name = "lnklblI1_5"
        Me.lnklblI1_5.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_5.TabIndex = 11
        Me.lnklblI1_5.Text = "I 1.5 Value of exempted services provided during the preceding financial year"
        Me.lnklblI1_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_5.UseCompatibleTextRendering = True
        Me.lnklblI1_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_7.AutoSize = True
        Me.lnklblI1_7.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_7.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblI1_7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_7.Location = New System.Drawing.Point(3, 217)
        Me.lnklblI1_7.Name = "lnklblI1_7"
        Me.lnklblI1_7.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_7.TabIndex = 15
        Me.lnklblI1_7.Text = "I 1.7 Value of non-exempted goods manufactured during the preceding financial year"
        Me.lnklblI1_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_7.UseCompatibleTextRendering = True
        Me.lnklblI1_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_9.AutoSize = True
        Me.lnklblI1_9.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI1_9.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_9.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnklblI1_9.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_9.Location = New System.Drawing.Point(3, 271)
        Me.lnklblI1_9.Name = "lnklblI1_9"
        Me.lnklblI1_9.Size = New System.Drawing.Size(920, 17)
        Me.lnklblI1_9.TabIndex = 19
        Me.lnklblI1_9.Text = "I 1.9 Total value of non-exempted goods manufactured and services provided during " & _
            "the preceding financial year I1.9=(I1.7+I1.8)"
        Me.lnklblI1_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblI1_9.UseCompatibleTextRendering = True
        Me.txtI1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_4.Location = New System.Drawing.Point(926, 134)
        Me.txtI1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_4.Name = "txtI1_4"
        Me.txtI1_4.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_4.TabIndex = 10
        Me.txtI1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtI1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_5.Location = New System.Drawing.Point(926, 161)
        Me.txtI1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_5.Name = "txtI1_5"
        Me.txtI1_5.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_5.TabIndex = 12
        Me.txtI1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtI1_6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_6.Location = New System.Drawing.Point(926, 188)
        Me.txtI1_6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_6.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_6.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_6.Name = "txtI1_6"
        Me.txtI1_6.ReadOnly = True
        Me.txtI1_6.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_6.TabIndex = 14
        Me.txtI1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtI1_7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_7.Location = New System.Drawing.Point(926, 215)
        Me.txtI1_7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_7.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_7.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_7.Name = "txtI1_7"
        Me.txtI1_7.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_7.TabIndex = 16
        Me.txtI1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtI1_8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_8.Location = New System.Drawing.Point(926, 242)
        Me.txtI1_8.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_8.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_8.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_8.Name = "txtI1_8"
        Me.txtI1_8.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_8.TabIndex = 18
        Me.txtI1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtI1_9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_9.Location = New System.Drawing.Point(926, 269)
        Me.txtI1_9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_9.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_9.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_9.Name = "txtI1_9"
        Me.txtI1_9.ReadOnly = True
        Me.txtI1_9.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_9.TabIndex = 20
        Me.txtI1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtI1_10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtI1_10.Location = New System.Drawing.Point(926, 296)
        Me.txtI1_10.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtI1_10.MaximumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_10.MinimumSize = New System.Drawing.Size(103, 21)
        Me.txtI1_10.Name = "txtI1_10"
        Me.txtI1_10.ReadOnly = True
        Me.txtI1_10.Size = New System.Drawing.Size(103, 21)
        Me.txtI1_10.TabIndex = 22
        Me.txtI1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TableLayoutPanelIChild2Second.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelIChild2Second.AutoSize = True
        Me.TableLayoutPanelIChild2Second.ColumnCount = 8
        Me.TableLayoutPanelI.SetColumnSpan(Me.TableLayoutPanelIChild2Second, 8)
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblPeriodINew, 0, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblSixthINew, 7, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblFifthINew, 6, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblFourthINew, 5, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblThirdINew, 4, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblSecondINew, 3, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lblFirstINew, 2, 0)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lnklblI1_11, 0, 1)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lnklblI1_11_2, 0, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lnklblI1_11_1, 0, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lnklblI1_11_3, 0, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.MyLinkLabel6, 0, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.lnklblI1_11_4, 0, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.MyLinkLabel3, 0, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_0, 2, 1)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1_0, 2, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2_0, 2, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3_0, 2, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4_0, 2, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5_0, 2, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI12_0, 2, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI12_1, 3, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI12_2, 4, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI12_3, 5, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI12_4, 6, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI12_5, 7, 7)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5_1, 3, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5_2, 4, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5_3, 5, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5_4, 6, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5_5, 7, 6)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4_1, 3, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4_2, 4, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4_3, 5, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4_4, 6, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4_5, 7, 5)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3_1, 3, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3_2, 4, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3_3, 5, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3_4, 6, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3_5, 7, 4)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2_1, 3, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2_2, 4, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2_3, 5, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2_4, 6, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2_5, 7, 3)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1_1, 3, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1_2, 4, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1_3, 5, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1_4, 6, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1_5, 7, 2)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_1, 3, 1)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_2, 4, 1)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_3, 5, 1)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_4, 6, 1)
        Me.TableLayoutPanelIChild2Second.Controls.Add(Me.ntbI11_5, 7, 1)
        Me.TableLayoutPanelIChild2Second.Location = New System.Drawing.Point(3, 641)
        Me.TableLayoutPanelIChild2Second.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.TableLayoutPanelIChild2Second.Name = "TableLayoutPanelIChild2Second"
        Me.TableLayoutPanelIChild2Second.RowCount = 8
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanelIChild2Second.Size = New System.Drawing.Size(1038, 240)
        Me.TableLayoutPanelIChild2Second.TabIndex = 4
        Me.lblPeriodINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.lblPeriodINew, 2)
        Me.lblPeriodINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodINew.Location = New System.Drawing.Point(0, 7)
        Me.lblPeriodINew.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodINew.Name = "lblPeriodINew"
        Me.lblPeriodINew.Size = New System.Drawing.Size(414, 15)
        Me.lblPeriodINew.TabIndex = 0
        Me.lblPeriodINew.Text = "Details of Credit "
        Me.lblPeriodINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSixthINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthINew.Location = New System.Drawing.Point(929, 7)
        Me.lblSixthINew.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthINew.Name = "lblSixthINew"
        Me.lblSixthINew.Size = New System.Drawing.Size(109, 15)
        Me.lblSixthINew.TabIndex = 6
        Me.lblSixthINew.Text = "Sep/Mar"
        Me.lblSixthINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFifthINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthINew.Location = New System.Drawing.Point(826, 7)
        Me.lblFifthINew.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthINew.Name = "lblFifthINew"
        Me.lblFifthINew.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthINew.TabIndex = 5
        Me.lblFifthINew.Text = "Aug/Feb"
        Me.lblFifthINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFourthINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthINew.Location = New System.Drawing.Point(723, 7)
        Me.lblFourthINew.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
