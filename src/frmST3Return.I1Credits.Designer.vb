Partial Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'lblFourthINew
        '
        Me.lblFourthINew.Name = "lblFourthINew"
        Me.lblFourthINew.Size = New System.Drawing.Size(103, 15)
        Me.lblFourthINew.TabIndex = 4
        Me.lblFourthINew.Text = "Jul/Jan"
        Me.lblFourthINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThirdINew
        '
        Me.lblThirdINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdINew.Location = New System.Drawing.Point(620, 7)
        Me.lblThirdINew.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdINew.Name = "lblThirdINew"
        Me.lblThirdINew.Size = New System.Drawing.Size(103, 15)
        Me.lblThirdINew.TabIndex = 3
        Me.lblThirdINew.Text = "Jun/Dec"
        Me.lblThirdINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondINew
        '
        Me.lblSecondINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondINew.Location = New System.Drawing.Point(517, 7)
        Me.lblSecondINew.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondINew.Name = "lblSecondINew"
        Me.lblSecondINew.Size = New System.Drawing.Size(103, 15)
        Me.lblSecondINew.TabIndex = 2
        Me.lblSecondINew.Text = "May/Nov"
        Me.lblSecondINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstINew
        '
        Me.lblFirstINew.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstINew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstINew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstINew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstINew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstINew.Location = New System.Drawing.Point(414, 7)
        Me.lblFirstINew.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstINew.Name = "lblFirstINew"
        Me.lblFirstINew.Size = New System.Drawing.Size(103, 15)
        Me.lblFirstINew.TabIndex = 1
        Me.lblFirstINew.Text = "Apr/Oct"
        Me.lblFirstINew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnklblI1_11
        '
        Me.lnklblI1_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_11.AutoSize = True
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.lnklblI1_11, 2)
        Me.lnklblI1_11.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.lnklblI1_11.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_11.Location = New System.Drawing.Point(3, 36)
        Me.lnklblI1_11.Name = "lnklblI1_11"
        Me.lnklblI1_11.Size = New System.Drawing.Size(408, 17)
        Me.lnklblI1_11.TabIndex = 7
        Me.lnklblI1_11.Text = "I1.11 Total credit of inputs and input services taken [refer to T in rule 6(3A)(b)" & _
            "]"
        Me.lnklblI1_11.UseCompatibleTextRendering = True
        '
        'lnklblI1_11_2
        '
        Me.lnklblI1_11_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_11_2.AutoSize = True
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.lnklblI1_11_2, 2)
        Me.lnklblI1_11_2.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI1_11_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_11_2.Location = New System.Drawing.Point(3, 96)
        Me.lnklblI1_11_2.Name = "lnklblI1_11_2"
        Me.lnklblI1_11_2.Size = New System.Drawing.Size(408, 17)
        Me.lnklblI1_11_2.TabIndex = 21
        Me.lnklblI1_11_2.Text = "I1.11.2 Eligible credit  [refer to B in rule 6(3A)(b)(ii)]"
        Me.lnklblI1_11_2.UseCompatibleTextRendering = True
        '
        'lnklblI1_11_1
        '
        Me.lnklblI1_11_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_11_1.AutoSize = True
        Me.lnklblI1_11_1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.lnklblI1_11_1, 2)
        Me.lnklblI1_11_1.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI1_11_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_11_1.Location = New System.Drawing.Point(3, 66)
        Me.lnklblI1_11_1.Name = "lnklblI1_11_1"
        Me.lnklblI1_11_1.Size = New System.Drawing.Size(408, 17)
        Me.lnklblI1_11_1.TabIndex = 14
        Me.lnklblI1_11_1.Text = "I1.11.1 Ineligible credit [refer to A in rule 6(3A)(b)(i)]"
        Me.lnklblI1_11_1.UseCompatibleTextRendering = True
        '
        'lnklblI1_11_3
        '
        Me.lnklblI1_11_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_11_3.AutoSize = True
        Me.lnklblI1_11_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.lnklblI1_11_3, 2)
        Me.lnklblI1_11_3.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI1_11_3.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI1_11_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_11_3.Location = New System.Drawing.Point(3, 120)
        Me.lnklblI1_11_3.Name = "lnklblI1_11_3"
        Me.lnklblI1_11_3.Size = New System.Drawing.Size(408, 30)
        Me.lnklblI1_11_3.TabIndex = 28
        Me.lnklblI1_11_3.Text = "I1.11.3 Common credit [refer to C in rule 6(3A)(b)(iii)] C=T-(A+B)  I1.11.3=[ I1.1" & _
            "1 – (I1.11.1+I1.11.2)]"
        Me.lnklblI1_11_3.UseCompatibleTextRendering = True
        '
        'MyLinkLabel6
        '
        Me.MyLinkLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyLinkLabel6.AutoSize = True
        Me.MyLinkLabel6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.MyLinkLabel6, 2)
        Me.MyLinkLabel6.ForeColor = System.Drawing.Color.DarkRed
        Me.MyLinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.MyLinkLabel6.LinkColor = System.Drawing.Color.Blue
        Me.MyLinkLabel6.Location = New System.Drawing.Point(3, 180)
        Me.MyLinkLabel6.Name = "MyLinkLabel6"
        Me.MyLinkLabel6.Size = New System.Drawing.Size(408, 30)
        Me.MyLinkLabel6.TabIndex = 42
        Me.MyLinkLabel6.Text = "I1.11.5 Eligible common credit [refer to G in rule 6(3A)(b)(v)] G=C-D I.1.11.5=( I1" & _
            ".11.3 - I.1.11.4)"
        Me.MyLinkLabel6.UseCompatibleTextRendering = True
        '
        'lnklblI1_11_4
        '
        Me.lnklblI1_11_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI1_11_4.AutoSize = True
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.lnklblI1_11_4, 2)
        Me.lnklblI1_11_4.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI1_11_4.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI1_11_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI1_11_4.Location = New System.Drawing.Point(3, 150)
        Me.lnklblI1_11_4.Name = "lnklblI1_11_4"
        Me.lnklblI1_11_4.Size = New System.Drawing.Size(408, 30)
        Me.lnklblI1_11_4.TabIndex = 35
        Me.lnklblI1_11_4.Text = "I1.11.4 Ineligible common credit  [refer to D in rule 6(3A)(b)(iv)] D=(E/F) x C I." & _
            "1.11.4=[(I1.6/ I1.10) x I1.11.3]"
        Me.lnklblI1_11_4.UseCompatibleTextRendering = True
        '
        'MyLinkLabel3
        '
        Me.MyLinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyLinkLabel3.AutoSize = True
        Me.TableLayoutPanelIChild2Second.SetColumnSpan(Me.MyLinkLabel3, 2)
        Me.MyLinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 5)
        Me.MyLinkLabel3.LinkColor = System.Drawing.Color.Blue
        Me.MyLinkLabel3.Location = New System.Drawing.Point(3, 210)
        Me.MyLinkLabel3.Name = "MyLinkLabel3"
        Me.MyLinkLabel3.Size = New System.Drawing.Size(408, 30)
        Me.MyLinkLabel3.TabIndex = 49
        Me.MyLinkLabel3.Text = "I1.12 Amount reversed under rule 6(3B) for banking companies and financial institu" & _
            "tions"
        Me.MyLinkLabel3.UseCompatibleTextRendering = True
        '
        'ntbI11_0
        '
        Me.ntbI11_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_0.Location = New System.Drawing.Point(414, 35)
        Me.ntbI11_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_0.Name = "ntbI11_0"
        Me.ntbI11_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_0.TabIndex = 8
        Me.ntbI11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1_0
        '
        Me.ntbI11_1_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1_0.Location = New System.Drawing.Point(414, 65)
        Me.ntbI11_1_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_0.Name = "ntbI11_1_0"
        Me.ntbI11_1_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_0.TabIndex = 15
        Me.ntbI11_1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2_0
        '
        Me.ntbI11_2_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2_0.Location = New System.Drawing.Point(414, 95)
        Me.ntbI11_2_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_0.Name = "ntbI11_2_0"
        Me.ntbI11_2_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_0.TabIndex = 22
        Me.ntbI11_2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3_0
        '
        Me.ntbI11_3_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3_0.Location = New System.Drawing.Point(414, 125)
        Me.ntbI11_3_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_0.Name = "ntbI11_3_0"
        Me.ntbI11_3_0.ReadOnly = True
        Me.ntbI11_3_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_0.TabIndex = 29
        Me.ntbI11_3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4_0
        '
        Me.ntbI11_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4_0.Location = New System.Drawing.Point(414, 155)
        Me.ntbI11_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_0.Name = "ntbI11_4_0"
        Me.ntbI11_4_0.ReadOnly = True
        Me.ntbI11_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_0.TabIndex = 36
        Me.ntbI11_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5_0
        '
        Me.ntbI11_5_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5_0.Location = New System.Drawing.Point(414, 185)
        Me.ntbI11_5_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_0.Name = "ntbI11_5_0"
        Me.ntbI11_5_0.ReadOnly = True
        Me.ntbI11_5_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_0.TabIndex = 43
        Me.ntbI11_5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI12_0
        '
        Me.ntbI12_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI12_0.Location = New System.Drawing.Point(414, 215)
        Me.ntbI12_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI12_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_0.Name = "ntbI12_0"
        Me.ntbI12_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbI12_0.TabIndex = 50
        Me.ntbI12_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI12_1
        '
        Me.ntbI12_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI12_1.Location = New System.Drawing.Point(517, 215)
        Me.ntbI12_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI12_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_1.Name = "ntbI12_1"
        Me.ntbI12_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI12_1.TabIndex = 51
        Me.ntbI12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI12_2
        '
        Me.ntbI12_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI12_2.Location = New System.Drawing.Point(620, 215)
        Me.ntbI12_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI12_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_2.Name = "ntbI12_2"
        Me.ntbI12_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI12_2.TabIndex = 52
        Me.ntbI12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI12_3
        '
        Me.ntbI12_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI12_3.Location = New System.Drawing.Point(723, 215)
        Me.ntbI12_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI12_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_3.Name = "ntbI12_3"
        Me.ntbI12_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI12_3.TabIndex = 53
        Me.ntbI12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI12_4
        '
        Me.ntbI12_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI12_4.Location = New System.Drawing.Point(826, 215)
        Me.ntbI12_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI12_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_4.Name = "ntbI12_4"
        Me.ntbI12_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI12_4.TabIndex = 54
        Me.ntbI12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI12_5
        '
        Me.ntbI12_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI12_5.Location = New System.Drawing.Point(929, 215)
        Me.ntbI12_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI12_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI12_5.Name = "ntbI12_5"
        Me.ntbI12_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI12_5.TabIndex = 55
        Me.ntbI12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5_1
        '
        Me.ntbI11_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5_1.Location = New System.Drawing.Point(517, 185)
        Me.ntbI11_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_1.Name = "ntbI11_5_1"
        Me.ntbI11_5_1.ReadOnly = True
        Me.ntbI11_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_1.TabIndex = 44
        Me.ntbI11_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5_2
        '
        Me.ntbI11_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5_2.Location = New System.Drawing.Point(620, 185)
        Me.ntbI11_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_2.Name = "ntbI11_5_2"
        Me.ntbI11_5_2.ReadOnly = True
        Me.ntbI11_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_2.TabIndex = 45
        Me.ntbI11_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5_3
        '
        Me.ntbI11_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5_3.Location = New System.Drawing.Point(723, 185)
        Me.ntbI11_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_3.Name = "ntbI11_5_3"
        Me.ntbI11_5_3.ReadOnly = True
        Me.ntbI11_5_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_3.TabIndex = 46
        Me.ntbI11_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5_4
        '
        Me.ntbI11_5_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5_4.Location = New System.Drawing.Point(826, 185)
        Me.ntbI11_5_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_4.Name = "ntbI11_5_4"
        Me.ntbI11_5_4.ReadOnly = True
        Me.ntbI11_5_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_4.TabIndex = 47
        Me.ntbI11_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5_5
        '
        Me.ntbI11_5_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5_5.Location = New System.Drawing.Point(929, 185)
        Me.ntbI11_5_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_5.Name = "ntbI11_5_5"
        Me.ntbI11_5_5.ReadOnly = True
        Me.ntbI11_5_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5_5.TabIndex = 48
        Me.ntbI11_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4_1
        '
        Me.ntbI11_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4_1.Location = New System.Drawing.Point(517, 155)
        Me.ntbI11_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_1.Name = "ntbI11_4_1"
        Me.ntbI11_4_1.ReadOnly = True
        Me.ntbI11_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_1.TabIndex = 37
        Me.ntbI11_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4_2
        '
        Me.ntbI11_4_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4_2.Location = New System.Drawing.Point(620, 155)
        Me.ntbI11_4_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_2.Name = "ntbI11_4_2"
        Me.ntbI11_4_2.ReadOnly = True
        Me.ntbI11_4_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_2.TabIndex = 38
        Me.ntbI11_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4_3
        '
        Me.ntbI11_4_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4_3.Location = New System.Drawing.Point(723, 155)
        Me.ntbI11_4_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_3.Name = "ntbI11_4_3"
        Me.ntbI11_4_3.ReadOnly = True
        Me.ntbI11_4_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_3.TabIndex = 39
        Me.ntbI11_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4_4
        '
        Me.ntbI11_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4_4.Location = New System.Drawing.Point(826, 155)
        Me.ntbI11_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_4.Name = "ntbI11_4_4"
        Me.ntbI11_4_4.ReadOnly = True
        Me.ntbI11_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_4.TabIndex = 40
        Me.ntbI11_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4_5
        '
        Me.ntbI11_4_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4_5.Location = New System.Drawing.Point(929, 155)
        Me.ntbI11_4_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_5.Name = "ntbI11_4_5"
        Me.ntbI11_4_5.ReadOnly = True
        Me.ntbI11_4_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4_5.TabIndex = 41
        Me.ntbI11_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3_1
        '
        Me.ntbI11_3_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3_1.Location = New System.Drawing.Point(517, 125)
        Me.ntbI11_3_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_1.Name = "ntbI11_3_1"
        Me.ntbI11_3_1.ReadOnly = True
        Me.ntbI11_3_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_1.TabIndex = 30
        Me.ntbI11_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3_2
        '
        Me.ntbI11_3_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3_2.Location = New System.Drawing.Point(620, 125)
        Me.ntbI11_3_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_2.Name = "ntbI11_3_2"
        Me.ntbI11_3_2.ReadOnly = True
        Me.ntbI11_3_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_2.TabIndex = 31
        Me.ntbI11_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3_3
        '
        Me.ntbI11_3_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3_3.Location = New System.Drawing.Point(723, 125)
        Me.ntbI11_3_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_3.Name = "ntbI11_3_3"
        Me.ntbI11_3_3.ReadOnly = True
        Me.ntbI11_3_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_3.TabIndex = 32
        Me.ntbI11_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3_4
        '
        Me.ntbI11_3_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3_4.Location = New System.Drawing.Point(826, 125)
        Me.ntbI11_3_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_4.Name = "ntbI11_3_4"
        Me.ntbI11_3_4.ReadOnly = True
        Me.ntbI11_3_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_4.TabIndex = 33
        Me.ntbI11_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3_5
        '
        Me.ntbI11_3_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3_5.Location = New System.Drawing.Point(929, 125)
        Me.ntbI11_3_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_5.Name = "ntbI11_3_5"
        Me.ntbI11_3_5.ReadOnly = True
        Me.ntbI11_3_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3_5.TabIndex = 34
        Me.ntbI11_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2_1
        '
        Me.ntbI11_2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2_1.Location = New System.Drawing.Point(517, 95)
        Me.ntbI11_2_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_1.Name = "ntbI11_2_1"
        Me.ntbI11_2_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_1.TabIndex = 23
        Me.ntbI11_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2_2
        '
        Me.ntbI11_2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2_2.Location = New System.Drawing.Point(620, 95)
        Me.ntbI11_2_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_2.Name = "ntbI11_2_2"
        Me.ntbI11_2_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_2.TabIndex = 24
        Me.ntbI11_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2_3
        '
        Me.ntbI11_2_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2_3.Location = New System.Drawing.Point(723, 95)
        Me.ntbI11_2_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_3.Name = "ntbI11_2_3"
        Me.ntbI11_2_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_3.TabIndex = 25
        Me.ntbI11_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2_4
        '
        Me.ntbI11_2_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2_4.Location = New System.Drawing.Point(826, 95)
        Me.ntbI11_2_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_4.Name = "ntbI11_2_4"
        Me.ntbI11_2_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_4.TabIndex = 26
        Me.ntbI11_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2_5
        '
        Me.ntbI11_2_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2_5.Location = New System.Drawing.Point(929, 95)
        Me.ntbI11_2_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_5.Name = "ntbI11_2_5"
        Me.ntbI11_2_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2_5.TabIndex = 27
        Me.ntbI11_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1_1
        '
        Me.ntbI11_1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1_1.Location = New System.Drawing.Point(517, 65)
        Me.ntbI11_1_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_1.Name = "ntbI11_1_1"
        Me.ntbI11_1_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_1.TabIndex = 16
        Me.ntbI11_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1_2
        '
        Me.ntbI11_1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1_2.Location = New System.Drawing.Point(620, 65)
        Me.ntbI11_1_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_2.Name = "ntbI11_1_2"
        Me.ntbI11_1_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_2.TabIndex = 17
        Me.ntbI11_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1_3
        '
        Me.ntbI11_1_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1_3.Location = New System.Drawing.Point(723, 65)
        Me.ntbI11_1_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_3.Name = "ntbI11_1_3"
        Me.ntbI11_1_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_3.TabIndex = 18
        Me.ntbI11_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1_4
        '
        Me.ntbI11_1_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1_4.Location = New System.Drawing.Point(826, 65)
        Me.ntbI11_1_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_4.Name = "ntbI11_1_4"
        Me.ntbI11_1_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_4.TabIndex = 19
        Me.ntbI11_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1_5
        '
        Me.ntbI11_1_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1_5.Location = New System.Drawing.Point(929, 65)
        Me.ntbI11_1_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_5.Name = "ntbI11_1_5"
        Me.ntbI11_1_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1_5.TabIndex = 20
        Me.ntbI11_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_1
        '
        Me.ntbI11_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_1.Location = New System.Drawing.Point(517, 35)
        Me.ntbI11_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_1.Name = "ntbI11_1"
        Me.ntbI11_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_1.TabIndex = 9
        Me.ntbI11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_2
        '
        Me.ntbI11_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_2.Location = New System.Drawing.Point(620, 35)
        Me.ntbI11_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_2.Name = "ntbI11_2"
        Me.ntbI11_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_2.TabIndex = 10
        Me.ntbI11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_3
        '
        Me.ntbI11_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_3.Location = New System.Drawing.Point(723, 35)
        Me.ntbI11_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_3.Name = "ntbI11_3"
        Me.ntbI11_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_3.TabIndex = 11
        Me.ntbI11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_4
        '
        Me.ntbI11_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_4.Location = New System.Drawing.Point(826, 35)
        Me.ntbI11_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_4.Name = "ntbI11_4"
        Me.ntbI11_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_4.TabIndex = 12
        Me.ntbI11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbI11_5
        '
        Me.ntbI11_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbI11_5.Location = New System.Drawing.Point(929, 35)
        Me.ntbI11_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbI11_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbI11_5.Name = "ntbI11_5"
        Me.ntbI11_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbI11_5.TabIndex = 13
        Me.ntbI11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkI3_4Desc
        '
        Me.chkI3_4Desc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkI3_4Desc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkI3_4Desc.AutoCheck = False
        Me.chkI3_4Desc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelI.SetColumnSpan(Me.chkI3_4Desc, 8)
        Me.chkI3_4Desc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkI3_4Desc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI3_4Desc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkI3_4Desc.Location = New System.Drawing.Point(0, 2615)
        Me.chkI3_4Desc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkI3_4Desc.Name = "chkI3_4Desc"
        Me.chkI3_4Desc.Size = New System.Drawing.Size(1041, 20)
        Me.chkI3_4Desc.TabIndex = 382
        Me.chkI3_4Desc.TabStop = False
        Me.chkI3_4Desc.Text = "I3.4 DETAILS OF CENVAT CREDIT OF KRISHI KALYAN CESS TAKEN && UTILISATION THEREOF " & _
            "–"
        Me.chkI3_4Desc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkI3_4Desc.UseVisualStyleBackColor = False
        '
        'lnklblI3_4_1
        '
        Me.lnklblI3_4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_1.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_1, 2)
        Me.lnklblI3_4_1.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI3_4_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_1.Location = New System.Drawing.Point(3, 2640)
        Me.lnklblI3_4_1.Name = "lnklblI3_4_1"
        Me.lnklblI3_4_1.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_1.TabIndex = 383
        Me.lnklblI3_4_1.Text = "I3.4.1 Opening Balance of Krishi Kalyan Cess  "
        Me.lnklblI3_4_1.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_2
        '
        Me.lnklblI3_4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_2.AutoSize = True
        Me.lnklblI3_4_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_2, 8)
        Me.lnklblI3_4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblI3_4_2.LinkArea = New System.Windows.Forms.LinkArea(0, 6)
        Me.lnklblI3_4_2.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_2.Location = New System.Drawing.Point(3, 2662)
        Me.lnklblI3_4_2.Name = "lnklblI3_4_2"
        Me.lnklblI3_4_2.Size = New System.Drawing.Size(1035, 17)
        Me.lnklblI3_4_2.TabIndex = 390
        Me.lnklblI3_4_2.Text = "I3.4.2 Credit of Krishi Kalyan Cess taken"
        Me.lnklblI3_4_2.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_2_1
        '
        Me.lnklblI3_4_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_2_1.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_2_1, 2)
        Me.lnklblI3_4_2_1.LinkArea = New System.Windows.Forms.LinkArea(0, 8)
        Me.lnklblI3_4_2_1.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_2_1.Location = New System.Drawing.Point(3, 2684)
        Me.lnklblI3_4_2_1.Name = "lnklblI3_4_2_1"
        Me.lnklblI3_4_2_1.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_2_1.TabIndex = 391
        Me.lnklblI3_4_2_1.Text = "I3.4.2.1 On input services received directly"
        Me.lnklblI3_4_2_1.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_3
        '
        Me.lnklblI3_4_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_3.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_3, 2)
        Me.lnklblI3_4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblI3_4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lnklblI3_4_3.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI3_4_3.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_3.Location = New System.Drawing.Point(3, 2793)
        Me.lnklblI3_4_3.Name = "lnklblI3_4_3"
        Me.lnklblI3_4_3.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_3.TabIndex = 419
        Me.lnklblI3_4_3.Text = "I3.4.3 Credit of Krishi Kalyan Cess utilised"
        Me.lnklblI3_4_3.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_4
        '
        Me.lnklblI3_4_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_4.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklblI3_4_4, 2)
        Me.lnklblI3_4_4.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklblI3_4_4.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklblI3_4_4.LinkColor = System.Drawing.Color.Blue
        Me.lnklblI3_4_4.Location = New System.Drawing.Point(3, 2911)
        Me.lnklblI3_4_4.Name = "lnklblI3_4_4"
        Me.lnklblI3_4_4.Size = New System.Drawing.Size(411, 17)
        Me.lnklblI3_4_4.TabIndex = 441
        Me.lnklblI3_4_4.Text = "I3.4.4 Closing Balance of Krishi Kalyan Cess I3.4.4={(I3.4.1+I3.4.2.4)-I3.4.3.3}"
        Me.lnklblI3_4_4.UseCompatibleTextRendering = True
        '
        'lnklblI3_4_2_4
        '
        Me.lnklblI3_4_2_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklblI3_4_2_4.AutoSize = True
    End Sub

End Class
