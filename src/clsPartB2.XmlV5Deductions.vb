' Turns the abatement, specific-claim, total-deduction and net-taxable figures held in the B2_11
' to B2_14 fields, plus the B12_Specification text, into arrays of V5 schema records. Each numeric
' builder checks m_ReturnUnitPeriod. Monthly returns get six duration-tagged rows and a Total row.
' Any other value gets two rows and a Total row. The methods only read shared fields, so they can
' be called in any order. Each one catches its own exceptions, shows a message box, and returns
' whatever rows it had built before the failure.
Imports System.ComponentModel


Partial Public Class clsPartB2
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Abatements/specific percentage amount
    ''' </summary>
    Function V5_getAbatementAmount() As V5.T_GENERAL_DATA_PAYABLE()

        ' Rows are added in order, and that order becomes the element order of the returned array,
        ' so period rows always come before the Total row. The list is declared outside the Try so
        ' the Catch branch can still return what was added before a failure.
        Dim gdps As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        ' An exception from reading or formatting a B2_11 field lands in the Catch below, so this
        ' method does not throw to its caller.
        Try

            ' One variable is reused for every row, but each New creates a separate object before
            ' Add, so rows already in the list are not overwritten.
            Dim gdph As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly returns produce seven elements: six period rows plus Total. Any other
            ' m_ReturnUnitPeriod value falls to the Else branch and produces three.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_First.ToString("F0")
                                     }
                ' DurationSpecified True with DescriptionSpecified False marks a period row; under
                ' the XmlSerializer Specified convention, only Duration is written for it. "F0"
                ' formats with no decimal places and no group separators, so a stored 1234.4
                ' becomes "1234".
                gdps.Add(gdph)

                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_11_Second.ToString("F0")
                                                       }
                ' The six monthly slots follow the Duration order AprOct, MayNov, JunDec, JulJan,
                ' AugFeb, SepMar, paired with First through Sixth.
                gdps.Add(gdph)

                ''V5 3rd
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_Third.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 4th
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_Fourth.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 5th
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_Fifth.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 6th
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_Sixth.ToString("F0")
                                     }
                ' The Sixth-to-SepMar pairing closes the period rows and is the same in every
                ' monthly builder in this class.
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.DurationSpecified = False _
                     , .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total, .DescriptionSpecified = True _
                     , .Value = B2_11_Total.ToString("F0")
                                   }
                ' The Total row reverses the flags: Duration stays unset and is omitted, and
                ' Description carries Total. B2_11_Total is formatted as stored, not summed from
                ' the six rows above.
                gdps.Add(gdph)


            Else


                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_First.ToString("F0")
                                     }
                ' The non-monthly branch reads only First, Second and Total. Third to Sixth are
                ' ignored even if they hold values.
                gdps.Add(gdph)


                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_11_Second.ToString("F0")
                                     }
                ' Here B2_11_Second is tagged JulJan rather than MayNov. The same field therefore
                ' maps to a different duration depending on the period mode.
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.DurationSpecified = False _
                      , .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total, .DescriptionSpecified = True _
                      , .Value = B2_11_Total.ToString("F0")
                                    }
                ' The Total row uses the same flags as in the monthly branch, giving AprOct,
                ' JulJan, Total as the three-element result.
                gdps.Add(gdph)

            End If

            ' ToArray copies the list into a new array sized to its count, which is 7 or 3 on
            ' success.
            Return gdps.ToArray

        Catch ex As Exception

            ' With a debugger attached, the box shows the stack trace as well. Otherwise the user
            ' sees only the method label and the message.
            If (System.Diagnostics.Debugger.IsAttached) Then

                ' The placeholders are {0} newline, {1} label, {2} message and {3} stack trace.
                ' The OK/Cancel result is not read, so either button falls through to the return
                ' below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAbatementAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

            Else

                ' This is the informational variant: a single OK button and a one-line text.
                MessageBox.Show("V5.getAbatementAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' The result is partial but never Nothing. For example, if reading the fourth monthly
            ' field throws, three rows come back with no Total row. If the first read throws, the
            ' array is empty.
            Return gdps.ToArray

        End Try

    End Function


    ''' <summary>
    ''' '43.61    CENVAT availed for input service claimed under rule 7C (specific)
    ''' </summary>
    Function V5_getSpecificClaimedAmount() As V5.T_GENERAL_DATA_PAYABLE()

        ' This builder works like the abatement builder but reads the B2_12 fields. The list is
        ' kept in scope for the partial return in Catch.
        Dim gdps As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try

            Dim gdph As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly mode again gives seven rows. Any other mode gives AprOct, JulJan and Total.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_First.ToString("F0")
                                     }
                ' Each value uses "F0", so fractional amounts lose their decimals in the XML text.
                gdps.Add(gdph)

                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_12_Second.ToString("F0")
                                                       }
                gdps.Add(gdph)

                ''V5 3rd
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_Third.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 4th
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_Fourth.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 5th
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_Fifth.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 6th
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_Sixth.ToString("F0")
                                     }
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.DurationSpecified = False _
                     , .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total, .DescriptionSpecified = True _
                     , .Value = B2_12_Total.ToString("F0")
                                   }
                ' The Total row omits Duration and writes Description Total. Its value comes
                ' straight from B2_12_Total.
                gdps.Add(gdph)


            Else


                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_First.ToString("F0")
                                     }
                gdps.Add(gdph)


                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_12_Second.ToString("F0")
                                     }
                ' As in the abatement builder, the second non-monthly slot is JulJan, holding
                ' B2_12_Second.
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_PAYABLE() With {.DurationSpecified = False _
                      , .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total, .DescriptionSpecified = True _
                      , .Value = B2_12_Total.ToString("F0")
                                    }
                gdps.Add(gdph)

            End If

            ' On success this returns 7 or 3 elements, matching the branch taken.
            Return gdps.ToArray

        Catch ex As Exception

            If (System.Diagnostics.Debugger.IsAttached) Then

                ' The label text in the message identifies which builder failed, since all five
                ' share the same dialog layout.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecificClaimedAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

            Else

                MessageBox.Show("V5.getSpecificClaimedAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' After a failure, the rows added so far are returned and the caller gets no other
            ' signal.
            Return gdps.ToArray

        End Try

    End Function

    '43.53.1 Specification
    Function V5_getSpecification() As V5.T_GENERAL_DATA_SPEC()

        ' This list only ever holds one specification row.
        Dim gdss As New List(Of V5.T_GENERAL_DATA_SPEC)

        Try

            ' One text row is built regardless of m_ReturnUnitPeriod and always tagged AprOct. If
            ' B12_Specification is Nothing, Trim raises NullReferenceException, which the Catch
            ' handles.
            Dim gdsh As V5.T_GENERAL_DATA_SPEC = Nothing

            ''V5 1st
            gdsh = New V5.T_GENERAL_DATA_SPEC() With {.Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct _
                 , .DurationSpecified = True, .DescriptionSpecified = False _
                 , .Value = Me.B12_Specification.Trim()
                                }
            ' The value is the trimmed text, so "  abc " is written as "abc". Description stays
            ' unset.
            gdss.Add(gdsh)

            ' On success this returns a one-element array.
            Return gdss.ToArray

        Catch ex As Exception

            If (System.Diagnostics.Debugger.IsAttached) Then

                ' The dialog shows the label, message and stack trace, with the button choice
                ' ignored.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecification ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

            Else

                MessageBox.Show("V5.getSpecification " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' On failure the result is an empty array, because the only Add is the last step in
            ' the Try.
            Return gdss.ToArray

        End Try

    End Function

    '43.53.2 Total Deduction Amount
    Function V5_getTotalDeductionAmount() As V5.T_GENERAL_DATA_TWO()

        ' Deduction rows use the T_GENERAL_DATA_TWO types, read from the B2_13 fields, and follow
        ' the same row layout as the other numeric builders.
        Dim gdps As New List(Of V5.T_GENERAL_DATA_TWO)

        Try

            Dim gdph As V5.T_GENERAL_DATA_TWO = Nothing

            ' The choice is between seven rows for Monthly and three rows for any other period.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then


                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_First.ToString("F0")
                                     }
                ' B2_13_First goes under AprOct in both branches.
                gdps.Add(gdph)

                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_13_Second.ToString("F0")
                                                       }
                gdps.Add(gdph)

                ''V5 3rd
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_Third.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 4th
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_Fourth.ToString("F0")
                                     }
                ' The fourth monthly row uses JulJan, which is also the duration the non-monthly
                ' branch gives its second row.
                gdps.Add(gdph)

                ''V5 5th
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_Fifth.ToString("F0")
                                     }
                gdps.Add(gdph)

                ''V5 6th
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_Sixth.ToString("F0")
                                     }
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_TWO() With {.DurationSpecified = False _
                     , .Description = V5.T_GENERAL_DATA_TWODescription.Total, .DescriptionSpecified = True _
                     , .Value = B2_13_Total.ToString("F0")
                                   }
                ' B2_13_Total is written as stored, and no check against the six period values is
                ' made here.
                gdps.Add(gdph)

            Else


                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_First.ToString("F0")
                                     }
                gdps.Add(gdph)


                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan _
                      , .DurationSpecified = True, .DescriptionSpecified = False _
                      , .Value = B2_13_Second.ToString("F0")
                                     }
                ' In non-monthly mode, B2_13_Second becomes the JulJan row.
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_TWO() With {.DurationSpecified = False _
                     , .Description = V5.T_GENERAL_DATA_TWODescription.Total, .DescriptionSpecified = True _
                     , .Value = B2_13_Total.ToString("F0")
                                   }
                gdps.Add(gdph)

            End If

            ' On success this returns the rows in insertion order, ending with Total.
            Return gdps.ToArray

        Catch ex As Exception

            If (System.Diagnostics.Debugger.IsAttached) Then

                ' In debug mode the dialog includes the stack trace, and the button pressed does
                ' not change the flow.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalDeductionAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

            Else

                MessageBox.Show("V5.getTotalDeductionAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' If a field read or format fails partway, the caller receives only the rows built
            ' before it.
            Return gdps.ToArray

        End Try

    End Function


    ' 43.53.3 Net Taxable Amount
    Function V5_getNetTaxableAmount() As V5.T_GENERAL_DATA_FIVE()

        ' Net taxable rows use the T_GENERAL_DATA_FIVE types and the B2_14 fields. The duration
        ' set and flag pattern match the other builders.
        Dim gdps As New List(Of V5.T_GENERAL_DATA_FIVE)

        Try

            Dim gdph As V5.T_GENERAL_DATA_FIVE = Nothing

            ' Monthly gives seven elements and any other mode gives three. Only the monthly branch
            ' reads Third to Sixth.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_First.ToString("F0")
                                }
                ' "F0" drops the decimals, so 5000.3 in B2_14_First is written as "5000".
                gdps.Add(gdph)

                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_Second.ToString("F0")
                                                       }
                gdps.Add(gdph)

                ''V5 3rd
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_Third.ToString("F0")
                                }
                gdps.Add(gdph)

                ''V5 4th
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_Fourth.ToString("F0")
                                }
                gdps.Add(gdph)

                ''V5 5th
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_Fifth.ToString("F0")
                                }
                gdps.Add(gdph)

                ''V5 6th
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_Sixth.ToString("F0")
                                }
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.DurationSpecified = False _
                     , .Description = V5.T_GENERAL_DATA_FIVEDescription.Total, .DescriptionSpecified = True _
                     , .Value = B2_14_Total.ToString("F0")
                                  }
                ' The Total row omits Duration and sets Description Total, with the value taken
                ' directly from B2_14_Total.
                gdps.Add(gdph)

            Else


                ''V5 1st
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_First.ToString("F0")
                                }
                gdps.Add(gdph)


                ''V5 2nd
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan _
                     , .DurationSpecified = True, .DescriptionSpecified = False _
                     , .Value = B2_14_Second.ToString("F0")
                                }
                ' Again, the second non-monthly row is JulJan rather than MayNov.
                gdps.Add(gdph)


                ''V5 Total
                gdph = New V5.T_GENERAL_DATA_FIVE() With {.DurationSpecified = False _
                     , .Description = V5.T_GENERAL_DATA_FIVEDescription.Total, .DescriptionSpecified = True _
                     , .Value = B2_14_Total.ToString("F0")
                                  }
                gdps.Add(gdph)

            End If

            ' On success this returns the array copy of the list, 7 or 3 long.
            Return gdps.ToArray

        Catch ex As Exception

            If (System.Diagnostics.Debugger.IsAttached) Then

                ' The method label in the dialog tells this failure apart from the other four
                ' builders.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getNetTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

            Else

                MessageBox.Show("V5.getNetTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' As in the other builders, the result after an error may be empty or may lack its
            ' Total row.
            Return gdps.ToArray

        End Try

    End Function


End Class
