' Exports two general-data schedules for the current FY and SiteId as XML files. Step2E runs the
' stored procedure SHEEEF_GENERALDATAONE. For each returned row whose first column names a
' schedule, it calls the matching builder and passes the row's second column as a file-name
' suffix. Each builder reruns the same procedure on the shared cmd, copies chosen columns of every
' row into typed records, and serializes them with XmlSerializer into FolderLoc. Errors are stored
' in ExStr rather than rethrown.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Xml.Serialization

Namespace V6
Partial Public Class frmMain
#Region "EducationCess"
    Public Sub Step2E()

        Try

            cmd.CommandText = "SHEEEF_GENERALDATAONE"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@FY", FY)
            cmd.Parameters.AddWithValue("@SiteId", SiteId)
            dr = cmd.ExecuteReader
            ' The helpers below run their own readers on cmd and set dr, so the schedule rows are
            ' read into a table first, which also closes this reader.
            Dim Schedules As New DataTable
            Schedules.Load(dr)
            If Schedules.Rows.Count > 0 Then
                For Each Schedule As DataRow In Schedules.Rows
                    ' Only the two listed names produce output, and other first-column values are
                    ' ignored. Schedule(1) is converted to the Integer parameter here, so a
                    ' non-numeric value throws into this method's Catch and ends the loop.
                    Select Case Schedule(0)
                        Case "EDUCENVATCLOBALS"
                            V6IEDUCENVATCLOBALS(Schedule(1))
                        Case "CENVATCRS"
                            V6ICENVATCRS(Schedule(1))
                    End Select
                Next
            End If
            dr.Close()
            ' This is reduced by two whether or not either schedule row was present.
            TotalItems -= 2
            ' The assessment step runs only after both schedule passes, and only when
            ' InternetCheck reports True.
            If InternetCheck() = True Then
                V6IAssessment(1)
            End If
        Catch ex As Exception
            ExStr = ex.Message & vbCrLf & ex.StackTrace
            If ConnectionState.Open Then dr.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds one EDUCENVATCLOBALS file from every row the procedure returns, using columns 0, 1
    ''' and 3. The parameter a becomes part of the file name, so a = 3 writes EDUCENVATCLOBALS3.xml
    ''' under FolderLoc.
    ''' </summary>
    Public Function V6IEDUCENVATCLOBALS(ByVal a As Integer) As String
        Try

            cmd.CommandText = "SHEEEF_GENERALDATAONE"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@FY", FY)
            cmd.Parameters.AddWithValue("@SiteId", SiteId)

            dr = cmd.ExecuteReader
            Dim GeneralDatFive As T_GENERAL_DATA_FOUR
            Dim EDUCENVATCLOBALS As New EDUCENVATCLOBALS
            ' With no rows, no file is written, so an older file of the same name is left
            ' unchanged.
            If dr.HasRows Then

                While dr.Read
                    GeneralDatFive = New T_GENERAL_DATA_FOUR


                    AppendToRichEditControl("Initializing Education Cess CENVAT Closing Balance XML")
                    GeneralDatFive.BSR_CODE = dr(0)
                    GeneralDatFive.GLCODE = dr(1)
                    GeneralDatFive.VLTN_CLOSING_BALANCE_FIELD = dr(3)

                    If EDUCENVATCLOBALS.EDUCENVATCLOBAL Is Nothing Then EDUCENVATCLOBALS.EDUCENVATCLOBAL = New T_GENERAL_DATA_FOUR() {}
                    ' Grows the array by one slot per row. With 2 records, NewEduCess(2) holds
                    ' indices 0 to 2, the two old records are copied, and the new one goes at
                    ' index 2.
                    Dim NewEduCess(EDUCENVATCLOBALS.EDUCENVATCLOBAL.Length) As T_GENERAL_DATA_FOUR
                    Array.Copy(EDUCENVATCLOBALS.EDUCENVATCLOBAL, NewEduCess, EDUCENVATCLOBALS.EDUCENVATCLOBAL.Length)
                    EDUCENVATCLOBALS.EDUCENVATCLOBAL = NewEduCess
                    EDUCENVATCLOBALS.EDUCENVATCLOBAL(EDUCENVATCLOBALS.EDUCENVATCLOBAL.Length - 1) = GeneralDatFive
                End While
                ' StreamWriter overwrites any existing file with this name.
                Dim sw As New IO.StreamWriter(FolderLoc & "EDUCENVATCLOBALS" & a & ".xml")
                Dim xs As New XmlSerializer(EDUCENVATCLOBALS.GetType)
                xs.Serialize(sw, EDUCENVATCLOBALS)
                sw.Close()
            Else
                AppendToRichEditControl("No data Educational CENVAT Closing Balance")
            End If
Skip:


            dr.Close()
        Catch ex As Exception
            ExStr = ex.Message & vbCrLf & ex.StackTrace
            If ConnectionState.Open Then dr.Close()
        End Try
    End Function
    ''' <summary>
    ''' Follows the Education Cess builder's pattern, reading columns 0 to 3, 5 and 6 of each row
    ''' and writing CENVATCRS followed by a and .xml.
    ''' </summary>
    Public Function V6ICENVATCRS(ByVal a As Integer) As String
        Try

            cmd.CommandText = "SHEEEF_GENERALDATAONE"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@FY", FY)
            cmd.Parameters.AddWithValue("@SiteId", SiteId)

            dr = cmd.ExecuteReader
            Dim GeneralDatFive As T_GENERAL_DATA_ONE
            Dim CENVATCRS As New CENVATCRS
            If dr.HasRows Then

                While dr.Read
                    GeneralDatFive = New T_GENERAL_DATA_ONE


                    AppendToRichEditControl("Initializing CENVAT Credits & Transfers XML")
                    GeneralDatFive.PRTY_DOC1 = dr(0)
                    GeneralDatFive.DOC1 = dr(1)
                    GeneralDatFive.DOC1_DT = dr(2)
                    GeneralDatFive.GLCODE = dr(3)
                    GeneralDatFive.VLTN_GNRL_DT_FIELD = dr(5)
                    GeneralDatFive.TEXT_FIELD_VALUE1 = dr(6)

                    ' Starting from an empty array lets the grow-by-one copy below handle the
                    ' first row too.
                    If CENVATCRS.CENVATCR Is Nothing Then CENVATCRS.CENVATCR = New T_GENERAL_DATA_ONE() {}
                    Dim NewDoc(CENVATCRS.CENVATCR.Length) As T_GENERAL_DATA_ONE
                    Array.Copy(CENVATCRS.CENVATCR, NewDoc, CENVATCRS.CENVATCR.Length)
                    CENVATCRS.CENVATCR = NewDoc
                    CENVATCRS.CENVATCR(CENVATCRS.CENVATCR.Length - 1) = GeneralDatFive
                End While
                Dim sw As New IO.StreamWriter(FolderLoc & "CENVATCRS" & a & ".xml")
                Dim xs As New XmlSerializer(CENVATCRS.GetType)
                xs.Serialize(sw, CENVATCRS)
                sw.Close()
            Else
                AppendToRichEditControl("No data CENVAT Credits & Transfers")
            End If
Skip:


            dr.Close()
        Catch ex As Exception
            ' An error here is stored rather than rethrown, so Step2E goes on to its next schedule
            ' row.
            ExStr = ex.Message & vbCrLf & ex.StackTrace
            If ConnectionState.Open Then dr.Close()
        End Try
    End Function
#End Region
End Class
End Namespace
