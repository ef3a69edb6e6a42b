' Turns the B1_7 through B1_10 field groups into arrays of V5 period rows, with one method per
' group, and every method is built the same way. Each method reads m_ReturnUnitPeriod once.
' Monthly yields six period rows in a fixed month order plus a Total row, and any other value
' yields two period rows plus a Total row. Every row marks exactly one of Duration or Description
' as specified, and its Value is the field rounded to a whole-number string. The methods only read
' instance fields and build a new array per call, so they may be called in any order. On failure
' each shows a dialog and rethrows, so callers still receive the exception.
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Builds the rows for the gross taxable amount from the B1_7 fields. In the monthly branch the
    ''' result has seven rows (six periods plus a total), otherwise three. Errors are reported in a
    ''' message box and then rethrown.
    ''' </summary>
    Public Function V5_getGrossTaxableAmount() As V5.T_GENERAL_DATA_TWO()

        ' The list is created outside the Try, so the Return below can reach it.
        Dim lstItemsContainer As New List(Of V5.T_GENERAL_DATA_TWO)

        ' Anything thrown while reading or formatting a B1_7 field lands in the Catch below. No
        ' row is skipped on error, so a failure on any one field aborts the whole array.
        Try

            ' One variable is reused for every row. Because each row starts with New, the objects
            ' already in the list keep their own values. Dropping a New would make the next With
            ' block overwrite an earlier row and add the same object twice.
            Dim objDataClass As V5.T_GENERAL_DATA_TWO = Nothing

            ' Only the Monthly value of m_ReturnUnitPeriod selects the seven-row layout; every
            ' other value falls to the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    ' Monthly rows go in the order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar,
                    ' fed by First through Sixth in that order. The list keeps insertion order, so
                    ' reordering these blocks reorders the output.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    ' A period row sets DurationSpecified True and DescriptionSpecified False, and
                    ' the Total row does the reverse, so each row carries exactly one of the two
                    ' markers.
                    .DescriptionSpecified = False

                    ' F0 rounds to no decimal places and adds no group separators, so a field
                    ' holding 12345.6 becomes the string 12346.
                    .Value = Me.B1_7_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_Third.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                ' JulJan is the fourth monthly row here but the second row in the Else branch. The
                ' same Duration value is therefore fed by B1_7_Fourth or by B1_7_Second, depending
                ' on the period.
                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_Fourth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_Fifth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_Sixth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                ' The Total row leaves Duration at whatever the new object holds and marks it
                ' unspecified, naming the row through Description instead.
                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True

                    ' The total comes from the B1_7_Total field, not from adding up the six rows
                    ' above, so the rows and the total agree only as far as that field does.
                    .Value = Me.B1_7_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

            Else

                ' In the non-monthly layout, B1_7_First goes to AprOct, B1_7_Second goes to
                ' JulJan, and then the Total row follows. Third through Sixth are not read on this
                ' path.
                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_7_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                ' The total is again the last row, so in both layouts the final array element is
                ' the total.
                objDataClass = New V5.T_GENERAL_DATA_TWO
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_7_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


            End If

        Catch ex As Exception
            ' With a debugger attached, the dialog shows the message and stack trace with an Error
            ' icon; otherwise it shows only the method label and message with an Information icon.
            ' The button choice is never read, so Cancel and OK behave alike.
            If System.Diagnostics.Debugger.IsAttached Then
                ' Placeholder {0} is the newline, {1} the label, {2} the message and {3} the
                ' stack. The result reads V5.getGrossTaxableAmount : then a new line with Err: and
                ' the message, then another line with Stack: and the trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getGrossTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getGrossTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A bare Throw keeps the original exception object and its stack trace instead of
            ' starting a new one here. The dialog blocks until dismissed, so the caller receives
            ' the exception only after the user closes it.
            Throw

        End Try

        ' A bad value is reported and rethrown in the Catch block, so only a full array is
        ' returned here.
        Return lstItemsContainer.ToArray()

    End Function


    ''' <summary>
    ''' Builds rows from the B1_8 fields with the same seven-row or three-row shape as the gross
    ''' amount method. The rows are T_GENERAL_DATA_PAYABLE with that type's own Duration and
    ''' Description enums, so rows cannot be swapped between the two result types.
    ''' </summary>
    Public Function V5_getExportService() As V5.T_GENERAL_DATA_PAYABLE()


        ' Declared before the Try so the Return after End Try can see it. On the success path it
        ' holds every row added in the branch taken.
        Dim lstItemsContainer As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try

            Dim objDataClass As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' For Monthly, six B1_8 period fields plus the total are read; any other period reads
            ' only First, Second and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' As in the other groups, the value becomes a whole-number string, so for
                    ' example 0.4 gives 0 and 99.6 gives 100.
                    .Value = Me.B1_8_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_Third.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_Fourth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_Fifth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_Sixth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                ' The Total row for B1_8 is taken directly from B1_8_Total and is appended last in
                ' both branches.
                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_8_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


            Else
                ' The non-monthly B1_8 layout reads First and Second only, mapped to AprOct and
                ' JulJan.
                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    ' Here B1_8_Second fills JulJan, while in the monthly branch the same field
                    ' fills MayNov. Code that sets these fields must follow the period in use.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_8_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_8_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

            End If

        Catch ex As Exception
            ' The reporting matches the other methods, labelled with this method's name so the
            ' dialog shows which group failed.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getExportService ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExportService " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Rethrows after the dialog, so a caller never gets a partial B1_8 array.
            Throw

        End Try

        ' Returns seven rows for Monthly and three otherwise. Each call builds fresh row objects,
        ' so a caller may change the returned rows without affecting a later call.
        Return lstItemsContainer.ToArray()

    End Function

    ''' <summary>
    ''' Builds the rows for this method from the B1_9 fields, using the same T_GENERAL_DATA_PAYABLE
    ''' row type and the same shape as V5_getExportService.
    ''' </summary>
    Public Function V5_getExcemptService() As V5.T_GENERAL_DATA_PAYABLE()

        Dim lstItemsContainer As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try

            Dim objDataClass As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' The branch test is identical in all four methods, so for a given m_ReturnUnitPeriod
            ' every group switches layout together.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' First always maps to AprOct, in this branch and in the Else branch alike.
                    .Value = Me.B1_9_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_Third.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_Fourth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_Fifth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_Sixth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                ' The B1_9 total row names itself through Description.Total, leaves Duration
                ' unspecified, and is read from B1_9_Total rather than summed.
                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_9_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

            Else

                ' This is the three-row path, with First, Second and Total in that order.
                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    ' Second maps to JulJan on this path, not MayNov as in the monthly branch.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_9_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_9_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

            End If

        Catch ex As Exception
            ' The dialog label names this method, which is the only difference from the other
            ' Catch blocks.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getExcemptService ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcemptService " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Rethrows the original exception once the dialog is closed.
            Throw

        End Try

        ' Reached only when every B1_9 field was read and formatted without error.
        Return lstItemsContainer.ToArray()

    End Function

    ''' <summary>
    ''' Same layout as V5_getExportService, fed by the B1_10 fields. The seven-row or three-row
    ''' shape and the error handling match the other three methods.
    ''' </summary>
    Public Function V5_getPureAgentAmount() As V5.T_GENERAL_DATA_PAYABLE()

        ' Declared outside the Try for the same reason as in the other methods, so the final
        ' Return can reach it.
        Dim lstItemsContainer As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try

            Dim objDataClass As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly reads all seven B1_10 fields; any other period reads First, Second and
            ' Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' Rounded to a whole-number string like every other value in these methods.
                    .Value = Me.B1_10_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_Third.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_Fourth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_Fifth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    ' SepMar is the sixth and last period row, and it is present only in the
                    ' monthly layout.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_Sixth.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)


                ' The total is appended after the six periods and taken from B1_10_Total, so it
                ' may differ from their sum.
                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_10_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

            Else

                ' The non-monthly B1_10 rows are AprOct, JulJan and then Total.
                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_First.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    ' B1_10_Second fills JulJan here, matching the Else branch of the other three
                    ' methods.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = Me.B1_10_Second.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

                objDataClass = New V5.T_GENERAL_DATA_PAYABLE
                With objDataClass
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_10_Total.ToString("F0")
                End With
                lstItemsContainer.Add(objDataClass)

            End If

        Catch ex As Exception
            ' The same two-form dialog is shown, with the detailed version only when a debugger is
            ' attached.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getPureAgentAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getPureAgentAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The exception always leaves this method, so the Return below runs only on success.
            Throw

        End Try

        ' Converts the list to the result array of seven or three rows.
        Return lstItemsContainer.ToArray()

    End Function

End Class
