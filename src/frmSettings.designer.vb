<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanelGeneral = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.tlpGeneral = New System.Windows.Forms.TableLayoutPanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.chkAutoShec = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkAutoEdu = New System.Windows.Forms.CheckBox
        Me.lblPayableAuto = New System.Windows.Forms.Label
        Me.chkAutoST = New System.Windows.Forms.CheckBox
        Me.chkAutoCalc = New System.Windows.Forms.CheckBox
        Me.ckkAutoFill = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkD1 = New System.Windows.Forms.CheckBox
        Me.chkE1 = New System.Windows.Forms.CheckBox
        Me.chkF1 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.chkDA1 = New System.Windows.Forms.CheckBox
        Me.TabPanelXml = New System.Windows.Forms.TabPage
        Me.TableLayoutPanelXml = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.tlpXml = New System.Windows.Forms.TableLayoutPanel
        Me.btnBrowseXmlLocation = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtXmlLocation = New System.Windows.Forms.TextBox
        Me.LabelDataFileLocation = New System.Windows.Forms.Label
        Me.txtDataFileLocation = New System.Windows.Forms.TextBox
        Me.ButtonDataFileLocation = New System.Windows.Forms.Button
        Me.LabelBackupLocation = New System.Windows.Forms.Label
        Me.txtBackupLocation = New System.Windows.Forms.TextBox
        Me.ButtonBackupLocation = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.tlpBkUpRestore = New System.Windows.Forms.TableLayoutPanel
        Me.Label11 = New System.Windows.Forms.Label
        Me.tlpBkupRestoreInput = New System.Windows.Forms.TableLayoutPanel
        Me.btnChangeBakUpPath = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtBackupPath = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtRestoreFile = New System.Windows.Forms.TextBox
        Me.btnBrowseRestoreFile = New System.Windows.Forms.Button
        Me.tlpBkUpRestoreButtons = New System.Windows.Forms.TableLayoutPanel
        Me.btnBackUpDb = New System.Windows.Forms.Button
        Me.btnRestoreDb = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.btnDataBrowse = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtUpdataFile = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnCancelUpdate = New System.Windows.Forms.Button
        Me.ProgressBarUpdate = New System.Windows.Forms.ProgressBar
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblCurrentVersion = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ProgressBarCheckUpdates = New System.Windows.Forms.ProgressBar
        Me.LabelCheckUpdates = New System.Windows.Forms.Label
        Me.btnCheckNow = New System.Windows.Forms.Button
        Me.PictureLoading = New System.Windows.Forms.PictureBox
        Me.ToolTipSecret1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label17 = New System.Windows.Forms.Label
        Me.chkDB1 = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanelGeneral.SuspendLayout()
        Me.tlpGeneral.SuspendLayout()
        Me.TabPanelXml.SuspendLayout()
        Me.TableLayoutPanelXml.SuspendLayout()
        Me.tlpXml.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tlpBkUpRestore.SuspendLayout()
        Me.tlpBkupRestoreInput.SuspendLayout()
        Me.tlpBkUpRestoreButtons.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PictureLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(585, 380)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.AutoCheck = False
        Me.CheckBox2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanel2.SetColumnSpan(Me.CheckBox2, 2)
        Me.CheckBox2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox2.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(585, 32)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "Application Settings"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel1, 2)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(436, 348)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "Cancel"
        '
        'TabControl1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.TabControl1, 2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPanelXml)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(579, 307)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanelGeneral)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(571, 281)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelGeneral
        '
        Me.TableLayoutPanelGeneral.ColumnCount = 4
        Me.TableLayoutPanelGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelGeneral.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanelGeneral.Controls.Add(Me.tlpGeneral, 1, 1)
        Me.TableLayoutPanelGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelGeneral.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelGeneral.Name = "TableLayoutPanelGeneral"
        Me.TableLayoutPanelGeneral.RowCount = 2
        Me.TableLayoutPanelGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelGeneral.Size = New System.Drawing.Size(565, 275)
        Me.TableLayoutPanelGeneral.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.TableLayoutPanelGeneral.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "General "
        '
        'tlpGeneral
        '
        Me.tlpGeneral.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpGeneral.AutoSize = True
        Me.tlpGeneral.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.tlpGeneral.ColumnCount = 2
        Me.TableLayoutPanelGeneral.SetColumnSpan(Me.tlpGeneral, 2)
        Me.tlpGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpGeneral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGeneral.Controls.Add(Me.Label9, 0, 3)
        Me.tlpGeneral.Controls.Add(Me.chkAutoShec, 1, 3)
        Me.tlpGeneral.Controls.Add(Me.Label10, 0, 2)
        Me.tlpGeneral.Controls.Add(Me.chkAutoEdu, 1, 2)
        Me.tlpGeneral.Controls.Add(Me.lblPayableAuto, 0, 1)
        Me.tlpGeneral.Controls.Add(Me.chkAutoST, 1, 1)
        Me.tlpGeneral.Controls.Add(Me.chkAutoCalc, 0, 0)
        Me.tlpGeneral.Controls.Add(Me.ckkAutoFill, 0, 4)
        Me.tlpGeneral.Controls.Add(Me.Label4, 0, 5)
        Me.tlpGeneral.Controls.Add(Me.chkD1, 1, 5)
        Me.tlpGeneral.Controls.Add(Me.chkDA1, 1, 6)
        Me.tlpGeneral.Controls.Add(Me.Label8, 0, 9)
        Me.tlpGeneral.Controls.Add(Me.Label7, 0, 8)
        Me.tlpGeneral.Controls.Add(Me.Label16, 0, 6)
        Me.tlpGeneral.Controls.Add(Me.Label17, 0, 7)
        Me.tlpGeneral.Controls.Add(Me.chkF1, 1, 9)
        Me.tlpGeneral.Controls.Add(Me.chkE1, 1, 8)
        Me.tlpGeneral.Controls.Add(Me.chkDB1, 1, 7)
        Me.tlpGeneral.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlpGeneral.Location = New System.Drawing.Point(23, 17)
        Me.tlpGeneral.Name = "tlpGeneral"
        Me.tlpGeneral.RowCount = 10
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpGeneral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpGeneral.Size = New System.Drawing.Size(539, 240)
        Me.tlpGeneral.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 80)
        Me.Label9.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "SHEC payable"
        '
        'chkAutoShec
        '
        Me.chkAutoShec.AutoSize = True
        Me.chkAutoShec.Location = New System.Drawing.Point(161, 80)
        Me.chkAutoShec.Name = "chkAutoShec"
        Me.chkAutoShec.Size = New System.Drawing.Size(15, 14)
        Me.chkAutoShec.TabIndex = 6
        Me.chkAutoShec.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(32, 58)
        Me.Label10.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Edu cess payable"
        '
        'chkAutoEdu
        '
        Me.chkAutoEdu.AutoSize = True
        Me.chkAutoEdu.Location = New System.Drawing.Point(161, 58)
        Me.chkAutoEdu.Name = "chkAutoEdu"
        Me.chkAutoEdu.Size = New System.Drawing.Size(15, 14)
        Me.chkAutoEdu.TabIndex = 4
        Me.chkAutoEdu.UseVisualStyleBackColor = True
        '
        'lblPayableAuto
        '
        Me.lblPayableAuto.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPayableAuto.AutoSize = True
        Me.lblPayableAuto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayableAuto.Location = New System.Drawing.Point(32, 36)
        Me.lblPayableAuto.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.lblPayableAuto.Name = "lblPayableAuto"
        Me.lblPayableAuto.Size = New System.Drawing.Size(121, 13)
        Me.lblPayableAuto.TabIndex = 1
        Me.lblPayableAuto.Text = "Service tax payable"
        '
        'chkAutoST
        '
        Me.chkAutoST.AutoSize = True
        Me.chkAutoST.Location = New System.Drawing.Point(161, 36)
        Me.chkAutoST.Name = "chkAutoST"
        Me.chkAutoST.Size = New System.Drawing.Size(15, 14)
        Me.chkAutoST.TabIndex = 2
        Me.chkAutoST.UseVisualStyleBackColor = True
        '
        'chkAutoCalc
        '
        Me.chkAutoCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoCalc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAutoCalc.AutoCheck = False
        Me.chkAutoCalc.AutoSize = True
        Me.tlpGeneral.SetColumnSpan(Me.chkAutoCalc, 2)
        Me.chkAutoCalc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoCalc.Location = New System.Drawing.Point(5, 5)
        Me.chkAutoCalc.Name = "chkAutoCalc"
        Me.chkAutoCalc.Size = New System.Drawing.Size(529, 23)
        Me.chkAutoCalc.TabIndex = 0
        Me.chkAutoCalc.Text = "Auto calculations"
        Me.chkAutoCalc.UseVisualStyleBackColor = True
        '
        'ckkAutoFill
        '
        Me.ckkAutoFill.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckkAutoFill.Appearance = System.Windows.Forms.Appearance.Button
        Me.ckkAutoFill.AutoCheck = False
        Me.ckkAutoFill.AutoSize = True
        Me.tlpGeneral.SetColumnSpan(Me.ckkAutoFill, 2)
        Me.ckkAutoFill.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckkAutoFill.Location = New System.Drawing.Point(5, 102)
        Me.ckkAutoFill.Name = "ckkAutoFill"
        Me.ckkAutoFill.Size = New System.Drawing.Size(529, 23)
        Me.ckkAutoFill.TabIndex = 7
        Me.ckkAutoFill.Text = "Auto filling"
        Me.ckkAutoFill.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 133)
        Me.Label4.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "D1 Row"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 199)
        Me.Label7.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "E1 Row"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(32, 221)
        Me.Label8.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "F1 Row"
        '
        'chkD1
        '
        Me.chkD1.AutoSize = True
        Me.chkD1.Location = New System.Drawing.Point(161, 133)
        Me.chkD1.Name = "chkD1"
        Me.chkD1.Size = New System.Drawing.Size(15, 14)
        Me.chkD1.TabIndex = 9
        Me.chkD1.UseVisualStyleBackColor = True
        '
        'chkE1
        '
        Me.chkE1.AutoSize = True
        Me.chkE1.Location = New System.Drawing.Point(161, 199)
        Me.chkE1.Name = "chkE1"
        Me.chkE1.Size = New System.Drawing.Size(15, 14)
        Me.chkE1.TabIndex = 15
        Me.chkE1.UseVisualStyleBackColor = True
        '
        'chkF1
        '
        Me.chkF1.AutoSize = True
        Me.chkF1.Location = New System.Drawing.Point(161, 221)
        Me.chkF1.Name = "chkF1"
        Me.chkF1.Size = New System.Drawing.Size(15, 14)
        Me.chkF1.TabIndex = 17
        Me.chkF1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(32, 155)
        Me.Label16.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "DA1 Row"
        '
        'chkDA1
        '
        Me.chkDA1.AutoSize = True
        Me.chkDA1.Location = New System.Drawing.Point(161, 155)
        Me.chkDA1.Name = "chkDA1"
        Me.chkDA1.Size = New System.Drawing.Size(15, 14)
        Me.chkDA1.TabIndex = 11
        Me.chkDA1.UseVisualStyleBackColor = True
        '
        'TabPanelXml
        '
        Me.TabPanelXml.Controls.Add(Me.TableLayoutPanelXml)
        Me.TabPanelXml.Location = New System.Drawing.Point(4, 22)
        Me.TabPanelXml.Name = "TabPanelXml"
        Me.TabPanelXml.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPanelXml.Size = New System.Drawing.Size(560, 267)
        Me.TabPanelXml.TabIndex = 1
        Me.TabPanelXml.Text = "Location"
        Me.TabPanelXml.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelXml
        '
        Me.TableLayoutPanelXml.ColumnCount = 4
        Me.TableLayoutPanelXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelXml.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanelXml.Controls.Add(Me.tlpXml, 1, 3)
        Me.TableLayoutPanelXml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelXml.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanelXml.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelXml.Name = "TableLayoutPanelXml"
        Me.TableLayoutPanelXml.RowCount = 4
        Me.TableLayoutPanelXml.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelXml.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelXml.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelXml.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelXml.Size = New System.Drawing.Size(554, 261)
        Me.TableLayoutPanelXml.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.TableLayoutPanelXml.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Locations"
        '
        'tlpXml
        '
        Me.tlpXml.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpXml.AutoSize = True
        Me.tlpXml.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpXml.ColumnCount = 3
        Me.TableLayoutPanelXml.SetColumnSpan(Me.tlpXml, 2)
        Me.tlpXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpXml.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpXml.Controls.Add(Me.btnBrowseXmlLocation, 2, 0)
        Me.tlpXml.Controls.Add(Me.Label2, 0, 0)
        Me.tlpXml.Controls.Add(Me.txtXmlLocation, 1, 0)
        Me.tlpXml.Controls.Add(Me.LabelDataFileLocation, 0, 1)
        Me.tlpXml.Controls.Add(Me.txtDataFileLocation, 1, 1)
        Me.tlpXml.Controls.Add(Me.ButtonDataFileLocation, 2, 1)
        Me.tlpXml.Controls.Add(Me.LabelBackupLocation, 0, 2)
        Me.tlpXml.Controls.Add(Me.txtBackupLocation, 1, 2)
        Me.tlpXml.Controls.Add(Me.ButtonBackupLocation, 2, 2)
        Me.tlpXml.Location = New System.Drawing.Point(23, 17)
        Me.tlpXml.Name = "tlpXml"
        Me.tlpXml.RowCount = 3
        Me.tlpXml.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpXml.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpXml.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpXml.Size = New System.Drawing.Size(528, 91)
        Me.tlpXml.TabIndex = 0
        '
        'btnBrowseXmlLocation
        '
        Me.btnBrowseXmlLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowseXmlLocation.Location = New System.Drawing.Point(440, 4)
        Me.btnBrowseXmlLocation.Name = "btnBrowseXmlLocation"
        Me.btnBrowseXmlLocation.Size = New System.Drawing.Size(84, 23)
        Me.btnBrowseXmlLocation.TabIndex = 2
        Me.btnBrowseXmlLocation.Text = "Change..."
        Me.btnBrowseXmlLocation.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Xml Output location:"
        '
        'txtXmlLocation
        '
        Me.txtXmlLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtXmlLocation.Location = New System.Drawing.Point(135, 5)
        Me.txtXmlLocation.Name = "txtXmlLocation"
        Me.txtXmlLocation.Size = New System.Drawing.Size(298, 21)
        Me.txtXmlLocation.TabIndex = 1
        '
        'LabelDataFileLocation
        '
        Me.LabelDataFileLocation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelDataFileLocation.AutoSize = True
        Me.LabelDataFileLocation.Location = New System.Drawing.Point(4, 39)
        Me.LabelDataFileLocation.Name = "LabelDataFileLocation"
        Me.LabelDataFileLocation.Size = New System.Drawing.Size(108, 13)
        Me.LabelDataFileLocation.TabIndex = 3
        Me.LabelDataFileLocation.Text = "Data File Location"
        '
        'txtDataFileLocation
        '
        Me.txtDataFileLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDataFileLocation.Location = New System.Drawing.Point(135, 35)
        Me.txtDataFileLocation.Name = "txtDataFileLocation"
        Me.txtDataFileLocation.Size = New System.Drawing.Size(298, 21)
        Me.txtDataFileLocation.TabIndex = 4
        '
        'ButtonDataFileLocation
        '
        Me.ButtonDataFileLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDataFileLocation.Location = New System.Drawing.Point(440, 34)
        Me.ButtonDataFileLocation.Name = "ButtonDataFileLocation"
        Me.ButtonDataFileLocation.Size = New System.Drawing.Size(84, 23)
        Me.ButtonDataFileLocation.TabIndex = 5
        Me.ButtonDataFileLocation.Text = "Change..."
        Me.ButtonDataFileLocation.UseVisualStyleBackColor = True
        '
        'LabelBackupLocation
        '
        Me.LabelBackupLocation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelBackupLocation.AutoSize = True
        Me.LabelBackupLocation.Location = New System.Drawing.Point(4, 69)
        Me.LabelBackupLocation.Name = "LabelBackupLocation"
        Me.LabelBackupLocation.Size = New System.Drawing.Size(100, 13)
        Me.LabelBackupLocation.TabIndex = 6
        Me.LabelBackupLocation.Text = "Backup Location"
        '
        'txtBackupLocation
        '
        Me.txtBackupLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBackupLocation.Location = New System.Drawing.Point(135, 65)
        Me.txtBackupLocation.Name = "txtBackupLocation"
        Me.txtBackupLocation.Size = New System.Drawing.Size(298, 21)
        Me.txtBackupLocation.TabIndex = 7
        '
        'ButtonBackupLocation
        '
        Me.ButtonBackupLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBackupLocation.Location = New System.Drawing.Point(440, 64)
        Me.ButtonBackupLocation.Name = "ButtonBackupLocation"
        Me.ButtonBackupLocation.Size = New System.Drawing.Size(84, 23)
        Me.ButtonBackupLocation.TabIndex = 8
        Me.ButtonBackupLocation.Text = "Change..."
        Me.ButtonBackupLocation.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tlpBkUpRestore)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(560, 267)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Backup Restore"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tlpBkUpRestore
        '
        Me.tlpBkUpRestore.ColumnCount = 4
        Me.tlpBkUpRestore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBkUpRestore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpBkUpRestore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBkUpRestore.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpBkUpRestore.Controls.Add(Me.Label11, 0, 0)
        Me.tlpBkUpRestore.Controls.Add(Me.tlpBkupRestoreInput, 1, 3)
        Me.tlpBkUpRestore.Controls.Add(Me.tlpBkUpRestoreButtons, 0, 4)
        Me.tlpBkUpRestore.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpBkUpRestore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlpBkUpRestore.Location = New System.Drawing.Point(3, 3)
        Me.tlpBkUpRestore.Name = "tlpBkUpRestore"
        Me.tlpBkUpRestore.RowCount = 5
        Me.tlpBkUpRestore.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBkUpRestore.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBkUpRestore.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBkUpRestore.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBkUpRestore.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBkUpRestore.Size = New System.Drawing.Size(554, 261)
        Me.tlpBkUpRestore.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.tlpBkUpRestore.SetColumnSpan(Me.Label11, 3)
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Backup Restore"
        '
        'tlpBkupRestoreInput
        '
        Me.tlpBkupRestoreInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpBkupRestoreInput.AutoSize = True
        Me.tlpBkupRestoreInput.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpBkupRestoreInput.ColumnCount = 3
        Me.tlpBkUpRestore.SetColumnSpan(Me.tlpBkupRestoreInput, 2)
        Me.tlpBkupRestoreInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpBkupRestoreInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpBkupRestoreInput.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpBkupRestoreInput.Controls.Add(Me.btnChangeBakUpPath, 2, 0)
        Me.tlpBkupRestoreInput.Controls.Add(Me.Label12, 0, 0)
        Me.tlpBkupRestoreInput.Controls.Add(Me.txtBackupPath, 1, 0)
        Me.tlpBkupRestoreInput.Controls.Add(Me.Label13, 0, 1)
        Me.tlpBkupRestoreInput.Controls.Add(Me.txtRestoreFile, 1, 1)
        Me.tlpBkupRestoreInput.Controls.Add(Me.btnBrowseRestoreFile, 2, 1)
        Me.tlpBkupRestoreInput.Location = New System.Drawing.Point(23, 17)
        Me.tlpBkupRestoreInput.Name = "tlpBkupRestoreInput"
        Me.tlpBkupRestoreInput.RowCount = 2
        Me.tlpBkupRestoreInput.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBkupRestoreInput.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBkupRestoreInput.Size = New System.Drawing.Size(528, 61)
        Me.tlpBkupRestoreInput.TabIndex = 4
        '
        'btnChangeBakUpPath
        '
        Me.btnChangeBakUpPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeBakUpPath.Location = New System.Drawing.Point(440, 4)
        Me.btnChangeBakUpPath.Name = "btnChangeBakUpPath"
        Me.btnChangeBakUpPath.Size = New System.Drawing.Size(84, 23)
        Me.btnChangeBakUpPath.TabIndex = 3
        Me.btnChangeBakUpPath.Text = "Change..."
        Me.btnChangeBakUpPath.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Select Backup folder:"
        '
        'txtBackupPath
        '
        Me.txtBackupPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBackupPath.Location = New System.Drawing.Point(141, 5)
        Me.txtBackupPath.Name = "txtBackupPath"
        Me.txtBackupPath.Size = New System.Drawing.Size(292, 21)
        Me.txtBackupPath.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Restore source file:"
        '
        'txtRestoreFile
        '
        Me.txtRestoreFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRestoreFile.Location = New System.Drawing.Point(141, 35)
        Me.txtRestoreFile.Name = "txtRestoreFile"
        Me.txtRestoreFile.Size = New System.Drawing.Size(292, 21)
        Me.txtRestoreFile.TabIndex = 2
        '
        'btnBrowseRestoreFile
        '
        Me.btnBrowseRestoreFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowseRestoreFile.Location = New System.Drawing.Point(440, 34)
        Me.btnBrowseRestoreFile.Name = "btnBrowseRestoreFile"
        Me.btnBrowseRestoreFile.Size = New System.Drawing.Size(84, 23)
        Me.btnBrowseRestoreFile.TabIndex = 3
        Me.btnBrowseRestoreFile.Text = "Change..."
        Me.btnBrowseRestoreFile.UseVisualStyleBackColor = True
        '
        'tlpBkUpRestoreButtons
        '
        Me.tlpBkUpRestoreButtons.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tlpBkUpRestoreButtons.AutoSize = True
        Me.tlpBkUpRestoreButtons.ColumnCount = 2
        Me.tlpBkUpRestore.SetColumnSpan(Me.tlpBkUpRestoreButtons, 3)
        Me.tlpBkUpRestoreButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBkUpRestoreButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBkUpRestoreButtons.Controls.Add(Me.btnBackUpDb, 0, 0)
        Me.tlpBkUpRestoreButtons.Controls.Add(Me.btnRestoreDb, 1, 0)
        Me.tlpBkUpRestoreButtons.Location = New System.Drawing.Point(196, 229)
        Me.tlpBkUpRestoreButtons.Name = "tlpBkUpRestoreButtons"
        Me.tlpBkUpRestoreButtons.RowCount = 1
        Me.tlpBkUpRestoreButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBkUpRestoreButtons.Size = New System.Drawing.Size(162, 29)
        Me.tlpBkUpRestoreButtons.TabIndex = 5
        '
        'btnBackUpDb
        '
        Me.btnBackUpDb.Location = New System.Drawing.Point(3, 3)
        Me.btnBackUpDb.Name = "btnBackUpDb"
        Me.btnBackUpDb.Size = New System.Drawing.Size(75, 23)
        Me.btnBackUpDb.TabIndex = 0
        Me.btnBackUpDb.Text = "&Backup"
        Me.btnBackUpDb.UseVisualStyleBackColor = True
        '
        'btnRestoreDb
        '
        Me.btnRestoreDb.Location = New System.Drawing.Point(84, 3)
        Me.btnRestoreDb.Name = "btnRestoreDb"
        Me.btnRestoreDb.Size = New System.Drawing.Size(75, 23)
        Me.btnRestoreDb.TabIndex = 1
        Me.btnRestoreDb.Text = "&Restore"
        Me.btnRestoreDb.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(560, 267)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Updation"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 4)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(554, 261)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label5, 3)
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 14)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Data Update"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel4.Controls.Add(Me.btnDataBrowse, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtUpdataFile, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(23, 17)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(528, 31)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'btnDataBrowse
        '
        Me.btnDataBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDataBrowse.Location = New System.Drawing.Point(440, 4)
        Me.btnDataBrowse.Name = "btnDataBrowse"
        Me.btnDataBrowse.Size = New System.Drawing.Size(84, 23)
        Me.btnDataBrowse.TabIndex = 3
        Me.btnDataBrowse.Text = "..."
        Me.btnDataBrowse.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Data file:"
        '
        'txtUpdataFile
        '
        Me.txtUpdataFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUpdataFile.Location = New System.Drawing.Point(71, 5)
        Me.txtUpdataFile.Name = "txtUpdataFile"
        Me.txtUpdataFile.Size = New System.Drawing.Size(362, 21)
        Me.txtUpdataFile.TabIndex = 2
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel5.AutoSize = True
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel5, 3)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel5.Controls.Add(Me.btnUpdate, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnCancelUpdate, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ProgressBarUpdate, 0, 1)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(196, 219)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(162, 39)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(3, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "&Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCancelUpdate
        '
        Me.btnCancelUpdate.Enabled = False
        Me.btnCancelUpdate.Location = New System.Drawing.Point(84, 3)
        Me.btnCancelUpdate.Name = "btnCancelUpdate"
        Me.btnCancelUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelUpdate.TabIndex = 1
        Me.btnCancelUpdate.Text = "&Stop"
        Me.btnCancelUpdate.UseVisualStyleBackColor = True
        '
        'ProgressBarUpdate
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.ProgressBarUpdate, 2)
        Me.ProgressBarUpdate.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressBarUpdate.Location = New System.Drawing.Point(0, 29)
        Me.ProgressBarUpdate.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBarUpdate.Name = "ProgressBarUpdate"
        Me.ProgressBarUpdate.Size = New System.Drawing.Size(162, 10)
        Me.ProgressBarUpdate.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBarUpdate.TabIndex = 2
        Me.ProgressBarUpdate.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(560, 267)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Check Updates"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblCurrentVersion, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label15, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ProgressBarCheckUpdates, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelCheckUpdates, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.btnCheckNow, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureLoading, 2, 2)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(554, 261)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.TableLayoutPanel6.SetColumnSpan(Me.Label14, 3)
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(148, 14)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Check Newer Versions"
        '
        'lblCurrentVersion
        '
        Me.lblCurrentVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCurrentVersion.AutoSize = True
        Me.lblCurrentVersion.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentVersion.Location = New System.Drawing.Point(201, 20)
        Me.lblCurrentVersion.Name = "lblCurrentVersion"
        Me.lblCurrentVersion.Size = New System.Drawing.Size(172, 14)
        Me.lblCurrentVersion.TabIndex = 2
        Me.lblCurrentVersion.Text = "15.6.20"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(98, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Current version"
        '
        'ProgressBarCheckUpdates
        '
        Me.ProgressBarCheckUpdates.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel6.SetColumnSpan(Me.ProgressBarCheckUpdates, 3)
        Me.ProgressBarCheckUpdates.Location = New System.Drawing.Point(165, 247)
        Me.ProgressBarCheckUpdates.Name = "ProgressBarCheckUpdates"
        Me.ProgressBarCheckUpdates.Size = New System.Drawing.Size(243, 11)
        Me.ProgressBarCheckUpdates.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBarCheckUpdates.TabIndex = 7
        Me.ProgressBarCheckUpdates.Visible = False
        '
        'LabelCheckUpdates
        '
        Me.LabelCheckUpdates.AutoSize = True
        Me.TableLayoutPanel6.SetColumnSpan(Me.LabelCheckUpdates, 3)
        Me.LabelCheckUpdates.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheckUpdates.Location = New System.Drawing.Point(23, 71)
        Me.LabelCheckUpdates.Name = "LabelCheckUpdates"
        Me.LabelCheckUpdates.Size = New System.Drawing.Size(75, 23)
        Me.LabelCheckUpdates.TabIndex = 8
        Me.LabelCheckUpdates.Text = "Ready."
        '
        'btnCheckNow
        '
        Me.btnCheckNow.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCheckNow.Location = New System.Drawing.Point(95, 41)
        Me.btnCheckNow.Name = "btnCheckNow"
        Me.btnCheckNow.Size = New System.Drawing.Size(100, 23)
        Me.btnCheckNow.TabIndex = 9
        Me.btnCheckNow.Text = "Check Now"
        Me.btnCheckNow.UseVisualStyleBackColor = True
        '
        'PictureLoading
        '
        Me.PictureLoading.Image = My.Resources.Resources.loading
        Me.PictureLoading.Location = New System.Drawing.Point(201, 37)
        Me.PictureLoading.Name = "PictureLoading"
        Me.PictureLoading.Size = New System.Drawing.Size(31, 31)
        Me.PictureLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureLoading.TabIndex = 10
        Me.PictureLoading.TabStop = False
        Me.PictureLoading.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(32, 177)
        Me.Label17.Margin = New System.Windows.Forms.Padding(30, 0, 3, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "DB1 Row"
        '
        'chkDB1
        '
        Me.chkDB1.AutoSize = True
        Me.chkDB1.Location = New System.Drawing.Point(161, 177)
        Me.chkDB1.Name = "chkDB1"
        Me.chkDB1.Size = New System.Drawing.Size(15, 14)
        Me.chkDB1.TabIndex = 13
        Me.chkDB1.UseVisualStyleBackColor = True
        '
        'frmSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(595, 390)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 410)
        Me.Name = "frmSettings"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanelGeneral.ResumeLayout(False)
        Me.TableLayoutPanelGeneral.PerformLayout()
        Me.tlpGeneral.ResumeLayout(False)
        Me.tlpGeneral.PerformLayout()
        Me.TabPanelXml.ResumeLayout(False)
        Me.TableLayoutPanelXml.ResumeLayout(False)
        Me.TableLayoutPanelXml.PerformLayout()
        Me.tlpXml.ResumeLayout(False)
        Me.tlpXml.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.tlpBkUpRestore.ResumeLayout(False)
        Me.tlpBkUpRestore.PerformLayout()
        Me.tlpBkupRestoreInput.ResumeLayout(False)
        Me.tlpBkupRestoreInput.PerformLayout()
        Me.tlpBkUpRestoreButtons.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.PictureLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPanelXml As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanelXml As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtXmlLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseXmlLocation As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanelGeneral As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tlpGeneral As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpXml As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkAutoShec As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkAutoEdu As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTipSecret1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents tlpBkUpRestore As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tlpBkupRestoreInput As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnChangeBakUpPath As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBackupPath As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtRestoreFile As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseRestoreFile As System.Windows.Forms.Button
    Friend WithEvents tlpBkUpRestoreButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnBackUpDb As System.Windows.Forms.Button
    Friend WithEvents btnRestoreDb As System.Windows.Forms.Button
    Friend WithEvents lblPayableAuto As System.Windows.Forms.Label
    Friend WithEvents chkAutoST As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoCalc As System.Windows.Forms.CheckBox
    Friend WithEvents ckkAutoFill As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkD1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkE1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDataBrowse As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtUpdataFile As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCancelUpdate As System.Windows.Forms.Button
    Friend WithEvents ProgressBarUpdate As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentVersion As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ProgressBarCheckUpdates As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelCheckUpdates As System.Windows.Forms.Label
    Friend WithEvents btnCheckNow As System.Windows.Forms.Button
    Friend WithEvents PictureLoading As System.Windows.Forms.PictureBox
    Friend WithEvents LabelDataFileLocation As System.Windows.Forms.Label
    Friend WithEvents txtDataFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents ButtonDataFileLocation As System.Windows.Forms.Button
    Friend WithEvents LabelBackupLocation As System.Windows.Forms.Label
    Friend WithEvents txtBackupLocation As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBackupLocation As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkDA1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents chkDB1 As System.Windows.Forms.CheckBox

End Class
