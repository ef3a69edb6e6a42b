' Imports abatement and exemption notifications from an XML file into a SQL Server Compact
' database, using two background workers. UpdateData loads the file and checks it against an
' inline schema. It then reads the file into a DataSet and hands table E to the exemption worker
' and table A to the abatement worker; each worker gets its own parameter object holding the
' table, the connection string and a log name. Each DoWork first checks every row's service name,
' then finds or inserts the notification and inserts a serial row per row, all in one transaction.
' Progress and outcome come back through the ProgressChanged and RunWorkerCompleted handlers,
' which raise Finished once neither worker is busy.
Imports System.xml
Imports System.ComponentModel
Imports System.Text

Public Class clsDataUpdator
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Raised on the caller's thread in UpdateData only after the file passed validation and was
    ''' read, just before both workers are started; a rejected file never raises it.
    ''' </summary>
    Public Event Started(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised from a completion handler whenever the other worker is idle, so a listener learns
    ''' that both saves are over without tracking the two workers itself.
    ''' </summary>
    Public Event Finished(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Copied into every worker's parameters; it must be set through ConnectionStr before
    ''' UpdateData, because a worker started with Nothing fails when opening its connection and that
    ''' failure reaches its completion handler as e.Error.
    ''' </summary>
    Private m_ConStr As String
    Friend WriteOnly Property ConnectionStr() As String
        Set(ByVal value As String)
            m_ConStr = value
        End Set
    End Property

    ''' <summary>
    ''' Receives the imported rows; each valid import replaces it with an empty clone, so a worker
    ''' keeps reading the table it was handed even if another import starts.
    ''' </summary>
    Private m_UdateDataSet As DataSet
    ''' <summary>
    ''' One schema serves both to build the DataSet tables and to validate each input file; a fresh
    ''' reader is created for every use because an XmlReader is forward-only and can be consumed
    ''' once.
    ''' </summary>
    Dim SchemaXsd As XDocument

    ''' <summary>
    ''' The setter raises PropertyChanged with the name "UdateDataSet", both in the constructor and
    ''' on every valid import.
    ''' </summary>
    Private Property UdateDataSet() As DataSet
        Get
            Return m_UdateDataSet
        End Get
        Set(ByVal value As DataSet)
            m_UdateDataSet = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("UdateDataSet"))
        End Set
    End Property

    Public Sub New()
        ' The root SLD may hold any number of A and E elements in any order, each with five string
        ' elements V1 to V5 in that order. In the workers V1 is matched against
        ' Tbl_Service.Service, V2 is the notification text, V3 the serial number, V4 the
        ' percentage and V5 the effective date. IsDataSet makes SLD the DataSet itself, so A and E
        ' become its two tables.
        Me.SchemaXsd = <?xml version="1.0" standalone="yes"?>
                       <xs:schema id="SLD" xmlns="" xmlns:xs="http://www.w3.org/2001/XMLSchema" xmlns:msdata="urn:schemas-microsoft-com:xml-msdata">
                           <xs:element name="SLD" msdata:IsDataSet="true" msdata:Locale="en-US">
                               <xs:complexType>
                                   <xs:choice minOccurs="0" maxOccurs="unbounded">
                                       <xs:element name="A" maxOccurs="79228162514264337593543950335">
                                           <xs:complexType>
                                               <xs:sequence>
                                                   <xs:element name="V1" type="xs:string"/>
                                                   <xs:element name="V2" type="xs:string"/>
                                                   <xs:element name="V3" type="xs:string"/>
                                                   <xs:element name="V4" type="xs:string"/>
                                                   <xs:element name="V5" type="xs:string"/>
                                               </xs:sequence>
                                           </xs:complexType>
                                       </xs:element>
                                       <xs:element name="E" maxOccurs="79228162514264337593543950335">
                                           <xs:complexType>
                                               <xs:sequence>
                                                   <xs:element name="V1" type="xs:string"/>
                                                   <xs:element name="V2" type="xs:string"/>
                                                   <xs:element name="V3" type="xs:string"/>
                                                   <xs:element name="V4" type="xs:string"/>
                                                   <xs:element name="V5" type="xs:string"/>
                                               </xs:sequence>
                                           </xs:complexType>
                                       </xs:element>
                                   </xs:choice>
                               </xs:complexType>
                           </xs:element>
                       </xs:schema>
        UdateDataSet = New DataSet()
        ' Building tables A and E with string columns V1 to V5 before any data arrives makes later
        ' ReadXml calls fill these tables instead of inferring new ones from the file.
        UdateDataSet.ReadXmlSchema(SchemaXsd.CreateReader())
    End Sub

    ''' <summary>
    ''' Only requests a stop: each DoWork checks CancellationPending at the start of every row, so
    ''' the current row finishes first. Both workers must already exist; before the first import
    ''' both fields are Nothing, IsBusy throws, and the Catch returns False.
    ''' </summary>
    Friend Function CancelUpdate() As Boolean
        Try
            If BgWSaveAbt.IsBusy Then BgWSaveAbt.CancelAsync()
            If BgWSaveExc.IsBusy Then BgWSaveExc.CancelAsync()
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:CancelUpdate " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns True whenever no exception is thrown, even when the file is rejected or a worker is
    ''' busy; the actual save result arrives later through the completion handlers and the
    ''' AbtWorkResult and ExcWorkResult texts.
    ''' </summary>
    Friend Function UpdateData(ByVal SrcFile As String) As Boolean
        Try
            Dim XDud As XDocument
            ' A missing file or malformed XML throws here, which leads to the failure message in
            ' the Catch and a False result.
            XDud = XDocument.Load(SrcFile)
            Dim xrec As New MyXsdValidator
            ' Validation reads the document through its own reader; the DataSet is then loaded
            ' from the same path again, so the file is read twice.
            xrec.Validate(SchemaXsd.CreateReader(), XDud.CreateReader())
            ' Only errors decide: a file with warnings but no errors is imported, and warnings are
            ' shown to the user only alongside errors.
            If xrec.GetErrors.Trim.Length = 0 Then
                ' Each run reads into an empty copy of the schema's tables, so rows of an earlier
                ' file are not saved again and a table a worker still holds is left as it is.
                UdateDataSet = UdateDataSet.Clone()
                ' Because the clone already carries the schema's tables, the rows go into A and E
                ' with columns V1 to V5.
                UdateDataSet.ReadXml(SrcFile)
                RaiseEvent Started(Me, New EventArgs)
                ' Both calls return as soon as their worker has been started, so the exemption and
                ' abatement saves run at the same time on separate connections.
                saveNEwExcemptions(UdateDataSet, "E")
                saveNEwAbatements(UdateDataSet, "A")

            Else
                MessageBox.Show("Invalid file " & Environment.NewLine & xrec.GetErrors & Environment.NewLine _
                                & xrec.GetWarnings)
            End If
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:UpdateData " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' With a debugger attached the user sees two messages, the exception text first and
            ' then this general one.
            MessageBox.Show("Invalid file, Data updation failed !", "Data Update", MessageBoxButtons.OK)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a fresh parameter object for the exemption worker and starts it; True only means the
    ''' hand-over did not throw, not that any row was saved.
    ''' </summary>
    Private Function saveNEwExcemptions(ByVal Ds As DataSet, ByVal tblName As String) As Boolean

        Try
            Dim vParam As New clsBgWSaveExcParam
            ' HH is the 24-hour clock, so two runs twelve hours apart get different log names. The
            ' name has no folder, so the file is written to the process's current directory.
            vParam.LogFileName = String.Format("Excemptions {0}.txt", Now.ToString("dd MMM yyyy @ HH mm ss"))
            vParam.ExcTable = Ds.Tables(tblName)
            ' String.Format with no arguments returns the text unchanged unless it contains
            ' braces, which are parsed as format items; a lone { or {0} throws FormatException,
            ' which the Catch turns into False.
            vParam.DestCnStr = (String.Format(m_ConStr))
            Me.RunBgWSaveExc(vParam)
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: save New Abatements" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same hand-over as for exemptions, but for table A and the abatement worker; it returns
    ''' before any row is saved.
    ''' </summary>
    Private Function saveNEwAbatements(ByVal Ds As DataSet, ByVal tblName As String) As Boolean

        Try
            Dim vParam As New clsBgWSaveAbtParam
            vParam.LogFileName = String.Format("Abatements {0}.txt", Now.ToString("dd MMM yyyy @ HH mm ss"))
            vParam.AbtTable = Ds.Tables(tblName)
            vParam.DestCnStr = (String.Format(m_ConStr))
            RunBgWSaveAbt(vParam)
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try

    End Function

#Region "Save Abatements"
    ''' <summary>
    ''' Each worker is created on first use and reused by later imports; until then the field is
    ''' Nothing, which CancelUpdate and the completion handlers rely on being set.
    ''' </summary>
    Dim BgWSaveAbt As BackgroundWorker
    Dim BgWSaveExc As BackgroundWorker
    ''' <summary>
    ''' Written by the DoWork handlers on their worker threads: cleared at the start of a run, then
    ''' set to a failure text on the error or cancel paths or to a success text after commit.
    ''' </summary>
    Friend AbtWorkResult As String
    Friend ExcWorkResult As String
    ''' <summary>
    ''' A new instance is built for every report because ReportProgress posts the state to the
    ''' handler asynchronously; reusing one object would let the handler read values written after
    ''' it was posted.
    ''' </summary>
    Friend Class clsBgWSaveAbtUserState
        Public WorkInfo As String
        Public WorkPercent As Integer
    End Class

    ''' <summary>
    ''' The table field starts as an empty DataTable, so a parameter object whose table is never set
    ''' makes DoWork process zero rows.
    ''' </summary>
    Public Class clsBgWSaveAbtParam
        Friend DestCnStr As String
        Friend LogFileName As String
        Private m_AbtTable As New DataTable

        Public Property AbtTable() As DataTable
            Get
                Return m_AbtTable
            End Get
            Set(ByVal value As DataTable)
                m_AbtTable = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' While a previous abatement run is still going, the new table is not saved; the OKCancel
    ''' choice is never read, so either button just dismisses the message.
    ''' </summary>
    Private Sub RunBgWSaveAbt(ByVal vParam As clsBgWSaveAbtParam)
        If BgWSaveAbt Is Nothing Then
            InitializeBgWSaveAbt()
        End If

        If BgWSaveAbt.IsBusy Then
            MessageBox.Show("Working,.. don't operate now.", "Busy", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Else
            BgWSaveAbt.RunWorkerAsync(vParam)
        End If

    End Sub

    ''' <summary>
    ''' RemoveHandler detaches a worker that is being replaced so it can no longer call into this
    ''' object; the only caller runs this when the field is Nothing, so that branch is skipped
    ''' there.
    ''' </summary>
    Private Sub InitializeBgWSaveAbt()
        If BgWSaveAbt IsNot Nothing Then
            RemoveHandler BgWSaveAbt.DoWork, AddressOf BgWSaveAbt_DoWork
            RemoveHandler BgWSaveAbt.ProgressChanged, AddressOf BgWSaveAbt_ProgressChanged
            RemoveHandler BgWSaveAbt.RunWorkerCompleted, AddressOf BgWSaveAbt_RunWorkerCompleted
        End If
        BgWSaveAbt = New BackgroundWorker
        ' Without WorkerSupportsCancellation CancelAsync would throw InvalidOperationException,
        ' and without WorkerReportsProgress every ReportProgress call in DoWork would throw.
        BgWSaveAbt.WorkerSupportsCancellation = True
        BgWSaveAbt.WorkerReportsProgress = True
        AddHandler BgWSaveAbt.DoWork, AddressOf BgWSaveAbt_DoWork
        AddHandler BgWSaveAbt.ProgressChanged, AddressOf BgWSaveAbt_ProgressChanged
        AddHandler BgWSaveAbt.RunWorkerCompleted, AddressOf BgWSaveAbt_RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Optional display controls; when they are Nothing the property setters below throw on use and
    ''' their empty Catch blocks swallow it, so progress is still stored.
    ''' </summary>
    Dim BgWSaveAbtProgressBarCtrl As System.Windows.Forms.ProgressBar
    Dim BgWSaveAbtProgressControl As System.Windows.Forms.Control

    ''' <summary>
    ''' The handler that sets this runs on the thread that started the worker, which lets the
    ''' control's Text be set directly.
    ''' </summary>
    Private Property BgWSaveAbtProgressInfo() As String
        Get
            Return _BgWSaveAbtProgressInfo
        End Get
        Set(ByVal value As String)
            _BgWSaveAbtProgressInfo = value
            Try
                BgWSaveAbtProgressControl.Text = _BgWSaveAbtProgressInfo
            Catch ex As Exception

            End Try
        End Set
    End Property
    Private _BgWSaveAbtProgressInfo As String

    ''' <summary>
    ''' ProgressBar.Value throws ArgumentOutOfRangeException outside Minimum to Maximum; the empty
    ''' Catch keeps the stored percent even then.
    ''' </summary>
    Public Property BgWSaveAbtProgreePercent() As Integer
        Get
            Return _BgWSaveAbtProgreePercent
        End Get
        Set(ByVal value As Integer)
            _BgWSaveAbtProgreePercent = value
            Try
                BgWSaveAbtProgressBarCtrl.Value = _BgWSaveAbtProgreePercent
            Catch ex As Exception

            End Try

        End Set
    End Property
    Private _BgWSaveAbtProgreePercent As Integer

    Dim _BgWSaveAbtResult As Object
    ''' <summary>
    ''' Keeps e.Result of the last completed run; DoWork only ever assigns Nothing to it.
    ''' </summary>
    Private Property BgWSaveAbtResult() As Object
        Get
            Return _BgWSaveAbtResult
        End Get
        Set(ByVal value As Object)
            _BgWSaveAbtResult = value
        End Set
    End Property

    ''' <summary>
    ''' Runs on a thread-pool thread in two phases. The first checks every row's V1 against
    ''' Tbl_Service and stops before any write if a service is missing. The second, inside one
    ''' transaction, adds or reuses the notification for each row and inserts a serial row unless an
    ''' equal one exists. Anything thrown here reaches BgWSaveAbt_RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub BgWSaveAbt_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim worker As BackgroundWorker
        worker = CType(sender, BackgroundWorker)

        Dim RecordsCount As Int32 = 0
        Dim WorkedCount As Int32 = 0
        Dim Params As clsBgWSaveAbtParam = e.Argument
        Dim UserState As New clsBgWSaveAbtUserState
        UserState.WorkInfo = "Starting..."
        UserState.WorkPercent = 0

        worker.ReportProgress(UserState.WorkPercent, UserState)

        Dim Tbl As DataTable = Params.AbtTable
        ' With zero rows both loops are skipped, so the percentage division never meets a zero
        ' divisor; an empty transaction is committed and the success text is set.
        RecordsCount = Tbl.Rows.Count

        AbtWorkResult = ""

        Using cnSaveAbt As New Data.SqlServerCe.SqlCeConnection
            cnSaveAbt.ConnectionString = Params.DestCnStr

            ' The connection was just created and so is closed; Open always runs here.
            If cnSaveAbt.State <> ConnectionState.Open Then cnSaveAbt.Open()

            ' Tbl_Service is read once, before the transaction begins, and every service match in
            ' this run is made in memory against this copy.
            Dim DtService = New DataTable
            Using dc As New Data.SqlServerCe.SqlCeCommand
                With dc
                    .Connection = cnSaveAbt
                    .CommandText = "SELECT ID , Service , Code , SubClause , Status , Comment , Description , Created , Modified FROM Tbl_Service ORDER BY Service"
                End With
                Using da As New Data.SqlServerCe.SqlCeDataAdapter
                    da.SelectCommand = dc
                    da.Fill(DtService)
                End Using
            End Using

            ' First phase. WorkedCount is not advanced here, so each report is 0%. With a cancel
            ' pending, a row's check is skipped and the loop carries on; the second loop then
            ' meets the pending cancel at its first row, rolls back and exits.
            For Each Dr As Object In Tbl.Rows
                Try
                    If Not worker.CancellationPending Then
                        ' Doubling single quotes keeps names with apostrophes valid in the filter:
                        ' Lab's becomes Service='Lab''s'. DataTable.Select on a new table compares
                        ' case-insensitively by default.
                        If DtService.Select(String.Format("Service='{0}'", Dr("V1").ToString.Replace("'", "''"))).Length = 0 Then
                            Throw New Exception("Service not found ! " & Dr("V1"))
                        End If

                        UserState = New clsBgWSaveAbtUserState
                        ' Multiplying by 100 and dividing with / gives a Double that is rounded on
                        ' assignment: 2 of 3 rows gives 66.67, stored as 67.
                        UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                        UserState.WorkInfo = UserState.WorkPercent & "% completed."
                        worker.ReportProgress(UserState.WorkPercent, UserState)
                    Else
                        ' Set Cancel to True
                        e.Result = Nothing
                        e.Cancel = True
                        UserState = New clsBgWSaveAbtUserState
                        UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                        UserState.WorkInfo = "Cancelling..." & UserState.WorkPercent & "% completed."
                        worker.ReportProgress(UserState.WorkPercent, UserState)
                    End If
                Catch ex As Exception

                    ' This Catch is outside the Try that owns the transaction, and no transaction
                    ' exists yet, so the rethrown exception goes straight to the worker with the
                    ' message "Service not found ! " plus the name.
                    AbtWorkResult = "Updating Abatements failed: Service not found!"
                    e.Result = Nothing
                    Throw ex
                End Try
            Next

            Dim transaction As Data.SqlServerCe.SqlCeTransaction
            ' Every command below is given this transaction, so their lookups and MAX(ID) + 1
            ' queries see rows inserted earlier in the same run.
            transaction = cnSaveAbt.BeginTransaction()

            Dim sqlAbtNotiIns As String = _
                "INSERT INTO Tbl_Abt_Notification(  ID  , Service_ID  , Notification  , Status  , Comment  , Description  , Created  , Modified  ) " & _
                "VALUES ( @ID  , @Service_ID  , @Notification  , @Status  , @Comment  , @Description  , @Created  , @Modified  );"

            ' New IDs come from MAX(ID) + 1: with a highest ID of 7 the first new notification
            ' gets 8, and since that insert is in the same transaction the next gets 9. On an
            ' empty table MAX is NULL and the code falls back to 1.
            Dim DcNxtNotiID As Data.SqlServerCe.SqlCeCommand = cnSaveAbt.CreateCommand
            With DcNxtNotiID
                .Transaction = transaction
                .CommandText = "SELECT MAX(ID) + 1 AS MAXID FROM Tbl_Abt_Notification"
            End With

            Dim DcAbtNotiIns As Data.SqlServerCe.SqlCeCommand = cnSaveAbt.CreateCommand
            With DcAbtNotiIns
                .Transaction = transaction
                .CommandText = sqlAbtNotiIns
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Service_ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Notification", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Status", SqlDbType.Bit))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Comment", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Description", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Created", SqlDbType.DateTime))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Modified", SqlDbType.DateTime))

            End With

            ' A second row with the same new service and notification finds the row inserted by
            ' the first one and reuses it instead of adding another.
            Dim DcGetAbtNotiID As Data.SqlServerCe.SqlCeCommand = cnSaveAbt.CreateCommand
            With DcGetAbtNotiID
                .Transaction = transaction
                .CommandText = "SELECT ID FROM Tbl_Abt_Notification WHERE (Service_ID = @Service_ID) AND (Notification = @Notification);"
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Service_ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Notification", SqlDbType.NVarChar))
            End With

            ' Same MAX(ID) + 1 scheme as for notifications, applied to the serial-number table.
            Dim DcNxtSlNoID As Data.SqlServerCe.SqlCeCommand = cnSaveAbt.CreateCommand
            With DcNxtSlNoID
                .Transaction = transaction
                .CommandText = "SELECT MAX(ID) + 1 AS MAXID FROM Tbl_Abt_Notification_SlNo;"
            End With

            Dim sqlSlNoIns As String = _
            " INSERT INTO Tbl_Abt_Notification_SlNo(  ID  , Abt_NotificationID  , SerialNo  , AbatePercent  , Status  , Comment  , Description  , Created  , Modified  , EffectiveDate  ) " & _
            "VALUES ( @ID  , @Abt_NotificationID  , @SerialNo  , @AbatePercent  , @Status  , @Comment  , @Description  , @Created  , @Modified  , @EffectiveDate  );"

            Dim DcAbtSlNoIns As Data.SqlServerCe.SqlCeCommand = cnSaveAbt.CreateCommand
            With DcAbtSlNoIns
                .Transaction = transaction
                .CommandText = sqlSlNoIns
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Abt_NotificationID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@SerialNo", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@AbatePercent", SqlDbType.Decimal))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Status", SqlDbType.Bit))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Comment", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Description", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Created", SqlDbType.DateTime))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Modified", SqlDbType.DateTime))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@EffectiveDate", SqlDbType.NVarChar))
            End With

            Dim IsPercent, IsEffectiveDate As Boolean
            IsPercent = False
            IsEffectiveDate = False
            ' For tables built from the constructor's schema both V4 and V5 exist, so both flags
            ' are True and the duplicate check below also compares percent and effective date.
            IsPercent = Tbl.Columns.Contains("V4")
            IsEffectiveDate = Tbl.Columns.Contains("V5")

            ' The duplicate check goes through Tbl_Service by name rather than by ID, and joins
            ' the notification by its text, so a serial counts as present only under the same
            ' service name and notification.
            Dim sqlSlNo As String = _
                " SELECT Tbl_Abt_Notification_SlNo.ID FROM Tbl_Abt_Notification_SlNo " & _
                "INNER JOIN Tbl_Abt_Notification ON Tbl_Abt_Notification_SlNo.Abt_NotificationID = Tbl_Abt_Notification.ID " & _
                "INNER JOIN  Tbl_Service ON Tbl_Abt_Notification.Service_ID = Tbl_Service.ID " & _
                "WHERE (Tbl_Abt_Notification_SlNo.SerialNo = @SerialNo) AND (Tbl_Abt_Notification.Notification = @Notification) AND (Tbl_Service.Service = @Service) "
            Dim DcGetAbtSlNo As Data.SqlServerCe.SqlCeCommand = cnSaveAbt.CreateCommand
            With DcGetAbtSlNo
                .Transaction = transaction
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Service", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Notification", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@SerialNo", SqlDbType.NVarChar))

                If IsPercent Then
                    .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@AbatePercent", SqlDbType.Decimal))
                    sqlSlNo &= "  AND  (Tbl_Abt_Notification_SlNo.AbatePercent = @AbatePercent) "
                End If

                If IsEffectiveDate Then
                    .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@EffectiveDate", SqlDbType.NVarChar))
                    sqlSlNo &= "  AND  (Tbl_Abt_Notification_SlNo.EffectiveDate = @EffectiveDate) "
                End If

                ' The SQL text is set only after the optional conditions are appended, so it names
                ' exactly the parameters added above.
                .CommandText = sqlSlNo
            End With

            ' Builds an XML-like log: a root l with one log element per processed row holding its
            ' time, row number, service ID and name, notification, whether it was new, serial,
            ' percent, date and status.
            Dim xLogAll As New StringBuilder("<l>")
            Dim xLogFile As String = Params.LogFileName
            Dim xSrvId As String = ""

            Try
                ' Second phase: any exception or cancel inside it rolls back every row of this
                ' run, so a table is saved entirely or not at all.
                For Each Dr As Object In Tbl.Rows
                    Try
                        If Not worker.CancellationPending Then
                            xLogAll.AppendLine("<log time='" & Now.ToLongDateString & " " & Now.ToShortTimeString & "'>")
                            xLogAll.Append("<id>")
                            xLogAll.Append(CStr(WorkedCount + 1))
                            xLogAll.Append("</id>")

                            Dim srvArr() As DataRow
                            srvArr = DtService.Select(String.Format("Service='{0}'", Dr("V1").ToString.Replace("'", "''")))
                            If srvArr.Length > 0 Then

                                ' If Select matches several services, for example names differing
                                ' only in case, the first in Service order is used.
                                xSrvId = srvArr(0)("ID")

                                xLogAll.Append("<servid>")
                                xLogAll.Append(xSrvId)
                                xLogAll.Append("</servid>")

                                xLogAll.Append("<service>")
                                xLogAll.Append(CStr(Dr("V1")))
                                xLogAll.Append("</service>")

                                DcGetAbtNotiID.Parameters("@Service_ID").Value = xSrvId
                                DcGetAbtNotiID.Parameters("@Notification").Value = Dr("V2")
                                ' ExecuteScalar returns Nothing when no row matches, which the
                                ' next test treats as a new notification.
                                Dim AbtNotiId As Object = DcGetAbtNotiID.ExecuteScalar()

                                xLogAll.Append("<notification>")
                                xLogAll.Append(CStr(Dr("V2")))
                                xLogAll.Append("</notification>")

                                Dim NewParam As Boolean = False

                                If AbtNotiId Is Nothing OrElse IsDBNull(AbtNotiId) Then
                                    xLogAll.Append("<newnotification>")
                                    xLogAll.Append("YES")
                                    xLogAll.Append("</newnotification>")

                                    ' If this returns NULL because the table is empty, the ID
                                    ' falls back to 1.
                                    AbtNotiId = DcNxtNotiID.ExecuteScalar()
                                    If AbtNotiId Is Nothing OrElse IsDBNull(AbtNotiId) Then
                                        AbtNotiId = 1
                                    End If

                                    With DcAbtNotiIns
                                        ' New notifications are stored active, with empty comment
                                        ' and description and both timestamps taken from Now.
                                        .Parameters("@ID").Value = AbtNotiId
                                        .Parameters("@Service_ID").Value = xSrvId
                                        .Parameters("@Notification").Value = Dr("V2")

                                        .Parameters("@Status").Value = True
                                        .Parameters("@Comment").Value = ""
                                        .Parameters("@Description").Value = ""
                                        .Parameters("@Created").Value = Now()
                                        .Parameters("@Modified").Value = Now()

                                        .ExecuteNonQuery()
                                        NewParam = True
                                    End With
                                Else
                                    xLogAll.Append("<newnotification>")
                                    xLogAll.Append("NO")
                                    xLogAll.Append("</newnotification>")
                                End If


                                With DcGetAbtSlNo
                                    .Parameters("@Service").Value = Dr("V1")
                                    .Parameters("@Notification").Value = Dr("V2")
                                    .Parameters("@SerialNo").Value = Dr("V3")

                                    If IsPercent Then
                                        ' IIf evaluates both branches, but Val does not throw on
                                        ' text: V4 "12.5" gives 12.5, while "abc" fails IsNumeric
                                        ' and gives 0. The insert below uses the same conversion,
                                        ' so the lookup and the stored value match.
                                        .Parameters("@AbatePercent").Value = IIf(IsNumeric(Dr("V4").ToString), Val(Dr("V4")), 0)
                                    End If
                                    If IsEffectiveDate Then
                                        ' A V5 of null in any case and spacing, such as " NULL ",
                                        ' becomes an empty string; any other value is trimmed. The
                                        ' insert uses the same rule.
                                        .Parameters("@EffectiveDate").Value = IIf(Dr("V5").ToString.ToLower.Trim.Equals("null"), "", Trim(Dr("V5")))
                                    End If

                                    Dim slnoId As Object = .ExecuteScalar()
                                    xLogAll.Append("<serialno>")
                                    xLogAll.Append(CStr(Dr("V3")))
                                    xLogAll.Append("</serialno>")

                                    ' Rejected only when the notification already existed and an
                                    ' equal serial row was found; a row whose notification was
                                    ' just created is always inserted. Since REJECTED requires
                                    ' NewParam False, its status always reads REJECTED False,
                                    ' while added rows read ADDED True or ADDED False.
                                    If Not (NewParam OrElse slnoId Is Nothing OrElse IsDBNull(slnoId)) Then
                                        xLogAll.Append("<status>")
                                        xLogAll.Append("REJECTED " & NewParam)
                                        xLogAll.Append("</status>")
                                    Else


                                        slnoId = DcNxtSlNoID.ExecuteScalar()
                                        If slnoId Is Nothing OrElse IsDBNull(slnoId) Then
                                            slnoId = 1
                                        End If

                                        With DcAbtSlNoIns
                                            .Parameters("@ID").Value = slnoId
                                            .Parameters("@Abt_NotificationID").Value = AbtNotiId
                                            .Parameters("@SerialNo").Value = Dr("V3")

                                            If IsPercent Then
                                                .Parameters("@AbatePercent").Value = IIf(IsNumeric(Dr("V4").ToString), Val(Dr("V4")), 0)
                                                xLogAll.Append("<AbatePercent>")
                                                ' The log shows the raw V4 and V5 text, while the
                                                ' database receives the converted values.
                                                xLogAll.Append(CStr(Dr("V4")))
                                                xLogAll.Append("</AbatePercent>")
                                            Else
                                                .Parameters("@AbatePercent").Value = 0
                                                xLogAll.Append("<AbatePercent>")
                                                xLogAll.Append("")
                                                xLogAll.Append("</AbatePercent>")
                                            End If

                                            If IsEffectiveDate Then
                                                .Parameters("@EffectiveDate").Value = IIf(Dr("V5").ToString.ToLower.Trim.Equals("null"), "", Trim(Dr("V5")))
                                                xLogAll.Append("<EffectiveDate>")
                                                xLogAll.Append(CStr(Dr("V5")))
                                                xLogAll.Append("</EffectiveDate>")
                                            Else
                                                .Parameters("@EffectiveDate").Value = ""
                                                xLogAll.Append("<EffectiveDate>")
                                                xLogAll.Append("")
                                                xLogAll.Append("</EffectiveDate>")
                                            End If

                                            .Parameters("@Status").Value = True
                                            .Parameters("@Comment").Value = ""
                                            .Parameters("@Description").Value = ""
                                            .Parameters("@Created").Value = Now()
                                            .Parameters("@Modified").Value = Now()

                                            .ExecuteNonQuery()
                                        End With
                                        xLogAll.Append("<status>")
                                        xLogAll.Append("ADDED " & NewParam)
                                        xLogAll.Append("</status>")
                                    End If

                                End With
                            Else
                                ' The enclosing Catch rolls back the whole run before this reaches
                                ' the worker.
                                Throw New Exception("Service not found ! " & vbNewLine & Dr("V1"))
                            End If

                            xLogAll.AppendLine()
                            xLogAll.AppendLine("</log>")

                            ' Only finished rows count: with 3 rows the reports are 33, 67 and
                            ' 100.
                            WorkedCount += 1
                            UserState = New clsBgWSaveAbtUserState
                            UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                            UserState.WorkInfo = UserState.WorkPercent & "% completed."
                            worker.ReportProgress(UserState.WorkPercent, UserState)
                        Else
                            ' Set Cancel to True
                            e.Result = Nothing
                            ' Setting Cancel lets the completion handler see e.Cancelled; Exit Sub
                            ' still runs the Finally, which closes the log, and the Using disposes
                            ' the connection.
                            e.Cancel = True
                            UserState = New clsBgWSaveAbtUserState
                            UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                            UserState.WorkInfo = "Cancelling..." & UserState.WorkPercent & "% completed."
                            worker.ReportProgress(UserState.WorkPercent, UserState)
                            transaction.Rollback()
                            AbtWorkResult = "Updating Abatements failed: Operation cancelled !"
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ' A single failing row undoes all rows inserted so far in this run.
                        transaction.Rollback()
                        e.Result = Nothing
                        AbtWorkResult = "Updating Abatements failed: Error occurred !"
                        ' With a debugger attached the original exception passes unchanged through
                        ' the outer Catch; otherwise the outer Catch replaces this one, so
                        ' e.Error.Message reads "OUTER Error occurred while updating Abatement
                        ' Notifications ..!".
                        If System.Diagnostics.Debugger.IsAttached Then Throw ex
                        Throw New Exception("INNER Error occurred while updating Abatement Notifications ..!")
                    End Try
                Next
                ' Reached only when every row was processed without a cancel or an exception.
                transaction.Commit()

                ' Every path that sets a failure text leaves by throwing or by Exit Sub, so here
                ' the text is always empty and the success text is set.
                If AbtWorkResult.Trim.Length = 0 Then
                    AbtWorkResult = "Updating Abatements succeeded !"
                End If

            Catch ex As Exception
                ' Also receives the exceptions rethrown from the inner Catch, whose transaction
                ' has already been rolled back.
                If System.Diagnostics.Debugger.IsAttached Then Throw ex
                AbtWorkResult = "Updating Abatements failed: Error occurred !"
                Throw New Exception("OUTER Error occurred while updating Abatement Notifications ..!")
            Finally
                xLogAll.AppendLine("</l>")
                ' The log is appended, not overwritten, to the file named in saveNEwAbatements,
                ' and only while a debugger is attached.
                If System.Diagnostics.Debugger.IsAttached Then My.Computer.FileSystem.WriteAllText(xLogFile, xLogAll.ToString, True)
            End Try

        End Using
    End Sub

    ''' <summary>
    ''' Runs on the thread that called RunWorkerAsync. TryCast gives Nothing for any other state
    ''' type, and reading WorkInfo then throws; the Catch shows that only under a debugger.
    ''' </summary>
    Private Sub BgWSaveAbt_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        Try
            BgWSaveAbtProgreePercent = e.ProgressPercentage
            Dim UserState As clsBgWSaveAbtUserState = TryCast(e.UserState, clsBgWSaveAbtUserState)
            BgWSaveAbtProgressInfo = UserState.WorkInfo
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: BgWSaveAbt_ProgressChanged " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Cancel is tested first, because a cancelled run has no error and DoWork returns normally
    ''' after setting e.Cancel.
    ''' </summary>
    Private Sub BgWSaveAbt_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            If e.Cancelled Then
                BgWSaveAbtProgressInfo = "Canceled!"
            ElseIf Not (e.Error Is Nothing) Then
                BgWSaveAbtProgressInfo = "Error: " & e.Error.Message
            Else
                BgWSaveAbtProgressInfo = "Done!"
                ' Only a successful run resets the bar to 0; after a cancel or an error the last
                ' percent stays visible.
                BgWSaveAbtProgreePercent = 0
            End If
            ' Finished is raised by whichever worker completes while the other is idle, whether it
            ' succeeded, failed or was cancelled, so it is raised once both runs have ended.
            If Not BgWSaveExc.IsBusy Then RaiseEvent Finished(Me, New EventArgs)
            ' Reading e.Result throws InvalidOperationException when the run was cancelled or
            ' failed, so for those runs the Catch takes over here, after Finished has already been
            ' raised, and the stored result keeps its earlier value.
            BgWSaveAbtResult = e.Result
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: BgWSaveAbt_RunWorkerCompleted " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

