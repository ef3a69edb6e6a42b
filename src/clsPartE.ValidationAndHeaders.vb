Imports System.ComponentModel

Partial Public Class clsPartE
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Recalculates first, then range-checks each cell used by the current unit period and compares
    ''' E8 with the cess payable row. It then refills ErrorMessages and WarningMessages with the new
    ''' findings and returns True only when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            ' vResults collects every Error found. Each clsValidateInfo carries this object, a
            ' cell label such as "E1 Row First", the message text and its result type.
            Dim vResults As New List(Of clsValidateInfo)
            Dim vWarning As New List(Of clsValidateInfo)

            ' ReCalculate runs before any check, so the checks below see the figures as
            ' ReCalculate leaves them rather than as they stood before the call.
            Me.ReCalculate()
            Dim vWarningStr As String
            ' RetAIns2 is assigned only inside the branch where EduCessPayableTotalRow exists, and
            ' it holds that row's Copy.
            Dim RetAIns2 As clsReturnRow
            ' The negative and too-large tests are exclusive. Because of the ElseIf, a cell gets
            ' at most one of the two errors, and a negative value is never also tested against the
            ' upper bound.
            If E1_First < 0 Then
                ' IIf appends the hint about turning off auto filling only when AutoFillE1Row is
                ' True. String.Format with no arguments simply returns its text.
                vResults.Add(New clsValidateInfo(Me, "E1 Row First", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(E1_First) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "E1 Row First", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
            End If
            If E1_Second < 0 Then
                vResults.Add(New clsValidateInfo(Me, "E1 Row Second", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(E1_Second) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "E1 Row Second", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
            End If

            ' E1 columns Third to Sixth are range-checked only for Monthly. For any other unit
            ' period they are not examined, and ColumnHeader gives those columns an empty label in
            ' that case.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If E1_Third < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Third", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(E1_Third) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Third", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                End If
                If E1_Fourth < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Fourth", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(E1_Fourth) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                End If
                If E1_Fifth < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Fifth", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(E1_Fifth) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                End If
                If E1_Sixth < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Sixth", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(E1_Sixth) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E1 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillE1Row, " You can edit E1 row by turning off E1 row auto filling.", ""), ValidationResultType.Error))
                End If
            End If
            ' Total cells get the same range test, but their messages never carry the auto filling
            ' hint, not even for E1.
            If E1_Total < 0 Then
                vResults.Add(New clsValidateInfo(Me, "E1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(E1_Total) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "E1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' E2_Total is checked for every unit period, while the E3 to E7 totals below are
            ' checked only for Monthly.
            If E2_Total < 0 Then
                vResults.Add(New clsValidateInfo(Me, "E2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(E2_Total) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "E2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If E3_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E3 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(E3_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E3 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If E4_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E4 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(E4_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E4 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If E5_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E5 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(E5_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E5 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If E6_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E6 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(E6_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E6 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If E7_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "E7 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(E7_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "E7 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If

            ' E8 columns are compared only when EduCessPayableTotalRow exists. When it is Nothing,
            ' E8 is checked only by the total range test further down.
            If Me.EduCessPayableTotalRow IsNot Nothing Then
                RetAIns2 = Me.EduCessPayableTotalRow.Copy
                ' The comparison is exact, with no rounding. For example, 1000 against 1000.4 is
                ' reported even though both values display alike under N0.
                If E8_First <> RetAIns2.FirstColumn Then
                    vWarningStr = "Total Education Cess paid amount Rs.{1} (E8) is not equal to {3} Education Cess Payable amount Rs.{2} (B1.20)+(B2.20)."
                    ' Both figures are formatted with N0 group separators, and {3} comes from this
                    ' object's default ColumnHeader property, for example "April". The text calls
                    ' the figure a payable amount, but the finding is added to vResults as an
                    ' Error, so any mismatch makes Validate return False.
                    vResults.Add(New clsValidateInfo(Me, "E8 Row First", String.Format(vWarningStr, "", E8_First.ToString("N0"), RetAIns2.FirstColumn.ToString("N0"), Me(enmRetCol.First)), ValidationResultType.Error))
                End If
                If E8_Second <> RetAIns2.SecondColumn Then
                    vWarningStr = "Total Education Cess paid amount Rs.{1} (E8) is not equal to {3} Education Cess Payable amount Rs.{2} (B1.20)+(B2.20)."
                    vResults.Add(New clsValidateInfo(Me, "E8 Row Second", String.Format(vWarningStr, "", E8_Second.ToString("N0"), RetAIns2.SecondColumn.ToString("N0"), Me(enmRetCol.Second)), ValidationResultType.Error))
                End If

                ' This test is "not HalfYearly" rather than "Monthly" as in the range checks
                ' above, so every unit period except HalfYearly compares E8 columns Third to
                ' Sixth.
                If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    If E8_Third <> RetAIns2.ThirdColumn Then
                        vWarningStr = "Total Education Cess paid amount Rs.{1} (E8) is not equal to {3} Education Cess Payable amount Rs.{2} (B1.20)+(B2.20)."
                        vResults.Add(New clsValidateInfo(Me, "E8 Row Third", String.Format(vWarningStr, "", E8_Third.ToString("N0"), RetAIns2.ThirdColumn.ToString("N0"), Me(enmRetCol.Third)), ValidationResultType.Error))
                    End If
                    If E8_Fourth <> RetAIns2.FourthColumn Then
                        vWarningStr = "Total Education Cess paid amount Rs.{1} (E8) is not equal to {3} Education Cess Payable amount Rs.{2} (B1.20)+(B2.20)."
                        vResults.Add(New clsValidateInfo(Me, "E8 Row Fourth", String.Format(vWarningStr, "", E8_Fourth.ToString("N0"), RetAIns2.FourthColumn.ToString("N0"), Me(enmRetCol.Fourth)), ValidationResultType.Error))
                    End If
                    If E8_Fifth <> RetAIns2.FifthColumn Then
                        vWarningStr = "Total Education Cess paid amount Rs.{1} (E8) is not equal to {3} Education Cess Payable amount Rs.{2} (B1.20)+(B2.20)."
                        vResults.Add(New clsValidateInfo(Me, "E8 Row Fifth", String.Format(vWarningStr, "", E8_Fifth.ToString("N0"), RetAIns2.FifthColumn.ToString("N0"), Me(enmRetCol.Fifth)), ValidationResultType.Error))
                    End If
                    If E8_Sixth <> RetAIns2.SixthColumn Then
                        vWarningStr = "Total Education Cess paid amount Rs.{1} (E8) is not equal to {3} Education Cess Payable amount Rs.{2} (B1.20)+(B2.20)."
                        vResults.Add(New clsValidateInfo(Me, "E8 Row Sixth", String.Format(vWarningStr, "", E8_Sixth.ToString("N0"), RetAIns2.SixthColumn.ToString("N0"), Me(enmRetCol.Sixth)), ValidationResultType.Error))
                    End If

                End If

            End If

            ' E8_Total is range-checked whether or not the payable row exists.
            If E8_Total < 0 Then
                vResults.Add(New clsValidateInfo(Me, "E8 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(E8_Total) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "E8 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' As the message says, the Select value means no return period has been chosen, and it
            ' produces a blocking error labelled "Part I 3.2".
            If (Me.ReturnPeriod = enmST_Return_Period.Select) Then
                vWarningStr = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                vResults.Add(New clsValidateInfo(Me, "Part I 3.2 ", vWarningStr, ValidationResultType.Error))
            End If
            ' The existing BindingList instances are cleared and refilled item by item rather than
            ' replaced, so anything bound to them sees the change through the list's
            ' notifications. Both lists must already exist, which InitNew ensures.
            Me.ErrorMessages.Clear()
            For Each VR As clsValidateInfo In vResults
                Me.ErrorMessages.Add(VR)
            Next
            Me.WarningMessages.Clear()
            For Each VR As clsValidateInfo In vWarning
                Me.WarningMessages.Add(VR)
            Next

            ' True only when vResults is empty. Entries in WarningMessages do not affect the
            ' result.
            Return vResults.Count <= 0
        Catch ex As Exception
            ' On any exception, including ErrorMessages or WarningMessages still being Nothing,
            ' the user sees the message and Validate reports failure. If the failure happens
            ' before the lists are cleared, they keep their previous contents.
            MessageBox.Show("Validate E  " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Being the Default property, this is what Me(enmRetCol.First) in Validate calls. Labels
    ''' depend on both ReturnUnitPeriod and ReturnPeriod. For example, Monthly with October_March
    ''' gives "January" for Fourth, and any other unit period with April_September gives "Jul-Sep"
    ''' for Second.
    ''' </summary>
    Default Friend ReadOnly Property ColumnHeader(ByVal Col As enmRetCol) As String
        Get
            ' The Monthly layout labels six single months or month pairs, while every other unit
            ' period labels only two quarter ranges.
            If Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If Me.ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "April"
                        Case enmRetCol.Second
                            Return "May"
                        Case enmRetCol.Third
                            Return "June"
                        Case enmRetCol.Fourth
                            Return "July"
                        Case enmRetCol.Fifth
                            Return "August"
                        Case enmRetCol.Sixth
                            Return "September"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                ElseIf Me.ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "October"
                        Case enmRetCol.Second
                            Return "November"
                        Case enmRetCol.Third
                            Return "December"
                        Case enmRetCol.Fourth
                            Return "January"
                        Case enmRetCol.Fifth
                            Return "February"
                        Case enmRetCol.Sixth
                            Return "March"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select

                Else
                    ' Any ReturnPeriod other than the two named halves, such as Select, gets
                    ' combined labels that cover both halves, like "Apr/Oct".
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr/Oct"
                        Case enmRetCol.Second
                            Return "May/Nov"
                        Case enmRetCol.Third
                            Return "Jun/Dec"
                        Case enmRetCol.Fourth
                            Return "Jul/Jan"
                        Case enmRetCol.Fifth
                            Return "Aug/Feb"
                        Case enmRetCol.Sixth
                            Return "Sep/Mar"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                End If
            Else
                If Me.ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun"
                        Case enmRetCol.Second
                            Return "Jul-Sep"
                        Case enmRetCol.Third
                            ' Outside Monthly, only First, Second and Total have labels. Third to
                            ' Sixth return an empty string.
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                ElseIf Me.ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "Oct-Dec"
                        Case enmRetCol.Second
                            Return "Jan-Mar"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select

                Else
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun/Oct-Dec"
                        Case enmRetCol.Second
                            Return "Jul-Sep/Jan-Mar"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                End If
            End If
            ' Reached only when Col matches none of the Case values above, so a caller sees "?"
            ' for an enmRetCol value outside First to Total.
            Return "?"
        End Get
    End Property

    ''' <summary>
    ''' The setter raises PropertyChanged only on an actual change, so assigning the current value
    ''' again notifies nobody.
    ''' </summary>
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            If Not (m_ReturnPeriod = value) Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Unlike ReturnPeriod, a change here raises no PropertyChanged event. The new value is only
    ''' stored.
    ''' </summary>
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            If Not (m_ReturnUnitPeriod = value) Then
                m_ReturnUnitPeriod = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Creates the message lists only when they are Nothing, so calling it again keeps the existing
    ''' lists and their entries. Validate relies on both lists existing before it clears them.
    ''' </summary>
    Public Sub InitNew()
        Try
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)
        Catch ex As Exception
            ' A failure here is shown under the "InitNew PartE" tag and swallowed, leaving the
            ' lists as they were.
            MessageBox.Show("InitNew PartE " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
