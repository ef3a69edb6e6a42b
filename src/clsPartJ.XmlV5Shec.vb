' Builds parts of a V5 XML return: per-period arrays for one cess credit block and one SHEC credit
' block, plus the object that groups the SHEC arrays. Each builder reads six pre-computed J-fields
' (First to Sixth), formats them as whole numbers and tags each with a Duration code. A monthly
' return unit period gives six entries and any other period gives two. V5_getSHECDistributed calls
' five builders in a fixed order and stores each result on one SHECESSCENVATCRS object. Every
' method catches its own exceptions, shows a message box and returns whatever it built so far.
Option Strict On
Imports EvsaTia.V5

Partial Public Class clsPartJ

#Region "Ed. Cess CCR Start"

    ''' <summary>
    ''' Turns the J24 fields into Duration-tagged entries. The array order follows the Add calls, so
    ''' AprOct always comes first.
    ''' </summary>
    Private Function V5_getEduCessNonDistributableCredits() As V5.T_GENERAL_DATA_TWO()

        Dim AL As New List(Of V5.T_GENERAL_DATA_TWO)

        Try
            Dim B As V5.T_GENERAL_DATA_TWO = Nothing

            ' A monthly period needs all six J24 values. Any other period value falls to the Else
            ' branch and only reads J24_First and J24_Second.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' DurationSpecified = True makes the XML serializer write Duration, and
                ' DescriptionSpecified = False keeps Description out. "F0" drops all decimals, so
                ' 12345.4 becomes "12345".
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Second.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Third.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Fourth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Fifth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Sixth.ToString("F0")}
                AL.Add(B)
            Else
                ' In the non-monthly branch, J24_Second is paired with JulJan, not MayNov. The
                ' output has two entries in the order AprOct, JulJan.
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Second.ToString("F0")}
                AL.Add(B)
            End If
            ' ToArray copies the list, so later changes to AL cannot reach the caller's array.
            Return AL.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message has the method label, the error text and the
            ' stack trace on separate lines, with {0} supplying each line break. The OK/Cancel
            ' result is not read. Without a debugger, only the label and the message are shown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", {Environment.NewLine, "V5.getEduCessNonDistributableCredits ", ex.Message, ex.StackTrace}), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessNonDistributableCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller gets no exception, only the entries added before the failure. This can be
            ' an empty array, so a short array is the only sign that something went wrong.
            Return AL.ToArray
        End Try
    End Function

#End Region '  Ed. Cess CCR End

#Region "Ed. Cess Closing Balance Start"

    ''' <summary>
    ''' Same layout as the J24 builder, but it reads the J25 fields and produces T_GENERAL_DATA_FOUR
    ''' entries.
    ''' </summary>
    Private Function V5_getEduCessClosingBalance() As V5.T_GENERAL_DATA_FOUR()

        Dim AL As New List(Of V5.T_GENERAL_DATA_FOUR)

        Try
            Dim B As V5.T_GENERAL_DATA_FOUR = Nothing

            ' T_GENERAL_DATA_FOUR entries set only Duration, DurationSpecified and Value. No
            ' Description flag is touched, so that type's defaults decide what else is written.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct, .DurationSpecified = True, .Value = J25_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov, .DurationSpecified = True, .Value = J25_Second.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec, .DurationSpecified = True, .Value = J25_Third.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = J25_Fourth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = J25_Fifth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = J25_Sixth.ToString("F0")}
                AL.Add(B)
            Else
                ' The non-monthly branch again emits two entries: J25_First for AprOct and
                ' J25_Second for JulJan.
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct, .DurationSpecified = True, .Value = J25_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_FOUR() With {.Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = J25_Second.ToString("F0")}
                AL.Add(B)
            End If
            Return AL.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", {Environment.NewLine, "V5.getEduCessClosingBalance ", ex.Message, ex.StackTrace}), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The array may be partial or empty, the same as in the J24 builder.
            Return AL.ToArray
        End Try
    End Function

#End Region '  Ed. Cess Closing Balance End

