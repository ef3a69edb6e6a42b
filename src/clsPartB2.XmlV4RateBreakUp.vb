' Builds arrays of V4 serializable objects from this class's state: a rate-wise breakup from
' AdvaloremList, a rate-wise breakup from SpecificList, and a tax-payable series from the B2_17_*
' fields. All three methods branch on m_ReturnUnitPeriod. Monthly gives six Duration cells
' (AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar) plus a Total cell, and any other value gives
' only AprOct, JulJan and Total. Numbers become strings with "F0", and the Specified flags decide
' which of Duration or Description each cell carries. On an exception each method shows a message
' box and returns whatever it finished before the failure.
Imports VB = Microsoft.VisualBasic
Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns one STADVLRMRATEWISEBREAKUP per AdvaloremList item, in list order. For example, two
    ''' items under a Monthly period give two entries, each with a VALUE array of seven cells. When
    ''' the list is empty, one placeholder entry of empty strings is returned instead, so a
    ''' successful call never yields an empty array.
    ''' </summary>
    Public Function V4_getStartwiseBreakUp() As V4.STADVLRMRATEWISEBREAKUP()
        ' Declared outside the Try so the Catch can still return the entries completed before an
        ' exception. An entry that fails part-way is never added, because the Add comes after its
        ' With block.
        Dim oList As New List(Of V4.STADVLRMRATEWISEBREAKUP)()
        Try
            Dim oAdvalOrem As V4.STADVLRMRATEWISEBREAKUP = Nothing
            Dim oAdvTF As V4.T_GENERAL_DATA_ONE
            ' One working list is reused for every item. Each item's cells are copied out through
            ' ToArray, which creates a new array, so clearing the list for the next item leaves
            ' earlier VALUE arrays unchanged.
            Dim oAdTFList As New List(Of V4.T_GENERAL_DATA_ONE)

            For Each oItem In AdvaloremList
                oAdvalOrem = New V4.STADVLRMRATEWISEBREAKUP
                With oAdvalOrem
                    ' The three rate fields are copied as the item's own strings, with no blanking
                    ' of zero values. V4_getSpecificBreakUp handles zero rates differently.
                    .EduCess = oItem.EducationCessRateString
                    .SecEduCess = oItem.SHECessRateString
                    .Rate = oItem.TaxRateString
                    ' Without this Clear, each entry's VALUE would also hold every cell built for
                    ' the items before it.
                    oAdTFList.Clear()
                    ' Only the Monthly value takes the seven-cell branch. ColumnFirst through
                    ' ColumnSixth map in a fixed order to AprOct, MayNov, JunDec, JulJan, AugFeb
                    ' and SepMar, and ColumnTotal goes last as the Total cell.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            ' These flags follow the XmlSerializer "Specified" convention:
                            ' Duration is written and Description is left out for a period cell.
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' "F0" formats with no decimal places, rounding the fraction. For a
                            ' Double or Decimal, 1234.6 becomes "1235".
                            .Value = oItem.ColumnFirst.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnSecond.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnThird.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnFourth.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnFifth.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnSixth.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            ' The Total cell reverses the flags: no Duration is written, and
                            ' Description carries Total. It is always the last element of the
                            ' array.
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            ' ColumnTotal is taken from the item as it stands. It is not summed
                            ' here from the six column values.
                            .Value = oItem.ColumnTotal.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)
                    Else
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnFirst.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            ' In this branch the second cell is tagged JulJan, not MayNov, even
                            ' though it takes ColumnSecond. The same column therefore appears
                            ' under a different Duration depending on the period.
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnSecond.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = oItem.ColumnTotal.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)
                    End If

                    ' Assigns a fresh array snapshot of the working list, so the later Clear
                    ' cannot empty this entry's VALUE.
                    .VALUE = oAdTFList.ToArray
                End With
                oList.Add(oAdvalOrem)
            Next
            ' This check only passes when AdvaloremList produced no entries. It then adds one
            ' placeholder with the same cell layout as a real entry for the current period, so the
            ' output keeps its shape.
            If oList.Count = 0 Then
                oAdvalOrem = New V4.STADVLRMRATEWISEBREAKUP
                With oAdvalOrem
                    ' The placeholder's rate fields are empty strings, not zeros.
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    oAdTFList.Clear()
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Placeholder cells carry an empty string as Value. The placeholder
                            ' built in V4_getSpecificBreakUp uses "0" instead.
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .DurationSpecified = False
                            ' The placeholder still ends with a Total cell, with Duration left
                            ' out, just as a real entry does.
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)
                    Else
                        ' The non-Monthly placeholder mirrors the three-cell layout: AprOct,
                        ' JulJan, then Total.
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        oAdTFList.Add(oAdvTF)
                    End If

                    ' The working list is not cleared after this snapshot; it goes out of scope
                    ' when the method returns.
                    .VALUE = oAdTFList.ToArray
                End With
                oList.Add(oAdvalOrem)
            End If

            Return oList.ToArray
        Catch ex As Exception
            ' The message box is modal, so the call blocks until it is dismissed. Afterwards the
            ' method returns normally rather than rethrowing, and callers see only a shorter
            ' array.
            MessageBox.Show("getStartwiseBreakUp " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return oList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds one STSPECRATEWISEBREAKUP per SpecificList item, using the same period layout as
    ''' V4_getStartwiseBreakUp. Here, though, each rate string whose numeric value is zero is
    ''' blanked, and the empty-list placeholder fills its cells with "0". Partial results are
    ''' returned on exception, just as in the first method.
    ''' </summary>
    Public Function V4_getSpecificBreakUp() As V4.STSPECRATEWISEBREAKUP()
        ' Declared outside the Try, as in the first method, so the Catch can return the entries
        ' already built.
        Dim oList As New List(Of V4.STSPECRATEWISEBREAKUP)()
        Try
            Dim oSpecific As V4.STSPECRATEWISEBREAKUP = Nothing
            Dim oAdvTF As V4.T_GENERAL_DATA_ONE
            ' This working list is shared across items and must be cleared per item, as in the
            ' first method.
            Dim oAdTFList As New List(Of V4.T_GENERAL_DATA_ONE)
            For Each oItem In SpecificList
                oSpecific = New V4.STSPECRATEWISEBREAKUP
                With oSpecific

                    ' Val reads the leading numeric part of the string and returns 0 when there is
                    ' none. So "0", "0.00", "" and "abc" all give an empty Rate, while "12.5" is
                    ' kept exactly as written, not reformatted.
                    If Val(oItem.SpcTaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = oItem.SpcTaxRateString
                    End If
                    ' The same zero test applies to EduCess on its own. One item can therefore
                    ' have a blank Rate and a non-blank EduCess, or the reverse.
                    If Val(oItem.SpcEduCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = oItem.SpcEduCessRateString
                    End If
                    ' SecEduCess comes from SpcCHECessRateString and follows the same
                    ' zero-to-empty rule.
                    If Val(oItem.SpcCHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = oItem.SpcCHECessRateString
                    End If
                    ' Resets the shared cell list so this item's VALUE holds only its own cells.
                    oAdTFList.Clear()
                    ' The Monthly check works as in the first method: seven cells, with
                    ' ColumnFirst to ColumnSixth in the fixed period order, then ColumnTotal.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' As above, "F0" rounds away any fraction. For example, 99.7 becomes
                            ' "100".
                            .Value = oItem.ColumnFirst.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnSecond.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnThird.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnFourth.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnFifth.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnSixth.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            ' Total cell: Duration is omitted and Description is Total, always
                            ' placed last.
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = oItem.ColumnTotal.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)
                    Else
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnFirst.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = oItem.ColumnSecond.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = oItem.ColumnTotal.ToString("F0")
                        End With
                        oAdTFList.Add(oAdvTF)
                    End If

                    ' Stores a new array copy, so the Clear on the next iteration cannot affect
                    ' it.
                    .VALUE = oAdTFList.ToArray
                End With
                oList.Add(oSpecific)
            Next
            ' Only an empty SpecificList reaches this, since every item otherwise adds one entry.
            ' The placeholder's rate fields are empty strings.
            If oList.Count = 0 Then
                oSpecific = New V4.STSPECRATEWISEBREAKUP
                With oSpecific
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    oAdTFList.Clear()
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' Here the placeholder cells use "0" rather than the empty string used
                            ' in V4_getStartwiseBreakUp. Changing one without the other makes the
                            ' two breakups serialize differently when empty.
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        ' The placeholder's Total is also "0", consistent with its period cells.
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)
                    Else
                        ' The non-Monthly placeholder has the same three-cell layout: AprOct,
                        ' JulJan and Total, each "0".
                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)

                        oAdvTF = New V4.T_GENERAL_DATA_ONE
                        With oAdvTF
                            .DurationSpecified = False
                            .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        oAdTFList.Add(oAdvTF)
                    End If

                    ' Attaches the placeholder's cells so it has the same structure as a real
                    ' entry.
                    .VALUE = oAdTFList.ToArray
                End With
                oList.Add(oSpecific)
            End If
            Return oList.ToArray
        Catch ex As Exception
            ' Shows the error and returns the entries completed so far. An exception partway
            ' through an item leaves that item out.
            MessageBox.Show("getSpecificBreakUp " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return oList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds a single flat series of T_GENERAL_DATA_THREE cells from the B2_17_* fields instead of
    ''' from a list. Because it has no loop, it always produces a fixed count on success: seven
    ''' cells for Monthly and three otherwise, with no placeholder case. On an exception it returns
    ''' the cells added before the failure.
    ''' </summary>
    Public Function V4_getTaxPayables() As V4.T_GENERAL_DATA_THREE()
        Dim oList As New List(Of V4.T_GENERAL_DATA_THREE)()
        Try
            ' One variable is reused for each cell. Each New creates a separate object before it
            ' is added, so earlier cells in oList are not overwritten.
            Dim oAdvaloremTF As V4.T_GENERAL_DATA_THREE = Nothing

            ' The same period test as the breakup methods. It controls both how many cells are
            ' built and which B2_17_* fields are read.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_17_First to B2_17_Sixth fill AprOct through SepMar in order, each rounded
                    ' to a whole number by "F0".
                    .Value = B2_17_First.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Third.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fourth.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fifth.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Sixth.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .DurationSpecified = False
                    ' Total comes from B2_17_Total directly rather than from the six cells above
                    ' it. If those fields are updated separately they can disagree, and nothing
                    ' here checks them.
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_17_Total.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

            Else
                ' For any other period, only B2_17_First (AprOct), B2_17_Second (JulJan) and
                ' B2_17_Total are read. B2_17_Third through B2_17_Sixth play no part in this
                ' output.
                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_First.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)

                oAdvaloremTF = New V4.T_GENERAL_DATA_THREE
                With oAdvaloremTF
                    ' As in every Total cell in this class, Duration is omitted and Description is
                    ' set to Total.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_17_Total.ToString("F0")
                End With
                oList.Add(oAdvaloremTF)
            End If
            Return oList.ToArray
        Catch ex As Exception
            ' The text prefix is only what the user sees in the message box. The return value is
            ' the list of cells added before the exception.
            MessageBox.Show("getNetTaxableAmount " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return oList.ToArray
        End Try
    End Function

End Class
