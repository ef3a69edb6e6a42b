Imports Microsoft.Win32
Imports System.IO.File
Imports System.Security.Cryptography

Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

#Region "Background Work Ctrls"
    ''' <summary>
    ''' Builds a new worker whose DoWork runs in ExcDataUpdator's handler, while progress and
    ''' completion come back to this form's handlers, which push status text to a label and the
    ''' percent to a progress bar.
    ''' </summary>
    Private Sub InitializeBgWSaveExc()
        ' Detach the handlers from any previous worker first, so calling this again does not leave
        ' the replaced worker wired to this form.
        If Not (BgWSaveExc Is Nothing) Then
            RemoveHandler BgWSaveExc.DoWork, AddressOf ExcDataUpdator.BgWSaveExc_DoWork
            RemoveHandler BgWSaveExc.ProgressChanged, AddressOf BgWSaveExc_ProgressChanged
            RemoveHandler BgWSaveExc.RunWorkerCompleted, AddressOf BgWSaveExc_RunWorkerCompleted
        End If

        BgWSaveExc = New System.ComponentModel.BackgroundWorker()
        BgWSaveExc.WorkerSupportsCancellation = True
        ' Without these flags, ReportProgress and CancelAsync throw InvalidOperationException.
        BgWSaveExc.WorkerReportsProgress = True
        ' Status text reaches this label through the BgWSaveExcProgressInfo setter.
        BgWSaveExcProgressControl = Label1FromXMLInfo

        AddHandler BgWSaveExc.DoWork, AddressOf ExcDataUpdator.BgWSaveExc_DoWork
        AddHandler BgWSaveExc.ProgressChanged, AddressOf BgWSaveExc_ProgressChanged
        AddHandler BgWSaveExc.RunWorkerCompleted, AddressOf BgWSaveExc_RunWorkerCompleted
    End Sub

    Private Sub BgWSaveExc_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        Try
            BgWSaveExcProgreePercent = e.ProgressPercentage
            Dim userState As clsDataUpdator.clsBgWSaveExcUserState = TryCast(e.UserState, clsDataUpdator.clsBgWSaveExcUserState)
            BgWSaveExcProgressInfo = userState.WorkInfo
        Catch ex As Exception
            ' Errors here are shown only under a debugger; otherwise they are silently dropped.
            If Debugger.IsAttached Then MessageBox.Show("Src: " & "BgWSaveExc_ProgressChanged " & vbNewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BgWSaveExc_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            ' Cancellation is tested before Error, so a cancelled run shows "Canceled!" even if an
            ' error was also recorded.
            If e.Cancelled Then
                BgWSaveExcProgressInfo = "Canceled!"
            ElseIf e.Error IsNot Nothing Then
                BgWSaveExcProgressInfo = "Error: " & e.Error.Message
            Else
                BgWSaveExcProgressInfo = "Done!"
                ' Only a successful run resets the bar; a cancelled or failed run leaves it at the
                ' last reported percent.
                BgWSaveExcProgreePercent = 0
            End If
            ' Reading e.Result throws when the run was cancelled or failed, so in those cases the
            ' stored result keeps its previous value, while the status text set above still
            ' stands.
            BgWSaveExcResult = e.Result
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: " & "BgWSaveExc_RunWorkerCompleted " & vbNewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Property BgWSaveExcProgressInfo As String
        Get
            Return _BgWSaveExcProgressInfo
        End Get
        Set(ByVal value As String)
            _BgWSaveExcProgressInfo = value
            ' The field is stored before the control update, so the text is kept even if the
            ' control is Nothing or disposed.
            Try
                BgWSaveExcProgressControl.Text = _BgWSaveExcProgressInfo
            Catch ex As Exception
            End Try
        End Set
    End Property

    Public Property BgWSaveExcProgreePercent As Integer
        Get
            Return _BgWSaveExcProgreePercent
        End Get
        Set(ByVal value As Integer)
            _BgWSaveExcProgreePercent = value
            ' ProgressBar.Value throws outside Minimum..Maximum; with the default 0 to 100, a
            ' value of 150 is stored but the bar is left unchanged.
            Try
                BgWSaveExcProgressBarCtrl.Value = _BgWSaveExcProgreePercent
            Catch ex As Exception
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Holds the last successful worker result; nothing in this class reads it back.
    ''' </summary>
    Private Property BgWSaveExcResult As Object
        Get
            Return _BgWSaveExcResult
        End Get
        Set(ByVal value As Object)
            _BgWSaveExcResult = value
        End Set
    End Property

#End Region

End Class
