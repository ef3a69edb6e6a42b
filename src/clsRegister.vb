' Reads and writes the client register in a SQL Server Compact database through one connection
' that the constructor opens and every later command uses. The constructor builds the two SELECT
' commands and adapters and fills SearchDataSet; ReFillDataset clears and refills it, so callers
' see saved changes only after calling it. SaveToDb returns the register row's ID, which is the
' key SaveAddressToDb stores as the address's RegisterID; each save runs in its own transaction.
' The restore methods insert backup rows one by one inside a single transaction and give each a
' new ID from getNextID under that same transaction. Constructor and delete errors are shown in a
' message box, save errors come back in ErrorMsg, and restore errors roll back and are rethrown.
Imports System.Data.SqlServerCe

''' <summary>
''' The client register: Tbl_Register and its Tbl_Address rows in the program's database. Keeps one
''' open connection for its lifetime. SearchDataSet holds the tables "Tbl_Register" and
''' "Tbl_Address"; ReFillDataset reloads them after a change. Errors while opening are only shown,
''' so the dataset may stay empty.
''' </summary>
Public Class clsRegister

    Friend Const RegisterTableName As String = "Tbl_Register"
    Friend Const AddressTableName As String = "Tbl_Address"
    ''' <summary>
    ''' Opened once in the constructor and left open; no method opens it, so every command depends
    ''' on that first Open having succeeded.
    ''' </summary>
    Private conCompact As New SqlCeConnection
    Private CmdTbl_Register As New SqlCeCommand
    Private CmdTbl_Address As New SqlCeCommand

    Private adpRegister As SqlCeDataAdapter
    Private adpAddress As SqlCeDataAdapter

    ''' <summary>
    ''' Fill creates the two tables under RegisterTableName and AddressTableName on the first load;
    ''' later loads reuse them.
    ''' </summary>
    Private m_DataSet As New DataSet
    Public ReadOnly Property SearchDataSet As DataSet
        Get
            Return m_DataSet
        End Get
    End Property

    ''' <summary>
    ''' Needs both adapters, so it works only after the constructor has got past creating them.
    ''' </summary>
    Public Function ReFillDataset() As Boolean

        ' Clear empties the rows but keeps the columns; the tables have no primary key here, so
        ' without it each refill would add every row a second time.
        SearchDataSet.Clear()

        ' Fill leaves an already open connection open, so the shared connection stays usable
        ' afterwards.
        adpRegister.Fill(SearchDataSet, RegisterTableName)
        adpAddress.Fill(SearchDataSet, AddressTableName)
        Return True

    End Function

    Public Sub New(ByVal ConnectionString As String)

        Try
            If conCompact.State <> ConnectionState.Closed Then conCompact.Close()
            conCompact.ConnectionString = ConnectionString
            ' Every later command relies on this connection being open.
            conCompact.Open()

            With CmdTbl_Register
                ' These column lists become the DataSet's columns, and rows load in ascending ID.
                .CommandText = "SELECT ID, Code, AssesseeName, STCNo, PremisesCode, Constitution, Status, Comments, Description, Created, Modified, OpeningBalance, ClosingBalance " &
                    " FROM Tbl_Register" &
                    " ORDER BY ID"
                .Connection = conCompact
            End With
            With CmdTbl_Address
                .CommandText = "SELECT ID, RegisterID, AddressLine1, AddressLine2, PIN, Phone, Commissionerate, Division, Range, Status, Comment, Description, Created, Modified " &
                    " FROM Tbl_Address" &
                    " ORDER BY ID"
                .Connection = conCompact
            End With

            ' Filled rows stay in the Added state instead of Unchanged, so that a backup
            ' (clsST3Data.BackUpClientDatabase merges SearchDataSet into the file) writes them.
            adpRegister = New SqlCeDataAdapter(CmdTbl_Register)
            adpRegister.AcceptChangesDuringFill = False
            adpAddress = New SqlCeDataAdapter(CmdTbl_Address)
            adpAddress.AcceptChangesDuringFill = False
            ReFillDataset()

        Catch ex As Exception
            MessageBox.Show(" Register " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Table goes into the SQL text as is, so it must name a table with an ID column. Passing tx
    ''' reads the maximum inside the caller's transaction, so rows that transaction already inserted
    ''' count: after inserting ID 5 the next call returns 6.
    ''' </summary>
    Public Function getNextID(ByVal Table As String, Optional ByVal tx As SqlCeTransaction = Nothing) As Long
        ' Returns 1 on an empty table, otherwise the highest ID plus 1.
        Dim Query As String = String.Format("SELECT COALESCE (MAX(ID), 0) + 1 AS ID FROM {0}", Table)
        Using sqlCommand As New SqlCeCommand(Query, conCompact, tx)
            Return CLng(sqlCommand.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Query must return a number in its first column; a query returning no rows gives Nothing,
    ''' which CLng turns into 0.
    ''' </summary>
    Public Function getRowCount(ByVal Query As String) As Long
        Using sqlCommand As New SqlCeCommand(Query, conCompact)
            Return CLng(sqlCommand.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' A free code of 4 digits and 2 letters (e.g. "6857TK"), the part after the 2-letter name
    ''' prefix that frmClients puts in front. With InSixCharLength False, 2 more letters go in front.
    ''' A code counts as taken when a register code ends with it.
    ''' </summary>
    Public Function GetAssesseeCode(ByVal InSixCharLength As Boolean) As String
        Const Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim Rnd As New Random()
        ' The taken codes are read once, before the loop, and each try is checked against that
        ' list.
        Dim Taken As List(Of String) = getCustomerCodeArray()
        Dim Code As String
        Do
            ' Rnd.Next(1000, 10000) gives 1000 to 9999, always four digits, and each Letters
            ' lookup picks one of A to Z, e.g. 6857, T, K gives "6857TK". The check ignores case,
            ' so a register code "xy6857tk" makes the loop try again.
            Code = Rnd.Next(1000, 10000).ToString() & Letters(Rnd.Next(Letters.Length)) & Letters(Rnd.Next(Letters.Length))
        Loop While Taken.Exists(Function(c) c.EndsWith(Code, StringComparison.OrdinalIgnoreCase))
        ' The two extra letters are added after the check, so only the six-character part is known
        ' to be unused.
        If Not InSixCharLength Then
            Code = Letters(Rnd.Next(Letters.Length)) & Letters(Rnd.Next(Letters.Length)) & Code
        End If
        Return Code
    End Function

    ''' <summary>The codes of all register rows.</summary>
    Public Function getCustomerCodeArray() As List(Of String)
        Dim Codes As New List(Of String)
        Using sqlCommand As New SqlCeCommand("SELECT Code FROM Tbl_Register ORDER BY ID", conCompact)
            Using Reader = sqlCommand.ExecuteReader()
                While Reader.Read()
                    ' Rows with a NULL code are skipped, so the list can be shorter than the
                    ' table.
                    If Not Reader.IsDBNull(0) Then Codes.Add(Reader.GetString(0))
                End While
            End Using
        End Using
        Return Codes
    End Function

    ''' <summary>
    ''' An empty FormIDCode inserts a new row with the next ID; otherwise the row whose code is
    ''' FormIDCode is updated (its Created stays). ID returns the row's ID. Returns False with
    ''' ErrorMsg set when saving fails.
    ''' </summary>
    Public Function SaveToDb(ByVal FormIDCode As String, ByVal Code As String, ByVal AssesseeName As String, ByVal STCNo As String,
                             ByVal PremisesCode As String, ByVal Constitution As String, ByVal Created As Date, ByVal Modified As Date,
                             ByVal Comments As String, ByVal Description As String, ByRef ErrorMsg As String, ByRef ID As Long) As Boolean
        Dim tx As SqlCeTransaction = Nothing
        Try
            tx = conCompact.BeginTransaction
            Using cmd As New SqlCeCommand("", conCompact, tx)
                With cmd
                    If FormIDCode Is Nothing OrElse FormIDCode.Trim.Length = 0 Then
                        ' ID is set before the insert runs, so on a False return it can hold an ID
                        ' whose row was rolled back.
                        ID = getNextID("Tbl_Register", tx)
                        .CommandText = "INSERT INTO Tbl_Register (ID, Code, AssesseeName, STCNo, PremisesCode, Constitution, Status, Comments, Description, Created, Modified, OpeningBalance, ClosingBalance)" &
                            " VALUES (@ID, @Code, @AssesseeName, @STCNo, @PremisesCode, @Constitution, @Status, @Comments, @Description, @Created, @Modified, 0, 0)"
                        ' New rows always start with Status True and both balances 0; the UPDATE
                        ' text leaves Status, Created and the balances out, so an edit keeps them.
                        .Parameters.Add("@Status", SqlDbType.Bit).Value = True
                        .Parameters.Add("@Created", SqlDbType.DateTime).Value = Created
                    Else
                        ' The row is found by FormIDCode, the code before the edit, while Code is
                        ' the value written, so a client can get a new code: FormIDCode "AB6857TK"
                        ' with Code "CD6857TK" changes that row's code.
                        Using find As New SqlCeCommand("SELECT ID FROM Tbl_Register WHERE Code = @FormID", conCompact, tx)
                            find.Parameters.Add("@FormID", SqlDbType.NVarChar).Value = FormIDCode.Trim
                            Dim found As Object = find.ExecuteScalar()
                            ' ExecuteScalar gives Nothing when no row matches; throwing sends it
                            ' to the Catch, which rolls back and reports the text in ErrorMsg.
                            If found Is Nothing OrElse IsDBNull(found) Then Throw New Exception("Client " & FormIDCode & " not found.")
                            ID = CLng(found)
                        End Using
                        .CommandText = "UPDATE Tbl_Register SET Code = @Code, AssesseeName = @AssesseeName, STCNo = @STCNo, PremisesCode = @PremisesCode," &
                            " Constitution = @Constitution, Comments = @Comments, Description = @Description, Modified = @Modified WHERE ID = @ID"
                    End If
                    ' Added after the branch because both the INSERT and the UPDATE text use these
                    ' parameters by name.
                    .Parameters.Add("@ID", SqlDbType.BigInt).Value = ID
                    .Parameters.Add("@Code", SqlDbType.NVarChar).Value = Code
                    .Parameters.Add("@AssesseeName", SqlDbType.NVarChar).Value = AssesseeName
                    .Parameters.Add("@STCNo", SqlDbType.NVarChar).Value = STCNo
                    .Parameters.Add("@PremisesCode", SqlDbType.NVarChar).Value = PremisesCode
                    .Parameters.Add("@Constitution", SqlDbType.NVarChar).Value = Constitution
                    .Parameters.Add("@Comments", SqlDbType.NVarChar).Value = Comments
                    .Parameters.Add("@Description", SqlDbType.NVarChar).Value = Description
                    .Parameters.Add("@Modified", SqlDbType.DateTime).Value = Modified
                    .ExecuteNonQuery()
                End With
            End Using
            ' Commit comes only after the statement ran without error.
            tx.Commit()
            Return True
        Catch ex As Exception
            ErrorMsg = ex.Message
            ' tx is Nothing only when BeginTransaction itself failed, so there is nothing to roll
            ' back.
            If tx IsNot Nothing Then tx.Rollback()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Updates the address of register row RegisterID; when FormID is empty (a new client) or the
    ''' row has no address yet, inserts it. Returns False with ErrorMsg set when saving fails.
    ''' </summary>
    Public Function SaveAddressToDb(ByVal FormID As String, ByVal RegisterID As Long, ByVal AddressLine1 As String, ByVal AddressLine2 As String,
                                    ByVal PIN As String, ByVal Phone As String, ByVal Commissionerate As String, ByVal Division As String,
                                    ByVal Range As String, ByVal Status As Boolean, ByVal Created As Date, ByVal Modified As Date,
                                    ByVal Comment As String, ByVal Description As String, ByRef ErrorMsg As String) As Boolean
        Dim tx As SqlCeTransaction = Nothing
        Try
            tx = conCompact.BeginTransaction
            Using cmd As New SqlCeCommand("", conCompact, tx)
                With cmd
                    ' Every parameter is added up front so the same command can run the UPDATE and
                    ' then, if needed, the INSERT.
                    .Parameters.Add("@RegisterID", SqlDbType.BigInt).Value = RegisterID
                    .Parameters.Add("@AddressLine1", SqlDbType.NVarChar).Value = AddressLine1
                    .Parameters.Add("@AddressLine2", SqlDbType.NVarChar).Value = AddressLine2
                    .Parameters.Add("@PIN", SqlDbType.NVarChar).Value = PIN
                    .Parameters.Add("@Phone", SqlDbType.NVarChar).Value = Phone
                    .Parameters.Add("@Commissionerate", SqlDbType.NVarChar).Value = Commissionerate
                    .Parameters.Add("@Division", SqlDbType.NVarChar).Value = Division
                    .Parameters.Add("@Range", SqlDbType.NVarChar).Value = Range
                    .Parameters.Add("@Status", SqlDbType.Bit).Value = Status
                    .Parameters.Add("@Comment", SqlDbType.NVarChar).Value = Comment
                    .Parameters.Add("@Description", SqlDbType.NVarChar).Value = Description
                    .Parameters.Add("@Created", SqlDbType.DateTime).Value = Created
                    .Parameters.Add("@Modified", SqlDbType.DateTime).Value = Modified
                    Dim Updated As Integer = 0
                    If FormID IsNot Nothing AndAlso FormID.Trim.Length > 0 Then
                        ' Matches on RegisterID, so every address row of that client gets the same
                        ' values.
                        .CommandText = "UPDATE Tbl_Address SET AddressLine1 = @AddressLine1, AddressLine2 = @AddressLine2, PIN = @PIN, Phone = @Phone," &
                            " Commissionerate = @Commissionerate, Division = @Division, Range = @Range, Status = @Status, Comment = @Comment," &
                            " Description = @Description, Modified = @Modified WHERE RegisterID = @RegisterID"
                        Updated = .ExecuteNonQuery()
                    End If
                    ' Updated stays 0 when FormID is empty or when no address row matched, e.g. an
                    ' existing client saved without an address gets one inserted now. Only this
                    ' path writes Created, and it leaves ID to the table.
                    If Updated = 0 Then
                        .CommandText = "INSERT INTO Tbl_Address (RegisterID, AddressLine1, AddressLine2, PIN, Phone, Commissionerate, Division, Range, Status, Comment, Description, Created, Modified)" &
                            " VALUES (@RegisterID, @AddressLine1, @AddressLine2, @PIN, @Phone, @Commissionerate, @Division, @Range, @Status, @Comment, @Description, @Created, @Modified)"
                        .ExecuteNonQuery()
                    End If
                End With
            End Using
            tx.Commit()
            Return True
        Catch ex As Exception
            ErrorMsg = ex.Message
            If tx IsNot Nothing Then tx.Rollback()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes the register row with this code; its addresses go with it (the foreign key cascades).
    ''' </summary>
    Public Function DeleteFromDb(ByVal Code As String) As Boolean
        Dim tx As SqlCeTransaction = Nothing
        Try
            tx = conCompact.BeginTransaction
            ' Deletes every row with this code; no match still commits and returns True.
            Using cmd As New SqlCeCommand("DELETE FROM Tbl_Register WHERE Code = @Code", conCompact, tx)
                cmd.Parameters.Add("@Code", SqlDbType.NVarChar).Value = Code
                cmd.ExecuteNonQuery()
            End Using
            tx.Commit()
            Return True
        Catch ex As Exception
            If tx IsNot Nothing Then tx.Rollback()
            ' Unlike the save methods, failure is shown here rather than returned as text.
            MessageBox.Show("Deleting failed. " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Restore of an old backup (register rows only): each row is added with the next free ID.
    ''' InsertedRows returns how many were added. All rows or none are saved.
    ''' </summary>
    Public Sub BulkSaveToDb(ByVal Rows As DataTable, ByRef InsertedRows As Integer)
        ' BeginTransaction sits outside the Try, so a failure there reaches the caller without any
        ' rollback.
        Dim tx As SqlCeTransaction = conCompact.BeginTransaction
        Dim Count As Integer = 0
        Try
            For Each Row As DataRow In Rows.Rows
                InsertRegisterRow(Row, tx)
                Count += 1
            Next
            tx.Commit()
            ' Set only after the commit, so InsertedRows keeps its old value when any row fails.
            InsertedRows = Count
        Catch
            ' Undoes every row inserted so far, then rethrows the original exception to the
            ' caller.
            tx.Rollback()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Restore of a backup with addresses: table 0 holds register rows joined to their address
    ''' (address columns ID, Status, Description, Created, Modified named AddressID, AddressStatus,
    ''' AddressDescription, AddressCreated, AddressModified). Each client gets the next free ID and
    ''' its address points at it. InsertedRows returns how many clients were added.
    ''' </summary>
    Public Sub BulkSaveToDbVER02(ByVal Data As DataSet, ByRef InsertedRows As Integer)
        Dim tx As SqlCeTransaction = conCompact.BeginTransaction
        Dim Count As Integer = 0
        Try
            For Each Row As DataRow In Data.Tables(0).Rows
                ' The backup's own ID and AddressID are not used; the address points at the ID the
                ' new register row got.
                Dim NewID As Long = InsertRegisterRow(Row, tx)
                Using cmd As New SqlCeCommand("INSERT INTO Tbl_Address (RegisterID, AddressLine1, AddressLine2, PIN, Phone, Commissionerate, Division, Range, Status, Comment, Description, Created, Modified)" &
                                              " VALUES (@RegisterID, @AddressLine1, @AddressLine2, @PIN, @Phone, @Commissionerate, @Division, @Range, @Status, @Comment, @Description, @Created, @Modified)", conCompact, tx)
                    With cmd.Parameters
                        .Add("@RegisterID", SqlDbType.BigInt).Value = NewID
                        ' Address columns are read directly, so a backup table missing any of them
                        ' throws and the whole restore rolls back, unlike the register columns in
                        ' InsertRegisterRow.
                        .Add("@AddressLine1", SqlDbType.NVarChar).Value = Row("AddressLine1")
                        .Add("@AddressLine2", SqlDbType.NVarChar).Value = Row("AddressLine2")
                        .Add("@PIN", SqlDbType.NVarChar).Value = Row("PIN")
                        .Add("@Phone", SqlDbType.NVarChar).Value = Row("Phone")
                        .Add("@Commissionerate", SqlDbType.NVarChar).Value = Row("Commissionerate")
                        .Add("@Division", SqlDbType.NVarChar).Value = Row("Division")
                        .Add("@Range", SqlDbType.NVarChar).Value = Row("Range")
                        .Add("@Status", SqlDbType.Bit).Value = Row("AddressStatus")
                        .Add("@Comment", SqlDbType.NVarChar).Value = Row("Comment")
                        .Add("@Description", SqlDbType.NVarChar).Value = Row("AddressDescription")
                        .Add("@Created", SqlDbType.DateTime).Value = Row("AddressCreated")
                        .Add("@Modified", SqlDbType.DateTime).Value = Row("AddressModified")
                    End With
                    cmd.ExecuteNonQuery()
                End Using
                Count += 1
            Next
            tx.Commit()
            InsertedRows = Count
        Catch
            tx.Rollback()
            Throw
        End Try
    End Sub

    ''' <summary>Adds one register row taken from a backup row under the next free ID and returns that ID.</summary>
    Private Function InsertRegisterRow(ByVal Row As DataRow, ByVal tx As SqlCeTransaction) As Long
        ' Getting the ID under tx makes consecutive rows count up: with a table maximum of 10 the
        ' first restored row gets 11 and the next 12.
        Dim NewID As Long = getNextID("Tbl_Register", tx)
        Using cmd As New SqlCeCommand("INSERT INTO Tbl_Register (ID, Code, AssesseeName, STCNo, PremisesCode, Constitution, Status, Comments, Description, Created, Modified, OpeningBalance, ClosingBalance)" &
                                      " VALUES (@ID, @Code, @AssesseeName, @STCNo, @PremisesCode, @Constitution, @Status, @Comments, @Description, @Created, @Modified, @OpeningBalance, @ClosingBalance)", conCompact, tx)
            With cmd.Parameters
                .Add("@ID", SqlDbType.BigInt).Value = NewID
                For Each Name As String In New String() {"Code", "AssesseeName", "STCNo", "PremisesCode", "Constitution", "Comments", "Description"}
                    ' A column missing from the backup table inserts NULL instead of failing, so
                    ' backups with fewer columns still load; e.g. one without Comments leaves
                    ' Comments NULL.
                    .Add("@" & Name, SqlDbType.NVarChar).Value = If(Row.Table.Columns.Contains(Name), Row(Name), DBNull.Value)
                Next
                .Add("@Status", SqlDbType.Bit).Value = If(Row.Table.Columns.Contains("Status"), Row("Status"), DBNull.Value)
                .Add("@Created", SqlDbType.DateTime).Value = If(Row.Table.Columns.Contains("Created"), Row("Created"), DBNull.Value)
                .Add("@Modified", SqlDbType.DateTime).Value = If(Row.Table.Columns.Contains("Modified"), Row("Modified"), DBNull.Value)
                ' Balances from older backups without these columns become NULL rather than the 0
                ' that SaveToDb writes.
                .Add("@OpeningBalance", SqlDbType.BigInt).Value = If(Row.Table.Columns.Contains("OpeningBalance"), Row("OpeningBalance"), DBNull.Value)
                .Add("@ClosingBalance", SqlDbType.BigInt).Value = If(Row.Table.Columns.Contains("ClosingBalance"), Row("ClosingBalance"), DBNull.Value)
            End With
            cmd.ExecuteNonQuery()
        End Using
        Return NewID
    End Function

End Class
