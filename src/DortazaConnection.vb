Imports System.Data.SqlServerCe

''' <summary>
''' One database of the notification maintenance screen (frmDataEntry). Holds a connection to the
''' file named in the connection string; the adapters it hands out open and close it themselves.
''' Fill returns an empty DataSet (no tables) when the query fails, which callers test with
''' Tables.Count = 0.
''' </summary>
Public Class DortazaConnection

    Private conCompact As New SqlCeConnection

    Public Sub New(ByVal ConnectionString As String)
        If conCompact.State <> ConnectionState.Closed Then conCompact.Close()
        conCompact.ConnectionString = ConnectionString
    End Sub

    Public Function Fill(ByVal Query As String, ByVal TableName As String) As DataSet
        Dim ds As New DataSet
        Fill(ds, Query, TableName)
        Return ds
    End Function

    ''' <summary>
    ''' Adds the result of Query to ds as TableName. A failed query leaves ds as it was.
    ''' </summary>
    Public Function Fill(ByVal ds As DataSet, ByVal Query As String, ByVal TableName As String) As Boolean
        Try
            Using da As SqlCeDataAdapter = getAdapter(Query)
                da.Fill(ds, TableName)
            End Using
            Return True
        Catch ex As Exception
            Debug.WriteLine("DortazaConnection.Fill " & ex.Message)
            Return False
        End Try
    End Function

    Public Function getAdapter(ByVal Query As String) As SqlCeDataAdapter
        Return New SqlCeDataAdapter(New SqlCeCommand(Query, conCompact))
    End Function

    Public Function getNextID(ByVal Table As String) As Long
        ' Returns 1 on an empty table, otherwise the highest ID plus 1.
        Dim Query As String = String.Format("SELECT COALESCE (MAX(ID), 0) + 1 AS ID FROM {0}", Table)
        Dim WasClosed As Boolean = (conCompact.State = ConnectionState.Closed)
        Try
            If WasClosed Then conCompact.Open()
            Using sqlCommand As New SqlCeCommand(Query, conCompact)
                Return CLng(sqlCommand.ExecuteScalar())
            End Using
        Finally
            If WasClosed Then conCompact.Close()
        End Try
    End Function

End Class
