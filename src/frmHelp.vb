''' <summary>
''' Help > Contents: shows the help file Help.rtf that ships beside the program.
''' </summary>
Public Class frmHelp

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("{0} - Help", clsGlobals.PROJECT_NAME)
        Try
            rtbHelp.LoadFile(clsGlobals.HelpFileName, RichTextBoxStreamType.RichText)
        Catch ex As Exception
            rtbHelp.Text = String.Format("The help file could not be read.{0}File: {1}{0}{2}", Environment.NewLine, clsGlobals.HelpFileName, ex.Message)
        End Try
    End Sub

End Class
