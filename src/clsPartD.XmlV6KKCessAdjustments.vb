' Four builders turn the per-period adjustment figures held in this class into arrays of
' V6.T_GENERAL_DATA_ONE entries. Each one reads its own field group: DB4 for 6_3, DB5 for 4A, DB6
' for 4C and DB7 for the Govt department books. All four follow the same pattern.
' m_ReturnUnitPeriod picks one of two layouts: six period entries plus a total when it is Monthly,
' or two period entries plus a total otherwise. Each value is written as a whole-number string. On
' any exception, a message box is shown and whatever entries were already built are returned.
Imports System.ComponentModel
Partial Public Class clsPartD
    Implements INotifyPropertyChanged


#Region "V6"

    ''' <summary>
    ''' Builds the entries from the DB4_ fields, in a fixed order: the period entries first, then
    ''' the Total entry last. Callers get the array in that order.
    ''' </summary>
    Friend Function V6_getKKCExcessPaidEarlierAdjusts6_3() As V6.T_GENERAL_DATA_ONE()
        ' Collects entries as they are built. The catch block returns this same list, so a failure
        ' partway through yields a shorter array rather than Nothing.
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            ' KKC excess paid earlier adjusted
            Dim Tgen As V6.T_GENERAL_DATA_ONE = Nothing
            ' Only the exact Monthly value takes the six-period layout. Every other
            ' enReturnUnitPeriod value falls to the two-period Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' First month is AprMay for sep15 return
                ' and AprOct for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                ' Each entry is created with New before its With block. Reusing one instance would
                ' add the same reference to the list over and over, and every slot would show the
                ' last value written.
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' A period entry carries only a Duration. DescriptionSpecified is set False so
                    ' that only Duration is flagged as present on this entry.
                    .DescriptionSpecified = False
                    ' "F0" gives fixed-point text with no decimals. For example, 1234.4 is written
                    ' as "1234" and 0.6 as "1".
                    .Value = DB4_First.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Second month is JunJul for sep15 return
                ' and MayNov for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' In the monthly layout, the Duration tags step forward one month in each
                    ' slot: AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar. They map in order to
                    ' the First through Sixth fields.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The third slot takes DB4_Third under JunDec. The monthly branch is the only
                    ' place the Third to Sixth fields are read.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_Third.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_Fourth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The fifth slot takes DB4_Fifth under AugFeb. The Duration is fixed in code,
                    ' so changing the period scheme means editing every builder in this file.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_Fifth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_Sixth.ToString("F0")
                End With
                arr.Add(Tgen)


                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The total entry flips the flags: no Duration, and Description set to Total
                    ' with DescriptionSpecified True.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is copied from DB4_Total and is not summed from the entries above.
                    ' Each figure is rounded on its own, so with two periods of 0.4 each and a
                    ' total of 0.8, the periods show "0" and "0" while the total shows "1".
                    .Value = DB4_Total.ToString("F0")
                End With
                arr.Add(Tgen)
            Else
                ' The non-monthly layout uses only DB4_First and DB4_Second. DB4_Third through
                ' DB4_Sixth are not read on this path.
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The second non-monthly entry is tagged JulJan, not MayNov. It jumps straight
                    ' to the second half of the span that starts at AprOct.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB4_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total comes from DB4_Total in both layouts, so it is not recomputed from
                    ' the two entries written here.
                    .Value = DB4_Total.ToString("F0")
                End With
                arr.Add(Tgen)

            End If

            Return arr.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message adds the exception message and stack trace on
            ' separate lines. Format argument {0} is NewLine, {1} is the method label, {2} is the
            ' message and {3} is the stack. The OKCancel result is not read, so both buttons carry
            ' on the same way.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.V6_getKKCExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and exception message are shown, as an
                ' information box with an OK button.
                MessageBox.Show("V6.V6_getKKCExcessPaidEarlierAdjusts6_3 " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the exception. A caller cannot tell this result
            ' from a full one by anything other than its length.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the same structure as the 6_3 builder, but from the DB5_ fields. The order, Duration
    ''' tags and flag settings are the same, so a layout change must be made in all four builders.
    ''' </summary>
    Friend Function V6_getKKCExcessPaidEarlierAdjusts4A() As V6.T_GENERAL_DATA_ONE()
        ' As in each builder, the list outlives the Try block so that the catch path can return a
        ' partial result.
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            ' KKC excess paid earlier adjusted
            Dim Tgen As V6.T_GENERAL_DATA_ONE = Nothing
            ' The same Monthly check selects seven entries (six periods and the total) versus
            ' three (two periods and the total).
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' First month is AprMay for sep15 return
                ' and AprOct for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB5_First.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Second month is JunJul for sep15 return
                ' and MayNov for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The second monthly slot reads DB5_Second under MayNov. In the other layout,
                    ' DB5_Second is tagged JulJan instead, so the same field maps to a different
                    ' period depending on the branch.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB5_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB5_Third.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB5_Fourth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The fifth monthly slot is AugFeb from DB5_Fifth. As elsewhere, the value is
                    ' rounded to a whole number before it is stored.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB5_Fifth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB5_Sixth.ToString("F0")
                End With
                arr.Add(Tgen)


                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    ' The Total marker goes in Description, not Duration. This is how this entry
                    ' is told apart from the period entries.
                    .DescriptionSpecified = True
                    .Value = DB5_Total.ToString("F0")
                End With
                arr.Add(Tgen)
            Else
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the non-monthly layout, the first entry is still AprOct from DB5_First,
                    ' matching the first monthly slot.
                    .Value = DB5_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The second non-monthly entry takes DB5_Second under JulJan.
                    .Value = DB5_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total comes from DB5_Total as stored, with no check against the sum of
                    ' the entries.
                    .Value = DB5_Total.ToString("F0")
                End With
                arr.Add(Tgen)

            End If

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' This label names the 4A builder, so the message shows which of the four builders
                ' failed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.V6_getKKCExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getKKCExcessPaidEarlierAdjusts4A " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial results are returned here just as in the other builders.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the same structure from the DB6_ fields. Each field group feeds exactly one builder,
    ''' so the DB6 values appear only in this output.
    ''' </summary>
    Friend Function V6_getKKCExcessPaidEarlierAdjusts4C() As V6.T_GENERAL_DATA_ONE()
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            ' KKC excess paid earlier adjusted
            Dim Tgen As V6.T_GENERAL_DATA_ONE = Nothing
            ' Layout selection is the same here: Monthly gives six periods, and anything else
            ' gives two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' First month is AprMay for sep15 return
                ' and AprOct for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The first monthly entry is AprOct from DB6_First. "F0" drops any fraction by
                    ' rounding, not by cutting it off.
                    .Value = DB6_First.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Second month is JunJul for sep15 return
                ' and MayNov for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The third monthly entry is JunDec from DB6_Third.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_Third.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_Fourth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_Fifth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The last monthly period entry is SepMar from DB6_Sixth. The total entry
                    ' always comes after it.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_Sixth.ToString("F0")
                End With
                arr.Add(Tgen)


                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DB6_Total fills the total as given. If it is not kept in step with DB6_First
                    ' through DB6_Sixth elsewhere, the output will not add up.
                    .Value = DB6_Total.ToString("F0")
                End With
                arr.Add(Tgen)
            Else
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' The two-period path reads only DB6_First and DB6_Second.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB6_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The non-monthly total again comes straight from DB6_Total.
                    .Value = DB6_Total.ToString("F0")
                End With
                arr.Add(Tgen)

            End If

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The debug message identifies the 4C builder by its label.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.V6_getKKCExcessPaidEarlierAdjusts4C ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getKKCExcessPaidEarlierAdjusts4C " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure, the entries built so far are returned instead of the exception being
            ' passed on.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the entries for the Govt department books from the DB7_ fields, with the same period
    ''' layout and total handling as the three excess-paid builders above.
    ''' </summary>
    Friend Function V6_getKKCBookGovtDeptAdjs() As V6.T_GENERAL_DATA_ONE()
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            ' KKC which is liable books with Govt departments
            Dim Tgen As V6.T_GENERAL_DATA_ONE = Nothing
            ' The Monthly check is the same: seven entries in that case, three otherwise.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' First month is AprMay for sep15 return
                ' and AprOct for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The first slot is AprOct from DB7_First, rounded to a whole-number string.
                    .Value = DB7_First.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Second month is JunJul for sep15 return
                ' and MayNov for Mar16 return
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB7_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB7_Third.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The fourth monthly slot is JulJan from DB7_Fourth. The non-monthly branch
                    ' uses this same JulJan tag for DB7_Second.
                    .Value = DB7_Fourth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB7_Fifth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The sixth monthly slot is SepMar from DB7_Sixth.
                    .Value = DB7_Sixth.ToString("F0")
                End With
                arr.Add(Tgen)


                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DB7_Total goes into the Description-tagged total entry without being
                    ' recomputed.
                    .Value = DB7_Total.ToString("F0")
                End With
                arr.Add(Tgen)
            Else
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the non-monthly layout, DB7_First goes under AprOct, as in every builder
                    ' here.
                    .Value = DB7_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DB7_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                ' Total
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The non-monthly total is also taken from DB7_Total.
                    .Value = DB7_Total.ToString("F0")
                End With
                arr.Add(Tgen)

            End If

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The label names this builder in the detailed debug message.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.V6_getKKCBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getKKCBookGovtDeptAdjs " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other three builders, the caller gets the partial array after the message
            ' box closes.
            Return arr.ToArray
        End Try
    End Function


#End Region
End Class
