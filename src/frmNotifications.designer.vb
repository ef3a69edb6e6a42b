<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotifications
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotifications))
        Me.TableLayoutPanelExc = New System.Windows.Forms.TableLayoutPanel
        Me.btnRem = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.lstExcNot = New System.Windows.Forms.ListBox
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.lstExcSlNo = New System.Windows.Forms.ListBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.LabelExcHead = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtExcPerc = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanelAbatement = New System.Windows.Forms.TableLayoutPanel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.lstAbtNot = New System.Windows.Forms.ListBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.lstAbtSlNo = New System.Windows.Forms.ListBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.LabelAbtHead = New System.Windows.Forms.Label
        Me.btnLukUp = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbServices = New EvsaTia.MouseWheelLessCombo
        Me.TableLayoutPanelContent = New System.Windows.Forms.TableLayoutPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.TableLayoutPanelExc.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanelAbatement.SuspendLayout()
        Me.TableLayoutPanelContent.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelExc
        '
        Me.TableLayoutPanelExc.ColumnCount = 6
        Me.TableLayoutPanelExc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelExc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanelExc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.68!))
        Me.TableLayoutPanelExc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanelExc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelExc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelExc.Controls.Add(Me.btnRem, 5, 3)
        Me.TableLayoutPanelExc.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanelExc.Controls.Add(Me.btnClear, 5, 4)
        Me.TableLayoutPanelExc.Controls.Add(Me.lstExcNot, 1, 2)
        Me.TableLayoutPanelExc.Controls.Add(Me.btnNew, 1, 6)
        Me.TableLayoutPanelExc.Controls.Add(Me.btnEdit, 2, 6)
        Me.TableLayoutPanelExc.Controls.Add(Me.btnDelete, 3, 6)
        Me.TableLayoutPanelExc.Controls.Add(Me.lstExcSlNo, 4, 2)
        Me.TableLayoutPanelExc.Controls.Add(Me.btnAdd, 5, 2)
        Me.TableLayoutPanelExc.Controls.Add(Me.LabelExcHead, 0, 0)
        Me.TableLayoutPanelExc.Controls.Add(Me.Label1, 4, 6)
        Me.TableLayoutPanelExc.Controls.Add(Me.txtExcPerc, 5, 6)
        Me.TableLayoutPanelExc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelExc.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelExc.Name = "TableLayoutPanelExc"
        Me.TableLayoutPanelExc.RowCount = 8
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelExc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelExc.Size = New System.Drawing.Size(446, 202)
        Me.TableLayoutPanelExc.TabIndex = 0
        '
        'btnRem
        '
        Me.btnRem.Location = New System.Drawing.Point(408, 52)
        Me.btnRem.Name = "btnRem"
        Me.btnRem.Size = New System.Drawing.Size(33, 23)
        Me.btnRem.TabIndex = 15
        Me.btnRem.Text = "-"
        Me.btnRem.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "&Serial No(s)"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(408, 81)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(33, 23)
        Me.btnClear.TabIndex = 0
        Me.btnClear.Text = "C"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lstExcNot
        '
        Me.TableLayoutPanelExc.SetColumnSpan(Me.lstExcNot, 3)
        Me.lstExcNot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstExcNot.FormattingEnabled = True
        Me.lstExcNot.Location = New System.Drawing.Point(70, 23)
        Me.lstExcNot.Name = "lstExcNot"
        Me.TableLayoutPanelExc.SetRowSpan(Me.lstExcNot, 4)
        Me.lstExcNot.Size = New System.Drawing.Size(162, 127)
        Me.lstExcNot.TabIndex = 9
        '
        'btnNew
        '
        Me.btnNew.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnNew.Location = New System.Drawing.Point(70, 156)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(50, 23)
        Me.btnNew.TabIndex = 10
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnEdit.Location = New System.Drawing.Point(126, 156)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(50, 23)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "&Change"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnDelete.Location = New System.Drawing.Point(182, 156)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(50, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lstExcSlNo
        '
        Me.lstExcSlNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstExcSlNo.FormattingEnabled = True
        Me.lstExcSlNo.Location = New System.Drawing.Point(238, 23)
        Me.lstExcSlNo.Name = "lstExcSlNo"
        Me.TableLayoutPanelExc.SetRowSpan(Me.lstExcSlNo, 4)
        Me.lstExcSlNo.Size = New System.Drawing.Size(164, 127)
        Me.lstExcSlNo.TabIndex = 13
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(408, 23)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(33, 23)
        Me.btnAdd.TabIndex = 14
        Me.btnAdd.Text = "+"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'LabelExcHead
        '
        Me.LabelExcHead.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelExcHead.AutoSize = True
        Me.LabelExcHead.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelExc.SetColumnSpan(Me.LabelExcHead, 6)
        Me.LabelExcHead.Location = New System.Drawing.Point(3, 3)
        Me.LabelExcHead.Name = "LabelExcHead"
        Me.LabelExcHead.Size = New System.Drawing.Size(440, 13)
        Me.LabelExcHead.TabIndex = 16
        Me.LabelExcHead.Text = "Excemption notifications"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(238, 161)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "&Percent"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtExcPerc
        '
        Me.txtExcPerc.Location = New System.Drawing.Point(408, 156)
        Me.txtExcPerc.Name = "txtExcPerc"
        Me.txtExcPerc.Size = New System.Drawing.Size(33, 20)
        Me.txtExcPerc.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanelContent.SetColumnSpan(Me.Label5, 3)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(460, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Notifications Editor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Green
        Me.TableLayoutPanelContent.SetColumnSpan(Me.Label6, 3)
        Me.Label6.Location = New System.Drawing.Point(3, 24)
        Me.Label6.MaximumSize = New System.Drawing.Size(0, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(460, 2)
        Me.Label6.TabIndex = 2
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "LENCE RED.png")
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelContent.SetColumnSpan(Me.TabControl1, 3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 78)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(460, 234)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.TableLayoutPanelExc)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(452, 208)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Excemption"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.TableLayoutPanelAbatement)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(452, 208)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Abatement"
        '
        'TableLayoutPanelAbatement
        '
        Me.TableLayoutPanelAbatement.ColumnCount = 6
        Me.TableLayoutPanelAbatement.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelAbatement.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanelAbatement.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.68!))
        Me.TableLayoutPanelAbatement.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanelAbatement.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelAbatement.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Button2, 5, 3)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Button3, 5, 4)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.lstAbtNot, 1, 2)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Button4, 1, 6)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Button5, 2, 6)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Button6, 3, 6)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.lstAbtSlNo, 4, 2)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.Button7, 5, 2)
        Me.TableLayoutPanelAbatement.Controls.Add(Me.LabelAbtHead, 0, 0)
        Me.TableLayoutPanelAbatement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelAbatement.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelAbatement.Name = "TableLayoutPanelAbatement"
        Me.TableLayoutPanelAbatement.RowCount = 8
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAbatement.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelAbatement.Size = New System.Drawing.Size(446, 202)
        Me.TableLayoutPanelAbatement.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(408, 52)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "&Serial No(s)"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(408, 81)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(33, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "C"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lstAbtNot
        '
        Me.TableLayoutPanelAbatement.SetColumnSpan(Me.lstAbtNot, 3)
        Me.lstAbtNot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstAbtNot.FormattingEnabled = True
        Me.lstAbtNot.Location = New System.Drawing.Point(70, 23)
        Me.lstAbtNot.Name = "lstAbtNot"
        Me.TableLayoutPanelAbatement.SetRowSpan(Me.lstAbtNot, 4)
        Me.lstAbtNot.Size = New System.Drawing.Size(162, 127)
        Me.lstAbtNot.TabIndex = 9
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button4.Location = New System.Drawing.Point(70, 156)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "&New"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button5.Location = New System.Drawing.Point(126, 156)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 23)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "&Change"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button6.Location = New System.Drawing.Point(182, 156)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "&Delete"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lstAbtSlNo
        '
        Me.lstAbtSlNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstAbtSlNo.FormattingEnabled = True
        Me.lstAbtSlNo.Location = New System.Drawing.Point(238, 23)
        Me.lstAbtSlNo.Name = "lstAbtSlNo"
        Me.TableLayoutPanelAbatement.SetRowSpan(Me.lstAbtSlNo, 4)
        Me.lstAbtSlNo.Size = New System.Drawing.Size(164, 127)
        Me.lstAbtSlNo.TabIndex = 13
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(408, 23)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(33, 23)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "+"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'LabelAbtHead
        '
        Me.LabelAbtHead.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAbtHead.AutoSize = True
        Me.LabelAbtHead.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelAbatement.SetColumnSpan(Me.LabelAbtHead, 6)
        Me.LabelAbtHead.Location = New System.Drawing.Point(3, 3)
        Me.LabelAbtHead.Name = "LabelAbtHead"
        Me.LabelAbtHead.Size = New System.Drawing.Size(440, 13)
        Me.LabelAbtHead.TabIndex = 16
        Me.LabelAbtHead.Text = "Abatement notifications"
        '
        'btnLukUp
        '
        Me.btnLukUp.ImageIndex = 0
        Me.btnLukUp.ImageList = Me.ImageList1
        Me.btnLukUp.Location = New System.Drawing.Point(430, 39)
        Me.btnLukUp.Name = "btnLukUp"
        Me.btnLukUp.Size = New System.Drawing.Size(33, 23)
        Me.btnLukUp.TabIndex = 5
        Me.btnLukUp.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Select &Service"
        '
        'cmbServices
        '
        Me.cmbServices.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbServices.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServices.FormattingEnabled = True
        Me.cmbServices.Location = New System.Drawing.Point(85, 40)
        Me.cmbServices.Name = "cmbServices"
        Me.cmbServices.Size = New System.Drawing.Size(339, 21)
        Me.cmbServices.TabIndex = 4
        '
        'TableLayoutPanelContent
        '
        Me.TableLayoutPanelContent.ColumnCount = 3
        Me.TableLayoutPanelContent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelContent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelContent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanelContent.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanelContent.Controls.Add(Me.TabControl1, 0, 5)
        Me.TableLayoutPanelContent.Controls.Add(Me.cmbServices, 1, 3)
        Me.TableLayoutPanelContent.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanelContent.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanelContent.Controls.Add(Me.btnLukUp, 2, 3)
        Me.TableLayoutPanelContent.Controls.Add(Me.btnClose, 1, 6)
        Me.TableLayoutPanelContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelContent.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanelContent.Name = "TableLayoutPanelContent"
        Me.TableLayoutPanelContent.RowCount = 7
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelContent.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanelContent.Size = New System.Drawing.Size(466, 344)
        Me.TableLayoutPanelContent.TabIndex = 6
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TableLayoutPanelContent.SetColumnSpan(Me.btnClose, 2)
        Me.btnClose.Location = New System.Drawing.Point(388, 318)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmNotifications
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 362)
        Me.Controls.Add(Me.TableLayoutPanelContent)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(500, 400)
        Me.Name = "frmNotifications"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Notifications"
        Me.TableLayoutPanelExc.ResumeLayout(False)
        Me.TableLayoutPanelExc.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanelAbatement.ResumeLayout(False)
        Me.TableLayoutPanelAbatement.PerformLayout()
        Me.TableLayoutPanelContent.ResumeLayout(False)
        Me.TableLayoutPanelContent.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanelExc As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lstExcNot As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRem As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lstExcSlNo As System.Windows.Forms.ListBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanelAbatement As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnLukUp As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbServices As EvsaTia.MouseWheelLessCombo
    Friend WithEvents lstAbtNot As System.Windows.Forms.ListBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents lstAbtSlNo As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents LabelExcHead As System.Windows.Forms.Label
    Friend WithEvents LabelAbtHead As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelContent As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtExcPerc As System.Windows.Forms.TextBox
End Class
