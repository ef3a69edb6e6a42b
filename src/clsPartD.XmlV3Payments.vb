' Turns stored per-period amounts into arrays of XML-serializable rows for two schema namespaces,
' V6 and ST3V3. Every method works the same way. It reads m_ReturnUnitPeriod and picks the monthly
' set of period rows or, for any other value, a shorter set. It fills each row from the matching
' numeric field formatted with "F0", then appends a Total row taken from that field group's
' _Total. On each row the paired Specified flags decide whether Duration or Description is
' written. The methods only read m_ReturnUnitPeriod and the fields, so they can run in any order
' once those fields are filled; on an exception each shows a dialog and returns the rows already
' built.
Partial Public Class clsPartD
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This is mainly to suit Version 8 ST3 XSD where there are 7 columns instead of 8
    ''' for General Data Three section
    ''' </summary>
    Friend Function V6_getKKCTotalTaxPaids() As V6.T_GENERAL_DATA_THREE()

        ' Rows go into a List and become an array with ToArray at the end, because the section
        ' type is an array. The list is declared outside the Try so the Catch block can still
        ' return the rows added before a failure.
        Dim toReturnValue As New List(Of V6.T_GENERAL_DATA_THREE)

        ' Exceptions raised while reading the fields or building rows land in the Catch below,
        ' which reports them in a dialog instead of passing them to the caller.
        Try

            ' One variable is reused for every row. Each row starts from a fresh New instance, so
            ' values set on one row never carry over into the next.
            Dim gd3 As V6.T_GENERAL_DATA_THREE = Nothing


            ' Monthly gives seven rows: six periods, AprOct through SepMar, filled from DB8_First
            ' to DB8_Sixth in that order, then Total. Any other period value takes the Else
            ' branch, which gives three rows.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    ' DurationSpecified True with DescriptionSpecified False makes the XML
                    ' serializer write Duration and leave Description out for this row. The
                    ' Specified flag, not the enum value, controls whether an optional element
                    ' appears.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" gives a whole-number string with the fraction rounded, so a stored
                    ' 1234.6 becomes "1235". The current culture supplies the minus sign for
                    ' negatives.
                    .Value = Me.DB8_First.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB8_Second.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB8_Third.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    ' In the monthly branch JulJan is the fourth row and is fed by DB8_Fourth. In
                    ' the Else branch JulJan is fed by DB8_Second, so the source field for a
                    ' duration depends on the period setting.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.DB8_Fourth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.DB8_Fifth.ToString("F0")


                End With
                toReturnValue.Add(gd3)


                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.DB8_Sixth.ToString("F0")


                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    ' The Total row reverses the flags: Duration is omitted and Description is set
                    ' to Total. This row is told apart from the period rows only by its
                    ' Description.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' DB8_Total is written as stored and is not summed from the rows above.
                    ' Nothing here checks that it agrees with them.
                    .Value = Me.DB8_Total.ToString("F0")
                End With
                toReturnValue.Add(gd3)

            Else 'Double Period

                ' Non-monthly returns have three rows: AprOct from DB8_First, JulJan from
                ' DB8_Second, then Total. The durations in between are left out entirely rather
                ' than written as zero.
                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB8_First.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB8_Second.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DB8_Total.ToString("F0")
                End With
                toReturnValue.Add(gd3)

            End If

            ' On success, monthly returns seven elements and any other period value returns three.
            Return toReturnValue.ToArray

        Catch ex As Exception

            ' With a debugger attached, the dialog shows the method label, message and stack
            ' trace, with {0} inserting line breaks between them. Otherwise only the label and
            ' message appear. Either way, execution continues to the partial return below.
            If System.Diagnostics.Debugger.IsAttached Then
                ' OKCancel is offered here, but the button pressed is not read, so both choices
                ' lead to the same return.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                                  Environment.NewLine, _
                                                  "V6.V6_getKKCTotalTaxPaids ", _
                                                  ex.Message, _
                                                  ex.StackTrace), _
                                                  "Dortaza easy to e-file ST3", _
                                                  MessageBoxButtons.OKCancel, _
                                                  MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getKKCTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns the rows added before the exception. For example, a failure while filling
            ' the third monthly row yields a two-element array, so the caller gets a shorter array
            ' rather than an exception.
            Return toReturnValue.ToArray
        End Try

    End Function


    ''' <summary>
    ''' Builds an ST3V3 section from the D1 fields. Unlike the V6 method, the monthly case emits
    ''' only the last three periods, JulJan, AugFeb and SepMar, from D1_Fourth to D1_Sixth, plus
    ''' Total, giving four rows. D1_First to D1_Third are not read here.
    ''' </summary>
    Function getServiceTaxPaidInCash_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim toReturnValue As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try

            Dim gd1 As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Any value other than Monthly takes the Else branch, which emits a single JulJan row
            ' plus Total.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Fourth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Fifth.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Sixth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    ' As in the V6 method, the Total row carries a Description instead of a
                    ' Duration, so the serializer writes no Duration for it.
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D1_Total is taken as stored, not added up from D1_Fourth to D1_Sixth. It
                    ' matches those rows only if whatever sets the fields keeps it in step.
                    .Value = Me.D1_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            Else

                ' Here JulJan is filled from D1_Second, whereas the monthly branch fills it from
                ' D1_Fourth. Both fields must be kept current if the period setting can change.
                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Second.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D1_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            End If

            ' On success, monthly returns four elements and any other period value returns two.
            Return toReturnValue.ToArray

        Catch ex As Exception
            ' This method has no debugger branch: failures always show the short dialog and then
            ' return whatever rows were built so far.
            MessageBox.Show("getServiceTaxPaidInCash_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return toReturnValue.ToArray
        End Try

    End Function


    ''' <summary>
    ''' Same layout as getServiceTaxPaidInCash_Ver3, fed from the D2 fields. Monthly gives JulJan,
    ''' AugFeb and SepMar from D2_Fourth to D2_Sixth plus Total; otherwise it gives JulJan from
    ''' D2_Second plus Total.
    ''' </summary>
    Function getServiceTaxPaidByCenvatCredit_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim toReturnValue As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try

            Dim gd1 As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' The branch test matches the other methods, so for one setting of m_ReturnUnitPeriod
            ' every ST3V3 section comes out with the same number of rows.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Fourth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Fifth.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Sixth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D2_Total is written without being checked against the three period rows
                    ' above.
                    .Value = Me.D2_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            Else

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly JulJan value comes from D2_Second, mirroring the D1 method.
                    .Value = Me.D2_Second.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D2_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            End If

            Return toReturnValue.ToArray

        Catch ex As Exception
            ' On failure the dialog names this method, and the partial list is returned as in the
            ' other methods.
            MessageBox.Show("getServiceTaxPaidByCenvatCredit_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return toReturnValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout again, over the D3 fields. Only the source fields and the dialog label differ,
    ''' so any change to the period layout has to be repeated in each of these methods to keep the
    ''' sections aligned.
    ''' </summary>
    Function getTaxRuleSixOneAs_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim toReturnValue As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try

            Dim gd1 As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Monthly reads D3_Fourth, D3_Fifth, D3_Sixth and D3_Total; the Else branch reads only
            ' D3_Second and D3_Total.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Fourth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Fifth.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Sixth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D3_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            Else

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For non-monthly returns, JulJan is filled from D3_Second, consistent with
                    ' the other ST3V3 methods.
                    .Value = Me.D3_Second.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D3_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            End If

            Return toReturnValue.ToArray

        Catch ex As Exception
            ' An exception shows a dialog and returns the rows built so far: zero to three in the
            ' monthly case, zero or one otherwise.
            MessageBox.Show("getTaxRuleSixOneAs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return toReturnValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same four-row monthly and two-row non-monthly layout, fed from the D4 fields.
    ''' </summary>
    Function getExcessPaidEarlierAdjusts6_3_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim toReturnValue As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try

            Dim gd1 As ST3V3.T_GENERAL_DATA_ONE = Nothing

            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The first monthly row pairs JulJan with D4_Fourth, not D4_First, in line
                    ' with the other ST3V3 methods.
                    .Value = Me.D4_Fourth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_Fifth.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_Sixth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D4_Total is passed through as stored, with the same "F0" rounding as the
                    ' period rows.
                    .Value = Me.D4_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            Else

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The single non-monthly period row takes D4_Second.
                    .Value = Me.D4_Second.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D4_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            End If

            Return toReturnValue.ToArray

        Catch ex As Exception
            ' The failure path matches the other methods: a dialog, then a possibly shorter array.
            MessageBox.Show("getExcessPaidEarlierAdjusts6_3_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return toReturnValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout, fed from the D5 fields: JulJan, AugFeb, SepMar and Total for monthly returns;
    ''' JulJan and Total otherwise.
    ''' </summary>
    Function getExcessPaidEarlierAdjusts4A_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim toReturnValue As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try

            Dim gd1 As ST3V3.T_GENERAL_DATA_ONE = Nothing

            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" turns D5_Fourth into a rounded whole-number string before it is placed
                    ' in the row.
                    .Value = Me.D5_Fourth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_Fifth.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_Sixth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row relies on DescriptionSpecified True so the serializer emits
                    ' Description; without the flag the row would carry no label at all.
                    .Value = Me.D5_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            Else

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For non-monthly returns, JulJan is filled from D5_Second.
                    .Value = Me.D5_Second.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D5_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            End If

            Return toReturnValue.ToArray

        Catch ex As Exception
            ' The dialog label names this method so the failing section can be identified from the
            ' message.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return toReturnValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Last of the ST3V3 builders, fed from the D6 fields with the same row order and branch rule
    ''' as the D1 to D5 methods.
    ''' </summary>
    Function getExcessPaidEarlierAdjusts4C_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim toReturnValue As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try

            Dim gd1 As ST3V3.T_GENERAL_DATA_ONE = Nothing

            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As in the other ST3V3 methods, D6_First to D6_Third are never read in the
                    ' monthly branch.
                    .Value = Me.D6_Fourth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_Fifth.ToString("F0")
                End With
                toReturnValue.Add(gd1)


                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_Sixth.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D6_Total is written as stored, rounded by "F0" like the period rows.
                    .Value = Me.D6_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            Else

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly JulJan row takes D6_Second.
                    .Value = Me.D6_Second.ToString("F0")
                End With
                toReturnValue.Add(gd1)

                gd1 = New ST3V3.T_GENERAL_DATA_ONE
                With gd1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D6_Total.ToString("F0")
                End With
                toReturnValue.Add(gd1)

            End If

            ' On success, monthly returns four elements and any other period value returns two.
            Return toReturnValue.ToArray

        Catch ex As Exception
            ' An exception shows a dialog and returns the rows already added, so the caller may
            ' receive fewer rows than the layout above describes.
            MessageBox.Show("getExcessPaidEarlierAdjusts4C_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return toReturnValue.ToArray
        End Try

    End Function

End Class
