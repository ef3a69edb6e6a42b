<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ErrorDialog))
        Me.TableLayoutPanelButton = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanelMain = New System.Windows.Forms.TableLayoutPanel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.LabelErrorMessage = New System.Windows.Forms.Label()
        Me.LabelErrorPart = New System.Windows.Forms.Label()
        Me.LabelHeader = New System.Windows.Forms.Label()
        Me.LabelErrCount = New System.Windows.Forms.Label()
        Me.LabelErrorCountDesc = New System.Windows.Forms.Label()
        Me.LabelLine1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanelButton.SuspendLayout()
        Me.TableLayoutPanelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelButton
        '
        Me.TableLayoutPanelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelButton.ColumnCount = 2
        Me.TableLayoutPanelMain.SetColumnSpan(Me.TableLayoutPanelButton, 2)
        Me.TableLayoutPanelButton.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButton.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButton.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanelButton.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanelButton.Location = New System.Drawing.Point(623, 378)
        Me.TableLayoutPanelButton.Name = "TableLayoutPanelButton"
        Me.TableLayoutPanelButton.RowCount = 1
        Me.TableLayoutPanelButton.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelButton.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanelButton.TabIndex = 7
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'TableLayoutPanelMain
        '
        Me.TableLayoutPanelMain.AutoSize = True
        Me.TableLayoutPanelMain.ColumnCount = 2
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelMain.Controls.Add(Me.TableLayoutPanelButton, 0, 5)
        Me.TableLayoutPanelMain.Controls.Add(Me.ListView1, 0, 4)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelErrorMessage, 1, 2)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelErrorPart, 0, 2)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelHeader, 0, 0)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelErrCount, 0, 3)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelErrorCountDesc, 1, 3)
        Me.TableLayoutPanelMain.Controls.Add(Me.LabelLine1, 0, 1)
        Me.TableLayoutPanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelMain.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanelMain.Name = "TableLayoutPanelMain"
        Me.TableLayoutPanelMain.RowCount = 6
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelMain.Size = New System.Drawing.Size(772, 410)
        Me.TableLayoutPanelMain.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanelMain.SetColumnSpan(Me.ListView1, 2)
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(3, 67)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(766, 305)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 6
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Error Ball 3.png")
        Me.ImageList1.Images.SetKeyName(1, "Error Ball 3 Warn.png")
        Me.ImageList1.Images.SetKeyName(2, "Error Ball 3 Warn.png")
        Me.ImageList1.Images.SetKeyName(3, "Error Ball2.png")
        Me.ImageList1.Images.SetKeyName(4, "Error Ball.png")
        Me.ImageList1.Images.SetKeyName(5, "Error Drop small.png")
        Me.ImageList1.Images.SetKeyName(6, "Error Drop sm.png")
        Me.ImageList1.Images.SetKeyName(7, "Error Drop 2.png")
        Me.ImageList1.Images.SetKeyName(8, "Error Drop.png")
        Me.ImageList1.Images.SetKeyName(9, "32 64 Err.png")
        '
        'LabelErrorMessage
        '
        Me.LabelErrorMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelErrorMessage.AutoSize = True
        Me.LabelErrorMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErrorMessage.Location = New System.Drawing.Point(33, 30)
        Me.LabelErrorMessage.Margin = New System.Windows.Forms.Padding(0, 0, 3, 6)
        Me.LabelErrorMessage.Name = "LabelErrorMessage"
        Me.LabelErrorMessage.Size = New System.Drawing.Size(736, 13)
        Me.LabelErrorMessage.TabIndex = 3
        Me.LabelErrorMessage.Text = "Validation failed, please fix the following errors"
        Me.LabelErrorMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelErrorPart
        '
        Me.LabelErrorPart.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelErrorPart.AutoSize = True
        Me.LabelErrorPart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErrorPart.Location = New System.Drawing.Point(3, 30)
        Me.LabelErrorPart.Margin = New System.Windows.Forms.Padding(3, 0, 0, 6)
        Me.LabelErrorPart.Name = "LabelErrorPart"
        Me.LabelErrorPart.Size = New System.Drawing.Size(30, 13)
        Me.LabelErrorPart.TabIndex = 2
        Me.LabelErrorPart.Text = "Part"
        '
        'LabelHeader
        '
        Me.LabelHeader.AutoSize = True
        Me.TableLayoutPanelMain.SetColumnSpan(Me.LabelHeader, 2)
        Me.LabelHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHeader.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelHeader.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelHeader.ImageKey = "Error Drop small.png"
        Me.LabelHeader.Location = New System.Drawing.Point(3, 0)
        Me.LabelHeader.Name = "LabelHeader"
        Me.LabelHeader.Size = New System.Drawing.Size(126, 20)
        Me.LabelHeader.TabIndex = 0
        Me.LabelHeader.Text = "Validation Errors"
        '
        'LabelErrCount
        '
        Me.LabelErrCount.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelErrCount.AutoSize = True
        Me.LabelErrCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErrCount.Location = New System.Drawing.Point(19, 49)
        Me.LabelErrCount.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LabelErrCount.Name = "LabelErrCount"
        Me.LabelErrCount.Size = New System.Drawing.Size(14, 15)
        Me.LabelErrCount.TabIndex = 4
        Me.LabelErrCount.Text = "0"
        Me.LabelErrCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelErrorCountDesc
        '
        Me.LabelErrorCountDesc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelErrorCountDesc.AutoSize = True
        Me.LabelErrorCountDesc.Location = New System.Drawing.Point(33, 50)
        Me.LabelErrorCountDesc.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LabelErrorCountDesc.Name = "LabelErrorCountDesc"
        Me.LabelErrorCountDesc.Size = New System.Drawing.Size(70, 13)
        Me.LabelErrorCountDesc.TabIndex = 5
        Me.LabelErrorCountDesc.Text = "item(s) found."
        Me.LabelErrorCountDesc.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelLine1
        '
        Me.LabelLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLine1.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanelMain.SetColumnSpan(Me.LabelLine1, 2)
        Me.LabelLine1.Location = New System.Drawing.Point(3, 20)
        Me.LabelLine1.MaximumSize = New System.Drawing.Size(0, 2)
        Me.LabelLine1.MinimumSize = New System.Drawing.Size(0, 2)
        Me.LabelLine1.Name = "LabelLine1"
        Me.LabelLine1.Size = New System.Drawing.Size(766, 2)
        Me.LabelLine1.TabIndex = 1
        '
        'ErrorDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(790, 428)
        Me.Controls.Add(Me.TableLayoutPanelMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ErrorDialog"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Validation Errors"
        Me.TableLayoutPanelButton.ResumeLayout(False)
        Me.TableLayoutPanelMain.ResumeLayout(False)
        Me.TableLayoutPanelMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanelButton As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanelMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents LabelErrorMessage As System.Windows.Forms.Label
    Friend WithEvents LabelErrorPart As System.Windows.Forms.Label
    Friend WithEvents LabelHeader As System.Windows.Forms.Label
    Friend WithEvents LabelErrCount As System.Windows.Forms.Label
    Friend WithEvents LabelErrorCountDesc As System.Windows.Forms.Label
    Friend WithEvents LabelLine1 As System.Windows.Forms.Label

End Class
