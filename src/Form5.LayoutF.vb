Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_4, 5, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_5, 6, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_1, 2, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_5, 6, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_0, 1, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_4, 5, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_5, 6, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_4, 5, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_3, 4, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_2, 3, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_total, 7, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_3, 4, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_total, 7, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_2, 3, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_1, 2, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_0, 1, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_0, 1, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_4, 5, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_5, 6, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_1, 2, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF2, 0, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_3, 4, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF1, 0, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF3, 0, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_1, 2, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_0, 1, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartFDetails, 0, 24)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartF, 0, 23)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_3, 4, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_0, 1, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_2, 3, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_0, 1, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_1, 2, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_4, 5, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_2, 3, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE8, 0, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF4, 0, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_5, 6, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_4, 5, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF1_3, 4, 25)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_2, 3, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_3, 4, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_4, 5, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_5, 6, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE8_total, 7, 21)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_total, 7, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_1, 2, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE7, 0, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_5, 6, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_4, 5, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_3, 4, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE7_2, 3, 20)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_total, 7, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_1, 2, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_5, 6, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_0, 1, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_4, 5, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_0, 1, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_3, 4, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_0, 1, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE6, 0, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE5, 0, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_1, 2, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE4, 0, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_total, 7, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_2, 3, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_3, 4, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_4, 5, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_total, 7, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_1, 2, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_total, 7, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE5_5, 6, 18)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_total, 7, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_5, 6, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_5, 6, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_4, 5, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_3, 4, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE4_2, 3, 17)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_3, 4, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_4, 5, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_1, 2, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_0, 1, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_0, 1, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE3_2, 3, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_1, 2, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_total, 7, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE2, 0, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE1, 0, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblE3, 0, 16)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_4, 5, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_2, 3, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_3, 4, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_1, 2, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_0, 1, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartEDesc, 0, 13)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartE, 0, 12)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE2_5, 6, 15)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_2, 3, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_0, 1, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_0, 1, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_0, 1, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_5, 6, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_4, 5, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE1_3, 4, 14)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_2, 3, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_total, 7, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_3, 4, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_total, 7, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_4, 5, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_1, 2, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_5, 6, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_0, 1, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_5, 6, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD8, 0, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_4, 5, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD7, 0, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_3, 4, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD6, 0, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD7_2, 3, 9)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD5, 0, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_total, 7, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_total, 7, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_total, 7, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_2, 3, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_1, 2, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_3, 4, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_1, 2, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_4, 5, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_5, 6, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_5, 6, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_0, 1, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_2, 3, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_5, 6, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_4, 5, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD5_3, 4, 7)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_4, 5, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_2, 3, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_3, 4, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_total, 7, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_1, 2, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_total, 7, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_total, 7, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD2, 0, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_1, 2, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_4, 5, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_2, 3, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblTotalD, 7, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_0, 1, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD3, 0, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_1, 2, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_3, 4, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_3, 4, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_0, 1, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblPeriodD, 0, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD3_5, 6, 5)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblSixthD, 6, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_2, 3, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblSecondD, 2, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblFifthD, 5, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblFirstD, 1, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_5, 6, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_2, 3, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD2_4, 5, 4)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblFourthD, 4, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD4, 0, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartDesc, 0, 1)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lblThirdD, 3, 2)
        Me.TableLayoutPanelDEF.Controls.Add(Me.chkPartD, 0, 0)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblD1, 0, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_3, 4, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_4, 5, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD1_5, 6, 3)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD4_0, 1, 6)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD6_1, 2, 8)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbD8_1, 2, 10)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbE6_2, 3, 19)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_total, 7, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF2_5, 6, 26)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF3_2, 3, 27)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_total, 7, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_0, 1, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_5, 6, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_2, 3, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_1, 2, 32)
        Me.TableLayoutPanelDEF.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelDEF.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelDEF.Name = "TableLayoutPanelDEF"
        Me.TableLayoutPanelDEF.RowCount = 34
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
        Me.TableLayoutPanelDEF.Size = New System.Drawing.Size(913, 1407)
        Me.TableLayoutPanelDEF.TabIndex = 1
        '
        'ntbF8_0
        '
        Me.ntbF8_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_0.Location = New System.Drawing.Point(192, 1376)
        Me.ntbF8_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_0.Name = "ntbF8_0"
        Me.ntbF8_0.ReadOnly = True
        Me.ntbF8_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_0.TabIndex = 157
        Me.ntbF8_0.TabStop = False
        Me.ntbF8_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_0
        '
        Me.ntbF7_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_0.Location = New System.Drawing.Point(192, 1340)
        Me.ntbF7_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_0.Name = "ntbF7_0"
        Me.ntbF7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_0.TabIndex = 156
        Me.ntbF7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_0
        '
        Me.ntbF5_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_0.Location = New System.Drawing.Point(192, 1193)
        Me.ntbF5_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_0.Name = "ntbF5_0"
        Me.ntbF5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_0.TabIndex = 154
        Me.ntbF5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_3
        '
        Me.ntbF8_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_3.Location = New System.Drawing.Point(501, 1376)
        Me.ntbF8_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_3.Name = "ntbF8_3"
        Me.ntbF8_3.ReadOnly = True
        Me.ntbF8_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_3.TabIndex = 181
        Me.ntbF8_3.TabStop = False
        Me.ntbF8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_4
        '
        Me.ntbF8_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_4.Location = New System.Drawing.Point(604, 1376)
        Me.ntbF8_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_4.Name = "ntbF8_4"
        Me.ntbF8_4.ReadOnly = True
        Me.ntbF8_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_4.TabIndex = 189
        Me.ntbF8_4.TabStop = False
        Me.ntbF8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_5
        '
        Me.ntbF8_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_5.Location = New System.Drawing.Point(707, 1376)
        Me.ntbF8_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_5.Name = "ntbF8_5"
        Me.ntbF8_5.ReadOnly = True
        Me.ntbF8_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_5.TabIndex = 197
        Me.ntbF8_5.TabStop = False
        Me.ntbF8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF8_total
        '
        Me.ntbF8_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF8_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbF8_total.Location = New System.Drawing.Point(810, 1376)
        Me.ntbF8_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF8_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF8_total.Name = "ntbF8_total"
        Me.ntbF8_total.ReadOnly = True
        Me.ntbF8_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF8_total.TabIndex = 205
        Me.ntbF8_total.TabStop = False
        Me.ntbF8_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_total
        '
        Me.ntbF7_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_total.Location = New System.Drawing.Point(810, 1340)
        Me.ntbF7_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_total.Name = "ntbF7_total"
        Me.ntbF7_total.ReadOnly = True
        Me.ntbF7_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_total.TabIndex = 204
        Me.ntbF7_total.TabStop = False
        Me.ntbF7_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_1
        '
        Me.ntbF7_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_1.Location = New System.Drawing.Point(295, 1340)
        Me.ntbF7_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_1.Name = "ntbF7_1"
        Me.ntbF7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_1.TabIndex = 164
        Me.ntbF7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblF8
        '
        Me.lnklblF8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF8.AutoSize = True
        Me.lnklblF8.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblF8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF8.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF8.Location = New System.Drawing.Point(3, 1365)
        Me.lnklblF8.Name = "lnklblF8"
        Me.lnklblF8.Size = New System.Drawing.Size(186, 42)
        Me.lnklblF8.TabIndex = 149
        Me.lnklblF8.Text = "F8 Total Tax paid " & Global.Microsoft.VisualBasic.ChrW(10) & "F8 = (F1 + F2 + F3" & _
            " + F4 + F5 + F6 + F7)"
        Me.lnklblF8.UseCompatibleTextRendering = True
        '
        'ntbF7_4
        '
        Me.ntbF7_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_4.Location = New System.Drawing.Point(604, 1340)
        Me.ntbF7_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_4.Name = "ntbF7_4"
        Me.ntbF7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_4.TabIndex = 188
        Me.ntbF7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_3
        '
        Me.ntbF7_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_3.Location = New System.Drawing.Point(501, 1340)
        Me.ntbF7_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_3.Name = "ntbF7_3"
        Me.ntbF7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_3.TabIndex = 180
        Me.ntbF7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF7_2
        '
        Me.ntbF7_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF7_2.Location = New System.Drawing.Point(398, 1340)
        Me.ntbF7_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF7_2.Name = "ntbF7_2"
        Me.ntbF7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF7_2.TabIndex = 172
        Me.ntbF7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblF7
        '
        Me.lnklblF7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF7.AutoSize = True
        Me.lnklblF7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF7.Location = New System.Drawing.Point(3, 1335)
        Me.lnklblF7.Name = "lnklblF7"
        Me.lnklblF7.Size = New System.Drawing.Size(186, 30)
        Me.lnklblF7.TabIndex = 148
        Me.lnklblF7.Text = "F7 By Book Adjustment in the case of specified Govt Departments"
        Me.lnklblF7.UseCompatibleTextRendering = True
        '
        'lnklblF6
        '
        Me.lnklblF6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF6.AutoSize = True
        Me.lnklblF6.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF6.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF6.Location = New System.Drawing.Point(3, 1231)
        Me.lnklblF6.Name = "lnklblF6"
        Me.lnklblF6.Size = New System.Drawing.Size(186, 104)
        Me.lnklblF6.TabIndex = 147
        Me.lnklblF6.Text = resources.GetString("lnklblF6.Text")
        Me.lnklblF6.UseCompatibleTextRendering = True
        '
        'lnklblF5
        '
        Me.lnklblF5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblF5.AutoSize = True
        Me.lnklblF5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblF5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblF5.Location = New System.Drawing.Point(3, 1176)
        Me.lnklblF5.Name = "lnklblF5"
        Me.lnklblF5.Size = New System.Drawing.Size(186, 55)
        Me.lnklblF5.TabIndex = 146
        Me.lnklblF5.Text = "F5 By adjustment of excess amount paid earlier as Service Tax and adjusted in thi" & _
            "s period under Rule 6(4A) of the ST Rules"
        Me.lnklblF5.UseCompatibleTextRendering = True
        '
        'ntbF6_1
        '
        Me.ntbF6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_1.Location = New System.Drawing.Point(295, 1273)
        Me.ntbF6_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_1.Name = "ntbF6_1"
        Me.ntbF6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_1.TabIndex = 163
        Me.ntbF6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_1
        '
        Me.ntbF4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_1.Location = New System.Drawing.Point(295, 1126)
        Me.ntbF4_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_1.Name = "ntbF4_1"
        Me.ntbF4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_1.TabIndex = 161
        Me.ntbF4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_total
        '
        Me.ntbF6_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_total.Location = New System.Drawing.Point(810, 1273)
        Me.ntbF6_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_total.Name = "ntbF6_total"
        Me.ntbF6_total.ReadOnly = True
        Me.ntbF6_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_total.TabIndex = 203
        Me.ntbF6_total.TabStop = False
        Me.ntbF6_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_total
        '
        Me.ntbF5_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_total.Location = New System.Drawing.Point(810, 1193)
        Me.ntbF5_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_total.Name = "ntbF5_total"
        Me.ntbF5_total.ReadOnly = True
        Me.ntbF5_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_total.TabIndex = 202
        Me.ntbF5_total.TabStop = False
        Me.ntbF5_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_2
        '
        Me.ntbF6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_2.Location = New System.Drawing.Point(398, 1273)
        Me.ntbF6_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_2.Name = "ntbF6_2"
        Me.ntbF6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_2.TabIndex = 171
        Me.ntbF6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_3
        '
        Me.ntbF6_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_3.Location = New System.Drawing.Point(501, 1273)
        Me.ntbF6_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_3.Name = "ntbF6_3"
        Me.ntbF6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_3.TabIndex = 179
        Me.ntbF6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_4
        '
        Me.ntbF6_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_4.Location = New System.Drawing.Point(604, 1273)
        Me.ntbF6_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_4.Name = "ntbF6_4"
        Me.ntbF6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_4.TabIndex = 187
        Me.ntbF6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF6_5
        '
        Me.ntbF6_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF6_5.Location = New System.Drawing.Point(707, 1273)
        Me.ntbF6_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF6_5.Name = "ntbF6_5"
        Me.ntbF6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF6_5.TabIndex = 195
        Me.ntbF6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_1
        '
        Me.ntbF5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_1.Location = New System.Drawing.Point(295, 1193)
        Me.ntbF5_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_1.Name = "ntbF5_1"
        Me.ntbF5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_1.TabIndex = 162
        Me.ntbF5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_5
        '
        Me.ntbF4_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_5.Location = New System.Drawing.Point(707, 1126)
        Me.ntbF4_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_5.Name = "ntbF4_5"
        Me.ntbF4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_5.TabIndex = 193
        Me.ntbF4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_0
        '
        Me.ntbF4_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_0.Location = New System.Drawing.Point(192, 1126)
        Me.ntbF4_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_0.Name = "ntbF4_0"
        Me.ntbF4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_0.TabIndex = 153
        Me.ntbF4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_4
        '
        Me.ntbF4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_4.Location = New System.Drawing.Point(604, 1126)
        Me.ntbF4_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_4.Name = "ntbF4_4"
        Me.ntbF4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_4.TabIndex = 185
        Me.ntbF4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_5
        '
        Me.ntbF5_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_5.Location = New System.Drawing.Point(707, 1193)
        Me.ntbF5_5.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_5.Name = "ntbF5_5"
        Me.ntbF5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_5.TabIndex = 194
        Me.ntbF5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_4
        '
        Me.ntbF5_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_4.Location = New System.Drawing.Point(604, 1193)
        Me.ntbF5_4.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_4.Name = "ntbF5_4"
        Me.ntbF5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_4.TabIndex = 186
        Me.ntbF5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_3
        '
        Me.ntbF5_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_3.Location = New System.Drawing.Point(501, 1193)
        Me.ntbF5_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_3.Name = "ntbF5_3"
        Me.ntbF5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_3.TabIndex = 178
        Me.ntbF5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF5_2
        '
        Me.ntbF5_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF5_2.Location = New System.Drawing.Point(398, 1193)
        Me.ntbF5_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF5_2.Name = "ntbF5_2"
        Me.ntbF5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF5_2.TabIndex = 170
        Me.ntbF5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_total
        '
        Me.ntbF3_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF3_total.Location = New System.Drawing.Point(810, 1065)
        Me.ntbF3_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF3_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_total.Name = "ntbF3_total"
        Me.ntbF3_total.ReadOnly = True
        Me.ntbF3_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_total.TabIndex = 200
        Me.ntbF3_total.TabStop = False
        Me.ntbF3_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_3
        '
        Me.ntbF4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_3.Location = New System.Drawing.Point(501, 1126)
        Me.ntbF4_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_3.Name = "ntbF4_3"
        Me.ntbF4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_3.TabIndex = 177
        Me.ntbF4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF1_total
        '
        Me.ntbF1_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF1_total.Location = New System.Drawing.Point(810, 979)
        Me.ntbF1_total.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF1_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF1_total.Name = "ntbF1_total"
        Me.ntbF1_total.ReadOnly = True
        Me.ntbF1_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbF1_total.TabIndex = 198
        Me.ntbF1_total.TabStop = False
        Me.ntbF1_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF4_2
        '
        Me.ntbF4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF4_2.Location = New System.Drawing.Point(398, 1126)
        Me.ntbF4_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF4_2.Name = "ntbF4_2"
        Me.ntbF4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbF4_2.TabIndex = 169
        Me.ntbF4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_1
        '
        Me.ntbF3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF3_1.Location = New System.Drawing.Point(295, 1065)
        Me.ntbF3_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_1.Name = "ntbF3_1"
        Me.ntbF3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_1.TabIndex = 160
        Me.ntbF3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_0
        '
        Me.ntbF3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF3_0.Location = New System.Drawing.Point(192, 1065)
        Me.ntbF3_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF3_0.Name = "ntbF3_0"
        Me.ntbF3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF3_0.TabIndex = 152
        Me.ntbF3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF2_0
        '
        Me.ntbF2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbF2_0.Location = New System.Drawing.Point(192, 1016)
        Me.ntbF2_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ntbF2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbF2_0.Name = "ntbF2_0"
        Me.ntbF2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbF2_0.TabIndex = 151
        Me.ntbF2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbF3_4
        '
        Me.ntbF3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub
#End Region

End Class
