' Stand-in for SQL Server Compact (System.Data.SqlServerCe.SqlCeParameter and SqlCeParameterCollection):
' named parameters (@name) handed on to SQLite, the value converted to the type given by SqlDbType.
Imports System.Data
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameter
        Inherits DbParameter

        Private m_SqlDbType As SqlDbType = SqlDbType.NVarChar
        Private m_TypeSet As Boolean

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer)
            Me.New(parameterName, dbType)
            Me.Size = size
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, sourceColumn As String)
            Me.New(parameterName, dbType, size)
            Me.SourceColumn = sourceColumn
        End Sub

        ''' <summary>The form typed-DataSet table adapters use.</summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            ' The precision and scale arguments are ignored in this stub, while SQL Server
            ' Compact's constructor stores them in Precision and Scale.
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return m_SqlDbType
            End Get
            Set(value As SqlDbType)
                m_SqlDbType = value
                m_TypeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case m_SqlDbType
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.TinyInt : Return DbType.Byte
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.DateTime, SqlDbType.SmallDateTime : Return DbType.DateTime
                    Case SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney : Return DbType.Decimal
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Real : Return DbType.Single
                    Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                    Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                Select Case value
                    Case DbType.Int64 : SqlDbType = SqlDbType.BigInt
                    Case DbType.Int32 : SqlDbType = SqlDbType.Int
                    Case DbType.Int16 : SqlDbType = SqlDbType.SmallInt
                    Case DbType.Byte : SqlDbType = SqlDbType.TinyInt
                    Case DbType.Boolean : SqlDbType = SqlDbType.Bit
                    Case DbType.DateTime, DbType.Date : SqlDbType = SqlDbType.DateTime
                    Case DbType.Decimal, DbType.Currency : SqlDbType = SqlDbType.Decimal
                    Case DbType.Double : SqlDbType = SqlDbType.Float
                    Case DbType.Single : SqlDbType = SqlDbType.Real
                    Case DbType.Guid : SqlDbType = SqlDbType.UniqueIdentifier
                    Case DbType.Binary : SqlDbType = SqlDbType.VarBinary
                    Case Else : SqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            m_SqlDbType = SqlDbType.NVarChar
            m_TypeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>The SQLite parameter that carries this one's value.</summary>
        Friend Function ToSqlite() As SqliteParameter
            Dim name As String = If(ParameterName, "")
            If name.Length > 0 AndAlso "@:$".IndexOf(name(0)) < 0 Then name = "@" & name
            Dim v As Object = Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then
                v = DBNull.Value
            ElseIf m_TypeSet Then
                Select Case m_SqlDbType
                    Case SqlDbType.Bit : v = Convert.ToBoolean(v)
                    Case SqlDbType.BigInt, SqlDbType.Int, SqlDbType.SmallInt, SqlDbType.TinyInt : v = Convert.ToInt64(v)
                    Case SqlDbType.DateTime, SqlDbType.SmallDateTime : v = Convert.ToDateTime(v)
                    ' Every decimal and money type goes to SQLite as Double in this stub, so a
                    ' value such as 0.1 keeps only binary floating-point precision, whereas SQL
                    ' Server Compact keeps such columns as exact decimals.
                    Case SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney, SqlDbType.Float, SqlDbType.Real : v = Convert.ToDouble(v)
                    Case SqlDbType.NVarChar, SqlDbType.NChar, SqlDbType.NText, SqlDbType.VarChar, SqlDbType.Char, SqlDbType.Text : v = Convert.ToString(v)
                End Select
            End If
            ' Any Decimal still left, such as the value of a parameter whose type was never set,
            ' is turned into Double here as well.
            If TypeOf v Is Decimal Then v = Convert.ToDouble(v)
            Return New SqliteParameter(name, v)
        End Function
    End Class

    Public NotInheritable Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_Items As New List(Of SqlCeParameter)

        Friend Sub New()
        End Sub

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            m_Items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(parameterName As String, dbType As SqlDbType) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, dbType))
        End Function

        Public Overloads Function Add(parameterName As String, dbType As SqlDbType, size As Integer) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, dbType, size))
        End Function

        Public Overloads Function Add(parameterName As String, dbType As SqlDbType, size As Integer, sourceColumn As String) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, dbType, size, sourceColumn))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            m_Items.Add(CType(value, SqlCeParameter))
            Return m_Items.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return m_Items(index)
            End Get
            Set(value As SqlCeParameter)
                m_Items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As SqlCeParameter
            Get
                Dim i As Integer = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("A SqlCeParameter with ParameterName '" & parameterName & "' is not contained by this SqlCeParameterCollection.")
                Return m_Items(i)
            End Get
            Set(value As SqlCeParameter)
                Dim i As Integer = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException(parameterName)
                m_Items(i) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return m_Items
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_Items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return m_Items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(m_Items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_Items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return m_Items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Private Shared Function Bare(name As String) As String
            name = If(name, "")
            If name.Length > 0 AndAlso "@:$".IndexOf(name(0)) >= 0 Then name = name.Substring(1)
            Return name
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Dim n As String = Bare(parameterName)
            For i As Integer = 0 To m_Items.Count - 1
                If String.Equals(Bare(m_Items(i).ParameterName), n, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            m_Items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            m_Items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            m_Items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Dim i As Integer = IndexOf(parameterName)
            If i >= 0 Then m_Items.RemoveAt(i)
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return m_Items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            m_Items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Item(parameterName) = CType(value, SqlCeParameter)
        End Sub
    End Class

End Namespace
