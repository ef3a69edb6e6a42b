''' <summary>
''' Collects the three payable lists of a service tax return and renders them as text. Report walks
''' STPayables by index and prints the education cess and SHE cess rows at the same index. Where a
''' cess list is shorter, it prints a "Missing" line instead. Cess rows beyond the STPayables count
''' are neither printed nor totalled. Each printed row's TotalColumn feeds its list's total, and the
''' three totals close the report in N0 format. The text is stored in ReportString and returned. On
''' an exception, a message box appears and the partial text is still returned.
''' </summary>
Public Class clsServiceDetails

    Dim m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Dim m_ReturnPeriod As enmST_Return_Period = enmST_Return_Period.Select
    Dim m_STPayables As New List(Of clsReturnRow)
    Dim m_SHECessPayables As New List(Of clsReturnRow)
    Dim m_EduCessPayables As New List(Of clsReturnRow)
    Dim m_ReportString As String
    Dim m_ColWidth As Integer = 15
  
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            m_ReturnUnitPeriod = value
        End Set
    End Property
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            m_ReturnPeriod = value
        End Set
    End Property
    ''' Service Tax Payable amounts according to codes
    Public Property STPayables() As List(Of clsReturnRow)
        Get
            Return m_STPayables
        End Get
        Set(ByVal value As List(Of clsReturnRow))
            m_STPayables = value
        End Set
    End Property
    ''' Secondary and Higher Education Cess payable amounts according to codes
    Public Property SHECessPayables() As List(Of clsReturnRow)
        Get
            Return m_SHECessPayables
        End Get
        Set(ByVal value As List(Of clsReturnRow))
            m_SHECessPayables = value
        End Set
    End Property
    ''' Education Cess payable amounts according to codes
    Public Property EduCessPayables() As List(Of clsReturnRow)
        Get
            Return m_EduCessPayables
        End Get
        Set(ByVal value As List(Of clsReturnRow))
            m_EduCessPayables = value
        End Set
    End Property

    Public Property ReportString As String
        Get
            Return m_ReportString
        End Get
        Set(value As String)
            m_ReportString = value
        End Set
    End Property

    Public Property ColumnWidth As Integer
        Get
            Return m_ColWidth
        End Get
        Set(value As Integer)
            m_ColWidth = value
        End Set
    End Property

    Public Function Report() As String
        Dim strBuilder As New System.Text.StringBuilder
        Try
            Dim dblSTPTotal As Double = 0D
            Dim dblEduCessTotal As Double = 0D
            Dim dblSHECessTotal As Double = 0D

            strBuilder.AppendLine(String.Format("{0}", StrDup(20, "*")))
            For i = 0 To STPayables.Count - 1
                strBuilder.AppendLine(String.Format("Info : {0}", STPayables(i).Info))
                strBuilder.AppendLine(String.Format("STP{0}", STPayables(i).ToString))
                dblSTPTotal = dblSTPTotal + STPayables(i).TotalColumn

                If EduCessPayables.Count - 1 >= i Then
                    strBuilder.AppendLine(String.Format("EDU{0}", EduCessPayables(i).ToString))
                    dblEduCessTotal += EduCessPayables(i).TotalColumn
                Else
                    strBuilder.AppendLine(String.Format("EduCess Missing"))
                End If

                If SHECessPayables.Count - 1 >= i Then
                    strBuilder.AppendLine(String.Format("SHE{0}", SHECessPayables(i).ToString))
                    dblSHECessTotal += SHECessPayables(i).TotalColumn
                Else
                    strBuilder.AppendLine(String.Format("SHECess Missing"))
                End If
                strBuilder.AppendLine(String.Format("{0}", StrDup(20, ".")))

            Next

            strBuilder.AppendLine(String.Format("Grand Total STP({0}), EDU=({1}), SHE=({2})", _
                                                dblSTPTotal.ToString("N0"), dblEduCessTotal.ToString("N0"), _
                                                dblSHECessTotal.ToString("N0")))

            strBuilder.AppendLine(String.Format("{0}", StrDup(20, "*")))
            strBuilder.AppendLine(String.Format("{0}", "# middle mouse click to update to latest."))
        Catch ex As Exception
            MessageBox.Show("Service Report " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ReportString = strBuilder.ToString
        Return ReportString
    End Function

   
End Class
