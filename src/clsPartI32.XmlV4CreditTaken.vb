' Builds arrays of V4 entries from this object's I3_2_2 to I3_2_7 figures, plus one text entry
' from OtherCreditTakenDetails. Each numeric builder reads m_ReturnUnitPeriod. When it is Monthly,
' the builder makes six entries tagged AprOct through SepMar, fed in order from the First to Sixth
' properties; any other value gives two entries, AprOct and JulJan, fed from First and Second.
' Every number is written with ToString("F0"), so it becomes a whole-number string. Each builder
' handles its own exceptions: it shows a message box and returns whatever entries it finished
' before the failure.
Partial Public Class clsPartI32
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "V4x"

    ''' <summary>
    ''' Returns the I3_2_2 group as T_GENERAL_DATA_TWO entries: six when m_ReturnUnitPeriod is
    ''' Monthly, two otherwise. The result is never Nothing, because both exit paths convert the
    ''' list with ToArray.
    ''' </summary>
    Private Function V4_getCapitalGoods() As V4.T_GENERAL_DATA_TWO()
        ' The list is declared before the Try so that the Catch path can still return what was
        ' added. Entries keep their insertion order in the returned array.
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            ' One variable serves every entry. Each block assigns a New instance before filling
            ' it, so later blocks never change an entry that is already in the list.
            Dim asubSchedule As V4.T_GENERAL_DATA_TWO = Nothing

            ' Only the exact value Monthly takes the six-entry path. Every other value of
            ' m_ReturnUnitPeriod falls through to the two-entry Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    ' Each Duration names a pair of months six apart. The Monthly path walks
                    ' AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, so First to Sixth map one to
                    ' one onto those pairs.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' By the XmlSerializer convention, a member named ...Specified set to True
                    ' makes its partner member be written; here that partner is Duration.
                    .DurationSpecified = True
                    ' Setting DescriptionSpecified to False under the same convention keeps
                    ' Description out of the output for this entry.
                    .DescriptionSpecified = False

                    ' "F0" gives fixed-point text with no decimal places. For example, 1500.6
                    ' becomes "1501" and 250 becomes "250", so any fraction is rounded away rather
                    ' than carried into Value.
                    .Value = I3_2_2_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    ' In this branch the Second property feeds MayNov, but in the Else branch the
                    ' same property feeds JulJan. Which month pair a property lands in therefore
                    ' depends on the period setting.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_Third.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    ' JulJan is the fourth entry on the Monthly path and the second on the other
                    ' path. In both cases it holds a different property: Fourth here, Second
                    ' there.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_Fourth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_Fifth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_Sixth.ToString("F0")
                End With
                lst.Add(asubSchedule)
            Else
                ' This branch covers every period other than Monthly and emits just two entries.
                ' I3_2_2_Third to I3_2_2_Sixth are never read here, so values held in them do not
                ' reach the output.
                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    ' JulJan takes I3_2_2_Second. With a non-Monthly period and I3_2_2_Second =
                    ' 250, the array is [AprOct: First, JulJan: "250"].
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_2_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

            End If

            ' Normal exit: ToArray copies the list, so changes a caller makes to the array do not
            ' affect the next call, which rebuilds everything from the current property values.
            Return lst.ToArray
        Catch ex As Exception
            ' Any exception raised while reading a property or formatting a value is shown with
            ' the method name prefixed. Execution then continues below instead of rethrowing, so
            ' the caller never sees the exception.
            MessageBox.Show("getCapitalGoods " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Only reached after an exception. An entry is added only after its Value is set, so the
        ' array holds the entries completed before the failure, possibly none.
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Same layout as V4_getCapitalGoods, but fed from the I3_2_3 properties. It gives six entries
    ''' for Monthly and two, AprOct and JulJan, for any other period.
    ''' </summary>
    Private Function V4_getDirectInputServices() As V4.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim asubSchedule As V4.T_GENERAL_DATA_TWO = Nothing

            ' The branch test matches the other TWO builders, so every group switches between six
            ' and two entries on the same m_ReturnUnitPeriod value.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' I3_2_3_First goes to AprOct on both paths; it is the only property of this
                    ' group whose month pair does not depend on the period.
                    .Value = I3_2_3_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Third.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    ' On the Monthly path I3_2_3_Fourth fills JulJan; on the other path that slot
                    ' is filled from I3_2_3_Second instead.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Fourth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Fifth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Sixth.ToString("F0")
                End With
                lst.Add(asubSchedule)
            Else
                ' Non-Monthly path: only I3_2_3_First and I3_2_3_Second are read. A value of 99.4
                ' in First would be written as "99".
                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

            End If

            Return lst.ToArray
        Catch ex As Exception
            ' Shows the error and falls through to the final Return. The caller gets a possibly
            ' shorter array and no exception.
            MessageBox.Show("getDirectInputServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Returns the partial list after a failure. If the first property read fails, this is an
        ' empty array.
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Builds the I3_2_4 group with the same six-or-two layout and month order as the other
    ''' T_GENERAL_DATA_TWO builders.
    ''' </summary>
    Private Function V4_getInputServiceDistributor() As V4.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim asubSchedule As V4.T_GENERAL_DATA_TWO = Nothing

            ' Monthly selects six entries, from I3_2_4_First through I3_2_4_Sixth. Any other
            ' period selects two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Third.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' Fourth position on the Monthly path: I3_2_4_Fourth is written under JulJan,
                    ' after JunDec and before AugFeb.
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Fifth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Sixth.ToString("F0")
                End With
                lst.Add(asubSchedule)
            Else
                ' Non-Monthly: AprOct takes I3_2_4_First, and the next block puts I3_2_4_Second
                ' under JulJan. The remaining four properties are ignored.
                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

            End If

            Return lst.ToArray
        Catch ex As Exception
            ' Reports the failure under the name getInputServiceDistributor, without the V4_
            ' prefix, and then returns the entries built so far.
            MessageBox.Show("getInputServiceDistributor " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Builds the I3_2_5 group in the same way: six Monthly entries in AprOct-to-SepMar order, or
    ''' AprOct and JulJan for any other period.
    ''' </summary>
    Private Function V4_getPaymentLtuInterUnitTransfer() As V4.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim asubSchedule As V4.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' As everywhere in this file, "F0" turns the number into whole-number text.
                    ' For example, 0 gives "0" and 12345.5 gives a whole-number string with no
                    ' decimal point.
                    .Value = I3_2_5_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Third.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Fourth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Fifth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Sixth.ToString("F0")
                End With
                lst.Add(asubSchedule)
            Else
                ' Other periods: two entries, from I3_2_5_First and I3_2_5_Second. The Third to
                ' Sixth properties have no effect here.
                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

            End If

            Return lst.ToArray
        Catch ex As Exception
            ' The exception is shown rather than propagated, so the caller cannot tell a partial
            ' array from a complete one by catching errors.
            MessageBox.Show("getPaymentLtuInterUnitTransfer " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Builds the I3_2_6 group with the same month pairs and period switch as the other TWO
    ''' builders.
    ''' </summary>
    Private Function V4_getOtherCreditTaken() As V4.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim asubSchedule As V4.T_GENERAL_DATA_TWO = Nothing

            ' The six-entry path runs only for Monthly. The returned length is 6 or 2 unless an
            ' exception cuts the list short.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Third.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Fourth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Fifth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Sixth.ToString("F0")
                End With
                lst.Add(asubSchedule)
            Else
                ' Non-Monthly: I3_2_6_First feeds AprOct and I3_2_6_Second feeds JulJan.
                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_TWO
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

            End If

            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getOtherCreditTaken " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' After a caught exception, returns the entries completed before the failing block.
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Returns the text from OtherCreditTakenDetails as a single T_GENERAL_DATA_SPEC entry. Unlike
    ''' the numeric builders, it ignores m_ReturnUnitPeriod.
    ''' </summary>
    Private Function V4_getTakenSpecifys() As V4.T_GENERAL_DATA_SPEC()
        Dim lst As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim asubSchedule As V4.T_GENERAL_DATA_SPEC = Nothing

            asubSchedule = New V4.T_GENERAL_DATA_SPEC
            With asubSchedule

                ' Exactly one entry, tagged AprOct, is produced for every period setting, Monthly
                ' or not.
                .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct
                ' The same Specified convention applies: Duration is written and Description is
                ' left out.
                .DurationSpecified = True
                .DescriptionSpecified = False

                ' Trim removes leading and trailing blanks, so an all-blank text gives an empty
                ' Value.
                .Value = OtherCreditTakenDetails.Trim
            End With
            ' The entry is added only after Value is set. If reading or trimming the text throws,
            ' the list stays empty.
            lst.Add(asubSchedule)

            Return lst.ToArray
        Catch ex As Exception
            ' The error is reported under the name getTakenSpecifys, and the final Return then
            ' yields an empty array.
            MessageBox.Show("getTakenSpecifys " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return lst.ToArray
    End Function

    ''' <summary>
    ''' Builds the I3_2_7 group as T_GENERAL_DATA_FOUR entries, with the same six-or-two switch on
    ''' m_ReturnUnitPeriod and the same month order as the TWO builders.
    ''' </summary>
    Private Function V4_getTotalCreditTaken() As V4.T_GENERAL_DATA_FOUR()
        Dim lst As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim asubSchedule As V4.T_GENERAL_DATA_FOUR = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    ' These blocks set only DurationSpecified. No DescriptionSpecified is assigned
                    ' here, unlike in the TWO and SPEC builders.
                    .DurationSpecified = True

                    ' The value is formatted with "F0", so a figure such as 7200.75 is written as
                    ' "7201".
                    .Value = I3_2_7_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True

                    .Value = I3_2_7_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True

                    .Value = I3_2_7_Third.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    ' JulJan holds I3_2_7_Fourth on the Monthly path and I3_2_7_Second on the
                    ' other path.
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True

                    .Value = I3_2_7_Fourth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True

                    .Value = I3_2_7_Fifth.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True

                    .Value = I3_2_7_Sixth.ToString("F0")
                End With
                lst.Add(asubSchedule)
            Else
                ' Non-Monthly: just AprOct from I3_2_7_First and JulJan from I3_2_7_Second. The
                ' other four I3_2_7 properties are not read.
                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True

                    .Value = I3_2_7_First.ToString("F0")
                End With
                lst.Add(asubSchedule)

                asubSchedule = New V4.T_GENERAL_DATA_FOUR
                With asubSchedule

                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True

                    .Value = I3_2_7_Second.ToString("F0")
                End With
                lst.Add(asubSchedule)

            End If

            ' Normal exit, with 6 entries for Monthly or 2 otherwise, copied out of the list into
            ' a new array.
            Return lst.ToArray
        Catch ex As Exception
            ' Shows the failure with the method name and continues to the final Return instead of
            ' rethrowing.
            MessageBox.Show("getTotalCreditTaken " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Returns the entries finished before the exception; this may be an empty array.
        Return lst.ToArray
    End Function
#End Region

End Class