#End Region

#Region "Save Exc"
    ''' <summary>
    ''' Built anew for each report, as with the abatement worker, because the state object is
    ''' delivered to the handler asynchronously.
    ''' </summary>
    Friend Class clsBgWSaveExcUserState
        Public WorkInfo As String
        Public WorkPercent As Integer
    End Class

    ''' <summary>
    ''' The table field starts empty, so a parameter object without a table makes the exemption
    ''' worker save nothing.
    ''' </summary>
    Friend Class clsBgWSaveExcParam
        Friend DestCnStr As String
        Friend LogFileName As String
        Private m_ExcTable As New DataTable

        Friend Property ExcTable() As DataTable
            Get
                Return m_ExcTable
            End Get
            Set(ByVal value As DataTable)
                m_ExcTable = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A busy exemption worker means this table is skipped; only a message is shown and the button
    ''' pressed is ignored.
    ''' </summary>
    Private Sub RunBgWSaveExc(ByVal vParam As clsBgWSaveExcParam)
        If BgWSaveExc Is Nothing Then
            InitializeBgWSaveExc()
        End If

        If BgWSaveExc.IsBusy Then
            MessageBox.Show("Working,.. don't operate now.", "Busy", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Else
            BgWSaveExc.RunWorkerAsync(vParam)
        End If

    End Sub

    ''' <summary>
    ''' Same setup as InitializeBgWSaveAbt; both flags are required for CancelAsync and
    ''' ReportProgress to work without throwing.
    ''' </summary>
    Private Sub InitializeBgWSaveExc()
        If BgWSaveExc IsNot Nothing Then
            RemoveHandler BgWSaveExc.DoWork, AddressOf BgWSaveExc_DoWork
            RemoveHandler BgWSaveExc.ProgressChanged, AddressOf BgWSaveExc_ProgressChanged
            RemoveHandler BgWSaveExc.RunWorkerCompleted, AddressOf BgWSaveExc_RunWorkerCompleted
        End If
        BgWSaveExc = New BackgroundWorker
        BgWSaveExc.WorkerSupportsCancellation = True
        BgWSaveExc.WorkerReportsProgress = True
        AddHandler BgWSaveExc.DoWork, AddressOf BgWSaveExc_DoWork
        AddHandler BgWSaveExc.ProgressChanged, AddressOf BgWSaveExc_ProgressChanged
        AddHandler BgWSaveExc.RunWorkerCompleted, AddressOf BgWSaveExc_RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Optional display controls; the setters below swallow any failure from them, so a missing
    ''' control does not stop progress handling.
    ''' </summary>
    Dim BgWSaveExcProgressBarCtrl As System.Windows.Forms.ProgressBar
    Dim BgWSaveExcProgressControl As System.Windows.Forms.Control

    Private Property BgWSaveExcProgressInfo() As String
        Get
            Return _BgWSaveExcProgressInfo
        End Get
        Set(ByVal value As String)
            _BgWSaveExcProgressInfo = value
            Try
                BgWSaveExcProgressControl.Text = _BgWSaveExcProgressInfo
            Catch ex As Exception

            End Try
        End Set
    End Property
    Private _BgWSaveExcProgressInfo As String

    ''' <summary>
    ''' Friend here, while the abatement counterpart is Public; both write the value to the bar and
    ''' ignore out-of-range failures.
    ''' </summary>
    Friend Property BgWSaveExcProgreePercent() As Integer
        Get
            Return _BgWSaveExcProgreePercent
        End Get
        Set(ByVal value As Integer)
            _BgWSaveExcProgreePercent = value
            Try
                BgWSaveExcProgressBarCtrl.Value = _BgWSaveExcProgreePercent
            Catch ex As Exception

            End Try
        End Set
    End Property
    Private _BgWSaveExcProgreePercent As Integer

    ''' <summary>
    ''' Keeps e.Result of the last completed exemption run; DoWork only assigns Nothing to it.
    ''' </summary>
    Dim _BgWSaveExcResult As Object
    Private Property BgWSaveExcResult() As Object
        Get
            Return _BgWSaveExcResult
        End Get
        Set(ByVal value As Object)
            _BgWSaveExcResult = value
        End Set
    End Property

    ''' <summary>
    ''' Works like BgWSaveAbt_DoWork on Tbl_Exc_Notification and Tbl_Exc_Notification_SlNo, with
    ''' ExcemptPercent in place of AbatePercent: a service pre-check, then one transaction that
    ''' either commits every row or rolls all of them back.
    ''' </summary>
    Friend Sub BgWSaveExc_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim worker As BackgroundWorker
        worker = CType(sender, BackgroundWorker)

        Dim RecordsCount As Int32 = 0
        Dim WorkedCount As Int32 = 0
        Dim Params As clsBgWSaveExcParam = e.Argument
        Dim UserState As New clsBgWSaveExcUserState
        UserState.WorkInfo = "Starting..."
        UserState.WorkPercent = 0

        worker.ReportProgress(UserState.WorkPercent, UserState)

        Dim Tbl As DataTable = Params.ExcTable
        RecordsCount = Tbl.Rows.Count

        ExcWorkResult = ""

        Using cnSaveExc As New Data.SqlServerCe.SqlCeConnection
            cnSaveExc.ConnectionString = Params.DestCnStr

            If cnSaveExc.State <> ConnectionState.Open Then cnSaveExc.Open()

            Dim DtService = New DataTable
            Using dc As New Data.SqlServerCe.SqlCeCommand
                With dc
                    .Connection = cnSaveExc
                    .CommandText = "SELECT ID , Service , Code , SubClause , Status , Comment , Description , Created , Modified FROM Tbl_Service ORDER BY Service"
                End With
                Using da As New Data.SqlServerCe.SqlCeDataAdapter
                    da.SelectCommand = dc
                    da.Fill(DtService)
                End Using
            End Using

            ' WorkedCount stays 0 in this pre-check, so every report is 0%; a pending cancel only
            ' skips the row's check, and the second loop handles it.
            For Each Dr As Object In Tbl.Rows
                Try
                    If Not worker.CancellationPending Then
                        If DtService.Select(String.Format("Service='{0}'", Dr("V1").ToString.Replace("'", "''"))).Length = 0 Then
                            Throw New Exception("Service not found ! " & Dr("V1"))
                        End If

                        UserState = New clsBgWSaveExcUserState
                        UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                        UserState.WorkInfo = UserState.WorkPercent & "% completed."
                        worker.ReportProgress(UserState.WorkPercent, UserState)
                    Else
                        ' Set Cancel to True
                        e.Result = Nothing
                        e.Cancel = True
                        UserState = New clsBgWSaveExcUserState
                        UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                        UserState.WorkInfo = "Cancelling..." & UserState.WorkPercent & "% completed."
                        worker.ReportProgress(UserState.WorkPercent, UserState)
                    End If
                Catch ex As Exception

                    ' No transaction exists yet, so this exception goes straight to the worker and
                    ' nothing has been written.
                    ExcWorkResult = "Updating Excemptions failed: Service not found!"
                    e.Result = Nothing
                    Throw ex
                End Try
            Next

            Dim transaction As Data.SqlServerCe.SqlCeTransaction
            ' Every command is bound to this transaction, so MAX(ID) + 1 and the lookups see this
            ' run's own inserts.
            transaction = cnSaveExc.BeginTransaction()

            Dim SqlExcNotiIns As String = _
                "INSERT INTO Tbl_Exc_Notification(  ID  , Service_ID  , Notification  , Status  , Comment  , Description  , Created  , Modified  ) " & _
                "VALUES ( @ID  , @Service_ID  , @Notification  , @Status  , @Comment  , @Description  , @Created  , @Modified  );"

            ' Returns the highest ID plus one, or NULL on an empty table, which becomes 1 below.
            Dim DcNxtNotiID As Data.SqlServerCe.SqlCeCommand = cnSaveExc.CreateCommand
            With DcNxtNotiID
                .Transaction = transaction
                .CommandText = "SELECT MAX(ID) + 1 AS MAXID FROM Tbl_Exc_Notification"
            End With

            Dim DcExcNotiIns As Data.SqlServerCe.SqlCeCommand = cnSaveExc.CreateCommand
            With DcExcNotiIns
                .Transaction = transaction
                .CommandText = SqlExcNotiIns
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Service_ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Notification", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Status", SqlDbType.Bit))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Comment", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Description", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Created", SqlDbType.DateTime))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Modified", SqlDbType.DateTime))

            End With

            ' Lets later rows with the same service and notification reuse a notification added
            ' earlier in this run.
            Dim DcGetExcNotiID As Data.SqlServerCe.SqlCeCommand = cnSaveExc.CreateCommand
            With DcGetExcNotiID
                .Transaction = transaction
                .CommandText = "SELECT ID FROM Tbl_Exc_Notification WHERE (Service_ID = @Service_ID) AND (Notification = @Notification);"
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Service_ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Notification", SqlDbType.NVarChar))
            End With

            Dim DcNxtSlNoID As Data.SqlServerCe.SqlCeCommand = cnSaveExc.CreateCommand
            With DcNxtSlNoID
                .Transaction = transaction
                .CommandText = "SELECT MAX(ID) + 1 AS MAXID FROM Tbl_Exc_Notification_SlNo;"
            End With

            Dim sqlSlNoIns As String = _
            " INSERT INTO Tbl_Exc_Notification_SlNo(  ID  , Exc_NotificationID  , SerialNo  , ExcemptPercent  , Status  , Comment  , Description  , Created  , Modified  , EffectiveDate  ) " & _
            "VALUES ( @ID  , @Exc_NotificationID  , @SerialNo  , @ExcemptPercent  , @Status  , @Comment  , @Description  , @Created  , @Modified  , @EffectiveDate  );"

            Dim DcExcSlNoIns As Data.SqlServerCe.SqlCeCommand = cnSaveExc.CreateCommand
            With DcExcSlNoIns
                .Transaction = transaction
                .CommandText = sqlSlNoIns
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@ID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Exc_NotificationID", SqlDbType.BigInt))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@SerialNo", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@ExcemptPercent", SqlDbType.Decimal))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Status", SqlDbType.Bit))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Comment", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Description", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Created", SqlDbType.DateTime))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Modified", SqlDbType.DateTime))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@EffectiveDate", SqlDbType.NVarChar))
            End With

            Dim IsPercent, IsEffectiveDate As Boolean
            IsPercent = False
            IsEffectiveDate = False
            IsPercent = Tbl.Columns.Contains("V4")
            IsEffectiveDate = Tbl.Columns.Contains("V5")

            ' The percent and date conditions are appended only when the columns exist, which is
            ' always the case for tables from the constructor's schema.
            Dim sqlSlNo As String = _
                " SELECT Tbl_Exc_Notification_SlNo.ID FROM Tbl_Exc_Notification_SlNo " & _
                "INNER JOIN Tbl_Exc_Notification ON Tbl_Exc_Notification_SlNo.Exc_NotificationID = Tbl_Exc_Notification.ID " & _
                "INNER JOIN  Tbl_Service ON Tbl_Exc_Notification.Service_ID = Tbl_Service.ID " & _
                "WHERE (Tbl_Exc_Notification_SlNo.SerialNo = @SerialNo) AND (Tbl_Exc_Notification.Notification = @Notification) AND (Tbl_Service.Service = @Service) "
            Dim DcGetExcSlNo As Data.SqlServerCe.SqlCeCommand = cnSaveExc.CreateCommand
            With DcGetExcSlNo
                .Transaction = transaction
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Service", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@Notification", SqlDbType.NVarChar))
                .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@SerialNo", SqlDbType.NVarChar))

                If IsPercent Then
                    .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@ExcemptPercent", SqlDbType.Decimal))
                    sqlSlNo &= "  AND  (Tbl_Exc_Notification_SlNo.ExcemptPercent = @ExcemptPercent) "
                End If

                If IsEffectiveDate Then
                    .Parameters.Add(New Data.SqlServerCe.SqlCeParameter("@EffectiveDate", SqlDbType.NVarChar))
                    sqlSlNo &= "  AND  (Tbl_Exc_Notification_SlNo.EffectiveDate = @EffectiveDate) "
                End If

                .CommandText = sqlSlNo
            End With

            ' Same log layout as the abatement worker, with ExcemptPercent as the percent element.
            Dim xLogAll As New StringBuilder("<l>")
            Dim xLogFile As String = Params.LogFileName
            Dim xSrvId As String = ""

            Try
                ' Second phase; a cancel or any exception here discards every insert of this run.
                For Each Dr As Object In Tbl.Rows
                    Try
                        If Not worker.CancellationPending Then
                            xLogAll.AppendLine("<log time='" & Now.ToLongDateString & " " & Now.ToShortTimeString & "'>")
                            xLogAll.Append("<id>")
                            xLogAll.Append(CStr(WorkedCount + 1))
                            xLogAll.Append("</id>")

                            Dim srvArr() As DataRow
                            srvArr = DtService.Select(String.Format("Service='{0}'", Dr("V1").ToString.Replace("'", "''")))
                            If srvArr.Length > 0 Then

                                xSrvId = srvArr(0)("ID")

                                xLogAll.Append("<servid>")
                                xLogAll.Append(xSrvId)
                                xLogAll.Append("</servid>")

                                xLogAll.Append("<service>")
                                xLogAll.Append(CStr(Dr("V1")))
                                xLogAll.Append("</service>")

                                DcGetExcNotiID.Parameters("@Service_ID").Value = xSrvId
                                DcGetExcNotiID.Parameters("@Notification").Value = Dr("V2")
                                Dim ExcNotiId As Object = DcGetExcNotiID.ExecuteScalar()

                                xLogAll.Append("<notification>")
                                xLogAll.Append(CStr(Dr("V2")))
                                xLogAll.Append("</notification>")

                                Dim NewParam As Boolean = False

                                If ExcNotiId Is Nothing OrElse IsDBNull(ExcNotiId) Then
                                    xLogAll.Append("<newnotification>")
                                    xLogAll.Append("YES")
                                    xLogAll.Append("</newnotification>")

                                    ExcNotiId = DcNxtNotiID.ExecuteScalar()
                                    If ExcNotiId Is Nothing OrElse IsDBNull(ExcNotiId) Then
                                        ExcNotiId = 1
                                    End If

                                    With DcExcNotiIns
                                        .Parameters("@ID").Value = ExcNotiId
                                        .Parameters("@Service_ID").Value = xSrvId
                                        .Parameters("@Notification").Value = Dr("V2")

                                        .Parameters("@Status").Value = True
                                        .Parameters("@Comment").Value = ""
                                        .Parameters("@Description").Value = ""
                                        .Parameters("@Created").Value = Now()
                                        .Parameters("@Modified").Value = Now()

                                        .ExecuteNonQuery()
                                        NewParam = True
                                    End With
                                Else
                                    xLogAll.Append("<newnotification>")
                                    xLogAll.Append("NO")
                                    xLogAll.Append("</newnotification>")
                                End If

                                With DcGetExcSlNo
                                    .Parameters("@Service").Value = Dr("V1")
                                    .Parameters("@Notification").Value = Dr("V2")
                                    .Parameters("@SerialNo").Value = Dr("V3")

                                    If IsPercent Then
                                        ' Non-numeric V4 becomes 0 and numeric text keeps its
                                        ' value, for example "7.5" gives 7.5; the insert uses the
                                        ' same rule.
                                        .Parameters("@ExcemptPercent").Value = IIf(IsNumeric(Dr("V4").ToString), Val(Dr("V4")), 0)
                                    End If
                                    If IsEffectiveDate Then
                                        .Parameters("@EffectiveDate").Value = IIf(Dr("V5").ToString.ToLower.Trim.Equals("null"), "", Trim(Dr("V5")))
                                    End If

                                    Dim slnoId As Object = .ExecuteScalar()
                                    xLogAll.Append("<serialno>")
                                    xLogAll.Append(CStr(Dr("V3")))
                                    xLogAll.Append("</serialno>")

                                    ' An equal serial row under an existing notification is
                                    ' skipped and logged as REJECTED False; everything else is
                                    ' inserted.
                                    If Not (NewParam OrElse slnoId Is Nothing OrElse IsDBNull(slnoId)) Then
                                        xLogAll.Append("<status>")
                                        xLogAll.Append("REJECTED " & NewParam)
                                        xLogAll.Append("</status>")
                                    Else


                                        slnoId = DcNxtSlNoID.ExecuteScalar()
                                        If slnoId Is Nothing OrElse IsDBNull(slnoId) Then
                                            slnoId = 1
                                        End If

                                        With DcExcSlNoIns
                                            .Parameters("@ID").Value = slnoId
                                            .Parameters("@Exc_NotificationID").Value = ExcNotiId
                                            .Parameters("@SerialNo").Value = Dr("V3")

                                            If IsPercent Then
                                                .Parameters("@ExcemptPercent").Value = IIf(IsNumeric(Dr("V4").ToString), Val(Dr("V4")), 0)
                                                xLogAll.Append("<ExcemptPercent>")
                                                xLogAll.Append(CStr(Dr("V4")))
                                                xLogAll.Append("</ExcemptPercent>")
                                            Else
                                                .Parameters("@ExcemptPercent").Value = 0
                                                xLogAll.Append("<ExcemptPercent>")
                                                xLogAll.Append("")
                                                xLogAll.Append("</ExcemptPercent>")
                                            End If

                                            If IsEffectiveDate Then
                                                .Parameters("@EffectiveDate").Value = IIf(Dr("V5").ToString.ToLower.Trim.Equals("null"), "", Trim(Dr("V5")))
                                                xLogAll.Append("<EffectiveDate>")
                                                xLogAll.Append(CStr(Dr("V5")))
                                                xLogAll.Append("</EffectiveDate>")
                                            Else
                                                .Parameters("@EffectiveDate").Value = ""
                                                xLogAll.Append("<EffectiveDate>")
                                                xLogAll.Append("")
                                                xLogAll.Append("</EffectiveDate>")
                                            End If

                                            .Parameters("@Status").Value = True
                                            .Parameters("@Comment").Value = ""
                                            .Parameters("@Description").Value = ""
                                            .Parameters("@Created").Value = Now()
                                            .Parameters("@Modified").Value = Now()

                                            .ExecuteNonQuery()
                                        End With
                                        xLogAll.Append("<status>")
                                        xLogAll.Append("ADDED " & NewParam)
                                        xLogAll.Append("</status>")
                                    End If

                                End With
                            Else
                                Throw New Exception("Service not found ! " & vbNewLine & Dr("V1"))
                            End If

                            xLogAll.AppendLine()
                            xLogAll.AppendLine("</log>")

                            WorkedCount += 1
                            UserState = New clsBgWSaveExcUserState
                            UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                            UserState.WorkInfo = UserState.WorkPercent & "% completed."
                            worker.ReportProgress(UserState.WorkPercent, UserState)
                        Else
                            ' Set Cancel to True
                            e.Result = Nothing
                            e.Cancel = True
                            UserState = New clsBgWSaveExcUserState
                            UserState.WorkPercent = (WorkedCount * 100) / RecordsCount
                            UserState.WorkInfo = "Cancelling..." & UserState.WorkPercent & "% completed."
                            worker.ReportProgress(UserState.WorkPercent, UserState)
                            ' Rollback comes before Exit Sub; the Finally still appends the
                            ' closing log element, and the Using closes the connection.
                            transaction.Rollback()
                            ExcWorkResult = "Updating Excemptions failed: Operation cancelled !"
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ' Rolls back all rows of the run; without a debugger the outer Catch then
                        ' replaces the exception with its OUTER message.
                        transaction.Rollback()
                        ExcWorkResult = "Updating Excemptions failed: Error occurred !"
                        e.Result = Nothing
                        If System.Diagnostics.Debugger.IsAttached Then Throw ex
                        Throw New Exception("INNER Error occurred while updating Excemption Notifications ..!")
                    End Try
                Next
                ' Commit happens only after every row was processed, and the success text is set
                ' because no failure path reaches this point.
                transaction.Commit()
                If ExcWorkResult.Trim.Length = 0 Then
                    ExcWorkResult = "Updating Excemptions succeeded !"
                End If

            Catch ex As Exception
                ' Under a debugger the original exception surfaces in e.Error; otherwise the
                ' generic OUTER message does.
                If System.Diagnostics.Debugger.IsAttached Then Throw ex
                ExcWorkResult = "Updating Excemptions failed: Error occurred !"
                Throw New Exception("OUTER Error occurred while updating Excemption Notifications ..!")
            Finally
                xLogAll.AppendLine("</l>")
                ' Appends this run's log to the file named in saveNEwExcemptions, and only while a
                ' debugger is attached.
                If System.Diagnostics.Debugger.IsAttached Then My.Computer.FileSystem.WriteAllText(xLogFile, xLogAll.ToString, True)
            End Try

        End Using
    End Sub

    ''' <summary>
    ''' A state object of another type makes TryCast return Nothing, and the resulting exception is
    ''' shown only under a debugger.
    ''' </summary>
    Private Sub BgWSaveExc_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        Try
            BgWSaveExcProgreePercent = e.ProgressPercentage
            Dim UserState As clsBgWSaveExcUserState = TryCast(e.UserState, clsBgWSaveExcUserState)
            BgWSaveExcProgressInfo = UserState.WorkInfo
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: BgWSaveExc_ProgressChanged " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub BgWSaveExc_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            If e.Cancelled Then
                BgWSaveExcProgressInfo = "Canceled!"
            ElseIf Not (e.Error Is Nothing) Then
                BgWSaveExcProgressInfo = "Error: " & e.Error.Message
            Else
                BgWSaveExcProgressInfo = "Done!"

                ' Only a successful run clears the bar; a cancelled or failed run leaves its last
                ' percent.
                BgWSaveExcProgreePercent = 0
            End If
            ' Raised whatever the outcome, but only when the abatement worker is no longer busy.
            ' The two completion handlers together raise Finished once per pair of runs.
            If Not BgWSaveAbt.IsBusy Then RaiseEvent Finished(Me, New EventArgs)
            ' After a cancelled or failed run, reading e.Result throws, so the Catch runs and the
            ' stored result is left as it was.
            BgWSaveExcResult = e.Result
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: BgWSaveExc_RunWorkerCompleted " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

#End Region

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

End Class
