' Fills fields of a web page in Internet Explorer without blocking the caller. Navigate packs the
' URL, the id/value pairs and a caller tag into a NavogateParams and starts
' NavigateAndFillElementsByName asynchronously through a delegate. When that finishes,
' CallBackNavigateAndFillElementsByName collects the same object and turns its Result code into
' one of the two failure events, or raises nothing on success. The events carry the original URL,
' values and tag, and are raised on a thread-pool thread rather than the caller's thread.
Imports System.Drawing.Drawing2D
Imports mshtml
Partial Public Class clsIEBrowserAutomation
    Public Event InvokationFailed(ByVal sender As Object, ByVal Url As String, ByVal InputValues As List(Of KeyValuePair(Of String, String)), ByVal Tag As Object)
    Public Event NavigationFailed(ByVal sender As Object, ByVal Url As String, ByVal InputValues As List(Of KeyValuePair(Of String, String)), ByVal Tag As Object)

    ''' <summary>
    ''' One instance carries the request in and the outcome out; the worker fills in Result and
    ''' hands the same object back to the callback.
    ''' </summary>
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
            ' The worker overwrites this on every return path, so the preset value never reaches
            ' the callback on its own.
            _NavogateParams.Result = 1
            _NavogateParams.Url = Url
            _NavogateParams.Tag = Tag
            ' The delegate itself is passed as the async state so the callback can call EndInvoke
            ' on that same instance.
            foo.BeginInvoke(_NavogateParams, New AsyncCallback(AddressOf CallBackNavigateAndFillElementsByName), foo)

        Catch ex As Exception
            ' A failure to start the call shows nothing unless a debugger is attached, and no
            ' event is raised.
            If Debugger.IsAttached Then MessageBox.Show("clsIEBrowserAutomation.Navigate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function CallBackNavigateAndFillElementsByName(ByVal Result As IAsyncResult) As Boolean
        Try
            Dim foo As DelegateNavigateAndFillElementsByName = CType(Result.AsyncState, DelegateNavigateAndFillElementsByName)
            Dim ha As NavogateParams = foo.EndInvoke(Result)
            Select Case ha.Result
                Case -1
                    RaiseEvent InvokationFailed(Me, ha.Url, ha.InputValues, ha.Tag)
                Case 0
                    RaiseEvent NavigationFailed(Me, ha.Url, ha.InputValues, ha.Tag)
                ' Result 1 means every field was filled, so no event is raised.
                Case 1
            End Select
            ' The integer code is converted to Boolean, so -1 and 1 give True and 0 gives False;
            ' the AsyncCallback delegate discards this value.
            Return ha.Result
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("clsIEBrowserAutomation.CallBackNavigateAndFillElementsByName " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs on the delegate's worker thread. Opens Internet Explorer, goes to p.Url, waits for the
    ''' page and writes each input value into the element whose id is its key. Result -1: the browser
    ''' could not be started; 0: the page did not load or a field was not on it; 1: filled.
    ''' </summary>
    Private Function NavigateAndFillElementsByName(ByVal p As NavogateParams) As NavogateParams
        Dim ie As SHDocVw.InternetExplorer
        Try
            ie = New SHDocVw.InternetExplorerClass
            ie.Visible = True
        Catch ex As Exception
            p.Result = -1
            Return p
        End Try
        Try
            Dim Loaded As New Threading.ManualResetEvent(False)
            Dim Failed As Boolean = False
            ' Both handlers run on the browser's event threads, so the worker learns of the
            ' outcome only through the flag and the wait handle.
            AddHandler ie.NavigateError, Sub() Failed = True
            AddHandler ie.DocumentComplete, Sub() Loaded.Set()
            ie.Navigate2(p.Url)
            ' Waits at most 60000 ms. A timeout or any navigation error gives Result 0, even when
            ' a document did finish loading.
            If Loaded.WaitOne(60000) = False OrElse Failed Then
                p.Result = 0
                Return p
            End If
            Dim htmlDoc2 As mshtml.IHTMLDocument2 = CType(ie.Document, mshtml.IHTMLDocument2)
            Dim myHTMLDoc As mshtml.HTMLDocument = CType(htmlDoc2, mshtml.HTMLDocument)
            For Each Item As KeyValuePair(Of String, String) In p.InputValues
                ' A missing id makes getElementById return Nothing, so the assignment throws. The
                ' catch below then sets Result 0, while the fields written before it keep their
                ' new text.
                myHTMLDoc.getElementById(Item.Key).innerText = Item.Value
            Next
            p.Result = 1
        Catch ex As Exception
            p.Result = 0
        End Try
        Return p
    End Function

End Class
