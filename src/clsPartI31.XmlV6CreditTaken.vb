' Turns amounts held on this class into arrays of V6.T_GENERAL_DATA_TWO records, with one method
' per group of amounts. Each method reads only its own I3_2_n property family: inputs use n=1,
' capital goods n=2, direct input services n=3, input service distributor n=4, and LTU inter-unit
' transfer payments n=5. The shared field m_ReturnUnitPeriod sets the shape of every result.
' Monthly gives six records, from AprOct through SepMar; any other value gives two records, AprOct
' and JulJan. The methods do not call each other, so they need no call order. On any exception a
' method shows a message box and returns the records built so far instead of rethrowing.
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.IO

Partial Public Class clsPartI31
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Builds the records for the I3_2_1 amounts. Monthly returns six records whose Value comes
    ''' from I3_2_1_First through I3_2_1_Sixth in that order. Any other period returns two records,
    ''' from First and Second. An exception can cut the array short.
    ''' </summary>
    Friend Function V6_getInputs() As V6.T_GENERAL_DATA_TWO()

        ' This list is declared outside the Try so that the Catch block can still return whatever
        ' it holds when a later step throws.
        Dim v6Collection As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            ' The one variable is reused for every record. Each block gives it a New instance
            ' before filling it, so records already added to the list are not touched.
            Dim v6Data As V6.T_GENERAL_DATA_TWO = Nothing

            ' Only the exact Monthly value takes the six-record path. Every other
            ' enReturnUnitPeriod value falls to the two-record Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A fresh object is needed here. If this line were dropped, the With block would
                ' overwrite the previous record, and the list would hold the same instance several
                ' times.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Duration is treated as present only when this flag is True, in the
                    ' xxxSpecified style of XML-serializable classes. Leaving it False would drop
                    ' the period label from the record.
                    .DurationSpecified = True

                    ' Description is never filled in these methods, so its flag stays False and
                    ' the record carries only Duration and Value.
                    .DescriptionSpecified = False

                    ' "F0" writes the amount as fixed-point text with no decimals, using the
                    ' current culture, so a fractional amount is rounded. For example, 1234.56
                    ' becomes "1235" and 0 becomes "0".
                    .Value = I3_2_1_First.ToString("F0")

                End With
                ' The order of these Add calls is the order of the returned array. Consumers that
                ' match array positions to periods depend on this AprOct-first sequence.
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    ' The six monthly labels step their start month forward by one, from Apr
                    ' through Sep, and each label spans the same seven-month window shifted along.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_Third.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_Fourth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_Fifth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_Sixth.ToString("F0")

                End With
                v6Collection.Add(v6Data)


            Else
                ' In the non-monthly case only two of the six properties are read. I3_2_1_Third
                ' through I3_2_1_Sixth are ignored here even if they hold values.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    ' The second record is labelled JulJan, not MayNov. So I3_2_1_Second means a
                    ' different period here than in the monthly branch.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_1_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

            End If

            ' ToArray copies the list into a new array, giving the caller a fixed-size result: six
            ' or two elements on success.
            Return v6Collection.ToArray

        Catch ex As Exception
            ' A debugger being attached only changes how much detail the message shows. Both paths
            ' carry on to the same return.
            If (System.Diagnostics.Debugger.IsAttached) Then
                ' In the format string, {1} is the method label, {0} is a line break, {2} is the
                ' exception message and {3} is the stack trace. The OK/Cancel result is not read.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getInputs ", _
                                              ex.Message, _
                                              ex.StackTrace), "Dortaza easy to e-file ST3", _
                                              MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getInputs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This returns a partial array on failure. For example, if reading I3_2_1_Fourth
            ' throws in monthly mode, the caller gets three records, AprOct, MayNov and JunDec,
            ' with no sign that the last three are missing.
            Return v6Collection.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Same construction as V6_getInputs, but the values come from I3_2_2_First through
    ''' I3_2_2_Sixth. The array has six records for Monthly, two otherwise, or fewer after an
    ''' exception.
    ''' </summary>
    Friend Function V6_getCapitalGoods() As V6.T_GENERAL_DATA_TWO()

        ' Declared before the Try so that the partial list stays reachable from the Catch.
        Dim v6Collection As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            Dim v6Data As V6.T_GENERAL_DATA_TWO = Nothing

            ' This test reads the class-level m_ReturnUnitPeriod each time the method runs.
            ' Changing that field between calls changes the length of the next result.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' Each value is rounded to a whole number by "F0". For example, an amount of
                    ' 99.5 comes out as whole-number text with no decimal separator.
                    .Value = I3_2_2_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_Third.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_Fourth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_Fifth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_Sixth.ToString("F0")

                End With
                v6Collection.Add(v6Data)


            Else
                ' For any period that is not Monthly, I3_2_2_Third through I3_2_2_Sixth are not
                ' read.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    ' As in the other methods, the second non-monthly record uses JulJan, and it
                    ' takes its value from I3_2_2_Second.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_2_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

            End If

            Return v6Collection.ToArray

        Catch ex As Exception
            ' The error report branches on the debugger only. The stack trace appears in the
            ' dialog just when one is attached.
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getCapitalGoods ", _
                                              ex.Message, _
                                              ex.StackTrace), "Dortaza easy to e-file ST3", _
                                              MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getCapitalGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The exception is swallowed here. Callers see a shorter array, holding only the
            ' records added before the failing step, rather than an error.
            Return v6Collection.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Builds the records for the I3_2_3 amounts using the same six-or-two pattern keyed on
    ''' m_ReturnUnitPeriod. The ordering, labels and failure behaviour match the other methods in
    ''' this file.
    ''' </summary>
    Friend Function V6_getDirectInputServices() As V6.T_GENERAL_DATA_TWO()

        Dim v6Collection As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            Dim v6Data As V6.T_GENERAL_DATA_TWO = Nothing

            ' Monthly maps I3_2_3_First through I3_2_3_Sixth to AprOct, MayNov, JunDec, JulJan,
            ' AugFeb and SepMar, in that order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                ' Each record gets its own instance. Sharing one object would leave every list
                ' slot showing the last assigned Duration and Value.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_Third.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_Fourth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_Fifth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_Sixth.ToString("F0")

                End With
                v6Collection.Add(v6Data)


            Else
                ' The non-monthly branch emits only AprOct and JulJan. It reads I3_2_3_First and
                ' I3_2_3_Second and nothing else.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_3_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

            End If

            ' A successful call always returns exactly six elements for Monthly and two for any
            ' other period.
            Return v6Collection.ToArray

        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getDirectInputServices ", _
                                              ex.Message, _
                                              ex.StackTrace), "Dortaza easy to e-file ST3", _
                                              MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getDirectInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' If a getter throws partway through, the array holds only the records added before
            ' that getter ran.
            Return v6Collection.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Produces the records for the I3_2_4 amounts. The structure and branch rules are identical to
    ''' the three methods above, and only the source properties and the label in the error text
    ''' differ.
    ''' </summary>
    Friend Function V6_getInputServiceDistributor() As V6.T_GENERAL_DATA_TWO()

        Dim v6Collection As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            Dim v6Data As V6.T_GENERAL_DATA_TWO = Nothing

            ' The branch depends only on the shared period field. The amounts themselves play no
            ' part in choosing six or two records.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' A zero amount still produces a record, with Value "0". Records are never
                    ' skipped because of their amount.
                    .Value = I3_2_4_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_Third.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_Fourth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_Fifth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_Sixth.ToString("F0")

                End With
                v6Collection.Add(v6Data)


            Else
                ' Other periods yield two records, and I3_2_4_Third through I3_2_4_Sixth are left
                ' unread.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_4_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

            End If

            Return v6Collection.ToArray

        Catch ex As Exception
            ' The attached-debugger path shows the full stack trace. The other path shows only the
            ' method label and the message.
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getInputServiceDistributor ", _
                                              ex.Message, _
                                              ex.StackTrace), "Dortaza easy to e-file ST3", _
                                              MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getInputServiceDistributor " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the records collected so far, which may be empty if the first getter threw.
            Return v6Collection.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Builds the records for the I3_2_5 amounts with the same six-or-two layout as the other
    ''' methods. On failure it reports the error and returns a partial array.
    ''' </summary>
    Friend Function V6_getPaymentLtuInterUnitTransfer() As V6.T_GENERAL_DATA_TWO()

        Dim v6Collection As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            Dim v6Data As V6.T_GENERAL_DATA_TWO = Nothing

            ' Monthly output lists I3_2_5_First through I3_2_5_Sixth in period order, starting
            ' with AprOct.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_Third.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_Fourth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_Fifth.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' This is the last monthly record, SepMar. After it the list holds six
                    ' entries.
                    .Value = I3_2_5_Sixth.ToString("F0")

                End With
                v6Collection.Add(v6Data)


            Else
                ' Non-monthly output is two records. The first is AprOct from I3_2_5_First.
                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_First.ToString("F0")

                End With
                v6Collection.Add(v6Data)

                v6Data = New V6.T_GENERAL_DATA_TWO
                With v6Data
                    ' The second non-monthly record is JulJan, filled from I3_2_5_Second.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = I3_2_5_Second.ToString("F0")

                End With
                v6Collection.Add(v6Data)

            End If

            ' The list is copied into the returned array. Later changes to the underlying
            ' properties do not affect this array's Value strings.
            Return v6Collection.ToArray

        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getPaymentLtuInterUnitTransfer ", _
                                              ex.Message, _
                                              ex.StackTrace), "Dortaza easy to e-file ST3", _
                                              MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getPaymentLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other methods, the caller cannot tell a failed build from a complete one
            ' except by the array length.
            Return v6Collection.ToArray
        End Try
    End Function


End Class
