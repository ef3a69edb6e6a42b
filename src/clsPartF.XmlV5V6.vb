Partial Public Class clsPartF
    Implements System.ComponentModel.INotifyPropertyChanged

    ' V5 builders for F1 to F4 and V6 builders for F3 to F6, in the layout of the Part E and Part F
    ' builders they follow: six period rows and a Total for Monthly, otherwise two and a Total.

    Public Function V5_getSHECessPaidInCash() As V5.T_GENERAL_DATA_ONE()
        ' The list is declared before the Try so that the Catch block can still return whatever
        ' rows were added before a failure.
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            ' One variable is reused for every row, but each row gets its own New instance first,
            ' so the list never holds the same object twice.
            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            ' Only Monthly gets the six-period layout. Every other value of m_ReturnUnitPeriod
            ' falls to the Else branch and gets two period rows plus a Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A fresh instance is needed here because the list stores references. Refilling
                ' the previous object instead would make every entry show the last values written.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' Each period row sets Duration and marks it as specified, and marks
                    ' Description as not specified. Under the XmlSerializer Specified convention,
                    ' only the Duration element is then written for this row.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' Format "F0" writes a fixed-point number with no decimal places and no group
                    ' separators, rounding the fraction. For example, 1234.6 becomes "1235" and
                    ' 1234.4 becomes "1234".
                    .Value = Me.F1_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                ' Rows are added in period order, and that order is kept in the returned array.
                ' Consumers therefore see AprOct first and the Total last.
                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    ' In the Monthly layout the Second field feeds MayNov. In the Else branch
                    ' further down, the same Second field feeds JulJan instead.
                    .Value = Me.F1_Second.ToString("F0")
                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.F1_Third.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' JulJan is the fourth monthly period here, fed by F1_Fourth. The yearly
                    ' branch reuses the JulJan duration for its second row.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.F1_Fourth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.F1_Fifth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' SepMar is the sixth and last period row of the Monthly layout, so the array
                    ' holds six period rows before the Total.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.F1_Sixth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                ' The Total row reverses the flags: Duration is not specified and Description is
                ' set to Total and specified. Only the Description is then marked for output on
                ' this row.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' The total is read from F1_Total, not summed from the rows above. If the rows
                    ' were 10.4 and 10.4 and F1_Total held 20.8, the rows would show "10" and "10"
                    ' while the Total shows "21".
                    .Value = Me.F1_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            Else    ' yearly

                ' In the non-Monthly layout, F1_First still maps to AprOct, exactly as in the
                ' Monthly branch.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.F1_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' Here F1_Second maps to JulJan, so the yearly return has only AprOct, JulJan
                    ' and Total. That makes three elements against seven for Monthly.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.F1_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' This Total row is built the same way as the Monthly one, with Description
                    ' Total specified and no Duration.
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.F1_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            ' ToArray copies the list into a new array. The result has seven elements for Monthly
            ' and three otherwise.
            Return listOne.ToArray()
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace. Without one, the
            ' user sees only the method label and the exception message.
            If System.Diagnostics.Debugger.IsAttached Then
                ' In the format string, {0} is the newline, {1} the method label, {2} the
                ' exception message and {3} the stack trace. The OKCancel result is not read, so
                ' either button just continues.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECessPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The label prefix in the message tells which builder failed, since every builder
                ' in this class shows the same caption.
                MessageBox.Show("V5.getSHECessPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After a failure the method still returns an array, not Nothing. It holds only the
            ' rows added before the exception; for example, a failure while reading F1_Third in
            ' Monthly leaves two rows.
            Return listOne.ToArray()

        End Try
    End Function

    ''' <summary>
    ''' This builder has the same structure and flow as V5_getSHECessPaidInCash, but reads the F2
    ''' fields. It returns seven rows for Monthly and three otherwise.
    ''' </summary>
    Public Function V5_getSHECessPaidByCenvatCredit() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            ' As in the other builders, any period other than Monthly takes the two-row-plus-Total
            ' layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' F2_First is formatted with "F0", so any fraction is rounded away before it
                    ' goes into the string Value.
                    .Value = Me.F2_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.F2_Second.ToString("F0")
                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.F2_Third.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.F2_Fourth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.F2_Fifth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.F2_Sixth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' The Total comes straight from F2_Total and is not checked against the six
                    ' rounded period values above it.
                    .Value = Me.F2_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            Else    ' yearly

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.F2_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' In the yearly layout F2_Second is written under JulJan, not MayNov, so the
                    ' same field lands in a different period depending on m_ReturnUnitPeriod.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.F2_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.F2_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            ' A normal return gives every row in the order it was added, with the Total always
            ' last.
            Return listOne.ToArray()
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECessPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECessPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial array is returned after an error, so a caller can receive fewer than seven
            ' or three rows. In that case the Total row may be missing.
            Return listOne.ToArray()

        End Try
    End Function

    ''' <summary>
    ''' This V5 builder turns the F3 fields into period rows. The V6_getTaxRuleSixOneAs builder
    ''' below reads the same F3 fields into V6 types.
    ''' </summary>
    Public Function V5_getTaxRuleSixOneAs() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' F3_First always becomes the AprOct row, whether or not the period is
                    ' Monthly.
                    .Value = Me.F3_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.F3_Second.ToString("F0")
                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.F3_Third.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.F3_Fourth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.F3_Fifth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.F3_Sixth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' The Total row carries F3_Total formatted with "F0" under the Total
                    ' description, not under a Duration.
                    .Value = Me.F3_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            Else    ' yearly

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.F3_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    ' F3_Second is the second and last period row in the yearly layout, written
                    ' under JulJan.
                    .Value = Me.F3_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.F3_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            Return listOne.ToArray()
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTaxRuleSixOneAs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTaxRuleSixOneAs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The Catch path shows a message and then hands back the rows built so far, so the
            ' caller is never given an exception from this method.
            Return listOne.ToArray()

        End Try
    End Function

    ''' <summary>
    ''' This builder applies the same layout to the F4 fields. The V6_getExcessPaidEarlierAdjusts6_3
    ''' builder below reads the same F4 fields.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts6_3() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' Each Value is a string, so the numeric field is converted here with "F0",
                    ' for example 250.5 to a whole-number string.
                    .Value = Me.F4_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.F4_Second.ToString("F0")
                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.F4_Third.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.F4_Fourth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.F4_Fifth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.F4_Sixth.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' F4_Total is taken as stored. The six "F0" strings above can add up to a
                    ' different whole number because each one is rounded separately.
                    .Value = Me.F4_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            Else    ' yearly

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.F4_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    ' In the non-Monthly branch, F4_Second is the only other period row besides
                    ' AprOct.
                    .Value = Me.F4_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.F4_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            Return listOne.ToArray()
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts6_3 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an error the returned array may be shorter than the layout, because rows are
            ' appended one at a time before the failure point.
            Return listOne.ToArray()

        End Try
    End Function

    ''' <summary>
    ''' This is the V6 counterpart of the V5 F3 builder, with the same row order and flags but V6
    ''' types. Friend limits callers to this assembly.
    ''' </summary>
    Friend Function V6_getTaxRuleSixOneAs() As V6.T_GENERAL_DATA_ONE()
        Dim l_V6_T_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V6.T_GENERAL_DATA_ONE
        Try
            ' The row variable starts as Nothing and is replaced by a New instance before each row
            ' is filled.
            l_TGen1 = Nothing
            ' As in the V5 builders, Monthly gets six period rows plus a Total, and every other
            ' period gets AprOct, JulJan and a Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' The colon joins statements on one line. The New, the With block and the Add that
                ' closes it after End With form one row, in that order.
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    ' Setting Duration, DurationSpecified and DescriptionSpecified together marks
                    ' this as a period row with no Description.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_Third.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_Fourth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_Fifth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_Sixth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    ' The Total row clears DurationSpecified and sets Description to Total. This
                    ' keeps the same flag pairing as the V5 Total rows.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F3_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                ' The Else branch covers every non-Monthly period, mapping F3_First to AprOct and
                ' F3_Second to JulJan.
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F3_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F3_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            ' ToArray returns seven rows for Monthly and three otherwise when no exception occurs.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            ' This is the Debugger class from System.Diagnostics, checked here without the
            ' namespace prefix the V5 builders use.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTaxRuleSixOneAs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' MessageBoxIcon.Asterisk has the same value as Information, so the non-debug
                ' message looks the same as in the V5 builders.
                MessageBox.Show("V6.getTaxRuleSixOneAs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' On failure only the rows added before the exception are returned. An exception on
            ' the first row gives an empty array.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This V6 builder reads the F4 fields in the same layout as the V5 builder that uses F4.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts6_3() As V6.T_GENERAL_DATA_ONE()
        Dim l_V6_T_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V6.T_GENERAL_DATA_ONE
        Try
            l_TGen1 = Nothing
            ' The branch on m_ReturnUnitPeriod decides between seven rows and three, exactly as in
            ' the other builders.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' F4_First goes into the AprOct row, formatted with "F0" so the string holds a
                    ' whole number.
                    .Value = F4_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F4_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F4_Third.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F4_Fourth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F4_Fifth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F4_Sixth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' F4_Total is written as stored under the Total description and is not
                    ' compared with the period rows.
                    .Value = F4_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F4_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' In the yearly layout the JulJan row carries F4_Second, which in the Monthly
                    ' layout fills MayNov.
                    .Value = F4_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F4_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts6_3 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' An error leaves a shorter array, possibly without the Total row, and the caller is
            ' not told beyond the message box.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This builder applies the same V6 layout to the F5 fields. The V5 builders do not read F5.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts4A() As V6.T_GENERAL_DATA_ONE()
        Dim l_V6_T_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V6.T_GENERAL_DATA_ONE
        Try
            l_TGen1 = Nothing
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' The AprOct row gets F5_First rounded to a whole number by "F0".
                    .Value = F5_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F5_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F5_Third.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F5_Fourth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F5_Fifth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F5_Sixth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' The Total row holds F5_Total under the Total description. A value such as
                    ' 99.5 rounds to a whole-number string here, separately from the rounding of
                    ' each period.
                    .Value = F5_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F5_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' In the non-Monthly layout, F5_Second fills the JulJan row, the last period
                    ' before the Total.
                    .Value = F5_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F5_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' The Catch returns the partial list, matching the error handling of every other
            ' builder in this class.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This is the last V6 builder, with the same layout over the F6 fields. The V5 builders do not
    ''' read F6.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts4C() As V6.T_GENERAL_DATA_ONE()
        Dim l_V6_T_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V6.T_GENERAL_DATA_ONE
        Try
            l_TGen1 = Nothing
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' F6_First always fills the AprOct row, in both the Monthly and the yearly
                    ' layouts.
                    .Value = F6_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Third.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Fourth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Fifth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Sixth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' The Monthly Total carries F6_Total after the six period rows. Its Duration
                    ' is left unset and not specified.
                    .Value = F6_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' F6_Second goes under JulJan in the yearly layout, giving two period rows
                    ' before the Total.
                    .Value = F6_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F6_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4C ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4C " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' After an exception the caller gets the rows built so far instead of Nothing, so the
            ' array length can be anything from zero up to seven.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

End Class
