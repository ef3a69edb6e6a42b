Option Strict On
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Dynamic

Imports Microsoft.VisualBasic
#Region " Class PartI32 "

Partial Public Class clsPartI32
    Implements INotifyPropertyChanged

#Region " Private Variables "
    ''' <summary>
    ''' Running totals for this part, compared column by column in Validate's Rule 3 to Rule 8
    ''' checks. FirstColumn through SixthColumn line up with the First through Sixth I3 columns.
    ''' </summary>
    Private m_PaidSectionCenvatCreditEduCessTotal As New clsReturnRow                  'Row E2
    ''' <summary>
    ''' Utilized-side row read next to row 16 in the same checks. Each of its columns is added to
    ''' the matching I3_3_1 and I3_3_4 values before the comparison.
    ''' </summary>
    Private m_UtilizedSectionCenvatCreditEduCessRow As New clsReturnRow                'Row F5
    ''' <summary>
    ''' Starts as an empty string, so a new object counts as having no details. Validate then raises
    ''' no details error until an Other Credit amount is entered.
    ''' </summary>
    Private m_OtherCreditTakenDetails As String = ""                                     'Row F7
    ''' <summary>
    ''' Free text checked against the I3_3_4 amounts. Validate treats whitespace-only text the same
    ''' as empty.
    ''' </summary>
    Private m_OtherCreditUtilizedDetails As String = ""                                  'Row G7
    ''' <summary>
    ''' Starts at Select. With Select, ReCalculate computes the totals but matches no
    ''' closing-balance branch, and Validate reports a critical error.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period = enmST_Return_Period.Select
    ''' <summary>
    ''' Starts at Select, which Validate handles like any non-half-yearly value and checks all six
    ''' columns. In ReCalculate under July_September2012_13, Select matches neither inner branch, so
    ''' no closing balance is set.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select


#End Region
#Region "Public Property"
    ''' <summary>
    ''' Recomputes the totals and then the closing balances. Totals go first because every closing
    ''' balance reads them. Nested calls return at once while a pass is running.
    ''' </summary>
    Public Sub ReCalculate()

        If IsBusyInCalculating = True Then Exit Sub
        ' The flag is cleared in Finally, so a failed pass cannot block later recalculations.
        IsBusyInCalculating = True
        ' Totals, closing balances and the copied openings are all written through the properties.
        ' An exception part way through leaves the earlier assignments in place.
        Try

            'Row 2 Total
            'I 3.2.7	Utilized towards payment of Education Cess
            Me.I3_2_7_First = Me.I3_2_1_First + Me.I3_2_2_First + Me.I3_2_3_First + _
                                    Me.I3_2_4_First + Me.I3_2_5_First + Me.I3_2_6_First
            ' Each column sums its own six entry rows. For example, Second values 10, 0, 5, 0, 0,
            ' 2 in rows I3_2_1 to I3_2_6 give I3_2_7_Second = 17.
            Me.I3_2_7_Second = Me.I3_2_1_Second + Me.I3_2_2_Second + Me.I3_2_3_Second + _
                                   Me.I3_2_4_Second + Me.I3_2_5_Second + Me.I3_2_6_Second
            Me.I3_2_7_Third = Me.I3_2_1_Third + Me.I3_2_2_Third + Me.I3_2_3_Third + _
                                    Me.I3_2_4_Third + Me.I3_2_5_Third + Me.I3_2_6_Third
            Me.I3_2_7_Fourth = Me.I3_2_1_Fourth + Me.I3_2_2_Fourth + Me.I3_2_3_Fourth + _
                                    Me.I3_2_4_Fourth + Me.I3_2_5_Fourth + Me.I3_2_6_Fourth
            Me.I3_2_7_Fifth = Me.I3_2_1_Fifth + Me.I3_2_2_Fifth + Me.I3_2_3_Fifth + _
                                    Me.I3_2_4_Fifth + Me.I3_2_5_Fifth + Me.I3_2_6_Fifth
            Me.I3_2_7_Sixth = Me.I3_2_1_Sixth + Me.I3_2_2_Sixth + Me.I3_2_3_Sixth + _
                                    Me.I3_2_4_Sixth + Me.I3_2_5_Sixth + Me.I3_2_6_Sixth
            'I 3.3.5	Total Utilised towards payment of Education Cess
            Me.I3_3_5_First = Me.I3_3_1_First + Me.I3_3_2_First + Me.I3_3_3_First + Me.I3_3_4_First
            ' Same pattern over four rows. For example, Second values 20, 0, 0, 5 give
            ' I3_3_5_Second = 25, which the closing balance for that column subtracts.
            Me.I3_3_5_Second = Me.I3_3_1_Second + Me.I3_3_2_Second + Me.I3_3_3_Second + Me.I3_3_4_Second
            Me.I3_3_5_Third = Me.I3_3_1_Third + Me.I3_3_2_Third + Me.I3_3_3_Third + Me.I3_3_4_Third
            Me.I3_3_5_Fourth = Me.I3_3_1_Fourth + Me.I3_3_2_Fourth + Me.I3_3_3_Fourth + Me.I3_3_4_Fourth
            Me.I3_3_5_Fifth = Me.I3_3_1_Fifth + Me.I3_3_2_Fifth + Me.I3_3_3_Fifth + Me.I3_3_4_Fifth
            Me.I3_3_5_Sixth = Me.I3_3_1_Sixth + Me.I3_3_2_Sixth + Me.I3_3_3_Sixth + Me.I3_3_4_Sixth

            'I 3.4	Closing balance of Education Cess
            If Me.ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                ' In half-yearly mode the Second column's opening is not taken from First. The
                ' chain runs from Second through Sixth only.
                If Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    ' Closing balance is opening plus credit total minus utilized total. For
                    ' example, opening 100, credit 50 and utilized 30 give 120. Here the First
                    ' opening is the value entered, never a copied one.
                    Me.I3_4_First = Me.I3_1_First + Me.I3_2_7_First - Me.I3_3_5_First
                    Me.I3_4_Second = Me.I3_1_Second + Me.I3_2_7_Second - Me.I3_3_5_Second
                    ' Overwrites any opening entered in Third with the closing balance just
                    ' computed for Second. Each later column repeats this step.
                    Me.I3_1_Third = Me.I3_4_Second
                    Me.I3_4_Third = Me.I3_1_Third + Me.I3_2_7_Third - Me.I3_3_5_Third
                    Me.I3_1_Fourth = Me.I3_4_Third
                    Me.I3_4_Fourth = Me.I3_1_Fourth + Me.I3_2_7_Fourth - Me.I3_3_5_Fourth
                    Me.I3_1_Fifth = Me.I3_4_Fourth
                    Me.I3_4_Fifth = Me.I3_1_Fifth + Me.I3_2_7_Fifth - Me.I3_3_5_Fifth
                    Me.I3_1_Sixth = Me.I3_4_Fifth
                    Me.I3_4_Sixth = Me.I3_1_Sixth + Me.I3_2_7_Sixth - Me.I3_3_5_Sixth
                ElseIf Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    ' Same formula as the half-yearly branch. Here the First closing is then
                    ' copied into the Second opening on the next line.
                    Me.I3_4_First = Me.I3_1_First + Me.I3_2_7_First - Me.I3_3_5_First
                    Me.I3_1_Second = Me.I3_4_First
                    Me.I3_4_Second = Me.I3_1_Second + Me.I3_2_7_Second - Me.I3_3_5_Second
                    Me.I3_1_Third = Me.I3_4_Second
                    Me.I3_4_Third = Me.I3_1_Third + Me.I3_2_7_Third - Me.I3_3_5_Third
                    Me.I3_4_Fourth = Me.I3_1_Fourth + Me.I3_2_7_Fourth - Me.I3_3_5_Fourth
                    Me.I3_1_Fifth = Me.I3_4_Fourth
                    Me.I3_4_Fifth = Me.I3_1_Fifth + Me.I3_2_7_Fifth - Me.I3_3_5_Fifth
                    Me.I3_1_Sixth = Me.I3_4_Fifth
                    Me.I3_4_Sixth = Me.I3_1_Sixth + Me.I3_2_7_Sixth - Me.I3_3_5_Sixth
                End If
            ElseIf Me.ReturnPeriod = enmST_Return_Period.April_September OrElse Me.ReturnPeriod = enmST_Return_Period.October_March Then
                ' For these periods all six columns are chained whatever the unit period is. Each
                ' opening overwrites any value entered there.
                Me.I3_4_First = Me.I3_1_First + Me.I3_2_7_First - Me.I3_3_5_First
                ' Copies the First closing into the Second opening. For example, with First
                ' closing 120, Second credit 0 and utilized 20, Second closes at 100, which
                ' becomes the Third opening.
                Me.I3_1_Second = Me.I3_4_First
                Me.I3_4_Second = Me.I3_1_Second + Me.I3_2_7_Second - Me.I3_3_5_Second
                Me.I3_1_Third = Me.I3_4_Second
                Me.I3_4_Third = Me.I3_1_Third + Me.I3_2_7_Third - Me.I3_3_5_Third
                Me.I3_1_Fourth = Me.I3_4_Third
                Me.I3_4_Fourth = Me.I3_1_Fourth + Me.I3_2_7_Fourth - Me.I3_3_5_Fourth
                Me.I3_1_Fifth = Me.I3_4_Fourth
                Me.I3_4_Fifth = Me.I3_1_Fifth + Me.I3_2_7_Fifth - Me.I3_3_5_Fifth
                Me.I3_1_Sixth = Me.I3_4_Fifth
                ' Last column of the chain. Its closing balance feeds nothing else in this method.
                Me.I3_4_Sixth = Me.I3_1_Sixth + Me.I3_2_7_Sixth - Me.I3_3_5_Sixth
            End If

        Catch ex As Exception
            ' On an error the rest of the rows keep their earlier values. The caller is not told.
            MsgBox(ex.Message)
        Finally
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' Read by both ReCalculate and Validate to pick a branch. It should be set before either one
    ''' is called.
    ''' </summary>
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Assigning the same value is ignored, so no change event fires.
            If m_ReturnPeriod = value Then Exit Property
            ' The field is updated before the event is raised, so handlers that read ReturnPeriod
            ' see the new value.
            m_ReturnPeriod = value
            ' Only this property raises PropertyChanged in the code shown. Listeners can use the
            ' event to refresh or recalculate.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
        End Set
    End Property
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' No PropertyChanged is raised here. Bound controls are not told when the unit period
            ' changes.
            If m_ReturnUnitPeriod = value Then Exit Property
            ' Changing this alone does not re-run ReCalculate. Closing balances keep the earlier
            ' unit period's values until the next call.
            m_ReturnUnitPeriod = value
        End Set
    End Property
    ''' <summary>
    ''' Validate clears and refills this instance. Controls bound to it keep showing its contents
    ''' only while the same instance stays in place.
    ''' </summary>
    Public Property ErrorMessages As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(value As BindingList(Of clsValidateInfo))
            ' Replacing the list here leaves anything bound to the old instance showing old
            ' messages. Setting Nothing makes Validate throw and return False until InitNew runs.
            m_ErrorMessages = value
        End Set
    End Property
    Public Property WarningMessages As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(value As BindingList(Of clsValidateInfo))
            ' Same rules as ErrorMessages. Validate refills this list from its own warning list on
            ' every successful call.
            m_WarningMessages = value
        End Set
    End Property

#End Region

#Region " Public Functions "

#Region "Validate"
#End Region
    ''' <summary>
    ''' Recalculates, then collects every error found rather than stopping at the first.
    ''' ErrorMessages and WarningMessages are refilled in place. Returns True only when no error was
    ''' found. It also returns False after an exception.
    ''' </summary>
    Friend Function Validate() As Boolean
        ' Any exception from ReCalculate, the checks or the list updates ends in the catch. The
        ' bound lists may then be left cleared or half filled.
        Try
            ' Collects the errors from this call only. The bound list is changed only after all
            ' checks have run.
            Dim result As New List(Of clsValidateInfo)
            ' Warning list. Its contents are copied into WarningMessages at the end, in the same
            ' way as the errors.
            Dim result_w As New List(Of clsValidateInfo)
            ' Must run first so the closing-balance checks below see current values.
            Call ReCalculate()

            ' Reused for each message. Each check sets it just before adding a result, so no
            ' earlier text leaks into a later one.
            Dim msg As String = ""
            ' A missing return period is reported, but the other checks still run.
            If Me.ReturnPeriod = enmST_Return_Period.Select Then
                ' Reported under the section label below, although it concerns the return
                ' properties as a whole.
                msg = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period."
                result.Add(New clsValidateInfo(Me, "Part I 3.2 ", msg, ValidationResultType.Error))
            End If

            ' Half-yearly checks cover only the first two columns, one per quarter. All other unit
            ' periods check all six monthly columns.
            If Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                'Rule 2
                ' I 3.2.2.6 Details in respect of Any Other Credit Taken
                If (Me.I3_2_6_First >= 1 OrElse Me.I3_2_6_Second >= 1) AndAlso (String.IsNullOrEmpty(Me.OtherCreditTakenDetails) OrElse Me.OtherCreditTakenDetails.Trim.Length = 0) Then
                    ' Half-yearly mode uses a threshold of 1, not 0. An amount of 0.5 with empty
                    ' details raises no error. With details present, the check below reports a
                    ' missing amount, since 0.5 is under 1.
                    msg = "Please specify Other Credit Taken details."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.2.6", msg, ValidationResultType.Error))
                End If
                ' The reverse rule: details given with no amount of 1 or more in either column is
                ' an error.
                If Me.I3_2_6_First < 1 AndAlso Me.I3_2_6_Second < 1 AndAlso Not String.IsNullOrEmpty(Me.OtherCreditTakenDetails) AndAlso Me.OtherCreditTakenDetails.Trim.Length > 0 Then
                    msg = "Please specify Other Credit Taken amount."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.2.6", msg, ValidationResultType.Error))
                End If
                ' I 3.2.3.4 Details in respect of Other Payments  
                If (Me.I3_3_4_First >= 1 OrElse Me.I3_3_4_Second >= 1) AndAlso (String.IsNullOrEmpty(Me.OtherCreditUtilizedDetails) OrElse Me.OtherCreditUtilizedDetails.Trim.Length = 0) Then
                    ' Mirrors the Other Credit check for the payment rows I3_3_4, using the same
                    ' threshold of 1 over the first two columns.
                    msg = "Please specify Other payments details."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.4", msg, ValidationResultType.Error))
                End If
                If Me.I3_3_4_First < 1 AndAlso Me.I3_3_4_Second < 1 AndAlso Not String.IsNullOrEmpty(Me.OtherCreditUtilizedDetails) AndAlso Me.OtherCreditUtilizedDetails.Trim.Length > 0 Then
                    msg = "Please specify Other payments amount."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.4", msg, ValidationResultType.Error))
                End If
                'Rule 3
                Dim ValueB As Double = Me.PaidSectionCenvatCreditEduCessTotal.FirstColumn
                ' Utilized side for the first quarter. For example, F5 first column 100,
                ' I3_3_1_First 40 and I3_3_4_First 10 give 150. A paid total of 160 then fails
                ' with a difference of 10.
                Dim ValueT As Double = Me.UtilizedSectionCenvatCreditEduCessRow.FirstColumn + (Me.I3_3_1_First + Me.I3_3_4_First)
                If ValueB > ValueT Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Quarter {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    ' "N0" rounds to whole rupees with group separators. A shown difference can
                    ' read 0 when the real excess is under 0.5.
                    msg = String.Format(vMsg1, Environment.NewLine, ValueB.ToString("N0"), ValueT.ToString("N0"), "Apr-Jun/Oct-Dec", (ValueB - ValueT).ToString("N0"))
                    ' The label covers several sections. Every Rule 3 to Rule 8 error shares it,
                    ' so the message text tells which quarter or month failed.
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'Rule 4
                Dim ValueBS As Double = Me.PaidSectionCenvatCreditEduCessTotal.SecondColumn
                ' Second quarter. Same sum as Rule 3, taken from the Second columns.
                Dim ValueTS As Double = Me.UtilizedSectionCenvatCreditEduCessRow.SecondColumn + (Me.I3_3_1_Second + Me.I3_3_4_Second)
                If ValueBS > ValueTS Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized for payment " & _
                            "of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Quarter {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    ' Fills placeholder 3 with the second-quarter label. The other arguments
                    ' follow the same order as in Rule 3.
                    msg = String.Format(vMsg1, Environment.NewLine, ValueBS.ToString("N0"), ValueTS.ToString("N0"), "Jul-Sep/Jan-Mar", (ValueBS - ValueTS).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'I 3.4	Closing balance of Education Cess
                If Me.I3_4_First < 0 OrElse Me.I3_4_Second < 0 Then
                    ' In half-yearly mode only the first two closing balances are checked. One
                    ' error covers both columns.
                    msg = "Closing balance of Education Cess can not be Negative."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.4", msg, ValidationResultType.Error))
                End If

            Else
                'Rule 2
                ' I 3.2.2.6 Details in respect of Any Other Credit Taken
                If (String.IsNullOrEmpty(Me.OtherCreditTakenDetails) OrElse Me.OtherCreditTakenDetails.Trim.Length = 0) AndAlso (Me.I3_2_6_First + Me.I3_2_6_Second + Me.I3_2_6_Third + Me.I3_2_6_Fourth + Me.I3_2_6_Fifth + Me.I3_2_6_Sixth) > 0 Then
                    ' Uses the six-column sum with a threshold above 0. For example, entries 5 and
                    ' -5 sum to 0, so empty details raise no error here.
                    msg = "Please specify Other Credit Taken details."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.2.6", msg, ValidationResultType.Error))
                End If
                ' Details with a six-column sum of exactly zero are reported as a missing amount.
                If (Me.I3_2_6_First + Me.I3_2_6_Second + Me.I3_2_6_Third + Me.I3_2_6_Fourth + Me.I3_2_6_Fifth + Me.I3_2_6_Sixth) = 0 AndAlso (Not String.IsNullOrEmpty(Me.OtherCreditTakenDetails) AndAlso Me.OtherCreditTakenDetails.Trim.Length > 0) Then
                    ' An exact sum of zero with details present is an error. A negative sum with
                    ' details present passes both checks.
                    msg = "Please specify Other Credit Taken amount. "
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.2.6", msg, ValidationResultType.Error))
                End If
                ' I 3.2.3.4 Details in respect of Other Payments  
                If (String.IsNullOrEmpty(Me.OtherCreditUtilizedDetails) OrElse Me.OtherCreditUtilizedDetails.Trim.Length = 0) AndAlso (Me.I3_3_4_First + Me.I3_3_4_Second + Me.I3_3_4_Third + Me.I3_3_4_Fourth + Me.I3_3_4_Fifth + Me.I3_3_4_Sixth) > 0 Then
                    ' Same pair of checks as for Other Credit, applied to the six I3_3_4 columns
                    ' and the payment details text.
                    msg = "Please specify Other payments details."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.4", msg, ValidationResultType.Error))
                End If
                If (Me.I3_3_4_First + Me.I3_3_4_Second + Me.I3_3_4_Third + Me.I3_3_4_Fourth + Me.I3_3_4_Fifth + Me.I3_3_4_Sixth) = 0 AndAlso (Not String.IsNullOrEmpty(Me.OtherCreditUtilizedDetails) AndAlso Me.OtherCreditUtilizedDetails.Trim.Length > 0) Then
                    msg = "Please specify Other payment amount."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.4", msg, ValidationResultType.Error))
                End If
                'Rule 3
                Dim ValueB As Double = Me.PaidSectionCenvatCreditEduCessTotal.FirstColumn
                ' Monthly mode runs one comparison per column. The First column maps to the first
                ' month of the half year.
                Dim ValueT As Double = Me.UtilizedSectionCenvatCreditEduCessRow.FirstColumn + (Me.I3_3_1_First + Me.I3_3_4_First)
                If ValueB > ValueT Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Month {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    ' Placeholder 3 gets the month pair for the First column. Later rules move one
                    ' month on with each column.
                    msg = String.Format(vMsg1, Environment.NewLine, ValueB.ToString("N0"), ValueT.ToString("N0"), "Apr/Oct", (ValueB - ValueT).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'Rule 4
                Dim ValueBS As Double = Me.PaidSectionCenvatCreditEduCessTotal.SecondColumn
                ' Second column. Same formula as Rule 3.
                Dim ValueTS As Double = Me.UtilizedSectionCenvatCreditEduCessRow.SecondColumn + (Me.I3_3_1_Second + Me.I3_3_4_Second)
                If ValueBS > ValueTS Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Month {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    msg = String.Format(vMsg1, Environment.NewLine, ValueBS.ToString("N0"), ValueTS.ToString("N0"), "May/Nov", (ValueBS - ValueTS).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'Rule 5
                Dim ValueBT As Double = Me.PaidSectionCenvatCreditEduCessTotal.ThirdColumn
                ' Third column. The paid amount must not exceed F5 plus I3_3_1 plus I3_3_4 for
                ' that month.
                Dim ValueTT As Double = Me.UtilizedSectionCenvatCreditEduCessRow.ThirdColumn + (Me.I3_3_1_Third + Me.I3_3_4_Third)
                If ValueBT > ValueTT Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Month {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    msg = String.Format(vMsg1, Environment.NewLine, ValueBT.ToString("N0"), ValueTT.ToString("N0"), "Jun/Dec", (ValueBT - ValueTT).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'Rule 6
                Dim ValueBFo As Double = Me.PaidSectionCenvatCreditEduCessTotal.FourthColumn
                ' Fourth column, the first month of the second quarter in the labels used below.
                Dim ValueTFo As Double = Me.UtilizedSectionCenvatCreditEduCessRow.FourthColumn + (Me.I3_3_1_Fourth + Me.I3_3_4_Fourth)
                If ValueBFo > ValueTFo Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Month {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    msg = String.Format(vMsg1, Environment.NewLine, ValueBFo.ToString("N0"), ValueTFo.ToString("N0"), "Jul/Jan", (ValueBFo - ValueTFo).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'Rule 7
                Dim ValueBF As Double = Me.PaidSectionCenvatCreditEduCessTotal.FifthColumn
                ' Fifth column. The check, message and section label match the rules above.
                Dim ValueTF As Double = Me.UtilizedSectionCenvatCreditEduCessRow.FifthColumn + (Me.I3_3_1_Fifth + Me.I3_3_4_Fifth)
                If ValueBF > ValueTF Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Month {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    msg = String.Format(vMsg1, Environment.NewLine, ValueBF.ToString("N0"), ValueTF.ToString("N0"), "Aug/Feb", (ValueBF - ValueTF).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If
                'Rule 8
                Dim ValueBS1 As Double = Me.PaidSectionCenvatCreditEduCessTotal.SixthColumn
                ' Sixth and last column. After this, only the closing-balance sign check remains.
                Dim ValueTS1 As Double = Me.UtilizedSectionCenvatCreditEduCessRow.SixthColumn + (Me.I3_3_1_Sixth + Me.I3_3_4_Sixth)
                If ValueBS1 > ValueTS1 Then
                    Dim vMsg1 As String = "Total EDU Cess amount shown as paid by CENVAT credit in the Paid Section (E2 + G4) (Rs.{1}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of EDU Cess (Rs.{2}) in (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4) for Month {3}. Rs.{4} Difference <(E2 + G4) - (I 3.1.3.2 + I 3.2.3.1 + I 3.2.3.4)>"
                    msg = String.Format(vMsg1, Environment.NewLine, ValueBS1.ToString("N0"), ValueTS1.ToString("N0"), "Sep/Mar", (ValueBS1 - ValueTS1).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.3.1/I 3.2.3.4/I 3.1.3.2", msg, ValidationResultType.Error))
                End If

                'I 3.4	Closing balance of Education Cess
                If Me.I3_4_First < 0 OrElse Me.I3_4_Second < 0 OrElse Me.I3_4_Third < 0 OrElse Me.I3_4_Fourth < 0 OrElse Me.I3_4_Fifth < 0 OrElse Me.I3_4_Sixth < 0 Then
                    ' Any one negative closing balance among the six gives a single error, with no
                    ' column named.
                    msg = "Closing balance of Education Cess can not be Negative."
                    result.Add(New clsValidateInfo(Me, "Part I 3.2.4", msg, ValidationResultType.Error))
                End If
            End If

            ' The lists are cleared and refilled rather than replaced, so anything bound to them
            ' keeps the same instance. They must not be Nothing here, or the call fails and
            ' returns False.
            Me.ErrorMessages.Clear()
            ' Errors are copied in the order the checks ran: return period, details, then the
            ' column comparisons, then the closing-balance check.
            For Each rs1 As clsValidateInfo In result
                Me.ErrorMessages.Add(rs1)
            Next

            Me.WarningMessages.Clear()
            For Each rs1 As clsValidateInfo In result_w
                Me.WarningMessages.Add(rs1)
            Next
            ' Warnings do not affect the result. Only an empty error list returns True.
            Return (result.Count <= 0)
        Catch ex As Exception
            ' The prefix marks the message box as coming from this method. The caller only sees
            ' False.
            MessageBox.Show("Validate D  " & ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Creates empty message lists so Validate can fill them.
    ''' </summary>
    Public Sub New()

        Try
            ' These lists are created in the constructor, so Validate can call Clear on them
            ' without an InitNew call first.
            Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            Me.WarningMessages = New BindingList(Of clsValidateInfo)

        Catch ex As Exception
            ' If creation fails, the message is shown and construction still completes. The lists
            ' may then be Nothing, which InitNew repairs.
            MessageBox.Show("New PartI32 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Recreates only a missing message list. Existing lists and their contents are kept.
    ''' </summary>
    Public Sub InitNew()

        Try
            ' Meant for objects whose lists can be Nothing, for example after ErrorMessages was
            ' set to Nothing. Calling it twice changes nothing.
            If Me.ErrorMessages Is Nothing Then
                Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            End If
            If Me.WarningMessages Is Nothing Then
                Me.WarningMessages = New BindingList(Of clsValidateInfo)
            End If
        Catch ex As Exception
            ' Same error handling as the constructor. The lists not yet created stay Nothing.
            MessageBox.Show("InitNew PartI32 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

End Class

#End Region
