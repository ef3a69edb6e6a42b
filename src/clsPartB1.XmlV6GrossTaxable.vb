' Converts the B1 section's stored figures into arrays of period-tagged entries, one array for
' each of four rows numbered 5 to 8. Each builder reads the shared field m_ReturnUnitPeriod to
' choose the layout. Monthly returns yield six period slots followed by a total. Any other period
' yields two slots followed by a total. Numbers are written as text with no decimal places. On any
' exception the builder shows a message box and still returns whatever entries it had already
' added, so callers can receive a shortened array.
Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged


#Region "V6"
    ''' <summary>
    ''' Builds row 5's entries from B1_5_First through B1_5_Sixth and B1_5_Total. The monthly result
    ''' always has 7 entries and the other result always has 3, and the Total entry comes last in
    ''' both unless an error cuts the list short.
    ''' </summary>
    Friend Function V6_getMoneyEquivalentNonMoneyConsideration() As V6.T_GENERAL_DATA_PAYABLE()
        ' Entries are gathered in a List and copied out with ToArray, so the caller gets a fresh
        ' array and the order of the Add calls is the order of the output.
        Dim arr = New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim A As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Only the Monthly value selects the six-slot layout; every other enReturnUnitPeriod
            ' value, including any added later, falls into the two-slot Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each period entry sets DurationSpecified True and DescriptionSpecified False, so
                ' it is tagged by its period and not by a description. ToString("F0") rounds to a
                ' whole number with no separators, so 1234.6 becomes "1235".
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_Third.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_Fourth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_Fifth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_Sixth.ToString("F0")}
                arr.Add(A)
                ' The Total entry reverses the flags: it carries a Description of Total and no
                ' Duration. B1_5_Total is written as stored and is not recomputed from the six
                ' slots above, so it agrees with them only if it was already set that way.
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_5_Total.ToString("F0")}
                arr.Add(A)
            Else
                ' In the two-slot layout the first value goes to AprOct and the second to JulJan,
                ' not MayNov. B1_5_Third to B1_5_Sixth are not read on this path.
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_5_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_5_Total.ToString("F0")}
                arr.Add(A)
            End If
            ' A normal return happens only after every Add has run, so the array is complete here.
            Return arr.ToArray
        Catch ex As Exception
            ' With a debugger attached the message includes the stack trace and offers OK and
            ' Cancel. The button pressed is not read, so both lead to the same return below.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getMoneyEquivalentNonMoneyConsideration ",
                                                  ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger only the method label and the exception message are shown,
                ' with an information icon rather than an error icon.
                MessageBox.Show("V6.getMoneyEquivalentNonMoneyConsideration " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This returns the entries added before the failure. For example, if building the
            ' third monthly entry threw, the caller gets a 2-element array with no Total entry.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This has the same shape, flags and error handling as row 5 but reads the B1_6 values. Any
    ''' change to the slot order or count should be kept in step across all four builders.
    ''' </summary>
    Friend Function V6_getAmountPayableUnderPartialRevCharge() As V6.T_GENERAL_DATA_PAYABLE()
        Dim arr = New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim A As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' The period choice is read once per call, so a change to m_ReturnUnitPeriod takes
            ' effect the next time this method is called.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                        .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                        .DurationSpecified = True, .DescriptionSpecified = False,
                        .Value = B1_6_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_Third.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_Fourth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_Fifth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_Sixth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_6_Total.ToString("F0")}
                arr.Add(A)
            Else
                ' The Else layout again sends B1_6_First to AprOct and B1_6_Second to JulJan and
                ' ignores the third to sixth B1_6 values.
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_6_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_6_Total.ToString("F0")}
                arr.Add(A)
            End If
            ' The monthly result has 7 entries and the other result has 3, with the Total always
            ' in the last position.
            Return arr.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountPayableUnderPartialRevCharge ",
                                                  ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountPayableUnderPartialRevCharge " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This may be a partial array, just as in the row 5 builder, so callers that index
            ' fixed positions should first check its length.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Row 7 uses V6.T_GENERAL_DATA_TWO and its own Duration and Description enums instead of the
    ''' PAYABLE types. The layout still matches the other rows: six periods plus a total, or two
    ''' periods plus a total.
    ''' </summary>
    Friend Function V6_getGrossTaxableAmount() As V6.T_GENERAL_DATA_TWO()
        Dim arr = New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim A As V6.T_GENERAL_DATA_TWO = Nothing
            ' The same Monthly test as in the other builders decides between 7 entries and 3
            ' entries.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Members are drawn from T_GENERAL_DATA_TWODuration here. Mixing in a value from
                ' the PAYABLE enum would not compile, which keeps the two row types apart.
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_Third.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_Fourth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_Fifth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_Sixth.ToString("F0")}
                arr.Add(A)
                ' The Total entry is tagged by Description and not by Duration, and its value
                ' comes straight from B1_7_Total.
                A = New V6.T_GENERAL_DATA_TWO With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_7_Total.ToString("F0")}
                arr.Add(A)
            Else
                ' The two-slot branch maps B1_7_First to AprOct and B1_7_Second to JulJan.
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_First.ToString("F0")}
                arr.Add(A)
                ' JulJan takes the second value here, while in the monthly branch JulJan holds the
                ' fourth value.
                A = New V6.T_GENERAL_DATA_TWO With {
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_7_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_TWO With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_7_Total.ToString("F0")}
                arr.Add(A)
            End If

            ' The result is returned only after every entry in the chosen branch has been added.
            Return arr.ToArray
        Catch ex As Exception
            ' The label passed here names this method in the message, which is the only way to
            ' tell the four builders apart in the dialog.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getGrossTaxableAmount ",
                                                  ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getGrossTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller still receives an array and never an exception; it may be empty if the
            ' very first entry failed.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds row 8 from the B1_8 values with PAYABLE entries, following the same slot order as
    ''' rows 5 and 6.
    ''' </summary>
    Friend Function V6_getExportService() As V6.T_GENERAL_DATA_PAYABLE()
        Dim arr = New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim A As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly returns fill AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar in that
            ' order, then add the Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_Second.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_Third.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_Fourth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_Fifth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_Sixth.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_8_Total.ToString("F0")}
                arr.Add(A)
            Else
                ' In the non-monthly case only B1_8_First and B1_8_Second are read, and they go to
                ' the AprOct and JulJan slots.
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_First.ToString("F0")}
                arr.Add(A)
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                    .DurationSpecified = True, .DescriptionSpecified = False,
                    .Value = B1_8_Second.ToString("F0")}
                arr.Add(A)
                ' Row 8's total is written as stored in B1_8_Total, just as in the other rows.
                A = New V6.T_GENERAL_DATA_PAYABLE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = B1_8_Total.ToString("F0")}
                arr.Add(A)
            End If
            ' The finished array holds 7 or 3 entries depending on the period read at the start of
            ' the call.
            Return arr.ToArray
        Catch ex As Exception
            ' The error path matches the other builders: it shows the details, swallows the
            ' exception and returns early.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExportService ",
                                                  ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExportService " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Whatever entries were built before the failure are returned, so a short array with
            ' no Total is possible here too.
            Return arr.ToArray
        End Try
    End Function
#End Region
End Class
