' Turns four groups of numeric fields (the E3_, E4_, E5_ and E6_ families) into arrays of
' EvsaTia.V6.T_GENERAL_DATA_ONE entries, with one builder method per group. Each builder reads
' m_ReturnUnitPeriod to choose a layout. The Monthly layout yields six duration-tagged entries
' plus a total. Any other period yields two duration-tagged entries plus a total. The builders
' only read the object's state and raise no property-change notifications. None of them throws to
' its caller: a failure shows a dialog, and the method returns whatever entries it built before
' the failure.
Partial Public Class clsPartE
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "6.1"
    ''' <summary>
    ''' Builds the entries for the E3_ fields. The order of the returned array is fixed: the period
    ''' entries come first, in calendar order of their Duration tags, and the Total entry comes
    ''' last. Callers get 7 entries for Monthly, 3 for any other period, or fewer if an exception
    ''' interrupts the build.
    ''' </summary>
    Friend Function V6_getTaxRuleSixOneAs() As EvsaTia.V6.T_GENERAL_DATA_ONE()
        ' The list is declared outside the Try, so the entries added before an exception still
        ' reach the Return below.
        Dim ls As New List(Of EvsaTia.V6.T_GENERAL_DATA_ONE)
        Try
            Dim LObj As EvsaTia.V6.T_GENERAL_DATA_ONE = Nothing
            ' Only the Monthly value takes this branch. Every other enReturnUnitPeriod value,
            ' including any added later, falls to the Else layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_First.ToString("F0")}
                ' Clearing LObj does not affect the list, which keeps its own reference to the
                ' entry. Each slot gets a fresh object, so no two entries share an instance.
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Third
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_Third.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.4 Fourth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_Fourth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.5 Fifth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_Fifth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.6 Sixth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_Sixth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.7 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E3_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            Else
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E3_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E3_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            End If
        Catch ex As Exception
            ' When a debugger is attached, the dialog shows the method label, the message and the
            ' stack trace, separated by Environment.NewLine. Otherwise it shows only the label and
            ' the message. In both cases, the button the user picks is ignored and execution
            ' continues to the Return.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTaxRuleSixOneAs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' The label is joined to the message by plain concatenation. The trailing space in
                ' the label separates the two parts.
                MessageBox.Show("V6.getTaxRuleSixOneAs " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' ToArray copies the list into a new array. If the first constructor or ToString call
        ' fails, the result is empty rather than Nothing, so callers can index or loop over it
        ' without a null check.
        Return ls.ToArray()
    End Function

    ''' <summary>
    ''' Same layout, flags and error handling as V6_getTaxRuleSixOneAs, but the values are read from
    ''' the E4_ fields. The array has 7 entries for Monthly and 3 otherwise, with Total last.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts6_3() As EvsaTia.V6.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of EvsaTia.V6.T_GENERAL_DATA_ONE)
        Try
            Dim LObj As EvsaTia.V6.T_GENERAL_DATA_ONE = Nothing
            ' The branch test is identical to the other builders. All four methods therefore
            ' switch between layouts together when m_ReturnUnitPeriod changes.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Third
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_Third.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.4 Fourth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_Fourth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.5 Fifth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_Fifth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.6 Sixth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_Sixth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.7 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E4_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            Else
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E4_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E4_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The label identifies this method, so a dialog can be traced back to the group of
                ' fields that failed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts6_3 " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' A partly built array can be returned after an error. A caller that expects exactly 3 or
        ' 7 entries will see fewer.
        Return ls.ToArray()
    End Function

    ''' <summary>
    ''' Same structure as the other builders, reading the E5_ fields. If the Duration tags or the
    ''' entry count change in one method, the same change must be made in all four to keep them
    ''' consistent.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts4A() As EvsaTia.V6.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of EvsaTia.V6.T_GENERAL_DATA_ONE)
        Try
            Dim LObj As EvsaTia.V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly gives six period entries from E5_First through E5_Sixth, followed by
            ' E5_Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Third
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_Third.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.4 Fourth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_Fourth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.5 Fifth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_Fifth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.6 Sixth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_Sixth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.7 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E5_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            Else
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E5_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E5_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The debugger dialog uses OKCancel and the Hand icon. The other dialog uses OK
                ' and the Information icon. Neither choice changes what the method returns.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4A " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Even after an error, a non-null array is returned.
        Return ls.ToArray()
    End Function

    ''' <summary>
    ''' Builds the entries for the E6_ fields, in the same order and with the same flags as the
    ''' other three builders.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts4C() As EvsaTia.V6.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of EvsaTia.V6.T_GENERAL_DATA_ONE)
        Try
            Dim LObj As EvsaTia.V6.T_GENERAL_DATA_ONE = Nothing
            ' As in the other methods, the array has 7 entries for Monthly and 3 for any other
            ' period.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Third
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_Third.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.4 Fourth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_Fourth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.5 Fifth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_Fifth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.6 Sixth
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_Sixth.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.7 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E6_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            Else
                ' --> 6.1 First
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_First.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.2 Second
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = E6_Second.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
                ' --> 6.3 Total
                LObj = New EvsaTia.V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = E6_Total.ToString("F0")}
                ls.Add(LObj) : LObj = Nothing
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The exception is handled here and does not propagate. The caller cannot tell
                ' from the return value alone whether an error occurred.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4C ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4C " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' The returned array is a new copy. Changes a caller makes to it do not affect the list,
        ' and the E6_ fields are left untouched.
        Return ls.ToArray()
    End Function
#End Region

End Class
