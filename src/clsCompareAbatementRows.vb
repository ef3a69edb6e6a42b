' Compares rows from an XML file with the service, notification and serial-number rows joined from
' a SQL Server Compact database, and sorts the XML rows by how deep their match goes. The caller
' sets XMLFileName and SqlCeConnectionString and then calls CompareWithXml. That method checks
' both values with ValidateProperties, loads the joined rows through getDataSet, and tests each
' XML row against each database row. The outcome is published through AllRowsTable and the three
' New...RowsTable properties, each announced with PropertyChanged, while Percent and Message
' report progress. While a compare runs, ISWorking makes the input and result setters show a
' message box and keep their old value.
Option Explicit On
Imports System.ComponentModel
Imports System.Text
Imports System.Data.SqlServerCe
Public Class clsCompareAbatementRows
    Implements INotifyPropertyChanged
#Region " Public Events"

    ''' <summary>
    ''' Raised by CompareWithXml after validation has run but before a validation failure is thrown,
    ''' so listeners see it even for a compare that is about to fail.
    ''' </summary>
    Public Event CompareStarted As CompareStartedEventHandler
    ''' <summary>
    ''' Raised from the Finally block of CompareWithXml after ISWorking is cleared, whether the
    ''' compare returned True or False.
    ''' </summary>
    Public Event CompareFinshed As CompareFinshedEventHandler
#End Region

