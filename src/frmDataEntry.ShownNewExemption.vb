' When the data-entry form is shown, it loads the service and abatement lookup tables and closes
' itself unless a debugger is attached. Otherwise it builds the exemption and abatement databases
' and their datasets. Adding an exemption notification goes through a dialog that edits one blank
' notification row and blank serial-number rows held in detached clones of the exemption tables.
' On confirmation those values are copied into freshly filled adapters and inserted, the
' notification first so its new ID can key the serial-number rows. The exemption dataset is then
' regenerated.
Imports System.Data.SqlServerCe

Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

    Private Sub frmDataEntry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The three lookup tables are filled before the debugger check, so they load even when the
        ' form is about to close.
        Me.Tbl_ServiceTableAdapter1.Fill_Service(Me.StDataSet1.Tbl_Service)
        Me.Tbl_Abt_NotificationTableAdapter1.Fill_Abate(Me.StDataSet1.Tbl_Abt_Notification)
        Me.Tbl_Abt_Notification_SlNoTableAdapter1.Fill_AbtNot(Me.StDataSet1.Tbl_Abt_Notification_SlNo)

        ' Without an attached debugger the form reports denied access and closes, and Return keeps
        ' the database setup below from running on the closing form.
        If Not System.Diagnostics.Debugger.IsAttached Then
            MessageBox.Show("No access to this form !", "Access denied !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Return
        End If

        ' Each database is created before its dataset is generated, exemption first and abatement
        ' second; any failure is shown as a message and leaves the form open.
        Try
            CreateExcemptionDatabase()
            GenerteExcemptionDataset()
            CreateAbatementDatabase()
            GenerteAbatementDataset()
        Catch ex As Exception
            MessageBox.Show("Data Entry Show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False only when no service is selected or an error escapes the inner save; a
    ''' cancelled dialog, a declined confirmation or a failed save still return True.
    ''' </summary>
    Public Function AddNewExcNotification() As Boolean
        Try
            If Me.cmbExcService.SelectedValue Is Nothing Then
                MessageBox.Show("Invalid service, Please select a service in service list.", "Service", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.cmbExcService.Focus()
                Return False
            End If

            Dim frm As frmAddNewNotification = New frmAddNewNotification
            With frm
                Dim dr As DataRow
                Dim notification As dortazaNotifications = New dortazaNotifications
                ' Clone copies only the schema, so the dialog edits an empty detached table;
                ' clearing constraints and allowing a null ID let a blank row be added before any
                ' ID exists.
                notification.NotTable = ExemtionDataset.Tables("Tbl_Exc_Notification").Clone
                notification.NotTable.Constraints.Clear()
                dr = notification.NotTable.NewRow
                notification.NotTable.Columns("ID").AllowDBNull = True
                notification.NotTable.Rows.Add(dr)

                Dim slno As DataRow
                ' The serial-number table gets the same preparation, so the dialog starts with one
                ' blank serial row.
                notification.SlNoTable = ExemtionDataset.Tables("Tbl_Exc_Notification_SlNo").Clone
                notification.SlNoTable.Constraints.Clear()
                slno = notification.SlNoTable.NewRow
                notification.SlNoTable.Columns("ID").AllowDBNull = True
                notification.SlNoTable.Rows.Add(slno)

                .SourceRow = notification

                If .ShowDialog() = DialogResult.OK Then

                    If MessageBox.Show(String.Format("Are you sure to add new rows ??"), "Sure ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                        Try
                            ' CLng throws if the selected value is not numeric, and the inner
                            ' catch reports that as a failed save.
                            Dim service_ID As Long = CLng(Me.cmbExcService.SelectedValue)
                            Dim notification_ID As Long = ExemtionDatabase.getNextID("Tbl_Exc_Notification")
                            Dim NotificationAdapter As SqlCeDataAdapter = ExemtionDatabase.getAdapter("Select * from Tbl_Exc_Notification")
                            Dim DS_Notification As New DataSet("Tbl_Exc_Notification")
                            NotificationAdapter.FillSchema(DS_Notification, SchemaType.Source, "Tbl_Exc_Notification")
                            NotificationAdapter.Fill(DS_Notification, "Tbl_Exc_Notification")
                            ' Exit For copies only the first notification row, matching the single
                            ' notification ID fetched above.
                            For Each row As DataRow In notification.NotTable.Rows
                                Dim dR_Notification As DataRow = DS_Notification.Tables("Tbl_Exc_Notification").NewRow
                                dR_Notification("ID") = notification_ID
                                dR_Notification("Service_ID") = service_ID
                                dR_Notification("Notification") = row("Notification")
                                dR_Notification("Status") = True
                                dR_Notification("Created") = Now()
                                dR_Notification("Modified") = Now()
                                DS_Notification.Tables("Tbl_Exc_Notification").Rows.Add(dR_Notification)
                                Exit For
                            Next
                            ' The command builder supplies the insert command that Update uses to
                            ' write the rows added to the filled table.
                            Dim xB As SqlCeCommandBuilder = New SqlCeCommandBuilder(NotificationAdapter)
                            NotificationAdapter.Update(DS_Notification, "Tbl_Exc_Notification")

                            ' Serial rows get consecutive IDs from the next ID; for example, next
                            ' ID 10 with three dialog rows gives 10, 11 and 12, all pointing to
                            ' notification_ID.
                            Dim SlNo_ID As Long = ExemtionDatabase.getNextID("Tbl_Exc_Notification_SlNo")
                            Dim SlNoAdapter As SqlCeDataAdapter = ExemtionDatabase.getAdapter("Select * from Tbl_Exc_Notification_SlNo")
                            Dim DS_SlNo As New DataSet("Tbl_Exc_Notification_SlNo")
                            SlNoAdapter.FillSchema(DS_SlNo, SchemaType.Source, "Tbl_Exc_Notification_SlNo")
                            SlNoAdapter.Fill(DS_SlNo, "Tbl_Exc_Notification_SlNo")
                            For Each row As DataRow In notification.SlNoTable.Rows
                                Dim dR_slno As DataRow = DS_SlNo.Tables("Tbl_Exc_Notification_SlNo").NewRow
                                dR_slno("ID") = SlNo_ID
                                dR_slno("Exc_NotificationID") = notification_ID
                                dR_slno("SerialNo") = row("SerialNo")
                                dR_slno("ExcemptPercent") = row("ExcemptPercent")
                                dR_slno("Status") = True
                                dR_slno("Created") = Now()
                                dR_slno("Modified") = Now()
                                DS_SlNo.Tables("Tbl_Exc_Notification_SlNo").Rows.Add(dR_slno)
                                SlNo_ID += 1
                            Next
                            Dim xB2 As SqlCeCommandBuilder = New SqlCeCommandBuilder(SlNoAdapter)
                            SlNoAdapter.Update(DS_SlNo, "Tbl_Exc_Notification_SlNo")

                            ' Rebuilding the exemption dataset picks up the rows just inserted.
                            GenerteExcemptionDataset()

                        Catch ex As Exception
                            MessageBox.Show("Save Excemption failed " & ex.Message)
                        End Try

                    End If

                End If

            End With
            ' Disposal happens once the With block ends, after any save attempt and its messages.
            frm.Dispose()
            Return True
        Catch ex As Exception
            MessageBox.Show("AddNewExcNotification " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

End Class
