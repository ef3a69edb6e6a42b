<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PenaltyCalculatorControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PenaltyCalculatorControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cmbReturnPeriod = New System.Windows.Forms.ComboBox()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.llblCalculate = New System.Windows.Forms.LinkLabel()
        Me.ntxtOutput = New System.Windows.Forms.TextBox()
        Me.LabelPenaltyPercent = New System.Windows.Forms.Label()
        Me.nudPercent = New System.Windows.Forms.NumericUpDown()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LabelPenaltyPerDay = New System.Windows.Forms.Label()
        Me.nudPerDay = New System.Windows.Forms.NumericUpDown()
        Me.lnklblReset = New EvsaTia.MyLinkLabel()
        Me.tlpLimit = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelPenaltyLimit = New System.Windows.Forms.Label()
        Me.nudLimit = New System.Windows.Forms.NumericUpDown()
        Me.llblFillIn = New System.Windows.Forms.LinkLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.nudPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPerDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpLimit.SuspendLayout()
        CType(Me.nudLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel1, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbReturnPeriod, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblText, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblClose, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.llblCalculate, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.ntxtOutput, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPenaltyPercent, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.nudPercent, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPenaltyPerDay, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.nudPerDay, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lnklblReset, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tlpLimit, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.llblFillIn, 0, 7)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.MinimumSize = New System.Drawing.Size(373, 154)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(394, 294)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Return Period"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.LinkLabel1, 3)
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 13)
        Me.LinkLabel1.Location = New System.Drawing.Point(306, 278)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(88, 18)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Edit defaults..."
        Me.LinkLabel1.UseCompatibleTextRendering = True
        Me.LinkLabel1.Visible = False
        '
        'cmbReturnPeriod
        '
        Me.cmbReturnPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cmbReturnPeriod, 3)
        Me.cmbReturnPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReturnPeriod.Enabled = False
        Me.cmbReturnPeriod.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbReturnPeriod.FormattingEnabled = True
        Me.cmbReturnPeriod.Location = New System.Drawing.Point(146, 23)
        Me.cmbReturnPeriod.Name = "cmbReturnPeriod"
        Me.cmbReturnPeriod.Size = New System.Drawing.Size(245, 21)
        Me.cmbReturnPeriod.TabIndex = 3
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblText, 3)
        Me.lblText.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.White
        Me.lblText.Location = New System.Drawing.Point(0, 0)
        Me.lblText.Margin = New System.Windows.Forms.Padding(0)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(374, 20)
        Me.lblText.TabIndex = 0
        Me.lblText.Text = "Penalty calculator"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.BackColor = System.Drawing.Color.SteelBlue
        Me.lblClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblClose.ImageKey = "_CloseIconSecond.png"
        Me.lblClose.ImageList = Me.ImageList1
        Me.lblClose.Location = New System.Drawing.Point(374, 0)
        Me.lblClose.Margin = New System.Windows.Forms.Padding(0)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClose.Size = New System.Drawing.Size(20, 20)
        Me.lblClose.TabIndex = 1
        Me.lblClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "_CloseIconSecond.png")
        Me.ImageList1.Images.SetKeyName(1, "_CloseIcon.png")
        '
        'llblCalculate
        '
        Me.llblCalculate.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.llblCalculate.AutoSize = True
        Me.llblCalculate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llblCalculate.LinkArea = New System.Windows.Forms.LinkArea(0, 25)
        Me.llblCalculate.Location = New System.Drawing.Point(3, 252)
        Me.llblCalculate.Name = "llblCalculate"
        Me.llblCalculate.Size = New System.Drawing.Size(137, 18)
        Me.llblCalculate.TabIndex = 11
        Me.llblCalculate.TabStop = True
        Me.llblCalculate.Text = "Calculate total penalty:"
        Me.llblCalculate.UseCompatibleTextRendering = True
        '
        'ntxtOutput
        '
        Me.ntxtOutput.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntxtOutput.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.SetColumnSpan(Me.ntxtOutput, 3)
        Me.ntxtOutput.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ntxtOutput.Location = New System.Drawing.Point(146, 250)
        Me.ntxtOutput.MinimumSize = New System.Drawing.Size(160, 21)
        Me.ntxtOutput.Name = "ntxtOutput"
        Me.ntxtOutput.ReadOnly = True
        Me.ntxtOutput.Size = New System.Drawing.Size(160, 22)
        Me.ntxtOutput.TabIndex = 12
        Me.ntxtOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelPenaltyPercent
        '
        Me.LabelPenaltyPercent.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelPenaltyPercent.AutoSize = True
        Me.LabelPenaltyPercent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPenaltyPercent.Location = New System.Drawing.Point(3, 54)
        Me.LabelPenaltyPercent.Name = "LabelPenaltyPercent"
        Me.LabelPenaltyPercent.Size = New System.Drawing.Size(134, 13)
        Me.LabelPenaltyPercent.TabIndex = 4
        Me.LabelPenaltyPercent.Text = "Penalty% (per month)"
        Me.LabelPenaltyPercent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudPercent
        '
        Me.nudPercent.DecimalPlaces = 2
        Me.nudPercent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPercent.Location = New System.Drawing.Point(146, 50)
        Me.nudPercent.Name = "nudPercent"
        Me.nudPercent.Size = New System.Drawing.Size(79, 21)
        Me.nudPercent.TabIndex = 5
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView1, 4)
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 104)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(388, 135)
        Me.DataGridView1.TabIndex = 10
        '
        'LabelPenaltyPerDay
        '
        Me.LabelPenaltyPerDay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelPenaltyPerDay.AutoSize = True
        Me.LabelPenaltyPerDay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPenaltyPerDay.Location = New System.Drawing.Point(3, 81)
        Me.LabelPenaltyPerDay.Name = "LabelPenaltyPerDay"
        Me.LabelPenaltyPerDay.Size = New System.Drawing.Size(134, 13)
        Me.LabelPenaltyPerDay.TabIndex = 7
        Me.LabelPenaltyPerDay.Text = "Penalty Amt (per day)"
        Me.LabelPenaltyPerDay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudPerDay
        '
        Me.nudPerDay.DecimalPlaces = 2
        Me.nudPerDay.Location = New System.Drawing.Point(146, 77)
        Me.nudPerDay.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPerDay.Name = "nudPerDay"
        Me.nudPerDay.Size = New System.Drawing.Size(79, 21)
        Me.nudPerDay.TabIndex = 8
        '
        'lnklblReset
        '
        Me.lnklblReset.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lnklblReset.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lnklblReset, 2)
        Me.lnklblReset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblReset.Location = New System.Drawing.Point(288, 81)
        Me.lnklblReset.Name = "lnklblReset"
        Me.lnklblReset.Size = New System.Drawing.Size(103, 13)
        Me.lnklblReset.TabIndex = 9
        Me.lnklblReset.Text = "Reset to defaults"
        '
        'tlpLimit
        '
        Me.tlpLimit.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpLimit.AutoSize = True
        Me.tlpLimit.ColumnCount = 2
        Me.TableLayoutPanel1.SetColumnSpan(Me.tlpLimit, 2)
        Me.tlpLimit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLimit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpLimit.Controls.Add(Me.LabelPenaltyLimit, 0, 0)
        Me.tlpLimit.Controls.Add(Me.nudLimit, 1, 0)
        Me.tlpLimit.Location = New System.Drawing.Point(228, 47)
        Me.tlpLimit.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpLimit.Name = "tlpLimit"
        Me.tlpLimit.RowCount = 1
        Me.tlpLimit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLimit.Size = New System.Drawing.Size(166, 27)
        Me.tlpLimit.TabIndex = 6
        '
        'LabelPenaltyLimit
        '
        Me.LabelPenaltyLimit.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPenaltyLimit.AutoSize = True
        Me.LabelPenaltyLimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPenaltyLimit.Location = New System.Drawing.Point(32, 7)
        Me.LabelPenaltyLimit.Name = "LabelPenaltyLimit"
        Me.LabelPenaltyLimit.Size = New System.Drawing.Size(46, 13)
        Me.LabelPenaltyLimit.TabIndex = 0
        Me.LabelPenaltyLimit.Text = "Limit%"
        Me.LabelPenaltyLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudLimit
        '
        Me.nudLimit.DecimalPlaces = 2
        Me.nudLimit.Location = New System.Drawing.Point(84, 3)
        Me.nudLimit.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudLimit.Name = "nudLimit"
        Me.nudLimit.Size = New System.Drawing.Size(79, 21)
        Me.nudLimit.TabIndex = 1
        '
        'llblFillIn
        '
        Me.llblFillIn.AutoSize = True
        Me.llblFillIn.Location = New System.Drawing.Point(3, 275)
        Me.llblFillIn.Name = "llblFillIn"
        Me.llblFillIn.Size = New System.Drawing.Size(78, 13)
        Me.llblFillIn.TabIndex = 14
        Me.llblFillIn.TabStop = True
        Me.llblFillIn.Text = "&Fill into form"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PenaltyCalculatorControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "PenaltyCalculatorControl"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.Size = New System.Drawing.Size(400, 300)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.nudPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPerDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpLimit.ResumeLayout(False)
        Me.tlpLimit.PerformLayout()
        CType(Me.nudLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents cmbReturnPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Private WithEvents llblCalculate As System.Windows.Forms.LinkLabel
    Private WithEvents ntxtOutput As System.Windows.Forms.TextBox
    Private WithEvents LabelPenaltyPercent As System.Windows.Forms.Label
    Private WithEvents nudPercent As System.Windows.Forms.NumericUpDown
    Private WithEvents lnklblReset As EvsaTia.MyLinkLabel
    Private WithEvents LabelPenaltyPerDay As System.Windows.Forms.Label
    Private WithEvents nudPerDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents tlpLimit As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelPenaltyLimit As System.Windows.Forms.Label
    Friend WithEvents nudLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents llblFillIn As System.Windows.Forms.LinkLabel

End Class
