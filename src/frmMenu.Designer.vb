<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.pnlButtons = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnNewReturn = New System.Windows.Forms.Button()
        Me.btnOpenReturn = New System.Windows.Forms.Button()
        Me.btnClientRegistry = New System.Windows.Forms.Button()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblRecentFiles = New System.Windows.Forms.Label()
        Me.lvRecentFiles = New System.Windows.Forms.ListView()
        Me.colAssessee = New System.Windows.Forms.ColumnHeader()
        Me.colFile = New System.Windows.Forms.ColumnHeader()
        Me.colModified = New System.Windows.Forms.ColumnHeader()
        Me.colFullName = New System.Windows.Forms.ColumnHeader()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(40, 30)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(700, 40)
        Me.lblTitle.Text = "Title"
        '
        'lblVersion
        '
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(44, 72)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(300, 17)
        Me.lblVersion.Text = "Version"
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnNewReturn)
        Me.pnlButtons.Controls.Add(Me.btnOpenReturn)
        Me.pnlButtons.Controls.Add(Me.btnClientRegistry)
        Me.pnlButtons.Controls.Add(Me.btnSettings)
        Me.pnlButtons.Controls.Add(Me.btnExit)
        Me.pnlButtons.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlButtons.Location = New System.Drawing.Point(40, 120)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(200, 260)
        Me.pnlButtons.TabIndex = 0
        '
        'btnNewReturn
        '
        Me.btnNewReturn.Name = "btnNewReturn"
        Me.btnNewReturn.Size = New System.Drawing.Size(190, 40)
        Me.btnNewReturn.TabIndex = 0
        Me.btnNewReturn.Text = "&New Return"
        Me.btnNewReturn.UseVisualStyleBackColor = True
        '
        'btnOpenReturn
        '
        Me.btnOpenReturn.Name = "btnOpenReturn"
        Me.btnOpenReturn.Size = New System.Drawing.Size(190, 40)
        Me.btnOpenReturn.TabIndex = 1
        Me.btnOpenReturn.Text = "&Open Return"
        Me.btnOpenReturn.UseVisualStyleBackColor = True
        '
        'btnClientRegistry
        '
        Me.btnClientRegistry.Name = "btnClientRegistry"
        Me.btnClientRegistry.Size = New System.Drawing.Size(190, 40)
        Me.btnClientRegistry.TabIndex = 2
        Me.btnClientRegistry.Text = "&Client Registry"
        Me.btnClientRegistry.UseVisualStyleBackColor = True
        '
        'btnSettings
        '
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(190, 40)
        Me.btnSettings.TabIndex = 3
        Me.btnSettings.Text = "&Settings"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(190, 40)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblRecentFiles
        '
        Me.lblRecentFiles.ForeColor = System.Drawing.Color.White
        Me.lblRecentFiles.Location = New System.Drawing.Point(280, 100)
        Me.lblRecentFiles.Name = "lblRecentFiles"
        Me.lblRecentFiles.Size = New System.Drawing.Size(300, 17)
        Me.lblRecentFiles.Text = "Recent return files (double-click to open)"
        '
        'lvRecentFiles
        '
        Me.lvRecentFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvRecentFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colAssessee, Me.colFile, Me.colModified, Me.colFullName})
        Me.lvRecentFiles.FullRowSelect = True
        Me.lvRecentFiles.HideSelection = False
        Me.lvRecentFiles.Location = New System.Drawing.Point(280, 120)
        Me.lvRecentFiles.MultiSelect = False
        Me.lvRecentFiles.Name = "lvRecentFiles"
        Me.lvRecentFiles.Size = New System.Drawing.Size(480, 320)
        Me.lvRecentFiles.TabIndex = 1
        Me.lvRecentFiles.View = System.Windows.Forms.View.Details
        '
        'colAssessee
        '
        Me.colAssessee.Text = "Assessee"
        Me.colAssessee.Width = 200
        '
        'colFile
        '
        Me.colFile.Text = "File"
        Me.colFile.Width = 200
        '
        'colModified
        '
        Me.colModified.Text = "Modified"
        Me.colModified.Width = 110
        '
        'colFullName
        '
        Me.colFullName.Text = "Location"
        Me.colFullName.Width = 400
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.lvRecentFiles)
        Me.Controls.Add(Me.lblRecentFiles)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmMenu"
        Me.ShowInTaskbar = False
        Me.Text = "Menu"
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents pnlButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnNewReturn As System.Windows.Forms.Button
    Friend WithEvents btnOpenReturn As System.Windows.Forms.Button
    Friend WithEvents btnClientRegistry As System.Windows.Forms.Button
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblRecentFiles As System.Windows.Forms.Label
    Friend WithEvents lvRecentFiles As System.Windows.Forms.ListView
    Friend WithEvents colAssessee As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents colModified As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFullName As System.Windows.Forms.ColumnHeader

End Class
