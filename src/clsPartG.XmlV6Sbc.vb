' Turns four groups of numeric fields, G14 through G17, into arrays of T_GENERAL_DATA_THREE rows,
' one array per group, with every amount written as whole-number text. All four functions have the
' same shape. The class field m_ReturnUnitPeriod picks the layout: seven rows (six period rows
' plus a total) when it equals Monthly, or three rows (two period rows plus a total) for any other
' value. Every row sets either its Duration or its Description, never both, and the matching
' Specified flag marks which one is meaningful. On any exception a message box is shown and the
' rows built so far are returned, so the error does not reach the caller.
Partial Public Class clsPartG
    Implements System.ComponentModel.INotifyPropertyChanged



    ''' <summary>
    ''' Builds the G14 group's rows. The fields are read at call time, so they must be filled in
    ''' before this runs. Result order is fixed by the order of the Add calls, with the periods
    ''' first and the total last. For example, in Monthly mode with G14_First = 1200.4 and G14_Total
    ''' = 7200, the array has seven entries whose first Value is "1200" and whose last Value is
    ''' "7200".
    ''' </summary>
    Friend Function V6_getSBCInterestPaid() As V6.T_GENERAL_DATA_THREE()

        ' Declared outside the Try so the Catch block can still return whatever rows were added
        ' before a failure.
        Dim DTL As New List(Of V6.T_GENERAL_DATA_THREE)

        Try
            ' Reused as a holder for each row. Every assignment creates a new object, so the list
            ' ends up with distinct instances rather than several references to one row.
            Dim DTL_Row As V6.T_GENERAL_DATA_THREE = Nothing

            ' Only an exact Monthly value selects the six-period layout. Every other value of
            ' m_ReturnUnitPeriod falls through to the two-period branch below.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' Duration carries the period, and DescriptionSpecified is False so Description is
                ' left unused. The format "F0" renders the number with no decimal places and no
                ' group separators, so 15000.25 becomes "15000".
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' The six period rows run AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar and take
                ' G14_First to G14_Sixth in that order. Pairing a field with the wrong Duration
                ' here would put an amount under another period without any error being raised.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_Third.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_Fourth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_Fifth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_Sixth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' The total row reverses the flags: DurationSpecified is False and Description is
                ' Total. G14_Total is written as stored and is not recomputed from the six period
                ' values, so any difference between them passes through unchanged.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G14_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)

            Else

                ' Non-monthly layout. G14_First still goes to AprOct, as in the monthly branch.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' G14_Second is placed under JulJan, skipping the MayNov and JunDec slots.
                ' G14_Third to G14_Sixth are not read at all in this branch.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G14_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G14_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)
            End If

            ' Copies the list into a new array. It has length seven in Monthly mode and three
            ' otherwise.
            Return DTL.ToArray

        Catch ex As Exception
            ' With a debugger attached, the box shows the method tag, the exception message and
            ' the stack trace on separate lines, passing Environment.NewLine as format argument
            ' {0}. The OKCancel buttons are offered, but the result is not read, so either choice
            ' continues the same way.
            If System.Diagnostics.Debugger.IsAttached Then
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCInterestPaid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Stop)
            Else
                ' Outside a debugger only the tag and the exception message appear, with a single
                ' OK button.
                System.Windows.Forms.MessageBox.Show("V6.getSBCInterestPaid " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
            ' Returns only the rows completed before the exception, which may be none. The caller
            ' receives an array rather than an exception, and the array's length shows how far
            ' building got.
            Return DTL.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same construction as V6_getSBCInterestPaid, but reading the G15 fields. The message-box tags
    ''' name this function, so a reported error can be traced to the G15 group.
    ''' </summary>
    Friend Function V6_getSBCPenaltyPaid() As V6.T_GENERAL_DATA_THREE()

        Dim DTL As New List(Of V6.T_GENERAL_DATA_THREE)

        Try
            Dim DTL_Row As V6.T_GENERAL_DATA_THREE = Nothing

            ' Branch choice mirrors the G14 version: Monthly gives seven rows, and any other
            ' period value gives three.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' First of the six monthly rows, taken from G15_First and rounded to a whole
                ' number by "F0".
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_Third.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_Fourth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_Fifth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_Sixth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' G15_Total is copied as stored, not summed from G15_First to G15_Sixth.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G15_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)

            Else

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' In the two-period branch G15_Second again lands under JulJan. This matches the
                ' G14 layout, so the two arrays line up period for period.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G15_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G15_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)
            End If

            ' Entries are in Add order: period rows first, total last.
            Return DTL.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCPenaltyPaid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Stop)
            Else
                System.Windows.Forms.MessageBox.Show("V6.getSBCPenaltyPaid " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
            ' As in the other functions, a failure yields the partial list rather than an
            ' exception.
            Return DTL.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the G16 group's rows with the same period mapping. This function reads only its own
    ''' fields, so the values are whatever G16_First to G16_Total hold and are not taken from the
    ''' G14 or G15 arrays.
    ''' </summary>
    Friend Function V6_getSBCTotalPaid() As V6.T_GENERAL_DATA_THREE()

        Dim DTL As New List(Of V6.T_GENERAL_DATA_THREE)

        Try
            Dim DTL_Row As V6.T_GENERAL_DATA_THREE = Nothing

            ' Same Monthly test as above. A period value that was changed after the G14 or G15
            ' arrays were built could make this array use a different layout from theirs.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_Third.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_Fourth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_Fifth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' The sixth period, SepMar, is the last Duration row before the total in the
                ' seven-row layout.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_Sixth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G16_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)

            Else

                ' Non-monthly branch: G16_First goes to AprOct as before.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G16_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' Total row for the three-row layout. For example, G16_First = 500, G16_Second =
                ' 700 and G16_Total = 1200 give the Values "500", "700" and "1200" in that order.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G16_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)
            End If


            ' The same array-copy step as the other functions, giving seven or three rows.
            Return DTL.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Tagged with this function's name so the G16 group can be identified in the
                ' stack-trace message.
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCTotalPaid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Stop)
            Else
                System.Windows.Forms.MessageBox.Show("V6.getSBCTotalPaid " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
            ' Partial result on failure, consistent with the other three functions.
            Return DTL.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the G17 group's rows. The code path and row layout match the three functions above,
    ''' so any change to the period mapping has to be repeated in all four to keep their arrays
    ''' aligned.
    ''' </summary>
    Friend Function V6_getKKCCashArrears() As V6.T_GENERAL_DATA_THREE()

        Dim DTL As New List(Of V6.T_GENERAL_DATA_THREE)

        Try
            Dim DTL_Row As V6.T_GENERAL_DATA_THREE = Nothing

            ' Monthly selects the seven-row G17 layout, and any other value selects the three-row
            ' one.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_Third.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_Fourth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_Fifth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' SepMar takes G17_Sixth. This is the only place that field is read, and only in
                ' Monthly mode.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_Sixth.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' The G17 total row carries Description Total, with DurationSpecified False so no
                ' period is attached.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G17_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)

            Else

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_First.ToString("F0")
                }
                DTL.Add(DTL_Row)

                ' As in the other groups, the second value of the two-period layout is placed
                ' under JulJan, not MayNov.
                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = G17_Second.ToString("F0")
                }
                DTL.Add(DTL_Row)

                DTL_Row = New V6.T_GENERAL_DATA_THREE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total,
                    .DescriptionSpecified = True,
                    .Value = G17_Total.ToString("F0")
                }
                DTL.Add(DTL_Row)
            End If

            ' Returns the G17 rows in Add order, with the total always last.
            Return DTL.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Debug-only detail, as in the other handlers: the message, stack trace and an
                ' OKCancel box whose result is ignored.
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getKKCCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Stop)
            Else
                System.Windows.Forms.MessageBox.Show("V6.getKKCCashArrears " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
            ' Returns whatever G17 rows were built before the failure, possibly an empty array.
            Return DTL.ToArray
        End Try

    End Function

End Class
