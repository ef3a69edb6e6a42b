' Recalculates the Part I 3.1 CENVAT credit grid and validates it, publishing results through
' bindable error and warning lists. ReCalculate first totals credit taken (rows 3.2.x into 3.2.7)
' and credit utilized (rows 3.3.x into 3.3.9) for six columns. It then derives closing balances
' (3.4) and carries them forward as later opening balances (3.1) according to the return period
' and unit period. Finally it calls Validate, which checks detail text against amounts, compares
' the Paid Section service-tax total with utilized credit column by column, and rejects negative
' closing balances. The IsBusyInCalculating flag and the mutual calls between ReCalculate and
' Validate make the order of these steps matter.
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports System.ComponentModel

Partial Public Class clsPartI31
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Closing balance per column is opening plus taken total minus utilized total. For example,
    ''' opening 1000, taken 500 and utilized 300 give 1200, which becomes the next column's opening
    ''' balance where the branch below chains them.
    ''' </summary>
    Public Sub ReCalculate()
        If IsBusyInCalculating = True Then
            Exit Sub
        End If

        ' The flag is set before any work because Validate calls back into ReCalculate; that
        ' nested call sees the flag and returns at once instead of recursing without end.
        IsBusyInCalculating = True
        ' Totals are rebuilt from the row values on every run, so 3.2.7 (six taken rows) and 3.3.9
        ' (eight utilized rows) match the current inputs after each recalculation.
        Try
            '******************************
            'Add YearTotals 
            '******************************

            I3_2_7_First = I3_2_1_First + I3_2_2_First + I3_2_3_First + I3_2_4_First + I3_2_5_First + I3_2_6_First
            I3_2_7_Second = I3_2_1_Second + I3_2_2_Second + I3_2_3_Second + I3_2_4_Second + I3_2_5_Second + I3_2_6_Second
            I3_2_7_Third = I3_2_1_Third + I3_2_2_Third + I3_2_3_Third + I3_2_4_Third + I3_2_5_Third + I3_2_6_Third
            I3_2_7_Fourth = I3_2_1_Fourth + I3_2_2_Fourth + I3_2_3_Fourth + I3_2_4_Fourth + I3_2_5_Fourth + I3_2_6_Fourth
            I3_2_7_Fifth = I3_2_1_Fifth + I3_2_2_Fifth + I3_2_3_Fifth + I3_2_4_Fifth + I3_2_5_Fifth + I3_2_6_Fifth
            I3_2_7_Sixth = I3_2_1_Sixth + I3_2_2_Sixth + I3_2_3_Sixth + I3_2_4_Sixth + I3_2_5_Sixth + I3_2_6_Sixth

            ' These totals must be computed before the balance section below, which reads them;
            ' moving them after it would combine new inputs with the previous run's totals.
            I3_3_9_First = I3_3_1_First + I3_3_2_First + I3_3_3_First + I3_3_4_First + I3_3_5_First + I3_3_6_First + I3_3_7_First + I3_3_8_First
            I3_3_9_Second = I3_3_1_Second + I3_3_2_Second + I3_3_3_Second + I3_3_4_Second + I3_3_5_Second + I3_3_6_Second + I3_3_7_Second + I3_3_8_Second
            I3_3_9_Third = I3_3_1_Third + I3_3_2_Third + I3_3_3_Third + I3_3_4_Third + I3_3_5_Third + I3_3_6_Third + I3_3_7_Third + I3_3_8_Third
            I3_3_9_Fourth = I3_3_1_Fourth + I3_3_2_Fourth + I3_3_3_Fourth + I3_3_4_Fourth + I3_3_5_Fourth + I3_3_6_Fourth + I3_3_7_Fourth + I3_3_8_Fourth
            I3_3_9_Fifth = I3_3_1_Fifth + I3_3_2_Fifth + I3_3_3_Fifth + I3_3_4_Fifth + I3_3_5_Fifth + I3_3_6_Fifth + I3_3_7_Fifth + I3_3_8_Fifth
            I3_3_9_Sixth = I3_3_1_Sixth + I3_3_2_Sixth + I3_3_3_Sixth + I3_3_4_Sixth + I3_3_5_Sixth + I3_3_6_Sixth + I3_3_7_Sixth + I3_3_8_Sixth

            '******************************
            'End Add YearTotals 
            '******************************
            'BalanceClosing

            If ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                ' For this period the calculation depends on the unit period; with any other unit
                ' period, such as Select, no balances are computed and the 3.4 values keep what
                ' they held.
                If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    ' In half-yearly mode the first two columns are each closed from their own
                    ' opening balance; from the third column on, the opening balance is taken from
                    ' the previous closing balance.
                    I3_4_First = I3_1_First + I3_2_7_First - I3_3_9_First
                    I3_4_Second = I3_1_Second + I3_2_7_Second - I3_3_9_Second

                    ' Statements run top to bottom, so a carried opening balance must be assigned
                    ' before the closing balance that uses it is computed.
                    I3_1_Third = I3_4_Second
                    I3_4_Third = I3_1_Third + I3_2_7_Third - I3_3_9_Third

                    I3_1_Fourth = I3_4_Third
                    I3_4_Fourth = I3_1_Fourth + I3_2_7_Fourth - I3_3_9_Fourth

                    I3_1_Fifth = I3_4_Fourth
                    I3_4_Fifth = I3_1_Fifth + I3_2_7_Fifth - I3_3_9_Fifth

                    I3_1_Sixth = I3_4_Fifth
                    I3_4_Sixth = I3_1_Sixth + I3_2_7_Sixth - I3_3_9_Sixth
                ElseIf ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    ' Monthly mode builds a running balance column by column, and the order of
                    ' these statements matters because later columns read closing values computed
                    ' just above them.
                    I3_4_First = I3_1_First + I3_2_7_First - I3_3_9_First

                    I3_1_Second = I3_4_First
                    I3_4_Second = I3_1_Second + I3_2_7_Second - I3_3_9_Second

                    I3_1_Third = I3_4_Second
                    I3_4_Third = I3_1_Third + I3_2_7_Third - I3_3_9_Third


                    I3_4_Fourth = I3_1_Fourth + I3_2_7_Fourth - I3_3_9_Fourth

                    I3_1_Fifth = I3_4_Fourth
                    I3_4_Fifth = I3_1_Fifth + I3_2_7_Fifth - I3_3_9_Fifth

                    I3_1_Sixth = I3_4_Fifth
                    I3_4_Sixth = I3_1_Sixth + I3_2_7_Sixth - I3_3_9_Sixth

                End If
            Else

                ' Among the other periods, only these two get balances, with all six columns
                ' chained: a first-column closing of 1200 becomes the second column's opening. Any
                ' other period, including Select, leaves the 3.1 and 3.4 values untouched here.
                If ReturnPeriod = enmST_Return_Period.April_September OrElse _
                    ReturnPeriod = enmST_Return_Period.October_March Then
                    I3_4_First = I3_1_First + I3_2_7_First - I3_3_9_First

                    I3_1_Second = I3_4_First
                    I3_4_Second = I3_1_Second + I3_2_7_Second - I3_3_9_Second

                    I3_1_Third = I3_4_Second
                    I3_4_Third = I3_1_Third + I3_2_7_Third - I3_3_9_Third

                    I3_1_Fourth = I3_4_Third
                    I3_4_Fourth = I3_1_Fourth + I3_2_7_Fourth - I3_3_9_Fourth

                    I3_1_Fifth = I3_4_Fourth
                    I3_4_Fifth = I3_1_Fifth + I3_2_7_Fifth - I3_3_9_Fifth

                    I3_1_Sixth = I3_4_Fifth
                    I3_4_Sixth = I3_1_Sixth + I3_2_7_Sixth - I3_3_9_Sixth

                End If
            End If

            ' Validation runs while the busy flag is still set, so its own call to ReCalculate
            ' returns immediately and it checks the values just computed.
            Validate()


        Catch ex As Exception
            ' Any failure in the arithmetic or in Validate is shown to the user rather than
            ' rethrown, so a caller cannot tell from the call itself whether it succeeded.
            MsgBox(ex.Message)


        Finally
            ' Resetting the flag in Finally matters: if an exception left it set, every later
            ' ReCalculate would exit at the first check and totals would stop updating.
            IsBusyInCalculating = False

        End Try

    End Sub

    ''' <summary>
    ''' Validate clears and refills this same instance rather than assigning a new one, so anything
    ''' bound to the existing list sees the change; it must not be Nothing when Validate runs.
    ''' </summary>
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Refreshed by Validate at the same time as ErrorMessages and in the same way.
    ''' </summary>
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when no error entry was produced. Called directly, its ReCalculate call
    ''' performs the full recalculation, which runs a nested Validate. The outer call then repeats
    ''' the checks and replaces the lists again, so the final lists come from the outer pass. Called
    ''' from ReCalculate, the inner ReCalculate is skipped because of the busy flag.
    ''' </summary>
    Friend Function Validate() As Boolean

        Try
            ' Results are collected in local lists first and copied to the bound lists only at the
            ' end, so a failure partway through leaves the previous messages in place.
            Dim lst As New System.Collections.Generic.List(Of clsValidateInfo)
            Dim lstWarnings As New System.Collections.Generic.List(Of clsValidateInfo)

            Dim strMessage As String = ""

            ' Ensures totals and balances are current before they are checked.
            ReCalculate()

            ' A missing return period is reported as an error, but checking continues, so it can
            ' appear alongside other errors; when the unit period is Select, the monthly rules
            ' below still run.
            If ReturnPeriod = enmST_Return_Period.Select Then _
            strMessage = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period." : lst.Add(New clsValidateInfo(Me, "Part I 3.1 ", strMessage, ValidationResultType.Error))


            ' Half-yearly returns use only the first two columns, labelled as quarters. An amount
            ' counts as present when it is at least 1 in either column, so fractions below 1 and
            ' negatives count as absent. Amount and detail text must appear together, so amount
            ' without text or text without amount each gives an error. Closing balances are
            ' checked only in these two columns, and a negative in either gives one error.
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then

                '****************************************
                '3.1.2 - CENVAT Credit Taken
                '****************************************

                If ((I3_2_6_First >= 1 OrElse I3_2_6_Second >= 1) OrElse _
                        (I3_2_6_First >= 1 OrElse I3_2_6_Second >= 1)) AndAlso _
                    (OtherCreditTakenDetails Is Nothing OrElse OtherCreditTakenDetails.Trim.Length = 0) _
                    Then _
                    strMessage = "Please specify Other Credit Taken details. " : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.2.6", strMessage, ValidationResultType.Error))

                ' Complements the check above: with detail text entered and both columns at 0.5,
                ' only this check fires, because 0.5 is below the threshold of 1.
                If ((I3_2_6_First < 1 AndAlso I3_2_6_Second < 1) AndAlso _
                    (I3_2_6_First < 1 AndAlso I3_2_6_Second < 1)) _
                    AndAlso _
                    (Not OtherCreditTakenDetails Is Nothing AndAlso OtherCreditTakenDetails.Trim.Length > 0) _
                    Then _
                    strMessage = "Please specify Other Credit Taken amount. " : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.2.6", strMessage, ValidationResultType.Error))

                '****************************************
                '3.1.3 - CENVAT Credit Utilized
                '****************************************
                If ((I3_3_8_First >= 1 OrElse I3_3_8_Second >= 1) OrElse _
                        (I3_3_8_First >= 1 OrElse I3_3_8_Second >= 1)) AndAlso _
                    (OtherCreditUtilizedDetails Is Nothing OrElse OtherCreditUtilizedDetails.Trim.Length = 0) _
                   Then _
                    strMessage = "Please specify Other Payments/Adjustments/Reversal." : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.8", strMessage, ValidationResultType.Error))

                If ((I3_3_8_First < 1 AndAlso I3_3_8_Second < 1) AndAlso _
                        (I3_3_8_First < 1 AndAlso I3_3_8_Second < 1)) _
                        AndAlso _
                       (Not OtherCreditUtilizedDetails Is Nothing AndAlso OtherCreditUtilizedDetails.Trim.Length > 0) _
                       Then _
                        strMessage = "Please specify Other Payments/Adjustments/Reversal amount." : _
                             lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.8", strMessage, ValidationResultType.Error))

                ' In each quarter, the Paid Section service-tax CENVAT figure must not exceed the
                ' credit utilized for service tax (rows 3.3.1 plus 3.3.8). For example, paid 5000
                ' against utilized 3000 + 1000 = 4000 gives an error reporting a difference of
                ' 1,000.
                Dim dblD2 = PaidSectionCenvatCreditServiceTaxTotal.FirstColumn
                Dim dblUtilized = I3_3_1_First + I3_3_8_First

                If dblD2 > dblUtilized Then
                    ' Placeholders are {0} line break, {1} paid figure, {2} utilized figure, {3}
                    ' period label and {4} excess; N0 formats with group separators and no
                    ' decimals in the current culture.
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Quarter" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2.ToString("N0"), _
                                     dblUtilized.ToString("N0"), _
                                    "Apr-Jun/Oct-Dec", _
                                    (dblD2 - dblUtilized).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                ' Same comparison for the second quarter; equal figures pass because only a
                ' strictly larger paid figure is an error.
                Dim dblD2_Second = PaidSectionCenvatCreditServiceTaxTotal.SecondColumn
                Dim dblUtilized_Second = I3_3_1_Second + I3_3_8_Second

                If dblD2_Second > dblUtilized_Second Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Quarter" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_Second.ToString("N0"), _
                                     dblUtilized_Second.ToString("N0"), _
                                    "Jul-Sep/Jan-Mar", _
                                    (dblD2_Second - dblUtilized_Second).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                '****************************************
                '3.1.4 - Balance Credit at the end of the Month

                If I3_4_First < 0 OrElse I3_4_Second < 0 _
                    Then _
                    strMessage = "Closing balance of CENVAT credit can not be Negative." : _
                                lst.Add(New clsValidateInfo(Me, "Part I 3.1.4", strMessage, ValidationResultType.Error))
                '****************************************
            Else
                '****************************************
                '3.1.2 - CENVAT Credit Taken
                '****************************************

                If ((I3_2_6_First + I3_2_6_Second + I3_2_6_Third + _
                    I3_2_6_Fourth + I3_2_6_Fifth + I3_2_6_Sixth) > 0) AndAlso _
                    (OtherCreditTakenDetails Is Nothing OrElse OtherCreditTakenDetails.Trim.Length = 0) _
                    Then _
                    strMessage = "Please specify Other Credit Taken details." : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.2.6", strMessage, ValidationResultType.Error))

                ' Outside half-yearly mode, the sum of all six columns is tested instead of each
                ' column: a total above 0 needs detail text, and text with a total of exactly 0 is
                ' an error. Mixed signs can cancel, so 100 and -100 sum to 0, and a negative total
                ' triggers neither check.
                If (Not OtherCreditTakenDetails Is Nothing AndAlso OtherCreditTakenDetails.Trim.Length > 0) AndAlso _
                    ((I3_2_6_First + I3_2_6_Second + I3_2_6_Third + _
                    I3_2_6_Fourth + I3_2_6_Fifth + I3_2_6_Sixth) = 0) _
                    Then _
                    strMessage = "Please specify Other Credit Taken amount." : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.2.6", strMessage, ValidationResultType.Error))

                '****************************************
                '3.1.3 - CENVAT Credit Utilized
                '****************************************

                If ((I3_3_8_First + I3_3_8_Second + I3_3_8_Third + _
                    I3_3_8_Fourth + I3_3_8_Fifth + I3_3_8_Sixth) > 0) AndAlso _
                    (OtherCreditUtilizedDetails Is Nothing OrElse OtherCreditUtilizedDetails.Trim.Length = 0) _
                   Then _
                    strMessage = "Please specify Other payments details." : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.8", strMessage, ValidationResultType.Error))

                ' Same pairing for row 3.3.8 and its detail text, again using the six-column sum.
                If (Not OtherCreditUtilizedDetails Is Nothing AndAlso OtherCreditUtilizedDetails.Trim.Length > 0) AndAlso _
                    ((I3_3_8_First + I3_3_8_Second + I3_3_8_Third + _
                    I3_3_8_Fourth + I3_3_8_Fifth + I3_3_8_Sixth) = 0) _
                   Then _
                    strMessage = "Please specify Other payments amount." : _
                         lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.8", strMessage, ValidationResultType.Error))

                ' Each month is compared separately against its own Paid Section column, giving up
                ' to six errors; each label names the month in either half of the year. After
                ' these, one error is added if any of the six closing balances is negative.
                Dim dblD2_First = PaidSectionCenvatCreditServiceTaxTotal.FirstColumn
                Dim dblUtilized_First = I3_3_1_First + I3_3_8_First

                If dblD2_First > dblUtilized_First Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Month" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_First.ToString("N0"), _
                                     dblUtilized_First.ToString("N0"), _
                                    "Apr/Oct", _
                                    (dblD2_First - dblUtilized_First).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                Dim dblD2_Second = PaidSectionCenvatCreditServiceTaxTotal.SecondColumn
                Dim dblUtilized_Second = I3_3_1_Second + I3_3_8_Second

                If dblD2_Second > dblUtilized_Second Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Month" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_Second.ToString("N0"), _
                                     dblUtilized_Second.ToString("N0"), _
                                    "May/Nov", _
                                    (dblD2_Second - dblUtilized_Second).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                Dim dblD2_Third = PaidSectionCenvatCreditServiceTaxTotal.ThirdColumn
                Dim dblUtilized_Third = I3_3_1_Third + I3_3_8_Third

                If dblD2_Third > dblUtilized_Third Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Month" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_Third.ToString("N0"), _
                                     dblUtilized_Third.ToString("N0"), _
                                    "Jun/Dec", _
                                    (dblD2_Third - dblUtilized_Third).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                Dim dblD2_Fourth = PaidSectionCenvatCreditServiceTaxTotal.FourthColumn
                Dim dblUtilized_Fourth = I3_3_1_Fourth + I3_3_8_Fourth

                If dblD2_Fourth > dblUtilized_Fourth Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Month" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_Fourth.ToString("N0"), _
                                     dblUtilized_Fourth.ToString("N0"), _
                                    "Jul/Jan", _
                                    (dblD2_Fourth - dblUtilized_Fourth).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                Dim dblD2_Fifth = PaidSectionCenvatCreditServiceTaxTotal.FifthColumn
                Dim dblUtilized_Fifth = I3_3_1_Fifth + I3_3_8_Fifth

                If dblD2_Fifth > dblUtilized_Fifth Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Month" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_Fifth.ToString("N0"), _
                                     dblUtilized_Fifth.ToString("N0"), _
                                    "Aug/Feb", _
                                    (dblD2_Fifth - dblUtilized_Fifth).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If


                Dim dblD2_Sixth = PaidSectionCenvatCreditServiceTaxTotal.SixthColumn
                Dim dblUtilized_Sixth = I3_3_1_Sixth + I3_3_8_Sixth

                If dblD2_Sixth > dblUtilized_Sixth Then
                    strMessage = String.Format("Total Service Tax amount shown " & _
                                   "as CENVAT credit in the Paid Section (D2 + G2) (Rs.{1}) " & _
                                   "should be equal to or less than the Total CENVAT credit shown " & _
                                    "as utilized for payment of Service Tax (Rs.{2}) in (I 3.1.3.1 + I 3.1.3.8) for Month" & _
                                    " {3}.{0}Rs.{4} Difference <(D2 + G2) - (I 3.1.3.1 + I 3.1.3.8)>", _
                                    Environment.NewLine, _
                                    dblD2_Sixth.ToString("N0"), _
                                     dblUtilized_Sixth.ToString("N0"), _
                                    "Sep/Mar", _
                                    (dblD2_Sixth - dblUtilized_Sixth).ToString("N0"))
                    lst.Add(New clsValidateInfo(Me, "Part I 3.1.3.1 / I 3.1.3.8", strMessage, ValidationResultType.Error))
                End If

                '****************************************
                '3.1.4 - Balance Credit at the end of the Month

                If (I3_4_First < 0 OrElse I3_4_Second < 0) OrElse (I3_4_Third < 0) OrElse
                (I3_4_Fourth < 0) OrElse (I3_4_Fifth < 0) OrElse (I3_4_Sixth < 0) _
                    Then _
                    strMessage = "Closing balance of CENVAT credit can not be Negative." : _
                                lst.Add(New clsValidateInfo(Me, "Part I 3.1.4", strMessage, ValidationResultType.Error))
                '****************************************
            End If

            ' Clearing and adding on the existing BindingList raises list-change notifications
            ' that bound controls can react to.
            ErrorMessages.Clear()
            For Each eMsg In lst
                ErrorMessages.Add(eMsg)
            Next

            WarningMessages.Clear()
            For Each wMsg In lstWarnings
                WarningMessages.Add(wMsg)
            Next

            ' Only entries in the error list decide the result; warnings do not.
            Return lst.Count <= 0

        Catch ex As Exception
            ' On failure the result is False, and if the exception came before the refresh, the
            ' bound lists still hold the previous run's messages.
            MessageBox.Show("Validate I 3.1  " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Starts as Select, so a period that was never set is reported by Validate.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period = enmST_Return_Period.Select

    Public Property ReturnPeriod As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' PropertyChanged is raised only on a real change, which avoids redundant refreshes in
            ' bound views; the setter itself does not recalculate anything.
            If Not m_ReturnPeriod = value Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also starts as Select; Validate then applies the monthly rules, and for the special period
    ''' ReCalculate computes no balances.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select

    Public Property ReturnUnitPeriod As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            If Not m_ReturnUnitPeriod = value Then
                m_ReturnUnitPeriod = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Creates empty message lists so that Validate can clear and fill them from the start.
    ''' </summary>
    Public Sub New()
        Try
            ErrorMessages = New BindingList(Of clsValidateInfo)
            WarningMessages = New BindingList(Of clsValidateInfo)

        Catch ex As Exception
            MessageBox.Show("New PartI31 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Recreates only lists that are Nothing and leaves existing lists and their contents as they
    ''' are; run it before Validate on any instance whose lists might be Nothing, since Clear would
    ''' otherwise fail and Validate would return False.
    ''' </summary>
    Public Sub InitNew()
        Try
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)

            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)

        Catch ex As Exception
            MessageBox.Show("InitNew PartI31 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Delegate Sub EduCessCenvatUtilizedRowChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Delegate Sub SHECessCenvatUtilizedRowChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' These three rows are created along with the instance, so they exist from construction
    ''' onward.
    ''' </summary>
    Private m_PaidSectionCenvatCreditServiceTaxTotal As New clsReturnRow
    Private m_PaidSectionCenvatCreditEduCessTotal As New clsReturnRow
    Private m_PaidSectionCenvatCreditSHECessTotal As New clsReturnRow
    ''' <summary>
    ''' Detail texts start empty, which the validation checks treat the same as missing text,
    ''' because the length after Trim is 0.
    ''' </summary>
    Private m_OtherCreditTakenDetails As String = ""
    Private m_OtherCreditUtilizedDetails As String = ""


End Class
