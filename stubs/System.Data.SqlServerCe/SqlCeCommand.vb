' Stand-in for SQL Server Compact (System.Data.SqlServerCe.SqlCeCommand): runs its text on SQLite through
' Mono.Data.Sqlite after SqlCeDialect has turned the SQL CE dialect into SQLite's.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private m_Connection As SqlCeConnection
        Private m_Transaction As SqlCeTransaction
        Private ReadOnly m_Parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection, transaction As SqlCeTransaction)
            Me.New(commandText, connection)
            Me.Transaction = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Overrides Property DesignTimeVisible As Boolean

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return m_Connection
            End Get
            Set(value As SqlCeConnection)
                m_Connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return m_Connection
            End Get
            Set(value As DbConnection)
                m_Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return m_Transaction
            End Get
            Set(value As SqlCeTransaction)
                m_Transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return m_Transaction
            End Get
            Set(value As DbTransaction)
                m_Transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return m_Parameters
            End Get
        End Property

        Public Shadows Function CreateParameter() As SqlCeParameter
            Return New SqlCeParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, while SqlCeCommand.Prepare makes a prepared version of the
        ''' command; here each Execute call builds and translates a new SQLite command.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Private Function Open(what As String) As SqliteConnection
            If m_Connection Is Nothing Then Throw New InvalidOperationException(what & ": Connection property has not been initialized.")
            If m_Connection.Inner Is Nothing Then Throw New InvalidOperationException(what & " requires an open and available Connection. The connection's current state is Closed.")
            Return m_Connection.Inner
        End Function

        Private Function BuildInner(what As String) As SqliteCommand
            Dim cn As SqliteConnection = Open(what)
            Dim c As SqliteCommand = cn.CreateCommand()
            c.CommandText = SqlCeDialect.Translate(CommandText)
            If m_Transaction IsNot Nothing AndAlso m_Transaction.Inner IsNot Nothing Then c.Transaction = m_Transaction.Inner
            For Each p As SqlCeParameter In m_Parameters
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then c.Parameters.Add(p.ToSqlite())
            Next
            Return c
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim cn As SqliteConnection = Open("ExecuteNonQuery")
            If SqlCeDialect.AddTableConstraint(cn, SqlCeDialect.Translate(CommandText)) Then Return 0
            Using c As SqliteCommand = BuildInner("ExecuteNonQuery")
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c As SqliteCommand = BuildInner("ExecuteScalar")
                Return c.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' This returns the SQLite reader typed as DbDataReader, whereas SqlCeCommand.ExecuteReader
        ''' returns a SqlCeDataReader.
        ''' </summary>
        Public Shadows Function ExecuteReader() As DbDataReader
            Return ExecuteDbDataReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteDbDataReader(behavior)
        End Function

        ''' <summary>
        ''' Unlike SQL CE, a reader opened with CloseConnection does not close the SqlCeConnection
        ''' when the reader is closed, so the caller must close the connection.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            ' CloseConnection would close the inner SQLite connection behind the SqlCeConnection's back.
            Return BuildInner("ExecuteReader").ExecuteReader(behavior And Not CommandBehavior.CloseConnection)
        End Function
    End Class

End Namespace
