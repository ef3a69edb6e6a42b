' Imports notification lists from XML into a SQL Server Compact database file, exports them back
' to XML, and hands saved tables to a background worker. ButtonReplace_Click checks the chosen
' type and the XML file, and checks every service name against Tbl_Service. It then stages one row
' per input row and groups the staged rows by service and notification into new notification rows
' and serial-number rows, which command builders insert. The two export buttons write a
' three-column join (V1 service, V2 notification, V3 serial) under table "R", and btnFromXml reads
' such a file back by that table name. saveNEwExcemptions and RunBgWSaveExc pack a table, a log
' path and a connection string into one parameter object and start BgWSaveExc, which is created on
' first use.
Imports System.data
Imports System.data.sqlserverce
Imports EvsaTia.clsGlobals
Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

    Private Sub ButtonReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReplace.Click
        ' "SELECT" is the combo box's placeholder text, so it counts as no choice, just as an
        ' empty box does.
        If String.IsNullOrEmpty(ComboBoxNotType.Text) OrElse ComboBoxNotType.Text.Trim.Equals("SELECT") Then
            MessageBox.Show("Pleas select Type of notification")
            ComboBoxNotType.Focus()
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(TextBoxXMLFile.Text) = False Then
            MessageBox.Show("Xml file not exists, Please select an xml file.")
            TextBoxXMLFile.Focus()
            Exit Sub
        End If
        ' Only these two types go on to the import; any other text falls to the Else branch and
        ' the handler ends without doing anything.
        If ComboBoxNotType.Text.Equals("ABATEMENT") OrElse ComboBoxNotType.Text.Equals("EXCEMPTION") Then
            Dim ds As New DataSet

            Try
                ' ReadXml infers the tables from the file, so the columns read later (Service,
                ' Notification, SerialNo) must exist as elements in the first table.
                ds.ReadXml(TextBoxXMLFile.Text)
            Catch ex As Exception
                MessageBox.Show("Invalid xml file, " & ex.Message)
                Exit Sub
            End Try
            ' A well-formed XML file can still yield no tables, and the code below reads only
            ' Tables(0).
            If ds.Tables.Count = 0 Then
                MessageBox.Show("Invalid xml file, No table data in Xml file.")
                Exit Sub
            End If
            Dim errorMessage As String = ""
            Select Case ComboBoxNotType.Text
                Case "ABATEMENT"
                    ' A failed check stops the import before the database is opened or changed.
                    If ValidateNotTable("Abatement", ds.Tables(0), errorMessage) = False Then
                        MessageBox.Show("Error: " & errorMessage, "Error")
                        Exit Sub
                    End If
                Case "EXCEMPTION"
                    If ValidateNotTable("Excemption", ds.Tables(0), errorMessage) = False Then
                        MessageBox.Show("Error: " & errorMessage, "Error")
                        Exit Sub
                    End If
            End Select

            ' This is called before ExemtioNotificationnDatabase is first used below.
            CreateExcemptionNotificationDatabase()
            ' The whole service table is loaded once and searched in memory for each input row.
            Dim serviceDs As DataSet = ExemtioNotificationnDatabase.Fill("SELECT Tbl_Service.* FROM Tbl_Service", "Tbl_Service")
            If serviceDs.Tables.Count = 0 Then
                MessageBox.Show("Error: Invalid sdf no service table", "Error")
                Exit Sub
            End If


            Dim serviceError As Boolean = False
            ' Abort ends the import at once. Retry and Ignore both only set the flag, so the loop
            ' goes on and every missing service gets its own message before the exit below.
            For Each notrow As DataRow In ds.Tables(0).Rows
                Try
                    ' The service name is placed inside quotes in a DataTable filter, so a single
                    ' quote in it is doubled.
                    If serviceDs.Tables(0).Select(String.Format("Service='{0}'", notrow("Service").ToString.Replace("'", "''"))).Length = 0 Then
                        If MessageBox.Show(String.Format("Service <{0}> is not exists in sdf Service table", notrow("Service")), "Error", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Information, MessageBoxDefaultButton.Button3) = System.Windows.Forms.DialogResult.Abort Then
                            Exit Sub

                        Else
                            serviceError = True
                        End If
                    End If
                Catch ex As Exception
                    MessageBox.Show("Error on service check: " & ex.Message, "Error")
                    Exit Sub
                End Try
            Next
            If serviceError = True Then Exit Sub

            ' This query is only run so that its column layout can be cloned below; none of its
            ' rows are used.
            Dim querryAbt As String = "SELECT Tbl_Exc_Notification.ID, Tbl_Exc_Notification.Service_ID, Tbl_Exc_Notification.Notification, Tbl_Exc_Notification.Status, Tbl_Exc_Notification.Comment,  Tbl_Exc_Notification.Description, Tbl_Exc_Notification.Created, Tbl_Exc_Notification.Modified, Tbl_Exc_Notification_SlNo.ID AS SlNoID,   Tbl_Exc_Notification_SlNo.Exc_NotificationID, Tbl_Exc_Notification_SlNo.SerialNo, Tbl_Exc_Notification_SlNo.ExcemptPercent  FROM Tbl_Service INNER JOIN  Tbl_Exc_Notification ON Tbl_Service.ID = Tbl_Exc_Notification.Service_ID INNER JOIN  Tbl_Exc_Notification_SlNo ON Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID "

            Dim SlNoDs As DataSet = ExemtioNotificationnDatabase.Fill(querryAbt, "Tbl_Exc_NotificationAndSlNo")

            ' Clone keeps the columns but no rows. Constraints are cleared so that no key carried
            ' over with the schema can reject the staged rows.
            Dim dataTable1 As DataTable = SlNoDs.Tables(0).Copy.Clone
            Dim SlNoRow As DataRow = Nothing
            dataTable1.Constraints.Clear()
            ' In the staging loop excID is only a running row number; it is reset from the
            ' database before the grouping pass.
            Dim excID As Int64 = 0
            Dim slNoID As Int64 = 0
            For Each dtrRow As DataRow In ds.Tables(0).Rows
                Try
                    ' The service lookup is repeated so that its ID and name can be copied. Here a
                    ' miss ends the import whatever button is pressed.
                    Dim dtrSerRow() As DataRow = serviceDs.Tables(0).Select(String.Format("Service='{0}'", dtrRow("Service").ToString.Replace("'", "''")))
                    If dtrSerRow.Length = 0 Then
                        MessageBox.Show(String.Format("Service <{0}> is not exists in sdf Service table", dtrRow("Service")), "Error", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Information, MessageBoxDefaultButton.Button3)
                        Exit Sub
                    End If
                    ' Each staged row holds the service ID, notification and serial number, in the
                    ' joined query's shape. The percent is always 0, and the description is the
                    ' service name.
                    SlNoRow = dataTable1.NewRow
                    With SlNoRow
                        excID += 1
                        .Item("ID") = excID
                        .Item("Service_ID") = dtrSerRow(0)("ID")
                        .Item("Notification") = dtrRow("Notification")
                        .Item("Exc_NotificationID") = excID
                        .Item("SerialNo") = dtrRow("SerialNo")
                        .Item("ExcemptPercent") = 0.0F
                        .Item("Status") = True
                        .Item("Comment") = ""
                        .Item("Description") = dtrSerRow(0)("Service")
                        .Item("Created") = Now
                        .Item("Modified") = Now
                        .Item("SlNoID") = excID
                    End With
                    dataTable1.Rows.Add(SlNoRow)
                Catch ex As Exception
                    MessageBox.Show("Error on service check: " & ex.Message, "Error")
                    Exit Sub
                End Try
            Next

            ' The chosen type names the tables read and written: Tbl_Abt_... for ABATEMENT, Tbl_Exc_...
            ' for EXCEMPTION. The in-memory tables below keep their Exc names whichever is chosen.
            Dim notKind As String = If(ComboBoxNotType.Text.Equals("ABATEMENT"), "Abt", "Exc")
            ' Both adapters select whole tables; only the rows added below are new, so Update
            ' inserts just those and leaves the loaded rows unchanged.
            Dim ExcNotfyAdapter As SqlCeDataAdapter = ExemtioNotificationnDatabase.getAdapter("Select * from Tbl_" & notKind & "_Notification")
            Dim ExcNotfyDS As New DataSet("Tbl_Exc_Notification")
            ' FillSchema runs before Fill so that the DataTable gets the source's key and column
            ' details, which SqlCeCommandBuilder needs to build its INSERT command.
            ExcNotfyAdapter.FillSchema(ExcNotfyDS, SchemaType.Source, "Tbl_Exc_Notification")
            ExcNotfyAdapter.Fill(ExcNotfyDS, "Tbl_Exc_Notification")


            ' These start at 0 and "" so that the first sorted row opens a group, unless its
            ' service ID is 0 and its notification is empty.
            Dim curSrServId As Object = 0
            Dim curUomNotf As Object = ""

            Dim excSlNotifyAdapter As SqlCeDataAdapter = ExemtioNotificationnDatabase.getAdapter("Select * from Tbl_" & notKind & "_Notification_SlNo")
            Dim excSlNotifyDS As New DataSet("Tbl_Exc_Notification_SlNo")
            excSlNotifyAdapter.FillSchema(excSlNotifyDS, SchemaType.Source, "Tbl_Exc_Notification_SlNo")
            excSlNotifyAdapter.Fill(excSlNotifyDS, "Tbl_Exc_Notification_SlNo")

            ' IDs for the grouping pass follow the highest stored ID of each table. They are set here
            ' by counters, not generated by the database.
            excID = ExemtioNotificationnDatabase.getNextID("Tbl_" & notKind & "_Notification") - 1
            slNoID = ExemtioNotificationnDatabase.getNextID("Tbl_" & notKind & "_Notification_SlNo") - 1
            ' Rows are sorted so each service and notification pair sits together; a new
            ' notification row is made whenever the pair changes. For example, on empty tables (S1,N1,a),
            ' (S1,N1,b), (S1,N2,c) give notification IDs 1 and 2, and serial rows 1, 2, 3 pointing
            ' at 1, 1, 2.
            For Each DRow As DataRow In dataTable1.Select("", "Service_ID ASC, Notification ASC")
                ' Both sides are Objects, so the comparison is made at run time on the stored
                ' values. A change in either value starts a new notification row.
                If curSrServId <> DRow.Item("Service_ID") OrElse curUomNotf <> DRow.Item("Notification") Then

                    curSrServId = DRow("Service_ID")
                    curUomNotf = DRow("Notification")

                    Dim newDr As DataRow = ExcNotfyDS.Tables("Tbl_Exc_Notification").NewRow
                    With newDr
                        excID += 1
                        .Item("ID") = excID
                        .Item("Service_ID") = DRow("Service_ID")
                        .Item("Notification") = DRow("Notification")
                        .Item("Status") = True
                        .Item("Comment") = ""
                        .Item("Description") = DRow("Description")
                        .Item("Created") = Now
                        .Item("Modified") = Now
                    End With
                    ExcNotfyDS.Tables("Tbl_Exc_Notification").Rows.Add(newDr)

                End If
                ' Every staged row becomes one serial row, linked to the most recently created
                ' notification ID.
                Dim SlNONewDr As DataRow = excSlNotifyDS.Tables("Tbl_Exc_Notification_SlNo").NewRow
                With SlNONewDr
                    slNoID += 1
                    .Item("ID") = slNoID
                    .Item(notKind & "_NotificationID") = excID
                    .Item("SerialNo") = DRow("SerialNo")
                    .Item(If(notKind = "Abt", "AbatePercent", "ExcemptPercent")) = 0.0F
                    .Item("Status") = True
                    ' The serial row's Comment holds the notification text, and its Description
                    ' holds the service name taken from the staged row.
                    .Item("Comment") = DRow("Notification")
                    .Item("Description") = DRow("Description")
                    .Item("Created") = Now
                    .Item("Modified") = Now
                End With
                excSlNotifyDS.Tables("Tbl_Exc_Notification_SlNo").Rows.Add(SlNONewDr)

            Next

            ' Creating the builder on the adapter is what supplies the INSERT command that Update
            ' runs. The serial table is written before the notification table.
            Dim cbuilderSlNO As New SqlCeCommandBuilder(excSlNotifyAdapter)
            excSlNotifyAdapter.Update(excSlNotifyDS, "Tbl_Exc_Notification_SlNo")


            Dim cBuiler As New SqlCeCommandBuilder(ExcNotfyAdapter)
            ExcNotfyAdapter.Update(ExcNotfyDS, "Tbl_Exc_Notification")

            Exit Sub

        Else
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Inserts notification and serial rows with direct parameterized commands on its own
    ''' connection, grouping them the same way as the replace import.
    ''' </summary>
    Private Sub SaveExcemptionNotAndSlno()
        Dim ds As New DataSet
        Dim Connection As New SqlCeConnection
        If Not Connection.State = ConnectionState.Closed Then Connection.Close()
        ' The connection string is a format string whose {0} receives the full path of the
        ' database file.
        Connection.ConnectionString = String.Format(EXCEMPTION_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName)
        Connection.Open()
        Dim insertCommand As New SqlCeCommand
        ' Each command is prepared once with typed parameters; each row only sets new values and
        ' executes again.
        With insertCommand
            .CommandText = "INSERT INTO Tbl_Exc_Notification  (ID, Service_ID, Notification, Status, Comment, Description, Created, Modified) " & _
                " VALUES (@ID,@Service_ID,@Notification,@Status,@Comment,@Description,@Created,@Modified)  "
            .Parameters.Add("@ID", SqlDbType.BigInt)
            .Parameters.Add("@Service_ID", SqlDbType.BigInt)
            .Parameters.Add("@Notification", SqlDbType.NVarChar)
            .Parameters.Add("@Status", SqlDbType.Bit)
            .Parameters.Add("@Comment", SqlDbType.NVarChar)
            .Parameters.Add("@Description", SqlDbType.NVarChar)
            .Parameters.Add("@Created", SqlDbType.DateTime)
            .Parameters.Add("@Modified", SqlDbType.DateTime)
            .Connection = Connection
        End With

        Dim insertCommandSLNO As New SqlCeCommand
        With insertCommandSLNO
            .CommandText = "INSERT INTO Tbl_Exc_Notification_SlNo  (ID, Exc_NotificationID, SerialNo, ExcemptPercent, Status, Comment, Description, Created, Modified) " & _
                " VALUES (@ID,@Exc_NotificationID,@SerialNo,@ExcemptPercent,@Status,@Comment,@Description,@Created,@Modified) "
            .Parameters.Add("@ID", SqlDbType.BigInt)
            .Parameters.Add("@Exc_NotificationID", SqlDbType.BigInt)
            .Parameters.Add("@SerialNo", SqlDbType.NVarChar)
            .Parameters.Add("@ExcemptPercent", SqlDbType.Decimal)
            .Parameters.Add("@Status", SqlDbType.Bit)
            .Parameters.Add("@Comment", SqlDbType.NVarChar)
            .Parameters.Add("@Description", SqlDbType.NVarChar)
            .Parameters.Add("@Created", SqlDbType.DateTime)
            .Parameters.Add("@Modified", SqlDbType.DateTime)
            .Connection = Connection
        End With


        Dim curSrServId As Object = 0
        Dim curUomNotf As Object = ""

        Dim dataTable1 As DataTable = ds.Tables("Tbl_Exc_NotificationAndSlNo")
        ' Unlike the replace import, IDs here start from 1 instead of following the highest stored
        ' ID.
        Dim excID As Int64 = 0
        Dim slNoID As Int64 = 0
        ' Sorting by service and notification keeps each pair together, so one notification insert
        ' is followed by inserts for all of its serial rows.
        For Each DRow As DataRow In dataTable1.Select("", "Service_ID ASC, Notification ASC")
            If curSrServId <> DRow.Item("Service_ID") OrElse curUomNotf <> DRow.Item("Notification") Then

                curSrServId = DRow("Service_ID")
                curUomNotf = DRow("Notification")
                With insertCommand
                    excID += 1
                    .Parameters("@ID").Value = excID
                    .Parameters("@Service_ID").Value = curSrServId
                    .Parameters("@Notification").Value = curUomNotf
                    .Parameters("@Status").Value = True
                    .Parameters("@Comment").Value = ""
                    .Parameters("@Description").Value = ""
                    .Parameters("@Created").Value = Now
                    .Parameters("@Modified").Value = Now
                    .ExecuteNonQuery()
                End With
            End If
            ' Each row inserts one serial record pointing at the notification ID created most
            ' recently.
            With insertCommandSLNO
                slNoID += 1
                .Parameters("@ID").Value = slNoID
                .Parameters("@Exc_NotificationID").Value = excID
                .Parameters("@SerialNo").Value = DRow("SerialNo")
                .Parameters("@ExcemptPercent").Value = 0
                .Parameters("@Status").Value = True
                .Parameters("@Comment").Value = ""
                .Parameters("@Description").Value = ""
                .Parameters("@Created").Value = Now
                .Parameters("@Modified").Value = Now
                .ExecuteNonQuery()
            End With

            If DRow("Notification") <> curUomNotf Then
                MessageBox.Show("Mismatch " & curUomNotf & " <> " & DRow("Notification"))
            End If

        Next
        ' The connection is closed here after the loop.
        Connection.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MessageBox.Show("Exiting") Then
            GoTo searchItem
        End If

        Exit Sub
