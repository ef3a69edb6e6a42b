' Validates the Part B1 data of a return and seeds a new instance with default rate rows. Validate
' first calls ReCalculate. It then checks the return period, the provider flag, the B1.12
' specification and the bounds of several totals. Next it validates every B1.15 (AdvaloremList)
' and B1.16 (SpecificList) row, copying each row's messages with a row-number prefix, and compares
' the B1.14 columns with the rate-wise amounts. The collected errors and warnings replace
' ErrorMessages and WarningMessages, which ErrorMessageString reads. New only creates empty lists;
' InitNew then adds one default row to each list, so a fresh return is built with New followed by
' a single InitNew.
Imports System.ComponentModel


Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Returns True only when no error was collected; warnings never affect the result. Errors and
    ''' warnings go into local lists and are copied into ErrorMessages and WarningMessages only at
    ''' the end, so an exception part-way leaves the previous messages untouched.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            ' Every message built here directly is an Error. lvWarningList is filled only by the
            ' zero-amount provider check and by row messages whose ResultType is Warning.
            Dim lvValidateList As New List(Of clsValidateInfo)
            Dim lvWarningList As New List(Of clsValidateInfo)

            ' Runs before any B1 total is read below, so every later comparison sees values from
            ' this recalculation.
            Me.ReCalculate()

            Dim lvCurrentInfo As clsValidateInfo
            ' The period check only adds an error and does not stop validation, so the remaining
            ' checks still run and add their own messages.
            If Me.ReturnPeriod = enmST_Return_Period.Select Then
                Dim msg = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                lvValidateList.Add(New clsValidateInfo(Me, "Part I 3.2 ", msg, ValidationResultType.Error))
            End If

            ' A provider whose B1_1_Total is below 1 gets only a warning, and validation still
            ' succeeds. Because of the ElseIf, the non-provider check below runs only when
            ' IsProvider is False.
            If Me.IsProvider AndAlso Me.B1_1_Total < 1 Then
                Dim msg = String.Concat("Warning: B1.1 Gross amount is zero.", Environment.NewLine,
                                 "Service: ", Me.ServiceName)
                lvWarningList.Add(New clsValidateInfo(Me, "Part B1", String.Format(msg), ValidationResultType.Warning))
            ElseIf Not Me.IsProvider AndAlso Me.B1_14_Total >= 1 Then
                Dim msg = String.Concat("Please select 'Yes' in A 10.1 (A Service Provider under Section 68(1)) if you want to fill Part B1. (Make Net Taxable Value amount row zero if you want to suppress this error and continue.)", Environment.NewLine, "Service: ", Me.ServiceName)
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1", String.Format(msg), ValidationResultType.Error))
            End If

            ' For half-yearly returns only the First and Second B1.12 columns count. Any other
            ' unit period checks all six columns. In both cases an amount of at least 1 with a
            ' null or empty B12_Specification is an error.
            If Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                If (Me.B1_12_First >= 1 OrElse Me.B1_12_Second >= 1) AndAlso
                    String.IsNullOrEmpty(Me.B12_Specification) Then
                    Dim msg = String.Concat("Please specify claimed deduction amount details in B1.12 as you have filled amount in B1.12 column(s)", Environment.NewLine,
                                 "Service: ", Me.ServiceName)
                    lvValidateList.Add(New clsValidateInfo(Me, "Part B1", String.Format(msg), ValidationResultType.Error))
                End If
            ElseIf (Me.B1_12_First >= 1 OrElse Me.B1_12_Second >= 1 OrElse Me.B1_12_Third >= 1 OrElse
                Me.B1_12_Fourth >= 1 OrElse Me.B1_12_Fifth >= 1 OrElse Me.B1_12_Sixth >= 1) AndAlso
                    String.IsNullOrEmpty(Me.B12_Specification) Then
                Dim msg = String.Concat("Please specify claimed deduction amount details in B1.12 as you have filled amount in B1.12 column(s)", Environment.NewLine,
                             "Service: ", Me.ServiceName)
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1", String.Format(msg), ValidationResultType.Error))
            End If

            ' A negative total is rejected. Otherwise the total is rounded before the 13-digit
            ' limit is tested: 9999999999999.4 rounds down and passes, while 9999999999999.5
            ' rounds to even (10000000000000) and fails.
            If Me.B1_7_Total < 0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot be less than zero.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            ElseIf Math.Round(Me.B1_7_Total) > 9999999999999.0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot exceed 13 digits positive number.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            End If

            ' Same bounds rule for B1_13_Total, with the same source label and message text as the
            ' B1_7 check, so only the order of the entries tells them apart.
            If Me.B1_13_Total < 0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot be less than zero.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            ElseIf Math.Round(Me.B1_13_Total) > 9999999999999.0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot exceed 13 digits positive number.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            End If

            ' Same bounds rule for B1_14_Total, the total that the non-provider check above also
            ' tests.
            If Me.B1_14_Total < 0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot be less than zero.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            ElseIf Math.Round(Me.B1_14_Total) > 9999999999999.0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot exceed 13 digits positive number.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            End If


            ' An index loop rather than For Each is used because the zero-based index is needed
            ' for the 1-based row number in each copied message's Source.
            For indexToIterate As Integer = 0 To Me.AdvaloremList.Count - 1
                Dim ithAdvalorem = Me.AdvaloremList(indexToIterate)

                ' Each row runs its own validation before its lists are read, so the messages
                ' copied below reflect the row's current values.
                ithAdvalorem.Validate()

                ' Each message is routed by its own ResultType, not by the list it came from. The
                ' original is never changed: a copy gets the prefixed Source, e.g. first row,
                ' Source "Tax Rate" becomes "Row:1- B1.15 Tax Rate". Items that are neither Error
                ' nor Warning are dropped.
                For Each lvCurrentInfo In ithAdvalorem.ErrorMessages
                    If lvCurrentInfo.ResultType = ValidationResultType.Error Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.15 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvValidateList.Add(lvNewInfo)
                    ElseIf lvCurrentInfo.ResultType = ValidationResultType.Warning Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.15 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvWarningList.Add(lvNewInfo)
                    End If
                Next

                ' The row's WarningMessages are scanned with the same routing, so an Error-typed
                ' item in a warning list still fails validation.
                For Each lvCurrentInfo In ithAdvalorem.WarningMessages
                    If lvCurrentInfo.ResultType = ValidationResultType.Error Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.15 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvValidateList.Add(lvNewInfo)
                    ElseIf lvCurrentInfo.ResultType = ValidationResultType.Warning Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.15 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvWarningList.Add(lvNewInfo)
                    End If
                Next

                ' Trim lets a FinancialYear with surrounding spaces match a Case label. A year
                ' that matches none of the labels adds no cess-rate errors.
                Select Case Trim(Me.FinancialYear)
                    Case "2012-2013", "2013-2014", "2014-2015"
                        ' For the three years in this Case group, any non-zero SBCessRate or
                        ' KrishiKalyanRate on a row is an error.
                        If ithAdvalorem.SBCessRate <> 0 Then
                            lvValidateList.Add(New clsValidateInfo(Me, "B1.15 Advalorem Row",
                               String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If

                        If ithAdvalorem.KrishiKalyanRate <> 0 Then
                            lvValidateList.Add(New clsValidateInfo(Me, "B1.15 Advalorem Row",
                               String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                    ' For this year a non-zero SBCessRate is an error only when ReturnPeriod is
                    ' April_September. A non-zero KrishiKalyanRate is an error for every period.
                    Case "2015-2016"
                        If Me.ReturnPeriod = enmST_Return_Period.April_September Then
                            If ithAdvalorem.SBCessRate <> 0 Then
                                lvValidateList.Add(New clsValidateInfo(Me, "B1.15 Advalorem Row",
                                                               String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                            End If
                        End If

                        If ithAdvalorem.KrishiKalyanRate <> 0 Then
                            lvValidateList.Add(New clsValidateInfo(Me, "B1.15 Advalorem Row",
                                                               String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                End Select
            Next

            Try
                ' Rows are grouped by an anonymous key of all five rates. Because every member is
                ' marked Key, two rows fall in the same group exactly when all five rates are
                ' equal. Only groups with more than one row are kept.
                Dim lvDuplicates = From cAdvalorem In Me.AdvaloremList
                                    Group cAdvalorem By lvKey = New With {Key cAdvalorem.TaxRate,
                                                                          Key cAdvalorem.EduCessRate,
                                                                          Key cAdvalorem.SHECessRate,
                                                                          Key cAdvalorem.SBCessRate,
                                                                          Key cAdvalorem.KrishiKalyanRate} Into lvGroup = Group
                                    Where lvGroup.Count > 1 Select lvGroup

                ' Each group of matching rows adds one error. For example, rows 2 and 5 sharing
                ' all five rates give the Source "Row:[2, 5] - B1.15 Advalorem Rate List".
                If lvDuplicates.Any Then
                    For Each iAdvaloremGroup In lvDuplicates
                        Dim RowNumbers As String = ""
                        For Each iAdvalorem In iAdvaloremGroup
                            If RowNumbers <> "" Then RowNumbers &= ", "
                            ' IndexOf gives the zero-based position, so one is added. The &
                            ' operator turns the integer into text as it is appended to the
                            ' comma-separated list.
                            RowNumbers &= Me.AdvaloremList.IndexOf(iAdvalorem) + 1
                        Next
                        Dim vpInfo As New clsValidateInfo
                        vpInfo.ResultType = ValidationResultType.Error
                        vpInfo.Message = "Multiple entries with same combination of Tax Rate, Edu Cess Rate, SHEC Rate, SBC Rate and KKC Rate are not allowed. Please combine into single row."
                        lvCurrentInfo = vpInfo
                        ' This entry is built with the parameterless constructor, so unlike the
                        ' other errors no owner object is passed. Only ResultType, Message and
                        ' Source are set.
                        lvCurrentInfo.Source = String.Format("Row:[{0}] - B1.15 {1}", RowNumbers, "Advalorem Rate List")
                        lvValidateList.Add(lvCurrentInfo)
                    Next
                End If

            Catch ex As Exception
                ' An exception in the duplicate check is shown only when a debugger is attached.
                ' Otherwise it is ignored and validation goes on to the column comparisons without
                ' the duplicate errors.
                If Debugger.IsAttached Then
                    System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "B1Adv Multiple entries with same combination ", ex.Message, ex.StackTrace),
                                                             "Dortaza easy to e-file ST3",
                                                             Windows.Forms.MessageBoxButtons.OKCancel,
                                                             Windows.Forms.MessageBoxIcon.Error)
                End If
            End Try

            ' Called right before the AdvaloremValueHolder amounts are compared with the B1_14
            ' columns, so the comparison uses amounts from this call.
            Me.AdvaloremReCalculate()

            ' Exact inequality is used, so any difference fails, even a fraction. The message
            ' places the two amounts around the value the default indexer returns for that column.
            If Me.B1_14_First <> Me.AdvaloremValueHolder.AmountFirst Then
                lvValidateList.Add(New clsValidateInfo(Me, "Advalorem First Col",
                               String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).",
                                    Me.B1_14_First, Me(enmRetCol.First), Me.AdvaloremValueHolder.AmountFirst),
                               ValidationResultType.Error))
            End If

            If Me.B1_14_Second <> Me.AdvaloremValueHolder.AmountSecond Then
                lvValidateList.Add(New clsValidateInfo(Me, "Advalorem Second Col",
                               String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).",
                                    Me.B1_14_Second, Me(enmRetCol.Second), Me.AdvaloremValueHolder.AmountSecond),
                               ValidationResultType.Error))
            End If

            ' Half-yearly returns compare only the First and Second columns. Every other unit
            ' period, including the Monthly default set in New, also compares the Third to Sixth
            ' columns.
            If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                If Me.B1_14_Third <> Me.AdvaloremValueHolder.AmountThird Then
                    lvValidateList.Add(New clsValidateInfo(Me, "Advalorem Third Col",
                                   String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).",
                                        Me.B1_14_Third, Me(enmRetCol.Third), Me.AdvaloremValueHolder.AmountThird),
                                   ValidationResultType.Error))
                End If

                If Me.B1_14_Fourth <> Me.AdvaloremValueHolder.AmountFourth Then
                    lvValidateList.Add(New clsValidateInfo(Me, "Advalorem Fourth Col",
                                   String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).",
                                        Me.B1_14_Fourth, Me(enmRetCol.Fourth), Me.AdvaloremValueHolder.AmountFourth),
                                   ValidationResultType.Error))
                End If

                If Me.B1_14_Fifth <> Me.AdvaloremValueHolder.AmountFifth Then
                    lvValidateList.Add(New clsValidateInfo(Me, "Advalorem Fifth Col",
                                   String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).",
                                        Me.B1_14_Fifth, Me(enmRetCol.Fifth), Me.AdvaloremValueHolder.AmountFifth),
                                   ValidationResultType.Error))
                End If

                If Me.B1_14_Sixth <> Me.AdvaloremValueHolder.AmountSixth Then
                    lvValidateList.Add(New clsValidateInfo(Me, "Advalorem Sixth Col",
                                   String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).",
                                        Me.B1_14_Sixth, Me(enmRetCol.Sixth), Me.AdvaloremValueHolder.AmountSixth),
                                   ValidationResultType.Error))
                End If
            End If

            ' Specific-rate rows get the same validation, message copying and row numbering as the
            ' ad valorem rows, with "B1.16" in the Source prefix. No duplicate-combination check
            ' is made for this list.
            For indexToIterate As Integer = 0 To Me.SpecificList.Count - 1
                Dim ithSpecific = Me.SpecificList(indexToIterate)

                ithSpecific.Validate()
                For Each lvCurrentInfo In ithSpecific.ErrorMessages
                    If lvCurrentInfo.ResultType = ValidationResultType.Error Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.16 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvValidateList.Add(lvNewInfo)
                    ElseIf lvCurrentInfo.ResultType = ValidationResultType.Warning Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.16 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvWarningList.Add(lvNewInfo)
                    End If
                Next

                For Each lvCurrentInfo In ithSpecific.WarningMessages
                    If lvCurrentInfo.ResultType = ValidationResultType.Error Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.16 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvValidateList.Add(lvNewInfo)
                    ElseIf lvCurrentInfo.ResultType = ValidationResultType.Warning Then
                        Dim lvNewInfo = lvCurrentInfo.Copy
                        lvNewInfo.Source = String.Format("Row:{0}- B1.16 {1}", indexToIterate + 1, lvNewInfo.Source)
                        lvWarningList.Add(lvNewInfo)
                    End If
                Next

                ' Uses the same year rules as the ad valorem loop, applied to SpcSBCessRate and
                ' SpcKrishiKalyanCessRate.
                Select Case Trim(Me.FinancialYear)
                    Case "2012-2013", "2013-2014", "2014-2015"
                        If ithSpecific.SpcSBCessRate <> 0 Then
                            lvValidateList.Add(New clsValidateInfo(Me, "B1.16 Specific Rate Row",
                               String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If

                        If ithSpecific.SpcKrishiKalyanCessRate <> 0 Then
                            lvValidateList.Add(New clsValidateInfo(Me, "B1.16 Specific Rate Row",
                               String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                    Case "2015-2016"
                        If ReturnPeriod = enmST_Return_Period.April_September Then
                            If ithSpecific.SpcSBCessRate <> 0 Then
                                lvValidateList.Add(New clsValidateInfo(Me, "B1.16 Specific Rate Row",
                                                       String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, ServiceName, FinancialYear), ValidationResultType.Error))
                            End If
                        End If

                        If ithSpecific.SpcKrishiKalyanCessRate <> 0 Then
                            lvValidateList.Add(New clsValidateInfo(Me, "B1.16 Specific Rate Row",
                                                   String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, ServiceName, FinancialYear), ValidationResultType.Error))
                        End If
                End Select
            Next

            ' Same bounds rule as the earlier totals, but these two messages carry no service
            ' name.
            If Me.B1_17_Total < 0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(Me.B1_17_Total) > 9999999999999.0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            If Me.B1_19_Total < 0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(Me.B1_19_Total) > 9999999999999.0 Then
                lvValidateList.Add(New clsValidateInfo(Me, "Part B1 Column",
                               String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' The existing collections are cleared and refilled instead of being replaced.
            ' Anything bound to these BindingList instances is notified of the change and keeps
            ' its reference.
            Me.ErrorMessages.Clear()
            For Each lvErr In lvValidateList
                Me.ErrorMessages.Add(lvErr)
            Next

            Me.WarningMessages.Clear()
            For Each lvWarn In lvWarningList
                Me.WarningMessages.Add(lvWarn)
            Next

            ' Only the error count decides the result. A run with warnings and no errors returns
            ' True.
            Return lvValidateList.Count <= 0
        Catch ex As Exception
            MessageBox.Show("Validate B1 " & ex.Message)
            ' In a Boolean function, Nothing converts to False, so a run that throws reports as
            ' failed and leaves the previous messages in place.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Joins the Message of each Error-type entry in ErrorMessages, each followed by a newline.
    ''' Entries of other types are skipped, and an empty list gives an empty string.
    ''' </summary>
    Public ReadOnly Property ErrorMessageString As String
        Get
            Dim lvMessages As String = String.Empty
            For Each iMsg In Me.ErrorMessages
                If iMsg.ResultType = ValidationResultType.Error Then
                    lvMessages &= String.Format("{0}{1}", iMsg.Message, Environment.NewLine)
                End If
            Next
            Return lvMessages
        End Get
    End Property

    ''' <summary>
    ''' Adds one default ad valorem row and one specific row to whatever the lists already hold. It
    ''' appends rather than replaces, so a second call adds rows with identical rates, which
    ''' Validate then reports as duplicates.
    ''' </summary>
    Public Sub InitNew()
        Try
            ' Each collection is created only if it is Nothing, so InitNew also works on an
            ' instance whose lists were never created or were set to Nothing.
            If Me.ErrorMessages Is Nothing Then Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            If Me.WarningMessages Is Nothing Then Me.WarningMessages = New BindingList(Of clsValidateInfo)
            If Me.AdvaloremList Is Nothing Then Me.AdvaloremList = New BindingList(Of clsAdvalorem)

            ' The default row depends on FinancialYear and ReturnPeriod. FinancialYear is compared
            ' without trimming here, unlike in Validate, so a value with spaces falls through to
            ' the final Else row.
            If Me.FinancialYear = "2015-2016" Then
                If Me.ReturnPeriod = enmST_Return_Period.October_March Then
                    With Me.AdvaloremList
                        ' In this year the two ReturnPeriod branches differ only in SBCessRate:
                        ' 0.5 for October_March, 0.0 otherwise. That matches Validate, which
                        ' accepts a non-zero SBCessRate for this year except in April_September.
                        Dim lvAdv As New clsAdvalorem(14, 0, 0, 0, 0, 0, 0, 0, 0)
                        lvAdv.SBCessRate = 0.5
                        lvAdv.KrishiKalyanRate = 0.0
                        .Add(lvAdv)
                    End With
                Else
                    With Me.AdvaloremList
                        Dim lvAdv As New clsAdvalorem(14, 0, 0, 0, 0, 0, 0, 0, 0)
                        lvAdv.SBCessRate = 0.0
                        lvAdv.KrishiKalyanRate = 0.0
                        .Add(lvAdv)
                    End With
                End If
            ElseIf Me.FinancialYear = "2016-2017" Then
                ' For this year both ReturnPeriod branches create the same row, with SBCessRate
                ' and KrishiKalyanRate both 0.5.
                If Me.ReturnPeriod = enmST_Return_Period.October_March Then
                    With Me.AdvaloremList
                        Dim lvAdv As New clsAdvalorem(14, 0, 0, 0, 0, 0, 0, 0, 0)
                        lvAdv.SBCessRate = 0.5
                        lvAdv.KrishiKalyanRate = 0.5
                        .Add(lvAdv)
                    End With
                Else
                    With Me.AdvaloremList
                        Dim lvAdv As New clsAdvalorem(14, 0, 0, 0, 0, 0, 0, 0, 0)
                        lvAdv.SBCessRate = 0.5
                        lvAdv.KrishiKalyanRate = 0.5
                        .Add(lvAdv)
                    End With
                End If
            Else
                ' Any other year gets a row built with different first three constructor values
                ' and both cess rates at zero. That satisfies Validate's cess checks for the
                ' earlier years.
                With Me.AdvaloremList
                    Dim lvAdv As New clsAdvalorem(12, 2, 1, 0, 0, 0, 0, 0, 0)
                    lvAdv.SBCessRate = 0.0
                    lvAdv.KrishiKalyanRate = 0.0
                    .Add(lvAdv)
                End With
            End If

            ' The specific row has every rate set to zero, so it never triggers Validate's
            ' cess-rate errors.
            If Me.SpecificList Is Nothing Then Me.SpecificList = New BindingList(Of clsSpecific)
            With Me.SpecificList
                Dim lvspc As New clsSpecific
                lvspc.SpcTaxRate = 0.0
                lvspc.SpcEduCessRate = 0.0
                lvspc.SpcCHECessRate = 0.0
                lvspc.SpcSBCessRate = 0.0
                lvspc.SpcKrishiKalyanCessRate = 0.0
                .Add(lvspc)
            End With

        Catch ex As Exception
            ' A failure here is only shown in a message box and is not rethrown, so the caller
            ' continues with whatever rows were added before the exception.
            MessageBox.Show("InitNew PartB1 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates every collection empty and sets ReturnUnitPeriod to Monthly. No default rows are
    ''' added here; that is left to InitNew.
    ''' </summary>
    Public Sub New()
        Try
            ' Monthly is not HalfYearly, so by default Validate checks all six B1.12 and B1.14
            ' columns.
            Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly
            Me.AdvaloremList = New BindingList(Of clsAdvalorem)
            Me.SpecificList = New BindingList(Of clsSpecific)

            ' Both message collections exist from construction, so Validate and ErrorMessageString
            ' can clear or read them before InitNew has run.
            Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            Me.WarningMessages = New BindingList(Of clsValidateInfo)
        Catch ex As Exception
            MessageBox.Show("New PartB1 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
