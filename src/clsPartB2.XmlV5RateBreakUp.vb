' Turns the class's advalorem and specific rate rows into arrays of V5 rate-wise breakup records,
' with one record per row. Each method walks its list (AdvaloremList or SpecificList) and copies
' the four rate strings, blanking any that evaluate to zero. It then builds period amounts whose
' shape depends on m_ReturnUnitPeriod: seven entries (six periods plus a total) for monthly, three
' (two periods plus a total) for anything else. When the source list is empty, each method still
' returns one placeholder record of the same shape, so the normal path never yields an empty
' array. Errors are shown in a message box, and the records built so far are returned.
Imports System.ComponentModel


Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region "V5 classes "
    ''' <summary>
    ''' Builds one STADVLRMRATEWISEBREAKUP per item in AdvaloremList, in list order. If the list is
    ''' empty, it builds a single placeholder whose strings and amounts are all empty.
    ''' </summary>
    Public Function V5_getStartwiseBreakUp() As V5.STADVLRMRATEWISEBREAKUP()

        ' Accumulates the finished records. It is declared outside the Try so the Catch block can
        ' still return whatever was added before a failure.
        Dim breakup As New List(Of V5.STADVLRMRATEWISEBREAKUP)

        Try
            ' Declared once and reassigned each iteration. Every record is a fresh instance, so
            ' records already added to breakup are never overwritten.
            Dim stadvlrmrate As V5.STADVLRMRATEWISEBREAKUP = Nothing
            ' Scratch list shared by every row and by the placeholder branch. It is cleared before
            ' each use and copied out with ToArray, so no two records share entries.
            Dim tgl1 As New List(Of V5.T_GENERAL_DATA_ONE)

            ' A row whose column values throw while formatting stops the loop, and control passes
            ' to the Catch block.
            For Each adv As clsAdvalorem In AdvaloremList

                stadvlrmrate = New V5.STADVLRMRATEWISEBREAKUP
                With stadvlrmrate
                    ' Val returns 0 for an empty string, for text that does not start with a
                    ' number, and for "0" or "0.00". All of these become an empty Rate, while a
                    ' value such as "12.36" is copied unchanged. The same rule is applied to the
                    ' three cess rates below.
                    If Val(adv.TaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = adv.TaxRateString
                    End If
                    If Val(adv.EducationCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = adv.EducationCessRateString
                    End If
                    If Val(adv.SHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = adv.SHECessRateString
                    End If
                    If Val(adv.SBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = adv.SBCessRateString
                    End If
                    ' Clearing only empties the scratch list. The array the previous record
                    ' received from ToArray is a separate copy and keeps its entries.
                    tgl1.Clear()

                    ' Only the Monthly value selects the seven-entry layout. Every other period
                    ' value falls through to the three-entry half-yearly layout.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim t_gen_one_apr_jul As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_apr_jul
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' "F0" formats the amount as a whole number with no decimal places.
                            ' For example, 1234.6 becomes "1235" and 0 becomes "0", so zero
                            ' amounts are written as "0" rather than blanked the way rates are.
                            .Value = adv.ColumnFirst.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_apr_jul)

                        Dim t_gen_one_may_aug As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_may_aug
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnSecond.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_may_aug)

                        Dim t_gen_one_jun_set As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_jun_set
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnThird.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_jun_set)

                        Dim t_gen_one_jul_nov As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_jul_nov
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnFourth.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_jul_nov)

                        Dim t_gen_one_aug_dec As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_aug_dec
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnFifth.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_aug_dec)

                        Dim t_gen_one_sep_jan As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_sep_jan
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnSixth.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_sep_jan)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            ' The total entry reverses the flags used by the period entries:
                            ' Duration is marked not specified and Description is set to Total.
                            ' Each entry therefore carries exactly one of the two identifiers.
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = adv.ColumnTotal.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_total)

                    Else

                        'Halfyearly
                        Dim t_gen_one_apr_sep As New V5.T_GENERAL_DATA_ONE
                        ' Half-yearly layout: the first column goes under AprOct, the second under
                        ' JulJan, and the total follows. The other four duration slots are left
                        ' out entirely.
                        With t_gen_one_apr_sep
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnFirst.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_apr_sep)

                        Dim t_gen_one_oct_mar As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_oct_mar
                            ' The second half-year amount reuses the JulJan duration, the same
                            ' slot the fourth monthly entry uses.
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnSecond.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_oct_mar)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = adv.ColumnTotal.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_total)

                    End If

                    ' ToArray copies the entries into a new array, which is why the scratch list
                    ' can be cleared for the next row without affecting this record.
                    .VALUE = tgl1.ToArray()
                End With
                ' Records are added in AdvaloremList order, so the position in the returned array
                ' matches the source row.
                breakup.Add(stadvlrmrate)
            Next

            ' Empty-list fallback. Only one placeholder is produced, and it has the same entry
            ' count and order as a real row for the current period setting.
            If breakup.Count = 0 Then
                stadvlrmrate = New V5.STADVLRMRATEWISEBREAKUP
                With stadvlrmrate
                    ' All four rates are blank, matching how a real row looks when every rate
                    ' evaluates to zero.
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""
                    tgl1.Clear()
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim t_gen_one_apr_jul As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_apr_jul
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Amounts in this placeholder are empty strings. The specific-rate
                            ' fallback below uses "0" instead, so the two arrays differ when both
                            ' source lists are empty.
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_apr_jul)

                        Dim t_gen_one_may_aug As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_may_aug
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_may_aug)

                        Dim t_gen_one_jun_set As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_jun_set
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_jun_set)

                        Dim t_gen_one_jul_nov As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_jul_nov
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_jul_nov)

                        Dim t_gen_one_aug_dec As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_aug_dec
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_aug_dec)

                        Dim t_gen_one_sep_jan As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_sep_jan
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_sep_jan)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_total)

                    Else
                        'halfyearly
                        Dim t_gen_one_apr_sep As New V5.T_GENERAL_DATA_ONE
                        ' Same three-entry half-yearly shape as real rows (AprOct, JulJan, Total),
                        ' with every value empty.
                        With t_gen_one_apr_sep
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_apr_sep)

                        Dim t_gen_one_oct_mar As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_oct_mar
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_oct_mar)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        tgl1.Add(t_gen_one_total)

                    End If
                    ' Same copy-out as for real rows. The scratch list is not used again after
                    ' this.
                    .VALUE = tgl1.ToArray
                End With
                breakup.Add(stadvlrmrate)
            End If
            ' On the normal path this array always holds at least one record: either one per
            ' advalorem row or the single placeholder.
            Return breakup.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the exception text and stack trace.
            ' Otherwise only the method tag and message are shown. The button the user clicks is
            ' ignored in both cases.
            If Debugger.IsAttached Then
                ' Format arguments: {0} is the newline separating the parts, {1} the method tag,
                ' {2} the exception message and {3} the stack trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getStartwiseBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getStartwiseBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns only the records completed before the exception. This can be an empty array,
            ' because the placeholder step is skipped on this path.
            Return breakup.ToArray
        End Try

    End Function


    ''' <summary>
    ''' Builds one STSPECRATEWISEBREAKUP per item in SpecificList, using the same rate blanking,
    ''' period layout and error handling as V5_getStartwiseBreakUp. The only difference is that its
    ''' empty-list placeholder writes "0" amounts instead of empty strings.
    ''' </summary>
    Public Function V5_getSpecificBreakUp() As V5.STSPECRATEWISEBREAKUP()

        ' Declared outside the Try so the Catch block can return the records completed before an
        ' exception.
        Dim breakup As New List(Of V5.STSPECRATEWISEBREAKUP)

        Try
            ' Reassigned to a new instance for every row, so each added record is independent.
            Dim stspecrate As V5.STSPECRATEWISEBREAKUP = Nothing
            ' Reused scratch list. It is cleared per row and copied out with ToArray, as in the
            ' advalorem method.
            Dim tgl1 As New List(Of V5.T_GENERAL_DATA_ONE)

            ' Records keep SpecificList order. An exception on any row ends the loop and hands
            ' control to the Catch block.
            For Each spc As clsSpecific In SpecificList

                stspecrate = New V5.STSPECRATEWISEBREAKUP
                With stspecrate
                    ' Any rate string that Val reads as 0 (empty, non-numeric or zero) is stored
                    ' as an empty string. Otherwise the original text is kept as entered, without
                    ' reformatting.
                    If Val(spc.SpcTaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = spc.SpcTaxRateString
                    End If
                    If Val(spc.SpcEduCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = spc.SpcEduCessRateString
                    End If
                    ' The SpcCHECessRateString value fills SecEduCess, the same slot the advalorem
                    ' method fills from SHECessRateString.
                    If Val(spc.SpcCHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = spc.SpcCHECessRateString
                    End If
                    If Val(spc.SpcSBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = spc.SpcSBCessRateString
                    End If
                    ' Empties the scratch list before this row's entries are added. Arrays already
                    ' handed to earlier records are separate copies and are not affected.
                    tgl1.Clear()

                    ' Only the Monthly value gives the six-period layout. Every other value of
                    ' m_ReturnUnitPeriod produces the half-yearly layout.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                        Dim t_gen_one_apr_junlyAug As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_apr_junlyAug
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Columns map to durations in fixed order: first to AprOct, second to
                            ' MayNov, third to JunDec, fourth to JulJan, fifth to AugFeb and sixth
                            ' to SepMar. Each is formatted with "F0", so 87.4 becomes "87".
                            .Value = spc.ColumnFirst.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_apr_junlyAug)

                        Dim t_gen_one_may_aug As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_may_aug
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnSecond.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_may_aug)

                        Dim t_gen_one_sep_jan As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_sep_jan
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnThird.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_sep_jan)

                        Dim t_gen_one_augsep_nov As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_augsep_nov
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnFourth.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_augsep_nov)

                        Dim t_gen_one_oct_dec As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_oct_dec
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnFifth.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_oct_dec)

                        Dim t_gen_one_nov_jan As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_nov_jan
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnSixth.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_nov_jan)

                        ' Closing total entry: it has a Description of Total and no Duration, and
                        ' its value comes from ColumnTotal, not from summing the six columns here.
                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = spc.ColumnTotal.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_total)

                    Else
                        'halfyearly
                        Dim t_gen_one_apr_sep As New V5.T_GENERAL_DATA_ONE
                        ' Half-yearly uses only ColumnFirst, ColumnSecond and ColumnTotal. Values
                        ' in the other columns are not written.
                        With t_gen_one_apr_sep
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnFirst.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_apr_sep)

                        Dim t_gen_one_oct_mar As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_oct_mar
                            ' The second half-year amount is placed under JulJan, matching the
                            ' advalorem method's half-yearly layout.
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = spc.ColumnSecond.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_oct_mar)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = spc.ColumnTotal.ToString("F0")
                        End With
                        tgl1.Add(t_gen_one_total)

                    End If

                    ' Copies the entries into this record's own array before the scratch list is
                    ' cleared for the next row.
                    .VALUE = tgl1.ToArray()
                End With
                breakup.Add(stspecrate)
            Next

            ' When SpecificList is empty, a single placeholder record stands in so the result
            ' array is never empty on the normal path.
            If breakup.Count = 0 Then
                stspecrate = New V5.STSPECRATEWISEBREAKUP
                With stspecrate
                    ' Rates are blank, as for a real row whose rates all evaluate to zero.
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""
                    tgl1.Clear()

                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim t_gen_one_apr_jul As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_apr_jul
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Placeholder amounts here are the text "0", while the advalorem
                            ' placeholder uses empty strings. A caller comparing the two outputs
                            ' sees this difference.
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_apr_jul)

                        Dim t_gen_one_may_aug As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_may_aug
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_may_aug)

                        Dim t_gen_one_jun_set As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_jun_set
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_jun_set)

                        Dim t_gen_one_jul_nov As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_jul_nov
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_jul_nov)

                        Dim t_gen_one_aug_dec As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_aug_dec
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_aug_dec)

                        Dim t_gen_one_sep_jan As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_sep_jan
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_sep_jan)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_total)

                    Else
                        'halfyearly
                        Dim t_gen_one_apr_sep As New V5.T_GENERAL_DATA_ONE
                        ' Half-yearly placeholder with the same three entries as a real row
                        ' (AprOct, JulJan, Total), each valued "0".
                        With t_gen_one_apr_sep
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_apr_sep)

                        Dim t_gen_one_oct_mar As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_oct_mar
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_oct_mar)

                        Dim t_gen_one_total As New V5.T_GENERAL_DATA_ONE
                        With t_gen_one_total
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        tgl1.Add(t_gen_one_total)

                    End If
                    .VALUE = tgl1.ToArray
                End With
                breakup.Add(stspecrate)
            End If
            ' Returns either one record per specific row or exactly one placeholder.
            Return breakup.ToArray
        Catch ex As Exception
            ' Detailed output with the stack trace appears only while a debugger is attached. The
            ' user sees just the tag and message, and the dialog result is discarded.
            If Debugger.IsAttached Then
                ' Format arguments: {0} is the newline, {1} the method tag, {2} the exception
                ' message and {3} the stack trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecificBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSpecificBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial result after a failure. It may be empty, because the placeholder step is
            ' never reached from here.
            Return breakup.ToArray
        End Try

    End Function
#End Region

End Class
