' Builds the CENVAT section of a V6 return object from this partial class's I1_* answers, and
' returns it from the single Friend function V6_get_CENVAT. Yes/no answers become Yes/No enum
' flags. Amounts become whole-number strings in general-data wrappers. Six per-period credit
' groups take six entries or two depending on m_ReturnUnitPeriod, and the last two sub-sections
' come from V6_getAmountPayableUnderRule6_3A and V6_getCenvatTakenAndUtilised. Any exception
' raised while filling the object is shown in a message box and then rethrown, so callers get
' either a fully built object or the exception.
Option Strict On

Partial Public Class clsPartI12
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Fills one new V6.CENVAT in a fixed order: the flags, then the seven yearly amounts, then the
    ''' six period arrays under AMOUNTPAYABLECENVATCREDIT, then the two helper-built sections. It
    ''' reads the current I1_* values and m_ReturnUnitPeriod and does not change them.
    ''' </summary>
    Friend Function V6_get_CENVAT() As V6.CENVAT
        ' Created before the Try so the Return after End Try can reach it; a failure never gets
        ' that far, because the Catch always rethrows.
        Dim retobj As New V6.CENVAT
        Try
            With retobj
                ' The answer is lower-cased and trimmed before the compare, so " YES " and "Yes"
                ' both give Yes. Any other text, such as "y" or an empty string, gives No.
                .PROVIDINGEXEMPTEDNONTAXABLESERVICE = CType(IIf(I1_1.ToLower.Trim.Equals("yes"), V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No), V6.AT_BOOLEAN)
                .MANUFACTURINGEXEMPTEDGOODS = CType(IIf(I1_2.ToLower.Trim.Equals("yes"), V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No), V6.AT_BOOLEAN)
                'cenvat utilised
                If I1_3ListEnabled Then
                    .RULESIXTHREETWO = CType(IIf(I1_3.ToLower.Trim.Equals("yes"), V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No), V6.AT_BOOLEAN_V5)
                Else
                    .RULESIXTHREETWO = V6.AT_BOOLEAN_V5.Item
                End If
                If I1_3ListEnabled Then
                    .RULESIXTHREETHREE = CType(IIf(I1_3_1.ToLower.Trim.Equals("yes"), V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No), V6.AT_BOOLEAN_V5)
                Else
                    .RULESIXTHREETHREE = V6.AT_BOOLEAN_V5.Item
                End If
                ' Each yearly amount gets its own wrapper with DescriptionSpecified and
                ' DurationSpecified set to False, so only Value is filled on it. The same pattern
                ' repeats for I1_5 through I1_10.
                .MANUFACTURINGEXEMPTEDGOODSFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                ' "F0" writes the number as fixed-point with no decimals, so a value of 1234.4
                ' becomes "1234" and 1234.6 becomes "1235". The current culture's number format is
                ' used.
                .MANUFACTURINGEXEMPTEDGOODSFINANCIALYEAR.Value = I1_4.ToString("F0")
                .EXEMPTEDTAXABLESERVICEFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                .EXEMPTEDTAXABLESERVICEFINANCIALYEAR.Value = I1_5.ToString("F0")
                .TOTALAMOUNTFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                .TOTALAMOUNTFINANCIALYEAR.Value = I1_6.ToString("F0")
                .MANUFACTURINGEXEMPTEDGOODSNONFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                .MANUFACTURINGEXEMPTEDGOODSNONFINANCIALYEAR.Value = I1_7.ToString("F0")
                .EXEMPTEDTAXABLESERVICENONFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                .EXEMPTEDTAXABLESERVICENONFINANCIALYEAR.Value = I1_8.ToString("F0")
                .TOTALAMOUNTNONFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                .TOTALAMOUNTNONFINANCIALYEAR.Value = I1_9.ToString("F0")
                .TOTALFINANCIALYEAR = New V6.T_GENERAL_DATA_ONE With {.DescriptionSpecified = False, .DurationSpecified = False}
                .TOTALFINANCIALYEAR.Value = I1_10.ToString("F0")
                ' The sub-object is created before its arrays are assigned below; assigning
                ' INPUTCREDIT63AS and the later arrays without it would fail and end in the Catch.
                .AMOUNTPAYABLECENVATCREDIT = New V6.AMOUNTPAYABLECENVATCREDIT()
                ' One list is reused for the six period groups. Each group's entries are copied
                ' out with ToArray and then replaced by a fresh list, so the next group starts
                ' empty.
                Dim inpList As New List(Of V6.T_GENERAL_DATA_TWO)
                ' Monthly returns send six entries, one per paired month from AprOct to SepMar,
                ' taken from the First to Sixth fields in that order. Any other period value takes
                ' the Else branch.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    ' Only First and Second are sent here, tagged AprOct and JulJan, so any values
                    ' in Third to Sixth are left out of the object. DurationSpecified is True on
                    ' every period entry, unlike the yearly wrappers above.
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.INPUTCREDIT63AS = inpList.ToArray
                ' Without this new list, the next group's array would also hold the
                ' INPUTCREDIT63AS entries, giving twelve rather than six in the Monthly case.
                inpList = New List(Of V6.T_GENERAL_DATA_TWO)
                ' Same six-or-two layout as above, reading the I1_11_1 fields into
                ' INELIGIBLECREDIT63AS.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.INELIGIBLECREDIT63AS = inpList.ToArray
                inpList = New List(Of V6.T_GENERAL_DATA_TWO)
                ' Same layout, reading the I1_11_2 fields into ELIGIBLECREDIT63AS.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_2_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.ELIGIBLECREDIT63AS = inpList.ToArray
                inpList = New List(Of V6.T_GENERAL_DATA_TWO)
                ' Same layout, reading the I1_11_3 fields into COMMONCREDIT63AS.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_3_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.COMMONCREDIT63AS = inpList.ToArray

                inpList = New List(Of V6.T_GENERAL_DATA_TWO)
                ' Same layout, reading the I1_11_4 fields into INELIGIBLECOMMONCREDIT63AS.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_4_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.INELIGIBLECOMMONCREDIT63AS = inpList.ToArray

                inpList = New List(Of V6.T_GENERAL_DATA_TWO)
                ' Same layout, reading the I1_11_5 fields into ELIGIBLECOMMONCREDIT63AS.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_11_5_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.ELIGIBLECOMMONCREDIT63AS = inpList.ToArray

                inpList = New List(Of V6.T_GENERAL_DATA_TWO)
                ' Same layout again, but from the I1_12 fields. The result goes to AMOUNTRESERVEDS
                ' rather than a rule 6(3A) credit array.
                If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    inpList.Add(New V6.T_GENERAL_DATA_TWO() With {.Value = I1_12_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
                .AMOUNTPAYABLECENVATCREDIT.AMOUNTRESERVEDS = inpList.ToArray

                ' These two sections are built by the helper methods. Any exception they throw is
                ' caught by the Catch below like the rest of this function's errors.
                .AMOUNTPAYABLECENVATCREDIT63A = V6_getAmountPayableUnderRule6_3A()
                .CENVATCRSTCE = V6_getCenvatTakenAndUtilised()
            End With
        Catch ex As Exception
            ' With a debugger attached, the message shows the method label, the error text and the
            ' stack trace on separate lines; {0} in the format string is the newline. Otherwise
            ' only the label and message are shown.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_get_CENVAT ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_get_CENVAT " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A bare Throw rethrows the same exception with its original stack trace. The caller
            ' therefore still sees the failure after the user closes the message box, whichever
            ' button is pressed.
            Throw
        End Try

        ' The object is returned only when every step succeeded. After an exception the message
        ' is shown and the exception is passed on to the caller, so a partly filled CENVAT is
        ' never returned.
        Return retobj
    End Function
End Class
