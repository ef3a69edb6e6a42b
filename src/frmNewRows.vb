' A form meant only for debugging. It binds a clsCompareAbatementRows instance to a text box for a
' file name, a text box for a connection string, a progress label and a progress bar, and it holds
' two routines that move table definitions between SQL Server Compact and a local SQL Server.
' DatabaseSchema reads SQL Server's INFORMATION_SCHEMA and builds CREATE TABLE, INSERT and UPDATE
' text for each table, plus text for parameter setup, all in memory. ExportDatabase reads every
' table and its rows from a Compact database, creates matching tables on the local SQL Server, and
' then pushes the rows there through a command builder. The compare button calls DatabaseSchema.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient

Public Class frmNewRows

    Private _ConStr As String
    Public Property CeConnectionStr() As String
        Get
            Return _ConStr
        End Get
        Set(ByVal value As String)
            _ConStr = value
        End Set
    End Property

    Private Sub frmNewRows_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' IsAttached is a Boolean, so comparing it with 0 is true when no debugger is attached.
        ' Exit Sub keeps the comparer and bindings from being set up on a form that is closing.
        If System.Diagnostics.Debugger.IsAttached = 0 Then
            MessageBox.Show("No access to this form !", "Access denied !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If
        ' The comparer must exist before the bindings, because each Binding reads its named
        ' property from this instance. A new comparer replaces any earlier one each time the form
        ' is shown.
        _AbateComparer = New clsCompareAbatementRows
        ' bind control data
        Dim mBindingCtrl As Binding
        ' OnPropertyChanged pushes the control's value into the comparer every time the control's
        ' property changes, so typing updates XMLFileName at once rather than on validation.
        mBindingCtrl = New Binding("Text", _AbateComparer, "XMLFileName", False, DataSourceUpdateMode.OnPropertyChanged)
        txtXMLAbate.DataBindings.Add(mBindingCtrl)
        mBindingCtrl = New Binding("Text", _AbateComparer, "SqlCeConnectionString", False, DataSourceUpdateMode.OnPropertyChanged)
        txtAbtConStr.DataBindings.Add(mBindingCtrl)
        mBindingCtrl = New Binding("Text", _AbateComparer, "Message", False, DataSourceUpdateMode.OnPropertyChanged)
        lblAbateProgress.DataBindings.Add(mBindingCtrl)
        ' Percent feeds the bar's Value, and a ProgressBar throws if Value falls outside
        ' Minimum..Maximum, which defaults to 0..100.
        mBindingCtrl = New Binding("Value", _AbateComparer, "Percent", False, DataSourceUpdateMode.OnPropertyChanged)
        ProgressBarAbatement.DataBindings.Add(mBindingCtrl)
        ' Setting Text after binding sends the value through the binding into the comparer's
        ' XMLFileName.
        txtXMLAbate.Text = "D:\_Aces Excel\_\Abatements 2014;11;03 @16;13;01.xml"
        txtAbtConStr.Text = clsST3Data._createConnectionString("D:\VBNETPROJECT\EvsaTia\EvsaTia\bin\Debug\SLDMMXIV 01d.sdf")
    End Sub

    Private _AbateComparer As clsCompareAbatementRows
    Public Property AbateComparer() As clsCompareAbatementRows
        Get
            Return _AbateComparer
        End Get
        Set(ByVal value As clsCompareAbatementRows)
            _AbateComparer = value
        End Set
    End Property
    ''' <summary>
    ''' Reads every table and column of the SQL Server database SLD1 and builds five per-table lists
    ''' of SQL and code text.
    ''' </summary>
    Private Sub DatabaseSchema()

        Dim mConstr As String
        mConstr = "Data Source=.;Initial Catalog=SLD1;Integrated Security=True"

        Dim dtTables As New DataTable
        dtTables.TableName = "TABLES"
        Dim dtColumns As New DataTable
        dtColumns.TableName = "COLUMNS"
        Dim lstTables As New List(Of String)
        Dim lstInsertTables As New List(Of String)
        Dim lstupdateTables As New List(Of String)
        Dim lstUpdateParameters As New List(Of String)
        Dim lstInsertParameters As New List(Of String)
        ' The connection is never opened here, because SqlDataAdapter.Fill opens a closed
        ' connection and closes it again itself.
        Using SqlServerConnection As New SqlConnection
            SqlServerConnection.ConnectionString = mConstr


            Using SqlDataAdapter1 As New SqlDataAdapter With {.SelectCommand = New SqlCommand With {.CommandText = "SELECT * FROM INFORMATION_SCHEMA.TABLES", .Connection = SqlServerConnection}}
                Using Ds As New DataSet
                    SqlDataAdapter1.Fill(Ds)
                    dtTables = Ds.Tables(0)
                End Using
            End Using


            Using SqlDataAdapter1 As New SqlDataAdapter With {.SelectCommand = New SqlCommand With {.CommandText = "SELECT * FROM INFORMATION_SCHEMA.COLUMNS", .Connection = SqlServerConnection}}
                SqlDataAdapter1.Fill(dtColumns)
            End Using


            For Each drTable In dtTables.Rows
                Dim mStrCmd As String = ""
                Dim mStrCmdInsertParameters As String = ""
                Dim mStrCmdupdateParameters As String = ""

                ' Columns are filtered by table name and sorted by ORDINAL_POSITION so they appear
                ' in declared order. For Id int and Name nvarchar(50) NOT NULL this gives "Id
                ' int", then ", Name nvarchar (50)  NOT NULL ", each on its own line.
                For Each drColumn As DataRow In dtColumns.Select("TABLE_NAME='" & drTable("TABLE_NAME") & "'", "ORDINAL_POSITION")
                    ' The trimmed-length test puts no comma before the first column. After that,
                    ' mStrCmd is never blank, so every later column gets ", ".
                    mStrCmd += IIf(mStrCmd.Trim.Length = 0, "", ", ") & drColumn("COLUMN_NAME") & " " & drColumn("DATA_TYPE")
                    ' This is VB source text, not a live command. The schema's DATA_TYPE is
                    ' written as it stands after "SqlDbType.", for example "SqlDbType.int".
                    mStrCmdInsertParameters += "SqlCeCommand.Parameters.Add(New SqlCeParameter(" & """" & "@" & drColumn("COLUMN_NAME") & """" & ", SqlDbType." & drColumn("DATA_TYPE") & "))" & vbCrLf
                    mStrCmdupdateParameters += "SqlCeCommand.Parameters(" & """" & "@" & drColumn("COLUMN_NAME") & """" & ").Value = DBNull.Value" & vbCrLf

                    'Handle the NVARCHAR MAX LENGTH
                    If drColumn("CHARACTER_MAXIMUM_LENGTH").ToString.Trim <> "" Then
                        ' CHARACTER_MAXIMUM_LENGTH is DBNull for non-character columns. ToString
                        ' gives an empty string, so those columns get no length.
                        mStrCmd &= " (" & drColumn("CHARACTER_MAXIMUM_LENGTH").ToString & ") "
                    End If
                    ' Handle the NOT NULL COLUMNS
                    'Check Constraints not carried to the mobile table
                    If drColumn("IS_NULLABLE").ToString.Trim.ToUpper = "NO" Then
                        mStrCmd &= " NOT NULL "
                    End If
                    mStrCmd &= vbCrLf

                Next
                mStrCmd = "CREATE TABLE " & drTable("TABLE_NAME") & "( " & vbCrLf & mStrCmd & ");"
                lstTables.Add(mStrCmd)
                lstInsertParameters.Add(mStrCmdInsertParameters)
                lstUpdateParameters.Add(mStrCmdupdateParameters)


                Dim mStrInsertCmd As String = ""
                Dim mStrInsertCmd1 As String = ""
                Dim mStrInsertCmd2 As String = ""

                For Each drColumn As DataRow In dtColumns.Select("TABLE_NAME='" & drTable("TABLE_NAME") & "'", "ORDINAL_POSITION")
                    mStrInsertCmd1 += IIf(mStrInsertCmd1.Trim.Length = 0, "", ", ") & drColumn("COLUMN_NAME") & " "
                    mStrInsertCmd1 &= vbCrLf
                    ' The first placeholder gets a bare "@" and later ones get ", @", so Id and
                    ' Name give "@Id " and ", @Name " on separate lines.
                    mStrInsertCmd2 += IIf(mStrInsertCmd2.Trim.Length = 0, "@", ", @") & drColumn("COLUMN_NAME") & " "
                    mStrInsertCmd2 &= vbCrLf
                Next
                mStrInsertCmd = "INSERT INTO " & drTable("TABLE_NAME") & "( " & vbCrLf & mStrInsertCmd1 & ") VALUES (" & vbCrLf & mStrInsertCmd2 & ");"

                lstInsertTables.Add(mStrInsertCmd)
                Dim mStrupdateCmd As String = ""
                Dim mStrupdateCmd1 As String = ""

                For Each drColumn As DataRow In dtColumns.Select("TABLE_NAME='" & drTable("TABLE_NAME") & "'", "ORDINAL_POSITION")
                    mStrupdateCmd1 += IIf(mStrupdateCmd1.Trim.Length = 0, "", ", ") & drColumn("COLUMN_NAME") & " = " & "@" & drColumn("COLUMN_NAME")
                    mStrupdateCmd1 &= vbCrLf
                Next
                ' For Id and Name the text is "UPDATE T", "SET", "Id = @Id", ", Name = @Name",
                ' each on its own line, and it ends with the SET list.
                mStrupdateCmd = "UPDATE " & drTable("TABLE_NAME") & " " & vbCrLf & "SET " & vbCrLf & mStrupdateCmd1 & vbCrLf & ""

                ' Each of the five lists gets exactly one entry per table in the same order, so
                ' the same index in each list refers to the same table.
                lstupdateTables.Add(mStrupdateCmd)
            Next
        End Using

    End Sub

    ''' <summary>
    ''' Copies the structure and data of a SQL Server Compact database into the local SQL Server
    ''' database SLD1.
    ''' </summary>
    Private Sub ExportDatabase()
        Dim mCeConstr As String = clsST3Data._createConnectionString("D:\VBNETPROJECT\EvsaTia\EvsaTia\bin\Debug\SLDMMXIV 01d.sdf")
        Dim mDbName As String = "SLD1"
        Dim mConstr As String = String.Format("Data Source=.;Initial Catalog={0};Integrated Security=True", mDbName)
        Using mCeCon As New SqlCeConnection With {.ConnectionString = mCeConstr}


            ' ds.Tables(0) lists the Compact tables. The data, CREATE and update loops below all
            ' walk it, so they see the tables in the same order.
            Using SqlCeDa As New SqlCeDataAdapter With {.SelectCommand = New SqlCeCommand With {.CommandText = "SELECT * FROM INFORMATION_SCHEMA.TABLES", .Connection = mCeCon}}
                Using ds As New DataSet

                    SqlCeDa.Fill(ds)
                    Using DsSqlData As New DataSet
                        For Each drRow In ds.Tables(0).Rows
                            ' AcceptChangesDuringFill = False leaves every loaded row in the Added
                            ' state, which is what later makes Update send INSERTs. Doubling "]"
                            ' keeps bracket-quoted names valid.
                            Using SqlCeDaTable As New SqlCeDataAdapter With {.AcceptChangesDuringFill = False, .SelectCommand = New SqlCeCommand With {.Connection = mCeCon, .CommandText = "SELECT * FROM [" & drRow("TABLE_NAME").ToString.Replace("]", "]]") & "]"}}
                                ' Each table is filled under its own name so the later Merge can
                                ' find it by TABLE_NAME.
                                SqlCeDaTable.Fill(DsSqlData, drRow("TABLE_NAME"))
                            End Using

                        Next
                        Dim dtColumns As New DataTable
                        dtColumns.TableName = "COLUMNS"
                        Using SqlCeDaColumns As New SqlCeDataAdapter With {.SelectCommand = New SqlCeCommand With {.CommandText = "SELECT * FROM INFORMATION_SCHEMA.COLUMNS", .Connection = mCeCon}}
                            SqlCeDaColumns.Fill(dtColumns)
                        End Using

                        Using SqlServerCon As New SqlConnection With {.ConnectionString = mConstr}
                            For Each drTable In ds.Tables(0).Rows
                                Dim mStrCmd As String = ""
                                For Each drColumn As DataRow In dtColumns.Select("TABLE_NAME='" & drTable("TABLE_NAME") & "'", "ORDINAL_POSITION")
                                    mStrCmd += IIf(mStrCmd.Trim.Length = 0, "", ", ") & "[" & drColumn("COLUMN_NAME").ToString.Replace("]", "]]") & "]" & " " & drColumn("DATA_TYPE")
                                    'Handle the NVARCHAR MAX LENGTH
                                    If drColumn("CHARACTER_MAXIMUM_LENGTH").ToString.Trim <> "" AndAlso drColumn("DATA_TYPE").ToString.Trim.ToLower <> "ntext" AndAlso drColumn("DATA_TYPE").ToString.Trim.ToLower <> "image" Then
                                        mStrCmd &= " (" & drColumn("CHARACTER_MAXIMUM_LENGTH").ToString & ") "
                                    End If
                                    ' Handle the NOT NULL COLUMNS
                                    'Check Constraints not carried to the mobile table
                                    If drColumn("IS_NULLABLE").ToString.Trim.ToUpper = "NO" Then
                                        mStrCmd &= " NOT NULL "
                                    End If
                                    ' Only a column whose COLUMN_FLAGS text is exactly "26" is
                                    ' declared PRIMARY KEY. Any other value gets no key clause.
                                    If drColumn("COLUMN_FLAGS").ToString.Trim = "26" Then
                                        mStrCmd &= " PRIMARY KEY "
                                    End If
                                    mStrCmd &= vbCrLf

                                Next

                                Dim mStrCmdData As String = "CREATE TABLE [" & drTable("TABLE_NAME").ToString.Replace("]", "]]") & "]" & "( " & vbCrLf & mStrCmd & ");"
                                Using mSqlcmd As New SqlCommand With {.CommandText = mStrCmdData, .Connection = SqlServerCon}
                                    ' The connection is opened on the first CREATE and stays open
                                    ' for the remaining statements and the data transfer. A CREATE
                                    ' that fails, for example on an existing table, throws out of
                                    ' the export before any rows are sent.
                                    If mSqlcmd.Connection.State = ConnectionState.Closed Then
                                        mSqlcmd.Connection.Open()
                                    End If
                                    mSqlcmd.ExecuteNonQuery()
                                End Using


                            Next

                            'To create the sql server table from ce table , data sending
                            Using SqlServerda As New SqlDataAdapter
                                Using DsMyDataSet As New DataSet
                                    For Each dr In ds.Tables(0).Rows
                                        SqlServerda.SelectCommand = New SqlCommand With {.Connection = SqlServerCon, .CommandText = "SELECT * FROM [" & dr("TABLE_NAME").ToString.Replace("]", "]]") & "]"}
                                        ' FillSchema with SchemaType.Source brings in key
                                        ' information, which the command builder needs to generate
                                        ' commands and Merge uses to match rows by key. Fill then
                                        ' loads any rows already on the server.
                                        SqlServerda.FillSchema(DsMyDataSet, SchemaType.Source, dr("TABLE_NAME"))
                                        SqlServerda.Fill(DsMyDataSet, dr("TABLE_NAME"))
                                        ' Merge copies the Compact rows into the server-shaped
                                        ' table and keeps their Added state. Where a primary key
                                        ' exists, an incoming row with a key already present
                                        ' merges into that row instead of being added.
                                        DsMyDataSet.Tables(dr("TABLE_NAME")).Merge(DsSqlData.Tables(dr("TABLE_NAME")))

                                    Next

                                    ' The builder is attached to SqlServerda and generates its
                                    ' commands from whatever SelectCommand the adapter holds when
                                    ' Update runs.
                                    Dim Scb As New SqlClient.SqlCommandBuilder(SqlServerda)
                                    For Each drTable In ds.Tables(0).Rows
                                        SqlServerda.SelectCommand = New SqlCommand With {.Connection = SqlServerCon, .CommandText = "SELECT * FROM [" & drTable("TABLE_NAME").ToString.Replace("]", "]]") & "]"}
                                        ' SelectCommand changes for every table. Without
                                        ' RefreshSchema, the builder would reuse commands
                                        ' generated for the previous table.
                                        Scb.RefreshSchema()
                                        ' Update sends one INSERT for each Added row in this table
                                        ' and a matching command for any row changed by the merge.
                                        SqlServerda.Update(DsMyDataSet, drTable("TABLE_NAME"))
                                    Next

                                End Using
                            End Using
                        End Using
                    End Using

                End Using
            End Using
        End Using
    End Sub


    Private Sub btnCompare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompare.Click
        ' Builds the schema-derived SQL text in memory. Nothing from it is returned or shown on
        ' the form.
        DatabaseSchema()
        Dim cmd As New SqlCeCommand
        cmd.Parameters.Add(New SqlCeParameter("@name", SqlDbType.BigInt))


    End Sub
End Class
