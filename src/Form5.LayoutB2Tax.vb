Imports System.Data.SqlServerCe
Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography
Imports System.ComponentModel

Partial Public Class Form5
    Inherits System.Windows.Forms.Form


#Region "Designer Code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TableLayoutPanelB2.Controls.Add(Me.lblSecondB2, 2, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblThirdB2, 3, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblSixthB2, 6, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblFifthB2, 5, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblFourthB2, 4, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lblFirstB2, 1, 3)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_3, 0, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_1, 2, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_3_2, 3, 6)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_2_4, 5, 5)
        Me.TableLayoutPanelB2.Controls.Add(Me.ntbB2_5_1, 2, 8)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_14, 0, 17)
        Me.TableLayoutPanelB2.Controls.Add(Me.lnklblB2_13, 0, 16)
        Me.TableLayoutPanelB2.Controls.Add(Me.B2ServiceMouseWheelLessCombo, 1, 1)
        Me.TableLayoutPanelB2.Controls.Add(Me.B2ServiceMyLinkLabel, 0, 1)
        Me.TableLayoutPanelB2.Controls.Add(Me.dgvSpecificRateB2, 0, 21)
        Me.TableLayoutPanelB2.Controls.Add(Me.dgvAdvaloremRateB2, 0, 19)
        Me.TableLayoutPanelB2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelB2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelB2.Name = "TableLayoutPanelB2"
        Me.TableLayoutPanelB2.RowCount = 28
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelB2.Size = New System.Drawing.Size(913, 929)
        Me.TableLayoutPanelB2.TabIndex = 0
        '
        'ntbB2_21_total
        '
        Me.ntbB2_21_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_total.Location = New System.Drawing.Point(807, 904)
        Me.ntbB2_21_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_21_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_total.Name = "ntbB2_21_total"
        Me.ntbB2_21_total.ReadOnly = True
        Me.ntbB2_21_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_total.TabIndex = 165
        Me.ntbB2_21_total.TabStop = False
        Me.ntbB2_21_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_total
        '
        Me.ntbB2_20_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_total.Location = New System.Drawing.Point(807, 876)
        Me.ntbB2_20_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_20_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_total.Name = "ntbB2_20_total"
        Me.ntbB2_20_total.ReadOnly = True
        Me.ntbB2_20_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_total.TabIndex = 164
        Me.ntbB2_20_total.TabStop = False
        Me.ntbB2_20_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_total
        '
        Me.ntbB2_19_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_total.Location = New System.Drawing.Point(807, 848)
        Me.ntbB2_19_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_19_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_total.Name = "ntbB2_19_total"
        Me.ntbB2_19_total.ReadOnly = True
        Me.ntbB2_19_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_total.TabIndex = 163
        Me.ntbB2_19_total.TabStop = False
        Me.ntbB2_19_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_total
        '
        Me.ntbB2_18_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_total.Location = New System.Drawing.Point(807, 820)
        Me.ntbB2_18_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_18_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_total.Name = "ntbB2_18_total"
        Me.ntbB2_18_total.ReadOnly = True
        Me.ntbB2_18_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_total.TabIndex = 162
        Me.ntbB2_18_total.TabStop = False
        Me.ntbB2_18_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_total
        '
        Me.ntbB2_17_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_total.Location = New System.Drawing.Point(807, 794)
        Me.ntbB2_17_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_17_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_total.Name = "ntbB2_17_total"
        Me.ntbB2_17_total.ReadOnly = True
        Me.ntbB2_17_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_total.TabIndex = 161
        Me.ntbB2_17_total.TabStop = False
        Me.ntbB2_17_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_1
        '
        Me.ntbB2_21_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_1.Location = New System.Drawing.Point(292, 904)
        Me.ntbB2_21_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_1.Name = "ntbB2_21_1"
        Me.ntbB2_21_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_1.TabIndex = 70
        Me.ntbB2_21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_1
        '
        Me.ntbB2_20_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_1.Location = New System.Drawing.Point(292, 876)
        Me.ntbB2_20_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_1.Name = "ntbB2_20_1"
        Me.ntbB2_20_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_1.TabIndex = 69
        Me.ntbB2_20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_1
        '
        Me.ntbB2_19_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_1.Location = New System.Drawing.Point(292, 848)
        Me.ntbB2_19_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_1.Name = "ntbB2_19_1"
        Me.ntbB2_19_1.ReadOnly = True
        Me.ntbB2_19_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_1.TabIndex = 68
        Me.ntbB2_19_1.TabStop = False
        Me.ntbB2_19_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_1
        '
        Me.ntbB2_18_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_1.Location = New System.Drawing.Point(292, 820)
        Me.ntbB2_18_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_1.Name = "ntbB2_18_1"
        Me.ntbB2_18_1.ReadOnly = True
        Me.ntbB2_18_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_1.TabIndex = 67
        Me.ntbB2_18_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_1
        '
        Me.ntbB2_17_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_1.Location = New System.Drawing.Point(292, 794)
        Me.ntbB2_17_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_1.Name = "ntbB2_17_1"
        Me.ntbB2_17_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_1.TabIndex = 66
        Me.ntbB2_17_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_5
        '
        Me.ntbB2_21_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_5.Location = New System.Drawing.Point(704, 904)
        Me.ntbB2_21_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_5.Name = "ntbB2_21_5"
        Me.ntbB2_21_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_5.TabIndex = 146
        Me.ntbB2_21_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_5
        '
        Me.ntbB2_20_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_5.Location = New System.Drawing.Point(704, 876)
        Me.ntbB2_20_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_5.Name = "ntbB2_20_5"
        Me.ntbB2_20_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_5.TabIndex = 145
        Me.ntbB2_20_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_4
        '
        Me.ntbB2_19_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_4.Location = New System.Drawing.Point(601, 848)
        Me.ntbB2_19_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_4.Name = "ntbB2_19_4"
        Me.ntbB2_19_4.ReadOnly = True
        Me.ntbB2_19_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_4.TabIndex = 125
        Me.ntbB2_19_4.TabStop = False
        Me.ntbB2_19_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_5
        '
        Me.ntbB2_19_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_5.Location = New System.Drawing.Point(704, 848)
        Me.ntbB2_19_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_5.Name = "ntbB2_19_5"
        Me.ntbB2_19_5.ReadOnly = True
        Me.ntbB2_19_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_5.TabIndex = 144
        Me.ntbB2_19_5.TabStop = False
        Me.ntbB2_19_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_5
        '
        Me.ntbB2_18_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_5.Location = New System.Drawing.Point(704, 820)
        Me.ntbB2_18_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_5.Name = "ntbB2_18_5"
        Me.ntbB2_18_5.ReadOnly = True
        Me.ntbB2_18_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_5.TabIndex = 143
        Me.ntbB2_18_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_5
        '
        Me.ntbB2_17_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_5.Location = New System.Drawing.Point(704, 794)
        Me.ntbB2_17_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_5.Name = "ntbB2_17_5"
        Me.ntbB2_17_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_5.TabIndex = 142
        Me.ntbB2_17_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_3
        '
        Me.ntbB2_18_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_3.Location = New System.Drawing.Point(498, 820)
        Me.ntbB2_18_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_3.Name = "ntbB2_18_3"
        Me.ntbB2_18_3.ReadOnly = True
        Me.ntbB2_18_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_3.TabIndex = 105
        Me.ntbB2_18_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_2
        '
        Me.ntbB2_17_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_2.Location = New System.Drawing.Point(395, 794)
        Me.ntbB2_17_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_2.Name = "ntbB2_17_2"
        Me.ntbB2_17_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_2.TabIndex = 85
        Me.ntbB2_17_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_4
        '
        Me.ntbB2_17_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_4.Location = New System.Drawing.Point(601, 794)
        Me.ntbB2_17_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_4.Name = "ntbB2_17_4"
        Me.ntbB2_17_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_4.TabIndex = 123
        Me.ntbB2_17_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_4
        '
        Me.ntbB2_21_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_4.Location = New System.Drawing.Point(601, 904)
        Me.ntbB2_21_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_4.Name = "ntbB2_21_4"
        Me.ntbB2_21_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_4.TabIndex = 127
        Me.ntbB2_21_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_4
        '
        Me.ntbB2_18_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_4.Location = New System.Drawing.Point(601, 820)
        Me.ntbB2_18_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_4.Name = "ntbB2_18_4"
        Me.ntbB2_18_4.ReadOnly = True
        Me.ntbB2_18_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_4.TabIndex = 124
        Me.ntbB2_18_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_4
        '
        Me.ntbB2_20_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_4.Location = New System.Drawing.Point(601, 876)
        Me.ntbB2_20_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_4.Name = "ntbB2_20_4"
        Me.ntbB2_20_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_4.TabIndex = 126
        Me.ntbB2_20_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_0
        '
        Me.ntbB2_21_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_0.Location = New System.Drawing.Point(188, 904)
        Me.ntbB2_21_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_0.Name = "ntbB2_21_0"
        Me.ntbB2_21_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_21_0.TabIndex = 51
        Me.ntbB2_21_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_0
        '
        Me.ntbB2_20_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_0.Location = New System.Drawing.Point(188, 876)
        Me.ntbB2_20_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_0.Name = "ntbB2_20_0"
        Me.ntbB2_20_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_20_0.TabIndex = 49
        Me.ntbB2_20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_3
        '
        Me.ntbB2_17_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_3.Location = New System.Drawing.Point(498, 794)
        Me.ntbB2_17_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_3.Name = "ntbB2_17_3"
        Me.ntbB2_17_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_3.TabIndex = 104
        Me.ntbB2_17_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_0
        '
        Me.ntbB2_19_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_0.Location = New System.Drawing.Point(188, 848)
        Me.ntbB2_19_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_0.Name = "ntbB2_19_0"
        Me.ntbB2_19_0.ReadOnly = True
        Me.ntbB2_19_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_19_0.TabIndex = 47
        Me.ntbB2_19_0.TabStop = False
        Me.ntbB2_19_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_19_3
        '
        Me.ntbB2_19_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_3.Location = New System.Drawing.Point(498, 848)
        Me.ntbB2_19_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_3.Name = "ntbB2_19_3"
        Me.ntbB2_19_3.ReadOnly = True
        Me.ntbB2_19_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_3.TabIndex = 106
        Me.ntbB2_19_3.TabStop = False
        Me.ntbB2_19_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_0
        '
        Me.ntbB2_18_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_0.Location = New System.Drawing.Point(188, 820)
        Me.ntbB2_18_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_0.Name = "ntbB2_18_0"
        Me.ntbB2_18_0.ReadOnly = True
        Me.ntbB2_18_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_18_0.TabIndex = 45
        Me.ntbB2_18_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_17_0
        '
        Me.ntbB2_17_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_17_0.Location = New System.Drawing.Point(188, 794)
        Me.ntbB2_17_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_17_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_17_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_17_0.Name = "ntbB2_17_0"
        Me.ntbB2_17_0.Size = New System.Drawing.Size(104, 21)
        Me.ntbB2_17_0.TabIndex = 43
        Me.ntbB2_17_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_21_3
        '
        Me.ntbB2_21_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_3.Location = New System.Drawing.Point(498, 904)
        Me.ntbB2_21_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_3.Name = "ntbB2_21_3"
        Me.ntbB2_21_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_3.TabIndex = 108
        Me.ntbB2_21_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_20_3
        '
        Me.ntbB2_20_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_3.Location = New System.Drawing.Point(498, 876)
        Me.ntbB2_20_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_3.Name = "ntbB2_20_3"
        Me.ntbB2_20_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_3.TabIndex = 107
        Me.ntbB2_20_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_18_2
        '
        Me.ntbB2_18_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_18_2.Location = New System.Drawing.Point(395, 820)
        Me.ntbB2_18_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_18_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_18_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_2.Name = "ntbB2_18_2"
        Me.ntbB2_18_2.ReadOnly = True
        Me.ntbB2_18_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_18_2.TabIndex = 86
        Me.ntbB2_18_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_21
        '
        Me.lnklblB2_21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_21.AutoSize = True
        Me.lnklblB2_21.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_21.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_21.Location = New System.Drawing.Point(3, 899)
        Me.lnklblB2_21.Name = "lnklblB2_21"
        Me.lnklblB2_21.Size = New System.Drawing.Size(182, 30)
        Me.lnklblB2_21.TabIndex = 50
        Me.lnklblB2_21.Text = "B2.21 Secondary && Higher Education Cess payable"
        Me.lnklblB2_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_21.UseCompatibleTextRendering = True
        '
        'lnklblB2_20
        '
        Me.lnklblB2_20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_20.AutoSize = True
        Me.lnklblB2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblB2_20.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_20.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_20.Location = New System.Drawing.Point(3, 877)
        Me.lnklblB2_20.Name = "lnklblB2_20"
        Me.lnklblB2_20.Size = New System.Drawing.Size(182, 17)
        Me.lnklblB2_20.TabIndex = 48
        Me.lnklblB2_20.Text = "B2.20 Education Cess payable"
        Me.lnklblB2_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_20.UseCompatibleTextRendering = True
        '
        'ntbB2_19_2
        '
        Me.ntbB2_19_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_19_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_19_2.Location = New System.Drawing.Point(395, 848)
        Me.ntbB2_19_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_19_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_19_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_2.Name = "ntbB2_19_2"
        Me.ntbB2_19_2.ReadOnly = True
        Me.ntbB2_19_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_19_2.TabIndex = 87
        Me.ntbB2_19_2.TabStop = False
        Me.ntbB2_19_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_19
        '
        Me.lnklblB2_19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_19.AutoSize = True
        Me.lnklblB2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_19.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_19.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_19.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_19.Location = New System.Drawing.Point(3, 843)
        Me.lnklblB2_19.Name = "lnklblB2_19"
        Me.lnklblB2_19.Size = New System.Drawing.Size(182, 30)
        Me.lnklblB2_19.TabIndex = 46
        Me.lnklblB2_19.Text = "B2.19 Net Service Tax payable" & Global.Microsoft.VisualBasic.ChrW(10) & "B2.19 = ( B2.17 - B2.18 ) "
        Me.lnklblB2_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_19.UseCompatibleTextRendering = True
        '
        'lnklblB2_18
        '
        Me.lnklblB2_18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_18.AutoSize = True
        Me.lnklblB2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_18.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_18.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_18.Location = New System.Drawing.Point(3, 821)
        Me.lnklblB2_18.Name = "lnklblB2_18"
        Me.lnklblB2_18.Size = New System.Drawing.Size(182, 17)
        Me.lnklblB2_18.TabIndex = 44
        Me.lnklblB2_18.Text = "B2.18 Less R&&D Cess payable"
        Me.lnklblB2_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_18.UseCompatibleTextRendering = True
        '
        'ntbB2_20_2
        '
        Me.ntbB2_20_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_20_2.Location = New System.Drawing.Point(395, 876)
        Me.ntbB2_20_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_20_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_20_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_2.Name = "ntbB2_20_2"
        Me.ntbB2_20_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_20_2.TabIndex = 88
        Me.ntbB2_20_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_17
        '
        Me.lnklblB2_17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_17.AutoSize = True
        Me.lnklblB2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_17.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_17.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_17.Location = New System.Drawing.Point(3, 795)
        Me.lnklblB2_17.Name = "lnklblB2_17"
        Me.lnklblB2_17.Size = New System.Drawing.Size(182, 17)
        Me.lnklblB2_17.TabIndex = 42
        Me.lnklblB2_17.Text = "B2.17 Service Tax payable"
        Me.lnklblB2_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_17.UseCompatibleTextRendering = True
        '
        'ntbB2_21_2
        '
        Me.ntbB2_21_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_21_2.Location = New System.Drawing.Point(395, 904)
        Me.ntbB2_21_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_21_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_21_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_2.Name = "ntbB2_21_2"
        Me.ntbB2_21_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_21_2.TabIndex = 89
        Me.ntbB2_21_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSpecificRateB2
        '
        Me.chkSpecificRateB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSpecificRateB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSpecificRateB2.AutoCheck = False
        Me.chkSpecificRateB2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB2.SetColumnSpan(Me.chkSpecificRateB2, 9)
        Me.chkSpecificRateB2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkSpecificRateB2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpecificRateB2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkSpecificRateB2.Location = New System.Drawing.Point(0, 741)
        Me.chkSpecificRateB2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkSpecificRateB2.Name = "chkSpecificRateB2"
        Me.chkSpecificRateB2.Size = New System.Drawing.Size(913, 25)
        Me.chkSpecificRateB2.TabIndex = 40
        Me.chkSpecificRateB2.TabStop = False
        Me.chkSpecificRateB2.Text = "Specific Rate (applicable as per Rule 6 of ST Rules)"
        Me.chkSpecificRateB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSpecificRateB2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanelB212
        '
        Me.TableLayoutPanelB212.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelB212.AutoSize = True
        Me.TableLayoutPanelB212.ColumnCount = 2
        Me.TableLayoutPanelB212.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelB212.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelB212.Controls.Add(Me.txtOtherDeductionB2, 1, 0)
        Me.TableLayoutPanelB212.Controls.Add(Me.lnklblB2_12, 0, 0)
        Me.TableLayoutPanelB212.Location = New System.Drawing.Point(0, 556)
        Me.TableLayoutPanelB212.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelB212.Name = "TableLayoutPanelB212"
        Me.TableLayoutPanelB212.RowCount = 1
        Me.TableLayoutPanelB212.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB212.Size = New System.Drawing.Size(188, 55)
        Me.TableLayoutPanelB212.TabIndex = 32
        '
        'txtOtherDeductionB2
        '
        Me.txtOtherDeductionB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOtherDeductionB2.Location = New System.Drawing.Point(97, 17)
        Me.txtOtherDeductionB2.MinimumSize = New System.Drawing.Size(119, 22)
        Me.txtOtherDeductionB2.Name = "txtOtherDeductionB2"
        Me.txtOtherDeductionB2.Size = New System.Drawing.Size(119, 22)
        Me.txtOtherDeductionB2.TabIndex = 1
        '
        'lnklblB2_12
        '
        Me.lnklblB2_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_12.AutoSize = True
        Me.lnklblB2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_12.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_12.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_12.Location = New System.Drawing.Point(3, 0)
        Me.lnklblB2_12.Name = "lnklblB2_12"
        Me.lnklblB2_12.Size = New System.Drawing.Size(88, 55)
        Me.lnklblB2_12.TabIndex = 0
        Me.lnklblB2_12.Text = "B2.12 Any other amount claimed as deduction, please specify"
        Me.lnklblB2_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_12.UseCompatibleTextRendering = True
        '
        'chkAdvaloremB2
        '
        Me.chkAdvaloremB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdvaloremB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAdvaloremB2.AutoCheck = False
        Me.chkAdvaloremB2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelB2.SetColumnSpan(Me.chkAdvaloremB2, 9)
        Me.chkAdvaloremB2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkAdvaloremB2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvaloremB2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkAdvaloremB2.Location = New System.Drawing.Point(0, 696)
        Me.chkAdvaloremB2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdvaloremB2.Name = "chkAdvaloremB2"
        Me.chkAdvaloremB2.Size = New System.Drawing.Size(913, 25)
        Me.chkAdvaloremB2.TabIndex = 38
        Me.chkAdvaloremB2.TabStop = False
        Me.chkAdvaloremB2.Text = "Service Tax Rate-wise break up of NET TAXABLE VALUE (B2.14): Advalorem Rate"
        Me.chkAdvaloremB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvaloremB2.UseVisualStyleBackColor = False
        '
        'ntbB2_14_total
        '
        Me.ntbB2_14_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_total.Location = New System.Drawing.Point(807, 671)
        Me.ntbB2_14_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_14_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_total.Name = "ntbB2_14_total"
        Me.ntbB2_14_total.ReadOnly = True
        Me.ntbB2_14_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_total.TabIndex = 160
        Me.ntbB2_14_total.TabStop = False
        Me.ntbB2_14_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_13_total
        '
        Me.ntbB2_13_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_13_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_13_total.Location = New System.Drawing.Point(807, 628)
        Me.ntbB2_13_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_13_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_13_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_total.Name = "ntbB2_13_total"
        Me.ntbB2_13_total.ReadOnly = True
        Me.ntbB2_13_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_13_total.TabIndex = 159
        Me.ntbB2_13_total.TabStop = False
        Me.ntbB2_13_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_12_total
        '
        Me.ntbB2_12_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_12_total.Location = New System.Drawing.Point(807, 573)
        Me.ntbB2_12_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_12_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_12_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_total.Name = "ntbB2_12_total"
        Me.ntbB2_12_total.ReadOnly = True
        Me.ntbB2_12_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_12_total.TabIndex = 158
        Me.ntbB2_12_total.TabStop = False
        Me.ntbB2_12_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_11_total
        '
        Me.ntbB2_11_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_11_total.Location = New System.Drawing.Point(807, 531)
        Me.ntbB2_11_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbB2_11_total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_11_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_total.Name = "ntbB2_11_total"
        Me.ntbB2_11_total.ReadOnly = True
        Me.ntbB2_11_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_11_total.TabIndex = 157
        Me.ntbB2_11_total.TabStop = False
        Me.ntbB2_11_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_14_1
        '
        Me.ntbB2_14_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_14_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbB2_14_1.Location = New System.Drawing.Point(292, 671)
        Me.ntbB2_14_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_14_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_14_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_1.Name = "ntbB2_14_1"
        Me.ntbB2_14_1.ReadOnly = True
        Me.ntbB2_14_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_14_1.TabIndex = 65
        Me.ntbB2_14_1.TabStop = False
        Me.ntbB2_14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

#End Region


End Class
