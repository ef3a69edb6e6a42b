<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGAR7Challan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGAR7Challan))
        ReportDataSource2 = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TableLayoutPanelParams = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBank = New System.Windows.Forms.TextBox()
        Me.txtOrderNo = New System.Windows.Forms.TextBox()
        Me.LabelLine1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSTCode = New System.Windows.Forms.TextBox()
        Me.txtEduCode = New System.Windows.Forms.TextBox()
        Me.txtSHECode = New System.Windows.Forms.TextBox()
        Me.txtIntCode = New System.Windows.Forms.TextBox()
        Me.txtPenCode = New System.Windows.Forms.TextBox()
        Me.nudSTAmt = New System.Windows.Forms.NumericUpDown()
        Me.nudEduAmt = New System.Windows.Forms.NumericUpDown()
        Me.nudSHEAmt = New System.Windows.Forms.NumericUpDown()
        Me.nudIntAmt = New System.Windows.Forms.NumericUpDown()
        Me.nudPenAmt = New System.Windows.Forms.NumericUpDown()
        Me.nudTotal = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1Line0 = New System.Windows.Forms.Label()
        Me.dtpDrawDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1Line3 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.txtAmtWords = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkEditWords = New System.Windows.Forms.CheckBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblService = New System.Windows.Forms.TextBox()
        Me.nudSbcAmt = New System.Windows.Forms.NumericUpDown()
        Me.txtSBCCode = New System.Windows.Forms.TextBox()
        Me.txtDedCode = New System.Windows.Forms.TextBox()
        Me.nudDedAmt = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtKKCCode = New System.Windows.Forms.TextBox()
        Me.nudKkcAmt = New System.Windows.Forms.NumericUpDown()
        Me.chkChallanParams = New System.Windows.Forms.CheckBox()
        Me.btnGoBack = New System.Windows.Forms.Button()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.clsChallanGAR7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanelParams.SuspendLayout()
        CType(Me.nudSTAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEduAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSHEAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIntAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPenAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSbcAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDedAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudKkcAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clsChallanGAR7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ReportViewer1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanelParams, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.chkChallanParams, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnGoBack, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ReportViewer2, 1, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(703, 533)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSetGAR"
        ReportDataSource1.Value = Me.clsChallanGAR7BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvsaTia.rptGAR7Challan.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(23, 442)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(657, 31)
        Me.ReportViewer1.TabIndex = 3
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'TableLayoutPanelParams
        '
        Me.TableLayoutPanelParams.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelParams.AutoSize = True
        Me.TableLayoutPanelParams.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanelParams.ColumnCount = 6
        Me.TableLayoutPanelParams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelParams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelParams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelParams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelParams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelParams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelParams.Controls.Add(Me.Label1, 0, 12)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label2, 0, 13)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtBank, 2, 12)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtOrderNo, 2, 13)
        Me.TableLayoutPanelParams.Controls.Add(Me.LabelLine1, 0, 11)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label5, 0, 6)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label7, 0, 4)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label8, 0, 3)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtSTCode, 2, 2)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtEduCode, 2, 3)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtSHECode, 2, 4)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtIntCode, 2, 5)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtPenCode, 2, 6)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudSTAmt, 3, 2)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudEduAmt, 3, 3)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudSHEAmt, 3, 4)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudIntAmt, 3, 5)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudPenAmt, 3, 6)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudTotal, 3, 10)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label10, 2, 10)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label1Line0, 0, 1)
        Me.TableLayoutPanelParams.Controls.Add(Me.dtpDrawDate, 4, 13)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label3, 3, 13)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label1Line3, 0, 15)
        Me.TableLayoutPanelParams.Controls.Add(Me.btnRefresh, 4, 16)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtAmtWords, 2, 14)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label11, 0, 14)
        Me.TableLayoutPanelParams.Controls.Add(Me.chkEditWords, 1, 14)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanelParams.Controls.Add(Me.lblService, 1, 0)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudSbcAmt, 3, 8)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtSBCCode, 2, 8)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtDedCode, 2, 7)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudDedAmt, 3, 7)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label13, 0, 7)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label4, 0, 8)
        Me.TableLayoutPanelParams.Controls.Add(Me.Label14, 0, 9)
        Me.TableLayoutPanelParams.Controls.Add(Me.txtKKCCode, 2, 9)
        Me.TableLayoutPanelParams.Controls.Add(Me.nudKkcAmt, 3, 9)
        Me.TableLayoutPanelParams.Location = New System.Drawing.Point(23, 34)
        Me.TableLayoutPanelParams.Name = "TableLayoutPanelParams"
        Me.TableLayoutPanelParams.RowCount = 17
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelParams.Size = New System.Drawing.Size(657, 373)
        Me.TableLayoutPanelParams.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Location = New System.Drawing.Point(3, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(196, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Bank"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Location = New System.Drawing.Point(3, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Cash/Cheque/Draft/Pay Order No."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBank
        '
        Me.txtBank.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanelParams.SetColumnSpan(Me.txtBank, 3)
        Me.txtBank.Location = New System.Drawing.Point(205, 267)
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(380, 20)
        Me.txtBank.TabIndex = 31
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrderNo.Location = New System.Drawing.Point(205, 293)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Size = New System.Drawing.Size(109, 20)
        Me.txtOrderNo.TabIndex = 33
        '
        'LabelLine1
        '
        Me.LabelLine1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLine1.AutoSize = True
        Me.LabelLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanelParams.SetColumnSpan(Me.LabelLine1, 5)
        Me.LabelLine1.Location = New System.Drawing.Point(3, 262)
        Me.LabelLine1.MaximumSize = New System.Drawing.Size(0, 2)
        Me.LabelLine1.MinimumSize = New System.Drawing.Size(0, 2)
        Me.LabelLine1.Name = "LabelLine1"
        Me.LabelLine1.Size = New System.Drawing.Size(582, 2)
        Me.LabelLine1.TabIndex = 29
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Location = New System.Drawing.Point(3, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(196, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Penalty (A/c Code && Amount)"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Location = New System.Drawing.Point(3, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Interest (A/c Code && Amount)"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Location = New System.Drawing.Point(3, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "SHE Cess (A/c Code && Amount)"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Location = New System.Drawing.Point(3, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(196, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Education Cess (A/c Code && Amount)"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Location = New System.Drawing.Point(3, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(196, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Service Tax (A/c Code && Amount)"
        '
        'txtSTCode
        '
        Me.txtSTCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSTCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTCode.Location = New System.Drawing.Point(205, 31)
        Me.txtSTCode.MaxLength = 8
        Me.txtSTCode.Name = "txtSTCode"
        Me.txtSTCode.Size = New System.Drawing.Size(109, 20)
        Me.txtSTCode.TabIndex = 4
        '
        'txtEduCode
        '
        Me.txtEduCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtEduCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEduCode.Location = New System.Drawing.Point(205, 57)
        Me.txtEduCode.MaxLength = 8
        Me.txtEduCode.Name = "txtEduCode"
        Me.txtEduCode.Size = New System.Drawing.Size(109, 20)
        Me.txtEduCode.TabIndex = 7
        '
        'txtSHECode
        '
        Me.txtSHECode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSHECode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSHECode.Location = New System.Drawing.Point(205, 83)
        Me.txtSHECode.MaxLength = 8
        Me.txtSHECode.Name = "txtSHECode"
        Me.txtSHECode.Size = New System.Drawing.Size(109, 20)
        Me.txtSHECode.TabIndex = 10
        '
        'txtIntCode
        '
        Me.txtIntCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtIntCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntCode.Location = New System.Drawing.Point(205, 109)
        Me.txtIntCode.MaxLength = 8
        Me.txtIntCode.Name = "txtIntCode"
        Me.txtIntCode.Size = New System.Drawing.Size(109, 20)
        Me.txtIntCode.TabIndex = 13
        '
        'txtPenCode
        '
        Me.txtPenCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtPenCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPenCode.Location = New System.Drawing.Point(205, 135)
        Me.txtPenCode.MaxLength = 8
        Me.txtPenCode.Name = "txtPenCode"
        Me.txtPenCode.Size = New System.Drawing.Size(109, 20)
        Me.txtPenCode.TabIndex = 16
        '
        'nudSTAmt
        '
        Me.nudSTAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSTAmt.InterceptArrowKeys = False
        Me.nudSTAmt.Location = New System.Drawing.Point(320, 31)
        Me.nudSTAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudSTAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudSTAmt.Name = "nudSTAmt"
        Me.nudSTAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudSTAmt.TabIndex = 5
        Me.nudSTAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSTAmt.ThousandsSeparator = True
        '
        'nudEduAmt
        '
        Me.nudEduAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudEduAmt.InterceptArrowKeys = False
        Me.nudEduAmt.Location = New System.Drawing.Point(320, 57)
        Me.nudEduAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudEduAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudEduAmt.Name = "nudEduAmt"
        Me.nudEduAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudEduAmt.TabIndex = 8
        Me.nudEduAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudEduAmt.ThousandsSeparator = True
        '
        'nudSHEAmt
        '
        Me.nudSHEAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSHEAmt.InterceptArrowKeys = False
        Me.nudSHEAmt.Location = New System.Drawing.Point(320, 83)
        Me.nudSHEAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudSHEAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudSHEAmt.Name = "nudSHEAmt"
        Me.nudSHEAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudSHEAmt.TabIndex = 11
        Me.nudSHEAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSHEAmt.ThousandsSeparator = True
        '
        'nudIntAmt
        '
        Me.nudIntAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudIntAmt.InterceptArrowKeys = False
        Me.nudIntAmt.Location = New System.Drawing.Point(320, 109)
        Me.nudIntAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudIntAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudIntAmt.Name = "nudIntAmt"
        Me.nudIntAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudIntAmt.TabIndex = 14
        Me.nudIntAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudIntAmt.ThousandsSeparator = True
        '
        'nudPenAmt
        '
        Me.nudPenAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudPenAmt.InterceptArrowKeys = False
        Me.nudPenAmt.Location = New System.Drawing.Point(320, 135)
        Me.nudPenAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudPenAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudPenAmt.Name = "nudPenAmt"
        Me.nudPenAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudPenAmt.TabIndex = 17
        Me.nudPenAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPenAmt.ThousandsSeparator = True
        '
        'nudTotal
        '
        Me.nudTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTotal.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudTotal.InterceptArrowKeys = False
        Me.nudTotal.Location = New System.Drawing.Point(320, 239)
        Me.nudTotal.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudTotal.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudTotal.Name = "nudTotal"
        Me.nudTotal.ReadOnly = True
        Me.nudTotal.Size = New System.Drawing.Size(120, 20)
        Me.nudTotal.TabIndex = 28
        Me.nudTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTotal.ThousandsSeparator = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(205, 242)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Toal"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1Line0
        '
        Me.Label1Line0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1Line0.AutoSize = True
        Me.Label1Line0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label1Line0, 5)
        Me.Label1Line0.Location = New System.Drawing.Point(3, 26)
        Me.Label1Line0.MaximumSize = New System.Drawing.Size(0, 2)
        Me.Label1Line0.MinimumSize = New System.Drawing.Size(0, 2)
        Me.Label1Line0.Name = "Label1Line0"
        Me.Label1Line0.Size = New System.Drawing.Size(582, 2)
        Me.Label1Line0.TabIndex = 2
        '
        'dtpDrawDate
        '
        Me.dtpDrawDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.dtpDrawDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpDrawDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDrawDate.Location = New System.Drawing.Point(446, 293)
        Me.dtpDrawDate.Name = "dtpDrawDate"
        Me.dtpDrawDate.Size = New System.Drawing.Size(139, 20)
        Me.dtpDrawDate.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(320, 296)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1Line3
        '
        Me.Label1Line3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1Line3.AutoSize = True
        Me.Label1Line3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label1Line3, 5)
        Me.Label1Line3.Location = New System.Drawing.Point(3, 342)
        Me.Label1Line3.MaximumSize = New System.Drawing.Size(0, 2)
        Me.Label1Line3.MinimumSize = New System.Drawing.Size(0, 2)
        Me.Label1Line3.Name = "Label1Line3"
        Me.Label1Line3.Size = New System.Drawing.Size(582, 2)
        Me.Label1Line3.TabIndex = 39
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnRefresh.Location = New System.Drawing.Point(446, 347)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 40
        Me.btnRefresh.Text = "&Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'txtAmtWords
        '
        Me.txtAmtWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanelParams.SetColumnSpan(Me.txtAmtWords, 3)
        Me.txtAmtWords.Location = New System.Drawing.Point(205, 319)
        Me.txtAmtWords.Name = "txtAmtWords"
        Me.txtAmtWords.ReadOnly = True
        Me.txtAmtWords.Size = New System.Drawing.Size(380, 20)
        Me.txtAmtWords.TabIndex = 38
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 322)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(171, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "In words Rupees"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEditWords
        '
        Me.chkEditWords.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkEditWords.ImageKey = "LockOff.png"
        Me.chkEditWords.ImageList = Me.ImageList1
        Me.chkEditWords.Location = New System.Drawing.Point(177, 316)
        Me.chkEditWords.Margin = New System.Windows.Forms.Padding(0)
        Me.chkEditWords.Name = "chkEditWords"
        Me.chkEditWords.Size = New System.Drawing.Size(25, 26)
        Me.chkEditWords.TabIndex = 37
        Me.chkEditWords.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ShowToggle.png")
        Me.ImageList1.Images.SetKeyName(1, "HideToggle.png")
        Me.ImageList1.Images.SetKeyName(2, "LockOff.png")
        Me.ImageList1.Images.SetKeyName(3, "LockOn.png")
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(171, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Service "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblService
        '
        Me.lblService.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelParams.SetColumnSpan(Me.lblService, 5)
        Me.lblService.Location = New System.Drawing.Point(180, 3)
        Me.lblService.Name = "lblService"
        Me.lblService.ReadOnly = True
        Me.lblService.Size = New System.Drawing.Size(474, 20)
        Me.lblService.TabIndex = 1
        '
        'nudSbcAmt
        '
        Me.nudSbcAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSbcAmt.InterceptArrowKeys = False
        Me.nudSbcAmt.Location = New System.Drawing.Point(320, 187)
        Me.nudSbcAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudSbcAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudSbcAmt.Name = "nudSbcAmt"
        Me.nudSbcAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudSbcAmt.TabIndex = 23
        Me.nudSbcAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSbcAmt.ThousandsSeparator = True
        '
        'txtSBCCode
        '
        Me.txtSBCCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSBCCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSBCCode.Location = New System.Drawing.Point(205, 187)
        Me.txtSBCCode.MaxLength = 8
        Me.txtSBCCode.Name = "txtSBCCode"
        Me.txtSBCCode.Size = New System.Drawing.Size(109, 20)
        Me.txtSBCCode.TabIndex = 22
        '
        'txtDedCode
        '
        Me.txtDedCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtDedCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDedCode.Location = New System.Drawing.Point(205, 161)
        Me.txtDedCode.MaxLength = 8
        Me.txtDedCode.Name = "txtDedCode"
        Me.txtDedCode.Size = New System.Drawing.Size(109, 20)
        Me.txtDedCode.TabIndex = 19
        '
        'nudDedAmt
        '
        Me.nudDedAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudDedAmt.InterceptArrowKeys = False
        Me.nudDedAmt.Location = New System.Drawing.Point(320, 161)
        Me.nudDedAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudDedAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudDedAmt.Name = "nudDedAmt"
        Me.nudDedAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudDedAmt.TabIndex = 20
        Me.nudDedAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudDedAmt.ThousandsSeparator = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Location = New System.Drawing.Point(3, 164)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(196, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Deductions (A/c Code && Amount)"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Location = New System.Drawing.Point(3, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(196, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Swachh Cess (A/c Code && Amount)"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.TableLayoutPanelParams.SetColumnSpan(Me.Label14, 2)
        Me.Label14.Location = New System.Drawing.Point(3, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(196, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Krishi Kalyan Cess (A/c Code && Amount)"
        '
        'txtKKCCode
        '
        Me.txtKKCCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtKKCCode.Font = New System.Drawing.Font("Lucida Sans Typewriter", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKKCCode.Location = New System.Drawing.Point(205, 213)
        Me.txtKKCCode.MaxLength = 8
        Me.txtKKCCode.Name = "txtKKCCode"
        Me.txtKKCCode.Size = New System.Drawing.Size(109, 20)
        Me.txtKKCCode.TabIndex = 25
        '
        'nudKkcAmt
        '
        Me.nudKkcAmt.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudKkcAmt.InterceptArrowKeys = False
        Me.nudKkcAmt.Location = New System.Drawing.Point(320, 213)
        Me.nudKkcAmt.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudKkcAmt.Minimum = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.nudKkcAmt.Name = "nudKkcAmt"
        Me.nudKkcAmt.Size = New System.Drawing.Size(120, 20)
        Me.nudKkcAmt.TabIndex = 26
        Me.nudKkcAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudKkcAmt.ThousandsSeparator = True
        '
        'chkChallanParams
        '
        Me.chkChallanParams.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkChallanParams.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkChallanParams.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkChallanParams.ImageKey = "ShowToggle.png"
        Me.chkChallanParams.ImageList = Me.ImageList1
        Me.chkChallanParams.Location = New System.Drawing.Point(23, 3)
        Me.chkChallanParams.Name = "chkChallanParams"
        Me.chkChallanParams.Size = New System.Drawing.Size(657, 25)
        Me.chkChallanParams.TabIndex = 0
        Me.chkChallanParams.Text = "      Show Challan Parameters"
        Me.chkChallanParams.UseVisualStyleBackColor = True
        '
        'btnGoBack
        '
        Me.btnGoBack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoBack.Location = New System.Drawing.Point(23, 413)
        Me.btnGoBack.Name = "btnGoBack"
        Me.btnGoBack.Size = New System.Drawing.Size(162, 23)
        Me.btnGoBack.TabIndex = 2
        Me.btnGoBack.Text = "&Show Return Form"
        Me.btnGoBack.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer2.DocumentMapWidth = 12
        ReportDataSource2.Name = "DataSetGAR"
        ReportDataSource2.Value = Me.clsChallanGAR7BindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "EvsaTia.rptGAR72016.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(23, 479)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(657, 31)
        Me.ReportViewer2.TabIndex = 4
        '
        'clsChallanGAR7BindingSource
        '
        Me.clsChallanGAR7BindingSource.DataSource = GetType(EvsaTia.clsChallanGAR7)
        '
        'frmGAR7Challan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 533)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGAR7Challan"
        Me.Text = "G.A.R.-7 Challan"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanelParams.ResumeLayout(False)
        Me.TableLayoutPanelParams.PerformLayout()
        CType(Me.nudSTAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEduAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSHEAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIntAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPenAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSbcAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDedAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudKkcAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clsChallanGAR7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents clsChallanGAR7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableLayoutPanelParams As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBank As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents dtpDrawDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents LabelLine1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSTCode As System.Windows.Forms.TextBox
    Friend WithEvents txtEduCode As System.Windows.Forms.TextBox
    Friend WithEvents txtSHECode As System.Windows.Forms.TextBox
    Friend WithEvents txtIntCode As System.Windows.Forms.TextBox
    Friend WithEvents txtPenCode As System.Windows.Forms.TextBox
    Friend WithEvents txtDedCode As System.Windows.Forms.TextBox
    Friend WithEvents nudSTAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudEduAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSHEAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudIntAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPenAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDedAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1Line0 As System.Windows.Forms.Label
    Friend WithEvents Label1Line3 As System.Windows.Forms.Label
    Friend WithEvents chkChallanParams As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents txtAmtWords As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkEditWords As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblService As System.Windows.Forms.TextBox
    Friend WithEvents btnGoBack As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSBCCode As System.Windows.Forms.TextBox
    Friend WithEvents nudSbcAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtKKCCode As System.Windows.Forms.TextBox
    Friend WithEvents nudKkcAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer

End Class
