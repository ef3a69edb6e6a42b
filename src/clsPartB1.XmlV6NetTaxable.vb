' Converts the B1 figures held on this class into arrays of V6 record objects. The first function
' builds the total deduction values from the B1_13 columns, and the second builds the net taxable
' values from the B1_14 columns. The third builds one rate-wise breakup record for each entry of
' AdvaloremList. All three follow one pattern: m_ReturnUnitPeriod selects either six period
' entries plus a Total (Monthly) or two period entries plus a Total (any other value), and each
' amount is written as a whole-number string. The functions only read class state and do not call
' one another, so they can be called in any order. An exception is shown in a message box, and the
' function then returns whatever entries it had built before the failure.
Imports System.IO
Imports EvsaTia.SharedClass

Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' DortazaST3Form.B1_13_First
    ''' <para></para>
    ''' DortazaST3Form.B1_13_Second
    ''' <para></para>
    ''' DortazaST3Form.B1_13_Third
    ''' <para></para>
    ''' DortazaST3Form.B1_13_Fourth
    ''' <para></para>
    ''' DortazaST3Form.B1_13_Fifth
    ''' <para></para>
    ''' DortazaST3Form.B1_13_Sixth
    ''' <para></para>
    ''' DortazaST3Form.B1_13_Total
    ''' </summary>
    Friend Function V6_getTotalDeductionAmount() As V6.T_GENERAL_DATA_TWO()

        ' Entries are appended in output order. The list becomes an array only after the Try
        ' block, so a failure part-way through returns the entries added so far rather than
        ' Nothing.
        Dim oList As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            ' One variable is reused for every entry, but each step assigns a New object before
            ' setting fields, so the list holds distinct items. Setting fields without the New
            ' would alter an entry that was already added.
            Dim oItemFifth As V6.T_GENERAL_DATA_TWO = Nothing

            ' Any value of m_ReturnUnitPeriod other than Monthly takes the Else branch and yields
            ' three entries instead of seven.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' In the monthly layout the six B1_13 columns map, in order, to AprOct, MayNov,
                ' JunDec, JulJan, AugFeb and SepMar. A Total entry follows, giving seven entries
                ' in all.
                oItemFifth = New V6.T_GENERAL_DATA_TWO With
               {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = (B1_13_First).ToString("F0")
               }
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    ' Period entries mark only the Duration as present. Description stays
                    ' unspecified, which is how they differ from the Total entry.
                    .DescriptionSpecified = False
                    .Value = (B1_13_Second).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_13_Third).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_13_Fourth).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_13_Fifth).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_13_Sixth).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    ' The Total entry is told apart from the period entries by carrying a
                    ' Description instead of a Duration. Its DurationSpecified is False and its
                    ' DescriptionSpecified is True.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = (B1_13_Total).ToString("F0")
                End With
                oList.Add(oItemFifth)

            Else
                ' The non-monthly layout uses only B1_13_First and B1_13_Second, mapped to AprOct
                ' and JulJan, followed by the Total. B1_13_Third to B1_13_Sixth are not written in
                ' this branch.
                oItemFifth = New V6.T_GENERAL_DATA_TWO With
              {
               .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
               .DurationSpecified = True,
               .DescriptionSpecified = False,
               .Value = (B1_13_First).ToString("F0")
              }
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    ' In this branch the second column goes to JulJan, not to MayNov as in the
                    ' monthly layout.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_13_Second).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_TWO
                With oItemFifth
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = (B1_13_Total).ToString("F0")
                End With
                oList.Add(oItemFifth)


            End If


        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace. Otherwise the user
            ' sees only the method label and the exception text. The button pressed is not
            ' checked, so both paths fall through to the Return.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getTotalDeductionAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalDeductionAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' On success the array has seven entries (monthly) or three (otherwise). After an
        ' exception it may be shorter, or empty.
        Return oList.ToArray

    End Function

    ''' <summary>
    ''' DortazaST3Form.B1_14_First
    ''' <para></para>
    ''' DortazaST3Form.B1_14_Second
    ''' <para></para>
    ''' DortazaST3Form.B1_14_Third
    ''' <para></para>
    ''' DortazaST3Form.B1_14_Fourth
    ''' <para></para>
    ''' DortazaST3Form.B1_14_Fifth
    ''' <para></para>
    ''' DortazaST3Form.B1_14_Sixth
    ''' <para></para>
    ''' DortazaST3Form.B1_14_Total
    ''' </summary>
    Friend Function V6_getNetTaxableAmount() As V6.T_GENERAL_DATA_FIVE()
        ' This function has the same shape as V6_getTotalDeductionAmount but reads the B1_14
        ' columns and builds T_GENERAL_DATA_FIVE items. A change to the period layout in one
        ' function needs the same change in the other to keep both outputs in step.
        Dim oList As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            ' As above, the variable is reassigned a New item before each entry, so every list
            ' element is a separate object.
            Dim oItemFifth As V6.T_GENERAL_DATA_FIVE = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' In the monthly layout, B1_14_First to B1_14_Sixth fill AprOct through SepMar in
                ' start-month order, and B1_14_Total follows last.
                oItemFifth = New V6.T_GENERAL_DATA_FIVE With
           {
             .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct,
            .DurationSpecified = True,
            .DescriptionSpecified = False,
            .Value = (B1_14_First).ToString("F0")
           }
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_Second).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_Third).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_Fourth).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_Fifth).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_Sixth).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    ' The closing Total entry again carries a Description instead of a Duration,
                    ' so it is the only entry here with DescriptionSpecified set to True.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = (B1_14_Total).ToString("F0")
                End With
                oList.Add(oItemFifth)
            Else
                ' In the non-monthly layout, B1_14_First goes to AprOct and B1_14_Second to
                ' JulJan, and B1_14_Third to B1_14_Sixth are not written. This gives three entries
                ' including the Total.
                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_First).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    ' The second half-year value goes under JulJan, matching the non-monthly
                    ' branch of the deduction function.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = (B1_14_Second).ToString("F0")
                End With
                oList.Add(oItemFifth)

                oItemFifth = New V6.T_GENERAL_DATA_FIVE
                With oItemFifth
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = (B1_14_Total).ToString("F0")
                End With
                oList.Add(oItemFifth)
            End If
        Catch ex As Exception
            ' Errors are reported but not rethrown, so a caller cannot tell from the returned
            ' array alone whether it is complete.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getNetTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getNetTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' The array has seven entries for a monthly return and three otherwise, unless an
        ' exception cut the list short.
        Return oList.ToArray
    End Function
    ''' <summary>
    ''' SE33_B1.STADVLRMRATEWISEBREAKUP
    ''' <para></para>
    ''' each advalorem rate,
    ''' <para></para>
    ''' each type of cess and
    ''' <para></para>
    ''' amount
    ''' </summary>
    Friend Function V6_getStartwiseBreakUp() As V6.STADVLRMRATEWISEBREAKUP()
        ' The breakup holds one record per AdvaloremList item, in list order, plus a single
        ' fallback record when the loop adds none.
        Dim oList As New List(Of V6.STADVLRMRATEWISEBREAKUP)
        Try
            Dim oSTADVLRMRATEWISEBREAKUP As V6.STADVLRMRATEWISEBREAKUP = Nothing
            ' This value list is shared by all records and is cleared before each record is
            ' filled.
            Dim oValueList As New List(Of V6.T_GENERAL_DATA_ONE)

            ' If AdvaloremList is Nothing, the For Each throws, and the Catch shows the error and
            ' returns an empty array.
            For Each oStateWiseAdvalorem As clsAdvalorem In AdvaloremList

                oSTADVLRMRATEWISEBREAKUP = New V6.STADVLRMRATEWISEBREAKUP
                With oSTADVLRMRATEWISEBREAKUP
                    ' Val reads the leading numeric part of the text and gives 0 for empty,
                    ' non-numeric or zero text. So "", "0", "0.00" and "abc" all leave Rate empty,
                    ' while "12.36" is copied exactly as written, not reformatted.
                    If Val(oStateWiseAdvalorem.TaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = oStateWiseAdvalorem.TaxRateString
                    End If
                    ' The same rule applies to each cess rate below: a zero or non-numeric rate is
                    ' sent as an empty string rather than "0". The five checks are independent, so
                    ' any mix of empty and filled rates can occur.
                    If Val(oStateWiseAdvalorem.EducationCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = oStateWiseAdvalorem.EducationCessRateString
                    End If
                    If Val(oStateWiseAdvalorem.SHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = oStateWiseAdvalorem.SHECessRateString
                    End If
                    If Val(oStateWiseAdvalorem.SBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = oStateWiseAdvalorem.SBCessRateString
                    End If
                    If Val(oStateWiseAdvalorem.KrishiKalyanRateString) = 0 Then
                        .KkCess = String.Empty
                    Else
                        .KkCess = oStateWiseAdvalorem.KrishiKalyanRateString
                    End If

                    'Sequence of Month's should be in start date ascending order.
                    oValueList.Clear()
                    ' This uses the same period layout as the two functions above, taken from the
                    ' item's ColumnFirst to ColumnSixth and ColumnTotal. A monthly return gives
                    ' seven values per record.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim oItemFirst As V6.T_GENERAL_DATA_ONE = Nothing
                        oItemFirst = New V6.T_GENERAL_DATA_ONE With
                       {
                        .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = (oStateWiseAdvalorem.ColumnFirst).ToString("F0")
                       }
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = (oStateWiseAdvalorem.ColumnSecond).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = (oStateWiseAdvalorem.ColumnThird).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = (oStateWiseAdvalorem.ColumnFourth).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = (oStateWiseAdvalorem.ColumnFifth).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = (oStateWiseAdvalorem.ColumnSixth).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                        ' The per-item Total uses ColumnTotal directly and is not computed here
                        ' from the six period columns.
                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = (oStateWiseAdvalorem.ColumnTotal).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                    Else
                        ' In the non-monthly layout, ColumnFirst goes to AprOct and ColumnSecond
                        ' to JulJan, then ColumnTotal follows. ColumnThird to ColumnSixth are not
                        ' used.
                        Dim oItemFirst As V6.T_GENERAL_DATA_ONE = Nothing
                        oItemFirst = New V6.T_GENERAL_DATA_ONE With
                       {
                         .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = (oStateWiseAdvalorem.ColumnFirst).ToString("F0")
                       }
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = (oStateWiseAdvalorem.ColumnSecond).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = (oStateWiseAdvalorem.ColumnTotal).ToString("F0")
                        End With
                        oValueList.Add(oItemFirst)
                    End If


                    ' ToArray copies the current values into a new array. That is why the Clear at
                    ' the start of the next iteration leaves this record's values intact.
                    .VALUE = oValueList.ToArray
                End With
                ' The record is added only after all its rates and values are set, so an exception
                ' inside the With block leaves it out of the result.
                oList.Add(oSTADVLRMRATEWISEBREAKUP)
            Next
            ' When AdvaloremList yields no items, one placeholder record is added. The caller then
            ' always receives at least one record unless an exception was raised first.
            If oList.Count = 0 Then
                oSTADVLRMRATEWISEBREAKUP = New V6.STADVLRMRATEWISEBREAKUP
                With oSTADVLRMRATEWISEBREAKUP
                    ' Empty strings match what the loop writes for a zero rate, so the placeholder
                    ' looks like a record with every rate at zero.
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""
                    .KkCess = ""
                    ' The loop did not run, so the list is already empty here; clearing it keeps
                    ' this block independent of the loop above.
                    oValueList.Clear()
                    ' The placeholder uses the same period layout as a real record: seven "0"
                    ' entries for a monthly return and three otherwise, Total included.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim oItemFirst As V6.T_GENERAL_DATA_ONE = Nothing
                        oItemFirst = New V6.T_GENERAL_DATA_ONE With
                       {
                         .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = "0"
                       }
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)
                    Else
                        Dim oItemFirst As V6.T_GENERAL_DATA_ONE = Nothing
                        oItemFirst = New V6.T_GENERAL_DATA_ONE With
                       {
                        .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = "0"
                       }
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                        oItemFirst = New V6.T_GENERAL_DATA_ONE
                        With oItemFirst
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        oValueList.Add(oItemFirst)

                    End If

                    ' As in the loop, ToArray gives the placeholder its own copy of the values.
                    .VALUE = oValueList.ToArray
                End With
                oList.Add(oSTADVLRMRATEWISEBREAKUP)
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Reporting matches the other two functions. Records built before the failure are
                ' kept, and the empty-list placeholder is skipped because the Count check is never
                ' reached.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.B1.getStartwiseBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.B1.getStartwiseBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' This returns one record per advalorem item, the single placeholder, or whatever was
        ' built before an exception.
        Return oList.ToArray
    End Function

End Class
