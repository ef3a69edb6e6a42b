Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    Protected WithEvents ntbI12_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI12_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI12_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI12_5 As System.Windows.Forms.TextBox

    Protected WithEvents ntbI11_5_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_5_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_5_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_5_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_5_5 As System.Windows.Forms.TextBox

    Protected WithEvents ntbI11_4_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_4_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_4_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_4_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_4_5 As System.Windows.Forms.TextBox

    Protected WithEvents ntbI11_3_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_3_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_3_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_3_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_3_5 As System.Windows.Forms.TextBox

    Protected WithEvents ntbI11_2_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_2_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_2_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_2_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_2_5 As System.Windows.Forms.TextBox

    Protected WithEvents ntbI11_1_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_1_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_1_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_1_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_1_5 As System.Windows.Forms.TextBox

    Protected WithEvents ntbI11_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI11_5 As System.Windows.Forms.TextBox

    Protected WithEvents chkI3_4Desc As System.Windows.Forms.CheckBox
    Protected WithEvents lnklblI3_4_1 As MyLinkLabel
    Protected WithEvents lnklblI3_4_2 As MyLinkLabel
    Protected WithEvents lnklblI3_4_2_1 As MyLinkLabel
    Protected WithEvents lnklblI3_4_3 As MyLinkLabel
    Protected WithEvents lnklblI3_4_3_2 As MyLinkLabel
    Protected WithEvents lnklblI3_4_4 As MyLinkLabel
    Protected WithEvents lnklblI3_4_2_4 As MyLinkLabel
    Protected WithEvents lnklblI3_4_3_1 As MyLinkLabel
    Protected WithEvents lnklblI3_4_3_3 As MyLinkLabel
    Protected WithEvents lnklblI3_4_2_2 As MyLinkLabel
    Friend WithEvents tlp3423 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents lnklblI3_4_2_3 As MyLinkLabel
    Protected WithEvents txtI3_4_2_3_Details As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_1_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_1_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_1_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_1_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_1_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_1_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_1_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_1_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_1_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_1_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_1_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_1_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_2_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_2_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_2_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_2_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_2_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_2_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_3_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_3_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_3_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_3_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_3_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_3_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_4_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_4_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_4_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntbI3_4_2_4_3 As System.Windows.Forms.TextBox
End Class
