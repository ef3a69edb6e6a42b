' Builds the Version 6 object for the amount payable under Rule 6(3A) of the CENVAT Credit section
' by filling its five fields from functions in this partial class. Four of these helpers each turn
' a group of I2_n_First to I2_n_Sixth values into an array of period-tagged entries. They return
' six entries when m_ReturnUnitPeriod is Monthly and two otherwise. Each entry carries a Duration
' code and a whole-number Value string, and its Description is left out of the output. Each
' function catches its own exceptions, shows a message box and returns whatever it had built, so
' errors surface to the user instead of propagating to the caller.
Option Explicit On

Partial Public Class clsPartI12
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Version 6"

#Region "to get Amount Payable under Rule 6(3A)/CENVAT Credit -->(Amount under Cape 'A')"

    ''' <summary>
    ''' Returns a new AMOUNTPAYABLECENVATCREDIT63A whose members hold the per-period arrays for
    ''' exempted goods, exempted services, amounts paid by credit and amounts paid in cash, plus the
    ''' total from V6_getTotalAmtPaidUnderCenvat. The object is created before the Try so that the
    ''' Catch can hand back the partly filled instance.
    ''' </summary>
    Public Function V6_getAmountPayableUnderRule6_3A() As V6.AMOUNTPAYABLECENVATCREDIT63A
        Dim mObj As New V6.AMOUNTPAYABLECENVATCREDIT63A
        Try
            ''''''ExcemptedGoodsCleared
            With mObj
                ' Fields are assigned one at a time in this order. If a step throws, the fields
                ' already set keep their arrays and the remaining ones stay at their default
                ' values in the returned object.
                .VALUEEXEMPTEDGOODSCLEAREDS = V6_getValueOfExcemptedGoodsCleared()

                ''''''ExcemptedServiceProvided
                .VALUEEXEMPTEDSERVICESPROVIDEDS = V6_getValueOfExcemptedServProvided()

                ''''''AmtPaidUnderCenvatCredit
                .AMOUNTPAIDRULESIXCENVATCREDITS = V6_getAmtPaidUnderCenvatCredit()

                ''''''AmtPaidByCenvatCash
                .AMOUNTPAIDRULESIXCASHS = V6_getAmtPaidByCenvatCash()


                ''''''TotalAmtPaidUnderCenvat
                .TOTALAMOUNTRULECENVATS = V6_getTotalAmtPaidUnderCenvat()

            End With

            Return mObj
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and offers OK and
            ' Cancel, but the button chosen is never read. Without a debugger, only the function
            ' name and the exception text are shown.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountPayableUnderRule6_3A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountPayableUnderRule6_3A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The same instance is returned rather than Nothing, so the caller gets an object even
            ' after a failure.
            Return mObj

        End Try
    End Function

    ''' <summary>
    ''' Builds the exempted-goods-cleared rows from I2_1_First through I2_1_Sixth. Example: for a
    ''' Monthly return, a value such as 1500.4 in I2_1_First becomes the first row with Duration
    ''' AprOct and Value "1500". For any other period only two rows are returned: AprOct from
    ''' I2_1_First and JulJan from I2_1_Second.
    ''' </summary>
    Private Function V6_getValueOfExcemptedGoodsCleared() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Dim mObj As V6.T_GENERAL_DATA_TWO
        Try
            mObj = Nothing
            ' Monthly returns report six periods, each row holding one of the six I2_1 values in
            ' order. Any other enReturnUnitPeriod value falls to the Else branch with two rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the XmlSerializer Specified-property convention, True makes Duration
                    ' appear in the output, while False leaves an optional member out. That is why
                    ' Description is suppressed on the next line.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" gives a whole number with no decimal places and no group separators,
                    ' formatted for the current culture. Fractional amounts are rounded, not
                    ' truncated.
                    .Value = I2_1_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Second.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Third.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Fourth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Fifth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Sixth.ToString("F0")
                End With
                ' After this Add the list holds six rows in the order AprOct, MayNov, JunDec,
                ' JulJan, AugFeb, SepMar.
                lst.Add(mObj)
            Else
                ' For non-monthly periods only the first two values are used, and I2_1_Third to
                ' I2_1_Sixth are ignored here.
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    ' The second value goes under JulJan, the same code used for the fourth
                    ' monthly row, not under MayNov.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Second.ToString("F0")
                End With
                lst.Add(mObj)
            End If

            ' ToArray copies the list into an array sized to the row count, so a normal result has
            ' six or two elements.
            Return lst.ToArray
        Catch ex As Exception
            ' Reporting matches the outer function. The caller then receives only the rows added
            ' before the failure, which may be an empty array.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getValueOfExcemptedGoodsCleared ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getValueOfExcemptedGoodsCleared " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lst.ToArray

        End Try
    End Function

    ''' <summary>
    ''' Same layout as the goods helper, but reads I2_2_First through I2_2_Sixth for the value of
    ''' exempted services provided. The four helpers share one period mapping, so changing it in one
    ''' leaves the others out of step unless the change is repeated.
    ''' </summary>
    Private Function V6_getValueOfExcemptedServProvided() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Dim mObj As V6.T_GENERAL_DATA_TWO
        Try
            mObj = Nothing
            ' Monthly gives six rows from I2_2_First to I2_2_Sixth. Otherwise there are two rows,
            ' AprOct and JulJan, from I2_2_First and I2_2_Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_Second.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_Third.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_Fourth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_Fifth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_Sixth.ToString("F0")
                End With
                lst.Add(mObj)
            Else
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_2_Second.ToString("F0")
                End With
                lst.Add(mObj)
            End If

            Return lst.ToArray
        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getValueOfExcemptedServProvided ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getValueOfExcemptedServProvided " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built so far, possibly none.
            Return lst.ToArray

        End Try
    End Function

    ''' <summary>
    ''' Builds the per-period amounts paid under the CENVAT credit route from I2_3_First through
    ''' I2_3_Sixth, using the same six-or-two row layout.
    ''' </summary>
    Private Function V6_getAmtPaidUnderCenvatCredit() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Dim mObj As V6.T_GENERAL_DATA_TWO
        Try
            mObj = Nothing
            ' Example: for any period other than Monthly, I2_3_First = 2000 and I2_3_Second = 350
            ' yield two rows, AprOct "2000" and JulJan "350".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Second.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Third.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Fourth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Fifth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Sixth.ToString("F0")
                End With
                lst.Add(mObj)
            Else
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    ' JulJan again carries the second value in the two-row case.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Second.ToString("F0")
                End With
                lst.Add(mObj)

            End If

            Return lst.ToArray
        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmtPaidUnderCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmtPaidUnderCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns a partial list on failure, matching the other helpers.
            Return lst.ToArray

        End Try
    End Function

    ''' <summary>
    ''' Builds the per-period amounts paid in cash from I2_4_First through I2_4_Sixth. This is the
    ''' last of the four arrays assigned by V6_getAmountPayableUnderRule6_3A before the total.
    ''' </summary>
    Private Function V6_getAmtPaidByCenvatCash() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Dim mObj As V6.T_GENERAL_DATA_TWO
        Try
            mObj = Nothing
            ' Monthly means six rows with codes AprOct to SepMar, each value rounded to a whole
            ' number by "F0".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Second.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Third.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Fourth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Fifth.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Sixth.ToString("F0")
                End With
                lst.Add(mObj)
            Else

                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_First.ToString("F0")
                End With
                lst.Add(mObj)
                mObj = New V6.T_GENERAL_DATA_TWO
                With mObj
                    ' As in the other helpers, the second non-monthly row uses the JulJan code.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Second.ToString("F0")
                End With
                lst.Add(mObj)

            End If

            Return lst.ToArray
        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmtPaidByCenvatCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmtPaidByCenvatCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns what was built before the error, so an exception before the first Add yields
            ' an empty array.
            Return lst.ToArray

        End Try
    End Function

#End Region

#End Region

End Class
