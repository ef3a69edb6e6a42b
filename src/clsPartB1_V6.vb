' Builds period-wise rows for four groups of B1 figures (items 23, 24, 25 and 26), returning each
' group as an array of V6.T_GENERAL_DATA_FIVE. Each function reads the shared field
' m_ReturnUnitPeriod to choose the layout. Monthly gives six period rows plus a total row; any
' other value gives two period rows plus a total row. Amounts come from the class's B1_nn_First to
' B1_nn_Sixth and B1_nn_Total members and are written as whole-number strings. The functions only
' read class state and can be called in any order, but the B1 members and m_ReturnUnitPeriod must
' hold their final figures first, since nothing is recomputed here. On an exception a message box
' is shown and the rows built so far are returned instead of the exception being raised.
Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Returns the rows for the B1_23 figures, in the order of the Add calls. Monthly yields
    ''' AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar and Total, seven elements in all. Any other
    ''' mode yields AprOct, JulJan and Total, three elements. Consumers that index into the result
    ''' rely on this order.
    ''' </summary>
    Friend Function V6_getSpcSBCessPayables() As V6.T_GENERAL_DATA_FIVE()
        ' The rows are collected in a list so that the catch path can still hand back the rows
        ' added before a failure.
        Dim lst As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            ' One variable is reused for every row. Each assignment below creates a fresh object,
            ' so rebinding the variable never alters a row already in the list.
            Dim totalSpc As V6.T_GENERAL_DATA_FIVE = Nothing


            ' Any period value other than Monthly, including values not named here, falls to the
            ' shorter two-period layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A period row sets Duration with DurationSpecified True and leaves
                ' DescriptionSpecified False, so the row carries a period and no description. "F0"
                ' formats with zero decimals and rounds: a fractional amount such as 1234.56
                ' becomes "1235", and 1234.4 becomes "1234".
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_23_First.ToString("F0")
                }
                lst.Add(totalSpc)

                ' First through Sixth map onto AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar
                ' in that order. Swapping two assignments would silently put an amount under the
                ' wrong period.
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_23_Second.ToString("F0")
                }
                lst.Add(totalSpc)


                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_23_Third.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_23_Forth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_23_Fifth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                      .Value = B1_23_Sixth.ToString("F0")
                }
                lst.Add(totalSpc)

                ' The total row flips the flags: DurationSpecified is False, DescriptionSpecified
                ' is True and Description is Total, so it is told apart from period rows by its
                ' description rather than a period. Its value is taken from B1_23_Total as stored
                ' and is not summed from the rows above. A total that disagrees with its parts is
                ' passed through unchanged.
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_23_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            Else

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_23_First.ToString("F0")
                }
                lst.Add(totalSpc)

                ' In this layout the Second figure goes under JulJan rather than MayNov, so
                ' B1_23_Second holds the later half's amount. B1_23_Third through B1_23_Sixth are
                ' not read at all.
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_23_Second.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_23_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            End If


            ' This is the normal exit. The Return after End Try is reached only when an exception
            ' was caught.
            Return lst.ToArray

        Catch ex As Exception
            ' With a debugger attached, the box shows the label, message and stack trace on
            ' separate lines, where {0} in the format string is the newline. It uses OK and Cancel
            ' buttons with an error icon.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpcSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and message are shown, with an OK button and
                ' an information icon. The user sees the error while the caller still receives an
                ' array.
                MessageBox.Show("V6.getSpcSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        End Try

        ' Reached only after a caught exception, and returns the rows added before the failure.
        ' For example, if reading B1_23_Third throws in Monthly mode, the caller gets a
        ' two-element array holding AprOct and MayNov and no Total row, with no exception
        ' propagated.
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Returns the rows for the B1_24 figures in the same order and counts as the B1_23 function:
    ''' seven elements when Monthly, three otherwise.
    ''' </summary>
    Friend Function V6_getTotalSBCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim totalSpc As V6.T_GENERAL_DATA_FIVE = Nothing


            ' The mode is read at call time. Changing m_ReturnUnitPeriod between calls to these
            ' functions can therefore yield arrays of different lengths for the same return.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_24_First.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_24_Second.ToString("F0")
                }
                lst.Add(totalSpc)


                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_24_Third.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_24_Forth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_24_Fifth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                      .Value = B1_24_Sixth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_24_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            Else

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_24_First.ToString("F0")
                }
                lst.Add(totalSpc)

                ' As in the other non-monthly branches, the second amount is reported under
                ' JulJan.
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_24_Second.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                  .DescriptionSpecified = True,
                       .Value = B1_24_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            End If


            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        End Try

        ' On failure this returns a partial array. A caller that expects exactly three or seven
        ' elements should check the length before indexing.
        Return lst.ToArray
    End Function


    ''' <summary>
    ''' Returns the rows for the B1_25 figures, following the same seven-row or three-row layout.
    ''' The label in its message boxes names this function.
    ''' </summary>
    Friend Function V6_getServiceKKCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim totalSpc As V6.T_GENERAL_DATA_FIVE = Nothing


            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_25_First.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_25_Second.ToString("F0")
                }
                lst.Add(totalSpc)


                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_25_Third.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_25_Forth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_25_Fifth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                      .Value = B1_25_Sixth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_25_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            Else

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_25_First.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_25_Second.ToString("F0")
                }
                lst.Add(totalSpc)

                ' Total is the last element in either layout, so after a successful call it sits
                ' at index Length - 1.
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_25_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            End If


            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getServiceKKCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6_getServiceKKCessPayables " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        End Try

        ' After a caught exception this returns the partially filled list. If the failure comes
        ' before the first Add, the result is an empty array, not Nothing.
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Returns the rows for the B1_26 figures in the same order as the other three functions. When
    ''' built in the same mode, all four arrays line up element by element.
    ''' </summary>
    Friend Function V6_getSpcKKCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim totalSpc As V6.T_GENERAL_DATA_FIVE = Nothing


            ' Both branches start with AprOct from B1_26_First, so index 0 holds the first amount
            ' in either layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_26_First.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_26_Second.ToString("F0")
                }
                lst.Add(totalSpc)


                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_26_Third.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_26_Forth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_26_Fifth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                      .Value = B1_26_Sixth.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_26_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            Else

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                    .Value = B1_26_First.ToString("F0")
                }
                lst.Add(totalSpc)

                ' In the two-period layout, JulJan carries B1_26_Second. B1_26_Third through
                ' B1_26_Sixth are ignored here, even if they hold nonzero values.
                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan,
                    .DurationSpecified = True,
                    .DescriptionSpecified = False,
                     .Value = B1_26_Second.ToString("F0")
                }
                lst.Add(totalSpc)

                totalSpc = New V6.T_GENERAL_DATA_FIVE With {
                    .DurationSpecified = False,
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total,
                    .DescriptionSpecified = True,
                       .Value = B1_26_Total.ToString("F0")
                }
                lst.Add(totalSpc)

            End If


            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getSpcKKCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getSpcKKCessPayables " & ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        End Try

        ' Rows added before a failure are still returned. A failure after the JulJan row in the
        ' two-period layout yields two elements with no Total.
        Return lst.ToArray
    End Function

End Class
