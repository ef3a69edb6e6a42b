' Checks the F rows of this return part and labels its columns by return period. Validate first
' calls ReCalculate, then collects an error for each column value that is negative or rounds above
' 13 digits. It also collects an error for each F8 paid amount that differs from the matching
' column of SHECessPayableTotalRow. It then replaces the contents of ErrorMessages and
' WarningMessages. The default ColumnHeader property turns a column into a month or quarter label
' from ReturnUnitPeriod and ReturnPeriod, and Validate uses it in the F8 messages. InitNew creates
' the two message lists, and Validate's Clear calls need them to exist.
Imports System.ComponentModel

Partial Class clsPartF
    Implements INotifyPropertyChanged
    Private m_ReturnPeriod As enmST_Return_Period
    ''' <summary>
    ''' Starts at Select, so until a unit period is set, ColumnHeader takes its non-Monthly branch
    ''' and Validate skips the checks it limits to Monthly.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Public Delegate Sub SHECessCenvatCreditChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Returns True only when no error was collected; each run rebuilds the bound message lists
    ''' from scratch.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim vResults As New List(Of clsValidateInfo)
            Dim vWarning As New List(Of clsValidateInfo)

            ' Runs before every check; if ReCalculate throws, the Catch below shows the message
            ' and Validate returns False.
            Me.ReCalculate()
            Dim vWarningStr As String
            Dim RetAIns2 As clsReturnRow
            ' Range rule used for every row below: a value fails if it is below zero as is, or if
            ' after Math.Round it exceeds 9999999999999. Example: -0.1 fails the first test;
            ' 9999999999999.4 rounds down and passes; 9999999999999.5 rounds to the even
            ' 10000000000000 and fails.
            If F1_First < 0 Then
                ' The hint about turning off F1 auto filling is appended only when AutoFillF1Row
                ' is True; the format string has no placeholders, so it passes through unchanged.
                vResults.Add(New clsValidateInfo(Me, "F1 Row First", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(F1_First) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "F1 Row First", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
            End If
            If F1_Second < 0 Then
                vResults.Add(New clsValidateInfo(Me, "F1 Row Second", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(F1_Second) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "F1 Row Second", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
            End If

            ' Columns Third to Sixth of F1 are checked only for Monthly returns; for other unit
            ' periods ColumnHeader leaves those columns blank, so only First, Second and Total are
            ' checked.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If F1_Third < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Third", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(F1_Third) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Third", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                End If
                If F1_Fourth < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Fourth", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(F1_Fourth) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                End If
                If F1_Fifth < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Fifth", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(F1_Fifth) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                End If
                If F1_Sixth < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Sixth", String.Format("Column values cannot be less than zero.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(F1_Sixth) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F1 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(Me.AutoFillF1Row, " You can edit F1 row by turning off F1 row auto filling.", ""), ValidationResultType.Error))
                End If
            End If
            ' Total rows get no auto-fill hint, including the F1 total.
            If F1_Total < 0 Then
                vResults.Add(New clsValidateInfo(Me, "F1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(F1_Total) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "F1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' The F2 total is checked for every unit period, while F3 to F7 totals below are
            ' checked only for Monthly returns.
            If F2_Total < 0 Then
                vResults.Add(New clsValidateInfo(Me, "F2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(F2_Total) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "F2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If F3_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F3 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(F3_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F3 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If F4_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F4 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(F4_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F4 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If F5_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F5 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(F5_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F5 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If F6_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F6 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(F6_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F6 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If F7_Total < 0 Then
                    vResults.Add(New clsValidateInfo(Me, "F7 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(F7_Total) > 9999999999999.0 Then
                    vResults.Add(New clsValidateInfo(Me, "F7 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If

            ' The F8 cross-check runs only when a payable total row is set; each F8 column must
            ' equal the matching column of the copy exactly, with no rounding, so 1000.4 against
            ' 1000 is reported.
            If Me.SHECessPayableTotalRow IsNot Nothing Then
                RetAIns2 = Me.SHECessPayableTotalRow.Copy
                If F8_First <> RetAIns2.FirstColumn Then
                    ' Placeholder {0} gets an empty string, {1} the paid amount, {2} the payable
                    ' amount, both in N0 format, and {3} the column label from the default
                    ' ColumnHeader property. Example: Monthly, April_September, paid 1200 and
                    ' payable 1000 gives text naming April with Rs.1,200 and Rs.1,000 under a
                    ' culture that groups with commas.
                    vWarningStr = "Total SHE Cess paid amount Rs.{1} (F8) is not equal to {3} SHE Cess Payable amount Rs.{2} (B1.21)+(B2.21)."
                    ' Although the text is built in vWarningStr, the mismatch goes into vResults
                    ' as an Error, so it makes Validate return False.
                    vResults.Add(New clsValidateInfo(Me, "F8 Row First", String.Format(vWarningStr, "", F8_First.ToString("N0"), RetAIns2.FirstColumn.ToString("N0"), Me(enmRetCol.First)), ValidationResultType.Error))
                End If
                If F8_Second <> RetAIns2.SecondColumn Then
                    vWarningStr = "Total SHE Cess paid amount Rs.{1} (F8) is not equal to {3} SHE Cess Payable amount Rs.{2} (B1.21)+(B2.21)."
                    vResults.Add(New clsValidateInfo(Me, "F8 Row Second", String.Format(vWarningStr, "", F8_Second.ToString("N0"), RetAIns2.SecondColumn.ToString("N0"), Me(enmRetCol.Second)), ValidationResultType.Error))
                End If

                ' This test excludes only HalfYearly, unlike the Monthly tests above, so for
                ' Select or any other unit period the Third to Sixth F8 columns are also compared.
                If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    If F8_Third <> RetAIns2.ThirdColumn Then
                        vWarningStr = "Total SHE Cess paid amount Rs.{1} (F8) is not equal to {3} SHE Cess Payable amount Rs.{2} (B1.21)+(B2.21)."
                        vResults.Add(New clsValidateInfo(Me, "F8 Row Third", String.Format(vWarningStr, "", F8_Third.ToString("N0"), RetAIns2.ThirdColumn.ToString("N0"), Me(enmRetCol.Third)), ValidationResultType.Error))
                    End If
                    If F8_Fourth <> RetAIns2.FourthColumn Then
                        vWarningStr = "Total SHE Cess paid amount Rs.{1} (F8) is not equal to {3} SHE Cess Payable amount Rs.{2} (B1.21)+(B2.21)."
                        vResults.Add(New clsValidateInfo(Me, "F8 Row Fourth", String.Format(vWarningStr, "", F8_Fourth.ToString("N0"), RetAIns2.FourthColumn.ToString("N0"), Me(enmRetCol.Fourth)), ValidationResultType.Error))
                    End If
                    If F8_Fifth <> RetAIns2.FifthColumn Then
                        vWarningStr = "Total SHE Cess paid amount Rs.{1} (F8) is not equal to {3} SHE Cess Payable amount Rs.{2} (B1.21)+(B2.21)."
                        vResults.Add(New clsValidateInfo(Me, "F8 Row Fifth", String.Format(vWarningStr, "", F8_Fifth.ToString("N0"), RetAIns2.FifthColumn.ToString("N0"), Me(enmRetCol.Fifth)), ValidationResultType.Error))
                    End If
                    If F8_Sixth <> RetAIns2.SixthColumn Then
                        vWarningStr = "Total SHE Cess paid amount Rs.{1} (F8) is not equal to {3} SHE Cess Payable amount Rs.{2} (B1.21)+(B2.21)."
                        vResults.Add(New clsValidateInfo(Me, "F8 Row Sixth", String.Format(vWarningStr, "", F8_Sixth.ToString("N0"), RetAIns2.SixthColumn.ToString("N0"), Me(enmRetCol.Sixth)), ValidationResultType.Error))
                    End If

                End If

            End If

            ' The F8 total range check runs whether or not a payable total row is set.
            If F8_Total < 0 Then
                vResults.Add(New clsValidateInfo(Me, "F8 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(F8_Total) > 9999999999999.0 Then
                vResults.Add(New clsValidateInfo(Me, "F8 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' A return period still at Select is an error whatever the row values are.
            If (Me.ReturnPeriod = enmST_Return_Period.Select) Then
                vWarningStr = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                vResults.Add(New clsValidateInfo(Me, "Part I 3.2 ", vWarningStr, ValidationResultType.Error))
            End If
            ' Both lists are cleared first, so messages from an earlier run do not linger; items
            ' are added one at a time to the existing bound lists rather than replacing them.
            ' Clear throws if InitNew has not created the lists, and the Catch then reports it.
            Me.ErrorMessages.Clear()
            For Each VR As clsValidateInfo In vResults
                Me.ErrorMessages.Add(VR)
            Next
            Me.WarningMessages.Clear()
            For Each VR As clsValidateInfo In vWarning
                Me.WarningMessages.Add(VR)
            Next

            ' Only entries in vResults decide the result; entries in the warning list never make
            ' validation fail.
            Return vResults.Count <= 0
        Catch ex As Exception
            ' Any exception becomes a message box and a False result, and the message lists are
            ' not rebuilt in that case.
            MessageBox.Show("Validate F  " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Default property: Me(col) returns this label. The label is chosen by the unit period first,
    ''' then by the return period. Example: Monthly with October_March and Fourth gives "January"; a
    ''' non-Monthly return with April_September and Second gives "Jul-Sep".
    ''' </summary>
    Default Friend ReadOnly Property ColumnHeader(ByVal Col As enmRetCol) As String
        Get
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
                    ' When the return period is neither half, such as Select, each label names
                    ' both possible months, for example "Apr/Oct".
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
                ' Every unit period other than Monthly, including the initial Select, uses two
                ' quarter columns; Third to Sixth return empty strings.
                If Me.ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun"
                        Case enmRetCol.Second
                            Return "Jul-Sep"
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
                    ' With no half chosen, each quarter label names both possible quarters.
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
            ' Reached only when Col is none of the seven handled values, since each branch's
            ' Select covers First to Sixth and Total.
            Return "?"
        End Get
    End Property

    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' PropertyChanged is raised only on a real change, so assigning the current value
            ' sends no notification. A change here alters ColumnHeader labels, but no notification
            ' is raised for ColumnHeader.
            If Not (m_ReturnPeriod = value) Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Same change-only notification; switching to or from Monthly changes which columns
            ' Validate checks and which headers are blank.
            If Not (m_ReturnUnitPeriod = value) Then
                m_ReturnUnitPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnUnitPeriod"))
            End If

        End Set
    End Property



    ''' <summary>
    ''' Creates nothing; InitNew must be called before Validate so that the message lists exist.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Can be called more than once: each list is created only if it is Nothing, so existing
    ''' messages and any bindings to them are kept.
    ''' </summary>
    Public Sub InitNew()
        Try
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)
        Catch ex As Exception
            ' A failure is only shown to the user; the part may then be left without message
            ' lists.
            MessageBox.Show("InitNew PartF " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
