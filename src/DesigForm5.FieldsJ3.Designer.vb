Partial Class DesigForm5
    Inherits System.Windows.Forms.Form

    Protected WithEvents ntb33_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntb33_0 As System.Windows.Forms.TextBox
    Protected WithEvents lnklbl33 As MyLinkLabel
    Protected WithEvents lnklbl32 As MyLinkLabel
    Protected WithEvents lnklbl31 As MyLinkLabel
    Protected WithEvents ntb32_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntb33_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntb31_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntb33_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntb33_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb32_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntb31_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntb33_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb32_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb31_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntb32_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb32_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntb31_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb31_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntb32_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntb31_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb34_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntb34_1 As System.Windows.Forms.TextBox
    Protected WithEvents lnklbl34 As MyLinkLabel
    Protected WithEvents lnklbl35 As MyLinkLabel
    Protected WithEvents ntb35_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntb35_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntb34_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb34_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb34_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntb34_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntb35_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb35_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntb35_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb35_5 As System.Windows.Forms.TextBox
End Class
