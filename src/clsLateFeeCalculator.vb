''' <summary>
''' Max fee from 1013
''' </summary>
''' <remarks></remarks>

''' <summary>
''' File No 1013
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Partial Public Class clsLateFeeCalculator
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    Public Event PartGObjectNeeded(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Event raised when some notification is necessary to raise
    ''' </summary>
    ''' <param name="sender">object which raised notification</param>
    ''' <param name="e">notify event</param>
    ''' <remarks></remarks>
    Public Event Notify(ByVal sender As Object, ByVal e As CalculatorNotifyEventArgs)

    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Unlike the other settable properties, this setter raises no PropertyChanged.
            If m_ReturnUnitPeriod = value Then
                Exit Property
            Else
                m_ReturnUnitPeriod = value
            End If
        End Set
    End Property
    Private m_RetPeriod As enmST_Return_Period
    ''' <summary>
    ''' Return Period
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_RetPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' The due date follows the period and the financial year; FinancialYear sets the
            ' period again so that a new year moves the due date too.
            m_RetPeriod = value
            ' m_FinYear is 0 only while no valid year has been given (see FinancialYear).
            If m_FinYear > 0 Then
                Select Case value
                    Case enmST_Return_Period.April_September
                        m_DueDate = New Date(m_FinYear, 10, 25, 23, 59, 59)
                    Case enmST_Return_Period.October_March
                        m_DueDate = New Date(m_FinYear + 1, 4, 25, 23, 59, 59)
                    Case enmST_Return_Period.July_September2012_13
                        m_DueDate = New Date(m_FinYear + 1, 2, 25, 23, 59, 59)
                End Select
            End If
            RaisePropertyChanged("ReturnPeriod")
            RaisePropertyChanged("DueDate")
        End Set
    End Property

    Private m_DueDate As Date
    ''' <summary>
    ''' Returns duedate calculated from financial year and return period (set by ReturnPeriod):
    ''' the 25th of the month following the half-year [Rule 7(2)], i.e. 25 October for April-September
    ''' and 25 April of the next year for October-March (25 February 2013 for the July-September 2012
    ''' return), at 23:59:59 of that day.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property DueDate() As Date
        Get
            Return m_DueDate
        End Get
    End Property
    Private m_FinYear As Integer
    Public Property FinancialYear() As Integer
        Get
            Return m_FinYear
        End Get
        Set(ByVal value As Integer)
            ' A year outside 1970–2100 is not stored. The previous value stays, and an InputError
            ' is raised with PropertyName "FinancialYear".
            If value < 1970 OrElse value > 2100 Then
                Dim e As New CalculatorNotifyEventArgs(String.Format("Invalid financial year {0}.", value), CalculatorNotifyEventArgs.NotifyType.InputError, "FinancialYear")

                RaiseEvent Notify(Me, e)
            Else
                m_FinYear = value
                RaisePropertyChanged("FinancialYear")
                '' calculate return period if return period is given
                ReturnPeriod = ReturnPeriod
            End If
        End Set
    End Property

    Private m_firstStageDays As Integer
    ''' <summary>
    ''' number of days after due date, considered to be first stage for late fee.
    ''' For current financial year, number of first stage days is 15, post due date.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' </remarks>
    Public Property FirstStageDays() As Integer
        Get
            Return m_firstStageDays
        End Get
        Set(ByVal value As Integer)
            m_firstStageDays = value
            RaisePropertyChanged("FirstStageDays")
        End Set
    End Property

    Private m_FirstStageFixedFine As Decimal
    ''' <summary>
    ''' Fixed fee applied on delayed return filling, 
    ''' if the bill is not paid within first stage days
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' </remarks>
    Public Property FirstStageFixedFine() As Decimal
        Get
            Return m_FirstStageFixedFine
        End Get
        Set(ByVal value As Decimal)
            m_FirstStageFixedFine = value
            RaisePropertyChanged("FirstStageFixedFine")
        End Set
    End Property

    Private m_SecondStageDays As Integer
    ''' <summary>
    ''' number of days after due date, considered to be second stage for late fee.
    ''' For current financial year, number of second stage days is 15 more than first stage days, post due date.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' </remarks>
    Public Property SecondStageDays() As Integer
        Get
            Return m_SecondStageDays
        End Get
        Set(ByVal value As Integer)
            m_SecondStageDays = value
            RaisePropertyChanged("SecondStageDays")
        End Set
    End Property

    Private m_SecondStageFixedFine As Decimal
    ''' <summary>
    ''' Fixed fee applied on delayed return filling, 
    ''' if the bill is not paid within first and second stage days
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' </remarks>
    Public Property SecondStageFixedFine() As Decimal
        Get
            Return m_SecondStageFixedFine
        End Get
        Set(ByVal value As Decimal)
            m_SecondStageFixedFine = value
            RaisePropertyChanged("SecondStageFixedFine")
        End Set
    End Property


    Private m_AfterSecondStagePerDayFine As Decimal
    ''' <summary>
    ''' Per day fee applied on delayed return filling, 
    ''' if the bill is not paid even after first and second stage days
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' </remarks>
    Public Property AfterSecondStagePerDayFine() As Decimal
        Get
            Return m_AfterSecondStagePerDayFine
        End Get
        Set(ByVal value As Decimal)
            m_AfterSecondStagePerDayFine = value
            RaisePropertyChanged("AfterSecondStagePerDayFine")
        End Set
    End Property


    Private m_AfterSecondStageFixedFine As Decimal
    ''' <summary>
    ''' Fixed fee applied on delayed return filling, 
    ''' if the bill is not paid even after first and second stage days
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' Fixed to INR 1000
    ''' applied only on the day, first payment is not done after second stage days.
    ''' </remarks>
    Public Property AfterSecondStageFixedFine() As Decimal
        Get
            Return m_AfterSecondStageFixedFine
        End Get
        Set(ByVal value As Decimal)
            m_AfterSecondStageFixedFine = value
            RaisePropertyChanged("AfterSecondStageFixedFine")
        End Set
    End Property

    Private m_LateFeeLimit As Decimal
    ''' <summary>
    ''' Maximum limit for late fee
    ''' Beyond which fee cannot be applied
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' Defined in 2012-2013
    ''' </remarks>
    Public Property LateFeeLimit() As Decimal
        Get
            Return m_LateFeeLimit
        End Get
        Set(ByVal value As Decimal)
            m_LateFeeLimit = value
            RaisePropertyChanged("LateFeeLimit")
        End Set
    End Property

    Private m_ReturnDate As Date
    ''' <summary>
    ''' return filling date
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ReturnDate() As Date
        Get
            Return m_ReturnDate
        End Get
        Set(ByVal value As Date)
            m_ReturnDate = value
            RaisePropertyChanged("ReturnDate")
        End Set
    End Property

    Private m_LateFee As Decimal
    ''' <summary>
    ''' calculated return filling late fee
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property LateFee() As Decimal
        Get
            Return m_LateFee
        End Get
    End Property
    ''' <summary>
    ''' The setter is private, so only the calculation changes LateFee, and each change raises
    ''' PropertyChanged for LateFee.
    ''' </summary>
    Private Property privateLateFee() As Decimal
        Get
            Return m_LateFee
        End Get
        Set(ByVal value As Decimal)
            m_LateFee = value
            RaisePropertyChanged("LateFee")
        End Set
    End Property
    Public Sub New(ByVal pReturnPeriod As enmST_Return_Period, ByVal pFinancialYear As Integer, ByVal pFirstStageDays As Integer, ByVal pFirstStageFixedFine As Decimal, _
                   ByVal pSecondStageDays As Integer, ByVal pSecondStageFixedFine As Decimal, ByVal pAfterSecondStagePerDayFine As Decimal, ByVal pAfterSecondStageFixedFine As Decimal, ByVal pLateFeeLimit As Decimal, ByVal pReturnDate As Date)

        Me.ReturnDate = pReturnDate
        ' A Notify raised from this setter during construction reaches no handler, because none
        ' can be attached before New returns. An out-of-range year here leaves m_FinYear at 0 with
        ' no notice.
        Me.FinancialYear = pFinancialYear
        ' The constructor does not calculate, so LateFee stays 0 until CalculateLateFee runs.
        Me.ReturnPeriod = pReturnPeriod
        Me.FirstStageDays = pFirstStageDays
        Me.FirstStageFixedFine = pFirstStageFixedFine
        Me.SecondStageDays = pSecondStageDays
        Me.SecondStageFixedFine = pSecondStageFixedFine
        Me.AfterSecondStagePerDayFine = pAfterSecondStagePerDayFine
        Me.AfterSecondStageFixedFine = pAfterSecondStageFixedFine
        Me.LateFeeLimit = pLateFeeLimit

    End Sub

    ''' <summary>
    ''' default constructor with some meaningful values
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' With these values and a due date of 25 Oct, a return after the due date up to 8 Nov
        ' costs 500. One from 9 Nov to 23 Nov costs 1000. Later returns cost 1000 plus 100 per
        ' day. Now includes the current time of day, which the stage comparisons use.
        Me.New(enmST_Return_Period.April_September, 2012, 15, 500, 15, 1000, 100, 1000, 20000, Now)

    End Sub

    Private m_clsPartG As clsPartG
    Private Property PartG() As clsPartG
        Get
            Return m_clsPartG
        End Get
        Set(ByVal value As clsPartG)
            m_clsPartG = value
        End Set
    End Property

    Friend Sub setclsPartG(ByRef Calculator As clsPartG)
        Try

            m_clsPartG = Calculator

        Catch ex As Exception
            MessageBox.Show("set PartG calc late fee" & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Public Function FillLateFeeToclsPartG() As Boolean
        Try
            ' Handlers are expected to supply the object through setclsPartG here. If none does
            ' and no earlier object was set, nothing is written, yet True is returned. This writes
            ' the stored LateFee without recalculating it, so CalculateLateFee must run first.
            RaiseEvent PartGObjectNeeded(Me, New EventArgs)
            If Me.PartG IsNot Nothing Then
                ' Both half-years write the same fields; only ReturnUnitPeriod chooses between
                ' G10_Second and G10_Sixth. If ReturnUnitPeriod is left at Select, nothing is
                ' written.
                Select Case Me.ReturnPeriod
                    Case enmST_Return_Period.October_March
                        If Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                            PartG.G10_Second = Me.LateFee
                        ElseIf Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                            PartG.G10_Sixth = Me.LateFee
                        End If

                    Case enmST_Return_Period.April_September, enmST_Return_Period.July_September2012_13
                        If Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                            PartG.G10_Second = Me.LateFee
                        ElseIf Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                            PartG.G10_Sixth = Me.LateFee
                        End If

                    Case Else
                        ' Any other period writes nothing and still returns True. The message
                        ' appears only while a debugger is attached.
                        If (Debugger.IsAttached) Then
                            MessageBox.Show("Invalid case of PartG Penalty Fill RETURNPERION = " & Me.ReturnPeriod.ToString)
                        End If
                End Select

            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("Fill Late Fee ToPartG " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    Public Property IsBusyInCalculating As Boolean

    Public Function CalculateLateFee() As Boolean
        ' A nested call, such as one from a Notify or PropertyChanged handler raised below,
        ' returns True at once and calculates nothing. Finally clears the flag even after an
        ' exception. If a caller leaves IsBusyInCalculating True, no calculation ever runs.
        If IsBusyInCalculating Then
            Return True
        Else
            IsBusyInCalculating = True
        End If

        Try
            ' The reset must come first, because the stage branches add with += and an old fee
            ' would carry into the result. It also raises PropertyChanged for LateFee with 0
            ' before the final value.
            Me.privateLateFee = 0

            '' if return date <= due date (Day Limit DO NOT MAINTAIN ACCORDING TO DATE)

            Dim mFirstStageLimitDate As DateTime '' Due Date + Number Of i.e. First Stage Days = First Stage Limit Date
            Dim mLimitLessDate As DateTime '' Limit -1 day = limit less date
            mFirstStageLimitDate = Me.m_DueDate.AddDays(Me.m_firstStageDays - 1)

            mLimitLessDate = New Date(mFirstStageLimitDate.Year, mFirstStageLimitDate.Month, mFirstStageLimitDate.Day, 23, 59, 59)


            Dim mSecondStageLimitDate As DateTime '' Due Date + First Stage Days + Second Stage Days = Second Stage Limit Date
            Dim mSecondStageLimitLessDate As DateTime '' Limit -1 day = limit less date

            mSecondStageLimitDate = Me.m_DueDate.AddDays(Me.m_firstStageDays + Me.m_SecondStageDays - 1)

            mSecondStageLimitLessDate = New Date(mSecondStageLimitDate.Year, mSecondStageLimitDate.Month, mSecondStageLimitDate.Day, 23, 59, 59)

            '' if return date is after due date
            ''' then,
            '' get difference of dates
            ''' late fee is the difference
            Dim LimitDueDate As Boolean, mAfter1StLimit As Boolean, mAfter2ndLimit As Boolean
            ' The comparison includes the time of day. Any moment later than DueDate counts as
            ' late, and a return at or before it has no fee.
            LimitDueDate = DateTime.Compare(m_ReturnDate, m_DueDate) > 0

            mAfter1StLimit = Date.Compare(m_ReturnDate, mLimitLessDate) > 0
            mAfter2ndLimit = Date.Compare(m_ReturnDate, mSecondStageLimitLessDate) > 0

            ' The stages exclude each other and do not add up. The latest stage is checked first.
            ' Past the second limit, the fee is only the per-day part plus
            ' AfterSecondStageFixedFine, and neither stage fine is added to it.
            If mAfter2ndLimit Then
                '' if return date is after fixed due date
                '' late fee is # of days * per day fee plus fixed fee

                Dim mDateDiff As TimeSpan
                Dim mLateDays As Integer

                ' Days counts whole days only. With a limit of 23 Nov 23:59:59, a return on 26 Nov
                ' at 10:00 differs by 2 days 10:00:01. Two days are charged, so the defaults give
                ' 2 × 100 + 1000 = 1200.
                mDateDiff = Me.m_ReturnDate.Subtract(mSecondStageLimitLessDate)
                mLateDays = mDateDiff.Days
                '' Number of Days Under Fixed Limit of Fine

                If mLateDays < 0 Then
                    '' if Less Than Zero

                    mLateDays = 0
                ElseIf mLateDays = 0 Then
                    '' if  = 0  Case i.e. When Full Fine on 1 FIXED Fine Already Charged
                    '' Less than 1 Day Left was Skipped In Calculated Algorithm)
                    '' Extra 1 Day Fine will be Charged 

                    mDateDiff = Me.m_ReturnDate.Subtract(mSecondStageLimitLessDate)
                    ' Seconds is the seconds part of the difference, not the total length. A
                    ' return on 24 Nov at 10:00:00 differs by 10:00:01, whose Seconds is 1, so one
                    ' day is charged.
                    If mDateDiff.Seconds > 0 Then
                        '' Extra 1 Day Fine will be Charged 

                        mLateDays = 1
                    End If
                End If
                ' Every assignment to privateLateFee raises PropertyChanged for LateFee. Listeners
                ' therefore see this per-day amount before the fixed fine is added on the next
                ' line.
                Me.privateLateFee = CDec(mLateDays) * Me.m_AfterSecondStagePerDayFine
                Me.privateLateFee += Me.AfterSecondStageFixedFine

            Else
                If (mAfter1StLimit) Then
                    '' if return date is after percentage limit
                    '' late fee is percentage limit amount

                    Me.privateLateFee += Me.m_SecondStageFixedFine
                ElseIf LimitDueDate Then
                    '' if return date is after original due date # of days * per day fee

                    Me.privateLateFee += Me.m_FirstStageFixedFine
                Else
                    '' alternative no fee
                    Me.privateLateFee = 0

                End If
            End If


            '' returns late fee assessed

            If Me.m_LateFee > Me.m_LateFeeLimit Then
                ' The fee is not capped. LateFee keeps the higher value, and only an OutputError
                ' notification is raised. With the defaults, 190 days past the second limit give
                ' 20,000 and 191 days give 20,100, which is over the 20,000 limit. N0 formats with
                ' group separators and no decimals in the current culture.
                Dim e As New CalculatorNotifyEventArgs(String.Format("Late fee ({0}) has exceeded maximum limit of late fee ({1}).{2}Please refer Section 70 of Finance Act 1994.", Me.m_LateFee.ToString("N0"), Me.m_LateFeeLimit.ToString("N0"), Environment.NewLine), CalculatorNotifyEventArgs.NotifyType.OutputError, "LateFeeLimit")
                RaiseEvent Notify(Me, e)
            Else
                Dim e As New CalculatorNotifyEventArgs(String.Format("Late fee calculation succeeded."), CalculatorNotifyEventArgs.NotifyType.Success, "")
                RaiseEvent Notify(Me, e)

            End If
            ' True is returned even when the limit is exceeded. False comes only after an
            ' exception, which is shown in a message box.
            Return True
            '  returns sucess status of calculation


        Catch ex As Exception
            MessageBox.Show("CalculateDueDate " & ex.Message)
            Return False
        Finally
            IsBusyInCalculating = False
        End Try

    End Function
End Class
''' <summary>
''' Class which is used to pass notify event arguments to a notification event
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class CalculatorNotifyEventArgs
    Inherits System.EventArgs
    Public Enum NotifyType
        InputError = 0
        OutputError = 1
        Success = 2
    End Enum

    Private m_PropertyName As String

    Public Property PropertyName() As String
        Get
            Return m_PropertyName
        End Get
        Set(ByVal value As String)
            m_PropertyName = value
        End Set
    End Property

    Private m_NotifyType As NotifyType

    Public Property Type() As NotifyType
        Get
            Return m_NotifyType
        End Get
        Set(ByVal value As NotifyType)
            m_NotifyType = value
        End Set
    End Property
    Private mMsg As String
    ''' <summary>
    ''' message to be sent in notfication event
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Message() As String
        Get
            Return mMsg
        End Get
        Set(ByVal value As String)
            mMsg = value
        End Set
    End Property

    Public Sub New()
        ' This gives an empty message, the Success type and no property name.
        Me.New("", NotifyType.Success, "")
    End Sub
    Public Sub New(ByVal mMessage As String, ByVal mType As NotifyType, ByVal mPropertyName As String)
        Me.mMsg = mMessage
        Me.Type = mType
        Me.PropertyName = mPropertyName
    End Sub
End Class
