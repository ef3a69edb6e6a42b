' Turns the class's per-period numeric properties into arrays of Duration/Value records for the V4
' and V6 record types, one method per family of properties (D7_, D8_, D1_ and D2_). Every method
' reads m_ReturnUnitPeriod once to pick its layout. Monthly yields six period entries followed by
' a Total entry, and any other value yields two period entries followed by a Total entry. Values
' are written as whole-number strings, and the methods assign no fields themselves, so they can be
' called in any order and repeatedly. On an exception each method shows a message box and returns
' whatever entries were finished before the failure.
Imports System.ComponentModel

Partial Public Class clsPartD
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Builds the V4.T_GENERAL_DATA_ONE array from the D7_ properties. The caller receives 7
    ''' entries in the Monthly case (AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, Total) and 3
    ''' otherwise (AprOct, JulJan, Total). A caller that indexes the result must allow for both
    ''' lengths, and for a shorter array after an error.
    ''' </summary>
    Public Function V4_getBookGovtDeptAdjs() As V4.T_GENERAL_DATA_ONE()
        ' clts collects entries in output order. It is declared outside the Try so the Catch can
        ' still return the entries added before a failure.
        Dim clts As New List(Of V4.T_GENERAL_DATA_ONE)

        Try
            ' obj is reused as a variable, but each assignment below creates a fresh instance, so
            ' no two list entries share an object.
            Dim obj As V4.T_GENERAL_DATA_ONE = Nothing

            ' Any value other than Monthly falls through to the two-period layout in the Else
            ' branch, not just one specific alternative.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    ' A period entry sets Duration and turns DurationSpecified on while leaving
                    ' DescriptionSpecified off. The Specified flags mark which of the two optional
                    ' fields is in use, so each entry carries exactly one of Duration or
                    ' Description.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and no group separators, rounding away the
                    ' fraction. For example, 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = Me.D7_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    ' JulJan takes D7_Fourth here, whereas the two-period layout below pairs
                    ' JulJan with D7_Second. The same Duration therefore reads a different
                    ' property depending on the period setting.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                ' The total entry mirrors a period entry: DurationSpecified is off and Description
                ' is set to Total. D7_Total is written as it stands and is not summed here, so it
                ' matches the period values only if the property itself keeps them in step.
                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D7_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    ' In the two-period layout D7_Second is labelled JulJan rather than MayNov,
                    ' and D7_Third through D7_Sixth are not read at all.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D7_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D7_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' Assigning to the function name sets the return value, and the Try then ends normally
            ' and returns it.
            V4_getBookGovtDeptAdjs = clts.ToArray()

        Catch ex As Exception
            ' The message box blocks until it is dismissed. The method then returns instead of
            ' rethrowing, so callers do not see the exception and may get fewer than the expected
            ' 3 or 7 entries.
            MessageBox.Show("" & "getBookGovtDeptAdjs " & ex.Message, "eMsg", MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            ' Each entry is added only after all its fields are set, so the partial array holds
            ' only complete entries. For example, if D7_Second fails in the Monthly case, the
            ' caller gets just the AprOct entry.
            V4_getBookGovtDeptAdjs = clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Same shape as V4_getBookGovtDeptAdjs, but fills V4.T_GENERAL_DATA_THREE entries from the D8_
    ''' properties: 7 entries when Monthly and 3 otherwise.
    ''' </summary>
    Public Function V4_getTotalTaxPaids() As V4.T_GENERAL_DATA_THREE()
        Dim clts As New List(Of V4.T_GENERAL_DATA_THREE)

        Try
            Dim obj As V4.T_GENERAL_DATA_THREE = Nothing

            ' All four methods use this same test and the same Duration sequence, so a change to
            ' the period layout has to be applied to each of them.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                ' In the total entry Description replaces Duration. D8_Total is copied as
                ' formatted, without being checked against the period values above.
                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D8_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    ' In the two-period layout D8_Second goes under JulJan, and D8_Third to
                    ' D8_Sixth are left out.
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE
                With obj
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D8_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' The list is copied to a new array, so nothing later done to clts can reach the
            ' caller.
            V4_getTotalTaxPaids = clts.ToArray()

        Catch ex As Exception
            ' The error text is prefixed with the method name so the user can tell which array
            ' failed to build. The partial array is still returned below.
            MessageBox.Show("" & "getTotalTaxPaids " & ex.Message, "eMsg", MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            V4_getTotalTaxPaids = clts.ToArray()
        End Try

    End Function


    ''' <summary>
    ''' Declared Friend, unlike the Public V4 methods, so only code in the same assembly can call
    ''' it. It builds V6.T_GENERAL_DATA_ONE entries from the D1_ properties using the same
    ''' seven-or-three layout as the V4 methods.
    ''' </summary>
    Friend Function V6_getServiceTaxPaidInCash() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' When Monthly, AprOct through SepMar are fed by D1_First through D1_Sixth in that
            ' order, followed by a Total entry from D1_Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D1_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_First.ToString("F0")
                End With
                clts.Add(obj)

                ' Non-monthly layout: D1_First sits under AprOct, D1_Second under JulJan, then
                ' comes the total.
                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D1_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' Return exits directly here, while the V4 methods assign to the function name. Either
            ' way the result is the same array of complete entries.
            Return clts.ToArray()

        Catch ex As Exception
            ' With a debugger attached the message adds the stack trace. Without one, only the
            ' method name and the exception message are shown.
            If Diagnostics.Debugger.IsAttached Then
                ' Format inserts the newline as {0}, so the method name comes first and Err and
                ' Stack follow on their own lines. The OK/Cancel choice is not examined, so either
                ' button leads to the same return below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceTaxPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getServiceTaxPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the V4 methods, only entries completed before the exception are returned. For
            ' example, if D1_Total fails in the Monthly case, the caller gets the six period
            ' entries with no Total.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds a second V6.T_GENERAL_DATA_ONE array, this time from the D2_ properties, in the same
    ''' layout as V6_getServiceTaxPaidInCash.
    ''' </summary>
    Friend Function V6_getServiceTaxPaidByCenvatCredit() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' Same period test as the other three methods. When Monthly it yields seven entries:
            ' D2_First to D2_Sixth plus D2_Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                ' D2_Total is written from the property and is not recomputed from D2_First to
                ' D2_Sixth.
                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D2_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_First.ToString("F0")
                End With
                clts.Add(obj)

                ' Non-monthly layout: D2_Second is labelled JulJan, matching the two-period layout
                ' of the other methods.
                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D2_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            Return clts.ToArray()

        Catch ex As Exception
            ' When a debugger is attached the stack trace is shown as well. The caption and the
            ' method-name prefix are the same in both branches.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceTaxPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getServiceTaxPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries built so far. For example, in the non-monthly layout a failure
            ' while reading D2_Second leaves just the AprOct entry.
            Return clts.ToArray()
        End Try

    End Function


End Class
