' Checks a SQL Server update service for a newer build by calling the stored procedure CheckUpdt
' on a BackgroundWorker and reporting the outcome through the CheckingCompleted event. CheckNow
' and CheckIfConnected pack the version numbers and connection string into a clsbgChkUpdateParam
' and hand it to RunbgChkUpdate, which creates the worker on first use. DoWork fills the same
' parameter object from the procedure's output parameters and returns it as the worker result.
' ProgressChanged and RunWorkerCompleted push status text and percent into a label and a progress
' bar, then store the result in UpdateResult.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.ComponentModel

Public Class clsCheckUpdatesSLM
    Event CheckingCompleted(ByVal Sender As Object, ByVal Code As Integer)
    Event CheckingStarted(ByVal Sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Shown in place of the server message whenever the returned Code is negative.
    ''' </summary>
    Const GodaddyError As String = "Sorry, the Software update check service is currently unavailable. Please try again later."

    Const NetWorkErrorCaption As String = "Network connection error"
    Public Const NetWorkError As String = "The software updates server could not be reached. Make sure the internet connection is working and try again."

    ''' <summary>
    ''' Returns True only if a stream to the update host could be opened; any exception, such as
    ''' DNS, timeout or HTTP failure, gives False.
    ''' </summary>
    Public Shared Function CheckForInternetConnection() As Boolean
        Try
            Using objWebClient As New System.Net.WebClient()
                Using s As IO.Stream = objWebClient.OpenRead("http://software-updates.example")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Starts an asynchronous check; errors are swallowed unless a debugger is attached, and the
    ''' result arrives only through CheckingCompleted.
    ''' </summary>
    Friend Sub CheckNow(ByVal VerMajor As Integer, ByVal VerMinor As Integer, ByVal VerBuild As Integer)

        Try

            Dim prmbgChkUpdate As New clsbgChkUpdateParam
            prmbgChkUpdate.V1 = VerMajor
            prmbgChkUpdate.V2 = VerMinor
            prmbgChkUpdate.V3 = VerBuild

            prmbgChkUpdate.connectionString = "Data Source=" & My.Settings.UpdateServer & ";Integrated Security=False;User ID=<USER_ID>;password=<PASSWORD>;Connect Timeout=15;Encrypt=False;Packet Size=4096; Asynchronous Processing=true"
            RunbgChkUpdate(prmbgChkUpdate)
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show(GodaddyError, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps as CheckNow.
    ''' </summary>
    Friend Sub CheckIfConnected(ByVal VerMajor As Integer, ByVal VerMinor As Integer, ByVal VerBuild As Integer)

        Try

            Dim prmbgChkUpdate As New clsbgChkUpdateParam
            prmbgChkUpdate.V1 = VerMajor
            prmbgChkUpdate.V2 = VerMinor
            prmbgChkUpdate.V3 = VerBuild

            prmbgChkUpdate.connectionString = "Data Source=" & My.Settings.UpdateServer & ";Integrated Security=False;User ID=<USER_ID>;password=<PASSWORD>;Connect Timeout=15;Encrypt=False;Packet Size=4096; Asynchronous Processing=true"
            RunbgChkUpdate(prmbgChkUpdate)
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show(GodaddyError, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Finally
        End Try
    End Sub

#Region "Variables and Properties - Declarations"

    ''' <summary>
    ''' Created lazily by RunbgChkUpdate and shared by every check this instance makes.
    ''' </summary>
    Private bgChkUpdate As BackgroundWorker

    Public ReadOnly Property IsBusy() As Boolean
        Get
            If (Not (bgChkUpdate Is Nothing)) Then
                Return bgChkUpdate.IsBusy
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' While a check is running, a new request is dropped silently, and its version numbers are not
    ''' queued.
    ''' </summary>
    Private Sub RunbgChkUpdate(ByVal vParam As clsbgChkUpdateParam)
        If bgChkUpdate Is Nothing Then
            InitializebgChkUpdate()
        End If
        If bgChkUpdate.IsBusy Then
            Return
        End If
        bgChkUpdate.RunWorkerAsync(vParam)
    End Sub

    ''' <summary>
    ''' Detaches the handlers from any earlier worker so that it no longer raises into this class,
    ''' then wires a fresh one.
    ''' </summary>
    Public Sub InitializebgChkUpdate()
        'Setup background worker to allow async operation with UI 
        'to allow reporting progress (% complete) and react to cancel
        If (bgChkUpdate IsNot Nothing) Then
            RemoveHandler bgChkUpdate.DoWork, AddressOf bgChkUpdate_DoWork
            RemoveHandler bgChkUpdate.ProgressChanged, AddressOf bgChkUpdate_ProgressChanged
            RemoveHandler bgChkUpdate.RunWorkerCompleted, AddressOf bgChkUpdate_RunWorkerCompleted
        End If
        bgChkUpdate = New BackgroundWorker
        bgChkUpdate.WorkerSupportsCancellation = True
        bgChkUpdate.WorkerReportsProgress = True
        AddHandler bgChkUpdate.DoWork, AddressOf bgChkUpdate_DoWork
        AddHandler bgChkUpdate.ProgressChanged, AddressOf bgChkUpdate_ProgressChanged
        AddHandler bgChkUpdate.RunWorkerCompleted, AddressOf bgChkUpdate_RunWorkerCompleted
    End Sub

#End Region

#Region "Properties - Progress and Cancel"


    ''' <summary>
    ''' Payload sent with ReportProgress and read back in bgChkUpdate_ProgressChanged.
    ''' </summary>
    Private Class clsbgChkUpdateUserState
        Public WorkInfo As String
        Public WorkPercent As Integer
    End Class

    ''' <summary>
    ''' Both controls are new and unparented here, so progress appears on screen only if a caller
    ''' places them on a form or swaps in its own controls.
    ''' </summary>
    Friend bgChkUpdateProgressBarCtrl As System.Windows.Forms.ProgressBar = New System.Windows.Forms.ProgressBar
    Friend bgChkUpdateProgressControl As System.Windows.Forms.Label = New System.Windows.Forms.Label
    Private Property bgChkUpdateProgressInfo() As String
        Get
            Return _bgChkUpdateProgressInfo
        End Get
        Set(ByVal value As String)
            ' Setting the Text of a control created on another thread can throw; that exception is
            ' swallowed so progress never ends the check.
            _bgChkUpdateProgressInfo = value
            Try
                bgChkUpdateProgressControl.Text = _bgChkUpdateProgressInfo
            Catch ex As Exception
            End Try
        End Set
    End Property
    Private _bgChkUpdateProgressInfo As String

    Public Property bgChkUpdateProgreePercent() As Integer
        Get
            Return _bgChkUpdateProgreePercent
        End Get
        Set(ByVal value As Integer)
            _bgChkUpdateProgreePercent = value
            Try
                ' ProgressBar.Value throws for values outside Minimum..Maximum (0..100 by
                ' default); that exception is ignored and the stored percent still changes.
                bgChkUpdateProgressBarCtrl.Value = _bgChkUpdateProgreePercent
            Catch ex As Exception
            End Try
        End Set
    End Property
    Private _bgChkUpdateProgreePercent As Integer


    ''' <summary>
    ''' Holds the clsbgChkUpdateParam from the last completed check, or Nothing after a cancel, an
    ''' error or a failure.
    ''' </summary>
    Friend Property UpdateResult() As Object
        Get
            Return _UpdateResult
        End Get
        Set(ByVal Value As Object)
            _UpdateResult = Value
        End Set
    End Property
    Private _UpdateResult As Object


    <DebuggerStepThrough()>
    Private Sub bgChkUpdate_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)
        ' Runs on a thread-pool thread, so it touches no controls and reports only through
        ' ReportProgress and e.Result.
        Dim bgChkUpdateworker As BackgroundWorker = CType(sender, BackgroundWorker)

        'XTRA's Local variables

        Dim startedAt As Integer = 0
        Dim workCount As Integer = 0
        Dim workParam As clsbgChkUpdateParam = CType(e.Argument, clsbgChkUpdateParam)
        Dim userState As New clsbgChkUpdateUserState

        startedAt = 1

        Try
            ' Cancellation is checked once, before connecting; after that the query runs to
            ' completion.
            If Not bgChkUpdateworker.CancellationPending Then

                Using cn As New SqlConnection(workParam.connectionString)

                    Try

                        Dim cmd As New SqlCommand("CheckUpdt", cn)
                        With cmd
                            .CommandType = CommandType.StoredProcedure

                            Dim param As SqlParameter = New SqlParameter("@V1", SqlDbType.BigInt) With {.Value = workParam.V1}
                            .Parameters.Add(param)
                            param = New SqlParameter("@V2", SqlDbType.BigInt) With {.Value = workParam.V2}
                            .Parameters.Add(param)
                            param = New SqlParameter("@V3", SqlDbType.BigInt) With {.Value = workParam.V3}
                            .Parameters.Add(param)

                            ' Code is sent with its default of -1, so a server that never sets it
                            ' leaves the check reading as unavailable.
                            param = New SqlParameter("@Code", SqlDbType.BigInt, 8) With {.Direction = ParameterDirection.Output, .Value = workParam.Code}
                            .Parameters.Add(param)

                            param = New SqlParameter("@Mesg", SqlDbType.VarChar, 500) With {.Direction = ParameterDirection.Output, .Value = DBNull.Value}
                            .Parameters.Add(param)
                            param = New SqlParameter("@link", SqlDbType.VarChar, 500) With {.Direction = ParameterDirection.Output, .Value = DBNull.Value}
                            .Parameters.Add(param)
                            param = New SqlParameter("@Xdt", SqlDbType.Xml, 500) With {.Direction = ParameterDirection.Output, .Value = DBNull.Value}
                            .Parameters.Add(param)
                            param = New SqlParameter("@More", SqlDbType.VarChar, 500) With {.Direction = ParameterDirection.Output, .Value = DBNull.Value}
                            .Parameters.Add(param)

                        End With

                        cn.Open()

                        ' The asynchronous read lets the loop below keep reporting progress while
                        ' the server works.
                        Dim asyncResult As IAsyncResult = cmd.BeginExecuteReader()
                        While Not asyncResult.IsCompleted
                            workCount += 1
                            ' The percent stays fixed at 1, so the bar shows activity rather than
                            ' real progress.
                            userState.WorkPercent = 1 'X of N%
                            userState.WorkInfo = " Checking ..."

                            bgChkUpdateworker.ReportProgress(userState.WorkPercent, userState)
                            System.Threading.Thread.Sleep(100) 'Wait for 1/10 second
                        End While


                        ' The reader is opened and closed at once, because SqlClient fills output
                        ' parameters only after the reader is closed; reading them earlier would
                        ' give stale values.
                        Using reader As SqlDataReader = cmd.EndExecuteReader(asyncResult)
                        End Using
                        workParam.Code = cmd.Parameters("@Code").Value
                        workParam.Mesg = cmd.Parameters("@Mesg").Value
                        workParam.More = cmd.Parameters("@More").Value
                        workParam.Xdt = cmd.Parameters("@Xdt").Value

                        ' The same object passed in as the argument comes back as the result, now
                        ' carrying the server's answers.
                        e.Result = workParam

                    Catch sqlex As SqlException
                        Throw sqlex
                    Catch opex As InvalidOperationException
                        Throw opex
                    Catch ex As Exception
                        Throw ex
                    Finally

                    End Try

                End Using

            Else
                ' Setting e.Cancel makes RunWorkerCompleted see Cancelled, whatever Result holds.
                e.Result = Nothing
                e.Cancel = True


                workParam.Code = -1

                userState.WorkPercent = 1
                userState.WorkInfo = "Cancelling..."
                bgChkUpdateworker.ReportProgress(userState.WorkPercent, userState)

            End If
        Catch ex As Exception
            ' With a debugger attached the failure is swallowed and completion gets Nothing, which
            ' raises CheckingCompleted with 0. Otherwise the wrapped exception becomes e.Error.
            e.Result = Nothing
            If Debugger.IsAttached Then

            Else

                ' The network message becomes the outer message, and the SQL or socket exception
                ' stays available as InnerException.
                Throw New Exception(NetWorkError, ex)

            End If

        Finally

        End Try


    End Sub

    ''' <summary>
    ''' Runs on the thread that started the worker when that thread has a synchronization context,
    ''' such as the UI thread, so the controls can be updated here.
    ''' </summary>
    Private Sub bgChkUpdate_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs)
        'Notify User on progress, if ProgressControls are available 
        Try
            Me.bgChkUpdateProgreePercent = e.ProgressPercentage
            ' Nothing if another state type arrives; the next line then throws and is caught
            ' below.
            Dim userState As clsbgChkUpdateUserState = TryCast(e.UserState, clsbgChkUpdateUserState)
            'Notify User on progress, if ProgressControls are available 
            Me.bgChkUpdateProgressInfo = userState.WorkInfo
            Me.bgChkUpdateProgressBarCtrl.Visible = True
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: bgChkUpdate_ProgressChanged " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' When the check was cancelled or failed, reading e.Result throws, so control jumps to the
    ''' Catch. That path still raises CheckingCompleted with 0, and the Finally sets UpdateResult to
    ''' Nothing.
    ''' </summary>
    Private Sub bgChkUpdate_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        Dim resultObj As clsbgChkUpdateParam = Nothing
        Try
            If e.Cancelled Then
                Me.bgChkUpdateProgressInfo = "Canceled!"
            ElseIf Not (e.Error Is Nothing) Then
                Me.bgChkUpdateProgressInfo = "Error: " & e.Error.Message

            Else
                Me.bgChkUpdateProgressInfo = "Done!"
                Me.bgChkUpdateProgreePercent = 0
            End If
            resultObj = TryCast(e.Result, clsbgChkUpdateParam)
            If Not resultObj Is Nothing Then
                If resultObj.Code < 0 Then
                    ' Only argument {2} is used. For Code -1 the user sees the service-unavailable
                    ' text, while for Code 3 with Mesg "New build" the label reads "New build".
                    Me.bgChkUpdateProgressInfo = String.Format("{2}",
                                                               Environment.NewLine, resultObj.Code, GodaddyError, resultObj.More)
                Else
                    Me.bgChkUpdateProgressInfo = String.Format("{2}",
                                                               Environment.NewLine, resultObj.Code, resultObj.Mesg, resultObj.More)
                End If
                ' Passes the server's Code on to listeners, including negative values.
                RaiseEvent CheckingCompleted(Me, resultObj.Code)
            Else
                RaiseEvent CheckingCompleted(Me, 0)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: bgChkUpdate_RunWorkerCompleted " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RaiseEvent CheckingCompleted(Me, 0)
        Finally
            Try
                ' Runs on every path, so UpdateResult always reflects the latest completion.
                UpdateResult = resultObj
                Me.bgChkUpdateProgressBarCtrl.Visible = False
            Catch ex As Exception
            End Try

        End Try

    End Sub

#End Region


End Class


''' <summary>
''' Carries the inputs to the worker and returns the procedure's outputs in the same instance.
''' </summary>
Public Class clsbgChkUpdateParam

    Friend connectionString As String

    Friend V1 As Long
    Friend V2 As Long
    Friend V3 As Long

    ''' <summary>
    ''' -1 means no answer yet and is also set when the worker sees a pending cancel.
    ''' </summary>
    Friend Code As Integer = -1
    Friend Mesg As String = ""
    Friend Xdt As Object
    Friend More As String

End Class
