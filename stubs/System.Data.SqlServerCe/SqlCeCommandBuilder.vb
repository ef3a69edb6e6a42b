' Stand-in for SQL Server Compact (System.Data.SqlServerCe.SqlCeCommandBuilder): the framework's
' DbCommandBuilder makes the INSERT/UPDATE/DELETE for a SqlCeDataAdapter from its SELECT. Rows are found
' by their key (ConflictOption.OverwriteChanges), since SQLite keeps datetimes and decimals as text/real
' and an all-values comparison of them would miss rows.
Imports System.Data
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
            ' The real builder keeps DbCommandBuilder's default, CompareAllSearchableValues. Here
            ' the WHERE clause uses only the key, so an UPDATE or DELETE still succeeds on a row
            ' that someone else has changed.
            ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Sub New(adapter As SqlCeDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As SqlCeDataAdapter
            Get
                Return CType(MyBase.DataAdapter, SqlCeDataAdapter)
            End Get
            Set(value As SqlCeDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As SqlCeCommand
            Return CType(MyBase.GetInsertCommand(), SqlCeCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As SqlCeCommand
            Return CType(MyBase.GetUpdateCommand(), SqlCeCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As SqlCeCommand
            Return CType(MyBase.GetDeleteCommand(), SqlCeCommand)
        End Function

        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, datarow As DataRow, statementType As StatementType, whereClause As Boolean)
            ' SQLite binds by the value's own type; nothing to add.
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal.ToString()
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal.ToString()
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a As SqlCeDataAdapter = CType(adapter, SqlCeDataAdapter)
            If adapter Is MyBase.DataAdapter Then
                RemoveHandler a.RowUpdating, AddressOf OnAdapterRowUpdating
            Else
                AddHandler a.RowUpdating, AddressOf OnAdapterRowUpdating
            End If
        End Sub

        Private Sub OnAdapterRowUpdating(sender As Object, e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

        Public Overrides Function QuoteIdentifier(unquotedIdentifier As String) As String
            Return "[" & unquotedIdentifier.Replace("]", "]]") & "]"
        End Function
    End Class

End Namespace
