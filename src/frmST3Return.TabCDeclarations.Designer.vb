Partial Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    Protected WithEvents lnklblB2_2 As MyLinkLabel
    Protected WithEvents chkPartB2 As System.Windows.Forms.CheckBox
    Protected WithEvents ntbB2_2_2 As System.Windows.Forms.TextBox
    Protected WithEvents chkReceiver As System.Windows.Forms.CheckBox
    Protected WithEvents lblPeriodB2 As System.Windows.Forms.Label
    Protected WithEvents lblTotalB2 As System.Windows.Forms.Label
    Protected WithEvents ntbB2_4_2 As System.Windows.Forms.TextBox
    Protected WithEvents lblSecondB2 As System.Windows.Forms.Label
    Protected WithEvents lblThirdB2 As System.Windows.Forms.Label
    Protected WithEvents lblSixthB2 As System.Windows.Forms.Label
    Protected WithEvents lblFifthB2 As System.Windows.Forms.Label
    Protected WithEvents lblFourthB2 As System.Windows.Forms.Label
    Protected WithEvents lblFirstB2 As System.Windows.Forms.Label
    Protected WithEvents lnklblB2_3 As MyLinkLabel
    Protected WithEvents ntbB2_3_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbB2_3_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbB2_2_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbB2_5_1 As System.Windows.Forms.TextBox
    Protected WithEvents lnklblB2_14 As MyLinkLabel
    Protected WithEvents lnklblB2_13 As MyLinkLabel
    Friend WithEvents B2ServiceMouseWheelLessCombo As MouseWheelLessCombo
    Friend WithEvents dgvSpecificRateB2 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvAdvaloremRateB2 As System.Windows.Forms.DataGridView

    Friend WithEvents TabPageC As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanelC As TableLayoutPanel

    Protected WithEvents dgvC4Challans As System.Windows.Forms.DataGridView
    Protected WithEvents chkChallanC As System.Windows.Forms.CheckBox
    Friend WithEvents ntbC2_0 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC2_1 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC2_2 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC2_3 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC2_4 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC2_5 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC2_Total As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_1 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_2 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_3 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_4 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_5 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_Total As System.Windows.Forms.TextBox
    Friend WithEvents ntbC3_Total As System.Windows.Forms.TextBox
    Protected WithEvents lnklblC_3 As MyLinkLabel
    Friend WithEvents ntbC3_5 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC1_0 As System.Windows.Forms.TextBox
    Friend WithEvents ntbC3_4 As System.Windows.Forms.TextBox
    Protected WithEvents lnklblC_2 As MyLinkLabel
    Friend WithEvents ntbC3_3 As System.Windows.Forms.TextBox
    Protected WithEvents lnklblC_1 As MyLinkLabel
    Friend WithEvents ntbC3_2 As System.Windows.Forms.TextBox
    Protected WithEvents lblTotalC As System.Windows.Forms.Label
    Friend WithEvents ntbC3_1 As System.Windows.Forms.TextBox
    Protected WithEvents lblPeriodC As System.Windows.Forms.Label
    Friend WithEvents ntbC3_0 As System.Windows.Forms.TextBox
    Protected WithEvents lblSixthC As System.Windows.Forms.Label
    Protected WithEvents lblSecondC As System.Windows.Forms.Label
    Protected WithEvents lblFifthC As System.Windows.Forms.Label
    Protected WithEvents lblFirstC As System.Windows.Forms.Label
    Protected WithEvents lblFourthC As System.Windows.Forms.Label
    Protected WithEvents chkAdvanceSTax As System.Windows.Forms.CheckBox
    Protected WithEvents lblThirdC As System.Windows.Forms.Label
    Protected WithEvents chkPartC As System.Windows.Forms.CheckBox

    Friend WithEvents TabPageDEF As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanelDEF As TableLayoutPanel

    Protected WithEvents ntbF8_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF7_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF5_0 As System.Windows.Forms.TextBox

    Protected WithEvents ntbF8_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF8_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF8_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF8_total As System.Windows.Forms.TextBox
    Protected WithEvents ntbF7_total As System.Windows.Forms.TextBox
    Protected WithEvents ntbF7_1 As System.Windows.Forms.TextBox

    Protected WithEvents lnklblF8 As MyLinkLabel
    Protected WithEvents ntbF7_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF7_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbF7_2 As System.Windows.Forms.TextBox
    Protected WithEvents lnklblF7 As MyLinkLabel
    Protected WithEvents lnklblF6 As MyLinkLabel
    Protected WithEvents lnklblF5 As MyLinkLabel
End Class
