' Builds the V4 XML payload pieces for credit figures: each private getter turns one group of
' numeric fields (J13, J14, J15, J21, J22, J23) into an array of period-tagged entries, and
' V4_getEduCessDistributed assembles five such arrays into one EDUCESSCENVATCRS object. Every
' getter branches on m_ReturnUnitPeriod: the Monthly setting produces six entries tagged AprOct
' through SepMar, and any other setting produces two entries tagged AprOct and JulJan. Values are
' written as whole-number strings with "F0". No getter throws to its caller: errors are shown in a
' message box and the entries built so far are returned, so callers must handle arrays shorter
' than expected.
Partial Public Class clsPartJ

#Region "V4 Version"
    ''' <summary>
    ''' Turns J13_First through J13_Sixth into T_GENERAL_DATA_TWO entries, one per period, added in
    ''' the same order as the Duration values so the array order matches the period order. Only
    ''' m_ReturnUnitPeriod decides whether six or two entries come back.
    ''' </summary>
    Private Function V4_getDistributedCredits() As V4.T_GENERAL_DATA_TWO()

        ' Declared outside the Try so the code after the Catch can still return the entries added
        ' before a failure.
        Dim oListReturn As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_TWO)

        Try

            ' One variable is reused for every entry, but each block assigns a New instance before
            ' filling it, so no two list elements share an object.
            Dim oTemp As V4.T_GENERAL_DATA_TWO = Nothing

            ' Only the Monthly value takes the six-entry branch; every other value of
            ' m_ReturnUnitPeriod, including any added later to the enum, falls to the two-entry
            ' Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' With the XmlSerializer "Specified" pattern, DurationSpecified must be True
                    ' for Duration to be written, and DescriptionSpecified set to False leaves
                    ' Description out of the output.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" formats with zero decimal places and rounds the fraction, e.g. 1234.6
                    ' gives "1235" and 1234.4 gives "1234", so any fractional part is lost in the
                    ' output.
                    .Value = J13_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Third.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Fourth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Fifth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Sixth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            Else

                ' In the two-entry branch J13_First is tagged AprOct and J13_Second is tagged
                ' JulJan, but in the monthly branch J13_Second is tagged MayNov. A field's period
                ' therefore depends on m_ReturnUnitPeriod, and whatever fills these fields must
                ' follow the same rule.
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            End If

            ' On success the array holds exactly six or exactly two entries, depending on the
            ' branch taken.
            Return oListReturn.ToArray

        Catch ex As Exception
            ' The exception is reported and then dropped rather than rethrown, so control reaches
            ' the Return below and the caller receives the entries added before the failure, for
            ' example two entries if the third block failed.
            MessageBox.Show("getDistributedCredits " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return oListReturn.ToArray

    End Function
    ''' <summary>
    ''' Builds the same structure as V4_getDistributedCredits, with the same period tags and order,
    ''' but reads J14_First through J14_Sixth.
    ''' </summary>
    Private Function V4_getNonDistributableCredits() As V4.T_GENERAL_DATA_TWO()

        Dim oListReturn As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_TWO)

        Try

            Dim oTemp As V4.T_GENERAL_DATA_TWO = Nothing

            ' The six monthly entries map J14_First through J14_Sixth to AprOct, MayNov, JunDec,
            ' JulJan, AugFeb and SepMar, in that order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Third.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Fourth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Fifth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Sixth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            Else

                ' In the non-monthly case only J14_First and J14_Second are read, tagged AprOct
                ' and JulJan; J14_Third through J14_Sixth are not used in this branch.
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            End If

            Return oListReturn.ToArray

        Catch ex As Exception
            ' As in the other getters, the error is shown and the partially filled list is
            ' returned instead of an exception.
            MessageBox.Show("getNonDistributableCredits " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return oListReturn.ToArray

    End Function
    ''' <summary>
    ''' Builds period entries from J15_First through J15_Sixth, using T_GENERAL_DATA_FOUR and its
    ''' own Duration enum instead of the TWO types. No Description flag is set on these entries,
    ''' only Duration and Value.
    ''' </summary>
    Private Function V4_getClosingBalance() As V4.T_GENERAL_DATA_FOUR()

        Dim oListReturn As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_FOUR)

        Try

            Dim oTemp As V4.T_GENERAL_DATA_FOUR = Nothing

            ' The period tags and their order match the T_GENERAL_DATA_TWO getters, so entries
            ' from different getters line up by index within the same branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' Duration is written only because DurationSpecified is True; Value rounds
                    ' J15_First to a whole number with "F0".
                    .Value = J15_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J15_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J15_Third.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J15_Fourth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J15_Fifth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J15_Sixth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            Else

                ' In the non-monthly case J15_Second is tagged JulJan, the second half-year slot,
                ' not MayNov as in the monthly branch.
                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J15_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_FOUR
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J15_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            End If

            Return oListReturn.ToArray

        Catch ex As Exception
            ' The message labels the failing getter, and the entries built before the error are
            ' still returned below.
            MessageBox.Show("getClosingBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return oListReturn.ToArray

    End Function

    ''' <summary>
    ''' Public entry point for the education cess part: builds one EDUCESSCENVATCRS and fills its
    ''' five array properties, in order, with opening balance, input services, distributed credits,
    ''' non-distributable credits and closing balance. Every array follows the same
    ''' m_ReturnUnitPeriod rule, so all five have matching period layouts.
    ''' </summary>
    Public Function V4_getEduCessDistributed() As V4.EDUCESSCENVATCRS
        ' Created before the Try so the object can be returned even if filling it fails partway.
        Dim returnValue As New V4.EDUCESSCENVATCRS

        Try

            With returnValue
                ' The getters shown in this file trap their own exceptions and return arrays. This
                ' Catch therefore covers failures that escape them, and any property assigned
                ' before such a failure stays set while the later ones keep their defaults.
                .OPBALEDUCESSCRS = V4_getEduCessOpeningBalance()
                .INPUTSERVICEEDUCESSCRS = V4_getEduCessInputServices()
                .EDUCESSDSTRBTDCRS = V4_getEduCessDistributedCredits()
                .EDUCESSNODSTRBTDCRS = V4_getEduCessNonDistributableCredits()
                .EDUCLOSINGBALANCES = V4_getEduCessClosingBalance()
            End With

            Return returnValue


        Catch ex As Exception
            ' The error is shown and returnValue is still returned, so the caller always receives
            ' an object, possibly partly filled, and never Nothing.
            MessageBox.Show("getEduCessDistributed " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return returnValue

    End Function
    ''' <summary>
    ''' Opening-balance entries for the education cess section, built from J21_First through
    ''' J21_Sixth with the same period tagging as the other TWO-type getters.
    ''' </summary>
    Private Function V4_getEduCessOpeningBalance() As V4.T_GENERAL_DATA_TWO()

        Dim oListReturn As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_TWO)

        Try

            Dim oTemp As V4.T_GENERAL_DATA_TWO = Nothing

            ' Monthly return: six entries, J21_First for AprOct through J21_Sixth for SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number, e.g. 99.5 gives a two-digit value with no decimal
                    ' point, so the output never carries fractional amounts.
                    .Value = J21_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Third.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Fourth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Fifth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Sixth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            Else

                ' Non-monthly return: J21_First becomes AprOct and J21_Second becomes JulJan; the
                ' other four J21 fields are ignored here.
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            End If

            Return oListReturn.ToArray

        Catch ex As Exception
            ' Reports the failure and returns the entries added so far; V4_getEduCessDistributed
            ' assigns that array to OPBALEDUCESSCRS without checking its length.
            MessageBox.Show("getEduCessOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return oListReturn.ToArray

    End Function
    ''' <summary>
    ''' Input-services entries for the education cess section, read from J22_First through
    ''' J22_Sixth, and assigned by V4_getEduCessDistributed to INPUTSERVICEEDUCESSCRS.
    ''' </summary>
    Private Function V4_getEduCessInputServices() As V4.T_GENERAL_DATA_TWO()

        Dim oListReturn As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_TWO)

        Try

            Dim oTemp As V4.T_GENERAL_DATA_TWO = Nothing

            ' Six entries when m_ReturnUnitPeriod is Monthly, in AprOct, MayNov, JunDec, JulJan,
            ' AugFeb, SepMar order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' Description is left out of the serialized output for every entry built here.
                    .DescriptionSpecified = False
                    .Value = J22_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Third.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Fourth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Fifth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Sixth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            Else

                ' Any non-monthly setting yields two entries, from J22_First and J22_Second,
                ' tagged AprOct and JulJan.
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            End If

            Return oListReturn.ToArray

        Catch ex As Exception
            ' The caller sees an array that may hold fewer than the expected two or six entries if
            ' an error occurred.
            MessageBox.Show("getEduCessInputServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return oListReturn.ToArray

    End Function
    ''' <summary>
    ''' Distributed-credit entries for the education cess section, from J23_First through J23_Sixth,
    ''' assigned by V4_getEduCessDistributed to EDUCESSDSTRBTDCRS.
    ''' </summary>
    Private Function V4_getEduCessDistributedCredits() As V4.T_GENERAL_DATA_TWO()

        Dim oListReturn As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_TWO)

        Try

            Dim oTemp As V4.T_GENERAL_DATA_TWO = Nothing

            ' The monthly branch pairs each of the six J23 fields with its period in fixed order;
            ' reordering these blocks would reorder the serialized entries.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The Value string comes from "F0", so J23_First = 0 gives "0" and 12.7 gives
                    ' "13".
                    .Value = J23_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Third.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Fourth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Fifth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Sixth.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            Else

                ' For non-monthly returns J23_Second is tagged JulJan, the same half-year rule the
                ' other getters follow.
                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_First.ToString("F0")
                End With
                oListReturn.Add(oTemp)

                oTemp = New V4.T_GENERAL_DATA_TWO
                With oTemp
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Second.ToString("F0")
                End With
                oListReturn.Add(oTemp)

            End If

            ' Returns six or two entries, matching the layout of the sibling arrays in the same
            ' EDUCESSCENVATCRS.
            Return oListReturn.ToArray

        Catch ex As Exception
            ' The failure is reported with this getter's name and swallowed, and the Return below
            ' hands back whatever entries were added before it.
            MessageBox.Show("getEduCessDistributedCredits " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return oListReturn.ToArray

    End Function

#End Region

End Class
