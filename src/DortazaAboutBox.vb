''' <summary>
''' Help > About: the program's name, version and copyright.
''' </summary>
Public Class DortazaAboutBox

    Private Sub DortazaAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("About {0}", clsGlobals.PROJECT_NAME)
        Me.lblProductName.Text = clsGlobals.PROJECT_NAME
        Me.lblVersion.Text = String.Format("Version {0}", clsGlobals.GetVersionString())
        Me.lblCopyright.Text = "Copyright (c) Dortaza"
    End Sub

End Class
