Imports System.Drawing.Drawing2D
Imports mshtml
Partial Public Class clsIEBrowserAutomation
    ''' <summary>
    ''' Both events are raised from the async callback on a thread-pool thread. Handlers that touch
    ''' form controls must marshal to the UI thread.
    ''' </summary>
    Public Event InvokationFailed(ByVal sender As Object, ByVal Url As String, ByVal InputValues As List(Of KeyValuePair(Of String, String)), ByVal Tag As Object)
    Public Event NavigationFailed(ByVal sender As Object, ByVal Url As String, ByVal InputValues As List(Of KeyValuePair(Of String, String)), ByVal Tag As Object)

    Private Class NavogateParams
        Friend Url As String = ""
        Friend InputValues As New List(Of KeyValuePair(Of String, String))
        Friend Result As Integer = 0
        Friend Tag As Object = New Object
        Sub New()
        End Sub
    End Class
    Private Delegate Function DelegateNavigateAndFillElementsByName(ByVal p As NavogateParams) As NavogateParams
    Public Sub Navigate(ByVal Url As String, ByVal InputValues As List(Of KeyValuePair(Of String, String)), ByVal Tag As Object)
        Try
            Dim foo As New DelegateNavigateAndFillElementsByName(AddressOf NavigateAndFillElementsByName)
            Dim _NavogateParams As New NavogateParams
            _NavogateParams.InputValues = InputValues
            ' Result 1 is the value for which the callback raises no event.
            _NavogateParams.Result = 1
            _NavogateParams.Url = Url
            _NavogateParams.Tag = Tag
            ' The delegate is passed as async state so the callback can call EndInvoke on the same
            ' instance and collect the returned params.
            foo.BeginInvoke(_NavogateParams, New AsyncCallback(AddressOf CallBackNavigateAndFillElementsByName), foo)

        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("clsIEBrowserAutomation.Navigate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function CallBackNavigateAndFillElementsByName(ByVal Result As IAsyncResult) As Boolean
        Try
            Dim foo As DelegateNavigateAndFillElementsByName = CType(Result.AsyncState, DelegateNavigateAndFillElementsByName)
            ' EndInvoke rethrows any exception from the worker. That lands in the Catch below, and
            ' neither event is raised.
            Dim ha As NavogateParams = foo.EndInvoke(Result)
            Select Case ha.Result
                Case -1
                    RaiseEvent InvokationFailed(Me, ha.Url, ha.InputValues, ha.Tag)
                Case 0
                    RaiseEvent NavigationFailed(Me, ha.Url, ha.InputValues, ha.Tag)
                Case 1
            End Select
            ' Integer to Boolean conversion: 0 gives False, while -1 and 1 both give True.
            Return ha.Result
        Catch ex As Exception
            ' Without a debugger attached, the exception is swallowed with no notice.
            If Debugger.IsAttached Then MessageBox.Show("clsIEBrowserAutomation.CallBackNavigateAndFillElementsByName " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

End Class
