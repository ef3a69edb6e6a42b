' Builds the credit arrays of the V5 return from the per-slot amounts held on this class, each
' into one V5 data type. V5_getCenvatCreditUtilized is the entry point that assembles an
' EDUCREDITUTILIZED by calling the other getters in a fixed order. The other getters each read a
' field group (I3_2_7, I3_3_1, I3_3_2, I3_3_3 or OtherCreditUtilizedDetails) and emit one entry
' per Duration. How many entries they emit depends on the shared m_ReturnUnitPeriod field, except
' for the specify list. No getter lets an exception escape: each shows a message box and returns
' whatever it had built so far.
Partial  Public Class clsPartI32
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "v5"

    ''' <summary>
    ''' Turns the six I3_2_7 slots into T_GENERAL_DATA_FOUR entries, each tagged with a Duration, as
    ''' an array in slot order.
    ''' </summary>
    Private Function V5_getTotalCreditTaken() As V5.T_GENERAL_DATA_FOUR()

        ' Entries are collected in a list rather than a fixed array so that the Catch block can
        ' return exactly the entries added before a failure.
        Dim arrValue As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim obj As V5.T_GENERAL_DATA_FOUR = Nothing
            ' Only the Monthly period yields six entries; any other value of m_ReturnUnitPeriod
            ' falls to the Else branch and yields two.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A fresh instance is created before each With block; reusing one instance would
                ' make every list entry point at the same object holding the last slot's values.
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    ' Setting DurationSpecified marks the Duration as present alongside its value,
                    ' so each entry carries its AprOct..SepMar tag.
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    ' F0 writes the amount as fixed-point with no decimal places and no group
                    ' separators, so 1250.00 becomes "1250".
                    .Value = Me.I3_2_7_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov : .DurationSpecified = True
                    .Value = Me.I3_2_7_Second.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec : .DurationSpecified = True
                    .Value = Me.I3_2_7_Third.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = Me.I3_2_7_Fourth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb : .DurationSpecified = True
                    .Value = Me.I3_2_7_Fifth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar : .DurationSpecified = True
                    .Value = Me.I3_2_7_Sixth.ToString("F0")
                End With
                arrValue.Add(obj)

            Else

                ' For a non-monthly period only two entries are built, AprOct from the First slot
                ' and JulJan from the Second slot; the Third to Sixth slots are not read.
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    .Value = Me.I3_2_7_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_FOUR
                With obj
                    ' Here the Second slot is written under JulJan, whereas the monthly branch
                    ' writes it under MayNov; JulJan takes the Fourth slot only in the monthly
                    ' branch.
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = Me.I3_2_7_Second.ToString("F0")
                End With
                arrValue.Add(obj)
            End If

            ' Converting to an array fixes the entry order as added: slot order, matching the
            ' Duration sequence above.
            Return arrValue.ToArray
        Catch ex As Exception
            ' With a debugger attached the message carries the method label, message and stack
            ' trace, e.g. "V5.getTotalCreditTaken : ", newline, "Err: <message>", newline, "Stack:
            ' <trace>"; in the format string {0} is the newline, {1} the label, {2} the message
            ' and {3} the trace.
            If Debugger.IsAttached Then
                ' The OKCancel result is not read, so either button simply continues to the return
                ' below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                             Environment.NewLine, "V5.getTotalCreditTaken ", _
                            ex.Message, ex.StackTrace), _
                                 "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and exception message are shown, with an
                ' Information icon and a single OK button.
                MessageBox.Show("V5.getTotalCreditTaken " & ex.Message, _
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the exception, so a failure on the fourth slot
            ' yields a three-entry array instead of an error reaching the caller.
            Return arrValue.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Assembles the EDUCREDITUTILIZED section by filling each of its six members from a dedicated
    ''' getter, all driven by the same m_ReturnUnitPeriod.
    ''' </summary>
    Private Function V5_getCenvatCreditUtilized() As V5.EDUCREDITUTILIZED
        ' Despite its name, arrValue is one EDUCREDITUTILIZED object, not an array; the getters
        ' below supply the arrays inside it.
        Dim arrValue As New V5.EDUCREDITUTILIZED
        Try
            ' Members are filled in this order; since each getter shown here traps its own
            ' exceptions and returns a partial array, a failure usually leaves a short array in
            ' one member rather than stopping the rest.
            With arrValue
                .PYMNTEDUCESSGOODSSERVICES = Me.V5_getEduCessGoodsServicePayments()
                .EDUIPCAPITALGOODSREMCLEARANCES = Me.V5_getInputCapitalGoodsPayments()
                .EDUINTERUNITTRANSFERLTUS = Me.V5_getInterUnitTransferLtu()
                .PLEASESPECIFYS = Me.V5_getUtilizedSpecifys()
                .EDUCENVATUTILISEDOTHERS = Me.V5_getOtherCreditUtilized()
                ' The total member is filled last, after the component members.
                .EDUTOTALUTCRS = Me.V5_getTotalCreditUtilized()
            End With
            Return arrValue
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                             Environment.NewLine, "V5.getCenvatCreditUtilized ", _
                            ex.Message, ex.StackTrace), _
                                 "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatCreditUtilized " & ex.Message, _
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' If an assignment does throw here, members assigned before it keep their arrays and
            ' later ones stay at whatever the new object held.
            Return arrValue
        End Try

    End Function


    ''' <summary>
    ''' Same slot-to-Duration mapping as V5_getTotalCreditTaken, but over the I3_3_1 slots and using
    ''' T_GENERAL_DATA_TWO entries.
    ''' </summary>
    Private Function V5_getEduCessGoodsServicePayments() As V5.T_GENERAL_DATA_TWO()

        Dim arrValue As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V5.T_GENERAL_DATA_TWO = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    ' DescriptionSpecified is set False on every entry, so each one carries only
                    ' its Duration and value, with no Description.
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Second.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Third.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Fourth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Fifth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Sixth.ToString("F0")
                End With
                arrValue.Add(obj)

            Else

                ' Non-monthly case: two entries, AprOct from I3_3_1_First and JulJan from
                ' I3_3_1_Second.
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Second.ToString("F0")
                End With
                arrValue.Add(obj)
            End If

            Return arrValue.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                             Environment.NewLine, "V5.getEduCessGoodsServicePayments ", _
                            ex.Message, ex.StackTrace), _
                                 "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessGoodsServicePayments " & ex.Message, _
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns only the entries built before the failure, possibly none.
            Return arrValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the I3_3_2 slots into T_GENERAL_DATA_TWO entries, six for Monthly and two otherwise,
    ''' with the same Durations and F0 formatting as the other getters.
    ''' </summary>
    Private Function V5_getInputCapitalGoodsPayments() As V5.T_GENERAL_DATA_TWO()

        Dim arrValue As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V5.T_GENERAL_DATA_TWO = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Second.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Third.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Fourth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Fifth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Sixth.ToString("F0")
                End With
                arrValue.Add(obj)

            Else

                ' As elsewhere, the non-monthly pair pulls from the First and Second slots and
                ' labels them AprOct and JulJan.
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Second.ToString("F0")
                End With
                arrValue.Add(obj)
            End If

            Return arrValue.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                             Environment.NewLine, "V5.getInputCapitalGoodsPayments ", _
                            ex.Message, ex.StackTrace), _
                                 "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputCapitalGoodsPayments " & ex.Message, _
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Any exception yields the partial list, so the caller cannot tell a failure from an
            ' empty period except by the message box.
            Return arrValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the I3_3_3 slots into T_GENERAL_DATA_TWO entries using the same six-or-two pattern
    ''' keyed on m_ReturnUnitPeriod.
    ''' </summary>
    Private Function V5_getInterUnitTransferLtu() As V5.T_GENERAL_DATA_TWO()

        Dim arrValue As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V5.T_GENERAL_DATA_TWO = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Second.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Third.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Fourth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Fifth.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Sixth.ToString("F0")
                End With
                arrValue.Add(obj)

            Else

                ' Two entries only: AprOct from I3_3_3_First, JulJan from I3_3_3_Second.
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_First.ToString("F0")
                End With
                arrValue.Add(obj)
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Second.ToString("F0")
                End With
                arrValue.Add(obj)
            End If

            Return arrValue.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                             Environment.NewLine, "V5.getInterUnitTransferLtu ", _
                            ex.Message, ex.StackTrace), _
                                 "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInterUnitTransferLtu " & ex.Message, _
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns what was collected before the exception.
            Return arrValue.ToArray
        End Try

    End Function

    
    ''' <summary>
    ''' Produces the free-text specify list, always of at most one entry, from
    ''' OtherCreditUtilizedDetails; unlike the other getters it ignores m_ReturnUnitPeriod.
    ''' </summary>
    Private Function V5_getUtilizedSpecifys() As V5.T_GENERAL_DATA_SPEC()

        Dim arrValue As New List(Of V5.T_GENERAL_DATA_SPEC)
        Try
            Dim obj As V5.T_GENERAL_DATA_SPEC = Nothing

            ' A single entry is tagged AprOct whatever the return period, since no branch on
            ' m_ReturnUnitPeriod exists here.
            obj = New V5.T_GENERAL_DATA_SPEC
            With obj
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct : .DurationSpecified = True
                .DescriptionSpecified = False
                ' Text is trimmed of leading and trailing white space, so "  input services " is
                ' stored as "input services"; if the property returns Nothing, Trim throws and the
                ' handler below runs.
                .Value = Me.OtherCreditUtilizedDetails.Trim
            End With
            arrValue.Add(obj)


            Return arrValue.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                             Environment.NewLine, "V5.getUtilizedSpecifys ", _
                            ex.Message, ex.StackTrace), _
                                 "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getUtilizedSpecifys " & ex.Message, _
                             "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the list is still empty, so an empty array is returned and the
            ' PLEASESPECIFYS member receives zero entries.
            Return arrValue.ToArray
        End Try

    End Function

#End Region

End Class
