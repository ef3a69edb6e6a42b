Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.lblSecondJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondJ.Name = "lblSecondJ"
        Me.lblSecondJ.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondJ.TabIndex = 4
        Me.lblSecondJ.Text = "May/Nov"
        Me.lblSecondJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthJ
        '
        Me.lblFifthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthJ.AutoSize = True
        Me.lblFifthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthJ.Location = New System.Drawing.Point(707, 50)
        Me.lblFifthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthJ.Name = "lblFifthJ"
        Me.lblFifthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFifthJ.TabIndex = 7
        Me.lblFifthJ.Text = "Aug/Feb"
        Me.lblFifthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstJ
        '
        Me.lblFirstJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstJ.AutoSize = True
        Me.lblFirstJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstJ.Location = New System.Drawing.Point(295, 50)
        Me.lblFirstJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstJ.Name = "lblFirstJ"
        Me.lblFirstJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstJ.TabIndex = 3
        Me.lblFirstJ.Text = "Apr/Oct"
        Me.lblFirstJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthJ
        '
        Me.lblFourthJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthJ.AutoSize = True
        Me.lblFourthJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthJ.Location = New System.Drawing.Point(604, 50)
        Me.lblFourthJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthJ.Name = "lblFourthJ"
        Me.lblFourthJ.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthJ.TabIndex = 6
        Me.lblFourthJ.Text = "Jul/Jan"
        Me.lblFourthJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_4
        '
        Me.ntb12_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_4.Location = New System.Drawing.Point(707, 94)
        Me.ntb12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_4.Name = "ntb12_4"
        Me.ntb12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_4.TabIndex = 35
        Me.ntb12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_5
        '
        Me.ntb11_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_5.Location = New System.Drawing.Point(810, 68)
        Me.ntb11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_5.Name = "ntb11_5"
        Me.ntb11_5.ReadOnly = True
        Me.ntb11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_5.TabIndex = 39
        Me.ntb11_5.TabStop = False
        Me.ntb11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPartJesc
        '
        Me.chkPartJesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartJesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartJesc.AutoCheck = False
        Me.chkPartJesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.chkPartJesc, 7)
        Me.chkPartJesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartJesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartJesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartJesc.Location = New System.Drawing.Point(0, 25)
        Me.chkPartJesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartJesc.Name = "chkPartJesc"
        Me.chkPartJesc.Size = New System.Drawing.Size(913, 25)
        Me.chkPartJesc.TabIndex = 1
        Me.chkPartJesc.TabStop = False
        Me.chkPartJesc.Text = "J1 DETAILS OF CENVAT CREDIT OF SERVICE TAX && CENTRAL EXCISE DUTY TAKEN AND DISTR" & _
            "IBUTION THEREOF"
        Me.chkPartJesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartJesc.UseVisualStyleBackColor = False
        '
        'ntb12_2
        '
        Me.ntb12_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_2.Location = New System.Drawing.Point(501, 94)
        Me.ntb12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_2.Name = "ntb12_2"
        Me.ntb12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_2.TabIndex = 25
        Me.ntb12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThirdJ
        '
        Me.lblThirdJ.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdJ.AutoSize = True
        Me.lblThirdJ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdJ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdJ.Location = New System.Drawing.Point(501, 50)
        Me.lblThirdJ.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdJ.Name = "lblThirdJ"
        Me.lblThirdJ.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdJ.TabIndex = 5
        Me.lblThirdJ.Text = "Jun/Dec"
        Me.lblThirdJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntb12_3
        '
        Me.ntb12_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_3.Location = New System.Drawing.Point(604, 94)
        Me.ntb12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_3.Name = "ntb12_3"
        Me.ntb12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_3.TabIndex = 30
        Me.ntb12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.AutoCheck = False
        Me.CheckBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelJ.SetColumnSpan(Me.CheckBox1, 7)
        Me.CheckBox1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(913, 25)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "PART-J CREDIT DETAILS FOR INPUT SERVICE DISTRIBUTOR " & Global.Microsoft.VisualBasic.ChrW(10) & "(TO BE FILLE" & _
            "D ONLY BY AN INPUT SERVICE DISTRIBUTOR)"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'ntb11_2
        '
        Me.ntb11_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_2.Location = New System.Drawing.Point(501, 68)
        Me.ntb11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_2.Name = "ntb11_2"
        Me.ntb11_2.ReadOnly = True
        Me.ntb11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_2.TabIndex = 24
        Me.ntb11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_3
        '
        Me.ntb11_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_3.Location = New System.Drawing.Point(604, 68)
        Me.ntb11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_3.Name = "ntb11_3"
        Me.ntb11_3.ReadOnly = True
        Me.ntb11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_3.TabIndex = 29
        Me.ntb11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb11_4
        '
        Me.ntb11_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb11_4.Location = New System.Drawing.Point(707, 68)
        Me.ntb11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb11_4.Name = "ntb11_4"
        Me.ntb11_4.ReadOnly = True
        Me.ntb11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb11_4.TabIndex = 34
        Me.ntb11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb12_5
        '
        Me.ntb12_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb12_5.Location = New System.Drawing.Point(810, 94)
        Me.ntb12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb12_5.Name = "ntb12_5"
        Me.ntb12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntb12_5.TabIndex = 40
        Me.ntb12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntb14_4
        '
        Me.ntb14_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ntb14_4.Location = New System.Drawing.Point(707, 148)
        Me.ntb14_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntb14_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntb14_4.Name = "ntb14_4"
        Me.ntb14_4.Size = New System.Drawing.Size(103, 21)
        Me.ntb14_4.TabIndex = 37
        Me.ntb14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageK
        '
        Me.TabPageK.AutoScroll = True
        Me.TabPageK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPageK.Controls.Add(Me.TableLayoutPanelK)
        Me.TabPageK.Location = New System.Drawing.Point(4, 25)
        Me.TabPageK.Name = "TabPageK"
        Me.TabPageK.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageK.Size = New System.Drawing.Size(938, 409)
        Me.TabPageK.TabIndex = 10
        Me.TabPageK.Text = "K"
        Me.TabPageK.UseVisualStyleBackColor = True
        '
        'TableLayoutPanelK
        '
        Me.TableLayoutPanelK.AutoSize = True
        Me.TableLayoutPanelK.ColumnCount = 4
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelK.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelK.Controls.Add(Me.lnklblSTRP, 0, 13)
        Me.TableLayoutPanelK.Controls.Add(Me.lnklblA, 0, 12)
        Me.TableLayoutPanelK.Controls.Add(Me.CheckBox6, 0, 11)
        Me.TableLayoutPanelK.Controls.Add(Me.dtpDate, 3, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.LinkLabel3, 2, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.LinkLabel1, 0, 8)
        Me.TableLayoutPanelK.Controls.Add(Me.txtPlace, 1, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.chkE, 0, 5)
        Me.TableLayoutPanelK.Controls.Add(Me.txtName, 1, 8)
        Me.TableLayoutPanelK.Controls.Add(Me.chkD, 0, 4)
        Me.TableLayoutPanelK.Controls.Add(Me.chkC, 0, 3)
        Me.TableLayoutPanelK.Controls.Add(Me.chkB, 0, 2)
        Me.TableLayoutPanelK.Controls.Add(Me.CheckBox2, 0, 0)
        Me.TableLayoutPanelK.Controls.Add(Me.chkA, 0, 1)
        Me.TableLayoutPanelK.Controls.Add(Me.LinkLabel2, 0, 9)
        Me.TableLayoutPanelK.Controls.Add(Me.txtIDNo, 2, 12)
        Me.TableLayoutPanelK.Controls.Add(Me.txtNameSTRP, 2, 13)
        Me.TableLayoutPanelK.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelK.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelK.Name = "TableLayoutPanelK"
        Me.TableLayoutPanelK.RowCount = 15
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelK.Size = New System.Drawing.Size(930, 281)
        Me.TableLayoutPanelK.TabIndex = 1
        '
        'lnklblSTRP
        '
        Me.lnklblSTRP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblSTRP.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.lnklblSTRP, 2)
        Me.lnklblSTRP.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblSTRP.Location = New System.Drawing.Point(3, 259)
        Me.lnklblSTRP.Name = "lnklblSTRP"
        Me.lnklblSTRP.Size = New System.Drawing.Size(461, 17)
        Me.lnklblSTRP.TabIndex = 15
        Me.lnklblSTRP.Text = "(b) Name of STRP/CFC"
        Me.lnklblSTRP.UseCompatibleTextRendering = True
        '
        'lnklblA
        '
        Me.lnklblA.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblA.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.lnklblA, 2)
        Me.lnklblA.LinkArea = New System.Windows.Forms.LinkArea(0, 3)
        Me.lnklblA.Location = New System.Drawing.Point(3, 233)
        Me.lnklblA.Name = "lnklblA"
        Me.lnklblA.Size = New System.Drawing.Size(461, 17)
        Me.lnklblA.TabIndex = 13
        Me.lnklblA.Text = "(a) Identification No. of STRP/CFC"
        Me.lnklblA.UseCompatibleTextRendering = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.AutoCheck = False
        Me.CheckBox6.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelK.SetColumnSpan(Me.CheckBox6, 4)
        Me.CheckBox6.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox6.Location = New System.Drawing.Point(0, 204)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(930, 25)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.TabStop = False
        Me.CheckBox6.Text = "PART-L If the return has been prepared by Service Tax Return Preparer or Certifie" & _
            "d Facilitation Centre (hereinafter referred to as 'STRP/CFC'), furnish further de" & _
            "tails as below"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'dtpDate
        '
        Me.dtpDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(506, 175)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(421, 20)
        Me.dtpDate.TabIndex = 11
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(470, 178)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(30, 13)
        Me.LinkLabel3.TabIndex = 10
        Me.LinkLabel3.Text = "Date"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(3, 152)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(35, 13)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.Text = "Name"
        '
        'txtPlace
        '
        Me.txtPlace.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlace.Location = New System.Drawing.Point(44, 175)
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(420, 20)
        Me.txtPlace.TabIndex = 9
        '
        'chkE
        '
        Me.chkE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkE.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkE, 4)
        Me.chkE.Location = New System.Drawing.Point(3, 120)
        Me.chkE.Name = "chkE"
        Me.chkE.Size = New System.Drawing.Size(924, 17)
        Me.chkE.TabIndex = 5
        Me.chkE.Text = "(e) I have been authorised as the person to file the return on behalf of the Serv" & _
            "ice Provider/Service Receiver/Input Service Distributor, as the case may be."
        Me.chkE.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelK.SetColumnSpan(Me.txtName, 3)
        Me.txtName.Location = New System.Drawing.Point(44, 149)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(883, 20)
        Me.txtName.TabIndex = 7
        '
        'chkD
        '
        Me.chkD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkD.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkD, 4)
        Me.chkD.Location = New System.Drawing.Point(3, 97)
        Me.chkD.Name = "chkD"
        Me.chkD.Size = New System.Drawing.Size(924, 17)
        Me.chkD.TabIndex = 4
        Me.chkD.Text = "(d) I/We have filed this Return within the specified time limit and in case of de" & _
            "lay, I/We have deposited the amount towards late filing as prescribed under Rule" & _
            " 7C of ST Rules."
        Me.chkD.UseVisualStyleBackColor = True
        '
        'chkC
        '
        Me.chkC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkC.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkC, 4)
        Me.chkC.Location = New System.Drawing.Point(3, 74)
        Me.chkC.Name = "chkC"
        Me.chkC.Size = New System.Drawing.Size(924, 17)
        Me.chkC.TabIndex = 3
        Me.chkC.Text = "(c) I/We have paid duty within the specified time limit and in case of delay, I/W" & _
            "e have deposited the interest leviable thereon."
        Me.chkC.UseVisualStyleBackColor = True
        '
        'chkB
        '
        Me.chkB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkB.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkB, 4)
        Me.chkB.Location = New System.Drawing.Point(3, 51)
        Me.chkB.Name = "chkB"
        Me.chkB.Size = New System.Drawing.Size(924, 17)
        Me.chkB.TabIndex = 2
        Me.chkB.Text = "(b) I/We have assessed and paid the Service Tax and/or availed and distributed CE" & _
            "NVAT credit correctly as per the provisions of the Finance Act, 1994 and the rul" & _
            "es made thereunder."
        Me.chkB.UseVisualStyleBackColor = True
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
        Me.CheckBox2.Size = New System.Drawing.Size(930, 25)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "PART K : SELF ASSESSMENT MEMORANDUM"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'chkA
        '
        Me.chkA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkA.AutoSize = True
        Me.TableLayoutPanelK.SetColumnSpan(Me.chkA, 4)
        Me.chkA.Location = New System.Drawing.Point(3, 28)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(924, 17)
        Me.chkA.TabIndex = 1
        Me.chkA.Text = "(a) I/We declare that the above particulars are in accordance with the records an" & _
            "d books maintained by me/us and are correctly stated."
        Me.chkA.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel2.AutoSize = True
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
        Me.txtIDNo.Location = New System.Drawing.Point(470, 232)
        Me.txtIDNo.Name = "txtIDNo"
        Me.txtIDNo.Size = New System.Drawing.Size(457, 20)
        Me.txtIDNo.TabIndex = 14
        '
        'txtNameSTRP
        '
        Me.txtNameSTRP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelK.SetColumnSpan(Me.txtNameSTRP, 2)
        Me.txtNameSTRP.Location = New System.Drawing.Point(470, 258)
        Me.txtNameSTRP.Name = "txtNameSTRP"
        Me.txtNameSTRP.Size = New System.Drawing.Size(457, 20)
        Me.txtNameSTRP.TabIndex = 16
        '
        'ToolStripRight
        '
        Me.ToolStripRight.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripRight.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStripRight.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripRight.Location = New System.Drawing.Point(976, 60)
        Me.ToolStripRight.Name = "ToolStripRight"
        Me.ToolStripRight.Size = New System.Drawing.Size(24, 71)
        Me.ToolStripRight.TabIndex = 4
        Me.ToolStripRight.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripLeft
        '
        Me.ToolStripLeft.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripLeft.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStripLeft.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripLeft.Location = New System.Drawing.Point(0, 60)
        Me.ToolStripLeft.Name = "ToolStripLeft"
        Me.ToolStripLeft.Size = New System.Drawing.Size(24, 71)
        Me.ToolStripLeft.TabIndex = 5
        Me.ToolStripLeft.Text = "ToolStrip2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 535)
        Me.Controls.Add(Me.TableLayoutPanelButtons)
        Me.Name = "Form5"
        Me.Text = "Form5"
        Me.TableLayoutPanelButtons.ResumeLayout(False)
        Me.TableLayoutPanelButtons.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageA1.ResumeLayout(False)
        Me.TabPageA1.PerformLayout()
        Me.TableLayoutPanelA1.ResumeLayout(False)
        Me.TableLayoutPanelA1.PerformLayout()
        CType(Me.dgvService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageA2.ResumeLayout(False)
        Me.TabPageA2.PerformLayout()
        Me.TableLayoutPanelA2.ResumeLayout(False)
        Me.TableLayoutPanelA2.PerformLayout()
        CType(Me.dgvProvisionalAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAbatementNotifications, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvExcemptionNotifications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageB1.ResumeLayout(False)
        Me.TabPageB1.PerformLayout()
        Me.TableLayoutPanelB1.ResumeLayout(False)
        Me.TableLayoutPanelB1.PerformLayout()
        CType(Me.dgvSpecificRateB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelB112.ResumeLayout(False)
        Me.TableLayoutPanelB112.PerformLayout()
        CType(Me.dgvAdvaloremRateB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageB2.ResumeLayout(False)
        Me.TabPageB2.PerformLayout()
        Me.TableLayoutPanelB2.ResumeLayout(False)
        Me.TableLayoutPanelB2.PerformLayout()
        Me.TableLayoutPanelB212.ResumeLayout(False)
        Me.TableLayoutPanelB212.PerformLayout()
        CType(Me.dgvSpecificRateB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAdvaloremRateB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageC.ResumeLayout(False)
        Me.TableLayoutPanelC.ResumeLayout(False)
        Me.TableLayoutPanelC.PerformLayout()
        CType(Me.dgvC4Challans, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.dgvHChallan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHDocument, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub

End Class
