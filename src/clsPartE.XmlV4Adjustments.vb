' Converts five groups of period amounts held on this object (the E1 to E5 members) into arrays of
' V4.T_GENERAL_DATA_ONE rows for the V4 XML output, one public function per group. Each function
' reads m_ReturnUnitPeriod to choose the row layout: Monthly gives six period rows and a total,
' and any other value gives two period rows and a total. Every row carries either a Duration or a
' Description, never both, and the paired *Specified flags tell the XML serializer which of the
' two to write. The functions share no state beyond reading these members, so they can be called
' in any order and as often as needed.
Imports System.ComponentModel
Partial Public Class clsPartE : Implements INotifyPropertyChanged

    ''' <summary>
    ''' Builds the rows for the E1 group. The array order is the order in which rows are appended,
    ''' so consumers can rely on the period rows coming first and the Total row last. The same E1
    ''' members feed both layouts, but the second value lands on a different period depending on
    ''' m_ReturnUnitPeriod.
    ''' </summary>
    Public Function V4_getEduCessPaidInCash() As V4.T_GENERAL_DATA_ONE()
        ' The list collects rows as they are built, so the Catch block can still return whatever
        ' was added before a failure.
        Dim t_GeneralData As New List(Of V4.T_GENERAL_DATA_ONE)

        Try
            ' The variable is reused for every row, but each row gets a fresh New instance before
            ' it is filled, so rows already in the list are never changed by later With blocks.
            Dim t_GeneralDataOne As V4.T_GENERAL_DATA_ONE = Nothing

            ' Only the exact Monthly value takes this branch. Any other value of
            ' m_ReturnUnitPeriod, including ones added to the enum later, falls through to the
            ' three-row layout in the Else branch.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' Monthly layout: seven rows in the fixed order AprOct, MayNov, JunDec, JulJan,
                ' AugFeb, SepMar, then Total, fed by E1_First to E1_Sixth and E1_Total.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Under the XmlSerializer convention a value-type member is written only when
                    ' its matching Specified flag is True, so this flag is what puts the Duration
                    ' into the output.
                    .DurationSpecified = True

                    ' Description stays unset on period rows, and setting this flag to False keeps
                    ' the serializer from writing its default value next to the Duration.
                    .DescriptionSpecified = False
                    ' F0 formats the number as fixed point with no decimal places, so fractions
                    ' are rounded to a whole number, for example 1234.6 becomes "1235". No group
                    ' separators are added, though the current culture still supplies the negative
                    ' sign.
                    .Value = E1_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)


                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_Third.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_Fourth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_Fifth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_Sixth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                ' The Total row is taken directly from E1_Total and is not summed here from the
                ' six period values, so if those members disagree the mismatch is passed through
                ' unchanged.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    ' This reverses the pattern of the period rows: the Duration is suppressed and
                    ' the Description is written, which is what marks this row as the total.
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E1_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)
            Else

                ' Non-monthly layout: three rows, AprOct from E1_First, JulJan from E1_Second,
                ' then Total. For example, with E1_First = 500, E1_Second = 700 and E1_Total =
                ' 1200, the array holds the values "500", "700" and "1200" in that order.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E1_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E1_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

            End If

            ' ToArray copies the list into a new array, so later changes to the list, if there
            ' were any, would not affect what the caller received.
            Return t_GeneralData.ToArray
        Catch ex As Exception
            ' The exception is shown to the user and then swallowed, so callers never see it. The
            ' message prefix names the method without its V4_ prefix, which helps tell the five
            ' builders apart in the dialog.
            MessageBox.Show("getEduCessPaidInCash " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the rows added before the failure. If the third row failed in the Monthly
            ' branch, the caller would get a two-element array, and nothing marks it as
            ' incomplete.
            Return t_GeneralData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the rows for the E2 group with the same layout rules, row order and error handling as
    ''' V4_getEduCessPaidInCash. Only the source members and the message prefix differ.
    ''' </summary>
    Public Function V4_getEduCessPaidByCenvatCredit() As V4.T_GENERAL_DATA_ONE()
        Dim t_GeneralData As New List(Of V4.T_GENERAL_DATA_ONE)

        Try
            Dim t_GeneralDataOne As V4.T_GENERAL_DATA_ONE = Nothing

            ' This is the same Monthly test as the E1 builder, so both arrays always have the same
            ' length and period order when called on the same object.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' Monthly: six period rows from E2_First to E2_Sixth in the order AprOct to
                ' SepMar, followed by the E2_Total row.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)


                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_Third.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_Fourth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_Fifth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_Sixth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                ' As with E1, the total comes straight from E2_Total, and this method does not
                ' check it against the period rows.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E2_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)
            Else

                ' Non-monthly: E2_First goes to AprOct and E2_Second goes to JulJan, and E2_Third
                ' to E2_Sixth are not read at all in this branch.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E2_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E2_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

            End If

            ' Produces seven elements in the Monthly case and three otherwise, unless an exception
            ' cut the list short.
            Return t_GeneralData.ToArray
        Catch ex As Exception
            ' The error handling works like the E1 builder: a message box is shown and the partial
            ' array is returned, so a caller that needs a complete set has to check the length
            ' itself.
            MessageBox.Show("getEduCessPaidByCenvatCredit " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return t_GeneralData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the rows for the E3 group. The structure matches the E1 and E2 builders row for row,
    ''' so a change to the period list or to the Specified handling has to be made in all five
    ''' functions to keep their outputs aligned.
    ''' </summary>
    Public Function V4_getTaxRuleSixOneAs() As V4.T_GENERAL_DATA_ONE()
        Dim t_GeneralData As New List(Of V4.T_GENERAL_DATA_ONE)

        Try
            Dim t_GeneralDataOne As V4.T_GENERAL_DATA_ONE = Nothing

            ' The branch depends only on m_ReturnUnitPeriod at the moment of the call. Changing it
            ' between calls to the different builders would give arrays of different lengths.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' Monthly: AprOct through SepMar are filled from E3_First through E3_Sixth, and
                ' each row has DurationSpecified set so that its period is written.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)


                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_Third.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_Fourth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_Fifth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_Sixth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                ' The Total row has DurationSpecified set to False, so whatever Duration value the
                ' new instance holds by default is left out of the output.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E3_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)
            Else

                ' Non-monthly: only E3_First, E3_Second and E3_Total are read, mapped to AprOct,
                ' JulJan and Total respectively.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E3_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E3_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

            End If

            ' In the normal path the whole list is returned, seven rows for Monthly and three
            ' otherwise.
            Return t_GeneralData.ToArray
        Catch ex As Exception
            ' The failure is reported under the name getTaxRuleSixOneAs and the rows built so far
            ' are returned instead of rethrowing.
            MessageBox.Show("getTaxRuleSixOneAs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return t_GeneralData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the rows for the E4 group, using the same two layouts and the same rule of one
    ''' Duration or one Description per row as the other builders.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts6_3() As V4.T_GENERAL_DATA_ONE()
        Dim t_GeneralData As New List(Of V4.T_GENERAL_DATA_ONE)

        Try
            Dim t_GeneralDataOne As V4.T_GENERAL_DATA_ONE = Nothing

            ' Monthly produces seven rows and every other period value produces three, exactly as
            ' in the E1 to E3 builders.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' The period rows take E4_First to E4_Sixth in the order AprOct, MayNov, JunDec,
                ' JulJan, AugFeb and SepMar.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)


                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_Third.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_Fourth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_Fifth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_Sixth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                ' The total is copied from E4_Total after F0 rounding, so the formatted total may
                ' differ from the sum of the separately rounded period strings. For example, 0.4
                ' and 0.4 become "0" and "0", while a total of 0.8 becomes "1".
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E4_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)
            Else

                ' Non-monthly: the two period rows come from E4_First and E4_Second, and the
                ' remaining E4 period members are ignored.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E4_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E4_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

            End If

            ' The returned array is new on each call, so repeated calls produce separate, equal
            ' arrays that do not affect one another.
            Return t_GeneralData.ToArray
        Catch ex As Exception
            ' The message names getExcessPaidEarlierAdjusts6_3, and the partial list is still
            ' returned so the caller's flow continues.
            MessageBox.Show("getExcessPaidEarlierAdjusts6_3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return t_GeneralData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the rows for the E5 group, the last of the five parallel builders, with identical row
    ''' order and flag handling.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts4A() As V4.T_GENERAL_DATA_ONE()
        Dim t_GeneralData As New List(Of V4.T_GENERAL_DATA_ONE)

        Try
            Dim t_GeneralDataOne As V4.T_GENERAL_DATA_ONE = Nothing

            ' The same layout switch as the other builders applies: Monthly gives six periods plus
            ' a total, and any other value gives AprOct, JulJan and a total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' Monthly: E5_First to E5_Sixth fill the six period rows in order, and each row is
                ' added to the list as soon as it is filled.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)


                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_Third.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_Fourth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_Fifth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_Sixth.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                ' The closing Total row takes its value from E5_Total and is identified by
                ' Description rather than Duration.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E5_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)
            Else

                ' Non-monthly: E5_First maps to AprOct and E5_Second maps to JulJan, the same
                ' second-period mapping used by every builder in this class.
                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_First.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = E5_Second.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

                t_GeneralDataOne = New V4.T_GENERAL_DATA_ONE
                With t_GeneralDataOne
                    .DurationSpecified = False

                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = E5_Total.ToString("F0")
                End With
                t_GeneralData.Add(t_GeneralDataOne)

            End If

            ' Gives three or seven rows on success, always with the Total row last.
            Return t_GeneralData.ToArray
        Catch ex As Exception
            ' Failures are shown under the name getExcessPaidEarlierAdjusts4A, and the rows
            ' completed so far are returned rather than an exception.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return t_GeneralData.ToArray
        End Try
    End Function
End Class
