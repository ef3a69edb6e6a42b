' Stand-in for SQL Server Compact (System.Data.SqlServerCe.SqlCeTransaction): a SQLite transaction
' through Mono.Data.Sqlite.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeTransaction
        Inherits DbTransaction

        Private m_Connection As SqlCeConnection
        Private ReadOnly m_Level As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction, level As IsolationLevel)
            m_Connection = connection
            Me.Inner = inner
            m_Level = level
        End Sub

        Public Shadows ReadOnly Property Connection As SqlCeConnection
            Get
                Return m_Connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return m_Connection
            End Get
        End Property

        ''' <summary>
        ''' The level is only stored and reported back here; the SQLite transaction is begun without
        ''' it, unlike SQL Server Compact, which applies the isolation level it is given.
        ''' </summary>
        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return m_Level
            End Get
        End Property

        Public Overrides Sub Commit()
            If Inner Is Nothing Then Throw New InvalidOperationException("This transaction has completed; it is no longer usable.")
            Inner.Commit()
            Inner = Nothing
            m_Connection = Nothing
        End Sub

        Public Overrides Sub Rollback()
            If Inner Is Nothing Then Throw New InvalidOperationException("This transaction has completed; it is no longer usable.")
            Inner.Rollback()
            Inner = Nothing
            m_Connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Inner IsNot Nothing Then
                Try
                    Inner.Rollback()
                Catch
                End Try
                Inner = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
