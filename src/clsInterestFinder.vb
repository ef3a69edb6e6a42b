Imports System.ComponentModel

''' <summary>
''' Interest on service tax paid late (section 75), one row per period of the financial year:
''' simple interest per annum on the tax (and on any other amount of the row) from the due date
''' to the date of payment. The rate is 18 per cent (15 per cent from financial year 2016), 3 per
''' cent less when the value of taxable services did not exceed Rs 60 lakh; for due dates from
''' 1 October 2014 to 30 April 2016 it rises by 6 after six months and by 12 after one year of
''' delay. FillInterestToclsPartG writes the rows of the return's half-year into Part G row G8.
''' </summary>
<Serializable()> _
Public Class clsInterestFinder
    Implements INotifyPropertyChanged

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
    Public Event Calculated(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ReturnPeriodChanged(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised by FillInterestToclsPartG; the handler hands the Part G over through setclsPartG.
    ''' </summary>
    Public Event PartGObjectNeeded(ByVal sender As Object, ByVal e As EventArgs)

    Private Shared ReadOnly GradedFrom As New Date(2014, 10, 1)
    Private Shared ReadOnly GradedUntil As New Date(2016, 5, 1)

    Private Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#Region "Properties"
    Private m_Return_Period As enmST_Return_Period = enmST_Return_Period.Select
    Public Property Return_Period As enmST_Return_Period
        Get
            Return m_Return_Period
        End Get
        Set(ByVal value As enmST_Return_Period)
            If m_Return_Period <> value Then
                m_Return_Period = value
                RaisePropertyChanged("Return_Period")
                RaiseEvent ReturnPeriodChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    ''' <summary>
    ''' A new unit period gives new rows (months or quarters).
    ''' </summary>
    Public Property ReturnUnitPeriod As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                BuildRows()
                RaisePropertyChanged("ReturnUnitPeriod")
            End If
        End Set
    End Property

    Private m_FinancialYear As Integer = 2012
    ''' <summary>
    ''' First year of the financial year (2012 for 2012-13). Moves the due dates of the rows and
    ''' sets the rate of that year.
    ''' </summary>
    Public Property FinancialYear As Integer
        Get
            Return m_FinancialYear
        End Get
        Set(ByVal value As Integer)
            If m_FinancialYear <> value Then
                m_FinancialYear = value
                For Each row As clsInterestRow In m_InterestRows
                    row.DueDate = clsPenaltyFinder.DefaultDueDate(row.PeriodName, m_FinancialYear, 6)
                    If row.PaidDate < row.DueDate Then row.PaidDate = row.DueDate
                Next
                RaisePropertyChanged("FinancialYear")
                SetDefaultRate()
            End If
        End Set
    End Property

    Private m_InterestRate As Decimal = 18D
    ''' <summary>
    ''' Rate per annum for the first six months of delay.
    ''' </summary>
    Public Property InterestRate As Decimal
        Get
            Return m_InterestRate
        End Get
        Set(ByVal value As Decimal)
            If m_InterestRate <> value Then
                m_InterestRate = value
                RaisePropertyChanged("InterestRate")
                RaisePropertyChanged("InteresrRateInfo")
            End If
        End Set
    End Property

    Private m_ProvTPNotExceed6Lac As Boolean
    ''' <summary>
    ''' Value of taxable services of the provider did not exceed Rs 60 lakh: 3 per cent less.
    ''' </summary>
    Public Property ProvTPNotExceed6Lac As Boolean
        Get
            Return m_ProvTPNotExceed6Lac
        End Get
        Set(ByVal value As Boolean)
            If m_ProvTPNotExceed6Lac <> value Then
                m_ProvTPNotExceed6Lac = value
                RaisePropertyChanged("ProvTPNotExceed6Lac")
                SetDefaultRate()
            End If
        End Set
    End Property

    Public ReadOnly Property InteresrRateInfo As String
        Get
            Dim info As String = String.Format("Interest {0}% p.a.", m_InterestRate)
            If m_ProvTPNotExceed6Lac Then info &= " (taxable services <= Rs 60 lacs)"
            If m_FinancialYear >= 2014 AndAlso m_FinancialYear < 2016 Then info &= String.Format(", {0}% after 6 months, {1}% after 1 year of delay", m_InterestRate + 6D, m_InterestRate + 12D)
            Return info
        End Get
    End Property

    Private m_InterstGrandTotal As Double
    ''' <summary>
    ''' Interest (on the tax and on the other amounts) of the rows in the return's half-year, set by
    ''' CalculateAllRowTotal.
    ''' </summary>
    Public Property InterstGrandTotal As Double
        Get
            Return m_InterstGrandTotal
        End Get
        Set(ByVal value As Double)
            If m_InterstGrandTotal <> value Then
                m_InterstGrandTotal = value
                RaisePropertyChanged("InterstGrandTotal")
            End If
        End Set
    End Property

    Private WithEvents m_InterestRows As BindingList(Of clsInterestRow)
    Public Property InterestRows As BindingList(Of clsInterestRow)
        Get
            Return m_InterestRows
        End Get
        Set(ByVal value As BindingList(Of clsInterestRow))
            m_InterestRows = value
            RaisePropertyChanged("InterestRows")
        End Set
    End Property
#End Region

    Private m_clsPartG As clsPartG

    Friend Sub setclsPartG(ByRef PartG As clsPartG)
        m_clsPartG = PartG
    End Sub

    Public Sub New()
        BuildRows()
    End Sub

    Private Sub SetDefaultRate()
        InterestRate = If(m_FinancialYear >= 2016, 15D, 18D) - If(m_ProvTPNotExceed6Lac, 3D, 0D)
        RaisePropertyChanged("InteresrRateInfo")
    End Sub

    Private Sub BuildRows()
        Dim rows As New BindingList(Of clsInterestRow)
        For Each name As String In clsPenaltyFinder.PeriodNames(m_ReturnUnitPeriod)
            rows.Add(New clsInterestRow(name, clsPenaltyFinder.DefaultDueDate(name, m_FinancialYear, 6)))
        Next
        InterestRows = rows
    End Sub

    ''' <summary>
    ''' One row per period: a row added with the name of an existing row (as when a saved finder is
    ''' read back into the rows made by New) takes that row's place.
    ''' </summary>
    Private Sub m_InterestRows_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles m_InterestRows.ListChanged
        If e.ListChangedType = ListChangedType.ItemAdded Then
            Dim added As clsInterestRow = m_InterestRows(e.NewIndex)
            For i As Integer = m_InterestRows.Count - 1 To 0 Step -1
                If i <> e.NewIndex AndAlso m_InterestRows(i).PeriodName = added.PeriodName Then
                    m_InterestRows.RemoveAt(i)
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Works out the interest of every row and the grand total of the return's half-year.
    ''' </summary>
    Public Function CalculateAllRowTotal() As Boolean
        Try
            Dim total As Double = 0
            For Each row As clsInterestRow In m_InterestRows
                Dim graded As Boolean = row.DueDate >= GradedFrom AndAlso row.DueDate < GradedUntil
                row.CalculateInterest(m_InterestRate, graded)
                If clsPenaltyFinder.IsInReturnPeriod(row.PeriodName, m_Return_Period) Then total += row.Interest + row.OtherInterest
            Next
            InterstGrandTotal = total
            RaiseEvent Calculated(Me, New EventArgs)
            Return True
        Catch ex As Exception
            MessageBox.Show("Calculate Interest " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rate of the financial year; new rows with no tax, paid on their due dates.
    ''' </summary>
    Public Sub ResetToDefaults()
        SetDefaultRate()
        BuildRows()
        InterstGrandTotal = 0
    End Sub

    ''' <summary>
    ''' Writes the rounded interest (tax and other amount) of each period of the return's half-year
    ''' into its Part G G8 cell. False when no Part G was handed over or the return period is not
    ''' chosen.
    ''' </summary>
    Public Function FillInterestToclsPartG() As Boolean
        Try
            RaiseEvent PartGObjectNeeded(Me, New EventArgs)
            If m_clsPartG Is Nothing OrElse m_Return_Period = enmST_Return_Period.Select Then Return False
            For Each row As clsInterestRow In m_InterestRows
                If clsPenaltyFinder.IsInReturnPeriod(row.PeriodName, m_Return_Period) Then
                    CallByName(m_clsPartG, "G8_" & clsPenaltyFinder.ColumnName(row.PeriodName), CallType.Let, Math.Round(row.Interest + row.OtherInterest, 0, MidpointRounding.AwayFromZero))
                End If
            Next
            Return True
        Catch ex As Exception
            MessageBox.Show("Fill Interest ToPartG " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
End Class
