' Stand-in for SQL Server Compact (System.Data.SqlServerCe.SqlCeEngine): CreateDatabase makes a new,
' empty SQLite file at the connection string's Data Source, marked with the check value of its Password.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Does nothing in this stub, while the SQL Server Compact engine's Dispose frees the resources
    ''' the engine holds.
    ''' </summary>
    Public NotInheritable Class SqlCeEngine
        Implements IDisposable

        Public Property LocalConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            LocalConnectionString = connectionString
        End Sub

        Public Sub CreateDatabase()
            Dim file As String = SqlCeConnection.FileFromConnectionString(LocalConnectionString)
            If file.Length = 0 Then Throw New InvalidOperationException("The LocalConnectionString property has not been initialized.")
            If IO.File.Exists(file) Then Throw New IOException("The database file already exists. [ Data Source = " & file & " ]")
            SqliteConnection.CreateFile(file)
            Dim check As Integer = SqlCeConnection.PasswordCheck(LocalConnectionString)
            If check <> 0 Then
                Using c As New SqliteConnection("Data Source=" & file & ";Version=3;")
                    c.Open()
                    Using cmd As SqliteCommand = c.CreateCommand()
                        cmd.CommandText = "PRAGMA user_version = " & check.ToString()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
