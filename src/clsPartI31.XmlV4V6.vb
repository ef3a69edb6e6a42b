' Converts the CENVAT credit figures held in this class's fields into arrays of period-tagged
' entries for two schema variants, V4 and V6. Most builders branch on m_ReturnUnitPeriod. A
' monthly return gets six entries, one for each duration from AprOct to SepMar, filled from the
' First to Sixth field of one row. Any other period gets two entries, AprOct and JulJan, filled
' from First and Second. The V6 functions V6_getCenvatTakenAndUtilised and V6_getCenvatCreditTaken
' build nested objects by calling one builder per property in a fixed order. Every function
' catches its own exceptions, shows a message box and returns whatever it had built so far instead
' of throwing.
Imports System.ComponentModel
Partial Public Class clsPartI31
    Implements INotifyPropertyChanged

#Region "Rule 6(3) Defered Fully Paid Bill Payment accounted during the period"

    ''' <summary>
    ''' 3.1, 3.3.7 Sub-Rule 6(3) Defered Fully Paid Bill Payment accounted during the period
    ''' </summary>
    Private Function V4_getRule6_3Payment() As V4.T_GENERAL_DATA_TWO()
        ' The list is declared outside the Try so the Catch block can still return the entries
        ' added before an exception.
        Dim lstTWO As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim objTWO As V4.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns produce six entries in a fixed order, and the other period gives
            ' two. For example, with a monthly return the six I3_3_7 fields land in AprOct,
            ' MayNov, JunDec, JulJan, AugFeb and SepMar in that order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' Each entry sets a Duration and marks it as specified, but marks Description
                    ' as not specified, so no entry carries a description.
                    .DescriptionSpecified = False
                    ' F0 writes the number as a whole number with no decimal places and no group
                    ' separators. For example, 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = I3_3_7_First.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                ' Each entry needs a new instance. If one object were reused, every list slot
                ' would refer to that object and hold only the last values written.
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Second.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Third.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Fourth.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Fifth.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Sixth.ToString("F0")
                End With
                lstTWO.Add(objTWO)
            Else
                ' For any period other than monthly, only First and Second are read, and Second
                ' goes to JulJan rather than MayNov. For example, if I3_3_7_Second is 500, the
                ' second entry is JulJan with Value "500", and the Third to Sixth fields are
                ' ignored.
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_First.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Second.ToString("F0")
                End With
                lstTWO.Add(objTWO)
            End If 'Monthly
            ' ToArray keeps insertion order, so array positions follow the duration sequence built
            ' above.
            Return lstTWO.ToArray

        Catch ex As Exception
            ' The caller never sees the exception, only a possibly shorter array. For example, if
            ' formatting the Third value failed, the result would hold only the AprOct and MayNov
            ' entries.
            MessageBox.Show("getRule6_3Payment " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return lstTWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' 3.1, 3.3.7 Sub-Rule 6(3) Textarea
    ''' </summary>
    Private Function V4_getUtilizedSpecifys() As V4.T_GENERAL_DATA_SPEC()
        Dim lstSpecs As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim objSPEC As V4.T_GENERAL_DATA_SPEC = Nothing
            ' A single entry is always produced and always tagged AprOct, whatever the return
            ' period.
            objSPEC = New V4.T_GENERAL_DATA_SPEC
            With objSPEC
                .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim removes leading and trailing whitespace from the free text. If
                ' OtherCreditUtilizedDetails is Nothing, the call throws, the Catch reports it,
                ' and an empty array is returned.
                .Value = OtherCreditUtilizedDetails.Trim
            End With
            lstSpecs.Add(objSPEC)
            Return lstSpecs.ToArray
        Catch ex As Exception
            MessageBox.Show("getUtilizedSpecifys " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return lstSpecs.ToArray
        End Try
    End Function

#End Region

#Region "I3_4 CENVAT credit utilized to pay tax on output services"

    ''' <summary>
    ''' 3.1 Other CENVAT credit utilized
    ''' </summary>
    Private Function V4_getOtherCreditUtilized() As V4.T_GENERAL_DATA_TWO()
        ' This has the same six-or-two layout as the Rule 6(3) builder, but it reads the I3_3_8
        ' row.
        Dim lstTWO As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim objTWO As V4.T_GENERAL_DATA_TWO = Nothing
            ' The monthly case maps I3_3_8_First to Sixth onto AprOct to SepMar in order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_First.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Second.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Third.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Fourth.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Fifth.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Sixth.ToString("F0")
                End With
                lstTWO.Add(objTWO)
            Else
                ' Outside the monthly case only two entries are written: I3_3_8_First under AprOct
                ' and I3_3_8_Second under JulJan.
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_First.ToString("F0")
                End With
                lstTWO.Add(objTWO)
                objTWO = New V4.T_GENERAL_DATA_TWO
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Second.ToString("F0")
                End With
                lstTWO.Add(objTWO)
            End If 'Monthly

            Return lstTWO.ToArray

        Catch ex As Exception
            ' The message prefix names the function so the dialog shows which row failed. The
            ' entries added before the failure are still returned.
            MessageBox.Show("getOtherCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return lstTWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' 3.1 Total of CENVAT credit(Total debited)
    ''' </summary>
    Private Function V4_getTotalCreditUtilized() As V4.T_GENERAL_DATA_FOUR()
        ' T_GENERAL_DATA_FOUR entries set only Duration, DurationSpecified and Value. Unlike the
        ' TWO type, no DescriptionSpecified flag is touched here.
        Dim lstFOUR As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim objFOUR As V4.T_GENERAL_DATA_FOUR = Nothing
            ' The totals come from the I3_3_9 row. Monthly gives six entries, First to Sixth in
            ' duration order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_9_First.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_9_Second.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_9_Third.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_9_Fourth.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_9_Fifth.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_9_Sixth.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)
            Else
                '21.8.2014
                objFOUR = New V4.T_GENERAL_DATA_FOUR
                ' In the non-monthly case I3_3_9_First becomes the AprOct entry, and I3_3_9_Second
                ' follows as JulJan.
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_9_First.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_9_Second.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)
            End If  'Monthly
            Return lstFOUR.ToArray

        Catch ex As Exception
            MessageBox.Show("getTotalCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return lstFOUR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' 3.1 Closing Balance
    ''' </summary>
    Private Function V4_getClosingBalance() As V4.T_GENERAL_DATA_FOUR()
        ' The closing balance follows the same pattern using the I3_4 row, with six monthly
        ' entries or two otherwise.
        Dim lstFOUR As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim objFOUR As V4.T_GENERAL_DATA_FOUR = Nothing
            ' For example, a monthly return with I3_4_Sixth equal to 0 still emits a SepMar entry
            ' with Value "0". Entries are never skipped for zero values.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)
            Else
                '21.8.2014
                objFOUR = New V4.T_GENERAL_DATA_FOUR
                ' The non-monthly case writes I3_4_First under AprOct and then I3_4_Second under
                ' JulJan.
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)

                objFOUR = New V4.T_GENERAL_DATA_FOUR
                With objFOUR
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                lstFOUR.Add(objFOUR)
            End If  'Monthly
            Return lstFOUR.ToArray

        Catch ex As Exception
            MessageBox.Show("getClosingBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return lstFOUR.ToArray
        End Try
    End Function

#End Region

    ''' <summary>
    ''' This builds the V6 CENVAT section by filling its four parts in order: opening balances,
    ''' credit taken, credit utilized, closing balances. If one builder throws, the properties after
    ''' it are not assigned by this method.
    ''' </summary>
    Friend Function V6_getCenvatTakenAndUtilised() As V6.CENVATCRSTCE
        Dim objCenvat As New V6.CENVATCRSTCE
        Try
            With objCenvat
                .OPENINGBALANCES = V6_getOpeningBalance()
                .CREDITTAKENON = V6_getCenvatCreditTaken()
                .CREDITUTILIZED = V6_getCenvatCREDITUTILIZED()
                .CENVATCLOBALS = V6_getClosingBalance()
            End With
            Return objCenvat
        Catch ex As Exception
            ' When a debugger is attached, the dialog includes the stack trace and offers OK and
            ' Cancel. The button chosen is not read, so both branches go on to return the same
            ' object.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the newline, {1} the function label, {2} the
                ' message and {3} the stack. Because the label ends in a space, the first line
                ' reads "V6.getCenvatTakenAndUtilised : ", followed by "Err:" and "Stack:" lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCenvatTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getCenvatTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' The object is returned even after a failure, holding only the properties assigned
            ' before the exception.
            Return objCenvat
        End Try
    End Function

    ''' <summary>
    ''' The opening balances come from the I3_1 row, using the same duration mapping as the V4
    ''' builders but with V6 types.
    ''' </summary>
    Friend Function V6_getOpeningBalance() As V6.T_GENERAL_DATA_TWO()
        Dim lstTWO As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim objTwo As V6.T_GENERAL_DATA_TWO = Nothing
            ' For a monthly return, I3_1_First to I3_1_Sixth fill AprOct, MayNov, JunDec, JulJan,
            ' AugFeb and SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                lstTWO.Add(objTwo)
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                lstTWO.Add(objTwo)
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Third.ToString("F0")
                End With
                lstTWO.Add(objTwo)
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0")
                End With
                lstTWO.Add(objTwo)
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With
                lstTWO.Add(objTwo)
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0")
                End With
                lstTWO.Add(objTwo)
            Else
                '31.7.2014
                objTwo = New V6.T_GENERAL_DATA_TWO
                ' In the non-monthly case there are only two entries: I3_1_First under AprOct,
                ' then I3_1_Second under JulJan.
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                lstTWO.Add(objTwo)
                objTwo = New V6.T_GENERAL_DATA_TWO
                With objTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                lstTWO.Add(objTwo)
            End If 'Monthly

            Return lstTWO.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' The return is the same as on success but may be shorter. For example, a failure on
            ' the Fourth field returns three entries.
            Return lstTWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This gathers eight credit-taken parts into one object in a fixed sequence, with TOTALS
    ''' assigned last. An exception in any earlier builder leaves TOTALS and the parts after the
    ''' failing one unassigned by this method.
    ''' </summary>
    Friend Function V6_getCenvatCreditTaken() As V6.CREDITTAKENON
        Dim objCreditTaken As New V6.CREDITTAKENON
        Try
            With objCreditTaken
                .INPUTS = V6_getInputs()
                .CAPITALGOODS = V6_getCapitalGoods()
                .DIRECTINPUTSERVICESRECDS = V6_getDirectInputServices()
                .INPUTSERVICEDISTRIBUTORRECDS = V6_getInputServiceDistributor()
                .LTUINTERUNITTRANSFERS = V6_getPaymentLtuInterUnitTransfer()
                .CREDITTAKENOTHERS = V6_getOtherCreditTaken()
                ' PLEASESPECIFYS carries the free-text detail, while the properties before it
                ' carry period-tagged amounts.
                .PLEASESPECIFYS = V6_getTakenSpecifys()
                .TOTALS = V6_getTotalCreditTaken()
            End With
            Return objCreditTaken
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCenvatCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getCenvatCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' As in the other V6 builders, the caller receives the object and no exception. Any
            ' failure shows only in the message box.
            Return objCreditTaken
        End Try
    End Function

End Class
