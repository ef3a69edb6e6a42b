' Turns credit amounts held in Double properties of clsPartI32, plus one free-text detail, into
' row arrays of V5.T_GENERAL_DATA_TWO and V5.T_GENERAL_DATA_SPEC. Four builders each read one
' property group (I3_2_3, I3_2_4, I3_2_5, I3_2_6) and take their layout from the shared field
' m_ReturnUnitPeriod: six rows from AprOct to SepMar when it is Monthly, otherwise two rows,
' AprOct and JulJan. Amounts become whole-number text through the "F0" format. A fifth builder
' emits one AprOct row carrying the trimmed detail text. Every builder catches its own exceptions,
' shows a message box and returns the rows it had already added instead of rethrowing.
Imports System.ComponentModel

Partial Public Class clsPartI32
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' This text is exported trimmed as the single row of V5_getTakenSpecifys; a new part starts
    ''' with "".
    ''' </summary>
    Public Property OtherCreditTakenDetails As String = ""
    ''' <summary>
    ''' I3_2_3 amounts are read by V5_getDirectInputServices, and the I3_2_4, I3_2_5 and I3_2_6
    ''' groups are read by V5_getInputServiceDistributor, V5_getPaymentLtuInterUnitTransfer and
    ''' V5_getOtherCreditTaken. First always lands on the AprOct row in both layouts. An amount
    ''' never set stays 0 and is exported as "0", not as an empty Value.
    ''' </summary>
    Public Property I3_2_3_First As Double
    Public Property I3_2_4_First As Double
    Public Property I3_2_5_First As Double
    Public Property I3_2_6_First As Double
    ''' <summary>
    ''' Second changes meaning with the period. In Monthly mode it fills the MayNov row, otherwise
    ''' the JulJan row, so switching m_ReturnUnitPeriod moves the same number to a different
    ''' duration.
    ''' </summary>
    Public Property I3_2_3_Second As Double
    Public Property I3_2_4_Second As Double
    Public Property I3_2_5_Second As Double
    Public Property I3_2_6_Second As Double
    ''' <summary>
    ''' Third is read only when m_ReturnUnitPeriod is Monthly, for the JunDec row. The two-row
    ''' layout ignores it.
    ''' </summary>
    Public Property I3_2_3_Third As Double
    Public Property I3_2_4_Third As Double
    Public Property I3_2_5_Third As Double
    Public Property I3_2_6_Third As Double

    ''' <summary>
    ''' Builds the rows for the I3_2_3 amounts. The Monthly test decides both the row count and
    ''' which property feeds which Duration. Example: I3_2_3_First = 1500.4 and I3_2_3_Second = 0
    ''' give rows AprOct "1500" then MayNov "0" when Monthly. Under any other period the same values
    ''' give AprOct "1500" then JulJan "0".
    ''' </summary>
    Private Function V5_getDirectInputServices() As V5.T_GENERAL_DATA_TWO()

        ' Declared before the Try so the Catch can still return the rows added before a failure.
        Dim l_lstXml As New List(Of V5.T_GENERAL_DATA_TWO)

        Try

            ' Holds the row being filled. Each step assigns a New instance before setting fields,
            ' so rows already in the list are not altered by later steps.
            Dim l_objXml As V5.T_GENERAL_DATA_TWO = Nothing

            ' <PART_I.3_Details.2._credit_for_input_Tax_/_Input_Service_tax_distributed_by_an_Input_Service_Distributor_8402>
            '   < T_GENERAL_DATA_TWO COM_ID = "3" Duration = "April to October" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "4" Duration = "May to November" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "5" Duration = "June to December" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "6" Duration = "July to January" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "7" Duration = "August to February" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "8" Duration = "September to March" Value = "" ></ T_GENERAL_DATA_TWO >
            ' </ PART_I.3_Details.2._credit_for_input_Tax_/_Input_Service_tax_distributed_by_an_Input_Service_Distributor_8402>

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Monthly layout has six rows in fixed order: AprOct, MayNov, JunDec, JulJan,
                ' AugFeb, SepMar, filled from First through Sixth in turn. The returned array
                ' keeps this Add order.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the Specified-flag convention of XML-serialisable classes, True makes
                    ' Duration count as present and False leaves Description out. Every row built
                    ' in this part sets the same pair.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to a whole number with no group separators. For example, 1234.6
                    ' gives "1235", -12.4 gives "-12" and 0 gives "0". A NaN or infinite Double
                    ' yields the current culture's symbol instead of digits.
                    .Value = I3_2_3_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Third.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Fourth, Fifth and Sixth are read only in this Monthly branch. Each supplies
                    ' the row for the duration set just above it.
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fifth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Sixth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            Else


                ' Any period other than Monthly takes this two-row layout, AprOct then JulJan,
                ' using only First and Second.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Here Second fills JulJan, the second of only two rows, whereas the Monthly
                    ' branch places it on MayNov.
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            End If

            ' On success the array holds six rows for Monthly and two otherwise.
            Return l_lstXml.ToArray()

        Catch ex As Exception

            ' With a debugger attached, the box shows the method tag, the message and the stack
            ' trace, split by Environment.NewLine through placeholder {0}. The OKCancel result is
            ' not read, so either button simply continues.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                              Environment.NewLine, "V5.getDirectInputServices ", ex.Message, ex.StackTrace),
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the tag and the exception message are shown, under an
                ' information icon.
                MessageBox.Show("V5.getDirectInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns the partial list rather than rethrowing. A failure while building the third
            ' Monthly row, for instance, yields a two-element array, the same length as the
            ' non-Monthly layout.
            Return l_lstXml.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the rows for the I3_2_4 amounts. It uses the same period branch, Duration order, F0
    ''' rounding and error handling as V5_getDirectInputServices. Only the source properties and the
    ''' message tag differ.
    ''' </summary>
    Private Function V5_getInputServiceDistributor() As V5.T_GENERAL_DATA_TWO()

        ' Kept outside the Try so whatever was added survives into the Catch return.
        Dim l_lstXml As New List(Of V5.T_GENERAL_DATA_TWO)

        Try

            Dim l_objXml As V5.T_GENERAL_DATA_TWO = Nothing

            ' <PART_I.3_Details.3_Payment_of_tax_(other_than_through_credit_for_input_service_or_input_tax)_in_respect_of_input_service_distributed_to_another_unit_8403>
            '   < T_GENERAL_DATA_TWO COM_ID = "3" Duration = "April to October" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "4" Duration = "May to November" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "5" Duration = "June to December" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "6" Duration = "July to January" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "7" Duration = "August to February" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "8" Duration = "September to March" Value = "" ></ T_GENERAL_DATA_TWO >
            ' </ PART_I.3_Details.3_Payment_of_tax_(other_than_through_credit_for_input_service_or_input_tax)_in_respect_of_input_service_distributed_to_another_unit_8403>

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Monthly mapping runs from I3_2_4_First on AprOct through I3_2_4_Sixth on SepMar,
                ' one property per row.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' A fractional amount such as 2500.5 is rounded by F0 to a whole number, so
                    ' only whole units reach Value.
                    .Value = I3_2_4_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Third.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fifth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Sixth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            Else


                ' Two-row layout: I3_2_4_First goes to AprOct and I3_2_4_Second to JulJan. Third
                ' through Sixth are not read.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            End If

            ' Six rows when Monthly, two otherwise.
            Return l_lstXml.ToArray()

        Catch ex As Exception

            ' The debugger check only chooses how much detail the box shows. The return value
            ' afterwards is the same either way.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                              Environment.NewLine, "V5.getInputServiceDistributor ", ex.Message, ex.StackTrace),
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputServiceDistributor " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Partial result on failure. An exception while reading the fourth Monthly value
            ' leaves three rows: AprOct, MayNov and JunDec.
            Return l_lstXml.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the rows for the I3_2_5 amounts with the same layout rules as the other amount
    ''' builders. m_ReturnUnitPeriod picks six Monthly rows or the two-row AprOct/JulJan set. Each
    ''' Value is the F0 text of the matching property.
    ''' </summary>
    Private Function V5_getPaymentLtuInterUnitTransfer() As V5.T_GENERAL_DATA_TWO()

        ' Created before the Try so the Catch has the rows added so far.
        Dim l_lstXml As New List(Of V5.T_GENERAL_DATA_TWO)

        Try

            Dim l_objXml As V5.T_GENERAL_DATA_TWO = Nothing

            ' <PART_I.3_Details.4_CENVAT_credit_taken_/_received_through_Invoices_in_support_of_exports_/_imports_from_LTU_for_Unit_under_benefit_of_EOU_notification_8404>
            '   < T_GENERAL_DATA_TWO COM_ID = "3" Duration = "April to October" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "4" Duration = "May to November" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "5" Duration = "June to December" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "6" Duration = "July to January" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "7" Duration = "August to February" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "8" Duration = "September to March" Value = "" ></ T_GENERAL_DATA_TWO >
            ' </ PART_I.3_Details.4_CENVAT_credit_taken_/_received_through_Invoices_in_support_of_exports_/_imports_from_LTU_for_Unit_under_benefit_of_EOU_notification_8404>

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Monthly: I3_2_5_First to I3_2_5_Sixth map to AprOct, MayNov, JunDec, JulJan,
                ' AugFeb and SepMar in that order.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Third.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fourth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fifth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Sixth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            Else


                ' Non-Monthly: only I3_2_5_First (AprOct) and I3_2_5_Second (JulJan) are exported.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            End If

            ' Normal completion returns all rows of the chosen layout.
            Return l_lstXml.ToArray()

        Catch ex As Exception

            ' Error display mirrors the other builders. The stack trace appears only when a
            ' debugger is attached.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                              Environment.NewLine, "V5.getPaymentLtuInterUnitTransfer ", ex.Message, ex.StackTrace),
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getPaymentLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns the rows completed before the exception, which may be none if the first row
            ' failed.
            Return l_lstXml.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the rows for the I3_2_6 amounts. The row order and rounding are identical to the
    ''' other amount builders, so arrays from all four line up duration by duration for the same
    ''' m_ReturnUnitPeriod.
    ''' </summary>
    Private Function V5_getOtherCreditTaken() As V5.T_GENERAL_DATA_TWO()

        ' Lives outside the Try so the Catch can return what was built.
        Dim l_lstXml As New List(Of V5.T_GENERAL_DATA_TWO)

        Try

            Dim l_objXml As V5.T_GENERAL_DATA_TWO = Nothing

            ' <PART_I.3_Details.5_Others_(CENVAT_taken_not_covered_in_items(2)(3)&(4)above)_8405>
            '   < T_GENERAL_DATA_TWO COM_ID = "3" Duration = "April to October" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "4" Duration = "May to November" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "5" Duration = "June to December" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "6" Duration = "July to January" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "7" Duration = "August to February" Value = "" ></ T_GENERAL_DATA_TWO >
            '   < T_GENERAL_DATA_TWO COM_ID = "8" Duration = "September to March" Value = "" ></ T_GENERAL_DATA_TWO >
            ' </ PART_I.3_Details.5_Others_(CENVAT_taken_not_covered_in_items(2)(3)&(4)above)_8405>

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Monthly: six rows, I3_2_6_First on AprOct through I3_2_6_Sixth on SepMar.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Third.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fourth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fifth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Sixth.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            Else


                ' Non-Monthly: two rows only, I3_2_6_First on AprOct and I3_2_6_Second on JulJan.
                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


                l_objXml = New V5.T_GENERAL_DATA_TWO
                With l_objXml
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                l_lstXml.Add(l_objXml)


            End If

            ' Six rows when Monthly, two otherwise.
            Return l_lstXml.ToArray()

        Catch ex As Exception

            ' Shows the tag, message and stack trace only under a debugger. The Else branch gives
            ' a shorter information box.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                              Environment.NewLine, "V5.getOtherCreditTaken ", ex.Message, ex.StackTrace),
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' A failure yields a shorter array rather than an exception, so callers see fewer rows
            ' instead of an error.
            Return l_lstXml.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the single specification row for the free-text detail. It has no period branch:
    ''' whatever m_ReturnUnitPeriod holds, the result is one AprOct row whose Value is
    ''' OtherCreditTakenDetails without leading or trailing white space.
    ''' </summary>
    Private Function V5_getTakenSpecifys() As V5.T_GENERAL_DATA_SPEC()

        ' Declared before the Try so an empty array can still be returned from the Catch.
        Dim l_lstXml As New List(Of V5.T_GENERAL_DATA_SPEC)

        Try

            Dim l_objXml As V5.T_GENERAL_DATA_SPEC = Nothing

            ' Duration is fixed to AprOct. DurationSpecified and DescriptionSpecified follow the
            ' same pattern as the amount rows.
            l_objXml = New V5.T_GENERAL_DATA_SPEC
            With l_objXml
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Whitespace-only text trims to "" and still produces a row with an empty Value.
                .Value = Me.OtherCreditTakenDetails.Trim()
            End With
            ' The only Add in this method, so success always means exactly one element.
            l_lstXml.Add(l_objXml)


            ' Returns a one-element array on success.
            Return l_lstXml.ToArray()

        Catch ex As Exception

            If System.Diagnostics.Debugger.IsAttached Then
                ' If OtherCreditTakenDetails has been set to Nothing, Trim throws a
                ' NullReferenceException before the Add. The box then reports it under the
                ' getTakenSpecifys tag.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                              Environment.NewLine, "V5.getTakenSpecifys ", ex.Message, ex.StackTrace),
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTakenSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' In that Nothing case the list is still empty, so the result is a zero-length array
            ' rather than one blank row.
            Return l_lstXml.ToArray()
        End Try

    End Function

End Class
