' Edits the selected abatement notification and its serial-number rows, and compares an XML file
' against the exemption notification data. The edit copies the bound notification row and its
' child rows into detached tables and hands them to a dialog. After the user confirms, it reloads
' both database tables in full, writes the edited values back through command-builder adapters,
' and rebuilds the abatement dataset. The XML check reads the file's first table and queries
' service, notification and serial number from the database. A background worker then collects the
' XML rows with no matching database row into the shared DiffTbl, reports progress to a label and
' binds the result to a grid.
Imports System.Data.SqlServerCe
Imports EvsaTia.clsGlobals
Partial Public Class frmDataEntry
    Inherits System.Windows.Forms.Form

#Region " Add New Abatement Service Notification "
    ''' <summary>
    ''' Returns False only when no service or notification is selected, or when an exception escapes
    ''' to the outer handler. A cancelled dialog, a declined confirmation or a failed save still
    ''' return True, because the inner handler only shows a message.
    ''' </summary>
    Public Function EditSelAbtNotification() As Boolean
        Dim m As Long
        Try
            If cmbAbateService.SelectedValue Is Nothing Then
                MessageBox.Show("Invalid service, Please select a service in service list.", "Service", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbAbateService.Focus()
                Return False
            End If
            m = cmbAbateService.SelectedValue
            If AbtNotifyBindingSource.Current Is Nothing Then
                MessageBox.Show("Invalid notification, Please select a notification in notification grid.", "Notification", MessageBoxButtons.OK, MessageBoxIcon.Error)
                dgvAbateNot.Focus()
                Return False
            End If

            Using frm As New frmAddNewNotification
            With frm
                Dim dortazaNot As New dortazaNotifications
                ' Clone copies the table's schema but not its rows. Clearing constraints and
                ' allowing a null ID lets the dialog add serial rows that have no ID yet; those
                ' rows are inserted as new records later.
                dortazaNot.NotTable = AbatementDataset.Tables("Tbl_Abt_Notification").Clone
                dortazaNot.NotTable.Constraints.Clear()
                dortazaNot.NotTable.Columns("ID").AllowDBNull = True
                dortazaNot.NotTable.Rows.Add(CType(AbtNotifyBindingSource.Current, DataRowView).Row.ItemArray)
                dortazaNot.SlNoTable = AbatementDataset.Tables("Tbl_Abt_Notification_SlNo").Clone
                dortazaNot.SlNoTable.Constraints.Clear()
                dortazaNot.SlNoTable.Columns("ID").AllowDBNull = True
                ' The child serial-number rows are found through the dataset relation and copied
                ' by value, so the bound dataset is untouched until it is regenerated after the
                ' save.
                Dim sldrs() As DataRow = CType(AbtNotifyBindingSource.Current, DataRowView).Row.GetChildRows("Abt_AbtSerialNo_Abt_Notification")
                For i As Integer = 0 To sldrs.Length - 1
                    Dim r As DataRow = sldrs(i)
                    dortazaNot.SlNoTable.Rows.Add(r.ItemArray)
                Next
                .SourceRow = dortazaNot
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    If MessageBox.Show(String.Format("Are you sure to EDIT Notification and Serlial No rows ??"), "Sure ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Try
                            Dim idnt As Long = -1
                            Dim nda As SqlCeDataAdapter = AbatementDatabase.getAdapter("Select * from Tbl_Abt_Notification")
                            Dim nds As New DataSet("Tbl_Abt_Notification")
                            ' FillSchema loads the table's key information before Fill, so Select
                            ' can find rows by ID and the command builder can produce UPDATE
                            ' commands for them.
                            nda.FillSchema(nds, SchemaType.Source, "Tbl_Abt_Notification")
                            nda.Fill(nds, "Tbl_Abt_Notification")
                            For Each dnr As DataRow In dortazaNot.NotTable.Rows
                                ' Only the first database row with a matching ID is edited,
                                ' because of Exit For. Its ID is kept in idnt so that serial rows
                                ' can be linked to it.
                                Dim tdnrs As DataRow() = nds.Tables("Tbl_Abt_Notification").Select(String.Format("ID={0}  ", dnr("ID"), m))
                                For i As Integer = 0 To tdnrs.Length - 1
                                    Dim r As DataRow = tdnrs(i)
                                    idnt = r("ID")
                                    r("Notification") = dnr("Notification")
                                    r("Status") = True
                                    r("Modified") = Now()
                                    Exit For
                                Next
                            Next
                            ' The builder is never used directly; creating it attaches generated
                            ' insert, update and delete commands to the adapter, and Update needs
                            ' those commands.
                            Dim nacb As New SqlCeCommandBuilder(nda)
                            nda.Update(nds, "Tbl_Abt_Notification")

                            ' An idnt still at -1 means no edited notification ID was found in the
                            ' database. The serial-number save and the dataset rebuild are then
                            ' skipped.
                            If idnt = -1 Then
                                MessageBox.Show("ABNORMAL CASE [ID = -1] : Editing Notification may not found on database, aborting....", "ID = -1 Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Try
                            End If

                            ' The next ID is fetched once and then counted up locally. For
                            ' example, if it returns 50, two new serial rows get IDs 50 and 51.
                            Dim snoid As Long = AbatementDatabase.getNextID("Tbl_Abt_Notification_SlNo")
                            Dim slda As SqlCeDataAdapter = AbatementDatabase.getAdapter("Select * from Tbl_Abt_Notification_SlNo")
                            Dim slds As New DataSet("Tbl_Abt_Notification_SlNo")
                            slda.FillSchema(slds, SchemaType.Source, "Tbl_Abt_Notification_SlNo")
                            slda.Fill(slds, "Tbl_Abt_Notification_SlNo")
                            For Each drsl As DataRow In dortazaNot.SlNoTable.Rows
                                ' A null ID marks a serial row added in the dialog, and that row
                                ' is inserted. A row with an ID updates every database row whose
                                ' ID matches it.
                                If IsDBNull(drsl("ID")) Then
                                    Dim nsl As DataRow = slds.Tables("Tbl_Abt_Notification_SlNo").NewRow
                                    nsl("ID") = snoid
                                    nsl("Abt_NotificationID") = idnt
                                    nsl("SerialNo") = drsl("SerialNo")
                                    nsl("AbatePercent") = drsl("AbatePercent")
                                    nsl("Status") = True
                                    nsl("Created") = Now()
                                    nsl("Modified") = Now()
                                    slds.Tables("Tbl_Abt_Notification_SlNo").Rows.Add(nsl)
                                    snoid += 1
                                Else
                                    Dim tsldrs() As DataRow = slds.Tables("Tbl_Abt_Notification_SlNo").Select(String.Format("ID={0}  ", drsl("ID"), m))
                                    For i As Integer = 0 To tsldrs.Length - 1
                                        Dim r As DataRow = tsldrs(i)
                                        r.BeginEdit()
                                        r("SerialNo") = drsl("SerialNo")
                                        r("AbatePercent") = drsl("AbatePercent")
                                        r("Status") = True
                                        r("Modified") = Now()
                                        r.EndEdit()
                                    Next i
                                End If
                            Next
                            Dim scb As New SqlCeCommandBuilder(slda)
                            slda.Update(slds, "Tbl_Abt_Notification_SlNo")

                            ' Reloads the form's abatement dataset, so the grids show the saved
                            ' values.
                            Call GenerteAbatementDataset()

                        Catch ex As Exception
                            MessageBox.Show("Save Abatement failed " & ex.Message)
                        End Try
                    End If
                End If
            End With
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show("EditSelAbtNotification " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
#End Region

    Private Sub btnAddAbate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAbate.Click
        AddNewAbtNotification()
    End Sub

    Private Sub btnChangeAbate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeAbate.Click
        EditSelAbtNotification()
    End Sub

    Private Sub btnDeleteAbate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAbate.Click

    End Sub
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' Only stores the chosen path; the file is read when the Show New check box is ticked.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        OpenFileDialog1.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                txtXmlFile.Text = OpenFileDialog1.FileName
            Catch ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
            Finally
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Wraps a name in square brackets so it can be used as a column alias. Any closing bracket is
    ''' doubled, so "a]b" becomes "[a]]b]".
    ''' </summary>
    Private Shared Function QuoteSqlName(ByVal name As String) As String
        Return "[" & name.Replace("]", "]]") & "]"
    End Function

    Private Sub chkShowNew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowNew.CheckedChanged
        ' Unticking the box only hides the grid and leaves DiffTbl and any running worker as they
        ' are.
        If chkShowNew.Checked Then
            If Not My.Computer.FileSystem.FileExists(txtXmlFile.Text) Then
                MessageBox.Show("Please specify the Xml file name above !", "Invalid", MessageBoxButtons.OK)
            Else
                Dim CurntXmlDataSet As New DataSet
                Try
                    CurntXmlDataSet.ReadXml(txtXmlFile.Text)
                Catch ex As Exception
                    MessageBox.Show("Xml file reading failed !", "Invalid", MessageBoxButtons.OK)
                    Return
                End Try
                If CurntXmlDataSet.Tables.Count = 0 Then
                    MessageBox.Show("Xml file does not contain a table !", "Invalid", MessageBoxButtons.OK)
                    Return
                Else
                    If ExcemptionXmlDatabase Is Nothing Then
                        ExcemptionXmlDatabase = New DortazaConnection(String.Format(ABATEMENT_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName))
                    End If
                    ' The three joined columns are aliased with the names of the XML table's first
                    ' three columns. The database result then lines up with the XML data by
                    ' position, which the worker's comparison relies on.
                    Dim sql As String = String.Format("SELECT Tbl_Service.Service AS {0}, Tbl_Exc_Notification.Notification AS {1}, Tbl_Exc_Notification_SlNo.SerialNo AS {2}", _
                        QuoteSqlName(CurntXmlDataSet.Tables(0).Columns(0).ColumnName), _
                        QuoteSqlName(CurntXmlDataSet.Tables(0).Columns(1).ColumnName), _
                        QuoteSqlName(CurntXmlDataSet.Tables(0).Columns(2).ColumnName))
                    sql &= " FROM  Tbl_Exc_Notification INNER JOIN "
                    sql &= " Tbl_Exc_Notification_SlNo ON Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID INNER JOIN "
                    sql &= " Tbl_Service ON Tbl_Exc_Notification.Service_ID = Tbl_Service.ID "
                    ' The database result is filled under the XML table's name and copied, so the
                    ' worker gets a dataset of its own.
                    Dim ExcemptionXmlDtset As DataSet = ExcemptionXmlDatabase.Fill(sql, CurntXmlDataSet.Tables(0).TableName).Copy
                    ' DiffTbl gets the XML table's columns and no rows, so rows copied from the
                    ' XML by ItemArray fit it.
                    DiffTbl = CurntXmlDataSet.Tables(0).Clone
                    ' Handlers are detached from the previous worker before a new one replaces it,
                    ' so events from the old worker no longer reach this form.
                    If Not bw Is Nothing Then
                        RemoveHandler bw.DoWork, AddressOf bw_DoWork
                        RemoveHandler bw.ProgressChanged, AddressOf bw_ProgressChanged
                        RemoveHandler bw.RunWorkerCompleted, AddressOf bw_RunWorkerCompleted
                    End If
                    bw = New System.ComponentModel.BackgroundWorker
                    bw.WorkerSupportsCancellation = True
                    bw.WorkerReportsProgress = True
                    AddHandler bw.DoWork, AddressOf bw_DoWork
                    AddHandler bw.ProgressChanged, AddressOf bw_ProgressChanged
                    AddHandler bw.RunWorkerCompleted, AddressOf bw_RunWorkerCompleted
                    Dim Arg As New xmlBwParameter
                    Arg.XmlDset = CurntXmlDataSet
                    Arg.DbaseDset = ExcemptionXmlDtset
                    Arg.DiffTbl = DiffTbl
                    ' The worker's completion handler binds DiffTbl, and the grid is shown
                    ' straight away, before the comparison finishes.
                    bw.RunWorkerAsync(Arg)
                    DataGridViewXml.Visible = True
                End If
            End If
        Else
            DataGridViewXml.Visible = False
        End If
    End Sub

    Private Sub bw_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim Arg As xmlBwParameter = CType(e.Argument, xmlBwParameter)
        Dim tfl As Integer = 0 ' records processed
        Dim tnr As Integer = 0 ' No of rows

        ' tnr is only used inside the loop, which runs only when there is at least one row, so the
        ' percentage never divides by zero.
        tnr = Arg.XmlDset.Tables(0).Rows.Count
        For Each dr As DataRow In Arg.XmlDset.Tables(0).Rows
            Dim tdr As DataRow = dr
            ' Counts the database rows whose first three columns all equal the XML row's. An XML
            ' row with no match is copied into DiffTbl.
            Dim tc As Integer = (From sdr In Arg.DbaseDset.Tables(0).Rows _
                Where sdr.Item(0) = tdr.Item(0) AndAlso _
                sdr.Item(1) = tdr.Item(1) AndAlso _
                sdr.Item(2) = tdr.Item(2)).Count
            If tc = 0 Then
                Arg.DiffTbl.Rows.Add(tdr.ItemArray)
            End If
            tfl += 1
            ' Progress is the share of XML rows processed. With 3 rows it reports 33, 67 and 100,
            ' since CInt rounds 66.67 up.
            worker.ReportProgress(CInt(tfl * 100 / tnr))
        Next
    End Sub
    ''' <summary>
    ''' Setting the value stores it and also writes it to the progress label, so every status
    ''' message goes through this property.
    ''' </summary>
    Public Property tbProgress As String
        Get
            Return Me.__tbProgress
        End Get
        Set(ByVal Value As String)
            Me.__tbProgress = Value
            LabelXmlProgrss.Text = Me.__tbProgress
        End Set
    End Property

    Private Sub bw_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        ' BackgroundWorker raises this event on the form's thread, so the label can be updated
        ' here.
        Me.tbProgress = e.ProgressPercentage.ToString & "%"
    End Sub

    Private Sub bw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The grid is unbound before its rows are cleared, because Rows.Clear cannot be used on a
        ' grid bound to a data source.
        DataGridViewXml.DataSource = Nothing
        DataGridViewXml.Rows.Clear()

        If e.Cancelled Then
            tbProgress = "Canceled!"
        ElseIf Not (e.Error Is Nothing) Then
            tbProgress = "Error: " & e.Error.Message
        Else
            ' The worker has filled DiffTbl by now; it holds only the XML rows that were not found
            ' in the database.
            DataGridViewXml.DataSource = DiffTbl
            tbProgress = "Done!"
        End If
    End Sub
    Public Function CreateExcemptionNotificationDatabase() As Boolean
        Try
            ' Builds the exemption connection from the exemption connection string and the
            ' database file path. A failed connection shows a message and returns False.
            ExemtioNotificationnDatabase = New DortazaConnection(String.Format(EXCEMPTION_CONNECTION_STRING, DatabaseFolder + "\" + SdfFileName))
            Return True
        Catch ex As Exception
            MessageBox.Show("CreateExcemptionNotificationDatabase " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Does the same as the XML Browse button but puts the chosen path in the second XML file text
    ''' box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        OpenFileDialog1.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                TextBoxXMLFile.Text = OpenFileDialog1.FileName
            Catch ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
            Finally
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The argument of the Show New Items worker: the XML rows, the database rows and the table
    ''' that collects the XML rows not found in the database.
    ''' </summary>
    Private Class xmlBwParameter
        Public XmlDset As DataSet
        Public DbaseDset As DataSet
        Public DiffTbl As DataTable
    End Class
End Class
