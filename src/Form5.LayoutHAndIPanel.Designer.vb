Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ntbG1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG1_3.Name = "ntbG1_3"
        Me.ntbG1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbG1_3.TabIndex = 59
        Me.ntbG1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartG
        '
        Me.chkPartG.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartG.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartG.AutoCheck = False
        Me.chkPartG.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelG.SetColumnSpan(Me.chkPartG, 8)
        Me.chkPartG.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartG.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartG.Location = New System.Drawing.Point(0, 0)
        Me.chkPartG.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartG.Name = "chkPartG"
        Me.chkPartG.Size = New System.Drawing.Size(913, 25)
        Me.chkPartG.TabIndex = 1
        Me.chkPartG.TabStop = False
        Me.chkPartG.Text = "PART G : ARREARS, INTEREST, PENALTY, ANY OTHER AMOUNT ETC., PAID"
        Me.chkPartG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartG.UseVisualStyleBackColor = False
        '
        'lnklblG5
        '
        Me.lnklblG5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG5.AutoSize = True
        Me.lnklblG5.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG5.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG5.Location = New System.Drawing.Point(3, 197)
        Me.lnklblG5.Name = "lnklblG5"
        Me.lnklblG5.Size = New System.Drawing.Size(171, 42)
        Me.lnklblG5.TabIndex = 15
        Me.lnklblG5.Text = "G5 Arrears of Secondary && Higher Education Cess paid in cash"
        Me.lnklblG5.UseCompatibleTextRendering = True
        '
        'ntbG2_5
        '
        Me.ntbG2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG2_5.Location = New System.Drawing.Point(701, 106)
        Me.ntbG2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG2_5.Name = "ntbG2_5"
        Me.ntbG2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbG2_5.TabIndex = 84
        Me.ntbG2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG3_1
        '
        Me.ntbG3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG3_1.Location = New System.Drawing.Point(280, 142)
        Me.ntbG3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG3_1.Name = "ntbG3_1"
        Me.ntbG3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG3_1.TabIndex = 37
        Me.ntbG3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblG7
        '
        Me.lnklblG7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblG7.AutoSize = True
        Me.lnklblG7.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblG7.LinkColor = System.Drawing.Color.Blue
        Me.lnklblG7.Location = New System.Drawing.Point(3, 294)
        Me.lnklblG7.Name = "lnklblG7"
        Me.lnklblG7.Size = New System.Drawing.Size(171, 30)
        Me.lnklblG7.TabIndex = 17
        Me.lnklblG7.Text = "G7 Amount paid in terms of Section 73A of Finance Act,1994"
        Me.lnklblG7.UseCompatibleTextRendering = True
        '
        'ntbG6_1
        '
        Me.ntbG6_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG6_1.Location = New System.Drawing.Point(280, 256)
        Me.ntbG6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG6_1.Name = "ntbG6_1"
        Me.ntbG6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbG6_1.TabIndex = 40
        Me.ntbG6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbG9_4
        '
        Me.ntbG9_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbG9_4.Location = New System.Drawing.Point(595, 359)
        Me.ntbG9_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbG9_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbG9_4.Name = "ntbG9_4"
        Me.ntbG9_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbG9_4.TabIndex = 79
        Me.ntbG9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageH
        '
        Me.TabPageH.AutoScroll = True
        Me.TabPageH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageH.Controls.Add(Me.TableLayoutPanelH)
        Me.TabPageH.Location = New System.Drawing.Point(4, 25)
        Me.TabPageH.Name = "TabPageH"
        Me.TabPageH.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageH.Size = New System.Drawing.Size(938, 409)
        Me.TabPageH.TabIndex = 7
        Me.TabPageH.Text = "H"
        Me.TabPageH.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelH
        '
        Me.TableLayoutPanelH.AutoSize = True
        Me.TableLayoutPanelH.ColumnCount = 1
        Me.TableLayoutPanelH.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelH.Controls.Add(Me.dgvHChallan, 0, 2)
        Me.TableLayoutPanelH.Controls.Add(Me.chkPartHSrcDetails, 0, 4)
        Me.TableLayoutPanelH.Controls.Add(Me.chkPartHesc, 0, 1)
        Me.TableLayoutPanelH.Controls.Add(Me.chkPartH, 0, 0)
        Me.TableLayoutPanelH.Controls.Add(Me.dgvHDocument, 0, 5)
        Me.TableLayoutPanelH.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelH.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelH.Name = "TableLayoutPanelH"
        Me.TableLayoutPanelH.RowCount = 7
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelH.Size = New System.Drawing.Size(930, 110)
        Me.TableLayoutPanelH.TabIndex = 5
        '
        'dgvHChallan
        '
        Me.dgvHChallan.AllowUserToResizeColumns = False
        Me.dgvHChallan.AllowUserToResizeRows = False
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvHChallan.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle31
        Me.dgvHChallan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvHChallan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHChallan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvHChallan.Location = New System.Drawing.Point(3, 50)
        Me.dgvHChallan.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvHChallan.Name = "dgvHChallan"
        Me.dgvHChallan.Size = New System.Drawing.Size(924, 17)
        Me.dgvHChallan.TabIndex = 4
        '
        'chkPartHSrcDetails
        '
        Me.chkPartHSrcDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartHSrcDetails.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartHSrcDetails.AutoCheck = False
        Me.chkPartHSrcDetails.BackColor = System.Drawing.Color.SteelBlue
        Me.chkPartHSrcDetails.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartHSrcDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartHSrcDetails.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartHSrcDetails.Location = New System.Drawing.Point(0, 70)
        Me.chkPartHSrcDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartHSrcDetails.Name = "chkPartHSrcDetails"
        Me.chkPartHSrcDetails.Size = New System.Drawing.Size(930, 20)
        Me.chkPartHSrcDetails.TabIndex = 0
        Me.chkPartHSrcDetails.TabStop = False
        Me.chkPartHSrcDetails.Text = "Source Documents details for payments made in advance/adjustment, for entries mad" & _
            "e at D3, D4, D5, D6, D7; E3, E4, E5, E6, E7; F3, F4, F5, F6, F7; && G1 to G11"
        Me.chkPartHSrcDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartHSrcDetails.UseVisualStyleBackColor = False
        '
        'chkPartHesc
        '
        Me.chkPartHesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartHesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartHesc.AutoCheck = False
        Me.chkPartHesc.BackColor = System.Drawing.Color.SteelBlue
        Me.chkPartHesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartHesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartHesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartHesc.Location = New System.Drawing.Point(0, 25)
        Me.chkPartHesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartHesc.Name = "chkPartHesc"
        Me.chkPartHesc.Size = New System.Drawing.Size(930, 25)
        Me.chkPartHesc.TabIndex = 3
        Me.chkPartHesc.TabStop = False
        Me.chkPartHesc.Text = "(vide which Service Tax, Education Cess, Secondary and Higher Education Cess and " & _
            "other amounts have been paid in cash)"
        Me.chkPartHesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartHesc.UseVisualStyleBackColor = False
        '
        'chkPartH
        '
        Me.chkPartH.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartH.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartH.AutoCheck = False
        Me.chkPartH.BackColor = System.Drawing.Color.SteelBlue
        Me.chkPartH.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartH.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartH.Location = New System.Drawing.Point(0, 0)
        Me.chkPartH.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartH.Name = "chkPartH"
        Me.chkPartH.Size = New System.Drawing.Size(930, 25)
        Me.chkPartH.TabIndex = 2
        Me.chkPartH.TabStop = False
        Me.chkPartH.Text = "Part H : DETAILS OF CHALLAN"
        Me.chkPartH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartH.UseVisualStyleBackColor = False
        '
        'dgvHDocument
        '
        Me.dgvHDocument.AllowUserToResizeColumns = False
        Me.dgvHDocument.AllowUserToResizeRows = False
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvHDocument.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.dgvHDocument.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvHDocument.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvHDocument.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHDocument.Location = New System.Drawing.Point(3, 90)
        Me.dgvHDocument.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvHDocument.Name = "dgvHDocument"
        Me.dgvHDocument.Size = New System.Drawing.Size(924, 17)
        Me.dgvHDocument.TabIndex = 1
        '
        'TabPageI
        '
        Me.TabPageI.AutoScroll = True
        Me.TabPageI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageI.Controls.Add(Me.TableLayoutPanelI)
        Me.TabPageI.Location = New System.Drawing.Point(4, 25)
        Me.TabPageI.Name = "TabPageI"
        Me.TabPageI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageI.Size = New System.Drawing.Size(938, 409)
        Me.TabPageI.TabIndex = 8
        Me.TabPageI.Text = "I"
        Me.TabPageI.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelI
        '
        Me.TableLayoutPanelI.AutoSize = True
        Me.TableLayoutPanelI.ColumnCount = 8
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3335, 0, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3334, 0, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3333, 0, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3332, 0, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3326, 0, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl333, 0, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_0, 2, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_0, 2, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_1, 3, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_1, 3, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_2, 4, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3327, 0, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_3, 5, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_1, 3, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_4, 6, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_5, 7, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_4, 6, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_3, 5, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_7_5, 7, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_6_2, 4, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_1, 3, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_0, 2, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_2, 4, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_4, 6, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_3, 5, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_2, 4, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_4, 6, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_0, 2, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_5, 7, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_0, 2, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_1, 3, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_1, 3, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_0, 2, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3323, 0, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_1, 3, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3322, 0, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_2, 4, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_3, 5, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_4, 6, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_3_5, 7, 66)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3321, 0, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_5, 7, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl332, 0, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_3, 5, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_2, 4, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_5, 7, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_4, 6, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_3, 5, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3324, 0, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_5, 7, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_3, 5, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_4, 6, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_2, 4, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_1, 3, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3325, 0, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_1_2, 4, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl331, 0, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj1_1_0, 2, 62)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI33Desc, 0, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI33, 0, 60)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_0, 2, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3234, 0, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_1, 3, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_1, 3, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_2, 4, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_5, 7, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_3, 5, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_4, 6, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_3, 5, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_5, 7, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_0, 2, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_0, 2, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_5, 7, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_4, 6, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_3, 5, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_2, 4, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_1, 3, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_5, 7, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_4, 6, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_3, 5, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_2, 4, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_3_0, 2, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_0, 2, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_0, 2, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl323, 0, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_1, 3, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_4, 6, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_2, 4, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_3, 5, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_4, 6, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_5, 7, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_4, 6, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_3, 5, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_1_2, 4, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_2, 4, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_1, 3, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_0, 2, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_0, 2, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3233, 0, 55)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3232, 0, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3231, 0, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3226, 0, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3227, 0, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_1, 3, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_5, 7, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_4, 6, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_3, 5, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_5, 7, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_5, 7, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_4, 6, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_2, 4, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_1, 3, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_0, 2, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_0, 2, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_1, 3, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_1, 3, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_0, 2, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_0, 2, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_0, 2, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_2, 4, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_5, 7, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_3, 5, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_4, 6, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_4, 6, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_4_5, 7, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_1, 3, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_3, 5, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_1, 3, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_3_2, 4, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_5, 7, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_3, 5, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_4, 6, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_2, 4, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_3, 5, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_3, 5, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_5, 7, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_2, 4, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_2_5, 7, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_4, 6, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_1, 3, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl321, 0, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_1_2, 4, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_0, 2, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI32Desc, 0, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI32, 0, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_0, 2, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_0, 2, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_1, 3, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_2, 4, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_3, 5, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_4, 6, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_4, 6, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_3, 5, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_2, 4, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_5, 7, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb4_5, 7, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3_1_3_8, 0, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_5, 7, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl40, 0, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl39, 0, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_4, 6, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_0, 2, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_9_1, 3, 38)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_3, 5, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_0, 2, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_2, 4, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_0, 2, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_8_1, 3, 37)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_1, 3, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_2, 4, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_4, 6, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_3, 5, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_0, 2, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_4, 6, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_3, 5, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_0, 2, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_7_5, 7, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_5, 7, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_5, 7, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_4, 6, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_2, 4, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_4, 6, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_3, 5, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_1, 3, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_3, 5, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_4, 6, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_3, 5, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_2, 4, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_2, 4, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_1, 3, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl37, 0, 36)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl36, 0, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl35, 0, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl34, 0, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_0, 2, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_0, 2, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_0, 2, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_5_5, 7, 34)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_5, 7, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_3_1, 3, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl30, 0, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_2, 4, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_3, 5, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_4, 6, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_4, 6, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_1, 3, 33)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_1, 3, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_3, 5, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_2, 4, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_5, 7, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_4, 6, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl33, 0, 32)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl32, 0, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl31, 0, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_5, 7, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_5, 7, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_0, 2, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_3, 5, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3_1_2_6, 0, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_2, 4, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl27, 0, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_1, 3, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_1, 3, 30)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_5, 7, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_3, 5, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_2, 4, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_0, 2, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_0, 2, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_0, 2, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_1, 3, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3124, 0, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_2, 4, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_3, 5, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_4, 6, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_4, 6, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_3, 5, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_2, 4, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_5, 7, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_4, 6, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3125, 0, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_0, 2, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_3, 5, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_5, 7, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_5, 7, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_0, 2, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_0, 2, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_1, 3, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_5, 7, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_3, 5, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_2, 4, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_1, 3, 25)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_2, 4, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_4, 6, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_1, 3, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_4, 6, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_4, 6, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_3, 5, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_3, 5, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_2, 4, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl10, 0, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI3, 0, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_5, 7, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_5, 7, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_5, 7, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_1, 3, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_4, 6, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_3, 5, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_2, 4, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_0, 2, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_1, 3, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_0, 2, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_0, 2, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_1, 3, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_2, 4, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_4, 6, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_3, 5, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_1, 3, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_3, 5, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_0, 2, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl23, 0, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_4, 6, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_2, 4, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl21, 0, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_5, 7, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI2, 0, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_2, 4, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_5, 7, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblJ13, 0, 4)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl25, 0, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblJ12, 0, 3)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_4, 6, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_1, 3, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_3, 5, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblJ11, 0, 2)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl43, 0, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_3, 5, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_4, 6, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl42, 0, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl41, 0, 6)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblJ14, 0, 5)
        Me.TableLayoutPanelI.Controls.Add(Me.lblPeriodI, 0, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.lblSixthI, 7, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.lblSecondI, 3, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.lblFifthI, 6, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.lblFirstI, 2, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_5, 7, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.lblFourthI, 5, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_5, 7, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.chkPartIDesc, 0, 1)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_1, 3, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.lblThirdI, 4, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.chkPartI, 0, 0)
        Me.TableLayoutPanelI.Controls.Add(Me.cmbExcemptedExcisableGoods, 7, 3)
        Me.TableLayoutPanelI.Controls.Add(Me.cmbMaintainingSepAcc, 7, 4)
        Me.TableLayoutPanelI.Controls.Add(Me.cmbPayingAmntEqualTo6Perc, 7, 6)
        Me.TableLayoutPanelI.Controls.Add(Me.cmbPayingAmntEqualToCenvat, 7, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.cmbCenvatMainainSepAcc, 7, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.cmbExcemptedOrNonTaxable, 7, 2)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl22, 0, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl24, 0, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_2, 4, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_1, 3, 13)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_0, 2, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI3Details, 0, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_0, 2, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl20, 0, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3123, 0, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3122, 0, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3121, 0, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_2, 4, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_1, 3, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_4, 6, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_2, 4, 35)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_4, 6, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_3, 5, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl322, 0, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3221, 0, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3222, 0, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3223, 0, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3224, 0, 48)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3225, 0, 49)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_2, 4, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_3, 5, 51)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_5, 7, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_1, 3, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_1, 3, 56)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl324, 0, 58)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3235, 0, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_2, 4, 57)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_4, 6, 65)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_3, 5, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_5, 7, 67)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_0, 2, 68)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3331, 0, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3336, 0, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_0, 2, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_1, 3, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_2, 4, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_3, 5, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_4, 6, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_5, 7, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_5, 7, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_4, 6, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_3, 5, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_2, 4, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_1, 3, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_0, 2, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_0, 2, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_1, 3, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_2, 4, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_3, 5, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_4, 6, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_5, 7, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_0, 2, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_1, 3, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_2, 4, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_3, 5, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_4, 6, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_5, 7, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_0, 2, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_1, 3, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_2, 4, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_3, 5, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_4, 6, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_5, 7, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_5, 7, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_4, 6, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_3, 5, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_2, 4, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_1, 3, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_0, 2, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_4, 6, 58)
        Me.TableLayoutPanelI.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelI.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelI.Name = "TableLayoutPanelI"
        Me.TableLayoutPanelI.RowCount = 80
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle)

    End Sub
End Class
