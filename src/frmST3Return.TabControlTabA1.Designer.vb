Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStripH21.SuspendLayout()
        Me.ToolStripH22.SuspendLayout()
        Me.ToolStripH11.SuspendLayout()
        Me.ToolStripH12.SuspendLayout()
        Me.TabPageI.SuspendLayout()
        Me.TableLayoutPanelI.SuspendLayout()
        Me.tlp3334.SuspendLayout()
        Me.tlp3326.SuspendLayout()
        Me.tlp3234.SuspendLayout()
        Me.tlp3226.SuspendLayout()
        Me.tlp3_1_3_8.SuspendLayout()
        Me.tlp3_1_2_6.SuspendLayout()
        Me.TableLayoutPanelIChild1.SuspendLayout()
        Me.TableLayoutPanelIChild2.SuspendLayout()
        Me.TableLayoutPanelIChild2Second.SuspendLayout()
        Me.tlp3423.SuspendLayout()
        Me.tlpI3462.SuspendLayout()
        Me.TabPageJ.SuspendLayout()
        Me.TableLayoutPanelJ.SuspendLayout()
        Me.TabPageK.SuspendLayout()
        Me.TableLayoutPanelK.SuspendLayout()
        Me.ToolStripRight.SuspendLayout()
        Me.ToolStripLeft.SuspendLayout()
        Me.ReturnMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelButtons
        '
        Me.TableLayoutPanelButtons.ColumnCount = 6
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelButtons.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnNext, 4, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnBack, 1, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.TabControl1, 1, 0)
        Me.TableLayoutPanelButtons.Controls.Add(Me.ToolStripRight, 5, 1)
        Me.TableLayoutPanelButtons.Controls.Add(Me.ToolStripLeft, 0, 1)
        Me.TableLayoutPanelButtons.Controls.Add(Me.SecretPanel, 5, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnValidate, 2, 2)
        Me.TableLayoutPanelButtons.Controls.Add(Me.btnGenrateXml, 3, 2)
        Me.TableLayoutPanelButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelButtons.Location = New System.Drawing.Point(0, 37)
        Me.TableLayoutPanelButtons.Name = "TableLayoutPanelButtons"
        Me.TableLayoutPanelButtons.RowCount = 4
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelButtons.Size = New System.Drawing.Size(1130, 721)
        Me.TableLayoutPanelButtons.TabIndex = 0
        '
        'ContextMenuStripSheet
        '
        Me.ContextMenuStripSheet.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.shtPrevToolStripMenuItem, Me.shtValiToolStripMenuItem, Me.shtNextToolStripMenuItem, Me.ToolStripSeparator7, Me.shtPropToolStripMenuItem, Me.shtToolStripMenuItemXml, Me.ToolStripSeparator8, Me.shtSavToolStripMenuItem, Me.shtToolStripMenuItemClose})
        Me.ContextMenuStripSheet.Name = "ContextMenuStripSheet"
        Me.ContextMenuStripSheet.Size = New System.Drawing.Size(203, 170)
        '
        'shtPrevToolStripMenuItem
        '
        Me.shtPrevToolStripMenuItem.Image = CType(resources.GetObject("shtPrevToolStripMenuItem.Image"), System.Drawing.Image)
        Me.shtPrevToolStripMenuItem.Name = "shtPrevToolStripMenuItem"
        Me.shtPrevToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.shtPrevToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.shtPrevToolStripMenuItem.Text = "&Previous Page"
        Me.shtPrevToolStripMenuItem.ToolTipText = "Previous page"
        '
        'shtValiToolStripMenuItem
        '
        Me.shtValiToolStripMenuItem.Image = CType(resources.GetObject("shtValiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.shtValiToolStripMenuItem.Name = "shtValiToolStripMenuItem"
        Me.shtValiToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.shtValiToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.shtValiToolStripMenuItem.Text = "&Validate"
        Me.shtValiToolStripMenuItem.ToolTipText = "Validate sheet"
        '
        'shtNextToolStripMenuItem
        '
        Me.shtNextToolStripMenuItem.Image = CType(resources.GetObject("shtNextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.shtNextToolStripMenuItem.Name = "shtNextToolStripMenuItem"
        Me.shtNextToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.shtNextToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.shtNextToolStripMenuItem.Text = "&Next Page"
        Me.shtNextToolStripMenuItem.ToolTipText = "Next page"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(199, 6)
        '
        'shtPropToolStripMenuItem
        '
        Me.shtPropToolStripMenuItem.Image = CType(resources.GetObject("shtPropToolStripMenuItem.Image"), System.Drawing.Image)
        Me.shtPropToolStripMenuItem.Name = "shtPropToolStripMenuItem"
        Me.shtPropToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.shtPropToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.shtPropToolStripMenuItem.Text = "Properties"
        Me.shtPropToolStripMenuItem.ToolTipText = "Return properties"
        '
        'shtToolStripMenuItemXml
        '
        Me.shtToolStripMenuItemXml.Image = CType(resources.GetObject("shtToolStripMenuItemXml.Image"), System.Drawing.Image)
        Me.shtToolStripMenuItemXml.Name = "shtToolStripMenuItemXml"
        Me.shtToolStripMenuItemXml.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.shtToolStripMenuItemXml.Size = New System.Drawing.Size(202, 22)
        Me.shtToolStripMenuItemXml.Text = "Generate &Xml"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(199, 6)
        '
        'shtSavToolStripMenuItem
        '
        Me.shtSavToolStripMenuItem.Image = CType(resources.GetObject("shtSavToolStripMenuItem.Image"), System.Drawing.Image)
        Me.shtSavToolStripMenuItem.Name = "shtSavToolStripMenuItem"
        Me.shtSavToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.shtSavToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.shtSavToolStripMenuItem.Text = "&Save"
        Me.shtSavToolStripMenuItem.ToolTipText = "Save Return"
        '
        'shtToolStripMenuItemClose
        '
        Me.shtToolStripMenuItemClose.Image = CType(resources.GetObject("shtToolStripMenuItemClose.Image"), System.Drawing.Image)
        Me.shtToolStripMenuItemClose.Name = "shtToolStripMenuItemClose"
        Me.shtToolStripMenuItemClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.shtToolStripMenuItemClose.Size = New System.Drawing.Size(202, 22)
        Me.shtToolStripMenuItemClose.Text = "&Close"
        Me.shtToolStripMenuItemClose.ToolTipText = "Close Return"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(700, 668)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(128, 30)
        Me.btnNext.TabIndex = 5
        Me.btnNext.Text = "&NEXT"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.Location = New System.Drawing.Point(298, 668)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(128, 30)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "&BACK"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TableLayoutPanelButtons.SetColumnSpan(Me.TabControl1, 4)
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
        Me.TabControl1.Size = New System.Drawing.Size(1072, 659)
        Me.TabControl1.TabIndex = 1
        '
        'TabPageA1
        '
        Me.TabPageA1.AutoScroll = True
        Me.TabPageA1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageA1.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageA1.Controls.Add(Me.TableLayoutPanelA1)
        Me.TabPageA1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA1.Name = "TabPageA1"
        Me.TabPageA1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageA1.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageA1.TabIndex = 0
        Me.TabPageA1.Text = "A1"
        '
        'TableLayoutPanelA1
        '
        Me.TableLayoutPanelA1.AutoSize = True
        Me.TableLayoutPanelA1.ColumnCount = 4
        Me.TableLayoutPanelA1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanelA1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanelA1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanelA1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanelA1.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelA1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanelA1.Controls.Add(Me.chkServices, 0, 9)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbConstitution, 1, 8)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtFinancialYear, 1, 6)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbReturnType, 1, 3)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl8, 0, 8)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl4, 0, 6)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl3, 0, 5)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl1, 0, 3)
        Me.TableLayoutPanelA1.Controls.Add(Me.chkPartA, 0, 1)
        Me.TableLayoutPanelA1.Controls.Add(Me.chkFormST3, 0, 0)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl2, 0, 4)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtAssesseeName, 1, 5)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtSTCNo, 1, 4)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl5, 2, 3)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbReturnPeriod, 3, 3)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl6, 2, 4)
        Me.TableLayoutPanelA1.Controls.Add(Me.cmbLargeTaxPayer, 3, 4)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl6_2, 2, 5)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtTaxPayerUnit, 3, 5)
        Me.TableLayoutPanelA1.Controls.Add(Me.lnklbl7, 2, 6)
        Me.TableLayoutPanelA1.Controls.Add(Me.txtPremisesCode, 3, 6)
        Me.TableLayoutPanelA1.Controls.Add(Me.TableLayoutPanelServiceGrid, 0, 10)
        Me.TableLayoutPanelA1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelA1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelA1.Name = "TableLayoutPanelA1"
        Me.TableLayoutPanelA1.RowCount = 12
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelA1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelA1.Size = New System.Drawing.Size(1058, 382)
        Me.TableLayoutPanelA1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanelA1.SetColumnSpan(Me.Panel1, 4)
        Me.Panel1.Controls.Add(Me.chkDDecla)
        Me.Panel1.Controls.Add(Me.chkCenvatCredit)
        Me.Panel1.Location = New System.Drawing.Point(3, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1052, 75)
        Me.Panel1.TabIndex = 2
        '
        'chkDDecla
        '
        Me.chkDDecla.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDDecla.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkDDecla.ForeColor = System.Drawing.Color.Purple
        Me.chkDDecla.Location = New System.Drawing.Point(3, 36)
        Me.chkDDecla.Name = "chkDDecla"
        Me.chkDDecla.Size = New System.Drawing.Size(1042, 17)
        Me.chkDDecla.TabIndex = 1
        Me.chkDDecla.Text = "I/We have filed this Return within the specified time limit and in case of delay, " & _
    "I/We have deposited the amount towards late filing as prescribed under Rule 7C of" & _
    " ST Rules."
        Me.chkDDecla.UseVisualStyleBackColor = False
        '
        'chkCenvatCredit
        '
        Me.chkCenvatCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCenvatCredit.AutoSize = True
        Me.chkCenvatCredit.ForeColor = System.Drawing.Color.Purple
        Me.chkCenvatCredit.Location = New System.Drawing.Point(3, 13)
        Me.chkCenvatCredit.Name = "chkCenvatCredit"
        Me.chkCenvatCredit.Size = New System.Drawing.Size(171, 17)
        Me.chkCenvatCredit.TabIndex = 0
        Me.chkCenvatCredit.Text = "Do you have CENVAT credit ?"
        Me.chkCenvatCredit.UseVisualStyleBackColor = True
        '
        'chkServices
        '
        Me.chkServices.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkServices.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkServices.AutoCheck = False
        Me.chkServices.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelA1.SetColumnSpan(Me.chkServices, 4)
        Me.chkServices.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkServices.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServices.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkServices.Location = New System.Drawing.Point(0, 305)
        Me.chkServices.Margin = New System.Windows.Forms.Padding(0)
        Me.chkServices.Name = "chkServices"
        Me.chkServices.Size = New System.Drawing.Size(1058, 25)
        Me.chkServices.TabIndex = 21
        Me.chkServices.TabStop = False
        Me.chkServices.Text = "A9 Taxable &Service(s) for which tax is being paid"
        Me.chkServices.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkServices.UseVisualStyleBackColor = False
        '
        'cmbConstitution
        '
        Me.cmbConstitution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelA1.SetColumnSpan(Me.cmbConstitution, 3)
        Me.cmbConstitution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConstitution.Enabled = False
        Me.cmbConstitution.FormattingEnabled = True
        Me.cmbConstitution.Location = New System.Drawing.Point(267, 281)
        Me.cmbConstitution.Name = "cmbConstitution"
        Me.cmbConstitution.Size = New System.Drawing.Size(788, 21)
        Me.cmbConstitution.TabIndex = 12
        '
        'txtFinancialYear
        '
        Me.txtFinancialYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFinancialYear.Location = New System.Drawing.Point(267, 249)
        Me.txtFinancialYear.Name = "txtFinancialYear"
        Me.txtFinancialYear.ReadOnly = True
        Me.txtFinancialYear.Size = New System.Drawing.Size(258, 20)
        Me.txtFinancialYear.TabIndex = 10
        Me.txtFinancialYear.Text = "2012-2013"
        '
        'cmbReturnType
        '
        Me.cmbReturnType.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReturnType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReturnType.FormattingEnabled = True
        Me.cmbReturnType.Location = New System.Drawing.Point(267, 166)
        Me.cmbReturnType.Name = "cmbReturnType"
        Me.cmbReturnType.Size = New System.Drawing.Size(258, 21)
        Me.cmbReturnType.TabIndex = 4
        '
        'lnklbl8
        '
        Me.lnklbl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl8.AutoSize = True
        Me.lnklbl8.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl8.Location = New System.Drawing.Point(3, 283)
        Me.lnklbl8.Name = "lnklbl8"
        Me.lnklbl8.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl8.TabIndex = 11
        Me.lnklbl8.Text = "A8 Constitution of the Assessee"
        Me.lnklbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl8.UseCompatibleTextRendering = True
        '
        'lnklbl4
        '
        Me.lnklbl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl4.AutoSize = True
        Me.lnklbl4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl4.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl4.Location = New System.Drawing.Point(3, 250)
        Me.lnklbl4.Name = "lnklbl4"
        Me.lnklbl4.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl4.TabIndex = 9
        Me.lnklbl4.Text = "A4 Financial &Year"
        Me.lnklbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl4.UseCompatibleTextRendering = True
        '
        'lnklbl3
        '
        Me.lnklbl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3.AutoSize = True
        Me.lnklbl3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl3.Location = New System.Drawing.Point(3, 224)
        Me.lnklbl3.Name = "lnklbl3"
        Me.lnklbl3.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl3.TabIndex = 7
        Me.lnklbl3.Text = "A3 Name of &Assessee"
        Me.lnklbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl3.UseCompatibleTextRendering = True
        '
        'lnklbl1
        '
        Me.lnklbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl1.AutoSize = True
        Me.lnklbl1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl1.Location = New System.Drawing.Point(3, 168)
        Me.lnklbl1.Name = "lnklbl1"
        Me.lnklbl1.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl1.TabIndex = 3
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
        Me.TableLayoutPanelA1.SetColumnSpan(Me.chkPartA, 4)
        Me.chkPartA.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartA.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartA.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartA.Location = New System.Drawing.Point(0, 57)
        Me.chkPartA.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartA.Name = "chkPartA"
        Me.chkPartA.Size = New System.Drawing.Size(1058, 25)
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
        Me.TableLayoutPanelA1.SetColumnSpan(Me.chkFormST3, 4)
        Me.chkFormST3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkFormST3.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFormST3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkFormST3.Location = New System.Drawing.Point(0, 0)
        Me.chkFormST3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkFormST3.Name = "chkFormST3"
        Me.chkFormST3.Size = New System.Drawing.Size(1058, 57)
        Me.chkFormST3.TabIndex = 0
        Me.chkFormST3.TabStop = False
        Me.chkFormST3.Text = "Form ST-3 " & Global.Microsoft.VisualBasic.ChrW(10) & "(Return under" & _
    " Section 70 of the Finance Act, 1994 read with Rule 7 of Service Tax Rules, 1994)" & _
    Global.Microsoft.VisualBasic.ChrW(10) & "(Please see the Instructions carefully before filling the Form)"
        Me.chkFormST3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFormST3.UseVisualStyleBackColor = False
        '
        'lnklbl2
        '
        Me.lnklbl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl2.AutoSize = True
        Me.lnklbl2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl2.Location = New System.Drawing.Point(3, 196)
        Me.lnklbl2.Name = "lnklbl2"
        Me.lnklbl2.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl2.TabIndex = 5
        Me.lnklbl2.Text = "A2 &STC Number"
        Me.lnklbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl2.UseCompatibleTextRendering = True
        '
        'txtAssesseeName
        '
        Me.txtAssesseeName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAssesseeName.Location = New System.Drawing.Point(267, 223)
        Me.txtAssesseeName.MaxLength = 60
        Me.txtAssesseeName.Name = "txtAssesseeName"
        Me.txtAssesseeName.ReadOnly = True
        Me.txtAssesseeName.Size = New System.Drawing.Size(258, 20)
        Me.txtAssesseeName.TabIndex = 8
        '
        'txtSTCNo
        '
        Me.txtSTCNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSTCNo.Location = New System.Drawing.Point(267, 195)
        Me.txtSTCNo.Name = "txtSTCNo"
        Me.txtSTCNo.ReadOnly = True
        Me.txtSTCNo.Size = New System.Drawing.Size(258, 20)
        Me.txtSTCNo.TabIndex = 6
        '
        'lnklbl5
        '
        Me.lnklbl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl5.AutoSize = True
        Me.lnklbl5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl5.Location = New System.Drawing.Point(531, 168)
        Me.lnklbl5.Name = "lnklbl5"
        Me.lnklbl5.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl5.TabIndex = 13
        Me.lnklbl5.Text = "A5 Return for the &Period"
        Me.lnklbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl5.UseCompatibleTextRendering = True
        '
        'cmbReturnPeriod
        '
        Me.cmbReturnPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReturnPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReturnPeriod.Enabled = False
        Me.cmbReturnPeriod.FormattingEnabled = True
        Me.cmbReturnPeriod.Location = New System.Drawing.Point(795, 166)
        Me.cmbReturnPeriod.Name = "cmbReturnPeriod"
        Me.cmbReturnPeriod.Size = New System.Drawing.Size(260, 21)
        Me.cmbReturnPeriod.TabIndex = 14
        '
        'lnklbl6
        '
        Me.lnklbl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl6.AutoSize = True
        Me.lnklbl6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl6.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl6.Location = New System.Drawing.Point(531, 190)
        Me.lnklbl6.Name = "lnklbl6"
        Me.lnklbl6.Size = New System.Drawing.Size(258, 30)
        Me.lnklbl6.TabIndex = 15
        Me.lnklbl6.Text = "A 6.1 Has the Assessee opted to operate as  'Large Taxpayer'"
        Me.lnklbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl6.UseCompatibleTextRendering = True
        '
        'cmbLargeTaxPayer
        '
        Me.cmbLargeTaxPayer.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbLargeTaxPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLargeTaxPayer.Enabled = False
        Me.cmbLargeTaxPayer.FormattingEnabled = True
        Me.cmbLargeTaxPayer.Location = New System.Drawing.Point(795, 194)
        Me.cmbLargeTaxPayer.Name = "cmbLargeTaxPayer"
        Me.cmbLargeTaxPayer.Size = New System.Drawing.Size(260, 21)
        Me.cmbLargeTaxPayer.TabIndex = 16
        '
        'lnklbl6_2
        '
        Me.lnklbl6_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl6_2.AutoSize = True
        Me.lnklbl6_2.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklbl6_2.Location = New System.Drawing.Point(531, 224)
        Me.lnklbl6_2.Name = "lnklbl6_2"
        Me.lnklbl6_2.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl6_2.TabIndex = 17
        Me.lnklbl6_2.Text = "A 6.2 Name of Large Taxpayer Unit opted for"
        Me.lnklbl6_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl6_2.UseCompatibleTextRendering = True
        '
        'txtTaxPayerUnit
        '
        Me.txtTaxPayerUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTaxPayerUnit.Location = New System.Drawing.Point(795, 223)
        Me.txtTaxPayerUnit.Name = "txtTaxPayerUnit"
        Me.txtTaxPayerUnit.ReadOnly = True
        Me.txtTaxPayerUnit.Size = New System.Drawing.Size(260, 20)
        Me.txtTaxPayerUnit.TabIndex = 18
        '
        'lnklbl7
        '
        Me.lnklbl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl7.AutoSize = True
        Me.lnklbl7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklbl7.Location = New System.Drawing.Point(531, 250)
        Me.lnklbl7.Name = "lnklbl7"
        Me.lnklbl7.Size = New System.Drawing.Size(258, 17)
        Me.lnklbl7.TabIndex = 19
        Me.lnklbl7.Text = "A7 Premises Code Number"
        Me.lnklbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklbl7.UseCompatibleTextRendering = True
        '
        'txtPremisesCode
        '
        Me.txtPremisesCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPremisesCode.Location = New System.Drawing.Point(795, 249)
        Me.txtPremisesCode.Name = "txtPremisesCode"
        Me.txtPremisesCode.ReadOnly = True
        Me.txtPremisesCode.Size = New System.Drawing.Size(260, 20)
        Me.txtPremisesCode.TabIndex = 20
        '
        'TableLayoutPanelServiceGrid
        '
        Me.TableLayoutPanelServiceGrid.AutoSize = True
        Me.TableLayoutPanelServiceGrid.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanelServiceGrid.ColumnCount = 3
        Me.TableLayoutPanelA1.SetColumnSpan(Me.TableLayoutPanelServiceGrid, 4)
        Me.TableLayoutPanelServiceGrid.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelServiceGrid.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelServiceGrid.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelServiceGrid.Controls.Add(Me.dgvService, 1, 0)
        Me.TableLayoutPanelServiceGrid.Controls.Add(Me.ButtonAddService1, 0, 0)
        Me.TableLayoutPanelServiceGrid.Controls.Add(Me.ButtonRemoveService1, 0, 1)
        Me.TableLayoutPanelServiceGrid.Controls.Add(Me.ButtonAddService2, 2, 0)
        Me.TableLayoutPanelServiceGrid.Controls.Add(Me.ButtonRemoveService2, 2, 1)
        Me.TableLayoutPanelServiceGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelServiceGrid.Location = New System.Drawing.Point(0, 330)
        Me.TableLayoutPanelServiceGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanelServiceGrid.Name = "TableLayoutPanelServiceGrid"
        Me.TableLayoutPanelServiceGrid.RowCount = 3
        Me.TableLayoutPanelA1.SetRowSpan(Me.TableLayoutPanelServiceGrid, 1)
        Me.TableLayoutPanelServiceGrid.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelServiceGrid.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelServiceGrid.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelServiceGrid.Size = New System.Drawing.Size(1058, 52)
        Me.TableLayoutPanelServiceGrid.TabIndex = 22
        '
        'dgvService
        '
        Me.dgvService.AllowUserToAddRows = False
        Me.dgvService.AllowUserToDeleteRows = False
        Me.dgvService.AllowUserToResizeColumns = False
        Me.dgvService.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.dgvService.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvService.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvService.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvService.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvService.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvService.ContextMenuStrip = Me.GridContextMenuStrip1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvService.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvService.Location = New System.Drawing.Point(81, 0)
        Me.dgvService.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dgvService.Name = "dgvService"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvService.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.TableLayoutPanelServiceGrid.SetRowSpan(Me.dgvService, 2)
        Me.dgvService.Size = New System.Drawing.Size(896, 39)
        Me.dgvService.TabIndex = 1
        '
        'GridContextMenuStrip1
        '
        Me.GridContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewToolStripMenuItem, Me.RemoveToolStripMenuItem})
        Me.GridContextMenuStrip1.Name = "GridContextMenuStrip1"
        Me.GridContextMenuStrip1.Size = New System.Drawing.Size(165, 48)
        '
        'AddNewToolStripMenuItem
        '
        Me.AddNewToolStripMenuItem.Image = CType(resources.GetObject("AddNewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        Me.AddNewToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddNewToolStripMenuItem.Text = "&Add New Row"
        Me.AddNewToolStripMenuItem.ToolTipText = "Add new row to the list"
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.Image = CType(resources.GetObject("RemoveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RemoveToolStripMenuItem.Text = "&Remove Selected"
        Me.RemoveToolStripMenuItem.ToolTipText = "Remove selected row from the list"
        '
        'ButtonAddService1
        '
        Me.ButtonAddService1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonAddService1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ButtonAddService1.Name = "ButtonAddService1"
        Me.ButtonAddService1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddService1.TabIndex = 0
        Me.ButtonAddService1.Text = "ADD"
        Me.ButtonAddService1.UseVisualStyleBackColor = True
        '
        'ButtonRemoveService1
        '
        Me.ButtonRemoveService1.Location = New System.Drawing.Point(0, 29)
        Me.ButtonRemoveService1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.ButtonRemoveService1.Name = "ButtonRemoveService1"
        Me.TableLayoutPanelServiceGrid.SetRowSpan(Me.ButtonRemoveService1, 2)
        Me.ButtonRemoveService1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRemoveService1.TabIndex = 3
        Me.ButtonRemoveService1.Text = "REMOVE"
        Me.ButtonRemoveService1.UseVisualStyleBackColor = True
        '
        'ButtonAddService2
        '
        Me.ButtonAddService2.Location = New System.Drawing.Point(983, 0)
        Me.ButtonAddService2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.ButtonAddService2.Name = "ButtonAddService2"
        Me.ButtonAddService2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddService2.TabIndex = 2
        Me.ButtonAddService2.Text = "ADD"
        Me.ButtonAddService2.UseVisualStyleBackColor = True
        '
        'ButtonRemoveService2
        '
        Me.ButtonRemoveService2.Location = New System.Drawing.Point(983, 29)
        Me.ButtonRemoveService2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.ButtonRemoveService2.Name = "ButtonRemoveService2"
        Me.TableLayoutPanelServiceGrid.SetRowSpan(Me.ButtonRemoveService2, 2)
        Me.ButtonRemoveService2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRemoveService2.TabIndex = 4
        Me.ButtonRemoveService2.Text = "REMOVE"
        Me.ButtonRemoveService2.UseVisualStyleBackColor = True
        '
        'TabPageA2
        '
        Me.TabPageA2.AutoScroll = True
        Me.TabPageA2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageA2.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageA2.Controls.Add(Me.TableLayoutPanelA2)
        Me.TabPageA2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA2.Name = "TabPageA2"
        Me.TabPageA2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageA2.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageA2.TabIndex = 1
        Me.TabPageA2.Text = "A2"
        '
        'TableLayoutPanelA2
        '
        Me.TableLayoutPanelA2.AutoSize = True
        Me.TableLayoutPanelA2.ColumnCount = 7
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelA2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelA2.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelA2.Controls.Add(Me.ToolStripProAss2, 6, 15)
        Me.TableLayoutPanelA2.Controls.Add(Me.ToolStripProAss1, 0, 15)
        Me.TableLayoutPanelA2.Controls.Add(Me.ToolStripAbate2, 6, 11)
        Me.TableLayoutPanelA2.Controls.Add(Me.ToolStripAbate1, 0, 11)
        Me.TableLayoutPanelA2.Controls.Add(Me.ToolStripExcemp1, 0, 7)
        Me.TableLayoutPanelA2.Controls.Add(Me.dgvProvisionalAssessment, 1, 15)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbProvisionallyAssessed, 5, 14)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblProvAssessment, 0, 14)
        Me.TableLayoutPanelA2.Controls.Add(Me.dgvAbatementNotifications, 1, 11)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbAbatement, 5, 10)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblAbatement, 0, 10)
        Me.TableLayoutPanelA2.Controls.Add(Me.dgvExcemptionNotifications, 1, 7)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblExcemption, 0, 6)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbPercRecipientReverseCharge, 5, 4)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbReceiverPartialReverse, 5, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbProviderPartialReverse, 2, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbReceiverUnder68, 5, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbProviderUnder68, 2, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbPercProviderReverseCharge, 2, 4)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblPercRecipientReverseCharge, 4, 4)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbServRecPartRevCharge, 4, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklbl102, 4, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklblPercProviderReverseCharge, 0, 4)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklbl103, 0, 3)
        Me.TableLayoutPanelA2.Controls.Add(Me.lnklbl101, 0, 2)
        Me.TableLayoutPanelA2.Controls.Add(Me.chkHeaderExcemption, 0, 5)
        Me.TableLayoutPanelA2.Controls.Add(Me.cmbExcemption, 5, 6)
        Me.TableLayoutPanelA2.Controls.Add(Me.chkHeaderAbatements, 0, 9)
        Me.TableLayoutPanelA2.Controls.Add(Me.chkHeaderProvisionalAssessment, 0, 13)
        Me.TableLayoutPanelA2.Controls.Add(Me.AServiceMyLinkLabel, 1, 0)
        Me.TableLayoutPanelA2.Controls.Add(Me.AServiceMouseWheelLessCombo, 4, 0)
        Me.TableLayoutPanelA2.Controls.Add(Me.ToolStripExcemp2, 6, 7)
        Me.TableLayoutPanelA2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelA2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelA2.Name = "TableLayoutPanelA2"
        Me.TableLayoutPanelA2.RowCount = 19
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
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelA2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelA2.Size = New System.Drawing.Size(1058, 431)
        Me.TableLayoutPanelA2.TabIndex = 0
        '
        'ToolStripProAss2
        '
        Me.ToolStripProAss2.AllowMerge = False
        Me.ToolStripProAss2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripProAss2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAddProAss2, Me.tsbDelProAss2})
        Me.ToolStripProAss2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripProAss2.Location = New System.Drawing.Point(1038, 363)
        Me.ToolStripProAss2.Name = "ToolStripProAss2"
        Me.TableLayoutPanelA2.SetRowSpan(Me.ToolStripProAss2, 2)
        Me.ToolStripProAss2.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripProAss2.TabIndex = 31
        Me.ToolStripProAss2.Text = "ToolStrip1"
        '
        'tsbAddProAss2
        '
        Me.tsbAddProAss2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddProAss2.Enabled = False
        Me.tsbAddProAss2.Image = My.Resources.Resources._PlusBlue
        Me.tsbAddProAss2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddProAss2.Name = "tsbAddProAss2"
        Me.tsbAddProAss2.Size = New System.Drawing.Size(18, 20)
        Me.tsbAddProAss2.Text = "ToolStripButton1"
        Me.tsbAddProAss2.ToolTipText = "Add New Row"
        '
        'tsbDelProAss2
        '
        Me.tsbDelProAss2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelProAss2.Enabled = False
        Me.tsbDelProAss2.Image = My.Resources.Resources.Close16x16
        Me.tsbDelProAss2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelProAss2.Name = "tsbDelProAss2"
        Me.tsbDelProAss2.Size = New System.Drawing.Size(18, 20)
        Me.tsbDelProAss2.Text = "ToolStripButton2"
        Me.tsbDelProAss2.ToolTipText = "Delete Selected Row"
        '
        'ToolStripProAss1
        '
        Me.ToolStripProAss1.AllowMerge = False
        Me.ToolStripProAss1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripProAss1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAddProAss1, Me.tsbDelProAss1})
        Me.ToolStripProAss1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripProAss1.Location = New System.Drawing.Point(0, 363)
        Me.ToolStripProAss1.Name = "ToolStripProAss1"
        Me.TableLayoutPanelA2.SetRowSpan(Me.ToolStripProAss1, 2)
        Me.ToolStripProAss1.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripProAss1.TabIndex = 30
        Me.ToolStripProAss1.Text = "ToolStrip1"
        '
        'tsbAddProAss1
        '
        Me.tsbAddProAss1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddProAss1.Enabled = False
        Me.tsbAddProAss1.Image = My.Resources.Resources._PlusBlue
        Me.tsbAddProAss1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddProAss1.Name = "tsbAddProAss1"
        Me.tsbAddProAss1.Size = New System.Drawing.Size(18, 20)
    End Sub

End Class
