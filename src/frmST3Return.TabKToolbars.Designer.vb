Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        Me.txtName.Location = New System.Drawing.Point(44, 149)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(1011, 20)
        Me.txtName.TabIndex = 7
        '
        'chkD
        '
        Me.chkD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.chkD.AutoSize = True
        Me.chkD.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkD, 4)
        Me.chkD.Location = New System.Drawing.Point(3, 97)
        Me.chkD.Name = "chkD"
        Me.chkD.Size = New System.Drawing.Size(1052, 17)
        Me.chkD.TabIndex = 4
        Me.chkD.Text = "(d) I/We have filed this Return within the specified time limit and in case of de" & _
            "lay, I/We have deposited the amount towards late filing as prescribed under Rule " & _
            "7C of ST Rules."
        Me.chkD.UseVisualStyleBackColor = False
        '
        'chkC
        '
        Me.chkC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.chkC.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkC, 4)
        Me.chkC.Location = New System.Drawing.Point(3, 74)
        Me.chkC.Name = "chkC"
        Me.chkC.Size = New System.Drawing.Size(1052, 17)
        Me.chkC.TabIndex = 3
        Me.chkC.Text = "(c) I/We have paid duty within the specified time limit and in case of delay, I/We" & _
            " have deposited the interest leviable thereon."
        Me.chkC.UseVisualStyleBackColor = True
        '
        'chkB
        '
        Me.chkB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.chkB.AutoSize = True
        Me.chkB.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkB, 4)
        Me.chkB.Location = New System.Drawing.Point(3, 51)
        Me.chkB.Name = "chkB"
        Me.chkB.Size = New System.Drawing.Size(1052, 17)
        Me.chkB.TabIndex = 2
        Me.chkB.Text = "(b) I/We have assessed and paid the Service Tax and/or availed and distributed CE" & _
            "NVAT credit correctly as per the provisions of the Finance Act, 1994 and the rule" & _
            "s made thereunder."
        Me.chkB.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.AutoCheck = False
        Me.CheckBox2.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelK.SetColumnSpan(Me.CheckBox2, 4)
        Me.CheckBox2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox2.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(1058, 25)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "PART K : SELF ASSESSMENT MEMORANDUM"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'chkA
        '
        Me.chkA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.chkA.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkA, 4)
        Me.chkA.Location = New System.Drawing.Point(3, 28)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(1052, 17)
        Me.chkA.TabIndex = 1
        Me.chkA.Text = "(a) I/We declare that the above particulars are in accordance with the records and" & _
            " books maintained by me/us and are correctly stated."
        Me.chkA.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel2.Location = New System.Drawing.Point(3, 178)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(34, 13)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.Text = "Place"
        '
        'txtIDNo
        '
        Me.txtIDNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelK.SetColumnSpan(Me.txtIDNo, 2)
        Me.txtIDNo.Location = New System.Drawing.Point(534, 232)
        Me.txtIDNo.MaxLength = 40
        Me.txtIDNo.Name = "txtIDNo"
        Me.txtIDNo.Size = New System.Drawing.Size(521, 20)
        Me.txtIDNo.TabIndex = 14
        '
        'txtNameSTRP
        '
        Me.txtNameSTRP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelK.SetColumnSpan(Me.txtNameSTRP, 2)
        Me.txtNameSTRP.Location = New System.Drawing.Point(534, 258)
        Me.txtNameSTRP.MaxLength = 40
        Me.txtNameSTRP.Name = "txtNameSTRP"
        Me.txtNameSTRP.Size = New System.Drawing.Size(521, 20)
        Me.txtNameSTRP.TabIndex = 16
        '
        'btnReturnValidate
        '
        Me.btnReturnValidate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanelK.SetColumnSpan(Me.btnReturnValidate, 4)
        Me.btnReturnValidate.Location = New System.Drawing.Point(420, 593)
        Me.btnReturnValidate.Name = "btnReturnValidate"
        Me.btnReturnValidate.Size = New System.Drawing.Size(217, 31)
        Me.btnReturnValidate.TabIndex = 17
        Me.btnReturnValidate.Text = "Validate &Return && Generate XML"
        Me.btnReturnValidate.UseVisualStyleBackColor = True
        '
        'ToolStripRight
        '
        Me.ToolStripRight.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripRight.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutoHToolStripButton, Me.ToolStripSeparator9, Me.GARToolStripButton, Me.eChallanToolStripButton, Me.ToolStripSeparator10, Me.PropToolStripButton})
        Me.ToolStripRight.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripRight.Location = New System.Drawing.Point(1102, 60)
        Me.ToolStripRight.Name = "ToolStripRight"
        Me.ToolStripRight.Size = New System.Drawing.Size(28, 106)
        Me.ToolStripRight.TabIndex = 7
        Me.ToolStripRight.Text = "ToolStrip1"
        '
        'AutoHToolStripButton
        '
        Me.AutoHToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AutoHToolStripButton.Image = CType(resources.GetObject("AutoHToolStripButton.Image"), System.Drawing.Image)
        Me.AutoHToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AutoHToolStripButton.Name = "AutoHToolStripButton"
        Me.AutoHToolStripButton.Size = New System.Drawing.Size(26, 20)
        Me.AutoHToolStripButton.Text = "Populate Part H lists"
        Me.AutoHToolStripButton.ToolTipText = "Populate Part H lists"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(26, 6)
        '
        'GARToolStripButton
        '
        Me.GARToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GARToolStripButton.Image = CType(resources.GetObject("GARToolStripButton.Image"), System.Drawing.Image)
        Me.GARToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GARToolStripButton.Name = "GARToolStripButton"
        Me.GARToolStripButton.Size = New System.Drawing.Size(26, 20)
        Me.GARToolStripButton.Text = "Generate G.A.R. Challan"
        '
        'eChallanToolStripButton
        '
        Me.eChallanToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.eChallanToolStripButton.Image = CType(resources.GetObject("eChallanToolStripButton.Image"), System.Drawing.Image)
        Me.eChallanToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.eChallanToolStripButton.Name = "eChallanToolStripButton"
        Me.eChallanToolStripButton.Size = New System.Drawing.Size(26, 20)
        Me.eChallanToolStripButton.Text = "e-Challan"
        Me.eChallanToolStripButton.ToolTipText = "e-Challan"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(26, 6)
        '
        'PropToolStripButton
        '
        Me.PropToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PropToolStripButton.Image = CType(resources.GetObject("PropToolStripButton.Image"), System.Drawing.Image)
        Me.PropToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PropToolStripButton.Name = "PropToolStripButton"
        Me.PropToolStripButton.Size = New System.Drawing.Size(26, 20)
        Me.PropToolStripButton.Text = "Return properties"
        Me.PropToolStripButton.ToolTipText = "Return properties"
        '
        'ToolStripLeft
        '
        Me.ToolStripLeft.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripLeft.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripButton, Me.ToolStripSeparator11, Me.BackToolStripButton, Me.ValidateToolStripButton, Me.NextToolStripButton, Me.ToolStripSeparator3, Me.XmlToolStripButton})
        Me.ToolStripLeft.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripLeft.Location = New System.Drawing.Point(0, 60)
        Me.ToolStripLeft.Name = "ToolStripLeft"
        Me.ToolStripLeft.Size = New System.Drawing.Size(24, 129)
        Me.ToolStripLeft.TabIndex = 0
        Me.ToolStripLeft.Text = "ToolStrip2"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = My.Resources.Resources.saveHS
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(22, 20)
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(22, 6)
        '
        'BackToolStripButton
        '
        Me.BackToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BackToolStripButton.Image = CType(resources.GetObject("BackToolStripButton.Image"), System.Drawing.Image)
        Me.BackToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackToolStripButton.Name = "BackToolStripButton"
        Me.BackToolStripButton.Size = New System.Drawing.Size(22, 20)
        Me.BackToolStripButton.Text = "Previous"
        Me.BackToolStripButton.ToolTipText = "Previous page"
        '
        'ValidateToolStripButton
        '
        Me.ValidateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ValidateToolStripButton.Image = CType(resources.GetObject("ValidateToolStripButton.Image"), System.Drawing.Image)
        Me.ValidateToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ValidateToolStripButton.Name = "ValidateToolStripButton"
        Me.ValidateToolStripButton.Size = New System.Drawing.Size(22, 20)
        Me.ValidateToolStripButton.Text = "Validate"
        Me.ValidateToolStripButton.ToolTipText = "Validate"
        '
        'NextToolStripButton
        '
        Me.NextToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NextToolStripButton.Image = CType(resources.GetObject("NextToolStripButton.Image"), System.Drawing.Image)
        Me.NextToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NextToolStripButton.Name = "NextToolStripButton"
        Me.NextToolStripButton.Size = New System.Drawing.Size(22, 20)
        Me.NextToolStripButton.Text = "Next"
        Me.NextToolStripButton.ToolTipText = "Next page"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(22, 6)
        '
        'XmlToolStripButton
        '
        Me.XmlToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.XmlToolStripButton.Image = CType(resources.GetObject("XmlToolStripButton.Image"), System.Drawing.Image)
        Me.XmlToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.XmlToolStripButton.Name = "XmlToolStripButton"
        Me.XmlToolStripButton.Size = New System.Drawing.Size(22, 20)
        Me.XmlToolStripButton.Text = "Generate Xml"
        Me.XmlToolStripButton.ToolTipText = "Generate Xml"
        '
        'SecretPanel
        '
        Me.SecretPanel.ContextMenuStrip = Me.ContextMenuStripPrivate
        Me.SecretPanel.Location = New System.Drawing.Point(1105, 668)
        Me.SecretPanel.Name = "SecretPanel"
        Me.SecretPanel.Size = New System.Drawing.Size(22, 30)
        Me.SecretPanel.TabIndex = 6
        '
        'btnValidate
        '
        Me.btnValidate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnValidate.Location = New System.Drawing.Point(432, 668)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(128, 30)
        Me.btnValidate.TabIndex = 3
        Me.btnValidate.Text = "&Validate"
        Me.btnValidate.UseVisualStyleBackColor = True
        '
        'btnGenrateXml
        '
        Me.btnGenrateXml.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnGenrateXml.Location = New System.Drawing.Point(566, 668)
        Me.btnGenrateXml.Name = "btnGenrateXml"
        Me.btnGenrateXml.Size = New System.Drawing.Size(128, 30)
        Me.btnGenrateXml.TabIndex = 4
        Me.btnGenrateXml.Text = "Genrate &Xml"
        Me.btnGenrateXml.UseVisualStyleBackColor = True
        '
        'ToolTipInvalidInput
        '
        Me.ToolTipInvalidInput.AutoPopDelay = 500
        Me.ToolTipInvalidInput.InitialDelay = 500
        Me.ToolTipInvalidInput.ReshowDelay = 100
        Me.ToolTipInvalidInput.ToolTipIcon = System.Windows.Forms.ToolTipIcon.[Error]
        Me.ToolTipInvalidInput.ToolTipTitle = "Unacceptable character(s)"
        '
        'ToolTipChallan
        '
        Me.ToolTipChallan.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ReturnMenuStrip
        '
        Me.ReturnMenuStrip.BackColor = System.Drawing.Color.Transparent
        Me.ReturnMenuStrip.BackgroundImage = My.Resources.Resources.Light_Sky_Blue_Gradient_Bar_Lite
        Me.ReturnMenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReturnMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActionToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.ReturnMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.ReturnMenuStrip.Name = "ReturnMenuStrip"
        Me.ReturnMenuStrip.Size = New System.Drawing.Size(1201, 24)
        Me.ReturnMenuStrip.TabIndex = 0
        Me.ReturnMenuStrip.Text = "MenuStrip1"
        '
        'ActionToolStripMenuItem
        '
        Me.ActionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToolStripMenuItem, Me.ValidateToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.ToolStripSeparator1, Me.GenerateXmlToolStripMenuItem, Me.GenerateChallanToolStripMenuItem, Me.ToolStripSeparator2, Me.PopulatePartHToolStripMenuItem, Me.ToolStripSeparator4, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator5, Me.CloseToolStripMenuItem})
        Me.ActionToolStripMenuItem.Name = "ActionToolStripMenuItem"
        Me.ActionToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ActionToolStripMenuItem.Text = "&Action"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Image = CType(resources.GetObject("BackToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Left Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.BackToolStripMenuItem.Text = "&Back"
        Me.BackToolStripMenuItem.ToolTipText = "Move to previous sheet"
        '
        'ValidateToolStripMenuItem
        '
        Me.ValidateToolStripMenuItem.Image = CType(resources.GetObject("ValidateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ValidateToolStripMenuItem.Name = "ValidateToolStripMenuItem"
        Me.ValidateToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ValidateToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ValidateToolStripMenuItem.Text = "&Validate"
        Me.ValidateToolStripMenuItem.ToolTipText = "Validate current sheet"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Image = CType(resources.GetObject("ForwardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Right Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ForwardToolStripMenuItem.Text = "&Forward"
        Me.ForwardToolStripMenuItem.ToolTipText = "Move to next sheet"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        '
        'GenerateXmlToolStripMenuItem
        '
        Me.GenerateXmlToolStripMenuItem.Image = CType(resources.GetObject("GenerateXmlToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GenerateXmlToolStripMenuItem.Name = "GenerateXmlToolStripMenuItem"
        Me.GenerateXmlToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.GenerateXmlToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.GenerateXmlToolStripMenuItem.Text = "Generate &Xml"
        Me.GenerateXmlToolStripMenuItem.ToolTipText = "Validate and Generate Xml"
        '
        'GenerateChallanToolStripMenuItem
        '
        Me.GenerateChallanToolStripMenuItem.Image = CType(resources.GetObject("GenerateChallanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GenerateChallanToolStripMenuItem.Name = "GenerateChallanToolStripMenuItem"
        Me.GenerateChallanToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GenerateChallanToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.GenerateChallanToolStripMenuItem.Text = "&Generate Challan"
        Me.GenerateChallanToolStripMenuItem.ToolTipText = "Generate G.A.R. challan"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        '
        'PopulatePartHToolStripMenuItem
        '
        Me.PopulatePartHToolStripMenuItem.Image = CType(resources.GetObject("PopulatePartHToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PopulatePartHToolStripMenuItem.Name = "PopulatePartHToolStripMenuItem"
        Me.PopulatePartHToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.PopulatePartHToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.PopulatePartHToolStripMenuItem.Text = "Populate Part &H"
        Me.PopulatePartHToolStripMenuItem.ToolTipText = "Populate Part H lists"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(203, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.SaveToolStripMenuItem.ToolTipText = "Save to disk"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        Me.SaveAsToolStripMenuItem.ToolTipText = "Save Return As"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(203, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        Me.CloseToolStripMenuItem.ToolTipText = "Close"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PropertiesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Image = CType(resources.GetObject("PropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PropertiesToolStripMenuItem.Text = "&Properties"
        Me.PropertiesToolStripMenuItem.ToolTipText = "Shows return's properties"
        '
        'CalculationInfoPopup1
        '
        Me.CalculationInfoPopup1.AcceptAlt = True
        Me.CalculationInfoPopup1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.CalculationInfoPopup1.MinimumSize = New System.Drawing.Size(629, 396)
        Me.CalculationInfoPopup1.Name = "CalculationInfoPopup1"
        Me.CalculationInfoPopup1.Padding = New System.Windows.Forms.Padding(0)
        Me.CalculationInfoPopup1.Size = New System.Drawing.Size(629, 396)
        '
        'frmST3Return
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1201, 742)
        Me.Controls.Add(Me.TableLayoutPanelButtons)
        Me.Controls.Add(Me.ReturnMenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.ReturnMenuStrip
        Me.Name = "frmST3Return"
        Me.Text = "frmST3Return"
        Me.TableLayoutPanelButtons.ResumeLayout(False)
        Me.TableLayoutPanelButtons.PerformLayout()
        Me.ContextMenuStripSheet.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageA1.ResumeLayout(False)
        Me.TabPageA1.PerformLayout()
        Me.TableLayoutPanelA1.ResumeLayout(False)
        Me.TableLayoutPanelA1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanelServiceGrid.ResumeLayout(False)
        CType(Me.dgvService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenuStrip1.ResumeLayout(False)
        Me.TabPageA2.ResumeLayout(False)
        Me.TabPageA2.PerformLayout()
        Me.TableLayoutPanelA2.ResumeLayout(False)
        Me.TableLayoutPanelA2.PerformLayout()
        Me.ToolStripProAss2.ResumeLayout(False)
        Me.ToolStripProAss2.PerformLayout()
        Me.ToolStripProAss1.ResumeLayout(False)
        Me.ToolStripProAss1.PerformLayout()
        Me.ToolStripAbate2.ResumeLayout(False)
        Me.ToolStripAbate2.PerformLayout()
        Me.ToolStripAbate1.ResumeLayout(False)
        Me.ToolStripAbate1.PerformLayout()
        Me.ToolStripExcemp1.ResumeLayout(False)
        Me.ToolStripExcemp1.PerformLayout()
        CType(Me.dgvProvisionalAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenuStrip2.ResumeLayout(False)
        CType(Me.dgvAbatementNotifications, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvExcemptionNotifications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripPrivate.ResumeLayout(False)
        Me.ToolStripExcemp2.ResumeLayout(False)
        Me.ToolStripExcemp2.PerformLayout()
        Me.TabPageB1.ResumeLayout(False)
        Me.TabPageB1.PerformLayout()
        Me.TableLayoutPanelB1.ResumeLayout(False)
        Me.TableLayoutPanelB1.PerformLayout()
        CType(Me.dgvSpecificRateB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelB112.ResumeLayout(False)
        Me.TableLayoutPanelB112.PerformLayout()
        CType(Me.dgvAdvaloremRateB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpProviderCalc.ResumeLayout(False)
        Me.tlpProviderCalc.PerformLayout()
        Me.ToolStripB1Spc1.ResumeLayout(False)
        Me.ToolStripB1Spc1.PerformLayout()
        Me.ToolStripB1Adv1.ResumeLayout(False)
        Me.ToolStripB1Adv1.PerformLayout()
        Me.ToolStripB1Spc2.ResumeLayout(False)
        Me.ToolStripB1Spc2.PerformLayout()
        Me.ToolStripB1Adv2.ResumeLayout(False)
        Me.ToolStripB1Adv2.PerformLayout()
        Me.TabPageB2.ResumeLayout(False)
        Me.TabPageB2.PerformLayout()
        Me.TlbB2.ResumeLayout(False)
        Me.TlbB2.PerformLayout()
        Me.TableLayoutPanelB212.ResumeLayout(False)
        Me.TableLayoutPanelB212.PerformLayout()
        CType(Me.dgvSpecificRateB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAdvaloremRateB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpReciverCalc.ResumeLayout(False)
        Me.tlpReciverCalc.PerformLayout()
        Me.ToolStripB2Adv1.ResumeLayout(False)
        Me.ToolStripB2Adv1.PerformLayout()
        Me.ToolStripB2Spc1.ResumeLayout(False)
        Me.ToolStripB2Spc1.PerformLayout()
        Me.ToolStripB2Adv2.ResumeLayout(False)
        Me.ToolStripB2Adv2.PerformLayout()
        Me.ToolStripB2Spc2.ResumeLayout(False)
        Me.ToolStripB2Spc2.PerformLayout()
        Me.TabPageC.ResumeLayout(False)
        Me.TabPageC.PerformLayout()
        Me.TableLayoutPanelC.ResumeLayout(False)
        Me.TableLayoutPanelC.PerformLayout()
        CType(Me.dgvC4Challans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripC1.ResumeLayout(False)
        Me.ToolStripC1.PerformLayout()
        Me.ToolStripC2.ResumeLayout(False)
        Me.ToolStripC2.PerformLayout()
        Me.TabPageDEF.ResumeLayout(False)
        Me.TabPageDEF.PerformLayout()
        Me.TableLayoutPanelDEF.ResumeLayout(False)
        Me.TableLayoutPanelDEF.PerformLayout()
        Me.TabPageG.ResumeLayout(False)
        Me.TabPageG.PerformLayout()
        Me.TableLayoutPanelG.ResumeLayout(False)
        Me.TableLayoutPanelG.PerformLayout()
        Me.tlpPartGOtherAmounts.ResumeLayout(False)
        Me.tlpPartGOtherAmounts.PerformLayout()
        Me.tlpInterest.ResumeLayout(False)
        Me.tlpInterest.PerformLayout()
        Me.tlpPenalty.ResumeLayout(False)
        Me.tlpPenalty.PerformLayout()
        Me.tlpLateFee.ResumeLayout(False)
        Me.tlpLateFee.PerformLayout()
        Me.TabPageH.ResumeLayout(False)
        Me.TabPageH.PerformLayout()
        Me.TableLayoutPanelH.ResumeLayout(False)
        Me.TableLayoutPanelH.PerformLayout()
        CType(Me.dgvHChallan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HGridContextMenuStrip.ResumeLayout(False)
        CType(Me.dgvHDocument, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripH21.ResumeLayout(False)
        Me.ToolStripH21.PerformLayout()
        Me.ToolStripH22.ResumeLayout(False)
        Me.ToolStripH22.PerformLayout()
        Me.ToolStripH11.ResumeLayout(False)
        Me.ToolStripH11.PerformLayout()
        Me.ToolStripH12.ResumeLayout(False)
        Me.ToolStripH12.PerformLayout()
        Me.TabPageI.ResumeLayout(False)
        Me.TabPageI.PerformLayout()
        Me.TableLayoutPanelI.ResumeLayout(False)
        Me.TableLayoutPanelI.PerformLayout()
        Me.tlp3334.ResumeLayout(False)
        Me.tlp3334.PerformLayout()
        Me.tlp3326.ResumeLayout(False)
        Me.tlp3326.PerformLayout()
        Me.tlp3234.ResumeLayout(False)
        Me.tlp3234.PerformLayout()
        Me.tlp3226.ResumeLayout(False)
        Me.tlp3226.PerformLayout()
        Me.tlp3_1_3_8.ResumeLayout(False)
        Me.tlp3_1_3_8.PerformLayout()
        Me.tlp3_1_2_6.ResumeLayout(False)
        Me.tlp3_1_2_6.PerformLayout()
        Me.TableLayoutPanelIChild1.ResumeLayout(False)
        Me.TableLayoutPanelIChild1.PerformLayout()
        Me.TableLayoutPanelIChild2.ResumeLayout(False)
        Me.TableLayoutPanelIChild2.PerformLayout()
        Me.TableLayoutPanelIChild2Second.ResumeLayout(False)
        Me.TableLayoutPanelIChild2Second.PerformLayout()
        Me.tlp3423.ResumeLayout(False)
        Me.tlp3423.PerformLayout()
        Me.tlpI3462.ResumeLayout(False)
        Me.tlpI3462.PerformLayout()
        Me.TabPageJ.ResumeLayout(False)
        Me.TabPageJ.PerformLayout()
        Me.TableLayoutPanelJ.ResumeLayout(False)
        Me.TableLayoutPanelJ.PerformLayout()
        Me.TabPageK.ResumeLayout(False)
        Me.TabPageK.PerformLayout()
        Me.TableLayoutPanelK.ResumeLayout(False)
        Me.TableLayoutPanelK.PerformLayout()
        Me.ToolStripRight.ResumeLayout(False)
        Me.ToolStripRight.PerformLayout()
        Me.ToolStripLeft.ResumeLayout(False)
        Me.ToolStripLeft.PerformLayout()
        Me.ReturnMenuStrip.ResumeLayout(False)
        Me.ReturnMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
