Partial Class Form5
    Inherits System.Windows.Forms.Form


    Protected WithEvents lnklbl12 As MyLinkLabel
    Protected WithEvents lnklbl11 As MyLinkLabel
    Protected WithEvents ntb13_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb12_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntb11_0 As System.Windows.Forms.TextBox
    Protected WithEvents ntb12_1 As System.Windows.Forms.TextBox
    Protected WithEvents ntb11_1 As System.Windows.Forms.TextBox
    Protected WithEvents lblPeriodJ As System.Windows.Forms.Label
    Protected WithEvents lblSixthJ As System.Windows.Forms.Label
    Protected WithEvents lblSecondJ As System.Windows.Forms.Label
    Protected WithEvents lblFifthJ As System.Windows.Forms.Label
    Protected WithEvents lblFirstJ As System.Windows.Forms.Label
    Protected WithEvents lblFourthJ As System.Windows.Forms.Label
    Protected WithEvents ntb12_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb11_5 As System.Windows.Forms.TextBox
    Protected WithEvents chkPartJesc As System.Windows.Forms.CheckBox
    Protected WithEvents ntb12_2 As System.Windows.Forms.TextBox
    Protected WithEvents lblThirdJ As System.Windows.Forms.Label
    Protected WithEvents ntb12_3 As System.Windows.Forms.TextBox
    Protected WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Protected WithEvents ntb11_2 As System.Windows.Forms.TextBox
    Protected WithEvents ntb11_3 As System.Windows.Forms.TextBox
    Protected WithEvents ntb11_4 As System.Windows.Forms.TextBox
    Protected WithEvents ntb12_5 As System.Windows.Forms.TextBox
    Protected WithEvents ntb14_4 As System.Windows.Forms.TextBox
    Protected WithEvents lnklblSTRP As MyLinkLabel
    Protected WithEvents lnklblA As MyLinkLabel
    Protected WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Protected WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Protected WithEvents LinkLabel3 As MyLinkLabel
    Protected WithEvents LinkLabel1 As MyLinkLabel
    Protected WithEvents txtPlace As System.Windows.Forms.TextBox
    Protected WithEvents chkE As System.Windows.Forms.CheckBox
    Protected WithEvents txtName As System.Windows.Forms.TextBox
    Protected WithEvents chkD As System.Windows.Forms.CheckBox
    Protected WithEvents chkC As System.Windows.Forms.CheckBox
    Protected WithEvents chkB As System.Windows.Forms.CheckBox
    Protected WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Protected WithEvents chkA As System.Windows.Forms.CheckBox
    Protected WithEvents LinkLabel2 As MyLinkLabel
    Protected WithEvents txtIDNo As System.Windows.Forms.TextBox
    Protected WithEvents txtNameSTRP As System.Windows.Forms.TextBox

End Class
