Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'ntbB2_3_1
        '
        Me.ntbB2_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_1.Name = "ntbB2_3_1"
        Me.ntbB2_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_1.TabIndex = 54
        Me.ntbB2_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_3_2
        '
        Me.ntbB2_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_3_2.Location = New System.Drawing.Point(395, 206)
        Me.ntbB2_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_3_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_2.Name = "ntbB2_3_2"
        Me.ntbB2_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_3_2.TabIndex = 73
        Me.ntbB2_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_2_4
        '
        Me.ntbB2_2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_2_4.Location = New System.Drawing.Point(601, 138)
        Me.ntbB2_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_2_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_4.Name = "ntbB2_2_4"
        Me.ntbB2_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_2_4.TabIndex = 110
        Me.ntbB2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbB2_5_1
        '
        Me.ntbB2_5_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbB2_5_1.Location = New System.Drawing.Point(292, 309)
        Me.ntbB2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbB2_5_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbB2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_1.Name = "ntbB2_5_1"
        Me.ntbB2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbB2_5_1.TabIndex = 56
        Me.ntbB2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblB2_14
        '
        Me.lnklblB2_14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_14.AutoSize = True
        Me.lnklblB2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_14.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_14.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_14.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_14.Location = New System.Drawing.Point(3, 666)
        Me.lnklblB2_14.Name = "lnklblB2_14"
        Me.lnklblB2_14.Size = New System.Drawing.Size(182, 30)
        Me.lnklblB2_14.TabIndex = 36
        Me.lnklblB2_14.Text = "B2.14 NET TAXABLE VALUE " & Global.Microsoft.VisualBasic.ChrW(10) & "B2.14 = ( B2.7 - B2" & _
            ".13 )"
        Me.lnklblB2_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_14.UseCompatibleTextRendering = True
        '
        'lnklblB2_13
        '
        Me.lnklblB2_13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblB2_13.AutoSize = True
        Me.lnklblB2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblB2_13.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblB2_13.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblB2_13.LinkColor = System.Drawing.Color.Blue
        Me.lnklblB2_13.Location = New System.Drawing.Point(3, 611)
        Me.lnklblB2_13.Name = "lnklblB2_13"
        Me.lnklblB2_13.Size = New System.Drawing.Size(182, 55)
        Me.lnklblB2_13.TabIndex = 34
        Me.lnklblB2_13.Text = "B2.13 Total Amount claimed as Deduction  " & Global.Microsoft.VisualBasic.ChrW(10) & "B2" & _
            ".13 = ( B2.8 + B2.9 + B2.10 + B2.11 + B2.12 )"
        Me.lnklblB2_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnklblB2_13.UseCompatibleTextRendering = True
        '
        'B2ServiceMouseWheelLessCombo
        '
        Me.B2ServiceMouseWheelLessCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelB2.SetColumnSpan(Me.B2ServiceMouseWheelLessCombo, 7)
        Me.B2ServiceMouseWheelLessCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B2ServiceMouseWheelLessCombo.FormattingEnabled = True
        Me.B2ServiceMouseWheelLessCombo.Location = New System.Drawing.Point(191, 29)
        Me.B2ServiceMouseWheelLessCombo.Name = "B2ServiceMouseWheelLessCombo"
        Me.B2ServiceMouseWheelLessCombo.Size = New System.Drawing.Size(719, 21)
        Me.B2ServiceMouseWheelLessCombo.TabIndex = 166
        '
        'B2ServiceMyLinkLabel
        '
        Me.B2ServiceMyLinkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B2ServiceMyLinkLabel.AutoSize = True
        Me.B2ServiceMyLinkLabel.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.B2ServiceMyLinkLabel.Location = New System.Drawing.Point(3, 25)
        Me.B2ServiceMyLinkLabel.Name = "B2ServiceMyLinkLabel"
        Me.B2ServiceMyLinkLabel.Size = New System.Drawing.Size(182, 30)
        Me.B2ServiceMyLinkLabel.TabIndex = 167
        Me.B2ServiceMyLinkLabel.Text = "Taxable Service for which tax is being paid"
        Me.B2ServiceMyLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B2ServiceMyLinkLabel.UseCompatibleTextRendering = True
        '
        'dgvSpecificRateB2
        ' 
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvSpecificRateB2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvSpecificRateB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSpecificRateB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSpecificRateB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB2.SetColumnSpan(Me.dgvSpecificRateB2, 9)
        Me.dgvSpecificRateB2.Location = New System.Drawing.Point(0, 766)
        Me.dgvSpecificRateB2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.dgvSpecificRateB2.Name = "dgvSpecificRateB2"
        Me.dgvSpecificRateB2.Size = New System.Drawing.Size(910, 22)
        Me.dgvSpecificRateB2.TabIndex = 39
        '
        'dgvAdvaloremRateB2
        ' 
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAdvaloremRateB2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvAdvaloremRateB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdvaloremRateB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAdvaloremRateB2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelB2.SetColumnSpan(Me.dgvAdvaloremRateB2, 9)
        Me.dgvAdvaloremRateB2.Location = New System.Drawing.Point(0, 721)
        Me.dgvAdvaloremRateB2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.dgvAdvaloremRateB2.Name = "dgvAdvaloremRateB2"
        Me.dgvAdvaloremRateB2.Size = New System.Drawing.Size(910, 17)
        Me.dgvAdvaloremRateB2.TabIndex = 41
        '
        'TabPageC
        '
        Me.TabPageC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageC.Controls.Add(Me.TableLayoutPanelC)
        Me.TabPageC.Location = New System.Drawing.Point(4, 25)
        Me.TabPageC.Name = "TabPageC"
        Me.TabPageC.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageC.Size = New System.Drawing.Size(938, 409)
        Me.TabPageC.TabIndex = 4
        Me.TabPageC.Text = "TabPage5"
        Me.TabPageC.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelC
        '
        Me.TableLayoutPanelC.ColumnCount = 8
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelC.Controls.Add(Me.dgvC4Challans, 0, 8)
        Me.TableLayoutPanelC.Controls.Add(Me.chkChallanC, 0, 7)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_0, 1, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_1, 2, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_2, 3, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_3, 4, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_4, 5, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_5, 6, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC2_Total, 7, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_1, 2, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_2, 3, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_3, 4, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_4, 5, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_5, 6, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_Total, 7, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_Total, 7, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_3, 0, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_5, 6, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC1_0, 1, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_4, 5, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_2, 0, 4)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_3, 4, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.lnklblC_1, 0, 3)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_2, 3, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.lblTotalC, 7, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_1, 2, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.lblPeriodC, 0, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.ntbC3_0, 1, 5)
        Me.TableLayoutPanelC.Controls.Add(Me.lblSixthC, 6, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblSecondC, 2, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblFifthC, 5, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblFirstC, 1, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.lblFourthC, 4, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.chkAdvanceSTax, 0, 1)
        Me.TableLayoutPanelC.Controls.Add(Me.lblThirdC, 3, 2)
        Me.TableLayoutPanelC.Controls.Add(Me.chkPartC, 0, 0)
        Me.TableLayoutPanelC.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelC.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelC.Name = "TableLayoutPanelC"
        Me.TableLayoutPanelC.RowCount = 10
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelC.Size = New System.Drawing.Size(184, 288)
        Me.TableLayoutPanelC.TabIndex = 1
        '
        'dgvC4Challans
        '
        Me.dgvC4Challans.AllowUserToResizeColumns = False
        Me.dgvC4Challans.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvC4Challans.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvC4Challans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvC4Challans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvC4Challans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanelC.SetColumnSpan(Me.dgvC4Challans, 8)
        Me.dgvC4Challans.Location = New System.Drawing.Point(3, 172)
        Me.dgvC4Challans.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.dgvC4Challans.Name = "dgvC4Challans"
        Me.dgvC4Challans.Size = New System.Drawing.Size(178, 28)
        Me.dgvC4Challans.TabIndex = 16
        '
        'chkChallanC
        '
        Me.chkChallanC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkChallanC.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkChallanC.AutoCheck = False
        Me.chkChallanC.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelC.SetColumnSpan(Me.chkChallanC, 8)
        Me.chkChallanC.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkChallanC.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChallanC.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkChallanC.Location = New System.Drawing.Point(0, 147)
        Me.chkChallanC.Margin = New System.Windows.Forms.Padding(0)
        Me.chkChallanC.Name = "chkChallanC"
        Me.chkChallanC.Size = New System.Drawing.Size(184, 25)
        Me.chkChallanC.TabIndex = 2
        Me.chkChallanC.TabStop = False
        Me.chkChallanC.Text = "C4 Challan Nos. && Amount"
        Me.chkChallanC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkChallanC.UseVisualStyleBackColor = False
        '
        'ntbC2_0
        '
        Me.ntbC2_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_0.Location = New System.Drawing.Point(-537, 94)
        Me.ntbC2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_0.Name = "ntbC2_0"
        Me.ntbC2_0.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_0.TabIndex = 2
        Me.ntbC2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_1
        '
        Me.ntbC2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_1.Location = New System.Drawing.Point(-434, 94)
        Me.ntbC2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_1.Name = "ntbC2_1"
        Me.ntbC2_1.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_1.TabIndex = 2
        Me.ntbC2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_2
        '
        Me.ntbC2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_2.Location = New System.Drawing.Point(-331, 94)
        Me.ntbC2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_2.Name = "ntbC2_2"
        Me.ntbC2_2.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_2.TabIndex = 2
        Me.ntbC2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_3
        '
        Me.ntbC2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_3.Location = New System.Drawing.Point(-228, 94)
        Me.ntbC2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_3.Name = "ntbC2_3"
        Me.ntbC2_3.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_3.TabIndex = 2
        Me.ntbC2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_4
        '
        Me.ntbC2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_4.Location = New System.Drawing.Point(-125, 94)
        Me.ntbC2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_4.Name = "ntbC2_4"
        Me.ntbC2_4.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_4.TabIndex = 2
        Me.ntbC2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_5
        '
        Me.ntbC2_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_5.Location = New System.Drawing.Point(-22, 94)
        Me.ntbC2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_5.Name = "ntbC2_5"
        Me.ntbC2_5.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_5.TabIndex = 2
        Me.ntbC2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC2_Total
        '
        Me.ntbC2_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC2_Total.Location = New System.Drawing.Point(81, 94)
        Me.ntbC2_Total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC2_Total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC2_Total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC2_Total.Name = "ntbC2_Total"
        Me.ntbC2_Total.ReadOnly = True
        Me.ntbC2_Total.Size = New System.Drawing.Size(103, 20)
        Me.ntbC2_Total.TabIndex = 2
        Me.ntbC2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_1
        '
        Me.ntbC1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_1.Location = New System.Drawing.Point(-434, 68)
        Me.ntbC1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_1.Name = "ntbC1_1"
        Me.ntbC1_1.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_1.TabIndex = 2
        Me.ntbC1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_2
        '
        Me.ntbC1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_2.Location = New System.Drawing.Point(-331, 68)
        Me.ntbC1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_2.Name = "ntbC1_2"
        Me.ntbC1_2.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_2.TabIndex = 2
        Me.ntbC1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_3
        '
        Me.ntbC1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_3.Location = New System.Drawing.Point(-228, 68)
        Me.ntbC1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_3.Name = "ntbC1_3"
        Me.ntbC1_3.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_3.TabIndex = 2
        Me.ntbC1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_4
        '
        Me.ntbC1_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_4.Location = New System.Drawing.Point(-125, 68)
        Me.ntbC1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_4.Name = "ntbC1_4"
        Me.ntbC1_4.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_4.TabIndex = 2
        Me.ntbC1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_5
        '
        Me.ntbC1_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_5.Location = New System.Drawing.Point(-22, 68)
        Me.ntbC1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_5.Name = "ntbC1_5"
        Me.ntbC1_5.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_5.TabIndex = 2
        Me.ntbC1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_Total
        '
        Me.ntbC1_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_Total.Location = New System.Drawing.Point(81, 68)
        Me.ntbC1_Total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_Total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_Total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_Total.Name = "ntbC1_Total"
        Me.ntbC1_Total.ReadOnly = True
        Me.ntbC1_Total.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_Total.TabIndex = 2
        Me.ntbC1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC3_Total
        '
        Me.ntbC3_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_Total.Location = New System.Drawing.Point(81, 120)
        Me.ntbC3_Total.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_Total.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_Total.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_Total.Name = "ntbC3_Total"
        Me.ntbC3_Total.ReadOnly = True
        Me.ntbC3_Total.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_Total.TabIndex = 2
        Me.ntbC3_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_3
        '
        Me.lnklblC_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_3.AutoSize = True
        Me.lnklblC_3.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblC_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_3.Location = New System.Drawing.Point(3, 121)
        Me.lnklblC_3.Name = "lnklblC_3"
        Me.lnklblC_3.Size = New System.Drawing.Size(1, 17)
        Me.lnklblC_3.TabIndex = 14
        Me.lnklblC_3.Text = "C3 Amount of Secondary && Higher Education Cess deposited in advance"
        Me.lnklblC_3.UseCompatibleTextRendering = True
        '
        'ntbC3_5
        '
        Me.ntbC3_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_5.Location = New System.Drawing.Point(-22, 120)
        Me.ntbC3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_5.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_5.Name = "ntbC3_5"
        Me.ntbC3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_5.TabIndex = 2
        Me.ntbC3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC1_0
        '
        Me.ntbC1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC1_0.Location = New System.Drawing.Point(-537, 68)
        Me.ntbC1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC1_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC1_0.Name = "ntbC1_0"
        Me.ntbC1_0.Size = New System.Drawing.Size(103, 20)
        Me.ntbC1_0.TabIndex = 2
        Me.ntbC1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbC3_4
        '
        Me.ntbC3_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_4.Location = New System.Drawing.Point(-125, 120)
        Me.ntbC3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_4.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_4.Name = "ntbC3_4"
        Me.ntbC3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_4.TabIndex = 2
        Me.ntbC3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_2
        '
        Me.lnklblC_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_2.AutoSize = True
        Me.lnklblC_2.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblC_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_2.Location = New System.Drawing.Point(3, 95)
        Me.lnklblC_2.Name = "lnklblC_2"
        Me.lnklblC_2.Size = New System.Drawing.Size(1, 17)
        Me.lnklblC_2.TabIndex = 12
        Me.lnklblC_2.Text = "C2 Amount of Education Cess deposited in advance"
        Me.lnklblC_2.UseCompatibleTextRendering = True
        '
        'ntbC3_3
        '
        Me.ntbC3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_3.Location = New System.Drawing.Point(-228, 120)
        Me.ntbC3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_3.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_3.Name = "ntbC3_3"
        Me.ntbC3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_3.TabIndex = 2
        Me.ntbC3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklblC_1
        '
        Me.lnklblC_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblC_1.AutoSize = True
        Me.lnklblC_1.LinkArea = New System.Windows.Forms.LinkArea(0, 2)
        Me.lnklblC_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblC_1.Location = New System.Drawing.Point(3, 69)
        Me.lnklblC_1.Name = "lnklblC_1"
        Me.lnklblC_1.Size = New System.Drawing.Size(1, 17)
        Me.lnklblC_1.TabIndex = 10
        Me.lnklblC_1.Text = "C1 Amount of Service Tax deposited in advance"
        Me.lnklblC_1.UseCompatibleTextRendering = True
        '
        'ntbC3_2
        '
        Me.ntbC3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_2.Location = New System.Drawing.Point(-331, 120)
        Me.ntbC3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_2.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_2.Name = "ntbC3_2"
        Me.ntbC3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_2.TabIndex = 2
        Me.ntbC3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalC
        '
        Me.lblTotalC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalC.AutoSize = True
        Me.lblTotalC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalC.Location = New System.Drawing.Point(81, 50)
        Me.lblTotalC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalC.Name = "lblTotalC"
        Me.lblTotalC.Size = New System.Drawing.Size(103, 15)
        Me.lblTotalC.TabIndex = 16
        Me.lblTotalC.Text = "Total"
        Me.lblTotalC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbC3_1
        '
        Me.ntbC3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_1.Location = New System.Drawing.Point(-434, 120)
        Me.ntbC3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_1.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_1.Name = "ntbC3_1"
        Me.ntbC3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_1.TabIndex = 2
        Me.ntbC3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPeriodC
        '
        Me.lblPeriodC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodC.AutoSize = True
        Me.lblPeriodC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodC.Location = New System.Drawing.Point(0, 50)
        Me.lblPeriodC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodC.Name = "lblPeriodC"
        Me.lblPeriodC.Size = New System.Drawing.Size(1, 15)
        Me.lblPeriodC.TabIndex = 9
        Me.lblPeriodC.Text = "Quarter"
        Me.lblPeriodC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntbC3_0
        '
        Me.ntbC3_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntbC3_0.Location = New System.Drawing.Point(-537, 120)
        Me.ntbC3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbC3_0.MaximumSize = New System.Drawing.Size(119, 22)
        Me.ntbC3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbC3_0.Name = "ntbC3_0"
        Me.ntbC3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbC3_0.TabIndex = 2
        Me.ntbC3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSixthC
        '
        Me.lblSixthC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthC.AutoSize = True
        Me.lblSixthC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthC.Location = New System.Drawing.Point(-22, 50)
        Me.lblSixthC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthC.Name = "lblSixthC"
        Me.lblSixthC.Size = New System.Drawing.Size(103, 15)
        Me.lblSixthC.TabIndex = 15
        Me.lblSixthC.Text = "Sep/Mar"
        Me.lblSixthC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondC
        '
        Me.lblSecondC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondC.AutoSize = True
        Me.lblSecondC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondC.Location = New System.Drawing.Point(-434, 50)
        Me.lblSecondC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondC.Name = "lblSecondC"
        Me.lblSecondC.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondC.TabIndex = 11
        Me.lblSecondC.Text = "May/Nov"
        Me.lblSecondC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthC
        '
        Me.lblFifthC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthC.AutoSize = True
        Me.lblFifthC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthC.Location = New System.Drawing.Point(-125, 50)
        Me.lblFifthC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthC.Name = "lblFifthC"
        Me.lblFifthC.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthC.TabIndex = 14
        Me.lblFifthC.Text = "Aug/Feb"
        Me.lblFifthC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstC
        '
        Me.lblFirstC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstC.AutoSize = True
        Me.lblFirstC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstC.Location = New System.Drawing.Point(-537, 50)
        Me.lblFirstC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstC.Name = "lblFirstC"
        Me.lblFirstC.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstC.TabIndex = 10
        Me.lblFirstC.Text = "Apr/Oct"
        Me.lblFirstC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthC
        '
        Me.lblFourthC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthC.AutoSize = True
        Me.lblFourthC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthC.Location = New System.Drawing.Point(-228, 50)
        Me.lblFourthC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthC.Name = "lblFourthC"
        Me.lblFourthC.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthC.TabIndex = 13
        Me.lblFourthC.Text = "Jul/Jan"
        Me.lblFourthC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdvanceSTax
        '
        Me.chkAdvanceSTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdvanceSTax.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAdvanceSTax.AutoCheck = False
        Me.chkAdvanceSTax.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelC.SetColumnSpan(Me.chkAdvanceSTax, 8)
        Me.chkAdvanceSTax.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkAdvanceSTax.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvanceSTax.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkAdvanceSTax.Location = New System.Drawing.Point(0, 25)
        Me.chkAdvanceSTax.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdvanceSTax.Name = "chkAdvanceSTax"
        Me.chkAdvanceSTax.Size = New System.Drawing.Size(184, 25)
        Me.chkAdvanceSTax.TabIndex = 2
        Me.chkAdvanceSTax.TabStop = False
        Me.chkAdvanceSTax.Text = "Amount of Service Tax paid in advance under sub-rule (1A) of Rule 6 of ST Rules" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.chkAdvanceSTax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvanceSTax.UseVisualStyleBackColor = False
        '
        'lblThirdC
        '
        Me.lblThirdC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdC.AutoSize = True
        Me.lblThirdC.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdC.Location = New System.Drawing.Point(-331, 50)
        Me.lblThirdC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdC.Name = "lblThirdC"
        Me.lblThirdC.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdC.TabIndex = 12
        Me.lblThirdC.Text = "Jun/Dec"
        Me.lblThirdC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPartC
        '
        Me.chkPartC.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartC.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartC.AutoCheck = False
        Me.chkPartC.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelC.SetColumnSpan(Me.chkPartC, 8)
        Me.chkPartC.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartC.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartC.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartC.Location = New System.Drawing.Point(0, 0)
        Me.chkPartC.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartC.Name = "chkPartC"
        Me.chkPartC.Size = New System.Drawing.Size(184, 25)
        Me.chkPartC.TabIndex = 2
        Me.chkPartC.TabStop = False
        Me.chkPartC.Text = "PART C : SERVICE TAX PAID IN ADVANCE"
        Me.chkPartC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartC.UseVisualStyleBackColor = False
        '
        'TabPageDEF
        '
        Me.TabPageDEF.AutoScroll = True
        Me.TabPageDEF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageDEF.Controls.Add(Me.TableLayoutPanelDEF)
        Me.TabPageDEF.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDEF.Name = "TabPageDEF"
        Me.TabPageDEF.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDEF.Size = New System.Drawing.Size(938, 409)
        Me.TabPageDEF.TabIndex = 5
        Me.TabPageDEF.Text = "D E F"
        Me.TabPageDEF.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelDEF
        '
        Me.TableLayoutPanelDEF.AutoSize = True
        Me.TableLayoutPanelDEF.ColumnCount = 8
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_0, 1, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_0, 1, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_0, 1, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_3, 4, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_4, 5, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_5, 6, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF8_total, 7, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_total, 7, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_1, 2, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF8, 0, 32)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_4, 5, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_3, 4, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF7_2, 3, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF7, 0, 31)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF6, 0, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.lnklblF5, 0, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_1, 2, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF4_1, 2, 28)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_total, 7, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF5_total, 7, 29)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_2, 3, 30)
        Me.TableLayoutPanelDEF.Controls.Add(Me.ntbF6_3, 4, 30)
    End Sub

End Class
