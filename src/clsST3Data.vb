' Gives the rest of the program cached access to an encrypted SQL Server Compact database file.
' Read-only properties load service, exemption, abatement and reverse-charge lookup data on first
' read and keep it for the life of the instance. The constructor builds the connection string once
' from the folder and file name in clsGlobals, and every loader and the AssesseeData object use
' that string. Each loader opens its own connection and fills a fresh DataTable or DataSet through
' a SqlCeDataAdapter. On an error a loader shows a message box and returns False instead of
' throwing. The shared BackUpClientDatabase writes register and address rows from a caller's
' DataSet into a separate file, and first creates that file and its schema when the file is
' missing.
Imports System.Data.SqlServerCe

''' <summary>
''' Data Class
''' </summary>
Public Class clsST3Data
    ''' <summary>
    ''' Built once in New. The five loaders and the clsRegister created by AssesseeData all use it.
    ''' It is an empty string when _createConnectionString fails.
    ''' </summary>
    Private ConnectionString As String
    Private DatabaseFolder As String
    Private SdfFileName As String


    ''' <summary>
    ''' Nothing here means the data is not loaded yet or the last load failed. After a successful
    ''' load the property never reloads, so rows changed in the database later are not seen by this
    ''' instance.
    ''' </summary>
    Private m_ServiceTable As DataTable = Nothing
    Private m_ExcemptionDataset As DataSet = Nothing
    Private m_AbatementDataset As DataSet = Nothing
    Private m_UserExcemptionDataset As DataSet = Nothing
    Private m_ReverseChargeDataset As DataSet = Nothing

    'Public Functions
    ReadOnly Property ServiceTable() As DataTable
        Get
            ' The fill method assigns a new DataTable before it queries, so after a failed load
            ' the field is reset to Nothing. The failed read returns Nothing and the next read
            ' tries the load again.
            If m_ServiceTable Is Nothing Then
                If Not __fillServiceTable() Then m_ServiceTable = Nothing
            End If
            Return m_ServiceTable
        End Get
    End Property


    ReadOnly Property ExcemptionDataset() As DataSet
        Get
            ' Same rule as ServiceTable: a failed load resets the field, so the next read
            ' tries again.
            If m_ExcemptionDataset Is Nothing Then
                If Not __fillm_ExcemptionDataset() Then m_ExcemptionDataset = Nothing
            End If
            Return m_ExcemptionDataset
        End Get
    End Property


    ReadOnly Property AbatementDataset() As DataSet
        Get
            ' A fill can fail after List1 is loaded but before List2 or the relation exists.
            ' Resetting to Nothing means that half-built DataSet is never returned.
            If m_AbatementDataset Is Nothing Then
                If Not __fillm_AbatementDataset() Then m_AbatementDataset = Nothing
            End If
            Return m_AbatementDataset
        End Get
    End Property

    ReadOnly Property UserExcemptionDataset() As DataSet
        Get
            If m_UserExcemptionDataset Is Nothing Then
                ' This is a separate DataSet instance from ExcemptionDataset even though it is
                ' read from the same tables, so edits made to one do not show in the other.
                If Not __fillm_UserExcemptionDataset() Then m_UserExcemptionDataset = Nothing
            End If
            Return m_UserExcemptionDataset
        End Get
    End Property

    ReadOnly Property ReverseChargeDataset() As DataSet
        Get
            If m_ReverseChargeDataset Is Nothing Then
                ' Returns Nothing when either the Provider fill or the Receiver fill fails.
                If Not __fillm_ReverseChargeDataset() Then m_ReverseChargeDataset = Nothing
            End If
            Return m_ReverseChargeDataset
        End Get
    End Property

    Private _AssesseeData As clsRegister
    Public ReadOnly Property AssesseeData() As clsRegister
        Get
            ' Created on first read with the connection string held at that moment, then the same
            ' object is reused on every later read.
            If _AssesseeData Is Nothing Then
                _AssesseeData = New clsRegister(ConnectionString)
            End If
            Return _AssesseeData
        End Get
    End Property


    Public Sub New()
        ' The clsGlobals values are copied at construction, so changing them afterwards does not
        ' move an existing instance to another file.
        Me.SdfFileName = clsGlobals.SdfFileName
        Me.DatabaseFolder = clsGlobals.DatabaseFolder
        Me.ConnectionString = _createConnectionString(Me.DatabaseFolder & "\" & Me.SdfFileName)
    End Sub

    ''' <summary>
    ''' Shared so that BackUpClientDatabase can build strings for any file without an instance. Trim
    ''' removes only spaces around the path, not inside it.
    ''' </summary>
    Friend Shared Function _createConnectionString(ByVal SdfFullFileName As String) As String
        Try
            Return "Data Source=" & SdfFullFileName.Trim & ";Encrypt Database=True;Password=YOUR_DATABASE_PASSWORD;File Mode=Read Write;Persist Security Info=False;"
        Catch ex As Exception
            MessageBox.Show("01020246P : " & ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Opens the file only to prove it can be opened with these connection settings. The Return
    ''' True runs before the Finally block, and the Finally block still closes the connection.
    ''' </summary>
    Public Function ValidateDbFile(ByVal DbFileName As String) As Boolean
        Dim SQLConnection As New SqlServerCe.SqlCeConnection
        Try
            SQLConnection.ConnectionString = _createConnectionString(DbFileName)
            SQLConnection.Open()
            Return True
        Catch
            Return False
        Finally
            ' This inner Try keeps an error raised while closing from escaping the Finally block
            ' and replacing the return value already chosen.
            Try
                If SQLConnection IsNot Nothing Then
                    If SQLConnection.State <> ConnectionState.Closed Then
                        SQLConnection.Close()
                    End If
                    SQLConnection = Nothing
                End If
            Catch ex As Exception
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing when the file exists and opens, otherwise a fixed message text, so callers
    ''' test the result for Nothing.
    ''' </summary>
    Private Function ValidateConnectionDetails() As String
        Dim iErrorNo As Integer
        ' A missing file and a file that will not open both set iErrorNo to 1, so they produce the
        ' same message.
        If My.Computer.FileSystem.FileExists(Me.DatabaseFolder & "\" & Me.SdfFileName) Then
            If Me.ValidateDbFile(Me.DatabaseFolder & "\" & Me.SdfFileName) Then
                iErrorNo = 0
            Else
                iErrorNo = 1
            End If
        Else
            iErrorNo = 1
        End If

        If iErrorNo <> 0 Then
            Return "Database out of date..!" & Environment.NewLine & Environment.NewLine & "Contoso Tax Publications < 00000 00000, 00000 00001, 000 00000000 >"
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Shared, and it writes to the file named by SdfFullFileName, not to this instance's file. Any
    ''' exception along the way gives False, even after earlier steps have already written to the
    ''' file.
    ''' </summary>
    Friend Shared Function BackUpClientDatabase(ByVal SdfFullFileName As String, ByVal DataDataSet As DataSet) As Boolean
        Try
            Dim DbConnStr As String = _createConnectionString(SdfFullFileName)
            Using SqlConnection As New SqlServerCe.SqlCeConnection(DbConnStr)
                Using enDb As New SqlServerCe.SqlCeEngine(DbConnStr)
                    ' DataSource is the file path taken from the connection string. The schema is
                    ' built only when that file is missing. An existing file gets no schema check,
                    ' so a missing table makes the Fill below throw into the Catch.
                    If IO.File.Exists(SqlConnection.DataSource) = False Then
                        enDb.CreateDatabase()
                        Using CreateTableCommand As New SqlServerCe.SqlCeCommand
                            With CreateTableCommand
                                .Connection = SqlConnection
                                ' Tbl_Register.ID has no IDENTITY, so its values come from the
                                ' source rows, and the PRIMARY KEY rejects duplicates.
                                ' Tbl_Address.ID below is generated by the engine.
                                .CommandText = " CREATE TABLE Tbl_Register(" & _
                                                    "     ID bigint PRIMARY KEY   , " & _
                                                    "Code nvarchar (255) DEFAULT ('')  , " & _
                                                    "AssesseeName nvarchar (255) DEFAULT ('')  , " & _
                                                    "STCNo nvarchar (255) DEFAULT ('')  , " & _
                                                    "PremisesCode nvarchar (255) DEFAULT ('')  , " & _
                                                    "Constitution nvarchar (255) DEFAULT ('')  , " & _
                                                    "Status bit  , " & _
                                                    "Comments nvarchar (255) DEFAULT ('')  , " & _
                                                    "Description nvarchar (4000) DEFAULT ('')  , " & _
                                                    "Created datetime  , " & _
                                                    "Modified datetime  , " & _
                                                    "OpeningBalance bigint  , " & _
                                                    "ClosingBalance bigint  " & _
                                                    ");"  ' SQLCE database engine does not support multistatement batches or GO keyword. (Reference: Page 108, SQL Server 2005 Compact Edition)
                                ' Each command opens and then closes the shared connection, so the
                                ' connection is closed again when the adapters below use it. The
                                ' adapters open and close it themselves.
                                .Connection.Open()
                                .ExecuteNonQuery()
                                .Connection.Close()
                            End With
                        End Using
                        Using CreateTableCommand As New SqlServerCe.SqlCeCommand
                            With CreateTableCommand
                                .Connection = SqlConnection
                                .CommandText = " CREATE TABLE Tbl_Address(" & _
                                                    "     ID bigint  IDENTITY(1,1) PRIMARY KEY   , " & _
                                                    "RegisterID bigint  , " & _
                                                    "AddressLine1 nvarchar (255) DEFAULT ('')  , " & _
                                                    "AddressLine2 nvarchar (255) DEFAULT ('')  , " & _
                                                    "PIN nvarchar (255) DEFAULT ('')  , " & _
                                                    "Phone nvarchar (255) DEFAULT ('')  , " & _
                                                    "Commissionerate nvarchar (255) DEFAULT ('')  , " & _
                                                    "Division nvarchar (255) DEFAULT ('')  , " & _
                                                    "Range nvarchar (255) DEFAULT ('')  , " & _
                                                    "Status bit  , " & _
                                                    "Comment nvarchar (255) DEFAULT ('')  , " & _
                                                    "Description nvarchar (4000) DEFAULT ('')  , " & _
                                                    "Created datetime  , " & _
                                                    "Modified datetime  " & _
                                                    "); "
                                .Connection.Open()
                                .ExecuteNonQuery()
                                .Connection.Close()
                            End With
                        End Using
                        Using CreateTableCommand As New SqlServerCe.SqlCeCommand
                            With CreateTableCommand
                                .Connection = SqlConnection
                                ' The foreign key can only be added once both tables exist. With
                                ' ON DELETE CASCADE, deleting a register row also deletes its
                                ' address rows.
                                .CommandText = " ALTER TABLE Tbl_Address " & _
                                                " ADD CONSTRAINT Address_Register " & _
                                                " FOREIGN KEY (RegisterID) REFERENCES Tbl_Register(ID) ON DELETE CASCADE ON UPDATE CASCADE ; "
                                .Connection.Open()
                                .ExecuteNonQuery()
                                .Connection.Close()
                            End With
                        End Using
                        Using CreateTableCommand As New SqlServerCe.SqlCeCommand
                            With CreateTableCommand
                                .Connection = SqlConnection
                                ' KEYVS is created empty, and nothing in this method writes to it.
                                .CommandText = " CREATE TABLE KEYVS(" & _
                                                    "     ID bigint  IDENTITY(1,1) PRIMARY KEY   , " & _
                                                    "Comment nvarchar (255) DEFAULT ('')  , " & _
                                                    "Description nvarchar (4000) DEFAULT ('')  , " & _
                                                    "Created datetime  , " & _
                                                    "Modified datetime  " & _
                                                    "); "
                                .Connection.Open()
                                .ExecuteNonQuery()
                                .Connection.Close()
                            End With
                        End Using
                    End If
                End Using
                ' One DataSet holds both tables. Tbl_Register is updated before Tbl_Address so
                ' that, under the foreign key, each RegisterID already exists when its address row
                ' is inserted.
                Using data As New DataSet
                    Using dataAdapter As New SqlServerCe.SqlCeDataAdapter
                        With dataAdapter
                            Dim MyLocalCommand As New SqlServerCe.SqlCeCommand
                            MyLocalCommand.Connection = SqlConnection
                            MyLocalCommand.CommandText = "SELECT * FROM Tbl_Register;"
                            .SelectCommand = MyLocalCommand
                            ' FillSchema loads the primary key before Fill. That lets Merge match
                            ' incoming rows to stored rows by ID and lets the command builder
                            ' generate key-based commands. Without a key, Merge would append every
                            ' incoming row.
                            .FillSchema(data, SchemaType.Source, "Tbl_Register")
                            .Fill(data, "Tbl_Register")
                            ' Update writes only rows whose RowState is not Unchanged after the
                            ' merge. Rows the merge appends (those the file does not hold yet) keep
                            ' their state from DataDataSet, so the Unchanged ones among them are
                            ' marked Added to be inserted.
                            Dim held As Integer = data.Tables("Tbl_Register").Rows.Count
                            ' DataDataSet must contain a table named Tbl_Register with compatible
                            ' columns. If that table is missing, Merge throws, and the method
                            ' returns False before anything is written.
                            data.Tables("Tbl_Register").Merge(DataDataSet.Tables("Tbl_Register"))
                            ' Example: the file holds 10 rows and DataDataSet has 12 rows, of
                            ' which 3 have IDs not in the file. After the merge the table has 13
                            ' rows, and i runs from 10 to 12 over exactly the 3 appended rows.
                            For i As Integer = held To data.Tables("Tbl_Register").Rows.Count - 1
                                If data.Tables("Tbl_Register").Rows(i).RowState = DataRowState.Unchanged Then data.Tables("Tbl_Register").Rows(i).SetAdded()
                            Next
                            ' The builder creates the insert, update and delete commands from the
                            ' select text and the key. Update then runs one of them for each row
                            ' whose state is not Unchanged.
                            Using mySelectCommand As New SqlServerCe.SqlCeCommandBuilder(dataAdapter)
                                .Update(data, "Tbl_Register")
                            End Using
                        End With
                    End Using
                    Using dataAdapter As New SqlServerCe.SqlCeDataAdapter
                        With dataAdapter
                            Dim MyLocalCommand As New SqlServerCe.SqlCeCommand
                            MyLocalCommand.Connection = SqlConnection
                            MyLocalCommand.CommandText = "SELECT * FROM Tbl_Address;"
                            .SelectCommand = MyLocalCommand
                            .FillSchema(data, SchemaType.Source, "Tbl_Address")
                            .Fill(data, "Tbl_Address")
                            ' Same merge-and-insert steps as for Tbl_Register, applied to the
                            ' address rows after their register rows are stored.
                            Dim held As Integer = data.Tables("Tbl_Address").Rows.Count
                            data.Tables("Tbl_Address").Merge(DataDataSet.Tables("Tbl_Address"))
                            For i As Integer = held To data.Tables("Tbl_Address").Rows.Count - 1
                                If data.Tables("Tbl_Address").Rows(i).RowState = DataRowState.Unchanged Then data.Tables("Tbl_Address").Rows(i).SetAdded()
                            Next
                            Using mySelectCommand As New SqlServerCe.SqlCeCommandBuilder(dataAdapter)
                                .Update(data, "Tbl_Address")
                            End Using
                        End With
                    End Using
                End Using
            End Using
            ' True only after both tables have been updated without an exception.
            Return True
        Catch ex As Exception
            ' The error text is shown only when a debugger is attached. Otherwise the failure
            ' reaches the caller only as False.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("Error on clsST3Data.BackUpClientDatabase : {0}{1}{0}{2}", Environment.NewLine, ex.Message, ex.StackTrace))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads one row per service and account-code pair into m_ServiceTable, which the ServiceTable
    ''' property assigned just before the query runs.
    ''' </summary>
    Private Function __fillServiceTable() As Boolean
        Dim cn As SqlCeConnection = Nothing
        Dim cm As SqlCeCommand = Nothing
        Dim da As New SqlCeDataAdapter

        Try
            ' The objects are created inside the Try. If creating the connection throws, cn stays
            ' Nothing, and the Close in the Finally block throws an error that the inner Try
            ' absorbs.
            cn = New SqlCeConnection
            cm = New SqlCeCommand
            da = New SqlCeDataAdapter
            m_ServiceTable = New DataTable


            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
            cn.ConnectionString = Me.ConnectionString
            cn.Open()
            ' The inner join drops services that have no Tbl_AcCode row and repeats a service once
            ' for each matching row. ServiceSubClause joins the two texts with a space, so Service
            ' "A" and SubClause "(b)" give "A (b)". Under standard SQL, a NULL in either part
            ' makes the result NULL.
            cm.CommandText = "SELECT Tbl_Service.ID, Tbl_Service.Service, Tbl_Service.Code, " & _
                                "Tbl_Service.SubClause, Tbl_Service.Service + ' ' + Tbl_Service.SubClause AS ServiceSubClause, " & _
                                " Tbl_Service.Status, Tbl_Service.Comment, Tbl_Service.Description, Tbl_Service.Created, " & _
                                "Tbl_Service.Modified, Tbl_AcCode.Service_ID, Tbl_AcCode.Tax, " & _
                                " Tbl_AcCode.EduCess, Tbl_AcCode.SHECess, Tbl_AcCode.Interest, Tbl_AcCode.Penalty, " & _
                                "Tbl_AcCode.Deduction, Tbl_AcCode.Status AS AcCodeStatus, " & _
                                " Tbl_AcCode.Comment AS AcCodeComment, Tbl_AcCode.Description AS AcCodeDescription, " & _
                                "Tbl_AcCode.Created AS AcCodeCreated, " & _
                                " Tbl_AcCode.Modified AS AcCodeModified " & _
                                " FROM Tbl_Service INNER JOIN " & _
                                " Tbl_AcCode ON Tbl_Service.ID = Tbl_AcCode.Service_ID " & _
                                " ORDER BY Tbl_Service.Service"
            cm.Connection = cn
            da.SelectCommand = cm

            ' The connection is already open, so the adapter leaves it open, and the Finally block
            ' closes it.
            da.Fill(m_ServiceTable)

            Return True

        Catch vError As Exception
            ' Returns False, and the ServiceTable property then sets the field back to Nothing.
            MessageBox.Show("01020236P : " & vError.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            Try
                cn.Close()
            Catch ex As Exception

            End Try
        End Try

    End Function

    ''' <summary>
    ''' Builds a DataSet with notifications in List1 and their serial-number rows in List2, linked
    ''' by a relation so each notification row can list its serial rows.
    ''' </summary>
    Private Function __fillm_ExcemptionDataset() As Boolean
        Dim cn As SqlCeConnection = Nothing
        Dim cm As SqlCeCommand = Nothing
        Dim da As New SqlCeDataAdapter

        Try
            cn = New SqlCeConnection
            cm = New SqlCeCommand
            da = New SqlCeDataAdapter
            m_ExcemptionDataset = New DataSet("Excemption")


            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
            cn.ConnectionString = Me.ConnectionString
            cn.Open()
            ' The SQL alias List1 has no effect on the DataTable. The table's name comes from the
            ' second argument to Fill.
            cm.CommandText = "SELECT ID, Service_ID, Notification, Status FROM Tbl_Exc_Notification AS List1 ORDER BY Service_ID"
            cm.Connection = cn
            da.SelectCommand = cm
            da.Fill(m_ExcemptionDataset, "List1")

            ' The derived table flattens the join so that the outer select can use plain column
            ' names. The inner join leaves out serial rows whose notification does not exist.
            cm.CommandText = " SELECT ID, Service_ID, Exc_NotificationID, Notification, SerialNo, ExcemptPercent, " & _
                                "Status, Comment, EffectiveDate FROM  " & _
                                "(   SELECT Tbl_Exc_Notification_SlNo.ID, Tbl_Exc_Notification.Service_ID, " & _
                                "Tbl_Exc_Notification.Notification, Tbl_Exc_Notification_SlNo.Exc_NotificationID, " & _
                                "Tbl_Exc_Notification_SlNo.SerialNo,  " & _
                                " Tbl_Exc_Notification_SlNo.ExcemptPercent, Tbl_Exc_Notification_SlNo.Status, " & _
                                "Tbl_Exc_Notification_SlNo.Comment, " & _
                                "Tbl_Exc_Notification_SlNo.EffectiveDate  " & _
                                " FROM Tbl_Exc_Notification INNER JOIN Tbl_Exc_Notification_SlNo ON " & _
                                "Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID " & _
                                " ) " & _
                                " AS List2 " & _
                                " ORDER BY Service_ID, Notification, SerialNo "

            ' cm is still the adapter's SelectCommand, so changing its CommandText is enough to
            ' run the second query on the same open connection.
            da.Fill(m_ExcemptionDataset, "List2")

            ' With constraints on, this adds a unique constraint on List1.ID and a foreign key on
            ' List2.Exc_NotificationID, so duplicate List1 IDs throw here into the Catch. Example:
            ' a List1 row with ID 7 and three List2 rows carrying Exc_NotificationID 7 returns
            ' those three from GetChildRows.
            m_ExcemptionDataset.Relations.Add(New DataRelation("L1L2", _
                                                               m_ExcemptionDataset.Tables("List1").Columns("ID"), _
                                                               m_ExcemptionDataset.Tables("List2").Columns( _
                                                                "Exc_NotificationID"), True))

            Return True

        Catch vError As Exception
            MessageBox.Show("01020236P : " & vError.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            Try
                cn.Close()
            Catch ex As Exception

            End Try
        End Try

    End Function

    ''' <summary>
    ''' Same two-table shape as the exemption loader, read from the Abt tables with AbatePercent in
    ''' place of ExcemptPercent.
    ''' </summary>
    Private Function __fillm_AbatementDataset() As Boolean
        Dim cn As SqlCeConnection = Nothing
        Dim cm As SqlCeCommand = Nothing
        Dim da As New SqlCeDataAdapter

        Try
            cn = New SqlCeConnection
            cm = New SqlCeCommand
            da = New SqlCeDataAdapter
            m_AbatementDataset = New DataSet("Abatement")


            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
            cn.ConnectionString = Me.ConnectionString
            cn.Open()
            cm.CommandText = "SELECT ID, Service_ID, Notification, Status FROM Tbl_Abt_Notification AS List1 ORDER BY Service_ID"
            cm.Connection = cn
            da.SelectCommand = cm
            da.Fill(m_AbatementDataset, "List1")

            cm.CommandText = " SELECT ID, Service_ID, Abt_NotificationID, Notification, SerialNo, AbatePercent, " & _
                                "Status, Comment, EffectiveDate FROM  " & _
                                "(   SELECT Tbl_Abt_Notification_SlNo.ID, Tbl_Abt_Notification.Service_ID, " & _
                                "Tbl_Abt_Notification.Notification, Tbl_Abt_Notification_SlNo.Abt_NotificationID, " & _
                                "Tbl_Abt_Notification_SlNo.SerialNo,  " & _
                                " Tbl_Abt_Notification_SlNo.AbatePercent, Tbl_Abt_Notification_SlNo.Status, " & _
                                "Tbl_Abt_Notification_SlNo.Comment, " & _
                                "Tbl_Abt_Notification_SlNo.EffectiveDate  " & _
                                " FROM Tbl_Abt_Notification INNER JOIN Tbl_Abt_Notification_SlNo ON " & _
                                "Tbl_Abt_Notification.ID = Tbl_Abt_Notification_SlNo.Abt_NotificationID " & _
                                " ) " & _
                                " AS List2 " & _
                                " ORDER BY Service_ID, Notification, SerialNo "

            da.Fill(m_AbatementDataset, "List2")

            ' Each DataSet owns its own relation collection, so the name L1L2 can be reused in
            ' every loader.
            m_AbatementDataset.Relations.Add(New DataRelation("L1L2", _
                                                               m_AbatementDataset.Tables("List1").Columns("ID"), _
                                                               m_AbatementDataset.Tables("List2").Columns( _
                                                                "Abt_NotificationID"), True))

            Return True

        Catch vError As Exception
            MessageBox.Show("03021136A : " & vError.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            Try
                cn.Close()
            Catch ex As Exception

            End Try
        End Try

    End Function

    ''' <summary>
    ''' Runs the same queries as the exemption loader, but into its own DataSet held in
    ''' m_UserExcemptionDataset.
    ''' </summary>
    Private Function __fillm_UserExcemptionDataset() As Boolean
        Dim cn As SqlCeConnection = Nothing
        Dim cm As SqlCeCommand = Nothing
        Dim da As New SqlCeDataAdapter

        Try
            cn = New SqlCeConnection
            cm = New SqlCeCommand
            da = New SqlCeDataAdapter
            ' The DataSet name matches the one the exemption loader uses. The name only labels the
            ' DataSet; the two objects stay separate.
            m_UserExcemptionDataset = New DataSet("Excemption")


            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
            cn.ConnectionString = Me.ConnectionString
            cn.Open()
            cm.CommandText = "SELECT ID, Service_ID, Notification, Status FROM Tbl_Exc_Notification AS List1 ORDER BY Service_ID"
            cm.Connection = cn
            da.SelectCommand = cm
            da.Fill(m_UserExcemptionDataset, "List1")

            cm.CommandText = " SELECT ID, Service_ID, Exc_NotificationID, Notification, SerialNo, ExcemptPercent, " & _
                                "Status, Comment, EffectiveDate FROM  " & _
                                "(   SELECT Tbl_Exc_Notification_SlNo.ID, Tbl_Exc_Notification.Service_ID, " & _
                                "Tbl_Exc_Notification.Notification, Tbl_Exc_Notification_SlNo.Exc_NotificationID, " & _
                                "Tbl_Exc_Notification_SlNo.SerialNo,  " & _
                                " Tbl_Exc_Notification_SlNo.ExcemptPercent, Tbl_Exc_Notification_SlNo.Status, " & _
                                "Tbl_Exc_Notification_SlNo.Comment, " & _
                                "Tbl_Exc_Notification_SlNo.EffectiveDate  " & _
                                " FROM Tbl_Exc_Notification INNER JOIN Tbl_Exc_Notification_SlNo ON " & _
                                "Tbl_Exc_Notification.ID = Tbl_Exc_Notification_SlNo.Exc_NotificationID " & _
                                " ) " & _
                                " AS List2 " & _
                                " ORDER BY Service_ID, Notification, SerialNo "
            cm.Connection = cn
            da.SelectCommand = cm
            da.Fill(m_UserExcemptionDataset, "List2")

            m_UserExcemptionDataset.Relations.Add(New DataRelation("L1L2", _
                                                               m_UserExcemptionDataset.Tables("List1").Columns("ID"), _
                                                               m_UserExcemptionDataset.Tables("List2").Columns( _
                                                                "Exc_NotificationID"), True))

            Return True

        Catch vError As Exception
            MessageBox.Show("01020236P : " & vError.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            Try
                cn.Close()
            Catch ex As Exception

            End Try
        End Try

    End Function
    ''' <summary>
    ''' Loads the provider and receiver reverse-charge tables side by side. These tables use a
    ''' ServiceID column rather than Service_ID.
    ''' </summary>
    Private Function __fillm_ReverseChargeDataset() As Boolean
        Dim cn As SqlCeConnection = Nothing
        Dim cm As SqlCeCommand = Nothing
        Dim da As New SqlCeDataAdapter

        Try
            cn = New SqlCeConnection
            cm = New SqlCeCommand
            da = New SqlCeDataAdapter
            m_ReverseChargeDataset = New DataSet("ReverseCharge")

            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
            cn.ConnectionString = Me.ConnectionString
            cn.Open()
            cm.CommandText = " SELECT ID, ServiceID, ReverseCharge, Status, Comment, Description FROM " & _
                            "Tbl_Reverse_Provider AS Provider ORDER BY ServiceID"

            cm.Connection = cn
            da.SelectCommand = cm
            da.Fill(m_ReverseChargeDataset, "Provider")

            cm.CommandText = " SELECT ID, ServiceID, ReverseCharge, Status, Comment, Description FROM " & _
                                        "Tbl_Reverse_Receiver AS Receiver ORDER BY ServiceID"

            ' No relation is added, so the Provider and Receiver tables are tied only by equal
            ' ServiceID values.
            da.Fill(m_ReverseChargeDataset, "Receiver")

            Return True

        Catch vError As Exception
            MessageBox.Show("03020258P : " & vError.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            Try
                ' Runs whether the fills succeed or fail. An error from Close is absorbed so it
                ' cannot replace the return value.
                cn.Close()
            Catch ex As Exception

            End Try
        End Try

    End Function
End Class
