Partial Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageProvider = New System.Windows.Forms.TabPage()
        Me.PanelB1Mask = New System.Windows.Forms.Panel()
        Me.LabelB1Mask = New System.Windows.Forms.Label()
        Me.LinkLabelB1Mask = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanelB1Calc = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridViewB1Abt = New System.Windows.Forms.DataGridView()
        Me.lblPeriodB1 = New System.Windows.Forms.Label()
        Me.DataGridViewB1Exc = New System.Windows.Forms.DataGridView()
        Me.lblGrossB1 = New System.Windows.Forms.Label()
        Me.lblFirstB1 = New System.Windows.Forms.Label()
        Me.lblSecondB1 = New System.Windows.Forms.Label()
        Me.lblThirdB1 = New System.Windows.Forms.Label()
        Me.lblFourthB1 = New System.Windows.Forms.Label()
        Me.lblFifthB1 = New System.Windows.Forms.Label()
        Me.lblSixthB1 = New System.Windows.Forms.Label()
        Me.txtGrossB1_0 = New System.Windows.Forms.TextBox()
        Me.txtGrossB1_1 = New System.Windows.Forms.TextBox()
        Me.txtGrossB1_2 = New System.Windows.Forms.TextBox()
        Me.txtGrossB1_3 = New System.Windows.Forms.TextBox()
        Me.txtGrossB1_4 = New System.Windows.Forms.TextBox()
        Me.txtGrossB1_5 = New System.Windows.Forms.TextBox()
        Me.lblTotalB1 = New System.Windows.Forms.Label()
        Me.txtGrossB1_Total = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_0 = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_1 = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_2 = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_3 = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_4 = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_5 = New System.Windows.Forms.TextBox()
        Me.txtAbtB1_Total = New System.Windows.Forms.TextBox()
        Me.LabelB1Rule1 = New System.Windows.Forms.Label()
        Me.MyLinkLabelAbatementInfo = New EvsaTia.MyLinkLabel()
        Me.LinkLabelFillAbtB1 = New System.Windows.Forms.LinkLabel()
        Me.MyLinkLabelReverseChargeB1 = New EvsaTia.MyLinkLabel()
        Me.LabelB1Rule2 = New System.Windows.Forms.Label()
        Me.LinkLabelFillExcB1 = New System.Windows.Forms.LinkLabel()
        Me.txtExcB1_0 = New System.Windows.Forms.TextBox()
        Me.txtExcB1_1 = New System.Windows.Forms.TextBox()
        Me.txtExcB1_2 = New System.Windows.Forms.TextBox()
        Me.txtExcB1_3 = New System.Windows.Forms.TextBox()
        Me.txtExcB1_4 = New System.Windows.Forms.TextBox()
        Me.txtExcB1_5 = New System.Windows.Forms.TextBox()
        Me.txtExcB1_Total = New System.Windows.Forms.TextBox()
        Me.DGVAbateErrorsB1 = New System.Windows.Forms.DataGridView()
        Me.DGVExcemptionErrorsB1 = New System.Windows.Forms.DataGridView()
        Me.LabelB1NoAbateRowsError = New System.Windows.Forms.Label()
        Me.LabelB1NoExcRowsError = New System.Windows.Forms.Label()
        Me.TabPageReceiver = New System.Windows.Forms.TabPage()
        Me.PanelB2Mask = New System.Windows.Forms.Panel()
        Me.LabelB2Mask = New System.Windows.Forms.Label()
        Me.LinkLabelB2Mask = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanelB2Calc = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridViewB2Abt = New System.Windows.Forms.DataGridView()
        Me.lblPeriodB2 = New System.Windows.Forms.Label()
        Me.DataGridViewB2Exc = New System.Windows.Forms.DataGridView()
        Me.lblGrossB2 = New System.Windows.Forms.Label()
        Me.lblFirstB2 = New System.Windows.Forms.Label()
        Me.lblSecondB2 = New System.Windows.Forms.Label()
        Me.lblThirdB2 = New System.Windows.Forms.Label()
        Me.lblFourthB2 = New System.Windows.Forms.Label()
        Me.lblFifthB2 = New System.Windows.Forms.Label()
        Me.lblSixthB2 = New System.Windows.Forms.Label()
        Me.txtGrossB2_0 = New System.Windows.Forms.TextBox()
        Me.txtGrossB2_1 = New System.Windows.Forms.TextBox()
        Me.txtGrossB2_2 = New System.Windows.Forms.TextBox()
        Me.txtGrossB2_3 = New System.Windows.Forms.TextBox()
        Me.txtGrossB2_4 = New System.Windows.Forms.TextBox()
        Me.txtGrossB2_5 = New System.Windows.Forms.TextBox()
        Me.lblTotalB2 = New System.Windows.Forms.Label()
        Me.txtGrossB2_Total = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_0 = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_1 = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_2 = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_3 = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_4 = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_5 = New System.Windows.Forms.TextBox()
        Me.txtAbtB2_Total = New System.Windows.Forms.TextBox()
        Me.LabelB2Rule1 = New System.Windows.Forms.Label()
        Me.MyLinkLabelAbatementInfoB2 = New EvsaTia.MyLinkLabel()
        Me.LinkLabelFillAbtB2 = New System.Windows.Forms.LinkLabel()
        Me.MyLinkLabelReverseChargeB2 = New EvsaTia.MyLinkLabel()
        Me.LabelB2Rule2 = New System.Windows.Forms.Label()
        Me.LinkLabelFillExcB2 = New System.Windows.Forms.LinkLabel()
        Me.txtExcB2_0 = New System.Windows.Forms.TextBox()
        Me.txtExcB2_1 = New System.Windows.Forms.TextBox()
        Me.txtExcB2_2 = New System.Windows.Forms.TextBox()
        Me.txtExcB2_3 = New System.Windows.Forms.TextBox()
        Me.txtExcB2_4 = New System.Windows.Forms.TextBox()
        Me.txtExcB2_5 = New System.Windows.Forms.TextBox()
        Me.txtExcB2_Total = New System.Windows.Forms.TextBox()
        Me.DGVAbateErrorsB2 = New System.Windows.Forms.DataGridView()
        Me.DGVExcemptionErrorsB2 = New System.Windows.Forms.DataGridView()
        Me.LabelB2NoAbateRowsError = New System.Windows.Forms.Label()
        Me.LabelB2NoExcRowsError = New System.Windows.Forms.Label()
        Me.TableLayoutPanelButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Validate_Button = New System.Windows.Forms.Button()
        Me.InfoButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanelMain = New System.Windows.Forms.TableLayoutPanel()
        Me.MouseWheelLessComboService = New EvsaTia.MouseWheelLessCombo()
        Me.LabelSelectService = New System.Windows.Forms.Label()
        Me.ToolTipInvalidInput = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPageProvider.SuspendLayout()
        Me.PanelB1Mask.SuspendLayout()
        Me.TableLayoutPanelB1Calc.SuspendLayout()
        CType(Me.DataGridViewB1Abt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewB1Exc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVAbateErrorsB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVExcemptionErrorsB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageReceiver.SuspendLayout()
        Me.PanelB2Mask.SuspendLayout()
        Me.TableLayoutPanelB2Calc.SuspendLayout()
        CType(Me.DataGridViewB2Abt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewB2Exc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVAbateErrorsB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVExcemptionErrorsB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelButtons.SuspendLayout()
        Me.TableLayoutPanelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TableLayoutPanelMain.SetColumnSpan(Me.TabControl1, 2)
        Me.TabControl1.Controls.Add(Me.TabPageProvider)
        Me.TabControl1.Controls.Add(Me.TabPageReceiver)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 47)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(968, 473)
        Me.TabControl1.TabIndex = 1
        '
        'TabPageProvider
        '
        Me.TabPageProvider.AutoScroll = True
        Me.TabPageProvider.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageProvider.Controls.Add(Me.PanelB1Mask)
        Me.TabPageProvider.Controls.Add(Me.TableLayoutPanelB1Calc)
        Me.TabPageProvider.Location = New System.Drawing.Point(4, 22)
        Me.TabPageProvider.Name = "TabPageProvider"
        Me.TabPageProvider.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageProvider.Size = New System.Drawing.Size(960, 447)
        Me.TabPageProvider.TabIndex = 0
        Me.TabPageProvider.Text = "Provider (B1)"
        '
        'PanelB1Mask
        '
        Me.PanelB1Mask.Controls.Add(Me.LabelB1Mask)
        Me.PanelB1Mask.Controls.Add(Me.LinkLabelB1Mask)
        Me.PanelB1Mask.Location = New System.Drawing.Point(56, 65)
        Me.PanelB1Mask.Name = "PanelB1Mask"
        Me.PanelB1Mask.Size = New System.Drawing.Size(200, 46)
        Me.PanelB1Mask.TabIndex = 1
        '
        'LabelB1Mask
        '
        Me.LabelB1Mask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelB1Mask.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelB1Mask.Location = New System.Drawing.Point(0, 24)
        Me.LabelB1Mask.Name = "LabelB1Mask"
        Me.LabelB1Mask.Size = New System.Drawing.Size(200, 22)
        Me.LabelB1Mask.TabIndex = 1
        Me.LabelB1Mask.Text = "Service"
        '
        'LinkLabelB1Mask
        '
        Me.LinkLabelB1Mask.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabelB1Mask.LinkArea = New System.Windows.Forms.LinkArea(38, 5)
        Me.LinkLabelB1Mask.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabelB1Mask.Margin = New System.Windows.Forms.Padding(3)
        Me.LinkLabelB1Mask.Name = "LinkLabelB1Mask"
        Me.LinkLabelB1Mask.Size = New System.Drawing.Size(200, 24)
        Me.LinkLabelB1Mask.TabIndex = 0
        Me.LinkLabelB1Mask.TabStop = True
        Me.LinkLabelB1Mask.Text = "Not selected as a Service Provider in A10.1"
        Me.LinkLabelB1Mask.UseCompatibleTextRendering = True
        '
        'TableLayoutPanelB1Calc
        '
        Me.TableLayoutPanelB1Calc.AutoSize = True
        Me.TableLayoutPanelB1Calc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelB1Calc.ColumnCount = 9
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.DataGridViewB1Abt, 0, 6)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblPeriodB1, 0, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.DataGridViewB1Exc, 0, 11)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblGrossB1, 0, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblFirstB1, 2, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblSecondB1, 3, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblThirdB1, 4, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblFourthB1, 5, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblFifthB1, 6, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblSixthB1, 7, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_0, 2, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_1, 3, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_2, 4, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_3, 5, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_4, 6, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_5, 7, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.lblTotalB1, 8, 1)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtGrossB1_Total, 8, 2)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_0, 2, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_1, 3, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_2, 4, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_3, 5, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_4, 6, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_5, 7, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtAbtB1_Total, 8, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.LabelB1Rule1, 0, 4)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.MyLinkLabelAbatementInfo, 0, 5)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.LinkLabelFillAbtB1, 0, 7)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.MyLinkLabelReverseChargeB1, 0, 10)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.LabelB1Rule2, 8, 9)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.LinkLabelFillExcB1, 0, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_0, 2, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_1, 3, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_2, 4, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_3, 5, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_4, 6, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_5, 7, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.txtExcB1_Total, 8, 13)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.DGVAbateErrorsB1, 0, 8)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.DGVExcemptionErrorsB1, 0, 16)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.LabelB1NoAbateRowsError, 0, 9)
        Me.TableLayoutPanelB1Calc.Controls.Add(Me.LabelB1NoExcRowsError, 0, 17)
        Me.TableLayoutPanelB1Calc.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelB1Calc.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelB1Calc.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelB1Calc.Name = "TableLayoutPanelB1Calc"
        Me.TableLayoutPanelB1Calc.RowCount = 19
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanelB1Calc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanelB1Calc.Size = New System.Drawing.Size(954, 374)
        Me.TableLayoutPanelB1Calc.TabIndex = 0
        '
        'DataGridViewB1Abt
        '
        Me.DataGridViewB1Abt.BackgroundColor = System.Drawing.Color.Lavender
        Me.DataGridViewB1Abt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.DataGridViewB1Abt, 9)
        Me.DataGridViewB1Abt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewB1Abt.Location = New System.Drawing.Point(0, 62)
        Me.DataGridViewB1Abt.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewB1Abt.Name = "DataGridViewB1Abt"
        Me.DataGridViewB1Abt.Size = New System.Drawing.Size(954, 50)
        Me.DataGridViewB1Abt.TabIndex = 17
        '
        'lblPeriodB1
        '
        Me.lblPeriodB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodB1.AutoSize = True
        Me.lblPeriodB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.lblPeriodB1, 2)
        Me.lblPeriodB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPeriodB1.Location = New System.Drawing.Point(3, 0)
        Me.lblPeriodB1.Name = "lblPeriodB1"
        Me.lblPeriodB1.Size = New System.Drawing.Size(325, 15)
        Me.lblPeriodB1.TabIndex = 0
        Me.lblPeriodB1.Text = "Period"
        Me.lblPeriodB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridViewB1Exc
        '
        Me.DataGridViewB1Exc.BackgroundColor = System.Drawing.Color.OldLace
        Me.DataGridViewB1Exc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.DataGridViewB1Exc, 9)
        Me.DataGridViewB1Exc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewB1Exc.Location = New System.Drawing.Point(0, 233)
        Me.DataGridViewB1Exc.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewB1Exc.Name = "DataGridViewB1Exc"
        Me.DataGridViewB1Exc.Size = New System.Drawing.Size(954, 50)
        Me.DataGridViewB1Exc.TabIndex = 29
        '
        'lblGrossB1
        '
        Me.lblGrossB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGrossB1.AutoSize = True
        Me.lblGrossB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.lblGrossB1, 2)
        Me.lblGrossB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrossB1.Location = New System.Drawing.Point(3, 21)
        Me.lblGrossB1.Name = "lblGrossB1"
        Me.lblGrossB1.Size = New System.Drawing.Size(325, 15)
        Me.lblGrossB1.TabIndex = 8
        Me.lblGrossB1.Text = "Provider Gross Amount (B1.1)"
        Me.lblGrossB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFirstB1
        '
        Me.lblFirstB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstB1.AutoSize = True
        Me.lblFirstB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFirstB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFirstB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFirstB1.Location = New System.Drawing.Point(331, 0)
        Me.lblFirstB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstB1.Name = "lblFirstB1"
        Me.lblFirstB1.Size = New System.Drawing.Size(88, 15)
        Me.lblFirstB1.TabIndex = 1
        Me.lblFirstB1.Text = "First"
        Me.lblFirstB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondB1
        '
        Me.lblSecondB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondB1.AutoSize = True
        Me.lblSecondB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblSecondB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSecondB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSecondB1.Location = New System.Drawing.Point(419, 0)
        Me.lblSecondB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondB1.Name = "lblSecondB1"
        Me.lblSecondB1.Size = New System.Drawing.Size(88, 15)
        Me.lblSecondB1.TabIndex = 2
        Me.lblSecondB1.Text = "Second"
        Me.lblSecondB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThirdB1
        '
        Me.lblThirdB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdB1.AutoSize = True
        Me.lblThirdB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblThirdB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblThirdB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblThirdB1.Location = New System.Drawing.Point(507, 0)
        Me.lblThirdB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdB1.Name = "lblThirdB1"
        Me.lblThirdB1.Size = New System.Drawing.Size(88, 15)
        Me.lblThirdB1.TabIndex = 3
        Me.lblThirdB1.Text = "Third"
        Me.lblThirdB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthB1
        '
        Me.lblFourthB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthB1.AutoSize = True
        Me.lblFourthB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFourthB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFourthB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFourthB1.Location = New System.Drawing.Point(595, 0)
        Me.lblFourthB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthB1.Name = "lblFourthB1"
        Me.lblFourthB1.Size = New System.Drawing.Size(88, 15)
        Me.lblFourthB1.TabIndex = 4
        Me.lblFourthB1.Text = "Fourth"
        Me.lblFourthB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthB1
        '
        Me.lblFifthB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthB1.AutoSize = True
        Me.lblFifthB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblFifthB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFifthB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFifthB1.Location = New System.Drawing.Point(683, 0)
        Me.lblFifthB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthB1.Name = "lblFifthB1"
        Me.lblFifthB1.Size = New System.Drawing.Size(88, 15)
        Me.lblFifthB1.TabIndex = 5
        Me.lblFifthB1.Text = "Fifth"
        Me.lblFifthB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthB1
        '
        Me.lblSixthB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthB1.AutoSize = True
        Me.lblSixthB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblSixthB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSixthB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSixthB1.Location = New System.Drawing.Point(771, 0)
        Me.lblSixthB1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthB1.Name = "lblSixthB1"
        Me.lblSixthB1.Size = New System.Drawing.Size(88, 15)
        Me.lblSixthB1.TabIndex = 6
        Me.lblSixthB1.Text = "Sixth"
        Me.lblSixthB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGrossB1_0
        '
        Me.txtGrossB1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_0.Location = New System.Drawing.Point(331, 18)
        Me.txtGrossB1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB1_0.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_0.Name = "txtGrossB1_0"
        Me.txtGrossB1_0.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB1_0.TabIndex = 9
        Me.txtGrossB1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB1_1
        '
        Me.txtGrossB1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_1.Location = New System.Drawing.Point(419, 18)
        Me.txtGrossB1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB1_1.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_1.Name = "txtGrossB1_1"
        Me.txtGrossB1_1.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB1_1.TabIndex = 10
        Me.txtGrossB1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB1_2
        '
        Me.txtGrossB1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_2.Location = New System.Drawing.Point(507, 18)
        Me.txtGrossB1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB1_2.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_2.Name = "txtGrossB1_2"
        Me.txtGrossB1_2.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB1_2.TabIndex = 11
        Me.txtGrossB1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB1_3
        '
        Me.txtGrossB1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_3.Location = New System.Drawing.Point(595, 18)
        Me.txtGrossB1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB1_3.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_3.Name = "txtGrossB1_3"
        Me.txtGrossB1_3.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB1_3.TabIndex = 12
        Me.txtGrossB1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB1_4
        '
        Me.txtGrossB1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_4.Location = New System.Drawing.Point(683, 18)
        Me.txtGrossB1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB1_4.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_4.Name = "txtGrossB1_4"
        Me.txtGrossB1_4.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB1_4.TabIndex = 13
        Me.txtGrossB1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB1_5
        '
        Me.txtGrossB1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_5.Location = New System.Drawing.Point(771, 18)
        Me.txtGrossB1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB1_5.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_5.Name = "txtGrossB1_5"
        Me.txtGrossB1_5.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB1_5.TabIndex = 14
        Me.txtGrossB1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalB1
        '
        Me.lblTotalB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalB1.AutoSize = True
        Me.lblTotalB1.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotalB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotalB1.Location = New System.Drawing.Point(859, 0)
        Me.lblTotalB1.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lblTotalB1.Name = "lblTotalB1"
        Me.lblTotalB1.Size = New System.Drawing.Size(94, 15)
        Me.lblTotalB1.TabIndex = 7
        Me.lblTotalB1.Text = "Total"
        Me.lblTotalB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGrossB1_Total
        '
        Me.txtGrossB1_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB1_Total.Location = New System.Drawing.Point(859, 18)
        Me.txtGrossB1_Total.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.txtGrossB1_Total.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB1_Total.Name = "txtGrossB1_Total"
        Me.txtGrossB1_Total.ReadOnly = True
        Me.txtGrossB1_Total.Size = New System.Drawing.Size(94, 21)
        Me.txtGrossB1_Total.TabIndex = 15
        Me.txtGrossB1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_0
        '
        Me.txtAbtB1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_0.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_0.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_0.Location = New System.Drawing.Point(331, 115)
        Me.txtAbtB1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB1_0.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_0.Name = "txtAbtB1_0"
        Me.txtAbtB1_0.ReadOnly = True
        Me.txtAbtB1_0.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB1_0.TabIndex = 19
        Me.txtAbtB1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_1
        '
        Me.txtAbtB1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_1.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_1.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_1.Location = New System.Drawing.Point(419, 115)
        Me.txtAbtB1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB1_1.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_1.Name = "txtAbtB1_1"
        Me.txtAbtB1_1.ReadOnly = True
        Me.txtAbtB1_1.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB1_1.TabIndex = 20
        Me.txtAbtB1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_2
        '
        Me.txtAbtB1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_2.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_2.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_2.Location = New System.Drawing.Point(507, 115)
        Me.txtAbtB1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB1_2.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_2.Name = "txtAbtB1_2"
        Me.txtAbtB1_2.ReadOnly = True
        Me.txtAbtB1_2.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB1_2.TabIndex = 21
        Me.txtAbtB1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_3
        '
        Me.txtAbtB1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_3.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_3.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_3.Location = New System.Drawing.Point(595, 115)
        Me.txtAbtB1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB1_3.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_3.Name = "txtAbtB1_3"
        Me.txtAbtB1_3.ReadOnly = True
        Me.txtAbtB1_3.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB1_3.TabIndex = 22
        Me.txtAbtB1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_4
        '
        Me.txtAbtB1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_4.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_4.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_4.Location = New System.Drawing.Point(683, 115)
        Me.txtAbtB1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB1_4.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_4.Name = "txtAbtB1_4"
        Me.txtAbtB1_4.ReadOnly = True
        Me.txtAbtB1_4.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB1_4.TabIndex = 23
        Me.txtAbtB1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_5
        '
        Me.txtAbtB1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_5.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_5.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_5.Location = New System.Drawing.Point(771, 115)
        Me.txtAbtB1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB1_5.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_5.Name = "txtAbtB1_5"
        Me.txtAbtB1_5.ReadOnly = True
        Me.txtAbtB1_5.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB1_5.TabIndex = 24
        Me.txtAbtB1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB1_Total
        '
        Me.txtAbtB1_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB1_Total.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB1_Total.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB1_Total.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB1_Total.Location = New System.Drawing.Point(859, 115)
        Me.txtAbtB1_Total.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.txtAbtB1_Total.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB1_Total.Name = "txtAbtB1_Total"
        Me.txtAbtB1_Total.ReadOnly = True
        Me.txtAbtB1_Total.Size = New System.Drawing.Size(94, 21)
        Me.txtAbtB1_Total.TabIndex = 25
        Me.txtAbtB1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelB1Rule1
        '
        Me.LabelB1Rule1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.LabelB1Rule1, 9)
        Me.LabelB1Rule1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelB1Rule1.Location = New System.Drawing.Point(3, 42)
        Me.LabelB1Rule1.Name = "LabelB1Rule1"
        Me.LabelB1Rule1.Size = New System.Drawing.Size(948, 2)
        Me.LabelB1Rule1.TabIndex = 16
        '
        'MyLinkLabelAbatementInfo
        '
        Me.MyLinkLabelAbatementInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyLinkLabelAbatementInfo.AutoSize = True
        Me.MyLinkLabelAbatementInfo.BackColor = System.Drawing.Color.Lavender
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.MyLinkLabelAbatementInfo, 9)
        Me.MyLinkLabelAbatementInfo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyLinkLabelAbatementInfo.LinkArea = New System.Windows.Forms.LinkArea(0, 22)
        Me.MyLinkLabelAbatementInfo.Location = New System.Drawing.Point(3, 44)
        Me.MyLinkLabelAbatementInfo.Name = "MyLinkLabelAbatementInfo"
        Me.MyLinkLabelAbatementInfo.Size = New System.Drawing.Size(948, 18)
        Me.MyLinkLabelAbatementInfo.TabIndex = 17
        Me.MyLinkLabelAbatementInfo.Text = "Abatement Calaculation (Add Amount applicable in respective column)"
        Me.MyLinkLabelAbatementInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyLinkLabelAbatementInfo.UseCompatibleTextRendering = True
        '
        'LinkLabelFillAbtB1
        '
        Me.LinkLabelFillAbtB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelFillAbtB1.AutoSize = True
        Me.LinkLabelFillAbtB1.BackColor = System.Drawing.Color.Lavender
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.LinkLabelFillAbtB1, 2)
        Me.LinkLabelFillAbtB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFillAbtB1.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabelFillAbtB1.LinkArea = New System.Windows.Forms.LinkArea(16, 19)
        Me.LinkLabelFillAbtB1.Location = New System.Drawing.Point(3, 112)
        Me.LinkLabelFillAbtB1.Name = "LinkLabelFillAbtB1"
        Me.LinkLabelFillAbtB1.Size = New System.Drawing.Size(325, 27)
        Me.LinkLabelFillAbtB1.TabIndex = 18
        Me.LinkLabelFillAbtB1.TabStop = True
        Me.LinkLabelFillAbtB1.Text = "Total Abatement Fill into B1.11 Row"
        Me.LinkLabelFillAbtB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabelFillAbtB1.UseCompatibleTextRendering = True
        '
        'MyLinkLabelReverseChargeB1
        '
        Me.MyLinkLabelReverseChargeB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyLinkLabelReverseChargeB1.AutoSize = True
        Me.MyLinkLabelReverseChargeB1.BackColor = System.Drawing.Color.OldLace
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.MyLinkLabelReverseChargeB1, 9)
        Me.MyLinkLabelReverseChargeB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyLinkLabelReverseChargeB1.LinkArea = New System.Windows.Forms.LinkArea(0, 27)
        Me.MyLinkLabelReverseChargeB1.Location = New System.Drawing.Point(3, 201)
        Me.MyLinkLabelReverseChargeB1.Name = "MyLinkLabelReverseChargeB1"
        Me.MyLinkLabelReverseChargeB1.Size = New System.Drawing.Size(948, 32)
        Me.MyLinkLabelReverseChargeB1.TabIndex = 28
        Me.MyLinkLabelReverseChargeB1.Text = "Reverse Charge Calaculation (Add Amount applicable in respective column) Reverse c" & _
            "harge amount should not be included in the Gross amount in B1.1"
        Me.MyLinkLabelReverseChargeB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyLinkLabelReverseChargeB1.UseCompatibleTextRendering = True
        '
        'LabelB1Rule2
        '
        Me.LabelB1Rule2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.LabelB1Rule2, 9)
        Me.LabelB1Rule2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelB1Rule2.Location = New System.Drawing.Point(3, 199)
        Me.LabelB1Rule2.Name = "LabelB1Rule2"
        Me.LabelB1Rule2.Size = New System.Drawing.Size(948, 2)
        Me.LabelB1Rule2.TabIndex = 27
        '
        'LinkLabelFillExcB1
        '
        Me.LinkLabelFillExcB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelFillExcB1.AutoSize = True
        Me.LinkLabelFillExcB1.BackColor = System.Drawing.Color.OldLace
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.LinkLabelFillExcB1, 2)
        Me.LinkLabelFillExcB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFillExcB1.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabelFillExcB1.LinkArea = New System.Windows.Forms.LinkArea(18, 18)
        Me.LinkLabelFillExcB1.Location = New System.Drawing.Point(3, 283)
        Me.LinkLabelFillExcB1.Name = "LinkLabelFillExcB1"
        Me.LinkLabelFillExcB1.Size = New System.Drawing.Size(325, 27)
        Me.LinkLabelFillExcB1.TabIndex = 30
        Me.LinkLabelFillExcB1.TabStop = True
        Me.LinkLabelFillExcB1.Text = "B1 Reverse Charge Fill into B1.6 Row"
        Me.LinkLabelFillExcB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabelFillExcB1.UseCompatibleTextRendering = True
        '
        'txtExcB1_0
        '
        Me.txtExcB1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_0.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_0.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_0.Location = New System.Drawing.Point(331, 286)
        Me.txtExcB1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB1_0.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_0.Name = "txtExcB1_0"
        Me.txtExcB1_0.ReadOnly = True
        Me.txtExcB1_0.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB1_0.TabIndex = 31
        Me.txtExcB1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB1_1
        '
        Me.txtExcB1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_1.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_1.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_1.Location = New System.Drawing.Point(419, 286)
        Me.txtExcB1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB1_1.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_1.Name = "txtExcB1_1"
        Me.txtExcB1_1.ReadOnly = True
        Me.txtExcB1_1.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB1_1.TabIndex = 32
        Me.txtExcB1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB1_2
        '
        Me.txtExcB1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_2.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_2.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_2.Location = New System.Drawing.Point(507, 286)
        Me.txtExcB1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB1_2.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_2.Name = "txtExcB1_2"
        Me.txtExcB1_2.ReadOnly = True
        Me.txtExcB1_2.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB1_2.TabIndex = 33
        Me.txtExcB1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB1_3
        '
        Me.txtExcB1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_3.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_3.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_3.Location = New System.Drawing.Point(595, 286)
        Me.txtExcB1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB1_3.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_3.Name = "txtExcB1_3"
        Me.txtExcB1_3.ReadOnly = True
        Me.txtExcB1_3.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB1_3.TabIndex = 34
        Me.txtExcB1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB1_4
        '
        Me.txtExcB1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_4.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_4.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_4.Location = New System.Drawing.Point(683, 286)
        Me.txtExcB1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB1_4.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_4.Name = "txtExcB1_4"
        Me.txtExcB1_4.ReadOnly = True
        Me.txtExcB1_4.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB1_4.TabIndex = 35
        Me.txtExcB1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB1_5
        '
        Me.txtExcB1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_5.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_5.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_5.Location = New System.Drawing.Point(771, 286)
        Me.txtExcB1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB1_5.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_5.Name = "txtExcB1_5"
        Me.txtExcB1_5.ReadOnly = True
        Me.txtExcB1_5.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB1_5.TabIndex = 36
        Me.txtExcB1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB1_Total
        '
        Me.txtExcB1_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB1_Total.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB1_Total.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB1_Total.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB1_Total.Location = New System.Drawing.Point(859, 286)
        Me.txtExcB1_Total.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.txtExcB1_Total.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB1_Total.Name = "txtExcB1_Total"
        Me.txtExcB1_Total.ReadOnly = True
        Me.txtExcB1_Total.Size = New System.Drawing.Size(94, 21)
        Me.txtExcB1_Total.TabIndex = 37
        Me.txtExcB1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DGVAbateErrorsB1
        '
        Me.DGVAbateErrorsB1.AllowUserToAddRows = False
        Me.DGVAbateErrorsB1.AllowUserToDeleteRows = False
        Me.DGVAbateErrorsB1.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGVAbateErrorsB1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.DGVAbateErrorsB1, 9)
        Me.DGVAbateErrorsB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVAbateErrorsB1.Location = New System.Drawing.Point(0, 139)
        Me.DGVAbateErrorsB1.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVAbateErrorsB1.Name = "DGVAbateErrorsB1"
        Me.DGVAbateErrorsB1.ReadOnly = True
        Me.DGVAbateErrorsB1.Size = New System.Drawing.Size(954, 60)
        Me.DGVAbateErrorsB1.TabIndex = 26
        '
        'DGVExcemptionErrorsB1
        '
        Me.DGVExcemptionErrorsB1.BackgroundColor = System.Drawing.Color.OldLace
        Me.DGVExcemptionErrorsB1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.DGVExcemptionErrorsB1, 9)
        Me.DGVExcemptionErrorsB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVExcemptionErrorsB1.Location = New System.Drawing.Point(0, 310)
        Me.DGVExcemptionErrorsB1.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVExcemptionErrorsB1.Name = "DGVExcemptionErrorsB1"
        Me.DGVExcemptionErrorsB1.Size = New System.Drawing.Size(954, 60)
        Me.DGVExcemptionErrorsB1.TabIndex = 46
        '
        'LabelB1NoAbateRowsError
        '
        Me.LabelB1NoAbateRowsError.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelB1NoAbateRowsError.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.LabelB1NoAbateRowsError, 9)
        Me.LabelB1NoAbateRowsError.ForeColor = System.Drawing.Color.Red
        Me.LabelB1NoAbateRowsError.Location = New System.Drawing.Point(3, 199)
        Me.LabelB1NoAbateRowsError.Name = "LabelB1NoAbateRowsError"
        Me.LabelB1NoAbateRowsError.Size = New System.Drawing.Size(948, 1)
        Me.LabelB1NoAbateRowsError.TabIndex = 47
        Me.LabelB1NoAbateRowsError.Text = "No Abatement Notifications added in A12.2"
        Me.LabelB1NoAbateRowsError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelB1NoAbateRowsError.Visible = False
        '
        'LabelB1NoExcRowsError
        '
        Me.LabelB1NoExcRowsError.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelB1NoExcRowsError.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanelB1Calc.SetColumnSpan(Me.LabelB1NoExcRowsError, 9)
        Me.LabelB1NoExcRowsError.ForeColor = System.Drawing.Color.Red
        Me.LabelB1NoExcRowsError.Location = New System.Drawing.Point(3, 370)
        Me.LabelB1NoExcRowsError.Name = "LabelB1NoExcRowsError"
        Me.LabelB1NoExcRowsError.Size = New System.Drawing.Size(948, 1)
        Me.LabelB1NoExcRowsError.TabIndex = 47
        Me.LabelB1NoExcRowsError.Text = "No Excemption Notifications added in A11.2"
        Me.LabelB1NoExcRowsError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelB1NoExcRowsError.Visible = False
        '
        'TabPageReceiver
        '
        Me.TabPageReceiver.AutoScroll = True
        Me.TabPageReceiver.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageReceiver.Controls.Add(Me.PanelB2Mask)
        Me.TabPageReceiver.Controls.Add(Me.TableLayoutPanelB2Calc)
        Me.TabPageReceiver.Location = New System.Drawing.Point(4, 22)
        Me.TabPageReceiver.Name = "TabPageReceiver"
        Me.TabPageReceiver.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReceiver.Size = New System.Drawing.Size(960, 447)
        Me.TabPageReceiver.TabIndex = 1
        Me.TabPageReceiver.Text = "Receiver (B2)"
        '
        'PanelB2Mask
        '
        Me.PanelB2Mask.Controls.Add(Me.LabelB2Mask)
        Me.PanelB2Mask.Controls.Add(Me.LinkLabelB2Mask)
        Me.PanelB2Mask.Location = New System.Drawing.Point(61, 70)
        Me.PanelB2Mask.Name = "PanelB2Mask"
        Me.PanelB2Mask.Size = New System.Drawing.Size(200, 46)
        Me.PanelB2Mask.TabIndex = 1
        '
        'LabelB2Mask
        '
        Me.LabelB2Mask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelB2Mask.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelB2Mask.Location = New System.Drawing.Point(0, 24)
        Me.LabelB2Mask.Name = "LabelB2Mask"
        Me.LabelB2Mask.Size = New System.Drawing.Size(200, 22)
        Me.LabelB2Mask.TabIndex = 3
        Me.LabelB2Mask.Text = "Service"
        '
        'LinkLabelB2Mask
        '
        Me.LinkLabelB2Mask.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabelB2Mask.LinkArea = New System.Windows.Forms.LinkArea(38, 5)
        Me.LinkLabelB2Mask.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabelB2Mask.Margin = New System.Windows.Forms.Padding(3)
        Me.LinkLabelB2Mask.Name = "LinkLabelB2Mask"
        Me.LinkLabelB2Mask.Size = New System.Drawing.Size(200, 24)
        Me.LinkLabelB2Mask.TabIndex = 2
        Me.LinkLabelB2Mask.TabStop = True
        Me.LinkLabelB2Mask.Text = "Not selected as a Service Receiver in A10.2"
        Me.LinkLabelB2Mask.UseCompatibleTextRendering = True
        '
        'TableLayoutPanelB2Calc
        '
        Me.TableLayoutPanelB2Calc.AutoSize = True
        Me.TableLayoutPanelB2Calc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelB2Calc.ColumnCount = 9
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.DataGridViewB2Abt, 0, 6)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblPeriodB2, 0, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.DataGridViewB2Exc, 0, 11)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblGrossB2, 0, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblFirstB2, 2, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblSecondB2, 3, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblThirdB2, 4, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblFourthB2, 5, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblFifthB2, 6, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblSixthB2, 7, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_0, 2, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_1, 3, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_2, 4, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_3, 5, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_4, 6, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_5, 7, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.lblTotalB2, 8, 1)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtGrossB2_Total, 8, 2)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_0, 2, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_1, 3, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_2, 4, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_3, 5, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_4, 6, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_5, 7, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtAbtB2_Total, 8, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.LabelB2Rule1, 0, 4)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.MyLinkLabelAbatementInfoB2, 0, 5)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.LinkLabelFillAbtB2, 0, 7)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.MyLinkLabelReverseChargeB2, 0, 10)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.LabelB2Rule2, 8, 9)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.LinkLabelFillExcB2, 0, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_0, 2, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_1, 3, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_2, 4, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_3, 5, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_4, 6, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_5, 7, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.txtExcB2_Total, 8, 13)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.DGVAbateErrorsB2, 0, 8)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.DGVExcemptionErrorsB2, 0, 16)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.LabelB2NoAbateRowsError, 0, 9)
        Me.TableLayoutPanelB2Calc.Controls.Add(Me.LabelB2NoExcRowsError, 0, 17)
        Me.TableLayoutPanelB2Calc.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelB2Calc.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelB2Calc.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelB2Calc.Name = "TableLayoutPanelB2Calc"
        Me.TableLayoutPanelB2Calc.RowCount = 19
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanelB2Calc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanelB2Calc.Size = New System.Drawing.Size(954, 374)
        Me.TableLayoutPanelB2Calc.TabIndex = 0
        '
        'DataGridViewB2Abt
        '
        Me.DataGridViewB2Abt.BackgroundColor = System.Drawing.Color.Lavender
        Me.DataGridViewB2Abt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.DataGridViewB2Abt, 9)
        Me.DataGridViewB2Abt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewB2Abt.Location = New System.Drawing.Point(0, 62)
        Me.DataGridViewB2Abt.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewB2Abt.Name = "DataGridViewB2Abt"
        Me.DataGridViewB2Abt.Size = New System.Drawing.Size(954, 50)
        Me.DataGridViewB2Abt.TabIndex = 17
        '
        'lblPeriodB2
        '
        Me.lblPeriodB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodB2.AutoSize = True
        Me.lblPeriodB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.lblPeriodB2, 2)
        Me.lblPeriodB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPeriodB2.Location = New System.Drawing.Point(3, 0)
        Me.lblPeriodB2.Name = "lblPeriodB2"
        Me.lblPeriodB2.Size = New System.Drawing.Size(325, 15)
        Me.lblPeriodB2.TabIndex = 0
        Me.lblPeriodB2.Text = "Period"
        Me.lblPeriodB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridViewB2Exc
        '
        Me.DataGridViewB2Exc.BackgroundColor = System.Drawing.Color.OldLace
        Me.DataGridViewB2Exc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.DataGridViewB2Exc, 9)
        Me.DataGridViewB2Exc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewB2Exc.Location = New System.Drawing.Point(0, 233)
        Me.DataGridViewB2Exc.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridViewB2Exc.Name = "DataGridViewB2Exc"
        Me.DataGridViewB2Exc.Size = New System.Drawing.Size(954, 50)
        Me.DataGridViewB2Exc.TabIndex = 29
        '
        'lblGrossB2
        '
        Me.lblGrossB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGrossB2.AutoSize = True
        Me.lblGrossB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.lblGrossB2, 2)
        Me.lblGrossB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrossB2.Location = New System.Drawing.Point(3, 21)
        Me.lblGrossB2.Name = "lblGrossB2"
        Me.lblGrossB2.Size = New System.Drawing.Size(325, 15)
        Me.lblGrossB2.TabIndex = 8
        Me.lblGrossB2.Text = "Receiver Gross Amount (B2.1)"
        Me.lblGrossB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFirstB2
        '
        Me.lblFirstB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstB2.AutoSize = True
        Me.lblFirstB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFirstB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFirstB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFirstB2.Location = New System.Drawing.Point(331, 0)
        Me.lblFirstB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstB2.Name = "lblFirstB2"
        Me.lblFirstB2.Size = New System.Drawing.Size(88, 15)
        Me.lblFirstB2.TabIndex = 1
        Me.lblFirstB2.Text = "First"
        Me.lblFirstB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondB2
        '
        Me.lblSecondB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondB2.AutoSize = True
        Me.lblSecondB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSecondB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSecondB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSecondB2.Location = New System.Drawing.Point(419, 0)
        Me.lblSecondB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondB2.Name = "lblSecondB2"
        Me.lblSecondB2.Size = New System.Drawing.Size(88, 15)
        Me.lblSecondB2.TabIndex = 2
        Me.lblSecondB2.Text = "Second"
        Me.lblSecondB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThirdB2
        '
        Me.lblThirdB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdB2.AutoSize = True
        Me.lblThirdB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblThirdB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblThirdB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblThirdB2.Location = New System.Drawing.Point(507, 0)
        Me.lblThirdB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdB2.Name = "lblThirdB2"
        Me.lblThirdB2.Size = New System.Drawing.Size(88, 15)
        Me.lblThirdB2.TabIndex = 3
        Me.lblThirdB2.Text = "Third"
        Me.lblThirdB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthB2
        '
        Me.lblFourthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthB2.AutoSize = True
        Me.lblFourthB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFourthB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFourthB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFourthB2.Location = New System.Drawing.Point(595, 0)
        Me.lblFourthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthB2.Name = "lblFourthB2"
        Me.lblFourthB2.Size = New System.Drawing.Size(88, 15)
        Me.lblFourthB2.TabIndex = 4
        Me.lblFourthB2.Text = "Fourth"
        Me.lblFourthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthB2
        '
        Me.lblFifthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthB2.AutoSize = True
        Me.lblFifthB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFifthB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFifthB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFifthB2.Location = New System.Drawing.Point(683, 0)
        Me.lblFifthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthB2.Name = "lblFifthB2"
        Me.lblFifthB2.Size = New System.Drawing.Size(88, 15)
        Me.lblFifthB2.TabIndex = 5
        Me.lblFifthB2.Text = "Fifth"
        Me.lblFifthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthB2
        '
        Me.lblSixthB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthB2.AutoSize = True
        Me.lblSixthB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSixthB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSixthB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSixthB2.Location = New System.Drawing.Point(771, 0)
        Me.lblSixthB2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthB2.Name = "lblSixthB2"
        Me.lblSixthB2.Size = New System.Drawing.Size(88, 15)
        Me.lblSixthB2.TabIndex = 6
        Me.lblSixthB2.Text = "Sixth"
        Me.lblSixthB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGrossB2_0
        '
        Me.txtGrossB2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_0.Location = New System.Drawing.Point(331, 18)
        Me.txtGrossB2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB2_0.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_0.Name = "txtGrossB2_0"
        Me.txtGrossB2_0.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB2_0.TabIndex = 9
        Me.txtGrossB2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB2_1
        '
        Me.txtGrossB2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_1.Location = New System.Drawing.Point(419, 18)
        Me.txtGrossB2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB2_1.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_1.Name = "txtGrossB2_1"
        Me.txtGrossB2_1.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB2_1.TabIndex = 10
        Me.txtGrossB2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB2_2
        '
        Me.txtGrossB2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_2.Location = New System.Drawing.Point(507, 18)
        Me.txtGrossB2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB2_2.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_2.Name = "txtGrossB2_2"
        Me.txtGrossB2_2.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB2_2.TabIndex = 11
        Me.txtGrossB2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB2_3
        '
        Me.txtGrossB2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_3.Location = New System.Drawing.Point(595, 18)
        Me.txtGrossB2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB2_3.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_3.Name = "txtGrossB2_3"
        Me.txtGrossB2_3.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB2_3.TabIndex = 12
        Me.txtGrossB2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB2_4
        '
        Me.txtGrossB2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_4.Location = New System.Drawing.Point(683, 18)
        Me.txtGrossB2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB2_4.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_4.Name = "txtGrossB2_4"
        Me.txtGrossB2_4.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB2_4.TabIndex = 13
        Me.txtGrossB2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrossB2_5
        '
        Me.txtGrossB2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_5.Location = New System.Drawing.Point(771, 18)
        Me.txtGrossB2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtGrossB2_5.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_5.Name = "txtGrossB2_5"
        Me.txtGrossB2_5.Size = New System.Drawing.Size(88, 21)
        Me.txtGrossB2_5.TabIndex = 14
        Me.txtGrossB2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalB2
        '
        Me.lblTotalB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalB2.AutoSize = True
        Me.lblTotalB2.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotalB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotalB2.Location = New System.Drawing.Point(859, 0)
        Me.lblTotalB2.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lblTotalB2.Name = "lblTotalB2"
        Me.lblTotalB2.Size = New System.Drawing.Size(94, 15)
        Me.lblTotalB2.TabIndex = 7
        Me.lblTotalB2.Text = "Total"
        Me.lblTotalB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGrossB2_Total
        '
        Me.txtGrossB2_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrossB2_Total.Location = New System.Drawing.Point(859, 18)
        Me.txtGrossB2_Total.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.txtGrossB2_Total.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtGrossB2_Total.Name = "txtGrossB2_Total"
        Me.txtGrossB2_Total.ReadOnly = True
        Me.txtGrossB2_Total.Size = New System.Drawing.Size(94, 21)
        Me.txtGrossB2_Total.TabIndex = 15
        Me.txtGrossB2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_0
        '
        Me.txtAbtB2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_0.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_0.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_0.Location = New System.Drawing.Point(331, 115)
        Me.txtAbtB2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB2_0.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_0.Name = "txtAbtB2_0"
        Me.txtAbtB2_0.ReadOnly = True
        Me.txtAbtB2_0.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB2_0.TabIndex = 19
        Me.txtAbtB2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_1
        '
        Me.txtAbtB2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_1.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_1.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_1.Location = New System.Drawing.Point(419, 115)
        Me.txtAbtB2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB2_1.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_1.Name = "txtAbtB2_1"
        Me.txtAbtB2_1.ReadOnly = True
        Me.txtAbtB2_1.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB2_1.TabIndex = 20
        Me.txtAbtB2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_2
        '
        Me.txtAbtB2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_2.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_2.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_2.Location = New System.Drawing.Point(507, 115)
        Me.txtAbtB2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB2_2.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_2.Name = "txtAbtB2_2"
        Me.txtAbtB2_2.ReadOnly = True
        Me.txtAbtB2_2.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB2_2.TabIndex = 21
        Me.txtAbtB2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_3
        '
        Me.txtAbtB2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_3.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_3.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_3.Location = New System.Drawing.Point(595, 115)
        Me.txtAbtB2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB2_3.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_3.Name = "txtAbtB2_3"
        Me.txtAbtB2_3.ReadOnly = True
        Me.txtAbtB2_3.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB2_3.TabIndex = 22
        Me.txtAbtB2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_4
        '
        Me.txtAbtB2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_4.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_4.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_4.Location = New System.Drawing.Point(683, 115)
        Me.txtAbtB2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB2_4.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_4.Name = "txtAbtB2_4"
        Me.txtAbtB2_4.ReadOnly = True
        Me.txtAbtB2_4.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB2_4.TabIndex = 23
        Me.txtAbtB2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_5
        '
        Me.txtAbtB2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_5.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_5.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_5.Location = New System.Drawing.Point(771, 115)
        Me.txtAbtB2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtAbtB2_5.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_5.Name = "txtAbtB2_5"
        Me.txtAbtB2_5.ReadOnly = True
        Me.txtAbtB2_5.Size = New System.Drawing.Size(88, 21)
        Me.txtAbtB2_5.TabIndex = 24
        Me.txtAbtB2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbtB2_Total
        '
        Me.txtAbtB2_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtB2_Total.BackColor = System.Drawing.Color.Lavender
        Me.txtAbtB2_Total.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbtB2_Total.ForeColor = System.Drawing.Color.Blue
        Me.txtAbtB2_Total.Location = New System.Drawing.Point(859, 115)
        Me.txtAbtB2_Total.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.txtAbtB2_Total.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtAbtB2_Total.Name = "txtAbtB2_Total"
        Me.txtAbtB2_Total.ReadOnly = True
        Me.txtAbtB2_Total.Size = New System.Drawing.Size(94, 21)
        Me.txtAbtB2_Total.TabIndex = 25
        Me.txtAbtB2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelB2Rule1
        '
        Me.LabelB2Rule1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.LabelB2Rule1, 9)
        Me.LabelB2Rule1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelB2Rule1.Location = New System.Drawing.Point(3, 42)
        Me.LabelB2Rule1.Name = "LabelB2Rule1"
        Me.LabelB2Rule1.Size = New System.Drawing.Size(948, 2)
        Me.LabelB2Rule1.TabIndex = 16
        '
        'MyLinkLabelAbatementInfoB2
        '
        Me.MyLinkLabelAbatementInfoB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyLinkLabelAbatementInfoB2.AutoSize = True
        Me.MyLinkLabelAbatementInfoB2.BackColor = System.Drawing.Color.Lavender
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.MyLinkLabelAbatementInfoB2, 9)
        Me.MyLinkLabelAbatementInfoB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyLinkLabelAbatementInfoB2.LinkArea = New System.Windows.Forms.LinkArea(0, 22)
        Me.MyLinkLabelAbatementInfoB2.Location = New System.Drawing.Point(3, 44)
        Me.MyLinkLabelAbatementInfoB2.Name = "MyLinkLabelAbatementInfoB2"
        Me.MyLinkLabelAbatementInfoB2.Size = New System.Drawing.Size(948, 18)
        Me.MyLinkLabelAbatementInfoB2.TabIndex = 18
        Me.MyLinkLabelAbatementInfoB2.Text = "Abatement Calaculation (Add Amount applicable in respective column)"
        Me.MyLinkLabelAbatementInfoB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyLinkLabelAbatementInfoB2.UseCompatibleTextRendering = True
        '
        'LinkLabelFillAbtB2
        '
        Me.LinkLabelFillAbtB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelFillAbtB2.AutoSize = True
        Me.LinkLabelFillAbtB2.BackColor = System.Drawing.Color.Lavender
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.LinkLabelFillAbtB2, 2)
        Me.LinkLabelFillAbtB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFillAbtB2.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabelFillAbtB2.LinkArea = New System.Windows.Forms.LinkArea(16, 19)
        Me.LinkLabelFillAbtB2.Location = New System.Drawing.Point(3, 112)
        Me.LinkLabelFillAbtB2.Name = "LinkLabelFillAbtB2"
        Me.LinkLabelFillAbtB2.Size = New System.Drawing.Size(325, 27)
        Me.LinkLabelFillAbtB2.TabIndex = 18
        Me.LinkLabelFillAbtB2.TabStop = True
        Me.LinkLabelFillAbtB2.Text = "Total Abatement Fill into B2.11 Row"
        Me.LinkLabelFillAbtB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabelFillAbtB2.UseCompatibleTextRendering = True
        '
        'MyLinkLabelReverseChargeB2
        '
        Me.MyLinkLabelReverseChargeB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyLinkLabelReverseChargeB2.AutoSize = True
        Me.MyLinkLabelReverseChargeB2.BackColor = System.Drawing.Color.OldLace
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.MyLinkLabelReverseChargeB2, 9)
        Me.MyLinkLabelReverseChargeB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyLinkLabelReverseChargeB2.LinkArea = New System.Windows.Forms.LinkArea(0, 27)
        Me.MyLinkLabelReverseChargeB2.Location = New System.Drawing.Point(3, 201)
        Me.MyLinkLabelReverseChargeB2.Name = "MyLinkLabelReverseChargeB2"
        Me.MyLinkLabelReverseChargeB2.Size = New System.Drawing.Size(948, 32)
        Me.MyLinkLabelReverseChargeB2.TabIndex = 27
        Me.MyLinkLabelReverseChargeB2.Text = "Reverse Charge Calaculation (Add Amount applicable in respective column) Reverse c" & _
            "harge amount should not be included in the Gross amount in B2.1"
        Me.MyLinkLabelReverseChargeB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyLinkLabelReverseChargeB2.UseCompatibleTextRendering = True
        '
        'LabelB2Rule2
        '
        Me.LabelB2Rule2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.LabelB2Rule2, 9)
        Me.LabelB2Rule2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelB2Rule2.Location = New System.Drawing.Point(3, 199)
        Me.LabelB2Rule2.Name = "LabelB2Rule2"
        Me.LabelB2Rule2.Size = New System.Drawing.Size(948, 2)
        Me.LabelB2Rule2.TabIndex = 28
        '
        'LinkLabelFillExcB2
        '
        Me.LinkLabelFillExcB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelFillExcB2.AutoSize = True
        Me.LinkLabelFillExcB2.BackColor = System.Drawing.Color.OldLace
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.LinkLabelFillExcB2, 2)
        Me.LinkLabelFillExcB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelFillExcB2.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabelFillExcB2.LinkArea = New System.Windows.Forms.LinkArea(18, 18)
        Me.LinkLabelFillExcB2.Location = New System.Drawing.Point(3, 283)
        Me.LinkLabelFillExcB2.Name = "LinkLabelFillExcB2"
        Me.LinkLabelFillExcB2.Size = New System.Drawing.Size(325, 27)
        Me.LinkLabelFillExcB2.TabIndex = 30
        Me.LinkLabelFillExcB2.TabStop = True
        Me.LinkLabelFillExcB2.Text = "B2 Reverse Charge Fill into B2.7 Row"
        Me.LinkLabelFillExcB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabelFillExcB2.UseCompatibleTextRendering = True
        '
        'txtExcB2_0
        '
        Me.txtExcB2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_0.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_0.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_0.Location = New System.Drawing.Point(331, 286)
        Me.txtExcB2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB2_0.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_0.Name = "txtExcB2_0"
        Me.txtExcB2_0.ReadOnly = True
        Me.txtExcB2_0.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB2_0.TabIndex = 31
        Me.txtExcB2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB2_1
        '
        Me.txtExcB2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_1.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_1.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_1.Location = New System.Drawing.Point(419, 286)
        Me.txtExcB2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB2_1.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_1.Name = "txtExcB2_1"
        Me.txtExcB2_1.ReadOnly = True
        Me.txtExcB2_1.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB2_1.TabIndex = 32
        Me.txtExcB2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB2_2
        '
        Me.txtExcB2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_2.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_2.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_2.Location = New System.Drawing.Point(507, 286)
        Me.txtExcB2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB2_2.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_2.Name = "txtExcB2_2"
        Me.txtExcB2_2.ReadOnly = True
        Me.txtExcB2_2.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB2_2.TabIndex = 33
        Me.txtExcB2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB2_3
        '
        Me.txtExcB2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_3.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_3.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_3.Location = New System.Drawing.Point(595, 286)
        Me.txtExcB2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB2_3.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_3.Name = "txtExcB2_3"
        Me.txtExcB2_3.ReadOnly = True
        Me.txtExcB2_3.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB2_3.TabIndex = 34
        Me.txtExcB2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB2_4
        '
        Me.txtExcB2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_4.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_4.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_4.Location = New System.Drawing.Point(683, 286)
        Me.txtExcB2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB2_4.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_4.Name = "txtExcB2_4"
        Me.txtExcB2_4.ReadOnly = True
        Me.txtExcB2_4.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB2_4.TabIndex = 35
        Me.txtExcB2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB2_5
        '
        Me.txtExcB2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_5.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_5.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_5.Location = New System.Drawing.Point(771, 286)
        Me.txtExcB2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txtExcB2_5.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_5.Name = "txtExcB2_5"
        Me.txtExcB2_5.ReadOnly = True
        Me.txtExcB2_5.Size = New System.Drawing.Size(88, 21)
        Me.txtExcB2_5.TabIndex = 36
        Me.txtExcB2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExcB2_Total
        '
        Me.txtExcB2_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExcB2_Total.BackColor = System.Drawing.Color.OldLace
        Me.txtExcB2_Total.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcB2_Total.ForeColor = System.Drawing.Color.Blue
        Me.txtExcB2_Total.Location = New System.Drawing.Point(859, 286)
        Me.txtExcB2_Total.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.txtExcB2_Total.MinimumSize = New System.Drawing.Size(88, 20)
        Me.txtExcB2_Total.Name = "txtExcB2_Total"
        Me.txtExcB2_Total.ReadOnly = True
        Me.txtExcB2_Total.Size = New System.Drawing.Size(94, 21)
        Me.txtExcB2_Total.TabIndex = 37
        Me.txtExcB2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DGVAbateErrorsB2
        '
        Me.DGVAbateErrorsB2.AllowUserToAddRows = False
        Me.DGVAbateErrorsB2.AllowUserToDeleteRows = False
        Me.DGVAbateErrorsB2.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGVAbateErrorsB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.DGVAbateErrorsB2, 9)
        Me.DGVAbateErrorsB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVAbateErrorsB2.Location = New System.Drawing.Point(0, 139)
        Me.DGVAbateErrorsB2.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVAbateErrorsB2.Name = "DGVAbateErrorsB2"
        Me.DGVAbateErrorsB2.ReadOnly = True
        Me.DGVAbateErrorsB2.Size = New System.Drawing.Size(954, 60)
        Me.DGVAbateErrorsB2.TabIndex = 26
        '
        'DGVExcemptionErrorsB2
        '
        Me.DGVExcemptionErrorsB2.BackgroundColor = System.Drawing.Color.OldLace
        Me.DGVExcemptionErrorsB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.DGVExcemptionErrorsB2, 9)
        Me.DGVExcemptionErrorsB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVExcemptionErrorsB2.Location = New System.Drawing.Point(0, 310)
        Me.DGVExcemptionErrorsB2.Margin = New System.Windows.Forms.Padding(0)
        Me.DGVExcemptionErrorsB2.Name = "DGVExcemptionErrorsB2"
        Me.DGVExcemptionErrorsB2.Size = New System.Drawing.Size(954, 60)
        Me.DGVExcemptionErrorsB2.TabIndex = 46
        '
        'LabelB2NoAbateRowsError
        '
        Me.LabelB2NoAbateRowsError.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelB2NoAbateRowsError.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.LabelB2NoAbateRowsError, 9)
        Me.LabelB2NoAbateRowsError.ForeColor = System.Drawing.Color.Red
        Me.LabelB2NoAbateRowsError.Location = New System.Drawing.Point(3, 199)
        Me.LabelB2NoAbateRowsError.Name = "LabelB2NoAbateRowsError"
        Me.LabelB2NoAbateRowsError.Size = New System.Drawing.Size(948, 1)
        Me.LabelB2NoAbateRowsError.TabIndex = 47
        Me.LabelB2NoAbateRowsError.Text = "No Abatement Notifications added in A12.2"
        Me.LabelB2NoAbateRowsError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelB2NoAbateRowsError.Visible = False
        '
        'LabelB2NoExcRowsError
        '
        Me.LabelB2NoExcRowsError.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelB2NoExcRowsError.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanelB2Calc.SetColumnSpan(Me.LabelB2NoExcRowsError, 9)
        Me.LabelB2NoExcRowsError.ForeColor = System.Drawing.Color.Red
        Me.LabelB2NoExcRowsError.Location = New System.Drawing.Point(3, 370)
        Me.LabelB2NoExcRowsError.Name = "LabelB2NoExcRowsError"
        Me.LabelB2NoExcRowsError.Size = New System.Drawing.Size(948, 1)
        Me.LabelB2NoExcRowsError.TabIndex = 47
        Me.LabelB2NoExcRowsError.Text = "No Excemption Notifications added in A11.2"
        Me.LabelB2NoExcRowsError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelB2NoExcRowsError.Visible = False
        '
        'TableLayoutPanelButtons
        '
        Me.TableLayoutPanelButtons.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TableLayoutPanelButtons.AutoSize = True
        Me.TableLayoutPanelButtons.ColumnCount = 4
        Me.TableLayoutPanelMain.SetColumnSpan(Me.TableLayoutPanelButtons, 2)
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.Controls.Add(Me.OK_Button, 2, 0)
        Me.TableLayoutPanelButtons.Controls.Add(Me.Validate_Button, 1, 0)
        Me.TableLayoutPanelButtons.Controls.Add(Me.InfoButton, 0, 0)
        Me.TableLayoutPanelButtons.Location = New System.Drawing.Point(611, 523)
        Me.TableLayoutPanelButtons.Name = "TableLayoutPanelButtons"
        Me.TableLayoutPanelButtons.RowCount = 1
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelButtons.Size = New System.Drawing.Size(354, 29)
        Me.TableLayoutPanelButtons.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(239, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(112, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'Validate_Button
        '
        Me.Validate_Button.Location = New System.Drawing.Point(121, 3)
        Me.Validate_Button.Name = "Validate_Button"
        Me.Validate_Button.Size = New System.Drawing.Size(112, 23)
        Me.Validate_Button.TabIndex = 1
        Me.Validate_Button.Text = "Validate"
        Me.Validate_Button.UseVisualStyleBackColor = True
        '
        'InfoButton
        '
        Me.InfoButton.Location = New System.Drawing.Point(3, 3)
        Me.InfoButton.Name = "InfoButton"
        Me.InfoButton.Size = New System.Drawing.Size(112, 23)
        Me.InfoButton.TabIndex = 0
        Me.InfoButton.Text = "Explain"
        Me.InfoButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelMain
        '
        Me.TableLayoutPanelMain.ColumnCount = 2
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelMain.Controls.Add(Me.TabControl1, 0, 2)
        Me.TableLayoutPanelMain.Controls.Add(Me.TableLayoutPanelButtons, 0, 3)
        Me.TableLayoutPanelMain.Controls.Add(Me.MouseWheelLessComboService, 0, 1)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelSelectService, 0, 0)
        Me.TableLayoutPanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelMain.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanelMain.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelMain.Name = "TableLayoutPanelMain"
        Me.TableLayoutPanelMain.RowCount = 4
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMain.Size = New System.Drawing.Size(968, 555)
        Me.TableLayoutPanelMain.TabIndex = 0
        '
        'MouseWheelLessComboService
        '
        Me.MouseWheelLessComboService.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MouseWheelLessComboService.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TableLayoutPanelMain.SetColumnSpan(Me.MouseWheelLessComboService, 2)
        Me.MouseWheelLessComboService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MouseWheelLessComboService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MouseWheelLessComboService.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MouseWheelLessComboService.ForeColor = System.Drawing.Color.Navy
        Me.MouseWheelLessComboService.FormattingEnabled = True
        Me.MouseWheelLessComboService.Location = New System.Drawing.Point(3, 23)
        Me.MouseWheelLessComboService.Name = "MouseWheelLessComboService"
        Me.MouseWheelLessComboService.Size = New System.Drawing.Size(962, 21)
        Me.MouseWheelLessComboService.TabIndex = 0
        '
        'LabelSelectService
        '
        Me.LabelSelectService.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSelectService.AutoSize = True
        Me.LabelSelectService.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanelMain.SetColumnSpan(Me.LabelSelectService, 2)
        Me.LabelSelectService.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectService.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelSelectService.Location = New System.Drawing.Point(3, 5)
        Me.LabelSelectService.Name = "LabelSelectService"
        Me.LabelSelectService.Size = New System.Drawing.Size(962, 15)
        Me.LabelSelectService.TabIndex = 3
        Me.LabelSelectService.Text = "Select service applicable"
        Me.LabelSelectService.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ToolTipInvalidInput
        '
        Me.ToolTipInvalidInput.ToolTipIcon = System.Windows.Forms.ToolTipIcon.[Error]
        Me.ToolTipInvalidInput.ToolTipTitle = "Unacceptable character(s)"
        '
        'ToolTipInfo
        '
        Me.ToolTipInfo.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipInfo.ToolTipTitle = "Info"
        '
        'frmAbtCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 555)
        Me.Controls.Add(Me.TableLayoutPanelMain)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MinimizeBox = False
        Me.Name = "frmAbtCalculator"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Abatement and Reverse Charge Calculator"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageProvider.ResumeLayout(False)
        Me.TabPageProvider.PerformLayout()
        Me.PanelB1Mask.ResumeLayout(False)
        Me.TableLayoutPanelB1Calc.ResumeLayout(False)
        Me.TableLayoutPanelB1Calc.PerformLayout()
        CType(Me.DataGridViewB1Abt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewB1Exc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVAbateErrorsB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVExcemptionErrorsB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageReceiver.ResumeLayout(False)
        Me.TabPageReceiver.PerformLayout()
        Me.PanelB2Mask.ResumeLayout(False)
        Me.TableLayoutPanelB2Calc.ResumeLayout(False)
        Me.TableLayoutPanelB2Calc.PerformLayout()
        CType(Me.DataGridViewB2Abt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewB2Exc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVAbateErrorsB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVExcemptionErrorsB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelButtons.ResumeLayout(False)
        Me.TableLayoutPanelMain.ResumeLayout(False)
        Me.TableLayoutPanelMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
