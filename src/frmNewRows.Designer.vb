<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewRows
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewRows))
        Me.txtXMLAbate = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ProgressBarAbatement = New System.Windows.Forms.ProgressBar()
        Me.lblAbateProgress = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCompare = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAbtConStr = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtXMLAbate
        '
        Me.txtXMLAbate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtXMLAbate.Location = New System.Drawing.Point(109, 3)
        Me.txtXMLAbate.Name = "txtXMLAbate"
        Me.txtXMLAbate.Size = New System.Drawing.Size(773, 20)
        Me.txtXMLAbate.TabIndex = 0
        Me.txtXMLAbate.Text = "D:\_Aces Excel\_\Abatements 2014;11;03 @16;13;01.xml"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtXMLAbate, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBarAbatement, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAbateProgress, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCompare, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAbtConStr, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(885, 256)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ProgressBarAbatement
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ProgressBarAbatement, 2)
        Me.ProgressBarAbatement.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressBarAbatement.Location = New System.Drawing.Point(3, 84)
        Me.ProgressBarAbatement.Name = "ProgressBarAbatement"
        Me.ProgressBarAbatement.Size = New System.Drawing.Size(879, 10)
        Me.ProgressBarAbatement.TabIndex = 2
        '
        'lblAbateProgress
        '
        Me.lblAbateProgress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAbateProgress.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblAbateProgress, 2)
        Me.lblAbateProgress.Location = New System.Drawing.Point(3, 170)
        Me.lblAbateProgress.Name = "lblAbateProgress"
        Me.lblAbateProgress.Size = New System.Drawing.Size(39, 13)
        Me.lblAbateProgress.TabIndex = 3
        Me.lblAbateProgress.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Abatements xml File"
        '
        'btnCompare
        '
        Me.btnCompare.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnCompare, 2)
        Me.btnCompare.Location = New System.Drawing.Point(376, 55)
        Me.btnCompare.Name = "btnCompare"
        Me.btnCompare.Size = New System.Drawing.Size(132, 23)
        Me.btnCompare.TabIndex = 1
        Me.btnCompare.Text = "Get &Abatements"
        Me.btnCompare.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Abatements xml File"
        '
        'txtAbtConStr
        '
        Me.txtAbtConStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAbtConStr.Location = New System.Drawing.Point(109, 29)
        Me.txtAbtConStr.Name = "txtAbtConStr"
        Me.txtAbtConStr.Size = New System.Drawing.Size(773, 20)
        Me.txtAbtConStr.TabIndex = 0
        Me.txtAbtConStr.Text = "Data Source=D:\VBNETPROJECT\EvsaTia\EvsaTia\bin\Debug\SLDMMXIV " & _
            "01d.sdf;Password=YOUR_PASSWORD;Encryption Mode=Engine Default;"
        '
        'frmNewRows
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(925, 523)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewRows"
        Me.Text = "frmNewRows"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtXMLAbate As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCompare As System.Windows.Forms.Button
    Friend WithEvents ProgressBarAbatement As System.Windows.Forms.ProgressBar
    Friend WithEvents lblAbateProgress As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAbtConStr As System.Windows.Forms.TextBox
End Class
