Imports System.ComponentModel

''' <summary>
''' Penalty for late payment of service tax (section 76), one row per period of the financial year.
''' Up to financial year 2014 a late period costs the higher of PenaltyPerDayAmount per day and
''' PenaltyRate per cent of its tax per month (a part month counted as a month), never more than
''' PenaltyLimitPercent per cent of its tax. From 2015 the penalty is PenaltyRate per cent of the
''' tax, reduced to PenaltyLimitPercent per cent of that when a reduced rate is given.
''' FillPenaltiesToclsPartG writes the rows of the return's half-year into Part G row G9.
''' </summary>
<Serializable()> _
Partial Public Class clsPenaltyFinder
    Implements INotifyPropertyChanged

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
    Public Event Calculated(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ReturnPeriodChanged(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Sender is the clsPenaltyRow cut to its limit, or, after a whole calculation, the
    ''' List(Of clsPenaltyRow) of all rows cut to their limit.
    ''' </summary>
    Public Event PenaltyPercentLimitExceeded(ByVal sender As Object, ByVal e As CalculatorNotifyEventArgs)
    ''' <summary>
    ''' Sender is a clsPenaltyRow whose penalty stayed within the limit.
    ''' </summary>
    Public Event PenaltyPercentWithinLimit(ByVal sender As Object, ByVal e As CalculatorNotifyEventArgs)
    ''' <summary>
    ''' Raised by FillPenaltiesToclsPartG; the handler hands the Part G over through setclsPartG.
    ''' </summary>
    Public Event PartGObjectNeeded(ByVal sender As Object, ByVal e As EventArgs)

    Private Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#Region "Periods and due dates (shared with clsInterestFinder)"
    Friend Shared ReadOnly MonthNames As String() = {"April", "May", "June", "July", "August", "September", "October", "November", "December", "January", "February", "March"}
    Friend Shared ReadOnly QuarterNames As String() = {"Apr-Jun", "Jul-Sep", "Oct-Dec", "Jan-Mar"}
    Private Shared ReadOnly ColumnNames As String() = {"First", "Second", "Third", "Fourth", "Fifth", "Sixth"}

    ''' <summary>
    ''' Months for a monthly return, quarters for any other.
    ''' </summary>
    Friend Shared Function PeriodNames(ByVal unit As enReturnUnitPeriod) As String()
        Return If(unit = enReturnUnitPeriod.Monthly, MonthNames, QuarterNames)
    End Function

    ''' <summary>
    ''' Due date of a period of financial year FinYear (April FinYear to March FinYear + 1): day
    ''' DueDay of the month after the period, 31 March for March and for January-March; at
    ''' 23:59:59.
    ''' </summary>
    Friend Shared Function DefaultDueDate(ByVal periodName As String, ByVal FinYear As Integer, ByVal DueDay As Integer) As Date
        Dim lastMonth As Integer
        Dim i As Integer = Array.IndexOf(MonthNames, periodName)
        If i >= 0 Then
            lastMonth = i
        Else
            lastMonth = Array.IndexOf(QuarterNames, periodName) * 3 + 2
        End If
        ' Month index 0 is April; index 11 (March) is due on 31 March itself.
        If lastMonth = 11 Then Return New Date(FinYear + 1, 3, 31, 23, 59, 59)
        Dim firstOfNext As New Date(FinYear, 4, 1)
        firstOfNext = firstOfNext.AddMonths(lastMonth + 1)
        Return New Date(firstOfNext.Year, firstOfNext.Month, DueDay, 23, 59, 59)
    End Function

    ''' <summary>
    ''' Whether a period lies in the half-year of the return (April-September also for the
    ''' July-September 2012 return).
    ''' </summary>
    Friend Shared Function IsInReturnPeriod(ByVal periodName As String, ByVal period As enmST_Return_Period) As Boolean
        Dim firstHalf As Boolean = Array.IndexOf(MonthNames, periodName) >= 0 AndAlso Array.IndexOf(MonthNames, periodName) < 6 _
                                   OrElse Array.IndexOf(QuarterNames, periodName) >= 0 AndAlso Array.IndexOf(QuarterNames, periodName) < 2
        Select Case period
            Case enmST_Return_Period.April_September, enmST_Return_Period.July_September2012_13
                Return firstHalf
            Case enmST_Return_Period.October_March
                Return Not firstHalf
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' The Part G column (First..Sixth) a period is written to: the month within its half-year,
    ''' or the quarter within its half-year.
    ''' </summary>
    Friend Shared Function ColumnName(ByVal periodName As String) As String
        Dim i As Integer = Array.IndexOf(MonthNames, periodName)
        If i >= 0 Then Return ColumnNames(i Mod 6)
        Return ColumnNames(Array.IndexOf(QuarterNames, periodName) Mod 2)
    End Function
#End Region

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
    ''' First year of the financial year (2012 for 2012-13). Moves the default due days and the
    ''' due dates of the rows.
    ''' </summary>
    Public Property FinancialYear As Integer
        Get
            Return m_FinancialYear
        End Get
        Set(ByVal value As Integer)
            If m_FinancialYear <> value Then
                m_FinancialYear = value
                SetDefaultDueDays()
                RaisePropertyChanged("FinancialYear")
            End If
        End Set
    End Property

    Private m_PaymentMode As enmST_Remittance = enmST_Remittance.ePayment
    ''' <summary>
    ''' Tax paid electronically is due on the 6th of the next month, otherwise on the 5th.
    ''' </summary>
    Public Property PaymentMode As enmST_Remittance
        Get
            Return m_PaymentMode
        End Get
        Set(ByVal value As enmST_Remittance)
            If m_PaymentMode <> value Then
                m_PaymentMode = value
                SetDefaultDueDays()
                RaisePropertyChanged("PaymentMode")
            End If
        End Set
    End Property

    Private m_PenaltyRate As Decimal = 1D
    Public Property PenaltyRate As Decimal
        Get
            Return m_PenaltyRate
        End Get
        Set(ByVal value As Decimal)
            If m_PenaltyRate <> value Then
                m_PenaltyRate = value
                RaisePropertyChanged("PenaltyRate")
            End If
        End Set
    End Property

    Private m_PenaltyPerDayAmount As Decimal = 100D
    Public Property PenaltyPerDayAmount As Decimal
        Get
            Return m_PenaltyPerDayAmount
        End Get
        Set(ByVal value As Decimal)
            If m_PenaltyPerDayAmount <> value Then
                m_PenaltyPerDayAmount = value
                RaisePropertyChanged("PenaltyPerDayAmount")
            End If
        End Set
    End Property

    Private m_PenaltyLimitPercent As Decimal = 50D
    Public Property PenaltyLimitPercent As Decimal
        Get
            Return m_PenaltyLimitPercent
        End Get
        Set(ByVal value As Decimal)
            If m_PenaltyLimitPercent <> value Then
                m_PenaltyLimitPercent = value
                RaisePropertyChanged("PenaltyLimitPercent")
            End If
        End Set
    End Property

    Private m_PenaltyGrandTotal As Double
    ''' <summary>
    ''' Sum of the penalties of the rows in the return's half-year, set by CalculateAllRowTotal.
    ''' </summary>
    Public Property PenaltyGrandTotal As Double
        Get
            Return m_PenaltyGrandTotal
        End Get
        Set(ByVal value As Double)
            If m_PenaltyGrandTotal <> value Then
                m_PenaltyGrandTotal = value
                RaisePropertyChanged("PenaltyGrandTotal")
            End If
        End Set
    End Property

    Public Property DefualtPenaltyRate As Decimal = 1D
    Public Property DefaultPenaltyPerDayAmount As Decimal = 100D
    Public Property DefaultPenaltyLimitPercent As Decimal = 50D

    Private m_DefaultDueDays As New Dictionary(Of String, Date)

    Private m_Debuging As String = ""
    ''' <summary>
    ''' Working of the last calculation, row by row.
    ''' </summary>
    Public ReadOnly Property Debuging As String
        Get
            Return m_Debuging
        End Get
    End Property

    Private WithEvents m_PenaltyRows As BindingList(Of clsPenaltyRow)
    Public Property PenaltyRows As BindingList(Of clsPenaltyRow)
        Get
            Return m_PenaltyRows
        End Get
        Set(ByVal value As BindingList(Of clsPenaltyRow))
            m_PenaltyRows = value
            RaisePropertyChanged("PenaltyRows")
        End Set
    End Property
#End Region

    Private m_clsPartG As clsPartG

    Friend Sub setclsPartG(ByRef PartG As clsPartG)
        m_clsPartG = PartG
    End Sub

    Public Sub New()
        SetDefaultDueDays()
        BuildRows()
    End Sub

    Private Sub SetDefaultDueDays()
        Dim dueDay As Integer = If(m_PaymentMode = enmST_Remittance.ePayment, 6, 5)
        For Each name As String In MonthNames.Concat(QuarterNames)
            m_DefaultDueDays(name) = DefaultDueDate(name, m_FinancialYear, dueDay)
        Next
        If m_PenaltyRows IsNot Nothing Then
            For Each row As clsPenaltyRow In m_PenaltyRows
                row.DueDate = m_DefaultDueDays(row.PeriodName)
                If row.PaidDate < row.DueDate Then row.PaidDate = row.DueDate
            Next
        End If
    End Sub

    Private Sub BuildRows()
        Dim rows As New BindingList(Of clsPenaltyRow)
        For Each name As String In PeriodNames(m_ReturnUnitPeriod)
            rows.Add(New clsPenaltyRow(name, m_DefaultDueDays(name)))
        Next
        PenaltyRows = rows
    End Sub

    ''' <summary>
    ''' One row per period: a row added with the name of an existing row (as when a saved finder is
    ''' read back into the rows made by New) takes that row's place.
    ''' </summary>
    Private Sub m_PenaltyRows_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles m_PenaltyRows.ListChanged
        If e.ListChangedType = ListChangedType.ItemAdded Then
            Dim added As clsPenaltyRow = m_PenaltyRows(e.NewIndex)
            For i As Integer = m_PenaltyRows.Count - 1 To 0 Step -1
                If i <> e.NewIndex AndAlso m_PenaltyRows(i).PeriodName = added.PeriodName Then
                    m_PenaltyRows.RemoveAt(i)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Function GetTaxPayable(ByVal periodName As String) As Double
        Dim row As clsPenaltyRow = m_PenaltyRows.FirstOrDefault(Function(r) r.PeriodName = periodName)
        Return If(row Is Nothing, 0.0R, row.TaxPayable)
    End Function

    Private Sub SetTaxPayable(ByVal periodName As String, ByVal value As Double)
        Dim row As clsPenaltyRow = m_PenaltyRows.FirstOrDefault(Function(r) r.PeriodName = periodName)
        If row IsNot Nothing Then row.TaxPayable = value
    End Sub

    ''' <summary>
    ''' Works out the penalty of every row and the grand total of the return's half-year, raising
    ''' the limit events per row and, when some rows were cut to the limit, once with their list.
    ''' </summary>
    Public Function CalculateAllRowTotal() As Boolean
        Try
            Dim exceeded As New List(Of clsPenaltyRow)
            Dim total As Double = 0
            Dim debugText As New System.Text.StringBuilder
            For Each row As clsPenaltyRow In m_PenaltyRows
                Dim penalty As Double
                Dim message As String = ""
                Dim days As Integer = row.LateDays
                If m_FinancialYear < 2015 Then
                    If days > 0 Then
                        Dim byDay As Double = CDbl(m_PenaltyPerDayAmount) * days
                        Dim months As Integer = CInt(Math.Ceiling(days / 30.0R))
                        Dim byPercent As Double = row.TaxPayable * CDbl(m_PenaltyRate) / 100.0R * months
                        penalty = Math.Max(byDay, byPercent)
                        Dim limit As Double = row.TaxPayable * CDbl(m_PenaltyLimitPercent) / 100.0R
                        debugText.AppendFormat("{0}: {1} day(s) late, by day {2}, by percent {3}, limit {4}", row.PeriodName, days, byDay, byPercent, limit)
                        If penalty > limit Then
                            message = String.Format("{0}: penalty Rs.{1} exceeds {2}% of the tax Rs.{3}; limited to Rs.{4}.", row.PeriodName, penalty.ToString("N0"), m_PenaltyLimitPercent, row.TaxPayable.ToString("N0"), limit.ToString("N0"))
                            penalty = limit
                        End If
                    Else
                        penalty = 0
                        debugText.AppendFormat("{0}: not late", row.PeriodName)
                    End If
                Else
                    penalty = row.TaxPayable * CDbl(m_PenaltyRate) / 100.0R
                    If m_PenaltyLimitPercent > 0 AndAlso m_PenaltyLimitPercent < 100 Then penalty = penalty * CDbl(m_PenaltyLimitPercent) / 100.0R
                    debugText.AppendFormat("{0}: {1}% of the tax, reduced rate {2}%", row.PeriodName, m_PenaltyRate, m_PenaltyLimitPercent)
                End If
                debugText.AppendFormat(", penalty {0}{1}", penalty, Environment.NewLine)
                row.SetPenalty(penalty, message)
                If message.Length > 0 Then
                    exceeded.Add(row)
                    RaiseEvent PenaltyPercentLimitExceeded(row, New CalculatorNotifyEventArgs(message, CalculatorNotifyEventArgs.NotifyType.OutputError, "PenaltyLimitPercent"))
                Else
                    RaiseEvent PenaltyPercentWithinLimit(row, New CalculatorNotifyEventArgs("", CalculatorNotifyEventArgs.NotifyType.Success, "PenaltyLimitPercent"))
                End If
                If IsInReturnPeriod(row.PeriodName, m_Return_Period) Then total += penalty
            Next
            If exceeded.Count > 0 Then
                RaiseEvent PenaltyPercentLimitExceeded(exceeded, New CalculatorNotifyEventArgs(String.Format("Penalty limited to {0}% of the tax in {1} period(s).", m_PenaltyLimitPercent, exceeded.Count), CalculatorNotifyEventArgs.NotifyType.OutputError, "PenaltyLimitPercent"))
            End If
            m_Debuging = debugText.ToString
            PenaltyGrandTotal = total
            RaiseEvent Calculated(Me, New EventArgs)
            Return True
        Catch ex As Exception
            MessageBox.Show("Calculate Penalty " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Default rate, per-day amount and limit; new rows with no tax, paid on their due dates.
    ''' </summary>
    Public Sub ResetToDefaults()
        PenaltyRate = DefualtPenaltyRate
        PenaltyPerDayAmount = DefaultPenaltyPerDayAmount
        PenaltyLimitPercent = DefaultPenaltyLimitPercent
        BuildRows()
        PenaltyGrandTotal = 0
        m_Debuging = ""
    End Sub

    ''' <summary>
    ''' Tells the bindings that every bound value may have changed.
    ''' </summary>
    Public Sub CallAProprtyChange()
        For Each name As String In New String() {"Return_Period", "PenaltyRate", "PenaltyPerDayAmount", "PenaltyLimitPercent", "PenaltyGrandTotal", "PenaltyRows"}
            RaisePropertyChanged(name)
        Next
    End Sub

    ''' <summary>
    ''' Writes the rounded penalty of each period of the return's half-year into its Part G G9 cell.
    ''' False when no Part G was handed over or the return period is not chosen.
    ''' </summary>
    Public Function FillPenaltiesToclsPartG() As Boolean
        Try
            RaiseEvent PartGObjectNeeded(Me, New EventArgs)
            If m_clsPartG Is Nothing OrElse m_Return_Period = enmST_Return_Period.Select Then Return False
            For Each row As clsPenaltyRow In m_PenaltyRows
                If IsInReturnPeriod(row.PeriodName, m_Return_Period) Then
                    CallByName(m_clsPartG, "G9_" & ColumnName(row.PeriodName), CallType.Let, Math.Round(row.Penalty, 0, MidpointRounding.AwayFromZero))
                End If
            Next
            Return True
        Catch ex As Exception
            MessageBox.Show("Fill Penalty ToPartG " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
End Class
