' Computes the running totals of a six-column SHE cess credit schedule and checks the result.
' ReCalculate first sums the source rows and credit rows of each column. It then passes each
' column's closing balance on as the next column's opening balance, choosing that chain by
' ReturnPeriod and ReturnUnitPeriod. Validate calls ReCalculate before anything else, so its
' checks read freshly derived totals. It compares those totals with the detail text and with the
' rows from PaidSectionCenvatCreditSHECessTotal and UtilizedCenvatCreditSHECessRow, then copies
' its findings into ErrorMessages. The IsBusyInCalculating flag is shared state that stops
' ReCalculate from running inside itself.
Partial Public Class clsPartI33
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Sub ReCalculate()
        ' Re-entry guard: if something triggered during a run calls ReCalculate again, the nested
        ' call returns at once and the outer run finishes the work.
        If IsBusyInCalculating Then Exit Sub
        Try
            IsBusyInCalculating = True

            '2_7. All Sources
            I3_2_7_First = I3_2_1_First + I3_2_2_First + I3_2_3_First + I3_2_4_First + I3_2_5_First + I3_2_6_First
            ' Each column is summed on its own and no value crosses columns here. These sub-totals
            ' must be assigned before the Deficit/Surplus block below, which reads I3_2_7_* and
            ' I3_3_5_*.
            I3_2_7_Second = I3_2_1_Second + I3_2_2_Second + I3_2_3_Second + I3_2_4_Second + I3_2_5_Second + I3_2_6_Second
            I3_2_7_Third = I3_2_1_Third + I3_2_2_Third + I3_2_3_Third + I3_2_4_Third + I3_2_5_Third + I3_2_6_Third
            I3_2_7_Fourth = I3_2_1_Fourth + I3_2_2_Fourth + I3_2_3_Fourth + I3_2_4_Fourth + I3_2_5_Fourth + I3_2_6_Fourth
            I3_2_7_Fifth = I3_2_1_Fifth + I3_2_2_Fifth + I3_2_3_Fifth + I3_2_4_Fifth + I3_2_5_Fifth + I3_2_6_Fifth
            I3_2_7_Sixth = I3_2_1_Sixth + I3_2_2_Sixth + I3_2_3_Sixth + I3_2_4_Sixth + I3_2_5_Sixth + I3_2_6_Sixth

            '3_5. Total Credits (3.1+3.2+3.3+3.4)
            I3_3_5_First = I3_3_1_First + I3_3_2_First + I3_3_3_First + I3_3_4_First
            ' Total credits per column feed the subtraction in the Deficit/Surplus block, so this
            ' group must also run before it.
            I3_3_5_Second = I3_3_1_Second + I3_3_2_Second + I3_3_3_Second + I3_3_4_Second
            I3_3_5_Third = I3_3_1_Third + I3_3_2_Third + I3_3_3_Third + I3_3_4_Third
            I3_3_5_Fourth = I3_3_1_Fourth + I3_3_2_Fourth + I3_3_3_Fourth + I3_3_4_Fourth
            I3_3_5_Fifth = I3_3_1_Fifth + I3_3_2_Fifth + I3_3_3_Fifth + I3_3_4_Fifth
            I3_3_5_Sixth = I3_3_1_Sixth + I3_3_2_Sixth + I3_3_3_Sixth + I3_3_4_Sixth

            '3.4.2.4 Sub-Total - C
            I3_4_2_4_First = I3_4_2_1_First + I3_4_2_2_First + I3_4_2_3_First
            I3_4_2_4_Second = I3_4_2_1_Second + I3_4_2_2_Second + I3_4_2_3_Second
            I3_4_2_4_Third = I3_4_2_1_Third + I3_4_2_2_Third + I3_4_2_3_Third
            I3_4_2_4_Fourth = I3_4_2_1_Fourth + I3_4_2_2_Fourth + I3_4_2_3_Fourth
            I3_4_2_4_Fifth = I3_4_2_1_Fifth + I3_4_2_2_Fifth + I3_4_2_3_Fifth
            I3_4_2_4_Sixth = I3_4_2_1_Sixth + I3_4_2_2_Sixth + I3_4_2_3_Sixth

            '3.4.3.3 Sub-Total - F   
            I3_4_3_3_First = I3_4_3_1_First + I3_4_3_2_First
            ' Sub-totals C and F are computed before the net-position chain below, which uses
            ' both.
            I3_4_3_3_Second = I3_4_3_1_Second + I3_4_3_2_Second
            I3_4_3_3_Third = I3_4_3_1_Third + I3_4_3_2_Third
            I3_4_3_3_Fourth = I3_4_3_1_Fourth + I3_4_3_2_Fourth
            I3_4_3_3_Fifth = I3_4_3_1_Fifth + I3_4_3_2_Fifth
            I3_4_3_3_Sixth = I3_4_3_1_Sixth + I3_4_3_2_Sixth

            '3.4.4 Net Position at the end of the Tax Year (H + I – J)
            I3_4_4_First = I3_4_1_First + I3_4_2_4_First - I3_4_3_3_First

            ' The closing net position of one column becomes the opening of the next, so the order
            ' matters. For example, opening 100 plus C 50 minus F 30 gives 120 for First, and 120
            ' becomes the Second opening.
            I3_4_1_Second = I3_4_4_First
            I3_4_4_Second = I3_4_1_Second + I3_4_2_4_Second - I3_4_3_3_Second

            I3_4_1_Third = I3_4_4_Second
            I3_4_4_Third = I3_4_1_Third + I3_4_2_4_Third - I3_4_3_3_Third

            I3_4_1_Fourth = I3_4_4_Third
            I3_4_4_Fourth = I3_4_1_Fourth + I3_4_2_4_Fourth - I3_4_3_3_Fourth

            I3_4_1_Fifth = I3_4_4_Fourth
            I3_4_4_Fifth = I3_4_1_Fifth + I3_4_2_4_Fifth - I3_4_3_3_Fifth

            I3_4_1_Sixth = I3_4_4_Fifth
            I3_4_4_Sixth = I3_4_1_Sixth + I3_4_2_4_Sixth - I3_4_3_3_Sixth


            'Deficit(-) / Surplus(+)
            If ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                ' Only HalfYearly and Monthly are handled under this return period; for any other
                ' unit period the I3_4_* and I3_1_* values keep whatever they held before.
                If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    'First
                    I3_4_First = I3_1_First + I3_2_7_First - I3_3_5_First

                    'Second
                    I3_4_Second = I3_1_Second + I3_2_7_Second - I3_3_5_Second

                    'Third
                    I3_1_Third = I3_4_Second

                    I3_4_Third = I3_1_Third + I3_2_7_Third - I3_3_5_Third

                    'Fourth
                    I3_1_Fourth = I3_4_Third

                    I3_4_Fourth = I3_1_Fourth + I3_2_7_Fourth - I3_3_5_Fourth

                    'Fifth
                    I3_1_Fifth = I3_4_Fourth

                    I3_4_Fifth = I3_1_Fifth + I3_2_7_Fifth - I3_3_5_Fifth


                    'Sixth
                    I3_1_Sixth = I3_4_Fifth

                    I3_4_Sixth = I3_1_Sixth + I3_2_7_Sixth - I3_3_5_Sixth

                ElseIf ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    'First
                    I3_4_First = I3_1_First + I3_2_7_First - I3_3_5_First
                    'Second
                    I3_1_Second = I3_4_First
                    I3_4_Second = I3_1_Second + I3_2_7_Second - I3_3_5_Second

                    'Third
                    I3_1_Third = I3_4_Second
                    I3_4_Third = I3_1_Third + I3_2_7_Third - I3_3_5_Third

                    'Fourth
                    I3_4_Fourth = I3_1_Fourth + I3_2_7_Fourth - I3_3_5_Fourth

                    'Fifth
                    I3_1_Fifth = I3_4_Fourth
                    I3_4_Fifth = I3_1_Fifth + I3_2_7_Fifth - I3_3_5_Fifth


                    'Sixth
                    I3_1_Sixth = I3_4_Fifth
                    I3_4_Sixth = I3_1_Sixth + I3_2_7_Sixth - I3_3_5_Sixth

                End If

            ElseIf ReturnPeriod = enmST_Return_Period.April_September OrElse ReturnPeriod = enmST_Return_Period.October_March Then
                'First
                I3_4_First = I3_1_First + I3_2_7_First - I3_3_5_First

                'Second
                I3_1_Second = I3_4_First
                ' The same carry-forward pattern is used here: each column's Deficit/Surplus is
                ' the next column's opening I3_1 value. For a ReturnPeriod not matched by any
                ' branch, this whole block is skipped.
                I3_4_Second = I3_1_Second + I3_2_7_Second - I3_3_5_Second

                'Third
                I3_1_Third = I3_4_Second
                I3_4_Third = I3_1_Third + I3_2_7_Third - I3_3_5_Third

                'Fourth
                I3_1_Fourth = I3_4_Third
                I3_4_Fourth = I3_1_Fourth + I3_2_7_Fourth - I3_3_5_Fourth

                'Fifth
                I3_1_Fifth = I3_4_Fourth
                I3_4_Fifth = I3_1_Fifth + I3_2_7_Fifth - I3_3_5_Fifth


                'Sixth
                I3_1_Sixth = I3_4_Fifth
                I3_4_Sixth = I3_1_Sixth + I3_2_7_Sixth - I3_3_5_Sixth

            End If

        Catch ex As Exception
            ' Errors are shown to the user rather than rethrown, so callers such as Validate
            ' continue with whatever values were assigned before the failure.
            MsgBox(ex.Message)
        Finally
            ' Clearing the flag in Finally keeps an exception from leaving ReCalculate permanently
            ' blocked.
            IsBusyInCalculating = False
        End Try
    End Sub

    Public Property ReturnUnitPeriod As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(value As enReturnUnitPeriod)
            ' Unlike ReturnPeriod, this setter raises no PropertyChanged, so bound views are not
            ' told of the change.
            If m_ReturnUnitPeriod = value Then Exit Property
            m_ReturnUnitPeriod = value
        End Set
    End Property

    Public Property ReturnPeriod As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(value As enmST_Return_Period)
            If m_ReturnPeriod <> value Then
                m_ReturnPeriod = value
                ' Raised only when the value actually changes, so reassigning the same period does
                ' not notify listeners.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property

    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            ' Stored as given, with no change notification. Validate clears and refills whatever
            ' list is held here.
            m_ErrorMessages = value

        End Set
    End Property

    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            ' Stored as given, with no change notification.
            m_WarningMessages = value

        End Set
    End Property


    ''' <summary>
    ''' Recalculates, then checks the SHE cess credit the way clsPartI32.Validate checks the
    ''' education cess credit: other-credit details against their amounts, SHE cess paid by CENVAT
    ''' credit against the credit utilised for it, and no negative closing balance. Half-yearly
    ''' returns check the First and Second columns only. Returns True when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim result As New List(Of clsValidateInfo)
            Dim msg As String = ""
            ' Recalculating first means the closing balances and totals checked below match the
            ' current inputs.
            Call ReCalculate()

            ' A missing return period is recorded as an error, but checking continues so every
            ' other finding is reported in the same pass.
            If Me.ReturnPeriod = enmST_Return_Period.Select Then
                msg = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period."
                result.Add(New clsValidateInfo(Me, "Part I 3.3 ", msg, ValidationResultType.Error))
            End If

            Dim halfYearly As Boolean = (Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly)
            ' Only the first count entries of each six-element array are checked. Half-yearly uses
            ' 2, so the Third to Sixth columns are ignored.
            Dim count As Integer = If(halfYearly, 2, 6)
            Dim labels() As String = If(halfYearly, New String() {"Quarter Apr-Jun/Oct-Dec", "Quarter Jul-Sep/Jan-Mar"}, _
                                        New String() {"Month Apr/Oct", "Month May/Nov", "Month Jun/Dec", "Month Jul/Jan", "Month Aug/Feb", "Month Sep/Mar"})
            Dim otherTaken() As Double = {I3_2_6_First, I3_2_6_Second, I3_2_6_Third, I3_2_6_Fourth, I3_2_6_Fifth, I3_2_6_Sixth}
            Dim otherUtilized() As Double = {I3_3_4_First, I3_3_4_Second, I3_3_4_Third, I3_3_4_Fourth, I3_3_4_Fifth, I3_3_4_Sixth}
            Dim utilized() As Double = {I3_3_1_First, I3_3_1_Second, I3_3_1_Third, I3_3_1_Fourth, I3_3_1_Fifth, I3_3_1_Sixth}
            Dim closing() As Double = {I3_4_First, I3_4_Second, I3_4_Third, I3_4_Fourth, I3_4_Fifth, I3_4_Sixth}
            ' A missing row is replaced by a new clsReturnRow, so the column reads below never
            ' dereference Nothing.
            Dim paid As clsReturnRow = If(Me.PaidSectionCenvatCreditSHECessTotal, New clsReturnRow)
            Dim fromI31 As clsReturnRow = If(Me.UtilizedCenvatCreditSHECessRow, New clsReturnRow)
            Dim paidCols() As Double = {paid.FirstColumn, paid.SecondColumn, paid.ThirdColumn, paid.FourthColumn, paid.FifthColumn, paid.SixthColumn}
            Dim fromI31Cols() As Double = {fromI31.FirstColumn, fromI31.SecondColumn, fromI31.ThirdColumn, fromI31.FourthColumn, fromI31.FifthColumn, fromI31.SixthColumn}

            ' I 3.3.2.6 and I 3.3.3.4: details and amounts of other credit go together.
            Dim hasTakenAmount As Boolean = otherTaken.Take(count).Any(Function(d) d >= 1)
            ' Whitespace-only detail text counts as absent. An amount counts as present only when
            ' it is 1 or more, so 0.5 alone does not need details.
            Dim hasTakenDetails As Boolean = Not String.IsNullOrEmpty(Me.OtherCreditTakenDetails) AndAlso Me.OtherCreditTakenDetails.Trim.Length > 0
            If hasTakenAmount AndAlso Not hasTakenDetails Then
                result.Add(New clsValidateInfo(Me, "Part I 3.3.2.6", "Please specify Other Credit Taken details.", ValidationResultType.Error))
            ElseIf hasTakenDetails AndAlso Not hasTakenAmount Then
                result.Add(New clsValidateInfo(Me, "Part I 3.3.2.6", "Please specify Other Credit Taken amount.", ValidationResultType.Error))
            End If
            ' The utilized side mirrors the taken side: an amount without details, or details
            ' without an amount, is one error.
            Dim hasUtilizedAmount As Boolean = otherUtilized.Take(count).Any(Function(d) d >= 1)
            Dim hasUtilizedDetails As Boolean = Not String.IsNullOrEmpty(Me.OtherCreditUtilizedDetails) AndAlso Me.OtherCreditUtilizedDetails.Trim.Length > 0
            If hasUtilizedAmount AndAlso Not hasUtilizedDetails Then
                result.Add(New clsValidateInfo(Me, "Part I 3.3.3.4", "Please specify Other payments details.", ValidationResultType.Error))
            ElseIf hasUtilizedDetails AndAlso Not hasUtilizedAmount Then
                result.Add(New clsValidateInfo(Me, "Part I 3.3.3.4", "Please specify Other payments amount.", ValidationResultType.Error))
            End If

            For i As Integer = 0 To count - 1
                Dim valueT As Double = fromI31Cols(i) + utilized(i) + otherUtilized(i)
                If paidCols(i) > valueT Then
                    msg = String.Format("Total SHE Cess amount shown as paid by CENVAT credit in the Paid Section (Rs.{0}) should be equal to or less than the Total CENVAT credit shown as utilized " & _
                            "for payment of SHE Cess (Rs.{1}) in (I 3.1.3.3 + I 3.3.3.1 + I 3.3.3.4) for {2}. Rs.{3} Difference", _
                            paidCols(i).ToString("N0"), valueT.ToString("N0"), labels(i), (paidCols(i) - valueT).ToString("N0"))
                    result.Add(New clsValidateInfo(Me, "Part I 3.3.3.1/I 3.3.3.4/I 3.1.3.3", msg, ValidationResultType.Error))
                End If
            Next

            ' One negative closing balance in any checked column gives a single error, not one
            ' error per column.
            If closing.Take(count).Any(Function(d) d < 0) Then
                result.Add(New clsValidateInfo(Me, "Part I 3.3.4", "Closing balance of Secondary and Higher Education Cess can not be Negative.", ValidationResultType.Error))
            End If

            If Me.ErrorMessages Is Nothing Then Me.ErrorMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
            ' The list is emptied and refilled rather than replaced, so any control bound to this
            ' BindingList instance sees the new results.
            Me.ErrorMessages.Clear()
            For Each rs1 As clsValidateInfo In result
                Me.ErrorMessages.Add(rs1)
            Next
            ' True only when no entry was collected.
            Return (result.Count <= 0)
        Catch ex As Exception
            ' On an exception, ErrorMessages is left as it was before this call if the failure
            ' came before the refill, and the result is False.
            MessageBox.Show("Validate I 3.3  " & ex.Message)
            Return False
        End Try
    End Function

End Class
