Partial Class DesigForm5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanelJ = New System.Windows.Forms.TableLayoutPanel
        Me.ntb25_5 = New System.Windows.Forms.TextBox
        Me.ntb25_4 = New System.Windows.Forms.TextBox
        Me.ntb25_3 = New System.Windows.Forms.TextBox
        Me.ntb25_2 = New System.Windows.Forms.TextBox
        Me.ntb25_1 = New System.Windows.Forms.TextBox
        Me.ntb25_0 = New System.Windows.Forms.TextBox
        Me.lnklbl25 = New EvsaTia.MyLinkLabel
        Me.ntb35_5 = New System.Windows.Forms.TextBox
        Me.ntb35_4 = New System.Windows.Forms.TextBox
        Me.ntb35_3 = New System.Windows.Forms.TextBox
        Me.ntb35_2 = New System.Windows.Forms.TextBox
        Me.ntb35_1 = New System.Windows.Forms.TextBox
        Me.ntb35_0 = New System.Windows.Forms.TextBox
        Me.lnklbl35 = New EvsaTia.MyLinkLabel
        Me.ntb34_1 = New System.Windows.Forms.TextBox
        Me.ntb34_0 = New System.Windows.Forms.TextBox
        Me.ntb33_1 = New System.Windows.Forms.TextBox
        Me.ntb34_5 = New System.Windows.Forms.TextBox
        Me.ntb34_4 = New System.Windows.Forms.TextBox
        Me.ntb34_2 = New System.Windows.Forms.TextBox
        Me.ntb34_3 = New System.Windows.Forms.TextBox
        Me.ntb33_0 = New System.Windows.Forms.TextBox
        Me.lnklbl34 = New EvsaTia.MyLinkLabel
        Me.lnklbl33 = New EvsaTia.MyLinkLabel
        Me.lnklbl32 = New EvsaTia.MyLinkLabel
        Me.lnklbl31 = New EvsaTia.MyLinkLabel
        Me.ntb32_0 = New System.Windows.Forms.TextBox
        Me.ntb33_3 = New System.Windows.Forms.TextBox
        Me.ntb31_0 = New System.Windows.Forms.TextBox
        Me.ntb33_5 = New System.Windows.Forms.TextBox
        Me.ntb33_4 = New System.Windows.Forms.TextBox
        Me.ntb32_1 = New System.Windows.Forms.TextBox
        Me.ntb31_1 = New System.Windows.Forms.TextBox
        Me.chkJ3 = New System.Windows.Forms.CheckBox
        Me.lnklbl24 = New EvsaTia.MyLinkLabel
        Me.ntb33_2 = New System.Windows.Forms.TextBox
        Me.ntb24_0 = New System.Windows.Forms.TextBox
        Me.ntb23_1 = New System.Windows.Forms.TextBox
        Me.ntb24_1 = New System.Windows.Forms.TextBox
        Me.ntb23_0 = New System.Windows.Forms.TextBox
        Me.lnklbl23 = New EvsaTia.MyLinkLabel
        Me.lnklbl22 = New EvsaTia.MyLinkLabel
        Me.lnklbl21 = New EvsaTia.MyLinkLabel
        Me.ntb32_4 = New System.Windows.Forms.TextBox
        Me.ntb31_5 = New System.Windows.Forms.TextBox
        Me.ntb32_2 = New System.Windows.Forms.TextBox
        Me.ntb22_0 = New System.Windows.Forms.TextBox
        Me.ntb32_3 = New System.Windows.Forms.TextBox
        Me.ntb24_2 = New System.Windows.Forms.TextBox
        Me.ntb23_3 = New System.Windows.Forms.TextBox
        Me.ntb24_3 = New System.Windows.Forms.TextBox
        Me.ntb31_4 = New System.Windows.Forms.TextBox
        Me.ntb21_0 = New System.Windows.Forms.TextBox
        Me.ntb31_3 = New System.Windows.Forms.TextBox
        Me.ntb32_5 = New System.Windows.Forms.TextBox
        Me.ntb24_4 = New System.Windows.Forms.TextBox
        Me.ntb31_2 = New System.Windows.Forms.TextBox
        Me.ntb22_1 = New System.Windows.Forms.TextBox
        Me.ntb24_5 = New System.Windows.Forms.TextBox
        Me.ntb23_2 = New System.Windows.Forms.TextBox
        Me.ntb23_5 = New System.Windows.Forms.TextBox
        Me.ntb21_1 = New System.Windows.Forms.TextBox
        Me.ntb23_4 = New System.Windows.Forms.TextBox
        Me.chkJ2 = New System.Windows.Forms.CheckBox
        Me.ntb15_5 = New System.Windows.Forms.TextBox
        Me.ntb15_4 = New System.Windows.Forms.TextBox
        Me.ntb15_3 = New System.Windows.Forms.TextBox
        Me.ntb15_2 = New System.Windows.Forms.TextBox
        Me.ntb15_1 = New System.Windows.Forms.TextBox
        Me.ntb15_0 = New System.Windows.Forms.TextBox
        Me.lnklbl15 = New EvsaTia.MyLinkLabel
        Me.ntb14_5 = New System.Windows.Forms.TextBox
        Me.ntb22_4 = New System.Windows.Forms.TextBox
        Me.ntb21_5 = New System.Windows.Forms.TextBox
        Me.ntb22_2 = New System.Windows.Forms.TextBox
        Me.ntb22_3 = New System.Windows.Forms.TextBox
        Me.ntb14_2 = New System.Windows.Forms.TextBox
        Me.ntb14_1 = New System.Windows.Forms.TextBox
        Me.ntb22_5 = New System.Windows.Forms.TextBox
        Me.ntb14_3 = New System.Windows.Forms.TextBox
        Me.ntb14_0 = New System.Windows.Forms.TextBox
        Me.ntb21_4 = New System.Windows.Forms.TextBox
        Me.ntb13_1 = New System.Windows.Forms.TextBox
        Me.ntb13_0 = New System.Windows.Forms.TextBox
        Me.ntb21_3 = New System.Windows.Forms.TextBox
        Me.lnklbl14 = New EvsaTia.MyLinkLabel
        Me.lnklbl13 = New EvsaTia.MyLinkLabel
        Me.ntb13_3 = New System.Windows.Forms.TextBox
        Me.ntb21_2 = New System.Windows.Forms.TextBox
        Me.ntb13_5 = New System.Windows.Forms.TextBox
        Me.ntb13_4 = New System.Windows.Forms.TextBox
        Me.lnklbl12 = New EvsaTia.MyLinkLabel
        Me.lnklbl11 = New EvsaTia.MyLinkLabel
        Me.ntb13_2 = New System.Windows.Forms.TextBox
        Me.ntb12_0 = New System.Windows.Forms.TextBox
        Me.ntb11_0 = New System.Windows.Forms.TextBox
        Me.ntb12_1 = New System.Windows.Forms.TextBox
        Me.ntb11_1 = New System.Windows.Forms.TextBox
        Me.lblPeriodJ = New System.Windows.Forms.Label
        Me.lblSixthJ = New System.Windows.Forms.Label
        Me.lblSecondJ = New System.Windows.Forms.Label
        Me.lblFifthJ = New System.Windows.Forms.Label
        Me.lblFirstJ = New System.Windows.Forms.Label
        Me.lblFourthJ = New System.Windows.Forms.Label
        Me.ntb12_4 = New System.Windows.Forms.TextBox
        Me.ntb11_5 = New System.Windows.Forms.TextBox
        Me.chkPartJesc = New System.Windows.Forms.CheckBox
        Me.ntb12_2 = New System.Windows.Forms.TextBox
        Me.lblThirdJ = New System.Windows.Forms.Label
        Me.ntb12_3 = New System.Windows.Forms.TextBox
        Me.chkPartD = New System.Windows.Forms.CheckBox
        Me.ntb11_2 = New System.Windows.Forms.TextBox
        Me.ntb11_3 = New System.Windows.Forms.TextBox
        Me.ntb11_4 = New System.Windows.Forms.TextBox
        Me.ntb12_5 = New System.Windows.Forms.TextBox
        Me.ntb14_4 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanelJ.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelJ
        '
        Me.TableLayoutPanelJ.AutoSize = True
        Me.TableLayoutPanelJ.ColumnCount = 7
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelJ.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_5, 6, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_4, 5, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_3, 4, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_2, 3, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_1, 2, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb25_0, 1, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl25, 0, 14)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_5, 6, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_4, 5, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_3, 4, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_2, 3, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_1, 2, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb35_0, 1, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl35, 0, 21)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_1, 2, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_0, 1, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_1, 2, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_5, 6, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_4, 5, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_2, 3, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb34_3, 4, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_0, 1, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl34, 0, 20)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl33, 0, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl32, 0, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl31, 0, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_0, 1, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_3, 4, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_0, 1, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_5, 6, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_4, 5, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_1, 2, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_1, 2, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkJ3, 0, 16)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl24, 0, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb33_2, 3, 19)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_0, 1, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_1, 2, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_1, 2, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_0, 1, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl23, 0, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl22, 0, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl21, 0, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_4, 5, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_5, 6, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_2, 3, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_0, 1, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_3, 4, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_2, 3, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_3, 4, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_3, 4, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_4, 5, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_0, 1, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_3, 4, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb32_5, 6, 18)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_4, 5, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb31_2, 3, 17)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_1, 2, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb24_5, 6, 13)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_2, 3, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_5, 6, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_1, 2, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb23_4, 5, 12)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkJ2, 0, 9)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_5, 6, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_4, 5, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_3, 4, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_2, 3, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_1, 2, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb15_0, 1, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl15, 0, 7)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_5, 6, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_4, 5, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_5, 6, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_2, 3, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_3, 4, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_2, 3, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_1, 2, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb22_5, 6, 11)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_3, 4, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_0, 1, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_4, 5, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_1, 2, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_0, 1, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_3, 4, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl14, 0, 6)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl13, 0, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_3, 4, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb21_2, 3, 10)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_5, 6, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_4, 5, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl12, 0, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.lnklbl11, 0, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb13_2, 3, 5)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_0, 1, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_0, 1, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_1, 2, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_1, 2, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblPeriodJ, 0, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblSixthJ, 6, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblSecondJ, 2, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblFifthJ, 5, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblFirstJ, 1, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblFourthJ, 4, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_4, 5, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_5, 6, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkPartJesc, 0, 1)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_2, 3, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.lblThirdJ, 3, 2)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_3, 4, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.chkPartD, 0, 0)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_2, 3, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_3, 4, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb11_4, 5, 3)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb12_5, 6, 4)
        Me.TableLayoutPanelJ.Controls.Add(Me.ntb14_4, 5, 6)
        Me.TableLayoutPanelJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelJ.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelJ.Name = "TableLayoutPanelJ"
        Me.TableLayoutPanelJ.RowCount = 23
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelJ.Size = New System.Drawing.Size(912, 541)
        Me.TableLayoutPanelJ.TabIndex = 0
        '
        'ntb25_5
        '
        Me.ntb25_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_5.Location = New System.Drawing.Point(809, 349)
        Me.ntb25_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_5.Name = "ntb25_5"
        Me.ntb25_5.ReadOnly = True
        Me.ntb25_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_5.TabIndex = 79
        Me.ntb25_5.TabStop = False
        Me.ntb25_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_4
        '
        Me.ntb25_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_4.Location = New System.Drawing.Point(706, 349)
        Me.ntb25_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_4.Name = "ntb25_4"
        Me.ntb25_4.ReadOnly = True
        Me.ntb25_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_4.TabIndex = 74
        Me.ntb25_4.TabStop = False
        Me.ntb25_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_3
        '
        Me.ntb25_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_3.Location = New System.Drawing.Point(603, 349)
        Me.ntb25_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_3.Name = "ntb25_3"
        Me.ntb25_3.ReadOnly = True
        Me.ntb25_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_3.TabIndex = 69
        Me.ntb25_3.TabStop = False
        Me.ntb25_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_2
        '
        Me.ntb25_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_2.Location = New System.Drawing.Point(500, 349)
        Me.ntb25_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_2.Name = "ntb25_2"
        Me.ntb25_2.ReadOnly = True
        Me.ntb25_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_2.TabIndex = 64
        Me.ntb25_2.TabStop = False
        Me.ntb25_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_1
        '
        Me.ntb25_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_1.Location = New System.Drawing.Point(397, 349)
        Me.ntb25_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_1.Name = "ntb25_1"
        Me.ntb25_1.ReadOnly = True
        Me.ntb25_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_1.TabIndex = 59
        Me.ntb25_1.TabStop = False
        Me.ntb25_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb25_0
        '
        Me.ntb25_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb25_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb25_0.Location = New System.Drawing.Point(294, 349)
        Me.ntb25_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb25_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb25_0.Name = "ntb25_0"
        Me.ntb25_0.ReadOnly = True
        Me.ntb25_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb25_0.TabIndex = 54
        Me.ntb25_0.TabStop = False
        Me.ntb25_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl25
        '
        Me.lnklbl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl25.AutoSize = True
        Me.lnklbl25.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl25.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl25.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl25.Location = New System.Drawing.Point(3, 344)
        Me.lnklbl25.Name = "lnklbl25"
        Me.lnklbl25.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl25.TabIndex = 49
        Me.lnklbl25.Text = "J2.5 Closing Balance of CENVAT credits of Education Cess J2.5 = [( J2.1 + J2.2 ) " & _
            "- ( J2.3 + J2.4 )]"
        Me.lnklbl25.UseCompatibleTextRendering = True
        '
        'ntb35_5
        '
        Me.ntb35_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_5.Location = New System.Drawing.Point(809, 516)
        Me.ntb35_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_5.Name = "ntb35_5"
        Me.ntb35_5.ReadOnly = True
        Me.ntb35_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_5.TabIndex = 115
        Me.ntb35_5.TabStop = False
        Me.ntb35_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_4
        '
        Me.ntb35_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_4.Location = New System.Drawing.Point(706, 516)
        Me.ntb35_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_4.Name = "ntb35_4"
        Me.ntb35_4.ReadOnly = True
        Me.ntb35_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_4.TabIndex = 110
        Me.ntb35_4.TabStop = False
        Me.ntb35_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_3
        '
        Me.ntb35_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_3.Location = New System.Drawing.Point(603, 516)
        Me.ntb35_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_3.Name = "ntb35_3"
        Me.ntb35_3.ReadOnly = True
        Me.ntb35_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_3.TabIndex = 105
        Me.ntb35_3.TabStop = False
        Me.ntb35_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_2
        '
        Me.ntb35_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_2.Location = New System.Drawing.Point(500, 516)
        Me.ntb35_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_2.Name = "ntb35_2"
        Me.ntb35_2.ReadOnly = True
        Me.ntb35_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_2.TabIndex = 100
        Me.ntb35_2.TabStop = False
        Me.ntb35_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_1
        '
        Me.ntb35_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_1.Location = New System.Drawing.Point(397, 516)
        Me.ntb35_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_1.Name = "ntb35_1"
        Me.ntb35_1.ReadOnly = True
        Me.ntb35_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_1.TabIndex = 95
        Me.ntb35_1.TabStop = False
        Me.ntb35_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb35_0
        '
        Me.ntb35_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb35_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb35_0.Location = New System.Drawing.Point(294, 516)
        Me.ntb35_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb35_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb35_0.Name = "ntb35_0"
        Me.ntb35_0.ReadOnly = True
        Me.ntb35_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb35_0.TabIndex = 90
        Me.ntb35_0.TabStop = False
        Me.ntb35_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl35
        '
        Me.lnklbl35.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl35.AutoSize = True
        Me.lnklbl35.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl35.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl35.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl35.Location = New System.Drawing.Point(3, 511)
        Me.lnklbl35.Name = "lnklbl35"
        Me.lnklbl35.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl35.TabIndex = 85
        Me.lnklbl35.Text = "J3.5 Closing Balance of CENVAT credit of SHEC J3.5 = [( J3.1 + J3.2 ) - ( J3.3 + J3" & _
            ".4 )]"
        Me.lnklbl35.UseCompatibleTextRendering = True
        '
        'ntb34_1
        '
        Me.ntb34_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_1.Location = New System.Drawing.Point(397, 486)
        Me.ntb34_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_1.Name = "ntb34_1"
        Me.ntb34_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_1.TabIndex = 94
        Me.ntb34_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_0
        '
        Me.ntb34_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_0.Location = New System.Drawing.Point(294, 486)
        Me.ntb34_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_0.Name = "ntb34_0"
        Me.ntb34_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_0.TabIndex = 89
        Me.ntb34_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_1
        '
        Me.ntb33_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_1.Location = New System.Drawing.Point(397, 458)
        Me.ntb33_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_1.Name = "ntb33_1"
        Me.ntb33_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_1.TabIndex = 93
        Me.ntb33_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_5
        '
        Me.ntb34_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_5.Location = New System.Drawing.Point(809, 486)
        Me.ntb34_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_5.Name = "ntb34_5"
        Me.ntb34_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_5.TabIndex = 114
        Me.ntb34_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_4
        '
        Me.ntb34_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_4.Location = New System.Drawing.Point(706, 486)
        Me.ntb34_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_4.Name = "ntb34_4"
        Me.ntb34_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_4.TabIndex = 109
        Me.ntb34_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_2
        '
        Me.ntb34_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_2.Location = New System.Drawing.Point(500, 486)
        Me.ntb34_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_2.Name = "ntb34_2"
        Me.ntb34_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_2.TabIndex = 99
        Me.ntb34_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb34_3
        '
        Me.ntb34_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb34_3.Location = New System.Drawing.Point(603, 486)
        Me.ntb34_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb34_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb34_3.Name = "ntb34_3"
        Me.ntb34_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb34_3.TabIndex = 104
        Me.ntb34_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_0
        '
        Me.ntb33_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_0.Location = New System.Drawing.Point(294, 458)
        Me.ntb33_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_0.Name = "ntb33_0"
        Me.ntb33_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_0.TabIndex = 88
        Me.ntb33_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl34
        '
        Me.lnklbl34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl34.AutoSize = True
        Me.lnklbl34.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl34.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl34.Location = New System.Drawing.Point(3, 481)
        Me.lnklbl34.Name = "lnklbl34"
        Me.lnklbl34.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl34.TabIndex = 84
        Me.lnklbl34.Text = "J3.4 Credit of SHEC not eligible for distribution in terms of Rule 7(b) of the CEN" & _
            "VAT Credit Rules, 2004"
        Me.lnklbl34.UseCompatibleTextRendering = True
        '
        'lnklbl33
        '
        Me.lnklbl33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl33.AutoSize = True
        Me.lnklbl33.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl33.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl33.Location = New System.Drawing.Point(3, 459)
        Me.lnklbl33.Name = "lnklbl33"
        Me.lnklbl33.Size = New System.Drawing.Size(288, 17)
        Me.lnklbl33.TabIndex = 83
        Me.lnklbl33.Text = "J3.3 Credit of SHEC distributed"
        Me.lnklbl33.UseCompatibleTextRendering = True
        '
        'lnklbl32
        '
        Me.lnklbl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl32.AutoSize = True
        Me.lnklbl32.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl32.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl32.Location = New System.Drawing.Point(3, 425)
        Me.lnklbl32.Name = "lnklbl32"
        Me.lnklbl32.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl32.TabIndex = 82
        Me.lnklbl32.Text = "J3.2 Credit of SHEC taken (for distribution) on input services"
        Me.lnklbl32.UseCompatibleTextRendering = True
        '
        'lnklbl31
        '
        Me.lnklbl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl31.AutoSize = True
        Me.lnklbl31.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl31.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl31.Location = New System.Drawing.Point(3, 403)
        Me.lnklbl31.Name = "lnklbl31"
        Me.lnklbl31.Size = New System.Drawing.Size(288, 17)
        Me.lnklbl31.TabIndex = 81
        Me.lnklbl31.Text = "J3.1 Opening Balance of CENVAT credit of SHEC"
        Me.lnklbl31.UseCompatibleTextRendering = True
        '
        'ntb32_0
        '
        Me.ntb32_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_0.Location = New System.Drawing.Point(294, 430)
        Me.ntb32_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_0.Name = "ntb32_0"
        Me.ntb32_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_0.TabIndex = 87
        Me.ntb32_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_3
        '
        Me.ntb33_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_3.Location = New System.Drawing.Point(603, 458)
        Me.ntb33_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_3.Name = "ntb33_3"
        Me.ntb33_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_3.TabIndex = 103
        Me.ntb33_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_0
        '
        Me.ntb31_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_0.Location = New System.Drawing.Point(294, 402)
        Me.ntb31_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_0.Name = "ntb31_0"
        Me.ntb31_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_0.TabIndex = 86
        Me.ntb31_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_5
        '
        Me.ntb33_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_5.Location = New System.Drawing.Point(809, 458)
        Me.ntb33_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_5.Name = "ntb33_5"
        Me.ntb33_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_5.TabIndex = 113
        Me.ntb33_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb33_4
        '
        Me.ntb33_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_4.Location = New System.Drawing.Point(706, 458)
        Me.ntb33_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_4.Name = "ntb33_4"
        Me.ntb33_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_4.TabIndex = 108
        Me.ntb33_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_1
        '
        Me.ntb32_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_1.Location = New System.Drawing.Point(397, 430)
        Me.ntb32_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_1.Name = "ntb32_1"
        Me.ntb32_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_1.TabIndex = 92
        Me.ntb32_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_1
        '
        Me.ntb31_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_1.Location = New System.Drawing.Point(397, 402)
        Me.ntb31_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_1.Name = "ntb31_1"
        Me.ntb31_1.ReadOnly = True
        Me.ntb31_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_1.TabIndex = 91
        Me.ntb31_1.TabStop = False
        Me.ntb31_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkJ3
        '
        Me.chkJ3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJ3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkJ3.AutoCheck = False
        Me.chkJ3.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkJ3, 7)
        Me.chkJ3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkJ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJ3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkJ3.Location = New System.Drawing.Point(0, 374)
        Me.chkJ3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkJ3.Name = "chkJ3"
        Me.chkJ3.Size = New System.Drawing.Size(912, 25)
        Me.chkJ3.TabIndex = 80
        Me.chkJ3.TabStop = False
        Me.chkJ3.Text = "J3 DETAILS OF CENVAT CREDIT OF SECONDARY && HIGHER EDUCATION CESS (SHEC) TAKEN AN" & _
            "D DISTRIBUTION THEREOF"
        Me.chkJ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJ3.UseVisualStyleBackColor = False
        '
        'lnklbl24
        '
        Me.lnklbl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl24.AutoSize = True
        Me.lnklbl24.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl24.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl24.Location = New System.Drawing.Point(3, 314)
        Me.lnklbl24.Name = "lnklbl24"
        Me.lnklbl24.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl24.TabIndex = 48
        Me.lnklbl24.Text = "J2.4 Credit of Education Cess not eligible for distribution in terms of Rule 7(b)" & _
            " of the CENVAT Credit Rules, 2004"
        Me.lnklbl24.UseCompatibleTextRendering = True
        '
        'ntb33_2
        '
        Me.ntb33_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb33_2.Location = New System.Drawing.Point(500, 458)
        Me.ntb33_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb33_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb33_2.Name = "ntb33_2"
        Me.ntb33_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb33_2.TabIndex = 98
        Me.ntb33_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_0
        '
        Me.ntb24_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_0.Location = New System.Drawing.Point(294, 319)
        Me.ntb24_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_0.Name = "ntb24_0"
        Me.ntb24_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_0.TabIndex = 53
        Me.ntb24_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_1
        '
        Me.ntb23_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_1.Location = New System.Drawing.Point(397, 291)
        Me.ntb23_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_1.Name = "ntb23_1"
        Me.ntb23_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_1.TabIndex = 57
        Me.ntb23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_1
        '
        Me.ntb24_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_1.Location = New System.Drawing.Point(397, 319)
        Me.ntb24_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_1.Name = "ntb24_1"
        Me.ntb24_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_1.TabIndex = 58
        Me.ntb24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_0
        '
        Me.ntb23_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_0.Location = New System.Drawing.Point(294, 291)
        Me.ntb23_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_0.Name = "ntb23_0"
        Me.ntb23_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_0.TabIndex = 52
        Me.ntb23_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl23
        '
        Me.lnklbl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl23.AutoSize = True
        Me.lnklbl23.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl23.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl23.Location = New System.Drawing.Point(3, 292)
        Me.lnklbl23.Name = "lnklbl23"
        Me.lnklbl23.Size = New System.Drawing.Size(288, 17)
        Me.lnklbl23.TabIndex = 47
        Me.lnklbl23.Text = "J2.3 Credit of Education Cess distributed"
        Me.lnklbl23.UseCompatibleTextRendering = True
        '
        'lnklbl22
        '
        Me.lnklbl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl22.AutoSize = True
        Me.lnklbl22.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl22.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl22.Location = New System.Drawing.Point(3, 258)
        Me.lnklbl22.Name = "lnklbl22"
        Me.lnklbl22.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl22.TabIndex = 46
        Me.lnklbl22.Text = "J2.2 Credit of Education Cess taken (for distribution) on input services"
        Me.lnklbl22.UseCompatibleTextRendering = True
        '
        'lnklbl21
        '
        Me.lnklbl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl21.AutoSize = True
        Me.lnklbl21.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl21.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl21.Location = New System.Drawing.Point(3, 228)
        Me.lnklbl21.Name = "lnklbl21"
        Me.lnklbl21.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl21.TabIndex = 45
        Me.lnklbl21.Text = "J2.1 Opening Balance of CENVAT credit of Education Cess"
        Me.lnklbl21.UseCompatibleTextRendering = True
        '
        'ntb32_4
        '
        Me.ntb32_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_4.Location = New System.Drawing.Point(706, 430)
        Me.ntb32_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_4.Name = "ntb32_4"
        Me.ntb32_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_4.TabIndex = 107
        Me.ntb32_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_5
        '
        Me.ntb31_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_5.Location = New System.Drawing.Point(809, 402)
        Me.ntb31_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_5.Name = "ntb31_5"
        Me.ntb31_5.ReadOnly = True
        Me.ntb31_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_5.TabIndex = 111
        Me.ntb31_5.TabStop = False
        Me.ntb31_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_2
        '
        Me.ntb32_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_2.Location = New System.Drawing.Point(500, 430)
        Me.ntb32_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_2.Name = "ntb32_2"
        Me.ntb32_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_2.TabIndex = 97
        Me.ntb32_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_0
        '
        Me.ntb22_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb22_0.Location = New System.Drawing.Point(294, 263)
        Me.ntb22_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_0.Name = "ntb22_0"
        Me.ntb22_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_0.TabIndex = 51
        Me.ntb22_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_3
        '
        Me.ntb32_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_3.Location = New System.Drawing.Point(603, 430)
        Me.ntb32_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_3.Name = "ntb32_3"
        Me.ntb32_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_3.TabIndex = 102
        Me.ntb32_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_2
        '
        Me.ntb24_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_2.Location = New System.Drawing.Point(500, 319)
        Me.ntb24_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_2.Name = "ntb24_2"
        Me.ntb24_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_2.TabIndex = 63
        Me.ntb24_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_3
        '
        Me.ntb23_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_3.Location = New System.Drawing.Point(603, 291)
        Me.ntb23_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_3.Name = "ntb23_3"
        Me.ntb23_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_3.TabIndex = 67
        Me.ntb23_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_3
        '
        Me.ntb24_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_3.Location = New System.Drawing.Point(603, 319)
        Me.ntb24_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_3.Name = "ntb24_3"
        Me.ntb24_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_3.TabIndex = 68
        Me.ntb24_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_4
        '
        Me.ntb31_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_4.Location = New System.Drawing.Point(706, 402)
        Me.ntb31_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_4.Name = "ntb31_4"
        Me.ntb31_4.ReadOnly = True
        Me.ntb31_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_4.TabIndex = 106
        Me.ntb31_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_0
        '
        Me.ntb21_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb21_0.Location = New System.Drawing.Point(294, 233)
        Me.ntb21_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_0.Name = "ntb21_0"
        Me.ntb21_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_0.TabIndex = 50
        Me.ntb21_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_3
        '
        Me.ntb31_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_3.Location = New System.Drawing.Point(603, 402)
        Me.ntb31_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_3.Name = "ntb31_3"
        Me.ntb31_3.ReadOnly = True
        Me.ntb31_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_3.TabIndex = 101
        Me.ntb31_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb32_5
        '
        Me.ntb32_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb32_5.Location = New System.Drawing.Point(809, 430)
        Me.ntb32_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb32_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb32_5.Name = "ntb32_5"
        Me.ntb32_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb32_5.TabIndex = 112
        Me.ntb32_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_4
        '
        Me.ntb24_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_4.Location = New System.Drawing.Point(706, 319)
        Me.ntb24_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_4.Name = "ntb24_4"
        Me.ntb24_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_4.TabIndex = 73
        Me.ntb24_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb31_2
        '
        Me.ntb31_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb31_2.Location = New System.Drawing.Point(500, 402)
        Me.ntb31_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb31_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb31_2.Name = "ntb31_2"
        Me.ntb31_2.ReadOnly = True
        Me.ntb31_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb31_2.TabIndex = 96
        Me.ntb31_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_1
        '
        Me.ntb22_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb22_1.Location = New System.Drawing.Point(397, 263)
        Me.ntb22_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_1.Name = "ntb22_1"
        Me.ntb22_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_1.TabIndex = 56
        Me.ntb22_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb24_5
        '
        Me.ntb24_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb24_5.Location = New System.Drawing.Point(809, 319)
        Me.ntb24_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb24_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb24_5.Name = "ntb24_5"
        Me.ntb24_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb24_5.TabIndex = 78
        Me.ntb24_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_2
        '
        Me.ntb23_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_2.Location = New System.Drawing.Point(500, 291)
        Me.ntb23_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_2.Name = "ntb23_2"
        Me.ntb23_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_2.TabIndex = 62
        Me.ntb23_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_5
        '
        Me.ntb23_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_5.Location = New System.Drawing.Point(809, 291)
        Me.ntb23_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_5.Name = "ntb23_5"
        Me.ntb23_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_5.TabIndex = 77
        Me.ntb23_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_1
        '
        Me.ntb21_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb21_1.Location = New System.Drawing.Point(397, 233)
        Me.ntb21_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_1.Name = "ntb21_1"
        Me.ntb21_1.ReadOnly = True
        Me.ntb21_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_1.TabIndex = 55
        Me.ntb21_1.TabStop = False
        Me.ntb21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb23_4
        '
        Me.ntb23_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb23_4.Location = New System.Drawing.Point(706, 291)
        Me.ntb23_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb23_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb23_4.Name = "ntb23_4"
        Me.ntb23_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb23_4.TabIndex = 72
        Me.ntb23_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkJ2
        '
        Me.chkJ2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJ2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkJ2.AutoCheck = False
        Me.chkJ2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkJ2, 7)
        Me.chkJ2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkJ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJ2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkJ2.Location = New System.Drawing.Point(0, 203)
        Me.chkJ2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkJ2.Name = "chkJ2"
        Me.chkJ2.Size = New System.Drawing.Size(912, 25)
        Me.chkJ2.TabIndex = 44
        Me.chkJ2.TabStop = False
        Me.chkJ2.Text = "J2 DETAILS OF CENVAT CREDIT OF EDUCATION CESS TAKEN AND DISTRIBUTION THEREOF"
        Me.chkJ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJ2.UseVisualStyleBackColor = False
        '
        'ntb15_5
        '
        Me.ntb15_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb15_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_5.Location = New System.Drawing.Point(809, 178)
        Me.ntb15_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_5.Name = "ntb15_5"
        Me.ntb15_5.ReadOnly = True
        Me.ntb15_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_5.TabIndex = 43
        Me.ntb15_5.TabStop = False
        Me.ntb15_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_4
        '
        Me.ntb15_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb15_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_4.Location = New System.Drawing.Point(706, 178)
        Me.ntb15_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_4.Name = "ntb15_4"
        Me.ntb15_4.ReadOnly = True
        Me.ntb15_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_4.TabIndex = 38
        Me.ntb15_4.TabStop = False
        Me.ntb15_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_3
        '
        Me.ntb15_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb15_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_3.Location = New System.Drawing.Point(603, 178)
        Me.ntb15_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_3.Name = "ntb15_3"
        Me.ntb15_3.ReadOnly = True
        Me.ntb15_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_3.TabIndex = 33
        Me.ntb15_3.TabStop = False
        Me.ntb15_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_2
        '
        Me.ntb15_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb15_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_2.Location = New System.Drawing.Point(500, 178)
        Me.ntb15_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_2.Name = "ntb15_2"
        Me.ntb15_2.ReadOnly = True
        Me.ntb15_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_2.TabIndex = 28
        Me.ntb15_2.TabStop = False
        Me.ntb15_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_1
        '
        Me.ntb15_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb15_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_1.Location = New System.Drawing.Point(397, 178)
        Me.ntb15_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_1.Name = "ntb15_1"
        Me.ntb15_1.ReadOnly = True
        Me.ntb15_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_1.TabIndex = 23
        Me.ntb15_1.TabStop = False
        Me.ntb15_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb15_0
        '
        Me.ntb15_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb15_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntb15_0.Location = New System.Drawing.Point(294, 178)
        Me.ntb15_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb15_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb15_0.Name = "ntb15_0"
        Me.ntb15_0.ReadOnly = True
        Me.ntb15_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb15_0.TabIndex = 18
        Me.ntb15_0.TabStop = False
        Me.ntb15_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl15
        '
        Me.lnklbl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl15.AutoSize = True
        Me.lnklbl15.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl15.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl15.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl15.Location = New System.Drawing.Point(3, 173)
        Me.lnklbl15.Name = "lnklbl15"
        Me.lnklbl15.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl15.TabIndex = 13
        Me.lnklbl15.Text = "J1.5 Closing Balance of CENVAT credit J1.5 = [(J1.1 + J1.2 ) - ( J1.3 + J1.4 )]"
        Me.lnklbl15.UseCompatibleTextRendering = True
        '
        'ntb14_5
        '
        Me.ntb14_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_5.Location = New System.Drawing.Point(809, 148)
        Me.ntb14_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_5.Name = "ntb14_5"
        Me.ntb14_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_5.TabIndex = 42
        Me.ntb14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_4
        '
        Me.ntb22_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb22_4.Location = New System.Drawing.Point(706, 263)
        Me.ntb22_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_4.Name = "ntb22_4"
        Me.ntb22_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_4.TabIndex = 71
        Me.ntb22_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_5
        '
        Me.ntb21_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb21_5.Location = New System.Drawing.Point(809, 233)
        Me.ntb21_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_5.Name = "ntb21_5"
        Me.ntb21_5.ReadOnly = True
        Me.ntb21_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_5.TabIndex = 75
        Me.ntb21_5.TabStop = False
        Me.ntb21_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_2
        '
        Me.ntb22_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb22_2.Location = New System.Drawing.Point(500, 263)
        Me.ntb22_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_2.Name = "ntb22_2"
        Me.ntb22_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_2.TabIndex = 61
        Me.ntb22_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_3
        '
        Me.ntb22_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb22_3.Location = New System.Drawing.Point(603, 263)
        Me.ntb22_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_3.Name = "ntb22_3"
        Me.ntb22_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_3.TabIndex = 66
        Me.ntb22_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_2
        '
        Me.ntb14_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_2.Location = New System.Drawing.Point(500, 148)
        Me.ntb14_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_2.Name = "ntb14_2"
        Me.ntb14_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_2.TabIndex = 27
        Me.ntb14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_1
        '
        Me.ntb14_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_1.Location = New System.Drawing.Point(397, 148)
        Me.ntb14_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_1.Name = "ntb14_1"
        Me.ntb14_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_1.TabIndex = 22
        Me.ntb14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb22_5
        '
        Me.ntb22_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb22_5.Location = New System.Drawing.Point(809, 263)
        Me.ntb22_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb22_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb22_5.Name = "ntb22_5"
        Me.ntb22_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb22_5.TabIndex = 76
        Me.ntb22_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_3
        '
        Me.ntb14_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_3.Location = New System.Drawing.Point(603, 148)
        Me.ntb14_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_3.Name = "ntb14_3"
        Me.ntb14_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_3.TabIndex = 32
        Me.ntb14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_0
        '
        Me.ntb14_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_0.Location = New System.Drawing.Point(294, 148)
        Me.ntb14_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_0.Name = "ntb14_0"
        Me.ntb14_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_0.TabIndex = 17
        Me.ntb14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_4
        '
        Me.ntb21_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb21_4.Location = New System.Drawing.Point(706, 233)
        Me.ntb21_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_4.Name = "ntb21_4"
        Me.ntb21_4.ReadOnly = True
        Me.ntb21_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_4.TabIndex = 70
        Me.ntb21_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_1
        '
        Me.ntb13_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb13_1.Location = New System.Drawing.Point(397, 120)
        Me.ntb13_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_1.Name = "ntb13_1"
        Me.ntb13_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_1.TabIndex = 21
        Me.ntb13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_0
        '
        Me.ntb13_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb13_0.Location = New System.Drawing.Point(294, 120)
        Me.ntb13_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_0.Name = "ntb13_0"
        Me.ntb13_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_0.TabIndex = 16
        Me.ntb13_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_3
        '
        Me.ntb21_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb21_3.Location = New System.Drawing.Point(603, 233)
        Me.ntb21_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_3.Name = "ntb21_3"
        Me.ntb21_3.ReadOnly = True
        Me.ntb21_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_3.TabIndex = 65
        Me.ntb21_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl14
        '
        Me.lnklbl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl14.AutoSize = True
        Me.lnklbl14.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl14.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl14.Location = New System.Drawing.Point(3, 143)
        Me.lnklbl14.Name = "lnklbl14"
        Me.lnklbl14.Size = New System.Drawing.Size(288, 30)
        Me.lnklbl14.TabIndex = 12
        Me.lnklbl14.Text = "J1.4 Credit not eligible for distribution in terms of Rule 7(b) of the CENVAT Cred" & _
            "it Rules, 2004"
        Me.lnklbl14.UseCompatibleTextRendering = True
        '
        'lnklbl13
        '
        Me.lnklbl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl13.AutoSize = True
        Me.lnklbl13.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl13.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl13.Location = New System.Drawing.Point(3, 121)
        Me.lnklbl13.Name = "lnklbl13"
        Me.lnklbl13.Size = New System.Drawing.Size(288, 17)
        Me.lnklbl13.TabIndex = 11
        Me.lnklbl13.Text = "J1.3 Credit distributed"
        Me.lnklbl13.UseCompatibleTextRendering = True
        '
        'ntb13_3
        '
        Me.ntb13_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb13_3.Location = New System.Drawing.Point(603, 120)
        Me.ntb13_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_3.Name = "ntb13_3"
        Me.ntb13_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_3.TabIndex = 31
        Me.ntb13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb21_2
        '
        Me.ntb21_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb21_2.Location = New System.Drawing.Point(500, 233)
        Me.ntb21_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb21_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb21_2.Name = "ntb21_2"
        Me.ntb21_2.ReadOnly = True
        Me.ntb21_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb21_2.TabIndex = 60
        Me.ntb21_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_5
        '
        Me.ntb13_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb13_5.Location = New System.Drawing.Point(809, 120)
        Me.ntb13_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_5.Name = "ntb13_5"
        Me.ntb13_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_5.TabIndex = 41
        Me.ntb13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb13_4
        '
        Me.ntb13_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb13_4.Location = New System.Drawing.Point(706, 120)
        Me.ntb13_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_4.Name = "ntb13_4"
        Me.ntb13_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_4.TabIndex = 36
        Me.ntb13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl12
        '
        Me.lnklbl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl12.AutoSize = True
        Me.lnklbl12.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl12.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl12.Location = New System.Drawing.Point(3, 95)
        Me.lnklbl12.Name = "lnklbl12"
        Me.lnklbl12.Size = New System.Drawing.Size(288, 17)
        Me.lnklbl12.TabIndex = 10
        Me.lnklbl12.Text = "J1.2 Credit taken (for distribution) on input services"
        Me.lnklbl12.UseCompatibleTextRendering = True
        '
        'lnklbl11
        '
        Me.lnklbl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl11.AutoSize = True
        Me.lnklbl11.LinkArea = New System.Windows.Forms.LinkArea(0, 4)
        Me.lnklbl11.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl11.Location = New System.Drawing.Point(3, 69)
        Me.lnklbl11.Name = "lnklbl11"
        Me.lnklbl11.Size = New System.Drawing.Size(288, 17)
        Me.lnklbl11.TabIndex = 9
        Me.lnklbl11.Text = "J1.1 Opening Balance of CENVAT credit"
        Me.lnklbl11.UseCompatibleTextRendering = True
        '
        'ntb13_2
        '
        Me.ntb13_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb13_2.Location = New System.Drawing.Point(500, 120)
        Me.ntb13_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb13_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb13_2.Name = "ntb13_2"
        Me.ntb13_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb13_2.TabIndex = 26
        Me.ntb13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_0
        '
        Me.ntb12_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_0.Location = New System.Drawing.Point(294, 94)
        Me.ntb12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_0.Name = "ntb12_0"
        Me.ntb12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_0.TabIndex = 15
        Me.ntb12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_0
        '
        Me.ntb11_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_0.Location = New System.Drawing.Point(294, 68)
        Me.ntb11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_0.Name = "ntb11_0"
        Me.ntb11_0.Size = New System.Drawing.Size(103, 20)
        Me.ntb11_0.TabIndex = 14
        Me.ntb11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_1
        '
        Me.ntb12_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_1.Location = New System.Drawing.Point(397, 94)
        Me.ntb12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_1.Name = "ntb12_1"
        Me.ntb12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_1.TabIndex = 20
        Me.ntb12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_1
        '
        Me.ntb11_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_1.Location = New System.Drawing.Point(397, 68)
        Me.ntb11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_1.Name = "ntb11_1"
        Me.ntb11_1.ReadOnly = True
        Me.ntb11_1.Size = New System.Drawing.Size(103, 20)
        Me.ntb11_1.TabIndex = 19
        Me.ntb11_1.TabStop = False
        Me.ntb11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPeriodJ
        '
        Me.lblPeriodJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodJ.AutoSize = True
        Me.lblPeriodJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodJ.Location = New System.Drawing.Point(0, 50)
        Me.lblPeriodJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodJ.Name = "lblPeriodJ"
        Me.lblPeriodJ.Size = New System.Drawing.Size(294, 15)
        Me.lblPeriodJ.TabIndex = 2
        Me.lblPeriodJ.Text = "Quarter"
        Me.lblPeriodJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthJ
        '
        Me.lblSixthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthJ.AutoSize = True
        Me.lblSixthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthJ.Location = New System.Drawing.Point(809, 50)
        Me.lblSixthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthJ.Name = "lblSixthJ"
        Me.lblSixthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthJ.TabIndex = 8
        Me.lblSixthJ.Text = "Sep/Mar"
        Me.lblSixthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondJ
        '
        Me.lblSecondJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondJ.AutoSize = True
        Me.lblSecondJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondJ.Location = New System.Drawing.Point(397, 50)
        Me.lblSecondJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondJ.Name = "lblSecondJ"
        Me.lblSecondJ.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondJ.TabIndex = 4
        Me.lblSecondJ.Text = "May/Nov"
        Me.lblSecondJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthJ
        '
        Me.lblFifthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthJ.AutoSize = True
        Me.lblFifthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthJ.Location = New System.Drawing.Point(706, 50)
        Me.lblFifthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthJ.Name = "lblFifthJ"
        Me.lblFifthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthJ.TabIndex = 7
        Me.lblFifthJ.Text = "Aug/Feb"
        Me.lblFifthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstJ
        '
        Me.lblFirstJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstJ.AutoSize = True
        Me.lblFirstJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstJ.Location = New System.Drawing.Point(294, 50)
        Me.lblFirstJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstJ.Name = "lblFirstJ"
        Me.lblFirstJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstJ.TabIndex = 3
        Me.lblFirstJ.Text = "Apr/Oct"
        Me.lblFirstJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthJ
        '
        Me.lblFourthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthJ.AutoSize = True
        Me.lblFourthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthJ.Location = New System.Drawing.Point(603, 50)
        Me.lblFourthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthJ.Name = "lblFourthJ"
        Me.lblFourthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthJ.TabIndex = 6
        Me.lblFourthJ.Text = "Jul/Jan"
        Me.lblFourthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_4
        '
        Me.ntb12_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_4.Location = New System.Drawing.Point(706, 94)
        Me.ntb12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4.Name = "ntb12_4"
        Me.ntb12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4.TabIndex = 35
        Me.ntb12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_5
        '
        Me.ntb11_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_5.Location = New System.Drawing.Point(809, 68)
        Me.ntb11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_5.Name = "ntb11_5"
        Me.ntb11_5.ReadOnly = True
        Me.ntb11_5.Size = New System.Drawing.Size(103, 20)
        Me.ntb11_5.TabIndex = 39
        Me.ntb11_5.TabStop = False
        Me.ntb11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartJesc
        '
        Me.chkPartJesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartJesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartJesc.AutoCheck = False
        Me.chkPartJesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkPartJesc, 7)
        Me.chkPartJesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartJesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartJesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartJesc.Location = New System.Drawing.Point(0, 25)
        Me.chkPartJesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartJesc.Name = "chkPartJesc"
        Me.chkPartJesc.Size = New System.Drawing.Size(912, 25)
        Me.chkPartJesc.TabIndex = 1
        Me.chkPartJesc.TabStop = False
        Me.chkPartJesc.Text = "J1 DETAILS OF CENVAT CREDIT OF SERVICE TAX && CENTRAL EXCISE DUTY TAKEN AND DISTR" & _
            "IBUTION THEREOF"
        Me.chkPartJesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartJesc.UseVisualStyleBackColor = False
        '
        'ntb12_2
        '
        Me.ntb12_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_2.Location = New System.Drawing.Point(500, 94)
        Me.ntb12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2.Name = "ntb12_2"
        Me.ntb12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2.TabIndex = 25
        Me.ntb12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThirdJ
        '
        Me.lblThirdJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdJ.AutoSize = True
        Me.lblThirdJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdJ.Location = New System.Drawing.Point(500, 50)
        Me.lblThirdJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdJ.Name = "lblThirdJ"
        Me.lblThirdJ.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdJ.TabIndex = 5
        Me.lblThirdJ.Text = "Jun/Dec"
        Me.lblThirdJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_3
        '
        Me.ntb12_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_3.Location = New System.Drawing.Point(603, 94)
        Me.ntb12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3.Name = "ntb12_3"
        Me.ntb12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3.TabIndex = 30
        Me.ntb12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartD
        '
        Me.chkPartD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartD.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartD.AutoCheck = False
        Me.chkPartD.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkPartD, 7)
        Me.chkPartD.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartD.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartD.Location = New System.Drawing.Point(0, 0)
        Me.chkPartD.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartD.Name = "chkPartD"
        Me.chkPartD.Size = New System.Drawing.Size(912, 25)
        Me.chkPartD.TabIndex = 0
        Me.chkPartD.TabStop = False
        Me.chkPartD.Text = "PART-J CREDIT DETAILS FOR INPUT SERVICE DISTRIBUTOR " & Global.Microsoft.VisualBasic.ChrW(10) & "(TO BE FILLED ONLY BY AN INPUT SERVICE DISTRIBUTOR)"
        Me.chkPartD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartD.UseVisualStyleBackColor = False
        '
        'ntb11_2
        '
        Me.ntb11_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_2.Location = New System.Drawing.Point(500, 68)
        Me.ntb11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_2.Name = "ntb11_2"
        Me.ntb11_2.ReadOnly = True
        Me.ntb11_2.Size = New System.Drawing.Size(103, 20)
        Me.ntb11_2.TabIndex = 24
        Me.ntb11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_3
        '
        Me.ntb11_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_3.Location = New System.Drawing.Point(603, 68)
        Me.ntb11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_3.Name = "ntb11_3"
        Me.ntb11_3.ReadOnly = True
        Me.ntb11_3.Size = New System.Drawing.Size(103, 20)
        Me.ntb11_3.TabIndex = 29
        Me.ntb11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_4
        '
        Me.ntb11_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_4.Location = New System.Drawing.Point(706, 68)
        Me.ntb11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_4.Name = "ntb11_4"
        Me.ntb11_4.ReadOnly = True
        Me.ntb11_4.Size = New System.Drawing.Size(103, 20)
        Me.ntb11_4.TabIndex = 34
        Me.ntb11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5
        '
        Me.ntb12_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5.Location = New System.Drawing.Point(809, 94)
        Me.ntb12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5.Name = "ntb12_5"
        Me.ntb12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5.TabIndex = 40
        Me.ntb12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_4
        '
        Me.ntb14_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_4.Location = New System.Drawing.Point(706, 148)
        Me.ntb14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_4.Name = "ntb14_4"
        Me.ntb14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_4.TabIndex = 37
        Me.ntb14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DesigForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(912, 697)
        Me.Controls.Add(Me.TableLayoutPanelJ)
        Me.Name = "DesigForm5"
        Me.Text = "DesigForm5"
        Me.TableLayoutPanelJ.ResumeLayout(False)
        Me.TableLayoutPanelJ.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
