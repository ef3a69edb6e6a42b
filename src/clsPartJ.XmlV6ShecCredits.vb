' Builds the per-period credit and balance figures for one return as arrays of duration-tagged
' records. Each of the three functions reads m_ReturnUnitPeriod to decide the layout. For monthly
' returns it emits six records in the order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar. For
' any other period it emits two records, AprOct and JulJan. The values come from the J33, J34 and
' J35 period properties of this partial class, formatted as whole numbers. Nothing here writes
' shared state, so the functions can be called in any order and repeatedly.
Partial Public Class clsPartJ
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns one T_GENERAL_DATA_TWO per period for the J33 figures, with six records for a
    ''' monthly return and two otherwise. On an exception it shows a message box and returns
    ''' whatever records were already built, so the caller always gets an array and never Nothing.
    ''' </summary>
    Friend Function V6_getSHECDistributedCredits() As V6.T_GENERAL_DATA_TWO()
        ' Declared outside the Try so the Catch block can still return the records collected
        ' before a failure.
        Dim V6_GENERAL_DATA = New System.Collections.Generic.List(Of V6.T_GENERAL_DATA_TWO)()
        Try
            Dim distributedCredits As V6.T_GENERAL_DATA_TWO = Nothing
            ' Only the exact Monthly value takes the six-record path. Every other
            ' enReturnUnitPeriod value, including any added later, falls through to the two-record
            ' layout below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '1st Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" renders the number with no decimal places and no group separators, so a
                    ' value of 12345 becomes "12345".
                    .Value = J33_First.ToString("F0")
                End With
                ' Records are added in period order, and the returned array keeps that order, so
                ' AprOct is always element 0.
                V6_GENERAL_DATA.Add(distributedCredits)

                '2nd Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '3rd Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Third.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '4th Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The fourth monthly figure goes to JulJan, the same duration that the second
                    ' figure uses in the non-monthly branch.
                    .Value = J33_Fourth.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '5th Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fifth.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '6th Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Sixth.ToString("F0")
                End With
                ' After this Add the monthly list holds exactly six records, indexed 0 to 5 from
                ' AprOct through SepMar.
                V6_GENERAL_DATA.Add(distributedCredits)
            Else
                '1st Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                ' The non-monthly layout starts with the same AprOct record built from J33_First,
                ' so element 0 means the same thing in both layouts.
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_First.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)
                '2nd Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    ' Here J33_Second is tagged JulJan rather than MayNov. The same property
                    ' therefore lands on a different duration depending on the return period, and
                    ' anything that indexes this array must allow for that.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)
            End If
            ' ToArray copies the list, so the result has length 6 for monthly returns and 2
            ' otherwise when no exception occurs.
            Return V6_GENERAL_DATA.ToArray()
        Catch ex As Exception
            ' With a debugger attached the message carries the method label, the exception message
            ' and the stack trace on separate lines. Without one the user sees only a short
            ' message.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the method label, {2} the
                ' message and {3} the stack trace. The OK/Cancel result is not read, so both
                ' buttons lead to the same return.
                MessageBox.Show(
                    String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                        Environment.NewLine,
                        "V6.getSHECDistributedCredits ",
                        ex.Message, ex.StackTrace),
                    "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OKCancel,
                    MessageBoxIcon.Error)
            Else
                MessageBox.Show(
                    "V6.getSHECDistributedCredits " & ex.Message,
                    "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Information)
            End If
            ' Returns the records added before the exception. If the failure came while building
            ' the first record, this is an empty array.
            Return V6_GENERAL_DATA.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Mirrors V6_getSHECDistributedCredits record for record but reads the J34 figures. It uses
    ''' the same period test, the same duration order and the same error handling that returns a
    ''' partial array.
    ''' </summary>
    Friend Function V6_getSHECNonDistributableCredits() As V6.T_GENERAL_DATA_TWO()
        Dim V6_GENERAL_DATA = New System.Collections.Generic.List(Of V6.T_GENERAL_DATA_TWO)()
        Try
            Dim distributedCredits As V6.T_GENERAL_DATA_TWO = Nothing
            ' The same Monthly test as the other functions keeps all three arrays the same length
            ' for a given return, so their elements line up by index.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '1st Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As with J33, the value is a whole-number string with no decimal places.
                    .Value = J34_First.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '2nd Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Second.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '3rd Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Third.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '4th Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fourth.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '5th Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fifth.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '6th Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Sixth.ToString("F0")
                End With
                ' The monthly J34 list is now complete with six records in the fixed duration
                ' order.
                V6_GENERAL_DATA.Add(distributedCredits)
            Else
                '1st Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_First.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)
                '2nd Period:
                distributedCredits = New V6.T_GENERAL_DATA_TWO()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' J34_Second maps to JulJan in the non-monthly layout, matching the J33
                    ' mapping.
                    .Value = J34_Second.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)
            End If
            ' The result has length 6 or 2, matching the array built from the J33 figures for the
            ' same return.
            Return V6_GENERAL_DATA.ToArray()
        Catch ex As Exception
            ' The error display follows the same pattern as the other functions, with a method
            ' label that names this function.
            If Debugger.IsAttached Then
                MessageBox.Show(
                    String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                        Environment.NewLine,
                        "V6.getSHECNonDistributableCredits ",
                        ex.Message, ex.StackTrace),
                    "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OKCancel,
                    MessageBoxIcon.Error)
            Else
                MessageBox.Show(
                    "V6.getSHECNonDistributableCredits " & ex.Message,
                    "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Information)
            End If
            ' Returns any J34 records built before the failure, so the array can be shorter than
            ' the J33 array for the same return.
            Return V6_GENERAL_DATA.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the J35 balances as T_GENERAL_DATA_FOUR records. They use the same period test and
    ''' duration order as the two credit functions but a separate duration enumeration,
    ''' T_GENERAL_DATA_FOURDuration.
    ''' </summary>
    Friend Function V6_getSHECClosingBalance() As V6.T_GENERAL_DATA_FOUR()
        Dim V6_GENERAL_DATA = New System.Collections.Generic.List(Of V6.T_GENERAL_DATA_FOUR)()
        Try
            ' The variable name is reused from the credit functions, but here it holds the J35
            ' balance records.
            Dim distributedCredits As V6.T_GENERAL_DATA_FOUR = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '1st Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' This record type is given only Duration, its flag and Value. No description
                    ' flag is set here, unlike the T_GENERAL_DATA_TWO records.
                    .Value = J35_First.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '2nd Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '3rd Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J35_Third.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '4th Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Fourth.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '5th Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J35_Fifth.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)

                '6th Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J35_Sixth.ToString("F0")
                End With
                ' After this Add the six J35 balances line up by index with the six monthly J33
                ' and J34 records.
                V6_GENERAL_DATA.Add(distributedCredits)
            Else
                '1st Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J35_First.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)
                '2nd Period:
                distributedCredits = New V6.T_GENERAL_DATA_FOUR()
                With distributedCredits
                    ' The second non-monthly balance, J35_Second, is tagged JulJan, as in the
                    ' other two functions.
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With
                V6_GENERAL_DATA.Add(distributedCredits)
            End If
            ' The result has 6 or 2 records and follows the same layout as the two credit arrays.
            Return V6_GENERAL_DATA.ToArray()
        Catch ex As Exception
            ' On failure the user sees the same kind of message as in the other functions,
            ' labelled with this function's name.
            If Debugger.IsAttached Then
                MessageBox.Show(
                    String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                        Environment.NewLine,
                        "V6.getSHECClosingBalance ",
                        ex.Message, ex.StackTrace),
                    "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OKCancel,
                    MessageBoxIcon.Error)
            Else
                MessageBox.Show(
                    "V6.getSHECClosingBalance " & ex.Message,
                    "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Information)
            End If
            ' Returns any balances built before the exception, possibly none, so callers should
            ' not assume a fixed length.
            Return V6_GENERAL_DATA.ToArray()
        End Try
    End Function

End Class
