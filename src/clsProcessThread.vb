''' <summary>
''' The "please wait" window (frmLoading) shown while the calling thread opens, saves or prepares a
''' form. It is shown and painted on the calling thread: under Mono a second thread with windows of
''' its own breaks the message handling of the first (events of one window reach the other). Show
''' while it is up only changes its text; Close takes it down.
''' </summary>
Public Class clsProcessThread

    Private Shared _Form As frmLoading

    Public Shared Sub Show(ByVal Text As String)
        If _Form Is Nothing OrElse _Form.IsDisposed Then _Form = New frmLoading
        _Form.lblMessage.Text = Text
        _Form.Show()
        _Form.Refresh()
    End Sub

    Public Shared Sub Close()
        If _Form Is Nothing Then Exit Sub
        _Form.Close()
        _Form = Nothing
    End Sub

End Class
