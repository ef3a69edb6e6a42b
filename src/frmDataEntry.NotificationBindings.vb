' Loads exemption and abatement notification data into in-memory datasets, binds them to a service
' combo box and two grids for each kind, and saves notifications that are edited or added through
' frmAddNewNotification. Both kinds follow the same chain. A Create...Database method opens the
' connection, then Generte...Dataset fills the service, notification and serial-number tables and
' links them with two relations. Add...Databindings then chains binding sources so the
' notification grid follows the selected service and the serial grid follows the selected
' notification. The save methods copy rows into cloned tables for the dialog, write changes back
' through their own adapters, then regenerate the dataset, which replaces the dataset and its
' binding sources; the connection must exist before the dataset is generated, and the dataset
' before any edit or add.
Imports System.Data.SqlServerCe
Imports EvsaTia.clsGlobals

Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

#Region "Excemption declarations"
    'Excemption database variable(s) 
#End Region

#Region "Abatement declarations"
    'Abatement database variable(s) 
#End Region

    ''' <summary>
    ''' Returns False only when no service or notification is selected or an exception escapes the
    ''' dialog handling; cancelling, declining the confirmation, a missing ID or a failed save all
    ''' still return True.
    ''' </summary>
    Public Function EditSelExcNotification() As Boolean
        Try


#Region "Edit form binding"
            If cmbExcService.SelectedValue Is Nothing Then
                MessageBox.Show("Invalid service, Please select a service in service list.", "Service", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbExcService.Focus()
                Return False
            End If

            ' The implicit conversion throws if the selected value is not numeric, which ends in
            ' the outer Catch.
            Dim ServiceID As Long = cmbExcService.SelectedValue
            ' Current is the notification row selected in dgvExcNot among the selected service's
            ' notifications, because NotifyBindingSource follows the service relation.
            If NotifyBindingSource.Current Is Nothing Then
                MessageBox.Show("Invalid notification, Please select a notification in notification grid.", "Notification", MessageBoxButtons.OK, MessageBoxIcon.Error)
                dgvExcNot.Focus()
                Return False
            End If

            'Add row
            Using frmEdit As New frmAddNewNotification
            ' Using disposes the dialog after it closes, also when GoTo EndNot skips the rest of
            ' the save.
            With frmEdit
                'Send datasource
                Dim SourceRow As New dortazaNotifications

                'Adding Notification data to source
                SourceRow.NotTable = ExemtionDataset.Tables("Tbl_Exc_Notification").Clone
                ' Clone copies the schema with its constraints; clearing them and allowing a null
                ' ID lets the dialog hold rows without an ID, which the save loop below treats as
                ' new rows.
                SourceRow.NotTable.Constraints.Clear()
                SourceRow.NotTable.Columns("ID").AllowDBNull = True
                ' ItemArray copies values only, so edits made in the dialog do not touch the bound
                ' dataset until it is regenerated after saving.
                SourceRow.NotTable.Rows.Add(DirectCast(NotifyBindingSource.Current, DataRowView).Row.ItemArray)

                'Adding serial no child data to source
                SourceRow.SlNoTable = ExemtionDataset.Tables("Tbl_Exc_Notification_SlNo").Clone
                ' Same preparation for the serial table: on save, a row whose ID stays DBNull is
                ' inserted and any other is matched by ID and updated.
                SourceRow.SlNoTable.Constraints.Clear()
                SourceRow.SlNoTable.Columns("ID").AllowDBNull = True
                ' Only children of the current notification through the relation created in
                ' GenerteExcemptionDataset are copied.
                For Each ChildRow As DataRow In DirectCast(NotifyBindingSource.Current, DataRowView).Row.GetChildRows("Exc_SerialNo_Exc_Notification")
                    SourceRow.SlNoTable.Rows.Add(ChildRow.ItemArray)
                Next

                .SourceRow = SourceRow
                ' Nothing is written unless the dialog returns OK and the user also confirms.
                If .ShowDialog() = DialogResult.OK Then
                    If MessageBox.Show(String.Format("Are you sure to EDIT Notification and Serlial No rows ??"), "Sure ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                        Try
                            ' Stays -1 unless the edited notification's ID is found in the
                            ' database; it then becomes the parent ID for serial rows inserted
                            ' below.
                            Dim NewNotICode As Long = -1
                            ''Get Notification data  
                            Dim NotifyAdp As SqlCeDataAdapter = ExemtionDatabase.getAdapter("Select * from Tbl_Exc_Notification")
                            Dim NotifyDs As New DataSet("Tbl_Exc_Notification")
                            ' FillSchema gives the table the source columns and primary key before
                            ' the rows are read.
                            NotifyAdp.FillSchema(NotifyDs, SchemaType.Source, "Tbl_Exc_Notification")
                            NotifyAdp.Fill(NotifyDs, "Tbl_Exc_Notification")
                            For Each dr As DataRow In SourceRow.NotTable.Rows
                                ' Only the first match is changed (Exit For); the notification
                                ' keeps its service and created time, only text, status and
                                ' modified time change.
                                For Each edr As DataRow In NotifyDs.Tables("Tbl_Exc_Notification").Select(String.Format("ID={0}  ", dr("ID"), ServiceID))
                                    NewNotICode = edr("ID")
                                    edr("Notification") = dr("Notification")
                                    edr("Status") = True
                                    edr("Modified") = Now
                                    Exit For
                                Next
                            Next
                            ' The builder attaches to the adapter and supplies the commands Update
                            ' runs, so it must exist before Update is called.
                            Dim ExcCommandBuilder As New SqlCeCommandBuilder(NotifyAdp)

                            ' Saved before the serial rows, so the notification change stays
                            ' stored even if the serial save below fails.
                            NotifyAdp.Update(NotifyDs, "Tbl_Exc_Notification")
                            ' Skips the serial save and the reload; the notification Update has
                            ' already run with no row changed.
                            If NewNotICode = -1 Then MessageBox.Show("ABNORMAL CASE [ID = -1] : Editing Notification may not found on database, aborting....", "ID = -1 Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : GoTo EndNot


                            ' Taken once; new serial rows get consecutive IDs from it, e.g. a next
                            ' ID of 10 with two rows added in the dialog gives 10 and 11.
                            Dim NewSlnoID As Long = ExemtionDatabase.getNextID("Tbl_Exc_Notification_SlNo")
                            '' do the same process with table Sl.No
                            Dim SerialAdp As SqlCeDataAdapter = ExemtionDatabase.getAdapter("Select * from Tbl_Exc_Notification_SlNo")
                            Dim SerialDs As New DataSet("Tbl_Exc_Notification_SlNo")
                            SerialAdp.FillSchema(SerialDs, SchemaType.Source, "Tbl_Exc_Notification_SlNo")
                            SerialAdp.Fill(SerialDs, "Tbl_Exc_Notification_SlNo")
                            'to add new or modify existing
                            For Each ProductSlNoRow As DataRow In SourceRow.SlNoTable.Rows
                                ' A null ID marks a row created in the dialog, possible only
                                ' because AllowDBNull was set on the clone above.
                                If IsDBNull(ProductSlNoRow("ID")) Then
                                    'add
                                    Dim dr As DataRow = SerialDs.Tables("Tbl_Exc_Notification_SlNo").NewRow
                                    dr("ID") = NewSlnoID
                                    dr("Exc_NotificationID") = NewNotICode
                                    dr("SerialNo") = ProductSlNoRow("SerialNo")
                                    dr("ExcemptPercent") = ProductSlNoRow("ExcemptPercent")
                                    dr("Status") = True
                                    dr("Created") = Now
                                    dr("Modified") = Now
                                    SerialDs.Tables("Tbl_Exc_Notification_SlNo").Rows.Add(dr)
                                    'incrementing for use
                                    NewSlnoID = NewSlnoID + 1
                                Else
                                    'modify
                                    For Each edr As DataRow In SerialDs.Tables("Tbl_Exc_Notification_SlNo").Select(String.Format("ID={0}  ", ProductSlNoRow("ID"), ServiceID))
                                        ' Every row matching the ID is changed; its notification
                                        ' link and created time are kept.
                                        edr.BeginEdit()
                                        edr("SerialNo") = ProductSlNoRow("SerialNo")
                                        edr("ExcemptPercent") = ProductSlNoRow("ExcemptPercent")
                                        edr("Status") = True
                                        edr("Modified") = Now
                                        edr.EndEdit()
                                    Next
                                End If
                            Next
                            Dim SerialCommandBuilder As New SqlCeCommandBuilder(SerialAdp)
                            SerialAdp.Update(SerialDs, "Tbl_Exc_Notification_SlNo")
                            ' Reloads all three tables and rebuilds the bindings so the grids show
                            ' the saved data; the new binding sources start from their own
                            ' positions, not the previous selection.
                            GenerteExcemptionDataset()
                        Catch exp As Exception
                            ' A save failure is only reported here, so the function still returns
                            ' True.
                            MessageBox.Show("Save Excment failed " + exp.Message)
                        End Try
EndNot:

                    End If
                End If
            End With
            End Using

#End Region
            Return True
        Catch exp As Exception
            MessageBox.Show("EditSelExcNotification " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds the connection from the exemption connection-string format and the database file
    ''' path; shows the message and returns False if construction throws.
    ''' </summary>
    Public Function CreateExcemptionDatabase() As Boolean
        Try
            ExemtionDatabase = New DortazaConnection(String.Format(EXCEMPTION_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName))
            Return True
        Catch exp As Exception
            MessageBox.Show("CreateExcemptionDatabase " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Replaces ExemtionDataset with a new object: the first Fill creates the dataset and the next
    ''' two add tables to it.
    ''' </summary>
    Public Function GenerteExcemptionDataset() As Boolean
        Try
            ExemtionDataset = ExemtionDatabase.Fill("SELECT Tbl_Service.* FROM Tbl_Service", "Tbl_Service")
            ExemtionDatabase.Fill(ExemtionDataset, "SELECT Tbl_Exc_Notification.* FROM Tbl_Exc_Notification", "Tbl_Exc_Notification")
            ExemtionDatabase.Fill(ExemtionDataset, "SELECT Tbl_Exc_Notification_SlNo.* FROM Tbl_Exc_Notification_SlNo", "Tbl_Exc_Notification_SlNo")

            ' The True argument creates constraints, so adding a relation throws if a child row
            ' refers to a missing parent, ending in the Catch; the relation names are the data
            ' members used by the binding sources and by EditSelExcNotification.
            ExemtionDataset.Relations.Add(New DataRelation("Exc_Notification_Service", ExemtionDataset.Tables("Tbl_Service").Columns("ID"), ExemtionDataset.Tables("Tbl_Exc_Notification").Columns("Service_ID"), True))
            ExemtionDataset.Relations.Add(New DataRelation("Exc_SerialNo_Exc_Notification", ExemtionDataset.Tables("Tbl_Exc_Notification").Columns("ID"), ExemtionDataset.Tables("Tbl_Exc_Notification_SlNo").Columns("Exc_NotificationID"), True))
            If ExemtionDataset.HasChanges() Then
                MessageBox.Show("Changed")
            End If
            ' Needed after every regeneration, since the old binding sources still point at the
            ' replaced dataset.
            AddExcemptionDatabindings()
            Return True
        Catch exp As Exception
            MessageBox.Show("GenerteExcemptionDataset " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    Public Function AddExcemptionDatabindings() As Boolean
        Try
            ' Each call creates new binding sources and rebinds the combo and grids to them below.
            ExcemptionBindSrc = New BindingSource()
            ExcemptionBindSrc.DataSource = ExemtionDataset
            ExcemptionBindSrc.DataMember = "Tbl_Service"

            NotifyBindingSource = New BindingSource
            NotifyBindingSource.DataSource = ExcemptionBindSrc
            ' Using the relation name as data member makes this list show only the notifications
            ' of the service current in ExcemptionBindSrc.
            NotifyBindingSource.DataMember = "Exc_Notification_Service"
            ' Hooked before the serial source is chained to it, so the position fix-up is in place
            ' before that source reads the current notification.
            FollowFirstNotification(NotifyBindingSource)

            SerialBindingSource = New BindingSource
            SerialBindingSource.DataSource = NotifyBindingSource
            ' Lists the serial rows of the notification current in NotifyBindingSource.
            SerialBindingSource.DataMember = "Exc_SerialNo_Exc_Notification"

            'TO SET SERVICES IN SVC LIST
            With cmbExcService
                .DisplayMember = "Service"
                .ValueMember = "ID"
                ' DisplayMember and ValueMember are set before DataSource, so the combo shows
                ' service names and SelectedValue returns the ID the edit and add methods read.
                .DataSource = ExcemptionBindSrc
            End With

            'LOAD NOTIFICATION
            With dgvExcNot
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DataSource = NotifyBindingSource
                ' Columns(2) exists only once DataSource has generated the columns; with fewer
                ' than three columns this throws into the Catch.
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End With

            'LOADS Serial No
            With dgvExcSlNo
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DataSource = SerialBindingSource
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End With

            Return True
        Catch exp As Exception
            MessageBox.Show("AddExcemptionDatabindings " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Mono's CurrencyManager keeps no position when a service's empty list of notifications is replaced
    ''' by one with rows, and the serial source chained to it then reads its current row and throws; the
    ''' first notification is made current before, as Windows Forms does.
    ''' </summary>
    Private Shared Sub FollowFirstNotification(ByVal Notifications As BindingSource)
        ' Acts only when no row is current and rows exist, so an empty list stays at -1 and an
        ' existing selection is not moved.
        AddHandler Notifications.CurrencyManager.MetaDataChanged, Sub() If Notifications.Position = -1 AndAlso Notifications.Count > 0 Then Notifications.Position = 0
    End Sub

    Private Sub btnExcNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcNew.Click
        AddNewExcNotification()
    End Sub
    Private Sub btnExcChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcChange.Click
        ' The Boolean result is not used; failures are already reported by message boxes inside
        ' the method.
        EditSelExcNotification()
    End Sub
    Private Sub btnExcDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcDelete.Click

    End Sub