#Region " Public Properties "
    Private m_XMLFileName As String
    Public Property XMLFileName() As String
        Get
            Return m_XMLFileName
        End Get
        Set(ByVal value As String)
            ' The busy check runs before the equality test, so even assigning the current value
            ' during a compare brings up the message box.
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            ' VB string "=" treats Nothing and "" as equal, so switching between them raises no
            ' PropertyChanged.
            If Not m_XMLFileName = value Then
                m_XMLFileName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("XMLFileName"))
            End If
        End Set
    End Property

    Private m_SqlCeConnectionString As String
    Public Property SqlCeConnectionString() As String
        Get
            Return m_SqlCeConnectionString
        End Get
        Set(ByVal value As String)
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            If Not m_SqlCeConnectionString = value Then
                m_SqlCeConnectionString = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SqlCeConnectionString"))
            End If
        End Set
    End Property

    Private m_AllRowsTable As DataTable
    Public Property AllRowsTable() As DataTable
        Get
            Return m_AllRowsTable
        End Get
        Set(ByVal value As DataTable)
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            ' Unlike the string properties, the table setters raise PropertyChanged on every
            ' assignment, even when the same table reference is assigned again.
            m_AllRowsTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AllRowsTable"))
        End Set
    End Property
    Private m_NewRowsTable As DataTable
    Public Property NewRowsTable() As DataTable
        Get
            Return m_NewRowsTable
        End Get
        Set(ByVal value As DataTable)
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            m_NewRowsTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewRowsTable"))
        End Set
    End Property
    ''' <summary>
    ''' Filled by CompareWithXml with XML rows whose service appears in no row of the joined query.
    ''' </summary>
    Private m_NewServiceRowsTable As DataTable
    Public Property NewServiceRowsTable() As DataTable
        Get
            Return m_NewServiceRowsTable
        End Get
        Set(ByVal value As DataTable)
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            m_NewServiceRowsTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewServiceRowsTable"))
        End Set
    End Property
    ''' <summary>
    ''' Filled with XML rows whose service exists in the joined rows but never together with their
    ''' notification.
    ''' </summary>
    Private m_NewNotificRowsTable As DataTable
    Public Property NewNotificRowsTable() As DataTable
        Get
            Return m_NewNotificRowsTable
        End Get
        Set(ByVal value As DataTable)
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            m_NewNotificRowsTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewNotificRowsTable"))
        End Set
    End Property
    ''' <summary>
    ''' Filled with XML rows whose service and notification exist together but whose serial number
    ''' does not.
    ''' </summary>
    Private m_NewSerialNoRowsTable As DataTable
    Public Property NewSerialNoRowsTable() As DataTable
        Get
            Return m_NewSerialNoRowsTable
        End Get
        Set(ByVal value As DataTable)
            If ISWorking Then MsgBox("Abt COmpare: Working dont operate now") : Exit Property
            m_NewSerialNoRowsTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewSerialNoRowsTable"))
        End Set
    End Property
    ''' <summary>
    ''' Set by CompareWithXml from 0 up to 100; it is not guarded by ISWorking, so it can change
    ''' during a compare.
    ''' </summary>
    Private m_Percent As Integer
    Public Property Percent() As Integer
        Get
            Return m_Percent
        End Get
        Set(ByVal value As Integer)
            If Not m_Percent = value Then
                m_Percent = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Percent"))
            End If
        End Set
    End Property
    Private m_Message As String
    Public Property Message() As String
        Get
            Return m_Message
        End Get
        Set(ByVal value As String)
            If Not m_Message = value Then
                m_Message = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Message"))
            End If
        End Set
    End Property
#End Region

#Region "Functions"
    ''' <summary>
    ''' Returns the collected problems as one trimmed text, one line per problem; an empty result
    ''' means both inputs passed. The XML file is fully parsed and the connection is opened and
    ''' closed only to prove that they work.
    ''' </summary>
    Friend Function ValidateProperties() As String
        Dim eMsg As New StringBuilder
        Try
            'XMLFileName
            If String.IsNullOrEmpty(m_XMLFileName) Then
                eMsg.AppendLine("XMLFileName is null or empty.")
            Else
                If My.Computer.FileSystem.FileExists(m_XMLFileName) = False Then
                    eMsg.AppendLine("XMLFileName not exists.")
                Else
                    Dim ds As New DataSet
                    Try
                        ds.ReadXml(m_XMLFileName)
                    Catch ex As Exception
                        eMsg.AppendLine(String.Format("Invalid XMLFile, reading failed. {0}", ex.Message))
                    Finally
                        ' Only drops the reference to the parsed data; nothing read here is kept
                        ' for the compare, which reads the file again.
                        ds = Nothing
                    End Try
                End If
            End If
            'SqlCeConnectionString
            If String.IsNullOrEmpty(m_SqlCeConnectionString) Then
                eMsg.AppendLine("ConnectionString is null or empty.")
            Else
                'SqlCeConnectionString opening
                Dim ConnectionObject As SqlCeConnection = Nothing
                Try
                    ConnectionObject = New SqlCeConnection(m_SqlCeConnectionString)
                    ConnectionObject.Open()
                Catch ex As Exception
                    eMsg.AppendLine(String.Format("Invalid ConnectionString, opening failed. {0}", ex.Message))
                Finally
                    ' Close errors are swallowed here so that they cannot replace the message
                    ' already collected for a failed open.
                    Try
                        If Not ConnectionObject Is Nothing Then
                            If Not ConnectionObject.State = ConnectionState.Closed Then
                                ConnectionObject.Close()
                            End If
                            ConnectionObject = Nothing
                        End If
                    Catch dEx As Exception
                    End Try
                End Try
            End If
        Catch ex As Exception
            ' The outer catch shows a box only under a debugger; any lines collected so far are
            ' still returned below.
            If System.Diagnostics.Debugger.IsAttached Then MessageBox.Show(("Src:ValidateProperties " & Environment.NewLine & ex.Message), "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return eMsg.ToString.Trim
    End Function

    Private XmlDataset As DataSet
    Private DbDataset As DataSet
    Private _ConnectionObject As SqlCeConnection
    ''' <summary>
    ''' Inner joins yield one row per serial number. A service with no notifications, or a
    ''' notification with no serial numbers, is absent from the result, so an XML row for it is
    ''' classed one level higher.
    ''' </summary>
    Private CurAbatementsSelQry As String = _
    " SELECT Tbl_Service.Service, Tbl_Service.ID AS ServiceID, Tbl_Service.Code, Tbl_Service.SubClause, Tbl_Service.Status, Tbl_Service.Comment, Tbl_Service.Description,    Tbl_Abt_Notification.Notification, Tbl_Abt_Notification.ID AS NotificationID, Tbl_Abt_Notification.Status AS NotificationStatus,    Tbl_Abt_Notification.Comment AS NotificationComment, Tbl_Abt_Notification.Description AS NotificationDescription,    Tbl_Abt_Notification_SlNo.SerialNo, Tbl_Abt_Notification_SlNo.ID AS SerialNoID, Tbl_Abt_Notification_SlNo.AbatePercent, Tbl_Abt_Notification_SlNo.Status AS SerialNoStatus,    Tbl_Abt_Notification_SlNo.Comment AS SerialNoComment, Tbl_Abt_Notification_SlNo.Description AS SerialNoDescription  FROM Tbl_Service INNER JOIN   Tbl_Abt_Notification ON Tbl_Service.ID = Tbl_Abt_Notification.Service_ID INNER JOIN   Tbl_Abt_Notification_SlNo ON Tbl_Abt_Notification.ID = Tbl_Abt_Notification_SlNo.Abt_NotificationID;"

    ''' <summary>
    ''' Fills the returned set from SelectQry, opening Con if it is closed. The same command is then
    ''' reused to list every table and dump each table's contents to an XML file. ds is assigned
    ''' before that dump, so a failure during the dump still returns the query data, while a failure
    ''' in the first Fill returns Nothing.
    ''' </summary>
    Private Function getDataSet(Con As SqlCeConnection, SelectQry As String) As DataSet
        Dim ds As DataSet = Nothing
        Try
            Dim Ocmd As New SqlCeCommand()
            Ocmd.Connection = Con
            Ocmd.CommandText = SelectQry
            Using cmd As SqlCeCommand = Ocmd
                If cmd.Connection.State = ConnectionState.Closed Then cmd.Connection.Open()
                ds = New DataSet()
                Dim selDa As New SqlCeDataAdapter(cmd)
                selDa.Fill(ds)


                '---Write all data to xml file start----
                cmd.CommandText = "SELECT * FROM INFORMATION_SCHEMA.TABLES"

                Dim da As New SqlCeDataAdapter()
                da.SelectCommand = cmd
                Using da
                    Dim dsTables As New DataSet()
                    Dim Cntr As String = ""
                    da.Fill(dsTables)

                    Dim dsdata As New DataSet
                    ' Each table is filled into dsdata under its own name, so the written file
                    ' holds one element group per database table.
                    For Each drow In dsTables.Tables(0).Rows
                        Using dAdp As New SqlCeDataAdapter With {.SelectCommand = New SqlCeCommand(String.Format("SELECT * FROM {0};", drow("TABLE_NAME")), Con)}
                            dAdp.Fill(dsdata, drow("TABLE_NAME"))
                            Cntr &= dAdp.SelectCommand.CommandText & vbCrLf
                        End Using
                    Next
                    dsdata.WriteXml("D:\dbdata3.xml")
                    '---Write all data to xml file End----
                End Using
            End Using

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then MessageBox.Show(("Src:getDataSet " & Environment.NewLine & ex.Message), "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return ds
    End Function
    Public Delegate Sub CompareStartedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub CompareFinshedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Friend Function CompareWithXml() As Boolean
        Try
            ISWorking = True
            ' Validation runs before CompareStarted is raised. Its errors are thrown afterwards,
            ' so the Finally block still resets ISWorking and raises CompareFinshed, and the
            ' method returns False.
            Dim eMsg As String = ValidateProperties()
            Percent = 0
            RaiseEvent CompareStarted(Me, New System.EventArgs)
            If eMsg.Trim.Length > 0 Then Throw New Exception(eMsg)
            _ConnectionObject = New SqlCeConnection(m_SqlCeConnectionString)
            _ConnectionObject.Open()
            ' If getDataSet returned Nothing, the Tables(0) access below throws, and the compare
            ' ends in the catch with False.
            DbDataset = getDataSet(_ConnectionObject, CurAbatementsSelQry)

            XmlDataset = New DataSet
            XmlDataset.ReadXml(m_XMLFileName)

            ' Clone copies only the columns of the joined query, so all four result tables share
            ' its schema and start empty.
            Dim newXmlTable As DataTable = DbDataset.Tables(0).Clone
            Dim xmlRow As DataRow = Nothing
            Dim newServiceRowsTable As DataTable = DbDataset.Tables(0).Clone
            Dim serviceRow As DataRow = Nothing
            Dim newNotificRowsTable As DataTable = DbDataset.Tables(0).Clone
            Dim notificRow As DataRow = Nothing
            Dim newSerialNoRowsTable As DataTable = DbDataset.Tables(0).Clone
            Dim serialNoRow As DataRow = Nothing

            Dim ProcessingCount As Long = 0
            Dim ProcessedCount As Long = 0
            Dim sngProcessed As Integer = 0

            ' Only the first table of the XML is read, and it must have columns V1, V2 and V3; a
            ' missing column throws and ends the compare with False.
            ProcessingCount = XmlDataset.Tables(0).Rows.Count
            Dim newXmlRow As DataRow = Nothing
            For Each row As DataRow In XmlDataset.Tables(0).Rows
                Message = String.Format("Working... {0}/{1}", ProcessedCount, ProcessingCount)
                newXmlRow = newXmlTable.NewRow
                With newXmlRow
                    .Item("Service") = row("V1")
                    .Item("Notification") = row("V2")
                    .Item("SerialNo") = row("V3")
                End With
                Dim matched As Boolean = False
                serialNoRow = Nothing
                notificRow = Nothing
                serviceRow = Nothing
                ' The comparison ignores case and surrounding spaces. Each candidate variable is
                ' overwritten by later database rows of the same kind, so a candidate reflects the
                ' last database row that matched at that level.
                For Each drow As DataRow In DbDataset.Tables(0).Rows
                    Message = String.Format("Comparing...[ {0} | {1} ]{2}{3}/{4} {5}", row("V1"), drow("Service"), Environment.NewLine, ProcessedCount, ProcessingCount, FormatPercent(sngProcessed / 100))
                    If Trim(LCase(drow("Service"))) = Trim(LCase(row("V1"))) AndAlso Trim(LCase(drow("Notification"))) = Trim(LCase(row("V2"))) AndAlso Trim(LCase(drow("SerialNo"))) = Trim(LCase(row("V3"))) Then
                        matched = True
                        Exit For
                    End If
                    If Trim(LCase(drow("Service"))) = Trim(LCase(row("V1"))) AndAlso Trim(LCase(drow("Notification"))) = Trim(LCase(row("V2"))) Then
                        serialNoRow = newSerialNoRowsTable.NewRow
                        With serialNoRow
                            ' Columns are copied in query order until the named column is reached,
                            ' and later columns stay empty. Here the copy takes Service through
                            ' NotificationDescription, sets SerialNo from V3, and leaves
                            ' SerialNoID, AbatePercent and the remaining serial fields empty.
                            For CC As Integer = 0 To DbDataset.Tables(0).Columns.Count - 1
                                If DbDataset.Tables(0).Columns.Item(CC).ColumnName = "SerialNo" Then
                                    .Item("SerialNo") = row("V3")
                                    Exit For
                                Else
                                    .Item(DbDataset.Tables(0).Columns.Item(CC).ColumnName) = drow(DbDataset.Tables(0).Columns.Item(CC).ColumnName)
                                End If
                            Next
                        End With
                    Else
                        If Trim(LCase(drow("Service"))) = Trim(LCase(row("V1"))) Then
                            notificRow = newNotificRowsTable.NewRow
                            With notificRow
                                ' This copies only the service columns (Service to Description),
                                ' puts V2 and V3 in Notification and SerialNo, and leaves the
                                ' notification ids and serial fields empty.
                                For CC As Integer = 0 To DbDataset.Tables(0).Columns.Count - 1
                                    If DbDataset.Tables(0).Columns.Item(CC).ColumnName = "Notification" Then
                                        .Item("Notification") = row("V2")
                                        .Item("SerialNo") = row("V3")
                                        Exit For
                                    Else
                                        .Item(DbDataset.Tables(0).Columns.Item(CC).ColumnName) = drow(DbDataset.Tables(0).Columns.Item(CC).ColumnName)
                                    End If
                                Next
                            End With
                        Else
                            serviceRow = newServiceRowsTable.NewRow
                            With serviceRow
                                ' Service is the first query column, so nothing is copied from
                                ' drow; the row carries only V1, V2 and V3.
                                For CC As Integer = 0 To DbDataset.Tables(0).Columns.Count - 1
                                    If DbDataset.Tables(0).Columns.Item(CC).ColumnName = "Service" Then
                                        .Item("Service") = row("V1")
                                        .Item("Notification") = row("V2")
                                        .Item("SerialNo") = row("V3")
                                        Exit For
                                    Else
                                        .Item(DbDataset.Tables(0).Columns.Item(CC).ColumnName) = drow(DbDataset.Tables(0).Columns.Item(CC).ColumnName)
                                    End If
                                Next
                            End With
                        End If
                    End If
                Next
                ' An unmatched row goes to exactly one table, chosen by the deepest partial match
                ' seen in any database row: serial number first, then notification, then service.
                ' With an empty database table no candidate exists, and the row lands only in
                ' AllRowsTable.
                If Not matched Then
                    If serialNoRow IsNot Nothing Then
                        newSerialNoRowsTable.Rows.Add(serialNoRow)
                    ElseIf notificRow IsNot Nothing Then
                        newNotificRowsTable.Rows.Add(notificRow)
                    ElseIf serviceRow IsNot Nothing Then
                        newServiceRowsTable.Rows.Add(serviceRow)
                    End If
                End If
                ' Every XML row is added here, matched or not, so AllRowsTable mirrors the XML
                ' file in order.
                newXmlTable.Rows.Add(newXmlRow)

                ProcessedCount += 1
                ' Example with 3 XML rows: floor(100/3)=33, then 66, then 100. With zero XML rows
                ' the loop body never runs, so no division by zero occurs.
                sngProcessed = CInt(Math.Floor((ProcessedCount * 100 / ProcessingCount)))
                Percent = sngProcessed
            Next
            Percent = 100
            ' The results are written to the fields rather than the properties because ISWorking
            ' is still True and the setters would refuse; the events are raised by hand in its
            ' place.
            m_AllRowsTable = newXmlTable
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AllRowsTable"))
            m_NewServiceRowsTable = newServiceRowsTable
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewServiceRowsTable"))
            m_NewNotificRowsTable = newNotificRowsTable
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewNotificRowsTable"))
            m_NewSerialNoRowsTable = newSerialNoRowsTable
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NewSerialNoRowsTable"))

            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show(("Src: " & Environment.NewLine & ex.Message), "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            If _ConnectionObject IsNot Nothing Then
                _ConnectionObject.Dispose()
                _ConnectionObject = Nothing
            End If
            ' ISWorking is cleared before CompareFinshed is raised, so finish handlers can set
            ' properties again.
            ISWorking = False
            RaiseEvent CompareFinshed(Me, New System.EventArgs)
        End Try
    End Function
    ''' <summary>
    ''' True only while CompareWithXml runs; it is checked by the input and result setters.
    ''' </summary>
    Private ISWorking As Boolean = False
#End Region

#Region "INotifyPropertyChanged "
    ''' <summary>
    ''' Handlers run synchronously inside each setter. Message changes for every database row
    ''' compared, so slow handlers directly slow the compare.
    ''' </summary>
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
#End Region
End Class
