' Builds the V4 XML objects for a return's rate-wise break-up rows and tax payable rows, using
' state held elsewhere in this partial class: AdvaloremList, SpecificList, the B1_17_* amounts and
' m_ReturnUnitPeriod. Each method walks its source and turns every amount into a whole-number
' string with the "F0" format. It tags each amount with a Duration, except the last entry, which
' is tagged with the Total description. m_ReturnUnitPeriod picks the layout: Monthly gives six
' duration entries plus Total, and any other value gives AprOct and JulJan plus Total. The two
' break-up methods add a single all-zero row when their source list is empty, and every method
' reports exceptions in a message box and returns whatever it had built.
Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Returns one STADVLRMRATEWISEBREAKUP per AdvaloremList item, copying the three rate strings
    ''' unchanged and attaching the item's columns as VALUE entries. With an empty AdvaloremList the
    ''' result still holds one placeholder row, so an empty array comes back only when an exception
    ''' stops the build before any row is added.
    ''' </summary>
    Public Function v4_getStartwiseBreakUp() As V4.STADVLRMRATEWISEBREAKUP()
        ' Declared outside the Try so the Catch block can return the rows completed before a
        ' failure.
        Dim listStartWiseBreakUp As New List(Of V4.STADVLRMRATEWISEBREAKUP)
        Try
            Dim starRateWisebreakup As V4.STADVLRMRATEWISEBREAKUP = Nothing
            ' One list is reused for every item, so each row is built in the same buffer before
            ' being copied out.
            Dim StarArr As New List(Of V4.T_GENERAL_DATA_ONE)
            ' Rows are produced in AdvaloremList order, one per item.
            For Each measureItem In AdvaloremList
                starRateWisebreakup = New V4.STADVLRMRATEWISEBREAKUP
                With starRateWisebreakup
                    .EduCess = measureItem.EducationCessRateString
                    .SecEduCess = measureItem.SHECessRateString
                    .Rate = measureItem.TaxRateString
                End With
                ' Clearing is required because the list is shared; without it each row would also
                ' carry every entry of the rows before it.
                StarArr.Clear()
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    ' Each duration entry sets DurationSpecified True and DescriptionSpecified
                    ' False, so XmlSerializer writes only Duration for it. "F0" rounds to a whole
                    ' number, e.g. 1234.56 becomes "1235".
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnFirst.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnSecond.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnThird.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnFourth.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnFifth.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnSixth.ToString("F0")})
                    ' The Total entry flips both flags, carrying Description = Total and no
                    ' Duration, and it is always the last element of the array.
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Description = V4.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = measureItem.ColumnTotal.ToString("F0")})

                Else
                    ' For non-monthly returns only ColumnFirst and ColumnSecond are used, mapped
                    ' to AprOct and JulJan. ColumnThird through ColumnSixth are not written, so
                    ' the row has three entries instead of seven.
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnFirst.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = measureItem.ColumnSecond.ToString("F0")})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Description = V4.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = measureItem.ColumnTotal.ToString("F0")})
                End If
                ' ToArray copies the current entries into a new array, which is why the shared
                ' list can be cleared for the next item.
                starRateWisebreakup.VALUE = StarArr.ToArray
                listStartWiseBreakUp.Add(starRateWisebreakup)
            Next
            ' Placeholder row with empty rate strings and "0" for every duration and the Total, so
            ' the XML always has at least one break-up row when no exception occurs.
            If listStartWiseBreakUp.Count = 0 Then
                starRateWisebreakup = New V4.STADVLRMRATEWISEBREAKUP
                With starRateWisebreakup
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                End With
                StarArr.Clear()
                ' The period check is repeated so the placeholder has the same number of entries a
                ' real row would have: seven for Monthly, three otherwise.
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Description = V4.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = "0"})
                Else
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    StarArr.Add(New V4.T_GENERAL_DATA_ONE With {.Description = V4.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = "0"})
                End If
                starRateWisebreakup.VALUE = StarArr.ToArray
                listStartWiseBreakUp.Add(starRateWisebreakup)
            End If
            Return listStartWiseBreakUp.ToArray
        Catch ex As Exception
            ' Shows the error text prefixed with a label and returns the rows finished so far. The
            ' placeholder is not added on this path, so the array may be empty.
            MessageBox.Show("getStartwiseBreakUp " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return listStartWiseBreakUp.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same shape as v4_getStartwiseBreakUp, but it reads SpecificList and blanks zero rates: each
    ''' rate string whose Val is 0 is replaced by an empty string.
    ''' </summary>
    Public Function v4_getSpecificBreakUp() As V4.STSPECRATEWISEBREAKUP()
        Dim listSpecificBreakUp As New List(Of V4.STSPECRATEWISEBREAKUP)
        Try
            Dim specificBreakUp As V4.STSPECRATEWISEBREAKUP = Nothing
            Dim specArr As New List(Of V4.T_GENERAL_DATA_ONE)
            ' One row is produced per SpecificList item, in list order.
            For Each specificItem In SpecificList
                specificBreakUp = New V4.STSPECRATEWISEBREAKUP
                With specificBreakUp
                    ' Val reads the leading number of the string and returns 0 for empty or
                    ' non-numeric text. So "", "0" and "0.00" all become String.Empty, while
                    ' "12.5" is kept exactly as written.
                    If Val(specificItem.SpcTaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = specificItem.SpcTaxRateString
                    End If

                    If Val(specificItem.SpcEduCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = specificItem.SpcEduCessRateString
                    End If

                    If Val(specificItem.SpcCHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = specificItem.SpcCHECessRateString
                    End If
                End With
                ' The shared list is cleared for the same reason as in the ad valorem loop.
                specArr.Clear()
                ' Same duration mapping as the ad valorem break-up, but here the Total entry is
                ' added once after the If rather than inside each branch.
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnFirst.ToString("F0")})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnSecond.ToString("F0")})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnThird.ToString("F0")})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnFourth.ToString("F0")})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnFifth.ToString("F0")})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnSixth.ToString("F0")})
                Else
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnFirst.ToString("F0")})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = specificItem.ColumnSecond.ToString("F0")})
                End If
                ' Appended after either branch, giving seven entries for Monthly and three
                ' otherwise, with Total last in both cases.
                specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Description = V4.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = specificItem.ColumnTotal.ToString("F0")})
                specificBreakUp.VALUE = specArr.ToArray
                listSpecificBreakUp.Add(specificBreakUp)
            Next
            ' Placeholder row used only when SpecificList yields nothing. It matches the layout of
            ' a real row and has "0" everywhere.
            If listSpecificBreakUp.Count = 0 Then
                specificBreakUp = New V4.STSPECRATEWISEBREAKUP
                With specificBreakUp
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                End With
                specArr.Clear()
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                Else
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                    specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = "0"})
                End If
                ' Total closes the placeholder too, keeping its entry count equal to a real row's.
                specArr.Add(New V4.T_GENERAL_DATA_ONE With {.Description = V4.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = "0"})
                specificBreakUp.VALUE = specArr.ToArray
                listSpecificBreakUp.Add(specificBreakUp)
            End If
            Return listSpecificBreakUp.ToArray
        Catch ex As Exception
            ' The exception path returns the partial list without the placeholder.
            MessageBox.Show("getSpecificBreakUp " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return listSpecificBreakUp.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Returns the tax payable entries straight from the B1_17_* fields rather than from a list, so
    ''' there is no empty case and no placeholder. Monthly maps B1_17_First through B1_17_Sixth to
    ''' AprOct through SepMar and adds B1_17_Total. Any other period gives B1_17_First as AprOct,
    ''' B1_17_Second as JulJan, and B1_17_Total.
    ''' </summary>
    Public Function v4_getTaxPayables() As V4.T_GENERAL_DATA_THREE()

        ' Declared outside the Try so the Catch can return the entries added before a failure.
        Dim taxPayArr As New List(Of V4.T_GENERAL_DATA_THREE)
        Try
            ' This single variable is reassigned to a new T_GENERAL_DATA_THREE before each Add, so
            ' every list element is a distinct object.
            Dim taxPay As V4.T_GENERAL_DATA_THREE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_First.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_Second.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_Third.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_Fourth.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_Fifth.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_Sixth.ToString("F0")}
                taxPayArr.Add(taxPay)
                ' Total uses the Description flag pair instead of Duration, as in the break-up
                ' rows.
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Description = V4.T_GENERAL_DATA_THREEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = B1_17_Total.ToString("F0")}
                taxPayArr.Add(taxPay)
            Else
                ' Here B1_17_Second maps to JulJan rather than MayNov, and B1_17_Third through
                ' B1_17_Sixth are not read for non-monthly periods.
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_First.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = B1_17_Second.ToString("F0")}
                taxPayArr.Add(taxPay)
                taxPay = New V4.T_GENERAL_DATA_THREE With {.Description = V4.T_GENERAL_DATA_THREEDescription.Total, .DescriptionSpecified = True, .DurationSpecified = False, .Value = B1_17_Total.ToString("F0")}
                taxPayArr.Add(taxPay)
            End If
            Return taxPayArr.ToArray
        Catch ex As Exception
            ' Shows the exception text in a message box and returns the entries already added,
            ' which may be fewer than the seven or three of a complete layout.
            MessageBox.Show("getNetTaxableAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return taxPayArr.ToArray
        End Try
    End Function

End Class
