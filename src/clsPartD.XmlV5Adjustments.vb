Imports System.ComponentModel
Imports System.Xml.Serialization
Imports EvsaTia.V5

Partial Public Class clsPartD
    Implements INotifyPropertyChanged

#Region "V5_6_3"
    ''' <summary>
    ''' Builds the rows for excess tax paid earlier from the D4_* amounts. Rows are added in period
    ''' order with the Total row last, and the returned array keeps that order.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts6_3() As V5.T_GENERAL_DATA_ONE()
        ' The list is created before the Try so that the Catch block can still return the rows
        ' added before an exception. It starts empty, so a failure while building the first row
        ' gives an empty array rather than Nothing.
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            ' tmp is only a working reference. Each row is built in it and added to lst, and tmp
            ' is given a new object before the next row is built.
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            ' Only Monthly takes the six-row layout. Every other enReturnUnitPeriod value falls
            ' through to the half-year layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    ' AprOct is the first Duration in both branches, and in both it takes the
                    ' First amount, D4_First.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    ' With XmlSerializer, a member paired with a ...Specified flag is written only
                    ' when the flag is True. Each row therefore carries a Duration or a
                    ' Description, never both.
                    .DurationSpecified = True
                    ' Setting DescriptionSpecified to False is what keeps Description out of the
                    ' output, whatever value Description happens to hold on this new object.
                    .DescriptionSpecified = False
                    ' "F0" rounds to a whole number with no decimals and no group separators, so
                    ' 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = D4_First.ToString("F0")
                End With
                ' Each Add appends to the end of lst, so the order of the Add calls is the order
                ' of the returned array.
                lst.Add(tmp)

                ' Every row needs a fresh instance. Reusing the previous object would make the
                ' list hold the same row several times, all showing the values set last.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Here D4_Second fills the MayNov row, while the half-year branch below puts
                    ' the same D4_Second into JulJan. The meaning of each D4_ amount therefore
                    ' depends on m_ReturnUnitPeriod at the time of the call.
                    .Value = D4_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    ' Clearing DurationSpecified is what leaves Duration out of this row. The
                    ' property itself is never assigned in this row and keeps whatever default the
                    ' new object has.
                    .DurationSpecified = False
                    ' The Total row has no Duration.
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D4_Total is written as it stands and is not summed from the six rows above,
                    ' so it can differ from their sum.
                    .Value = D4_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' Half-year layout: D4_First goes to AprOct and D4_Second goes to JulJan. MayNov,
                ' JunDec, AugFeb and SepMar are not emitted, and D4_Third to D4_Sixth are not
                ' read.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    ' JulJan is the second row in this branch, so a half-yearly return yields
                    ' AprOct, JulJan and Total, in that order.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' As in the monthly branch, the Total figure is D4_Total itself and is not
                    ' recomputed from the two half-year rows. For example, rows of 100 and 200 can
                    ' sit beside a Total of any value.
                    .Value = D4_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            ' Monthly yields seven rows and any other period yields three.
            Return lst.ToArray

        Catch ex As Exception
            ' With a debugger attached the message includes the stack trace; otherwise only the
            ' exception message is shown.
            If System.Diagnostics.Debugger.IsAttached Then
                ' The dialog offers OK and Cancel, but its result is not read, so either button
                ' leads to the same Return below. In the format string, {0} supplies the line
                ' breaks that put Err and Stack on their own lines after the method tag.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside a debugger, the tag "V5.getExcessPaidEarlierAdjusts6_3" is put in front
                ' of ex.Message so the dialog shows which builder failed. The dialog has a single
                ' OK button and an Information icon.
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts6_3 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The rows added before the failure are still returned, so the array can be shorter
            ' than seven or three rows, or empty. The caller gets no exception.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds rows with the same layout and rules as V5_getExcessPaidEarlierAdjusts6_3, filled from
    ''' the D5_* amounts.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts4A() As V5.T_GENERAL_DATA_ONE()
        ' Reads D5_First to D5_Sixth and D5_Total exactly where the 6_3 builder reads the matching
        ' D4_ amounts. The list is again declared outside the Try, so a failure returns the rows
        ' built so far.
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            ' The branch test reads the m_ReturnUnitPeriod field directly, so the layout follows
            ' the field's value at the moment of the call. If the field changes between calls to
            ' the different builders, their arrays can have different lengths.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 keeps the sign and rounds away the fraction, so a negative D5_First such
                    ' as -12.7 is written as "-13" with the culture's negative sign.
                    .Value = D5_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D5_Total is taken as it stands and is not checked against the period rows.
                    .Value = D5_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' In the half-year layout D5_Second maps to JulJan, not MayNov, and D5_Third to
                ' D5_Sixth are not read.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    ' Between the two layouts, this first row is identical, the second row takes
                    ' D5_Second in both but changes its Duration from MayNov to JulJan, and the
                    ' monthly rows three to six drop out.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D5_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            ' The caller can tell a full result from a partial one only by length: seven rows for
            ' Monthly, three otherwise. Anything shorter means the Catch path ran.
            Return lst.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' In the debugger dialog, {0} is a line break, {1} the method tag, {2} the message
                ' and {3} the stack trace. The text therefore reads tag and colon, then Err and
                ' Stack on separate lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts4A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds rows with the same layout and rules as V5_getExcessPaidEarlierAdjusts6_3, filled from
    ''' the D6_* amounts.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts4C() As V5.T_GENERAL_DATA_ONE()
        ' lst is declared outside the Try so the Catch can return it. For example, if an exception
        ' occurs while D6_Fourth is being formatted, the caller receives the three rows AprOct,
        ' MayNov and JunDec that were already added.
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row is the only one whose Value does not come from a period
                    ' amount. It is D6_Total rounded by F0, so 4567.6 gives "4568".
                    .Value = D6_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' In the half-year layout D6_First goes to AprOct and D6_Second to JulJan, and the
                ' Total row follows them.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D6_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            Return lst.ToArray

        Catch ex As Exception
            ' Debugger.IsAttached is checked at the moment of the failure, so the same build shows
            ' the longer dialog with the stack trace only when it runs under a debugger.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts4A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the book adjustment rows with the same layout and rules as
    ''' V5_getExcessPaidEarlierAdjusts6_3, filled from the D7_* amounts.
    ''' </summary>
    Public Function V5_getBookGovtDeptAdjs() As V5.T_GENERAL_DATA_ONE()
        ' Like the other builders, this one keeps no state beyond its local list. Calling it twice
        ' builds two separate arrays of new row objects from the D7_ amounts as they stand at each
        ' call.
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            ' No recalculation is done before the D7_ amounts are read, so the rows reflect
            ' whatever values those amounts hold when this method is called.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D7_Total is formatted with F0 like the period rows, so a Total of 0 is
                    ' written as "0" rather than being left out.
                    .Value = D7_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' In the half-year layout D7_First goes to AprOct and D7_Second to JulJan, and
                ' D7_Third to D7_Sixth are not read.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D7_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            ' For a half-yearly return the array is AprOct from D7_First, JulJan from D7_Second
            ' and Total from D7_Total. For example, 150.4, 49.6 and 200 become "150", "50" and
            ' "200".
            Return lst.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The tag "V5.getBookGovtDeptAdjs" at the start of the text identifies this
                ' builder in the dialog.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getBookGovtDeptAdjs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lst.ToArray
        End Try
    End Function
#End Region

End Class
