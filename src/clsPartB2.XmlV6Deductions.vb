' Builds export rows from class state. The four payable builders each turn one group of amounts
' (B2_9, B2_10, B2_11 or B2_12) into an array of V6.T_GENERAL_DATA_PAYABLE rows, and
' V6_getSpecification wraps the B12_Specification text in a single V6.T_GENERAL_DATA_SPEC. The
' shared field m_ReturnUnitPeriod chooses the layout: Monthly yields six duration rows plus a
' Total row, and any other value yields two duration rows plus a Total row. Amounts are written as
' whole-number strings, and no arithmetic happens here, so each Total row carries the stored
' B2_x_Total value rather than a sum of the other rows. The methods do not depend on one another
' and can be called in any order. Each one reports its own exceptions in a message box and then
' returns whatever rows it had built.
Imports System.ComponentModel
Imports EvsaTia.STRConstants

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region "PartB Service"

    ''' <summary>
    ''' Builds the payable rows from the B2_9 group. The return period sets the row count: seven
    ''' rows when m_ReturnUnitPeriod is Monthly, three otherwise. The method never throws to its
    ''' caller and never returns Nothing. On failure it returns the rows already added, which may be
    ''' fewer than expected or none at all.
    ''' </summary>
    Friend Function V6_getExcemptService() As V6.T_GENERAL_DATA_PAYABLE()
        ' The list is declared outside the Try so the Catch block can still return the rows built
        ' before an exception.
        Dim lst As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            ' One variable is reused for every row. Each block assigns a fresh New instance before
            ' configuring it, so rows already in the list are never altered by later blocks.
            Dim tdp As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Only the exact Monthly value takes this branch; every other enReturnUnitPeriod value
            ' falls to the three-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'new gen
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                ' A duration row sets DurationSpecified to True and DescriptionSpecified to False,
                ' so it is identified by its Duration alone; the Total row below reverses both
                ' flags.
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" formats the amount with no decimal places and no group separators, so
                    ' 1234.6 becomes "1235" and 1234.4 becomes "1234". Fractional amounts are
                    ' rounded here, not truncated.
                    .Value = B2_9_First.ToString("F0")
                End With
                ' Each row is added right after it is configured, so the array order is the order
                ' of these blocks, with AprOct first and Total last.
                lst.Add(tdp)

                ' The six monthly rows take B2_9_First to B2_9_Sixth in turn and pair them with
                ' AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Third.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Fourth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Fifth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Sixth.ToString("F0")
                End With
                lst.Add(tdp)

                ' The Total row leaves Duration unset and marks itself with the Total description
                ' instead. Its value is B2_9_Total as held by the class, not a sum of the six rows
                ' above, so the two agree only if the class keeps them in step.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_9_Total.ToString("F0")

                End With
                lst.Add(tdp)

            Else
                ' The non-monthly layout reads only B2_9_First and B2_9_Second. First goes to
                ' AprOct and Second to JulJan, so B2_9_Third through B2_9_Sixth are ignored
                ' whatever they hold.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Second.ToString("F0")
                End With
                lst.Add(tdp)

                ' This Total row matches the one in the monthly branch and makes three rows in
                ' this layout.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_9_Total.ToString("F0")
                End With
                lst.Add(tdp)
            End If

            ' ToArray copies the list into a new array, so the caller gets an array independent of
            ' the local list.
            Return lst.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message shows the method tag, the exception text and
            ' the stack trace on separate lines. The OKCancel result is never read, so either
            ' button just closes the box.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcemptService ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the method tag and the exception message are shown.
                ' MessageBox.Show blocks until the user closes it, so this method must run on a
                ' thread that can show UI.
                MessageBox.Show("V6.getExcemptService " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list. For example, if reading B2_9_Third throws in the monthly
            ' branch, the caller gets two rows (AprOct and MayNov) and no Total row.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout and error handling as V6_getExcemptService, but reading the B2_10 group: seven
    ''' rows for Monthly, three otherwise, and a partial array on failure.
    ''' </summary>
    Friend Function V6_getPureAgentAmount() As V6.T_GENERAL_DATA_PAYABLE()

        Dim lst As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim tdp As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Row order and duration pairing match the B2_9 builder exactly. A change to one
            ' layout usually needs the same change in all four builders if their arrays are to
            ' keep the same shape.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'new gen
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Third.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Fourth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Fifth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Sixth.ToString("F0")
                End With
                lst.Add(tdp)

                ' Monthly Total row, taken directly from B2_10_Total and marked by Description
                ' rather than Duration.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_10_Total.ToString("F0")

                End With
                lst.Add(tdp)
            Else
                ' In this layout B2_10_Second, not B2_10_Fourth, supplies the JulJan value.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_10_Total.ToString("F0")
                End With
                lst.Add(tdp)
            End If

            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getPureAgentAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getPureAgentAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other builders, the returned array may be shorter than three or seven rows
            ' when an exception cut the build short.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the B2_11 rows with the same period switch, row order, F0 formatting and
    ''' partial-result fallback as the two builders above.
    ''' </summary>
    Friend Function V6_getAbatementAmount() As V6.T_GENERAL_DATA_PAYABLE()

        Dim lst As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim tdp As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly gives six duration rows from B2_11_First to B2_11_Sixth, then Total: seven
            ' in all.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'new gen
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Third.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Fourth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Fifth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Sixth.ToString("F0")
                End With
                lst.Add(tdp)

                ' The value comes straight from B2_11_Total; nothing here checks it against the
                ' six rows above.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_11_Total.ToString("F0")

                End With
                lst.Add(tdp)

            Else
                ' Non-monthly: B2_11_First goes to AprOct and B2_11_Second to JulJan, then comes
                ' Total.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_11_Total.ToString("F0")
                End With
                lst.Add(tdp)
            End If

            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAbatementAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAbatementAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A failure after some rows were added still yields those rows; a failure on the first
            ' read yields an empty array.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the B2_12 rows. Its structure is identical to the other three payable builders; only
    ''' the source fields and the method tag in the error messages differ.
    ''' </summary>
    Friend Function V6_getSpecificClaimedAmount() As V6.T_GENERAL_DATA_PAYABLE()

        Dim lst As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try

            Dim tdp As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' For example, with Monthly and B2_12_First = 10.7, the first row is AprOct with Value
            ' "11", and six more rows follow.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'new gen
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Third.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Fourth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Fifth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Sixth.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_12_Total.ToString("F0")

                End With
                lst.Add(tdp)

            Else
                ' Non-monthly layout: two duration rows from B2_12_First and B2_12_Second, then
                ' the Total row.
                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_First.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Second.ToString("F0")
                End With
                lst.Add(tdp)

                tdp = New V6.T_GENERAL_DATA_PAYABLE
                With tdp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_12_Total.ToString("F0")
                End With
                lst.Add(tdp)
            End If

            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpecificClaimedAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSpecificClaimedAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built so far, as in the other builders, after the user has closed
            ' the message box.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Wraps B12_Specification in a one-element array of V6.T_GENERAL_DATA_SPEC. Unlike the payable
    ''' builders, it ignores m_ReturnUnitPeriod and uses the AprOct duration for monthly and other
    ''' periods alike.
    ''' </summary>
    Friend Function V6_getSpecification() As V6.T_GENERAL_DATA_SPEC()
        Dim lst As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            Dim tspec As V6.T_GENERAL_DATA_SPEC = Nothing

            ' There is only one row, so the list exists mainly so the Catch block can return an
            ' empty array.
            tspec = New V6.T_GENERAL_DATA_SPEC
            With tspec
                .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim removes leading and trailing white space, so "  abc " is sent as "abc". If
                ' B12_Specification is Nothing, Trim throws a NullReferenceException, the Catch
                ' block shows a message, and the method returns an empty array.
                .Value = B12_Specification.Trim
            End With
            lst.Add(tspec)
            ' On success the array always holds exactly one element.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpecification ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSpecification " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The only way to reach this line with a non-empty list would be a failure after Add,
            ' and nothing after Add throws, so in practice the array here is empty.
            Return lst.ToArray
        End Try

    End Function
#End Region

End Class
