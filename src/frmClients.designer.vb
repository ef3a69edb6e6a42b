<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClients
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClients))
        Me.tlpContent = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ResetToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.tlpClient = New System.Windows.Forms.TableLayoutPanel()
        Me.lblClientCode = New System.Windows.Forms.Label()
        Me.txtClientCode = New System.Windows.Forms.TextBox()
        Me.txtAssesseeName = New System.Windows.Forms.TextBox()
        Me.txtSTCNo = New System.Windows.Forms.TextBox()
        Me.txtPremisesCode = New System.Windows.Forms.TextBox()
        Me.lblAssesseeName = New System.Windows.Forms.Label()
        Me.lblSTCNo = New System.Windows.Forms.Label()
        Me.lblPremisesCode = New System.Windows.Forms.Label()
        Me.lblAddress1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelDivCode = New System.Windows.Forms.Label()
        Me.LabelRange = New System.Windows.Forms.Label()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.txtDivision = New System.Windows.Forms.TextBox()
        Me.txtRange = New System.Windows.Forms.TextBox()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.LabelPhone = New System.Windows.Forms.Label()
        Me.txtPIN = New System.Windows.Forms.TextBox()
        Me.LabelPIN = New System.Windows.Forms.Label()
        Me.txtCommissionerateCode = New System.Windows.Forms.TextBox()
        Me.LabelCommCode = New System.Windows.Forms.Label()
        Me.LabelCommName = New System.Windows.Forms.Label()
        Me.txtCommName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtACESUname = New System.Windows.Forms.TextBox()
        Me.txtACESPw = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtACESPwRetype = New System.Windows.Forms.TextBox()
        Me.cmbConstitution = New System.Windows.Forms.ComboBox()
        Me.lblConstitution = New System.Windows.Forms.Label()
        Me.chkGAR7Required = New System.Windows.Forms.CheckBox()
        Me.ErrorProviderPremisesCode = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ErrorProviderSTCNo = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderAssesseeName = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderConstitution = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderAddress = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderPhone = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderPIN = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderCommis = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderDivis = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderRange = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderCommName = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderUNPWD = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tlpContent.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.tlpClient.SuspendLayout()
        CType(Me.ErrorProviderPremisesCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderSTCNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderAssesseeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderConstitution, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderPIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderCommis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderDivis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderCommName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderUNPWD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpContent
        '
        Me.tlpContent.AutoSize = True
        Me.tlpContent.ColumnCount = 3
        Me.tlpContent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpContent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpContent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpContent.Controls.Add(Me.TableLayoutPanel1, 1, 1)
        Me.tlpContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpContent.Location = New System.Drawing.Point(0, 0)
        Me.tlpContent.Name = "tlpContent"
        Me.tlpContent.RowCount = 3
        Me.tlpContent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpContent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpContent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpContent.Size = New System.Drawing.Size(1050, 664)
        Me.tlpContent.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tlpClient, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(105, 23)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(840, 618)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.AutoCheck = False
        Me.CheckBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.CheckBox1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.Location = New System.Drawing.Point(1, 1)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(838, 33)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Client Registry"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.EditToolStripButton, Me.SaveToolStripButton, Me.SearchToolStripButton, Me.DeleteToolStripButton, Me.ResetToolStripButton, Me.CloseToolStripButton})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(103, 499)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(633, 60)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.AutoSize = False
        Me.NewToolStripButton.BackgroundImage = CType(resources.GetObject("NewToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.NewToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.NewToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.NewToolStripButton.Text = "&New"
        Me.NewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'EditToolStripButton
        '
        Me.EditToolStripButton.AutoSize = False
        Me.EditToolStripButton.BackgroundImage = CType(resources.GetObject("EditToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.EditToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.EditToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.EditToolStripButton.Name = "EditToolStripButton"
        Me.EditToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.EditToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.EditToolStripButton.Text = "&Edit"
        Me.EditToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.AutoSize = False
        Me.SaveToolStripButton.BackgroundImage = CType(resources.GetObject("SaveToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.SaveToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.SaveToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.SaveToolStripButton.Text = "&Save"
        Me.SaveToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SearchToolStripButton
        '
        Me.SearchToolStripButton.AutoSize = False
        Me.SearchToolStripButton.BackgroundImage = CType(resources.GetObject("SearchToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.SearchToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.SearchToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.SearchToolStripButton.Name = "SearchToolStripButton"
        Me.SearchToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.SearchToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.SearchToolStripButton.Text = "Searc&h"
        Me.SearchToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.AutoSize = False
        Me.DeleteToolStripButton.BackgroundImage = CType(resources.GetObject("DeleteToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.DeleteToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.DeleteToolStripButton.Text = "&Delete"
        Me.DeleteToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResetToolStripButton
        '
        Me.ResetToolStripButton.AutoSize = False
        Me.ResetToolStripButton.BackgroundImage = CType(resources.GetObject("ResetToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.ResetToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResetToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.ResetToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResetToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.ResetToolStripButton.Name = "ResetToolStripButton"
        Me.ResetToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.ResetToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.ResetToolStripButton.Text = "&Reset"
        Me.ResetToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.AutoSize = False
        Me.CloseToolStripButton.BackgroundImage = CType(resources.GetObject("CloseToolStripButton.BackgroundImage"), System.Drawing.Image)
        Me.CloseToolStripButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToolStripButton.ForeColor = System.Drawing.Color.Firebrick
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Margin = New System.Windows.Forms.Padding(5)
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Padding = New System.Windows.Forms.Padding(2)
        Me.CloseToolStripButton.Size = New System.Drawing.Size(80, 50)
        Me.CloseToolStripButton.Text = "&Close"
        Me.CloseToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tlpClient
        '
        Me.tlpClient.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tlpClient.AutoSize = True
        Me.tlpClient.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpClient.BackColor = System.Drawing.SystemColors.Control
        Me.tlpClient.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.tlpClient.ColumnCount = 3
        Me.tlpClient.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpClient.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpClient.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpClient.Controls.Add(Me.lblClientCode, 0, 0)
        Me.tlpClient.Controls.Add(Me.txtClientCode, 1, 0)
        Me.tlpClient.Controls.Add(Me.txtAssesseeName, 1, 1)
        Me.tlpClient.Controls.Add(Me.txtSTCNo, 1, 3)
        Me.tlpClient.Controls.Add(Me.txtPremisesCode, 1, 7)
        Me.tlpClient.Controls.Add(Me.lblAssesseeName, 0, 1)
        Me.tlpClient.Controls.Add(Me.lblSTCNo, 0, 3)
        Me.tlpClient.Controls.Add(Me.lblPremisesCode, 0, 7)
        Me.tlpClient.Controls.Add(Me.lblAddress1, 0, 9)
        Me.tlpClient.Controls.Add(Me.Label2, 0, 10)
        Me.tlpClient.Controls.Add(Me.LabelDivCode, 0, 15)
        Me.tlpClient.Controls.Add(Me.LabelRange, 0, 16)
        Me.tlpClient.Controls.Add(Me.txtAddress2, 1, 10)
        Me.tlpClient.Controls.Add(Me.txtAddress1, 1, 9)
        Me.tlpClient.Controls.Add(Me.txtDivision, 1, 15)
        Me.tlpClient.Controls.Add(Me.txtRange, 1, 16)
        Me.tlpClient.Controls.Add(Me.txtPhone, 1, 11)
        Me.tlpClient.Controls.Add(Me.LabelPhone, 0, 11)
        Me.tlpClient.Controls.Add(Me.txtPIN, 1, 12)
        Me.tlpClient.Controls.Add(Me.LabelPIN, 0, 12)
        Me.tlpClient.Controls.Add(Me.txtCommissionerateCode, 1, 14)
        Me.tlpClient.Controls.Add(Me.LabelCommCode, 0, 14)
        Me.tlpClient.Controls.Add(Me.LabelCommName, 0, 13)
        Me.tlpClient.Controls.Add(Me.txtCommName, 1, 13)
        Me.tlpClient.Controls.Add(Me.Label8, 0, 4)
        Me.tlpClient.Controls.Add(Me.Label9, 0, 5)
        Me.tlpClient.Controls.Add(Me.txtACESUname, 1, 4)
        Me.tlpClient.Controls.Add(Me.txtACESPw, 1, 5)
        Me.tlpClient.Controls.Add(Me.Label10, 0, 6)
        Me.tlpClient.Controls.Add(Me.txtACESPwRetype, 1, 6)
        Me.tlpClient.Controls.Add(Me.cmbConstitution, 1, 2)
        Me.tlpClient.Controls.Add(Me.lblConstitution, 0, 2)
        Me.tlpClient.Controls.Add(Me.chkGAR7Required, 0, 8)
        Me.tlpClient.Location = New System.Drawing.Point(59, 35)
        Me.tlpClient.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpClient.Name = "tlpClient"
        Me.tlpClient.RowCount = 19
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpClient.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpClient.Size = New System.Drawing.Size(722, 463)
        Me.tlpClient.TabIndex = 0
        '
        'lblClientCode
        '
        Me.lblClientCode.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblClientCode.AutoSize = True
        Me.lblClientCode.BackColor = System.Drawing.Color.Transparent
        Me.lblClientCode.Location = New System.Drawing.Point(63, 6)
        Me.lblClientCode.Name = "lblClientCode"
        Me.lblClientCode.Size = New System.Drawing.Size(61, 13)
        Me.lblClientCode.TabIndex = 0
        Me.lblClientCode.Text = "Client Code"
        '
        'txtClientCode
        '
        Me.txtClientCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClientCode.BackColor = System.Drawing.Color.White
        Me.txtClientCode.Location = New System.Drawing.Point(130, 3)
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(549, 20)
        Me.txtClientCode.TabIndex = 1
        Me.txtClientCode.TabStop = False
        '
        'txtAssesseeName
        '
        Me.txtAssesseeName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAssesseeName.Location = New System.Drawing.Point(130, 29)
        Me.txtAssesseeName.MaxLength = 60
        Me.txtAssesseeName.Name = "txtAssesseeName"
        Me.txtAssesseeName.Size = New System.Drawing.Size(549, 20)
        Me.txtAssesseeName.TabIndex = 3
        '
        'txtSTCNo
        '
        Me.txtSTCNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSTCNo.Location = New System.Drawing.Point(130, 85)
        Me.txtSTCNo.Name = "txtSTCNo"
        Me.txtSTCNo.Size = New System.Drawing.Size(549, 20)
        Me.txtSTCNo.TabIndex = 7
        '
        'txtPremisesCode
        '
        Me.txtPremisesCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPremisesCode.Location = New System.Drawing.Point(130, 189)
        Me.txtPremisesCode.Name = "txtPremisesCode"
        Me.txtPremisesCode.Size = New System.Drawing.Size(549, 20)
        Me.txtPremisesCode.TabIndex = 15
        Me.txtPremisesCode.Visible = False
        '
        'lblAssesseeName
        '
        Me.lblAssesseeName.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblAssesseeName.AutoSize = True
        Me.lblAssesseeName.BackColor = System.Drawing.Color.Transparent
        Me.lblAssesseeName.Location = New System.Drawing.Point(41, 32)
        Me.lblAssesseeName.Name = "lblAssesseeName"
        Me.lblAssesseeName.Size = New System.Drawing.Size(83, 13)
        Me.lblAssesseeName.TabIndex = 2
        Me.lblAssesseeName.Text = "Assessee &Name"
        '
        'lblSTCNo
        '
        Me.lblSTCNo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSTCNo.AutoSize = True
        Me.lblSTCNo.BackColor = System.Drawing.Color.Transparent
        Me.lblSTCNo.Location = New System.Drawing.Point(56, 88)
        Me.lblSTCNo.Name = "lblSTCNo"
        Me.lblSTCNo.Size = New System.Drawing.Size(68, 13)
        Me.lblSTCNo.TabIndex = 6
        Me.lblSTCNo.Text = "&STC Number"
        '
        'lblPremisesCode
        '
        Me.lblPremisesCode.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPremisesCode.AutoSize = True
        Me.lblPremisesCode.BackColor = System.Drawing.Color.Transparent
        Me.lblPremisesCode.Location = New System.Drawing.Point(47, 192)
        Me.lblPremisesCode.Name = "lblPremisesCode"
        Me.lblPremisesCode.Size = New System.Drawing.Size(77, 13)
        Me.lblPremisesCode.TabIndex = 14
        Me.lblPremisesCode.Text = "&Premises Code"
        Me.lblPremisesCode.Visible = False
        '
        'lblAddress1
        '
        Me.lblAddress1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblAddress1.AutoSize = True
        Me.lblAddress1.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress1.Location = New System.Drawing.Point(79, 241)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(45, 13)
        Me.lblAddress1.TabIndex = 17
        Me.lblAddress1.Text = "&Address"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(124, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 19
        '
        'LabelDivCode
        '
        Me.LabelDivCode.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelDivCode.AutoSize = True
        Me.LabelDivCode.BackColor = System.Drawing.Color.Transparent
        Me.LabelDivCode.Location = New System.Drawing.Point(52, 397)
        Me.LabelDivCode.Name = "LabelDivCode"
        Me.LabelDivCode.Size = New System.Drawing.Size(72, 13)
        Me.LabelDivCode.TabIndex = 29
        Me.LabelDivCode.Text = "Division Code"
        '
        'LabelRange
        '
        Me.LabelRange.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelRange.AutoSize = True
        Me.LabelRange.BackColor = System.Drawing.Color.Transparent
        Me.LabelRange.Location = New System.Drawing.Point(57, 423)
        Me.LabelRange.Name = "LabelRange"
        Me.LabelRange.Size = New System.Drawing.Size(67, 13)
        Me.LabelRange.TabIndex = 31
        Me.LabelRange.Text = "Range Code"
        '
        'txtAddress2
        '
        Me.txtAddress2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress2.Location = New System.Drawing.Point(130, 264)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(549, 20)
        Me.txtAddress2.TabIndex = 20
        '
        'txtAddress1
        '
        Me.txtAddress1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress1.Location = New System.Drawing.Point(130, 238)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(549, 20)
        Me.txtAddress1.TabIndex = 18
        '
        'txtDivision
        '
        Me.txtDivision.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDivision.Location = New System.Drawing.Point(130, 394)
        Me.txtDivision.Name = "txtDivision"
        Me.txtDivision.Size = New System.Drawing.Size(549, 20)
        Me.txtDivision.TabIndex = 30
        '
        'txtRange
        '
        Me.txtRange.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRange.Location = New System.Drawing.Point(130, 420)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(549, 20)
        Me.txtRange.TabIndex = 32
        '
        'txtPhone
        '
        Me.txtPhone.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPhone.Location = New System.Drawing.Point(130, 290)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(549, 20)
        Me.txtPhone.TabIndex = 22
        '
        'LabelPhone
        '
        Me.LabelPhone.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPhone.AutoSize = True
        Me.LabelPhone.BackColor = System.Drawing.Color.Transparent
        Me.LabelPhone.Location = New System.Drawing.Point(86, 293)
        Me.LabelPhone.Name = "LabelPhone"
        Me.LabelPhone.Size = New System.Drawing.Size(38, 13)
        Me.LabelPhone.TabIndex = 21
        Me.LabelPhone.Text = "Phone"
        '
        'txtPIN
        '
        Me.txtPIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPIN.Location = New System.Drawing.Point(130, 316)
        Me.txtPIN.Name = "txtPIN"
        Me.txtPIN.Size = New System.Drawing.Size(549, 20)
        Me.txtPIN.TabIndex = 24
        '
        'LabelPIN
        '
        Me.LabelPIN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPIN.AutoSize = True
        Me.LabelPIN.BackColor = System.Drawing.Color.Transparent
        Me.LabelPIN.Location = New System.Drawing.Point(99, 319)
        Me.LabelPIN.Name = "LabelPIN"
        Me.LabelPIN.Size = New System.Drawing.Size(25, 13)
        Me.LabelPIN.TabIndex = 23
        Me.LabelPIN.Text = "PIN"
        '
        'txtCommissionerateCode
        '
        Me.txtCommissionerateCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCommissionerateCode.Location = New System.Drawing.Point(130, 368)
        Me.txtCommissionerateCode.Name = "txtCommissionerateCode"
        Me.txtCommissionerateCode.Size = New System.Drawing.Size(549, 20)
        Me.txtCommissionerateCode.TabIndex = 28
        '
        'LabelCommCode
        '
        Me.LabelCommCode.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelCommCode.AutoSize = True
        Me.LabelCommCode.BackColor = System.Drawing.Color.Transparent
        Me.LabelCommCode.Location = New System.Drawing.Point(10, 371)
        Me.LabelCommCode.Name = "LabelCommCode"
        Me.LabelCommCode.Size = New System.Drawing.Size(114, 13)
        Me.LabelCommCode.TabIndex = 27
        Me.LabelCommCode.Text = "Commissionerate Code"
        '
        'LabelCommName
        '
        Me.LabelCommName.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelCommName.AutoSize = True
        Me.LabelCommName.BackColor = System.Drawing.Color.Transparent
        Me.LabelCommName.Location = New System.Drawing.Point(7, 345)
        Me.LabelCommName.Name = "LabelCommName"
        Me.LabelCommName.Size = New System.Drawing.Size(117, 13)
        Me.LabelCommName.TabIndex = 25
        Me.LabelCommName.Text = "Commissionerate Name"
        '
        'txtCommName
        '
        Me.txtCommName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCommName.Location = New System.Drawing.Point(130, 342)
        Me.txtCommName.Name = "txtCommName"
        Me.txtCommName.Size = New System.Drawing.Size(549, 20)
        Me.txtCommName.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(38, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "ACES &Username"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(40, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "ACES Pass&word"
        '
        'txtACESUname
        '
        Me.txtACESUname.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACESUname.Location = New System.Drawing.Point(130, 111)
        Me.txtACESUname.MaxLength = 12
        Me.txtACESUname.Name = "txtACESUname"
        Me.txtACESUname.Size = New System.Drawing.Size(549, 20)
        Me.txtACESUname.TabIndex = 9
        '
        'txtACESPw
        '
        Me.txtACESPw.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACESPw.Location = New System.Drawing.Point(130, 137)
        Me.txtACESPw.MaxLength = 12
        Me.txtACESPw.Name = "txtACESPw"
        Me.txtACESPw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtACESPw.Size = New System.Drawing.Size(549, 20)
        Me.txtACESPw.TabIndex = 11
        Me.txtACESPw.UseSystemPasswordChar = True
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(3, 166)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Retype ACES Password"
        '
        'txtACESPwRetype
        '
        Me.txtACESPwRetype.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtACESPwRetype.Location = New System.Drawing.Point(130, 163)
        Me.txtACESPwRetype.MaxLength = 12
        Me.txtACESPwRetype.Name = "txtACESPwRetype"
        Me.txtACESPwRetype.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtACESPwRetype.Size = New System.Drawing.Size(549, 20)
        Me.txtACESPwRetype.TabIndex = 13
        Me.txtACESPwRetype.UseSystemPasswordChar = True
        '
        'cmbConstitution
        '
        Me.cmbConstitution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbConstitution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConstitution.FormattingEnabled = True
        Me.cmbConstitution.Location = New System.Drawing.Point(130, 56)
        Me.cmbConstitution.Name = "cmbConstitution"
        Me.cmbConstitution.Size = New System.Drawing.Size(549, 21)
        Me.cmbConstitution.TabIndex = 5
        '
        'lblConstitution
        '
        Me.lblConstitution.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblConstitution.AutoSize = True
        Me.lblConstitution.BackColor = System.Drawing.Color.Transparent
        Me.lblConstitution.Location = New System.Drawing.Point(8, 60)
        Me.lblConstitution.Name = "lblConstitution"
        Me.lblConstitution.Size = New System.Drawing.Size(116, 13)
        Me.lblConstitution.TabIndex = 4
        Me.lblConstitution.Text = "&Costitution of Assessee"
        '
        'chkGAR7Required
        '
        Me.chkGAR7Required.AutoSize = True
        Me.tlpClient.SetColumnSpan(Me.chkGAR7Required, 2)
        Me.chkGAR7Required.Location = New System.Drawing.Point(3, 215)
        Me.chkGAR7Required.Name = "chkGAR7Required"
        Me.chkGAR7Required.Size = New System.Drawing.Size(134, 17)
        Me.chkGAR7Required.TabIndex = 16
        Me.chkGAR7Required.Text = "Requre GAR 7 Challan"
        Me.chkGAR7Required.UseVisualStyleBackColor = True
        '
        'ErrorProviderPremisesCode
        '
        Me.ErrorProviderPremisesCode.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderPremisesCode.ContainerControl = Me
        '
        'ErrorProviderSTCNo
        '
        Me.ErrorProviderSTCNo.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderSTCNo.ContainerControl = Me
        '
        'ErrorProviderAssesseeName
        '
        Me.ErrorProviderAssesseeName.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderAssesseeName.ContainerControl = Me
        '
        'ErrorProviderConstitution
        '
        Me.ErrorProviderConstitution.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderConstitution.ContainerControl = Me
        '
        'ErrorProviderAddress
        '
        Me.ErrorProviderAddress.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderAddress.ContainerControl = Me
        '
        'ErrorProviderPhone
        '
        Me.ErrorProviderPhone.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderPhone.ContainerControl = Me
        '
        'ErrorProviderPIN
        '
        Me.ErrorProviderPIN.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderPIN.ContainerControl = Me
        '
        'ErrorProviderCommis
        '
        Me.ErrorProviderCommis.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderCommis.ContainerControl = Me
        '
        'ErrorProviderDivis
        '
        Me.ErrorProviderDivis.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderDivis.ContainerControl = Me
        '
        'ErrorProviderRange
        '
        Me.ErrorProviderRange.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderRange.ContainerControl = Me
        '
        'ErrorProviderCommName
        '
        Me.ErrorProviderCommName.ContainerControl = Me
        '
        'ErrorProviderUNPWD
        '
        Me.ErrorProviderUNPWD.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProviderUNPWD.ContainerControl = Me
        '
        'frmClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 664)
        Me.Controls.Add(Me.tlpContent)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmClients"
        Me.Text = "Clients Registry"
        Me.tlpContent.ResumeLayout(False)
        Me.tlpContent.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tlpClient.ResumeLayout(False)
        Me.tlpClient.PerformLayout()
        CType(Me.ErrorProviderPremisesCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderSTCNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderAssesseeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderConstitution, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderPIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderCommis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderDivis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderCommName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderUNPWD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpContent As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResetToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlpClient As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblClientCode As System.Windows.Forms.Label
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents txtAssesseeName As System.Windows.Forms.TextBox
    Friend WithEvents txtSTCNo As System.Windows.Forms.TextBox
    Friend WithEvents txtPremisesCode As System.Windows.Forms.TextBox
    Friend WithEvents cmbConstitution As System.Windows.Forms.ComboBox
    Friend WithEvents lblAssesseeName As System.Windows.Forms.Label
    Friend WithEvents lblSTCNo As System.Windows.Forms.Label
    Friend WithEvents lblPremisesCode As System.Windows.Forms.Label
    Friend WithEvents lblConstitution As System.Windows.Forms.Label
    Friend WithEvents ErrorProviderPremisesCode As System.Windows.Forms.ErrorProvider
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ErrorProviderSTCNo As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderAssesseeName As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderConstitution As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblAddress1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelCommCode As System.Windows.Forms.Label
    Friend WithEvents LabelDivCode As System.Windows.Forms.Label
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCommissionerateCode As System.Windows.Forms.TextBox
    Friend WithEvents txtDivision As System.Windows.Forms.TextBox
    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents txtPIN As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelPhone As System.Windows.Forms.Label
    Friend WithEvents LabelPIN As System.Windows.Forms.Label
    Friend WithEvents ErrorProviderAddress As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderPhone As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderPIN As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderCommis As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderDivis As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProviderRange As System.Windows.Forms.ErrorProvider
    Friend WithEvents LabelCommName As System.Windows.Forms.Label
    Friend WithEvents txtCommName As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProviderCommName As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtACESUname As System.Windows.Forms.TextBox
    Friend WithEvents txtACESPw As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtACESPwRetype As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProviderUNPWD As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkGAR7Required As System.Windows.Forms.CheckBox
End Class
