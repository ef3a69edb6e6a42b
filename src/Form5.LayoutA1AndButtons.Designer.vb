Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ntb2_5_0 = New System.Windows.Forms.TextBox()
        Me.ntb2_4_0 = New System.Windows.Forms.TextBox()
        Me.ntb2_6_1 = New System.Windows.Forms.TextBox()
        Me.lnklbl3124 = New EvsaTia.MyLinkLabel()
        Me.ntb2_5_2 = New System.Windows.Forms.TextBox()
        Me.ntb2_5_3 = New System.Windows.Forms.TextBox()
        Me.ntb2_5_4 = New System.Windows.Forms.TextBox()
        Me.ntb2_4_4 = New System.Windows.Forms.TextBox()
        Me.ntb2_4_3 = New System.Windows.Forms.TextBox()
        Me.ntb2_4_2 = New System.Windows.Forms.TextBox()
        Me.ntb2_3_5 = New System.Windows.Forms.TextBox()
        Me.ntb2_3_4 = New System.Windows.Forms.TextBox()
        Me.lnklbl3125 = New EvsaTia.MyLinkLabel()
        Me.ntb2_3_0 = New System.Windows.Forms.TextBox()
        Me.ntb2_3_3 = New System.Windows.Forms.TextBox()
        Me.ntb2_4_5 = New System.Windows.Forms.TextBox()
        Me.ntb2_5_5 = New System.Windows.Forms.TextBox()
        Me.ntb2_2_0 = New System.Windows.Forms.TextBox()
        Me.ntb2_1_0 = New System.Windows.Forms.TextBox()
        Me.ntb2_3_1 = New System.Windows.Forms.TextBox()
        Me.ntb1_1_5 = New System.Windows.Forms.TextBox()
        Me.ntb2_2_3 = New System.Windows.Forms.TextBox()
        Me.ntb2_2_2 = New System.Windows.Forms.TextBox()
        Me.ntb2_4_1 = New System.Windows.Forms.TextBox()
        Me.ntb2_1_2 = New System.Windows.Forms.TextBox()
        Me.ntb1_1_4 = New System.Windows.Forms.TextBox()
        Me.ntb2_2_1 = New System.Windows.Forms.TextBox()
        Me.ntb2_1_4 = New System.Windows.Forms.TextBox()
        Me.ntb2_2_4 = New System.Windows.Forms.TextBox()
        Me.ntb1_1_3 = New System.Windows.Forms.TextBox()
        Me.ntb2_1_3 = New System.Windows.Forms.TextBox()
        Me.ntb1_1_2 = New System.Windows.Forms.TextBox()
        Me.lnklbl10 = New EvsaTia.MyLinkLabel()
        Me.chkI3 = New System.Windows.Forms.CheckBox()
        Me.ntb2_2_5 = New System.Windows.Forms.TextBox()
        Me.ntb2_1_5 = New System.Windows.Forms.TextBox()
        Me.ntb12_5_5 = New System.Windows.Forms.TextBox()
        Me.ntb1_1_1 = New System.Windows.Forms.TextBox()
        Me.ntb12_5_4 = New System.Windows.Forms.TextBox()
        Me.ntb12_5_3 = New System.Windows.Forms.TextBox()
        Me.ntb12_5_2 = New System.Windows.Forms.TextBox()
        Me.ntb12_5_0 = New System.Windows.Forms.TextBox()
        Me.ntb2_1_1 = New System.Windows.Forms.TextBox()
        Me.ntb12_3_0 = New System.Windows.Forms.TextBox()
        Me.ntb12_2_0 = New System.Windows.Forms.TextBox()
        Me.ntb12_5_1 = New System.Windows.Forms.TextBox()
        Me.ntb12_4_2 = New System.Windows.Forms.TextBox()
        Me.ntb12_4_4 = New System.Windows.Forms.TextBox()
        Me.ntb12_4_3 = New System.Windows.Forms.TextBox()
        Me.ntb12_4_1 = New System.Windows.Forms.TextBox()
        Me.ntb12_3_3 = New System.Windows.Forms.TextBox()
        Me.ntb12_1_0 = New System.Windows.Forms.TextBox()
        Me.lnklbl23 = New EvsaTia.MyLinkLabel()
        Me.ntb12_3_4 = New System.Windows.Forms.TextBox()
        Me.ntb12_3_2 = New System.Windows.Forms.TextBox()
        Me.lnklbl21 = New EvsaTia.MyLinkLabel()
        Me.ntb12_3_5 = New System.Windows.Forms.TextBox()
        Me.chkI2 = New System.Windows.Forms.CheckBox()
        Me.ntb12_2_2 = New System.Windows.Forms.TextBox()
        Me.ntb12_4_5 = New System.Windows.Forms.TextBox()
        Me.lnklblJ13 = New EvsaTia.MyLinkLabel()
        Me.lnklbl25 = New EvsaTia.MyLinkLabel()
        Me.lnklblJ12 = New EvsaTia.MyLinkLabel()
        Me.ntb12_1_4 = New System.Windows.Forms.TextBox()
        Me.ntb12_3_1 = New System.Windows.Forms.TextBox()
        Me.ntb12_1_3 = New System.Windows.Forms.TextBox()
        Me.lnklblJ11 = New EvsaTia.MyLinkLabel()
        Me.lnklbl43 = New EvsaTia.MyLinkLabel()
        Me.ntb12_2_3 = New System.Windows.Forms.TextBox()
        Me.ntb12_2_4 = New System.Windows.Forms.TextBox()
        Me.lnklbl42 = New EvsaTia.MyLinkLabel()
        Me.lnklbl41 = New EvsaTia.MyLinkLabel()
        Me.lnklblJ14 = New EvsaTia.MyLinkLabel()
        Me.lblPeriodI = New System.Windows.Forms.Label()
        Me.lblSixthI = New System.Windows.Forms.Label()
        Me.lblSecondI = New System.Windows.Forms.Label()
        Me.lblFifthI = New System.Windows.Forms.Label()
        Me.lblFirstI = New System.Windows.Forms.Label()
        Me.ntb12_2_5 = New System.Windows.Forms.TextBox()
        Me.lblFourthI = New System.Windows.Forms.Label()
        Me.ntb12_1_5 = New System.Windows.Forms.TextBox()
        Me.chkPartIDesc = New System.Windows.Forms.CheckBox()
        Me.ntb12_1_1 = New System.Windows.Forms.TextBox()
        Me.lblThirdI = New System.Windows.Forms.Label()
        Me.chkPartI = New System.Windows.Forms.CheckBox()
        Me.cmbExcemptedExcisableGoods = New MouseWheelLessCombo()
        Me.cmbMaintainingSepAcc = New MouseWheelLessCombo()
        Me.cmbPayingAmntEqualTo6Perc = New MouseWheelLessCombo()
        Me.cmbPayingAmntEqualToCenvat = New MouseWheelLessCombo()
        Me.cmbCenvatMainainSepAcc = New MouseWheelLessCombo()
        Me.cmbExcemptedOrNonTaxable = New MouseWheelLessCombo()
        Me.lnklbl22 = New EvsaTia.MyLinkLabel()
        Me.lnklbl24 = New EvsaTia.MyLinkLabel()
        Me.ntb12_1_2 = New System.Windows.Forms.TextBox()
        Me.ntb12_2_1 = New System.Windows.Forms.TextBox()
        Me.ntb12_4_0 = New System.Windows.Forms.TextBox()
        Me.chkI3Details = New System.Windows.Forms.CheckBox()
        Me.ntb1_1_0 = New System.Windows.Forms.TextBox()
        Me.lnklbl20 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3123 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3122 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3121 = New EvsaTia.MyLinkLabel()
        Me.ntb2_3_2 = New System.Windows.Forms.TextBox()
        Me.ntb2_5_1 = New System.Windows.Forms.TextBox()
        Me.ntb2_6_4 = New System.Windows.Forms.TextBox()
        Me.ntb3_6_2 = New System.Windows.Forms.TextBox()
        Me.ntbi1_1_4 = New System.Windows.Forms.TextBox()
        Me.ntbi2_5_3 = New System.Windows.Forms.TextBox()
        Me.lnklbl322 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3221 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3222 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3223 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3224 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3225 = New EvsaTia.MyLinkLabel()
        Me.ntbi2_6_2 = New System.Windows.Forms.TextBox()
        Me.ntbi2_7_3 = New System.Windows.Forms.TextBox()
        Me.ntbi3_2_5 = New System.Windows.Forms.TextBox()
        Me.ntbi3_2_1 = New System.Windows.Forms.TextBox()
        Me.ntbi3_4_1 = New System.Windows.Forms.TextBox()
        Me.lnklbl324 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3235 = New EvsaTia.MyLinkLabel()
        Me.ntbi3_5_2 = New System.Windows.Forms.TextBox()
        Me.ntbj2_2_4 = New System.Windows.Forms.TextBox()
        Me.ntbj2_4_3 = New System.Windows.Forms.TextBox()
        Me.ntbj2_4_5 = New System.Windows.Forms.TextBox()
        Me.ntbj2_5_0 = New System.Windows.Forms.TextBox()
        Me.lnklbl3331 = New EvsaTia.MyLinkLabel()
        Me.lnklbl3336 = New EvsaTia.MyLinkLabel()
        Me.ntbj3_1_0 = New System.Windows.Forms.TextBox()
        Me.ntbj3_1_1 = New System.Windows.Forms.TextBox()
        Me.ntbj3_1_2 = New System.Windows.Forms.TextBox()
        Me.ntbj3_1_3 = New System.Windows.Forms.TextBox()
        Me.ntbj3_1_4 = New System.Windows.Forms.TextBox()
        Me.ntbj3_1_5 = New System.Windows.Forms.TextBox()
        Me.ntbj3_2_5 = New System.Windows.Forms.TextBox()
        Me.ntbj3_2_4 = New System.Windows.Forms.TextBox()
        Me.ntbj3_2_3 = New System.Windows.Forms.TextBox()
        Me.ntbj3_2_2 = New System.Windows.Forms.TextBox()
        Me.ntbj3_2_1 = New System.Windows.Forms.TextBox()
        Me.ntbj3_2_0 = New System.Windows.Forms.TextBox()
        Me.ntbj3_3_0 = New System.Windows.Forms.TextBox()
        Me.ntbj3_3_1 = New System.Windows.Forms.TextBox()
        Me.ntbj3_3_2 = New System.Windows.Forms.TextBox()
        Me.ntbj3_3_3 = New System.Windows.Forms.TextBox()
        Me.ntbj3_3_4 = New System.Windows.Forms.TextBox()
        Me.ntbj3_3_5 = New System.Windows.Forms.TextBox()
        Me.ntbj3_4_0 = New System.Windows.Forms.TextBox()
        Me.ntbj3_4_1 = New System.Windows.Forms.TextBox()
        Me.ntbj3_4_2 = New System.Windows.Forms.TextBox()
        Me.ntbj3_4_3 = New System.Windows.Forms.TextBox()
        Me.ntbj3_4_4 = New System.Windows.Forms.TextBox()
        Me.ntbj3_4_5 = New System.Windows.Forms.TextBox()
        Me.ntbj3_5_0 = New System.Windows.Forms.TextBox()
        Me.ntbj3_5_1 = New System.Windows.Forms.TextBox()
        Me.ntbj3_5_2 = New System.Windows.Forms.TextBox()
        Me.ntbj3_5_3 = New System.Windows.Forms.TextBox()
        Me.ntbj3_5_4 = New System.Windows.Forms.TextBox()
        Me.ntbj3_5_5 = New System.Windows.Forms.TextBox()
        Me.ntbj4_5 = New System.Windows.Forms.TextBox()
        Me.ntbj4_4 = New System.Windows.Forms.TextBox()
        Me.ntbj4_3 = New System.Windows.Forms.TextBox()
        Me.ntbj4_2 = New System.Windows.Forms.TextBox()
        Me.ntbj4_1 = New System.Windows.Forms.TextBox()
        Me.ntbj4_0 = New System.Windows.Forms.TextBox()
        Me.ntbi4_4 = New System.Windows.Forms.TextBox()
        Me.TabPageJ = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanelJ = New System.Windows.Forms.TableLayoutPanel()
        Me.ntb25_5 = New System.Windows.Forms.TextBox()
        Me.ntb25_4 = New System.Windows.Forms.TextBox()
        Me.ntb25_3 = New System.Windows.Forms.TextBox()
        Me.ntb25_2 = New System.Windows.Forms.TextBox()
        Me.ntb25_1 = New System.Windows.Forms.TextBox()
        Me.ntb25_0 = New System.Windows.Forms.TextBox()
        Me.lnklbl1025 = New EvsaTia.MyLinkLabel()
        Me.ntb35_5 = New System.Windows.Forms.TextBox()
        Me.ntb35_4 = New System.Windows.Forms.TextBox()
        Me.ntb35_3 = New System.Windows.Forms.TextBox()
        Me.ntb35_2 = New System.Windows.Forms.TextBox()
        Me.ntb35_1 = New System.Windows.Forms.TextBox()
        Me.ntb35_0 = New System.Windows.Forms.TextBox()
        Me.lnklblJ35 = New EvsaTia.MyLinkLabel()
        Me.ntb34_1 = New System.Windows.Forms.TextBox()
        Me.ntb34_0 = New System.Windows.Forms.TextBox()
        Me.ntb33_1 = New System.Windows.Forms.TextBox()
        Me.ntb34_5 = New System.Windows.Forms.TextBox()
        Me.ntb34_4 = New System.Windows.Forms.TextBox()
        Me.ntb34_2 = New System.Windows.Forms.TextBox()
        Me.ntb34_3 = New System.Windows.Forms.TextBox()
        Me.ntb33_0 = New System.Windows.Forms.TextBox()
        Me.lnklblJ34 = New EvsaTia.MyLinkLabel()
        Me.lnklblJ33 = New EvsaTia.MyLinkLabel()
        Me.lnklblJ32 = New EvsaTia.MyLinkLabel()
        Me.lnklblJ31 = New EvsaTia.MyLinkLabel()
        Me.ntb32_0 = New System.Windows.Forms.TextBox()
        Me.ntb33_3 = New System.Windows.Forms.TextBox()
        Me.ntb31_0 = New System.Windows.Forms.TextBox()
        Me.ntb33_5 = New System.Windows.Forms.TextBox()
        Me.ntb33_4 = New System.Windows.Forms.TextBox()
        Me.ntb32_1 = New System.Windows.Forms.TextBox()
        Me.ntb31_1 = New System.Windows.Forms.TextBox()
        Me.chkJ3 = New System.Windows.Forms.CheckBox()
        Me.lnklbl1024 = New EvsaTia.MyLinkLabel()
        Me.ntb33_2 = New System.Windows.Forms.TextBox()
        Me.ntb24_0 = New System.Windows.Forms.TextBox()
        Me.ntb23_1 = New System.Windows.Forms.TextBox()
        Me.ntb24_1 = New System.Windows.Forms.TextBox()
        Me.ntb23_0 = New System.Windows.Forms.TextBox()
        Me.lnklbl1023 = New EvsaTia.MyLinkLabel()
        Me.lnklbl1022 = New EvsaTia.MyLinkLabel()
        Me.lnklbl1021 = New EvsaTia.MyLinkLabel()
        Me.ntb32_4 = New System.Windows.Forms.TextBox()
        Me.ntb31_5 = New System.Windows.Forms.TextBox()
        Me.ntb32_2 = New System.Windows.Forms.TextBox()
        Me.ntb22_0 = New System.Windows.Forms.TextBox()
        Me.ntb32_3 = New System.Windows.Forms.TextBox()
        Me.ntb24_2 = New System.Windows.Forms.TextBox()
        Me.ntb23_3 = New System.Windows.Forms.TextBox()
        Me.ntb24_3 = New System.Windows.Forms.TextBox()
        Me.ntb31_4 = New System.Windows.Forms.TextBox()
        Me.ntb21_0 = New System.Windows.Forms.TextBox()
        Me.ntb31_3 = New System.Windows.Forms.TextBox()
        Me.ntb32_5 = New System.Windows.Forms.TextBox()
        Me.ntb24_4 = New System.Windows.Forms.TextBox()
        Me.ntb31_2 = New System.Windows.Forms.TextBox()
        Me.ntb22_1 = New System.Windows.Forms.TextBox()
        Me.ntb24_5 = New System.Windows.Forms.TextBox()
        Me.ntb23_2 = New System.Windows.Forms.TextBox()
        Me.ntb23_5 = New System.Windows.Forms.TextBox()
        Me.ntb21_1 = New System.Windows.Forms.TextBox()
        Me.ntb23_4 = New System.Windows.Forms.TextBox()
        Me.chkJ2 = New System.Windows.Forms.CheckBox()
        Me.ntb15_5 = New System.Windows.Forms.TextBox()
        Me.ntb15_4 = New System.Windows.Forms.TextBox()
        Me.ntb15_3 = New System.Windows.Forms.TextBox()
        Me.ntb15_2 = New System.Windows.Forms.TextBox()
        Me.ntb15_1 = New System.Windows.Forms.TextBox()
        Me.ntb15_0 = New System.Windows.Forms.TextBox()
        Me.lnklbl15 = New EvsaTia.MyLinkLabel()
        Me.ntb14_5 = New System.Windows.Forms.TextBox()
        Me.ntb22_4 = New System.Windows.Forms.TextBox()
        Me.ntb21_5 = New System.Windows.Forms.TextBox()
        Me.ntb22_2 = New System.Windows.Forms.TextBox()
        Me.ntb22_3 = New System.Windows.Forms.TextBox()
        Me.ntb14_2 = New System.Windows.Forms.TextBox()
        Me.ntb14_1 = New System.Windows.Forms.TextBox()
        Me.ntb22_5 = New System.Windows.Forms.TextBox()
        Me.ntb14_3 = New System.Windows.Forms.TextBox()
        Me.ntb14_0 = New System.Windows.Forms.TextBox()
        Me.ntb21_4 = New System.Windows.Forms.TextBox()
        Me.ntb13_1 = New System.Windows.Forms.TextBox()
        Me.ntb13_0 = New System.Windows.Forms.TextBox()
        Me.ntb21_3 = New System.Windows.Forms.TextBox()
        Me.lnklbl14 = New EvsaTia.MyLinkLabel()
        Me.lnklbl13 = New EvsaTia.MyLinkLabel()
        Me.ntb13_3 = New System.Windows.Forms.TextBox()
        Me.ntb21_2 = New System.Windows.Forms.TextBox()
        Me.ntb13_5 = New System.Windows.Forms.TextBox()
        Me.ntb13_4 = New System.Windows.Forms.TextBox()
        Me.lnklbl12 = New EvsaTia.MyLinkLabel()
        Me.lnklbl11 = New EvsaTia.MyLinkLabel()
        Me.ntb13_2 = New System.Windows.Forms.TextBox()
        Me.ntb12_0 = New System.Windows.Forms.TextBox()
        Me.ntb11_0 = New System.Windows.Forms.TextBox()
        Me.ntb12_1 = New System.Windows.Forms.TextBox()
        Me.ntb11_1 = New System.Windows.Forms.TextBox()
        Me.lblPeriodJ = New System.Windows.Forms.Label()
        Me.lblSixthJ = New System.Windows.Forms.Label()
        Me.lblSecondJ = New System.Windows.Forms.Label()
        Me.lblFifthJ = New System.Windows.Forms.Label()
        Me.lblFirstJ = New System.Windows.Forms.Label()
        Me.lblFourthJ = New System.Windows.Forms.Label()
        Me.ntb12_4 = New System.Windows.Forms.TextBox()
        Me.ntb11_5 = New System.Windows.Forms.TextBox()
        Me.chkPartJesc = New System.Windows.Forms.CheckBox()
        Me.ntb12_2 = New System.Windows.Forms.TextBox()
        Me.lblThirdJ = New System.Windows.Forms.Label()
        Me.ntb12_3 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ntb11_2 = New System.Windows.Forms.TextBox()
        Me.ntb11_3 = New System.Windows.Forms.TextBox()
        Me.ntb11_4 = New System.Windows.Forms.TextBox()
        Me.ntb12_5 = New System.Windows.Forms.TextBox()
        Me.ntb14_4 = New System.Windows.Forms.TextBox()
        Me.TabPageK = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanelK = New System.Windows.Forms.TableLayoutPanel()
        Me.lnklblSTRP = New EvsaTia.MyLinkLabel()
        Me.lnklblA = New EvsaTia.MyLinkLabel()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.LinkLabel3 = New EvsaTia.MyLinkLabel()
        Me.LinkLabel1 = New EvsaTia.MyLinkLabel()
        Me.txtPlace = New System.Windows.Forms.TextBox()
        Me.chkE = New System.Windows.Forms.CheckBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.chkD = New System.Windows.Forms.CheckBox()
        Me.chkC = New System.Windows.Forms.CheckBox()
        Me.chkB = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.chkA = New System.Windows.Forms.CheckBox()
        Me.LinkLabel2 = New EvsaTia.MyLinkLabel()
        Me.txtIDNo = New System.Windows.Forms.TextBox()
        Me.txtNameSTRP = New System.Windows.Forms.TextBox()
        Me.ToolStripRight = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLeft = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanelButtons.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageA1.SuspendLayout()
        Me.TableLayoutPanelA1.SuspendLayout()
        CType(Me.dgvService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageA2.SuspendLayout()
        Me.TableLayoutPanelA2.SuspendLayout()
        CType(Me.dgvProvisionalAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAbatementNotifications, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvExcemptionNotifications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageB1.SuspendLayout()
        Me.TableLayoutPanelB1.SuspendLayout()
        CType(Me.dgvSpecificRateB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelB112.SuspendLayout()
        CType(Me.dgvAdvaloremRateB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageB2.SuspendLayout()
        Me.TableLayoutPanelB2.SuspendLayout()
        Me.TableLayoutPanelB212.SuspendLayout()
        CType(Me.dgvSpecificRateB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAdvaloremRateB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageC.SuspendLayout()
        Me.TableLayoutPanelC.SuspendLayout()
        CType(Me.dgvC4Challans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDEF.SuspendLayout()
        Me.TableLayoutPanelDEF.SuspendLayout()
        Me.TabPageG.SuspendLayout()
        Me.TableLayoutPanelG.SuspendLayout()
        Me.tlpPartGOtherAmounts.SuspendLayout()
        Me.tlpInterest.SuspendLayout()
        Me.tlpPenalty.SuspendLayout()
        Me.tlpLateFee.SuspendLayout()
        Me.TabPageH.SuspendLayout()
        Me.TableLayoutPanelH.SuspendLayout()
        CType(Me.dgvHChallan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageI.SuspendLayout()
        Me.TableLayoutPanelI.SuspendLayout()
        Me.tlp3334.SuspendLayout()
        Me.tlp3326.SuspendLayout()
        Me.tlp3234.SuspendLayout()
        Me.tlp3226.SuspendLayout()
        Me.tlp3_1_3_8.SuspendLayout()
        Me.tlp3_1_2_6.SuspendLayout()
        Me.TabPageJ.SuspendLayout()
        Me.TableLayoutPanelJ.SuspendLayout()
        Me.TabPageK.SuspendLayout()
        Me.TableLayoutPanelK.SuspendLayout()
        Me.ToolStripRight.SuspendLayout()
        Me.ToolStripLeft.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelButtons
        '
        Me.TableLayoutPanelButtons.ColumnCount = 5
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnNext, 3, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnValidate, 2, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnBack, 1, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.TabControl1, 1, 0)
        Me.TableLayoutPanelButtons.Controls.Add(Me.ToolStripRight, 4, 1)
        Me.TableLayoutPanelButtons.Controls.Add(Me.ToolStripLeft, 0, 1)
        Me.TableLayoutPanelButtons.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanelButtons.Name = "TableLayoutPanelButtons"
        Me.TableLayoutPanelButtons.RowCount = 4
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelButtons.Size = New System.Drawing.Size(1000, 500)
        Me.TableLayoutPanelButtons.TabIndex = 2
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(570, 447)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(128, 30)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "&NEXT"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnValidate
        '
        Me.btnValidate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnValidate.Location = New System.Drawing.Point(436, 447)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(128, 30)
        Me.btnValidate.TabIndex = 2
        Me.btnValidate.Text = "&Validate"
        Me.btnValidate.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.Location = New System.Drawing.Point(302, 447)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(128, 30)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "&BACK"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TableLayoutPanelButtons.SetColumnSpan(Me.TabControl1, 3)
        Me.TabControl1.Controls.Add(Me.TabPageA1)
        Me.TabControl1.Controls.Add(Me.TabPageA2)
        Me.TabControl1.Controls.Add(Me.TabPageB1)
        Me.TabControl1.Controls.Add(Me.TabPageB2)
        Me.TabControl1.Controls.Add(Me.TabPageC)
        Me.TabControl1.Controls.Add(Me.TabPageDEF)
        Me.TabControl1.Controls.Add(Me.TabPageG)
        Me.TabControl1.Controls.Add(Me.TabPageH)
        Me.TabControl1.Controls.Add(Me.TabPageI)
        Me.TabControl1.Controls.Add(Me.TabPageJ)
        Me.TabControl1.Controls.Add(Me.TabPageK)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(27, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TableLayoutPanelButtons.SetRowSpan(Me.TabControl1, 2)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(946, 438)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageA1
        '
        Me.TabPageA1.AutoScroll = True
        Me.TabPageA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageA1.Controls.Add(Me.TableLayoutPanelA1)
        Me.TabPageA1.Location = New System.Drawing.Point(4, 25)
        Me.TabPageA1.Name = "TabPageA1"
        Me.TabPageA1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageA1.Size = New System.Drawing.Size(938, 409)
        Me.TabPageA1.TabIndex = 0
        Me.TabPageA1.Text = "A1"
        Me.TabPageA1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelA1
        '
        Me.TableLayoutPanelA1.AutoSize = True
        Me.TableLayoutPanelA1.ColumnCount = 2
        Me.TableLayoutPanelA1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelA1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelA1.Controls.Add(Me.chkServices, 0, 11)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbConstitution, 1, 10)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtPremisesCode, 1, 9)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtTaxPayerUnit, 1, 8)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbLargeTaxPayer, 1, 7)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbReturnPeriod, 1, 6)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtFinancialYear, 1, 5)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtAssesseeName, 1, 4)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtSTCNo, 1, 3)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbReturnType, 1, 2)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl8, 0, 10)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl7, 0, 9)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl6_2, 0, 8)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl6, 0, 7)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl5, 0, 6)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl4, 0, 5)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl3, 0, 4)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl2, 0, 3)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl1, 0, 2)
        Me.TableLayoutPanelA1.Controls.Add(Me.chkPartA, 0, 1)
        Me.TableLayoutPanelA1.Controls.Add(Me.chkFormST3, 0, 0)
        Me.TableLayoutPanelA1.Controls.Add(Me.dgvService, 0, 12)
        Me.TableLayoutPanelA1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelA1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelA1.Name = "TableLayoutPanelA1"
        Me.TableLayoutPanelA1.RowCount = 14
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelA1.Size = New System.Drawing.Size(930, 385)
        Me.TableLayoutPanelA1.TabIndex = 0
        '
        'chkServices
        '
        Me.chkServices.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkServices.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkServices.AutoCheck = False
        Me.chkServices.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA1.SetColumnSpan(Me.chkServices, 2)
        Me.chkServices.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkServices.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServices.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkServices.Location = New System.Drawing.Point(0, 320)
        Me.chkServices.Margin = New System.Windows.Forms.Padding(0)
        Me.chkServices.Name = "chkServices"
        Me.chkServices.Size = New System.Drawing.Size(930, 25)
        Me.chkServices.TabIndex = 20
        Me.chkServices.TabStop = False
        Me.chkServices.Text = "Taxable &Service(s) for which tax is being paid"
        Me.chkServices.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkServices.UseVisualStyleBackColor = False
        '
        'cmbConstitution
        '
        Me.cmbConstitution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbConstitution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConstitution.Enabled = False
        Me.cmbConstitution.FormattingEnabled = True
        Me.cmbConstitution.Location = New System.Drawing.Point(468, 296)
        Me.cmbConstitution.Name = "cmbConstitution"
        Me.cmbConstitution.Size = New System.Drawing.Size(459, 21)
        Me.cmbConstitution.TabIndex = 19
        '
        'txtPremisesCode
        '
        Me.txtPremisesCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPremisesCode.Location = New System.Drawing.Point(468, 270)
        Me.txtPremisesCode.Name = "txtPremisesCode"
        Me.txtPremisesCode.ReadOnly = True
        Me.txtPremisesCode.Size = New System.Drawing.Size(459, 20)
        Me.txtPremisesCode.TabIndex = 17
        '
        'txtTaxPayerUnit
        '
        Me.txtTaxPayerUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTaxPayerUnit.Location = New System.Drawing.Point(468, 244)
        Me.txtTaxPayerUnit.Name = "txtTaxPayerUnit"
        Me.txtTaxPayerUnit.ReadOnly = True
        Me.txtTaxPayerUnit.Size = New System.Drawing.Size(459, 20)
        Me.txtTaxPayerUnit.TabIndex = 15
        '
        'cmbLargeTaxPayer
        '
        Me.cmbLargeTaxPayer.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbLargeTaxPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLargeTaxPayer.Enabled = False
        Me.cmbLargeTaxPayer.FormattingEnabled = True
        Me.cmbLargeTaxPayer.Location = New System.Drawing.Point(468, 217)
        Me.cmbLargeTaxPayer.Name = "cmbLargeTaxPayer"
        Me.cmbLargeTaxPayer.Size = New System.Drawing.Size(459, 21)
        Me.cmbLargeTaxPayer.TabIndex = 13
        '
        'cmbReturnPeriod
        '
        Me.cmbReturnPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReturnPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReturnPeriod.Enabled = False
        Me.cmbReturnPeriod.FormattingEnabled = True
        Me.cmbReturnPeriod.Location = New System.Drawing.Point(468, 190)
        Me.cmbReturnPeriod.Name = "cmbReturnPeriod"
        Me.cmbReturnPeriod.Size = New System.Drawing.Size(459, 21)
        Me.cmbReturnPeriod.TabIndex = 11
        '
        'txtFinancialYear
        '
        Me.txtFinancialYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFinancialYear.Location = New System.Drawing.Point(468, 164)
        Me.txtFinancialYear.Name = "txtFinancialYear"
        Me.txtFinancialYear.Size = New System.Drawing.Size(459, 20)
        Me.txtFinancialYear.TabIndex = 9
        Me.txtFinancialYear.Text = "2012-2013"
        '
        'txtAssesseeName
        '
        Me.txtAssesseeName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAssesseeName.Location = New System.Drawing.Point(468, 138)
        Me.txtAssesseeName.Name = "txtAssesseeName"
        Me.txtAssesseeName.ReadOnly = True
        Me.txtAssesseeName.Size = New System.Drawing.Size(459, 20)
        Me.txtAssesseeName.TabIndex = 7
        '
        'txtSTCNo
        '
        Me.txtSTCNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSTCNo.Location = New System.Drawing.Point(468, 112)
        Me.txtSTCNo.Name = "txtSTCNo"
        Me.txtSTCNo.ReadOnly = True
        Me.txtSTCNo.Size = New System.Drawing.Size(459, 20)
        Me.txtSTCNo.TabIndex = 5
        '
        'cmbReturnType
        '
        Me.cmbReturnType.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReturnType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReturnType.FormattingEnabled = True
        Me.cmbReturnType.Location = New System.Drawing.Point(468, 85)
        Me.cmbReturnType.Name = "cmbReturnType"
        Me.cmbReturnType.Size = New System.Drawing.Size(459, 21)
        Me.cmbReturnType.TabIndex = 3
        '
        'lnklbl8
        '
        Me.lnklbl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl8.AutoSize = True
        Me.lnklbl8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl8.Location = New System.Drawing.Point(3, 298)
        Me.lnklbl8.Name = "lnklbl8"
        Me.lnklbl8.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl8.TabIndex = 18
        Me.lnklbl8.Text = "A8 Constitution of the Assessee"
        Me.lnklbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl8.UseCompatibleTextRendering = True
        '
        'lnklbl7
        '
        Me.lnklbl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl7.AutoSize = True
        Me.lnklbl7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl7.Location = New System.Drawing.Point(3, 271)
        Me.lnklbl7.Name = "lnklbl7"
        Me.lnklbl7.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl7.TabIndex = 16
        Me.lnklbl7.Text = "A7 Premises Code Number"
        Me.lnklbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl7.UseCompatibleTextRendering = True
        '
        'lnklbl6_2
        '
        Me.lnklbl6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl6_2.AutoSize = True
        Me.lnklbl6_2.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl6_2.Location = New System.Drawing.Point(3, 245)
        Me.lnklbl6_2.Name = "lnklbl6_2"
        Me.lnklbl6_2.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl6_2.TabIndex = 14
        Me.lnklbl6_2.Text = "A 6.2 Name of Large Taxpayer Unit opted for"
        Me.lnklbl6_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl6_2.UseCompatibleTextRendering = True
        '
        'lnklbl6
        '
        Me.lnklbl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl6.AutoSize = True
        Me.lnklbl6.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl6.Location = New System.Drawing.Point(3, 219)
        Me.lnklbl6.Name = "lnklbl6"
        Me.lnklbl6.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl6.TabIndex = 12
        Me.lnklbl6.Text = "A 6.1 Has the Assessee opted to operate as  'Large Taxpayer'"
        Me.lnklbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl6.UseCompatibleTextRendering = True
        '
        'lnklbl5
        '
        Me.lnklbl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl5.AutoSize = True
        Me.lnklbl5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl5.Location = New System.Drawing.Point(3, 192)
        Me.lnklbl5.Name = "lnklbl5"
        Me.lnklbl5.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl5.TabIndex = 10
        Me.lnklbl5.Text = "A5 Return for the &Period"
        Me.lnklbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl5.UseCompatibleTextRendering = True
        '
        'lnklbl4
        '
        Me.lnklbl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl4.AutoSize = True
        Me.lnklbl4.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl4.Location = New System.Drawing.Point(3, 165)
        Me.lnklbl4.Name = "lnklbl4"
        Me.lnklbl4.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl4.TabIndex = 8
        Me.lnklbl4.Text = "A4 Financial &Year"
        Me.lnklbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl4.UseCompatibleTextRendering = True
        '
        'lnklbl3
        '
        Me.lnklbl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3.AutoSize = True
        Me.lnklbl3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl3.Location = New System.Drawing.Point(3, 139)
        Me.lnklbl3.Name = "lnklbl3"
        Me.lnklbl3.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl3.TabIndex = 6
        Me.lnklbl3.Text = "A3 Name of &Assessee"
        Me.lnklbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl3.UseCompatibleTextRendering = True
        '
        'lnklbl2
        '
        Me.lnklbl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl2.AutoSize = True
        Me.lnklbl2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl2.Location = New System.Drawing.Point(3, 113)
        Me.lnklbl2.Name = "lnklbl2"
        Me.lnklbl2.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl2.TabIndex = 4
        Me.lnklbl2.Text = "A2 &STC Number"
        Me.lnklbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl2.UseCompatibleTextRendering = True
        '
        'lnklbl1
        '
        Me.lnklbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1.AutoSize = True
        Me.lnklbl1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl1.Location = New System.Drawing.Point(3, 87)
        Me.lnklbl1.Name = "lnklbl1"
        Me.lnklbl1.Size = New System.Drawing.Size(459, 17)
        Me.lnklbl1.TabIndex = 2
        Me.lnklbl1.Text = "A1 Retutn Type"
        Me.lnklbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl1.UseCompatibleTextRendering = True
        '
        'chkPartA
        '
        Me.chkPartA.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartA.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartA.AutoCheck = False
        Me.chkPartA.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA1.SetColumnSpan(Me.chkPartA, 2)
        Me.chkPartA.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartA.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartA.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartA.Location = New System.Drawing.Point(0, 57)
        Me.chkPartA.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartA.Name = "chkPartA"
        Me.chkPartA.Size = New System.Drawing.Size(930, 25)
        Me.chkPartA.TabIndex = 1
        Me.chkPartA.TabStop = False
        Me.chkPartA.Text = "PART A : GENERAL INFORMATION"
        Me.chkPartA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartA.UseVisualStyleBackColor = False
        '
        'chkFormST3
        '
        Me.chkFormST3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFormST3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkFormST3.AutoCheck = False
        Me.chkFormST3.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA1.SetColumnSpan(Me.chkFormST3, 2)
        Me.chkFormST3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkFormST3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFormST3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkFormST3.Location = New System.Drawing.Point(0, 0)
        Me.chkFormST3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkFormST3.Name = "chkFormST3"
        Me.chkFormST3.Size = New System.Drawing.Size(930, 57)
        Me.chkFormST3.TabIndex = 0
        Me.chkFormST3.TabStop = False
        Me.chkFormST3.Text = "Form ST-3 " & Global.Microsoft.VisualBasic.ChrW(10) & "(Return under Section 70 of the Finance Act, 1994 read with Rule 7 of Ser" & _
            "vice Tax Rules, 1994)" & Global.Microsoft.VisualBasic.ChrW(10) & "(Please see the Instructions carefully before filling " & _
            "the Form)"
        Me.chkFormST3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFormST3.UseVisualStyleBackColor = False
        '
        'dgvService
        '
        Me.dgvService.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvService.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvService.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvService.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA1.SetColumnSpan(Me.dgvService, 2)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvService.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvService.Location = New System.Drawing.Point(3, 348)
        Me.dgvService.Name = "dgvService"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvService.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvService.Size = New System.Drawing.Size(924, 34)
        Me.dgvService.TabIndex = 21
        '
        'TabPageA2
        '
        Me.TabPageA2.AutoScroll = True
        Me.TabPageA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageA2.Controls.Add(Me.TableLayoutPanelA2)
        Me.TabPageA2.Location = New System.Drawing.Point(4, 25)
        Me.TabPageA2.Name = "TabPageA2"
        Me.TabPageA2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageA2.Size = New System.Drawing.Size(938, 409)
        Me.TabPageA2.TabIndex = 1
        Me.TabPageA2.Text = "TabPage2"
        Me.TabPageA2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelA2
        '
        Me.TableLayoutPanelA2.AutoSize = True
        Me.TableLayoutPanelA2.ColumnCount = 5
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelA2.Controls.Add(Me.dgvProvisionalAssessment, 0, 12)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbProvisionallyAssessed, 4, 11)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblProvAssessment, 0, 11)
        Me.TableLayoutPanelA2.Controls.Add(Me.dgvAbatementNotifications, 0, 9)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbAbatement, 4, 8)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblAbatement, 0, 8)
        Me.TableLayoutPanelA2.Controls.Add(Me.dgvExcemptionNotifications, 0, 6)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblExcemption, 0, 5)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbPercRecipientReverseCharge, 4, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbReceiverPartialReverse, 4, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbProviderPartialReverse, 1, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbReceiverUnder68, 4, 1)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbProviderUnder68, 1, 1)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbPercProviderReverseCharge, 1, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblPercRecipientReverseCharge, 3, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbServRecPartRevCharge, 3, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklbl102, 3, 1)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblPercProviderReverseCharge, 0, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklbl103, 0, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklbl101, 0, 1)
        Me.TableLayoutPanelA2.Controls.Add(Me.chkHeaderExcemption, 0, 4)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbExcemption, 4, 5)
        Me.TableLayoutPanelA2.Controls.Add(Me.chkHeaderAbatements, 0, 7)
        Me.TableLayoutPanelA2.Controls.Add(Me.chkHeaderProvisionalAssessment, 0, 10)
        Me.TableLayoutPanelA2.Controls.Add(Me.AServiceMyLinkLabel, 0, 0)
        Me.TableLayoutPanelA2.Controls.Add(Me.AServiceMouseWheelLessCombo, 3, 0)
        Me.TableLayoutPanelA2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelA2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelA2.Name = "TableLayoutPanelA2"
        Me.TableLayoutPanelA2.RowCount = 14
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelA2.Size = New System.Drawing.Size(930, 359)
        Me.TableLayoutPanelA2.TabIndex = 0
        '
        'dgvProvisionalAssessment
        '
        Me.dgvProvisionalAssessment.AllowUserToAddRows = False
        Me.dgvProvisionalAssessment.AllowUserToResizeColumns = False
        Me.dgvProvisionalAssessment.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvProvisionalAssessment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvProvisionalAssessment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProvisionalAssessment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelA2.SetColumnSpan(Me.dgvProvisionalAssessment, 6)
        Me.dgvProvisionalAssessment.Location = New System.Drawing.Point(3, 332)
        Me.dgvProvisionalAssessment.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvProvisionalAssessment.Name = "dgvProvisionalAssessment"
        Me.dgvProvisionalAssessment.Size = New System.Drawing.Size(924, 24)
        Me.dgvProvisionalAssessment.TabIndex = 23
        '
        'cmbProvisionallyAssessed
        '
        Me.cmbProvisionallyAssessed.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbProvisionallyAssessed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProvisionallyAssessed.FormattingEnabled = True
        Me.cmbProvisionallyAssessed.Location = New System.Drawing.Point(800, 308)
        Me.cmbProvisionallyAssessed.Name = "cmbProvisionallyAssessed"
        Me.cmbProvisionallyAssessed.Size = New System.Drawing.Size(127, 21)
        Me.cmbProvisionallyAssessed.TabIndex = 22
    End Sub

End Class
