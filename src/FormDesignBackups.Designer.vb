<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDesignBackups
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
        Me.TableLayoutPanelD = New System.Windows.Forms.TableLayoutPanel
        Me.lblTotalD = New System.Windows.Forms.Label
        Me.lblPeriodD = New System.Windows.Forms.Label
        Me.lblSixthD = New System.Windows.Forms.Label
        Me.lblSecondD = New System.Windows.Forms.Label
        Me.lblFifthD = New System.Windows.Forms.Label
        Me.lblFirstD = New System.Windows.Forms.Label
        Me.lblFourthD = New System.Windows.Forms.Label
        Me.chkPartDesc = New System.Windows.Forms.CheckBox
        Me.lblThirdD = New System.Windows.Forms.Label
        Me.chkPartD = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanelD.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelD
        '
        Me.TableLayoutPanelD.ColumnCount = 8
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanelD.Controls.Add(Me.lblTotalD, 7, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.lblPeriodD, 0, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.lblSixthD, 6, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.lblSecondD, 2, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.lblFifthD, 5, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.lblFirstD, 1, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.lblFourthD, 4, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.chkPartDesc, 0, 1)
        Me.TableLayoutPanelD.Controls.Add(Me.lblThirdD, 3, 2)
        Me.TableLayoutPanelD.Controls.Add(Me.chkPartD, 0, 0)
        Me.TableLayoutPanelD.Location = New System.Drawing.Point(-2, 82)
        Me.TableLayoutPanelD.Name = "TableLayoutPanelD"
        Me.TableLayoutPanelD.RowCount = 4
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelD.Size = New System.Drawing.Size(841, 102)
        Me.TableLayoutPanelD.TabIndex = 3
        '
        'lblTotalD
        '
        Me.lblTotalD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalD.AutoSize = True
        Me.lblTotalD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblTotalD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTotalD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalD.Location = New System.Drawing.Point(763, 50)
        Me.lblTotalD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalD.Name = "lblTotalD"
        Me.lblTotalD.Size = New System.Drawing.Size(109, 15)
        Me.lblTotalD.TabIndex = 16
        Me.lblTotalD.Text = "Total"
        Me.lblTotalD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeriodD
        '
        Me.lblPeriodD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeriodD.AutoSize = True
        Me.lblPeriodD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblPeriodD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeriodD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPeriodD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodD.Location = New System.Drawing.Point(0, 50)
        Me.lblPeriodD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPeriodD.Name = "lblPeriodD"
        Me.lblPeriodD.Size = New System.Drawing.Size(109, 15)
        Me.lblPeriodD.TabIndex = 9
        Me.lblPeriodD.Text = "Quarter"
        Me.lblPeriodD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSixthD
        '
        Me.lblSixthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSixthD.AutoSize = True
        Me.lblSixthD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSixthD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSixthD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSixthD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixthD.Location = New System.Drawing.Point(654, 50)
        Me.lblSixthD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSixthD.Name = "lblSixthD"
        Me.lblSixthD.Size = New System.Drawing.Size(109, 15)
        Me.lblSixthD.TabIndex = 15
        Me.lblSixthD.Text = "Sep/Mar"
        Me.lblSixthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondD
        '
        Me.lblSecondD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecondD.AutoSize = True
        Me.lblSecondD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblSecondD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecondD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSecondD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondD.Location = New System.Drawing.Point(218, 50)
        Me.lblSecondD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSecondD.Name = "lblSecondD"
        Me.lblSecondD.Size = New System.Drawing.Size(109, 15)
        Me.lblSecondD.TabIndex = 11
        Me.lblSecondD.Text = "May/Nov"
        Me.lblSecondD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFifthD
        '
        Me.lblFifthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFifthD.AutoSize = True
        Me.lblFifthD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFifthD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFifthD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFifthD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFifthD.Location = New System.Drawing.Point(545, 50)
        Me.lblFifthD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFifthD.Name = "lblFifthD"
        Me.lblFifthD.Size = New System.Drawing.Size(109, 15)
        Me.lblFifthD.TabIndex = 14
        Me.lblFifthD.Text = "Aug/Feb"
        Me.lblFifthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstD
        '
        Me.lblFirstD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFirstD.AutoSize = True
        Me.lblFirstD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFirstD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFirstD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstD.Location = New System.Drawing.Point(109, 50)
        Me.lblFirstD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFirstD.Name = "lblFirstD"
        Me.lblFirstD.Size = New System.Drawing.Size(109, 15)
        Me.lblFirstD.TabIndex = 10
        Me.lblFirstD.Text = "Apr/Oct"
        Me.lblFirstD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourthD
        '
        Me.lblFourthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFourthD.AutoSize = True
        Me.lblFourthD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblFourthD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFourthD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblFourthD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthD.Location = New System.Drawing.Point(436, 50)
        Me.lblFourthD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFourthD.Name = "lblFourthD"
        Me.lblFourthD.Size = New System.Drawing.Size(109, 15)
        Me.lblFourthD.TabIndex = 13
        Me.lblFourthD.Text = "Jul/Jan"
        Me.lblFourthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPartDesc
        '
        Me.chkPartDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartDesc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartDesc.AutoCheck = False
        Me.chkPartDesc.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelD.SetColumnSpan(Me.chkPartDesc, 8)
        Me.chkPartDesc.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartDesc.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartDesc.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartDesc.Location = New System.Drawing.Point(0, 25)
        Me.chkPartDesc.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartDesc.Name = "chkPartDesc"
        Me.chkPartDesc.Size = New System.Drawing.Size(872, 25)
        Me.chkPartDesc.TabIndex = 2
        Me.chkPartDesc.TabStop = False
        Me.chkPartDesc.Text = "Amount of Service Tax paid in advance under sub-rule (1A) of Rule 6 of ST Rules" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.chkPartDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartDesc.UseVisualStyleBackColor = False
        '
        'lblThirdD
        '
        Me.lblThirdD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblThirdD.AutoSize = True
        Me.lblThirdD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblThirdD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThirdD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblThirdD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdD.Location = New System.Drawing.Point(327, 50)
        Me.lblThirdD.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThirdD.Name = "lblThirdD"
        Me.lblThirdD.Size = New System.Drawing.Size(109, 15)
        Me.lblThirdD.TabIndex = 12
        Me.lblThirdD.Text = "Jun/Dec"
        Me.lblThirdD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPartD
        '
        Me.chkPartD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPartD.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPartD.AutoCheck = False
        Me.chkPartD.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanelD.SetColumnSpan(Me.chkPartD, 8)
        Me.chkPartD.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chkPartD.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartD.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkPartD.Location = New System.Drawing.Point(0, 0)
        Me.chkPartD.Margin = New System.Windows.Forms.Padding(0)
        Me.chkPartD.Name = "chkPartD"
        Me.chkPartD.Size = New System.Drawing.Size(872, 25)
        Me.chkPartD.TabIndex = 2
        Me.chkPartD.TabStop = False
        Me.chkPartD.Text = "PART C : SERVICE TAX PAID IN ADVANCE"
        Me.chkPartD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPartD.UseVisualStyleBackColor = False
        '
        'FormDesignBackups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 453)
        Me.Controls.Add(Me.TableLayoutPanelD)
        Me.Name = "FormDesignBackups"
        Me.Text = "FormDesignBackups"
        Me.TableLayoutPanelD.ResumeLayout(False)
        Me.TableLayoutPanelD.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanelD As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents lblTotalD As System.Windows.Forms.Label
    Protected WithEvents lblPeriodD As System.Windows.Forms.Label
    Protected WithEvents lblSixthD As System.Windows.Forms.Label
    Protected WithEvents lblSecondD As System.Windows.Forms.Label
    Protected WithEvents lblFifthD As System.Windows.Forms.Label
    Protected WithEvents lblFirstD As System.Windows.Forms.Label
    Protected WithEvents lblFourthD As System.Windows.Forms.Label
    Protected WithEvents chkPartDesc As System.Windows.Forms.CheckBox
    Protected WithEvents lblThirdD As System.Windows.Forms.Label
    Protected WithEvents chkPartD As System.Windows.Forms.CheckBox
End Class
