' Turns the G12 to G15 amount fields of the class into arrays of V5.T_GENERAL_DATA_THREE rows, one
' array per field group, shaped by the return's unit period. Each of the four public builders
' reads m_ReturnUnitPeriod once. For Monthly it emits six period rows plus a total, and for any
' other value it emits two period rows plus a total, formatting every amount with "F0". The
' builders assign none of the fields they read, so they can be called in any order and repeatedly.
' They differ only on failure: the first shows a message and rethrows, while the other three show
' the message and return whatever rows were built before the failure.
Partial Public Class clsPartG
    Implements System.ComponentModel.INotifyPropertyChanged
#Region "Fields"

#End Region

#Region "Methods"

#Region "Version 5"
    ''' <summary>
    ''' Builds the rows for the other amounts paid: six period rows plus a total for monthly filers,
    ''' and two period rows plus a total otherwise. On error it shows a message and then rethrows
    ''' the exception, so no partial array is returned.
    ''' </summary>
    Public Function V5_getTotalOtherPaids() As V5.T_GENERAL_DATA_THREE()
        ' Rows come out in the order of the Add calls, and ToArray fixes that order in the result:
        ' 7 elements for Monthly, 3 for any other period.
        Dim objList As New List(Of V5.T_GENERAL_DATA_THREE)

        Try

            Dim obj As V5.T_GENERAL_DATA_THREE = Nothing

            ' Only the exact Monthly value takes the six-row branch. Any other value of
            ' m_ReturnUnitPeriod, including whatever it holds before being set, falls to the
            ' two-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each row needs its own New object. If obj were reused without New, every list
                ' slot would point at one instance, and all rows would show the last values
                ' written.
                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    ' Each period row marks Duration as present and Description as absent, and the
                    ' total row does the reverse, so exactly one of the two is flagged per row. If
                    ' these types go through XmlSerializer, a False ...Specified flag leaves that
                    ' member out of the output.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes no decimal places and no group separators and rounds any
                    ' fraction. For example, 1234.6 becomes "1235" and 12345 stays "12345", not
                    ' "12,345". An exception while reading or formatting any G12 value lands in
                    ' the Catch below.
                    .Value = G12_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    ' Monthly rows follow a fixed sequence: AprOct, MayNov, JunDec, JulJan,
                    ' AugFeb, SepMar. They are fed from First through Sixth in that order, so both
                    ' the array position and the Duration tag follow this sequence.
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Second.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Third.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Fourth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Fifth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Sixth.ToString("F0")
                End With
                objList.Add(obj)

                ' The total row carries a Description instead of a Duration. Duration keeps its
                ' default enum value, and only DurationSpecified = False marks it as absent.
                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' G12_Total is copied as given. Nothing here checks that it equals the sum of
                    ' the period values, so any mismatch passes straight into the output.
                    .Value = G12_Total.ToString("F0")
                End With
                objList.Add(obj)
            Else

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    ' In this branch the JulJan row takes G12_Second, not G12_Fourth as in the
                    ' monthly branch, and G12_Third to G12_Sixth are not read at all. With First =
                    ' 500 and Second = 700, the result is AprOct "500", JulJan "700", then the
                    ' total from G12_Total.
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Second.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G12_Total.ToString("F0")
                End With
                objList.Add(obj)
            End If

            ' On success the Total row is always the last element, in both branches.
            Return objList.ToArray
        Catch ex As Exception
            ' Under a debugger the message includes the stack trace. Either way the exception is
            ' rethrown after the message, so the caller never gets a partial list.
            If Diagnostics.Debugger.IsAttached Then
                ' The chosen button is not read, so OK and Cancel both lead to the same rethrow.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getTotalOtherPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                ' MessageBox.Show is modal, so the rethrow below waits until the user dismisses
                ' the box.
                MessageBox.Show("V5.getTotalOtherPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A bare Throw rethrows the same exception with its original stack trace, unlike Throw
            ' ex. The caller sees where the failure happened and must handle it, or it propagates
            ' further.
            Throw
        End Try
        ' Not reached, since the Catch rethrows.
        Return objList.ToArray
    End Function
    ''' <summary>
    ''' Same layout and row order as V5_getTotalOtherPaids, fed from the G13 fields.
    ''' A partial array comes back if any conversion fails.
    ''' </summary>
    Public Function V5_getSBCCashArrears() As V5.T_GENERAL_DATA_THREE()
        ' The list is declared outside the Try so that the Return after End Try can still reach
        ' any rows added before an exception.
        Dim objList As New List(Of V5.T_GENERAL_DATA_THREE)

        Try
            Dim obj As V5.T_GENERAL_DATA_THREE = Nothing

            ' The same branch rule as the G12 builder applies: Monthly gives six period rows plus
            ' Total, and anything else gives two plus Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G13 values go through the same "F0" formatting, so fractional amounts appear
                    ' as rounded whole numbers.
                    .Value = G13_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_Second.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_Third.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_Fourth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_Fifth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_Sixth.ToString("F0")
                End With
                objList.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' Taken from G13_Total as stored, not summed from the six rows above.
                    .Value = G13_Total.ToString("F0")
                End With
                objList.Add(obj)


            Else


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    ' In the two-row layout JulJan is fed from G13_Second, so G13_Third onward are
                    ' ignored for non-monthly returns.
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G13_Second.ToString("F0")
                End With
                objList.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G13_Total.ToString("F0")
                End With
                objList.Add(obj)
            End If

            ' On success the array is returned here, and the Return after End Try is not used.
            Return objList.ToArray

        Catch ex As Exception
            ' Unlike V5_getTotalOtherPaids, this handler does not rethrow. After the message the
            ' exception is dropped and execution continues to the Return after End Try.
            If Diagnostics.Debugger.IsAttached Then
                ' In the format string, {0} is the newline, {1} the method label, {2} the
                ' exception message and {3} the stack trace. Because the label ends with a space,
                ' the first line reads "V5.getSBCCashArrears : ".
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getSBCCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getSBCCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. The array holds the rows added before the failure, in
        ' their normal order, and never the Total row, which is added last. If reading G13_Third
        ' throws on a monthly return, the caller gets two elements, AprOct and MayNov. A failure
        ' on G13_First gives an empty array. A complete result has length 7 or 3, which is the
        ' only way a caller can tell success from failure.
        Return objList.ToArray
    End Function
    ''' <summary>
    ''' Same layout and row order as V5_getTotalOtherPaids, fed from the G14 fields.
    ''' A partial array comes back if any conversion fails.
    ''' </summary>
    Public Function V5_getSBCInterestPaid() As V5.T_GENERAL_DATA_THREE()
        ' Only rows added before any failure survive into the array returned at the end of the
        ' method.
        Dim objList As New List(Of V5.T_GENERAL_DATA_THREE)

        Try
            Dim obj As V5.T_GENERAL_DATA_THREE = Nothing

            ' Monthly gives seven rows and any other period three, with G14_Second feeding MayNov
            ' here and JulJan in the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Formatted with "F0" like the other groups, so 99.5 and 100.4 both come out
                    ' as "100".
                    .Value = G14_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_Second.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_Third.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_Fourth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_Fifth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_Sixth.ToString("F0")
                End With
                objList.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is G14_Total as stored, independent of the period values written
                    ' above it.
                    .Value = G14_Total.ToString("F0")
                End With
                objList.Add(obj)


            Else


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    ' As in the other builders, the second value goes into the JulJan slot when
                    ' the return is not monthly.
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G14_Second.ToString("F0")
                End With
                objList.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G14_Total.ToString("F0")
                End With
                objList.Add(obj)
            End If

            Return objList.ToArray

        Catch ex As Exception
            ' The exception is swallowed here, as in V5_getSBCCashArrears. A caller that needs to
            ' detect failure has to check the array length.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getSBCInterestPaid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getSBCInterestPaid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' For a non-monthly return, if reading G14_Second throws, the result holds only the AprOct
        ' row built from G14_First.
        Return objList.ToArray
    End Function
    ''' <summary>
    ''' Same layout and row order as V5_getTotalOtherPaids, fed from the G15 fields.
    ''' A partial array comes back if any conversion fails.
    ''' </summary>
    Public Function V5_getSBCPenaltyPaid() As V5.T_GENERAL_DATA_THREE()
        Dim objList As New List(Of V5.T_GENERAL_DATA_THREE)

        Try
            Dim obj As V5.T_GENERAL_DATA_THREE = Nothing

            ' The six-row sequence, and the JulJan-from-Second mapping in the Else branch, match
            ' the G12, G13 and G14 builders. For the same period setting, the four arrays
            ' therefore line up element by element.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each G15 amount is rounded to a whole number by "F0" before it is stored as
                    ' text in Value.
                    .Value = G15_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G15_Second.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G15_Third.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G15_Fourth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G15_Fifth.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G15_Sixth.ToString("F0")
                End With
                objList.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' G15_Total is written as stored, and its row is always the last one added on
                    ' the success path.
                    .Value = G15_Total.ToString("F0")
                End With
                objList.Add(obj)


            Else


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G15_First.ToString("F0")
                End With
                objList.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G15_Third to G15_Sixth are not read in this branch.
                    .Value = G15_Second.ToString("F0")
                End With
                objList.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G15_Total.ToString("F0")
                End With
                objList.Add(obj)
            End If

            Return objList.ToArray

        Catch ex As Exception
            ' With a debugger attached, OK and Cancel are offered but the choice is not read.
            ' Either button continues to the Return below.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getSBCPenaltyPaid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getSBCPenaltyPaid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' On a monthly return, a failure on G15_Sixth leaves five rows, AprOct through AugFeb, and
        ' no Total.
        Return objList.ToArray
    End Function
#End Region

#End Region
End Class
