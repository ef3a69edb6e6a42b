Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST3Return))
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ntbG19_1
        '
        Me.ntbG19_1.Name = "ntbG19_1"
        Me.ntbG19_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_1.TabIndex = 156
        Me.ntbG19_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_1
        '
        Me.ntbG18_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_1.Location = New System.Drawing.Point(405, 576)
        Me.ntbG18_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG18_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_1.Name = "ntbG18_1"
        Me.ntbG18_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_1.TabIndex = 148
        Me.ntbG18_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG17_1
        '
        Me.ntbG17_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_1.Location = New System.Drawing.Point(405, 548)
        Me.ntbG17_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG17_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_1.Name = "ntbG17_1"
        Me.ntbG17_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_1.TabIndex = 140
        Me.ntbG17_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG17_total
        '
        Me.ntbG17_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG17_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG17_total.Location = New System.Drawing.Point(935, 548)
        Me.ntbG17_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG17_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG17_total.Name = "ntbG17_total"
        Me.ntbG17_total.ReadOnly = True
        Me.ntbG17_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG17_total.TabIndex = 145
        Me.ntbG17_total.TabStop = False
        Me.ntbG17_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG18_total
        '
        Me.ntbG18_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG18_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG18_total.Location = New System.Drawing.Point(935, 576)
        Me.ntbG18_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG18_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG18_total.Name = "ntbG18_total"
        Me.ntbG18_total.ReadOnly = True
        Me.ntbG18_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG18_total.TabIndex = 153
        Me.ntbG18_total.TabStop = False
        Me.ntbG18_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG19_total
        '
        Me.ntbG19_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG19_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG19_total.Location = New System.Drawing.Point(935, 605)
        Me.ntbG19_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG19_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG19_total.Name = "ntbG19_total"
        Me.ntbG19_total.ReadOnly = True
        Me.ntbG19_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG19_total.TabIndex = 161
        Me.ntbG19_total.TabStop = False
        Me.ntbG19_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG20_total
        '
        Me.ntbG20_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG20_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG20_total.Location = New System.Drawing.Point(935, 632)
        Me.ntbG20_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG20_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG20_total.Name = "ntbG20_total"
        Me.ntbG20_total.ReadOnly = True
        Me.ntbG20_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG20_total.TabIndex = 169
        Me.ntbG20_total.TabStop = False
        Me.ntbG20_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_total
        '
        Me.ntbG21_total.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_total.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_total.Location = New System.Drawing.Point(935, 660)
        Me.ntbG21_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_total.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_total.Name = "ntbG21_total"
        Me.ntbG21_total.ReadOnly = True
        Me.ntbG21_total.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_total.TabIndex = 177
        Me.ntbG21_total.TabStop = False
        Me.ntbG21_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_5
        '
        Me.ntbG21_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_5.Location = New System.Drawing.Point(829, 660)
        Me.ntbG21_5.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_5.Name = "ntbG21_5"
        Me.ntbG21_5.ReadOnly = True
        Me.ntbG21_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_5.TabIndex = 176
        Me.ntbG21_5.TabStop = False
        Me.ntbG21_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_4
        '
        Me.ntbG21_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_4.Location = New System.Drawing.Point(723, 660)
        Me.ntbG21_4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_4.Name = "ntbG21_4"
        Me.ntbG21_4.ReadOnly = True
        Me.ntbG21_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_4.TabIndex = 175
        Me.ntbG21_4.TabStop = False
        Me.ntbG21_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_3
        '
        Me.ntbG21_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_3.Location = New System.Drawing.Point(617, 660)
        Me.ntbG21_3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_3.Name = "ntbG21_3"
        Me.ntbG21_3.ReadOnly = True
        Me.ntbG21_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_3.TabIndex = 174
        Me.ntbG21_3.TabStop = False
        Me.ntbG21_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_2
        '
        Me.ntbG21_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_2.Location = New System.Drawing.Point(511, 660)
        Me.ntbG21_2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_2.Name = "ntbG21_2"
        Me.ntbG21_2.ReadOnly = True
        Me.ntbG21_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_2.TabIndex = 173
        Me.ntbG21_2.TabStop = False
        Me.ntbG21_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_1
        '
        Me.ntbG21_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_1.Location = New System.Drawing.Point(405, 660)
        Me.ntbG21_1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_1.Name = "ntbG21_1"
        Me.ntbG21_1.ReadOnly = True
        Me.ntbG21_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_1.TabIndex = 172
        Me.ntbG21_1.TabStop = False
        Me.ntbG21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG21_0
        '
        Me.ntbG21_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbG21_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbG21_0.Location = New System.Drawing.Point(299, 660)
        Me.ntbG21_0.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ntbG21_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG21_0.Name = "ntbG21_0"
        Me.ntbG21_0.ReadOnly = True
        Me.ntbG21_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbG21_0.TabIndex = 171
        Me.ntbG21_0.TabStop = False
        Me.ntbG21_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LateFeeControl1
        '
        Me.LateFeeControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateFeeControl1.Location = New System.Drawing.Point(204, 79)
        Me.LateFeeControl1.MinimumSize = New System.Drawing.Size(300, 150)
        Me.LateFeeControl1.Name = "LateFeeControl1"
        Me.LateFeeControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.LateFeeControl1.Size = New System.Drawing.Size(300, 150)
        Me.LateFeeControl1.TabIndex = 1
        '
        'PenaltyCalculatorControl1
        '
        Me.PenaltyCalculatorControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PenaltyCalculatorControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PenaltyCalculatorControl1.Location = New System.Drawing.Point(53, 72)
        Me.PenaltyCalculatorControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.PenaltyCalculatorControl1.MinimumSize = New System.Drawing.Size(400, 300)
        Me.PenaltyCalculatorControl1.Name = "PenaltyCalculatorControl1"
        Me.PenaltyCalculatorControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.PenaltyCalculatorControl1.PenaltyFinder = Nothing
        Me.PenaltyCalculatorControl1.Size = New System.Drawing.Size(400, 300)
        Me.PenaltyCalculatorControl1.TabIndex = 1
        '
        'InterestCalculatorControl1
        '
        Me.InterestCalculatorControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterestCalculatorControl1.InterestFinder = Nothing
        Me.InterestCalculatorControl1.Location = New System.Drawing.Point(6, 75)
        Me.InterestCalculatorControl1.MinimumSize = New System.Drawing.Size(500, 275)
        Me.InterestCalculatorControl1.Name = "InterestCalculatorControl1"
        Me.InterestCalculatorControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.InterestCalculatorControl1.Size = New System.Drawing.Size(520, 276)
        Me.InterestCalculatorControl1.TabIndex = 2
        '
        'TabPageH
        '
        Me.TabPageH.AutoScroll = True
        Me.TabPageH.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageH.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageH.Controls.Add(Me.TableLayoutPanelH)
        Me.TabPageH.Location = New System.Drawing.Point(4, 22)
        Me.TabPageH.Name = "TabPageH"
        Me.TabPageH.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageH.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageH.TabIndex = 7
        Me.TabPageH.Text = "H"
        '
        'TableLayoutPanelH
        '
        Me.TableLayoutPanelH.AutoSize = True
        Me.TableLayoutPanelH.ColumnCount = 3
        Me.TableLayoutPanelH.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelH.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelH.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelH.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelH.Controls.Add(Me.dgvHChallan, 1, 2)
        Me.TableLayoutPanelH.Controls.Add(Me.chkPartHSrcDetails, 0, 5)
        Me.TableLayoutPanelH.Controls.Add(Me.chkPartHesc, 0, 1)
        Me.TableLayoutPanelH.Controls.Add(Me.chkPartH, 0, 0)
        Me.TableLayoutPanelH.Controls.Add(Me.dgvHDocument, 1, 6)
        Me.TableLayoutPanelH.Controls.Add(Me.ToolStripH21, 0, 6)
        Me.TableLayoutPanelH.Controls.Add(Me.ToolStripH22, 2, 6)
        Me.TableLayoutPanelH.Controls.Add(Me.ToolStripH11, 0, 2)
        Me.TableLayoutPanelH.Controls.Add(Me.ToolStripH12, 2, 2)
        Me.TableLayoutPanelH.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelH.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelH.Name = "TableLayoutPanelH"
        Me.TableLayoutPanelH.RowCount = 10
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelH.Size = New System.Drawing.Size(1058, 201)
        Me.TableLayoutPanelH.TabIndex = 5
        '
        'dgvHChallan
        '
        Me.dgvHChallan.AllowUserToResizeColumns = False
        Me.dgvHChallan.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvHChallan.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.dgvHChallan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvHChallan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHChallan.ContextMenuStrip = Me.HGridContextMenuStrip
        Me.dgvHChallan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvHChallan.Location = New System.Drawing.Point(23, 45)
        Me.dgvHChallan.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvHChallan.Name = "dgvHChallan"
        Me.dgvHChallan.Size = New System.Drawing.Size(1012, 35)
        Me.dgvHChallan.TabIndex = 3
        '
        'HGridContextMenuStrip
        '
        Me.HGridContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddRowToolStripMenuItem, Me.RemoveRowToolStripMenuItem, Me.ToolStripSeparator6, Me.PopulateToolStripMenuItem})
        Me.HGridContextMenuStrip.Name = "HGridContextMenuStrip"
        Me.HGridContextMenuStrip.Size = New System.Drawing.Size(165, 76)
        '
        'AddRowToolStripMenuItem
        '
        Me.AddRowToolStripMenuItem.Image = CType(resources.GetObject("AddRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddRowToolStripMenuItem.Name = "AddRowToolStripMenuItem"
        Me.AddRowToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AddRowToolStripMenuItem.Text = "&Add New Row"
        '
        'RemoveRowToolStripMenuItem
        '
        Me.RemoveRowToolStripMenuItem.Image = CType(resources.GetObject("RemoveRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveRowToolStripMenuItem.Name = "RemoveRowToolStripMenuItem"
        Me.RemoveRowToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RemoveRowToolStripMenuItem.Text = "&Remove Selected"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(161, 6)
        '
        'PopulateToolStripMenuItem
        '
        Me.PopulateToolStripMenuItem.Image = CType(resources.GetObject("PopulateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PopulateToolStripMenuItem.Name = "PopulateToolStripMenuItem"
        Me.PopulateToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PopulateToolStripMenuItem.Text = "Auto populate"
        Me.PopulateToolStripMenuItem.ToolTipText = "Populate respective values from D,E,F & G."
        '
        'chkPartHSrcDetails
        '
        Me.chkPartHSrcDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartHSrcDetails.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartHSrcDetails.AutoCheck = False
        Me.chkPartHSrcDetails.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelH.SetColumnSpan(Me.chkPartHSrcDetails, 3)
        Me.chkPartHSrcDetails.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartHSrcDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartHSrcDetails.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartHSrcDetails.Location = New System.Drawing.Point(0, 93)
        Me.chkPartHSrcDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartHSrcDetails.Name = "chkPartHSrcDetails"
        Me.chkPartHSrcDetails.Size = New System.Drawing.Size(1058, 40)
        Me.chkPartHSrcDetails.TabIndex = 5
        Me.chkPartHSrcDetails.TabStop = False
        Me.chkPartHSrcDetails.Text = resources.GetString("chkPartHSrcDetails.Text")
        Me.chkPartHSrcDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartHSrcDetails.UseVisualStyleBackColor = False
        '
        'chkPartHesc
        '
        Me.chkPartHesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartHesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartHesc.AutoCheck = False
        Me.chkPartHesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelH.SetColumnSpan(Me.chkPartHesc, 3)
        Me.chkPartHesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartHesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartHesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartHesc.Location = New System.Drawing.Point(0, 25)
        Me.chkPartHesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartHesc.Name = "chkPartHesc"
        Me.chkPartHesc.Size = New System.Drawing.Size(1058, 20)
        Me.chkPartHesc.TabIndex = 1
        Me.chkPartHesc.TabStop = False
        Me.chkPartHesc.Text = "(vide which Service Tax, Swachh Bharat Cess, Krishi Kalyan Cess, Education Cess, S" & _
    "econdary and Higher Education Cess and other amounts have been paid in cash)"
        Me.chkPartHesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartHesc.UseVisualStyleBackColor = False
        '
        'chkPartH
        '
        Me.chkPartH.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartH.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartH.AutoCheck = False
        Me.chkPartH.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelH.SetColumnSpan(Me.chkPartH, 3)
        Me.chkPartH.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartH.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartH.Location = New System.Drawing.Point(0, 0)
        Me.chkPartH.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartH.Name = "chkPartH"
        Me.chkPartH.Size = New System.Drawing.Size(1058, 25)
        Me.chkPartH.TabIndex = 0
        Me.chkPartH.TabStop = False
        Me.chkPartH.Text = "Part H1 : DETAILS OF CHALLAN"
        Me.chkPartH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartH.UseVisualStyleBackColor = False
        '
        'dgvHDocument
        '
        Me.dgvHDocument.AllowUserToResizeColumns = False
        Me.dgvHDocument.AllowUserToResizeRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvHDocument.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.dgvHDocument.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvHDocument.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvHDocument.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHDocument.ContextMenuStrip = Me.HGridContextMenuStrip
        Me.dgvHDocument.Location = New System.Drawing.Point(23, 133)
        Me.dgvHDocument.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvHDocument.Name = "dgvHDocument"
        Me.dgvHDocument.Size = New System.Drawing.Size(1012, 35)
        Me.dgvHDocument.TabIndex = 7
        '
        'ToolStripH21
        '
        Me.ToolStripH21.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripH21.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbH2Add1, Me.tsbH2Del1})
        Me.ToolStripH21.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripH21.Location = New System.Drawing.Point(0, 133)
        Me.ToolStripH21.Name = "ToolStripH21"
        Me.TableLayoutPanelH.SetRowSpan(Me.ToolStripH21, 2)
        Me.ToolStripH21.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripH21.TabIndex = 6
        Me.ToolStripH21.Text = "ToolStrip1"
        '
        'tsbH2Add1
        '
        Me.tsbH2Add1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH2Add1.Image = My.Resources.Resources._PlusBlue
        Me.tsbH2Add1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH2Add1.Name = "tsbH2Add1"
        Me.tsbH2Add1.Size = New System.Drawing.Size(18, 20)
        Me.tsbH2Add1.Text = "ToolStripButton1"
        Me.tsbH2Add1.ToolTipText = "Add New Row"
        '
        'tsbH2Del1
        '
        Me.tsbH2Del1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH2Del1.Image = My.Resources.Resources.Close16x16
        Me.tsbH2Del1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH2Del1.Name = "tsbH2Del1"
        Me.tsbH2Del1.Size = New System.Drawing.Size(18, 20)
        Me.tsbH2Del1.Text = "ToolStripButton2"
        Me.tsbH2Del1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripH22
        '
        Me.ToolStripH22.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripH22.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbH2Add2, Me.tsbH2Del2})
        Me.ToolStripH22.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripH22.Location = New System.Drawing.Point(1038, 133)
        Me.ToolStripH22.Name = "ToolStripH22"
        Me.TableLayoutPanelH.SetRowSpan(Me.ToolStripH22, 2)
        Me.ToolStripH22.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripH22.TabIndex = 8
        Me.ToolStripH22.Text = "ToolStrip1"
        '
        'tsbH2Add2
        '
        Me.tsbH2Add2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH2Add2.Image = My.Resources.Resources._PlusBlue
        Me.tsbH2Add2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH2Add2.Name = "tsbH2Add2"
        Me.tsbH2Add2.Size = New System.Drawing.Size(18, 20)
        Me.tsbH2Add2.Text = "ToolStripButton3"
        Me.tsbH2Add2.ToolTipText = "Add New Row"
        '
        'tsbH2Del2
        '
        Me.tsbH2Del2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH2Del2.Image = My.Resources.Resources.Close16x16
        Me.tsbH2Del2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH2Del2.Name = "tsbH2Del2"
        Me.tsbH2Del2.Size = New System.Drawing.Size(18, 20)
        Me.tsbH2Del2.Text = "ToolStripButton4"
        Me.tsbH2Del2.ToolTipText = "Delete Selected Row"
        '
        'ToolStripH11
        '
        Me.ToolStripH11.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripH11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbH1Add1, Me.tsbH1Del1})
        Me.ToolStripH11.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripH11.Location = New System.Drawing.Point(0, 45)
        Me.ToolStripH11.Name = "ToolStripH11"
        Me.TableLayoutPanelH.SetRowSpan(Me.ToolStripH11, 2)
        Me.ToolStripH11.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripH11.TabIndex = 2
        Me.ToolStripH11.Text = "ToolStrip1"
        '
        'tsbH1Add1
        '
        Me.tsbH1Add1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH1Add1.Image = My.Resources.Resources._PlusBlue
        Me.tsbH1Add1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH1Add1.Name = "tsbH1Add1"
        Me.tsbH1Add1.Size = New System.Drawing.Size(18, 20)
        Me.tsbH1Add1.Text = "ToolStripButton5"
        Me.tsbH1Add1.ToolTipText = "Add New Row"
        '
        'tsbH1Del1
        '
        Me.tsbH1Del1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH1Del1.Image = My.Resources.Resources.Close16x16
        Me.tsbH1Del1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH1Del1.Name = "tsbH1Del1"
        Me.tsbH1Del1.Size = New System.Drawing.Size(18, 20)
        Me.tsbH1Del1.Text = "ToolStripButton6"
        Me.tsbH1Del1.ToolTipText = "Delete Selected Row"
        '
        'ToolStripH12
        '
        Me.ToolStripH12.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripH12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbH1Add2, Me.tsbH1Del2})
        Me.ToolStripH12.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripH12.Location = New System.Drawing.Point(1038, 45)
        Me.ToolStripH12.Name = "ToolStripH12"
        Me.TableLayoutPanelH.SetRowSpan(Me.ToolStripH12, 2)
        Me.ToolStripH12.Size = New System.Drawing.Size(20, 48)
        Me.ToolStripH12.TabIndex = 4
        Me.ToolStripH12.Text = "ToolStrip1"
        '
        'tsbH1Add2
        '
        Me.tsbH1Add2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH1Add2.Image = My.Resources.Resources._PlusBlue
        Me.tsbH1Add2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH1Add2.Name = "tsbH1Add2"
        Me.tsbH1Add2.Size = New System.Drawing.Size(18, 20)
        Me.tsbH1Add2.Text = "ToolStripButton7"
        Me.tsbH1Add2.ToolTipText = "Add New Row"
        '
        'tsbH1Del2
        '
        Me.tsbH1Del2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbH1Del2.Image = My.Resources.Resources.Close16x16
        Me.tsbH1Del2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbH1Del2.Name = "tsbH1Del2"
        Me.tsbH1Del2.Size = New System.Drawing.Size(18, 20)
        Me.tsbH1Del2.Text = "ToolStripButton8"
        Me.tsbH1Del2.ToolTipText = "Delete Selected Row"
        '
        'TabPageI
        '
        Me.TabPageI.AutoScroll = True
        Me.TabPageI.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageI.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TabPageI.Controls.Add(Me.TableLayoutPanelI)
        Me.TabPageI.Location = New System.Drawing.Point(4, 22)
        Me.TabPageI.Name = "TabPageI"
        Me.TabPageI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageI.Size = New System.Drawing.Size(1064, 633)
        Me.TabPageI.TabIndex = 8
        Me.TabPageI.Text = "I"
        '
        'TableLayoutPanelI
        '
        Me.TableLayoutPanelI.AutoSize = True
        Me.TableLayoutPanelI.ColumnCount = 8
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelI.ContextMenuStrip = Me.ContextMenuStripSheet
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3335, 0, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3334, 0, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3333, 0, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3332, 0, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3326, 0, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl333, 0, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_0, 2, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_0, 2, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_1, 3, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_1, 3, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_2, 4, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3327, 0, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_3, 5, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_1, 3, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_4, 6, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_5, 7, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_4, 6, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_3, 5, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_5, 7, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_2, 4, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_1, 3, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_0, 2, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_2, 4, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_4, 6, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_3, 5, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_2, 4, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_4, 6, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_0, 2, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_5, 7, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_0, 2, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_1, 3, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_1, 3, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_0, 2, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3323, 0, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_1, 3, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3322, 0, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_2, 4, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_3, 5, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_4, 6, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_5, 7, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3321, 0, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_5, 7, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl332, 0, 59)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_3, 5, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_2, 4, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_5, 7, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_4, 6, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_3, 5, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3324, 0, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_5, 7, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_3, 5, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_4, 6, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_2, 4, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_1, 3, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3325, 0, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_2, 4, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl331, 0, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_0, 2, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI33Desc, 0, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI33, 0, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_0, 2, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3234, 0, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_1, 3, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_1, 3, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_2, 4, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_5, 7, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_3, 5, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_4, 6, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_3, 5, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_5, 7, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_0, 2, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_0, 2, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_5, 7, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_4, 6, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_3, 5, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_2, 4, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_1, 3, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_5, 7, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_4, 6, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_3, 5, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_2, 4, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_0, 2, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_0, 2, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_0, 2, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl323, 0, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_1, 3, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_4, 6, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_2, 4, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_3, 5, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_4, 6, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_5, 7, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_4, 6, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_3, 5, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_2, 4, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_2, 4, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_1, 3, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_0, 2, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_0, 2, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3233, 0, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3232, 0, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3231, 0, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3226, 0, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3227, 0, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_1, 3, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_5, 7, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_4, 6, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_3, 5, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_5, 7, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_5, 7, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_4, 6, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_2, 4, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_1, 3, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_0, 2, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_0, 2, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_1, 3, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_1, 3, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_0, 2, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_0, 2, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_0, 2, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_2, 4, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_5, 7, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_3, 5, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_4, 6, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_4, 6, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_5, 7, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_1, 3, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_3, 5, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_1, 3, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_2, 4, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_5, 7, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_3, 5, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_4, 6, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_2, 4, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_3, 5, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_3, 5, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_5, 7, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_2, 4, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_5, 7, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_4, 6, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_1, 3, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl321, 0, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_2, 4, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_0, 2, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI32Desc, 0, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI32, 0, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_0, 2, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_0, 2, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_1, 3, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_2, 4, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_3, 5, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_4, 6, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_4, 6, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_3, 5, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_2, 4, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_5, 7, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_5, 7, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3_1_3_8, 0, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_5, 7, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl40, 0, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl39, 0, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_4, 6, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_0, 2, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_1, 3, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_3, 5, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_0, 2, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_2, 4, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_0, 2, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_1, 3, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_1, 3, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_2, 4, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_4, 6, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_3, 5, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_0, 2, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_4, 6, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_3, 5, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_0, 2, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_5, 7, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_5, 7, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_5, 7, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_4, 6, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_2, 4, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_4, 6, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_3, 5, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_1, 3, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_3, 5, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_4, 6, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_3, 5, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_2, 4, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_2, 4, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_1, 3, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl37, 0, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl36, 0, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl35, 0, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl34, 0, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_0, 2, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_0, 2, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_0, 2, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_5, 7, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_5, 7, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_1, 3, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl30, 0, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_2, 4, 27)
    End Sub

End Class
