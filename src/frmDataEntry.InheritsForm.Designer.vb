Partial Class frmDataEntry
    Inherits System.Windows.Forms.Form

End Class
