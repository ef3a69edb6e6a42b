' Compares an incoming list of service, notification and serial-number rows against the exemption
' notifications stored in the database, on a background worker, and keeps only the rows that are
' new or changed. DoWork loads the stored rows under a lock, tags each input row as New or Upd,
' reports percent progress and saves the resulting table as XML. The progress and completion
' handlers turn these events into the ExcBgwProgress text and the ExcBgwResult table.
' ValidateNotTable checks that an input table has the expected name and three columns.
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.ComponentModel



Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' e.Argument must be a DataSet whose first table has Service, Notification and SerialNo
    ''' columns holding strings, because Replace is called on them late-bound. An input row with no
    ''' stored Service+Notification pair becomes a New row. A pair that exists with a different
    ''' SerialNo becomes an Upd row. An exact match is skipped.
    ''' </summary>
    Private Sub ExcBgw_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)

        Dim inputAsWholeDS As DataSet = CType(e.Argument, DataSet)

        Dim sumRows As Integer = 0
        Dim SumRowCount As Integer = 0
        ' This is the divisor for progress. With zero input rows the loop never runs, so no
        ' division by zero happens.
        sumRows = inputAsWholeDS.Tables(0).Rows.Count
        Dim Cancel As Boolean
        Dim SqlString As String

        ' The literal Info column carries through Clone, so each change row can hold its New or
        ' Upd tag.
        SqlString = "SELECT Tbl_Service.Service, Tbl_Exc_Notification.Service_ID, Tbl_Exc_Notification.Notification, Tbl_Exc_Notification_SlNo.Exc_NotificationID, " & _
                    " Tbl_Exc_Notification_SlNo.SerialNo, Tbl_Exc_Notification_SlNo.ExcemptPercent, 'Info' As Info " & _
                    " FROM Tbl_Service INNER JOIN " & _
                    " Tbl_Exc_Notification ON Tbl_Service.ID = Tbl_Exc_Notification.Service_ID INNER JOIN " & _
                    " Tbl_Exc_Notification_SlNo ON Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID " & _
                    " ORDER BY Tbl_Service.Service "

        Dim DriverNotificationDs, ServiceDs As DataSet
        ' The comparer worker reads through the same connection at the same time; they take turns.
        SyncLock ExemtioNotificationnDatabase
            DriverNotificationDs = ExemtioNotificationnDatabase.Fill(SqlString, "Tbl_Exc_Notification")
            ServiceDs = ExemtioNotificationnDatabase.Fill("SELECT Tbl_Service.* FROM Tbl_Service", "Tbl_Service")
        End SyncLock

        If DriverNotificationDs.Tables.Count = 0 Then
            MessageBox.Show("Error: Invalid sdf no exc notification table", "Error")
            e.Cancel = True
            Throw New Exception("Invalid sdf no exc notification table")
        End If

        ' Clone copies the schema without rows. Clearing constraints stops any key copied with
        ' that schema from rejecting change rows, for example several New rows that share
        ' Exc_NotificationID 0.
        Dim NewChangesTable As DataTable = DriverNotificationDs.Tables("Tbl_Exc_Notification").Clone
        NewChangesTable.Constraints.Clear()

        Dim NewRow As DataRow
        For Each row As DataRow In inputAsWholeDS.Tables(0).Rows

            Try
                ' Quotes are doubled for the quoted filter literal; an equality test takes no LIKE
                ' escapes. For example, a[b]'s becomes a[b]''s.
                SqlString = String.Format("Service='{0}' And Notification='{1}'", row("Service").Replace("'", "''"), row("Notification").Replace("'", "''"))

                ' Matches on the pair only, so PairRows tells whether the notification exists
                ' under this service regardless of serial.
                Dim PairRows As DataRow() = DriverNotificationDs.Tables(0).Select(SqlString)
                If PairRows.Length = 0 Then

                    NewRow = NewChangesTable.NewRow

                    With NewRow
                        .Item("Service") = row("Service")
                        .Item("Notification") = row("Notification")
                        .Item("SerialNo") = row("SerialNo")
                        .Item("Info") = "New"
                        ' Takes the first Tbl_Service row with this name. If none exists, indexing
                        ' (0) throws, and the Catch below reports and rethrows it.
                        .Item("Service_ID") = ServiceDs.Tables(0).Select(String.Format("Service='{0}'", row("Service").Replace("'", "''")))(0).Item("ID")
                        ' A New row has no stored notification yet, so 0 marks the missing ID.
                        .Item("Exc_NotificationID") = 0
                    End With

                    NewChangesTable.Rows.Add(NewRow)
                Else
                    ' The pair is known here; adding SerialNo tells whether this exact serial is
                    ' already stored.
                    SqlString = String.Format("Service='{0}' And Notification='{1}' And SerialNo='{2}'", row("Service").Replace("'", "''"), row("Notification").Replace("'", "''"), row("SerialNo").Replace("'", "''"))

                    If DriverNotificationDs.Tables(0).Select(SqlString).Length = 0 Then

                        NewRow = NewChangesTable.NewRow

                        With NewRow
                            .Item("Service") = row("Service")
                            .Item("Notification") = row("Notification")
                            .Item("SerialNo") = row("SerialNo")
                            .Item("Info") = "Upd"
                            ' Both IDs come from the first row of the pair, since every row of a
                            ' pair shares the service and notification.
                            .Item("Service_ID") = PairRows(0).Item("Service_ID")
                            .Item("Exc_NotificationID") = PairRows(0).Item("Exc_NotificationID")
                        End With

                        NewChangesTable.Rows.Add(NewRow)
                    End If
                End If

                ' Cancellation is checked after each row is classified, so the current row is
                ' still added before the loop stops.
                If worker.CancellationPending Then
                    e.Result = Nothing
                    e.Cancel = True
                    Cancel = True
                    Exit For
                Else
                    SumRowCount = SumRowCount + 1
                    ' Percent is rows done times 100 over total. For 3 of 8 rows, 300/8 = 37.5,
                    ' which CInt rounds to 38.
                    worker.ReportProgress(CInt(((SumRowCount) * 100) / sumRows))

                End If

            Catch ex As Exception
                ' Because the exception is rethrown, RunWorkerCompleted receives it in e.Error and
                ' shows the error text rather than Canceled.
                MessageBox.Show("Error on [ service + Exc notification ] check: " & ex.Message, "Error")
                e.Cancel = True
                Throw ex
            End Try
        Next

        If Cancel = True Then
            e.Result = Nothing
        Else
            e.Result = NewChangesTable
            ' Only a finished run writes the file, and each finished run replaces
            ' NewExcChanges.xml in the database folder.
            NewChangesTable.WriteXml(clsGlobals.DatabaseFolder + "\NewExcChanges.xml")


        End If

    End Sub

    Private Sub ExcBgw_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        ' Stores only display text; the numeric percentage is not kept.
        ExcBgwProgress = e.ProgressPercentage.ToString & "%"
    End Sub

    Private Sub ExcBgw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Cancelled is tested before Error. On either, ExcBgwResult keeps whatever value it
        ' already held.
        If e.Cancelled Then
            ExcBgwProgress = "Canceled!"
        ElseIf e.Error IsNot Nothing Then
            ExcBgwProgress = "Error: " & e.Error.Message
        Else
            ExcBgwProgress = "Done!"
            ExcBgwResult = e.Result
        End If

    End Sub

    ''' <summary>
    ''' Both known types run the same checks and differ only in the expected table name. The first
    ''' failing check sets MESSAGE and returns False. An unknown notType returns False and leaves
    ''' MESSAGE unchanged.
    ''' </summary>
    Private Function ValidateNotTable(ByVal notType As String, ByVal NotTable As DataTable, ByRef MESSAGE As String)
        Select Case notType
            Case "Abatement"
                If NotTable Is Nothing Then
                    MESSAGE = "Table is nothing."
                    Return False
                End If

                ' The count check comes before reading columns by index, so Columns.Item(2) below
                ' always exists.
                If NotTable.Columns.Count <> 3 Then
                    MESSAGE = "First Table column count is not 3."
                    Return False
                End If

                If NotTable.TableName <> "Abatement" Then
                    MESSAGE = "First Table name is not Abatement."
                    Return False
                End If

                If NotTable.Columns.Item(0).ColumnName <> "Service" Then
                    MESSAGE = "First Table first column name is not Service."
                    Return False
                End If

                If NotTable.Columns.Item(1).ColumnName <> "Notification" Then
                    MESSAGE = "First Table second column name is not Notification."
                    Return False
                End If

                If NotTable.Columns.Item(2).ColumnName <> "SerialNo" Then
                    MESSAGE = "First Table third column name is not SerialNo."
                    Return False
                End If

                Return True

            Case "Excemption"
                If NotTable Is Nothing Then
                    MESSAGE = "Table is nothing."
                    Return False
                End If

                If NotTable.Columns.Count <> 3 Then
                    MESSAGE = "First Table column count is not 3."
                    Return False
                End If

                If NotTable.TableName <> "Excemption" Then
                    MESSAGE = "First Table name is not Excemption."
                    Return False
                End If

                If NotTable.Columns.Item(0).ColumnName <> "Service" Then
                    MESSAGE = "First Table first column name is not Service."
                    Return False
                End If

                If NotTable.Columns.Item(1).ColumnName <> "Notification" Then
                    MESSAGE = "First Table second column name is not Notification."
                    Return False
                End If

                If NotTable.Columns.Item(2).ColumnName <> "SerialNo" Then
                    MESSAGE = "First Table third column name is not SerialNo."
                    Return False
                End If

                Return True


            Case Else
                Return False
        End Select

    End Function

End Class
