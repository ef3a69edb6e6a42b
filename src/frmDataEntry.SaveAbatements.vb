' Saves one table of abatement rows on a BackgroundWorker. saveNEwAbatements packs the table, a
' timestamped log file path and the destination connection string into one parameter object and
' passes it to RunBgWSaveAbt. That method creates the worker on first use and refuses a second run
' while one is busy. The progress properties store each value in a field and then copy it to a
' control.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports EvsaTia.clsGlobals

Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

    Private Function saveNEwAbatements(ByVal Ds As DataSet, ByVal tblName As String) As Boolean
        Try
            Dim vBgWSaveAbtParam As New clsDataUpdator.clsBgWSaveAbtParam
            ' The {1} slot takes the folder and {0} the timestamp, so each run gets its own log
            ' file name.
            vBgWSaveAbtParam.LogFileName = String.Format("{1}\Abatements {0}.txt", Now.ToString("dd MMM yyyy @ HH mm ss"), DatabaseFolder)
            vBgWSaveAbtParam.AbtTable = Ds.Tables(tblName)
            ' The {0} in the connection string becomes the database file's full path.
            vBgWSaveAbtParam.DestCnStr = String.Format(EXCEMPTION_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName)
            RunBgWSaveAbt(vBgWSaveAbtParam)
            ' True only means no exception was raised here; it is also returned when the busy
            ' worker refused the run.
            Return True
        Catch excep As Exception
            ' Outside a debugger, failures return False silently.
            If System.Diagnostics.Debugger.IsAttached Then _
                MessageBox.Show("Src: " & Environment.NewLine & excep.Message, _
                                "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

#Region "BgWSaveAbt"
    Private Sub RunBgWSaveAbt(ByVal vParam As clsDataUpdator.clsBgWSaveAbtParam)
        If BgWSaveAbt Is Nothing Then _
            InitializeBgWSaveAbt()

        If BgWSaveAbt.IsBusy Then _
            MessageBox.Show("Working,.. don't operate now.", "Busy", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) : Return
        BgWSaveAbt.RunWorkerAsync(vParam)
    End Sub

    Private Sub InitializeBgWSaveAbt()
        ' Detaches the old worker's handlers so it can no longer call into this form once
        ' replaced.
        If BgWSaveAbt IsNot Nothing Then
            RemoveHandler BgWSaveAbt.DoWork, AddressOf BgWSaveAbt_DoWork
            RemoveHandler BgWSaveAbt.ProgressChanged, AddressOf BgWSaveAbt_ProgressChanged
            RemoveHandler BgWSaveAbt.RunWorkerCompleted, AddressOf BgWSaveAbt_RunWorkerCompleted
        End If
        BgWSaveAbt = New BackgroundWorker
        BgWSaveAbt.WorkerSupportsCancellation = True
        BgWSaveAbt.WorkerReportsProgress = True
        BgWSaveAbtProgressControl = Label1FromXMLInfo
        AddHandler BgWSaveAbt.DoWork, AddressOf BgWSaveAbt_DoWork
        AddHandler BgWSaveAbt.ProgressChanged, AddressOf BgWSaveAbt_ProgressChanged
        AddHandler BgWSaveAbt.RunWorkerCompleted, AddressOf BgWSaveAbt_RunWorkerCompleted
    End Sub

    Private Property BgWSaveAbtProgressInfo() As String
        Get
            Return _BgWSaveAbtProgressInfo
        End Get
        Set(ByVal value As String)
            _BgWSaveAbtProgressInfo = value
            ' Any exception from the control is swallowed; the field still keeps the new text.
            Try
                BgWSaveAbtProgressControl.Text = _BgWSaveAbtProgressInfo
            Catch ex As Exception
            End Try
        End Set
    End Property

    Public Property BgWSaveAbtProgreePercent() As Integer
        Get
            Return _BgWSaveAbtProgreePercent
        End Get
        Set(value As Integer)
            _BgWSaveAbtProgreePercent = value
            ' The field keeps the value even when the control rejects it.
            Try
                BgWSaveAbtProgressBarCtrl.Value = _BgWSaveAbtProgreePercent
            Catch ex As Exception
            End Try
        End Set
    End Property

    Private Property BgWSaveAbtResult() As Object
        Get
            Return _BgWSaveAbtResult
        End Get
        Set(ByVal value As Object)
            _BgWSaveAbtResult = value
        End Set
    End Property

#End Region
End Class
