' Turns five groups of amounts held on the class, G5 through G9, into arrays of
' V4.T_GENERAL_DATA_ONE rows, with one method for each group. Every method reads
' m_ReturnUnitPeriod to choose the layout: Monthly gives six period rows followed by a Total row,
' and any other value gives two period rows and a Total row. Amounts become whole-number strings
' through "F0", and each row marks exactly one of Duration or Description as specified. The
' methods only read shared fields and each call builds a fresh list, so they can be called in any
' order and as often as needed.
Partial Public Class clsPartG
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "V4 Functions"

    ''' <summary>
    ''' Builds the G5 rows. With Monthly it returns seven rows in the order AprOct, MayNov, JunDec,
    ''' JulJan, AugFeb, SepMar, Total, filled from G5_First through G5_Sixth and then G5_Total. Any
    ''' other period returns three rows: AprOct, JulJan, Total.
    ''' </summary>
    Public Function V4_getSHECCashArrears() As V4.T_GENERAL_DATA_ONE()
        ' The list is declared outside the Try so that the Catch can still return the rows that
        ' were added before a failure.
        Dim GENERAL_DATA_ONEs As New List(Of V4.T_GENERAL_DATA_ONE)

        Try

            ' One variable is reused for every row, but each block assigns a New instance before
            ' setting members, so no row in the list shares an object with another.
            Dim GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE = Nothing

            ' Only the exact Monthly value takes this branch. Every other enReturnUnitPeriod value
            ' falls through to the three-row layout in the Else.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    ' A period row sets Duration and DurationSpecified True while
                    ' DescriptionSpecified stays False, so the row carries a period and no
                    ' description.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes no decimal places and rounds any fractional part, so 1234.56
                    ' becomes "1235" and -7.2 becomes "-7"; no group separators are written.
                    .Value = G5_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    ' This is the second of the six Monthly rows. Here G5_Second goes under
                    ' MayNov, not under JulJan as in the other layout.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Third.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    ' G5_Fourth sits under JulJan in the Monthly layout, which is the same
                    ' Duration value the other layout uses for G5_Second.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Fourth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Fifth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Sixth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                ' The Total row reverses the flags: DurationSpecified is False and Description is
                ' set to Total with DescriptionSpecified True. It is the only row without a
                ' period.
                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G5_Total is formatted as held and is not summed from the period rows here.
                    ' Even if it equals their exact sum, six amounts of 0.4 each print as "0"
                    ' while a total of 2.4 prints as "2".
                    .Value = G5_Total.ToString("F0")
                End With
                ' Total is always added last, so a caller reading by position finds it at index 6
                ' in the Monthly layout and at index 2 in the other.
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

            Else
                '//Half Yearly
                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                ' In this layout G5_First fills AprOct and G5_Second fills JulJan. G5_Third
                ' through G5_Sixth are not read, so values left in them never reach the output.
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The half-yearly Total also comes straight from G5_Total and is not the sum
                    ' of the two rows above.
                    .Value = G5_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)
            End If

            ' Returns a new array copied from the list, so later changes to the list inside this
            ' method cannot affect the caller.
            Return GENERAL_DATA_ONEs.ToArray()

        Catch Ex As Exception
            ' Any exception raised while reading an amount or building a row is reported in a
            ' message box titled "eMsg", prefixed with the method name without "V4_", and is not
            ' rethrown.
            MessageBox.Show("getSHECCashArrears " & Ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The caller gets only the rows completed before the failure. For example, if reading
            ' G5_Third throws, the array holds just AprOct and MayNov and has no Total row. If the
            ' first row fails, the array is empty.
            Return GENERAL_DATA_ONEs.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the G6 rows with the same two layouts as the G5 method. G6_First to G6_Sixth fill the
    ''' Monthly periods in order, and G6_Total fills the closing Total row.
    ''' </summary>
    Public Function V4_getSHECCessCreditArrears() As V4.T_GENERAL_DATA_ONE()
        Dim GENERAL_DATA_ONEs As New List(Of V4.T_GENERAL_DATA_ONE)

        ' Everything that can fail, including each field read and each ToString, is inside this
        ' Try. The list stays outside it so partial results survive.
        Try

            Dim GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE = Nothing

            ' m_ReturnUnitPeriod is read once per call, so one call never mixes the layouts, but
            ' two calls can return different row counts if the field changes between them.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    ' MayNov takes G6_Second only in this branch. The Else puts G6_Second under
                    ' JulJan.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Third.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Fourth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G6_Fifth is read only in the Monthly branch, like G6_Third, G6_Fourth and
                    ' G6_Sixth.
                    .Value = G6_Fifth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Sixth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    ' Only the Total row sets Description, which leaves Duration at its default
                    ' but unmarked by DurationSpecified.
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G6_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

            Else
                '//Half Yearly
                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                ' In the non-Monthly layout, AprOct takes G6_First and JulJan takes G6_Second,
                ' followed by the Total.
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G6_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)
            End If

            Return GENERAL_DATA_ONEs.ToArray()

        Catch Ex As Exception
            ' The message text names getSHECCessCreditArrears, so the caller can tell which of the
            ' five builders failed.
            MessageBox.Show("getSHECCessCreditArrears " & Ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The return value is partial when this path runs, so its length alone shows whether
            ' the Total row was reached: seven or three rows means the build completed.
            Return GENERAL_DATA_ONEs.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the G7 rows in the same row order and with the same flag pattern as the other
    ''' builders. The layout follows m_ReturnUnitPeriod: seven rows for Monthly and three otherwise.
    ''' </summary>
    Public Function V4_getSec73Amounts() As V4.T_GENERAL_DATA_ONE()
        Dim GENERAL_DATA_ONEs As New List(Of V4.T_GENERAL_DATA_ONE)

        Try

            Dim GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE = Nothing

            ' Any non-Monthly period selects the three-row form below, with no separate check for
            ' other enum values.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each amount is converted at the moment its row is built, so a failure here
                    ' stops the list at zero rows.
                    .Value = G7_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Third.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Fourth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    ' AugFeb is the fifth Monthly row and takes G7_Fifth. The half-yearly layout
                    ' has no AugFeb row.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Fifth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Sixth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G7_Total closes the Monthly list and is written whatever the six period
                    ' amounts are.
                    .Value = G7_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

            Else
                '//Half Yearly
                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The half-yearly AprOct row uses the same field, G7_First, as the Monthly
                    ' AprOct row, so only the later rows change between layouts.
                    .Value = G7_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G7_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)
            End If

            Return GENERAL_DATA_ONEs.ToArray()

        Catch Ex As Exception
            ' The failure is reported and then swallowed. Code that needs to detect it has to
            ' inspect the returned rows, because no exception reaches it.
            MessageBox.Show("getSec73Amounts " & Ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return GENERAL_DATA_ONEs.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the G8 rows. It follows the same pattern, with G8_First through G8_Sixth and G8_Total
    ''' feeding the rows in the same order as in the other builders.
    ''' </summary>
    Public Function V4_getInterestPaids() As V4.T_GENERAL_DATA_ONE()
        Dim GENERAL_DATA_ONEs As New List(Of V4.T_GENERAL_DATA_ONE)

        Try

            Dim GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE = Nothing

            ' The Monthly branch yields exactly seven rows when nothing throws.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Third.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    ' JulJan is the fourth Monthly row and takes G8_Fourth. In the other layout it
                    ' is the second row and takes G8_Second.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Fourth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Fifth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Sixth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row's Value comes from G8_Total, formatted with "F0" like every
                    ' period amount.
                    .Value = G8_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

            Else
                '//Half Yearly
                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The half-yearly branch yields exactly three rows when nothing throws: AprOct
                    ' from G8_First, JulJan from G8_Second, and then the Total.
                    .Value = G8_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G8_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)
            End If

            Return GENERAL_DATA_ONEs.ToArray()

        Catch Ex As Exception
            ' The message is prefixed with getInterestPaids, and the Information icon is used even
            ' though an exception occurred.
            MessageBox.Show("getInterestPaids " & Ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return GENERAL_DATA_ONEs.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the G9 rows, the last of the five builders. The layouts, row order and specified
    ''' flags match the G5 method, with G9 fields in place of G5 fields.
    ''' </summary>
    Public Function V4_getPenaltyPaids() As V4.T_GENERAL_DATA_ONE()
        Dim GENERAL_DATA_ONEs As New List(Of V4.T_GENERAL_DATA_ONE)

        Try

            Dim GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE = Nothing

            ' The same Monthly test decides between seven and three rows, so all five builders
            ' agree on the layout for a given m_ReturnUnitPeriod.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Third.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Fourth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Fifth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' SepMar is the sixth and last period row of the Monthly layout and takes
                    ' G9_Sixth, just before the Total.
                    .Value = G9_Sixth.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)


                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' If G9_Total holds 99.5 and is a Decimal, "F0" rounds the midpoint away from
                    ' zero to "100".
                    .Value = G9_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

            Else
                '//Half Yearly
                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G9_First fills AprOct here. G9_Second follows under JulJan, and G9_Third to
                    ' G9_Sixth are ignored.
                    .Value = G9_First.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Second.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)

                GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE()
                With GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G9_Total.ToString("F0")
                End With
                GENERAL_DATA_ONEs.Add(GENERAL_DATA_ONE)
            End If

            Return GENERAL_DATA_ONEs.ToArray()

        Catch Ex As Exception
            ' Failures show the message box prefixed with getPenaltyPaids and are not passed on.
            MessageBox.Show("getPenaltyPaids " & Ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' As in the other builders, the array returned here may be empty or may stop short of
            ' the Total row.
            Return GENERAL_DATA_ONEs.ToArray()
        End Try

    End Function

#End Region
End Class
