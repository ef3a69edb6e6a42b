' Holds one challan entry (period, challan number and amount) along with the return unit and
' return period it is checked against, and keeps a live list of validation errors for it. The
' ReturnUnitPeriod, Period, ChallanNo and ChallanAmount setters raise PropertyChanged, rerun
' Validate through Recalculate and mark the object Changed, so bound controls see fresh errors
' after every edit. Validate clears and refills ErrorMessages and WarningMessages in place instead
' of replacing them, which keeps data bindings attached. The constructor must create both lists
' before it touches any setter, because Validate clears them. A shared helper supplies label/code
' pairs for a period picker, built from the second class.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports EvsaTia.clsEntryValidator
Imports EvsaTia.clsFillProxy

''' <summary>
''' Serializable class for one challan row; it implements INotifyPropertyChanged so grids and forms
''' refresh when a field changes.
''' </summary>
<Serializable()> Public Class clsHChallans : Implements INotifyPropertyChanged


    ''' <summary>
    ''' Dirty flag; the four validated setters set it to True after every real change, and nothing
    ''' in this class sets it back to False.
    ''' </summary>
    Private m_Changed As Boolean
    Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            m_Changed = value
          
        End Set
    End Property
    ''' <summary>
    ''' Re-entrancy guard shared by Recalculate and the setters; it keeps a setter reached during a
    ''' validation run from starting a nested run.
    ''' </summary>
    Private IsBusyInCalculating As Boolean = False
    ''' <summary>
    ''' Runs Validate once and ignores nested calls while a run is in progress. Any exception is
    ''' shown to the user instead of propagating, and Finally clears the guard so a failed run does
    ''' not block later ones.
    ''' </summary>
    Sub Recalculate()
        If IsBusyInCalculating Then Return
        Try
            IsBusyInCalculating = True
            Call Validate()

        Catch ex As Exception
            MessageBox.Show("Recalculate CChallans " & ex.Message)
        Finally
            IsBusyInCalculating = False
        End Try
    End Sub
    ''' <summary>
    ''' Starts at Select, which Validate does not treat as half-yearly, so a new entry is checked
    ''' against the month rules.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Only a real change notifies, revalidates and marks the entry changed; assigning the
            ' same value does nothing.
            If (m_ReturnUnitPeriod <> value) Then
                m_ReturnUnitPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnUnitPeriod"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' Return window that Period is checked against. Its setter only raises PropertyChanged, so
    ''' after a change the error list stays as it was until something calls Recalculate or Validate.
    ''' </summary>
    Private m_Return_Period As enmST_Return_Period

    Property Return_Period() As enmST_Return_Period
        Get
            Return m_Return_Period
        End Get
        Set(ByVal value As enmST_Return_Period)
            If (m_Return_Period <> value) Then
                m_Return_Period = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Return_Period"))
            End If
        End Set
    End Property


    ''' <summary>
    ''' The chosen month or quarter; ReturnUnitPeriod decides whether Validate accepts a month or a
    ''' quarter.
    ''' </summary>
    Private m_Period As enmHChallanPeriods
    Property Period() As enmHChallanPeriods
        Get
            Return m_Period
        End Get
        Set(ByVal value As enmHChallanPeriods)
            If (m_Period <> value) Then
                m_Period = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Period"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property
    Private m_ChallanNo As String
    Property ChallanNo() As String
        Get
            Return m_ChallanNo
        End Get
        Set(ByVal value As String)
            ' VB string comparison treats Nothing and an empty string as equal, so assigning
            ' String.Empty over an unset value is not a change and fires nothing.
            If (m_ChallanNo <> value) Then
                m_ChallanNo = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanNo"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property
    Private m_ChallanAmount As Double
    Property ChallanAmount() As Double
        Get
            Return m_ChallanAmount
        End Get
        Set(ByVal value As Double)
            ' Exact Double comparison; any different value, however small the difference, counts
            ' as a change.
            If (m_ChallanAmount <> value) Then
                m_ChallanAmount = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanAmount"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bound list of current errors. Validate clears and refills this same instance, so replacing
    ''' it through the setter detaches whatever was bound to the old one.
    ''' </summary>
    Private m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)

    Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property
    ''' <summary>
    ''' Refilled by Validate like ErrorMessages, but Validate never adds a warning, so it is empty
    ''' after each run.
    ''' </summary>
    Private m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)
    Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Checks period, challan number and amount in that order and collects every failure rather
    ''' than stopping at the first. It then copies the results into the bound lists and returns True
    ''' only when no error was found; on an exception it shows a message and returns False.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim alErrors As New List(Of clsValidateInfo)
            Dim alWarnings As New List(Of clsValidateInfo)

            ' Period rules run as one chain: a missing, undefined or PleaseSelect value gives a
            ' single error and skips the return-window checks.
            If String.IsNullOrEmpty(Period) Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Period cannot be empty. Please select a period from the list."), ValidationResultType.Error))
            ElseIf Not [Enum].IsDefined(GetType(enmHChallanPeriods), Period) Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid period name. Please select a period from the list."), ValidationResultType.Error))
            ElseIf Period = enmHChallanPeriods.PleaseSelect Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Please select a period from the list."), ValidationResultType.Error))

            Else

                ' Half-yearly units must pick a quarter inside the return window. For example,
                ' HalfYearly with October_March accepts Oct_Dec and Jan_Mar, rejects Apr_Jun as
                ' outside the window, and rejects any month because it is not a quarter.
                If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    If Return_Period = enmST_Return_Period.April_September Then
                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                '' ok code
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid quarter name. Please select a quarter that fall within Return period (April-September)."), ValidationResultType.Error))
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                        End Select
                    ElseIf Return_Period = enmST_Return_Period.October_March Then
                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid quarter name. Please select a quarter that fall within Return period (October-March)."), ValidationResultType.Error))
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                '' ok code
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                        End Select
                    ElseIf Return_Period = enmST_Return_Period.July_September2012_13 Then
                        Select Case Period
                            Case enmHChallanPeriods.Jul_Sep
                            Case Else
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid quarter name. Please select a quarter that fall within Return period (July-September)."), ValidationResultType.Error))
                        End Select
                    End If


                ElseIf ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then

                    ' Any other unit kind must pick a single month inside the return window, and
                    ' quarters are refused outright. If Return_Period is none of the three windows
                    ' tested here, neither branch adds a period error.
                    If Return_Period = enmST_Return_Period.April_September Then

                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                '' ok code
                            Case enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid month name. Please select a month that fall within Return period (April-September)."), ValidationResultType.Error))

                        End Select
                    ElseIf Return_Period = enmST_Return_Period.October_March Then

                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid month name. Please select a month that fall within Return period (October-March)."), ValidationResultType.Error))
                            ' Each empty Case accepts its month. VB cases do not fall through, so
                            ' all six months pass even though only the last one carries the
                            ' comment.
                            Case enmHChallanPeriods.October
                            Case enmHChallanPeriods.November
                            Case enmHChallanPeriods.December
                            Case enmHChallanPeriods.January
                            Case enmHChallanPeriods.February
                            Case enmHChallanPeriods.March
                                '' OK Code
                        End Select
                    ElseIf Return_Period = enmST_Return_Period.July_September2012_13 Then

                        ' Only July, August and September pass; everything else, including every
                        ' quarter, gets the out-of-window message.
                        Select Case Period
                            Case enmHChallanPeriods.July
                            Case enmHChallanPeriods.August
                            Case enmHChallanPeriods.September
                            Case Else
                                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Period", String.Format("Invalid month name. Please select a month that fall within Return period (July-September)."), ValidationResultType.Error))


                        End Select
                    End If

                End If

            End If

            ' Number checks stop at the first failure: emptiness, then trimmed length, then the
            ' digit pattern.
            If String.IsNullOrEmpty(ChallanNo) Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Number", String.Format("Challan number cannot be empty. Please enter 20 digit Challan Number."), ValidationResultType.Error))
            ElseIf ChallanNo.Trim.Length <> 20 Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Number", String.Format("Invalid challan number [{0}]. Please enter 20 digit Challan Number.", ChallanNo.Trim), ValidationResultType.Error))
            ElseIf clsEntryValidator.RegularExpMatched(ChallanNo, "((\d){7}(0[1-9]|[1-2][0-9]|3[01])(0[1-9]|1[012])((19|20)\d\d)(\d){5})", RegexOptions.Compiled, "Incorrect Challan No", "") = False Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Number", String.Format("Incorrect challan number format. 20 digit Challan Number format must be – 7 Digit BSR code followed by the date of submission of the challan in the form DDMMYYYY followed by a 5 Digit running serial number, e.g. 12345670101200612345.", Environment.NewLine), ValidationResultType.Error))
            End If
            ' Rejects both zero and negative amounts.
            If ChallanAmount <= 0.0 Then
                alErrors.Add(New clsValidateInfo(Me, "H1 Challan Amount", String.Format("Please enter non zero challan amount.", Environment.NewLine), ValidationResultType.Error))
            End If
            ' Clearing and refilling the existing lists, rather than assigning new ones, keeps
            ' controls bound to them in step.
            ErrorMessages.Clear()
            For Each item In alErrors
                ErrorMessages.Add(item)
            Next
            WarningMessages.Clear()
            For Each item In alWarnings
                WarningMessages.Add(item)
            Next
            Validate = alErrors.Count <= 0
        Catch ex As Exception
            MessageBox.Show("Validate HChal " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Joins the text of every Error-type entry, each followed by a line break, so two errors A and
    ''' B give "A", newline, "B", newline. It returns an empty string when there are no errors.
    ''' </summary>
    ReadOnly Property ErrorMessageString() As String
        Get

            Dim sms As String = String.Empty

            For Each item As clsValidateInfo In ErrorMessages
                If item.ResultType = ValidationResultType.Error Then sms += String.Format("{0}{1}", item.Message, Environment.NewLine)
            Next

            Return sms
        End Get
    End Property

    ''' <summary>
    ''' The lists are created first because the setters below can trigger Validate, which clears
    ''' them and would fail on Nothing. ChallanNo and ChallanAmount already equal their field
    ''' defaults and fire nothing, as Period does if PleaseSelect is the enum's default value, so
    ''' Validate is called explicitly. A new object therefore starts with three errors: period,
    ''' empty number and zero amount.
    ''' </summary>
    Sub New()

        Me.ErrorMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
        Me.WarningMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
        Me.Period = enmHChallanPeriods.PleaseSelect
        Me.ChallanNo = String.Empty
        Me.ChallanAmount = 0.0
        Me.Validate()

    End Sub


    ''' <summary>
    ''' Builds a new list on each call for a period drop-down: Please Select first, then the twelve
    ''' months from April to March, then the quarters in the order Apr-Jun, Oct-Dec, Jul-Sep,
    ''' Jan-Mar. The labels are display text only; Validate works on the Code values.
    ''' </summary>
    Friend Shared Function getPossibleListofPeriods() As BindingList(Of clsEnmHChallanPeriodsDisplayer)
        Dim alList As New BindingList(Of clsEnmHChallanPeriodsDisplayer)
        Try
            With alList
                .Add(New clsEnmHChallanPeriodsDisplayer("Please Select", enmHChallanPeriods.PleaseSelect))
                .Add(New clsEnmHChallanPeriodsDisplayer("April", enmHChallanPeriods.April))
                .Add(New clsEnmHChallanPeriodsDisplayer("May", enmHChallanPeriods.May))
                .Add(New clsEnmHChallanPeriodsDisplayer("June", enmHChallanPeriods.June))
                .Add(New clsEnmHChallanPeriodsDisplayer("July", enmHChallanPeriods.July))
                .Add(New clsEnmHChallanPeriodsDisplayer("August", enmHChallanPeriods.August))
                .Add(New clsEnmHChallanPeriodsDisplayer("September", enmHChallanPeriods.September))
                .Add(New clsEnmHChallanPeriodsDisplayer("October", enmHChallanPeriods.October))
                .Add(New clsEnmHChallanPeriodsDisplayer("November", enmHChallanPeriods.November))
                .Add(New clsEnmHChallanPeriodsDisplayer("December", enmHChallanPeriods.December))
                .Add(New clsEnmHChallanPeriodsDisplayer("January", enmHChallanPeriods.January))
                .Add(New clsEnmHChallanPeriodsDisplayer("February", enmHChallanPeriods.February))
                .Add(New clsEnmHChallanPeriodsDisplayer("March", enmHChallanPeriods.March))
                .Add(New clsEnmHChallanPeriodsDisplayer("Apr-Jun", enmHChallanPeriods.Apr_Jun))
                .Add(New clsEnmHChallanPeriodsDisplayer("Oct-Dec", enmHChallanPeriods.Oct_Dec))
                .Add(New clsEnmHChallanPeriodsDisplayer("Jul-Sep", enmHChallanPeriods.Jul_Sep))
                .Add(New clsEnmHChallanPeriodsDisplayer("Jan-Mar", enmHChallanPeriods.Jan_Mar))



            End With
        Catch ex As Exception
            ' On failure the list built so far is still returned.
            MessageBox.Show("H ListofPeriods " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return alList
    End Function
    ''' <summary>
    ''' Raised by the setters before revalidation, so a handler sees the new value while
    ''' ErrorMessages still holds the previous results.
    ''' </summary>
    Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
''' <summary>
''' Label/code pair used to show a period enum value in a list control; both setters notify only on
''' a real change.
''' </summary>
Public Class clsEnmHChallanPeriodsDisplayer : Implements INotifyPropertyChanged

    Private m_Code As enmHChallanPeriods
    Public Property Code() As enmHChallanPeriods
        Get
            Return m_Code
        End Get
        Set(ByVal value As enmHChallanPeriods)
            If (m_Code <> value) Then
                m_Code = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Code"))
            End If
        End Set
    End Property
    Private m_Label As String
    Public Property Label() As String
        Get
            Return m_Label
        End Get
        Set(ByVal value As String)
            If (m_Label <> value) Then
                m_Label = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Label"))
            End If
        End Set
    End Property

    Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
  
    ''' <summary>
    ''' Label is set before Code. No handler can be attached during construction, so the events
    ''' raised here reach nobody.
    ''' </summary>
    Sub New(ByVal DisplayLabel As String, ByVal HChallanPeriodCode As enmHChallanPeriods)
        Me.Label = DisplayLabel
        Me.Code = HChallanPeriodCode
    End Sub
End Class
