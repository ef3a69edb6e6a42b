' Syncs notification data from a chosen XML file against the local sdf notification database. The
' click handler checks the chosen type and file, loads the XML into a DataSet, checks each
' incoming service against the service table and collects abatement rows not yet in the database.
' If every service is known, it then starts two background workers on the same XML data. The
' comparer worker walks the existing exemption rows, keeps those missing from the XML, writes them
' to Absent.xml and hands the table back through its completion handler. Both workers report into
' the same progress label, and each is created on first use.
Imports System.IO
Imports System.Data.OleDb
Imports System.Xml
Imports System.Data.SqlServerCe

Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does work only for ABATEMENT or EXCEMPTION; any other type passes the first two checks and
    ''' then does nothing. The steps are ordered so every failure returns before a worker starts:
    ''' selection, file, XML parse, table validation, service lookup, then the abatement comparison.
    ''' </summary>
    Private Sub ButtonSyncNot_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSyncNot.Click
        If String.IsNullOrEmpty(ComboBoxNotType.Text) OrElse ComboBoxNotType.Text.Trim.Equals("SELECT") Then
            MessageBox.Show("Pleas select Type of notification")
            ComboBoxNotType.Focus()
            Exit Sub
        End If
        If Not My.Computer.FileSystem.FileExists(TextBoxXMLFile.Text) Then
            MessageBox.Show("Xml file not exists, Please select an xml file.")
            TextBoxXMLFile.Focus()
            Exit Sub
        End If
        If ComboBoxNotType.Text.Equals("ABATEMENT") OrElse ComboBoxNotType.Text.Equals("EXCEMPTION") Then
            Dim NewNots As New DataSet
            Try
                NewNots.ReadXml(TextBoxXMLFile.Text)
            Catch ex As Exception
                MessageBox.Show("Invalid xml file, " & ex.Message)
                Exit Sub
            End Try
            ' ReadXml can succeed on a file with no row elements and leave no tables; Tables(0)
            ' below would then fail, so this is checked first.
            If NewNots.Tables.Count = 0 Then
                MessageBox.Show("Invalid xml file, No table data in Xml file.")
                Exit Sub
            End If
            Dim sError As String = ""
            Select Case ComboBoxNotType.Text
                Case "ABATEMENT"
                    If ValidateNotTable("Abatement", NewNots.Tables(0), sError) = False Then
                        MessageBox.Show("Error: " & sError, "Error")
                        Exit Sub
                    End If
                Case "EXCEMPTION"
                    If ValidateNotTable("Excemption", NewNots.Tables(0), sError) = False Then
                        MessageBox.Show("Error: " & sError, "Error")
                        Exit Sub
                    End If
            End Select
            ' Called before the first Fill on ExemtioNotificationnDatabase, which every query in
            ' this file goes through.
            CreateExcemptionNotificationDatabase()
            Dim SdfXmlDataset As DataSet = ExemtioNotificationnDatabase.Fill("SELECT Tbl_Service.* FROM Tbl_Service", "Tbl_Service")
            If SdfXmlDataset.Tables.Count = 0 Then
                MessageBox.Show("Error: Invalid sdf no service table", "Error")
                Exit Sub
            End If
            ' Set when the user picks Retry or Ignore for an unknown service. The loop keeps going
            ' so every unknown service is shown, and the flag stops the run later, after the
            ' abatement check.
            Dim bServiceAlert As Boolean = False
            For Each dr As DataRow In NewNots.Tables(0).Rows
                Try
                    ' The service name is quoted into a DataTable.Select filter, so a name such as
                    ' O'Neil becomes O''Neil. Zero matches means the service is not in the sdf
                    ' table.
                    If SdfXmlDataset.Tables(0).Select(String.Format("Service='{0}'", dr("Service").ToString.Replace("'", "''"))).Length = 0 Then
                        ' Ignore (Button3) is the default. Only Abort leaves at once; Retry does
                        ' not re-check the row and is handled like Ignore.
                        If MessageBox.Show(String.Format("Service <{0}> is not exists in sdf Service table", dr("Service")), "Error", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Information, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Abort Then
                            Exit Sub
                        Else
                            bServiceAlert = True
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error on service check: " & ex.Message, "Error")
                    Exit Sub
                End Try
            Next

            ' Joins each service to its abatement notifications and their serial numbers, giving
            ' one row per service, notification and serial number to match against the XML.
            Dim SQLAbt As String = "SELECT Tbl_Service.Service, Tbl_Abt_Notification.Service_ID, Tbl_Abt_Notification.Notification, Tbl_Abt_Notification_SlNo.Abt_NotificationID, " & _
                              "  Tbl_Abt_Notification_SlNo.SerialNo, Tbl_Abt_Notification_SlNo.AbatePercent " & _
                              " FROM Tbl_Service INNER JOIN " & _
                              " Tbl_Abt_Notification ON Tbl_Service.ID = Tbl_Abt_Notification.Service_ID INNER JOIN " & _
                              " Tbl_Abt_Notification_SlNo ON Tbl_Abt_Notification.ID = Tbl_Abt_Notification_SlNo.Abt_NotificationID" & _
                              " ORDER BY Tbl_Service.Service "
            Dim SdfXmlDataset1 As DataSet = ExemtioNotificationnDatabase.Fill(SQLAbt, "Tbl_Abt_Notification")
            If SdfXmlDataset1.Tables.Count = 0 Then
                MessageBox.Show("Error: Invalid sdf no abt notification table", "Error")
                Exit Sub
            End If
            ' Clone copies only the schema, giving an empty table with the joined columns.
            ' Clearing constraints keeps any copied key or unique rule from rejecting rows that
            ' fill only Service, Notification and SerialNo.
            Dim AbssTbl As DataTable = SdfXmlDataset1.Tables("Tbl_Abt_Notification").Clone
            AbssTbl.Constraints.Clear()
            For Each dr As DataRow In NewNots.Tables(0).Rows
                Try
                    ' Single quotes are doubled so each value stays inside its quoted literal.
                    ' The Replace calls are late-bound, so a DBNull value throws, and
                    ' the Catch below then ends the run.
                    SQLAbt = String.Format("Service='{0}' And Notification='{1}' And SerialNo='{2}'", dr("Service").Replace("'", "''"), dr("Notification").Replace("'", "''"), dr("SerialNo").Replace("'", "''"))
                    ' No existing row with the same three values means the XML row is new, so its
                    ' key columns are copied into AbssTbl.
                    If SdfXmlDataset1.Tables(0).Select(SQLAbt).Length = 0 Then
                        Dim nr As DataRow = AbssTbl.NewRow
                        With nr
                            .Item("Service") = dr("Service")
                            .Item("Notification") = dr("Notification")
                            .Item("SerialNo") = dr("SerialNo")
                        End With
                        AbssTbl.Rows.Add(nr)
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error on [ service + notification ] check: " & ex.Message, "Error")
                    Exit Sub
                End Try
            Next
            ' Any unknown service ends the run here, after both checks, so neither worker starts.
            If bServiceAlert Then
                Exit Sub
            End If
            ' Workers are created once and reused. RunExcBgw gets the whole DataSet, while the
            ' comparer gets only its first table.
            If ExcBgw Is Nothing Then
                InitializeExcBgw()
            End If
            RunExcBgw(NewNots)

            If BgWComparer Is Nothing Then
                InitializeBgWComparer()
            End If
            RunBgWComparer(NewNots.Tables(0))
        End If
    End Sub

#Region "Comparer"

    ''' <summary>
    ''' A request made while the last comparison is still running is dropped with a message, since
    ''' RunWorkerAsync throws on a busy worker.
    ''' </summary>
    Private Sub RunBgWComparer(ByVal NewNotsTbl As DataTable)
        If BgWComparer.IsBusy = True Then
            MessageBox.Show("Working,.. don't operate now.", "Busy", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Else
            BgWComparer.RunWorkerAsync(NewNotsTbl)
        End If
    End Sub


    ''' <summary>
    ''' The setter also writes LabelSyncProgress, so it is set only from ProgressChanged and
    ''' RunWorkerCompleted, which BackgroundWorker raises on the thread that started the worker,
    ''' here the form's thread.
    ''' </summary>
    Private Property BgWComparerProgress() As String
        Get
            Return _BgWComparerProgress
        End Get
        Set(ByVal value As String)
            _BgWComparerProgress = value
            LabelSyncProgress.Text = _BgWComparerProgress
        End Set
    End Property

    ''' <summary>
    ''' Holds the table of absent rows from the last successful comparison, or Nothing after a
    ''' cancel or error.
    ''' </summary>
    Private Property BgWComparerResult() As Object
        Get
            Return _BgWComparerResult
        End Get
        Set(ByVal value As Object)
            _BgWComparerResult = value
        End Set
    End Property

    ''' <summary>
    ''' Detaches the handlers from any earlier worker before replacing it, so the old instance no
    ''' longer calls into the form. It then wires the new one with cancellation and progress
    ''' enabled.
    ''' </summary>
    Private Sub InitializeBgWComparer()
        If Not BgWComparer Is Nothing Then
            RemoveHandler BgWComparer.DoWork, AddressOf BgWComparer_DoWork
            RemoveHandler BgWComparer.ProgressChanged, AddressOf BgWComparer_ProgressChanged
            RemoveHandler BgWComparer.RunWorkerCompleted, AddressOf BgWComparer_RunWorkerCompleted
        End If

        BgWComparer = New System.ComponentModel.BackgroundWorker
        ' tell it to support the cancel operation
        BgWComparer.WorkerSupportsCancellation = True
        'tell it to support progress reporting
        BgWComparer.WorkerReportsProgress = True

        'setup the three events
        AddHandler BgWComparer.DoWork, AddressOf BgWComparer_DoWork
        AddHandler BgWComparer.ProgressChanged, AddressOf BgWComparer_ProgressChanged
        AddHandler BgWComparer.RunWorkerCompleted, AddressOf BgWComparer_RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Works in the reverse direction of the click handler: it starts from the exemption rows
    ''' already in the sdf and keeps those the XML lacks, marking them Info = Abs. It runs on a
    ''' worker thread, and exceptions thrown here reach RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub BgWComparer_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim HelpBGW As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim AllCount As Integer = 0
        Dim CurCount As Integer = 0

        Dim NewNotsTble As DataTable = e.Argument
        ' The constant 'Info' column gives the result table a text column to carry the Abs mark.
        Dim SQLAbt As String = "SELECT Tbl_Service.Service, Tbl_Exc_Notification.Service_ID, Tbl_Exc_Notification.Notification, Tbl_Exc_Notification_SlNo.Exc_NotificationID, " & _
                               " Tbl_Exc_Notification_SlNo.SerialNo, Tbl_Exc_Notification_SlNo.ExcemptPercent, 'Info' As Info " & _
                                " FROM Tbl_Service INNER JOIN " & _
                                " Tbl_Exc_Notification ON Tbl_Service.ID = Tbl_Exc_Notification.Service_ID INNER JOIN " & _
                                " Tbl_Exc_Notification_SlNo ON Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID " & _
                                " ORDER BY Tbl_Service.Service "
        Dim SdfXmlDataset1 As DataSet
        ' The changes worker reads through the same connection at the same time; they take turns.
        SyncLock ExemtioNotificationnDatabase
            SdfXmlDataset1 = ExemtioNotificationnDatabase.Fill(SQLAbt, "Tbl_Exc_Notification")
        End SyncLock
        If SdfXmlDataset1.Tables.Count = 0 Then
            MessageBox.Show("Error: Invalid sdf no exc notification table", "Error")
            e.Cancel = True
            Throw New Exception("Invalid sdf no exc notification table")
        End If
        ' AllCount is the progress denominator. When it is zero the loop body never runs, so there
        ' is no division by zero.
        AllCount = SdfXmlDataset1.Tables("Tbl_Exc_Notification").Rows.Count
        ' Copy followed by Clone still yields only the schema: an empty table with all joined
        ' columns, including Service_ID and Exc_NotificationID.
        Dim AbssTbl As DataTable = SdfXmlDataset1.Tables("Tbl_Exc_Notification").Copy.Clone
        AbssTbl.Constraints.Clear()
        ' dr is typed Object, so every dr(...) access is late-bound. A DBNull value makes Replace
        ' throw, and the outer Catch passes that on as the run's error.
        For Each dr As Object In SdfXmlDataset1.Tables("Tbl_Exc_Notification").Rows
            Try
                SQLAbt = String.Format("Service='{0}' And Notification='{1}' And SerialNo='{2}'", dr("Service").Replace("'", "''"), dr("Notification").Replace("'", "''"), dr("SerialNo").Replace("'", "''"))
                ' Here the filter runs against the incoming XML table, so a match means the sdf
                ' row is still present in the file.
                If NewNotsTble.Select(SQLAbt).Length = 0 Then
                    Dim nr As DataRow = AbssTbl.NewRow
                    With nr
                        .Item("Service") = dr("Service")
                        .Item("Notification") = dr("Notification")
                        .Item("SerialNo") = dr("SerialNo")
                        nr("Info") = "Abs"
                        nr("Service_ID") = dr("Service_ID")
                        nr("Exc_NotificationID") = dr("Exc_NotificationID")
                    End With
                    AbssTbl.Rows.Add(nr)
                End If
                ' Cancellation is checked once per row, after that row is handled, so a cancel
                ' stops before the next row and returns no result.
                If HelpBGW.CancellationPending Then
                    e.Result = Nothing
                    e.Cancel = True
                    Exit Sub
                Else
                    Try
                        CurCount = CurCount + 1
                        ' Percent done after this row: with 8 rows, row 1 gives 100 / 8 = 12.5,
                        ' which CInt rounds to even, 12. The last row always gives 100.
                        HelpBGW.ReportProgress(CInt((CurCount * 100) / AllCount))

                    Catch ex As Exception
                        Throw ex
                    End Try
                End If
            Catch ex As Exception
                e.Result = Nothing
                Throw ex
            End Try
        Next
        ' The result is set before the file is written. If WriteXml fails, the exception still
        ' turns the run into an error and the completion handler discards the result. Each
        ' successful run overwrites Absent.xml.
        e.Result = AbssTbl
        AbssTbl.WriteXml(clsGlobals.DatabaseFolder + "\Absent.xml")
    End Sub

    ''' <summary>
    ''' Runs on the form's thread, so the bar and label are updated directly.
    ''' </summary>
    Private Sub BgWComparer_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        ProgressBar1.Value = e.ProgressPercentage
        BgWComparerProgress = e.ProgressPercentage.ToString & "%"
    End Sub

    Private Sub BgWComparer_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        If e.Cancelled Then
            BgWComparerProgress = "Canceled!"
        ElseIf Not (e.Error Is Nothing) Then
            BgWComparerProgress = "Error: " & e.Error.Message
        Else
            BgWComparerProgress = "Done!"
        End If
        ' Reading e.Result after a cancel or an error throws, so both cases are checked first.
        BgWComparerResult = If(e.Cancelled OrElse e.Error IsNot Nothing, Nothing, e.Result)
    End Sub

