<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectDialog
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
        Me.tabPages = New System.Windows.Forms.TabControl()
        Me.tpNew = New System.Windows.Forms.TabPage()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.cmbClient = New System.Windows.Forms.ComboBox()
        Me.lblFinancialYear = New System.Windows.Forms.Label()
        Me.cmbFinancialYear = New System.Windows.Forms.ComboBox()
        Me.lblReturnPeriod = New System.Windows.Forms.Label()
        Me.cmbReturnPeriod = New System.Windows.Forms.ComboBox()
        Me.lblDirectory = New System.Windows.Forms.Label()
        Me.txtDirectory = New System.Windows.Forms.TextBox()
        Me.btnBrowseDirectory = New System.Windows.Forms.Button()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.tpOpen = New System.Windows.Forms.TabPage()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.btnBrowseFile = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.tabPages.SuspendLayout()
        Me.tpNew.SuspendLayout()
        Me.tpOpen.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPages
        '
        Me.tabPages.Controls.Add(Me.tpNew)
        Me.tabPages.Controls.Add(Me.tpOpen)
        Me.tabPages.Location = New System.Drawing.Point(12, 12)
        Me.tabPages.Name = "tabPages"
        Me.tabPages.SelectedIndex = 0
        Me.tabPages.Size = New System.Drawing.Size(496, 210)
        Me.tabPages.TabIndex = 0
        '
        'tpNew
        '
        Me.tpNew.Controls.Add(Me.lblClient)
        Me.tpNew.Controls.Add(Me.cmbClient)
        Me.tpNew.Controls.Add(Me.lblFinancialYear)
        Me.tpNew.Controls.Add(Me.cmbFinancialYear)
        Me.tpNew.Controls.Add(Me.lblReturnPeriod)
        Me.tpNew.Controls.Add(Me.cmbReturnPeriod)
        Me.tpNew.Controls.Add(Me.lblDirectory)
        Me.tpNew.Controls.Add(Me.txtDirectory)
        Me.tpNew.Controls.Add(Me.btnBrowseDirectory)
        Me.tpNew.Controls.Add(Me.lblFileName)
        Me.tpNew.Controls.Add(Me.txtFileName)
        Me.tpNew.Name = "tpNew"
        Me.tpNew.Padding = New System.Windows.Forms.Padding(3)
        Me.tpNew.Text = "New Return"
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(10, 17)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(100, 17)
        Me.lblClient.Text = "Client"
        '
        'cmbClient
        '
        Me.cmbClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClient.Location = New System.Drawing.Point(116, 14)
        Me.cmbClient.Name = "cmbClient"
        Me.cmbClient.Size = New System.Drawing.Size(360, 21)
        Me.cmbClient.TabIndex = 0
        '
        'lblFinancialYear
        '
        Me.lblFinancialYear.Location = New System.Drawing.Point(10, 48)
        Me.lblFinancialYear.Name = "lblFinancialYear"
        Me.lblFinancialYear.Size = New System.Drawing.Size(100, 17)
        Me.lblFinancialYear.Text = "Financial Year"
        '
        'cmbFinancialYear
        '
        Me.cmbFinancialYear.Location = New System.Drawing.Point(116, 45)
        Me.cmbFinancialYear.Name = "cmbFinancialYear"
        Me.cmbFinancialYear.Size = New System.Drawing.Size(120, 21)
        Me.cmbFinancialYear.TabIndex = 1
        '
        'lblReturnPeriod
        '
        Me.lblReturnPeriod.Location = New System.Drawing.Point(10, 79)
        Me.lblReturnPeriod.Name = "lblReturnPeriod"
        Me.lblReturnPeriod.Size = New System.Drawing.Size(100, 17)
        Me.lblReturnPeriod.Text = "Return Period"
        '
        'cmbReturnPeriod
        '
        Me.cmbReturnPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReturnPeriod.Location = New System.Drawing.Point(116, 76)
        Me.cmbReturnPeriod.Name = "cmbReturnPeriod"
        Me.cmbReturnPeriod.Size = New System.Drawing.Size(200, 21)
        Me.cmbReturnPeriod.TabIndex = 2
        '
        'lblDirectory
        '
        Me.lblDirectory.Location = New System.Drawing.Point(10, 110)
        Me.lblDirectory.Name = "lblDirectory"
        Me.lblDirectory.Size = New System.Drawing.Size(100, 17)
        Me.lblDirectory.Text = "Folder"
        '
        'txtDirectory
        '
        Me.txtDirectory.Location = New System.Drawing.Point(116, 107)
        Me.txtDirectory.Name = "txtDirectory"
        Me.txtDirectory.Size = New System.Drawing.Size(325, 20)
        Me.txtDirectory.TabIndex = 3
        '
        'btnBrowseDirectory
        '
        Me.btnBrowseDirectory.Location = New System.Drawing.Point(447, 105)
        Me.btnBrowseDirectory.Name = "btnBrowseDirectory"
        Me.btnBrowseDirectory.Size = New System.Drawing.Size(29, 23)
        Me.btnBrowseDirectory.TabIndex = 4
        Me.btnBrowseDirectory.Text = "..."
        '
        'lblFileName
        '
        Me.lblFileName.Location = New System.Drawing.Point(10, 141)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(100, 17)
        Me.lblFileName.Text = "File Name"
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(116, 138)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(360, 20)
        Me.txtFileName.TabIndex = 5
        '
        'tpOpen
        '
        Me.tpOpen.Controls.Add(Me.lblFile)
        Me.tpOpen.Controls.Add(Me.txtFile)
        Me.tpOpen.Controls.Add(Me.btnBrowseFile)
        Me.tpOpen.Name = "tpOpen"
        Me.tpOpen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOpen.Text = "Open Return"
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(10, 17)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(100, 17)
        Me.lblFile.Text = "Return File"
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(116, 14)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(325, 20)
        Me.txtFile.TabIndex = 0
        '
        'btnBrowseFile
        '
        Me.btnBrowseFile.Location = New System.Drawing.Point(447, 12)
        Me.btnBrowseFile.Name = "btnBrowseFile"
        Me.btnBrowseFile.Size = New System.Drawing.Size(29, 23)
        Me.btnBrowseFile.TabIndex = 1
        Me.btnBrowseFile.Text = "..."
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(352, 232)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(433, 232)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Cancel"
        '
        'frmProjectDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(520, 267)
        Me.Controls.Add(Me.tabPages)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProjectDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Return"
        Me.tabPages.ResumeLayout(False)
        Me.tpNew.ResumeLayout(False)
        Me.tpNew.PerformLayout()
        Me.tpOpen.ResumeLayout(False)
        Me.tpOpen.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabPages As System.Windows.Forms.TabControl
    Friend WithEvents tpNew As System.Windows.Forms.TabPage
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents cmbClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblFinancialYear As System.Windows.Forms.Label
    Friend WithEvents cmbFinancialYear As System.Windows.Forms.ComboBox
    Friend WithEvents lblReturnPeriod As System.Windows.Forms.Label
    Friend WithEvents cmbReturnPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents lblDirectory As System.Windows.Forms.Label
    Friend WithEvents txtDirectory As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseDirectory As System.Windows.Forms.Button
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents tpOpen As System.Windows.Forms.TabPage
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseFile As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