#Region "SHEC distributed Cess CCR Start"

    ''' <summary>
    ''' Puts the SHEC credit arrays together into one object. The object is created before the Try
    ''' block, so it can be returned even after a failure.
    ''' </summary>
    Public Function V5_getSHECDistributed() As V5.SHECESSCENVATCRS

        Dim SHECESSCENVATCRS As New V5.SHECESSCENVATCRS
        Try

            ' The builders run in this order: opening balance, input services, distributed,
            ' non-distributable, closing balance. The two SHEC builders shown here catch their own
            ' errors and return partial arrays, so their failures never reach this handler.
            With SHECESSCENVATCRS
                .OPBALSHECESSCRS = V5_getSHECOpeningBalance()
                .INPUTSERVICESHECESSCRS = V5_getSHECInputServices()
                .SHECESSDSTRBTDCRS = V5_getSHECDistributedCredits()
                .SHECESSNODSTRBTDCRS = V5_getSHECNonDistributableCredits()
                .SHECLOSINGBALANCES = V5_getSHECClosingBalance()
            End With

            ' The same instance is returned on success and on failure.
            Return SHECESSCENVATCRS

        Catch ex As Exception
            ' If an assignment throws, the later properties are never set. The returned object
            ' keeps whatever was assigned before the failure, and the rest keep their default
            ' values.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", {Environment.NewLine, "V5.getSHECDistributed ", ex.Message, ex.StackTrace}), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECDistributed " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return SHECESSCENVATCRS
        End Try
    End Function

    ''' <summary>
    ''' Builds the SHEC opening balance from the J31 fields. It uses the same Duration codes and the
    ''' same monthly or two-entry split as the J24 builder.
    ''' </summary>
    Private Function V5_getSHECOpeningBalance() As V5.T_GENERAL_DATA_TWO()

        Dim AL As New List(Of V5.T_GENERAL_DATA_TWO)

        Try
            Dim B As V5.T_GENERAL_DATA_TWO = Nothing

            ' In monthly mode J31_First to J31_Sixth map in order to AprOct, MayNov, JunDec,
            ' JulJan, AugFeb and SepMar.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_Second.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_Third.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_Fourth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_Fifth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_Sixth.ToString("F0")}
                AL.Add(B)
            Else
                ' Only J31_First and J31_Second are used here, for AprOct and JulJan. J31_Third to
                ' J31_Sixth are ignored.
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J31_Second.ToString("F0")}
                AL.Add(B)
            End If
            ' Whole-number strings only. A value of 0 gives "0", not an empty string, so every
            ' entry always has a Value.
            Return AL.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", {Environment.NewLine, "V5.getSHECOpeningBalance ", ex.Message, ex.StackTrace}), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return AL.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the SHEC input-service entries from the J32 fields, following the J31 layout exactly.
    ''' </summary>
    Private Function V5_getSHECInputServices() As V5.T_GENERAL_DATA_TWO()

        Dim AL As New List(Of V5.T_GENERAL_DATA_TWO)

        Try
            Dim B As V5.T_GENERAL_DATA_TWO = Nothing

            ' Monthly mode gives six entries and any other period gives two, the same as the other
            ' builders. Changing the period rules means editing every builder in step.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_Second.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_Third.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_Fourth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_Fifth.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_Sixth.ToString("F0")}
                AL.Add(B)
            Else
                ' The two-entry form pairs J32_First with AprOct and J32_Second with JulJan.
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_First.ToString("F0")}
                AL.Add(B)
                B = New V5.T_GENERAL_DATA_TWO() With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J32_Second.ToString("F0")}
                AL.Add(B)
            End If
            Return AL.ToArray
        Catch ex As Exception
            ' The label string says which builder failed. It is the only way to tell these
            ' otherwise identical handlers apart in the message box.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", {Environment.NewLine, "V5.getSHECInputServices ", ex.Message, ex.StackTrace}), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries built before the exception, which may be none. The aggregator
            ' stores this result with no further check.
            Return AL.ToArray
        End Try
    End Function

#End Region '  SHEC Distributed Cess CCR End

End Class
