<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogOnePersonCompany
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblOnePerson = New System.Windows.Forms.Label()
        Me.lblAggregate = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblReplyOnePerson = New System.Windows.Forms.Label()
        Me.lblReplyAggregateLabel = New System.Windows.Forms.Label()
        Me.lblReplyAggregate = New System.Windows.Forms.Label()
        Me.LabelHR1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAssesseeLabel = New System.Windows.Forms.Label()
        Me.lblAssessee = New System.Windows.Forms.Label()
        Me.lblConstitution = New System.Windows.Forms.Label()
        Me.lblConstitutionLabel = New System.Windows.Forms.Label()
        Me.lblFinancialYearLabel = New System.Windows.Forms.Label()
        Me.lblFinancialYear = New System.Windows.Forms.Label()
        Me.cmbOnePerson = New System.Windows.Forms.ComboBox()
        Me.cmbAggregate = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(16, 28)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.lblOnePerson, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblAggregate, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblReplyOnePerson, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblReplyAggregateLabel, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblReplyAggregate, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHR1, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbOnePerson, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbAggregate, 1, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(564, 305)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'lblOnePerson
        '
        Me.lblOnePerson.AutoSize = True
        Me.lblOnePerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnePerson.Location = New System.Drawing.Point(3, 81)
        Me.lblOnePerson.Name = "lblOnePerson"
        Me.lblOnePerson.Size = New System.Drawing.Size(453, 24)
        Me.lblOnePerson.TabIndex = 1
        Me.lblOnePerson.Text = "Are you Filling Return as One Person Company"
        '
        'lblAggregate
        '
        Me.lblAggregate.AutoSize = True
        Me.lblAggregate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAggregate.Location = New System.Drawing.Point(3, 151)
        Me.lblAggregate.Name = "lblAggregate"
        Me.lblAggregate.Size = New System.Drawing.Size(417, 36)
        Me.lblAggregate.TabIndex = 6
        Me.lblAggregate.Text = "Aggregate Taxable Value of PREVIOUS YEAR from All Premises GREATER THAN 50 Lakhs"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel1, 2)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(182, 226)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 60)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(112, 28)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(219, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Reply to Filling Return as One Person Company is:"
        '
        'lblReplyOnePerson
        '
        Me.lblReplyOnePerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReplyOnePerson.ForeColor = System.Drawing.Color.Red
        Me.lblReplyOnePerson.Location = New System.Drawing.Point(468, 108)
        Me.lblReplyOnePerson.Name = "lblReplyOnePerson"
        Me.lblReplyOnePerson.Size = New System.Drawing.Size(81, 23)
        Me.lblReplyOnePerson.TabIndex = 4
        Me.lblReplyOnePerson.Text = "NO"
        Me.lblReplyOnePerson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReplyAggregateLabel
        '
        Me.lblReplyAggregateLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblReplyAggregateLabel.AutoSize = True
        Me.lblReplyAggregateLabel.ForeColor = System.Drawing.Color.Red
        Me.lblReplyAggregateLabel.Location = New System.Drawing.Point(142, 190)
        Me.lblReplyAggregateLabel.Name = "lblReplyAggregateLabel"
        Me.lblReplyAggregateLabel.Size = New System.Drawing.Size(320, 13)
        Me.lblReplyAggregateLabel.TabIndex = 8
        Me.lblReplyAggregateLabel.Text = "Reply to Previous Aggregate Taxable Value greater than 50 Lakhs"
        '
        'lblReplyAggregate
        '
        Me.lblReplyAggregate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReplyAggregate.ForeColor = System.Drawing.Color.Red
        Me.lblReplyAggregate.Location = New System.Drawing.Point(468, 187)
        Me.lblReplyAggregate.Name = "lblReplyAggregate"
        Me.lblReplyAggregate.Size = New System.Drawing.Size(81, 20)
        Me.lblReplyAggregate.TabIndex = 9
        Me.lblReplyAggregate.Text = "NO"
        Me.lblReplyAggregate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelHR1
        '
        Me.LabelHR1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelHR1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel2.SetColumnSpan(Me.LabelHR1, 2)
        Me.LabelHR1.Location = New System.Drawing.Point(0, 139)
        Me.LabelHR1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelHR1.Name = "LabelHR1"
        Me.LabelHR1.Size = New System.Drawing.Size(564, 4)
        Me.LabelHR1.TabIndex = 5
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblAssesseeLabel, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblAssessee, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblConstitution, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblConstitutionLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblFinancialYearLabel, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblFinancialYear, 1, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(558, 75)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'lblAssesseeLabel
        '
        Me.lblAssesseeLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblAssesseeLabel.AutoSize = True
        Me.lblAssesseeLabel.ForeColor = System.Drawing.Color.Black
        Me.lblAssesseeLabel.Location = New System.Drawing.Point(25, 7)
        Me.lblAssesseeLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAssesseeLabel.Name = "lblAssesseeLabel"
        Me.lblAssesseeLabel.Size = New System.Drawing.Size(55, 13)
        Me.lblAssesseeLabel.TabIndex = 0
        Me.lblAssesseeLabel.Text = "Assessee:"
        '
        'lblAssessee
        '
        Me.lblAssessee.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAssessee.AutoSize = True
        Me.lblAssessee.Location = New System.Drawing.Point(89, 7)
        Me.lblAssessee.Name = "lblAssessee"
        Me.lblAssessee.Size = New System.Drawing.Size(0, 13)
        Me.lblAssessee.TabIndex = 1
        '
        'lblConstitution
        '
        Me.lblConstitution.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblConstitution.AutoSize = True
        Me.lblConstitution.Location = New System.Drawing.Point(89, 31)
        Me.lblConstitution.Name = "lblConstitution"
        Me.lblConstitution.Size = New System.Drawing.Size(0, 13)
        Me.lblConstitution.TabIndex = 3
        '
        'lblConstitutionLabel
        '
        Me.lblConstitutionLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblConstitutionLabel.AutoSize = True
        Me.lblConstitutionLabel.ForeColor = System.Drawing.Color.Black
        Me.lblConstitutionLabel.Location = New System.Drawing.Point(18, 31)
        Me.lblConstitutionLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblConstitutionLabel.Name = "lblConstitutionLabel"
        Me.lblConstitutionLabel.Size = New System.Drawing.Size(62, 13)
        Me.lblConstitutionLabel.TabIndex = 2
        Me.lblConstitutionLabel.Text = "Constitution"
        '
        'lblFinancialYearLabel
        '
        Me.lblFinancialYearLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFinancialYearLabel.AutoSize = True
        Me.lblFinancialYearLabel.ForeColor = System.Drawing.Color.Black
        Me.lblFinancialYearLabel.Location = New System.Drawing.Point(6, 55)
        Me.lblFinancialYearLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFinancialYearLabel.Name = "lblFinancialYearLabel"
        Me.lblFinancialYearLabel.Size = New System.Drawing.Size(74, 13)
        Me.lblFinancialYearLabel.TabIndex = 4
        Me.lblFinancialYearLabel.Text = "Financial Year"
        '
        'lblFinancialYear
        '
        Me.lblFinancialYear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblFinancialYear.AutoSize = True
        Me.lblFinancialYear.Location = New System.Drawing.Point(89, 55)
        Me.lblFinancialYear.Name = "lblFinancialYear"
        Me.lblFinancialYear.Size = New System.Drawing.Size(0, 13)
        Me.lblFinancialYear.TabIndex = 5
        '
        'cmbOnePerson
        '
        Me.cmbOnePerson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOnePerson.FormattingEnabled = True
        Me.cmbOnePerson.Location = New System.Drawing.Point(468, 84)
        Me.cmbOnePerson.Name = "cmbOnePerson"
        Me.cmbOnePerson.Size = New System.Drawing.Size(93, 21)
        Me.cmbOnePerson.TabIndex = 2
        '
        'cmbAggregate
        '
        Me.cmbAggregate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAggregate.FormattingEnabled = True
        Me.cmbAggregate.Location = New System.Drawing.Point(468, 154)
        Me.cmbAggregate.Name = "cmbAggregate"
        Me.cmbAggregate.Size = New System.Drawing.Size(93, 21)
        Me.cmbAggregate.TabIndex = 7
        '
        'DialogOnePersonCompany
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(574, 315)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogOnePersonCompany"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "One Person Company"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblOnePerson As System.Windows.Forms.Label
    Friend WithEvents lblAggregate As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblReplyOnePerson As System.Windows.Forms.Label
    Friend WithEvents lblReplyAggregateLabel As System.Windows.Forms.Label
    Friend WithEvents lblReplyAggregate As System.Windows.Forms.Label
    Friend WithEvents LabelHR1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAssesseeLabel As System.Windows.Forms.Label
    Friend WithEvents lblAssessee As System.Windows.Forms.Label
    Friend WithEvents lblConstitution As System.Windows.Forms.Label
    Friend WithEvents lblConstitutionLabel As System.Windows.Forms.Label
    Friend WithEvents lblFinancialYearLabel As System.Windows.Forms.Label
    Friend WithEvents lblFinancialYear As System.Windows.Forms.Label
    Friend WithEvents cmbOnePerson As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAggregate As System.Windows.Forms.ComboBox

End Class
