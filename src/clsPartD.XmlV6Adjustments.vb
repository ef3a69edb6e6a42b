' Builds the period-by-period rows of four adjustment tables, each filled from one group of
' numeric members (D3, D4, D5 or D6) and returned as an array of V6.T_GENERAL_DATA_ONE. Each
' function takes the same path: it reads m_ReturnUnitPeriod, emits six dated rows plus a Total row
' when that is Monthly and otherwise two dated rows plus a Total row, and formats every amount as
' a whole number. The D members and m_ReturnUnitPeriod are shared class state, so they must hold
' their final values before any of these functions is called. On an exception a message box is
' shown, and the rows built so far are returned instead of the exception propagating.
Partial Public Class clsPartD

    ''' <summary>
    ''' Maps the D3 group to rows. For Monthly the result has seven entries in fixed order: D3_First
    ''' through D3_Sixth against AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar, then D3_Total.
    ''' For any other period it has three: D3_First as AprOct, D3_Second as JulJan, then D3_Total.
    ''' </summary>
    Friend Function V6_getTaxRuleSixOneAs() As V6.T_GENERAL_DATA_ONE()
        ' Rows are kept in the order they are added. That order becomes the array order, and it is
        ' also what the catch block returns if a later step fails.
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try


            ' One variable is reused, but each row gets a New instance first, so entries already
            ' in the list are never overwritten by the next With block.
            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Only Monthly takes the six-row branch. Every other value of m_ReturnUnitPeriod falls
            ' through to the two-row branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Each dated row sets DurationSpecified True and DescriptionSpecified False,
                    ' so exactly one of the two identifying fields is marked as present.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes the amount with no decimal places and no group separators. A
                    ' fractional member value such as 1234.6 becomes "1235", and 1234.4 becomes
                    ' "1234".
                    .Value = Me.D3_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                ' The Total row reverses the flags. Duration is left at its default and marked
                ' absent, and Description carries Total instead.
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D3_Total is written as stored, not summed from the six rows here, so it
                    ' agrees with them only if the class keeps it that way.
                    .Value = Me.D3_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' D3_Second is paired with JulJan here, whereas the Monthly branch pairs it
                    ' with MayNov. Any consumer reading by position or by duration must allow for
                    ' which branch ran.
                    .Value = Me.D3_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D3_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' On success the array length is 7 for Monthly and 3 otherwise, with the Total row
            ' always last.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            ' With a debugger attached the box shows the function tag, message and stack trace
            ' with OK and Cancel buttons. Otherwise only the tag and message appear. The button
            ' chosen is ignored either way.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTaxRuleSixOneAs ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTaxRuleSixOneAs " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever rows were added before the failure, possibly none, so a caller can
            ' receive a shorter array than the branch would normally produce.
            Return oList.ToArray()
        End Try
    End Function


    ''' <summary>
    ''' Same layout as the D3 function but filled from the D4 members: seven rows for Monthly and
    ''' three otherwise, in identical duration order, with the total last.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts6_3() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try


            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' The branch condition matches the other functions, so all four tables have the same
            ' shape for a given return period.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' D4_Fifth goes to AugFeb. Each of the six Monthly rows takes the member of
                    ' the same ordinal position.
                    .Value = Me.D4_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    ' Marking Duration absent leaves Description as the only identifier of this
                    ' row. Without it the total could be read as another dated row.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D4_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D4_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As in the D3 table, the second member lands in JulJan rather than MayNov
                    ' when the period is not Monthly.
                    .Value = Me.D4_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D4_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Returns the completed rows in insertion order, total last.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts6_3 " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After the message box, the partial list collected so far is returned rather than
            ' rethrowing.
            Return oList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the same row structure from the D5 members, choosing six dated rows or two by
    ''' m_ReturnUnitPeriod and always ending with D5_Total.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts4A() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try


            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly selects the AprOct to SepMar sequence. Every other value selects the AprOct
            ' and JulJan pair.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Formatting with F0 happens per row, so each row is rounded separately. Six
                    ' rounded rows need not add up to the separately rounded total; for example,
                    ' 0.4 six times shows as six "0" rows against a total of 2.4 shown as "2".
                    .Value = Me.D5_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total row reads D5_Total directly rather than adding up the rows above.
                    .Value = Me.D5_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D5_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' D5_Second fills the JulJan slot in this two-row layout.
                    .Value = Me.D5_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D5_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Normal exit hands back the seven-row or three-row array.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4A " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller gets only the rows added before the exception, so the length may fall
            ' short of seven or three.
            Return oList.ToArray()
        End Try
    End Function


    ''' <summary>
    ''' Builds the fourth table from the D6 members with the same branching, ordering and Total-last
    ''' rule as the three functions above.
    ''' </summary>
    Friend Function V6_getExcessPaidEarlierAdjusts4C() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try


            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' The Monthly check is evaluated once, so every row in one call follows the same
            ' layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' D6_Sixth fills the final dated slot, SepMar, before the total row is
                    ' appended.
                    .Value = Me.D6_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row is flagged by Description, with DurationSpecified False,
                    ' exactly as in the other tables.
                    .Value = Me.D6_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D6_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the two-row layout D6_Second is placed under JulJan, so its position
                    ' differs from the Monthly layout, where it sits under MayNov.
                    .Value = Me.D6_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D6_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Returns the completed array with the total as its last element.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4A " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other functions, the rows collected before the failure are returned after
            ' the message box is dismissed.
            Return oList.ToArray()
        End Try
    End Function


End Class