#End Region
#Region "ExcBgw"

    ''' <summary>
    ''' Shares LabelSyncProgress with BgWComparerProgress. When both workers run at once, the label
    ''' shows whichever one set its text last.
    ''' </summary>
    Private Property ExcBgwProgress() As String
        Get
            Return _ExcBgwProgress
        End Get
        Set(ByVal value As String)
            _ExcBgwProgress = value
            LabelSyncProgress.Text = _ExcBgwProgress
        End Set
    End Property

    Public Property ExcBgwResult() As Object
        Get
            Return _ExcBgwResult
        End Get
        Set(ByVal value As Object)
            _ExcBgwResult = value
        End Set
    End Property

    ''' <summary>
    ''' The DataSet is passed by reference. The comparer receives its first table, so both workers
    ''' may use the same data at the same time.
    ''' </summary>
    Private Sub RunExcBgw(ByVal ExcXmlDataset As DataSet)
        Dim ds As DataSet = ExcXmlDataset
        If ExcBgw.IsBusy = True Then
            MessageBox.Show("Working,.. don't operate now.", "Busy", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Else
            ExcBgw.RunWorkerAsync(ds)
        End If
    End Sub

    ''' <summary>
    ''' Same setup as InitializeBgWComparer, wiring the ExcBgw_ handlers instead.
    ''' </summary>
    Private Sub InitializeExcBgw()
        If Not ExcBgw Is Nothing Then
            RemoveHandler ExcBgw.DoWork, AddressOf ExcBgw_DoWork
            RemoveHandler ExcBgw.ProgressChanged, AddressOf ExcBgw_ProgressChanged
            RemoveHandler ExcBgw.RunWorkerCompleted, AddressOf ExcBgw_RunWorkerCompleted
        End If

        ExcBgw = New System.ComponentModel.BackgroundWorker
        ' tell it to support the cancel operation
        ExcBgw.WorkerSupportsCancellation = True
        'tell it to support progress reporting
        ExcBgw.WorkerReportsProgress = True

        'setup the three events
        AddHandler ExcBgw.DoWork, AddressOf ExcBgw_DoWork
        AddHandler ExcBgw.ProgressChanged, AddressOf ExcBgw_ProgressChanged
        AddHandler ExcBgw.RunWorkerCompleted, AddressOf ExcBgw_RunWorkerCompleted
    End Sub

#End Region

End Class
