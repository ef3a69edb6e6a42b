Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Builds the B2_3 rows: six period rows and a total for monthly filers, or two period rows and
    ''' a total for all others. Rows come out in the order added, with the total last. Errors are
    ''' shown to the user and never rethrown.
    ''' </summary>
    Public Function V5_getAmountRule6_1Proviso() As V5.T_GENERAL_DATA_PAYABLE()

        ' The list is declared outside Try so the Catch block can return the rows built so far.
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        ' Reading the amount properties and formatting them both happen inside this Try. A failure
        ' in either one ends in the Catch block below instead of reaching the caller.
        Try

            ' obj only points at the row currently being filled. Each branch assigns a new object
            ' before its first With block, so the initial Nothing is never dereferenced.
            Dim obj As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Any value other than Monthly takes the two-row layout below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Each row needs a fresh object because the list keeps references; reusing one
                ' object would leave every entry holding the last values set.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' Each Duration value pairs two months six apart, so the same rows serve
                    ' either half of the year.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' Setting DurationSpecified to True is what turns this row into a period row.
                    ' The Duration assignment just above counts only together with this flag.
                    .DurationSpecified = True
                    ' DescriptionSpecified is cleared explicitly even on a freshly created object.
                    ' This way a period row never carries a description, whatever the object
                    ' starts out with.
                    .DescriptionSpecified = False

                    ' F0 writes a whole number with no decimals and no group separators, so
                    ' 1234.56 is filed as 1235. Each row is rounded on its own.
                    .Value = B2_3_First.ToString("F0")
                End With
                ' Add order is output order, so this first monthly row becomes element 0 of the
                ' returned array.
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' The six monthly rows run AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar in
                    ' that order. B2_3_First through B2_3_Sixth fill them one to one.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_3_Second.ToString("F0")
                End With
                ' After this call the list holds two rows, at indexes 0 and 1.
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_3_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' JulJan is the fourth monthly slot here and receives B2_3_Fourth. In the
                    ' two-row branch the same duration takes B2_3_Second instead.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_3_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' AugFeb is the fifth slot. Its value comes from B2_3_Fifth and is rounded on
                    ' its own like the others.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_3_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' SepMar is the last period row for monthly filers. After it is added, the
                    ' list holds six rows at indexes 0 to 5.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_3_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' A new object is needed for the total too. Otherwise setting DurationSpecified to
                ' False would change the SepMar row already in the list.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' A total row carries a Description and no Duration, while period rows carry a
                    ' Duration and no Description. The Specified flags decide which optional field
                    ' is written, so both flags must be set on every row.
                    .DurationSpecified = False

                    ' Total is the only Description value used in this file. It labels the row in
                    ' place of a period.
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' The total is formatted from its own property, not summed from the rounded
                    ' rows above, so the two can disagree: three rows of 0.4 print as 0 each while
                    ' a total of 1.2 prints as 1.
                    .Value = B2_3_Total.ToString("F0")
                End With
                ' The monthly list is complete at seven rows, with the total at index 6.
                lst.Add(obj)

            Else

                ' Any m_ReturnUnitPeriod value other than Monthly lands here and produces three
                ' rows: AprOct, JulJan and the total.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' B2_3_First fills AprOct in both layouts, so only the second period slot
                    ' differs between them.
                    .Value = B2_3_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' In the two-row layout the second amount goes under JulJan, not MayNov, so
                    ' B2_3_Second stands for a different period here than for monthly filers.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' For example, a B2_3_Second of 250.7 is filed under JulJan as 251.
                    .Value = B2_3_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' As in the monthly total, the Duration is simply left unset and ignored
                    ' because its flag is False.
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = B2_3_Total.ToString("F0")
                End With
                ' In this layout the total is element 2 of the returned array.
                lst.Add(obj)

            End If

            'OUTPUT
            Return lst.ToArray

        Catch ex As Exception
            ' With a debugger attached the message adds the stack trace. The OK/Cancel choice is
            ' not read, so both buttons just close the box.
            If Debugger.IsAttached Then
                ' Argument 0 is the newline and argument 1 the method label. For an exception
                ' message "x" the box shows "V5.getAmountRule6_1Proviso : ", then a line "Err: x",
                ' then a line "Stack: " with the trace. The label's trailing space is why a space
                ' precedes the colon. The box is modal, so returning the partial rows waits until
                ' it is closed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountRule6_1Proviso ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger the label and message are joined directly, giving
                ' "V5.getAmountRule6_1Proviso x" for message "x". The box has an Information icon
                ' and an OK button, and no stack trace.
                MessageBox.Show("V5.getAmountRule6_1Proviso " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Rows added before the failure are still returned, so a caller may receive a partial
            ' or empty array. The only sign of the error is the message box.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout as V5_getAmountRule6_1Proviso, reading the B2_4 amounts. A change to the row
    ''' order or durations there must be made here too.
    ''' </summary>
    Public Function V5_getMoneyEquivalentNonMoneyConsideration() As V5.T_GENERAL_DATA_PAYABLE()

        ' As in the B2_3 method, the list lives outside Try so that the Catch block can return the
        ' rows added before a failure.
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try

            Dim obj As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly filers get seven rows (six periods plus the total). Every other
            ' m_ReturnUnitPeriod value gets three (two periods plus the total).
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' The B2_4 amounts map to the same durations as the B2_3 ones: First to AprOct
                    ' and Second to MayNov, through Sixth to SepMar.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' Rounding is applied to each row separately, so 10.6 here is filed as 11 no
                    ' matter what the other rows hold.
                    .Value = B2_4_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' Fourth row of the monthly layout, at index 3 of the result.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' SepMar closes the period rows. The total follows at index 6.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' Leaving DurationSpecified False keeps this row from being read as a seventh
                    ' period.
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' B2_4_Total is read as it is, not recomputed from the six rows. It must
                    ' already hold the intended total when this runs.
                    .Value = B2_4_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else

                ' The two-row layout for non-monthly filers puts AprOct first, then JulJan, then
                ' the total.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' JulJan carries B2_4_Second here, as in the B2_3 method's two-row branch. If
                    ' only one of the two is changed, the sections will map the same amount to
                    ' different periods.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_4_Second.ToString("F0")
                End With
                lst.Add(obj)

                ' The total row for the two-row layout is element 2 of the returned array.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = B2_4_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If

            'OUTPUT
            Return lst.ToArray

        Catch ex As Exception
            ' Reporting works as in the B2_3 method, with only the label changed to name this
            ' method.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getMoneyEquivalentNonMoneyConsideration ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getMoneyEquivalentNonMoneyConsideration " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The rows added before the exception are returned. If formatting B2_4_Fourth fails in
            ' the monthly branch, the caller gets only the first three rows.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout as V5_getAmountRule6_1Proviso, reading the B2_5 amounts.
    ''' </summary>
    Public Function V5_getNonTaxableTerritoryAmounts() As V5.T_GENERAL_DATA_PAYABLE()

        ' The same partial-result pattern holds here: the Catch block returns whatever this list
        ' already holds.
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try

            Dim obj As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' The layout test is the same as in the other methods, so all sections share one row
            ' count for a given return.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' B2_5_First fills AprOct and, like every amount here, is written as a
                    ' whole-number string.
                    .Value = B2_5_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' The total comes straight from B2_5_Total, independent of the six rounded
                    ' period values above it.
                    .Value = B2_5_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else

                ' In the non-monthly layout the B2_5_Third to B2_5_Sixth amounts are never read.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' B2_5_Second goes under JulJan here, matching the other two-row branches in
                    ' this class.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_5_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' Three rows in all for this layout, with the total last.
                    .Value = B2_5_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If

            'OUTPUT
            Return lst.ToArray

        Catch ex As Exception
            ' The debugger check only changes the message text and buttons. In both cases
            ' execution continues to the return below.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getNonTaxableTerritoryAmounts ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getNonTaxableTerritoryAmounts " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' With no row added before the failure, this returns an empty array, not Nothing.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout as V5_getAmountRule6_1Proviso, reading the B2_6 amounts.
    ''' </summary>
    Public Function V5_getOtherThanImportNonTaxable() As V5.T_GENERAL_DATA_PAYABLE()

        ' The list is created before Try, so even an immediate failure still yields an array.
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try

            Dim obj As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly gives seven rows. Any other period value gives three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' B2_6_First fills AprOct. Like the other period amounts, it is formatted with
                    ' F0 on its own.
                    .Value = B2_6_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' The total row is built as a fresh object, so the SepMar row already in the list
                ' keeps its Duration flag.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' B2_6_Total is formatted as it is, so a stale total is filed even when the
                    ' period rows have changed.
                    .Value = B2_6_Total.ToString("F0")
                End With
                lst.Add(obj)

            Else

                ' The non-monthly branch reads only B2_6_First, B2_6_Second and B2_6_Total.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' As in the other sections, the second amount is placed under JulJan in this
                    ' layout.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = B2_6_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' The total is the third and last element for non-monthly filers.
                    .Value = B2_6_Total.ToString("F0")
                End With
                lst.Add(obj)

            End If

            'OUTPUT
            Return lst.ToArray

        Catch ex As Exception
            ' The label passed to the message names this method, so the box shows which section
            ' failed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherThanImportNonTaxable ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherThanImportNonTaxable " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The rows built before an exception are returned, possibly none. The message box is
            ' the only sign of the failure.
            Return lst.ToArray
        End Try

    End Function

End Class
