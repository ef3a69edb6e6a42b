Partial Class frmDataEntry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataEntry))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbExcService = New EvsaTia.MouseWheelLessCombo()
        Me.dgvExcNot = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgvExcSlNo = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelExcHead = New System.Windows.Forms.Label()
        Me.btnExcNew = New System.Windows.Forms.Button()
        Me.btnExcChange = New System.Windows.Forms.Button()
        Me.btnExcDelete = New System.Windows.Forms.Button()
        Me.btnFromXml = New System.Windows.Forms.Button()
        Me.Label1FromXMLInfo = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbAbateService = New EvsaTia.MouseWheelLessCombo()
        Me.dgvAbateNot = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dgvAbateSlNo = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnAddAbate = New System.Windows.Forms.Button()
        Me.btnChangeAbate = New System.Windows.Forms.Button()
        Me.btnDeleteAbate = New System.Windows.Forms.Button()
        Me.btnAbtComparer = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtXmlFile = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkShowNew = New System.Windows.Forms.CheckBox()
        Me.DataGridViewXml = New System.Windows.Forms.DataGridView()
        Me.LabelXmlProgrss = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxXMLFile = New System.Windows.Forms.TextBox()
        Me.ComboBoxNotType = New System.Windows.Forms.ComboBox()
        Me.ButtonSyncNot = New System.Windows.Forms.Button()
        Me.LabelSyncProgress = New System.Windows.Forms.Label()
        Me.ButtonReplace = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.btnExcempAcesStyle = New System.Windows.Forms.Button()
        Me.btnAbateAcesStyle = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.btnShowKeyGenerator = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvSldService = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubClauseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CommentDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreatedDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModifiedDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSrcService = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSrcDataSet = New System.Windows.Forms.BindingSource(Me.components)
        Me.StDataSet1 = New EvsaTia.STDataSet()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dgvSldAbate = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotificationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CommentDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreatedDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModifiedDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSrcAbate = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvSldAbtSn = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbtNotificationIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbatePercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreatedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModifiedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EffectiveDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSrcAbtNot = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tbl_ServiceTableAdapter1 = New EvsaTia.STDataSetTableAdapters.Tbl_ServiceTableAdapter()
        Me.Tbl_Abt_Notification_SlNoTableAdapter1 = New EvsaTia.STDataSetTableAdapters.Tbl_Abt_Notification_SlNoTableAdapter()
        Me.Tbl_Abt_NotificationTableAdapter1 = New EvsaTia.STDataSetTableAdapters.Tbl_Abt_NotificationTableAdapter()
        Me.Tbl_Exc_Notification_SlNoTableAdapter1 = New EvsaTia.STDataSetTableAdapters.Tbl_Exc_Notification_SlNoTableAdapter()
        Me.Tbl_Exc_NotificationTableAdapter1 = New EvsaTia.STDataSetTableAdapters.Tbl_Exc_NotificationTableAdapter()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.BSrcExcemp = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSrcExcNot = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvExcNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvExcSlNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgvAbateNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAbateSlNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DataGridViewXml, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.dgvSldService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSrcService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSrcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSldAbate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSrcAbate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSldAbtSn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSrcAbtNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSrcExcemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSrcExcNot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1069, 509)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DimGray
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPage1.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "EXCEMPTION"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbExcService, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvExcNot, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvExcSlNo, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelExcHead, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnExcNew, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnExcChange, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnExcDelete, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFromXml, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1FromXMLInfo, 4, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1043, 462)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(42, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Service"
        '
        'cmbExcService
        '
        Me.cmbExcService.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbExcService.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.cmbExcService, 4)
        Me.cmbExcService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExcService.FormattingEnabled = True
        Me.cmbExcService.Location = New System.Drawing.Point(124, 23)
        Me.cmbExcService.Name = "cmbExcService"
        Me.cmbExcService.Size = New System.Drawing.Size(916, 21)
        Me.cmbExcService.TabIndex = 1
        '
        'dgvExcNot
        '
        Me.dgvExcNot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvExcNot, 4)
        Me.dgvExcNot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvExcNot.Location = New System.Drawing.Point(124, 50)
        Me.dgvExcNot.Name = "dgvExcNot"
        Me.TableLayoutPanel1.SetRowSpan(Me.dgvExcNot, 2)
        Me.dgvExcNot.Size = New System.Drawing.Size(916, 179)
        Me.dgvExcNot.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(3, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Select/edit Notification"
        '
        'dgvExcSlNo
        '
        Me.dgvExcSlNo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvExcSlNo, 5)
        Me.dgvExcSlNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvExcSlNo.Location = New System.Drawing.Point(3, 235)
        Me.dgvExcSlNo.Name = "dgvExcSlNo"
        Me.dgvExcSlNo.Size = New System.Drawing.Size(1037, 166)
        Me.dgvExcSlNo.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(3, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Edit Serial No"
        '
        'LabelExcHead
        '
        Me.LabelExcHead.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelExcHead.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelExcHead, 5)
        Me.LabelExcHead.ForeColor = System.Drawing.Color.Yellow
        Me.LabelExcHead.Location = New System.Drawing.Point(3, 3)
        Me.LabelExcHead.Name = "LabelExcHead"
        Me.LabelExcHead.Size = New System.Drawing.Size(1037, 13)
        Me.LabelExcHead.TabIndex = 0
        Me.LabelExcHead.Text = "EXCEMPTION NOTIFICATIONS"
        Me.LabelExcHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExcNew
        '
        Me.btnExcNew.Location = New System.Drawing.Point(124, 407)
        Me.btnExcNew.Name = "btnExcNew"
        Me.btnExcNew.Size = New System.Drawing.Size(75, 23)
        Me.btnExcNew.TabIndex = 3
        Me.btnExcNew.Text = "Add &New"
        Me.btnExcNew.UseVisualStyleBackColor = True
        '
        'btnExcChange
        '
        Me.btnExcChange.Location = New System.Drawing.Point(205, 407)
        Me.btnExcChange.Name = "btnExcChange"
        Me.btnExcChange.Size = New System.Drawing.Size(75, 23)
        Me.btnExcChange.TabIndex = 4
        Me.btnExcChange.Text = "&Change"
        Me.btnExcChange.UseVisualStyleBackColor = True
        '
        'btnExcDelete
        '
        Me.btnExcDelete.Location = New System.Drawing.Point(286, 407)
        Me.btnExcDelete.Name = "btnExcDelete"
        Me.btnExcDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnExcDelete.TabIndex = 5
        Me.btnExcDelete.Text = "&Delete"
        Me.btnExcDelete.UseVisualStyleBackColor = True
        '
        'btnFromXml
        '
        Me.btnFromXml.Location = New System.Drawing.Point(286, 436)
        Me.btnFromXml.Name = "btnFromXml"
        Me.btnFromXml.Size = New System.Drawing.Size(75, 23)
        Me.btnFromXml.TabIndex = 6
        Me.btnFromXml.Text = "From XML"
        Me.btnFromXml.UseVisualStyleBackColor = True
        '
        'Label1FromXMLInfo
        '
        Me.Label1FromXMLInfo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1FromXMLInfo.AutoSize = True
        Me.Label1FromXMLInfo.ForeColor = System.Drawing.Color.Yellow
        Me.Label1FromXMLInfo.Location = New System.Drawing.Point(367, 441)
        Me.Label1FromXMLInfo.Name = "Label1FromXMLInfo"
        Me.Label1FromXMLInfo.Size = New System.Drawing.Size(45, 13)
        Me.Label1FromXMLInfo.TabIndex = 7
        Me.Label1FromXMLInfo.Text = "Label11"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DimGray
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPage2.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ABATEMENT"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbAbateService, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.dgvAbateNot, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.dgvAbateSlNo, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAddAbate, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btnChangeAbate, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btnDeleteAbate, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAbtComparer, 4, 5)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1043, 462)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(42, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Select Service"
        '
        'cmbAbateService
        '
        Me.cmbAbateService.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAbateService.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel2.SetColumnSpan(Me.cmbAbateService, 4)
        Me.cmbAbateService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAbateService.FormattingEnabled = True
        Me.cmbAbateService.Location = New System.Drawing.Point(124, 23)
        Me.cmbAbateService.Name = "cmbAbateService"
        Me.cmbAbateService.Size = New System.Drawing.Size(916, 21)
        Me.cmbAbateService.TabIndex = 2
        '
        'dgvAbateNot
        '
        Me.dgvAbateNot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.dgvAbateNot, 4)
        Me.dgvAbateNot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAbateNot.Location = New System.Drawing.Point(124, 50)
        Me.dgvAbateNot.Name = "dgvAbateNot"
        Me.TableLayoutPanel2.SetRowSpan(Me.dgvAbateNot, 2)
        Me.dgvAbateNot.Size = New System.Drawing.Size(916, 183)
        Me.dgvAbateNot.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(3, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Select/edit Notification"
        '
        'dgvAbateSlNo
        '
        Me.dgvAbateSlNo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.dgvAbateSlNo, 5)
        Me.dgvAbateSlNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAbateSlNo.Location = New System.Drawing.Point(3, 239)
        Me.dgvAbateSlNo.Name = "dgvAbateSlNo"
        Me.dgvAbateSlNo.Size = New System.Drawing.Size(1037, 170)
        Me.dgvAbateSlNo.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(3, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Edit Serial No"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label7, 5)
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(3, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1037, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "ABATEMENT NOTIFICATIONS"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAddAbate
        '
        Me.btnAddAbate.Location = New System.Drawing.Point(124, 415)
        Me.btnAddAbate.Name = "btnAddAbate"
        Me.btnAddAbate.Size = New System.Drawing.Size(75, 23)
        Me.btnAddAbate.TabIndex = 7
        Me.btnAddAbate.Text = "Add &New"
        Me.btnAddAbate.UseVisualStyleBackColor = True
        '
        'btnChangeAbate
        '
        Me.btnChangeAbate.Location = New System.Drawing.Point(205, 415)
        Me.btnChangeAbate.Name = "btnChangeAbate"
        Me.btnChangeAbate.Size = New System.Drawing.Size(75, 23)
        Me.btnChangeAbate.TabIndex = 8
        Me.btnChangeAbate.Text = "&Change"
        Me.btnChangeAbate.UseVisualStyleBackColor = True
        '
        'btnDeleteAbate
        '
        Me.btnDeleteAbate.Location = New System.Drawing.Point(286, 415)
        Me.btnDeleteAbate.Name = "btnDeleteAbate"
        Me.btnDeleteAbate.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteAbate.TabIndex = 9
        Me.btnDeleteAbate.Text = "&Delete"
        Me.btnDeleteAbate.UseVisualStyleBackColor = True
        '
        'btnAbtComparer
        '
        Me.btnAbtComparer.Location = New System.Drawing.Point(367, 415)
        Me.btnAbtComparer.Name = "btnAbtComparer"
        Me.btnAbtComparer.Size = New System.Drawing.Size(75, 23)
        Me.btnAbtComparer.TabIndex = 10
        Me.btnAbtComparer.Text = "Comparer"
        Me.btnAbtComparer.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DimGray
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(9)
        Me.TabPage3.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "XML"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.btnBrowse, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.txtXmlFile, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.chkShowNew, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.DataGridViewXml, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelXmlProgrss, 0, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1043, 462)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnBrowse.Location = New System.Drawing.Point(965, 3)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 0
        Me.btnBrowse.Text = "&Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtXmlFile
        '
        Me.txtXmlFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtXmlFile.Location = New System.Drawing.Point(140, 4)
        Me.txtXmlFile.Name = "txtXmlFile"
        Me.txtXmlFile.Size = New System.Drawing.Size(819, 20)
        Me.txtXmlFile.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(3, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(131, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Excemption Table Xml File"
        '
        'chkShowNew
        '
        Me.chkShowNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowNew.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowNew.AutoSize = True
        Me.chkShowNew.Location = New System.Drawing.Point(140, 32)
        Me.chkShowNew.Name = "chkShowNew"
        Me.chkShowNew.Size = New System.Drawing.Size(819, 23)
        Me.chkShowNew.TabIndex = 3
        Me.chkShowNew.Text = "Show &New Items"
        Me.chkShowNew.UseVisualStyleBackColor = True
        '
        'DataGridViewXml
        '
        Me.DataGridViewXml.AllowUserToAddRows = False
        Me.DataGridViewXml.AllowUserToDeleteRows = False
        Me.DataGridViewXml.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewXml.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewXml.Location = New System.Drawing.Point(140, 61)
        Me.DataGridViewXml.Name = "DataGridViewXml"
        Me.DataGridViewXml.ReadOnly = True
        Me.DataGridViewXml.Size = New System.Drawing.Size(819, 150)
        Me.DataGridViewXml.TabIndex = 4
        '
        'LabelXmlProgrss
        '
        Me.LabelXmlProgrss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelXmlProgrss.ForeColor = System.Drawing.Color.Yellow
        Me.LabelXmlProgrss.Location = New System.Drawing.Point(3, 58)
        Me.LabelXmlProgrss.Name = "LabelXmlProgrss"
        Me.LabelXmlProgrss.Size = New System.Drawing.Size(131, 156)
        Me.LabelXmlProgrss.TabIndex = 5
        Me.LabelXmlProgrss.Text = "Progress"
        Me.LabelXmlProgrss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "SYNC"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Button1, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBoxXMLFile, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.ComboBoxNotType, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonSyncNot, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelSyncProgress, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.ButtonReplace, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Button2, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ProgressBar1, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Button3, 0, 5)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1055, 474)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(3, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Select Xml File"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button1.Location = New System.Drawing.Point(952, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Browse"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxXMLFile
        '
        Me.TextBoxXMLFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxXMLFile.Location = New System.Drawing.Point(85, 60)
        Me.TextBoxXMLFile.Name = "TextBoxXMLFile"
        Me.TextBoxXMLFile.Size = New System.Drawing.Size(861, 20)
        Me.TextBoxXMLFile.TabIndex = 2
        '
        'ComboBoxNotType
        '
        Me.ComboBoxNotType.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNotType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNotType.FormattingEnabled = True
        Me.ComboBoxNotType.Items.AddRange(New Object() {"SELECT", "ABATEMENT", "EXCEMPTION"})
        Me.ComboBoxNotType.Location = New System.Drawing.Point(85, 32)
        Me.ComboBoxNotType.Name = "ComboBoxNotType"
        Me.ComboBoxNotType.Size = New System.Drawing.Size(861, 21)
        Me.ComboBoxNotType.TabIndex = 3
        '
        'ButtonSyncNot
        '
        Me.ButtonSyncNot.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonSyncNot.Location = New System.Drawing.Point(478, 137)
        Me.ButtonSyncNot.Name = "ButtonSyncNot"
        Me.ButtonSyncNot.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSyncNot.TabIndex = 4
        Me.ButtonSyncNot.Text = "Sync"
        Me.ButtonSyncNot.UseVisualStyleBackColor = True
        '
        'LabelSyncProgress
        '
        Me.LabelSyncProgress.AutoSize = True
        Me.LabelSyncProgress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSyncProgress.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelSyncProgress.ForeColor = System.Drawing.Color.Cyan
        Me.LabelSyncProgress.Location = New System.Drawing.Point(85, 163)
        Me.LabelSyncProgress.Name = "LabelSyncProgress"
        Me.LabelSyncProgress.Size = New System.Drawing.Size(861, 15)
        Me.LabelSyncProgress.TabIndex = 5
        Me.LabelSyncProgress.Text = "Progress"
        '
        'ButtonReplace
        '
        Me.ButtonReplace.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonReplace.Location = New System.Drawing.Point(428, 108)
        Me.ButtonReplace.Name = "ButtonReplace"
        Me.ButtonReplace.Size = New System.Drawing.Size(175, 23)
        Me.ButtonReplace.TabIndex = 6
        Me.ButtonReplace.Text = "Replace Table Data"
        Me.ButtonReplace.UseVisualStyleBackColor = True
        Me.ButtonReplace.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(952, 166)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 12)
        Me.ProgressBar1.TabIndex = 8
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(3, 137)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "REPLACE"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.ComboBox1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox1, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(549, 210)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.SetColumnSpan(Me.ComboBox1, 3)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SELECT", "ABATEMENT", "EXCEMPTION"})
        Me.ComboBox1.Location = New System.Drawing.Point(3, 34)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(194, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(3, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "XML FILE"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(93, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(84, 20)
        Me.TextBox1.TabIndex = 5
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TabPage6.Controls.Add(Me.btnExcempAcesStyle)
        Me.TabPage6.Controls.Add(Me.btnAbateAcesStyle)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "ACES"
        '
        'btnExcempAcesStyle
        '
        Me.btnExcempAcesStyle.Location = New System.Drawing.Point(58, 103)
        Me.btnExcempAcesStyle.Name = "btnExcempAcesStyle"
        Me.btnExcempAcesStyle.Size = New System.Drawing.Size(227, 23)
        Me.btnExcempAcesStyle.TabIndex = 1
        Me.btnExcempAcesStyle.Text = "Get &Excemption Aces Style"
        Me.btnExcempAcesStyle.UseVisualStyleBackColor = True
        '
        'btnAbateAcesStyle
        '
        Me.btnAbateAcesStyle.Location = New System.Drawing.Point(58, 50)
        Me.btnAbateAcesStyle.Name = "btnAbateAcesStyle"
        Me.btnAbateAcesStyle.Size = New System.Drawing.Size(227, 23)
        Me.btnAbateAcesStyle.TabIndex = 0
        Me.btnAbateAcesStyle.Text = "Get &Abatements Aces Style"
        Me.btnAbateAcesStyle.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TabPage7.Controls.Add(Me.btnShowKeyGenerator)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "KEY Generator"
        '
        'btnShowKeyGenerator
        '
        Me.btnShowKeyGenerator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShowKeyGenerator.Location = New System.Drawing.Point(169, 69)
        Me.btnShowKeyGenerator.Name = "btnShowKeyGenerator"
        Me.btnShowKeyGenerator.Size = New System.Drawing.Size(168, 23)
        Me.btnShowKeyGenerator.TabIndex = 0
        Me.btnShowKeyGenerator.Text = "Show &Key Generator"
        Me.btnShowKeyGenerator.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1061, 480)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.dgvSldService, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label12, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.dgvSldAbate, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.dgvSldAbtSn, 0, 2)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1061, 480)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'dgvSldService
        '
        Me.dgvSldService.AutoGenerateColumns = False
        Me.dgvSldService.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.ServiceDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.SubClauseDataGridViewTextBoxColumn, Me.StatusDataGridViewCheckBoxColumn2, Me.CommentDataGridViewTextBoxColumn2, Me.DescriptionDataGridViewTextBoxColumn2, Me.CreatedDataGridViewTextBoxColumn2, Me.ModifiedDataGridViewTextBoxColumn2})
        Me.dgvSldService.DataSource = Me.BSrcService
        Me.dgvSldService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSldService.Location = New System.Drawing.Point(3, 3)
        Me.dgvSldService.Name = "dgvSldService"
        Me.dgvSldService.ReadOnly = True
        Me.dgvSldService.Size = New System.Drawing.Size(524, 154)
        Me.dgvSldService.TabIndex = 0
        Me.dgvSldService.Text = "Label11"
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ServiceDataGridViewTextBoxColumn
        '
        Me.ServiceDataGridViewTextBoxColumn.DataPropertyName = "Service"
        Me.ServiceDataGridViewTextBoxColumn.HeaderText = "Service"
        Me.ServiceDataGridViewTextBoxColumn.Name = "ServiceDataGridViewTextBoxColumn"
        Me.ServiceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubClauseDataGridViewTextBoxColumn
        '
        Me.SubClauseDataGridViewTextBoxColumn.DataPropertyName = "SubClause"
        Me.SubClauseDataGridViewTextBoxColumn.HeaderText = "SubClause"
        Me.SubClauseDataGridViewTextBoxColumn.Name = "SubClauseDataGridViewTextBoxColumn"
        Me.SubClauseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewCheckBoxColumn2
        '
        Me.StatusDataGridViewCheckBoxColumn2.DataPropertyName = "Status"
        Me.StatusDataGridViewCheckBoxColumn2.HeaderText = "Status"
        Me.StatusDataGridViewCheckBoxColumn2.Name = "StatusDataGridViewCheckBoxColumn2"
        Me.StatusDataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'CommentDataGridViewTextBoxColumn2
        '
        Me.CommentDataGridViewTextBoxColumn2.DataPropertyName = "Comment"
        Me.CommentDataGridViewTextBoxColumn2.HeaderText = "Comment"
        Me.CommentDataGridViewTextBoxColumn2.Name = "CommentDataGridViewTextBoxColumn2"
        Me.CommentDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn2
        '
        Me.DescriptionDataGridViewTextBoxColumn2.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn2.Name = "DescriptionDataGridViewTextBoxColumn2"
        Me.DescriptionDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CreatedDataGridViewTextBoxColumn2
        '
        Me.CreatedDataGridViewTextBoxColumn2.DataPropertyName = "Created"
        Me.CreatedDataGridViewTextBoxColumn2.HeaderText = "Created"
        Me.CreatedDataGridViewTextBoxColumn2.Name = "CreatedDataGridViewTextBoxColumn2"
        Me.CreatedDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ModifiedDataGridViewTextBoxColumn2
        '
        Me.ModifiedDataGridViewTextBoxColumn2.DataPropertyName = "Modified"
        Me.ModifiedDataGridViewTextBoxColumn2.HeaderText = "Modified"
        Me.ModifiedDataGridViewTextBoxColumn2.Name = "ModifiedDataGridViewTextBoxColumn2"
        Me.ModifiedDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'BSrcService
        '
        Me.BSrcService.DataMember = "Tbl_Service"
        Me.BSrcService.DataSource = Me.BSrcDataSet
        '
        'BSrcDataSet
        '
        Me.BSrcDataSet.DataSource = Me.StDataSet1
        Me.BSrcDataSet.Position = 0
        '
        'StDataSet1
        '
        Me.StDataSet1.DataSetName = "STDataSet"
        Me.StDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(533, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Label12"
        '
        'dgvSldAbate
        '
        Me.dgvSldAbate.AutoGenerateColumns = False
        Me.dgvSldAbate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.ServiceIDDataGridViewTextBoxColumn, Me.NotificationDataGridViewTextBoxColumn, Me.StatusDataGridViewCheckBoxColumn1, Me.CommentDataGridViewTextBoxColumn1, Me.DescriptionDataGridViewTextBoxColumn1, Me.CreatedDataGridViewTextBoxColumn1, Me.ModifiedDataGridViewTextBoxColumn1})
        Me.dgvSldAbate.DataSource = Me.BSrcAbate
        Me.dgvSldAbate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSldAbate.Location = New System.Drawing.Point(3, 163)
        Me.dgvSldAbate.Name = "dgvSldAbate"
        Me.dgvSldAbate.ReadOnly = True
        Me.dgvSldAbate.Size = New System.Drawing.Size(524, 154)
        Me.dgvSldAbate.TabIndex = 2
        Me.dgvSldAbate.Text = "Label13"
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ServiceIDDataGridViewTextBoxColumn
        '
        Me.ServiceIDDataGridViewTextBoxColumn.DataPropertyName = "Service_ID"
        Me.ServiceIDDataGridViewTextBoxColumn.HeaderText = "Service_ID"
        Me.ServiceIDDataGridViewTextBoxColumn.Name = "ServiceIDDataGridViewTextBoxColumn"
        Me.ServiceIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NotificationDataGridViewTextBoxColumn
        '
        Me.NotificationDataGridViewTextBoxColumn.DataPropertyName = "Notification"
        Me.NotificationDataGridViewTextBoxColumn.HeaderText = "Notification"
        Me.NotificationDataGridViewTextBoxColumn.Name = "NotificationDataGridViewTextBoxColumn"
        Me.NotificationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewCheckBoxColumn1
        '
        Me.StatusDataGridViewCheckBoxColumn1.DataPropertyName = "Status"
        Me.StatusDataGridViewCheckBoxColumn1.HeaderText = "Status"
        Me.StatusDataGridViewCheckBoxColumn1.Name = "StatusDataGridViewCheckBoxColumn1"
        Me.StatusDataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'CommentDataGridViewTextBoxColumn1
        '
        Me.CommentDataGridViewTextBoxColumn1.DataPropertyName = "Comment"
        Me.CommentDataGridViewTextBoxColumn1.HeaderText = "Comment"
        Me.CommentDataGridViewTextBoxColumn1.Name = "CommentDataGridViewTextBoxColumn1"
        Me.CommentDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        Me.DescriptionDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CreatedDataGridViewTextBoxColumn1
        '
        Me.CreatedDataGridViewTextBoxColumn1.DataPropertyName = "Created"
        Me.CreatedDataGridViewTextBoxColumn1.HeaderText = "Created"
        Me.CreatedDataGridViewTextBoxColumn1.Name = "CreatedDataGridViewTextBoxColumn1"
        Me.CreatedDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ModifiedDataGridViewTextBoxColumn1
        '
        Me.ModifiedDataGridViewTextBoxColumn1.DataPropertyName = "Modified"
        Me.ModifiedDataGridViewTextBoxColumn1.HeaderText = "Modified"
        Me.ModifiedDataGridViewTextBoxColumn1.Name = "ModifiedDataGridViewTextBoxColumn1"
        Me.ModifiedDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BSrcAbate
        '
        Me.BSrcAbate.DataMember = "Abt_Notification_Service"
        Me.BSrcAbate.DataSource = Me.BSrcService
        '
        'dgvSldAbtSn
        '
        Me.dgvSldAbtSn.AutoGenerateColumns = False
        Me.dgvSldAbtSn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.AbtNotificationIDDataGridViewTextBoxColumn, Me.SerialNoDataGridViewTextBoxColumn, Me.AbatePercentDataGridViewTextBoxColumn, Me.StatusDataGridViewCheckBoxColumn, Me.CommentDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.CreatedDataGridViewTextBoxColumn, Me.ModifiedDataGridViewTextBoxColumn, Me.EffectiveDateDataGridViewTextBoxColumn})
        Me.dgvSldAbtSn.DataSource = Me.BSrcAbtNot
        Me.dgvSldAbtSn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSldAbtSn.Location = New System.Drawing.Point(3, 323)
        Me.dgvSldAbtSn.Name = "dgvSldAbtSn"
        Me.dgvSldAbtSn.ReadOnly = True
        Me.dgvSldAbtSn.Size = New System.Drawing.Size(524, 154)
        Me.dgvSldAbtSn.TabIndex = 3
        Me.dgvSldAbtSn.Text = "Label14"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AbtNotificationIDDataGridViewTextBoxColumn
        '
        Me.AbtNotificationIDDataGridViewTextBoxColumn.DataPropertyName = "Abt_NotificationID"
        Me.AbtNotificationIDDataGridViewTextBoxColumn.HeaderText = "Abt_NotificationID"
        Me.AbtNotificationIDDataGridViewTextBoxColumn.Name = "AbtNotificationIDDataGridViewTextBoxColumn"
        Me.AbtNotificationIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SerialNoDataGridViewTextBoxColumn
        '
        Me.SerialNoDataGridViewTextBoxColumn.DataPropertyName = "SerialNo"
        Me.SerialNoDataGridViewTextBoxColumn.HeaderText = "SerialNo"
        Me.SerialNoDataGridViewTextBoxColumn.Name = "SerialNoDataGridViewTextBoxColumn"
        Me.SerialNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AbatePercentDataGridViewTextBoxColumn
        '
        Me.AbatePercentDataGridViewTextBoxColumn.DataPropertyName = "AbatePercent"
        Me.AbatePercentDataGridViewTextBoxColumn.HeaderText = "AbatePercent"
        Me.AbatePercentDataGridViewTextBoxColumn.Name = "AbatePercentDataGridViewTextBoxColumn"
        Me.AbatePercentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewCheckBoxColumn
        '
        Me.StatusDataGridViewCheckBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewCheckBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewCheckBoxColumn.Name = "StatusDataGridViewCheckBoxColumn"
        Me.StatusDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "Comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "Comment"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        Me.CommentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreatedDataGridViewTextBoxColumn
        '
        Me.CreatedDataGridViewTextBoxColumn.DataPropertyName = "Created"
        Me.CreatedDataGridViewTextBoxColumn.HeaderText = "Created"
        Me.CreatedDataGridViewTextBoxColumn.Name = "CreatedDataGridViewTextBoxColumn"
        Me.CreatedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ModifiedDataGridViewTextBoxColumn
        '
        Me.ModifiedDataGridViewTextBoxColumn.DataPropertyName = "Modified"
        Me.ModifiedDataGridViewTextBoxColumn.HeaderText = "Modified"
        Me.ModifiedDataGridViewTextBoxColumn.Name = "ModifiedDataGridViewTextBoxColumn"
        Me.ModifiedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EffectiveDateDataGridViewTextBoxColumn
        '
        Me.EffectiveDateDataGridViewTextBoxColumn.DataPropertyName = "EffectiveDate"
        Me.EffectiveDateDataGridViewTextBoxColumn.HeaderText = "EffectiveDate"
        Me.EffectiveDateDataGridViewTextBoxColumn.Name = "EffectiveDateDataGridViewTextBoxColumn"
        Me.EffectiveDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BSrcAbtNot
        '
        Me.BSrcAbtNot.AllowNew = False
        Me.BSrcAbtNot.DataMember = "Abt_SlNo_Abt_Notification"
        Me.BSrcAbtNot.DataSource = Me.BSrcAbate
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Tbl_ServiceTableAdapter1
        '
        Me.Tbl_ServiceTableAdapter1.ClearBeforeFill = True
        '
        'Tbl_Abt_Notification_SlNoTableAdapter1
        '
        Me.Tbl_Abt_Notification_SlNoTableAdapter1.ClearBeforeFill = True
        '
        'Tbl_Abt_NotificationTableAdapter1
        '
        Me.Tbl_Abt_NotificationTableAdapter1.ClearBeforeFill = True
        '
        'Tbl_Exc_Notification_SlNoTableAdapter1
        '
        Me.Tbl_Exc_Notification_SlNoTableAdapter1.ClearBeforeFill = True
        '
        'Tbl_Exc_NotificationTableAdapter1
        '
        Me.Tbl_Exc_NotificationTableAdapter1.ClearBeforeFill = True
        '
        'PrintDialog2
        '
        Me.PrintDialog2.UseEXDialog = True
        '
        'BSrcExcemp
        '
        Me.BSrcExcemp.DataMember = "Exc_Notification_Service"
        Me.BSrcExcemp.DataSource = Me.BSrcService
        '
        'BSrcExcNot
        '
        Me.BSrcExcNot.DataMember = "Exc_SlNo_Exc_Notification"
        Me.BSrcExcNot.DataSource = Me.BSrcExcemp
        '
        'frmDataEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1069, 509)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDataEntry"
        Me.Text = "Data Entry"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvExcNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvExcSlNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgvAbateNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAbateSlNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.DataGridViewXml, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.dgvSldService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSrcService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSrcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSldAbate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSrcAbate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSldAbtSn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSrcAbtNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSrcExcemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSrcExcNot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
