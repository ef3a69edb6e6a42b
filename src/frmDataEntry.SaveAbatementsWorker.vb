' Imports abatement rows from an in-memory table into a SQL Server Compact database as a
' BackgroundWorker job, and turns the worker's progress and completion events into form status
' fields. DoWork makes two passes over the rows. The first pass checks that every row's service
' name exists and writes nothing. The second pass, inside one transaction, finds or creates the
' notification record for each row, then adds its serial-number record unless a matching one is
' already stored. Progress reports carry a new state object each time, which ProgressChanged
' copies into the form fields that RunWorkerCompleted later overwrites with the final status.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports System.Data.SqlServerCe
Imports microsoft.VisualBasic

Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

#Region "BackgroundWorker SaveAbt"

    'event handler for BgWSaveAbt DoWork event
    Private Sub BgWSaveAbt_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)

        ' The worker that raised DoWork is the one whose progress and cancel flag are used
        ' throughout. ReportProgress throws unless WorkerReportsProgress is enabled on it.
        Dim bgW As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        ' currentWork counts rows fully saved in the second pass, and maxWork is the total row
        ' count. Together they give the percentage in each report.
        Dim currentWork As Integer = 0
        Dim maxWork As Integer = 0

        'Get parameters
        Dim param As clsDataUpdator.clsBgWSaveAbtParam = e.Argument

        ' A fresh state object is created for every report, so a handler sees the values of its
        ' own report.
        Dim userState As New clsDataUpdator.clsBgWSaveAbtUserState
        ' The first report goes out before the database is touched, so the UI shows a starting
        ' message while the connection opens.
        userState.WorkInfo = "Starting..."
        userState.WorkPercent = 0

        'Initial report progress 
        bgW.ReportProgress(userState.WorkPercent, userState)

        Dim abt As DataTable = param.AbtTable
        ' With zero rows both loops are skipped, so the percentage division by maxWork never runs
        ' with a zero divisor.
        maxWork = abt.Rows.Count

        'Connect to destination database
        Using cn As New SqlCeConnection
            ' The destination connection string comes from the caller's parameter object. Every
            ' command below shares this connection and its transaction.
            cn.ConnectionString = param.DestCnStr
            If cn.State <> ConnectionState.Open Then
                cn.Open()
            End If

            'Load existing services
            Dim dt As New DataTable
            Using cmd As New SqlCeCommand
                cmd.Connection = cn
                ' All services are loaded once into memory. Both passes then match a row's service
                ' name against this table instead of querying per row.
                cmd.CommandText = "SELECT ID , Service , Code , SubClause , Status , Comment , Description , Created , Modified FROM Tbl_Service ORDER BY Service"
                Using da As New SqlCeDataAdapter
                    da.SelectCommand = cmd
                    da.Fill(dt)
                End Using
            End Using

            'Validate data
            For Each row In abt.Rows

                Try
                    If Not bgW.CancellationPending Then
                        ' Single quotes are doubled because the name is placed inside a DataTable
                        ' filter literal, so a name like A'B becomes Service='A''B'. V1 holds the
                        ' service name.
                        Dim service As DataRow() = dt.Select(String.Format("Service='{0}'", row("V1").ToString.Replace("'", "''")))
                        If service.Length = 0 Then
                            ' One unknown service stops the whole job here, before any transaction
                            ' exists, so nothing has been written yet.
                            Throw New Exception("Service not found ! " & row("V1"))
                        End If
                        userState = New clsDataUpdator.clsBgWSaveAbtUserState
                        ' With 4 rows, a report after 1 saved row gives 1 * 100 / 4 = 25.
                        userState.WorkPercent = currentWork * 100 / maxWork
                        userState.WorkInfo = userState.WorkPercent & "% completed."
                        bgW.ReportProgress(userState.WorkPercent, userState)
                    Else
                        ' On cancellation the method marks the work as cancelled and reports, but
                        ' the loop keeps running, so each remaining row produces another
                        ' Cancelling report.
                        e.Result = Nothing
                        e.Cancel = True
                        userState = New clsDataUpdator.clsBgWSaveAbtUserState
                        userState.WorkPercent = currentWork * 100 / maxWork
                        userState.WorkInfo = "Cancelling..." & userState.WorkPercent & "% completed."
                        bgW.ReportProgress(userState.WorkPercent, userState)
                    End If
                Catch ex As Exception
                    e.Result = Nothing
                    ' An exception leaving DoWork reaches RunWorkerCompleted as e.Error instead of
                    ' crashing the form.
                    Throw ex
                End Try
            Next

            'Start Saving data

            Dim trs As SqlCeTransaction = cn.BeginTransaction

            'INSERT Tbl_Abt_Notification
            Dim cmdI_Abt_Notification As SqlCeCommand = cn.CreateCommand
            ' The next notification ID is computed as MAX(ID) + 1 inside the transaction, so rows
            ' inserted earlier in this run are counted. On an empty table MAX is NULL and the
            ' caller falls back to 1.
            With cmdI_Abt_Notification
                .Transaction = trs
                .CommandText = "SELECT MAX(ID) + 1 AS MAXID FROM Tbl_Abt_Notification"
            End With

            ' All eight columns are supplied explicitly, including the ID taken from the MAX
            ' query.
            Dim sqlInsert_Abt_Notification As String = _
             "INSERT INTO Tbl_Abt_Notification( " & _
                " ID  ," & _
                " Service_ID  ," & _
                " Notification  ," & _
                " Status  ," & _
                " Comment  ," & _
                " Description  ," & _
                " Created  ," & _
                " Modified  " & _
             ") VALUES (" & _
               " @ID  ," & _
               " @Service_ID  ," & _
               " @Notification  ," & _
               " @Status  ," & _
               " @Comment  ," & _
               " @Description  ," & _
               " @Created  ," & _
               " @Modified  " & _
             ");"

            Dim cmd_I_Abt_Notification As SqlCeCommand = cn.CreateCommand
            ' The parameters are declared once with their types and only their values change per
            ' row, so one command object serves every insert.
            With cmd_I_Abt_Notification
                .Transaction = trs
                .CommandText = sqlInsert_Abt_Notification
                .Parameters.Add(New SqlCeParameter("@ID", SqlDbType.BigInt))
                .Parameters.Add(New SqlCeParameter("@Service_ID", SqlDbType.BigInt))
                .Parameters.Add(New SqlCeParameter("@Notification", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@Status", SqlDbType.Bit))
                .Parameters.Add(New SqlCeParameter("@Comment", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@Description", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@Created", SqlDbType.DateTime))
                .Parameters.Add(New SqlCeParameter("@Modified", SqlDbType.DateTime))
            End With

            'FILL Tbl_Abt_Notification ID and Service_ID . Notification 
            Dim cmdSelectAbt_Notification As SqlCeCommand = cn.CreateCommand
            With cmdSelectAbt_Notification
                .Transaction = trs
                ' Notifications are looked up by service ID and notification text (V2). A match
                ' means the row reuses the existing notification instead of creating one.
                .CommandText = "SELECT ID FROM Tbl_Abt_Notification WHERE (Service_ID = @Service_ID) AND (Notification = @Notification);"
                .Parameters.Add(New SqlCeParameter("@Service_ID", SqlDbType.BigInt))
                .Parameters.Add(New SqlCeParameter("@Notification", SqlDbType.NVarChar))
            End With

            'INSERT Tbl_Abt_Notification_SlNo
            Dim cmdI_Abt_Notification_SlNo As SqlCeCommand = cn.CreateCommand
            With cmdI_Abt_Notification_SlNo
                .Transaction = trs
                ' Serial-number IDs use the same MAX(ID) + 1 scheme as notifications, falling back
                ' to 1 when the table is empty.
                .CommandText = "SELECT MAX(ID) + 1 AS MAXID FROM Tbl_Abt_Notification_SlNo;"
            End With

            Dim sqlInsert_Abt_Notification_SlNo As String = _
             " INSERT INTO Tbl_Abt_Notification_SlNo( " & _
                " ID  ," & _
                " Abt_NotificationID  ," & _
                " SerialNo  ," & _
                " AbatePercent  ," & _
                " Status  ," & _
                " Comment  ," & _
                " Description  ," & _
                " Created  ," & _
                " Modified  ," & _
                " EffectiveDate  " & _
             ") VALUES (" & _
               " @ID  ," & _
               " @Abt_NotificationID  ," & _
               " @SerialNo  ," & _
               " @AbatePercent  ," & _
               " @Status  ," & _
               " @Comment  ," & _
               " @Description  ," & _
               " @Created  ," & _
               " @Modified  ," & _
               " @EffectiveDate  " & _
             ");"

            ' EffectiveDate is bound as NVarChar, so dates are stored as the text found in V5, not
            ' as DateTime values.
            Dim cmd_I_Abt_Notification_SlNo As SqlCeCommand = cn.CreateCommand
            With cmd_I_Abt_Notification_SlNo
                .Transaction = trs
                .CommandText = sqlInsert_Abt_Notification_SlNo
                .Parameters.Add(New SqlCeParameter("@ID", SqlDbType.BigInt))
                .Parameters.Add(New SqlCeParameter("@Abt_NotificationID", SqlDbType.BigInt))
                .Parameters.Add(New SqlCeParameter("@SerialNo", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@AbatePercent", SqlDbType.Decimal))
                .Parameters.Add(New SqlCeParameter("@Status", SqlDbType.Bit))
                .Parameters.Add(New SqlCeParameter("@Comment", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@Description", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@Created", SqlDbType.DateTime))
                .Parameters.Add(New SqlCeParameter("@Modified", SqlDbType.DateTime))
                .Parameters.Add(New SqlCeParameter("@EffectiveDate", SqlDbType.NVarChar))
            End With

            'Check whether SerialNo exists or not
            Dim hasAbatePercent As Boolean = False
            Dim hasEffectiveDate As Boolean = False
            ' V4 (abate percent) and V5 (effective date) are optional input columns. Their
            ' presence decides both the shape of the duplicate check and the values inserted.
            hasAbatePercent = abt.Columns.Contains("V4")
            hasEffectiveDate = abt.Columns.Contains("V5")

            ' The duplicate check matches a serial number (V3) by service name and notification
            ' text through joins, not by IDs, so it works before this row's notification ID is
            ' known.
            Dim sql_SELECT_CHK_Abt_Notification_SlNo As String = " SELECT Tbl_Abt_Notification_SlNo.ID FROM Tbl_Abt_Notification_SlNo INNER JOIN Tbl_Abt_Notification ON Tbl_Abt_Notification_SlNo.Abt_NotificationID = Tbl_Abt_Notification.ID INNER JOIN " & _
                                                                  " Tbl_Service ON Tbl_Abt_Notification.Service_ID = Tbl_Service.ID" & _
                                                                  " WHERE (Tbl_Abt_Notification_SlNo.SerialNo = @SerialNo) AND (Tbl_Abt_Notification.Notification = @Notification) AND (Tbl_Service.Service = @Service) "

            Dim cmd_SELECT_CHK_Abt_Notification_SlNo As SqlCeCommand = cn.CreateCommand
            With cmd_SELECT_CHK_Abt_Notification_SlNo
                .Transaction = trs
                .Parameters.Add(New SqlCeParameter("@Service", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@Notification", SqlDbType.NVarChar))
                .Parameters.Add(New SqlCeParameter("@SerialNo", SqlDbType.NVarChar))

                ' Each optional clause is added together with its parameter. The per-row code sets
                ' these parameters only under the same flags, because they do not exist otherwise.
                If hasAbatePercent Then
                    .Parameters.Add(New SqlCeParameter("@AbatePercent", SqlDbType.Decimal))
                    sql_SELECT_CHK_Abt_Notification_SlNo = sql_SELECT_CHK_Abt_Notification_SlNo & "  AND  (Tbl_Abt_Notification_SlNo.AbatePercent = @AbatePercent) "
                End If

                If hasEffectiveDate Then
                    .Parameters.Add(New SqlCeParameter("@EffectiveDate", SqlDbType.NVarChar))
                    sql_SELECT_CHK_Abt_Notification_SlNo = sql_SELECT_CHK_Abt_Notification_SlNo & "  AND  (Tbl_Abt_Notification_SlNo.EffectiveDate = @EffectiveDate) "
                End If

                ' The command text is assigned only after the optional clauses have been appended.
                .CommandText = sql_SELECT_CHK_Abt_Notification_SlNo
            End With

            ' The log is built in memory as XML-like text under a root element l, with one log
            ' element per processed row.
            Dim logSb As New System.Text.StringBuilder("<l>")
            Dim abtLogFile As String = param.LogFileName
            Dim serviceId As String = ""
            Try
                ' The second pass writes data. Every row's service was already confirmed by the
                ' first pass.
                For Each row In abt.Rows

                    Try
                        If Not bgW.CancellationPending Then
                            ' Each log entry gets a timestamp and a 1-based row number taken from
                            ' currentWork + 1.
                            logSb.AppendLine("<log time='" & Now.ToLongDateString & " " & Now.ToShortTimeString & "'>")
                            logSb.Append("<id>")
                            logSb.Append(currentWork + 1)
                            logSb.Append("</id>")

                            'GET Service ID
                            Dim service As DataRow() = dt.Select(String.Format("Service='{0}'", row("V1").ToString.Replace("'", "''")))
                            If (service.Length > 0) Then
                                ' The first matching service's ID is used if several rows share
                                ' the name. The ID is kept as a string and passed to the BigInt
                                ' parameters.
                                serviceId = service(0).Item("ID")

                                logSb.Append("<servid>")
                                logSb.Append(serviceId)
                                logSb.Append("</servid>")

                                logSb.Append("<service>")
                                logSb.Append(CStr(row("V1")))
                                logSb.Append("</service>")

                                'INSERT , GET  Tbl_Abt_Notification
                                cmdSelectAbt_Notification.Parameters("@Service_ID").Value = serviceId
                                cmdSelectAbt_Notification.Parameters("@Notification").Value = row("V2")

                                ' ExecuteScalar gives Nothing when no notification matches and
                                ' DBNull for a NULL ID. Both cases lead to creating a new
                                ' notification.
                                Dim abtNotifId As Object = cmdSelectAbt_Notification.ExecuteScalar()

                                logSb.Append("<notification>")
                                logSb.Append(CStr(row("V2")))
                                logSb.Append("</notification>")

                                Dim skipSerialNoInsert As Boolean = False

                                If abtNotifId Is Nothing OrElse IsDBNull(abtNotifId) Then
                                    logSb.Append("<newnotification>")
                                    logSb.Append("YES")
                                    logSb.Append("</newnotification>")

                                    ' For example, if the largest existing ID is 41, the new
                                    ' notification gets 42. It is inserted as active with empty
                                    ' comment and description.
                                    abtNotifId = cmdI_Abt_Notification.ExecuteScalar()
                                    If abtNotifId Is Nothing OrElse IsDBNull(abtNotifId) Then
                                        abtNotifId = 1
                                    End If
                                    With cmd_I_Abt_Notification
                                        .Parameters("@ID").Value = abtNotifId
                                        .Parameters("@Service_ID").Value = serviceId
                                        .Parameters("@Notification").Value = row("V2")
                                        .Parameters("@Status").Value = True
                                        .Parameters("@Comment").Value = ""
                                        .Parameters("@Description").Value = ""
                                        .Parameters("@Created").Value = Now()
                                        .Parameters("@Modified").Value = Now()
                                        .ExecuteNonQuery()
                                    End With
                                    ' A serial number under a notification created just now is
                                    ' always inserted, and the duplicate check result is ignored
                                    ' for it.
                                    skipSerialNoInsert = True
                                Else
                                    logSb.Append("<newnotification>")
                                    logSb.Append("NO")
                                    logSb.Append("</newnotification>")
                                End If


                                With cmd_SELECT_CHK_Abt_Notification_SlNo

                                    ' The check uses the service name from V1 rather than the
                                    ' looked-up ID, which matches the join on Tbl_Service.Service.
                                    .Parameters("@Service").Value = row("V1")
                                    .Parameters("@Notification").Value = row("V2")
                                    .Parameters("@SerialNo").Value = row("V3")

                                    If hasAbatePercent Then
                                        ' The check and the insert both use Val(V4). A
                                        ' non-numeric V4 becomes 0 in both.
                                        .Parameters("@AbatePercent").Value = IIf(IsNumeric(row("V4").ToString), Val(row("V4")), 0)
                                    End If

                                    If hasEffectiveDate Then
                                        ' A V5 that reads null in any letter case, with
                                        ' surrounding spaces, such as " NULL ", becomes an empty
                                        ' string. Any other value is stored trimmed.
                                        .Parameters("@EffectiveDate").Value = IIf(row("V5").ToString.ToLower.Trim.Equals("null"), "", Trim(row("V5")))
                                    End If

                                    ' A non-empty result means a serial record with the same
                                    ' service, notification, serial number and any present V4 and
                                    ' V5 values already exists.
                                    Dim existingID As Object = .ExecuteScalar()

                                    logSb.Append("<serialno>")
                                    logSb.Append(CStr(row("V3")))
                                    logSb.Append("</serialno>")

                                    ' A row is rejected only when its notification already existed
                                    ' and a matching serial record was found. Otherwise a new
                                    ' serial record is inserted.
                                    If (Not skipSerialNoInsert AndAlso Not existingID Is Nothing AndAlso Not IsDBNull(existingID)) Then
                                        logSb.Append("<status>")
                                        ' The skip flag is appended to the status text, so a
                                        ' rejection reads REJECTED False in the log.
                                        logSb.Append("REJECTED " & skipSerialNoInsert)
                                        logSb.Append("</status>")
                                    Else

                                        'INSERT Abatement SerialNumber
                                        existingID = cmdI_Abt_Notification_SlNo.ExecuteScalar()
                                        If existingID Is Nothing OrElse IsDBNull(existingID) Then
                                            existingID = 1
                                        End If

                                        With cmd_I_Abt_Notification_SlNo
                                            .Parameters("@ID").Value = existingID
                                            .Parameters("@Abt_NotificationID").Value = abtNotifId
                                            .Parameters("@SerialNo").Value = row("V3")

                                            If hasAbatePercent Then
                                                ' Using the same conversion as the duplicate check
                                                ' keeps the stored percent equal to the value that
                                                ' was compared.
                                                .Parameters("@AbatePercent").Value = IIf(IsNumeric(row("V4").ToString), Val(row("V4")), 0)

                                                logSb.Append("<AbatePercent>")
                                                logSb.Append(CStr(row("V4")))
                                                logSb.Append("</AbatePercent>")

                                            Else
                                                ' Without a V4 column the percent is stored as 0 and
                                                ' an empty element is logged.
                                                .Parameters("@AbatePercent").Value = 0

                                                logSb.Append("<AbatePercent>")
                                                logSb.Append("")
                                                logSb.Append("</AbatePercent>")

                                            End If

                                            If hasEffectiveDate Then
                                                .Parameters("@EffectiveDate").Value = IIf(row("V5").ToString.ToLower.Trim.Equals("null"), "", Trim(row("V5")))

                                                logSb.Append("<EffectiveDate>")
                                                logSb.Append(CStr(row("V5")))
                                                logSb.Append("</EffectiveDate>")

                                            Else
                                                ' Without a V5 column the effective date is stored
                                                ' as an empty string.
                                                .Parameters("@EffectiveDate").Value = ""

                                                logSb.Append("<EffectiveDate>")
                                                logSb.Append("")
                                                logSb.Append("</EffectiveDate>")
                                            End If

                                            .Parameters("@Status").Value = True
                                            .Parameters("@Comment").Value = ""
                                            .Parameters("@Description").Value = ""
                                            .Parameters("@Created").Value = Now()
                                            .Parameters("@Modified").Value = Now()

                                            ' The insert joins the open transaction, so it becomes
                                            ' permanent only when the commit after the loop runs.
                                            .ExecuteNonQuery()

                                            logSb.Append("<status>")
                                            logSb.Append("ADDED " & skipSerialNoInsert)
                                            logSb.Append("</status>")
                                        End With
                                    End If

                                End With
                            Else
                                Throw New Exception("Service not found ! " & vbNewLine & row("V1"))
                            End If

                            logSb.AppendLine()
                            logSb.AppendLine("</log>")

                            ' The counter moves only after a row is fully handled, so with 4 rows
                            ' the report after the third row shows 75.
                            currentWork = currentWork + 1

                            userState = New clsDataUpdator.clsBgWSaveAbtUserState
                            userState.WorkPercent = currentWork * 100 / maxWork
                            userState.WorkInfo = userState.WorkPercent & "% completed."
                            bgW.ReportProgress(userState.WorkPercent, userState)
                        Else
                            ' During the second pass, cancellation also marks the result as
                            ' cancelled and reports for each remaining row without writing it.
                            e.Result = Nothing
                            e.Cancel = True
                            userState = New clsDataUpdator.clsBgWSaveAbtUserState
                            userState.WorkPercent = currentWork * 100 / maxWork
                            userState.WorkInfo = "Cancelling..." & userState.WorkPercent & "% completed."
                            bgW.ReportProgress(userState.WorkPercent, userState)
                        End If

                    Catch ex As Exception
                        ' Any failure on a row rolls back every insert made so far in this run, so
                        ' the database keeps nothing from a partial import.
                        trs.Rollback()
                        e.Result = Nothing
                        If Debugger.IsAttached Then
                            Throw ex
                        Else
                            ' Without a debugger attached the detailed error is replaced by a
                            ' fixed message. The outer handler then replaces it again with its own
                            ' message.
                            Throw New Exception("INNER Error occurred while updating Abatement Notifications ..!")
                        End If
                    End Try
                Next

                ' The commit runs once, after the loop has finished every row.
                trs.Commit()

            Catch ex As Exception
                ' With a debugger attached the original exception propagates. Otherwise only the
                ' OUTER message reaches RunWorkerCompleted.
                If Debugger.IsAttached Then
                    Throw ex
                Else
                    Throw New Exception("OUTER Error occurred while updating Abatement Notifications ..!")
                End If
            Finally
                ' The root element is closed whether the work succeeded or failed.
                logSb.AppendLine("</l>")
                If Debugger.IsAttached Then
                    ' The log is appended to the file named by the caller only while a debugger is
                    ' attached. Otherwise the built text is discarded.
                    My.Computer.FileSystem.WriteAllText(abtLogFile, logSb.ToString, True)
                End If
            End Try
        End Using
    End Sub

    'Event handler for BgWSaveAbt ProgressChanged event
    Private Sub BgWSaveAbt_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs)

        Try
            'Get progress object
            BgWSaveAbtProgreePercent = e.ProgressPercentage
            ' TryCast yields Nothing for any other state type, and reading WorkInfo from it then
            ' throws. The catch below handles that case.
            Dim userState As clsDataUpdator.clsBgWSaveAbtUserState = TryCast(e.UserState, clsDataUpdator.clsBgWSaveAbtUserState)
            ' These form fields are the only channel from the worker's reports to the rest of the
            ' form.
            BgWSaveAbtProgressInfo = userState.WorkInfo
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: " & "BgWSaveAbt_ProgressChanged " & vbNewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Event handler for BgWSaveAbt RunWorkerCompleted event
    Private Sub BgWSaveAbt_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)

        Try
            'Show as if its done.
            If e.Cancelled Then
                ' Cancellation is checked before errors, so a cancelled run shows Canceled! even
                ' if an exception was also raised.
                BgWSaveAbtProgressInfo = "Canceled!"
            ElseIf e.Error IsNot Nothing Then
                ' The error text shown here is the fixed or original message chosen by DoWork's
                ' handlers.
                BgWSaveAbtProgressInfo = "Error: " & e.Error.Message
            Else
                BgWSaveAbtProgressInfo = "Done!"
                MsgBox("Work Finished !")
                ' The percentage is reset to 0 only on success. A cancelled or failed run keeps
                ' the last reported value.
                BgWSaveAbtProgreePercent = 0
            End If
            'Get the result
            BgWSaveAbtResult = e.Result
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: " & "BgWSaveAbt_RunWorkerCompleted " & vbNewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class
