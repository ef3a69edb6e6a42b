Imports System.Threading

''' <summary>
''' The "please wait" window (frmLoading) shown on a thread of its own, so that it keeps painting
''' while the calling thread is busy opening, saving or preparing a form. Show while it is up only
''' changes its text; Close takes it down and ends its thread.
''' </summary>
Public Class clsProcessThread

    Private Shared _Form As frmLoading
    Private Shared _Thread As Thread
    Private Shared _Shown As ManualResetEvent
    Private Shared ReadOnly _Lock As New Object

    Public Shared Sub Show(ByVal Text As String)
        SyncLock _Lock
            If _Form IsNot Nothing Then
                Try
                    _Form.BeginInvoke(New MethodInvoker(Sub() _Form.lblMessage.Text = Text))
                Catch ex As Exception
                End Try
                Exit Sub
            End If

            Dim Shown As New ManualResetEvent(False)
            Dim frm As New frmLoading
            frm.lblMessage.Text = Text
            AddHandler frm.Shown, Sub() Shown.Set()
            _Form = frm
            _Shown = Shown
            _Thread = New Thread(Sub() Application.Run(frm))
            _Thread.IsBackground = True
            _Thread.SetApartmentState(ApartmentState.STA)
            _Thread.Start()
            ' The caller goes on once the window is up (or after 5 seconds at most).
            Shown.WaitOne(5000)
        End SyncLock
    End Sub

    Public Shared Sub Close()
        SyncLock _Lock
            If _Form Is Nothing Then Exit Sub
            Dim frm As frmLoading = _Form
            _Form = Nothing
            Try
                _Shown.WaitOne(5000)
                If frm.IsHandleCreated Then
                    frm.Invoke(New MethodInvoker(AddressOf frm.Close))
                End If
            Catch ex As Exception
            End Try
            If _Thread IsNot Nothing Then _Thread.Join(5000)
            _Thread = Nothing
        End SyncLock
    End Sub

End Class
