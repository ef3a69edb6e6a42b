Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_5, 6, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA1_total, 7, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_0, 1, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_0, 1, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_0, 1, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_0, 1, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_1, 2, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1, 2, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_1, 2, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_1, 2, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_2, 3, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_2, 3, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_2, 3, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_2, 3, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_3, 4, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_3, 4, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_4, 5, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_5, 6, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_5, 6, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_5, 6, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_5, 6, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_4, 5, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_4, 5, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_4, 5, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA2_total, 7, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA3_total, 7, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_total, 7, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA5_total, 7, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_total, 7, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_5, 6, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_4, 5, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_3, 4, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_2, 3, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_1, 2, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA6_0, 1, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartDADesc, 0, 13)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDA4_1, 0, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartDB, 0, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB1, 0, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB2, 0, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB3, 0, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB4, 0, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB5, 0, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB6, 0, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB7, 0, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblDB8, 0, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_0, 1, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_0, 1, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_0, 1, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_0, 1, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_0, 1, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_0, 1, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_0, 1, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_0, 1, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_1, 2, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_2, 3, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_3, 4, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_4, 5, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_5, 6, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB8_total, 7, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_total, 7, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_total, 7, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_total, 7, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_total, 7, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_total, 7, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_total, 7, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_total, 7, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_1, 2, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_2, 3, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_3, 4, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_4, 5, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB1_5, 6, 22)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_5, 6, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_5, 6, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_5, 6, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_5, 6, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_5, 6, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_5, 6, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_4, 5, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_4, 5, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_4, 5, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_4, 5, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_4, 5, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_4, 5, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_3, 4, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_3, 4, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_3, 4, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_3, 4, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_3, 4, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_3, 4, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_2, 3, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_2, 3, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_2, 3, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_2, 3, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_2, 3, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_2, 3, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB2_1, 2, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB3_1, 2, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB4_1, 2, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB5_1, 2, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB6_1, 2, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDB7_1, 2, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_0, 1, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_1, 2, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_2, 3, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_3, 4, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_4, 5, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_5, 6, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbDA4_1_total, 7, 18)
        Me.TableLayoutPanelDEF.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelDEF.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelDEF.Name = "TableLayoutPanelDEF"
        Me.TableLayoutPanelDEF.RowCount = 54
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelDEF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelDEF.Size = New System.Drawing.Size(1041, 1742)
        Me.TableLayoutPanelDEF.TabIndex = 0
        '
        'ntbF8_0
        '
        Me.ntbF8_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF8_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_0.Location = New System.Drawing.Point(317, 1696)
        Me.ntbF8_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_0.Name = "ntbF8_0"
        Me.ntbF8_0.ReadOnly = True
        Me.ntbF8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_0.TabIndex = 322
        Me.ntbF8_0.TabStop = False
        Me.ntbF8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_0
        '
        Me.ntbF7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF7_0.Location = New System.Drawing.Point(317, 1666)
        Me.ntbF7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_0.Name = "ntbF7_0"
        Me.ntbF7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_0.TabIndex = 314
        Me.ntbF7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_0
        '
        Me.ntbF5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_0.Location = New System.Drawing.Point(317, 1563)
        Me.ntbF5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_0.Name = "ntbF5_0"
        Me.ntbF5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_0.TabIndex = 298
        Me.ntbF5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_3
        '
        Me.ntbF8_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF8_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_3.Location = New System.Drawing.Point(626, 1696)
        Me.ntbF8_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_3.Name = "ntbF8_3"
        Me.ntbF8_3.ReadOnly = True
        Me.ntbF8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_3.TabIndex = 325
        Me.ntbF8_3.TabStop = False
        Me.ntbF8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_4
        '
        Me.ntbF8_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF8_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_4.Location = New System.Drawing.Point(729, 1696)
        Me.ntbF8_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_4.Name = "ntbF8_4"
        Me.ntbF8_4.ReadOnly = True
        Me.ntbF8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_4.TabIndex = 326
        Me.ntbF8_4.TabStop = False
        Me.ntbF8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_5
        '
        Me.ntbF8_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF8_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_5.Location = New System.Drawing.Point(832, 1696)
        Me.ntbF8_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_5.Name = "ntbF8_5"
        Me.ntbF8_5.ReadOnly = True
        Me.ntbF8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_5.TabIndex = 327
        Me.ntbF8_5.TabStop = False
        Me.ntbF8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_total
        '
        Me.ntbF8_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF8_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_total.Location = New System.Drawing.Point(935, 1696)
        Me.ntbF8_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbF8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_total.Name = "ntbF8_total"
        Me.ntbF8_total.ReadOnly = True
        Me.ntbF8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_total.TabIndex = 328
        Me.ntbF8_total.TabStop = False
        Me.ntbF8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA3_3
        '
        Me.ntbDA3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA3_3.Location = New System.Drawing.Point(626, 493)
        Me.ntbDA3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA3_3.Name = "ntbDA3_3"
        Me.ntbDA3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA3_3.TabIndex = 96
        Me.ntbDA3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbDA2_3
        '
        Me.ntbDA2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbDA2_3.Location = New System.Drawing.Point(626, 457)
        Me.ntbDA2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbDA2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbDA2_3.Name = "ntbDA2_3"
        Me.ntbDA2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbDA2_3.TabIndex = 88
        Me.ntbDA2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_total
        '
        Me.ntbF7_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF7_total.Location = New System.Drawing.Point(935, 1666)
        Me.ntbF7_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbF7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_total.Name = "ntbF7_total"
        Me.ntbF7_total.ReadOnly = True
        Me.ntbF7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_total.TabIndex = 320
        Me.ntbF7_total.TabStop = False
        Me.ntbF7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_1
        '
        Me.ntbF7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF7_1.Location = New System.Drawing.Point(420, 1666)
        Me.ntbF7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_1.Name = "ntbF7_1"
        Me.ntbF7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_1.TabIndex = 315
        Me.ntbF7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblF8
        '
        Me.lnklblF8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF8.AutoSize = True
        Me.lnklblF8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblF8.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblF8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF8.Location = New System.Drawing.Point(3, 1692)
        Me.lnklblF8.Name = "lnklblF8"
        Me.lnklblF8.Size = New System.Drawing.Size(311, 30)
        Me.lnklblF8.TabIndex = 321
        Me.lnklblF8.Text = "F8 Total Tax paid " & Global.Microsoft.VisualBasic.ChrW(10) & "F8 = (F1 + F2 + F3 + F4 + F5 + F6 + F7)"
        Me.lnklblF8.UseCompatibleTextRendering = True
        '
        'ntbF7_4
        '
        Me.ntbF7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF7_4.Location = New System.Drawing.Point(729, 1666)
        Me.ntbF7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_4.Name = "ntbF7_4"
        Me.ntbF7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_4.TabIndex = 318
        Me.ntbF7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_3
        '
        Me.ntbF7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF7_3.Location = New System.Drawing.Point(626, 1666)
        Me.ntbF7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_3.Name = "ntbF7_3"
        Me.ntbF7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_3.TabIndex = 317
        Me.ntbF7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_2
        '
        Me.ntbF7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF7_2.Location = New System.Drawing.Point(523, 1666)
        Me.ntbF7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_2.Name = "ntbF7_2"
        Me.ntbF7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_2.TabIndex = 316
        Me.ntbF7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblF7
        '
        Me.lnklblF7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF7.AutoSize = True
        Me.lnklblF7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF7.Location = New System.Drawing.Point(3, 1662)
        Me.lnklblF7.Name = "lnklblF7"
        Me.lnklblF7.Size = New System.Drawing.Size(311, 30)
        Me.lnklblF7.TabIndex = 313
        Me.lnklblF7.Text = "F7 By Book Adjustment in the case of specified Govt Departments"
        Me.lnklblF7.UseCompatibleTextRendering = True
        '
        'lnklblF6
        '
        Me.lnklblF6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF6.AutoSize = True
        Me.lnklblF6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblF6.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF6.Location = New System.Drawing.Point(3, 1595)
        Me.lnklblF6.Name = "lnklblF6"
        Me.lnklblF6.Size = New System.Drawing.Size(311, 67)
        Me.lnklblF6.TabIndex = 305
        Me.lnklblF6.Text = resources.GetString("lnklblF6.Text")
        Me.lnklblF6.UseCompatibleTextRendering = True
        '
        'lnklblF5
        '
        Me.lnklblF5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF5.AutoSize = True
        Me.lnklblF5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF5.Location = New System.Drawing.Point(3, 1553)
        Me.lnklblF5.Name = "lnklblF5"
        Me.lnklblF5.Size = New System.Drawing.Size(311, 42)
        Me.lnklblF5.TabIndex = 297
        Me.lnklblF5.Text = "F5 By adjustment of excess amount paid earlier as Service Tax and adjusted in thi" & _
            "s period under Rule 6(4A) of the ST Rules"
        Me.lnklblF5.UseCompatibleTextRendering = True
        '
        'ntbF6_1
        '
        Me.ntbF6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF6_1.Location = New System.Drawing.Point(420, 1618)
        Me.ntbF6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_1.Name = "ntbF6_1"
        Me.ntbF6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_1.TabIndex = 307
        Me.ntbF6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_1
        '
        Me.ntbF4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF4_1.Location = New System.Drawing.Point(420, 1521)
        Me.ntbF4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_1.Name = "ntbF4_1"
        Me.ntbF4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_1.TabIndex = 291
        Me.ntbF4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_total
        '
        Me.ntbF6_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF6_total.Location = New System.Drawing.Point(935, 1618)
        Me.ntbF6_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbF6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_total.Name = "ntbF6_total"
        Me.ntbF6_total.ReadOnly = True
        Me.ntbF6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_total.TabIndex = 312
        Me.ntbF6_total.TabStop = False
        Me.ntbF6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_total
        '
        Me.ntbF5_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_total.Location = New System.Drawing.Point(935, 1563)
        Me.ntbF5_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbF5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_total.Name = "ntbF5_total"
        Me.ntbF5_total.ReadOnly = True
        Me.ntbF5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_total.TabIndex = 304
        Me.ntbF5_total.TabStop = False
        Me.ntbF5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_2
        '
        Me.ntbF6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF6_2.Location = New System.Drawing.Point(523, 1618)
        Me.ntbF6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_2.Name = "ntbF6_2"
        Me.ntbF6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_2.TabIndex = 308
        Me.ntbF6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_3
        '
        Me.ntbF6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF6_3.Location = New System.Drawing.Point(626, 1618)
        Me.ntbF6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_3.Name = "ntbF6_3"
        Me.ntbF6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_3.TabIndex = 309
        Me.ntbF6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_4
        '
        Me.ntbF6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF6_4.Location = New System.Drawing.Point(729, 1618)
        Me.ntbF6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_4.Name = "ntbF6_4"
        Me.ntbF6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_4.TabIndex = 310
        Me.ntbF6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_5
        '
        Me.ntbF6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF6_5.Location = New System.Drawing.Point(832, 1618)
        Me.ntbF6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_5.Name = "ntbF6_5"
        Me.ntbF6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_5.TabIndex = 311
        Me.ntbF6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_1
        '
        Me.ntbF5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_1.Location = New System.Drawing.Point(420, 1563)
        Me.ntbF5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_1.Name = "ntbF5_1"
        Me.ntbF5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_1.TabIndex = 299
        Me.ntbF5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_5
        '
        Me.ntbF4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF4_5.Location = New System.Drawing.Point(832, 1521)
        Me.ntbF4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_5.Name = "ntbF4_5"
        Me.ntbF4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_5.TabIndex = 295
        Me.ntbF4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_0
        '
        Me.ntbF4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF4_0.Location = New System.Drawing.Point(317, 1521)
        Me.ntbF4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_0.Name = "ntbF4_0"
        Me.ntbF4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_0.TabIndex = 290
        Me.ntbF4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_4
        '
        Me.ntbF4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF4_4.Location = New System.Drawing.Point(729, 1521)
        Me.ntbF4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_4.Name = "ntbF4_4"
        Me.ntbF4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_4.TabIndex = 294
        Me.ntbF4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_5
        '
        Me.ntbF5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_5.Location = New System.Drawing.Point(832, 1563)
        Me.ntbF5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_5.Name = "ntbF5_5"
        Me.ntbF5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_5.TabIndex = 303
        Me.ntbF5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_4
        '
        Me.ntbF5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_4.Location = New System.Drawing.Point(729, 1563)
        Me.ntbF5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_4.Name = "ntbF5_4"
        Me.ntbF5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_4.TabIndex = 302
        Me.ntbF5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_3
        '
        Me.ntbF5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_3.Location = New System.Drawing.Point(626, 1563)
        Me.ntbF5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_3.Name = "ntbF5_3"
        Me.ntbF5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_3.TabIndex = 301
        Me.ntbF5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_2
        '
        Me.ntbF5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF5_2.Location = New System.Drawing.Point(523, 1563)
        Me.ntbF5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_2.Name = "ntbF5_2"
        Me.ntbF5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_2.TabIndex = 300
        Me.ntbF5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_total
        '
        Me.ntbF3_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF3_total.Location = New System.Drawing.Point(935, 1485)
        Me.ntbF3_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbF3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_total.Name = "ntbF3_total"
        Me.ntbF3_total.ReadOnly = True
        Me.ntbF3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_total.TabIndex = 288
        Me.ntbF3_total.TabStop = False
        Me.ntbF3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_3
        '
        Me.ntbF4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF4_3.Location = New System.Drawing.Point(626, 1521)
        Me.ntbF4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_3.Name = "ntbF4_3"
        Me.ntbF4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_3.TabIndex = 293
        Me.ntbF4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF1_total
        '
        Me.ntbF1_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF1_total.Location = New System.Drawing.Point(935, 1415)
        Me.ntbF1_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbF1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_total.Name = "ntbF1_total"
        Me.ntbF1_total.ReadOnly = True
        Me.ntbF1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_total.TabIndex = 272
        Me.ntbF1_total.TabStop = False
        Me.ntbF1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_2
        '
        Me.ntbF4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF4_2.Location = New System.Drawing.Point(523, 1521)
        Me.ntbF4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_2.Name = "ntbF4_2"
        Me.ntbF4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_2.TabIndex = 292
        Me.ntbF4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_1
        '
        Me.ntbF3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF3_1.Location = New System.Drawing.Point(420, 1485)
        Me.ntbF3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_1.Name = "ntbF3_1"
        Me.ntbF3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_1.TabIndex = 283
        Me.ntbF3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_0
        '
        Me.ntbF3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF3_0.Location = New System.Drawing.Point(317, 1485)
        Me.ntbF3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_0.Name = "ntbF3_0"
        Me.ntbF3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_0.TabIndex = 282
        Me.ntbF3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_0
        '
        Me.ntbF2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF2_0.Location = New System.Drawing.Point(317, 1449)
        Me.ntbF2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_0.Name = "ntbF2_0"
        Me.ntbF2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_0.TabIndex = 274
        Me.ntbF2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_4
        '
        Me.ntbF3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF3_4.Location = New System.Drawing.Point(729, 1485)
        Me.ntbF3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_4.Name = "ntbF3_4"
        Me.ntbF3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_4.TabIndex = 286
        Me.ntbF3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_5
        '
        Me.ntbF3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF3_5.Location = New System.Drawing.Point(832, 1485)
        Me.ntbF3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_5.Name = "ntbF3_5"
        Me.ntbF3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_5.TabIndex = 287
        Me.ntbF3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_1
        '
        Me.ntbF2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF2_1.Location = New System.Drawing.Point(420, 1449)
        Me.ntbF2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbF2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_1.Name = "ntbF2_1"
        Me.ntbF2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_1.TabIndex = 275
        Me.ntbF2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblF2
        '
        Me.lnklblF2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF2.AutoSize = True
        Me.lnklblF2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklblF2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF2.Location = New System.Drawing.Point(3, 1439)
        Me.lnklblF2.Name = "lnklblF2"
        Me.lnklblF2.Size = New System.Drawing.Size(311, 42)
        Me.lnklblF2.TabIndex = 273
        Me.lnklblF2.Text = "F2 By CENVAT credit " & Global.Microsoft.VisualBasic.ChrW(10) & "(not applicable where the Service Tax is liable to be paid by the recipient of s" & _
            "ervice)"
        Me.lnklblF2.UseCompatibleTextRendering = True
        '
        'ntbF3_3
        '
        Me.ntbF3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbF3_3.Location = New System.Drawing.Point(626, 1485)
        Me.ntbF3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
    End Sub

End Class
