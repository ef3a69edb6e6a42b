Imports System.ComponentModel
Imports EvsaTia.V6
Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Builds the total-deduction entries from the B2_13 values. Monthly mode gives seven entries
    ''' in a fixed order: AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, then Total. Any other
    ''' period setting gives three: AprOct, JulJan, Total.
    ''' </summary>
    Friend Function V6_getTotalDeductionAmount() As V6.T_GENERAL_DATA_TWO()
        ' retVal is created before the Try so that the Catch block can still return it. If reading
        ' a property throws partway, the caller gets only the entries added so far. For example, a
        ' failure while reading B2_13_Third in Monthly mode yields two entries, AprOct and MayNov,
        ' with no Total.
        Dim retVal As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            ' Temp is pointed at a new object before each entry is filled. The list holds
            ' references, so refilling one object would leave every slot showing the last values
            ' written.
            Dim Temp As V6.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value selects the seven-entry layout; every other value of
            ' m_ReturnUnitPeriod takes the three-entry branch below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes no decimals and no group separators, so 1234.6 becomes "1235".
                    .Value = Me.B2_13_First.ToString("F0")
                End With
                ' The order of the Add calls is the order of the returned array, so inserting or
                ' moving an entry shifts the position of every later period.
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In this branch B2_13_Second feeds MayNov, while the half-year branch below
                    ' sends the same property as JulJan. Which period a B2_13 property stands for
                    ' therefore depends on the mode.
                    .Value = Me.B2_13_Second.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_13_Third.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_13_Third through B2_13_Sixth are read only in the Monthly branch, so in
                    ' half-year mode whatever they hold is not sent.
                    .Value = Me.B2_13_Fourth.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_13_Fifth.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_13_Sixth.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    ' The Total entry carries a Description instead of a Duration. The two
                    ' Specified flags say which one is present, and every entry sets exactly one
                    ' of them.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    ' The Total value is taken from B2_13_Total as stored, not summed from the
                    ' entries above. Parts of 100, 200 and 300 with a stored total of 650 send
                    ' "650".
                    .Value = Me.B2_13_Total.ToString("F0")
                End With
                retVal.Add(Temp)
            Else
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to a whole number and keeps a minus sign, so 250.7 becomes "251"
                    ' and -12.3 becomes "-12".
                    .Value = Me.B2_13_First.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    ' B2_13_Second is sent here as JulJan, not MayNov, because the half-year
                    ' layout has no MayNov, JunDec, AugFeb or SepMar entries.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_13_Second.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_TWO
                With Temp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_13_Total.ToString("F0")
                End With
                retVal.Add(Temp)
            End If
            ' ToArray copies the list into a new array. On success it holds exactly seven or three
            ' entries, depending on the mode.
            Return retVal.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message also shows the stack trace. The button pressed
            ' is not read, so OK and Cancel behave the same.
            If Debugger.IsAttached Then
                ' The arguments are not in placeholder order: {0} is the line break, {1} the
                ' method label, {2} the message and {3} the stack trace. The first line therefore
                ' reads "V6.getTotalDeductionAmount : ", with the label's trailing space before
                ' the colon.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalDeductionAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside a debugger only the label and message are shown, with the Information
                ' icon rather than Error and only an OK button.
                MessageBox.Show("V6.getTotalDeductionAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial list is returned instead of the exception being rethrown. The caller
            ' gets an array shorter than expected and can tell this case apart only by its length.
            Return retVal.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the net taxable entries from the B2_14 values, with the same order and the same
    ''' monthly or half-year layout as the total-deduction entries.
    ''' </summary>
    Friend Function V6_getNetTaxableAmount() As V6.T_GENERAL_DATA_FIVE()
        ' retVal sits outside the Try for the same reason as in the total-deduction method: the
        ' Catch returns whatever entries were built before the failure.
        Dim retVal As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            ' Entries here are T_GENERAL_DATA_FIVE objects, and every Duration and Description
            ' value comes from the FIVE enums, not from the TWO enums used for the total
            ' deduction.
            Dim Temp As V6.T_GENERAL_DATA_FIVE = Nothing
            ' This is the same mode test as above: Monthly gives seven entries, and every other
            ' value gives three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_14_First.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_14_Second is MayNov here but JulJan in the half-year branch, which is the
                    ' same mapping as B2_13_Second.
                    .Value = Me.B2_14_Second.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_14_Third.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_14_Third through B2_14_Sixth are read only in this branch.
                    .Value = Me.B2_14_Fourth.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_14_Fifth.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_14_Sixth.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_14_Total is sent as stored and is not computed from the six entries
                    ' above.
                    .Value = Me.B2_14_Total.ToString("F0")
                End With
                retVal.Add(Temp)
            Else
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B2_14_First.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the half-year layout, B2_14_First is sent as AprOct and B2_14_Second as
                    ' JulJan, followed by Total.
                    .Value = Me.B2_14_Second.ToString("F0")
                End With
                retVal.Add(Temp)
                Temp = New V6.T_GENERAL_DATA_FIVE
                With Temp
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B2_14_Total.ToString("F0")
                End With
                retVal.Add(Temp)
            End If
            ' This returns a new array copied from retVal, with seven or three entries on success.
            Return retVal.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The message layout matches the total-deduction method, but with this method's
                ' own label so the source of the error can be told apart.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getNetTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getNetTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As above, a failure returns only the entries built so far. A failure while reading
            ' B2_14_Total yields six entries in Monthly mode and two in half-year mode.
            Return retVal.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds one breakup row per item in AdvaloremList. Each row holds that item's rate and cess
    ''' strings plus a period array taken from ColumnFirst through ColumnTotal. The array is shaped
    ''' like the other two methods: seven entries for Monthly, three otherwise.
    ''' </summary>
    Friend Function V6_getStartwiseBreakUp() As V6.STADVLRMRATEWISEBREAKUP()
        ' This holds one breakup row per AdvaloremList item, in the list's order. It is created
        ' before the Try so the Catch can return the rows finished before a failure.
        Dim retVal As New List(Of V6.STADVLRMRATEWISEBREAKUP)
        Try
            ' Temp is re-created for each item, so every row in retVal is a separate object.
            Dim Temp As V6.STADVLRMRATEWISEBREAKUP = Nothing
            ' Lo likewise gets a new object for every period entry, so no two rows share entry
            ' objects.
            Dim Lo As V6.T_GENERAL_DATA_ONE = Nothing
            ' A single list collects the period entries for whichever row is being built. Each row
            ' takes a copy of it, not the list itself.
            Dim losBuilder As New List(Of V6.T_GENERAL_DATA_ONE)
            ' If AdvaloremList is Nothing, For Each throws a NullReferenceException and the Catch
            ' runs. An empty array is then returned, without the placeholder row below.
            For Each itm As clsAdvalorem In Me.AdvaloremList
                ' A row is added only after its period array is attached, so a failure inside this
                ' With block leaves the half-built row out of the result.
                Temp = New V6.STADVLRMRATEWISEBREAKUP
                With Temp
                    ' Val reads only the leading numeric part of the text. A blank, zero or
                    ' non-numeric rate string therefore counts as 0 and is sent as an empty
                    ' string, never as "0". A non-zero rate is passed on in its original text, not
                    ' reformatted.
                    If Val(itm.TaxRateString) = 0.0 Then .Rate = String.Empty Else .Rate = itm.TaxRateString
                    ' As an example of the rule above, a cess text of " 12.36" has a non-zero Val
                    ' and is sent with its leading space, while "0.00" or a blank is sent as an
                    ' empty string.
                    If Val(itm.EducationCessRateString) = 0 Then .EduCess = String.Empty Else .EduCess = itm.EducationCessRateString
                    If Val(itm.SHECessRateString) = 0 Then .SecEduCess = String.Empty Else .SecEduCess = itm.SHECessRateString
                    If Val(itm.SBCessRateString) = 0 Then .SbcCess = String.Empty Else .SbcCess = itm.SBCessRateString
                    ' Each of the five strings is checked on its own, so a row may carry a Rate
                    ' with empty cess fields, or the reverse.
                    If Val(itm.KrishiKalyanRateString) = 0 Then .KkCess = String.Empty Else .KkCess = itm.KrishiKalyanRateString
                    ' losBuilder is shared by all items and by the placeholder row, so it is
                    ' emptied before each row is filled.
                    losBuilder.Clear()
                    ' This uses the same mode test as the other two methods. For a given
                    ' m_ReturnUnitPeriod, each row's period array therefore has the same length as
                    ' their arrays.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Lo = New V6.T_GENERAL_DATA_ONE
                        ' This inner With shadows the outer one. Until its End With, a leading dot
                        ' refers to Lo, not Temp.
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Column values also use F0, so 1499.6 becomes "1500".
                            .Value = itm.ColumnFirst.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnSecond.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnThird.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' ColumnFourth through ColumnSixth are read only in Monthly mode.
                            .Value = itm.ColumnFourth.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFifth.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnSixth.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            ' ColumnTotal is sent as stored for the item and is not summed from
                            ' the six columns.
                            .Value = itm.ColumnTotal.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                    Else
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFirst.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' In half-year mode ColumnSecond is sent as JulJan, and ColumnThird
                            ' through ColumnSixth are not read.
                            .Value = itm.ColumnSecond.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = itm.ColumnTotal.ToString("F0")
                        End With
                        losBuilder.Add(Lo)
                    End If
                    ' This line sits outside the inner With block, so .VALUE here belongs to Temp
                    ' again. ToArray copies the current entries, so clearing losBuilder for the
                    ' next item leaves this row's array intact.
                    .VALUE = losBuilder.ToArray
                End With
                ' Rows are appended in AdvaloremList order. An item whose rates all read as zero
                ' still gets a row, with empty rate strings.
                retVal.Add(Temp)
            Next
            ' When there are no rate rows, one placeholder row is still emitted. Its rates and
            ' period values are empty strings rather than zeros, and it keeps the same monthly or
            ' half-year shape as a real row.
            If retVal.Count = 0 Then
                ' This is reached only when AdvaloremList was enumerated with no items, since an
                ' exception would already have jumped to the Catch.
                Temp = New V6.STADVLRMRATEWISEBREAKUP
                With Temp
                    ' The rates are set to "" directly, which matches what a real row gets when
                    ' Val gives 0.
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""
                    .KkCess = ""
                    ' Empty here already, since no item was processed. Clearing keeps the
                    ' placeholder independent of the loop above.
                    losBuilder.Clear()
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Period values are "" rather than "0". In a real row, F0 would turn a
                            ' zero column into "0".
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            ' The Total entry still sets its Description and flag, so the
                            ' placeholder differs from a real row only in its empty values.
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                    Else
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                        Lo = New V6.T_GENERAL_DATA_ONE
                        With Lo
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        losBuilder.Add(Lo)
                    End If
                    ' The placeholder's array is copied in the same way. This row is the only one
                    ' returned in that case.
                    .VALUE = losBuilder.ToArray
                End With
                retVal.Add(Temp)
            End If
            ' On success the array has one row per item, or exactly one placeholder row when the
            ' list was empty, so it is never empty on this path.
            Return retVal.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The label here includes "B2.", unlike the labels of the other two methods.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.B2.getStartwiseBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.B2.getStartwiseBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A failure returns only the rows finished before it. If no row was finished, this is
            ' an empty array, and no placeholder is added.
            Return retVal.ToArray
        End Try
    End Function

End Class
