' Converts the deduction-side amounts of this return into arrays of ST3V3 schema entries, one
' method per section: claimed amount, specification text, total deduction, net taxable amount and
' a per-rate breakup. Every method reads m_ReturnUnitPeriod to choose a layout. Monthly gives
' three period entries (JulJan, AugFeb, SepMar) plus a Total entry. Any other period gives one
' JulJan entry plus a Total entry, except the specification section, which adds its Total only for
' HalfYearly. Amounts are written as whole-number strings. Each method catches its own exceptions,
' shows a message box and returns whatever entries it had built by then.
Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Builds the claimed-amount entries from the B2_12 values. Only the Duration or the
    ''' Description of each entry is marked as specified, so a serialized entry carries either a
    ''' period or the Total label, never both.
    ''' </summary>
    Public Function getSpecificClaimedAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly returns use the fourth, fifth and sixth B2_12 columns, one for each period.
            ' All other periods use only the second column.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds to zero decimal places with no group separators, so 1234.6 is
                    ' written as "1235". Rounded period values may therefore not add up exactly to
                    ' the rounded total.
                    .Value = B2_12_Fourth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Fifth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Sixth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_PAYABLE
                With t
                    ' Setting DurationSpecified to False keeps the JulJan default of Duration out
                    ' of the output, so the total row is identified only by its Description.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_12_Total.ToString("F0")
                End With
                tList.Add(t)

            Else
                ' For a non-monthly return, all the period amounts go under the JulJan duration,
                ' taken from the second column.
                t = New ST3V3.T_GENERAL_DATA_PAYABLE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_12_Second.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_PAYABLE
                With t
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_12_Total.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' Entries are added in a fixed order, with the periods first and the total last, and
            ' the array keeps that order.
            Return tList.ToArray
        Catch ex As Exception
            ' The message box blocks until the user dismisses it. The caller then receives only
            ' the entries added before the failure, which can be an empty array, so it cannot tell
            ' a partial result from a complete one.
            MessageBox.Show("getSpecificClaimedAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the specification entries. The JulJan entry carries free text from B12_Specification,
    ''' not an amount. A Total entry with B2_12_Total follows only for a HalfYearly return. A
    ''' Monthly return gets no Total entry here, which differs from the other sections.
    ''' </summary>
    Public Function getSpecification_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_SPEC)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_SPEC = Nothing
            t = New ST3V3.T_GENERAL_DATA_SPEC
            With t
                .Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' A specification of Nothing is written out as an empty value.
                .Value = If(B12_Specification, "").Trim
            End With
            tList.Add(t)

            ' Compares against HalfYearly rather than Monthly, so any period value other than
            ' these two also gets no Total entry.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                t = New ST3V3.T_GENERAL_DATA_SPEC
                With t
                    .DurationSpecified = False
                    .DescriptionSpecified = True
                    .Description = ST3V3.T_GENERAL_DATA_SPECDescription.Total
                    .Value = B2_12_Total.ToString("F0")
                End With
                tList.Add(t)
            End If
            Return tList.ToArray
        Catch ex As Exception
            MessageBox.Show("getSpecification_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Builds the total-deduction entries from the B2_13 values. It uses the same monthly or
    ''' single-period layout and "F0" rounding as the claimed-amount method. Only the source columns
    ''' and the ST3V3 entry type differ.
    ''' </summary>
    Public Function getTotalDeductionAmount_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Fourth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Fifth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Sixth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    ' The total is read from B2_13_Total, not summed from the three monthly
                    ' values, so it is rounded on its own.
                    .Value = B2_13_Total.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_13_Second.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_13_Total.ToString("F0")
                End With
                tList.Add(t)
            End If
            Return tList.ToArray
        Catch ex As Exception
            MessageBox.Show("getTotalDeductionAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Builds the net-taxable-amount entries from the B2_14 values in the same layout. The monthly
    ''' branch reads the fourth to sixth columns, and the other branch reads the second column.
    ''' </summary>
    Public Function getNetTaxableAmount_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Fourth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Fifth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Sixth.ToString("F0")
                End With
                tList.Add(t)

                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_14_Total.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_14_Second.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_14_Total.ToString("F0")
                End With
                tList.Add(t)
            End If
            Return tList.ToArray
        Catch ex As Exception
            MessageBox.Show("getNetTaxableAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces one breakup record per clsAdvalorem in AdvaloremList. Each record holds that item's
    ''' rate strings and its per-period amounts from the Column* properties. If AdvaloremList is
    ''' Nothing, the For Each throws, and the catch returns an empty array.
    ''' </summary>
    Public Function getStartwiseBreakUp_Ver3() As ST3V3.STADVLRMRATEWISEBREAKUP()
        Dim retList As New List(Of ST3V3.STADVLRMRATEWISEBREAKUP)
        Try
            Dim des As ST3V3.STADVLRMRATEWISEBREAKUP = Nothing
            Dim tList As New List(Of ST3V3.T_GENERAL_DATA_ONE)
            ' Records are added in list order, so the output order follows AdvaloremList.
            For Each adv As clsAdvalorem In AdvaloremList
                des = New ST3V3.STADVLRMRATEWISEBREAKUP
                With des
                    .EduCess = adv.EducationCessRateString
                    .SecEduCess = adv.SHECessRateString
                    .Rate = adv.TaxRateString
                    ' One tList is reused across iterations, so it must be cleared here. Otherwise
                    ' each record would also carry the entries of every earlier item.
                    tList.Clear()
                    ' The period layout is chosen again for each item, but m_ReturnUnitPeriod does
                    ' not change inside the loop, so every record gets the same number of entries.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim t As New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnFourth.ToString("F0")
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnFifth.ToString("F0")
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnSixth.ToString("F0")
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .DurationSpecified = False
                            .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = adv.ColumnTotal.ToString("F0")
                        End With
                        tList.Add(t)
                    Else
                        Dim t As New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = adv.ColumnSecond.ToString("F0")
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .DurationSpecified = False
                            .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = adv.ColumnTotal.ToString("F0")
                        End With
                        tList.Add(t)
                    End If
                    ' ToArray copies the current entries into a new array. Clearing tList on the
                    ' next iteration therefore does not empty the VALUE of records already added.
                    .VALUE = tList.ToArray
                End With
                retList.Add(des)
            Next
            ' With no advalorem items, a single placeholder record is still returned. The output
            ' is never an empty array unless an exception occurs.
            If retList.Count = 0 Then
                des = New ST3V3.STADVLRMRATEWISEBREAKUP
                With des
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    tList.Clear()
                    ' The placeholder keeps the same entry structure as a real record for the
                    ' current period, four entries for Monthly and two otherwise, but with empty
                    ' values.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim t As New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' The placeholder uses an empty string, not "0", so the amount is
                            ' written out blank.
                            .Value = ""
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .DurationSpecified = False
                            .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        tList.Add(t)
                    Else
                        Dim t As New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = ""
                        End With
                        tList.Add(t)

                        t = New ST3V3.T_GENERAL_DATA_ONE
                        With t
                            .DurationSpecified = False
                            .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = ""
                        End With
                        tList.Add(t)
                    End If
                    .VALUE = tList.ToArray
                End With
                retList.Add(des)
            End If
            ' Normally holds either one record per advalorem item or exactly one placeholder.
            Return retList.ToArray
        Catch ex As Exception
            ' Any record already added to retList is returned. A record that was still being built
            ' when the exception occurred is not added.
            MessageBox.Show("getStartwiseBreakUp_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return retList.ToArray
        End Try
    End Function

End Class
