' Builds the per-period arrays for the credit-utilized section of a V5 XML document from numeric
' and text fields the class already holds. Four getters share one shape: each reads
' m_ReturnUnitPeriod and, when it equals enReturnUnitPeriod.Monthly, emits six T_GENERAL_DATA_TWO
' entries tagged AprOct through SepMar, otherwise two entries tagged AprOct and JulJan, each
' holding one field formatted as a whole number. A fifth getter wraps the trimmed
' OtherCreditUtilizedDetails text in a single T_GENERAL_DATA_SPEC entry. None of them change class
' state, so they can run in any order, but the fields they read must be filled first. On an
' exception each one shows a message box and returns the entries it had built so far.
Partial Public Class clsPartI31

    ''' <summary>
    ''' Returns the I3_3_4 fields as duration-tagged entries in a fixed order, and the array keeps
    ''' the order in which entries were added. For example, with a non-monthly period, I3_3_4_First
    ''' = 1500.4 and I3_3_4_Second = 0, the result is two entries: AprOct "1500" and JulJan "0".
    ''' </summary>
    Private Function V5_getExcisePayments() As V5.T_GENERAL_DATA_TWO()
        Dim l_General_Data_TWO As New List(Of V5.T_GENERAL_DATA_TWO)
        ' Holds only the entry being filled. Each block assigns a new object before setting fields
        ' and adding it, so no later block overwrites an entry already in the list.
        Dim m_General_Data_TWO As V5.T_GENERAL_DATA_TWO : m_General_Data_TWO = Nothing

        Try
            ' Any enReturnUnitPeriod value other than Monthly takes the two-entry Else branch.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' The Specified flags are set on every entry so that Duration is emitted and
                    ' Description is left out. This follows the XmlSerializer pattern, where an
                    ' optional value is written only when its paired Specified flag is True.
                    .DurationSpecified = True : .DescriptionSpecified = False
                    ' "F0" formats with no decimal places and no group separators and rounds away
                    ' the fraction, so 2499.6 becomes "2500" and 12.3 becomes "12". The minus sign
                    ' follows the current culture.
                    .Value = Me.I3_3_4_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                ' In the monthly branch the six fields map one to one onto AprOct, MayNov, JunDec,
                ' JulJan, AugFeb and SepMar, in that order, so First to Sixth always land in the
                ' same positions 0 to 5.
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Third.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Fourth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Fifth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Sixth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            Else
                ' The non-monthly branch reads only the First and Second fields. Third to Sixth
                ' are ignored whatever they hold.
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                ' Here Second is tagged JulJan rather than MayNov as in the monthly branch, so the
                ' same field carries a different duration depending on m_ReturnUnitPeriod.
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            End If


            ' On success the caller gets a new array of length six or two, never Nothing.
            Return l_General_Data_TWO.ToArray

        Catch ex As Exception

            ' With a debugger attached, the message puts the exception message and stack trace on
            ' separate lines, using {0} as the newline, and offers OK and Cancel. The button
            ' result is not read. Without a debugger, only the method label and message are shown.
            ' Both calls block until the user dismisses the box.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getExcisePayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcisePayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The exception is not rethrown. The caller receives whatever entries were added
            ' before it occurred, possibly none, so the array can be shorter than six or two.
            Return l_General_Data_TWO.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout as V5_getExcisePayments, but it reads the I3_3_5 fields. Any change to the
    ''' period-to-duration mapping has to be repeated in all four numeric getters to keep their
    ''' arrays consistent with one another.
    ''' </summary>
    Private Function V5_getClearanceOfInputGoodsCapGoods() As V5.T_GENERAL_DATA_TWO()
        Dim l_General_Data_TWO As New List(Of V5.T_GENERAL_DATA_TWO)
        Dim m_General_Data_TWO As V5.T_GENERAL_DATA_TWO : m_General_Data_TWO = Nothing

        Try
            ' Same six-entry monthly mapping as the other numeric getters, with First to Sixth
            ' going under AprOct to SepMar.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_Third.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_Fourth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_Fifth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_Sixth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            Else
                ' Only I3_3_5_First and I3_3_5_Second are read here, tagged AprOct and JulJan.
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_5_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            End If


            ' Array length is six in the monthly case and two otherwise.
            Return l_General_Data_TWO.ToArray

        Catch ex As Exception

            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getClearanceOfInputGoodsCapGoods ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getClearanceOfInputGoodsCapGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return l_General_Data_TWO.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout again, this time reading the I3_3_6 fields. The error text names
    ''' V5.getUtilizedLtuInterUnitTransfer so a failure can be traced to this getter.
    ''' </summary>
    Private Function V5_getUtilizedLtuInterUnitTransfer() As V5.T_GENERAL_DATA_TWO()
        Dim l_General_Data_TWO As New List(Of V5.T_GENERAL_DATA_TWO)
        Dim m_General_Data_TWO As V5.T_GENERAL_DATA_TWO : m_General_Data_TWO = Nothing

        Try
            ' Monthly produces six entries from I3_3_6_First to I3_3_6_Sixth, in duration order.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_Third.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_Fourth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_Fifth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_Sixth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            Else
                ' Non-monthly produces AprOct from I3_3_6_First and JulJan from I3_3_6_Second.
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_6_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            End If


            Return l_General_Data_TWO.ToArray

        Catch ex As Exception

            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getUtilizedLtuInterUnitTransfer ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getUtilizedLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return l_General_Data_TWO.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout, reading the I3_3_7 fields. Its error messages carry the label
    ''' V5.getRule6_3Payment.
    ''' </summary>
    Private Function V5_getRule6_3Payment() As V5.T_GENERAL_DATA_TWO()
        Dim l_General_Data_TWO As New List(Of V5.T_GENERAL_DATA_TWO)
        Dim m_General_Data_TWO As V5.T_GENERAL_DATA_TWO : m_General_Data_TWO = Nothing

        Try
            ' Monthly produces six entries from I3_3_7_First to I3_3_7_Sixth.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_Third.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_Fourth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_Fifth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_Sixth.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            Else
                ' Non-monthly produces AprOct from I3_3_7_First and JulJan from I3_3_7_Second.
                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_First.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

                m_General_Data_TWO = New V5.T_GENERAL_DATA_TWO
                With m_General_Data_TWO
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_7_Second.ToString("F0")
                End With
                l_General_Data_TWO.Add(m_General_Data_TWO)

            End If


            Return l_General_Data_TWO.ToArray

        Catch ex As Exception

            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getRule6_3Payment ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getRule6_3Payment " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return l_General_Data_TWO.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Returns exactly one T_GENERAL_DATA_SPEC entry tagged AprOct, whatever m_ReturnUnitPeriod
    ''' holds, so the text is never split across periods.
    ''' </summary>
    Private Function V5_getUtilizedSpecifys() As V5.T_GENERAL_DATA_SPEC()
        Dim l_General_Data_SPEC As New List(Of V5.T_GENERAL_DATA_SPEC)
        Dim m_General_Data_SPEC As V5.T_GENERAL_DATA_SPEC : m_General_Data_SPEC = Nothing

        Try

            ' Duration is fixed to AprOct and Description is suppressed, in the same way as in the
            ' numeric getters.
            m_General_Data_SPEC = New V5.T_GENERAL_DATA_SPEC
            With m_General_Data_SPEC
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True : .DescriptionSpecified = False
                ' Trim strips leading and trailing white space, so "  note " is stored as "note"
                ' and all-blank text becomes an empty string. If the text is Nothing, Trim throws
                ' a NullReferenceException, and the catch then returns an empty array.
                .Value = Me.OtherCreditUtilizedDetails.Trim
            End With
            l_General_Data_SPEC.Add(m_General_Data_SPEC)

            ' On success the array always holds the single entry built above.
            Return l_General_Data_SPEC.ToArray

        Catch ex As Exception

            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getUtilizedSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getUtilizedSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This array is empty unless the exception came after the Add.
            Return l_General_Data_SPEC.ToArray
        End Try
    End Function

End Class
