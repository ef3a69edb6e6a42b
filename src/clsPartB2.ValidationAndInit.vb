' Validates one Part B2 service record and sets up a new one. Validate first recalculates totals,
' then gathers errors and warnings into two local lists. These come from header checks, column
' range checks, per-row results from the advalorem (B2.15) and specific-rate (B2.16) lists, a
' duplicate-rate check, and a column-by-column match between B2.14 and the advalorem totals. The
' shared ErrorMessages and WarningMessages lists are replaced only at the end. The constructor
' creates empty lists, and InitNew adds one default row to each rate list, choosing the advalorem
' row by financial year and return period. ErrorMessageString reads whatever the last Validate
' left in ErrorMessages.
Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region "B2"
    ''' <summary>
    ''' Validate the record window
    ''' </summary>
    Friend Function Validate() As Boolean
        ' Any exception below goes to the outer Catch, which returns False. ErrorMessages and
        ' WarningMessages then keep what the previous run left, because they are only replaced at
        ' the very end.
        Try
            ' Findings are gathered here first so the bound message lists change only once, after
            ' every check has run; errQ decides the return value, and warnQ never does.
            Dim errQ As New List(Of clsValidateInfo)
            Dim warnQ As New List(Of clsValidateInfo)
            'Check Return period selected
            ReCalculate()
            ' ReCalculate runs first so every total read below reflects the current column values.
            ' A return period still at Select gives an error, but checking continues so all
            ' problems are reported in one pass.
            If Me.ReturnPeriod = enmST_Return_Period.Select Then
                Dim errMsg As String = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                errQ.Add(New clsValidateInfo(Me, "Part I 3.2 ", errMsg, ValidationResultType.Error))
            End If

            ' The thresholds compare with 1, not 0, so an amount such as 0.5 counts as zero here.
            ' A receiver with B2_1_Total 0.5 gets the warning, and a non-receiver with B2_14_Total
            ' 0.5 does not get the error.
            If Me.IsReceiver AndAlso Me.B2_1_Total < 1 Then ' Add Warning if B2.1 is zero
                Dim warn As String = "Warning: B2.1 Gross amount is zero." & Environment.NewLine &
                                     "Service: " & Me.ServiceName
                warnQ.Add(New clsValidateInfo(Me, "Part B2", String.Format(warn), ValidationResultType.Warning))
            ElseIf Not Me.IsReceiver AndAlso B2_14_Total >= 1 Then 'Add Error if Sec. 68(2) is 'no' and there is value in B2.14 Net Taxable Value amount (Service Receipts)
                Dim warn As String = "Please select 'Yes' in A 10.2 (A Service Receiver under Section 68(2)) if you want to fill Part B2. (Make Net Taxable Value amount row zero if you want to suppress this error and continue.)" & Environment.NewLine &
                                     "Service: " & Me.ServiceName
                errQ.Add(New clsValidateInfo(Me, "Part B2", String.Format(warn), ValidationResultType.Error))
            End If
            'If there is amount in any B2.12 column then specification is mandatory
            If Me.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' Half-yearly returns look only at the first two columns, so values in B2_12_Third
                ' to B2_12_Sixth are ignored there; every other unit period checks all six. A
                ' specification of Nothing or an empty string counts as missing.
                If (Me.B2_12_First >= 1 OrElse Me.B2_12_Second >= 1) AndAlso String.IsNullOrEmpty(Me.B12_Specification) Then
                    Dim err As String = "Please specify claimed deduction amount details in B2.12 as you have filled amount in B2.12 column(s)" & Environment.NewLine &
                                                                         "Service: " & Me.ServiceName
                    errQ.Add(New clsValidateInfo(Me, "Part B2", String.Format(err), ValidationResultType.Error))
                End If
            ElseIf (Me.B2_12_First >= 1 OrElse Me.B2_12_Second >= 1 OrElse Me.B2_12_Third >= 1 OrElse Me.B2_12_Fourth >= 1 OrElse
                Me.B2_12_Fifth >= 1 OrElse Me.B2_12_Sixth >= 1) AndAlso String.IsNullOrEmpty(Me.B12_Specification) Then
                Dim err As String = "Please specify claimed deduction amount details in B2.12 as you have filled amount in B2.12 column(s)" & Environment.NewLine &
                                                                     "Service: " & Me.ServiceName
                errQ.Add(New clsValidateInfo(Me, "Part B2", String.Format(err), ValidationResultType.Error))
            End If

            ' Each total gets at most one range error: a negative value first, otherwise the
            ' rounded value against thirteen nines. For example, 9999999999999.4 rounds down and
            ' passes, while 9999999999999.6 rounds to 10000000000000 and fails.
            If Me.B2_8_Total < 0 Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot be less than zero.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            ElseIf Math.Round(Me.B2_8_Total) > 9999999999999.0R Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot exceed 13 digits positive number.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            End If
            If Me.B2_13_Total < 0 Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot be less than zero.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            ElseIf Math.Round(Me.B2_13_Total) > 9999999999999.0R Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot exceed 13 digits positive number.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            End If

            If Me.B2_14_Total < 0 Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot be less than zero.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            ElseIf Math.Round(Me.B2_14_Total) > 9999999999999.0R Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot exceed 13 digits positive number.{0}Service : {1}", Environment.NewLine, Me.ServiceName), ValidationResultType.Error))
            End If

            ' Each advalorem row validates itself, and its findings are copied into this record's
            ' lists with a 1-based row number added to the front of Source. For index 1 and Source
            ' "Tax Rate", the copy reads "Row:2- B2.15 Tax Rate".
            For adv1 As Integer = 0 To Me.AdvaloremList.Count - 1
                Dim advRow As clsAdvalorem = Me.AdvaloremList(adv1)
                advRow.Validate()
                ' Both of the row's lists are scanned, and entries are routed by ResultType, not
                ' by the list that held them. An Error-typed entry in the row's WarningMessages
                ' still lands in errQ, and entries of any other type are skipped.
                For Each vInfo1 In advRow.ErrorMessages
                    If vInfo1.ResultType = ValidationResultType.Error Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.15 {1}", adv1 + 1, dupVInf1.Source)
                        errQ.Add(dupVInf1)
                    ElseIf vInfo1.ResultType = ValidationResultType.Warning Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.15 {1}", adv1 + 1, dupVInf1.Source)
                        warnQ.Add(dupVInf1)
                    End If
                Next
                For Each vInfo1 In advRow.WarningMessages
                    If vInfo1.ResultType = ValidationResultType.Error Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.15 {1}", adv1 + 1, dupVInf1.Source)
                        errQ.Add(dupVInf1)
                    ElseIf vInfo1.ResultType = ValidationResultType.Warning Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.15 {1}", adv1 + 1, dupVInf1.Source)
                        warnQ.Add(dupVInf1)
                    End If
                Next

                'Cess applicability by financial year
                Select Case Trim(Me.FinancialYear)
                    ' Trim lets a padded year string match. For the three years listed here, any
                    ' nonzero SBCessRate or KrishiKalyanRate on the row is an error; years not
                    ' listed in either Case add no cess finding.
                    Case "2012-2013", "2013-2014", "2014-2015"
                        If advRow.SBCessRate <> 0 Then
                            errQ.Add(New clsValidateInfo(Me, "B2.15 Advalorem Row", String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                        If advRow.KrishiKalyanRate <> 0 Then
                            errQ.Add(New clsValidateInfo(Me, "B2.15 Advalorem Row", String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                    ' For 2015-2016 a Swachh Bharat rate is refused for April-September, and a
                    ' Krishi Kalyan rate for any return period of that year.
                    Case "2015-2016"
                        If Me.ReturnPeriod = enmST_Return_Period.April_September Then
                            If advRow.SBCessRate <> 0 Then
                                errQ.Add(New clsValidateInfo(Me, "B2.15 Advalorem Row", String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                            End If
                        End If
                        If advRow.KrishiKalyanRate <> 0 Then
                            errQ.Add(New clsValidateInfo(Me, "B2.15 Advalorem Row", String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                End Select
            Next

            'Check for Inclusion of same combination of Tax Rate, Edu Cess Rate, SHEC Rate, SBC Rate and KKC Rate in multiple rows
            Try
                ' Rows are grouped on all five rates, and only groups with more than one member
                ' are kept. Each such group raises one error listing 1-based row numbers; rows at
                ' index 0 and 2 with equal rates give Source "Row:[1, 3] - B2.15 Advalorem Rate
                ' List".
                Dim qryMultiple = From c In Me.AdvaloremList
                            Group By c.TaxRate, c.EduCessRate, c.SHECessRate, c.SBCessRate, c.KrishiKalyanRate Into Group
                            Where Group.Count > 1
                            Select Group
                If qryMultiple.Any Then
                    Dim rows As String = ""
                    For Each yGrp In qryMultiple
                        ' rows is reset for each group, so one group's numbers never carry into
                        ' the next group's message.
                        rows = ""
                        For Each yRow In yGrp
                            If rows <> "" Then rows &= ", "
                            ' IndexOf gives the row's position in the list itself, and the &
                            ' operator appends the resulting integer as text.
                            rows &= (AdvaloremList.IndexOf(yRow) + 1)
                        Next
                        Dim errMsg As String = "Multiple entries with same combination of Tax Rate, Edu Cess Rate, SHEC Rate, SBC Rate and KKC Rate are not allowed. Please combine into single row."
                        ' Unlike the other findings, this one is built without passing the record,
                        ' so only ResultType, Message and Source are set on it.
                        Dim errInfo = New clsValidateInfo With {.ResultType = ValidationResultType.Error, .Message = errMsg}
                        errInfo.Source = String.Format("Row:[{0}] - B2.15 {1}", rows, "Advalorem Rate List")
                        errQ.Add(errInfo)
                    Next
                End If
            Catch ex As Exception
                ' A failure in the duplicate check is shown only when a debugger is attached and
                ' is otherwise ignored; validation then continues with the column comparisons.
                If Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "B2Adv Multiple entries with same combination ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
                End If
            End Try
            ' AdvaloremReCalculate refreshes AdvaloremValueHolder before its amounts are read, so
            ' each B2.14 column is compared against totals from the current rows. Each unequal
            ' column gives its own error, and the message includes the record's indexer value for
            ' that column.
            Call AdvaloremReCalculate()
            If Me.B2_14_First <> AdvaloremValueHolder.AmountFirst Then
                'B2.14 First rupees =B1.15 first rupees
                errQ.Add(New clsValidateInfo(Me, "Advalorem First Col", String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).", B2_14_First, Me(enmRetCol.First), AdvaloremValueHolder.AmountFirst), ValidationResultType.Error))
            End If

            If Me.B2_14_Second <> AdvaloremValueHolder.AmountSecond Then
                'B2.14 Adv Second rupees  =B1.15 Adv Second rupees 
                errQ.Add(New clsValidateInfo(Me, "Advalorem Second Col", String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).", B2_14_Second, Me(enmRetCol.Second), AdvaloremValueHolder.AmountSecond), ValidationResultType.Error))
            End If
            ' Half-yearly returns compare only the first two columns, matching the B2.12 rule
            ' above; any other unit period also compares columns three to six.
            If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                If Me.B2_14_Third <> AdvaloremValueHolder.AmountThird Then
                    'B2.14 Adv Third rupees  =B1.15 Adv Third rupees 
                    errQ.Add(New clsValidateInfo(Me, "Advalorem Third Col", String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).", B2_14_Third, Me(enmRetCol.Third), AdvaloremValueHolder.AmountThird), ValidationResultType.Error))
                End If
                If Me.B2_14_Fourth <> AdvaloremValueHolder.AmountFourth Then
                    'B2.14 Adv Fourth rupees  =B1.15 Adv Fourth rupees 
                    errQ.Add(New clsValidateInfo(Me, "Advalorem Fourth Col", String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).", B2_14_Fourth, Me(enmRetCol.Fourth), AdvaloremValueHolder.AmountFourth), ValidationResultType.Error))
                End If
                If Me.B2_14_Fifth <> AdvaloremValueHolder.AmountFifth Then
                    'B2.14 Adv Fifth rupees  =B1.15 Adv Fifth rupees 
                    errQ.Add(New clsValidateInfo(Me, "Advalorem Fifth Col", String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).", B2_14_Fifth, Me(enmRetCol.Fifth), AdvaloremValueHolder.AmountFifth), ValidationResultType.Error))
                End If
                If Me.B2_14_Sixth <> AdvaloremValueHolder.AmountSixth Then
                    'B2.14 Adv Sixth rupees  =B1.15 Adv Sixth rupees 
                    errQ.Add(New clsValidateInfo(Me, "Advalorem Sixth Col", String.Format("Net Taxable value Rs.{0} (B1.14) of {1} should be equal to Service Tax Rate-wise break up of Net Taxable Value Rs.{2} (B1.15).", B2_14_Sixth, Me(enmRetCol.Sixth), AdvaloremValueHolder.AmountSixth), ValidationResultType.Error))
                End If
            End If


            ' Specific-rate rows follow the advalorem pattern: each row validates itself. Error-
            ' or Warning-typed entries from either of its lists are copied with a "Row:n- B2.16"
            ' prefix, where n is 1-based.
            For spec1 As Integer = 0 To Me.SpecificList.Count - 1
                Dim specif As clsSpecific = Me.SpecificList(spec1)
                specif.Validate()
                For Each vInfo1 In specif.ErrorMessages
                    If vInfo1.ResultType = ValidationResultType.Error Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.16 {1}", spec1 + 1, dupVInf1.Source)
                        errQ.Add(dupVInf1)
                    ElseIf vInfo1.ResultType = ValidationResultType.Warning Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.16 {1}", spec1 + 1, dupVInf1.Source)
                        warnQ.Add(dupVInf1)
                    End If
                Next
                For Each vInfo1 In specif.WarningMessages
                    If vInfo1.ResultType = ValidationResultType.Error Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.16 {1}", spec1 + 1, dupVInf1.Source)
                        errQ.Add(dupVInf1)
                    ElseIf vInfo1.ResultType = ValidationResultType.Warning Then
                        Dim dupVInf1 = vInfo1.Copy()
                        dupVInf1.Source = String.Format("Row:{0}- B2.16 {1}", spec1 + 1, dupVInf1.Source)
                        warnQ.Add(dupVInf1)
                    End If
                Next

                'Cess applicability by financial year
                Select Case Trim(Me.FinancialYear)
                    ' The cess rules repeat those for advalorem rows but read SpcSBCessRate and
                    ' SpcKrishiKalyanCessRate.
                    Case "2012-2013", "2013-2014", "2014-2015"
                        If specif.SpcSBCessRate <> 0 Then
                            errQ.Add(New clsValidateInfo(Me, "B2.16 Specific Rate Row", String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                        If specif.SpcKrishiKalyanCessRate <> 0 Then
                            errQ.Add(New clsValidateInfo(Me, "B2.16 Specific Rate Row", String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                    Case "2015-2016"
                        If Me.ReturnPeriod = enmST_Return_Period.April_September Then
                            If specif.SpcSBCessRate <> 0 Then
                                errQ.Add(New clsValidateInfo(Me, "B2.16 Specific Rate Row", String.Format("Swachh Bharat Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                            End If
                        End If
                        If specif.SpcKrishiKalyanCessRate <> 0 Then
                            errQ.Add(New clsValidateInfo(Me, "B2.16 Specific Rate Row", String.Format("Krishi Kalyan Cess may not be applicable to Financial Year {2}.{0}Service : {1}", Environment.NewLine, Me.ServiceName, Me.FinancialYear), ValidationResultType.Error))
                        End If
                End Select

            Next

            ' These two range checks use the same bounds as the earlier ones, but their messages
            ' do not include the service name.
            If Me.B2_17_Total < 0 Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(Me.B2_17_Total) > 9999999999999.0R Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If Me.B2_19_Total < 0 Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(Me.B2_19_Total) > 9999999999999.0R Then
                errQ.Add(New clsValidateInfo(Me, "Part B2 Column", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' The existing lists are cleared and refilled rather than replaced with new ones, so
            ' anything bound to them stays attached and sees one reset followed by one add per
            ' finding.
            ErrorMessages.Clear()
            For Each it In errQ
                ErrorMessages.Add(it)
            Next

            WarningMessages.Clear()
            For Each it In warnQ
                WarningMessages.Add(it)
            Next

            ' True means there are no errors; warnings alone never make the record invalid.
            Return errQ.Count <= 0
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Validate B2 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' Without a debugger only the exception message is shown; either way the record is
                ' reported as invalid.
                MessageBox.Show("Validate B2 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Joins the Message of every Error-typed entry in ErrorMessages, each followed by a newline,
    ''' so errors "A" and "B" give "A", newline, "B", newline. With no errors, as on a newly
    ''' constructed record, the result is an empty string.
    ''' </summary>
    Public ReadOnly Property ErrorMessageString As String
        Get
            Dim sMessage As String = String.Empty
            For Each vInfo1 In Me.ErrorMessages
                If vInfo1.ResultType = ValidationResultType.Error Then
                    sMessage &= String.Format("{0}{1}", vInfo1.Message, Environment.NewLine)
                End If
            Next
            Return sMessage
        End Get
    End Property

    ''' <summary>
    ''' Rows are only added, never cleared. Calling this twice leaves two default advalorem rows
    ''' with identical rates, which Validate reports as a duplicate combination.
    ''' </summary>
    Public Sub InitNew()
        Try
            ' These Nothing checks recreate a list only if it was set to Nothing after
            ' construction, since the constructor already creates all four.
            If Me.ErrorMessages Is Nothing Then Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            If Me.WarningMessages Is Nothing Then Me.WarningMessages = New BindingList(Of clsValidateInfo)
            If Me.AdvaloremList Is Nothing Then Me.AdvaloremList = New BindingList(Of clsAdvalorem)
            ' FinancialYear is compared exactly here, without the Trim used in Validate, so a
            ' padded year string takes the final Else branch.
            If Me.FinancialYear = "2015-2016" Then
                ' In this year only the October_March period seeds a nonzero SBCessRate (0.5). Any
                ' other period, Select included, seeds both cess rates as 0, which also passes
                ' Validate's April_September rule for this year.
                If Me.ReturnPeriod = enmST_Return_Period.October_March Then
                    Me.AdvaloremList.Add(New clsAdvalorem(12 + 2, 0, 0) With {.SBCessRate = CDec(0.5), .KrishiKalyanRate = 0})
                Else
                    Me.AdvaloremList.Add(New clsAdvalorem(12 + 2, 0, 0) With {.SBCessRate = 0, .KrishiKalyanRate = 0})
                End If
            ElseIf Me.FinancialYear = "2016-2017" Then
                ' Both branches seed the same rates, so the return period does not change the
                ' default row for this year.
                If Me.ReturnPeriod = enmST_Return_Period.October_March Then
                    Me.AdvaloremList.Add(New clsAdvalorem(12 + 2, 0, 0) With {.SBCessRate = 0.5, .KrishiKalyanRate = 0.5})
                Else
                    Me.AdvaloremList.Add(New clsAdvalorem(12 + 2, 0, 0) With {.SBCessRate = 0.5, .KrishiKalyanRate = 0.5})
                End If
            Else
                ' Any other year, including an empty string, gets a row built with different
                ' constructor arguments and both cess rates at 0, so it passes Validate's cess
                ' checks.
                Me.AdvaloremList.Add(New clsAdvalorem(12, 2, 1) With {.SBCessRate = 0, .KrishiKalyanRate = 0})
            End If
            If Me.SpecificList Is Nothing Then Me.SpecificList = New BindingList(Of clsSpecific)
            ' One specific row with every rate at zero is added whatever the year.
            Me.SpecificList.Add(New clsSpecific With {.SpcTaxRate = 0, .SpcEduCessRate = 0, .SpcCHECessRate = 0, .SpcSBCessRate = 0, .SpcKrishiKalyanCessRate = 0})
        Catch ex As Exception
            ' An exception is shown in a message box and swallowed, so a failure partway through
            ' can leave the lists only partly seeded.
            MessageBox.Show("InitNew PartB2 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The constructor sets ReturnUnitPeriod to Monthly, so a new record takes the six-column path
    ''' in the B2.12 and B2.14 checks until the period changes. The message lists also start empty,
    ''' so ErrorMessageString returns an empty string.
    ''' </summary>
    Sub New()
        Try
            Me.AdvaloremList = New BindingList(Of clsAdvalorem) 'To avoid null exception in case of null object.
            Me.SpecificList = New BindingList(Of clsSpecific)
            Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly
            Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            Me.WarningMessages = New BindingList(Of clsValidateInfo)
        Catch ex As Exception
            MessageBox.Show("New PartB2 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Public option flags; only m_UseAdvaloremPercentInReverseChargeCalculation starts True, and
    ''' the other three start False.
    ''' </summary>
    Public m_AutoCalcReverseCharge As Boolean = False
    Public m_AutoCalcAbatement As Boolean = False
    Public m_UseAdvaloremPercentInReverseChargeCalculation As Boolean = True
    Public m_IsProviderPartialReverseCharge As Boolean = False

    ''' <summary>
    ''' Both holders are created with each instance. Being public fields, they stay non-Nothing
    ''' unless something outside reassigns them.
    ''' </summary>
    Public m_AdvaloremCalculator As New clsAdvaloremValueHolder
    Public m_SpecificRateValueHolder As New clsSpecificRateValueHolder

    ''' <summary>
    ''' The field starts as an empty string, which String.IsNullOrEmpty treats the same as Nothing.
    ''' </summary>
    Private m_B12_Specification As String = ""
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select

#End Region

End Class
