' Stand-in for SQL Server Compact (System.Data.SqlServerCe.SqlCeConnection): opens the .sdf file named by
' "Data Source=" as a plain SQLite database through Mono.Data.Sqlite. Nothing is encrypted: Encrypt Database,
' File Mode and the other keys of the SQL CE connection string are accepted and ignored. A file made by
' SqlCeEngine with a Password keeps a check value of it (SQLite's user_version), so that, as with SQL CE,
' it opens only with that password; files without one open with any.
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Private m_ConnectionString As String = ""
        Private m_DataSource As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return m_ConnectionString
            End Get
            Set(value As String)
                If Inner IsNot Nothing Then Throw New InvalidOperationException("The ConnectionString property cannot be changed while the connection is open.")
                m_ConnectionString = If(value, "")
                m_DataSource = FileFromConnectionString(m_ConnectionString)
            End Set
        End Property

        ''' <summary>The value of one of the keys in the connection string, or "".</summary>
        Private Shared Function KeyValue(connectionString As String, ParamArray keys() As String) As String
            For Each part As String In If(connectionString, "").Split(";"c)
                Dim i As Integer = part.IndexOf("="c)
                If i < 0 Then Continue For
                If Array.IndexOf(keys, part.Substring(0, i).Trim().ToLowerInvariant()) >= 0 Then Return part.Substring(i + 1).Trim().Trim(""""c, "'"c)
            Next
            Return ""
        End Function

        ''' <summary>The file path of "Data Source=" (or "DataSource="), backslashes turned into the local separator.</summary>
        Friend Shared Function FileFromConnectionString(connectionString As String) As String
            Dim v As String = KeyValue(connectionString, "data source", "datasource")
            If Path.DirectorySeparatorChar <> "\"c Then v = v.Replace("\"c, Path.DirectorySeparatorChar)
            Return v
        End Function

        ''' <summary>The check value kept for the connection string's Password (0 for none): FNV-1a of its characters.</summary>
        Friend Shared Function PasswordCheck(connectionString As String) As Integer
            Dim pwd As String = KeyValue(connectionString, "password", "pwd", "ssce:database password")
            If pwd.Length = 0 Then Return 0
            Dim h As UInteger = 2166136261UI
            For Each ch As Char In pwd
                h = CUInt((CULng(h Xor CUInt(AscW(ch))) * 16777619UL) And &HFFFFFFFFUL)
            Next
            Return CInt(h And &H7FFFFFFFUI) Or 1
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return m_DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return m_DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "4.0.0.0"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>Like SQL CE, a missing file is an error (Open never creates the database: SqlCeEngine.CreateDatabase does).</summary>
        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            If m_DataSource.Length = 0 Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            If Not File.Exists(m_DataSource) Then Throw New FileNotFoundException("The database file cannot be found. Check the path to the database. [ Data Source = " & m_DataSource & " ]", m_DataSource)
            Dim c As New SqliteConnection("Data Source=" & m_DataSource & ";Version=3;")
            c.Open()
            Try
                Using cmd As SqliteCommand = c.CreateCommand()
                    cmd.CommandText = "PRAGMA foreign_keys = ON"
                    cmd.ExecuteNonQuery()
                    ' Reading the header fails at once on a file that is not a database.
                    cmd.CommandText = "PRAGMA user_version"
                    Dim check As Integer = Convert.ToInt32(cmd.ExecuteScalar())
                    If check <> 0 AndAlso check <> PasswordCheck(m_ConnectionString) Then Throw New UnauthorizedAccessException("The specified password does not match the database password. [ Data Source = " & m_DataSource & " ]")
                End Using
            Catch
                c.Dispose()
                Throw
            End Try
            Inner = c
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            Inner.Dispose()
            Inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException("ChangeDatabase")
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return BeginTransaction(IsolationLevel.ReadCommitted)
        End Function

        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As SqlCeTransaction
            If Inner Is Nothing Then Throw New InvalidOperationException("BeginTransaction requires an open connection.")
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(), isolationLevel)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction(isolationLevel)
        End Function

        Public Shadows Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