' The label comes straight before End Sub, so both the GoTo and the Exit Sub end the handler.
searchItem:
    End Sub

    Private Sub btnAbateAcesStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbateAcesStyle.Click
        Try
            ' The connection string is a format string; {0} receives the database file's full path.
            Dim abatementDb As New DortazaConnection(String.Format(ABATEMENT_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName))

            ' The columns are renamed V1 to V3 and the table is named "R", which is the table name
            ' btnFromXml passes on when such a file is read back.
            Dim sds As DataSet = abatementDb.Fill("SELECT Tbl_Service.Service as V1, Tbl_Abt_Notification.Notification As V2, Tbl_Abt_Notification_SlNo.SerialNo As V3 FROM Tbl_Service INNER JOIN Tbl_Abt_Notification ON Tbl_Service.ID = Tbl_Abt_Notification.Service_ID INNER JOIN Tbl_Abt_Notification_SlNo ON Tbl_Abt_Notification.ID = Tbl_Abt_Notification_SlNo.Abt_NotificationID ORDER BY Tbl_Service.Service, Tbl_Abt_Notification.Notification", "R")
            ' DataSetName becomes the root element of the written XML.
            sds.DataSetName = "Root"
            With New FolderBrowserDialog()
                .ShowNewFolderButton = True
                If .ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    ' The name is built from the chosen folder, the date and the time, with
                    ' two-digit parts joined by ";". For example, a time of 9:05:07 ends the name
                    ' with "@09;05;07.xml".
                    Dim fn As String = String.Format("{3}\Abatements {0};{1};{2} @{4};{5};{6}.xml", Now.Year, Now.Month.ToString.PadLeft(2, "0"c), Now.Day.ToString.PadLeft(2, "0"c), .SelectedPath, Now.Hour.ToString().PadLeft(2, "0"c), Now.Minute.ToString.PadLeft(2, "0"), Now.Second.ToString.PadLeft(2, "0"))
                    ' Only Yes writes the file; No and Cancel skip the write.
                    If MsgBox("Are you sure ! " & vbCrLf & fn, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                        sds.WriteXml(fn)
                    End If
                End If
            End With
            ' This message appears after the dialog whether or not a file was written; only an
            ' exception reaches the error message.
            MsgBox("Success !")
        Catch ex As Exception
            MsgBox("Error !" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub btnExcempAcesStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcempAcesStyle.Click
        Try
            Dim abatementDb As New DortazaConnection(String.Format(ABATEMENT_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName))

            ' Same export as the abatement button, read from the Exc notification and serial
            ' tables, with the same "R" table, "Root" name and file-name pattern.
            Dim sds As DataSet = abatementDb.Fill("SELECT Tbl_Service.Service As V1, Tbl_Exc_Notification.Notification As V2, Tbl_Exc_Notification_SlNo.SerialNo As V3 FROM Tbl_Service INNER JOIN Tbl_Exc_Notification ON Tbl_Service.ID = Tbl_Exc_Notification.Service_ID INNER JOIN Tbl_Exc_Notification_SlNo ON Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID ORDER BY Tbl_Service.Service, Tbl_Exc_Notification.Notification", "R")
            sds.DataSetName = "Root"
            With New FolderBrowserDialog()
                .ShowNewFolderButton = True
                If .ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    Dim fn As String = String.Format("{3}\Excemptions {0};{1};{2} @{4};{5};{6}.xml", Now.Year, Now.Month.ToString.PadLeft(2, "0"c), Now.Day.ToString.PadLeft(2, "0"c), .SelectedPath, Now.Hour.ToString().PadLeft(2, "0"c), Now.Minute.ToString.PadLeft(2, "0"), Now.Second.ToString.PadLeft(2, "0"))
                    If MsgBox("Are you sure ! " & vbCrLf & fn, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                        sds.WriteXml(fn)
                    End If
                End If
            End With
            MsgBox("Success !")
        Catch ex As Exception
            MsgBox("Error !" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub btnAbtComparer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbtComparer.Click
        ' ShowDialog with the form as owner blocks here until the comparer form is closed.
        frmAbtComparer.ShowDialog(Me)

    End Sub

    Private Sub btnFromXml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFromXml.Click
        With New OpenFileDialog
            Dim funtyDs As New DataSet
            ' Open Dialog Box, If user Pressed OK Then Save
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Try
                    ' A file that cannot be parsed is reported, and nothing is saved.
                    funtyDs.ReadXml(.FileName)
                Catch ex As Exception
                    MessageBox.Show("Invalid xml file, " & ex.Message)
                    Exit Sub
                End Try
                ' The table name "R" matches what the two export buttons write, so their files can
                ' be loaded here.
                saveNEwAbatements(funtyDs, "R")
            End If

        End With
    End Sub

    ''' <summary>
    ''' Returns True as soon as the work has been handed to RunBgWSaveExc, not when the save
    ''' finishes. False means an exception happened while setting up the parameters.
    ''' </summary>
    Private Function saveNEwExcemptions(ByVal Ds As DataSet, ByVal tblName As String) As Boolean
        Try
            Dim vParam As New clsDataUpdator.clsBgWSaveExcParam
            ' "HH" is the 24-hour clock, so 9 AM and 9 PM give 09 and 21 in the log name.
            vParam.LogFileName = String.Format("{1}\Excemptions {0}.txt", Now.ToString("dd MMM yyyy @ HH mm ss"), DatabaseFolder)

            ' The table is looked up by name in the given DataSet and is passed on without being
            ' checked here.
            vParam.ExcTable = Ds.Tables(tblName)
            vParam.DestCnStr = String.Format(ABATEMENT_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName)
            RunBgWSaveExc(vParam)

            Return True
        Catch ex As Exception
            ' The exception's message is shown only when a debugger is attached; otherwise the
            ' only sign of failure is the False result.
            If Debugger.IsAttached Then
                MessageBox.Show("Src: save New Abatements" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Starts BgWSaveExc with the parameter object, creating the worker on first use.
    ''' </summary>
    Private Sub RunBgWSaveExc(ByVal vParam As clsDataUpdator.clsBgWSaveExcParam)
        If BgWSaveExc Is Nothing Then
            InitializeBgWSaveExc()
        End If
        ' BackgroundWorker throws if RunWorkerAsync is called while it is still running, so a busy
        ' worker leads to a message instead. Either button only closes the message, and the
        ' request is dropped.
        If BgWSaveExc.IsBusy Then
            MessageBox.Show("Working,.. don't operate now.", "Busy", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Else
            BgWSaveExc.RunWorkerAsync(vParam)
        End If
    End Sub

End Class
