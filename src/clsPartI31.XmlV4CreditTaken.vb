' Turns the class's numeric I3_2_2 to I3_2_7 amounts and the OtherCreditTakenDetails text into
' arrays of V4 records, one record per reporting period, each amount written as a whole-number
' string. Six of the seven builders branch on m_ReturnUnitPeriod: a monthly return yields six
' records tagged AprOct through SepMar from the First to Sixth fields, and any other value yields
' two records, AprOct from First and JulJan from Second. The text builder wraps the details in a
' single AprOct record whatever the period. Each builder starts from a new list, so one call's
' output does not carry into the next. On an exception each builder shows a message box and
' returns the records it had added up to that point instead of throwing.
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.Collections.Generic
Imports System.Math
Imports System.Xml.XPath

Partial Public Class clsPartI31
    Implements INotifyPropertyChanged
    ''::Part i.3.1 START

    ''::Part i..3.2 START
    ''Case of multiple Places of Business
    ''I3_2_1

    Private Function V4_getCapitalGoods() As V4.T_GENERAL_DATA_TWO()
        ' Capital goods records are built from I3_2_2_First to I3_2_2_Sixth. The list is declared
        ' outside the Try so the Catch can still return it. If building the fourth record throws,
        ' for instance, the caller gets an array of three records (AprOct, MayNov, JunDec) and no
        ' exception.
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim item As V4.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value takes the six-record path; every other value of
            ' m_ReturnUnitPeriod falls to the two-record Else branch.
            If m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly Then


                ' The Specified flags record that a Duration is present and that no Description is
                ' supplied; the same pair of settings is repeated for every record of this type in
                ' the file.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and no group separators, so 1234.4 gives
                    ' "1234", 1500.75 gives "1501" and 0 gives "0"; the negative sign comes from
                    ' the current culture.
                    .Value = I3_2_2_First.ToString("F0")
                End With
                ret.Add(item)


                ' The six monthly records pair the fields in order with periods whose start and
                ' end months each advance by one: First AprOct, Second MayNov, Third JunDec,
                ' Fourth JulJan, Fifth AugFeb, Sixth SepMar.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Third.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    ' In this branch JulJan takes the Fourth field, while in the Else branch the
                    ' same JulJan tag takes Second. The field chosen depends on the branch, not on
                    ' the tag, so a change to one branch's mapping does not carry over to the
                    ' other.
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fourth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fifth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Sixth.ToString("F0")
                End With
                ret.Add(item)
            Else
                ' On the non-monthly path only two records are built, so Third to Sixth are never
                ' read and any values they hold are left out of the result.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_First.ToString("F0")
                End With
                ret.Add(item)


                ' Second is paired with JulJan here; for example, First = 900 and Second = 1200.2
                ' give the records AprOct "900" and JulJan "1200".
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                ret.Add(item)

            End If
            ' The returned array holds exactly the records added, in the order added: six on the
            ' monthly path, two otherwise.
            Return ret.ToArray
        Catch ex As Exception
            ' The error is shown to the user and not rethrown. A caller can tell an incomplete
            ' array from a complete one only by its length.
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same shape as V4_getCapitalGoods, drawing on I3_2_3_First to I3_2_3_Sixth for the direct
    ''' input service records.
    ''' </summary>
    Private Function V4_getDirectInputServices() As V4.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim item As V4.T_GENERAL_DATA_TWO = Nothing
            ' For a non-monthly return with I3_2_3_First = 1500.75 and I3_2_3_Second = 0, the
            ' result is two records: AprOct "1501" and JulJan "0".
            If m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly Then

                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Third.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fifth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Sixth.ToString("F0")
                End With
                ret.Add(item)
            Else
                ' Only First and Second are read on this path; JulJan again takes Second rather
                ' than Fourth.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                ret.Add(item)
            End If
            ' Six records on the monthly path, two otherwise; fewer only if an exception cut the
            ' build short.
            Return ret.ToArray
        Catch ex As Exception
            MessageBox.Show("getDirectInputServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the input service distributor records from I3_2_4_First to I3_2_4_Sixth, using the
    ''' same period mapping and the same fallback on error as the builders above.
    ''' </summary>
    Private Function V4_getInputServiceDistributor() As V4.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim item As V4.T_GENERAL_DATA_TWO = Nothing
            ' With a monthly return and values 10, 20, 30, 40, 50, 60 in First to Sixth, the array
            ' reads AprOct "10", MayNov "20", JunDec "30", JulJan "40", AugFeb "50", SepMar "60".
            If m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly Then

                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Third.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fifth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Sixth.ToString("F0")
                End With
                ret.Add(item)
            Else
                ' Non-monthly returns give two records, AprOct from I3_2_4_First and JulJan from
                ' I3_2_4_Second.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                ret.Add(item)
            End If
            ' The array length is the caller's only sign of how many periods were filled.
            Return ret.ToArray
        Catch ex As Exception
            MessageBox.Show("getDirectInputServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the inter-unit transfer payment records from I3_2_5_First to I3_2_5_Sixth, with the
    ''' same monthly and non-monthly split as the other amount builders.
    ''' </summary>
    Private Function V4_getPaymentLtuInterUnitTransfer() As V4.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim item As V4.T_GENERAL_DATA_TWO = Nothing
            ' A value such as 99.5 in any of these fields is written as a whole number, so
            ' fractional parts never reach the record's Value.
            If m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly Then

                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Second.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Third.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fourth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fifth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Sixth.ToString("F0")
                End With
                ret.Add(item)
            Else
                ' The two-record path pairs I3_2_5_First with AprOct and I3_2_5_Second with
                ' JulJan.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Second.ToString("F0")
                End With
                ret.Add(item)
            End If
            ' Returned in the order added, so position in the array follows the period order
            ' AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar on the monthly path.
            Return ret.ToArray
        Catch ex As Exception
            MessageBox.Show("getPaymentLtuInterUnitTransfer " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the other-credit amount records from I3_2_6_First to I3_2_6_Sixth; the matching
    ''' free-text description is produced separately by V4_getTakenSpecifys.
    ''' </summary>
    Private Function V4_getOtherCreditTaken() As V4.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim item As V4.T_GENERAL_DATA_TWO = Nothing
            ' Any value of m_ReturnUnitPeriod other than Monthly produces two records here, just
            ' as in the other amount builders.
            If m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly Then

                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Third.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fourth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fifth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Sixth.ToString("F0")
                End With
                ret.Add(item)
            Else
                ' On this path Third to Sixth of I3_2_6 are not read, so values left in them from
                ' a monthly entry do not appear in the result.
                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_TWO
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                ret.Add(item)
            End If
            ' Six or two records, or fewer if an exception stopped the build partway.
            Return ret.ToArray
        Catch ex As Exception
            MessageBox.Show("getDirectInputServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Always returns exactly one record tagged AprOct, with no branch on m_ReturnUnitPeriod,
    ''' because the detail is a single text rather than a per-period amount.
    ''' </summary>
    Private Function V4_getTakenSpecifys() As V4.T_GENERAL_DATA_SPEC()
        Dim ret As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim item As V4.T_GENERAL_DATA_SPEC = Nothing

            ' This record uses T_GENERAL_DATA_SPEC and its own Duration enum,
            ' T_GENERAL_DATA_SPECDuration, so the AprOct value here comes from a different enum
            ' than the one used for the amount records.
            item = New V4.T_GENERAL_DATA_SPEC
            With item
                .Duration = EvsaTia.V4.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Leading and trailing spaces are removed before filing.
                .Value = OtherCreditTakenDetails.Trim
            End With
            ' A text of only spaces still yields one record, with an empty Value. If
            ' OtherCreditTakenDetails is Nothing, the Trim call throws, the message box is shown,
            ' and an empty array is returned.
            ret.Add(item)
            Return ret.ToArray
        Catch ex As Exception
            MessageBox.Show("getTakenSpecifys " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function


    ''' <summary>
    ''' The total records use T_GENERAL_DATA_FOUR, which receives only Duration and Value; no
    ''' Description flag is set. The values come straight from the I3_2_7 fields; this method does
    ''' not add up the I3_2_2 to I3_2_6 amounts.
    ''' </summary>
    Private Function V4_getTotalCreditTaken() As V4.T_GENERAL_DATA_FOUR()
        Dim ret As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim item As V4.T_GENERAL_DATA_FOUR = Nothing

            ' With a monthly return and I3_2_7_First to Sixth of 100, 200.4, 0, 50, 75.6, 10, the
            ' array holds six records with Values "100", "200", "0", "50", "76", "10" in AprOct to
            ' SepMar order.
            If m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly Then

                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    ' Duration values here come from T_GENERAL_DATA_FOURDuration, the enum
                    ' belonging to this record type, and follow the same six-period order as the
                    ' other builders.
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_2_7_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_2_7_Third.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_7_Fourth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_2_7_Fifth.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_2_7_Sixth.ToString("F0")
                End With
                ret.Add(item)
            Else
                ' For non-monthly returns the total is sent as two records, AprOct from
                ' I3_2_7_First and JulJan from I3_2_7_Second, matching the pairing used by the
                ' amount builders.
                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_2_7_First.ToString("F0")
                End With
                ret.Add(item)


                item = New V4.T_GENERAL_DATA_FOUR
                With item
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                ret.Add(item)
            End If
            ' The length matches the amount builders for the same period setting: six for Monthly,
            ' two otherwise.
            Return ret.ToArray
        Catch ex As Exception
            ' On failure this method behaves like the other builders: an exception while building
            ' the fifth record leaves four records in the returned array.
            MessageBox.Show("getTotalCreditTaken " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret.ToArray
        End Try
    End Function


End Class
