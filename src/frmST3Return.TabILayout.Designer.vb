Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'TableLayoutPanelI
        '
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_3, 5, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_4, 6, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_4, 6, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_4_1, 3, 29)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_1, 3, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_3, 5, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_2, 4, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_5, 7, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_4, 6, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl33, 0, 28)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl32, 0, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl31, 0, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_2_5, 7, 27)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_5, 7, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_0, 2, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_3, 5, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3_1_2_6, 0, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_2, 4, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl27, 0, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_7_1, 3, 24)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_1_1, 3, 26)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_5, 7, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_3, 5, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_2, 4, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_0, 2, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_0, 2, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_0, 2, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_1, 3, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3124, 0, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_2, 4, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_3, 5, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_4, 6, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_4, 6, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_3, 5, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_2, 4, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_5, 7, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_4, 6, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3125, 0, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_0, 2, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_3, 5, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_5, 7, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_5, 7, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_0, 2, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_0, 2, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_1, 3, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_5, 7, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_3, 5, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_2, 4, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_4_1, 3, 21)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_2, 4, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_4, 6, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_1, 3, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_4, 6, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_4, 6, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_3, 5, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_3, 5, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_2, 4, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl10, 0, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI3, 0, 14)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_2_5, 7, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_5, 7, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_5, 7, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_1, 3, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_4, 6, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_3, 5, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_2, 4, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_0, 2, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_1_1, 3, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_0, 2, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_0, 2, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_5_1, 3, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_2, 4, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_4, 6, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_3, 5, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_1, 3, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_3, 5, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_0, 2, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl23, 0, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_4, 6, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_2, 4, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl21, 0, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_5, 7, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI2, 0, 6)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_2, 4, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_5, 7, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl25, 0, 12)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_4, 6, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_3_1, 3, 10)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_3, 5, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_3, 5, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_4, 6, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.lblPeriodI, 0, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.lblSixthI, 7, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.lblSecondI, 3, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.lblFifthI, 6, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.lblFirstI, 2, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_5, 7, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.lblFourthI, 5, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_5, 7, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.chkPartIDesc, 0, 1)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_1, 3, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.lblThirdI, 4, 7)
        Me.TableLayoutPanelI.Controls.Add(Me.chkPartI, 0, 0)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl22, 0, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl24, 0, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_1_2, 4, 8)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_2_1, 3, 9)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb12_4_0, 2, 11)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI3Details, 0, 15)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb1_1_0, 2, 16)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl20, 0, 17)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3123, 0, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3122, 0, 19)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3121, 0, 18)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_3_2, 4, 20)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_5_1, 3, 22)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb2_6_4, 6, 23)
        Me.TableLayoutPanelI.Controls.Add(Me.ntb3_6_2, 4, 31)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi1_1_4, 6, 39)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_5_3, 5, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl322, 0, 40)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3221, 0, 41)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3222, 0, 42)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3223, 0, 43)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3224, 0, 44)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3225, 0, 45)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_6_2, 4, 46)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi2_7_3, 5, 47)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_5, 7, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_2_1, 3, 50)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_4_1, 3, 52)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl324, 0, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3235, 0, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi3_5_2, 4, 53)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_2_4, 6, 61)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_3, 5, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_4_5, 7, 63)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj2_5_0, 2, 64)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3331, 0, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_0, 2, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_1, 3, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_2, 4, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_3, 5, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_4, 6, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_1_5, 7, 69)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_5, 7, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_4, 6, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_3, 5, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_2, 4, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_1, 3, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_2_0, 2, 70)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_0, 2, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_1, 3, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_2, 4, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_3, 5, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_4, 6, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_3_5, 7, 71)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_0, 2, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_1, 3, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_2, 4, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_3, 5, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_4, 6, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_4_5, 7, 72)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_0, 2, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_1, 3, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_2, 4, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_3, 5, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_4, 6, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj3_5_5, 7, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_5, 7, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_4, 6, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_3, 5, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_2, 4, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_1, 3, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbj4_0, 2, 74)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbi4_4, 6, 54)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklbl3336, 0, 73)
        Me.TableLayoutPanelI.Controls.Add(Me.TableLayoutPanelIChild1, 0, 2)
        Me.TableLayoutPanelI.Controls.Add(Me.TableLayoutPanelIChild2, 0, 3)
        Me.TableLayoutPanelI.Controls.Add(Me.TableLayoutPanelIChild2Second, 0, 4)
        Me.TableLayoutPanelI.Controls.Add(Me.chkI3_4Desc, 0, 75)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_1, 0, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_2, 0, 77)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_2_1, 0, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_3, 0, 82)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_4, 0, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_2_4, 0, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_3_1, 0, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_3_3, 0, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.lnklblI3_4_2_2, 0, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.tlp3423, 0, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_1_0, 2, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_1_1, 3, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_1_2, 4, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_1_3, 5, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_1_4, 6, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_1_5, 7, 76)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_1_5, 7, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_1_4, 6, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_1_3, 5, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_1_2, 4, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_1_1, 3, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_1_0, 2, 78)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_2_0, 2, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_2_1, 3, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_2_2, 4, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_2_3, 5, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_2_4, 6, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_2_5, 7, 79)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_3_5, 7, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_3_4, 6, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_3_3, 5, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_3_2, 4, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_3_1, 3, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_3_0, 2, 80)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_4_0, 2, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_4_1, 3, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_4_2, 4, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_4_3, 5, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_4_4, 6, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_2_4_5, 7, 81)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_1_5, 7, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_1_4, 6, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_1_3, 5, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_1_2, 4, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_1_1, 3, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_1_0, 2, 83)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_2_0, 2, 84)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_2_1, 3, 84)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_2_2, 4, 84)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_2_3, 5, 84)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_2_4, 6, 84)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_2_5, 7, 84)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_3_5, 7, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_3_4, 6, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_3_3, 5, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_3_2, 4, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_3_1, 3, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_3_3_0, 2, 85)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_4_0, 2, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_4_1, 3, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_4_2, 4, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_4_3, 5, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_4_4, 6, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.ntbI3_4_4_5, 7, 86)
        Me.TableLayoutPanelI.Controls.Add(Me.tlpI3462, 0, 84)
        Me.TableLayoutPanelI.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanelI.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanelI.Name = "TableLayoutPanelI"
        Me.TableLayoutPanelI.RowCount = 89
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelI.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelI.Size = New System.Drawing.Size(1041, 2953)
        Me.TableLayoutPanelI.TabIndex = 0
        '
        'lnklbl3335
        '
        Me.lnklbl3335.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3335.AutoSize = True
        Me.lnklbl3335.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3335, 2)
        Me.lnklbl3335.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3335.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl3335.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3335.Location = New System.Drawing.Point(3, 2585)
        Me.lnklbl3335.Name = "lnklbl3335"
        Me.lnklbl3335.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3335.TabIndex = 375
        Me.lnklbl3335.Text = "I 3.3.4 Closing Balance of SHEC " & Global.Microsoft.VisualBasic.ChrW(10) & "I 3.3.4" & _
            " = [( I 3.3.1 + I 3.3.2.7 ) - I 3.3.3.5]"
        Me.lnklbl3335.UseCompatibleTextRendering = True
        '
        'tlp3334
        '
        Me.tlp3334.AutoSize = True
        Me.tlp3334.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlp3334.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3334, 2)
        Me.tlp3334.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3334.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3334.Controls.Add(Me.lnklbl3334, 0, 0)
        Me.tlp3334.Controls.Add(Me.txtI33OtherCreditUtilized, 1, 0)
        Me.tlp3334.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3334.Location = New System.Drawing.Point(0, 2525)
        Me.tlp3334.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3334.Name = "tlp3334"
        Me.tlp3334.RowCount = 1
        Me.tlp3334.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3334.Size = New System.Drawing.Size(417, 30)
        Me.tlp3334.TabIndex = 361
        '
        'lnklbl3334
        '
        Me.lnklbl3334.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3334.AutoSize = True
        Me.lnklbl3334.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl3334.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3334.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3334.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3334.Name = "lnklbl3334"
        Me.lnklbl3334.Size = New System.Drawing.Size(202, 30)
        Me.lnklbl3334.TabIndex = 0
        Me.lnklbl3334.Text = "I 3.3.3.4 for any other payments/ adjustments/ reversal (please specify)"
        Me.lnklbl3334.UseCompatibleTextRendering = True
        '
        'txtI33OtherCreditUtilized
        '
        Me.txtI33OtherCreditUtilized.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI33OtherCreditUtilized.Location = New System.Drawing.Point(211, 5)
        Me.txtI33OtherCreditUtilized.Name = "txtI33OtherCreditUtilized"
        Me.txtI33OtherCreditUtilized.Size = New System.Drawing.Size(203, 20)
        Me.txtI33OtherCreditUtilized.TabIndex = 1
        '
        'lnklbl3333
        '
        Me.lnklbl3333.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3333.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3333, 2)
        Me.lnklbl3333.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3333.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3333.Location = New System.Drawing.Point(3, 2503)
        Me.lnklbl3333.Name = "lnklbl3333"
        Me.lnklbl3333.Size = New System.Drawing.Size(411, 17)
        Me.lnklbl3333.TabIndex = 354
        Me.lnklbl3333.Text = "I 3.3.3.3 towards inter unit transfer to LTU"
        Me.lnklbl3333.UseCompatibleTextRendering = True
        '
        'lnklbl3332
        '
        Me.lnklbl3332.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3332.AutoSize = True
        Me.lnklbl3332.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3332, 2)
        Me.lnklbl3332.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3332.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3332.Location = New System.Drawing.Point(3, 2468)
        Me.lnklbl3332.Name = "lnklbl3332"
        Me.lnklbl3332.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3332.TabIndex = 347
        Me.lnklbl3332.Text = "I 3.3.3.2 towards payment of SHEC on clearance of input goods and capital goods r" & _
            "emoved as such or after use"
        Me.lnklbl3332.UseCompatibleTextRendering = True
        '
        'tlp3326
        '
        Me.tlp3326.AutoSize = True
        Me.tlp3326.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tlp3326.ColumnCount = 2
        Me.TableLayoutPanelI.SetColumnSpan(Me.tlp3326, 2)
        Me.tlp3326.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3326.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3326.Controls.Add(Me.lnklbl3326, 0, 0)
        Me.tlp3326.Controls.Add(Me.txtI33OtherCreditTaken, 1, 0)
        Me.tlp3326.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp3326.Location = New System.Drawing.Point(0, 2362)
        Me.tlp3326.Margin = New System.Windows.Forms.Padding(0)
        Me.tlp3326.Name = "tlp3326"
        Me.tlp3326.RowCount = 1
        Me.tlp3326.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlp3326.Size = New System.Drawing.Size(417, 30)
        Me.tlp3326.TabIndex = 325
        '
        'lnklbl3326
        '
        Me.lnklbl3326.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3326.AutoSize = True
        Me.lnklbl3326.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lnklbl3326.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3326.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3326.Location = New System.Drawing.Point(3, 0)
        Me.lnklbl3326.Name = "lnklbl3326"
        Me.lnklbl3326.Size = New System.Drawing.Size(202, 30)
        Me.lnklbl3326.TabIndex = 0
        Me.lnklbl3326.Text = "I 3.3.2.6 for any other credit taken (please specify)"
        Me.lnklbl3326.UseCompatibleTextRendering = True
        '
        'txtI33OtherCreditTaken
        '
        Me.txtI33OtherCreditTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtI33OtherCreditTaken.Location = New System.Drawing.Point(211, 5)
        Me.txtI33OtherCreditTaken.Name = "txtI33OtherCreditTaken"
        Me.txtI33OtherCreditTaken.Size = New System.Drawing.Size(203, 20)
        Me.txtI33OtherCreditTaken.TabIndex = 1
        '
        'lnklbl333
        '
        Me.lnklbl333.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl333.AutoSize = True
        Me.lnklbl333.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl333, 8)
        Me.lnklbl333.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklbl333.LinkArea = New System.Windows.Forms.LinkArea(0, 7)
        Me.lnklbl333.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl333.Location = New System.Drawing.Point(3, 2422)
        Me.lnklbl333.Name = "lnklbl333"
        Me.lnklbl333.Size = New System.Drawing.Size(1035, 19)
        Me.lnklbl333.TabIndex = 339
        Me.lnklbl333.Text = "I 3.3.3 Credit of SHEC utilised"
        Me.lnklbl333.UseCompatibleTextRendering = True
        '
        'ntbj2_7_0
        '
        Me.ntbj2_7_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_7_0.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_0.Location = New System.Drawing.Point(417, 2396)
        Me.ntbj2_7_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_0.Name = "ntbj2_7_0"
        Me.ntbj2_7_0.ReadOnly = True
        Me.ntbj2_7_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_0.TabIndex = 333
        Me.ntbj2_7_0.TabStop = False
        Me.ntbj2_7_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_6_0
        '
        Me.ntbj2_6_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_6_0.Location = New System.Drawing.Point(417, 2366)
        Me.ntbj2_6_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_0.Name = "ntbj2_6_0"
        Me.ntbj2_6_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_0.TabIndex = 326
        Me.ntbj2_6_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_7_1
        '
        Me.ntbj2_7_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_7_1.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_1.Location = New System.Drawing.Point(520, 2396)
        Me.ntbj2_7_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_1.Name = "ntbj2_7_1"
        Me.ntbj2_7_1.ReadOnly = True
        Me.ntbj2_7_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_1.TabIndex = 334
        Me.ntbj2_7_1.TabStop = False
        Me.ntbj2_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_1
        '
        Me.ntbj2_4_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_4_1.Location = New System.Drawing.Point(520, 2311)
        Me.ntbj2_4_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_1.Name = "ntbj2_4_1"
        Me.ntbj2_4_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_1.TabIndex = 313
        Me.ntbj2_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_7_2
        '
        Me.ntbj2_7_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_7_2.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_2.Location = New System.Drawing.Point(623, 2396)
        Me.ntbj2_7_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_2.Name = "ntbj2_7_2"
        Me.ntbj2_7_2.ReadOnly = True
        Me.ntbj2_7_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_2.TabIndex = 335
        Me.ntbj2_7_2.TabStop = False
        Me.ntbj2_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lnklbl3327
        '
        Me.lnklbl3327.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnklbl3327.AutoSize = True
        Me.TableLayoutPanelI.SetColumnSpan(Me.lnklbl3327, 2)
        Me.lnklbl3327.ForeColor = System.Drawing.Color.DarkRed
        Me.lnklbl3327.LinkArea = New System.Windows.Forms.LinkArea(0, 9)
        Me.lnklbl3327.LinkColor = System.Drawing.Color.Blue
        Me.lnklbl3327.Location = New System.Drawing.Point(3, 2392)
        Me.lnklbl3327.Name = "lnklbl3327"
        Me.lnklbl3327.Size = New System.Drawing.Size(411, 30)
        Me.lnklbl3327.TabIndex = 332
        Me.lnklbl3327.Text = "I 3.3.2.7 Total credit of SHEC taken I 3.3.2.7 = (I 3.3.2.1 + I 3.3.2.2 + I 3.3.2." & _
            "3 + I 3.3.2.4 + I 3.3.2.5 + I 3.3.2.6)"
        Me.lnklbl3327.UseCompatibleTextRendering = True
        '
        'ntbj2_7_3
        '
        Me.ntbj2_7_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_7_3.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_3.Location = New System.Drawing.Point(726, 2396)
        Me.ntbj2_7_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_3.Name = "ntbj2_7_3"
        Me.ntbj2_7_3.ReadOnly = True
        Me.ntbj2_7_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_3.TabIndex = 336
        Me.ntbj2_7_3.TabStop = False
        Me.ntbj2_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_6_1
        '
        Me.ntbj2_6_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_6_1.Location = New System.Drawing.Point(520, 2366)
        Me.ntbj2_6_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_1.Name = "ntbj2_6_1"
        Me.ntbj2_6_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_1.TabIndex = 327
        Me.ntbj2_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_7_4
        '
        Me.ntbj2_7_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_7_4.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_4.Location = New System.Drawing.Point(829, 2396)
        Me.ntbj2_7_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_4.Name = "ntbj2_7_4"
        Me.ntbj2_7_4.ReadOnly = True
        Me.ntbj2_7_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_4.TabIndex = 337
        Me.ntbj2_7_4.TabStop = False
        Me.ntbj2_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_6_5
        '
        Me.ntbj2_6_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_6_5.Location = New System.Drawing.Point(932, 2366)
        Me.ntbj2_6_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_5.Name = "ntbj2_6_5"
        Me.ntbj2_6_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_5.TabIndex = 331
        Me.ntbj2_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_6_4
        '
        Me.ntbj2_6_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_6_4.Location = New System.Drawing.Point(829, 2366)
        Me.ntbj2_6_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_4.Name = "ntbj2_6_4"
        Me.ntbj2_6_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_4.TabIndex = 330
        Me.ntbj2_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_6_3
        '
        Me.ntbj2_6_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_6_3.Location = New System.Drawing.Point(726, 2366)
        Me.ntbj2_6_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_3.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_3.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_3.Name = "ntbj2_6_3"
        Me.ntbj2_6_3.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_3.TabIndex = 329
        Me.ntbj2_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_7_5
        '
        Me.ntbj2_7_5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_7_5.ForeColor = System.Drawing.Color.DarkRed
        Me.ntbj2_7_5.Location = New System.Drawing.Point(932, 2396)
        Me.ntbj2_7_5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_7_5.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_5.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_5.Name = "ntbj2_7_5"
        Me.ntbj2_7_5.ReadOnly = True
        Me.ntbj2_7_5.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_7_5.TabIndex = 338
        Me.ntbj2_7_5.TabStop = False
        Me.ntbj2_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_6_2
        '
        Me.ntbj2_6_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_6_2.Location = New System.Drawing.Point(623, 2366)
        Me.ntbj2_6_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_6_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_2.Name = "ntbj2_6_2"
        Me.ntbj2_6_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_6_2.TabIndex = 328
        Me.ntbj2_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_1
        '
        Me.ntbj2_5_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_5_1.Location = New System.Drawing.Point(520, 2338)
        Me.ntbj2_5_1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_1.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_1.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_1.Name = "ntbj2_5_1"
        Me.ntbj2_5_1.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_1.TabIndex = 320
        Me.ntbj2_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_0
        '
        Me.ntbj2_4_0.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_4_0.Location = New System.Drawing.Point(417, 2311)
        Me.ntbj2_4_0.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_0.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_0.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_0.Name = "ntbj2_4_0"
        Me.ntbj2_4_0.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_0.TabIndex = 312
        Me.ntbj2_4_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_2
        '
        Me.ntbj2_5_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_5_2.Location = New System.Drawing.Point(623, 2338)
        Me.ntbj2_5_2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_5_2.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_2.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_2.Name = "ntbj2_5_2"
        Me.ntbj2_5_2.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_5_2.TabIndex = 321
        Me.ntbj2_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_4_4
        '
        Me.ntbj2_4_4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_4_4.Location = New System.Drawing.Point(829, 2311)
        Me.ntbj2_4_4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ntbj2_4_4.MaximumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_4.MinimumSize = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_4.Name = "ntbj2_4_4"
        Me.ntbj2_4_4.Size = New System.Drawing.Size(103, 21)
        Me.ntbj2_4_4.TabIndex = 316
        Me.ntbj2_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ntbj2_5_3
        '
        Me.ntbj2_5_3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ntbj2_5_3.Location = New System.Drawing.Point(726, 2338)
        Me.ntbj2_5_3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)

    End Sub

End Class
