Imports System.ComponentModel
Imports System.Text.RegularExpressions

''' <summary>
''' One row of Part H2, the source documents: the payment entry of this return it stands for
''' (D3 to D7, DA2 to DA5, DB3 to DB7, E3 to E7, F3 to F7, G), the period, the challan or document
''' number and date, and the amount.
''' </summary>
<Serializable()> Public Class clsHDocuments : Implements INotifyPropertyChanged

    ''' <summary>
    ''' Raised by each setter in this class only when the stored value actually changes; assigning
    ''' the same value raises nothing.
    ''' </summary>
    Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Set to True by the setters below on a real change and never reset inside this class.
    ''' Assigning it raises no event.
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
    ''' Guards against re-entry. While Validate runs through Recalculate, any setter that fires does
    ''' not start a second validation. The Finally below clears the flag even when Validate throws.
    ''' </summary>
    Private IsBusyInCalculating As Boolean = False
    ''' <summary>
    ''' Recalculate here does nothing but validate. Any exception is reported in a message box and
    ''' swallowed, so a setter that calls this never fails.
    ''' </summary>
    Sub Recalculate()
        If IsBusyInCalculating Then Return
        Try
            IsBusyInCalculating = True
            Call Validate()
        Catch ex As Exception
            MessageBox.Show("Recalculate HDocuments " & ex.Message)
        Finally
            IsBusyInCalculating = False
        End Try
    End Sub
    ''' <summary>
    ''' The default Select is not HalfYearly, so a row whose unit was never set is checked by the
    ''' monthly rules in Validate.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Only a real change raises the event, triggers revalidation and marks the row
            ' Changed. Assigning the same value again is ignored entirely.
            If (m_ReturnUnitPeriod <> value) Then
                m_ReturnUnitPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnUnitPeriod"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' This field has no initializer, so it starts at the enum's zero value. Its setter revalidates
    ''' but, unlike the others, leaves Changed as it is.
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
                If IsBusyInCalculating = False Then Recalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at PleaseSelect, which Validate reports as an error until the user picks an entry
    ''' from the list.
    ''' </summary>
    Private m_PaymentEntry As enmHDocumentsPayEntry = enmHDocumentsPayEntry.PleaseSelect
    Property PaymentEntry() As enmHDocumentsPayEntry
        Get
            Return m_PaymentEntry
        End Get
        Set(ByVal value As enmHDocumentsPayEntry)
            If (m_PaymentEntry <> value) Then
                m_PaymentEntry = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PaymentEntry"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' Period has no initializer, so it starts at the enum's zero value. The constructor then
    ''' assigns PleaseSelect explicitly.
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
    ''' <summary>
    ''' This starts as Nothing. In Visual Basic, Nothing and "" compare equal with &lt;&gt;, so
    ''' assigning String.Empty to a fresh row changes nothing and the field stays Nothing. Validate
    ''' treats both as blank.
    ''' </summary>
    Private m_ChallanNo As String
    Property ChallanNo() As String
        Get
            Return m_ChallanNo
        End Get
        Set(ByVal value As String)
            If (m_ChallanNo <> value) Then
                m_ChallanNo = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanNo"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to today's date with no time part, so a new row shows a usable date before the user
    ''' picks one.
    ''' </summary>
    Private m_ChallanDate As Date = Date.Today
    Property ChallanDate() As Date
        Get
            Return m_ChallanDate
        End Get
        Set(ByVal value As Date)
            If (m_ChallanDate <> value) Then
                m_ChallanDate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanDate"))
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
            ' This is an exact Double comparison, so any difference, however small, counts as a
            ' change, revalidates and sets Changed.
            If (m_ChallanAmount <> value) Then
                m_ChallanAmount = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanAmount"))
                If IsBusyInCalculating = False Then Recalculate()
                Me.Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' The constructor creates this list once. Validate then clears and refills the same instance,
    ''' so a grid bound to it sees the new messages. Replacing it through the setter raises no
    ''' event.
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
    ''' Checks the payment entry, that the period falls within the return period (months for
    ''' monthly returns, quarters for half-yearly ones), the number and the amount.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            ' Results are gathered in local lists first. The bound lists are touched only after
            ' every check has run, so an exception part-way leaves the previous messages in place.
            Dim alErrors As New List(Of clsValidateInfo)
            Dim alWarnings As New List(Of clsValidateInfo)

            ' IsDefined rejects integers outside the enum that were stored into the field, e.g. by
            ' deserialization or a cast. PleaseSelect is rejected as not yet chosen.
            If PaymentEntry = enmHDocumentsPayEntry.PleaseSelect OrElse Not [Enum].IsDefined(GetType(enmHDocumentsPayEntry), PaymentEntry) Then
                alErrors.Add(New clsValidateInfo(Me, "H2 Payment Entry", String.Format("Please select the Sl. No and description of payment entry from the list."), ValidationResultType.Error))
            End If

            ' The period checks form one If/ElseIf chain, so at most one period error is added.
            ' Only a defined period other than PleaseSelect reaches the return-period rules below.
            If String.IsNullOrEmpty(Period) Then
                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Period cannot be empty. Please select a period from the list."), ValidationResultType.Error))
            ElseIf Not [Enum].IsDefined(GetType(enmHChallanPeriods), Period) Then
                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid period name. Please select a period from the list."), ValidationResultType.Error))
            ElseIf Period = enmHChallanPeriods.PleaseSelect Then
                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Please select a period from the list."), ValidationResultType.Error))

            Else

                ' Half-yearly returns take quarters only, and only those inside the return's half.
                ' Example: for April_September, Jul_Sep passes, Oct_Dec gets the quarter error,
                ' and July gets the "month can not be selected" error.
                If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    If Return_Period = enmST_Return_Period.April_September Then
                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid quarter name. Please select a quarter that fall within Return period (April-September)."), ValidationResultType.Error))
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                        End Select
                    ElseIf Return_Period = enmST_Return_Period.October_March Then
                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid quarter name. Please select a quarter that fall within Return period (October-March)."), ValidationResultType.Error))
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Month can not be selected. Please select a quarter from the list."), ValidationResultType.Error))
                        End Select
                    ElseIf Return_Period = enmST_Return_Period.July_September2012_13 Then
                        Select Case Period
                            Case enmHChallanPeriods.Jul_Sep
                            Case Else
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid quarter name. Please select a quarter that fall within Return period (July-September)."), ValidationResultType.Error))
                        End Select
                    End If


                ElseIf ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then

                    ' Every other unit, including the unset Select, takes months only. Example:
                    ' for April_September, August passes, November gets the "invalid month" error,
                    ' and Apr_Jun gets the "quarter can not be selected" error.
                    If Return_Period = enmST_Return_Period.April_September Then

                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                            Case enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid month name. Please select a month that fall within Return period (April-September)."), ValidationResultType.Error))

                        End Select
                    ElseIf Return_Period = enmST_Return_Period.October_March Then

                        ' Here the pattern is reversed: the six months October to March pass
                        ' through the empty cases, and April to September are rejected.
                        Select Case Period
                            Case enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Quarter can not be selected. Please select a month from the list."), ValidationResultType.Error))
                            Case enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid month name. Please select a month that fall within Return period (October-March)."), ValidationResultType.Error))
                            Case enmHChallanPeriods.October
                            Case enmHChallanPeriods.November
                            Case enmHChallanPeriods.December
                            Case enmHChallanPeriods.January
                            Case enmHChallanPeriods.February
                            Case enmHChallanPeriods.March
                        End Select
                    ElseIf Return_Period = enmST_Return_Period.July_September2012_13 Then

                        ' Only July, August and September pass. Every quarter and every other
                        ' month fall to Case Else.
                        Select Case Period
                            Case enmHChallanPeriods.July
                            Case enmHChallanPeriods.August
                            Case enmHChallanPeriods.September
                            Case Else
                                alErrors.Add(New clsValidateInfo(Me, "H2 Document Period", String.Format("Invalid month name. Please select a month that fall within Return period (July-September)."), ValidationResultType.Error))


                        End Select
                    End If

                End If

            End If

            ' The Trim check means a number made only of spaces is treated as empty.
            If String.IsNullOrEmpty(ChallanNo) OrElse ChallanNo.Trim.Length = 0 Then
                alErrors.Add(New clsValidateInfo(Me, "H2 Challan/Document Number", String.Format("Challan/Document number cannot be empty. Please enter Challan/Document Number."), ValidationResultType.Error))
            End If
            ' Zero and negative amounts are both rejected; e.g. -5 and 0 each add this error,
            ' while 0.01 passes.
            If ChallanAmount <= 0.0 Then
                alErrors.Add(New clsValidateInfo(Me, "H2 Amount", String.Format("Please enter non zero amount."), ValidationResultType.Error))
            End If
            ErrorMessages.Clear()
            For Each item In alErrors
                ErrorMessages.Add(item)
            Next
            ' No check in this method adds a warning, so this list is always emptied here.
            WarningMessages.Clear()
            For Each item In alWarnings
                WarningMessages.Add(item)
            Next
            ' True only when no error was collected. Assigning to the function name sets the
            ' return value without leaving the Try.
            Validate = alErrors.Count <= 0
        Catch ex As Exception
            MessageBox.Show("Validate HDoc " & ex.Message)
            ' On failure the message lists may hold the messages from before this call.
            Return False
        End Try
    End Function
    ReadOnly Property ErrorMessageString() As String
        Get
            ' Joins only the entries marked as errors, one per line with a trailing line break.
            ' With no errors it returns an empty string.
            Dim sms As String = String.Empty
            For Each item As clsValidateInfo In ErrorMessages
                If item.ResultType = ValidationResultType.Error Then sms += String.Format("{0}{1}", item.Message, Environment.NewLine)
            Next
            Return sms
        End Get
    End Property

    ''' <summary>
    ''' Describes the row, e.g. for the question before it is deleted.
    ''' </summary>
    Public Overrides Function ToString() As String
        ' The label is looked up in a freshly built display list. For a code not in that list,
        ' FirstOrDefault yields Nothing, which formats as an empty first field.
        Dim entry As String = (From d In getPossibleListofPayEntry() Where d.Code = PaymentEntry Select d.Label).FirstOrDefault
        ' The period prints as its enum member name. The amount uses N0, so 12345.6 shows as a
        ' rounded whole number with group separators, e.g. "12,346" under a culture that groups
        ' with commas.
        Return String.Format("{0}, {1}, No: {2}, Date: {3}, Amount: {4}", entry, Period, ChallanNo, ChallanDate.ToString("dd/MM/yyyy"), ChallanAmount.ToString("N0"))
    End Function

    Sub New()
        ' The message lists must exist before any property is assigned: a setter that changes a
        ' value calls Validate, which clears these lists.
        Me.ErrorMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
        Me.WarningMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
        Me.PaymentEntry = enmHDocumentsPayEntry.PleaseSelect
        Me.Period = enmHChallanPeriods.PleaseSelect
        Me.ChallanNo = String.Empty
        Me.ChallanAmount = 0.0
        ' Whether or not the assignments above fired their setters, this explicit call fills the
        ' messages for the blank row. A new row therefore starts with its errors listed.
        Me.Validate()
    End Sub

    ''' <summary>
    ''' A row for the auto-fill of H2: entry, period and amount are known, number and date are left
    ''' for the user.
    ''' </summary>
    Sub New(ByVal PayEntry As enmHDocumentsPayEntry, ByVal DocPeriod As enmHChallanPeriods, ByVal Amount As Double)
        ' Running the plain constructor first creates the message lists and defaults. Each
        ' assignment below then revalidates through its setter, and real changes mark the row
        ' Changed.
        Me.New()
        Me.PaymentEntry = PayEntry
        Me.Period = DocPeriod
        ' The number is still blank after this, so an auto-filled row keeps at least the
        ' empty-number error until the user types one.
        Me.ChallanAmount = Amount
    End Sub

    ''' <summary>
    ''' The payment entries each schema version can export; Part H flags rows with any other entry.
    ''' </summary>
    Friend Shared Function getPayEntriesOfVersionTHREE() As List(Of enmHDocumentsPayEntry)
        ' Each call builds a new list, so callers may change it freely. This set and the next one
        ' hold the same 26 entries: D3 to D7, E3 to E7, F3 to F7 and G1 to G11.
        Dim lst As New List(Of enmHDocumentsPayEntry)
        With lst
            .Add(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash)
            .Add(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit)
            .Add(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A)
            .Add(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest)
            .Add(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty)
            .Add(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee)
            .Add(enmHDocumentsPayEntry.G11_Any_other_amounts_paid)
        End With
        Return lst
    End Function

    Friend Shared Function getPayEntriesOfVersionFOUR() As List(Of enmHDocumentsPayEntry)
        Dim lst As New List(Of enmHDocumentsPayEntry)
        With lst
            .Add(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash)
            .Add(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit)
            .Add(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A)
            .Add(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest)
            .Add(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty)
            .Add(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee)
            .Add(enmHDocumentsPayEntry.G11_Any_other_amounts_paid)
        End With
        Return lst
    End Function

    ''' <summary>
    ''' Extends the 26 entries above with G13, G14 and G15 and with DA2 to DA5, for 33 in all.
    ''' </summary>
    Friend Shared Function getPayEntriesOfVersionFIVE() As List(Of enmHDocumentsPayEntry)
        Dim lst As New List(Of enmHDocumentsPayEntry)
        With lst
            .Add(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash)
            .Add(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit)
            .Add(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A)
            .Add(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest)
            .Add(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty)
            .Add(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee)
            .Add(enmHDocumentsPayEntry.G11_Any_other_amounts_paid)
            .Add(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash)
            .Add(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess)
            .Add(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess)
            .Add(enmHDocumentsPayEntry.DA2_Advance_SB_Cess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.DA3_SB_Cess_paid_Rule_63)
            .Add(enmHDocumentsPayEntry.DA4_SB_Cess_paid_Rule_64A)
            .Add(enmHDocumentsPayEntry.DA5_SB_Cess_paid_Book_Adjustment)
        End With
        Return lst
    End Function

    ''' <summary>
    ''' Extends the 33 entries above with DA4.1, DB3 to DB7, G17, G19 and G20, for 42 in all. G18
    ''' appears in the display list below but in none of these version lists.
    ''' </summary>
    Friend Shared Function getPayEntriesOfVersionSIX() As List(Of enmHDocumentsPayEntry)
        Dim lst As New List(Of enmHDocumentsPayEntry)
        With lst
            .Add(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3)
            .Add(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A)
            .Add(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C)
            .Add(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash)
            .Add(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit)
            .Add(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash)
            .Add(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit)
            .Add(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A)
            .Add(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest)
            .Add(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty)
            .Add(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee)
            .Add(enmHDocumentsPayEntry.G11_Any_other_amounts_paid)
            .Add(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash)
            .Add(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess)
            .Add(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess)
            .Add(enmHDocumentsPayEntry.DA2_Advance_SB_Cess_utilized_Rule_6_1A)
            .Add(enmHDocumentsPayEntry.DA3_SB_Cess_paid_Rule_63)
            .Add(enmHDocumentsPayEntry.DA4_SB_Cess_paid_Rule_64A)
            .Add(enmHDocumentsPayEntry.DA5_SB_Cess_paid_Book_Adjustment)
            .Add(enmHDocumentsPayEntry.DA4_1_SB_Cess_paid_Rule_64C)
            .Add(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A)
            .Add(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63)
            .Add(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A)
            .Add(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C)
            .Add(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess)
            .Add(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash)
            .Add(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess)
            .Add(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess)
        End With
        Return lst
    End Function

    ''' <summary>
    ''' Each call returns a new BindingList whose first item is PleaseSelect, so a combo box bound
    ''' to it opens on "Please Select". The items follow the order the user sees, not the order of
    ''' the codes: the DA and DB entries come after G15.
    ''' </summary>
    Friend Shared Function getPossibleListofPayEntry() As BindingList(Of clsEnmHDocumentsPayEntryDisplayer)
        Dim alList As New BindingList(Of clsEnmHDocumentsPayEntryDisplayer)
        Try
            With alList
                .Add(New clsEnmHDocumentsPayEntryDisplayer("Please Select", enmHDocumentsPayEntry.PleaseSelect))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("D3-Advance Service Tax utilized [Rule 6(1A)]", enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("D4-Service Tax paid [Rule 6(3)]", enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("D5-Service Tax paid [Rule 6(4A)]", enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("D6-Service Tax paid [Rule 6(4C)]", enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("D7-Service Tax paid [Book Adjustment]", enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("E3-Advance Educess utilized [Rule 6(1A)]", enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("E4-Educess paid [Rule 6(3)]", enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("E5-Educess paid [Rule 6(4A)]", enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("E6-Educess paid [Rule 6(4C)]", enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("E7-Educess paid [Book Adjustment]", enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("F3-Advance Sec. and High. Educess utilized [Rule 6(1A)]", enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("F4-Sec. and High. Educess paid [Rule 6(3)]", enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("F5-Sec. and High. Educess paid [Rule 6(4A)]", enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("F6-Sec. and High. Educess paid [Rule 6(4C)]", enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("F7-Sec. and High. Educess paid [Book Adjustment]", enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G1-Other amounts paid - Arrears Cash", enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G2-Other amounts paid - Arrears Credit", enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G3-Other amounts paid - Arrears (Educess) Cash", enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G4-Other amounts paid - Arrears (Educess) Credit", enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G5-Other amounts paid - Arrears (Sec and Higher Educess) Cash", enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G6-Other amounts paid - Arrears (Sec and Higher Educess) Credit", enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G7-Other amounts paid - [Rule (73A)]", enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G8-Other amounts paid - Interest", enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G9-Other amounts paid - Penalty", enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G10-Other amounts paid - (Late Fee)", enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G11-Any other amounts paid", enmHDocumentsPayEntry.G11_Any_other_amounts_paid))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G13-Other amounts paid - Arrears (SB Cess) Cash", enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G14-Other amounts paid - Interest(SB Cess)", enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G15-Other amounts paid - Penalty(SB Cess)", enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DA2-Advance SB Cess utilized [Rule 6(1A)]", enmHDocumentsPayEntry.DA2_Advance_SB_Cess_utilized_Rule_6_1A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DA3-SB Cess paid [Rule 6(3)]", enmHDocumentsPayEntry.DA3_SB_Cess_paid_Rule_63))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DA4-SB Cess paid [Rule 6(4A)]", enmHDocumentsPayEntry.DA4_SB_Cess_paid_Rule_64A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DA5-SB Cess paid [Book Adjustment]", enmHDocumentsPayEntry.DA5_SB_Cess_paid_Book_Adjustment))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DA4.1-SB Cess paid [Rule 6(4C)]", enmHDocumentsPayEntry.DA4_1_SB_Cess_paid_Rule_64C))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DB3-Adjustment towards KK Cess [Rule 6(1A)]", enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DB4-Adjustment towards KK Cess [Rule 6(3)]", enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DB5-Adjustment towards KK Cess [Rule 6(4A)]", enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DB6-Adjustment towards KK Cess [Rule 6(4C)]", enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("DB7-Book Adjustment towards KK Cess", enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G17-Other amounts paid - Arrears (KK Cess) Cash", enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G18-Other amounts paid - Arrears (KK Cess) Credit", enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G19-Other amounts paid - Interest(KK Cess)", enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess))
                .Add(New clsEnmHDocumentsPayEntryDisplayer("G20-Other amounts paid - Penalty(KK Cess)", enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess))
            End With
        Catch ex As Exception
            ' If an item fails, the error is shown and the items added so far are still returned.
            MessageBox.Show("H ListofPayEntry " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return alList
    End Function
End Class

''' <summary>
''' Pairs a display label with its payment-entry code, so a combo box can show Label and bind Code.
''' Like the setters above, each setter raises its event only on a real change.
''' </summary>
Public Class clsEnmHDocumentsPayEntryDisplayer : Implements INotifyPropertyChanged

    Private m_Code As enmHDocumentsPayEntry
    Public Property Code() As enmHDocumentsPayEntry
        Get
            Return m_Code
        End Get
        Set(ByVal value As enmHDocumentsPayEntry)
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
            ' m_Label starts as Nothing. Because Visual Basic treats Nothing and "" as equal here,
            ' a label of "" leaves the field Nothing.
            If (m_Label <> value) Then
                m_Label = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Label"))
            End If
        End Set
    End Property

    Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Sub New(ByVal DisplayLabel As String, ByVal PayEntryCode As enmHDocumentsPayEntry)
        ' The label is assigned before the code. Both setters run before any handler can be
        ' attached, so neither event reaches a listener.
        Me.Label = DisplayLabel
        Me.Code = PayEntryCode
    End Sub
End Class