#Region "Abatement methods"
    ''' <summary>
    ''' Same as CreateExcemptionDatabase, but with the abatement connection-string format and the
    ''' same database file path.
    ''' </summary>
    Public Function CreateAbatementDatabase() As Boolean
        '*** INITILISING ABATEMENT DATABASE ***
        Try
            AbatementDatabase = New DortazaConnection(String.Format(ABATEMENT_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName))
            Return True
        Catch exp As Exception
            MessageBox.Show("CreateAbatementDatabase " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
        '*** INITILISING ABATEMENT DATABASE ***
    End Function
    ''' <summary>
    ''' Same fill and relation steps as GenerteExcemptionDataset for the abatement tables, without
    ''' the pending-changes message.
    ''' </summary>
    Public Function GenerteAbatementDataset() As Boolean
        Try
            '*** FILLING ABATEMENT DATASET ***
            AbatementDataset = AbatementDatabase.Fill("SELECT Tbl_Service.* FROM Tbl_Service", "Tbl_Service")
            AbatementDatabase.Fill(AbatementDataset, "SELECT Tbl_Abt_Notification.* FROM Tbl_Abt_Notification", "Tbl_Abt_Notification")
            AbatementDatabase.Fill(AbatementDataset, "SELECT Tbl_Abt_Notification_SlNo.* FROM Tbl_Abt_Notification_SlNo", "Tbl_Abt_Notification_SlNo")

            AbatementDataset.Relations.Add(New DataRelation("Abt_Notification_Service", AbatementDataset.Tables("Tbl_Service").Columns("ID"), AbatementDataset.Tables("Tbl_Abt_Notification").Columns("Service_ID"), True))
            AbatementDataset.Relations.Add(New DataRelation("Abt_AbtSerialNo_Abt_Notification", AbatementDataset.Tables("Tbl_Abt_Notification").Columns("ID"), AbatementDataset.Tables("Tbl_Abt_Notification_SlNo").Columns("Abt_NotificationID"), True))
            '*** FILLING ABATEMENT DATASET ***

            '*** SET DATABINDINGS ***
            AddAbatementDatabindings()
            '*** SET DATABINDINGS ***
            Return True
        Catch exp As Exception
            MessageBox.Show("GenerteAbatementDataset " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the same service, notification and serial chain as AddExcemptionDatabindings for the
    ''' abatement controls.
    ''' </summary>
    Public Function AddAbatementDatabindings() As Boolean
        Try

            AbatementBindSrc = New BindingSource()
            AbatementBindSrc.DataSource = AbatementDataset
            AbatementBindSrc.DataMember = "Tbl_Service"

            AbtNotifyBindingSource = New BindingSource
            AbtNotifyBindingSource.DataSource = AbatementBindSrc
            AbtNotifyBindingSource.DataMember = "Abt_Notification_Service"
            FollowFirstNotification(AbtNotifyBindingSource)

            AbtSerialBindingSource = New BindingSource
            AbtSerialBindingSource.DataSource = AbtNotifyBindingSource
            AbtSerialBindingSource.DataMember = "Abt_AbtSerialNo_Abt_Notification"

            'TO SET SERVICES IN SVC LIST
            With cmbAbateService
                .DisplayMember = "Service"
                .ValueMember = "ID"
                .DataSource = AbatementBindSrc
            End With

            'LOAD NOTIFICATION
            With dgvAbateNot
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DataSource = AbtNotifyBindingSource
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End With

            'LOADS Serial No
            With dgvAbateSlNo
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DataSource = AbtSerialBindingSource
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End With


            Return True
        Catch exp As Exception
            MessageBox.Show("AddAbatementDatabindings " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Adds one notification with its serial rows under the service selected in cmbAbateService;
    ''' returns False only when no service is selected or an exception escapes the dialog handling.
    ''' </summary>
    Public Function AddNewAbtNotification() As Boolean
        Try
            If cmbAbateService.SelectedValue Is Nothing Then
                MessageBox.Show("Invalid service, Please select a service in service list.", "Service", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbAbateService.Focus()
                Return False
            End If

            'Add notification and sl.no row
            Using frmAdd As New frmAddNewNotification
            With frmAdd
                'Send datasource
                Dim SourceRow As New dortazaNotifications
                'Adding Notification data to source
                SourceRow.NotTable = AbatementDataset.Tables("Tbl_Abt_Notification").Clone
                SourceRow.NotTable.Constraints.Clear()
                ' One blank row is added to each cloned table so the dialog opens with a
                ' notification row and a serial row to fill in.
                Dim Currentrow As DataRow = SourceRow.NotTable.NewRow
                SourceRow.NotTable.Columns("ID").AllowDBNull = True
                SourceRow.NotTable.Rows.Add(Currentrow)

                'Adding serial no child data to source
                SourceRow.SlNoTable = AbatementDataset.Tables("Tbl_Abt_Notification_SlNo").Clone
                SourceRow.SlNoTable.Constraints.Clear()
                Dim CurrentChildRow As DataRow = SourceRow.SlNoTable.NewRow
                SourceRow.SlNoTable.Columns("ID").AllowDBNull = True
                SourceRow.SlNoTable.Rows.Add(CurrentChildRow)

                .SourceRow = SourceRow
                If .ShowDialog() = DialogResult.OK Then
                    If MessageBox.Show(String.Format("Are you sure to add new rows ??"), "Sure ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                        Try 'to save database updation

                            ' Read after confirmation, so the service selected at save time is
                            ' used.
                            Dim ServiceID As Long = cmbAbateService.SelectedValue

                            ' For example, a next ID of 7 here and of 20 for serials, with three
                            ' serial rows from the dialog, gives notification 7 and serial rows
                            ' 20, 21 and 22, each with Abt_NotificationID 7.
                            Dim NewNotICode As Long = AbatementDatabase.getNextID("Tbl_Abt_Notification")
                            ''Add Notification data  
                            Dim NotifyAdp As SqlCeDataAdapter = AbatementDatabase.getAdapter("Select * from Tbl_Abt_Notification")
                            Dim NotifyDs As New DataSet("Tbl_Abt_Notification")
                            NotifyAdp.FillSchema(NotifyDs, SchemaType.Source, "Tbl_Abt_Notification")
                            NotifyAdp.Fill(NotifyDs, "Tbl_Abt_Notification")
                            For Each dr As DataRow In SourceRow.NotTable.Rows
                                Dim newR As DataRow = NotifyDs.Tables("Tbl_Abt_Notification").NewRow
                                newR("ID") = NewNotICode
                                newR("Service_ID") = ServiceID
                                newR("Notification") = dr("Notification")
                                newR("Status") = True
                                newR("Created") = Now
                                newR("Modified") = Now
                                NotifyDs.Tables("Tbl_Abt_Notification").Rows.Add(newR)
                                ' Only the first row of NotTable becomes a notification.
                                Exit For
                            Next
                            Dim AbatementCommandBuilder As New SqlCeCommandBuilder(NotifyAdp)

                            ' Saved first so the notification exists before the serial rows that
                            ' refer to its ID.
                            NotifyAdp.Update(NotifyDs, "Tbl_Abt_Notification")

                            Dim NewSlnoID As Long = AbatementDatabase.getNextID("Tbl_Abt_Notification_SlNo")
                            '' do the same process with table Sl.No
                            Dim SerialAdp As SqlCeDataAdapter = AbatementDatabase.getAdapter("Select * from Tbl_Abt_Notification_SlNo")
                            Dim SerialDs As New DataSet("Tbl_Abt_Notification_SlNo")
                            SerialAdp.FillSchema(SerialDs, SchemaType.Source, "Tbl_Abt_Notification_SlNo")
                            SerialAdp.Fill(SerialDs, "Tbl_Abt_Notification_SlNo")
                            ' Every row left in SlNoTable is inserted as new; none is matched to
                            ' an existing row.
                            For Each drchild As DataRow In SourceRow.SlNoTable.Rows
                                Dim newS As DataRow = SerialDs.Tables("Tbl_Abt_Notification_SlNo").NewRow
                                newS("ID") = NewSlnoID
                                newS("Abt_NotificationID") = NewNotICode
                                newS("SerialNo") = drchild("SerialNo")
                                newS("AbatePercent") = drchild("AbatePercent")
                                newS("Status") = True
                                newS("Created") = Now
                                newS("Modified") = Now
                                SerialDs.Tables("Tbl_Abt_Notification_SlNo").Rows.Add(newS)
                                NewSlnoID += 1
                            Next
                            Dim SerialCommandBuilder As New SqlCeCommandBuilder(SerialAdp)
                            SerialAdp.Update(SerialDs, "Tbl_Abt_Notification_SlNo")

                            ' Reloads the abatement dataset and rebinds the controls so the new
                            ' rows appear.
                            GenerteAbatementDataset()
                        Catch exp As Exception
                            ' As in the edit method, this failure is only reported, so the
                            ' function still returns True.
                            MessageBox.Show("Save Abatement failed " + exp.Message)
                        End Try

                    End If
                End If
            End With
            End Using
            Return True
        Catch exp As Exception
            MessageBox.Show("AddNewAbtNotification " + exp.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

#End Region

End Class
