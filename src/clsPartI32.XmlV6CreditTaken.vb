Imports System.Xml.Serialization
Imports EvsaTia.V6
Partial Public Class clsPartI32
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Builds the rows for this return line from I3_2_3_First to I3_2_3_Sixth, one row per period.
    ''' The next three builders follow the same layout with the I3_2_4, I3_2_5 and I3_2_6 fields.
    ''' </summary>
    Friend Function V6_getDirectInputServices() As V6.T_GENERAL_DATA_TWO()
        ' The list is declared before the Try so both Return statements can reach it. Rows are
        ' appended one at a time, so when an exception interrupts the build, the rows already
        ' added are still here for the final Return.
        Dim arr As New List(Of V6.T_GENERAL_DATA_TWO)
        ' All reads of the I3_2_3 values and their formatting happen inside this Try. An exception
        ' from any of them is handled by the Catch below instead of passing to the caller.
        Try
            ' T is only a reusable variable, and each block assigns a New instance before filling
            ' it. Filling one instance twice would put the same object in the list twice, and both
            ' rows would show the last Duration and Value written.
            Dim T As V6.T_GENERAL_DATA_TWO = Nothing

            ' Each monthly Duration names the month at the same position in both half-years. First
            ' holds April or October, Second May or November, and so on up to Sixth for September
            ' or March.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' The branch fixes the row count, not the amounts, so a zero still produces a row
                ' whose Value is "0".
                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' DurationSpecified set to True makes XmlSerializer write the Duration, and
                    ' DescriptionSpecified set to False keeps Description out of the output. "F0"
                    ' writes the amount with no decimal places, so for example 1500.6 goes out as
                    ' "1501".
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_First.ToString("F0")
                End With
                ' Add stores this object itself. The next block points T at a new instance instead
                ' of changing this one, so the AprOct row keeps its own Duration and Value.
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_Second.ToString("F0")
                End With
                ' A row is added only after its With block has finished. If reading or formatting
                ' an amount throws, that row and all later ones are missing rather than half
                ' filled.
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' Worked example: with I3_2_3_Third = 2499.2 this row goes out as JunDec with
                    ' Value "2499".
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_Third.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' JulJan is the fourth row in this branch but the second row in the two-row
                    ' branch. The same Duration value therefore carries a different field
                    ' depending on m_ReturnUnitPeriod.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_Fourth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_Fifth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' This block completes the monthly list at six rows, in the order AprOct,
                    ' MayNov, JunDec, JulJan, AugFeb, SepMar. XmlSerializer writes them in that
                    ' same order.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_Sixth.ToString("F0")
                End With
                arr.Add(T)


            Else
                ' Quarterly filers reuse the AprOct and JulJan durations for the two quarters.
                ' First is the first quarter of the half and Second the second, so here Second
                ' goes under JulJan, not MayNov as in the monthly branch.
                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' Every m_ReturnUnitPeriod value other than Monthly takes this branch, not
                    ' only quarterly. Only First and Second are read here, so amounts held in
                    ' Third to Sixth are left out of the result.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_3_Second.ToString("F0")
                End With
                arr.Add(T)

            End If

            ' Entries are added in period order and each Duration is tied to one field by hand.
            ' Moving or copying a block changes which amount lands in which period, and the
            ' monthly and quarterly branches must stay in step.
            Return arr.ToArray
        Catch ex As Exception
            ' The dialog result is never read, so OK and Cancel both carry on to the return below.
            If System.Diagnostics.Debugger.IsAttached Then
                ' The format puts the label in {1}, a line break in {0}, the message in {2} and
                ' the stack trace in {3}. The text therefore begins "V6.getDirectInputServices :
                ' ", with the label's trailing space before the colon, followed by an "Err: " line
                ' and a "Stack: " line.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getDirectInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger the user sees only the label and the exception message, under
                ' an information icon rather than an error icon.
                MessageBox.Show("V6.getDirectInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' Only reached after an exception. The array then holds just the entries added before the
        ' failure, so the caller can get fewer than six or two items, or none.
        Return arr.ToArray
    End Function

    ''' <summary>
    ''' Same layout as V6_getDirectInputServices, reading the I3_2_4 fields.
    ''' </summary>
    Friend Function V6_getInputServiceDistributor() As V6.T_GENERAL_DATA_TWO()
        Dim arr As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim T As V6.T_GENERAL_DATA_TWO = Nothing

            ' Worked example: on a monthly return with I3_2_4_Fifth = 250.4, the fifth row is
            ' AugFeb with Value "250". With any other period setting, only AprOct from
            ' I3_2_4_First and JulJan from I3_2_4_Second come back.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_Second.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_Third.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_Fourth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_Fifth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_Sixth.ToString("F0")
                End With
                arr.Add(T)


            Else
                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_4_Second.ToString("F0")
                End With
                arr.Add(T)

            End If

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Each builder passes its own method label, so the dialog shows which of the four
                ' row builders failed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getInputServiceDistributor ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getInputServiceDistributor " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        Return arr.ToArray
    End Function

    ''' <summary>
    ''' Same layout as V6_getDirectInputServices, reading the I3_2_5 fields.
    ''' </summary>
    Friend Function V6_getPaymentLtuInterUnitTransfer() As V6.T_GENERAL_DATA_TWO()
        Dim arr As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim T As V6.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_Second.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_Third.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_Fourth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_Fifth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_Sixth.ToString("F0")
                End With
                arr.Add(T)


            Else
                ' Worked example: on a non-monthly return with I3_2_5_First = 1200 and
                ' I3_2_5_Second = 800, the result is two rows, AprOct "1200" followed by JulJan
                ' "800".
                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_5_Second.ToString("F0")
                End With
                arr.Add(T)

            End If

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getPaymentLtuInterUnitTransfer ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getPaymentLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' On this path the caller can tell a partial result from a complete one only by counting
        ' rows: six are expected for Monthly, two otherwise.
        Return arr.ToArray
    End Function

    ''' <summary>
    ''' Same layout as V6_getDirectInputServices, reading the I3_2_6 fields. The free-text note for
    ''' these credits is built separately by V6_getTakenSpecifys.
    ''' </summary>
    Friend Function V6_getOtherCreditTaken() As V6.T_GENERAL_DATA_TWO()
        Dim arr As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim T As V6.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_Second.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_Third.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_Fourth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_Fifth.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' Worked example: I3_2_6_Sixth = 75.3 gives the SepMar row "75". A negative
                    ' amount keeps its minus sign, which ToString takes from the current culture.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_Sixth.ToString("F0")
                End With
                arr.Add(T)


            Else
                T = New V6.T_GENERAL_DATA_TWO
                With T
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_First.ToString("F0")
                End With
                arr.Add(T)

                T = New V6.T_GENERAL_DATA_TWO
                With T
                    ' In this branch the JulJan row comes from I3_2_6_Second, while in the monthly
                    ' branch JulJan is fed by I3_2_6_Fourth.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.I3_2_6_Second.ToString("F0")
                End With
                arr.Add(T)

            End If

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getOtherCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOtherCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        Return arr.ToArray
    End Function

    ''' <summary>
    ''' Always returns exactly one entry under AprOct, whatever the filing period. It carries the
    ''' free-text note on other credits taken.
    ''' </summary>
    Friend Function V6_getTakenSpecifys() As V6.T_GENERAL_DATA_SPEC()
        ' This builder does not look at m_ReturnUnitPeriod and reads no amounts. Its only input is
        ' OtherCreditTakenDetails.
        Dim arr As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            Dim T As V6.T_GENERAL_DATA_SPEC = Nothing

            T = New V6.T_GENERAL_DATA_SPEC
            With T
                ' Leading and trailing spaces are dropped from the note.
                .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False : .Value = Me.OtherCreditTakenDetails.Trim
            End With
            ' The entry is added only after the With block finishes. A failure while setting Value
            ' leaves the list empty rather than holding a half-filled entry.
            arr.Add(T)

            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The dialog carries this method's label, so a failure in the note shows up
                ' separately from failures in the amount rows.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getTakenSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTakenSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' Reached only through the Catch. The array is then empty unless the failure came after
        ' the single Add.
        Return arr.ToArray
    End Function



End Class
