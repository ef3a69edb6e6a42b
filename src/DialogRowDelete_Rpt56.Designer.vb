<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogRowDelete_Rpt56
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


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOffset = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lbl8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbDeleteMemo1 = New System.Windows.Forms.RadioButton()
        Me.rbDeleteMemo2 = New System.Windows.Forms.RadioButton()
        Me.lblError = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOffset
        '
        Me.btnOffset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOffset.Location = New System.Drawing.Point(16, 28)
        Me.btnOffset.Name = "btnOffset"
        Me.btnOffset.Size = New System.Drawing.Size(67, 23)
        Me.btnOffset.TabIndex = 0
        Me.btnOffset.Text = "OK"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Lbl1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Lbl5, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Lbl8, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblError, 0, 3)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(635, 119)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Location = New System.Drawing.Point(3, 3)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(59, 13)
        Me.Lbl1.TabIndex = 0
        Me.Lbl1.Text = "Delete All"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(549, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Which Additional Information has to be Deleted"
        '
        'Lbl5
        '
        Me.Lbl5.AutoSize = True
        Me.Lbl5.Location = New System.Drawing.Point(3, 65)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(61, 13)
        Me.Lbl5.TabIndex = 6
        Me.Lbl5.Text = "Description"
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(83, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(549, 16)
        Me.Label3.TabIndex = 8
        '
        'Lbl8
        '
        Me.Lbl8.AutoSize = True
        Me.Lbl8.Location = New System.Drawing.Point(3, 32)
        Me.Lbl8.Name = "Lbl8"
        Me.Lbl8.Size = New System.Drawing.Size(72, 13)
        Me.Lbl8.TabIndex = 10
        Me.Lbl8.Text = "Reference No"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel1, 2)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.rbDeleteMemo1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rbDeleteMemo2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOffset, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 97)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(629, 80)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'rbDeleteMemo1
        '
        Me.rbDeleteMemo1.AutoSize = True
        Me.rbDeleteMemo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbDeleteMemo1.Location = New System.Drawing.Point(3, 3)
        Me.rbDeleteMemo1.Name = "rbDeleteMemo1"
        Me.rbDeleteMemo1.Size = New System.Drawing.Size(308, 14)
        Me.rbDeleteMemo1.TabIndex = 11
        Me.rbDeleteMemo1.TabStop = True
        Me.rbDeleteMemo1.Text = "Details of Total Sales/Turnover, Purchases and Expenditure"
        Me.rbDeleteMemo1.UseVisualStyleBackColor = True
        '
        'rbDeleteMemo2
        '
        Me.rbDeleteMemo2.AutoSize = True
        Me.rbDeleteMemo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbDeleteMemo2.Location = New System.Drawing.Point(317, 3)
        Me.rbDeleteMemo2.Name = "rbDeleteMemo2"
        Me.rbDeleteMemo2.Size = New System.Drawing.Size(309, 14)
        Me.rbDeleteMemo2.TabIndex = 12
        Me.rbDeleteMemo2.TabStop = True
        Me.rbDeleteMemo2.Text = "Other Miscellaneous Information"
        Me.rbDeleteMemo2.UseVisualStyleBackColor = True
        '
        'lblError
        '
        Me.lblError.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblError.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblError, 2)
        Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.ForeColor = System.Drawing.Color.Red
        Me.lblError.Location = New System.Drawing.Point(230, 85)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(176, 13)
        Me.lblError.TabIndex = 13
        Me.lblError.Text = "Choose one of Option to continue"
        Me.lblError.Visible = False
        '
        'DialogRowDelete_Rpt56
        '
        Me.AcceptButton = Me.btnOffset
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 129)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogRowDelete_Rpt56"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rows Delete"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents btnOffset As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents Lbl1 As System.Windows.Forms.Label
    Private WithEvents Lbl5 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Lbl8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents rbDeleteMemo1 As System.Windows.Forms.RadioButton
    Private WithEvents rbDeleteMemo2 As System.Windows.Forms.RadioButton
    Private WithEvents lblError As System.Windows.Forms.Label

End Class
