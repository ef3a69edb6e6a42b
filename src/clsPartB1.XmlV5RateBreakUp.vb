' Builds the rate-wise break-up arrays for the V5 return types from two in-memory lists: ad
' valorem items and specific-rate items. Each list item becomes one record holding four rate
' strings and an array of period amounts. The shape of that array depends on m_ReturnUnitPeriod:
' Monthly gives six period entries plus a total, and any other value gives two period entries plus
' a total. Both methods share the same fallback and error handling. An empty source list still
' yields one all-zero record, and an exception yields whatever records were finished before it.
Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

#Region "V5"
    ''' <summary>
    ''' Converts each AdvaloremList item into a STADVLRMRATEWISEBREAKUP record and returns them in
    ''' list order. On success the array never has zero elements, because an empty source produces
    ''' one placeholder record. On failure the method shows a message box and returns the records
    ''' completed so far.
    ''' </summary>
    Public Function V5_getStartwiseBreakUp() As V5.STADVLRMRATEWISEBREAKUP()
        ' Declared outside the Try so the Catch block can still return the records already added.
        Dim result As New List(Of V5.STADVLRMRATEWISEBREAKUP)
        Try

            ' A single variable is reused for every item. Each pass assigns it a new instance
            ' before filling it, so records added earlier are not overwritten.
            Dim stAdvMonth As V5.STADVLRMRATEWISEBREAKUP = Nothing
            ' Scratch list shared by every item and by the placeholder. It can be reused safely
            ' because its contents are copied out with ToArray before the next Clear.
            Dim listQ As List(Of V5.T_GENERAL_DATA_ONE) = New List(Of V5.T_GENERAL_DATA_ONE)

            For Each itm In AdvaloremList
                stAdvMonth = New V5.STADVLRMRATEWISEBREAKUP

                With stAdvMonth
                    ' Val reads the leading number of the string and returns 0 for text with no
                    ' leading digits. A rate of "0", "0.00", "abc" or an empty string is therefore
                    ' sent as an empty string. A rate such as "12.36" is passed through as the
                    ' original text, not reformatted.
                    If Val(itm.TaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = itm.TaxRateString
                    End If
                    ' The same zero-means-empty rule applies to each cess rate, so a zero cess and
                    ' a missing cess look the same in the output.
                    If Val(itm.EducationCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = itm.EducationCessRateString
                    End If
                    If Val(itm.SHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = itm.SHECessRateString
                    End If
                    ' SbcCess follows the same rule and reads from SBCessRateString.
                    If Val(itm.SBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = itm.SBCessRateString
                    End If
                    ' Clearing is required because the list still holds the previous item's
                    ' entries. Without it, every record after the first would also carry the
                    ' earlier items' period amounts.
                    listQ.Clear()

                    ' Any period value other than Monthly falls to the Else branch, which builds
                    ' the shorter three-entry layout.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            ' A period entry sets Duration and marks DurationSpecified True, while
                            ' DescriptionSpecified stays False. A total entry does the reverse, so
                            ' each entry carries exactly one of the two.
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' F0 formats the amount with no decimal places, so a value of 1234.6
                            ' becomes "1235". The format follows the current culture but adds no
                            ' group separators.
                            .Value = itm.ColumnFirst.ToString("F0")
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvMayNov01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvMayNov01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Slot order in the Monthly layout is fixed: ColumnFirst through
                            ' ColumnSixth map to AprOct, MayNov, JunDec, JulJan, AugFeb and
                            ' SepMar, in that order.
                            .Value = itm.ColumnSecond.ToString("F0")
                        End With
                        listQ.Add(stAdvMayNov01)

                        Dim stAdvJunDec01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJunDec01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnThird.ToString("F0")
                        End With
                        listQ.Add(stAdvJunDec01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFourth.ToString("F0")
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvAugFeb01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAugFeb01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFifth.ToString("F0")
                        End With
                        listQ.Add(stAdvAugFeb01)

                        Dim stAdvSepMar01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvSepMar01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnSixth.ToString("F0")
                        End With
                        listQ.Add(stAdvSepMar01)

                        ' The total entry has no Duration. It is labelled through Description =
                        ' Total instead, and its value is taken from ColumnTotal rather than
                        ' summed here.
                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            ' ColumnTotal is formatted on its own, so the total may not equal the
                            ' sum of the rounded period strings. For example, 0.6 and 0.6 round to
                            ' "1" and "1", but a total of 1.2 rounds to "1".
                            .Value = itm.ColumnTotal.ToString("F0")
                        End With
                        listQ.Add(stAdvTotal01)
                    Else
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFirst.ToString("F0")
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' ColumnSecond, not ColumnFourth, fills the JulJan slot here. An item
                            ' with ColumnSecond = 500 therefore sends "500" for JulJan in this
                            ' layout.
                            .Value = itm.ColumnSecond.ToString("F0")
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = itm.ColumnTotal.ToString("F0")
                        End With
                        listQ.Add(stAdvTotal01)
                    End If

                    ' ToArray copies the entries into a new array. This is what lets the following
                    ' Clear on listQ leave this record's VALUE untouched.
                    .VALUE = listQ.ToArray
                End With

                ' The record is added only after all of its fields are set. If an exception is
                ' thrown midway, the partial record never reaches the result.
                result.Add(stAdvMonth)
            Next


            ''Service 
            If result.Count = 0 Then
                ' When AdvaloremList yields no items, one placeholder record is created so the
                ' output still contains a break-up. It has empty rate strings and "0" for every
                ' amount.
                stAdvMonth = New V5.STADVLRMRATEWISEBREAKUP

                With stAdvMonth
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""

                    ' No item was processed on this path, so listQ is already empty; Clear keeps
                    ' the list in a known state either way.
                    listQ.Clear()
                    ' The placeholder uses the same period check and entry order as the item
                    ' records. Its layout therefore matches what a real item would have produced
                    ' for the same period setting.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvMayNov01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvMayNov01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvMayNov01)

                        Dim stAdvJunDec01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJunDec01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvJunDec01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvAugFeb01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAugFeb01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvAugFeb01)

                        Dim stAdvSepMar01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvSepMar01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvSepMar01)

                        ' The placeholder total is the literal "0", consistent with the zero
                        ' period entries above it.
                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        listQ.Add(stAdvTotal01)
                    Else
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        listQ.Add(stAdvTotal01)
                    End If

                    .VALUE = listQ.ToArray
                End With

                result.Add(stAdvMonth)
            End If
            ' On success this returns one record per source item, or the single placeholder.
            Return result.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the exception text and stack trace.
            ' Otherwise only the method label and the exception message are shown. In both cases
            ' the button the user clicks is not read.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getStartwiseBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getStartwiseBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the records finished before the exception, which can be an empty array.
            ' Callers get an array rather than Nothing, but on this path they get no placeholder.
            Return result.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Does the same work as V5_getStartwiseBreakUp for the specific-rate records. It reads
    ''' SpecificList and the Spc-prefixed rate strings, builds STSPECRATEWISEBREAKUP records, and
    ''' applies the same period layouts, fallback record and error handling.
    ''' </summary>
    Public Function V5_getSpecificBreakUp() As V5.STSPECRATEWISEBREAKUP()

        ' Kept outside the Try so records built before an exception can still be returned from the
        ' Catch.
        Dim result As New List(Of V5.STSPECRATEWISEBREAKUP)
        Try
            Dim stSpec As V5.STSPECRATEWISEBREAKUP = Nothing
            ' One scratch list is reused for all items. Each record receives its own copy through
            ' ToArray before the list is cleared again.
            Dim listQ As List(Of V5.T_GENERAL_DATA_ONE) = New List(Of V5.T_GENERAL_DATA_ONE)

            ' Records come out in SpecificList order, one record per item.
            For Each itm In SpecificList
                stSpec = New V5.STSPECRATEWISEBREAKUP

                With stSpec
                    ' A rate string whose numeric value is zero is sent as empty. For example,
                    ' "0.000" becomes an empty string, while "2" is passed through unchanged.
                    If Val(itm.SpcTaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = itm.SpcTaxRateString
                    End If
                    If Val(itm.SpcEduCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = itm.SpcEduCessRateString
                    End If
                    ' SecEduCess is filled from SpcCHECessRateString, with the same
                    ' zero-means-empty rule.
                    If Val(itm.SpcCHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = itm.SpcCHECessRateString
                    End If
                    If Val(itm.SpcSBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = itm.SpcSBCessRateString
                    End If
                    ' Removes the previous item's entries so this record's array holds only its
                    ' own amounts.
                    listQ.Clear()

                    ' The Monthly period gives seven entries, six periods plus a total. Any other
                    ' period value gives three entries.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Amounts are rounded to whole numbers by F0, so 99.4 is sent as "99".
                            .Value = itm.ColumnFirst.ToString("F0")
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvMayNov01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvMayNov01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnSecond.ToString("F0")
                        End With
                        listQ.Add(stAdvMayNov01)

                        Dim stAdvJunDec01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJunDec01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnThird.ToString("F0")
                        End With
                        listQ.Add(stAdvJunDec01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFourth.ToString("F0")
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvAugFeb01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAugFeb01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFifth.ToString("F0")
                        End With
                        listQ.Add(stAdvAugFeb01)

                        Dim stAdvSepMar01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvSepMar01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnSixth.ToString("F0")
                        End With
                        listQ.Add(stAdvSepMar01)

                        ' The total entry is identified by Description rather than Duration, and
                        ' its value comes from ColumnTotal.
                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = itm.ColumnTotal.ToString("F0")
                        End With
                        listQ.Add(stAdvTotal01)
                    Else
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnFirst.ToString("F0")
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = itm.ColumnSecond.ToString("F0")
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = itm.ColumnTotal.ToString("F0")
                        End With
                        listQ.Add(stAdvTotal01)
                    End If

                    ' Takes a snapshot of the entries so that clearing listQ for the next item
                    ' cannot change this record.
                    .VALUE = listQ.ToArray
                End With

                ' Added only after every field is set, so a failure inside the With block leaves
                ' the result without a half-built record.
                result.Add(stSpec)
            Next


            ''Service 
            If result.Count = 0 Then
                ' An empty SpecificList still produces one record, with empty rates and zero
                ' amounts.
                stSpec = New V5.STSPECRATEWISEBREAKUP

                With stSpec
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""

                    listQ.Clear()
                    ' Builds the same entry layout as a real item would get for the current period
                    ' setting, with every value set to "0".
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvMayNov01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvMayNov01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvMayNov01)

                        Dim stAdvJunDec01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJunDec01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvJunDec01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvAugFeb01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAugFeb01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvAugFeb01)

                        Dim stAdvSepMar01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvSepMar01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvSepMar01)

                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        listQ.Add(stAdvTotal01)
                    Else
                        Dim stAdvAprOct01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvAprOct01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvAprOct01)

                        Dim stAdvJulJan01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvJulJan01
                            .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        listQ.Add(stAdvJulJan01)

                        Dim stAdvTotal01 As New V5.T_GENERAL_DATA_ONE
                        With stAdvTotal01
                            .DurationSpecified = False
                            .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        listQ.Add(stAdvTotal01)
                    End If

                    .VALUE = listQ.ToArray
                End With

                result.Add(stSpec)
            End If
            ' On success this returns at least one record.
            Return result.ToArray
        Catch ex As Exception
            ' The debugger branch shows the stack trace, and the other branch shows only the
            ' message. In both cases execution continues and returns the partial result.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecificBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSpecificBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Can be an empty array if the exception occurred before the first record was added.
            Return result.ToArray
        End Try
    End Function

#End Region

End Class
